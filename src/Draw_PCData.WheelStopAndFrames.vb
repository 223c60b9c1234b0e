' Draws three fixed schematic diagrams onto a caller-supplied Graphics: a wheel stop on a
' superstructure with width, action-position and height dimension arrows; a side elevation of a
' framework with a cyan section marker chosen by index; and a symmetric member cross-section whose
' bottom and inner block vary by index. Each routine clears the surface to black, centres its
' geometry on the PictureBox client area, draws in white and cyan, disposes its fonts and
' invalidates the PictureBox. The arrowhead sizes ax and ay and the label variables Moji and
' Longes are shared module values, so each call overwrites Moji and Longes.
Partial Module Draw_PCData

#Region "車止め描画"
    ''' <summary>
    ''' The geometry is a 100-pixel square (80 × Long_D 1.25) centred in the control, and every
    ''' other line is placed by pixel offsets from its top-left corner, so changing Long_D scales
    ''' the shapes but not the fixed 7, 20 and 27 pixel offsets.
    ''' </summary>
    Public Sub DrawKurumaDome(ByVal Pic_bm As Drawing.Graphics, ByVal Pic_gm As PictureBox)

        Dim Kai(6) As Single
        Dim M_X As Single
        Dim M_Y As Single
        Dim ft As New Font("ＭＳ Ｐゴシック", 14)
        Dim ft2 As New Font("ＭＳ Ｐゴシック", 10)
        Dim Long_D As Single = 1.25


        '--画面クリア
        Pic_bm.Clear(Color.Black)

        M_X = Pic_gm.ClientRectangle.Width / 2
        M_Y = Pic_gm.ClientRectangle.Height / 2

        ' For example, a 400×300 client area gives M_X 200 and M_Y 150, so the top-left corner is
        ' at (150, 100).
        Kai(0) = 80 * Long_D
        Kai(1) = M_X - Kai(0) / 2 '正方形の左上
        Kai(2) = M_Y - Kai(0) / 2 '正方形の左上

        '--大きい四角
        Pic_bm.DrawLine(Pens.White, Kai(1), Kai(2), Kai(1) + Kai(0), Kai(2))
        Pic_bm.DrawLine(Pens.White, Kai(1) + Kai(0), Kai(2), Kai(1) + Kai(0), Kai(2) + Kai(0))
        Pic_bm.DrawLine(Pens.White, Kai(1) + Kai(0), Kai(2) + Kai(0), Kai(1), Kai(2) + Kai(0))
        Pic_bm.DrawLine(Pens.White, Kai(1), Kai(2) + Kai(0), Kai(1), Kai(2))


        '--小さい三角
        Pic_bm.DrawLine(Pens.White, Kai(1) - Kai(0), Kai(2) + Kai(0), Kai(1) + 2 * Kai(0), Kai(2) + Kai(0))
        Pic_bm.DrawLine(Pens.White, Kai(1) - Kai(0), Kai(2) + Kai(0), Kai(1) - Kai(0), Kai(2) + Kai(0) + Kai(0))

        '--スパン表記
        Pic_bm.DrawString("車止め", ft, Brushes.White, M_X - 11 - ft.Size * 1.5, M_Y - ft.Size * 0.5)
        Pic_bm.DrawString("上部工", ft, Brushes.White, M_X - 11 - ft.Size * 1.5, M_Y + Kai(0) - ft.Size * 0.5)


        '--幅
        Pic_bm.DrawLine(Pens.Cyan, Kai(1), Kai(2) - 7, Kai(1), Kai(2) - 27)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) + Kai(0), Kai(2) - 7, Kai(1) + Kai(0), Kai(2) - 27)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1), Kai(2) - 20, Kai(1) + Kai(0), Kai(2) - 20)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1), Kai(2) - 20, Kai(1) + ay, Kai(2) - 20 + ax)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1), Kai(2) - 20, Kai(1) + ay, Kai(2) - 20 - ax)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) + Kai(0), Kai(2) - 20, Kai(1) + Kai(0) - ay, Kai(2) - 20 + ax)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) + Kai(0), Kai(2) - 20, Kai(1) + Kai(0) - ay, Kai(2) - 20 - ax)


        Pic_bm.DrawString("幅", ft2, Brushes.Cyan, Kai(1) + Kai(0) / 2 - 7 - ft2.Size * 0.5, Kai(2) - 27 - ft2.Size)

        '--作用位置
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) - Kai(0), Kai(2) + Kai(0) - 7, Kai(1) - Kai(0), Kai(2) - 27)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) - Kai(0), Kai(2) - 20, Kai(1), Kai(2) - 20)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) - Kai(0), Kai(2) - 20, Kai(1) - Kai(0) + ay, Kai(2) - 20 + ax)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) - Kai(0), Kai(2) - 20, Kai(1) - Kai(0) + ay, Kai(2) - 20 - ax)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1), Kai(2) - 20, Kai(1) - ay, Kai(2) - 20 + ax)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1), Kai(2) - 20, Kai(1) - ay, Kai(2) - 20 - ax)
        Pic_bm.DrawString("作用位置", ft2, Brushes.Cyan, Kai(1) - Kai(0) / 2 - 7 - ft2.Size * 2, Kai(2) - 27 - ft2.Size)

        '--高さ

        Pic_bm.DrawLine(Pens.Cyan, Kai(1) + Kai(0) + 7, Kai(2), Kai(1) + Kai(0) + 27, Kai(2))
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) + Kai(0) + 7, Kai(2) + Kai(0), Kai(1) + Kai(0) + 27, Kai(2) + Kai(0))
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) + Kai(0) + 20, Kai(2), Kai(1) + Kai(0) + 20, Kai(2) + Kai(0))
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) + Kai(0) + 20, Kai(2), Kai(1) + Kai(0) + 20 + ax, Kai(2) + ay)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) + Kai(0) + 20, Kai(2), Kai(1) + Kai(0) + 20 - ax, Kai(2) + ay)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) + Kai(0) + 20, Kai(2) + Kai(0), Kai(1) + Kai(0) + 20 + ax, Kai(2) + Kai(0) - ay)
        Pic_bm.DrawLine(Pens.Cyan, Kai(1) + Kai(0) + 20, Kai(2) + Kai(0), Kai(1) + Kai(0) + 20 - ax, Kai(2) + Kai(0) - ay)
        Pic_bm.DrawString("高さ", ft2, Brushes.Cyan, Kai(1) + Kai(0) + 20 + 5, Kai(2) + Kai(0) / 2 - 7)

        '---おわり
        ft.Dispose()
        ft2.Dispose()
        Pic_gm.Invalidate()

    End Sub
#End Region

#Region "ほろ骨組図作成"
    ''' <summary>
    ''' Index values 0 to 5 choose where the cyan section line and its "断面 n" label fall; any other
    ''' value draws the frame with no marker.
    ''' </summary>
    Public Sub DrawHoro_SKN(ByVal Index As Integer, ByVal Pic_bm As Drawing.Graphics, ByVal Pic_gm As PictureBox)

        Dim M_X As Single
        Dim M_Y As Single
        Dim Kai(11) As Single
        Dim ft As New Font("ＭＳ Ｐゴシック", 14)
        Dim ft2 As New Font("ＭＳ Ｐゴシック", 12)

        '--画面クリア
        Pic_bm.Clear(Color.Black)


        M_X = Pic_gm.ClientRectangle.Width / 2
        ' The centre is moved 20 pixels down, which leaves room for the label above the frame.
        M_Y = Pic_gm.ClientRectangle.Height / 2 + 20


        Kai(0) = 400
        Kai(1) = 100
        Kai(2) = 150
        Kai(3) = 100
        Kai(4) = 20
        Kai(5) = 150
        Kai(6) = 100
        Kai(7) = 105
        Kai(8) = 40
        Kai(9) = 30
        ' The origin is set so the 500 × 135 extent (Kai(0)+Kai(6) by Kai(7)+Kai(9)) is centred on
        ' the point. For example, M_X 300 gives Kai(10) 50.
        Kai(10) = M_X - (Kai(0) + Kai(6)) / 2
        Kai(11) = M_Y - (Kai(7) + Kai(9)) / 2

        ' The top chord is 400 long. The underside returns at depth 100 from x+400 to x+250, rises
        ' 20 along the slope to x+150, and continues at depth 80 to the left end.
        Pic_bm.DrawLine(Pens.White, Kai(10), Kai(11), Kai(10) + Kai(0), Kai(11))
        Pic_bm.DrawLine(Pens.White, Kai(10) + Kai(0), Kai(11) + Kai(1), Kai(10) + Kai(0) - Kai(2), Kai(11) + Kai(1))
        Pic_bm.DrawLine(Pens.White, Kai(10) + Kai(0) - Kai(2), Kai(11) + Kai(1), Kai(10) + Kai(5), Kai(11) + Kai(1) - Kai(4))
        Pic_bm.DrawLine(Pens.White, Kai(10) + Kai(5), Kai(11) + Kai(1) - Kai(4), Kai(10), Kai(11) + Kai(1) - Kai(4))
        ' The connection block extends 100 past the chord end and is 105 deep. Its bottom steps
        ' back 40 to x+360, and the beam below drops a further 30.
        Pic_bm.DrawLine(Pens.White, Kai(10) + Kai(0), Kai(11), Kai(10) + Kai(0) + Kai(6), Kai(11))
        Pic_bm.DrawLine(Pens.White, Kai(10) + Kai(0), Kai(11), Kai(10) + Kai(0), Kai(11) + Kai(7))
        Pic_bm.DrawLine(Pens.White, Kai(10) + Kai(0), Kai(11) + Kai(7), Kai(10) + Kai(0) - Kai(8), Kai(11) + Kai(7))
        Pic_bm.DrawLine(Pens.White, Kai(10) + Kai(0) - Kai(8), Kai(11) + Kai(7), Kai(10) + Kai(0) - Kai(8), Kai(11) + Kai(7) + Kai(9))

        '--改良対象桁長
        Pic_bm.DrawRectangle(Pens.White, Kai(10), Kai(11) + 25, 70, 30)

        '--改良対象桁高
        Pic_bm.DrawRectangle(Pens.White, Kai(10) + Kai(2) + 20, Kai(11) + 30, 150, 25)

        '--改良対象桁・鉛直部材切リ取り処理(重複描画)
        Pic_bm.DrawLine(Pens.Black, Kai(10), Kai(11), Kai(10), Kai(11) + Kai(1))
        Pic_bm.DrawLine(Pens.White, Kai(10) + Kai(0), Kai(11) + Kai(7), Kai(10) + Kai(0) + Kai(6), Kai(11) + Kai(7))

        '--文字
        Moji = "連結部"
        ' Labels are offset 24 pixels left and 8 up from each block's middle. For example, 連結部
        ' lands at (Kai(10)+426, Kai(11)+44.5) and 受梁 at (Kai(10)+406, Kai(11)+112).
        Pic_bm.DrawString(Moji, ft2, Brushes.White, Kai(10) + Kai(0) + Kai(6) / 2 - 24, Kai(11) + Kai(7) / 2 - 8)
        Moji = "受梁"
        Pic_bm.DrawString(Moji, ft2, Brushes.White, Kai(10) + Kai(0) - Kai(8) + (Kai(6) + Kai(8)) / 2 - 24, Kai(11) + Kai(7) + Kai(9) / 2 - 8)

        '--方向矢印
        Moji = "断面 " & Index + 1
        Longes = 3

        ' The section lines fall at x offsets 400, 320, 250, 170, 150 and 70 for Index 0 to 5.
        ' Each line runs from 20 above the chord to 10 below depth 100.
        Select Case Index
            Case 0
                Pic_bm.DrawLine(Pens.Cyan, Kai(10) + Kai(0), Kai(11) - 20, Kai(10) + Kai(0), Kai(11) + Kai(1) + 10)
                Pic_bm.DrawString(Moji, ft, Brushes.Cyan, Kai(10) + Kai(0) - (Longes / 2) * 14 * 20 / 15, Kai(11) - 22 - (14 * 4 / 3))
            Case 1
                Pic_bm.DrawLine(Pens.Cyan, Kai(10) + Kai(0) - 80, Kai(11) - 20, Kai(10) + Kai(0) - 80, Kai(11) + Kai(1) + 10)
                Pic_bm.DrawString(Moji, ft, Brushes.Cyan, Kai(10) + Kai(0) - 80 - (Longes / 2) * 14 * 20 / 15, Kai(11) - 22 - (14 * 4 / 3))
            Case 2
                Pic_bm.DrawLine(Pens.Cyan, Kai(10) + Kai(0) - Kai(2), Kai(11) - 20, Kai(10) + Kai(0) - Kai(2), Kai(11) + Kai(1) + 10)
                Pic_bm.DrawString(Moji, ft, Brushes.Cyan, Kai(10) + Kai(0) - Kai(2) - (Longes / 2) * 14 * 20 / 15, Kai(11) - 22 - (14 * 4 / 3))
            Case 3
                Pic_bm.DrawLine(Pens.Cyan, Kai(10) + 170, Kai(11) - 20, Kai(10) + 170, Kai(11) + Kai(1) + 10)
                Pic_bm.DrawString(Moji, ft, Brushes.Cyan, Kai(10) + 170 - (Longes / 2) * 14 * 20 / 15, Kai(11) - 22 - (14 * 4 / 3))
            Case 4
                Pic_bm.DrawLine(Pens.Cyan, Kai(10) + Kai(5), Kai(11) - 20, Kai(10) + Kai(5), Kai(11) + Kai(1) + 10)
                Pic_bm.DrawString(Moji, ft, Brushes.Cyan, Kai(10) + Kai(5) - (Longes / 2) * 14 * 20 / 15, Kai(11) - 22 - (14 * 4 / 3))
            Case 5
                Pic_bm.DrawLine(Pens.Cyan, Kai(10) + 70, Kai(11) - 20, Kai(10) + 70, Kai(11) + Kai(1) + 10)
                Pic_bm.DrawString(Moji, ft, Brushes.Cyan, Kai(10) + 70 - (Longes / 2) * 14 * 20 / 15, Kai(11) - 22 - (14 * 4 / 3))
        End Select

        '---おわり
        ft.Dispose()
        ft2.Dispose()
        Pic_gm.Invalidate()

    End Sub

#End Region

#Region "ほろ骨組図（吊部材）作成"
    ''' <summary>
    ''' Index sets how far the bottom is raised (Kai(4)), where the inner block starts and how tall
    ''' it is (Kai(5), Kai(6)), and whether the block is drawn (Kai(8)). Values outside 0 to 5 leave
    ''' these at zero, which gives a full-depth bottom and no block.
    ''' </summary>
    Public Sub DrawHoro_DMN(ByVal Index As Integer, ByVal Pic_bm As Drawing.Graphics, ByVal Pic_gm As PictureBox)

        Dim M_X As Single
        Dim M_Y As Single
        Dim Kai(11) As Single
        Dim ft As New Font("ＭＳ Ｐゴシック", 14)
        Dim ft2 As New Font("ＭＳ Ｐゴシック", 12)

        '--画面クリア
        Pic_bm.Clear(Color.Black)

        M_X = Pic_gm.ClientRectangle.Width / 2
        M_Y = Pic_gm.ClientRectangle.Height / 2 + 20


        ' The section has a half-width of 60 and a depth of 100, with a 4-pixel 45° step starting
        ' 60 down. Kai(7) and Kai(9) only set the vertical centring, so Kai(11) = M_Y − 67.5.
        Kai(0) = 60
        Kai(1) = 100
        Kai(2) = 60
        Kai(3) = 4
        Kai(7) = 105
        Kai(9) = 30
        Kai(10) = M_X
        Kai(11) = M_Y - (Kai(7) + Kai(9)) / 2

        Select Case Index
            Case 0
                Kai(4) = 0
                Kai(5) = 30
                Kai(6) = 25
                Kai(8) = 0 'ブロック
            Case 1
                Kai(4) = 0
                Kai(5) = 30
                Kai(6) = 25
                Kai(8) = 1 'ブロック
            Case 2
                Kai(4) = 0
                Kai(5) = 30
                Kai(6) = 25
                Kai(8) = 1 'ブロック
            Case 3
                Kai(4) = 20
                Kai(5) = 30
                Kai(6) = 25
                Kai(8) = 1 'ブロック
            Case 4
                Kai(4) = 20
                Kai(5) = 25
                Kai(6) = 30
                Kai(8) = 0 'ブロック
            Case 5
                Kai(4) = 20
                Kai(5) = 25
                Kai(6) = 30
                Kai(8) = 1  'ブロック
        End Select

        '--左右の外形線
        For i As Integer = 0 To 1
            Pic_bm.DrawLine(Pens.White, Kai(10), Kai(11), Kai(10) + Kai(0) * CSng((-1) ^ i), Kai(11))
            Pic_bm.DrawLine(Pens.White, Kai(10) + Kai(0) * CSng((-1) ^ i), Kai(11), Kai(10) + Kai(0) * CSng((-1) ^ i), Kai(11) + Kai(2))
            Pic_bm.DrawLine(Pens.White, Kai(10) + Kai(0) * CSng((-1) ^ i), Kai(11) + Kai(2), Kai(10) + (Kai(0) + Kai(3)) * CSng((-1) ^ i), Kai(11) + Kai(2) + Kai(3))
            Pic_bm.DrawLine(Pens.White, Kai(10) + (Kai(0) + Kai(3)) * CSng((-1) ^ i), Kai(11) + Kai(2) + Kai(3), Kai(10) + (Kai(0) + Kai(3)) * CSng((-1) ^ i), Kai(11) + Kai(1) - Kai(4))
            Pic_bm.DrawLine(Pens.White, Kai(10), Kai(11) + Kai(1) - Kai(4), Kai(10) + (Kai(0) + Kai(3)) * CSng((-1) ^ i), Kai(11) + Kai(1) - Kai(4))
        Next

        '--ブロックの場合
        If Kai(8) Then
            For i As Integer = 0 To 1
                Pic_bm.DrawLine(Pens.White, Kai(10), Kai(11) + Kai(5), Kai(10) + 30 * CSng((-1) ^ i), Kai(11) + Kai(5))
                Pic_bm.DrawLine(Pens.White, Kai(10) + 30 * CSng((-1) ^ i), Kai(11) + Kai(5), Kai(10) + 35 * CSng((-1) ^ i), Kai(11) + Kai(5) + 5)
                Pic_bm.DrawLine(Pens.White, Kai(10) + 35 * CSng((-1) ^ i), Kai(11) + Kai(5) + 5, Kai(10) + 35 * CSng((-1) ^ i), Kai(11) + Kai(5) + Kai(6) - 10)
                Pic_bm.DrawLine(Pens.White, Kai(10) + 35 * CSng((-1) ^ i), Kai(11) + Kai(5) + Kai(6) - 10, Kai(10), Kai(11) + Kai(5) + Kai(6))
            Next
        End If

        '---おわり
        ft.Dispose()
        ft2.Dispose()
        Pic_gm.Invalidate()

    End Sub
#End Region

End Module

Imports System.Drawing.Drawing2D

''' <summary>
''' Influence-line pattern previews for the 影響線 panel (FrmM_EksJkn) and the moving-load
''' list (frmTKList). Ckpos 0 is the receiving beam (受梁), 1 the main girder (主桁) and -1 a
''' member-free sketch of three equal spans. The beam is drawn on its supports from the pile
''' layout, with a sketch of the influence line for the middle span.
''' </summary>
Module Draw_EK

    Private Sp() As Double          ' 支点位置
    Private Sx As Single            ' 尺度（画素／ｍ）
    Private X0 As Single            ' 左端支点の画面Ｘ
    Private Xe As Single            ' 右端支点の画面Ｘ
    Private Yb As Single            ' 桁の画面Ｙ
    Private Ye As Single            ' 影響線基線の画面Ｙ
    Private Ya As Single            ' 影響線縦距の最大画素

    '-----------------------------------------------------------------------
    ' 移動荷重の載荷方法（桁列パターン）の表示
    '-----------------------------------------------------------------------
    Public Sub Draw_ETK_Ptn(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal Ptn As Integer)
        ' Passing Ckpos -1 makes Set_EK_Shiten skip the pile layout and use its default supports
        ' at 0, 1, 2 and 3, so this preview draws three equal spans with no member name in the
        ' title.
        Call Draw_ETK_Ptn(Pic_bm, Pic_gm, -1, Ptn)
    End Sub

    Public Sub Draw_ETK_Ptn(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal Ckpos As Integer, ByVal Ptn As Integer)
        Dim Font12 As New Font("ＭＳ Ｐゴシック", 12)
        Dim xp As Single

        Call Draw_EK_Base(Pic_bm, Pic_gm, Ckpos, "移動荷重の載荷方法", Ptn, Font12)

        ' A negative Ptn draws only the title, beam, supports and influence line. Otherwise xp is
        ' the pixel x of the middle of the span Ek_Span picks. For supports {0, 1, 2, 3} that span
        ' is 1, so xp = X0 + Sx * 1.5.
        If Ptn >= 0 Then
            ' 着目径間の最大縦距の位置に移動荷重（２軸）を置く
            xp = CSng(X0 + Sx * ((Sp(Ek_Span()) + Sp(Ek_Span() + 1)) / 2 - Sp(0)))
            ' Pattern 2 puts two loads 72 pixels apart, one on each side of xp, with their
            ' direction arrows pointing opposite ways.
            If Ptn = 1 Then
                ' パターン２は逆向きにも載荷する
                Call Draw_EK_Car(Pic_bm, xp - 36, 1)
                Call Draw_EK_Car(Pic_bm, xp + 36, -1)
            Else
                Call Draw_EK_Car(Pic_bm, xp, 1)
            End If
        End If

        Font12.Dispose()
        ' Invalidate makes the picture box repaint, so the drawing on its bitmap becomes visible.
        Pic_gm.Invalidate()
    End Sub

    '-----------------------------------------------------------------------
    ' 影響線の使用方法の表示
    '-----------------------------------------------------------------------
    Public Sub Draw_EK_SPtn(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal Ptn As Integer)
        Call Draw_EK_SPtn(Pic_bm, Pic_gm, -1, Ptn)
    End Sub

    Public Sub Draw_EK_SPtn(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal Ckpos As Integer, ByVal Ptn As Integer)
        Dim Font12 As New Font("ＭＳ Ｐゴシック", 12)
        Dim i As Integer
        Dim xs As Single
        Dim v As Double
        Dim fsw As Boolean
        Dim Bru As New HatchBrush(HatchStyle.BackwardDiagonal, Color.Cyan, Color.Black)
        Dim Brm As New HatchBrush(HatchStyle.ForwardDiagonal, Color.Magenta, Color.Black)

        Call Draw_EK_Base(Pic_bm, Pic_gm, Ckpos, "影響線の使用方法", Ptn, Font12)

        ' 載荷範囲（網掛け）：１正の部分 ２負の部分 ３正負とも ４着目径間
        If Ptn >= 0 Then
            ' The loop steps one pixel column at a time. Ek_Val sets i through its ByRef argument
            ' to the span that holds the column, and Case Else reads i.
            For xs = X0 To Xe
                v = Ek_Val((xs - X0) / Sx + Sp(0), i)
                Select Case Ptn
                    Case 0 : fsw = v > 0
                    Case 1 : fsw = v < 0
                    Case 2 : fsw = True
                    ' Case Else takes Ptn 3 and above, so only the middle span is hatched,
                    ' whatever the sign of its ordinates.
                    Case Else : fsw = (i = Ek_Span())
                End Select
                ' Columns where the ordinate is exactly 0, such as those over a support, get no
                ' fill.
                If fsw And v <> 0 Then
                    If v > 0 Then
                        Pic_bm.FillRectangle(Bru, xs, CSng(Ye - Ya * v), 1.0F, CSng(Ya * v))
                    Else
                        Pic_bm.FillRectangle(Brm, xs, Ye, 1.0F, CSng(-Ya * v))
                    End If
                End If
            Next
            ' The influence line is drawn again so the hatching does not cover it.
            Call Draw_EK_Line(Pic_bm)
        End If

        Bru.Dispose()
        Brm.Dispose()
        Font12.Dispose()
        Pic_gm.Invalidate()
    End Sub

    '-----------------------------------------------------------------------
    ' 共通部分：表題・桁と支点・影響線
    '-----------------------------------------------------------------------
    Private Sub Draw_EK_Base(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal Ckpos As Integer, ByVal Mj As String, ByVal Ptn As Integer, ByVal Fnt As Font)
        Dim i As Integer
        Dim x As Single
        Dim W As Single = Pic_gm.ClientRectangle.Width
        Dim H As Single = Pic_gm.ClientRectangle.Height

        Pic_bm.Clear(Color.Black)

        ' Sp must be filled before the scale is worked out. Set_EK_Shiten always leaves the last
        ' support beyond the first, so the division below is never by zero.
        Call Set_EK_Shiten(Ckpos)
        ' 60 pixels of width are kept as margin, 30 on each side. For W = 360 and supports 0 to 3,
        ' Sx = 300 / 3 = 100, and Xe comes out at 330.
        Sx = (W - 60) / (Sp(Sp.Length - 1) - Sp(0))
        X0 = 30
        Xe = CSng(X0 + Sx * (Sp(Sp.Length - 1) - Sp(0)))
        Yb = H * 0.45
        Ye = H * 0.78
        Ya = H * 0.18

        If Ckpos = 0 Then
            Mj = "受梁　" & Mj
        ElseIf Ckpos = 1 Then
            Mj = "主桁　" & Mj
        End If
        ' The pattern number is shown counting from 1.
        If Ptn >= 0 Then Mj = Mj & "　パターン" & CStr(Ptn + 1)
        Pic_bm.DrawString(Mj, Fnt, Brushes.White, 4, 4)

        ' 桁と支点
        Dim Pb As New Pen(Color.White, 3)
        Pic_bm.DrawLine(Pb, X0, Yb, Xe, Yb)
        Pb.Dispose()
        For i = 0 To Sp.Length - 1
            x = CSng(X0 + Sx * (Sp(i) - Sp(0)))
            Pic_bm.DrawPolygon(Pens.White, New PointF() {New PointF(x, Yb + 2), New PointF(x - 7, Yb + 14), New PointF(x + 7, Yb + 14)})
            Pic_bm.DrawLine(Pens.DimGray, x, Yb + 16, x, Ye)
        Next

        ' 影響線の基線
        Pic_bm.DrawLine(Pens.White, X0 - 10, Ye, Xe + 10, Ye)
        ' Draw_EK_SPtn draws this line a second time, after its hatching.
        Call Draw_EK_Line(Pic_bm)
    End Sub

    Private Sub Draw_EK_Line(ByVal Pic_bm As Graphics)
        Dim xs As Single
        Dim i As Integer
        Dim Pt As New List(Of PointF)

        For xs = X0 To Xe
            Pt.Add(New PointF(xs, CSng(Ye - Ya * Ek_Val((xs - X0) / Sx + Sp(0), i))))
        Next
        ' DrawLines needs at least two points.
        If Pt.Count > 1 Then Pic_bm.DrawLines(Pens.Yellow, Pt.ToArray())
    End Sub

    ' 移動荷重（２軸の集中荷重と進行方向）　Dr = 1 右向き、-1 左向き
    Private Sub Draw_EK_Car(ByVal Pic_bm As Graphics, ByVal xp As Single, ByVal Dr As Integer)
        Dim k As Integer
        Dim x As Single
        Dim y As Single = Yb - 40
        Dim Pn As New Pen(Color.Orange, 2)

        ' The arrow cap sits at the end point of each line drawn with Pn. The axle lines run
        ' downward and end 4 pixels above the beam, so their heads point at it.
        Pn.CustomEndCap = New AdjustableArrowCap(4, 4)
        For k = -1 To 1 Step 2
            x = xp + k * 16
            Pic_bm.DrawLine(Pn, x, y + 8, x, Yb - 4)
        Next
        Pic_bm.DrawRectangle(Pens.Orange, xp - 24, y - 6, 48, 14)
        ' Dr swaps the two end points, so the arrowhead points right when Dr is 1 and left when it
        ' is -1.
        Pic_bm.DrawLine(Pn, xp - 14 * Dr, y - 14, xp + 14 * Dr, y - 14)
        Pn.Dispose()
    End Sub

    ' 支点位置：Uk_Pos = 0 なら受梁は Y_Pos 上、主桁は T_Pos 上（Draw_BK.DrawGR_KuiPos と同じ向き）
    Private Sub Set_EK_Shiten(ByVal Ckpos As Integer)
        Dim i As Integer
        Dim sw As Integer
        Dim n As Integer

        sw = Ckpos
        ' When Uk_Pos is not 0, the two members swap which pile coordinates they use.
        If Uk_Pos <> 0 Then sw = 1 - Ckpos
        ' Ckpos -1 always falls through to the default. It is also used when fewer than two piles
        ' lie on the chosen line.
        If Ckpos >= 0 AndAlso Kui_P(1 - sw) > 1 Then
            n = Kui_P(1 - sw)
            ReDim Sp(n - 1)
            For i = 1 To n
                If sw = 0 Then
                    Sp(i - 1) = Y_Pos(i)
                Else
                    Sp(i - 1) = T_Pos(i)
                End If
            Next
            ' The pile positions are kept only if the last lies beyond the first. Otherwise the
            ' code falls through to the three-span default.
            If Sp(n - 1) > Sp(0) Then Exit Sub
        End If
        Sp = New Double() {0.0, 1.0, 2.0, 3.0}
    End Sub

    ' 着目径間（中央の径間）
    Private Function Ek_Span() As Integer
        ' For 4 supports this gives span 1 of 0 to 2. With an even number of spans it takes the
        ' one just left of centre, e.g. span 1 of 0 to 3 for 5 supports. Two supports give 0.
        Return (Sp.Length - 2) \ 2
    End Function

    ' 影響線の縦距（着目径間で正、隣の径間ごとに符号が変わり小さくなる）　Span : 位置 x の径間
    Private Function Ek_Val(ByVal x As Double, ByRef Span As Integer) As Double
        Dim k As Integer
        Dim d As Integer

        For k = 0 To Sp.Length - 2
            ' An x beyond the last support is counted in the last span.
            If x <= Sp(k + 1) Or k = Sp.Length - 2 Then Exit For
        Next
        Span = k
        ' Two supports at the same position give a span of zero length, and its ordinate is 0.
        If Sp(k + 1) <= Sp(k) Then Return 0.0
        d = Math.Abs(k - Ek_Span())
        ' Each span gets a half sine whose height is 0.4^d, with d the number of spans away from
        ' the middle one, and the sign flips with each step. For supports {0, 1, 2, 3}, x = 0.5
        ' gives -0.4 and x = 1.5 gives 1.
        Return (-1) ^ d * 0.4 ^ d * Math.Sin(Math.PI * (x - Sp(k)) / (Sp(k + 1) - Sp(k)))
    End Function

End Module

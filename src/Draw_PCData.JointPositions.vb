' Draws a precast joint-position diagram onto the supplied Graphics and then invalidates the
' PictureBox so the bitmap is repainted. A fixed stepped outline is drawn symmetric about the
' horizontal centre. Up to two connection pieces follow, and which of them appear depends on the
' group Index falls in, compared with a count taken from Blgdata. The corner points of those
' pieces are collected in Pts, and Index chooses one of them to mark with a red rectangle
' captioned by two parts of Mj. The pen and fonts are created on each call and disposed before
' returning.
Option Strict Off
Option Explicit On

Imports System.Math

Partial Module Draw_PCData

    '==============================================================================
    '		プレキャスト用関数
    '
    '	プレキャスト継ぎ手位置描画
    Sub Draw_HoroPos(
                    ByVal Pic_bm As Graphics,
                    ByVal Pic_gm As PictureBox,
                    ByVal Index As Integer,
                    ByVal Mj As String
                    )
        Dim ln, i, k, Cf As Integer, et, htu(1) As Integer
        Dim x1, y1, x2, y2, cx, Cty As Single
        Dim Mvl(4) As Single
        Dim Lj, Lr As String
        Dim Pts(7) As Point
        Dim actpen As Pen
        Dim obFnt0, obFnt1, obFnt2 As Font
        Pic_bm.Clear(Color.Black)

        '        クライアント領域の中心を求める
        cx = Pic_gm.ClientRectangle.Width / 2
        Cty = (Pic_gm.ClientRectangle.Height / 2) + 20
        actpen = New Pen(Color.Red, 3)
        '        使用フォント
        obFnt0 = New Font("ＭＳ Ｐゴシック", 11)
        obFnt1 = New Font("ＭＳ Ｐゴシック", 9)
        obFnt2 = New Font("ＭＳ Ｐゴシック", 8)

        '------------------------------------------- 前面 --------------------
        Mvl(0) = 34 : Mvl(1) = 62 : Mvl(2) = 28 : Mvl(3) = 75

        '-----------　表示　前面　----------
        For i = 0 To 1
            '-------- 左右 ------------------
            '-------- 1 --------------
            x1 = cx : y1 = 53 : x2 = x1 + Mvl(0) * Pow(-1, i) : y2 = y1
            ' Pow(-1, i) is +1 on the first pass and -1 on the second, so the same four segments
            ' are drawn rightward from cx and then mirrored leftward; each pass steps out 34, down
            ' 62, out 28 and down 75 pixels from y = 53.
            Pic_bm.DrawLine(Pens.White, x1, y1, x2, y2)  '-- 下辺
            x1 = x2 : y1 = y2 : x2 = x1 : y2 = y1 + Mvl(1)
            Pic_bm.DrawLine(Pens.White, x1, y1, x2, y2)  '-- 上辺
            '-------- 2 --------------
            x1 = x2 : y1 = y2 : x2 = x1 + Mvl(2) * Pow(-1, i) : y2 = y1
            Pic_bm.DrawLine(Pens.White, x1, y1, x2, y2)  '-- 下辺
            x1 = x2 : y1 = y2 : x2 = x1 : y2 = y1 + Mvl(3)
            Pic_bm.DrawLine(Pens.White, x1, y1, x2, y2)  '-- 上辺
        Next i
        '----- 端点
        Cf = Index Mod 6 + 1 : et = Int((Index + 3) / 6)
        ' Cf ends as (Index + 3) Mod 6, a position 0 to 5 into Pts, while et = Int((Index + 3) /
        ' 6) numbers the group of six; e.g. Index 4 gives et = Int(7 / 6) = 1 and Cf = 1, and
        ' Index 0 gives et = 0 and Cf = 3.
        Cf = (Index + 3) Mod 6


        '-------- 連結 ------------------
        If Blgdata.Kihon.UkehariPos = 0 Then
            ' ln is Blgdata.Num(0) when Kihon.UkehariPos is 0 and Num(1) otherwise; below it only
            ' serves to recognise the last group.
            ln = Blgdata.Num(0)
        Else
            ln = Blgdata.Num(1)
        End If


        ' htu(0) enables the left piece (i = 0, starting at x = 9) and htu(1) the right piece
        ' (starting at 2 × cx − 9): the first group shows only the right piece, the last group (et
        ' = ln − 1) only the left, others both. Case 0 is tested first, so with ln = 1 group 0
        ' still shows only the right piece.
        Select Case et
            Case 0 : htu(0) = 0 : htu(1) = 1
            Case ln - 1 : htu(0) = 1 : htu(1) = 0
            Case Else : htu(0) = 1 : htu(1) = 1
        End Select

        Mvl(0) = 150 : Mvl(1) = 58 : Mvl(2) = 56 : Mvl(3) = 28 : Mvl(4) = 18
        k = 0 : i = 0
        Do
            If htu(i) <> 0 Then
                '-------- 上 右=-1 左=1 ------------------
                '-------- 1 --------------
                x1 = cx - (cx - 9) * Pow(-1, i) : y1 = 53 : x2 = x1 + Mvl(0) * Pow(-1, i) : y2 = y1
                Pic_bm.DrawLine(Pens.White, x1, y1, x2, y2)  '-- 下辺
                x1 = x2 : y1 = y2 : x2 = x1 : y2 = y1 + Mvl(1)
                Pic_bm.DrawLine(Pens.White, x1, y1, x2, y2)  '-- 上辺
                ' Pts(0..2) collect the left piece's corners and Pts(3..5) the right piece's,
                ' since k is 0 then 3; e.g. on the left pass Pts(2) = (159, 111), Pts(1) = (103,
                ' 111) after the 56-pixel step back, and Pts(0) = (75, 93) after the 28 by 18
                ' diagonal.
                x1 = x2 : y1 = y2 : Pts(i + 2).X = x1 : Pts(i + 2).Y = y1
                '-------- 2 --------------
                x2 = x1 - Mvl(2) * Pow(-1, i) : y2 = y1
                Pic_bm.DrawLine(Pens.White, x1, y1, x2, y2)  '-- 下辺
                x1 = x2 : y1 = y2 : Pts(k + 1).X = x1 : Pts(k + 1).Y = y1
                '-------- 3 --------------
                x2 = x1 - Mvl(3) * Pow(-1, i) : y2 = y1 - Mvl(4)
                Pic_bm.DrawLine(Pens.White, x1, y1, x2, y2)  '-- 上辺
                '-------- 4 --------------
                x1 = x2 : y1 = y2 : Pts(k + 2 * i).X = x1 : Pts(k + 2 * i).Y = y1
                x2 = cx - (cx - 9) * Pow(-1, i) : y2 = y1
                Pic_bm.DrawLine(Pens.White, x1, y1, x2, y2)  '-- 上辺
            End If
            '-------------------------------------------
            k = k + 3 : i = i + 1
        Loop Until i > 1
        '----- 端点
        Moji = "連結部" & (et + 1)
        Pic_bm.DrawString(Moji, obFnt0, Brushes.White, 166 + 2, 75 + 3)
        '----- 四角
        x1 = Pts(Cf).X - 3
        y1 = 50
        x2 = 3 + 3
        y2 = Pts(Cf).Y - 50 + 6
        Pic_bm.DrawRectangle(actpen, x1, y1, x2, y2)

        ' Lj is Mj without its last four characters and Lr is its last three, so the fourth
        ' character from the end is dropped; e.g. "ABCDEFG" gives "ABC" and "EFG". Left throws
        ' when Mj is shorter than four characters.
        Lj = Left(Mj, Len(Mj) - 4) : Lr = Right(Mj, 3)

        ' Both caption lines start 26.4 pixels left of the marked point's X, 5 and 22 pixels below
        ' the rectangle's bottom edge.
        Pic_bm.DrawString(Lj, obFnt0, Brushes.Red, x1 + 3 - 26.4, y1 + y2 + 5)
        Pic_bm.DrawString(Lr, obFnt0, Brushes.Red, x1 + 3 - 26.4, y1 + y2 + 22)

        actpen.Dispose()
        obFnt0.Dispose()
        obFnt1.Dispose()
        obFnt2.Dispose()
        '        再描画
        Pic_gm.Invalidate()

    End Sub

End Module 'Draw_PCData

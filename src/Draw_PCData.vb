' Draws a fixed, unscaled schematic of a beam section onto a caller-supplied Graphics, with cyan
' dimension marks labelled a to f, for display in a PictureBox. All geometry comes from constant
' widths held in one scratch array, so nothing the user enters changes the picture. The outline is
' drawn first as a running x cursor walks left to right, and then each labelled dimension is
' placed by recomputing its own start offset. Option Strict Off lets the Double results of the
' divisions below be stored in Single variables without explicit conversion.
Option Strict Off
Option Explicit On

Imports AECLicense2
Imports System.IO.Compression

Partial Module Draw_PCData
    Private GreenPen As New Pen(System.Drawing.Color.GreenYellow)
    Public Longes As Single
    Public sw_Hrs_FLG As Integer                      '補正比率　採用時 ON(1)
#Region "*** 受梁－桁長 ***"
    ''' <summary>
    ''' Clears Pic_bm, draws the outline and its overall length dimension, then marks a to f, and
    ''' finally invalidates Pic_gm so the result is repainted. The outline is 300 units wide and is
    ''' centred horizontally on the control.
    ''' </summary>
    Public Sub DrawUkehari_T(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox)
        Dim W_X, W_Y As Single

        Dim WH(5) As Single
        Dim n As Integer

        Dim fntArial14 As New Font("ＭＳ Ｐゴシック", 14)
        Dim fntArial11 As New Font("ＭＳ Ｐゴシック", 11)

        Pic_bm.Clear(System.Drawing.Color.Black)

        ' W_X - 150 is the left edge of the drawing and W_Y + 33 is its baseline.
        W_X = Pic_gm.ClientRectangle.Width / 2
        W_Y = Pic_gm.ClientRectangle.Height / 2 + 14

        '描画



        WH(5) = 10

        ' After the divisions below, the drawing widths are WH(1)=21 (slope run), WH(2)=51 (notch
        ' top), WH(3)=42 (middle bottom) and WH(4)=36 (end bottoms), with a notch depth of
        ' WH(5)=10.
        WH(1) = 84
        WH(2) = 102
        WH(3) = 42
        WH(4) = 72

        WH(1) = WH(1) / 4
        WH(2) = WH(2) / 2
        WH(3) = WH(3) / 1
        WH(4) = WH(4) / 2

        Pic_bm.DrawLine(Pens.White, W_X - 150, W_Y + 33, W_X - 150 + WH(4), W_Y + 33) '下線
        ' WH(0) is a running x cursor, and each drawn segment advances it.
        WH(0) = W_X - 150 + WH(4)

        ' Runs exactly once to draw the first notch: a rising slope, a flat top raised 10 above
        ' the baseline, a falling slope, then the 42-wide middle bottom.
        For n = 1 To 1


            Pic_bm.DrawLine(Pens.White, W_X - 150 + WH(4), W_Y + 33, WH(0) + WH(1), W_Y + 33 - WH(5)) '上線・左 
            Pic_bm.DrawLine(Pens.White, WH(0) + WH(1), W_Y + 33 - WH(5), WH(0) + WH(1) + WH(2), W_Y + 33 - WH(5)) '上線・中央

            Pic_bm.DrawLine(Pens.White, WH(0) + WH(1) + WH(2), W_Y + 33 - WH(5), WH(0) + 2 * WH(1) + WH(2), W_Y + 33) '上線・右
            Pic_bm.DrawLine(Pens.White, WH(0) + 2 * WH(1) + WH(2), W_Y + 33, WH(0) + 2 * WH(1) + WH(2) + WH(3), W_Y + 33) '下線

            ' Advances the cursor by 2*21+51+42 = 135, so it moves from x0+36 to x0+171.
            WH(0) = WH(0) + 2 * WH(1) + WH(2) + WH(3)

        Next n

        ' Draws the second notch in the same way, but it ends with the 36-wide end bottom instead
        ' of the middle one.
        Pic_bm.DrawLine(Pens.White, WH(0), W_Y + 33, WH(0) + WH(1), W_Y + 33 - WH(5)) '上線・左
        Pic_bm.DrawLine(Pens.White, WH(0) + WH(1), W_Y + 33 - WH(5), WH(0) + WH(1) + WH(2), W_Y + 33 - WH(5)) '上線・中央
        Pic_bm.DrawLine(Pens.White, WH(0) + WH(1) + WH(2), W_Y + 33 - WH(5), WH(0) + 2 * WH(1) + WH(2), W_Y + 33) '上線・右
        Pic_bm.DrawLine(Pens.White, WH(0) + 2 * WH(1) + WH(2), W_Y + 33, WH(0) + 2 * WH(1) + WH(2) + WH(4), W_Y + 33) '下線

        ' The cursor reaches x0+171+129 = x0+300, which is W_X+150, so the shape is symmetric
        ' about the centre.
        WH(0) = WH(0) + 2 * WH(1) + WH(2) + WH(4)

        ' Closes the outline with its right side, top and left side; the top is at W_Y-14, which
        ' makes the section 47 tall.
        Pic_bm.DrawLine(Pens.White, WH(0), W_Y + 33, WH(0), W_Y - 14) '右
        Pic_bm.DrawLine(Pens.White, WH(0), W_Y - 14, W_X - 150, W_Y - 14) '上
        Pic_bm.DrawLine(Pens.White, W_X - 150, W_Y - 14, W_X - 150, W_Y + 33) '左

        ' Extension lines and a dimension line at W_Y-47 show the full 300-unit length.
        Pic_bm.DrawLine(Pens.White, W_X - 150, W_Y - 20, W_X - 150, W_Y - 53) '左
        Pic_bm.DrawLine(Pens.White, WH(0), W_Y - 20, WH(0), W_Y - 53) '右

        Pic_bm.DrawLine(Pens.White, W_X - 150, W_Y - 47, WH(0), W_Y - 47) '上
        ' For horizontal dimension lines, ay is the arrowhead's length along the line and ax is
        ' its spread across it; the vertical dimensions swap the two.
        Pic_bm.DrawLine(Pens.White, W_X - 150, W_Y - 47, W_X - 150 + ay, W_Y - 47 - ax) '寸法線矢印左 
        Pic_bm.DrawLine(Pens.White, W_X - 150, W_Y - 47, W_X - 150 + ay, W_Y - 47 + ax) '寸法線矢印左 

        Pic_bm.DrawLine(Pens.White, WH(0), W_Y - 47, WH(0) - ay, W_Y - 47 - ax) '寸法線矢印右 
        Pic_bm.DrawLine(Pens.White, WH(0), W_Y - 47, WH(0) - ay, W_Y - 47 + ax) '寸法線矢印右 

        Pic_bm.DrawString("受梁－桁長", fntArial14, Brushes.White, 3, 3) '字入れ( X,Y)
        Pic_bm.DrawString("受梁長", fntArial11, Brushes.White, W_X - 22, W_Y - 50 - 15) '字入れ

        ' These values are the same as before; only WH(0) is reset here, to 21+51+42+21 = 135,
        ' which is the offset of the second notch's rising slope from x0+36.
        WH(5) = 10

        WH(1) = 84
        WH(2) = 102
        WH(3) = 42
        WH(4) = 72

        WH(1) = WH(1) / 4
        WH(2) = WH(2) / 2
        WH(3) = WH(3) / 1
        WH(4) = WH(4) / 2

        WH(0) = WH(1) + WH(2) + WH(3) + WH(1)
        '-------------------------------------------------------------------------
        Moji = "a"

        ' Mark a is drawn at x0+36+135+21+25.5 = x0+217.5, the middle of the second notch's top.
        ' Its arrows point inward from outside, onto the notch top and the baseline, to show the
        ' 10-unit depth.
        Pic_bm.DrawLine(Pens.Cyan, W_X - 150 + WH(0) + WH(4) + WH(1) + 7, W_Y + 33, W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) - 7, W_Y + 33)
        Pic_bm.DrawLine(Pens.Cyan, W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2, W_Y + 33 - WH(5), W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2, W_Y + 14 - WH(5))
        Pic_bm.DrawLine(Pens.Cyan, W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2, W_Y + 33, W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2, W_Y + 53)
        Pic_bm.DrawLine(Pens.Cyan, W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2, W_Y + 33 - WH(5), W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2 + ax, W_Y + 33 - WH(5) - ay) ' 寸法線矢印上 
        Pic_bm.DrawLine(Pens.Cyan, W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2, W_Y + 33 - WH(5), W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2 - ax, W_Y + 33 - WH(5) - ay) ' 寸法線矢印上 
        Pic_bm.DrawLine(Pens.Cyan, W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2, W_Y + 33, W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2 + ax, W_Y + 33 + ay) ' 寸法線矢印下
        Pic_bm.DrawLine(Pens.Cyan, W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2, W_Y + 33, W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2 - ax, W_Y + 33 + ay) ' 寸法線矢印下
        Pic_bm.DrawString(Moji, fntArial11, Brushes.Cyan, W_X - 150 + WH(0) + WH(4) + WH(1) + WH(2) / 2 + 3, W_Y + 33 + 6)

        '-------------------------------------------------------------------------
        Moji = "b"

        ' Mark b spans the left end bottom, from x0 to x0+36.
        WH(0) = W_X - 150

        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 40, WH(0), W_Y + 60)
        Pic_bm.DrawLine(Pens.Cyan, WH(0) + WH(4), W_Y + 40, WH(0) + WH(4), W_Y + 60)
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 53, WH(0) + WH(4), W_Y + 53)
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 53, WH(0) + ay, W_Y + 53 + ax) ' 寸法線矢印左
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 53, WH(0) + ay, W_Y + 53 - ax) ' 寸法線矢印左 
        Pic_bm.DrawLine(Pens.Cyan, WH(0) + WH(4), W_Y + 53, WH(0) + WH(4) - ay, W_Y + 53 + ax) '寸法線矢印右 
        Pic_bm.DrawLine(Pens.Cyan, WH(0) + WH(4), W_Y + 53, WH(0) + WH(4) - ay, W_Y + 53 - ax) '寸法線矢印右 
        Pic_bm.DrawString(Moji, fntArial11, Brushes.Cyan, WH(0) + WH(4) / 2 - 4, W_Y + 53 + 2)
        '-------------------------------------------------------------------------
        Moji = "c"

        ' Walks the outline from x0 through 36, 72, 84 and 72 to reach x0+264-21 = x0+243, so that
        ' c spans the 21-wide run of the second notch's falling slope.
        WH(0) = W_X - 150 + WH(4)

        WH(0) = WH(0) + WH(1) + WH(2)

        WH(0) = WH(0) + WH(1) + WH(3)

        WH(0) = WH(0) + WH(1) + WH(2)

        ' This extension line starts 10 higher, at W_Y+30, so that it reaches up from the raised
        ' notch end.
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 40 - WH(5), WH(0), W_Y + 60)
        Pic_bm.DrawLine(Pens.Cyan, WH(0) + WH(1), W_Y + 40, WH(0) + WH(1), W_Y + 60)
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 53, WH(0) + WH(1), W_Y + 53)

        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 53, WH(0) + ay, W_Y + 53 + ax) ' 寸法線矢印左 
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 53, WH(0) + ay, W_Y + 53 - ax) ' 寸法線矢印左 
        Pic_bm.DrawLine(Pens.Cyan, WH(0) + WH(1), W_Y + 53, WH(0) + WH(1) - ay, W_Y + 53 + ax) ' 寸法線矢印右 
        Pic_bm.DrawLine(Pens.Cyan, WH(0) + WH(1), W_Y + 53, WH(0) + WH(1) - ay, W_Y + 53 - ax) ' 寸法線矢印右 

        Pic_bm.DrawString(Moji, fntArial11, Brushes.Cyan, WH(0) + WH(1) / 2 - 4, W_Y + 53 + 2)

        '-------------------------------------------------------------------------
        Moji = "d"

        ' Mark d spans the first notch's flat top, from x0+57 to x0+108.
        WH(0) = W_X - 150 + WH(4) + WH(1)
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 40 - WH(5), WH(0), W_Y + 60)
        Pic_bm.DrawLine(Pens.Cyan, WH(0) + WH(2), W_Y + 40 - WH(5), WH(0) + WH(2), W_Y + 60)
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 53, WH(0) + WH(2), W_Y + 53)
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 53, WH(0) + ay, W_Y + 53 + ax) ' 寸法線矢印左 
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 53, WH(0) + ay, W_Y + 53 - ax) ' 寸法線矢印左 
        Pic_bm.DrawLine(Pens.Cyan, WH(0) + WH(2), W_Y + 53, WH(0) + WH(2) - ay, W_Y + 53 + ax) ' 寸法線矢印右 
        Pic_bm.DrawLine(Pens.Cyan, WH(0) + WH(2), W_Y + 53, WH(0) + WH(2) - ay, W_Y + 53 - ax) ' 寸法線矢印右 
        Pic_bm.DrawString(Moji, fntArial11, Brushes.Cyan, WH(0) + WH(2) / 2 + 4, W_Y + 53)
        '-------------------------------------------------------------------------
        Moji = "e"

        ' Mark e spans the 42-wide middle bottom between the notches, from x0+129 to x0+171.
        WH(0) = W_X - 150 + WH(4) + 2 * WH(1) + WH(2)
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 40, WH(0), W_Y + 60)
        Pic_bm.DrawLine(Pens.Cyan, WH(0) + WH(3), W_Y + 40, WH(0) + WH(3), W_Y + 60)
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 53, WH(0) + WH(3), W_Y + 53)
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 53, WH(0) + ay, W_Y + 53 + ax) ' 寸法線矢印左 
        Pic_bm.DrawLine(Pens.Cyan, WH(0), W_Y + 53, WH(0) + ay, W_Y + 53 - ax) ' 寸法線矢印左 
        Pic_bm.DrawLine(Pens.Cyan, WH(0) + WH(3), W_Y + 53, WH(0) + WH(3) - ay, W_Y + 53 + ax) ' 寸法線矢印右 
        Pic_bm.DrawLine(Pens.Cyan, WH(0) + WH(3), W_Y + 53, WH(0) + WH(3) - ay, W_Y + 53 - ax) ' 寸法線矢印右 
        Pic_bm.DrawString(Moji, fntArial11, Brushes.Cyan, WH(0) + WH(3) / 2 - 4, W_Y + 53)
        '-------------------------------------------------------------------------

        Moji = "f"

        ' Mark f is a vertical dimension at x0+18, the centre of b, running from the baseline to
        ' the top at W_Y-14. Its arrowheads point outward to the two edges, giving the 47-unit
        ' height.
        Pic_bm.DrawLine(Pens.Cyan, W_X - 150 + WH(4) / 2, W_Y + 33, W_X - 150 + WH(4) / 2, W_Y - 14)
        Pic_bm.DrawLine(Pens.Cyan, W_X - 150 + WH(4) / 2, W_Y - 14, W_X - 150 + WH(4) / 2 + ax, W_Y - 14 + ay) ' 寸法線矢印上 
        Pic_bm.DrawLine(Pens.Cyan, W_X - 150 + WH(4) / 2, W_Y - 14, W_X - 150 + WH(4) / 2 - ax, W_Y - 14 + ay) ' 寸法線矢印上 
        Pic_bm.DrawLine(Pens.Cyan, W_X - 150 + WH(4) / 2, W_Y + 33, W_X - 150 + WH(4) / 2 + ax, W_Y + 33 - ay) ' 寸法線矢印下
        Pic_bm.DrawLine(Pens.Cyan, W_X - 150 + WH(4) / 2, W_Y + 33, W_X - 150 + WH(4) / 2 - ax, W_Y + 33 - ay) ' 寸法線矢印下
        Pic_bm.DrawString(Moji, fntArial11, Brushes.Cyan, W_X - 150 + WH(4) / 2 + 3, W_Y + 10 - 8)
        ' The fonts are created on every call, so they are disposed here. Invalidate then makes
        ' the PictureBox repaint with the new drawing.
        fntArial14.Dispose()
        fntArial11.Dispose()
        Pic_gm.Invalidate()

    End Sub
#End Region
End Module

' Draws a fixed sketch of girder dimensions onto the Graphics it is given. The left panel always
' shows an I-shaped section with its width B, inner width B1 and heights H, H1, H2 and H3. The
' right panel shows a plain rectangle when b is False, or the same I-section moved 380 px right
' when b is True. Every coordinate is a hard-coded pixel value, so the labels are letters only and
' no measured values are drawn. The surface is cleared, everything is painted in one pass, and the
' PictureBox is invalidated last; the arrowhead sizes ax and ay and the scratch string Moji are
' not locals of the method.
Imports System.Drawing
Imports System.Windows.Forms

Partial Module Draw_PCData

    '
    'PC桁寸法図
    '
    Public Sub DrawYokoKeta(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal b As Boolean)
        ' i is the write cursor into Ptn: each vertex assignment advances it, so the points fill
        ' indices 0 to 11 in order.
        Dim i As Integer

        ' Both fonts are created here and disposed at the end; the 11 pt font draws the main
        ' letters and the 8 pt font draws the subscripts set beside them.
        Dim f As New Font("ＭＳ ゴシック", 11)
        Dim f2 As New Font("ＭＳ ゴシック", 8)

        ' GX and GY hold the four x and four y break lines of a section; the same arrays are
        ' overwritten for the right panel, so every value read there must be reassigned first.
        Dim GX(3) As Single
        Dim GY(3) As Single

        ' Clearing first means each call redraws the whole picture and nothing from an earlier
        ' call survives.
        Pic_bm.Clear(Color.Black)

        '外観寸法図
        GX(0) = 35      '横 X0
        ' X runs 35, 105, 184, 254 and Y runs 60, 76, 136, 152, giving a 219 by 92 px outline with
        ' 16 px flanges and a web from 105 to 184.
        GX(1) = 105     '横 X1
        GX(2) = 184     '横 X2
        GX(3) = 254     '横 X3
        GY(0) = 60      '縦 Y0
        GY(1) = 76      '縦 Y1
        GY(2) = 136      '縦 Y2
        GY(3) = 152     '縦 Y3

        ' The twelve vertices trace the I-section clockwise from the top-left corner: across the
        ' top, in to the web, down it, out along the bottom flange and back up the left; the order
        ' must stay one closed loop or FillPolygon fills the wrong region.
        Dim Ptn(11) As Point
        i = 0
        Ptn(i).X = CInt(GX(0))
        Ptn(i).Y = CInt(GY(0)) : i = i + 1

        Ptn(i).X = CInt(GX(3))
        Ptn(i).Y = CInt(GY(0)) : i = i + 1

        Ptn(i).X = CInt(GX(3))
        Ptn(i).Y = CInt(GY(1)) : i = i + 1

        Ptn(i).X = CInt(GX(2))
        Ptn(i).Y = CInt(GY(1)) : i = i + 1

        Ptn(i).X = CInt(GX(2))
        Ptn(i).Y = CInt(GY(2)) : i = i + 1

        Ptn(i).X = CInt(GX(3))
        Ptn(i).Y = CInt(GY(2)) : i = i + 1

        Ptn(i).X = CInt(GX(3))
        Ptn(i).Y = CInt(GY(3)) : i = i + 1

        Ptn(i).X = CInt(GX(0))
        Ptn(i).Y = CInt(GY(3)) : i = i + 1


        Ptn(i).X = CInt(GX(0))
        Ptn(i).Y = CInt(GY(2)) : i = i + 1

        Ptn(i).X = CInt(GX(1))
        Ptn(i).Y = CInt(GY(2)) : i = i + 1

        Ptn(i).X = CInt(GX(1))
        Ptn(i).Y = CInt(GY(1)) : i = i + 1

        Ptn(i).X = CInt(GX(0))
        Ptn(i).Y = CInt(GY(1)) : i = i + 1

        ' The fill goes in before the outlines so the white edges stay on top of the gray.
        Pic_bm.FillPolygon(Brushes.DarkGray, Ptn)

        ' The outline is twelve separate lines along the same path as Ptn, so a change to the
        ' shape must be made in both places.
        Pic_bm.DrawLine(Pens.White, GX(0), GY(0), GX(3), GY(0)) '上
        Pic_bm.DrawLine(Pens.White, GX(3), GY(0), GX(3), GY(1)) '右上
        Pic_bm.DrawLine(Pens.White, GX(3), GY(1), GX(2), GY(1)) '段

        Pic_bm.DrawLine(Pens.White, GX(2), GY(1), GX(2), GY(2)) '左 
        Pic_bm.DrawLine(Pens.White, GX(2), GY(2), GX(3), GY(2)) '右下段

        Pic_bm.DrawLine(Pens.White, GX(3), GY(2), GX(3), GY(3)) '右下
        Pic_bm.DrawLine(Pens.White, GX(3), GY(3), GX(0), GY(3)) '下
        Pic_bm.DrawLine(Pens.White, GX(0), GY(3), GX(0), GY(2)) '左端
        Pic_bm.DrawLine(Pens.White, GX(0), GY(2), GX(1), GY(2)) '左下段
        Pic_bm.DrawLine(Pens.White, GX(1), GY(2), GX(1), GY(1)) '左 

        Pic_bm.DrawLine(Pens.White, GX(1), GY(1), GX(0), GY(1)) '右下段
        Pic_bm.DrawLine(Pens.White, GX(0), GY(1), GX(0), GY(0)) '左上

        '外観寸法B
        Pic_bm.DrawLine(Pens.Cyan, GX(0), GY(0) - 5, GX(0), GY(0) - 20)
        Pic_bm.DrawLine(Pens.Cyan, GX(3), GY(0) - 5, GX(3), GY(0) - 20)
        Pic_bm.DrawLine(Pens.Cyan, GX(0), GY(0) - 15, GX(3), GY(0) - 15)
        ' Each arrowhead is two short strokes from the line's end: ay is the length along the
        ' dimension line and ax the offset to either side, so +ay at the left end and −ay at the
        ' right both put the wings inside the line.
        Pic_bm.DrawLine(Pens.Cyan, GX(0), GY(0) - 15, GX(0) + ay, GY(0) - 15 + ax)
        Pic_bm.DrawLine(Pens.Cyan, GX(0), GY(0) - 15, GX(0) + ay, GY(0) - 15 - ax)
        Pic_bm.DrawLine(Pens.Cyan, GX(3), GY(0) - 15, GX(3) - ay, GY(0) - 15 + ax)
        Pic_bm.DrawLine(Pens.Cyan, GX(3), GY(0) - 15, GX(3) - ay, GY(0) - 15 - ax)
        Moji = "B"
        ' Label x is the midpoint minus Moji.Length*15/4; for "B" that is (35+254)/2 − 3.75 =
        ' 140.75, and y is 60 − 15 − 16 = 29, just above the line.
        Pic_bm.DrawString(Moji, f, Brushes.Cyan, (GX(0) + GX(3)) / 2 - (Moji.Length * 15) / 4, GY(0) - 15 - 16)

        Moji = "主桁位置"
        ' Panel titles sit at fixed points: this one at (10,10) over the left panel, the other at
        ' (390,10) over the right.
        Pic_bm.DrawString(Moji, f, Brushes.White, 10, 10)

        '内側寸法B
        Pic_bm.DrawLine(Pens.Cyan, GX(1), GY(3) + 5, GX(1), GY(3) + 20)
        ' The inner width is measured between the web edges GX(1) and GX(2), on a line below the
        ' section at GY(3)+15 = 167.
        Pic_bm.DrawLine(Pens.Cyan, GX(2), GY(3) + 5, GX(2), GY(3) + 20)
        Pic_bm.DrawLine(Pens.Cyan, GX(1), GY(3) + 15, GX(2), GY(3) + 15)
        Pic_bm.DrawLine(Pens.Cyan, GX(1), GY(3) + 15, GX(1) + ay, GY(3) + 15 + ax)
        Pic_bm.DrawLine(Pens.Cyan, GX(1), GY(3) + 15, GX(1) + ay, GY(3) + 15 - ax)
        Pic_bm.DrawLine(Pens.Cyan, GX(2), GY(3) + 15, GX(2) - ay, GY(3) + 15 + ax)
        Pic_bm.DrawLine(Pens.Cyan, GX(2), GY(3) + 15, GX(2) - ay, GY(3) + 15 - ax)
        Moji = "B"
        ' This label divides by 2 rather than 4, so "B" starts at 144.5 − 7.5 = 137, and the small
        ' "1" drawn at 144.5 and 6 px lower makes it read as B1.
        Pic_bm.DrawString(Moji, f, Brushes.Cyan, (GX(1) + GX(2)) / 2 - (Moji.Length * 15) / 2, GY(3) + 18)
        Moji = "1"
        Pic_bm.DrawString(Moji, f2, Brushes.Cyan, (GX(1) + GX(2)) / 2, GY(3) + 18 + 6)

        '高さ寸法H
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 5, GY(0), GX(3) + 65, GY(0))
        ' Extension lines run from GX(3)+5 to GX(3)+65, and the overall H line sits between them
        ' at GX(3)+60 = 314.
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 5, GY(3), GX(3) + 65, GY(3))

        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 60, GY(0), GX(3) + 60, GY(3))
        ' At the top the wings go down (+ay) and at the bottom they go up (−ay), so the tips rest
        ' on the extension lines.
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 60, GY(0), GX(3) + 60 + ax, GY(0) + ay)
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 60, GY(0), GX(3) + 60 - ax, GY(0) + ay)
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 60, GY(3), GX(3) + 60 + ax, GY(3) - ay)
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 60, GY(3), GX(3) + 60 - ax, GY(3) - ay)

        ' The shorter extensions at GY(1) and GY(2) end at GX(3)+35 and carry the inner chain at
        ' GX(3)+30 = 284, which spans the web between the flanges.
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 5, GY(1), GX(3) + 35, GY(1))
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 5, GY(2), GX(3) + 35, GY(2))

        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(1), GX(3) + 30, GY(2))
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(1), GX(3) + 30 + ax, GY(1) + ay)
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(1), GX(3) + 30 - ax, GY(1) + ay)
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(2), GX(3) + 30 + ax, GY(2) - ay)
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(2), GX(3) + 30 - ax, GY(2) - ay)

        ' Leaders run 20 px beyond GY(0) and GY(3), with wings above GY(0) and below GY(3). Each
        ' 16 px flange therefore gets arrows from outside on both faces, together with the chain's
        ' arrows at GY(1) and GY(2).
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(0), GX(3) + 30, GY(0) - 20)
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(0), GX(3) + 30 + ax, GY(0) - ay)
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(0), GX(3) + 30 - ax, GY(0) - ay)

        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(3), GX(3) + 30, GY(3) + 20)
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(3), GX(3) + 30 + ax, GY(3) + ay)
        Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(3), GX(3) + 30 - ax, GY(3) + ay)

        Moji = "H"
        ' H1 goes beside the upper leader at x = 254 + 33 = 287, y = 60 − 23 = 37.
        Pic_bm.DrawString(Moji, f, Brushes.Cyan, GX(3) + 30 + 3, GY(0) - 15 - 8)

        Moji = "1"
        ' The subscript is shifted 7.5 px right and 6 px down from its letter; the literal 7.5
        ' makes the sum a Double, so CSng turns it back into a Single for DrawString.
        Pic_bm.DrawString(Moji, f2, Brushes.Cyan, CSng(GX(3) + 30 + 3 + 7.5), GY(0) - 15 - 8 + 6)

        Moji = "H"
        ' H2 is centred on the whole section at (60+152)/2 − 8 = 98, level with the web.
        Pic_bm.DrawString(Moji, f, Brushes.Cyan, GX(3) + 30 + 3, (GY(0) + GY(3)) / 2 - 8)

        Moji = "2"
        Pic_bm.DrawString(Moji, f2, Brushes.Cyan, CSng(GX(3) + 30 + 3 + 7.5), (GY(0) + GY(3)) / 2 - 8 + 6)

        Moji = "H"
        ' H3 sits beside the lower leader at y = 152 + 7 = 159.
        Pic_bm.DrawString(Moji, f, Brushes.Cyan, GX(3) + 30 + 3, GY(3) + 15 - 8)

        Moji = "3"
        Pic_bm.DrawString(Moji, f2, Brushes.Cyan, CSng(GX(3) + 30 + 3 + 7.5), GY(3) + 15 - 8 + 6)

        Moji = "H"
        ' The overall H goes right of the outer dimension line at GX(3)+63 = 317, at the same
        ' height as H2.
        Pic_bm.DrawString(Moji, f, Brushes.Cyan, GX(3) + 60 + 3, (GY(0) + GY(3)) / 2 - 8)

        ' b alone chooses the right panel: False draws a rectangle with only B and H, True repeats
        ' the full I-section with all of its dimensions.
        If b = False Then

            ' ReDim without Preserve replaces Ptn with a fresh four-point array for the
            ' rectangle's corners.
            ReDim Ptn(3)

            ' Only GX(0), GX(1), GY(0) and GY(1) are reset here; the other entries keep left-panel
            ' values, and nothing in this branch reads them.
            GX(0) = 415     '縦 X0
            GX(1) = 634     '縦 X1
            GY(0) = 60      '横 Y0
            ' The rectangle spans 415 to 634 by 60 to 152, the same 219 by 92 px as the left
            ' section and at the same height.
            GY(1) = 152     '縦 Y1

            i = 0
            Ptn(i).X = CInt(GX(0))
            Ptn(i).Y = CInt(GY(0)) : i = i + 1

            Ptn(i).X = CInt(GX(1))
            Ptn(i).Y = CInt(GY(0)) : i = i + 1

            Ptn(i).X = CInt(GX(1))
            Ptn(i).Y = CInt(GY(1)) : i = i + 1

            Ptn(i).X = CInt(GX(0))
            Ptn(i).Y = CInt(GY(1))

            Pic_bm.FillPolygon(Brushes.Gray, Ptn)

            Pic_bm.DrawLine(Pens.White, GX(0), GY(0), GX(1), GY(0))     '上
            Pic_bm.DrawLine(Pens.White, GX(1), GY(0), GX(1), GY(1))     '右上
            Pic_bm.DrawLine(Pens.White, GX(1), GY(1), GX(0), GY(1))     '下

            Pic_bm.DrawLine(Pens.White, GX(0), GY(1), GX(0), GY(0))     '左上

            '外観寸法B
            Pic_bm.DrawLine(Pens.Cyan, GX(0), GY(0) - 5, GX(0), GY(0) - 20)
            Pic_bm.DrawLine(Pens.Cyan, GX(1), GY(0) - 5, GX(1), GY(0) - 20)
            Pic_bm.DrawLine(Pens.Cyan, GX(0), GY(0) - 15, GX(1), GY(0) - 15)
            Pic_bm.DrawLine(Pens.Cyan, GX(0), GY(0) - 15, GX(0) + ay, GY(0) - 15 + ax)
            Pic_bm.DrawLine(Pens.Cyan, GX(0), GY(0) - 15, GX(0) + ay, GY(0) - 15 - ax)
            Pic_bm.DrawLine(Pens.Cyan, GX(1), GY(0) - 15, GX(1) - ay, GY(0) - 15 + ax)
            Pic_bm.DrawLine(Pens.Cyan, GX(1), GY(0) - 15, GX(1) - ay, GY(0) - 15 - ax)
            Moji = "B"
            ' Same centring rule as the left B: (415+634)/2 − 3.75 = 520.75.
            Pic_bm.DrawString(Moji, f, Brushes.Cyan, (GX(0) + GX(1)) / 2 - (Moji.Length * 15) / 4, GY(0) - 15 - 16)

            '高さ寸法H
            Pic_bm.DrawLine(Pens.Cyan, GX(1) + 5, GY(0), GX(1) + 65, GY(0))
            ' The rectangle's H uses the same offsets from GX(1) that the left panel uses from
            ' GX(3), putting the line at 634 + 60 = 694.
            Pic_bm.DrawLine(Pens.Cyan, GX(1) + 5, GY(1), GX(1) + 65, GY(1))

            Pic_bm.DrawLine(Pens.Cyan, GX(1) + 60, GY(0), GX(1) + 60, GY(1))
            Pic_bm.DrawLine(Pens.Cyan, GX(1) + 60, GY(0), GX(1) + 60 + ax, GY(0) + ay)
            Pic_bm.DrawLine(Pens.Cyan, GX(1) + 60, GY(0), GX(1) + 60 - ax, GY(0) + ay)
            Pic_bm.DrawLine(Pens.Cyan, GX(1) + 60, GY(1), GX(1) + 60 + ax, GY(1) - ay)
            Pic_bm.DrawLine(Pens.Cyan, GX(1) + 60, GY(1), GX(1) + 60 - ax, GY(1) - ay)

            Moji = "H"
            ' With no chain here there is only the overall H, drawn at x = 697, y = 98.
            Pic_bm.DrawString(Moji, f, Brushes.Cyan, GX(1) + 60 + 3, (GY(0) + GY(1)) / 2 - 8)

        Else

            ' Each x is the left value plus 380 (35→415, 105→485, 184→564, 254→634), so the right
            ' section is an exact shifted copy of the left.
            GX(0) = 415     'Tan X0
            GX(1) = 485     'Tan X1
            GX(2) = 564     'Tan X2
            GX(3) = 634     'Tan X3

            GY(0) = 60      '横 Y0
            GY(1) = 76      '横 Y1
            GY(2) = 136      '横 Y2
            GY(3) = 152     '横 Y3

            ' ReDim gives a fresh twelve-point array, and the vertex sequence below, identical to
            ' the left panel's, writes every element.
            ReDim Ptn(11)

            i = 0
            Ptn(i).X = CInt(GX(0))
            Ptn(i).Y = CInt(GY(0)) : i = i + 1

            Ptn(i).X = CInt(GX(3))
            Ptn(i).Y = CInt(GY(0)) : i = i + 1

            Ptn(i).X = CInt(GX(3))
            Ptn(i).Y = CInt(GY(1)) : i = i + 1

            Ptn(i).X = CInt(GX(2))
            Ptn(i).Y = CInt(GY(1)) : i = i + 1

            Ptn(i).X = CInt(GX(2))
            Ptn(i).Y = CInt(GY(2)) : i = i + 1

            Ptn(i).X = CInt(GX(3))
            Ptn(i).Y = CInt(GY(2)) : i = i + 1

            Ptn(i).X = CInt(GX(3))
            Ptn(i).Y = CInt(GY(3)) : i = i + 1

            Ptn(i).X = CInt(GX(0))
            Ptn(i).Y = CInt(GY(3)) : i = i + 1


            Ptn(i).X = CInt(GX(0))
            Ptn(i).Y = CInt(GY(2)) : i = i + 1

            Ptn(i).X = CInt(GX(1))
            Ptn(i).Y = CInt(GY(2)) : i = i + 1

            Ptn(i).X = CInt(GX(1))
            Ptn(i).Y = CInt(GY(1)) : i = i + 1

            Ptn(i).X = CInt(GX(0))
            Ptn(i).Y = CInt(GY(1)) : i = i + 1

            ' This section is filled with Brushes.Gray, a different shade from the left panel's
            ' DarkGray.
            Pic_bm.FillPolygon(Brushes.Gray, Ptn)

            Pic_bm.DrawLine(Pens.White, GX(0), GY(0), GX(3), GY(0)) '上
            Pic_bm.DrawLine(Pens.White, GX(3), GY(0), GX(3), GY(1)) '右上
            Pic_bm.DrawLine(Pens.White, GX(3), GY(1), GX(2), GY(1)) '段

            Pic_bm.DrawLine(Pens.White, GX(2), GY(1), GX(2), GY(2)) '左 
            Pic_bm.DrawLine(Pens.White, GX(2), GY(2), GX(3), GY(2)) '右下段

            Pic_bm.DrawLine(Pens.White, GX(3), GY(2), GX(3), GY(3)) '右下
            Pic_bm.DrawLine(Pens.White, GX(3), GY(3), GX(0), GY(3)) '下
            Pic_bm.DrawLine(Pens.White, GX(0), GY(3), GX(0), GY(2)) '左端
            Pic_bm.DrawLine(Pens.White, GX(0), GY(2), GX(1), GY(2)) '左下段
            Pic_bm.DrawLine(Pens.White, GX(1), GY(2), GX(1), GY(1)) '左 

            Pic_bm.DrawLine(Pens.White, GX(1), GY(1), GX(0), GY(1)) '右下段
            Pic_bm.DrawLine(Pens.White, GX(0), GY(1), GX(0), GY(0)) '左上

            '外観寸法B
            Pic_bm.DrawLine(Pens.Cyan, GX(0), GY(0) - 5, GX(0), GY(0) - 20)
            Pic_bm.DrawLine(Pens.Cyan, GX(3), GY(0) - 5, GX(3), GY(0) - 20)
            Pic_bm.DrawLine(Pens.Cyan, GX(0), GY(0) - 15, GX(3), GY(0) - 15)
            Pic_bm.DrawLine(Pens.Cyan, GX(0), GY(0) - 15, GX(0) + ay, GY(0) - 15 + ax)
            Pic_bm.DrawLine(Pens.Cyan, GX(0), GY(0) - 15, GX(0) + ay, GY(0) - 15 - ax)
            Pic_bm.DrawLine(Pens.Cyan, GX(3), GY(0) - 15, GX(3) - ay, GY(0) - 15 + ax)
            Pic_bm.DrawLine(Pens.Cyan, GX(3), GY(0) - 15, GX(3) - ay, GY(0) - 15 - ax)
            Moji = "B"
            Pic_bm.DrawString(Moji, f, Brushes.Cyan, (GX(0) + GX(3)) / 2 - (Moji.Length * 15) / 4, GY(0) - 15 - 16)

            '内側寸法B
            Pic_bm.DrawLine(Pens.Cyan, GX(1), GY(3) + 5, GX(1), GY(3) + 20)
            Pic_bm.DrawLine(Pens.Cyan, GX(2), GY(3) + 5, GX(2), GY(3) + 20)
            Pic_bm.DrawLine(Pens.Cyan, GX(1), GY(3) + 15, GX(2), GY(3) + 15)
            Pic_bm.DrawLine(Pens.Cyan, GX(1), GY(3) + 15, GX(1) + ay, GY(3) + 15 + ax)
            Pic_bm.DrawLine(Pens.Cyan, GX(1), GY(3) + 15, GX(1) + ay, GY(3) + 15 - ax)
            Pic_bm.DrawLine(Pens.Cyan, GX(2), GY(3) + 15, GX(2) - ay, GY(3) + 15 + ax)
            Pic_bm.DrawLine(Pens.Cyan, GX(2), GY(3) + 15, GX(2) - ay, GY(3) + 15 - ax)
            Moji = "B"
            ' x = (485+564)/2 − 7.5 = 517, with the subscript at 524.5.
            Pic_bm.DrawString(Moji, f, Brushes.Cyan, (GX(1) + GX(2)) / 2 - (Moji.Length * 15) / 2, GY(3) + 18)
            Moji = "1"
            Pic_bm.DrawString(Moji, f2, Brushes.Cyan, (GX(1) + GX(2)) / 2, GY(3) + 18 + 6)

            '高さ寸法H
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 5, GY(0), GX(3) + 65, GY(0))
            ' The overall line lands at 694 and the inner chain at 664, both measured from GX(3) =
            ' 634.
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 5, GY(3), GX(3) + 65, GY(3))

            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 60, GY(0), GX(3) + 60, GY(3))
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 60, GY(0), GX(3) + 60 + ax, GY(0) + ay)
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 60, GY(0), GX(3) + 60 - ax, GY(0) + ay)
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 60, GY(3), GX(3) + 60 + ax, GY(3) - ay)
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 60, GY(3), GX(3) + 60 - ax, GY(3) - ay)

            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 5, GY(1), GX(3) + 35, GY(1))
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 5, GY(2), GX(3) + 35, GY(2))

            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(1), GX(3) + 30, GY(2))
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(1), GX(3) + 30 + ax, GY(1) + ay)
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(1), GX(3) + 30 - ax, GY(1) + ay)
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(2), GX(3) + 30 + ax, GY(2) - ay)
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(2), GX(3) + 30 - ax, GY(2) - ay)

            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(0), GX(3) + 30, GY(0) - 20)
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(0), GX(3) + 30 + ax, GY(0) - ay)
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(0), GX(3) + 30 - ax, GY(0) - ay)

            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(3), GX(3) + 30, GY(3) + 20)
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(3), GX(3) + 30 + ax, GY(3) + ay)
            Pic_bm.DrawLine(Pens.Cyan, GX(3) + 30, GY(3), GX(3) + 30 - ax, GY(3) + ay)

            Moji = "H"
            Pic_bm.DrawString(Moji, f, Brushes.Cyan, GX(3) + 30 + 3, GY(0) - 15 - 8)

            Moji = "1"
            Pic_bm.DrawString(Moji, f2, Brushes.Cyan, CSng(GX(3) + 30 + 3 + 7.5), GY(0) - 15 - 8 + 6)

            Moji = "H"
            Pic_bm.DrawString(Moji, f, Brushes.Cyan, GX(3) + 30 + 3, (GY(0) + GY(3)) / 2 - 8)

            Moji = "2"
            Pic_bm.DrawString(Moji, f2, Brushes.Cyan, CSng(GX(3) + 30 + 3 + 7.5), (GY(0) + GY(3)) / 2 - 8 + 6)

            Moji = "H"
            Pic_bm.DrawString(Moji, f, Brushes.Cyan, GX(3) + 30 + 3, GY(3) + 15 - 8)

            Moji = "3"
            Pic_bm.DrawString(Moji, f2, Brushes.Cyan, CSng(GX(3) + 30 + 3 + 7.5), GY(3) + 15 - 8 + 6)

            Moji = "H"
            ' The overall H label lands at x = 697.
            Pic_bm.DrawString(Moji, f, Brushes.Cyan, GX(3) + 60 + 3, (GY(0) + GY(3)) / 2 - 8)

        End If

        '桁間位置　表題表示
        Moji = "桁間位置"
        Pic_bm.DrawString(Moji, f, Brushes.White, 390, 10)


        ' Fonts hold GDI+ resources and are released here; the stock Pens and Brushes are shared
        ' system objects and are not disposed.
        f.Dispose()
        f2.Dispose()

        ' Invalidate queues a repaint of the PictureBox so that it shows what was just drawn.
        Pic_gm.Invalidate()

    End Sub

End Module

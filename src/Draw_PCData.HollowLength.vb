Option Strict Off
Option Explicit On
Imports System.Drawing.Drawing2D
Partial Module Draw_PCData
    ''' <summary>
    ''' Draws the side view for row m of Grid into Pic_bm and highlights the dimension for column n.
    ''' Both m and n are 1-based, which is why the code reads Rows(m - 1) and Columns(n - 1). Dn(m)
    ''' supplies the left-end values and Dn(m + 1) the right-end values, so Dn must hold index m +
    ''' 1.
    ''' </summary>
    Public Sub DrawHoroLength(ByVal m As Integer, ByVal n As Integer, ByVal Grid As AEC_GRID, ByVal Pic_bm As System.Drawing.Graphics, ByVal Pic_gm As System.Windows.Forms.PictureBox)
        ' i is the loop counter for the n = 8 and n = 9 highlights. It is Single, and because
        ' Option Strict is Off, the Double bound from Val converts without a cast.
        Dim i As Single
        ' j indexes poin while the outline is built. As a Single it is converted to an integer
        ' index on each use, and after the last vertex it has reached 12.
        Dim j As Single
        ' xc is half the client width. Every horizontal position below is measured from it, so the
        ' drawing re-centres whenever the picture box is resized.
        Dim xc As Single
        ' yc is half the client height. The outline, the dimensions above it and the dimensions
        ' below it are all placed relative to it.
        Dim yc As Single
        ' Scale multiplies every raw size. Changing it grows the whole drawing, but the fixed
        ' pixel offsets (the 7 px extension gaps, the 5 px text drops and the 4 px per character
        ' text shift) do not grow with it.
        Dim Scale As Single

        ' Slot roles: 0 is the length; 1 to 3 are height parts; 4 is the inset of the raised top;
        ' 5 is the flat bottom end; 6 is the bottom slope. Slot 7 is the left x and 8 the baseline
        ' y. Slots 10 to 12 are the gap, end width and inner width; 13 and 14 are scratch x
        ' values; 15 and 16 are the rectangle offset and height.
        Dim ofset(20) As Single

        ' The font is created before the flag test, so each branch of the If must dispose it; both
        ' branches do.
        Dim fnt0 As System.Drawing.Font = New System.Drawing.Font("ＭＳ ゴシック", 10)

        ' Indices 0 to 11 make 12 points, and all 12 are assigned below. An unassigned Point stays
        ' at 0,0 and would pull the filled polygon to the corner.
        Dim poin(11) As System.Drawing.Point

        ' Clear runs before the flag test. When FLG_DrawHoroLngth is not 0, the surface is left
        ' plain black and Pic_gm is not invalidated.
        Pic_bm.Clear(System.Drawing.Color.Black)

        ' Width / 2 gives a Single. For a 900 px wide box, xc = 450, so the 666.7 px body runs
        ' from about 116.7 to 783.3 px and the SL ends at ±375 px reach 75 and 825 px.
        xc = Pic_gm.ClientRectangle.Width / 2
        ' For a 300 px high box, yc = 150. The baseline then lands at 185 and the top of the
        ' raised band at 115.
        yc = Pic_gm.ClientRectangle.Height / 2

        ' The flag is read from module state, and only the value 0 produces a drawing. Any other
        ' value falls to the Else branch, which just releases the font.
        If FLG_DrawHoroLngth = 0 Then

            ' Every size below is a raw value divided by 0.375, as the trailing comments show,
            ' then multiplied by Scale. For example, ofset(0) = 533.33 * 1.25 ≈ 666.7 px.
            Scale = 1.25
            ' ofset(0) is the body length, about 666.7 px. Slots 0 to 6 are fixed numbers, so the
            ' outline is the same for every grid row; only the rectangle layout, the labels and
            ' the highlight depend on m and n.
            ofset(0) = 533.3333333333334 * Scale '200 / 0.375
            ' 32 * 1.25 = 40 px. This is the lower part of the end height in ofset(9).
            ofset(1) = 32 * Scale '12 / 0.375
            ' 16 * 1.25 = 20 px. This is the depth of the bottom recess and also the second part
            ' of the end height, so the ends stand 40 + 20 = 60 px tall.
            ofset(2) = 16 * Scale '6 / 0.375
            ' 8 * 1.25 = 10 px. This is how far the raised band stands above the ends.
            ofset(3) = 8 * Scale '3 / 0.375
            ' 66.67 * 1.25 ≈ 83.3 px. The band starts this far in from each end, and the rectangle
            ' row and the n = 7 and n = 10 highlights measure from it too.
            ofset(4) = 66.66666666666667 * Scale '25 / 0.375
            ' 100 * 1.25 = 125 px of flat bottom at each end before the slope begins.
            ofset(5) = 100 * Scale '37.5 / 0.375
            ' 33.33 * 1.25 ≈ 41.7 px horizontal run of each slope, which climbs the 20 px recess
            ' depth. The recess ceiling therefore runs from 166.7 to 500 px along the body.
            ofset(6) = 33.333333333333336 * Scale '12.5 / 0.375
            ' This is the left edge, so the outline is centred horizontally on xc.
            ofset(7) = xc - ofset(0) / 2
            ' The baseline sits half the total height below yc. The total is (32 + 16 + 8) * 1.25
            ' = 70 px, so the baseline is at yc + 35 and the top of the raised part is at yc - 35.
            ofset(8) = yc + (ofset(1) + ofset(2) + ofset(3)) / 2
            ' This is the body height at the ends: 48 * 1.25 = 60 px. The raised middle adds
            ' ofset(3) on top of it.
            ofset(9) = ofset(1) + ofset(2)

            ' The vertices trace the outline clockwise from the bottom-left corner. The bottom has
            ' a recess ofset(2) high, between the two slopes. The top has a raised band ofset(3)
            ' high, inset ofset(4) from each end. The points must stay in tracing order or the
            ' fill will cross itself.
            j = 0
            ' Vertex 0 is the bottom-left corner. Assigning a Single to Point.X or Point.Y rounds
            ' it to an integer under Option Strict Off, so the filled shape can differ from the
            ' white outline by up to half a pixel.
            poin(j).X = ofset(7)
            poin(j).Y = ofset(8)
            j = j + 1
            ' Vertex 1 ends the left flat bottom, 125 px in from the left edge, still on the
            ' baseline.
            poin(j).X = ofset(7) + ofset(5)
            poin(j).Y = ofset(8)
            j = j + 1
            ' Vertex 2 is the top of the left slope: 166.7 px in and 20 px above the baseline,
            ' where the recess ceiling starts.
            poin(j).X = ofset(7) + ofset(5) + ofset(6)
            poin(j).Y = ofset(8) - ofset(2)
            j = j + 1
            ' Vertex 3 mirrors vertex 2 from the right end. It sits at 666.7 − 125 − 41.7 = 500
            ' px, on the same recess ceiling.
            poin(j).X = ofset(7) + ofset(0) - ofset(5) - ofset(6)
            poin(j).Y = ofset(8) - ofset(2)
            j = j + 1
            ' Vertex 4 is back down on the baseline at 541.7 px, where the right flat bottom
            ' begins.
            poin(j).X = ofset(7) + ofset(0) - ofset(5)
            poin(j).Y = ofset(8)
            j = j + 1
            ' Vertex 5 is the bottom-right corner at 666.7 px.
            poin(j).X = ofset(7) + ofset(0)
            poin(j).Y = ofset(8)
            j = j + 1
            ' Vertex 6 is the top of the right end, 60 px above the baseline.
            poin(j).X = ofset(7) + ofset(0)
            poin(j).Y = ofset(8) - ofset(9)
            j = j + 1
            ' Vertex 7 steps 83.3 px left along the end top, to the foot of the raised band.
            poin(j).X = ofset(7) + ofset(0) - ofset(4)
            poin(j).Y = ofset(8) - ofset(9)
            j = j + 1
            ' Vertex 8 climbs the band height of 10 px, to 70 px above the baseline. That is the
            ' highest point and equals yc − 35.
            poin(j).X = ofset(7) + ofset(0) - ofset(4)
            poin(j).Y = ofset(8) - ofset(9) - ofset(3)
            j = j + 1
            ' Vertex 9 crosses the band top to 83.3 px from the left edge, so the band spans 666.7
            ' − 2 · 83.3 = 500 px.
            poin(j).X = ofset(7) + ofset(4)
            poin(j).Y = ofset(8) - ofset(9) - ofset(3)
            j = j + 1
            ' Vertex 10 drops back to the end height of 60 px on the left side.
            poin(j).X = ofset(7) + ofset(4)
            poin(j).Y = ofset(8) - ofset(9)
            j = j + 1
            ' Vertex 11 is the top-left corner. FillPolygon closes the shape from here back to
            ' vertex 0 by itself, so no repeat of the first point is needed.
            poin(j).X = ofset(7)
            poin(j).Y = ofset(8) - ofset(9)
            ' After this step j equals 12, the number of points. j is not read again.
            j = j + 1

            ' The fill comes before the outline so the white edges stay on top. Point holds
            ' integers, so these vertices are rounded, while the lines below use unrounded Single
            ' values.
            Pic_bm.FillPolygon(System.Drawing.Brushes.DarkGray, poin)

            ' These 12 lines repeat the polygon edges in the same order. Any change to poin must
            ' be made here as well.
            Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(7), ofset(8), ofset(7) + ofset(5), ofset(8))
            ' The second edge is the left slope, from 125 px on the baseline up to 166.7 px on the
            ' recess ceiling.
            Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(7) + ofset(5), ofset(8), ofset(7) + ofset(5) + ofset(6), ofset(8) - ofset(2))
            ' The recess ceiling runs from 166.7 to 500 px at 20 px above the baseline.
            Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(7) + ofset(5) + ofset(6), ofset(8) - ofset(2), ofset(7) + ofset(0) - ofset(5) - ofset(6), ofset(8) - ofset(2))
            ' The right slope runs down from the recess ceiling to the start of the right flat
            ' bottom.
            Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(7) + ofset(0) - ofset(5) - ofset(6), ofset(8) - ofset(2), ofset(7) + ofset(0) - ofset(5), ofset(8))
            ' The right flat bottom runs to the bottom-right corner.
            Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(7) + ofset(0) - ofset(5), ofset(8), ofset(7) + ofset(0), ofset(8))
            ' The right end runs vertically from the baseline up 60 px.
            Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(7) + ofset(0), ofset(8), ofset(7) + ofset(0), ofset(8) - ofset(9))
            ' The right shoulder is the 83.3 px top of the end next to the band.
            Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(7) + ofset(0), ofset(8) - ofset(9), ofset(7) + ofset(0) - ofset(4), ofset(8) - ofset(9))
            ' The right riser of the band climbs 10 px.
            Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(7) + ofset(0) - ofset(4), ofset(8) - ofset(9), ofset(7) + ofset(0) - ofset(4), ofset(8) - ofset(9) - ofset(3))
            ' The band top is the highest edge, drawn right to left.
            Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(7) + ofset(0) - ofset(4), ofset(8) - ofset(9) - ofset(3), ofset(7) + ofset(4), ofset(8) - ofset(9) - ofset(3))
            ' The left riser of the band drops 10 px.
            Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(7) + ofset(4), ofset(8) - ofset(9) - ofset(3), ofset(7) + ofset(4), ofset(8) - ofset(9))
            ' The left shoulder runs back to the left end.
            Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(7) + ofset(4), ofset(8) - ofset(9), ofset(7), ofset(8) - ofset(9))
            ' The left end runs down to the baseline and closes the outline at vertex 0.
            Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(7), ofset(8) - ofset(9), ofset(7), ofset(8))

            ' This only guards against an empty grid. m must still lie between 1 and RowCount.
            If Grid.RowCount > 0 Then
                ' Cells(5) holds a count k from 1 to 10. It gives k + 1 black rectangles separated
                ' by k gaps of ofset(10): the two outer rectangles use ofset(11) and the inner
                ' ones use ofset(12). In every branch, 2·end + (k − 1)·inner + k·gap = 140 raw.
                ' For k = 1 that is 55 + 30 + 55 = 140, so the row runs from raw 30 to raw 170 and
                ' sits centred on the 200-long body.
                If Val(Grid.Rows(m - 1).Cells(5).Value) = 1 Then
                    ' k = 1: the single gap is 80 * 1.25 = 100 px.
                    ofset(10) = 80 * Scale '30 / 0.375
                    ' Each of the two rectangles is 146.7 * 1.25 ≈ 183.3 px wide.
                    ofset(11) = 146.66666666666666 * Scale '55 / 0.375
                    ' With k = 1 the second rectangle reads ofset(12), not ofset(11). Both slots
                    ' are set to 55 raw, so the right rectangle still matches the left one.
                    ofset(12) = 146.66666666666666 * Scale '55 / 0.375
                    ' The rectangles hang from the baseline. The top is 48 * 1.25 = 60 px above
                    ' it, which is level with the top of the body ends, and each rectangle is
                    ' 25.33 * 1.25 ≈ 31.7 px tall.
                    ofset(14) = ofset(8)
                    ' ofset(15) is the distance up from the baseline to the rectangle tops: 48 *
                    ' 1.25 = 60 px.
                    ofset(15) = 48 * Scale '18 / 0.375
                    ' The rectangles span from 60 px to about 28.3 px above the baseline. Their
                    ' bottoms stay about 8.3 px clear of the 20 px recess ceiling.
                    ofset(16) = 25.333333333333332 * Scale '9.5 / 0.375
                    ' The first rectangle starts ofset(4) plus 5 raw in from the left edge, which
                    ' is raw 30. This matches the 30-raw margin left at the right end.
                    ofset(13) = ofset(7) + ofset(4) + 13.333333333333334 * Scale '5 / 0.375
                    ' The first rectangle starts 83.3 + 16.7 = 100 px from the left edge, which is
                    ' raw 30. It is filled in black and then outlined in white so it stands out on
                    ' the gray body.
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    ' The next x is the previous x plus one gap plus the width just drawn. The
                    ' first step adds ofset(11) and later steps add ofset(12).
                    ofset(13) = ofset(13) + ofset(10) + ofset(11)
                    ' The second rectangle starts at 100 + 183.3 + 100 = 383.3 px and ends at
                    ' 566.7 px, which leaves the same 100 px to the right edge.
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))

                ElseIf Val(Grid.Rows(m - 1).Cells(5).Value) = 2 Then
                    ' For k = 2: 35 + 20 + 30 + 20 + 35 = 140.
                    ofset(10) = 53.333333333333336 * Scale '20 / 0.375
                    ' k = 2: each outer rectangle is 93.3 * 1.25 ≈ 116.7 px.
                    ofset(11) = 93.33333333333333 * Scale '35 / 0.375
                    ' The single inner rectangle is 80 * 1.25 = 100 px, centred because the two
                    ' gaps and two ends on either side are equal.
                    ofset(12) = 80 * Scale '30 / 0.375
                    ofset(14) = ofset(8)
                    ofset(15) = 48 * Scale '18 / 0.375
                    ofset(16) = 25.333333333333332 * Scale '9.5 / 0.375
                    ofset(13) = ofset(7) + ofset(4) + 13.333333333333334 * Scale '5 / 0.375
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    ' Stepping past the first rectangle adds its 116.7 px plus a 66.7 px gap.
                    ofset(13) = ofset(13) + ofset(10) + ofset(11)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ' This step adds the inner width, because the rectangle just drawn was inner.
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    ' The last rectangle uses ofset(11), the outer width. It ends at 100 + 116.7 +
                    ' 66.7 + 100 + 66.7 + 116.7 ≈ 566.7 px, the same 100 px from the right edge as
                    ' in the other branches.
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))

                ElseIf Val(Grid.Rows(m - 1).Cells(5).Value) = 3 Then
                    ' For k = 3: 25·2 + 22.5·2 + 15·3 = 140.
                    ofset(10) = 40 * Scale '15 / 0.375
                    ' k = 3: the gaps are 40 * 1.25 = 50 px, the outer rectangles 83.3 px and the
                    ' inner ones 75 px.
                    ofset(11) = 66.66666666666667 * Scale '25 / 0.375
                    ofset(12) = 60 * Scale '22.5 / 0.375
                    ofset(14) = ofset(8)
                    ofset(15) = 48 * Scale '18 / 0.375
                    ofset(16) = 25.333333333333332 * Scale '9.5 / 0.375
                    ofset(13) = ofset(7) + ofset(4) + 13.333333333333334 * Scale '5 / 0.375
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    ' The pattern is outer, inner, inner, outer. The first step adds the outer
                    ' width and every later step adds the inner width.
                    ofset(13) = ofset(13) + ofset(10) + ofset(11)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ' The second inner rectangle follows the same stride of 75 + 50 = 125 px.
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ' The last stride leads to the right outer rectangle.
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))

                ElseIf Val(Grid.Rows(m - 1).Cells(5).Value) = 4 Then
                    ' k = 4: 18.75 · 2 + 17.5 · 3 + 12.5 · 4 = 37.5 + 52.5 + 50 = 140 raw.
                    ofset(10) = 33.333333333333336 * Scale '12.5 / 0.375
                    ofset(11) = 50 * Scale '18.75 / 0.375
                    ofset(12) = 46.666666666666664 * Scale '17.5 / 0.375
                    ofset(14) = ofset(8)
                    ofset(15) = 48 * Scale '18 / 0.375
                    ofset(16) = 25.333333333333332 * Scale '9.5 / 0.375
                    ofset(13) = ofset(7) + ofset(4) + 13.333333333333334 * Scale '5 / 0.375
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    ' Three inner rectangles follow at strides of 58.3 + 41.7 = 100 px.
                    ofset(13) = ofset(13) + ofset(10) + ofset(11)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ' The final stride places the right outer rectangle, which ends 100 px from
                    ' the right edge.
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))

                ElseIf Val(Grid.Rows(m - 1).Cells(5).Value) = 5 Then
                    ' k = 5: 20 · 2 + 12.5 · 4 + 10 · 5 = 40 + 50 + 50 = 140 raw. The outer
                    ' rectangles are wider than the inner ones here.
                    ofset(10) = 26.666666666666668 * Scale '10 / 0.375
                    ofset(11) = 53.333333333333336 * Scale '20 / 0.375
                    ofset(12) = 33.333333333333336 * Scale '12.5 / 0.375
                    ofset(14) = ofset(8)
                    ofset(15) = 48 * Scale '18 / 0.375
                    ofset(16) = 25.333333333333332 * Scale '9.5 / 0.375
                    ofset(13) = ofset(7) + ofset(4) + 13.333333333333334 * Scale '5 / 0.375
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    ' Four inner rectangles follow at strides of 41.7 + 33.3 = 75 px.
                    ofset(13) = ofset(13) + ofset(10) + ofset(11)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ' The last stride still adds ofset(12), because the rectangle before it was
                    ' inner.
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))

                ElseIf Val(Grid.Rows(m - 1).Cells(5).Value) = 6 Then
                    ' k = 6: 10 · 2 + 15 · 5 + 7.5 · 6 = 20 + 75 + 45 = 140 raw. Here the outer
                    ' rectangles are narrower than the inner ones.
                    ofset(10) = 20 * Scale '7.5 / 0.375
                    ofset(11) = 26.666666666666668 * Scale '10 / 0.375
                    ofset(12) = 40 * Scale '15 / 0.375
                    ofset(14) = ofset(8)
                    ofset(15) = 48 * Scale '18 / 0.375
                    ofset(16) = 25.333333333333332 * Scale '9.5 / 0.375
                    ofset(13) = ofset(7) + ofset(4) + 13.333333333333334 * Scale '5 / 0.375
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    ' Five inner rectangles follow at strides of 50 + 25 = 75 px.
                    ofset(13) = ofset(13) + ofset(10) + ofset(11)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))

                ElseIf Val(Grid.Rows(m - 1).Cells(5).Value) = 7 Then
                    ' k = 7: 15 · 2 + 12.5 · 6 + 5 · 7 = 30 + 75 + 35 = 140 raw.
                    ofset(10) = 13.333333333333334 * Scale '5 / 0.375
                    ofset(11) = 40 * Scale '15 / 0.375
                    ofset(12) = 33.333333333333336 * Scale '12.5 / 0.375
                    ofset(14) = ofset(8)
                    ofset(15) = 48 * Scale '18 / 0.375
                    ofset(16) = 25.333333333333332 * Scale '9.5 / 0.375
                    ofset(13) = ofset(7) + ofset(4) + 13.333333333333334 * Scale '5 / 0.375
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    ' Six inner rectangles follow at strides of 41.7 + 16.7 ≈ 58.3 px.
                    ofset(13) = ofset(13) + ofset(10) + ofset(11)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))

                ElseIf Val(Grid.Rows(m - 1).Cells(5).Value) = 8 Then
                    ' k = 8: 15 · 2 + 10 · 7 + 5 · 8 = 30 + 70 + 40 = 140 raw. The gap and end
                    ' widths are the same as for k = 7; only the inner width shrinks.
                    ofset(10) = 13.333333333333334 * Scale '5 / 0.375
                    ofset(11) = 40 * Scale '15 / 0.375
                    ofset(12) = 26.666666666666668 * Scale '10 / 0.375
                    ofset(14) = ofset(8)
                    ofset(15) = 48 * Scale '18 / 0.375
                    ofset(16) = 25.333333333333332 * Scale '9.5 / 0.375
                    ofset(13) = ofset(7) + ofset(4) + 13.333333333333334 * Scale '5 / 0.375
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    ' Seven inner rectangles follow at strides of 33.3 + 16.7 = 50 px.
                    ofset(13) = ofset(13) + ofset(10) + ofset(11)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))

                ElseIf Val(Grid.Rows(m - 1).Cells(5).Value) = 9 Then
                    ' k = 9: 9.5 · 2 + 9.5 · 8 + 5 · 9 = 19 + 76 + 45 = 140 raw. All ten
                    ' rectangles are the same width as their own height, so they draw as squares.
                    ofset(10) = 13.333333333333334 * Scale '5 / 0.375
                    ofset(11) = 25.333333333333332 * Scale '9.5 / 0.375
                    ofset(12) = 25.333333333333332 * Scale '9.5 / 0.375
                    ofset(14) = ofset(8)
                    ofset(15) = 48 * Scale '18 / 0.375
                    ofset(16) = 25.333333333333332 * Scale '9.5 / 0.375
                    ofset(13) = ofset(7) + ofset(4) + 13.333333333333334 * Scale '5 / 0.375
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    ' Eight inner squares follow at strides of 31.7 + 16.7 ≈ 48.3 px.
                    ofset(13) = ofset(13) + ofset(10) + ofset(11)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))

                ElseIf Val(Grid.Rows(m - 1).Cells(5).Value) = 10 Then
                    ' For k = 10: 11.25·2 + 7.5·9 + 5·10 = 22.5 + 67.5 + 50 = 140. Val gives 0 for
                    ' text that is not numeric. For any k outside 1 to 10, no rectangles are drawn
                    ' and ofset(10) to ofset(12) stay 0, so the n = 7 to 9 highlights below have
                    ' zero width.
                    ofset(10) = 13.333333333333334 * Scale '5 / 0.375
                    ' The outer rectangles are 30 * 1.25 = 37.5 px, 12.5 px wider than the 25 px
                    ' inner ones.
                    ofset(11) = 30 * Scale '11.25 / 0.375
                    ofset(12) = 20 * Scale '7.5 / 0.375
                    ofset(14) = ofset(8)
                    ofset(15) = 48 * Scale '18 / 0.375
                    ofset(16) = 25.333333333333332 * Scale '9.5 / 0.375
                    ofset(13) = ofset(7) + ofset(4) + 13.333333333333334 * Scale '5 / 0.375
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    ' Nine inner rectangles follow at strides of 25 + 16.7 ≈ 41.7 px.
                    ofset(13) = ofset(13) + ofset(10) + ofset(11)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(12), ofset(16))
                    ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    ' The eleventh rectangle is the right outer one, which ends 100 px from the
                    ' right edge, as in every branch.
                    Pic_bm.FillRectangle(System.Drawing.Brushes.Black, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))
                    Pic_bm.DrawRectangle(System.Drawing.Pens.White, ofset(13), ofset(14) - ofset(15), ofset(11), ofset(16))

                End If

                ' ofset(13) and ofset(14) now hold the left and right body edges. ofset(8) is
                ' moved to the top of the outline for the dimensions above the drawing and is
                ' restored before the dimensions below it. ofset(10) to ofset(12) must keep their
                ' values from the chosen branch, because the highlights read them.
                ofset(13) = xc - ofset(0) / 2
                ' The right edge is mirrored from xc, so it equals ofset(7) + ofset(0). The
                ' rectangle loop's running x in ofset(13) and baseline copy in ofset(14) are
                ' overwritten here.
                ofset(14) = xc + ofset(0) / 2
                ' For yc = 150 this gives 115, the top of the raised band. The labels above are
                ' placed relative to this value.
                ofset(8) = yc - (ofset(1) + ofset(2) + ofset(3)) / 2
                ' The SL extension lines stand at ±300 * 1.25 = ±375 px. That is raw 33.3 beyond
                ' each body end at ±266.7. They rise 31 / 0.375 * 1.25 ≈ 103 px above yc.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 300 * Scale, yc, xc - 300 * Scale, yc - CSng(31 / 0.375 * Scale))
                ' The right SL extension line mirrors the left one. Both start at yc, inside the
                ' body, and rise about 103.3 px.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc + 300 * Scale, yc, xc + 300 * Scale, yc - CSng(31 / 0.375 * Scale))
                ' The SL line sits at yc − 95 px, which is 60 px above the band top and about 8.3
                ' px below the tops of the extension lines.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 300 * Scale, yc - 76 * Scale, xc + 300 * Scale, yc - 76 * Scale)
                ' Each arrowhead is two strokes from the tip: ay along the line and ax to either
                ' side. The sign of ay sets the direction, and +ay at the left end makes the tip
                ' point left.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 300 * Scale, yc - 76 * Scale, xc - 300 * Scale + ay, yc - 76 * Scale + ax)
                ' This is the second stroke of the left head, mirrored about the line.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 300 * Scale, yc - 76 * Scale, xc - 300 * Scale + ay, yc - 76 * Scale - ax)
                ' The right head uses −ay, so its tip points right onto the right extension line.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc + 300 * Scale, yc - 76 * Scale, xc + 300 * Scale - ay, yc - 76 * Scale + ax)
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc + 300 * Scale, yc - 76 * Scale, xc + 300 * Scale - ay, yc - 76 * Scale - ax)
                ' moji and longes are module-level. Each label below sets both before drawing, so
                ' values left from another caller do not carry over.
                moji = "SL"
                ' Len counts characters, so "SL" gives 2 and the text is shifted 8 px left of xc.
                longes = Len(moji)
                ' Text is centred by taking 4 px per character off x, which assumes about 8 px per
                ' character in this font.
                Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.White, xc - longes * 4, yc - 91 * Scale)

                ' The extension lines start 7 px above the edge, so they do not touch the outline.
                Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(13), ofset(8) - 7, ofset(13), ofset(8) - 27 * Scale)
                ' The right body-edge extension runs from 7 px to 33.75 px above the top.
                Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(14), ofset(8) - 7, ofset(14), ofset(8) - 27 * Scale)
                ' This single line spans both SL ends. It is split at the body edges into the body
                ' length and two short end segments.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 300 * Scale, ofset(8) - 20 * Scale, xc + 300 * Scale, ofset(8) - 20 * Scale)
                ' The GL heads at the body edges use +ay on the left and −ay on the right, so the
                ' tips point outward onto the body-edge extension lines.
                Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(13), ofset(8) - 20 * Scale, ofset(13) + ay, ofset(8) - 20 * Scale + ax)
                Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(13), ofset(8) - 20 * Scale, ofset(13) + ay, ofset(8) - 20 * Scale - ax)
                ' The right body edge uses −ay, so this head points right.
                Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(14), ofset(8) - 20 * Scale, ofset(14) - ay, ofset(8) - 20 * Scale + ax)
                Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(14), ofset(8) - 20 * Scale, ofset(14) - ay, ofset(8) - 20 * Scale - ax)
                ' The GL label is centred on xc, 43.75 px above the top, above the line at 25 px.
                moji = "GL"
                longes = Len(moji)
                ' "GL" is 2 characters, so the text starts 8 px left of xc.
                Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.White, xc - longes * 4, ofset(8) - 35 * Scale)

                ' These arrowheads close the two end segments. Those segments run from ±300 to the
                ' body edges at ±266.7, and their heads point outward from each body edge toward
                ' the SL ends.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 300 * Scale, ofset(8) - 20 * Scale, xc - 300 * Scale + ay, ofset(8) - 20 * Scale + ax)
                ' These heads sit on the SL ends, where the GL line stops at ±375 px. The left tip
                ' points left.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 300 * Scale, ofset(8) - 20 * Scale, xc - 300 * Scale + ay, ofset(8) - 20 * Scale - ax)
                ' The right SL end uses −ay, so the tip points right.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc + 300 * Scale, ofset(8) - 20 * Scale, xc + 300 * Scale - ay, ofset(8) - 20 * Scale + ax)
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc + 300 * Scale, ofset(8) - 20 * Scale, xc + 300 * Scale - ay, ofset(8) - 20 * Scale - ax)
                ' At the left body edge, −ay turns the tip right. The left end segment therefore
                ' has heads at both ends, at −375 and −333.3 px.
                Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(13), ofset(8) - 20 * Scale, ofset(13) - ay, ofset(8) - 20 * Scale + ax)
                Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(13), ofset(8) - 20 * Scale, ofset(13) - ay, ofset(8) - 20 * Scale - ax)
                ' At the right body edge, +ay turns the tip left, which closes the right end
                ' segment from the inside.
                Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(14), ofset(8) - 20 * Scale, ofset(14) + ay, ofset(8) - 20 * Scale + ax)
                Pic_bm.DrawLine(System.Drawing.Pens.White, ofset(14), ofset(8) - 20 * Scale, ofset(14) + ay, ofset(8) - 20 * Scale - ax)
                ' Half of b is shown, centred at ±283, midway between 266.7 and 300, on the end
                ' segment it belongs to. Dn(m) labels the left end and Dn(m + 1) the right end.
                moji = Format(Blgdata.Jobuko.PC.Ukehari.Dn(m).b / 2, "0.000")
                ' Format with "0.000" always gives three decimals; for example, a b of 25 prints
                ' as "12.500", 6 characters, which shifts the text 24 px left.
                longes = Len(moji)
                ' The left value sits at xc − 353.75 px, minus the shift, 43.75 px above the top,
                ' on the same row as the GL label.
                Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.White, xc - 283 * Scale - longes * 4, ofset(8) - 35 * Scale)
                ' The right-end value uses index m + 1 of Dn.
                moji = Format(Blgdata.Jobuko.PC.Ukehari.Dn(m + 1).b / 2, "0.000")
                ' This label reuses the longes measured from the left string, so both values shift
                ' by the same amount only when the two strings are the same length.
                Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.White, xc + 283 * Scale - longes * 4, ofset(8) - 35 * Scale)

                ' This restores ofset(8) to the baseline. Everything below is drawn under the
                ' outline.
                ofset(8) = yc + (ofset(1) + ofset(2) + ofset(3)) / 2

                ' The extension lines at ±267 fall on the body edges (266.7). Those at ±253 are
                ' raw 13.3 (5 / 0.375) inside the edges.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 267 * Scale, ofset(8) + 7, xc - 267 * Scale, ofset(8) + 40 * Scale)
                ' ±267 * 1.25 = ±333.75 px, which meets the body ends. The lines run from 7 px to
                ' 50 px below the baseline.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc + 267 * Scale, ofset(8) + 7, xc + 267 * Scale, ofset(8) + 40 * Scale)
                ' ±253 * 1.25 = ±316.25 px, 17.5 px inside each end.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 253 * Scale, ofset(8) + 7, xc - 253 * Scale, ofset(8) + 40 * Scale)
                ' The right inner extension mirrors the left one.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc + 253 * Scale, ofset(8) + 7, xc + 253 * Scale, ofset(8) + 40 * Scale)

                ' This short span is dimensioned from outside. Tails run from ±287 to ±267, the
                ' inner line joins ±253, and the heads at ±253 and ±267 point at each other across
                ' the gap.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 287 * Scale, ofset(8) + 33 * Scale, xc - 267 * Scale, ofset(8) + 33 * Scale)
                ' The right tail runs from 358.75 px back to the end extension at 333.75 px, 41.25
                ' px below the baseline.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc + 287 * Scale, ofset(8) + 33 * Scale, xc + 267 * Scale, ofset(8) + 33 * Scale)
                ' The inner segment spans the whole body between ±316.25 px. The KS label sits
                ' just under its middle.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 253 * Scale, ofset(8) + 33 * Scale, xc + 253 * Scale, ofset(8) + 33 * Scale)
                ' At −253, +ay turns the tip left toward −267, across the small gap.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 253 * Scale, ofset(8) + 33 * Scale, xc - 253 * Scale + ay, ofset(8) + 33 * Scale + ax)
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 253 * Scale, ofset(8) + 33 * Scale, xc - 253 * Scale + ay, ofset(8) + 33 * Scale - ax)
                ' At +253, −ay turns the tip right toward +267.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc + 253 * Scale, ofset(8) + 33 * Scale, xc + 253 * Scale - ay, ofset(8) + 33 * Scale + ax)
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc + 253 * Scale, ofset(8) + 33 * Scale, xc + 253 * Scale - ay, ofset(8) + 33 * Scale - ax)
                ' At −267, −ay turns the tip right, so the two heads on the left face each other.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 267 * Scale, ofset(8) + 33 * Scale, xc - 267 * Scale - ay, ofset(8) + 33 * Scale + ax)
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc - 267 * Scale, ofset(8) + 33 * Scale, xc - 267 * Scale - ay, ofset(8) + 33 * Scale - ax)
                ' At +267, +ay turns the tip left, completing the inward-facing pair on the right.
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc + 267 * Scale, ofset(8) + 33 * Scale, xc + 267 * Scale + ay, ofset(8) + 33 * Scale + ax)
                Pic_bm.DrawLine(System.Drawing.Pens.White, xc + 267 * Scale, ofset(8) + 33 * Scale, xc + 267 * Scale + ay, ofset(8) + 33 * Scale - ax)

                ' KS is centred on xc at 43.75 px below the baseline, just under the line at 41.25
                ' px.
                moji = "KS"
                longes = Len(moji)
                Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.White, xc - longes * 4, ofset(8) + 35 * Scale)
                ' The left-end c value uses the same three-decimal format as the b values.
                moji = Format(Blgdata.Jobuko.PC.Ukehari.Dn(m).c, "0.000")
                ' longes is recomputed from the left c string before that string is drawn.
                longes = Len(moji)
                ' The c values sit at ±260, midway between 253 and 267. Dn(m) is on the left and
                ' Dn(m + 1) on the right.
                Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.White, xc - 260 * Scale - longes * 4, ofset(8) + 41 * Scale)
                ' The right-end c value uses index m + 1 of Dn.
                moji = Format(Blgdata.Jobuko.PC.Ukehari.Dn(m + 1).c, "0.000")
                ' longes is measured again here, so the right c value is shifted by its own
                ' length.
                longes = Len(moji)
                ' The right value sits at xc + 325 px, 51.25 px below the baseline, below the KS
                ' line.
                Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.White, xc + 260 * Scale - longes * 4, ofset(8) + 41 * Scale)

                ' The header of column n becomes the label for the highlighted dimension. For n =
                ' 4 and 5, fixed labels are drawn instead.
                moji = Grid.Columns(n - 1).HeaderCell.Value
                ' HeaderCell.Value is an Object. With Option Strict Off it is converted to a
                ' string on assignment to moji, and its length feeds the label shifts in the n = 7
                ' to 12 highlights.
                longes = Len(moji)
                ' Columns 4 and 5 mark a bottom corner with a cyan dot and label: left for 4,
                ' right for 5.
                If n = 4 Then
                    ' The cyan dot is placed at the bottom-left corner, offset 5 px up and left
                    ' and drawn 12.5 px across, over the white outline.
                    Pic_bm.FillEllipse(System.Drawing.Brushes.Cyan, ofset(7) - 5, ofset(8) - 5, 10 * Scale, 10 * Scale)
                    ' This fixed label is used instead of moji. It starts 87.5 px left of the
                    ' corner and 15 px above the baseline.
                    Pic_bm.DrawString("結合条件1", fnt0, System.Drawing.Brushes.Cyan, ofset(7) - 70 * Scale, ofset(8) - 12 * Scale)
                    ' The leader runs along the baseline from under the label to the corner.
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(7) - 70 * Scale, ofset(8), ofset(7), ofset(8))
                End If
                ' n = 5 mirrors n = 4 at the bottom-right corner. Only one of the two If blocks
                ' can run.
                If n = 5 Then
                    ' ofset(7) + ofset(0) is the right end of the baseline, the same x as vertex
                    ' 5.
                    Pic_bm.FillEllipse(System.Drawing.Brushes.Cyan, ofset(7) + ofset(0) - 5, ofset(8) - 5, 10 * Scale, 10 * Scale)
                    ' This label starts 5 px right of the corner, so it extends away from the
                    ' body.
                    Pic_bm.DrawString("結合条件2", fnt0, System.Drawing.Brushes.Cyan, ofset(7) + ofset(0) + 5, ofset(8) - 12 * Scale)
                    ' This leader runs 87.5 px out to the right of the corner along the baseline.
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(7) + ofset(0) + 70 * Scale, ofset(8), ofset(7) + ofset(0), ofset(8))
                End If

                ' n = 7 to 12 each highlight one dimension in cyan, 20 * Scale below the baseline.
                ' This is above the KS line at 33 * Scale.
                If n = 7 Then
                    ' This marks the two outer rectangles, each ofset(11) wide, at mirrored
                    ' positions.
                    ofset(13) = xc - ofset(0) / 2 + ofset(4) + 13 * Scale
                    ' The left mark starts 83.3 + 16.25 px from the left edge, at the first
                    ' rectangle. Its extension lines run from 7 px to 33.75 px below the baseline.
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 7, ofset(13), ofset(8) + 27 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(11), ofset(8) + 7, ofset(13) + ofset(11), ofset(8) + 27 * Scale)
                    ' The dimension line sits 25 px below the baseline, between the extension ends
                    ' and above the KS row.
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ofset(11), ofset(8) + 20 * Scale)
                    ' This head at the start of the span uses +ay and points left onto its
                    ' extension line.
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale - ax)
                    ' At the far end, −ay turns the head right onto the extension line at
                    ' ofset(13) + ofset(11).
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(11), ofset(8) + 20 * Scale, ofset(13) + ofset(11) - ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(11), ofset(8) + 20 * Scale, ofset(13) + ofset(11) - ay, ofset(8) + 20 * Scale - ax)
                    ' The header text is centred on the rectangle width and drawn 5 px below the
                    ' baseline.
                    Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.Cyan, ofset(13) + ofset(11) / 2 - longes * 4, ofset(8) + 5)
                    ' The mirror position is the right edge minus the inset minus the rectangle
                    ' width.
                    ofset(13) = xc + ofset(0) / 2 - ofset(4) - 13 * Scale - ofset(11)
                    ' The right copy repeats the same seven lines and label at the mirrored start.
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 7, ofset(13), ofset(8) + 27 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(11), ofset(8) + 7, ofset(13) + ofset(11), ofset(8) + 27 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ofset(11), ofset(8) + 20 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale - ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(11), ofset(8) + 20 * Scale, ofset(13) + ofset(11) - ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(11), ofset(8) + 20 * Scale, ofset(13) + ofset(11) - ay, ofset(8) + 20 * Scale - ax)
                    ' Both copies show the same header text, one under each outer rectangle.
                    Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.Cyan, ofset(13) + ofset(11) / 2 - longes * 4, ofset(8) + 5)

                ElseIf n = 8 Then
                    ' This marks the k − 1 inner rectangles, starting after the first rectangle
                    ' and the first gap. For k = 1 the loop does not run and nothing is marked.
                    ofset(13) = xc - ofset(0) / 2 + ofset(4) + 13 * Scale + ofset(11) + ofset(10)
                    ' With k = 1 the bound is 0 and the loop body never runs. For k = 3, two
                    ' passes mark the 75 px inner rectangles, starting 100 + 83.3 + 50 ≈ 233 px
                    ' from the left edge.
                    For i = 1 To Val(Grid.Rows(m - 1).Cells(5).Value) - 1
                        ' Each pass draws two extension lines, the dimension line, its two heads
                        ' and the label, in the same layout as n = 7.
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 7, ofset(13), ofset(8) + 27 * Scale)
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(12), ofset(8) + 7, ofset(13) + ofset(12), ofset(8) + 27 * Scale)
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ofset(12), ofset(8) + 20 * Scale)
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale + ax)
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale - ax)
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(12), ofset(8) + 20 * Scale, ofset(13) + ofset(12) - ay, ofset(8) + 20 * Scale + ax)
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(12), ofset(8) + 20 * Scale, ofset(13) + ofset(12) - ay, ofset(8) + 20 * Scale - ax)
                        ' Every inner rectangle gets its own copy of the header text, centred on
                        ' it.
                        Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.Cyan, ofset(13) + ofset(12) / 2 - longes * 4, ofset(8) + 5)
                        ' The stride is one inner width plus one gap, matching the stride used
                        ' when the rectangles were drawn.
                        ofset(13) = ofset(13) + ofset(12) + ofset(10)
                    Next


                ElseIf n = 9 Then
                    ' This marks all k gaps, starting at the end of the first rectangle. Each step
                    ' skips one gap and one inner width; after the last gap comes the outer
                    ' rectangle, and the loop ends there.
                    ofset(13) = xc - ofset(0) / 2 + ofset(4) + ofset(11) + 13 * Scale
                    ' The loop runs k times, once per gap. For k = 2 it marks the 66.7 px gaps at
                    ' about 216.7 and 383.3 px from the left edge.
                    For i = 1 To Val(Grid.Rows(m - 1).Cells(5).Value)
                        ' The gap runs from ofset(13) to ofset(13) + ofset(10); each pass draws
                        ' both extension lines.
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 7, ofset(13), ofset(8) + 27 * Scale)
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(10), ofset(8) + 7, ofset(13) + ofset(10), ofset(8) + 27 * Scale)
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ofset(10), ofset(8) + 20 * Scale)
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale + ax)
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale - ax)
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(10), ofset(8) + 20 * Scale, ofset(13) + ofset(10) - ay, ofset(8) + 20 * Scale + ax)
                        Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(10), ofset(8) + 20 * Scale, ofset(13) + ofset(10) - ay, ofset(8) + 20 * Scale - ax)
                        ' The label is centred on the gap. Narrow gaps, such as 16.7 px for k ≥ 7,
                        ' are narrower than most header text.
                        Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.Cyan, ofset(13) + ofset(10) / 2 - longes * 4, ofset(8) + 5)
                        ' The stride is the same gap-plus-inner step. After the last pass it
                        ' points past the final gap and is not used again.
                        ofset(13) = ofset(13) + ofset(10) + ofset(12)
                    Next


                ElseIf n = 10 Then
                    ' This marks the inset from each body edge to the first rectangle: ofset(4)
                    ' plus 13 * Scale.
                    ofset(13) = xc - ofset(0) / 2
                    ' n = 10 starts at the left body edge and measures to the first rectangle,
                    ' ofset(4) + 16.25 ≈ 99.6 px.
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 7, ofset(13), ofset(8) + 27 * Scale)
                    ' The second extension line stands at the end of that inset.
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(4) + 13 * Scale, ofset(8) + 7, ofset(13) + ofset(4) + 13 * Scale, ofset(8) + 27 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ofset(4) + 13 * Scale, ofset(8) + 20 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale - ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(4) + 13 * Scale, ofset(8) + 20 * Scale, ofset(13) + ofset(4) + 13 * Scale - ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(4) + 13 * Scale, ofset(8) + 20 * Scale, ofset(13) + ofset(4) + 13 * Scale - ay, ofset(8) + 20 * Scale - ax)
                    ' The label is centred within the inset span.
                    Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.Cyan, ofset(13) + (ofset(4) + 13 * Scale) / 2 - longes * 4, ofset(8) + 5)
                    ' The right copy starts the same width in from the right edge, so its far
                    ' extension line lands on the right body edge.
                    ofset(13) = xc + ofset(0) / 2 - ofset(4) - 13 * Scale
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 7, ofset(13), ofset(8) + 27 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(4) + 13 * Scale, ofset(8) + 7, ofset(13) + ofset(4) + 13 * Scale, ofset(8) + 27 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ofset(4) + 13 * Scale, ofset(8) + 20 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale - ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(4) + 13 * Scale, ofset(8) + 20 * Scale, ofset(13) + ofset(4) + 13 * Scale - ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(4) + 13 * Scale, ofset(8) + 20 * Scale, ofset(13) + ofset(4) + 13 * Scale - ay, ofset(8) + 20 * Scale - ax)
                    ' The same header text labels the right inset.
                    Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.Cyan, ofset(13) + (ofset(4) + 13 * Scale) / 2 - longes * 4, ofset(8) + 5)

                ElseIf n = 11 Then
                    ' This marks the flat bottom lengths ofset(5) at both ends.
                    ofset(13) = xc - ofset(0) / 2
                    ' n = 11 starts at the left body edge and spans the 125 px flat bottom.
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 7, ofset(13), ofset(8) + 27 * Scale)
                    ' The far extension line falls under vertex 1, where the left slope begins.
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(5), ofset(8) + 7, ofset(13) + ofset(5), ofset(8) + 27 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ofset(5), ofset(8) + 20 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale - ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(5), ofset(8) + 20 * Scale, ofset(13) + ofset(5) - ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(5), ofset(8) + 20 * Scale, ofset(13) + ofset(5) - ay, ofset(8) + 20 * Scale - ax)
                    ' The label is centred 62.5 px from the edge.
                    Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.Cyan, ofset(13) + ofset(5) / 2 - longes * 4, ofset(8) + 5)
                    ' The right flat bottom starts 125 px in from the right edge, under vertex 4.
                    ofset(13) = xc + ofset(0) / 2 - ofset(5)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 7, ofset(13), ofset(8) + 27 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(5), ofset(8) + 7, ofset(13) + ofset(5), ofset(8) + 27 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ofset(5), ofset(8) + 20 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale - ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(5), ofset(8) + 20 * Scale, ofset(13) + ofset(5) - ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(5), ofset(8) + 20 * Scale, ofset(13) + ofset(5) - ay, ofset(8) + 20 * Scale - ax)
                    ' The same label is centred on the right flat bottom.
                    Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.Cyan, ofset(13) + ofset(5) / 2 - longes * 4, ofset(8) + 5)


                ElseIf n = 12 Then
                    ' This marks the sloped bottom parts ofset(6), which start where the flat end
                    ' ofset(5) stops.
                    ofset(13) = xc - ofset(0) / 2 + ofset(5)
                    ' n = 12 starts 125 px from the left edge and spans the 41.7 px slope, ending
                    ' under vertex 2.
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 7, ofset(13), ofset(8) + 27 * Scale)
                    ' The far extension line marks where the recess ceiling begins.
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(6), ofset(8) + 7, ofset(13) + ofset(6), ofset(8) + 27 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ofset(6), ofset(8) + 20 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale - ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(6), ofset(8) + 20 * Scale, ofset(13) + ofset(6) - ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(6), ofset(8) + 20 * Scale, ofset(13) + ofset(6) - ay, ofset(8) + 20 * Scale - ax)
                    ' The label is centred on the short slope span, about 20.8 px from its start.
                    Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.Cyan, ofset(13) + ofset(6) / 2 - longes * 4, ofset(8) + 5)

                    ' The right slope starts 166.7 px in from the right edge, under vertex 3, and
                    ' ends under vertex 4.
                    ofset(13) = xc + ofset(0) / 2 - ofset(5) - ofset(6)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 7, ofset(13), ofset(8) + 27 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(6), ofset(8) + 7, ofset(13) + ofset(6), ofset(8) + 27 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ofset(6), ofset(8) + 20 * Scale)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13), ofset(8) + 20 * Scale, ofset(13) + ay, ofset(8) + 20 * Scale - ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(6), ofset(8) + 20 * Scale, ofset(13) + ofset(6) - ay, ofset(8) + 20 * Scale + ax)
                    Pic_bm.DrawLine(System.Drawing.Pens.Cyan, ofset(13) + ofset(6), ofset(8) + 20 * Scale, ofset(13) + ofset(6) - ay, ofset(8) + 20 * Scale - ax)
                    ' The same header text labels the right slope.
                    Pic_bm.DrawString(moji, fnt0, System.Drawing.Brushes.Cyan, ofset(13) + ofset(6) / 2 - longes * 4, ofset(8) + 5)

                End If

            End If
            ' The font is disposed only after the last DrawString that uses it.
            fnt0.Dispose()

            ' The repaint is queued after all drawing is done, so Pic_gm shows the finished
            ' picture.
            Pic_gm.Invalidate()

        Else
            ' In this branch the surface stays cleared to black and Pic_gm is not invalidated.
            ' Only the font created at the top is released.
            fnt0.Dispose()
        End If

    End Sub
End Module

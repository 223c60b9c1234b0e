' Draws a dimensioned cross-section of a hollow girder onto the Graphics passed in. It uses the
' dimensions of the .Horo entry at index i, plus the Horo_T template's values where they differ,
' scaled into pixels around the centre of the PictureBox's client area. First it derives three
' Horo_T values and copies both 32-value arrays into raw and scaled working arrays. It then paints
' the solid outline, the voids and the mirrored strand dots. White extension and dimension lines
' with cyan numeric labels are layered on the bottom, top, left, right and through the void. When
' sw_Hrs_FLG is set and the void sizes differ, the left half comes from Horo_T and the right half
' from the selected entry, and the canvas is invalidated at the end.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module Draw_PCData
    '
    '==> Tab_PCのホロー桁描く
    Sub DrawHoro(ByVal i As Integer, ByVal Pic_bm As System.Drawing.Graphics, ByVal Pic_gm As System.Windows.Forms.PictureBox, ByVal Cmb As System.Windows.Forms.ComboBox, ByVal sw As Integer)
        '
        Dim W_Honsuu(32) As Double
        Dim WT_Honsuu(32) As Double
        Dim W_Honsuu_siz(32) As Single
        Dim WT_Honsuu_siz(32) As Single
        ' When sw_Hrs on Blgdata.Jobuko.PC is zero the routine returns before anything is cleared,
        ' before the fonts are created and before any shared data is written. Whatever was drawn
        ' last therefore stays on the canvas.
        If Blgdata.Jobuko.PC.sw_Hrs = 0 Then Exit Sub

        ' Pic_W and Pic_H hold the centre of the client area, not its size. Doubling them gives
        ' the full width and height used to place the corner captions. RT_tyu is the
        ' pixels-per-drawing-unit factor that multiplies every _siz value below.
        Dim Pic_W As Single, Pic_H As Single, RT_tyu As Single
        Dim Pr_X As Single, Pr_Y As Single
        Dim i_Hrs_FLG As Integer
        Dim i_Horo As Integer, J1 As Integer
        ' The fonts are created on every call and disposed just before the end. Font2 draws the
        ' title, Font1 draws the corner captions and the φ text, and Font10 draws every dimension
        ' number.
        Dim Font2 As New System.Drawing.Font("ＭＳ Ｐゴシック", 14)
        Dim Font1 As New System.Drawing.Font("ＭＳ Ｐゴシック", 11)
        Dim Font10 As New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        ' Poly is rebuilt three times with ReDim: for the outline fill, for the slate half fill
        ' and again for the white outline. Poly_Hrs2 holds the void taken from the selected entry,
        ' and Poly_Hrs1 holds the left half of the void taken from the template.
        Dim Poly As Point(), Poly_Hrs1 As Point(), Poly_Hrs2 As Point()
        ' Dividing by 15 and multiplying by Rscale = 1.25 is the same as dividing by 12. Every raw
        ' value and every strand coordinate goes through this one factor before RT_tyu is applied.
        Dim Rscale As Single = 1.25
        Dim PIC_R As Single = 11 / 3 * Rscale

        ' The whole picture is repainted from scratch on each call on a black background. The
        ' later black fills of the voids rely on matching this background colour.
        Pic_bm.Clear(System.Drawing.Color.Black)
        ' For a 600 by 400 client area the centre is (300, 200). All shape coordinates below are
        ' offsets from this point, with screen y growing downward, so subtracting from a y value
        ' moves it up.
        Pic_W = Pic_gm.ClientRectangle.Width / 2                  '幅
        Pic_H = Pic_gm.ClientRectangle.Height / 2                 '高

        '==> Tab_PC/鉄筋図
        Pic_bm.DrawString("ホロー桁", Font2, Brushes.White, 3, 3)

        ' Every .Horo and .Horo_T reference inside this block resolves to Blgdata.Jobuko.PC. The
        ' writes below therefore change that shared data, and the changes persist after this call
        ' returns.
        With Blgdata.Jobuko.PC
            ' PC(3) of the template is recomputed from PC(7), PC(4) and PC(5) before the copy, so
            ' the template's three stacked heights always add up to PC(7). For example 800 − 100 −
            ' 300 = 400. The .Horo(i) entry receives no such derivation and is drawn with its
            ' stored values.
            .Horo_T.PC(3) = .Horo_T.PC(7) - .Horo_T.PC(4) - .Horo_T.PC(5)
            ' PC(13) is half of what remains when PC(17) is taken from PC(0): (1000 − 600) / 2 =
            ' 200. Because the void walls are placed siz(13) inside each top edge, the template's
            ' void is then exactly siz(17) wide and centred.
            .Horo_T.PC(13) = (.Horo_T.PC(0) - .Horo_T.PC(17)) / 2
            ' PC(14) is the height left after the four void heights: 800 − (100 + 150 + 50 + 80) =
            ' 420. It is used later as the label for the straight-wall span of the template's
            ' void.
            .Horo_T.PC(14) = .Horo_T.PC(7) - (.Horo_T.PC(11) + .Horo_T.PC(12) + .Horo_T.PC(15) + .Horo_T.PC(16))
            ' The combo box text is written into the entry's Name on every redraw, so drawing also
            ' updates the shared data.
            .Horo(i).Name = Cmb.Text
            ' Raw and scaled copies are filled in lockstep for both the selected entry and the
            ' template. Later code can compare and mix the two halves index by index without going
            ' back to the shared data.
            For i_Horo = 0 To 31
                W_Honsuu(i_Horo) = .Horo(i).PC(i_Horo)
                WT_Honsuu(i_Horo) = .Horo_T.PC(i_Horo)
                W_Honsuu_siz(i_Horo) = W_Honsuu(i_Horo) / 15 * Rscale
                WT_Honsuu_siz(i_Horo) = WT_Honsuu(i_Horo) / 15 * Rscale
            Next

            ' RT_tyu is the client height divided by raw PC(7), times 10. Uncapped, the section's
            ' drawn height is RT_tyu·PC(7)/12 = 10/12 of the client height whatever PC(7) is. For
            ' example, a height of 400 with PC(7) = 1000 gives RT_tyu = 4 and a section 333 px
            ' tall. A zero PC(7) with a non-zero height divides to positive infinity, which the
            ' cap below reduces to 4.5.
            RT_tyu = Pic_gm.ClientRectangle.Height / W_Honsuu(7) * 10   '中実
            ' The cap stops small sections from being blown up. For example, a height of 400 with
            ' PC(7) = 800 gives 5, which is cut to 4.5, so the section is 4.5·800/12 = 300 px tall
            ' instead of 333.
            If RT_tyu >= 4.5 Then RT_tyu = 4.5

            ' i_Hrs_FLG counts how many of the scaled void sizes 11, 12, 15, 16 and 17 differ
            ' between the selected entry and the template. Any non-zero count switches the drawing
            ' into split mode: left half from the template, right half from the selected entry,
            ' plus the corner captions.
            i_Hrs_FLG = 0
            ' With sw_Hrs_FLG at zero the count stays 0, so the section is always drawn
            ' symmetrically from the selected entry even if the template differs. The comparison
            ' uses the Single-scaled values, so two raw values that round to the same Single count
            ' as equal.
            If sw_Hrs_FLG <> 0 Then
                ' Only these five indices take part in the comparison. A difference in the
                ' template's derived 13 or 14 alone, or in any outline size, never triggers split
                ' mode.
                If WT_Honsuu_siz(11) <> W_Honsuu_siz(11) Then i_Hrs_FLG = i_Hrs_FLG + 1
                If WT_Honsuu_siz(12) <> W_Honsuu_siz(12) Then i_Hrs_FLG = i_Hrs_FLG + 1
                If WT_Honsuu_siz(15) <> W_Honsuu_siz(15) Then i_Hrs_FLG = i_Hrs_FLG + 1
                If WT_Honsuu_siz(16) <> W_Honsuu_siz(16) Then i_Hrs_FLG = i_Hrs_FLG + 1
                If WT_Honsuu_siz(17) <> W_Honsuu_siz(17) Then i_Hrs_FLG = i_Hrs_FLG + 1
            End If

            ' The eight outline points run from the bottom-left corner to the bottom-right corner,
            ' up the right side, across the top and down the left side. The bottom width is
            ' siz(10) and the top width is siz(0). The right side rises siz(5), slopes out over
            ' siz(4), then runs straight to the top. The left side is built down from the top by
            ' siz(3), so the two sides mirror only when siz(3)+siz(4)+siz(5) equals siz(7).
            ReDim Poly(7)
            ' Point has integer coordinates, so with Option Strict Off each Single expression is
            ' rounded to a whole pixel on assignment.
            Poly(0).X = Pic_W - RT_tyu * W_Honsuu_siz(10) / 2   '下左
            ' Pic_H + RT_tyu·siz(7)/2 is the bottom edge of the section and Pic_H −
            ' RT_tyu·siz(7)/2 is the top edge. Every vertical position below is measured from one
            ' of these two edges.
            Poly(0).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2

            Poly(1).X = Pic_W + RT_tyu * W_Honsuu_siz(10) / 2   '下右
            Poly(1).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2

            Poly(2).X = Pic_W + RT_tyu * W_Honsuu_siz(10) / 2   '上右1
            Poly(2).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5)

            Poly(3).X = Pic_W + RT_tyu * W_Honsuu_siz(0) / 2    '上右2
            Poly(3).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(5) + W_Honsuu_siz(4))

            Poly(4).X = Pic_W + RT_tyu * W_Honsuu_siz(0) / 2    '上右3
            Poly(4).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2

            Poly(5).X = Pic_W - RT_tyu * W_Honsuu_siz(0) / 2    '上左3
            Poly(5).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2

            Poly(6).X = Pic_W - RT_tyu * W_Honsuu_siz(0) / 2    '上左2
            Poly(6).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3)

            Poly(7).X = Pic_W - RT_tyu * W_Honsuu_siz(10) / 2   '上左１
            Poly(7).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5)
            ' The gray fill goes down first. The slate half, the black voids and the white outline
            ' are all painted over it afterwards, so this call must stay before them.
            Pic_bm.FillPolygon(Brushes.DarkGray, Poly)


            ' In split mode the left half of the same outline is repainted in SlateGray to mark it
            ' as the template side. The outline sizes are still the selected entry's, so only the
            ' colour distinguishes the halves.
            If i_Hrs_FLG <> 0 Then

                ' ReDim without Preserve discards the eight outline points and leaves six zeroed
                ' ones. These trace from the bottom centre out to the bottom-left corner, up the
                ' left side to the top-left corner, and back to the top centre. The fill closes
                ' the shape along the centre line.
                ReDim Poly(5)
                Poly(0).X = Pic_W                                          '上左１
                Poly(0).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2

                Poly(1).X = Pic_W - RT_tyu * W_Honsuu_siz(10) / 2     '上左2
                Poly(1).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2

                Poly(2).X = Pic_W - RT_tyu * W_Honsuu_siz(10) / 2     '上左3
                Poly(2).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5)

                Poly(3).X = Pic_W - RT_tyu * W_Honsuu_siz(0) / 2      '上右3
                Poly(3).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3)

                Poly(4).X = Pic_W - RT_tyu * W_Honsuu_siz(0) / 2           '上右2
                Poly(4).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2

                Poly(5).X = Pic_W                                           '上右１
                Poly(5).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2
                ' This fill covers only the left half of the gray, and it happens before the white
                ' outline is redrawn so the outline stays visible.
                Pic_bm.FillPolygon(Brushes.SlateGray, Poly)
            End If

            ' The outline points must be rebuilt here because the previous ReDim cleared Poly.
            ' They are the same eight coordinates as the gray fill, now stroked in white on top of
            ' both fills.
            ReDim Poly(7)
            Poly(0).X = Pic_W - RT_tyu * W_Honsuu_siz(10) / 2   '下左
            Poly(0).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2

            Poly(1).X = Pic_W + RT_tyu * W_Honsuu_siz(10) / 2   '下右
            Poly(1).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2

            Poly(2).X = Pic_W + RT_tyu * W_Honsuu_siz(10) / 2   '上右1
            Poly(2).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5)

            Poly(3).X = Pic_W + RT_tyu * W_Honsuu_siz(0) / 2    '上右2
            Poly(3).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(5) + W_Honsuu_siz(4))

            Poly(4).X = Pic_W + RT_tyu * W_Honsuu_siz(0) / 2    '上右3
            Poly(4).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2

            Poly(5).X = Pic_W - RT_tyu * W_Honsuu_siz(0) / 2    '上左3
            Poly(5).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2

            Poly(6).X = Pic_W - RT_tyu * W_Honsuu_siz(0) / 2    '上左2
            Poly(6).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3)

            Poly(7).X = Pic_W - RT_tyu * W_Honsuu_siz(10) / 2   '上左１
            Poly(7).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5)
            ' DrawPolygon closes the shape by joining the last point back to the first, so the
            ' left side from the siz(5) step down to the bottom-left corner is drawn without a
            ' ninth point.
            Pic_bm.DrawPolygon(Pens.White, Poly)


            ' The void from the selected entry is built differently in the two modes. In split
            ' mode it is only the right half, five points with the open side on the centre line.
            ' Otherwise it is a closed, symmetric seven-point outline.
            If i_Hrs_FLG <> 0 Then

                ' The five points start at the void's bottom apex on the centre line. They go out
                ' and up the sloped floor to the right wall, up the wall, in across the top
                ' chamfer, and back to the centre line at the void's top.
                ReDim Poly_Hrs2(4)
                Poly_Hrs2(0).X = Pic_W                                          '上左１
                ' The apex sits siz(11) above the bottom edge. For example siz(11) = 100/12 ≈ 8.3
                ' units, which at RT_tyu = 4 is about 33 px above the bottom.
                Poly_Hrs2(0).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 _
                               - RT_tyu * W_Honsuu_siz(11)
                ' The void wall sits siz(13) inside the right top edge. For the template, with
                ' PC(13) = (PC(0) − PC(17))/2, this puts the wall siz(17)/2 from the centre. The
                ' sloped floor meets the wall siz(11)+siz(12) above the bottom.
                Poly_Hrs2(1).X = Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 _
                               - RT_tyu * W_Honsuu_siz(13)                            '上右１
                Poly_Hrs2(1).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 _
                               - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12))

                ' The wall runs straight up to siz(16)+siz(15) below the top edge, where the
                ' chamfer begins.
                Poly_Hrs2(2).X = Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 _
                               - RT_tyu * W_Honsuu_siz(13)                            '上右2
                Poly_Hrs2(2).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 _
                               + RT_tyu * (W_Honsuu_siz(16) + W_Honsuu_siz(15))

                ' The chamfer moves inward by siz(15) and up to siz(16) below the top. The void's
                ' top edge therefore runs at that height back to the centre line.
                Poly_Hrs2(3).X = Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 _
                               - RT_tyu * (W_Honsuu_siz(13) + W_Honsuu_siz(15))      '上右3
                Poly_Hrs2(3).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16)

                Poly_Hrs2(4).X = Pic_W                                                '上左3
                Poly_Hrs2(4).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16)

            Else
                ' When not split, seven points describe the whole void. The first four match the
                ' split-mode half, and the last three mirror the right-hand chamfer, wall and
                ' floor across the centre, so the closing edge runs from the left floor corner
                ' back to the apex.
                ReDim Poly_Hrs2(6)
                Poly_Hrs2(0).X = Pic_W                                          '上左１
                Poly_Hrs2(0).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 _
                               - RT_tyu * W_Honsuu_siz(11)
                Poly_Hrs2(1).X = Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 _
                               - RT_tyu * W_Honsuu_siz(13)                            '上右１
                Poly_Hrs2(1).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 _
                               - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12))

                Poly_Hrs2(2).X = Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 _
                               - RT_tyu * W_Honsuu_siz(13)                            '上右2
                Poly_Hrs2(2).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 _
                               + RT_tyu * (W_Honsuu_siz(16) + W_Honsuu_siz(15))

                Poly_Hrs2(3).X = Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 _
                               - RT_tyu * (W_Honsuu_siz(13) + W_Honsuu_siz(15))      '上右3
                Poly_Hrs2(3).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16)

                ' The x values here are the right-side offsets with their signs reversed, which
                ' keeps the void symmetric about Pic_W.
                Poly_Hrs2(4).X = Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 _
                               + RT_tyu * (W_Honsuu_siz(13) + W_Honsuu_siz(15))      '上左3
                Poly_Hrs2(4).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16)

                Poly_Hrs2(5).X = Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 _
                               + RT_tyu * W_Honsuu_siz(13)           '上左2
                Poly_Hrs2(5).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 _
                               + RT_tyu * (W_Honsuu_siz(16) + W_Honsuu_siz(15))
                Poly_Hrs2(6).X = Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 _
                               + RT_tyu * W_Honsuu_siz(13)          '上左１
                Poly_Hrs2(6).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 _
                               - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12))

            End If

            ' The left-half template void is always built but only drawn in split mode. Its frame,
            ' meaning the top and bottom edges and the top width, comes from the selected entry,
            ' while its void sizes come from the template. Both halves therefore sit in the same
            ' outline. The points run from the top centre out along the top, down the chamfer and
            ' wall, and back to the bottom apex on the centre line.
            ReDim Poly_Hrs1(4)
            Poly_Hrs1(0).X = Pic_W                                          '上左１
            Poly_Hrs1(0).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 _
                           + RT_tyu * WT_Honsuu_siz(16)

            ' The top corner of the template void sits WT siz(13)+siz(15) in from the left top
            ' edge, mirroring the right half's chamfer start.
            Poly_Hrs1(1).X = Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 _
                           + RT_tyu * (WT_Honsuu_siz(13) + _
                             WT_Honsuu_siz(15))                     '上左2
            Poly_Hrs1(1).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 _
                           + RT_tyu * WT_Honsuu_siz(16)

            Poly_Hrs1(2).X = Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 _
                           + RT_tyu * WT_Honsuu_siz(13)          '上左3
            Poly_Hrs1(2).Y = Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 _
                           + RT_tyu * (WT_Honsuu_siz(16) + WT_Honsuu_siz(15))

            ' The wall bottom is at the template's siz(11)+siz(12) above the bottom edge. This can
            ' differ from the right half, which is exactly the case that makes i_Hrs_FLG non-zero.
            Poly_Hrs1(3).X = Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 _
                           + RT_tyu * WT_Honsuu_siz(13)          '上右3
            Poly_Hrs1(3).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 _
                           - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12))

            Poly_Hrs1(4).X = Pic_W                                           '上右2
            Poly_Hrs1(4).Y = Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 _
                           - RT_tyu * WT_Honsuu_siz(11)


            '============================
            If (W_Honsuu_siz(11) > 0 And W_Honsuu_siz(12) > 0 And W_Honsuu_siz(15) > 0 And _
             W_Honsuu_siz(16) > 0 And W_Honsuu_siz(17) > 0) Then

                ' The selected entry's void is drawn only when all five of its void sizes are
                ' positive; with any zero the section stays solid. The black fill cuts the hole
                ' out of the gray and matches the cleared background.
                Pic_bm.FillPolygon(Brushes.Black, Poly_Hrs2)  'デフォルトは黒にて塗りつぶし

                ' When not split the void is stroked as a closed polygon. In split mode the
                ' closing edge would lie on the centre line between the two halves, so it is
                ' skipped by drawing the segments one at a time.
                If i_Hrs_FLG = 0 Then
                    Pic_bm.DrawPolygon(Pens.White, Poly_Hrs2)
                Else
                    ' Looping from 0 to Length − 2 draws Length − 1 segments joining neighbouring
                    ' points. For the five-point half void that is four segments, leaving out the
                    ' vertical edge from the last point back to the first.
                    For i_Horo = 0 To Poly_Hrs2.Length - 2
                        Pic_bm.DrawLine(Pens.White, Poly_Hrs2(i_Horo), Poly_Hrs2(i_Horo + 1))
                    Next
                End If

            End If


            ' AndAlso skips the template-size checks unless the drawing is split. The left void is
            ' drawn only when all five of the template's sizes are positive, independently of
            ' whether the right void was drawn.
            If i_Hrs_FLG <> 0 AndAlso (WT_Honsuu_siz(11) > 0 And WT_Honsuu_siz(12) > 0 And WT_Honsuu_siz(15) > 0 _
               And WT_Honsuu_siz(16) > 0 And WT_Honsuu_siz(17) > 0) Then

                ' As on the right, the fill is followed by an open polyline, so no white line
                ' appears on the centre line where the two half voids meet.
                Pic_bm.FillPolygon(Brushes.Black, Poly_Hrs1)  'デフォルトは黒にて塗りつぶし

                For i_Horo = 0 To Poly_Hrs1.Length - 2
                    Pic_bm.DrawLine(Pens.White, Poly_Hrs1(i_Horo), Poly_Hrs1(i_Horo + 1))
                Next

            End If


            ' Np is read into a Single and used as the loop bound, so Np = 0 draws no strands.
            ' Each PCK entry supplies one dot pair.
            Dim m As Single
            m = .Horo(i).Np
            ' The dot radius is fixed at 2.5 px, giving 5 px dots at any scale. Only the dot
            ' positions follow RT_tyu.
            PIC_R = 2.5
            For i_Horo = 0 To m - 1
                ' Strand coordinates go through the same /15·Rscale scaling as the dimensions. X
                ' is measured from the centre line and Y upward from the bottom edge.
                Pr_X = .Horo(i).PCK(i_Horo).X
                Pr_Y = .Horo(i).PCK(i_Horo).Y
                Pr_X = Pr_X / 15 * Rscale
                Pr_Y = Pr_Y / 15 * Rscale
                ' (−1)^J1 is +1 for J1 = 0 and −1 for J1 = 1, so every strand is drawn at +X and
                ' mirrored at −X. A strand at X = 0 is painted twice in the same place. Dots stay
                ' symmetric even in split mode, because only the selected entry's strands are
                ' read.
                For J1 = 0 To 1
                    ' Subtracting PIC_R from both coordinates and using 2·PIC_R as width and
                    ' height centres the 5 px circle on the strand point.
                    Pic_bm.FillEllipse(Brushes.White, CSng(Pic_W + RT_tyu * Pr_X * (-1) ^ J1) - PIC_R, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * Pr_Y - PIC_R, PIC_R * 2, PIC_R * 2)
                Next J1
            Next
            ' j = 8/15·1.25 ≈ 0.667 drives all text placement. Longes·j·10 ≈ 6.7 px per character
            ' estimates a label's width, and half of it centres text on a point. j·20 ≈ 13 px
            ' lifts text above a dimension line, and j·10 ≈ 6.7 px centres text vertically on a
            ' level.
            Dim j As Single
            j = 8 / 15 * Rscale
            '間隔
            Moji = Format(W_Honsuu(10), "##0")
            Longes = Len(Moji)

            Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 40 - j * 20)
            ' The extension lines at the bottom corners run from 7 to 47 px below the bottom edge,
            ' crossing both bottom rows, the segment row at +20 and the total row at +40.
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 7, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 47)
            Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 7, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 47)

            '寸法端部　H=20％
            If (W_Honsuu(6) > 0 And W_Honsuu(8) > 0 And W_Honsuu(9) > 0) Then
                ' The segment row at +20 and its end strokes appear only when W(6), W(8) and W(9)
                ' are all positive. The ticks and labels for the segments are chosen below by a
                ' separate test.
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)

            End If
            ' The total row at +40 is always drawn, with strokes at both ends offset by ay and ax.
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 40, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 40)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 40, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 40 + ax)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 40, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 40 - ax)
            Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 40, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 40 + ax)
            Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 40, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 40 - ax)

            ' This exact Double equality picks the symmetric layout, where the bottom width reads
            ' W(6)+W(8)+W(9)+W(9)+W(8)+W(6). For example 2·(100 + 150 + 250) = 1000 = W(10). If
            ' all four values are zero this branch is also taken, and its ticks collapse onto the
            ' corners.
            If (2 * (W_Honsuu(6) + W_Honsuu(8) + W_Honsuu(9)) = W_Honsuu(10)) Then

                ' Each tick runs from 7 to 27 px below the bottom edge, crossing the +20 row, at
                ' siz(6) in from the left corner. Four strokes at the crossing mark the boundary.
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 7, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 27)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)

                ' W(6) is labelled twice, centred in the end span on each side at siz(6)/2 in from
                ' the corner.
                Moji = Format(W_Honsuu(6), "##0")
                Longes = Len(Moji)

                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - j * 20)

                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - j * 20)

                ' The second boundary is siz(6)+siz(8) in from the left corner, closing the W(8)
                ' span.
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 7, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 27)

                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)

                ' W(8) is assigned without Format, so with Option Strict Off the Double is
                ' converted to text as it stands. A value like 150.5 shows its decimals instead of
                ' being rounded as the "##0" labels are.
                Moji = W_Honsuu(8)
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6) + RT_tyu * W_Honsuu_siz(8) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - j * 20)

                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6) - RT_tyu * W_Honsuu_siz(8) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - j * 20)
                ' The centre tick splits the middle into two W(9) spans, which is why the sum in
                ' the test is doubled.
                Pic_bm.DrawLine(Pens.White, Pic_W, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 7, Pic_W, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 27)
                Pic_bm.DrawLine(Pens.White, Pic_W, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)

                ' Each W(9) label is centred at siz(9)/2 on either side of the centre line, the
                ' midpoint of each half of the middle span.
                Moji = W_Honsuu(9)
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(9) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - j * 20)
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(9) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - j * 20)

                ' The right-hand ticks mirror the left ones, at siz(6) and siz(6)+siz(8) in from
                ' the right corner.
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 7, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 27)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)

                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 7, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 27)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)

            ElseIf (W_Honsuu(6) > 0 And W_Honsuu(8) > 0 And W_Honsuu(9) > 0) Then

                ' When the sum does not match but all three values are positive, the same end
                ' ticks are drawn with no centre tick. The middle is then a single span that gets
                ' one W(9) label on the centre line.
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 7, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 27)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)

                Moji = Format(W_Honsuu(6), "##0")
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - j * 20)

                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - j * 20)

                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 7, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 27)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)

                ' As in the symmetric branch, W(8) is shown in its unformatted text form on both
                ' sides.
                Moji = W_Honsuu(8)
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(6) + RT_tyu * W_Honsuu_siz(8) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - j * 20)

                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6) - RT_tyu * W_Honsuu_siz(8) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - j * 20)

                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 7, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 27)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(6) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)

                ' W(9) is likewise assigned without Format.
                Moji = W_Honsuu(9)

                Longes = Len(Moji)

                ' The single W(9) label is centred on Pic_W, since here the middle span is not
                ' split.
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - j * 20)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 7, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 27)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * (W_Honsuu_siz(6) + W_Honsuu_siz(8)) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 + 20 - ax)
            End If


            ' The extension lines at the top corners rise from 7 to 47 px above the top edge and
            ' carry the top segment row at −20 and the total row at −40.
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 47)
            Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 7, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 47)

            ' The top segment row is drawn only when W(1) and W(2) are both positive. Ticks go at
            ' ±siz(1)/2 from the centre, with W(1) centred between them. Each W(2) label sits
            ' siz(2)/2 in from its edge, which is the middle of the end span only when 2·W(2)+W(1)
            ' equals W(0).
            If (W_Honsuu(1) > 0 And W_Honsuu(2) > 0) Then
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 - ax)

                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(1) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 7, Pic_W - RT_tyu * W_Honsuu_siz(1) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 27)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(1) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W - RT_tyu * W_Honsuu_siz(1) / 2 + ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(1) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W - RT_tyu * W_Honsuu_siz(1) / 2 + ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(1) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W - RT_tyu * W_Honsuu_siz(1) / 2 - ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(1) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W - RT_tyu * W_Honsuu_siz(1) / 2 - ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 - ax)

                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(1) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 7, Pic_W + RT_tyu * W_Honsuu_siz(1) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 27)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(1) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W + RT_tyu * W_Honsuu_siz(1) / 2 + ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(1) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W + RT_tyu * W_Honsuu_siz(1) / 2 + ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 - ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(1) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W + RT_tyu * W_Honsuu_siz(1) / 2 - ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(1) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20, Pic_W + RT_tyu * W_Honsuu_siz(1) / 2 - ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 - ax)

                ' The centre label W(1) is centred on Pic_W, about 13 px above the −20 row.
                Moji = Format(W_Honsuu(1), "##0")
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - (Longes / 2) * j * 10, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 - j * 20)

                ' The same W(2) text is placed at both ends, mirrored about the centre.
                Moji = Format(W_Honsuu(2), "##0")
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * W_Honsuu_siz(2) / 2 - (Longes / 2) * j * 10, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 - j * 20)

                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - RT_tyu * W_Honsuu_siz(2) / 2 - (Longes / 2) * j * 10, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 20 - j * 20)

            End If

            ' The total top width W(0) is always labelled, on the row 40 px above the top edge,
            ' with strokes at both ends.
            Moji = Format(W_Honsuu(0), "##0")
            Longes = Len(Moji)

            Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - (Longes / 2) * j * 10, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 40 - j * 20)

            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 40, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 40)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 40, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 40 + ax)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 40, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 40 - ax)
            Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 40, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 40 + ax)
            Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 40, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - ay, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 - 40 - ax)

            ' The left horizontal extension lines run from 7 to 47 px left of the bottom-left
            ' corner at the bottom level. At the top level they start 7 px outside the top-left
            ' corner and end at the same x as the bottom one.
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 7, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 47, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 - 7, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 47, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2)

            ' The inner vertical dimension line is 20 px left of the bottom-left corner and spans
            ' the full height, with strokes at the top and bottom ends.
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + ay)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + ay)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - ay)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - ay)

            ' The outer vertical line, 40 px out, spans the same height and carries the total W(7)
            ' label.
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 40 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + ay)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 40 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + ay)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 40 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - ay)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 40 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - ay)

            ' The extension at siz(5) above the bottom marks where the right-side vertical step
            ' ends. Together with the one at siz(3) below the top, it splits the inner line into
            ' the W(3), W(4) and W(5) spans.
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 7, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5), Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5))
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5), Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5) + ay)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5), Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5) + ay)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5), Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5) - ay)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5), Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5) - ay)

            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 - 7, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3), Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3))
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3), Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3) + ay)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3), Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3) + ay)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3), Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3) - ay)
            Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3), Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3) - ay)

            ' The W(7) label is right-aligned against the outer line by shifting it its full
            ' estimated width plus 2 px. For example "800" shifts 3·6.67 + 2 ≈ 22 px, and it sits
            ' about 6.7 px above Pic_H so that it is centred vertically.
            Moji = Format(W_Honsuu(7), "##0")
            Longes = Len(Moji)
            Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 40 - (Longes) * j * 10 - 2, Pic_H - j * 10)

            ' The three height labels start 2 px right of the inner line, so they need no width
            ' shift. Each is centred vertically in its own span: W(3) under the top, W(4) in the
            ' middle and W(5) above the bottom.
            Moji = Format(W_Honsuu(3), "##0")
            Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 + 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3) / 2 - j * 10)

            Moji = Format(W_Honsuu(4), "##0")
            Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 + 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(3) + RT_tyu * W_Honsuu_siz(4) / 2 - j * 10)

            Moji = Format(W_Honsuu(5), "##0")
            Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - 20 + 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5) / 2 - j * 10)

            ' The right-side vertical dimension appears only when W(18), W(19) and W(20) are all
            ' positive. Its extension lines reach out to 47 px beyond the bottom-right corner at
            ' the bottom and top levels, and its main line is 40 px out.
            If (W_Honsuu(18) > 0 And W_Honsuu(19) > 0 And W_Honsuu(20) > 0) Then

                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 7, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 47, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 + 7, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 47, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2)

                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - ay)

                ' This exact equality picks the three-span layout: ticks at siz(18) below the top
                ' and siz(20) above the bottom, with W(19) between them. For example 200 + 400 +
                ' 200 = 800. Otherwise a four-span layout is drawn.
                If (W_Honsuu(18) + W_Honsuu(19) + W_Honsuu(20) = W_Honsuu(7)) Then
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 + 7, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 47, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18))

                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18) - ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18) - ay)

                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 7, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 47, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20))
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20) - ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20) - ay)

                    ' The labels start 42 px right of the bottom-right corner, just past the line,
                    ' each centred vertically in its span.
                    Moji = Format(W_Honsuu(18), "##0")
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 42, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18) / 2 - j * 10)
                    Moji = Format(W_Honsuu(19), "##0")
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 42, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18) + RT_tyu * W_Honsuu_siz(19) / 2 - j * 10)

                    Moji = Format(W_Honsuu(20), "##0")
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 42, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20) / 2 - j * 10)
                Else
                    ' In the four-span layout the same two ticks are drawn plus a third at
                    ' siz(18)+siz(19) below the top, leaving a fourth span labelled W(21).
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 + 7, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 47, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18))

                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18) - ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18) - ay)

                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 7, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 47, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20))
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20) - ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20) - ay)

                    ' This third tick is the one that separates the W(19) span from the W(21)
                    ' span.
                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 + 7, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(18) + W_Honsuu_siz(19)), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 47, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(18) + W_Honsuu_siz(19)))


                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(18) + W_Honsuu_siz(19)), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(18) + W_Honsuu_siz(19)) + ay)

                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(18) + W_Honsuu_siz(19)), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(18) + W_Honsuu_siz(19)) + ay)

                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(18) + W_Honsuu_siz(19)), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(18) + W_Honsuu_siz(19)) - ay)

                    Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(18) + W_Honsuu_siz(19)), Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 40 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(18) + W_Honsuu_siz(19)) - ay)

                    Moji = Format(W_Honsuu(18), "##0")
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 42, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18) / 2 - j * 10)
                    Moji = Format(W_Honsuu(19), "##0")
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 42, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(18) + RT_tyu * W_Honsuu_siz(19) / 2 - j * 10)

                    Moji = Format(W_Honsuu(20), "##0")
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 42, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20) / 2 - j * 10)

                    ' W(21) is centred siz(21)/2 above the W(20) span. W(21) is not tested for
                    ' being positive, so a zero still prints "0" at the top of that span.
                    Moji = Format(W_Honsuu(21), "##0")
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + 42, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(20) - RT_tyu * W_Honsuu_siz(21) / 2 - j * 10)
                End If
            End If

            ' The void dimensions appear when W(11) and W(12) are both positive, independently of
            ' the sizes 15 to 17 that decide whether the void is filled. Their horizontal row lies
            ' 7 px above the level siz(11)+siz(12) over the bottom, where the sloped floor meets
            ' the walls.
            If (W_Honsuu(11) > 0 And W_Honsuu(12) > 0) Then    '上段
                If i_Hrs_FLG = 0 Then
                    ' When not split, the row spans the whole width, from 17 px beyond the
                    ' top-left edge to 17 px beyond the top-right edge.
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 - 17, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 + 17, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7)
                Else
                    ' In split mode only the right half of the row is drawn from here, starting at
                    ' the centre with two strokes there. The template block below draws the left
                    ' half.
                    Pic_bm.DrawLine(Pens.White, Pic_W, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - _
                               RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 + 17, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - _
                               RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7)

                    Pic_bm.DrawLine(Pens.White, Pic_W, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - _
                              RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - _
                              RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)


                    Pic_bm.DrawLine(Pens.White, Pic_W, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - _
                                RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - _
                                RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)
                End If

                ' The strokes at the bottom-left corner are drawn only when not split. In split
                ' mode the template block draws them itself.
                If i_Hrs_FLG = 0 Then
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)

                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)
                End If

                ' The stroke at the bottom-right corner on the void row is always drawn, since the
                ' right half always belongs to the selected entry.
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)

                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)

                ' This vertical extension runs from 7 px above the siz(5) step at the bottom
                ' corner up to 6 px past the void row, tying the corner to the row.
                If i_Hrs_FLG = 0 Then
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5) - 7, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 13)
                End If

                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(5) - 7, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 13)

                ' Strokes also go at the top-width edges and at the void walls, siz(13) inside
                ' those edges. The left-hand ones are skipped in split mode because the template
                ' draws its own.
                If i_Hrs_FLG = 0 Then
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)
                End If

                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)

                If i_Hrs_FLG = 0 Then
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * W_Honsuu_siz(13), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * W_Honsuu_siz(13) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * W_Honsuu_siz(13), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * W_Honsuu_siz(13) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)

                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * W_Honsuu_siz(13), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * W_Honsuu_siz(13) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * W_Honsuu_siz(13), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * W_Honsuu_siz(13) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)
                End If

                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - RT_tyu * W_Honsuu_siz(13), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - RT_tyu * W_Honsuu_siz(13) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - RT_tyu * W_Honsuu_siz(13), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - RT_tyu * W_Honsuu_siz(13) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)

                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - RT_tyu * W_Honsuu_siz(13), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - RT_tyu * W_Honsuu_siz(13) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - RT_tyu * W_Honsuu_siz(13), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - RT_tyu * W_Honsuu_siz(13) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)

                ' When not split the full void width W(17) is centred on the centre line. In split
                ' mode the right half shows W(17)/2 centred a quarter of the void width right of
                ' centre. For example W(17) = 600 shows "300" at +siz(17)/4.
                If i_Hrs_FLG = 0 Then
                    Moji = Format(W_Honsuu(17), "##0")   '$PC
                    Longes = Len(Moji)
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + _
                                      W_Honsuu_siz(12)) - 7 - j * 20)
                Else
                    Moji = Format(W_Honsuu(17) / 2, "##0")   '$PC
                    Longes = Len(Moji)
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(17) / 4 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + _
                                                          W_Honsuu_siz(12)) - 7 - j * 20)
                End If


                ' W(13) is centred in the span between each top edge and its void wall. Only the
                ' right label is drawn in split mode.
                Moji = Format(W_Honsuu(13), "##0")
                Longes = Len(Moji)
                If i_Hrs_FLG = 0 Then Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * W_Honsuu_siz(13) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - j * 20)

                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - RT_tyu * W_Honsuu_siz(13) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - j * 20)
                ' W(4) labels are placed siz(4)/2 in from each bottom corner on the void row, with
                ' only the right one drawn in split mode.
                Moji = Format(W_Honsuu(4), "##0")
                Longes = Len(Moji)
                If i_Hrs_FLG = 0 Then Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 + RT_tyu * W_Honsuu_siz(4) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - j * 20)

                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + RT_tyu * W_Honsuu_siz(10) / 2 - RT_tyu * W_Honsuu_siz(4) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - j * 20)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W + 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2)
                ' This extension, from 7 to 33 px right of centre, marks the void's bottom apex at
                ' siz(11) above the bottom edge.
                Pic_bm.DrawLine(Pens.White, Pic_W + 7, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(11), Pic_W + 33, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(11))

                ' The extensions run from just inside the right void wall to 20 px right of
                ' centre, one at the floor-to-wall level and one at the top of the wall.
                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - RT_tyu * W_Honsuu_siz(13) - 7, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)), Pic_W + 20, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)))

                Pic_bm.DrawLine(Pens.White, Pic_W + RT_tyu * W_Honsuu_siz(0) / 2 - RT_tyu * W_Honsuu_siz(13) - 7, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(15) + W_Honsuu_siz(16)), Pic_W + 20, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(15) + W_Honsuu_siz(16)))

                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W + 27 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W + 27 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2, Pic_W + 27 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2, Pic_W + 27 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - ay)

                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16), Pic_W + 27 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16) + ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16), Pic_W + 27 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16) + ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16), Pic_W + 27 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16) - ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16), Pic_W + 27 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16) - ay)

                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(11), Pic_W + 27 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(11) + ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(11), Pic_W + 27 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(11) + ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(11), Pic_W + 27 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(11) - ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(11), Pic_W + 27 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(11) - ay)


                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)), Pic_W + 27 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) + ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)), Pic_W + 27 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) + ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)), Pic_W + 27 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)), Pic_W + 27 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - ay)


                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(15) + W_Honsuu_siz(16)), Pic_W + 27 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(15) + W_Honsuu_siz(16)) + ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(15) + W_Honsuu_siz(16)), Pic_W + 27 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(15) + W_Honsuu_siz(16)) + ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(15) + W_Honsuu_siz(16)), Pic_W + 27 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(15) + W_Honsuu_siz(16)) - ay)
                Pic_bm.DrawLine(Pens.White, Pic_W + 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(15) + W_Honsuu_siz(16)), Pic_W + 27 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (W_Honsuu_siz(15) + W_Honsuu_siz(16)) - ay)

                ' The vertical void labels sit 2 px right of the line, each centred in its span:
                ' W(11) and W(12) from the bottom up, then W(16), W(15) and W(14) from the top
                ' down.
                Moji = Format(W_Honsuu(11), "##0")
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + 27 + 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(11) / 2 - j * 10)

                Moji = Format(W_Honsuu(12), "##0")
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + 27 + 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * W_Honsuu_siz(11) - RT_tyu * W_Honsuu_siz(12) / 2 - j * 10)

                ' W(14) is centred siz(14)/2 below the top of the wall, which is the middle of the
                ' straight wall only when W(14) equals W(7) minus the four other void heights. The
                ' template always meets that condition through its derivation of PC(14).
                Moji = Format(W_Honsuu(14), "##0")
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + 27 + 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16) + RT_tyu * W_Honsuu_siz(15) + RT_tyu * W_Honsuu_siz(14) / 2 - j * 10)
                Moji = Format(W_Honsuu(15), "##0")
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + 27 + 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16) + RT_tyu * W_Honsuu_siz(15) / 2 - j * 10)
                Moji = Format(W_Honsuu(16), "##0")
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W + 27 + 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * W_Honsuu_siz(16) / 2 - j * 10)
            End If

            '下段

            If i_Hrs_FLG <> 0 Then
                ' The template half is drawn only in split mode and only when the template's W(11)
                ' and W(12) are positive. Its row and strokes keep the selected entry's floor
                ' level, so both halves share one line. Its labels and vertical ticks use the
                ' template's sizes.
                If (WT_Honsuu(11) > 0 And WT_Honsuu(12) > 0) Then    '上段

                    ' The left half of the void row runs from 17 px beyond the top-left edge to
                    ' the centre, completing the row that the right half started at Pic_W.
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 - 17, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7)

                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)

                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(10) / 2 - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)

                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)

                    ' The strokes at the template's void wall sit WT siz(13) inside the left top
                    ' edge. This can differ from the right-hand wall position.
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * WT_Honsuu_siz(13), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * WT_Honsuu_siz(13) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * WT_Honsuu_siz(13), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * WT_Honsuu_siz(13) + ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)

                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * WT_Honsuu_siz(13), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * WT_Honsuu_siz(13) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * WT_Honsuu_siz(13), Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * WT_Honsuu_siz(13) - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)
                    ' Strokes at the centre, pointing left, close the left half of the row.
                    Pic_bm.DrawLine(Pens.White, Pic_W, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 + ax)
                    Pic_bm.DrawLine(Pens.White, Pic_W, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7, Pic_W - ay, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (W_Honsuu_siz(11) + W_Honsuu_siz(12)) - 7 - ax)

                    ' The left half shows the template's void width halved, centred a quarter of
                    ' the template's void width left of centre, mirroring the right half's label.
                    Moji = Format(WT_Honsuu(17) / 2, "##0")
                    Longes = Len(Moji)

                    ' The label height uses the template's siz(11)+siz(12), so it moves with the
                    ' template's floor level even though the row itself does not.
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * WT_Honsuu_siz(17) / 4 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12)) - 7 - j * 20)

                    Moji = Format(WT_Honsuu(13), "##0")
                    Longes = Len(Moji)

                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * WT_Honsuu_siz(13) / 2 - (Longes / 2) * j * 10, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12)) - 7 - j * 20)

                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2)
                    ' This extension, from 7 to 33 px left of centre, marks the template's apex at
                    ' WT siz(11) above the bottom edge.
                    Pic_bm.DrawLine(Pens.White, Pic_W - 7, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * WT_Honsuu_siz(11), Pic_W - 33, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * WT_Honsuu_siz(11))

                    ' These extensions run from just inside the template's left void wall to 20 px
                    ' left of centre, at the template's floor-to-wall and wall-top levels.
                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * WT_Honsuu_siz(13) + 7, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12)), Pic_W - 20, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12)))

                    Pic_bm.DrawLine(Pens.White, Pic_W - RT_tyu * W_Honsuu_siz(0) / 2 + RT_tyu * WT_Honsuu_siz(13) + 7, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (WT_Honsuu_siz(15) + WT_Honsuu_siz(16)), Pic_W - 20, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (WT_Honsuu_siz(15) + WT_Honsuu_siz(16)))

                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - 27 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - 27 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - 27 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2, Pic_W - 27 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - ay)

                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * WT_Honsuu_siz(16), Pic_W - 27 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * WT_Honsuu_siz(16) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * WT_Honsuu_siz(16), Pic_W - 27 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * WT_Honsuu_siz(16) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * WT_Honsuu_siz(16), Pic_W - 27 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * WT_Honsuu_siz(16) - ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * WT_Honsuu_siz(16), Pic_W - 27 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * WT_Honsuu_siz(16) - ay)

                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * WT_Honsuu_siz(11), Pic_W - 27 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * WT_Honsuu_siz(11) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * WT_Honsuu_siz(11), Pic_W - 27 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * WT_Honsuu_siz(11) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * WT_Honsuu_siz(11), Pic_W - 27 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * WT_Honsuu_siz(11) - ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * WT_Honsuu_siz(11), Pic_W - 27 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * WT_Honsuu_siz(11) - ay)

                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12)), Pic_W - 27 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12)) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12)), Pic_W - 27 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12)) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12)), Pic_W - 27 + ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12)) - ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12)), Pic_W - 27 - ax, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * (WT_Honsuu_siz(11) + WT_Honsuu_siz(12)) - ay)

                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (WT_Honsuu_siz(15) + WT_Honsuu_siz(16)), Pic_W - 27 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (WT_Honsuu_siz(15) + WT_Honsuu_siz(16)) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (WT_Honsuu_siz(15) + WT_Honsuu_siz(16)), Pic_W - 27 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (WT_Honsuu_siz(15) + WT_Honsuu_siz(16)) + ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (WT_Honsuu_siz(15) + WT_Honsuu_siz(16)), Pic_W - 27 + ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (WT_Honsuu_siz(15) + WT_Honsuu_siz(16)) - ay)
                    Pic_bm.DrawLine(Pens.White, Pic_W - 27, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (WT_Honsuu_siz(15) + WT_Honsuu_siz(16)), Pic_W - 27 - ax, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * (WT_Honsuu_siz(15) + WT_Honsuu_siz(16)) - ay)


                    ' The template labels are right-aligned against the left line by shifting each
                    ' one its full estimated width plus 2 px. For example "100" shifts about 22 px
                    ' left of the line.
                    Moji = Format(WT_Honsuu(11), "##0")
                    Longes = Len(Moji)
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - 27 - (Longes) * j * 10 - 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * WT_Honsuu_siz(11) / 2 - j * 10)

                    Moji = Format(WT_Honsuu(12), "##0")
                    Longes = Len(Moji)
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - 27 - (Longes) * j * 10 - 2, Pic_H + RT_tyu * W_Honsuu_siz(7) / 2 - RT_tyu * WT_Honsuu_siz(11) - RT_tyu * WT_Honsuu_siz(12) / 2 - j * 10)

                    Moji = Format(WT_Honsuu(14), "##0")
                    Longes = Len(Moji)
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - 27 - (Longes) * j * 10 - 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * WT_Honsuu_siz(16) + RT_tyu * WT_Honsuu_siz(15) + RT_tyu * WT_Honsuu_siz(14) / 2 - j * 10)

                    Moji = Format(WT_Honsuu(15), "##0")
                    Longes = Len(Moji)
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - 27 - (Longes) * j * 10 - 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * WT_Honsuu_siz(16) + RT_tyu * WT_Honsuu_siz(15) / 2 - j * 10)

                    Moji = Format(WT_Honsuu(16), "##0")
                    Longes = Len(Moji)
                    Pic_bm.DrawString(Moji, Font10, Brushes.Cyan, Pic_W - 27 - (Longes) * j * 10 - 2, Pic_H - RT_tyu * W_Honsuu_siz(7) / 2 + RT_tyu * WT_Honsuu_siz(16) / 2 - j * 10)

                End If
                ' The captions are stacked one character per line at 13 px spacing, at 44, 31 and
                ' 18 px above the bottom. 支点部 goes at the left edge and 標準部 at 23 px from the
                ' right edge, marking the template half and the selected-entry half. Both appear
                ' only in split mode.
                Moji = "支"
                Pic_bm.DrawString(Moji, Font1, Brushes.White, 5, Pic_H * 2 - (26 + 13) - 5)
                Moji = "点"
                Pic_bm.DrawString(Moji, Font1, Brushes.White, 5, Pic_H * 2 - 26 - 5)
                Moji = "部"
                Pic_bm.DrawString(Moji, Font1, Brushes.White, 5, Pic_H * 2 - (26 - 13) - 5)

                Moji = "標"
                Pic_bm.DrawString(Moji, Font1, Brushes.White, Pic_W * 2 - 10 - 13, Pic_H * 2 - (26 + 13) - 5)
                Moji = "準"
                Pic_bm.DrawString(Moji, Font1, Brushes.White, Pic_W * 2 - 10 - 13, Pic_H * 2 - 26 - 5)
                Moji = "部"
                Pic_bm.DrawString(Moji, Font1, Brushes.White, Pic_W * 2 - 10 - 13, Pic_H * 2 - (26 - 13) - 5)

            End If
            ' The top-right text is placed 60 px in from the right edge and 5 px down, with PCKed
            ' formatted to one decimal. For example 12.7 shows as "φ 12.7".
            Moji = "φ " + Format(.Horo(i).PCKed, "##0.0")
            Pic_bm.DrawString(Moji, Font1, Brushes.White, Pic_W * 2 - 60, 5)

            ' The three fonts created at the top are released here. Because they are only created
            ' after the sw_Hrs check, the early return leaves nothing to dispose. The Pens and
            ' Brushes used are the shared system objects and are not disposed.
            Font2.Dispose()
            Font1.Dispose()
            Font10.Dispose()
            ' Invalidate asks the PictureBox to repaint, so everything drawn through Pic_bm during
            ' this call shows up at the next paint.
            Pic_gm.Invalidate()

        End With
    End Sub

End Module

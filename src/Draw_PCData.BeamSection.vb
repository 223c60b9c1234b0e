' Draws a dimensioned cross-section of a receiving beam onto a Graphics surface in one of three
' layouts chosen by sw, then asks the PictureBox to repaint. The outline is a lower rectangle with
' a raised block on top. With sw 0 the block is centred, with sw 1 it overhangs the left edge, and
' with sw 2 it overhangs the right edge. Cyan dimension lines with letter labels are then placed
' around the outline from the shared array pl. Its origin slots and pl(3) are overwritten as
' drawing proceeds, so each dimension block depends on the values the previous block left behind.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module Draw_PCData
    ''' <summary>
    ''' Gyo appears one-based in the title. Moji, Longes, ax and ay are module-level variables that
    ''' this method writes or reads. The bitmap is cleared first, so each call redraws everything
    ''' from scratch.
    ''' </summary>
    Public Sub DrawUkehari_D(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal sw As Integer, ByVal Gyo As Integer)
        Dim si As Integer
        Dim sx, sy As Single
        ' pl(1) to pl(5) hold fixed pixel sizes. pl(0) and pl(6) hold the current x and y
        ' reference point, which every drawing block below reuses and overwrites.
        Dim pl(6) As Single
        Dim TopMoji, SideMoji As Font
        Dim PP(2) As Point

        TopMoji = New Font("ＭＳ Ｐゴシック", 14)
        SideMoji = New Font("ＭＳ Ｐゴシック", 11)

        Pic_bm.Clear(Color.Black)

        sx = Pic_gm.ClientRectangle.Width / 2
        ' The centre is shifted down 20 pixels, which leaves room for the title drawn at the
        ' top-left corner.
        sy = Pic_gm.ClientRectangle.Height / 2 + 20

        pl(1) = 133
        pl(2) = 107
        pl(3) = 33
        pl(4) = 50
        pl(5) = 67
        ' For example, pl(0) = sx - 66.5 is the left edge and pl(6) = sy + 78.5 is the bottom
        ' edge. The total height of 157 (107 + 50) is therefore centred on sy.
        pl(0) = sx - pl(1) / 2
        pl(6) = sy + (pl(2) + pl(4)) / 2

        ' Each case traces the outline as one closed loop of eight lines that starts and ends at
        ' the bottom-left corner. Only the top block's extent changes between cases.
        Select Case sw
            ' The block runs from left+33 to left+100, which leaves a 33-pixel shoulder on each
            ' side.
            Case 0
                Pic_bm.DrawLine(Pens.White, pl(0), pl(6), pl(0) + pl(1), pl(6))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1), pl(6), pl(0) + pl(1), pl(6) - pl(2))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1), pl(6) - pl(2), pl(0) + pl(1) - pl(3), pl(6) - pl(2))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1) - pl(3), pl(6) - pl(2), pl(0) + pl(1) - pl(3), pl(6) - pl(2) - pl(4))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1) - pl(3), pl(6) - pl(2) - pl(4), pl(0) + pl(1) - pl(3) - pl(5), pl(6) - pl(2) - pl(4))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1) - pl(3) - pl(5), pl(6) - pl(2) - pl(4), pl(0) + pl(1) - pl(3) - pl(5), pl(6) - pl(2))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1) - pl(3) - pl(5), pl(6) - pl(2), pl(0), pl(6) - pl(2))
                Pic_bm.DrawLine(Pens.White, pl(0), pl(6) - pl(2), pl(0), pl(6))
            ' The block width is doubled to 134, so it runs from left+100 back to left-34 and
            ' overhangs the left edge by 34.
            Case 1
                Pic_bm.DrawLine(Pens.White, pl(0), pl(6), pl(0) + pl(1), pl(6))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1), pl(6), pl(0) + pl(1), pl(6) - pl(2))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1), pl(6) - pl(2), pl(0) + pl(1) - pl(3), pl(6) - pl(2))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1) - pl(3), pl(6) - pl(2), pl(0) + pl(1) - pl(3), pl(6) - pl(2) - pl(4))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1) - pl(3), pl(6) - pl(2) - pl(4), pl(0) + pl(1) - pl(3) - pl(5) * 2, pl(6) - pl(2) - pl(4))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1) - pl(3) - pl(5) * 2, pl(6) - pl(2) - pl(4), pl(0) + pl(1) - pl(3) - pl(5) * 2, pl(6) - pl(2))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1) - pl(3) - pl(5) * 2, pl(6) - pl(2), pl(0), pl(6) - pl(2))
                Pic_bm.DrawLine(Pens.White, pl(0), pl(6) - pl(2), pl(0), pl(6))
            ' The block runs from left+33 to left+166 and overhangs the right edge by 33.
            Case 2
                Pic_bm.DrawLine(Pens.White, pl(0), pl(6), pl(0) + pl(1), pl(6))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1), pl(6), pl(0) + pl(1), pl(6) - pl(2))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1), pl(6) - pl(2), pl(0) + pl(1) + pl(3), pl(6) - pl(2))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1) + pl(3), pl(6) - pl(2), pl(0) + pl(1) + pl(3), pl(6) - pl(2) - pl(4))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1) + pl(3), pl(6) - pl(2) - pl(4), pl(0) + pl(1) - pl(3) - pl(5), pl(6) - pl(2) - pl(4))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1) - pl(3) - pl(5), pl(6) - pl(2) - pl(4), pl(0) + pl(1) - pl(3) - pl(5), pl(6) - pl(2))
                Pic_bm.DrawLine(Pens.White, pl(0) + pl(1) - pl(3) - pl(5), pl(6) - pl(2), pl(0), pl(6) - pl(2))
                Pic_bm.DrawLine(Pens.White, pl(0), pl(6) - pl(2), pl(0), pl(6))
        End Select

        If sw = 0 Then
            Moji = "受梁－断面"
        Else
            Moji = "受梁－断面  " & CStr(Gyo + 1) & "列目"
        End If
        Pic_bm.DrawString(Moji, TopMoji, Brushes.White, 3, 3)

        ' Upper-left dimension. With sw 1, "k" spans 66 pixels from left-33 to left+33 and sits 30
        ' pixels above the top of the lower body. Otherwise, "h" measures the 33-pixel left
        ' shoulder, placed 30 pixels below that top edge.
        If sw = 1 Then
            Moji = "k"
            pl(0) = sx - pl(1) / 2 - pl(3)
            pl(6) = sy + (pl(2) + pl(4)) / 2
            pl(6) = pl(6) - pl(2) - 30
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 7, pl(0), pl(6) + 27)
            Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3) * 2, pl(6) + 7, pl(0) + pl(3) * 2, pl(6) + 47)
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + pl(3) * 2, pl(6) + 20)
            ' Horizontal dimension lines use ay as the x offset of their arrowheads and ax as the
            ' y offset. The vertical dimensions further down swap the two.
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 + ax)
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 - ax)
            Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3) * 2, pl(6) + 20, (pl(0) + pl(3) * 2) - ay, pl(6) + 20 + ax)
            Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3) * 2, pl(6) + 20, (pl(0) + pl(3) * 2) - ay, pl(6) + 20 - ax)
            Pic_bm.DrawString(Moji, SideMoji, Brushes.Cyan, pl(0) + pl(3) - 6, pl(6) + 4)
            ' pl(0) must be back at the left edge here, because the right-side dimension below
            ' derives its origin from it.
            pl(0) = sx - pl(1) / 2
        Else
            Moji = "h"
            pl(0) = sx - pl(1) / 2
            pl(6) = sy + (pl(2) + pl(4)) / 2
            pl(6) = pl(6) - pl(2) + 30
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 7, pl(0), pl(6) + 27)
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + pl(3), pl(6) + 20)
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 + ax)
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 - ax)
            Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3), pl(6) + 20, (pl(0) + pl(3)) - ay, pl(6) + 20 + ax)
            Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3), pl(6) + 20, (pl(0) + pl(3)) - ay, pl(6) + 20 - ax)
            Pic_bm.DrawString(Moji, SideMoji, Brushes.Cyan, (pl(0) + pl(3) / 2) - 4, pl(6) + 4)
        End If

        ' Mirror of the block above for the right side. "k'" spans left+100 to left+166 under sw
        ' 2; otherwise "h" measures the right shoulder from left+100 to left+133.
        If sw = 2 Then
            Moji = "k'"
            pl(0) = pl(0) + pl(1) - pl(3)
            pl(6) = sy + (pl(2) + pl(4)) / 2
            pl(6) = pl(6) - pl(2) - 30
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 7, pl(0), pl(6) + 47)
            Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3) * 2, pl(6) + 7, pl(0) + pl(3) * 2, pl(6) + 27)
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + pl(3) * 2, pl(6) + 20)
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 + ax)
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 - ax)
            Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3) * 2, pl(6) + 20, (pl(0) + pl(3) * 2) - ay, pl(6) + 20 + ax)
            Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3) * 2, pl(6) + 20, (pl(0) + pl(3) * 2) - ay, pl(6) + 20 - ax)
            Pic_bm.DrawString(Moji, SideMoji, Brushes.Cyan, pl(0) + pl(3) - 6, pl(6) + 4)
        Else
            Moji = "h"
            pl(0) = pl(0) + pl(1) - pl(3)
            pl(6) = sy + (pl(2) + pl(4)) / 2
            pl(6) = pl(6) - pl(2) + 30
            Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3), pl(6) + 7, pl(0) + pl(3), pl(6) + 27)
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + pl(3), pl(6) + 20)
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 + ax)
            Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 - ax)
            Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3), pl(6) + 20, (pl(0) + pl(3)) - ay, pl(6) + 20 + ax)
            Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3), pl(6) + 20, (pl(0) + pl(3)) - ay, pl(6) + 20 - ax)
            Pic_bm.DrawString(Moji, SideMoji, Brushes.Cyan, (pl(0) + pl(3) / 2) - 4, pl(6) + 4)
        End If

        ' Longes holds the label length and is used to shift the text left by 8 pixels per
        ' character.
        Moji = "i"
        Longes = Len(Moji)

        ' The origin becomes sx - 67 + 33, the block's left edge in layout 0. The 67-pixel span of
        ' pl(5) therefore measures the block width, drawn in every layout 30 pixels below the top
        ' of the lower body.
        pl(0) = sx - 67
        pl(6) = sy + (pl(2) + pl(4)) / 2 + 30
        pl(0) = pl(0) + pl(3)
        pl(6) = pl(6) - pl(2)
        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 7, pl(0), pl(6) + 27)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(5), pl(6) + 7, pl(0) + pl(5), pl(6) + 27)
        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + pl(5), pl(6) + 20)
        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0), pl(6) + 20)
        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 + ax)
        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 - ax)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(5), pl(6) + 20, (pl(0) + pl(5)) - ay, pl(6) + 20 + ax)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(5), pl(6) + 20, (pl(0) + pl(5)) - ay, pl(6) + 20 - ax)
        Pic_bm.DrawString(Moji, SideMoji, Brushes.Cyan, (pl(0) + pl(5) / 2) - 8 * Longes, pl(6) + 4)


        ' WWW is a direction sign. Vertical dimensions sit to the right of the right edge, except
        ' under sw 2, where the block overhangs right and they move to the left of the left edge.
        Dim WWW As Integer
        If sw = 2 Then
            WWW = -1
        Else
            WWW = 1
        End If

        Moji = "f"
        pl(0) = sx - 67
        pl(6) = sy + (pl(2) + pl(4)) / 2
        If sw = 2 Then
            pl(0) = pl(0)
        Else
            pl(0) = pl(0) + pl(1)
        End If
        pl(6) = pl(6) - pl(2)
        ' Extension lines run 7 to 27 pixels outward from the edge. The dimension line sits 20
        ' pixels out, spanning the 107-pixel lower body.
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 7 * WWW, pl(6), pl(0) + 27 * WWW, pl(6))
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 7 * WWW, pl(6) + pl(2), pl(0) + 27 * WWW, pl(6) + pl(2))
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 20 * WWW, pl(6), pl(0) + 20 * WWW, pl(6) + pl(2))
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 20 * WWW, pl(6), pl(0) + 20 * WWW + ax, pl(6) + ay)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 20 * WWW, pl(6), pl(0) + 20 * WWW - ax, pl(6) + ay)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 20 * WWW, pl(6) + pl(2), pl(0) + 20 * WWW + ax, pl(6) + pl(2) - ay)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 20 * WWW, pl(6) + pl(2), pl(0) + 20 * WWW - ax, pl(6) + pl(2) - ay)
        If sw = 2 Then
            Pic_bm.DrawString(Moji, SideMoji, Brushes.Cyan, pl(0) - 18, pl(6) + pl(2) / 2 - 8)
        Else
            Pic_bm.DrawString(Moji, SideMoji, Brushes.Cyan, pl(0) + 22, pl(6) + pl(2) / 2 - 8)
        End If


        Moji = "g"
        pl(0) = sx - 67
        pl(6) = sy + (pl(2) + pl(4)) / 2
        If sw = 2 Then
            pl(0) = pl(0)
        Else
            pl(0) = pl(0) + pl(1)
        End If
        pl(6) = pl(6) - pl(2) - pl(4)
        ' The top extension line starts pl(3) inside the edge so that it reaches the block's
        ' corner. With sw 0 it runs from right edge-26 to right edge+27; with sw 2 it runs from
        ' left+26 to left-27.
        Pic_bm.DrawLine(Pens.Cyan, pl(0) - pl(3) * WWW + 7 * WWW, pl(6), pl(0) + 27 * WWW, pl(6))
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 7 * WWW, pl(6) + pl(4), pl(0) + 27 * WWW, pl(6) + pl(4))
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 20 * WWW, pl(6), pl(0) + 20 * WWW, pl(6) + pl(4))
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 20 * WWW, pl(6), pl(0) + 20 * WWW + ax, pl(6) + ay)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 20 * WWW, pl(6), pl(0) + 20 * WWW - ax, pl(6) + ay)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 20 * WWW, pl(6) + pl(4), pl(0) + 20 * WWW + ax, pl(6) + pl(4) - ay)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + 20 * WWW, pl(6) + pl(4), pl(0) + 20 * WWW - ax, pl(6) + pl(4) - ay)
        If sw = 2 Then
            Pic_bm.DrawString(Moji, SideMoji, Brushes.Cyan, pl(0) - 18, pl(6) + pl(4) / 2 - 8)
        Else
            Pic_bm.DrawString(Moji, SideMoji, Brushes.Cyan, pl(0) + 22, pl(6) + pl(4) / 2 - 8)
        End If


        ' The "j" branch halves the shared pl(3) to 16.5, and later steps rely on that value. With
        ' sw 1, "l" uses the full 33 to measure the left shoulder.
        If sw = 1 Then
            Moji = "l"
            pl(0) = sx - pl(1) / 2
            pl(6) = sy + (pl(2) + pl(4)) / 2
            pl(6) = pl(6) - pl(2)
        Else
            Moji = "j"
            pl(3) /= 2
            pl(0) = sx - pl(1) / 2 + pl(3)
            pl(6) = sy + (pl(2) + pl(4)) / 2
            pl(6) = pl(6) - pl(2)
        End If

        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 7, pl(0), pl(6) + 27)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3), pl(6) + 7, pl(0) + pl(3), pl(6) + 37)
        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + pl(3), pl(6) + 20)
        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 + ax)
        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 - ax)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3), pl(6) + 20, (pl(0) + pl(3)) - ay, pl(6) + 20 + ax)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3), pl(6) + 20, (pl(0) + pl(3)) - ay, pl(6) + 20 - ax)
        Pic_bm.DrawString(Moji, SideMoji, Brushes.Cyan, pl(0) + pl(3) / 2 - 4, pl(6) + 4)
        ' The filled triangle has its apex 11 pixels above the top of the lower body and its base
        ' 3 pixels above, centred on pl(0). It marks the start of the "j" span whenever "j" was
        ' drawn on the left.
        If sw <> 1 Then
            PP(0).X = pl(0) - 5
            PP(0).Y = pl(6) - 3
            PP(1).X = pl(0) + 0
            PP(1).Y = pl(6) - 11
            PP(2).X = pl(0) + 5
            PP(2).Y = pl(6) - 3
            Pic_bm.FillPolygon(Brushes.Cyan, PP)
        End If

        ' With sw 1 the halving is done here instead, so from this point pl(3) is 16.5 for sw 0
        ' and 1, and 16.5 for sw 2 until it is doubled back below.
        If sw = 1 Then
            Moji = "j"
            pl(3) /= 2
            pl(0) = sx - pl(1) / 2 + pl(3)
            pl(6) = sy + (pl(2) + pl(4)) / 2
            pl(6) = pl(6) - pl(2)
        End If

        ' With sw 2, pl(3) is restored to 33 and "l'" is placed at left+100 to left+133, the right
        ' shoulder. Otherwise pl(0) is left+16.5 and adding 133 - 49.5 gives left+100, so "j"
        ' spans left+100 to left+116.5 and mirrors the left one. For sw 0 the label "j" is still
        ' in Moji from the earlier branch.
        If sw = 2 Then
            Moji = "l'"
            pl(3) *= 2
            pl(0) = sx - pl(1) / 2 + pl(3)
            pl(0) = pl(0) + pl(1) - pl(3) * 2
        Else
            pl(0) = pl(0) + pl(1) - pl(3) * 3
        End If

        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 7, pl(0), pl(6) + 37)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3), pl(6) + 7, pl(0) + pl(3), pl(6) + 27)
        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + pl(3), pl(6) + 20)
        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 + ax)
        Pic_bm.DrawLine(Pens.Cyan, pl(0), pl(6) + 20, pl(0) + ay, pl(6) + 20 - ax)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3), pl(6) + 20, (pl(0) + pl(3)) - ay, pl(6) + 20 + ax)
        Pic_bm.DrawLine(Pens.Cyan, pl(0) + pl(3), pl(6) + 20, (pl(0) + pl(3)) - ay, pl(6) + 20 - ax)
        Pic_bm.DrawString(Moji, SideMoji, Brushes.Cyan, pl(0) + pl(3) / 2 - 4, pl(6) + 4)
        ' A second triangle marks the right end of the right-hand "j" span, which is skipped when
        ' sw 2 draws "l'" there instead.
        If sw <> 2 Then
            PP(0).X = pl(0) + pl(3) - 5
            PP(0).Y = pl(6) - 3
            PP(1).X = pl(0) + pl(3) + 0
            PP(1).Y = pl(6) - 11
            PP(2).X = pl(0) + pl(3) + 5
            PP(2).Y = pl(6) - 3
            Pic_bm.FillPolygon(Brushes.Cyan, PP)
        End If
        ' Both fonts are created on every call and released here. Invalidate then makes the
        ' PictureBox repaint so the new drawing shows.
        TopMoji.Dispose()
        SideMoji.Dispose()
        Pic_gm.Invalidate()
    End Sub
End Module

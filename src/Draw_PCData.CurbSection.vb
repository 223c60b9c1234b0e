' Draws a schematic pavement cross-section onto the caller's Graphics. A left curb section is
' drawn around the quarter-width point and a mirrored right section around the three-quarter
' point, each with a girder label and a bottom-width dimension. A pavement-thickness dimension
' follows, then extra marks chosen by k and p. The one array My holds the outline of whichever
' side is being drawn, so the left values are copied into MyL before the right side overwrites
' them. After that, the later code reads My and j as the right side's state unless it restores
' MyL. Hoso only decides whether a pavement band is drawn; its size scales nothing.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Module Draw_PCData

    ''' <summary>
    ''' k picks the extra marks: 0 or 1 adds a width dimension under the right curb, 2 adds a
    ''' railing highlight, and any other value adds nothing. p picks the side for that highlight: 0
    ''' is left, anything else is right. sw1 and sw2 shape the left and right curbs while Hoso is
    ''' positive. A positive switch draws a shorter curb with the band on top of it. Zero draws a
    ''' taller curb with the band level with its top. A negative switch does the same as zero and
    ''' also cuts a notch and adds a top-width dimension.
    ''' </summary>
    Public Sub DrawTifuku(ByVal k As Integer, ByVal p As Integer, ByVal sw1 As Integer, ByVal sw2 As Integer, ByVal Hoso As Double, ByVal Pic_bm As System.Drawing.Graphics, ByVal Pic_gm As PictureBox)
        '舗装断面図描画用
        Dim My(7) As Single
        Dim MyL(7) As Single
        ' Anchor point (x, y) for a label or dimension, recomputed before each use.
        Dim Hy(1) As Single
        ' Holds the text that is currently written vertically, one character at a time; it is
        ' reused for the curb label and the girder label.
        Dim sMoji$
        Dim M As Integer
        Dim i, j As Integer
        Dim aa As Single
        Dim bb As Single
        Dim Font1 As New System.Drawing.Font("ＭＳ Ｐゴシック", 14)
        Dim Font2 As New System.Drawing.Font("ＭＳ Ｐゴシック", 10)
        ' Both hatch brushes use HatchBrush's default black background, so the gaps between hatch
        ' strokes match the cleared canvas.
        Dim myBrush1 As New System.Drawing.Drawing2D.HatchBrush(System.Drawing.Drawing2D.HatchStyle.ForwardDiagonal, Color.White)
        Dim myBrush4 As New System.Drawing.Drawing2D.HatchBrush(System.Drawing.Drawing2D.HatchStyle.ForwardDiagonal, Color.Cyan)
        ' Most offsets are multiplied by kai = 1.25. For example, My(1) = 140/3*1.25 ≈ 58.33,
        ' My(2) = 80/3*1.25 ≈ 33.33 and My(3) = 12.5.
        Dim kai As Single
        kai = 1.25!
        ' The canvas is cleared first, so each call redraws the whole picture from nothing.
        Pic_bm.Clear(Color.Black)
        ' i keeps p for the highlight branch. j starts as sw1 and is set to sw2 before the right
        ' side, so the thickness mark and the right highlight see the right switch.
        i = p
        j = sw1

        ' A UkehariPos of zero selects the 海側/陸側 label pair; any other value selects the 左側/右側
        ' pair.
        If (Blgdata.Kihon.UkehariPos = 0) Then
            sMoji = "海側地覆"
        Else
            sMoji = "左側地覆"
        End If
        ' aa is the centre x of the left curb base and bb the vertical centre. A 640-pixel-wide
        ' box gives aa = 160 - 50 = 110.
        aa = Pic_gm.ClientRectangle.Width / 4 - 40 * kai
        bb = Pic_gm.ClientRectangle.Height / 2

        If (Hoso > 0.0!) Then

            If (j > 0) Then

                ' Positive switch: the upper face is 130*kai and the base is pushed down by
                ' 10*kai. My(5) = 33.33+12.5+162.5 = 208.33 and My(6) = bb+104.17+12.5 =
                ' bb+116.67. The curb top is then bb-91.67, and the band spans bb-116.67 to
                ' bb-91.67.
                My(1) = 140 / 3 * kai : My(2) = 80 / 3 * kai : My(3) = 10.0 * kai : My(4) = 130.0 * kai : My(5) = My(2) + My(3) + My(4)
                My(0) = aa - My(1) / 2
                My(6) = bb + (My(2) + My(3) + My(4)) / 2 + 10 * kai
                My(7) = 0

                ' These six segments trace the outline: base, lower inner face, the step up and
                ' inward by My(3), upper face, top edge back to the outer x, and outer face.
                Pic_bm.DrawLine(Pens.White, My(0), My(6), My(0) + My(1), My(6))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6), My(0) + My(1), My(6) - My(2))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6) - My(2), My(0) + My(1) + My(3), My(6) - My(2) - My(3))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1) + My(3), My(6) - My(2) - My(3), My(0) + My(1) + My(3), My(6) - My(5))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1) + My(3), My(6) - My(5), My(0), My(6) - My(5))
                Pic_bm.DrawLine(Pens.White, My(0), My(6) - My(5), My(0), My(6))
                ' The label is written vertically with one character every 28 pixels, starting
                ' 56*kai above bb.
                For M = 1 To Len(sMoji) Step +1
                    Moji = VB.Mid(sMoji, M, 1)
                    Pic_bm.DrawString(Moji, Font1, Brushes.White, aa - 9, bb - 56 * kai + (M - 1) * 28)
                Next
                ' The girder's bottom line continues 100*kai inward from the curb's inner bottom
                ' corner.
                Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6), My(0) + My(1) + 100 * kai, My(6))
                ' The band starts at the outer face and is My(1)+100*kai wide, so it covers the
                ' curb top and ends at x = My(0)+My(1)+100*kai.
                Pic_bm.FillRectangle(myBrush1, My(0), My(6) - My(5) - 20 * kai, My(1) + 100 * kai, 20 * kai)
                Pic_bm.DrawRectangle(Pens.White, My(0), My(6) - My(5) - 20 * kai, My(1) + 100 * kai, 20 * kai)
                Hy(0) = My(0) + My(1) + 100 * kai
                ' Hy(0) is the rectangle's right edge, so this black stroke erases that white edge
                ' and leaves the band open at its inner end.
                Pic_bm.DrawLine(Pens.Black, Hy(0), My(6) - My(5), Hy(0), My(6) - My(5) - 20 * kai)

            ElseIf (j = 0) Then

                ' Zero switch: the upper face is 150*kai with no extra shift. My(5) = 233.33 and
                ' My(6) = bb+116.67, so the base and the curb top (bb-116.67) fall exactly where
                ' the positive case put its base and band top. Only the curb height changes.
                My(1) = 140 / 3 * kai : My(2) = 80 / 3 * kai : My(3) = 10.0 * kai : My(4) = 150.0 * kai : My(5) = My(2) + My(3) + My(4)
                My(0) = aa - My(1) / 2
                My(6) = bb + (My(2) + My(3) + My(4)) / 2
                My(7) = 0

                Pic_bm.DrawLine(Pens.White, My(0), My(6), My(0) + My(1), My(6))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6), My(0) + My(1), My(6) - My(2))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6) - My(2), My(0) + My(1) + My(3), My(6) - My(2) - My(3))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1) + My(3), My(6) - My(2) - My(3), My(0) + My(1) + My(3), My(6) - My(5))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1) + My(3), My(6) - My(5), My(0), My(6) - My(5))
                Pic_bm.DrawLine(Pens.White, My(0), My(6) - My(5), My(0), My(6))
                For M = 1 To Len(sMoji) Step +1
                    Moji = VB.Mid(sMoji, M, 1)
                    Pic_bm.DrawString(Moji, Font1, Brushes.White, aa - 9, bb - 56 * kai + (M - 1) * 28)
                Next
                Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6), My(0) + My(1) + 100 * kai, My(6))
                ' The band hangs down from the curb top. It starts at the upper face's x,
                ' My(0)+My(1)+My(3), and its width 100*kai-My(3) still ends at Hy(0).
                Pic_bm.FillRectangle(myBrush1, My(0) + My(1) + My(3), My(6) - My(5), 100 * kai - My(3), 20 * kai)
                Pic_bm.DrawRectangle(Pens.White, My(0) + My(1) + My(3), My(6) - My(5), 100 * kai - My(3), 20 * kai)
                Hy(0) = My(0) + My(1) + 100 * kai
                ' The band lies below the top here, so the erasing stroke runs downward.
                Pic_bm.DrawLine(Pens.Black, Hy(0), My(6) - My(5), Hy(0), My(6) - My(5) + 20 * kai)

            Else

                ' Negative switch: a square notch of My(7) = 25 is cut from the top inner corner.
                ' The outline gains two segments, and the band starts at the notch's inner edge
                ' and narrows by My(7), so it still ends at My(0)+My(1)+100*kai.
                My(1) = 140 / 3 * kai : My(2) = 80 / 3 * kai : My(3) = 10.0 * kai : My(4) = 150.0 * kai : My(5) = My(2) + My(3) + My(4)
                My(0) = aa - My(1) / 2
                My(6) = bb + (My(2) + My(3) + My(4)) / 2
                My(7) = 20.0 * kai

                Pic_bm.DrawLine(Pens.White, My(0), My(6), My(0) + My(1), My(6))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6), My(0) + My(1), My(6) - My(2))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6) - My(2), My(0) + My(1) + My(3), My(6) - My(2) - My(3))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1) + My(3), My(6) - My(2) - My(3), My(0) + My(1) + My(3), My(6) - My(5) + My(7))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1) + My(3), My(6) - My(5) + My(7), My(0) + My(1) + My(3) + My(7), My(6) - My(5) + My(7))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1) + My(3) + My(7), My(6) - My(5) + My(7), My(0) + My(1) + My(3) + My(7), My(6) - My(5))
                Pic_bm.DrawLine(Pens.White, My(0) + My(1) + My(3) + My(7), My(6) - My(5), My(0), My(6) - My(5))
                Pic_bm.DrawLine(Pens.White, My(0), My(6) - My(5), My(0), My(6))
                For M = 1 To Len(sMoji) Step +1
                    Moji = VB.Mid(sMoji, M, 1)
                    Pic_bm.DrawString(Moji, Font1, Brushes.White, aa - 9, bb - 56 * kai + (M - 1) * 28)
                Next
                Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6), My(0) + My(1) + 100 * kai, My(6))
                Pic_bm.FillRectangle(myBrush1, My(0) + My(1) + My(3) + My(7), My(6) - My(5), 100 * kai - My(3) - My(7), 20 * kai)
                Pic_bm.DrawRectangle(Pens.White, My(0) + My(1) + My(3) + My(7), My(6) - My(5), 100 * kai - My(3) - My(7), 20 * kai)
                Hy(0) = My(0) + My(1) + 100 * kai
                Pic_bm.DrawLine(Pens.Black, Hy(0), My(6) - My(5), Hy(0), My(6) - My(5) + 20 * kai)

                ' Top-width dimension: extension lines run from 7 pixels above the top up to
                ' 27*kai. The dimension line sits 20*kai above and spans My(1)+My(3)+My(7) =
                ' 58.33+12.5+25 ≈ 95.8 pixels.
                Pic_bm.DrawLine(Pens.Cyan, My(0), My(6) - My(5) - 7, My(0), My(6) - My(5) - 27 * kai)
                Pic_bm.DrawLine(Pens.Cyan, My(0) + My(1) + My(3) + My(7), My(6) - My(5) - 7, My(0) + My(1) + My(3) + My(7), My(6) - My(5) - 27 * kai)
                Pic_bm.DrawLine(Pens.Cyan, My(0), My(6) - My(5) - 20 * kai, My(0) + My(1) + My(3) + My(7), My(6) - My(5) - 20 * kai)
                Pic_bm.DrawLine(Pens.Cyan, My(0), My(6) - My(5) - 20 * kai, My(0) + ay, My(6) - My(5) - 20 * kai + ax)
                Pic_bm.DrawLine(Pens.Cyan, My(0), My(6) - My(5) - 20 * kai, My(0) + ay, My(6) - My(5) - 20 * kai - ax)
                Pic_bm.DrawLine(Pens.Cyan, My(0) + My(1) + My(3) + My(7), My(6) - My(5) - 20 * kai, _
                                My(0) + My(1) + My(3) + My(7) - ay, My(6) - My(5) - 20 * kai + ax)
                Pic_bm.DrawLine(Pens.Cyan, My(0) + My(1) + My(3) + My(7), My(6) - My(5) - 20 * kai, _
                                My(0) + My(1) + My(3) + My(7) - ay, My(6) - My(5) - 20 * kai - ax)
                Moji = "上幅"
                ' The label is centred on the span minus 7 pixels minus half its estimated width;
                ' 2 characters × 10-point size / 2 gives 10.
                Pic_bm.DrawString(Moji, Font2, Brushes.Cyan, My(0) + (My(1) + My(3) + My(7)) / 2 - 7 - Len(Moji) * Font2.Size * 1.0 / 2, My(6) - My(5) - 25 * kai - Font2.Size)

            End If

        Else

            ' When Hoso is not positive, sw1 is ignored and the shorter curb is drawn with no
            ' band.
            My(1) = 140 / 3 * kai : My(2) = 80 / 3 * kai : My(3) = 10.0 * kai : My(4) = 130.0 * kai : My(5) = My(2) + My(3) + My(4)
            My(0) = aa - My(1) / 2
            My(6) = bb + (My(2) + My(3) + My(4)) / 2 + 10 * kai

            Pic_bm.DrawLine(Pens.White, My(0), My(6), My(0) + My(1), My(6))
            Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6), My(0) + My(1), My(6) - My(2))
            Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6) - My(2), My(0) + My(1) + My(3), My(6) - My(2) - My(3))
            Pic_bm.DrawLine(Pens.White, My(0) + My(1) + My(3), My(6) - My(2) - My(3), My(0) + My(1) + My(3), My(6) - My(5))
            Pic_bm.DrawLine(Pens.White, My(0) + My(1) + My(3), My(6) - My(5), My(0), My(6) - My(5))
            Pic_bm.DrawLine(Pens.White, My(0), My(6) - My(5), My(0), My(6))
            For M = 1 To Len(sMoji) Step +1
                Moji = VB.Mid(sMoji, M, 1)
                Pic_bm.DrawString(Moji, Font1, Brushes.White, aa - 9, bb - 56 * kai + (M - 1) * 28)
            Next
            Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6), My(0) + My(1) + 100 * kai, My(6))
            ' Two parallel lines at the curb's base and top heights stand in for the band.
            Pic_bm.DrawLine(Pens.White, My(0) + My(1), My(6) - My(5), My(0) + My(1) + 100 * kai, My(6) - My(5))

        End If

        ' Hy(0) is midway between the upper face x and the band's end; Hy(1) is midway between the
        ' base and a point 130*kai above the step. The girder label is spaced 23 pixels per
        ' character around that point.
        Hy(0) = (My(0) + My(1) + My(3) + My(0) + My(1) + 100 * kai) / 2
        Hy(1) = (My(6) + My(6) - My(2) - My(3) - 130.0 * kai) / 2
        sMoji = "ホロ｜桁"
        For M = 1 To Len(sMoji) Step +1
            Moji = VB.Mid(sMoji, M, 1)
            Pic_bm.DrawString(Moji, Font1, Brushes.White, Hy(0) - 20 * kai, Hy(1) - 56 * kai + (M - 1) * 23)
        Next

        ' On the left side, aa ∓ My(1)/2 equal My(0) and My(0)+My(1), so this dimension spans the
        ' curb base 20*kai below it.
        Pic_bm.DrawLine(Pens.Cyan, aa - My(1) / 2, My(6) + 7, aa - My(1) / 2, My(6) + 27 * kai)
        Pic_bm.DrawLine(Pens.Cyan, aa + My(1) / 2, My(6) + 7, aa + My(1) / 2, My(6) + 27 * kai)
        Pic_bm.DrawLine(Pens.Cyan, aa - My(1) / 2, My(6) + 20 * kai, aa + My(1) / 2, My(6) + 20 * kai)
        Pic_bm.DrawLine(Pens.Cyan, aa - My(1) / 2, My(6) + 20 * kai, aa - My(1) / 2 + ay, My(6) + 20 * kai + ax)
        Pic_bm.DrawLine(Pens.Cyan, aa - My(1) / 2, My(6) + 20 * kai, aa - My(1) / 2 + ay, My(6) + 20 * kai - ax)
        Pic_bm.DrawLine(Pens.Cyan, aa + My(1) / 2, My(6) + 20 * kai, aa + My(1) / 2 - ay, My(6) + 20 * kai + ax)
        Pic_bm.DrawLine(Pens.Cyan, aa + My(1) / 2, My(6) + 20 * kai, aa + My(1) / 2 - ay, My(6) + 20 * kai - ax)
        Moji = "下幅"
        Pic_bm.DrawString(Moji, Font2, Brushes.Cyan, aa - 7 - Len(Moji) * Font2.Size * 1.0 / 2, My(6) + 21 * kai)

        ' Keep the left curb's geometry for the left railing highlight.
        Array.Copy(My, MyL, MyL.Length)
        j = sw2

        If (Blgdata.Kihon.UkehariPos = 0) Then
            sMoji = "陸側地覆"
        Else
            sMoji = "右側地覆"
        End If
        ' The right centre is mirrored: 640*3/4 + 50 = 530. My(0) = aa + My(1)/2 is now the outer
        ' (right) edge, and every x offset below is subtracted.
        aa = Pic_gm.ClientRectangle.Width * 3 / 4 + 40 * kai
        bb = Pic_gm.ClientRectangle.Height / 2

        If (Hoso > 0.0!) Then

            If (j > 0) Then

                My(1) = 140 / 3 * kai : My(2) = 80 / 3 * kai : My(3) = 10.0 * kai : My(4) = 130.0 * kai : My(5) = My(2) + My(3) + My(4)
                My(0) = aa + My(1) / 2
                My(6) = bb + (My(2) + My(3) + My(4)) / 2 + 10 * kai
                My(7) = 0

                ' These segments mirror the left outline, running leftward from the outer face.
                Pic_bm.DrawLine(Pens.White, My(0), My(6), My(0) - My(1), My(6))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6), My(0) - My(1), My(6) - My(2))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6) - My(2), My(0) - My(1) - My(3), My(6) - My(2) - My(3))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1) - My(3), My(6) - My(2) - My(3), My(0) - My(1) - My(3), My(6) - My(5))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1) - My(3), My(6) - My(5), My(0), My(6) - My(5))
                Pic_bm.DrawLine(Pens.White, My(0), My(6) - My(5), My(0), My(6))
                For M = 1 To Len(sMoji) Step +1
                    Moji = VB.Mid(sMoji, M, 1)
                    ' The right label uses an x offset of 15 instead of 9.
                    Pic_bm.DrawString(Moji, Font1, Brushes.White, aa - 15, bb - 56 * kai + (M - 1) * 28)
                Next
                Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6), My(0) - My(1) - 100 * kai, My(6))
                ' The band starts 100*kai left of the inner bottom corner and is 100*kai+My(1)
                ' wide, so it ends at the outer face.
                Pic_bm.FillRectangle(myBrush1, My(0) - My(1) - 100 * kai, My(6) - My(5) - 20 * kai, 100 * kai + My(1), 20 * kai)
                Pic_bm.DrawRectangle(Pens.White, My(0) - My(1) - 100 * kai, My(6) - My(5) - 20 * kai, 100 * kai + My(1), 20 * kai)
                Hy(0) = My(0) - My(1) - 100 * kai
                ' Hy(0) is the rectangle's left edge; the black stroke erases it.
                Pic_bm.DrawLine(Pens.Black, Hy(0), My(6) - My(5), Hy(0), My(6) - My(5) - 20 * kai)

            ElseIf (j = 0) Then

                My(1) = 140 / 3 * kai : My(2) = 80 / 3 * kai : My(3) = 10.0 * kai : My(4) = 150.0 * kai : My(5) = My(2) + My(3) + My(4)
                My(0) = aa + My(1) / 2
                My(6) = bb + (My(2) + My(3) + My(4)) / 2
                My(7) = 0

                Pic_bm.DrawLine(Pens.White, My(0), My(6), My(0) - My(1), My(6))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6), My(0) - My(1), My(6) - My(2))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6) - My(2), My(0) - My(1) - My(3), My(6) - My(2) - My(3))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1) - My(3), My(6) - My(2) - My(3), My(0) - My(1) - My(3), My(6) - My(5))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1) - My(3), My(6) - My(5), My(0), My(6) - My(5))
                Pic_bm.DrawLine(Pens.White, My(0), My(6) - My(5), My(0), My(6))
                For M = 1 To Len(sMoji) Step +1
                    Moji = VB.Mid(sMoji, M, 1)
                    Pic_bm.DrawString(Moji, Font1, Brushes.White, aa - 15, bb - 56 * kai + (M - 1) * 28)
                Next
                Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6), My(0) - My(1) - 100 * kai, My(6))
                ' The band starts at the same x and is 100*kai-My(3) wide, so it ends at the upper
                ' face, My(0)-My(1)-My(3).
                Pic_bm.FillRectangle(myBrush1, My(0) - My(1) - 100 * kai, My(6) - My(5), 100 * kai - My(3), 20 * kai)
                Pic_bm.DrawRectangle(Pens.White, My(0) - My(1) - 100 * kai, My(6) - My(5), 100 * kai - My(3), 20 * kai)
                Hy(0) = My(0) - My(1) - 100 * kai
                Pic_bm.DrawLine(Pens.Black, Hy(0), My(6) - My(5), Hy(0), My(6) - My(5) + 20 * kai)

            Else

                ' This is the mirrored notch case. The band narrows by My(7) so it stops at the
                ' notch's inner edge.
                My(1) = 140 / 3 * kai : My(2) = 80 / 3 * kai : My(3) = 10.0 * kai : My(4) = 150.0 * kai : My(5) = My(2) + My(3) + My(4)
                My(0) = aa + My(1) / 2
                My(6) = bb + (My(2) + My(3) + My(4)) / 2
                My(7) = 20.0 * kai

                Pic_bm.DrawLine(Pens.White, My(0), My(6), My(0) - My(1), My(6))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6), My(0) - My(1), My(6) - My(2))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6) - My(2), My(0) - My(1) - My(3), My(6) - My(2) - My(3))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1) - My(3), My(6) - My(2) - My(3), My(0) - My(1) - My(3), My(6) - My(5) + My(7))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1) - My(3), My(6) - My(5) + My(7), My(0) - My(1) - My(3) - My(7), My(6) - My(5) + My(7))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1) - My(3) - My(7), My(6) - My(5) + My(7), My(0) - My(1) - My(3) - My(7), My(6) - My(5))
                Pic_bm.DrawLine(Pens.White, My(0) - My(1) - My(3) - My(7), My(6) - My(5), My(0), My(6) - My(5))
                Pic_bm.DrawLine(Pens.White, My(0), My(6) - My(5), My(0), My(6))
                For M = 1 To Len(sMoji) Step +1
                    Moji = VB.Mid(sMoji, M, 1)
                    Pic_bm.DrawString(Moji, Font1, Brushes.White, aa - 15, bb - 56 * kai + (M - 1) * 28)
                Next
                Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6), My(0) - My(1) - 100 * kai, My(6))
                Pic_bm.FillRectangle(myBrush1, My(0) - My(1) - 100 * kai, My(6) - My(5), 100 * kai - My(3) - My(7), 20 * kai)
                Pic_bm.DrawRectangle(Pens.White, My(0) - My(1) - 100 * kai, My(6) - My(5), 100 * kai - My(3) - My(7), 20 * kai)
                Hy(0) = My(0) - My(1) - 100 * kai
                Pic_bm.DrawLine(Pens.Black, Hy(0), My(6) - My(5), Hy(0), My(6) - My(5) + 20 * kai)

                ' This is the mirrored top-width dimension, spanning the outer face to the notch's
                ' far edge.
                Pic_bm.DrawLine(Pens.Cyan, My(0), My(6) - My(5) - 7, My(0), My(6) - My(5) - 27 * kai)
                Pic_bm.DrawLine(Pens.Cyan, My(0) - My(1) - My(3) - My(7), My(6) - My(5) - 7, My(0) - My(1) - My(3) - My(7), My(6) - My(5) - 27 * kai)
                Pic_bm.DrawLine(Pens.Cyan, My(0), My(6) - My(5) - 20 * kai, My(0) - My(1) - My(3) - My(7), My(6) - My(5) - 20 * kai)
                Pic_bm.DrawLine(Pens.Cyan, My(0), My(6) - My(5) - 20 * kai, My(0) - ay, My(6) - My(5) - 20 * kai + ax)
                Pic_bm.DrawLine(Pens.Cyan, My(0), My(6) - My(5) - 20 * kai, My(0) - ay, My(6) - My(5) - 20 * kai - ax)
                Pic_bm.DrawLine(Pens.Cyan, My(0) - My(1) - My(3) - My(7), My(6) - My(5) - 20 * kai, _
                                My(0) - My(1) - My(3) - My(7) + ay, My(6) - My(5) - 20 * kai + ax)
                Pic_bm.DrawLine(Pens.Cyan, My(0) - My(1) - My(3) - My(7), My(6) - My(5) - 20 * kai, _
                                My(0) - My(1) - My(3) - My(7) + ay, My(6) - My(5) - 20 * kai - ax)
                Moji = "上幅"
                ' The label is centred left of My(0) by half the top span, with the same width
                ' estimate as on the left.
                Pic_bm.DrawString(Moji, Font2, Brushes.Cyan, My(0) - (My(1) + My(3) + My(7)) / 2 - 7 - Len(Moji) * Font2.Size * 1.0 / 2, My(6) - My(5) - 25 * kai - Font2.Size)

            End If

        Else

            ' No band is drawn here; as on the left, only the base and top lines are drawn.
            My(1) = 140 / 3 * kai : My(2) = 80 / 3 * kai : My(3) = 10.0 * kai : My(4) = 130.0 * kai : My(5) = My(2) + My(3) + My(4)
            My(0) = aa + My(1) / 2
            My(6) = bb + (My(2) + My(3) + My(4)) / 2 + 10 * kai

            Pic_bm.DrawLine(Pens.White, My(0), My(6), My(0) - My(1), My(6))
            Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6), My(0) - My(1), My(6) - My(2))
            Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6) - My(2), My(0) - My(1) - My(3), My(6) - My(2) - My(3))
            Pic_bm.DrawLine(Pens.White, My(0) - My(1) - My(3), My(6) - My(2) - My(3), My(0) - My(1) - My(3), My(6) - My(5))
            Pic_bm.DrawLine(Pens.White, My(0) - My(1) - My(3), My(6) - My(5), My(0), My(6) - My(5))
            Pic_bm.DrawLine(Pens.White, My(0), My(6) - My(5), My(0), My(6))
            For M = 1 To Len(sMoji) Step +1
                Moji = VB.Mid(sMoji, M, 1)
                Pic_bm.DrawString(Moji, Font1, Brushes.White, aa - 15, bb - 56 * kai + (M - 1) * 28)
            Next

            Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6), My(0) - My(1) - 100 * kai, My(6))
            Pic_bm.DrawLine(Pens.White, My(0) - My(1), My(6) - My(5), My(0) - My(1) - 100 * kai, My(6) - My(5))

        End If
        ' Hy(0) is the midpoint between the upper face x and a point 100 pixels left of the inner
        ' bottom corner.
        Hy(0) = (My(0) - My(1) - My(3) + My(0) - My(1) - 100) / 2
        Hy(1) = (My(6) + My(6) - My(2) - My(3) - 130.0 * kai) / 2
        sMoji = "ホロ｜桁"
        For M = 1 To Len(sMoji) Step +1
            Moji = VB.Mid(sMoji, M, 1)
            Pic_bm.DrawString(Moji, Font1, Brushes.White, Hy(0) - 9, Hy(1) - 56 * kai + (M - 1) * 23)
        Next

        ' On the right, aa - My(1)/2 is the inner bottom corner and aa + My(1)/2 is the outer
        ' face.
        Pic_bm.DrawLine(Pens.Cyan, aa - My(1) / 2, My(6) + 7, aa - My(1) / 2, My(6) + 27 * kai)
        Pic_bm.DrawLine(Pens.Cyan, aa + My(1) / 2, My(6) + 7, aa + My(1) / 2, My(6) + 27 * kai)
        Pic_bm.DrawLine(Pens.Cyan, aa - My(1) / 2, My(6) + 20 * kai, aa + My(1) / 2, My(6) + 20 * kai)
        Pic_bm.DrawLine(Pens.Cyan, aa - My(1) / 2, My(6) + 20 * kai, aa - My(1) / 2 + ay, My(6) + 20 * kai + ax)
        Pic_bm.DrawLine(Pens.Cyan, aa - My(1) / 2, My(6) + 20 * kai, aa - My(1) / 2 + ay, My(6) + 20 * kai - ax)
        Pic_bm.DrawLine(Pens.Cyan, aa + My(1) / 2, My(6) + 20 * kai, aa + My(1) / 2 - ay, My(6) + 20 * kai + ax)
        Pic_bm.DrawLine(Pens.Cyan, aa + My(1) / 2, My(6) + 20 * kai, aa + My(1) / 2 - ay, My(6) + 20 * kai - ax)
        Moji = "下幅"
        Pic_bm.DrawString(Moji, Font2, Brushes.Cyan, aa - 7 - Len(Moji) * Font2.Size * 1.0 / 2, My(6) + 21 * kai)

        '厚さ
        If (j <= 0) Then
            ' j is sw2 here. For zero or negative values the band's top is level with the right
            ' curb top; for positive values it is 20*kai above. Hy(0) is still the right girder
            ' label's x.
            Hy(1) = My(6) - My(5)
        Else
            Hy(1) = My(6) - My(5) - 20 * kai
        End If
        ' Two strokes outside the 20*kai band point inward: one runs up from Hy(1), the other down
        ' from Hy(1)+20*kai. These strokes are drawn whatever Hoso is, so they appear even when no
        ' band is drawn.
        Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13 * kai, Hy(1), Hy(0) - 13 * kai, Hy(1) - 20 * kai)
        Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13 * kai, Hy(1), Hy(0) - 13 * kai + ax, Hy(1) - ay)
        Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13 * kai, Hy(1), Hy(0) - 13 * kai - ax, Hy(1) - ay)
        Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13 * kai, Hy(1) + 20 * kai, Hy(0) - 13 * kai, Hy(1) + 40 * kai)
        Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13 * kai, Hy(1) + 20 * kai, Hy(0) - 13 * kai + ax, Hy(1) + 20 * kai + ay)
        Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13 * kai, Hy(1) + 20 * kai, Hy(0) - 13 * kai - ax, Hy(1) + 20 * kai + ay)
        Moji = "舗装厚"
        ' The label sits 36*kai above the band's top edge.
        Pic_bm.DrawString(Moji, Font2, Brushes.Cyan, Hy(0) - 34 * kai, Hy(1) - 36 * kai)

        ' From here on, aa and My still hold the right curb's values, so these extra marks are
        ' placed from right-side geometry. The left railing branch first restores the left My.
        If (k = 0 Or k = 1) Then
            ' These offsets are unscaled. The dimension line is 20 pixels below My(6), against 25
            ' for the bottom-width line, and the label lands at the same y as that label.
            Pic_bm.DrawLine(Pens.Cyan, aa - My(1) / 2, My(6) + 7, aa - My(1) / 2, My(6) + 27)
            Pic_bm.DrawLine(Pens.Cyan, aa + My(1) / 2, My(6) + 7, aa + My(1) / 2, My(6) + 27)
            Pic_bm.DrawLine(Pens.Cyan, aa - My(1) / 2, My(6) + 20, aa + My(1) / 2, My(6) + 20)
            Pic_bm.DrawLine(Pens.Cyan, aa - My(1) / 2, My(6) + 20, aa - My(1) / 2 + ay, My(6) + 20 + ax)
            Pic_bm.DrawLine(Pens.Cyan, aa - My(1) / 2, My(6) + 20, aa - My(1) / 2 + ay, My(6) + 20 - ax)
            Pic_bm.DrawLine(Pens.Cyan, aa + My(1) / 2, My(6) + 20, aa + My(1) / 2 - ay, My(6) + 20 + ax)
            Pic_bm.DrawLine(Pens.Cyan, aa + My(1) / 2, My(6) + 20, aa + My(1) / 2 - ay, My(6) + 20 - ax)
            Moji = "幅"
            Pic_bm.DrawString(Moji, Font2, Brushes.Cyan, aa - 7, My(6) + 21 * kai)

        ElseIf (k = 2) Then

            ' Railing highlight. p chooses the branch; that curb's switch (sw1 on the left, j = sw2
            ' on the right) chooses whether the band lies level with or above the curb top.
            If (i = 0) Then
                '左高欄図
                Array.Copy(MyL, My, My.Length)
                ' Zero sw1 places the band level with the curb top, starting at the upper face and
                ' running 140*kai-My(3) wide, so it ends 40*kai past the white band. Any nonzero
                ' sw1, negative included, places the band over the curb top instead.
                If (sw1 = 0) Then
                    Pic_bm.FillRectangle(myBrush4, My(0) + My(1) + My(3), My(6) - My(5), 140 * kai - My(3), 20 * kai)
                    Pic_bm.DrawRectangle(Pens.Cyan, My(0) + My(1) + My(3), My(6) - My(5), 140 * kai - My(3), 20 * kai)
                    Hy(1) = My(6) - My(5)
                    ' The loop counter M is reused as a sign: +1 makes the black stroke run down
                    ' from the curb top, and -1 makes it run up.
                    M = 1
                Else
                    Pic_bm.FillRectangle(myBrush4, My(0), My(6) - My(5) - 20 * kai, My(1) + 140 * kai, 20 * kai)
                    Pic_bm.DrawRectangle(Pens.Cyan, My(0), My(6) - My(5) - 20 * kai, My(1) + 140 * kai, 20 * kai)
                    Hy(1) = My(6) - My(5) - 20 * kai
                    M = -1
                End If
                ' Hy(0) is the white band's end, 40*kai short of the cyan band's end, so the black
                ' stroke cuts across the cyan hatch there.
                Hy(0) = My(0) + My(1) + 100 * kai
                Pic_bm.DrawLine(Pens.Black, Hy(0), My(6) - My(5), Hy(0), My(6) - My(5) + M * 20 * kai)
                ' Short extension lines mark the band's top and bottom edges, leftward from Hy(0).
                ' The thickness arrows then sit at Hy(0)-13, an unscaled offset.
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 7, Hy(1), Hy(0) - 20 * kai, Hy(1))
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 7, Hy(1) + 20 * kai, Hy(0) - 20 * kai, Hy(1) + 20 * kai)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13, Hy(1), Hy(0) - 13, Hy(1) - 20 * kai)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13, Hy(1), Hy(0) - 13 + ax, Hy(1) - ay)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13, Hy(1), Hy(0) - 13 - ax, Hy(1) - ay)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13, Hy(1) + 20 * kai, Hy(0) - 13, Hy(1) + 40 * kai)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13, Hy(1) + 20 * kai, Hy(0) - 13 + ax, Hy(1) + 20 * kai + ay)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13, Hy(1) + 20 * kai, Hy(0) - 13 - ax, Hy(1) + 20 * kai + ay)
            Else
                '右高欄図
                If (j = 0) Then
                    ' Here the zero test uses j, which is sw2. The cyan hatch spans 140*kai left
                    ' of the inner corner up to the upper face, while its outline uses the 100*kai
                    ' extent of the white band.
                    Pic_bm.FillRectangle(myBrush4, My(0) - My(1) - 140 * kai, My(6) - My(5), 140 * kai - My(3), 20 * kai)
                    Pic_bm.DrawRectangle(Pens.Cyan, My(0) - My(1) - 100 * kai, My(6) - My(5), 100 * kai - My(3), 20 * kai)
                    Hy(1) = My(6) - My(5)
                    M = 1
                Else
                    ' Raised case: the hatch runs from 140*kai left of the inner corner to the
                    ' outer face; the outline again uses 100*kai.
                    Pic_bm.FillRectangle(myBrush4, My(0) - My(1) - 140 * kai, My(6) - My(5) - 20 * kai, 140 * kai + My(1), 20 * kai)
                    Pic_bm.DrawRectangle(Pens.Cyan, My(0) - My(1) - 100 * kai, My(6) - My(5) - 20 * kai, 100 * kai + My(1), 20 * kai)
                    Hy(1) = My(6) - My(5) - 20 * kai
                    M = -1
                End If
                ' Hy(0) is the left end of the outline, so the black stroke erases that edge.
                Hy(0) = My(0) - My(1) - 100 * kai
                Pic_bm.DrawLine(Pens.Black, Hy(0), My(6) - My(5), Hy(0), My(6) - My(5) + M * 20 * kai)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 7, Hy(1), Hy(0) - 20 * kai, Hy(1))
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 7, Hy(1) + 20 * kai, Hy(0) - 20 * kai, Hy(1) + 20 * kai)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13, Hy(1), Hy(0) - 13, Hy(1) - 20 * kai)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13, Hy(1), Hy(0) - 13 + ax, Hy(1) - ay)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13, Hy(1), Hy(0) - 13 - ax, Hy(1) - ay)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13, Hy(1) + 20 * kai, Hy(0) - 13, Hy(1) + 40 * kai)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13, Hy(1) + 20 * kai, Hy(0) - 13 + ax, Hy(1) + 20 * kai + ay)
                Pic_bm.DrawLine(Pens.Cyan, Hy(0) - 13, Hy(1) + 20 * kai, Hy(0) - 13 - ax, Hy(1) + 20 * kai + ay)
            End If
            '舗装
            Moji = "舗装厚"
            ' The label goes 41*kai below the band top, just under the lower arrow, which ends at
            ' Hy(1)+40*kai.
            Pic_bm.DrawString(Moji, Font2, Brushes.Cyan, Hy(0) - 40 * kai, Hy(1) + 41 * kai)

        End If
        ' Only the fonts and brushes are released here. Pic_bm and Pic_gm belong to the caller.
        Font1.Dispose()
        Font2.Dispose()
        myBrush1.Dispose()
        myBrush4.Dispose()
        ' A repaint of Pic_gm is queued only after all drawing and disposal are done.
        Pic_gm.Invalidate()
    End Sub

End Module

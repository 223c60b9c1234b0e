' Draws a plan view of a block with pile markers, bands, dimension lines and selection highlights
' onto a Graphics supplied by the caller. It also draws two fixed-layout schematics: the end
' connection conditions, and rebar cross-sections with their cover dimensions. DrawBlock must run
' first on a surface, because it fits the block to the picture box and stores the scale Scl and
' the corners P1, Q1, P2, Q2, Pw2 and Qw2, which every pile, band, dimension and highlight routine
' reads afterwards. DrawBlock_Knt_Pos chains DrawBlock, DrawGR_KuiPos and its own highlight
' rectangles, while DrawC_KuiPos and DrawSel_KuiPos only repaint markers over a block that is
' already drawn. Pile coordinates come from Y_Pos (horizontal, counted by Kui_P(1)) and T_Pos
' (vertical, counted by Kui_P(0)), both scaled by Scl from the block's top-left corner.
Imports System.Drawing
Imports System.Drawing.Drawing2D

Module Draw_BK

    ''' <summary>
    ''' Pixels per model unit, set by DrawBlock so that the longer of length and BWidth + W_Wide
    ''' spans 233 * 1.25 = 291.25 px; every position routine multiplies model coordinates by it.
    ''' </summary>
    Private Scl As Single
    ''' <summary>
    ''' Drawing centre: the picture box centre plus the cx/cy offsets given to DrawBlock. Vertical
    ''' captions beside the block are stacked around Csy.
    ''' </summary>
    Private Csx As Single
    Private Csy As Single
    ''' <summary>
    ''' P1/Q1 is the block's top-left corner in pixels and the origin for every pile, band and
    ''' highlight coordinate. P2/Q2 is the bottom-right corner of the BWidth part, and Pw2/Qw2 the
    ''' corner of the whole width including W_Wide. Some methods declare locals named P1 or P2 that
    ''' hide these fields inside their own bodies.
    ''' </summary>
    Dim P1 As Single
    Dim Q1 As Single
    Dim P2 As Single
    Dim Q2 As Single
    Dim Pw2 As Single
    Dim Qw2 As Single
    ''' <summary>
    ''' Scratch character count of the last measured Moji, used to estimate text width when centring
    ''' labels; each use measures again before reading it.
    ''' </summary>
    Dim Longes As Integer
    ''' <summary>
    ''' Arrowhead leg offsets in pixels, set outside this module. Arrows on a vertical line use
    ''' (±ax, ay); arrows on a horizontal line swap the pair to (ay, ±ax), so one pair serves both
    ''' orientations.
    ''' </summary>
    Public ax As Integer
    Public ay As Integer

    Private GreenPen As Pen = New Pen(Color.GreenYellow)
    ''' <summary>
    ''' Orientation switches read by DrawBlockTitle. Element 0 chooses which end is labelled sea and
    ''' which land; element 1 chooses whether the top edge reads left or right. 0 selects the first
    ''' spelling and any other value the swapped one.
    ''' </summary>
    Public HJ_Hoko(1) As Integer

    ''' <summary>
    ''' Tab indices set by Get_Tab_Index_Data from the selected tab names.
    ''' </summary>
    Public Sel_TabC_Index As Integer
    Public Sel_TabP_Index As Integer

    ''' <summary>
    ''' Maps a main tab name and a sub-tab name to numbers by exact string match. Sel_TabP_Index is
    ''' reset to -1 first, so it stays -1 unless Mj1 is "Tab_C001" and Mj2 is one of the three
    ''' listed names. For example ("Tab_C001", "Tab_P011") gives 1 and 1, ("Tab_C005", anything)
    ''' gives 5 and -1, and an unknown Mj1 gives 0 and -1.
    ''' </summary>
    Public Sub Get_Tab_Index_Data(Mj1 As String, Mj2 As String)

        Sel_TabP_Index = -1
        If Mj1 = "Tab_C001" Then
            Sel_TabC_Index = 1
            If Mj2 = "Tab_P010" Then
                Sel_TabP_Index = 0
            ElseIf Mj2 = "Tab_P011" Then
                Sel_TabP_Index = 1
            ElseIf Mj2 = "Tab_P012" Then
                Sel_TabP_Index = 2
            End If
        ElseIf Mj1 = "Tab_C005" Then
            Sel_TabC_Index = 5
        Else
            Sel_TabC_Index = 0
        End If

    End Sub

    ''' <summary>
    ''' Clears the surface to black and draws the block outline scaled to fit, storing the scale and
    ''' corner fields that every other plan routine depends on. tsw and ssw switch on the edge
    ''' labels and the overall dimensions, and cx/cy shift the centre away from the picture box
    ''' centre. If length or BWidth is not positive only the clear happens, and Scl and the corners
    ''' keep whatever an earlier call left in them.
    ''' </summary>
    Public Sub DrawBlock(Pic_bm As Graphics, Pic_gm As PictureBox, tsw As Integer, ssw As Integer, Optional cx As Single = 33.0, Optional cy As Single = 7.0)
        ' Fit factor: the longer side is drawn 233 * 1.25 = 291.25 px long.
        Dim F_Scl As Double = 1.25

        Csx = Pic_gm.ClientRectangle.Width / 2 + cx
        Csy = Pic_gm.ClientRectangle.Height / 2 + cy
        Pic_bm.Clear(Color.Black)

        ' W_Wide is set to zero here, so the width used below is BWidth alone and Pw2 equals P2.
        ' The W_Wide tests in the title and dimension helpers read this shared value.
        W_Wide = 0

        ' And evaluates both comparisons; both must be positive so the scale below never divides
        ' by zero.
        If length > 0 And BWidth > 0 Then
            ' The scale follows the longer side so the whole block fits. Example: length 10 and
            ' BWidth 5 give Scl = 291.25 / 10 = 29.125. On a 400 x 300 box with the default
            ' offsets the centre is (233, 157), so P1 = 233 - 72.8 = 160.2, Q1 = 157 - 145.6 =
            ' 11.4, P2 = 305.8 and Q2 = 302.6.
            If length > (BWidth + W_Wide) Then
                Scl = 233 * F_Scl / length
            Else
                Scl = 233 * F_Scl / (BWidth + W_Wide)
            End If
            P1 = Csx - Scl * (BWidth + W_Wide) / 2
            Q1 = Csy - Scl * length / 2
            P2 = P1 + Scl * BWidth
            Q2 = Q1 + Scl * length
            Pw2 = Csx + Scl * (BWidth + W_Wide) / 2
            Qw2 = Csy + Scl * length / 2
            ' Math.Abs keeps width and height positive. The gray fill covers only the BWidth part;
            ' the first outline traces that part and the second traces the full width out to Pw2.
            Pic_bm.FillRectangle(Brushes.DimGray, P1, Q1, Math.Abs(P1 - P2), Math.Abs(Q1 - Q2))
            Pic_bm.DrawRectangle(Pens.White, P1, Q1, Math.Abs(P1 - P2), Math.Abs(Q1 - Q2))
            Pic_bm.DrawRectangle(Pens.White, P1, Q1, Math.Abs(P1 - Pw2), Math.Abs(Q1 - Qw2))

            ' Labels and dimensions are drawn after the block so their text and lines lie on top
            ' of it.
            If tsw <> 0 Then DrawBlockTitle(Pic_bm, Pic_gm)

            If ssw <> 0 Then DrawBlockSunpo(Pic_bm, Pic_gm)
        End If

    End Sub

    ''' <summary>
    ''' Writes the orientation labels: sea/land at the top corners and left/right with arrows down
    ''' the left side, chosen by HJ_Hoko. Positions are fixed pixel offsets from the picture box
    ''' edges, not from the block. The local P1 hides the module field, so placing the caption below
    ''' leaves the block origin unchanged.
    ''' </summary>
    Private Sub DrawBlockTitle(Pic_bm As Graphics, Pic_gm As PictureBox)
        Dim Font28 As New Font("ＭＳ Ｐゴシック", 14)
        Dim Font24 As New Font("ＭＳ Ｐゴシック", 12)
        Dim Font22 As New Font("ＭＳ Ｐゴシック", 11)
        Dim Font20 As New Font("ＭＳ Ｐゴシック", 10)
        Dim P1 As Single

        If HJ_Hoko(0) = 0 Then

            Moji = "海←"
        Else
            Moji = "陸←"
        End If
        Pic_bm.DrawString(Moji, Font24, Brushes.White, 19, 3)

        If HJ_Hoko(0) = 0 Then
            Moji = "→陸"
        Else
            Moji = "→海"
        End If
        ' Right-aligns the right-end label by assuming 16 px per character, so the two-character
        ' label starts 5 + 32 = 37 px in from the right edge.
        Longes = Len(Moji)
        Pic_bm.DrawString(Moji, Font24, Brushes.White, Pic_gm.ClientRectangle.Width - 5 - Longes * 16, 3)

        ' HJ_Hoko(1) = 0 puts 左 (left) at the top and 右 (right) at the bottom; any other value
        ' swaps them. The ↑ and ↓ arrows next to them are fixed.
        If HJ_Hoko(1) = 0 Then
            Moji = "左"
        Else
            Moji = "右"
        End If
        Pic_bm.DrawString(Moji, Font24, Brushes.White, 3, 23)

        Moji = "↑"
        Pic_bm.DrawString(Moji, Font24, Brushes.White, 3, 40)
        Moji = "↓"
        ' Bottom-edge labels are placed from the box height, 37 and 19 px above the bottom.
        Pic_bm.DrawString(Moji, Font24, Brushes.White, 3, Pic_gm.ClientRectangle.Height - 37)

        If HJ_Hoko(1) = 0 Then
            Moji = "右"
        Else
            Moji = "左"
        End If
        Pic_bm.DrawString(Moji, Font24, Brushes.White, 3, Pic_gm.ClientRectangle.Height - 19)

        ' Vertical caption 連接版, one character every 14 px around Csy. The test compares the
        ' single-character count 1 with the strip width in pixels, so any strip between P2 and Pw2
        ' wider than 1 px gets the text centred in it (offset by half of an assumed 14 px
        ' character); otherwise the text goes just right of Pw2.
        If W_Wide > 0 Then
            Moji = "連"
            Longes = Len(Moji)
            If Longes < (Pw2 - P2) Then
                P1 = (Pw2 + P2) / 2 - Longes * 14 / 2
            Else
                P1 = Pw2 + 1
            End If
            Pic_bm.DrawString(Moji, Font22, Brushes.White, P1, Csy - 14)
            Moji = "接"
            Pic_bm.DrawString(Moji, Font22, Brushes.White, P1, Csy - 0)
            Moji = "版"
            Pic_bm.DrawString(Moji, Font22, Brushes.White, P1, Csy + 14)

        End If
        Font28.Dispose()
        Font24.Dispose()
        Font22.Dispose()
        Font20.Dispose()

    End Sub

    ''' <summary>
    ''' Draws the overall dimensions. The total width BWidth + W_Wide goes above the block between
    ''' P1 and Pw2. The length goes along the right side at Pw2 + 18 with a vertical caption, and
    ''' its numeric value appears on the left at P1 - 63. Values use three decimals in magenta, and
    ''' every offset is a fixed number of pixels from the corners stored by DrawBlock.
    ''' </summary>
    Private Sub DrawBlockSunpo(Pic_bm As Graphics, Pic_gm As PictureBox)
        Dim Font28 As New Font("ＭＳ Ｐゴシック", 14)
        Dim Font24 As New Font("ＭＳ Ｐゴシック", 12)
        Dim Font22 As New Font("ＭＳ Ｐゴシック", 11)
        Dim Font20 As New Font("ＭＳ Ｐゴシック", 10)

        ' Extension lines from 7 to 43 px above the top edge carry the dimension line at Q1 - 37.
        ' The stubs from 48 to 55 px above carry a second line at Q1 - 51 under the caption.
        Pic_bm.DrawLine(Pens.White, P1, Q1 - 43, P1, Q1 - 7)
        Pic_bm.DrawLine(Pens.White, Pw2, Q1 - 43, Pw2, Q1 - 7)

        Pic_bm.DrawLine(Pens.White, P1, Q1 - 48, P1, Q1 - 55)
        Pic_bm.DrawLine(Pens.White, Pw2, Q1 - 48, Pw2, Q1 - 55)

        Pic_bm.DrawLine(Pens.White, P1, Q1 - 37, Pw2, Q1 - 37)
        Pic_bm.DrawLine(Pens.White, P1, Q1 - 51, Pw2, Q1 - 51)

        ' Text is centred by an estimated half width: 7 px per character for the six-character
        ' caption (42 px) and 3 px per character for the number. For example 5.000 has five
        ' characters, so it starts 15 px left of the midpoint.
        Moji = "法線直角方向"
        Longes = Len(Moji)
        Pic_bm.DrawString(Moji, Font22, Brushes.White, (P1 + Pw2) / 2 - Longes * 7, Q1 - 51 - 13)
        Moji = Format(BWidth + W_Wide, "0.000")
        Longes = Len(Moji)
        Pic_bm.DrawString(Moji, Font22, Brushes.Magenta, (P1 + Pw2) / 2 - Longes * 3, Q1 - 37 - 13)


        ' Arrowheads at both ends of each horizontal dimension line. Their legs reach inward (+ay
        ' at the left end, -ay at the right end) and spread ±ax vertically.
        Pic_bm.DrawLine(Pens.White, P1, Q1 - 37, P1 + ay, Q1 - 37 + ax)
        Pic_bm.DrawLine(Pens.White, P1, Q1 - 37, P1 + ay, Q1 - 37 - ax)
        Pic_bm.DrawLine(Pens.White, Pw2, Q1 - 37, Pw2 - ay, Q1 - 37 + ax)
        Pic_bm.DrawLine(Pens.White, Pw2, Q1 - 37, Pw2 - ay, Q1 - 37 - ax)

        Pic_bm.DrawLine(Pens.White, P1, Q1 - 51, P1 + ay, Q1 - 51 + ax)
        Pic_bm.DrawLine(Pens.White, P1, Q1 - 51, P1 + ay, Q1 - 51 - ax)
        Pic_bm.DrawLine(Pens.White, Pw2, Q1 - 51, Pw2 - ay, Q1 - 51 + ax)
        Pic_bm.DrawLine(Pens.White, Pw2, Q1 - 51, Pw2 - ay, Q1 - 51 - ax)

        Pic_bm.DrawLine(Pens.White, P1, Q1 - 51, P1 + ay, Q1 - 51 + ax)
        Pic_bm.DrawLine(Pens.White, P1, Q1 - 51, P1 + ay, Q1 - 51 - ax)
        Pic_bm.DrawLine(Pens.White, Pw2, Q1 - 51, Pw2 - ay, Q1 - 51 + ax)
        Pic_bm.DrawLine(Pens.White, Pw2, Q1 - 51, Pw2 - ay, Q1 - 51 - ax)

        ' Right-side length dimension: ticks at Q1 and Q2 from Pw2 + 15 to Pw2 + 21, joined by a
        ' vertical line at Pw2 + 18.
        Pic_bm.DrawLine(Pens.White, Pw2 + 15, Q1, Pw2 + 21, Q1)
        Pic_bm.DrawLine(Pens.White, Pw2 + 15, Q2, Pw2 + 21, Q2)
        Pic_bm.DrawLine(Pens.White, Pw2 + 18, Q1, Pw2 + 18, Q2)

        ' Vertical caption 法線方向, one character per 14 px from 28 px above to 14 px below Csy, just
        ' left of the dimension line.
        Moji = "法"
        Pic_bm.DrawString(Moji, Font22, Brushes.White, Pw2 + 18 - 15, Csy - 28)
        Moji = "線"
        Pic_bm.DrawString(Moji, Font22, Brushes.White, Pw2 + 18 - 15, Csy - 14)
        Moji = "方"
        Pic_bm.DrawString(Moji, Font22, Brushes.White, Pw2 + 18 - 15, Csy - 0)
        Moji = "向"
        Pic_bm.DrawString(Moji, Font22, Brushes.White, Pw2 + 18 - 15, Csy + 14)

        ' Arrowheads tipped at Q1 and Q2, with legs reaching back into the line (+ay from the top
        ' end, -ay from the bottom end).
        Pic_bm.DrawLine(Pens.White, Pw2 + 18, Q1, Pw2 + 18 + ax, Q1 + ay)
        Pic_bm.DrawLine(Pens.White, Pw2 + 18, Q1, Pw2 + 18 - ax, Q1 + ay)
        Pic_bm.DrawLine(Pens.White, Pw2 + 18, Q2, Pw2 + 18 + ax, Q2 - ay)
        Pic_bm.DrawLine(Pens.White, Pw2 + 18, Q2, Pw2 + 18 - ax, Q2 - ay)

        ' Left-side length dimension: extension lines from P1 - 73 to P1 - 7 and a dimension line
        ' at P1 - 63. The value is centred on that line at 4 px per character and raised 7 px to
        ' centre it vertically on the block's midpoint.
        Pic_bm.DrawLine(Pens.White, P1 - 73, Q1, P1 - 7, Q1)
        Pic_bm.DrawLine(Pens.White, P1 - 73, Q2, P1 - 7, Q2)

        Pic_bm.DrawLine(Pens.White, P1 - 63, Q1, P1 - 63, Q2)

        Moji = Format(length, "0.000")
        Longes = Len(Moji)
        Pic_bm.DrawString(Moji, Font22, Brushes.Magenta, P1 - 63 - Longes * 4, (Q1 + Q2) / 2 - 7)
        Pic_bm.DrawLine(Pens.White, P1 - 63, Q1, P1 - 63 + ax, Q1 + ay)
        Pic_bm.DrawLine(Pens.White, P1 - 63, Q1, P1 - 63 - ax, Q1 + ay)
        Pic_bm.DrawLine(Pens.White, P1 - 63, Q2, P1 - 63 + ax, Q2 - ay)
        Pic_bm.DrawLine(Pens.White, P1 - 63, Q2, P1 - 63 - ax, Q2 - ay)

        ' Split width dimension at Q1 - 22, drawn only when W_Wide is positive. An extra extension
        ' line at P2 divides it into BWidth (P1 to P2) and W_Wide (P2 to Pw2), each labelled and
        ' arrowed at both ends, so P2 carries two arrowheads facing opposite ways.
        If W_Wide > 0 Then
            Pic_bm.DrawLine(Pens.White, P2, Q1 - 30, P2, Q1 - 7)
            Pic_bm.DrawLine(Pens.White, P1, Q1 - 22, Pw2, Q1 - 22)
            Moji = Format(BWidth, "0.000")
            Longes = Len(Moji)
            Pic_bm.DrawString(Moji, Font22, Brushes.Magenta, (P1 + P2) / 2 - Longes * 4, Q1 - 22 - 14)
            Moji = Format(W_Wide, "0.000")
            Longes = Len(Moji)
            Pic_bm.DrawString(Moji, Font22, Brushes.Magenta, (P2 + Pw2) / 2 - Longes * 4, Q1 - 22 - 14)

            Pic_bm.DrawLine(Pens.White, P1, Q1 - 22, P1 + ay, Q1 - 22 + ax)
            Pic_bm.DrawLine(Pens.White, P1, Q1 - 22, P1 + ay, Q1 - 22 - ax)
            Pic_bm.DrawLine(Pens.White, P2, Q1 - 22, P2 - ay, Q1 - 22 + ax)
            Pic_bm.DrawLine(Pens.White, P2, Q1 - 22, P2 - ay, Q1 - 22 - ax)
            Pic_bm.DrawLine(Pens.White, P2, Q1 - 22, P2 + ay, Q1 - 22 + ax)
            Pic_bm.DrawLine(Pens.White, P2, Q1 - 22, P2 + ay, Q1 - 22 - ax)
            Pic_bm.DrawLine(Pens.White, Pw2, Q1 - 22, Pw2 - ay, Q1 - 22 + ax)
            Pic_bm.DrawLine(Pens.White, Pw2, Q1 - 22, Pw2 - ay, Q1 - 22 - ax)

        End If

        Font28.Dispose()
        Font24.Dispose()
        Font22.Dispose()
        Font20.Dispose()

    End Sub

    ''' <summary>
    ''' Draws the pile grid in layers over a block already drawn by DrawBlock. Gray band fills come
    ''' first, then a marker at every Y_Pos × T_Pos intersection, then the spacing dimensions when
    ''' ssw is non-zero, and last the blue band outlines so they stay visible on top. Uk_Pos = 0
    ''' gives horizontal bands, one per T_Pos row across the full BWidth; any other value gives
    ''' vertical bands, one per Y_Pos column down the full length. A count of zero or less leaves
    ''' its loop empty.
    ''' </summary>
    Public Sub DrawGR_KuiPos(Pic_bm As Graphics, Pic_gm As PictureBox, ssw As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        If Uk_Pos = 0 Then
            For i = 1 To Kui_P(0)
                FillUkehariPos(BWidth, T_Pos(i), True, Pic_bm, 1)
            Next
        Else
            For k = 1 To Kui_P(1)
                FillUkehariPos(Y_Pos(k), length, False, Pic_bm, 1)
            Next
        End If

        For i = 1 To Kui_P(1)
            For j = 1 To Kui_P(0)
                DrawKuiPos(0, Y_Pos(i), T_Pos(j), Pic_bm)
                ' A position equal to the one before it (ignoring index 0) marks two piles at one
                ' coordinate, so the second marker, with a filled centre, is drawn over the first.
                ' Because And evaluates both sides, Y_Pos(0) and T_Pos(0) are still read when i or
                ' j is 1, so those elements must exist.
                If (Y_Pos(i - 1) = Y_Pos(i) And i - 1 <> 0) Or (T_Pos(j - 1) = T_Pos(j) And j - 1 <> 0) Then
                    DrawKuiPos2(0, Y_Pos(i), T_Pos(j), Pic_bm)
                End If
            Next
        Next
        If ssw <> 0 Then
            ' Point1 and Point2 are 0 and the spacing loops start at 1, so no spacing label is
            ' highlighted from here.
            DrawKuiSunpo(0, 0, Pic_bm, Pic_gm)
        End If

        If Uk_Pos = 0 Then
            For i = 1 To Kui_P(0)
                DrawUkehariPos(BWidth, T_Pos(i), True, Pic_bm, 1)
            Next
        Else
            For j = 1 To Kui_P(1)
                DrawUkehariPos(Y_Pos(j), length, False, Pic_bm, 1)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Draws one pile marker, a 10 px circle with a cross, centred at (P1 + Col * Scl, Q1 + Row *
    ''' Scl). Col is a horizontal (Y_Pos) value and Row a vertical (T_Pos) one. Index 0 draws the
    ''' marker white, 1 black, and 2 in the selected style; any other value draws nothing.
    ''' </summary>
    Private Sub DrawKuiPos(Index As Integer, Col As Double, Row As Double, Pic_bm As Graphics)
        Dim X1 As Single
        Dim Y1 As Single
        ' This local P2 is the 5 px marker radius and hides the module's block corner; P1 and Q1
        ' here are still the block origin.
        Dim P2 As Single
        Dim DX As Single
        Dim DY As Single

        X1 = Col * Scl
        Y1 = Row * Scl

        P2 = 5
        DX = 10

        Select Case Index
            Case 0 'Koshi
                Pic_bm.DrawEllipse(Pens.White, P1 + X1 - P2, Q1 + Y1 - P2, DX, DX)
                Pic_bm.DrawLine(Pens.White, P1 + X1 - P2, Q1 + Y1, P1 + X1 + P2, Q1 + Y1)
                Pic_bm.DrawLine(Pens.White, P1 + X1, Q1 + Y1 - P2, P1 + X1, Q1 + Y1 + P2)

            Case 1
                Pic_bm.DrawEllipse(Pens.Black, P1 + X1 - P2, Q1 + Y1 - P2, DX, DX)
                Pic_bm.DrawLine(Pens.Black, P1 + X1 - P2, Q1 + Y1, P1 + X1 + P2, Q1 + Y1)
                Pic_bm.DrawLine(Pens.Black, P1 + X1, Q1 + Y1 - P2, P1 + X1, Q1 + Y1 + P2)

            Case 2 'Selected
                ' The halo is filled first and the smaller Honeydew fill over it, leaving a 2 px
                ' LimeGreen ring around the marker.
                Pic_bm.FillEllipse(Brushes.LimeGreen, P1 + X1 - P2 - 2, Q1 + Y1 - P2 - 2, DX + 4, DX + 4)
                Pic_bm.FillEllipse(Brushes.Honeydew, P1 + X1 - P2, Q1 + Y1 - P2, DX, DX)
                Pic_bm.DrawEllipse(Pens.LimeGreen, P1 + X1 - P2, Q1 + Y1 - P2, DX, DX)
                Pic_bm.DrawLine(Pens.LimeGreen, P1 + X1 - P2, Q1 + Y1, P1 + X1 + P2, Q1 + Y1)
                Pic_bm.DrawLine(Pens.LimeGreen, P1 + X1, Q1 + Y1 - P2, P1 + X1, Q1 + Y1 + P2)

        End Select

    End Sub

    ''' <summary>
    ''' Same marker as DrawKuiPos with a filled 6 px dot at its centre, drawn over a normal marker
    ''' to show two piles at one position. The locals P2 and P3 are the 5 px and 3 px radii and hide
    ''' the module field P2.
    ''' </summary>
    Private Sub DrawKuiPos2(Index As Integer, Col As Double, Row As Double, Pic_bm As Graphics)
        Dim X1 As Single
        Dim Y1 As Single
        Dim D1 As Single
        Dim D2 As Single
        Dim P2 As Single
        Dim P3 As Single

        X1 = Col * Scl
        Y1 = Row * Scl
        D1 = 10
        D2 = 6
        P2 = 5
        P3 = 3

        Select Case Index
            Case 0 'Koshi
                Pic_bm.DrawEllipse(Pens.White, P1 + X1 - P2, Q1 + Y1 - P2, D1, D1)
                Pic_bm.FillEllipse(Brushes.White, P1 + X1 - P3, Q1 + Y1 - P3, D2, D2)
                Pic_bm.DrawLine(Pens.White, P1 + X1 - P2, Q1 + Y1, P1 + X1 + P2, Q1 + Y1)
                Pic_bm.DrawLine(Pens.White, P1 + X1, Q1 + Y1 - P2, P1 + X1, Q1 + Y1 + P2)

            Case 1
                Pic_bm.DrawEllipse(Pens.Black, P1 + X1 - P2, Q1 + Y1 - P2, D1, D1)
                Pic_bm.FillEllipse(Brushes.Black, P1 + X1 - P3, Q1 + Y1 - P3, D2, D2)
                Pic_bm.DrawLine(Pens.Black, P1 + X1 - P2, Q1 + Y1, P1 + X1 + P2, Q1 + Y1)
                Pic_bm.DrawLine(Pens.Black, P1 + X1, Q1 + Y1 - P2, P1 + X1, Q1 + Y1 + P2)

            Case 2 'Selected
                Pic_bm.FillEllipse(Brushes.LimeGreen, P1 + X1 - P2 - 2, Q1 + Y1 - P2 - 2, D1 + 4, D1 + 4)
                Pic_bm.FillEllipse(Brushes.Honeydew, P1 + X1 - P2, Q1 + Y1 - P2, D1, D1)
                Pic_bm.DrawEllipse(Pens.LimeGreen, P1 + X1 - P2, Q1 + Y1 - P2, D1, D1)
                Pic_bm.FillEllipse(Brushes.LimeGreen, P1 + X1 - P3, Q1 + Y1 - P3, D2, D2)
                Pic_bm.DrawLine(Pens.LimeGreen, P1 + X1 - P2, Q1 + Y1, P1 + X1 + P2, Q1 + Y1)
                Pic_bm.DrawLine(Pens.LimeGreen, P1 + X1, Q1 + Y1 - P2, P1 + X1, Q1 + Y1 + P2)

        End Select

    End Sub

    ''' <summary>
    ''' Draws the pile spacing dimensions: a chain under the block for the Y_Pos columns and a chain
    ''' left of it for the T_Pos rows. Each value is the difference from the previous position, with
    ''' three decimals. Point2 and Point1 pick the index whose horizontal or vertical label is drawn
    ''' cyan instead of magenta, and 0 highlights none. Nothing is drawn if either count is zero or
    ''' less. The code reads position i + 1 and, after each loop, the entry one past the count, so
    ''' both arrays need at least Kui_P + 2 elements.
    ''' </summary>
    Public Sub DrawKuiSunpo(Point1 As Integer, Point2 As Integer, Pic_bm As Graphics, Pic_gm As PictureBox)
        Dim i As Integer
        Dim j As Integer
        Dim Pt As Single
        Dim Pm As Single
        Dim Pd As Single
        Dim Shift As Single
        Dim Font20 As New Font("ＭＳ Ｐゴシック", 10)

        j = 0
        If Kui_P(0) <= 0 Or Kui_P(1) <= 0 Then
            Font20.Dispose()
            Exit Sub
        End If

        ' Overall width chain at Q2 + 47, with extension lines from Q2 + 7 to Q2 + 53 and inward
        ' arrowheads at P1 and P2.
        Pic_bm.DrawLine(Pens.White, P1, Q2 + 47, P2, Q2 + 47)
        Pic_bm.DrawLine(Pens.White, P1, Q2 + 7, P1, Q2 + 53)
        Pic_bm.DrawLine(Pens.White, P2, Q2 + 7, P2, Q2 + 53)
        Pic_bm.DrawLine(Pens.White, P1, Q2 + 47, P1 + ay, Q2 + 47 - ax)
        Pic_bm.DrawLine(Pens.White, P1, Q2 + 47, P1 + ay, Q2 + 47 + ax)
        Pic_bm.DrawLine(Pens.White, P2, Q2 + 47, P2 - ay, Q2 + 47 - ax)
        Pic_bm.DrawLine(Pens.White, P2, Q2 + 47, P2 - ay, Q2 + 47 + ax)


        ' Intermediate column ticks and labels are drawn only when there are two or more columns.
        If Kui_P(1) > 1 Then
            For i = 1 To Kui_P(1)
                Pic_bm.DrawLine(Pens.White, P1 + CSng(Y_Pos(i) * Scl), Q2 + 7, P1 + CSng(Y_Pos(i) * Scl), Q2 + 53)
                ' Arrowheads are drawn only toward a neighbour at a different position, so
                ' coincident piles get no zero-length arrows. The pair with legs to the left ends
                ' the segment coming from Y_Pos(i - 1); the pair with legs to the right starts the
                ' segment to Y_Pos(i + 1).
                If Y_Pos(i - 1) <> Y_Pos(i) Then
                    Pic_bm.DrawLine(Pens.White, P1 + CSng(Y_Pos(i) * Scl), Q2 + 47, P1 + CSng(Y_Pos(i) * Scl) - ay, Q2 + 47 + ax)
                    Pic_bm.DrawLine(Pens.White, P1 + CSng(Y_Pos(i) * Scl), Q2 + 47, P1 + CSng(Y_Pos(i) * Scl) - ay, Q2 + 47 - ax)
                End If
                If Y_Pos(i) <> Y_Pos(i + 1) Then
                    Pic_bm.DrawLine(Pens.White, P1 + CSng(Y_Pos(i) * Scl), Q2 + 47, P1 + CSng(Y_Pos(i) * Scl) + ay, Q2 + 47 + ax)
                    Pic_bm.DrawLine(Pens.White, P1 + CSng(Y_Pos(i) * Scl), Q2 + 47, P1 + CSng(Y_Pos(i) * Scl) + ay, Q2 + 47 - ax)
                End If
                ' The label shows the spacing to the previous position. Longes is measured before
                ' a zero spacing blanks the text, so an empty label still takes up its width in
                ' the overlap test.
                Moji = Format(Y_Pos(i) - Y_Pos(i - 1), "0.000")
                Longes = Len(Moji)
                If Y_Pos(i) - Y_Pos(i - 1) = 0 Then Moji = ""
                ' Overlap avoidance: Pt is the estimated left edge of this label (3 px per
                ' character either side of the segment midpoint) and Pd the right edge of the
                ' previous one. If they touch, the label drops below the line to Q2 + 49;
                ' otherwise it sits above at Q2 + 33. Example with Scl 29.125: spacings 0.5 and
                ' 0.6 give midpoints 7.3 and 23.3 px from P1, and with five-character labels the
                ' second left edge (P1 + 9.3) is before the first right edge (P1 + 24.3), so it
                ' goes below. Pd starts at 0, so the first label sits above whenever Pt is
                ' positive.
                Pt = P1 + (Y_Pos(i) + Y_Pos(i - 1)) / 2 * Scl - Longes * 3 + 1
                Shift = Q2 + 47 - 14
                Pm = Pt
                If Pm <= Pd Then
                    Shift = Q2 + 49
                End If
                Pd = P1 + (Y_Pos(i) + Y_Pos(i - 1)) / 2 * Scl + Longes * 3 + 2

                If i = Point2 Then
                    Pic_bm.DrawString(Moji, Font20, Brushes.Cyan, Pt, Shift)
                Else
                    Pic_bm.DrawString(Moji, Font20, Brushes.Magenta, Pt, Shift)
                End If
            Next

            ' After the loop i is Kui_P(1) + 1, so this labels the span from the last column to
            ' the Y_Pos entry after it, never highlighted. j stays 0 throughout, so the label uses
            ' the same touch test as in the loop: below at Q2 + 49 if it touches the previous
            ' label, otherwise above at Q2 + 34.
            Moji = Format(Y_Pos(i) - Y_Pos(i - 1), "0.000")
            Longes = Len(Moji)
            If Y_Pos(i) - Y_Pos(i - 1) = 0 Then Moji = ""
            Pt = P1 + (Y_Pos(i) + Y_Pos(i - 1)) / 2 * Scl - Longes * 3
            Shift = Q2 + 47 - 14
            Pm = Pt
            If Pm <= Pd And j = 0 Then
                Shift = Q2 + 49
                j = 0
            ElseIf Pm > Pd And j = 0 Then
                Shift = Q2 + 47 - 13
            ElseIf Pm <= Pd And j = 1 Then
                Shift = Q2 + 47 - 13
            Else
                Shift = Q2 = 49
            End If
            Pic_bm.DrawString(Moji, Font20, Brushes.Magenta, Pt, Shift)

        End If
        ' Overall length chain left of the block at P1 - 33, with arrowheads tipped at Q1 and Q2.
        Pic_bm.DrawLine(Pens.White, P1 - 33, Q1, P1 - 33, Q2)
        Pic_bm.DrawLine(Pens.White, P1 - 33, Q1, P1 - 33 + ax, Q1 + ay)
        Pic_bm.DrawLine(Pens.White, P1 - 33, Q1, P1 - 33 - ax, Q1 + ay)
        Pic_bm.DrawLine(Pens.White, P1 - 33, Q2, P1 - 33 + ax, Q2 - ay)
        Pic_bm.DrawLine(Pens.White, P1 - 33, Q2, P1 - 33 - ax, Q2 - ay)

        ' Row chain for two or more rows: extension lines from P1 - 40 to P1 - 7, arrows only
        ' toward neighbours at a different position, and labels at P1 - 28 placed at each
        ' segment's midpoint minus 7 px. This chain has no overlap test.
        If Kui_P(0) > 1 Then
            For i = 1 To Kui_P(0)
                Pic_bm.DrawLine(Pens.White, P1 - 40, Q1 + CSng(T_Pos(i) * Scl), P1 - 7, Q1 + CSng(T_Pos(i) * Scl))
                If T_Pos(i - 1) <> T_Pos(i) Then
                    Pic_bm.DrawLine(Pens.White, P1 - 33, Q1 + CSng(T_Pos(i) * Scl), P1 - 33 + ax, Q1 + CSng(T_Pos(i) * Scl) - ay)
                    Pic_bm.DrawLine(Pens.White, P1 - 33, Q1 + CSng(T_Pos(i) * Scl), P1 - 33 - ax, Q1 + CSng(T_Pos(i) * Scl) - ay)
                End If
                If T_Pos(i) <> T_Pos(i + 1) Then
                    Pic_bm.DrawLine(Pens.White, P1 - 33, Q1 + CSng(T_Pos(i) * Scl), P1 - 33 + ax, Q1 + CSng(T_Pos(i) * Scl) + ay)
                    Pic_bm.DrawLine(Pens.White, P1 - 33, Q1 + CSng(T_Pos(i) * Scl), P1 - 33 - ax, Q1 + CSng(T_Pos(i) * Scl) + ay)
                End If
                Moji = Format(T_Pos(i) - T_Pos(i - 1), "0.000")
                Longes = Len(Moji)
                If T_Pos(i) - T_Pos(i - 1) = 0 Then Moji = ""
                Pt = P1 - 28
                Shift = Q1 + (T_Pos(i) + T_Pos(i - 1)) / 2 * Scl - 7
                If i = Point1 Then
                    Pic_bm.DrawString(Moji, Font20, Brushes.Cyan, Pt, Shift)
                Else
                    Pic_bm.DrawString(Moji, Font20, Brushes.Magenta, Pt, Shift)
                End If
            Next
            ' Span from the last row to the T_Pos entry after it, the same way as for the columns,
            ' always in magenta.
            Moji = Format(T_Pos(i) - T_Pos(i - 1), "0.000")

            Longes = Len(Moji)
            If T_Pos(i) - T_Pos(i - 1) = 0 Then Moji = ""
            Pt = P1 - 28
            Shift = Q1 + (T_Pos(i) + T_Pos(i - 1)) / 2 * Scl - 7
            Pic_bm.DrawString(Moji, Font20, Brushes.Magenta, Pt, Shift)
        End If
        Font20.Dispose()
        ' Requests a repaint of the picture box so the finished drawing is shown.
        Pic_gm.Invalidate()
    End Sub

    ''' <summary>
    ''' Outlines one band in DeepSkyBlue. With PS true it is a horizontal strip from P1, X * Scl
    ''' long, centred on row Y * Scl and 16 / ksw px tall. With PS false it is a vertical strip 16 /
    ''' ksw px wide, centred on column X * Scl and Y * Scl tall from Q1. A ksw of zero or less is
    ''' treated as 1, giving a 16 px strip; ksw 2 gives 8 px.
    ''' </summary>
    Public Sub DrawUkehariPos(X As Double, Y As Double, PS As Boolean, Pic_bm As Graphics, ksw As Single)
        Dim X1 As Single
        Dim Y1 As Single

        X1 = X * Scl
        Y1 = Y * Scl
        If ksw <= 0 Then ksw = 1
        If PS Then
            Pic_bm.DrawRectangle(Pens.DeepSkyBlue, P1, Q1 + Y1 - 8 / ksw, X1, 16 / ksw)
        Else
            Pic_bm.DrawRectangle(Pens.DeepSkyBlue, P1 + X1 - 8 / ksw, Q1, 16 / ksw, Y1)
        End If
    End Sub

    ''' <summary>
    ''' Fills the same rectangle as DrawUkehariPos in DarkGray, with identical arguments and ksw
    ''' handling. DrawGR_KuiPos fills first and outlines last so the outline stays on top.
    ''' </summary>
    Public Sub FillUkehariPos(X As Double, Y As Double, PS As Boolean, Pic_bm As Graphics, ksw As Single)
        Dim X1 As Single
        Dim Y1 As Single

        X1 = X * Scl
        Y1 = Y * Scl
        If ksw <= 0 Then ksw = 1
        If PS Then
            Pic_bm.FillRectangle(Brushes.DarkGray, P1, Q1 + Y1 - 8 / ksw, X1, 16 / ksw)
        Else
            Pic_bm.FillRectangle(Brushes.DarkGray, P1 + X1 - 8 / ksw, Q1, 16 / ksw, Y1)
        End If

    End Sub

    ''' <summary>
    ''' Redraws the block and pile grid, then outlines each pile line picked by a checked checkbox
    ''' with a 3 px yellow pen. Chk(0) pairs with Cmb(0) and HoTP to pick a column; Chk(1) pairs
    ''' with Cmb(1) and HoHP to pick a row; any further checkboxes match no case and draw nothing.
    ''' The list entry's Num gives the Y_Pos or T_Pos index. Psw and Usw widen the rectangle by the
    ''' half width of a band. Both exit paths dispose the pen and invalidate the picture box.
    ''' </summary>
    Public Sub DrawBlock_Knt_Pos(Pic_bm As Graphics, Pic_gm As PictureBox, Cmb() As ComboBox, Chk() As CheckBox, Psw As Boolean, Usw As Boolean, Optional tsw As Integer = 1, Optional ssw As Integer = 1, Optional cx As Single = 33.0, Optional cy As Single = 7.0)
        Dim i As Integer
        Dim j As Integer
        Dim XP As Double
        Dim YP As Double
        Dim XP1 As Double
        Dim YP1 As Double
        Dim X1 As Single
        Dim Y1 As Single
        Dim X2 As Single
        Dim Y2 As Single
        Dim Zh As Single
        Dim Zw As Single
        Dim myPen As New Pen(Color.Yellow, 3)

        ' The whole plan is drawn again first, and DrawBlock clears the surface, so highlights
        ' from an earlier call vanish.
        DrawBlock(Pic_bm, Pic_gm, tsw, ssw, cx, cy)
        DrawGR_KuiPos(Pic_bm, Pic_gm, ssw)

        ' With no piles there is nothing to highlight; the pen is disposed and the repaint
        ' requested here because the normal end is skipped.
        If Kui_P(0) <= 0 Or Kui_P(1) <= 0 Then
            myPen.Dispose()
            Pic_gm.Invalidate()
            Exit Sub
        End If

        ' Any exception in the loop, such as an index outside a list or position array, ends the
        ' loop and is discarded. Remaining checkboxes are not processed, but the pen disposal and
        ' repaint below still run.
        Try
            For i = 0 To Chk.Length - 1
                If Chk(i).Checked Then
                    Select Case i
                        Case 0
                            ' The + 1 shifts the zero-based combo index; no selection (-1) gives
                            ' 0.
                            j = Cmb(i).SelectedIndex + 1
                            If HoTP Is Nothing Then Continue For

                            j = HoTP(j).Num
                            XP = Y_Pos(j)
                            XP1 = Y_Pos(j)
                            YP = 0
                            YP1 = cLength

                            ' Column highlight: a rectangle 20 px wide centred on the column (X1 -
                            ' 10), running from the top edge down cLength * Scl.
                            X1 = P1 + XP * Scl
                            Y1 = Q1 + YP * Scl
                            X2 = P1 + XP1 * Scl
                            Y2 = Q1 + YP1 * Scl
                            Zw = 20
                            Zh = Math.Abs(Y1 - Y2)

                            ' With Psw set and Usw true the rectangle grows by 8 px at each end,
                            ' half the height of a 16 px band.
                            If Psw Then
                                If Usw Then
                                    Y1 = Y1 - 8
                                    Zh = Zh + 16
                                End If
                            End If
                            X1 = X1 - 10
                            Pic_bm.DrawRectangle(myPen, X1, Y1, Zw, Zh)
                        Case 1
                            j = Cmb(i).SelectedIndex + 1
                            If HoHP Is Nothing Then Continue For

                            j = HoHP(j).Num
                            XP = 0
                            XP1 = cWidth
                            YP = T_Pos(j)
                            YP1 = T_Pos(j)

                            X1 = P1 + XP * Scl
                            Y1 = Q1 + YP * Scl
                            X2 = P1 + XP1 * Scl
                            Y2 = Q1 + YP1 * Scl
                            ' Row highlight: a rectangle 20 px tall centred on the row, running
                            ' from the left edge across cWidth * Scl. With Psw set and Usw false
                            ' it grows by 8 px at each side.
                            Zw = Math.Abs(X1 - X2)
                            Zh = 20
                            If Psw Then
                                If Usw = False Then
                                    X1 = X1 - 8
                                    Zw = Zw + 16
                                End If
                            End If
                            Y1 = Y1 - 10
                            Pic_bm.DrawRectangle(myPen, X1, Y1, Zw, Zh)
                    End Select
                End If
            Next
        Catch ex As Exception

        End Try
        myPen.Dispose()
        Pic_gm.Invalidate()
    End Sub

    ''' <summary>
    ''' Redraws every plain marker, then paints the selected row or column in the selected style. i
    ''' = 0 highlights row T_RealP across all columns and stores the current row of
    ''' frmMain.GridofPile(0) in T_PrevP. Any other i highlights column Y_RealP down all rows and
    ''' stores the current row of GridofPile(i) in Y_PrevP. The block must already be drawn so Scl,
    ''' P1 and Q1 are valid.
    ''' </summary>
    Public Sub DrawC_KuiPos(i As Integer, Pic_bm As Graphics)
        Dim j As Integer
        Dim k As Integer

        For j = 1 To Kui_P(1)
            For k = 1 To Kui_P(0)
                DrawKuiPos(0, Y_Pos(j), T_Pos(k), Pic_bm)
            Next
        Next
        If i = 0 Then
            For j = 1 To Kui_P(1)
                DrawKuiPos(2, Y_Pos(j), T_Pos(T_RealP), Pic_bm)
                ' Coincidence test against the previous row. Because And evaluates both sides,
                ' T_Pos(T_RealP - 1) is read even when T_RealP is 1.
                If T_Pos(T_RealP - 1) = T_Pos(T_RealP) And T_RealP - 1 <> 0 Then
                    DrawKuiPos2(2, Y_Pos(j), T_Pos(T_RealP), Pic_bm)
                End If
            Next
            ' The RowIndex of the grid's CurrentCell is stored unchanged (zero-based), so the grid
            ' needs a current cell when this runs.
            T_PrevP = frmMain.GridofPile(i).CurrentCell.RowIndex
        Else
            For k = 1 To Kui_P(0)
                DrawKuiPos(2, Y_Pos(Y_RealP), T_Pos(k), Pic_bm)
                If Y_Pos(Y_RealP - 1) = Y_Pos(Y_RealP) And Y_RealP - 1 <> 0 Then
                    DrawKuiPos2(2, Y_Pos(Y_RealP), T_Pos(k), Pic_bm)
                End If
            Next
            Y_PrevP = frmMain.GridofPile(i).CurrentCell.RowIndex
        End If
    End Sub

    ''' <summary>
    ''' Redraws all plain markers, highlights a selection and labels it. HH is a T_Pos (row) index
    ''' and HT a Y_Pos (column) index. hsw 0 highlights row HH across all columns, 1 column HT down
    ''' all rows, 2 every pile, and 3 the single pile at column HT and row HH. A negative HH or HT
    ''' exits before anything is drawn, whatever hsw is.
    ''' </summary>
    Public Sub DrawSel_KuiPos(Pic_bm As Graphics, hsw As Integer, HH As Integer, HT As Integer)
        Dim i As Integer
        Dim j As Integer

        If HH < 0 Or HT < 0 Then Exit Sub

        For i = 1 To Kui_P(1)
            For j = 1 To Kui_P(0)
                DrawKuiPos(0, Y_Pos(i), T_Pos(j), Pic_bm)
            Next
        Next

        Select Case hsw
            Case 0
                For i = 1 To Kui_P(1)
                    DrawKuiPos(2, Y_Pos(i), T_Pos(HH), Pic_bm)
                    ' In every case the coincidence marker is decided from Y_Pos, comparing each
                    ' column with the one before it.
                    If Y_Pos(i - 1) = Y_Pos(i) And i - 1 <> 0 Then
                        DrawKuiPos2(2, Y_Pos(i), T_Pos(HH), Pic_bm)
                    End If
                Next
            Case 1
                For j = 1 To Kui_P(0)
                    DrawKuiPos(2, Y_Pos(HT), T_Pos(j), Pic_bm)
                    ' Cases 1 and 3 read Y_Pos(HT - 1) whatever HT is, since And evaluates both
                    ' sides.
                    If Y_Pos(HT - 1) = Y_Pos(HT) And HT - 1 <> 0 Then
                        DrawKuiPos2(2, Y_Pos(HT), T_Pos(j), Pic_bm)
                    End If
                Next
            Case 2
                For i = 1 To Kui_P(1)
                    For j = 1 To Kui_P(0)
                        DrawKuiPos(2, Y_Pos(i), T_Pos(j), Pic_bm)
                        If Y_Pos(i - 1) = Y_Pos(i) And i - 1 <> 0 Then
                            DrawKuiPos2(2, Y_Pos(i), T_Pos(j), Pic_bm)
                        End If
                    Next
                Next
            Case 3
                DrawKuiPos(2, Y_Pos(HT), T_Pos(HH), Pic_bm)
                If Y_Pos(HT - 1) = Y_Pos(HT) And HT - 1 <> 0 Then
                    DrawKuiPos2(2, Y_Pos(HT), T_Pos(HH), Pic_bm)
                End If

        End Select
        ' Labels the selection; hsw 2 gets no label there.
        DrawSel_KuiPosName(Pic_bm, hsw, HH, HT)

    End Sub

    ''' <summary>
    ''' Writes the selection caption in 9-pt Aquamarine, estimating 1.3 × 9 = 11.7 px per character.
    ''' hsw 0 writes 法線平行方向 + row number + 列目 on one line, right-aligned 5 px before P1 and centred
    ''' on row HH. hsw 1 stacks a column caption one character per 11.7 px above column HT, with the
    ''' bottom character at Q1 - 21.7. hsw 3 writes both, and other values write nothing.
    ''' </summary>
    Public Sub DrawSel_KuiPosName(Pic_bm As Graphics, hsw As Integer, HH As Integer, HT As Integer)
        Dim DM As String
        Dim Lxx As Integer = 9
        Dim FontKLH As New Font("ＭＳ Ｐゴシック", Lxx)

        Select Case hsw
            Case 0
                DM = "法線平行方向" & ValToStr(HH, "#0", 2) & "列目"
                ' Right-alignment estimate: if ValToStr returns two characters the caption has 10,
                ' so it starts 10 × 11.7 + 5 = 122 px left of P1. Subtracting half the font size
                ' centres it on the row.
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 - 5 - DM.Length * Lxx * 1.3, Q1 + T_Pos(HH) * Scl - Lxx / 2.0)
            Case 1
                DM = "目"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 1 * 1.3)
                DM = "列"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 2 * 1.3)
                DM = CStr(HT)
                ' A one-digit number is shifted left by only a quarter of the font size instead of
                ' half, so the narrower digit stays centred on the column.
                If DM.Length = 1 Then
                    Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 4.0, Q1 - 10 - Lxx * 3 * 1.3)
                Else
                    Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 3 * 1.3)
                End If
                DM = "向"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 4 * 1.3)
                DM = "角"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 5 * 1.3)
                DM = "直"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 6 * 1.3)
                DM = "線"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 7 * 1.3)
                DM = "法"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 8 * 1.3)


            ' Case 3 repeats the row caption of case 0 and the column stack of case 1.
            Case 3
                DM = "法線平行方向" & ValToStr(HH, "#0", 2) & "列目"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 - 5 - DM.Length * Lxx * 1.3, Q1 + T_Pos(HH) * Scl - Lxx / 2.0)
                DM = "目"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 1 * 1.3)
                DM = "列"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 2 * 1.3)
                DM = CStr(HT)
                If DM.Length = 1 Then
                    Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 4.0, Q1 - 10 - Lxx * 3 * 1.3)
                Else
                    Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 3 * 1.3)
                End If
                DM = "向"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 4 * 1.3)
                DM = "角"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 5 * 1.3)
                DM = "直"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 6 * 1.3)
                DM = "線"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 7 * 1.3)
                DM = "法"
                Pic_bm.DrawString(DM, FontKLH, Brushes.Aquamarine, P1 + Y_Pos(HT) * Scl - Lxx / 2.0, Q1 - 10 - Lxx * 8 * 1.3)
        End Select

        FontKLH.Dispose()

    End Sub

    ''' <summary>
    ''' Clears the surface and draws a fixed-size schematic of the superstructure end, with support
    ''' symbols and explanation text. KJ1 picks the symbol at the superstructure joint (circle at
    ''' 140, 136) and KJ2 the one at the 渡版 joint (circle at 274, 136). The values are 0 fixed, 1
    ''' pin, 2 horizontal roller, 3 rigid/free and 4 vertical roller; other values add nothing. Both
    ''' captions are written at the same place starting at (15, 274), KJ2's after KJ1's. All
    ''' coordinates are absolute pixels, independent of the box size and of DrawBlock.
    ''' </summary>
    Public Sub DrawKetsugo_Joken(Pic_bm As Graphics, Pic_gm As PictureBox, KJ1 As Integer, KJ2 As Integer)
        Dim X1 As Single
        Dim Y1 As Single
        Dim X2 As Single
        Dim Y2 As Single
        Dim i As Single

        Dim Font28 As New Font("ＭＳ Ｐゴシック", 14)
        Dim Font24 As New Font("ＭＳ Ｐゴシック", 12)
        Dim Font20 As New Font("ＭＳ Ｐゴシック", 10)
        Dim Font18 As New Font("ＭＳ Ｐゴシック", 9)

        ' Three-point array reused for every triangle symbol.
        Dim ap(2) As Point

        Pic_bm.Clear(Color.Black)
        Pic_bm.DrawString("上部工の結合条件", Font28, Brushes.White, 10, 10)
        Pic_bm.DrawString("上部工", Font24, Brushes.White, 28, 114)
        ' Superstructure outline: top edge at y 132 from x 16 to 144, the end down to y 167, the
        ' bottom edge back to x 16, then two vertical lines at x 50 and 70 down to y 220.
        X1 = 16
        Y1 = 132
        X2 = 144
        Y2 = 132
        Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
        X1 = X2
        Y2 = Y1
        Y2 = 167
        Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
        X1 = X2
        Y1 = Y2
        X2 = 16
        Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
        X1 = 50
        Y1 = 167
        X2 = 50
        Y2 = 220
        Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
        X1 = 70
        Y1 = 167
        X2 = 70
        Y2 = 220
        Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)

        ' With a non-zero W_Wide the slab is drawn as a rectangle from (164, 132) to (280, 150).
        ' The joint circle is then filled black and outlined so the slab edge does not show
        ' through it.
        If W_Wide <> 0 Then
            Pic_bm.DrawString("渡版", Font24, Brushes.White, 196, 114)

            X1 = 164
            Y1 = 132
            X2 = 280
            Y2 = 150
            Pic_bm.DrawRectangle(Pens.White, X1, Y1, Math.Abs(X1 - X2), Math.Abs(Y1 - Y2))
            Pic_bm.FillEllipse(Brushes.Black, 140, 136, 28, 28)
            Pic_bm.DrawEllipse(Pens.White, 140, 136, 28, 28)

        End If

        ' Each symbol is drawn after the optional slab, so its cyan joint circle covers the slab
        ' there.
        Select Case KJ1

            Case 0
                X1 = 140
                Y1 = 148
                X2 = 28
                Y2 = 36
                ' Fixed: a 28 × 36 yellow block under the joint circle, reaching y 184 just above
                ' the ground line at y 186.
                Pic_bm.FillRectangle(Brushes.Yellow, X1, Y1, X2, Y2)
                Pic_bm.FillEllipse(Brushes.Cyan, 140, 136, 28, 28)
                Pic_bm.DrawEllipse(Pens.White, 140, 136, 28, 28)
                Pic_bm.DrawLine(Pens.White, 108, 186, 203, 186)

                X1 = 127
                Y1 = 186
                X2 = 108
                Y2 = 205
                ' Hatching: the loop runs for i = 0 to 7, giving eight 45° strokes 11 px apart.
                ' The first goes from (127, 186) to (108, 205) and the last from (204, 186) to
                ' (185, 205); the two short strokes below fill the corners at the ends of the
                ' line.
                i = 0
                Do
                    Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                    X1 = X1 + 11
                    X2 = X2 + 11
                    i = i + 1
                Loop Until i > 7

                X1 = 116
                Y1 = 186
                X2 = 108
                Y2 = 193
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                X1 = 203
                Y1 = 198
                X2 = 196
                Y2 = 205
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)

                ' Caption 固定 (fixed): horizontal, vertical and rotational displacement at the end
                ' are restrained, so all are zero at this point.
                Pic_bm.DrawString("固定", Font28, Brushes.White, 15, 274)
                Pic_bm.DrawString("上部工端部での", Font24, Brushes.White, 15, 300)
                Pic_bm.DrawString("水平変位・鉛直変位・回転変位が拘束されるので", Font24, Brushes.White, 15, 317)
                Pic_bm.DrawString("この点での全ての変位はゼロになります", Font24, Brushes.White, 15, 334)

            Case 1
                Pic_bm.FillEllipse(Brushes.Cyan, 140, 136, 28, 28)
                Pic_bm.DrawEllipse(Pens.White, 140, 136, 28, 28)
                ' Pin: a yellow triangle with its apex at the bottom of the joint circle (154,
                ' 164) and its base on the ground line at y 186.
                ap(0).X = 154 : ap(0).Y = 164
                ap(1).X = 139 : ap(1).Y = 186
                ap(2).X = 169 : ap(2).Y = 186
                Pic_bm.FillPolygon(Brushes.Yellow, ap)
                Pic_bm.DrawPolygon(Pens.White, ap)
                Pic_bm.DrawLine(Pens.White, 108, 186, 203, 186)

                X1 = 127
                Y1 = 186
                X2 = 108
                Y2 = 205
                i = 0
                Do
                    Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                    X1 = X1 + 11
                    X2 = X2 + 11
                    i = i + 1
                Loop Until i > 7

                X1 = 116
                Y1 = 186
                X2 = 108
                Y2 = 193
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                X1 = 203
                Y1 = 198
                X2 = 196
                Y2 = 205
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)

                Pic_bm.DrawString("ピン", Font28, Brushes.White, 15, 274)
                Pic_bm.DrawString("上部工端部での", Font24, Brushes.White, 15, 300)
                Pic_bm.DrawString("水平変位・鉛直変位が拘束されるので", Font24, Brushes.White, 15, 317)
                Pic_bm.DrawString("この点での水平変位・鉛直変位はゼロになります", Font24, Brushes.White, 15, 334)

            Case 2

                Pic_bm.FillEllipse(Brushes.Cyan, 140, 136, 28, 28)
                Pic_bm.DrawEllipse(Pens.White, 140, 136, 28, 28)
                ap(0).X = 154 : ap(0).Y = 164
                ap(1).X = 139 : ap(1).Y = 186
                ap(2).X = 169 : ap(2).Y = 186
                Pic_bm.FillPolygon(Brushes.Yellow, ap)
                Pic_bm.DrawPolygon(Pens.White, ap)
                ' Horizontal roller: the same triangle, but the ground line and hatching move 6 px
                ' down to y 192, leaving a gap under the triangle's base.
                Pic_bm.DrawLine(Pens.White, 108, 192, 203, 192)

                X1 = 127
                Y1 = 192
                X2 = 108
                Y2 = 211
                i = 0
                Do
                    Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                    X1 = X1 + 11
                    X2 = X2 + 11
                    i = i + 1
                Loop Until i > 7

                X1 = 116
                Y1 = 192
                X2 = 108
                Y2 = 200
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                X1 = 203
                Y1 = 204
                X2 = 196
                Y2 = 211
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)

                Pic_bm.DrawString("水平ローラー", Font28, Brushes.White, 15, 274)
                Pic_bm.DrawString("上部工端部での", Font24, Brushes.White, 15, 300)
                Pic_bm.DrawString("鉛直変位が拘束されるので", Font24, Brushes.White, 15, 317)
                Pic_bm.DrawString("この点での鉛直変位はゼロになります", Font24, Brushes.White, 15, 334)

            Case 3
                ' Rigid/free: only the joint circle, with no support symbol.
                Pic_bm.FillEllipse(Brushes.Cyan, 140, 136, 28, 28)
                Pic_bm.DrawEllipse(Pens.White, 140, 136, 28, 28)
                Pic_bm.DrawString("剛結（自由）", Font28, Brushes.White, 15, 274)
                Pic_bm.DrawString("上部工端部での", Font24, Brushes.White, 15, 300)
                Pic_bm.DrawString("全ての変位で全く拘束されない状態です", Font24, Brushes.White, 15, 317)

            Case 4
                Pic_bm.FillEllipse(Brushes.Cyan, 140, 136, 28, 28)
                Pic_bm.DrawEllipse(Pens.White, 140, 136, 28, 28)
                ' Vertical roller: the triangle points left at the circle's right side. Its base
                ' is at x 190, 6 px short of a vertical wall line at x 196 from y 101 to 196,
                ' which has hatching stepping 11 px down on its right.
                ap(0).X = 168 : ap(0).Y = 150
                ap(1).X = 190 : ap(1).Y = 165
                ap(2).X = 190 : ap(2).Y = 135
                Pic_bm.FillPolygon(Brushes.Yellow, ap)
                Pic_bm.DrawPolygon(Pens.White, ap)
                Pic_bm.DrawLine(Pens.White, 196, 101, 196, 196)

                X1 = 197
                Y1 = 101
                X2 = 215
                Y2 = 119
                i = 0
                Do
                    Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                    Y1 = Y1 + 11
                    Y2 = Y2 + 11
                    i = i + 1
                Loop Until i > 7

                X1 = 208
                Y1 = 101
                X2 = 215
                Y2 = 108
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                X1 = 197
                Y1 = 189
                X2 = 204
                Y2 = 196
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)

                Pic_bm.DrawString("鉛直ローラー", Font28, Brushes.White, 15, 274)
                Pic_bm.DrawString("上部工端部での", Font24, Brushes.White, 15, 300)
                Pic_bm.DrawString("水平変位が拘束されるので", Font24, Brushes.White, 15, 317)
                Pic_bm.DrawString("この点での水平変位はゼロになります", Font24, Brushes.White, 15, 334)

        End Select

        ' The 渡版-end symbols mirror the KJ1 cases moved 134 px right (joint circle at 274); case
        ' 0's block is 38 px tall instead of 36.
        Select Case KJ2

            Case 0
                X1 = 274
                Y1 = 148
                X2 = 28
                Y2 = 38
                Pic_bm.FillRectangle(Brushes.Yellow, X1, Y1, X2, Y2)
                Pic_bm.FillEllipse(Brushes.Cyan, 274, 136, 28, 28)
                Pic_bm.DrawEllipse(Pens.White, 274, 136, 28, 28)
                Pic_bm.DrawLine(Pens.White, 242, 186, 337, 186)

                X1 = 261
                Y1 = 186
                X2 = 242
                Y2 = 205
                i = 0
                Do
                    Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                    X1 = X1 + 11
                    X2 = X2 + 11
                    i = i + 1
                Loop Until i > 7

                X1 = 249
                Y1 = 187
                X2 = 242
                Y2 = 194
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)

                X1 = 337
                Y1 = 198
                X2 = 330
                Y2 = 205
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)

                Pic_bm.DrawString("固定", Font28, Brushes.White, 15, 274)
                Pic_bm.DrawString("渡版端部での", Font24, Brushes.White, 15, 300)
                Pic_bm.DrawString("水平変位・鉛直変位・回転変位が拘束されるので", Font24, Brushes.White, 15, 317)
                Pic_bm.DrawString("この点での全ての変位はゼロになります", Font24, Brushes.White, 15, 334)

            Case 1
                Pic_bm.FillEllipse(Brushes.Cyan, 274, 136, 28, 28)
                Pic_bm.DrawEllipse(Pens.White, 274, 136, 28, 28)
                ap(0).X = 288 : ap(0).Y = 164
                ap(1).X = 273 : ap(1).Y = 186
                ap(2).X = 303 : ap(2).Y = 186
                Pic_bm.FillPolygon(Brushes.Yellow, ap)
                Pic_bm.DrawPolygon(Pens.White, ap)
                Pic_bm.DrawLine(Pens.White, 242, 186, 337, 186)

                X1 = 261
                Y1 = 186
                X2 = 242
                Y2 = 205
                i = 0
                Do
                    Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                    X1 = X1 + 11
                    X2 = X2 + 11
                    i = i + 1
                Loop Until i > 7

                X1 = 249
                Y1 = 187
                X2 = 242
                Y2 = 194
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)

                X1 = 337
                Y1 = 198
                X2 = 330
                Y2 = 205
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                Pic_bm.DrawString("ピン", Font28, Brushes.White, 15, 274)
                Pic_bm.DrawString("渡版端部での", Font24, Brushes.White, 15, 300)
                Pic_bm.DrawString("水平変位・鉛直変位が拘束されるので", Font24, Brushes.White, 15, 317)
                Pic_bm.DrawString("この点での水平変位・鉛直変位はゼロになります", Font24, Brushes.White, 15, 334)
            Case 2
                Pic_bm.FillEllipse(Brushes.Cyan, 274, 136, 28, 28)
                Pic_bm.DrawEllipse(Pens.White, 274, 136, 28, 28)
                ap(0).X = 288 : ap(0).Y = 164
                ap(1).X = 273 : ap(1).Y = 186
                ap(2).X = 303 : ap(2).Y = 186
                Pic_bm.FillPolygon(Brushes.Yellow, ap)
                Pic_bm.DrawPolygon(Pens.White, ap)
                Pic_bm.DrawLine(Pens.White, 242, 192, 337, 192)

                X1 = 261
                Y1 = 192
                X2 = 242
                Y2 = 211
                i = 0
                Do
                    Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                    X1 = X1 + 11
                    X2 = X2 + 11
                    i = i + 1
                Loop Until i > 7

                X1 = 249
                Y1 = 193
                X2 = 242
                Y2 = 200
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)

                X1 = 337
                Y1 = 204
                X2 = 330
                Y2 = 211
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                Pic_bm.DrawString("水平ローラー", Font28, Brushes.White, 15, 274)
                Pic_bm.DrawString("渡版端部での", Font24, Brushes.White, 15, 300)
                Pic_bm.DrawString("鉛直変位が拘束されるので", Font24, Brushes.White, 15, 317)
                Pic_bm.DrawString("この点での鉛直変位はゼロになります", Font24, Brushes.White, 15, 334)

            Case 3
                Pic_bm.FillEllipse(Brushes.Cyan, 274, 136, 28, 28)
                Pic_bm.DrawEllipse(Pens.White, 274, 136, 28, 28)
                Pic_bm.DrawString("剛結（自由）", Font28, Brushes.White, 15, 274)
                Pic_bm.DrawString("渡版端部での", Font24, Brushes.White, 15, 300)
                Pic_bm.DrawString("全ての変位で全く拘束されない状態です", Font24, Brushes.White, 15, 317)

            Case 4
                Pic_bm.FillEllipse(Brushes.Cyan, 274, 136, 28, 28)
                Pic_bm.DrawEllipse(Pens.White, 274, 136, 28, 28)
                ap(0).X = 302 : ap(0).Y = 150
                ap(1).X = 324 : ap(1).Y = 165
                ap(2).X = 324 : ap(2).Y = 135
                Pic_bm.FillPolygon(Brushes.Yellow, ap)
                Pic_bm.DrawPolygon(Pens.White, ap)
                Pic_bm.DrawLine(Pens.White, 330, 101, 330, 196)

                X1 = 331
                Y1 = 101
                X2 = 349
                Y2 = 119
                i = 0
                Do
                    Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                    Y1 = Y1 + 11
                    Y2 = Y2 + 11
                    i = i + 1
                Loop Until i > 7

                X1 = 342
                Y1 = 101
                X2 = 349
                Y2 = 108
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                X1 = 331
                Y1 = 189
                X2 = 338
                Y2 = 196
                Pic_bm.DrawLine(Pens.White, X1, Y1, X2, Y2)
                Pic_bm.DrawString("鉛直ローラー", Font28, Brushes.White, 15, 274)
                Pic_bm.DrawString("渡版端部での", Font24, Brushes.White, 15, 300)
                Pic_bm.DrawString("水平変位が拘束されるので", Font24, Brushes.White, 15, 317)
                Pic_bm.DrawString("この点での水平変位はゼロになります", Font24, Brushes.White, 15, 334)

        End Select

        Font28.Dispose()
        Font24.Dispose()
        Font20.Dispose()
        Font18.Dispose()

        Pic_gm.Invalidate()

    End Sub

    ''' <summary>
    ''' Draws a rectangular cross-section of fixed pixel size centred in the picture box. Top layers
    ''' come from Grid1 and bottom layers from Grid2, each with rebar dots plus cover and
    ''' rebar-position dimensions; the title Mj and an optional yellow inner frame switched by HGrd1
    ''' are added. Each grid row is one layer whose first cell holds the bar count. If any of the
    ''' three grids has no rows the method returns before clearing, so the previous picture stays.
    ''' </summary>
    Public Sub DrawHr_Syk(Pic_bm As Graphics, Pic_gm As PictureBox, Grid1 As AEC_GRID, Grid2 As AEC_GRID, HGrd1 As AEC_GRID, Mj As String)
        Dim Hr(2) As Single
        Dim i As Integer
        Dim j As Integer
        Dim x As Single
        Dim y As Single
        Dim Tk As Single
        Dim Zh As Single
        Dim Zw As Single
        Dim Dp As Single
        Dim GD(1) As AEC_GRID
        Dim HG(0) As AEC_GRID
        Dim Hj(1) As Integer
        Dim fsw As Integer
        Dim FontYY As Font
        Dim FontYX As Font
        Dim FontMJ As Font
        Dim FontMC As Font
        Dim myPen As Pen

        GD(0) = Grid1
        GD(1) = Grid2
        HG(0) = HGrd1
        fsw = 0

        ' fsw collects the empty-grid check over all grids rather than stopping at the first.
        For i = 0 To GD.Length - 1
            If GD(i).RowCount = 0 Then
                fsw = 1
            End If
        Next
        For i = 0 To HG.Length - 1
            If HG(i).RowCount = 0 Then
                fsw = 1
            End If
        Next

        If fsw <> 0 Then Exit Sub

        Pic_bm.Clear(Color.Black)

        Zh = 4
        Zw = 2.5
        ' Section centre, 10 px below the box centre; Zh = 4 shifts the section geometry 4 px up.
        x = Pic_gm.ClientRectangle.Width / 2
        y = Pic_gm.ClientRectangle.Height / 2 + 10

        FontYY = New Font("ＭＳ Ｐゴシック", 14)
        FontYX = New Font("ＭＳ Ｐゴシック", 12)
        FontMJ = New Font("ＭＳ Ｐゴシック", 10)
        FontMC = New Font("ＭＳ Ｐゴシック", 9)
        myPen = New Pen(Brushes.Yellow, 4)
        For i = 0 To 1
            Hj(i) = 0
            For j = 0 To GD(i).Rows.Count - 1
                ' Counts leading filled rows only, so an empty first cell ends the count even if
                ' later rows are filled. Under VB's comparison rules a cell holding Nothing
                ' compares equal to an empty string.
                If GD(i).Rows(j).Cells(0).Value <> "" Then
                    Hj(i) += 1
                Else
                    Exit For
                End If
            Next
        Next

        Dim igD As Integer
        ' The frame is drawn unless HGrd1's first row reads なし or its second row reads 0. And
        ' evaluates both sides, so the grid needs at least two rows.
        If HG(0).Rows(0).Cells(0).Value <> "なし" And HG(0).Rows(1).Cells(0).Value <> "0" Then
            igD = 1
        Else
            igD = 0
        End If

        Pic_bm.DrawString(Mj, FontYY, Brushes.White, 4, 4)

        ' Section outline 94 × 133 px: x from x - 47 to x + 47, y from y - 71 to y + 62.
        Pic_bm.DrawRectangle(Pens.White, x - 47, y - 67 - Zh, 94, 133)

        If igD <> 0 Then
            Pic_bm.DrawRectangle(myPen, x - 42, y - 62 - Zh, 84, 123)
        End If


        ' Top layers: layer i sits Dp + 8i px below the top edge, that is 20, 28, 36 and so on.
        If Hj(0) > 0 Then
            Dp = 20
            For i = 0 To Hj(0) - 1
                Dim yp As Single = Val(Grid1.Rows(i).Cells(0).Value)
                ' Bars are spread evenly across 80 px; yp = 5 gives Tk = 20 and dots at x - 40,
                ' -20, 0, +20 and +40. A count of 1 or less, including a cell that Val reads as 0,
                ' draws a single dot at x. Each dot is 2 * Zw = 5 px across.
                If yp > 1 Then
                    Tk = 80 / (yp - 1)
                    For j = 0 To yp - 1
                        Pic_bm.FillEllipse(Brushes.LightCyan, x - 40 + Tk * j - Zw, y - 67 - Zh + Dp + 8 * i - Zw, 2 * Zw, 2 * Zw)
                    Next
                Else
                    Tk = 40
                    j = 1
                    Pic_bm.FillEllipse(Brushes.LightCyan, x - 40 + Tk * j - Zw, y - 67 - Zh + Dp + 8 * i - Zw, 2 * Zw, 2 * Zw)
                End If
            Next
            ' Depth to the rebar position: one layer gives 20 px (its own depth), two give 20 + 8
            ' × 0.5 = 24 px (midway), three give 20 + 8 = 28 px (the middle layer). With more
            ' layers no branch matches and Tk keeps 8.
            Tk = 8
            If Hj(0) = 1 Then
                Tk = Dp + Tk * (Hj(0) - 1)
            ElseIf Hj(0) = 2 Then
                Tk = Dp + Tk * (Hj(0) / 2 - 0.5)
            ElseIf Hj(0) = 3 Then
                Tk = Dp + Tk * (Hj(0) - 2)
            End If

            ' Rebar-position dimension right of the section, from the top edge down Tk px, with
            ' arrowheads tipped at both ends.
            Pic_bm.DrawLine(Pens.Cyan, x + 53, y - 67 - Zh, x + 87, y - 67 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 53, y - 67 - Zh + Tk, x + 87, y - 67 - Zh + Tk)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y - 67 - Zh, x + 80, y - 67 - Zh + Tk)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y - 67 - Zh, x + 80 + ax, y - 67 - Zh + ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y - 67 - Zh, x + 80 - ax, y - 67 - Zh + ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y - 67 - Zh + Tk, x + 80 + ax, y - 67 - Zh + Tk - ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y - 67 - Zh + Tk, x + 80 - ax, y - 67 - Zh + Tk - ay)
            Moji = "鉄筋配置位置"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x + 87, y - 67 + Tk / 2 - 7)

            ' Vertical cover dimension left of the section over Dp = 20 px; the label is
            ' right-aligned assuming 12 px per character.
            Pic_bm.DrawLine(Pens.Cyan, x - 53, y - 67 - Zh, x - 87, y - 67 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x - 53, y - 67 - Zh + Dp, x - 87, y - 67 - Zh + Dp)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y - 67 - Zh, x - 80, y - 67 - Zh + Dp)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y - 67 - Zh, x - 80 + ax, y - 67 - Zh + ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y - 67 - Zh, x - 80 - ax, y - 67 - Zh + ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y - 67 - Zh + Dp, x - 80 + ax, y - 67 - Zh + Dp - ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y - 67 - Zh + Dp, x - 80 - ax, y - 67 - Zh + Dp - ay)
            Moji = "有効かぶり(縦)"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x - 80 - 12 * (Len(Moji) - 1), y - 67 + Dp / 2 - 7)


            ' Horizontal cover: a tick at x + 40 and the section edge at x + 47 mark a 7 px side
            ' cover, with arrows pointing inward from outside on both sides.
            Tk = 7
            Pic_bm.DrawLine(Pens.Cyan, x + 47 - Tk, y - 20 - Zh, x + 47 - Tk, y - 7 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 47 - Tk, y - 13 - Zh, x + 27 - Tk, y - 13 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 47, y - 13 - Zh, x + 67, y - 13 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 47 - Tk, y - 13 - Zh, x + 47 - Tk - ay, y - 13 - Zh + ax)
            Pic_bm.DrawLine(Pens.Cyan, x + 47 - Tk, y - 13 - Zh, x + 47 - Tk - ay, y - 13 - Zh - ax)
            Pic_bm.DrawLine(Pens.Cyan, x + 47, y - 13 - Zh, x + 47 + ay, y - 13 - Zh + ax)
            Pic_bm.DrawLine(Pens.Cyan, x + 47, y - 13 - Zh, x + 47 + ay, y - 13 - Zh - ax)
            Moji = "有効かぶり(横)"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x + 53, y - Zh - 12)
        End If

        ' Bottom layers mirror the top with Dp 13, each layer i sitting 13 + 8i px above the
        ' bottom edge. The rebar-position dimension moves to the left side, the vertical cover to
        ' the right, and the horizontal cover to the left edge.
        If Hj(1) > 0 Then
            Dp = 13
            For i = 0 To Hj(1) - 1
                Dim yp As Single = Val(Grid2.Rows(i).Cells(0).Value)
                If yp > 1 Then
                    Tk = 80 / (yp - 1)
                    For j = 0 To yp - 1
                        Pic_bm.FillEllipse(Brushes.LightCyan, x - 40 + Tk * j - Zw, y + 67 - Zh - Dp - 8 * i - Zw, 2 * Zw, 2 * Zw)
                    Next
                Else
                    Tk = 40
                    j = 1
                    Pic_bm.FillEllipse(Brushes.LightCyan, x - 40 + Tk * j - Zw, y + 67 - Zh - Dp - 8 * i - Zw, 2 * Zw, 2 * Zw)
                End If
            Next
            Tk = 8
            If Hj(1) = 1 Then
                Tk = Dp + Tk * (Hj(1) - 1)
            ElseIf Hj(1) = 2 Then
                Tk = Dp + Tk * (Hj(1) / 2 - 0.5)
            ElseIf Hj(1) = 3 Then
                Tk = Dp + Tk * (Hj(1) - 2)
            End If

            Pic_bm.DrawLine(Pens.Cyan, x - 53, y + 67 - Zh, x - 87, y + 67 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x - 53, y + 67 - Zh - Tk, x - 87, y + 67 - Zh - Tk)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y + 67 - Zh, x - 80, y + 67 - Zh - Tk)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y + 67 - Zh, x - 80 + ax, y + 67 - Zh - ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y + 67 - Zh, x - 80 - ax, y + 67 - Zh - ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y + 67 - Zh - Tk, x - 80 + ax, y + 67 - Zh - Tk + ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y + 67 - Zh - Tk, x - 80 - ax, y + 67 - Zh - Tk + ay)
            Moji = "鉄筋配置位置"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x - 87 - 12 * Len(Moji), y + 67 - Zh - Tk / 2 - 4)

            Pic_bm.DrawLine(Pens.Cyan, x + 53, y + 67 - Zh, x + 87, y + 67 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 53, y + 67 - Zh - Dp, x + 87, y + 67 - Zh - Dp)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y + 67 - Zh, x + 80, y + 67 - Zh - Dp)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y + 67 - Zh, x + 80 + ax, y + 67 - Zh - ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y + 67 - Zh, x + 80 - ax, y + 67 - Zh - ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y + 67 - Zh - Dp, x + 80 + ax, y + 67 - Zh - Dp + ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y + 67 - Zh - Dp, x + 80 - ax, y + 67 - Zh - Dp + ay)
            Moji = "有効かぶり(縦)"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x + 87, y + 67 - Zh - Dp / 2 - 4)


            Tk = 7
            Pic_bm.DrawLine(Pens.Cyan, x - 47 + Tk, y + 20 - Zh, x - 47 + Tk, y + 7 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x - 47 + Tk, y + 13 - Zh, x - 27 + Tk, y + 13 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x - 47, y + 13 - Zh, x - 67, y + 13 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x - 47 + Tk, y + 13 - Zh, x - 47 + Tk + ay, y + 13 - Zh + ax)
            Pic_bm.DrawLine(Pens.Cyan, x - 47 + Tk, y + 13 - Zh, x - 47 + Tk + ay, y + 13 - Zh - ax)
            Pic_bm.DrawLine(Pens.Cyan, x - 47, y + 13 - Zh, x - 47 - ay, y + 13 - Zh + ax)
            Pic_bm.DrawLine(Pens.Cyan, x - 47, y + 13 - Zh, x - 47 - ay, y + 13 - Zh - ax)
            Moji = "有効かぶり(横)"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x - 47 - 12 * (Len(Moji) - 1), y - Zh + 15)
        End If


        ' Fonts and pen exist only on the drawing path; the early return happens before any are
        ' created.
        FontYY.Dispose()
        FontYX.Dispose()
        FontMJ.Dispose()
        FontMC.Dispose()
        myPen.Dispose()
        Pic_gm.Invalidate()


    End Sub

    ''' <summary>
    ''' Draws a stepped cross-section, a narrow upper part on a wider lower part, with rebar dots
    ''' and dimensions for three layer groups: Grid0 at the top of the upper part, Grid1 at the top
    ''' of the lower part, and Grid2 at the bottom. HGrd1 and HGrd2 each switch a highlight frame.
    ''' As in DrawHr_Syk, an empty grid returns before clearing, layers are counted up to the first
    ''' empty first cell, and all sizes are fixed pixels around the box centre.
    ''' </summary>
    Public Sub DrawHr_Uke(Pic_bm As Graphics, Pic_gm As PictureBox, Grid0 As AEC_GRID, Grid1 As AEC_GRID, Grid2 As AEC_GRID, HGrd1 As AEC_GRID, HGrd2 As AEC_GRID, Mj As String)
        Dim Hr(2) As Single
        Dim i As Integer
        Dim j As Integer
        Dim x As Single
        Dim y As Single
        Dim Tk As Single
        Dim Zh As Single
        Dim Zw As Single
        Dim Dp As Single
        Dim GD(2) As AEC_GRID
        Dim HG(1) As AEC_GRID
        Dim Hj(2) As Integer
        Dim Hs(1) As Integer
        Dim fsw As Integer
        Dim FontYY As Font
        Dim FontYX As Font
        Dim FontMJ As Font
        Dim FontMC As Font
        Dim myPen(1) As Pen

        GD(0) = Grid0
        GD(1) = Grid1
        GD(2) = Grid2
        HG(0) = HGrd1
        HG(1) = HGrd2
        fsw = 0

        For i = 0 To GD.Length - 1
            If GD(i).RowCount = 0 Then
                fsw = 1
            End If
        Next
        For i = 0 To HG.Length - 1
            If HG(i).RowCount = 0 Then
                fsw = 1
            End If
        Next

        If fsw <> 0 Then Exit Sub

        Pic_bm.Clear(Color.Black)

        Zh = 0
        Zw = 2.5
        x = Pic_gm.ClientRectangle.Width / 2
        y = Pic_gm.ClientRectangle.Height / 2

        FontYY = New Font("ＭＳ Ｐゴシック", 14)
        FontYX = New Font("ＭＳ Ｐゴシック", 12)
        FontMJ = New Font("ＭＳ Ｐゴシック", 10)
        FontMC = New Font("ＭＳ Ｐゴシック", 9)
        myPen(0) = New Pen(Brushes.Yellow, 4)
        myPen(1) = New Pen(Brushes.Orange, 4)


        For i = 0 To 2
            Hj(i) = 0
            For j = 0 To GD(i).Rows.Count - 1
                If GD(i).Rows(j).Cells(0).Value <> "" Then
                    Hj(i) += 1
                Else
                    Exit For
                End If
            Next
        Next
        ' The same frame test as DrawHr_Syk, applied to HGrd1 and HGrd2 separately.
        For i = 0 To 1
            If HG(i).Rows(0).Cells(0).Value <> "なし" And HG(i).Rows(1).Cells(0).Value <> "0" Then
                Hs(i) = 1
            Else
                Hs(i) = 0
            End If
        Next

        Pic_bm.DrawString(Mj, FontYY, Brushes.White, 4, 4)

        ' The outline is drawn as two mirror halves: (-1)^i is 1 for i = 0 and -1 for i = 1, so
        ' the offsets become x - 47 and x + 47. Each half runs along the top at y - 67, down to
        ' the step at y - 27, out to 67 px from the centre, down to y + 77 and back to the centre
        ' line. The upper part is therefore 94 px wide and the lower part 134 px.
        For i = 0 To 1
            Pic_bm.DrawLine(Pens.White, x, y - 67, x - CInt(47 * (-1) ^ i), y - 67)
            Pic_bm.DrawLine(Pens.White, x - CInt(47 * (-1) ^ i), y - 67, x - CInt(47 * (-1) ^ i), y - 27)
            Pic_bm.DrawLine(Pens.White, x - CInt(47 * (-1) ^ i), y - 27, x - CInt(67 * (-1) ^ i), y - 27)
            Pic_bm.DrawLine(Pens.White, x - CInt(67 * (-1) ^ i), y - 27, x - CInt(67 * (-1) ^ i), y + 77)
            Pic_bm.DrawLine(Pens.White, x - CInt(67 * (-1) ^ i), y + 77, x, y + 77)
        Next

        If Hs(0) <> 0 Then
            ' Yellow frame 84 × 133 px inside the upper part's width, running the full height (y -
            ' 62 to y + 71); orange frame 124 × 92 px inside the lower part (y - 22 to y + 70).
            Pic_bm.DrawRectangle(myPen(0), x - 42, y - 62 - Zh, 84, 133)
        End If
        If Hs(1) <> 0 Then
            Pic_bm.DrawRectangle(myPen(1), x - 62, y - 22 - Zh, 124, 92)
        End If
        ' Upper part, Grid0: bars spread over 76 px (x - 38 to x + 38), with the first layer 10 px
        ' below the top edge.
        If Hj(0) > 0 Then
            Dp = 10
            For i = 0 To Hj(0) - 1
                Dim yp As Single = Val(Grid0.Rows(i).Cells(0).Value)
                If yp > 1 Then
                    ' Example: yp = 3 gives Tk = 38, so dots at x - 38, x and x + 38.
                    Tk = 76 / (yp - 1)
                    For j = 0 To yp - 1
                        Pic_bm.FillEllipse(Brushes.LightCyan, x - 38 + Tk * j - Zw, y - 67 - Zh + Dp + 8 * i - Zw, 2 * Zw, 2 * Zw)
                    Next
                Else
                    Tk = 38
                    j = 1
                    Pic_bm.FillEllipse(Brushes.LightCyan, x - 38 + Tk * j - Zw, y - 67 - Zh + Dp + 8 * i - Zw, 2 * Zw, 2 * Zw)
                End If
            Next
            Tk = 8
            If Hj(0) = 1 Then
                Tk = Dp + Tk * (Hj(0) - 1)
            ElseIf Hj(0) = 2 Then
                Tk = Dp + Tk * (Hj(0) / 2 - 0.5)
            ElseIf Hj(0) = 3 Then
                Tk = Dp + Tk * (Hj(0) - 2)
            End If

            Pic_bm.DrawLine(Pens.Cyan, x + 53, y - 67 - Zh, x + 87, y - 67 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 53, y - 67 - Zh + Tk, x + 87, y - 67 - Zh + Tk)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y - 67 - Zh, x + 80, y - 67 - Zh + Tk)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y - 67 - Zh, x + 80 + ax, y - 67 - Zh + ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y - 67 - Zh, x + 80 - ax, y - 67 - Zh + ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y - 67 - Zh + Tk, x + 80 + ax, y - 67 - Zh + Tk - ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 80, y - 67 - Zh + Tk, x + 80 - ax, y - 67 - Zh + Tk - ay)
            Moji = "鉄筋配置位置"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x + 87, y - 67 + Tk / 2 - 7)

            Pic_bm.DrawLine(Pens.Cyan, x - 53, y - 67 - Zh, x - 87, y - 67 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x - 53, y - 67 - Zh + Dp, x - 87, y - 67 - Zh + Dp)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y - 67 - Zh, x - 80, y - 67 - Zh + Dp)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y - 67 - Zh, x - 80 + ax, y - 67 - Zh + ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y - 67 - Zh, x - 80 - ax, y - 67 - Zh + ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y - 67 - Zh + Dp, x - 80 + ax, y - 67 - Zh + Dp - ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 80, y - 67 - Zh + Dp, x - 80 - ax, y - 67 - Zh + Dp - ay)
            Moji = "有効かぶり(縦)"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x - 80 - 12 * (Len(Moji) - 1), y - 67 + 10 + Dp / 2 - 7)


            ' Horizontal cover at the upper part's right edge x + 47, with the tick 7 px inside at
            ' x + 40, 28 px above y.
            Tk = 7
            Pic_bm.DrawLine(Pens.Cyan, x + 47 - Tk, y - 35 - Zh, x + 47 - Tk, y - 22 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 47 - Tk, y - 28 - Zh, x + 27 - Tk, y - 28 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 47, y - 28 - Zh, x + 67, y - 28 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 47 - Tk, y - 28 - Zh, x + 47 - Tk - ay, y - 28 - Zh + ax)
            Pic_bm.DrawLine(Pens.Cyan, x + 47 - Tk, y - 28 - Zh, x + 47 - Tk - ay, y - 28 - Zh - ax)
            Pic_bm.DrawLine(Pens.Cyan, x + 47, y - 28 - Zh, x + 47 + ay, y - 28 - Zh + ax)
            Pic_bm.DrawLine(Pens.Cyan, x + 47, y - 28 - Zh, x + 47 + ay, y - 28 - Zh - ax)
            Moji = "有効かぶり(横)"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x + 53, y - Zh - 45)
        End If

        ' Lower part, Grid1: layers start 10 px below the step at y - 27, and bars spread over 116
        ' px (x - 58 to x + 58). The dimensions move 20 px further out to clear the wider outline.
        If Hj(1) > 0 Then
            Dp = 10
            For i = 0 To Hj(1) - 1
                Dim yp As Single = Val(Grid1.Rows(i).Cells(0).Value)
                If yp > 1 Then
                    Tk = 116 / (yp - 1)
                    For j = 0 To yp - 1
                        Pic_bm.FillEllipse(Brushes.LightCyan, x - 58 + Tk * j - Zw, y - 27 - Zh + Dp + 8 * i - Zw, 2 * Zw, 2 * Zw)
                    Next
                Else
                    Tk = 58
                    j = 1
                    Pic_bm.FillEllipse(Brushes.LightCyan, x - 58 + Tk * j - Zw, y - 27 - Zh + Dp + 8 * i - Zw, 2 * Zw, 2 * Zw)
                End If
            Next
            Tk = 8
            If Hj(1) = 1 Then
                Tk = Dp + Tk * (Hj(1) - 1)
            ElseIf Hj(1) = 2 Then
                Tk = Dp + Tk * (Hj(1) / 2 - 0.5)
            ElseIf Hj(1) = 3 Then
                Tk = Dp + Tk * (Hj(1) - 2)
            End If

            Pic_bm.DrawLine(Pens.Cyan, x + 73, y - 27 - Zh, x + 107, y - 27 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 73, y - 27 - Zh + Tk, x + 107, y - 27 - Zh + Tk)
            Pic_bm.DrawLine(Pens.Cyan, x + 100, y - 27 - Zh, x + 100, y - 27 - Zh + Tk)
            Pic_bm.DrawLine(Pens.Cyan, x + 100, y - 27 - Zh, x + 100 + ax, y - 27 - Zh + ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 100, y - 27 - Zh, x + 100 - ax, y - 27 - Zh + ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 100, y - 27 - Zh + Tk, x + 100 + ax, y - 27 - Zh + Tk - ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 100, y - 27 - Zh + Tk, x + 100 - ax, y - 27 - Zh + Tk - ay)
            Moji = "鉄筋配置位置"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x + 107, y - 27 + Tk / 2 - 7)

            Pic_bm.DrawLine(Pens.Cyan, x - 73, y - 27 - Zh, x - 107, y - 27 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x - 73, y - 27 - Zh + Dp, x - 107, y - 27 - Zh + Dp)
            Pic_bm.DrawLine(Pens.Cyan, x - 100, y - 27 - Zh, x - 100, y - 27 - Zh + Dp)
            Pic_bm.DrawLine(Pens.Cyan, x - 100, y - 27 - Zh, x - 100 + ax, y - 27 - Zh + ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 100, y - 27 - Zh, x - 100 - ax, y - 27 - Zh + ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 100, y - 27 - Zh + Dp, x - 100 + ax, y - 27 - Zh + Dp - ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 100, y - 27 - Zh + Dp, x - 100 - ax, y - 27 - Zh + Dp - ay)
            Moji = "有効かぶり(縦)"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x - 100 - 12 * (Len(Moji) - 1), y - 27 + 10 + Dp / 2 - 7)


            ' Horizontal cover at the lower part's right edge x + 67, with the tick at x + 60.
            Tk = 7
            Pic_bm.DrawLine(Pens.Cyan, x + 67 - Tk, y + 5 - Zh, x + 67 - Tk, y + 18 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 67 - Tk, y + 12 - Zh, x + 47 - Tk, y + 12 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 67, y + 12 - Zh, x + 87, y + 12 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 67 - Tk, y + 12 - Zh, x + 67 - Tk - ay, y + 12 - Zh + ax)
            Pic_bm.DrawLine(Pens.Cyan, x + 67 - Tk, y + 12 - Zh, x + 67 - Tk - ay, y + 12 - Zh - ax)
            Pic_bm.DrawLine(Pens.Cyan, x + 67, y + 12 - Zh, x + 67 + ay, y + 12 - Zh + ax)
            Pic_bm.DrawLine(Pens.Cyan, x + 67, y + 12 - Zh, x + 67 + ay, y + 12 - Zh - ax)
            Moji = "有効かぶり(横)"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x + 73, y - Zh + 13)
        End If


        ' Bottom layers, Grid2: with Dp 12, layer i sits 12 + 8i px above y + 77. The
        ' rebar-position dimension is on the left, the vertical cover on the right, and the
        ' horizontal cover at the left edge x - 67.
        If Hj(2) > 0 Then
            Dp = 12
            For i = 0 To Hj(2) - 1
                Dim yp As Single = Val(Grid2.Rows(i).Cells(0).Value)
                If yp > 1 Then
                    Tk = 116 / (yp - 1)
                    For j = 0 To yp - 1
                        Pic_bm.FillEllipse(Brushes.LightCyan, x - 58 + Tk * j - Zw, y + 77 - Zh - Dp - 8 * i - Zw, 2 * Zw, 2 * Zw)
                    Next
                Else
                    Tk = 58
                    j = 1
                    Pic_bm.FillEllipse(Brushes.LightCyan, x - 58 + Tk * j - Zw, y + 77 - Zh - Dp - 8 * i - Zw, 2 * Zw, 2 * Zw)
                End If
            Next
            Tk = 8
            If Hj(2) = 1 Then
                Tk = Dp + Tk * (Hj(2) - 1)
            ElseIf Hj(2) = 2 Then
                Tk = Dp + Tk * (Hj(2) / 2 - 0.5)
            ElseIf Hj(2) = 3 Then
                Tk = Dp + Tk * (Hj(2) - 2)
            End If

            Pic_bm.DrawLine(Pens.Cyan, x - 73, y + 77 - Zh, x - 107, y + 77 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x - 73, y + 77 - Zh - Tk, x - 107, y + 77 - Zh - Tk)
            Pic_bm.DrawLine(Pens.Cyan, x - 100, y + 77 - Zh, x - 100, y + 77 - Zh - Tk)
            Pic_bm.DrawLine(Pens.Cyan, x - 100, y + 77 - Zh, x - 100 + ax, y + 77 - Zh - ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 100, y + 77 - Zh, x - 100 - ax, y + 77 - Zh - ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 100, y + 77 - Zh - Tk, x - 100 + ax, y + 77 - Zh - Tk + ay)
            Pic_bm.DrawLine(Pens.Cyan, x - 100, y + 77 - Zh - Tk, x - 100 - ax, y + 77 - Zh - Tk + ay)
            Moji = "鉄筋配置位置"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x - 107 - 12 * Len(Moji), y + 77 - Zh - Tk / 2 - 4)

            Pic_bm.DrawLine(Pens.Cyan, x + 73, y + 77 - Zh, x + 107, y + 77 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x + 73, y + 77 - Zh - Dp, x + 107, y + 77 - Zh - Dp)
            Pic_bm.DrawLine(Pens.Cyan, x + 100, y + 77 - Zh, x + 100, y + 77 - Zh - Dp)
            Pic_bm.DrawLine(Pens.Cyan, x + 100, y + 77 - Zh, x + 100 + ax, y + 77 - Zh - ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 100, y + 77 - Zh, x + 100 - ax, y + 77 - Zh - ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 100, y + 77 - Zh - Dp, x + 100 + ax, y + 77 - Zh - Dp + ay)
            Pic_bm.DrawLine(Pens.Cyan, x + 100, y + 77 - Zh - Dp, x + 100 - ax, y + 77 - Zh - Dp + ay)
            Moji = "有効かぶり(縦)"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x + 107, y + 77 - Zh - Dp / 2 - 4)

            Tk = 7
            Pic_bm.DrawLine(Pens.Cyan, x - 67 + Tk, y + 40 - Zh, x - 67 + Tk, y + 27 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x - 67 + Tk, y + 33 - Zh, x - 47 + Tk, y + 33 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x - 67, y + 33 - Zh, x - 87, y + 33 - Zh)
            Pic_bm.DrawLine(Pens.Cyan, x - 67 + Tk, y + 33 - Zh, x - 67 + Tk + ay, y + 33 - Zh + ax)
            Pic_bm.DrawLine(Pens.Cyan, x - 67 + Tk, y + 33 - Zh, x - 67 + Tk + ay, y + 33 - Zh - ax)
            Pic_bm.DrawLine(Pens.Cyan, x - 67, y + 33 - Zh, x - 67 - ay, y + 33 - Zh + ax)
            Pic_bm.DrawLine(Pens.Cyan, x - 67, y + 33 - Zh, x - 67 - ay, y + 33 - Zh - ax)
            Moji = "有効かぶり(横)"
            Pic_bm.DrawString(Moji, FontMC, Brushes.Cyan, x - 67 - 12 * (Len(Moji) - 1), y - Zh + 35)
        End If


        FontYY.Dispose()
        FontYX.Dispose()
        FontMJ.Dispose()
        FontMC.Dispose()
        myPen(0).Dispose()
        myPen(1).Dispose()

        Pic_gm.Invalidate()


    End Sub


End Module

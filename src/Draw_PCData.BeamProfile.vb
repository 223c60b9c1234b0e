' Draws a cross-section diagram onto a bitmap Graphics and asks the PictureBox to repaint. Each
' grid row supplies a position in column 0 and a height in column 1. Positions are scaled so the
' full span (length or BWidth, chosen by Blgdata.Kihon.UkehariPos) fits 337.5 px. The heights form
' a closed outline below a baseline, with a dotted green dimension line above it. Yellow ticks
' from the Blgdata.Kihon Y_Kui or T_Kui arrays share the same horizontal scale.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32
Imports System.Drawing.Drawing2D

Partial Module Draw_PCData

    Public Sub DrawUkeHari_KeijoData(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal Grid As AEC_GRID)
        Dim i As Int32
        Dim ix, iy As Single
        Dim StartLen As Int32
        Dim KTanNum As Double
        Dim MaxKTanMR As Double
        Dim KTanScl, HaganeScl As Single
        Dim KTan_X(), BTan_M(), BTan_Y() As Single
        Dim ID As Int32
        Dim Scale As Single = 1.25F
        Dim MyFont As New Drawing.Font("ＭＳ Ｐゴシック", 14)
        Dim MyFont2 As New Drawing.Font("ＭＳ Ｐゴシック", 12)
        Dim MyFontC As New Drawing.Font("ＭＳ Ｐゴシック", 11)
        Dim MyFontS As New Drawing.Font("ＭＳ Ｐゴシック", 10)
        Pic_bm.Clear(Drawing.Color.Black)
        ix = Pic_gm.ClientRectangle.Width / 2 + 40 * Scale
        iy = Pic_gm.ClientRectangle.Height / 2
        StartLen = 0
        ' Counts only the leading rows whose first cell is non-empty, so any rows after the first
        ' blank one are ignored.
        For i = 0 To Grid.Rows.Count - 1
            If Grid.Rows(i).Cells(0).Value = "" Then Exit For
            StartLen = StartLen + 1
        Next i
        MaxKTanMR = 50.0# * Scale
        ID = StartLen
        ' Slot 0 holds the pixel origin, slots 1..ID hold grid rows, and slot ID+1 holds the full
        ' span that closes the outline.
        ReDim KTan_X(ID + 1), BTan_Y(ID + 1), BTan_M(ID + 1)

        KTan_X(0) = ix - 160 * Scale
        BTan_Y(0) = iy - 45 * Scale
        BTan_M(0) = iy + 20 * Scale

        ' Changes the shared GreenPen, so it stays dotted after this method returns.
        GreenPen.DashStyle = DashStyle.Dot

        ' If either dimension is zero or negative, the canvas is left cleared black and only the
        ' fonts are released.
        If BWidth > 0 And length > 0 Then
            KTanNum = 0 '最大桁張
            If Blgdata.Kihon.UkehariPos <> 0 Then
                ' Maps the span onto 270*1.25 = 337.5 px; for example, a length of 13.5 gives 25
                ' px per unit.
                KTanScl = (270 / length) * Scale
                KTan_X(ID + 1) = length
                Pic_bm.DrawString("左←", MyFont, Brushes.White, 10 * Scale, Pic_gm.ClientRectangle.Height - 25 * Scale)
                Pic_bm.DrawString("→右", MyFont, Brushes.White, Pic_gm.ClientRectangle.Width - 45 * Scale, Pic_gm.ClientRectangle.Height - 25 * Scale)
            Else
                KTanScl = (270 / BWidth) * Scale
                KTan_X(ID + 1) = BWidth
                Pic_bm.DrawString("海←", MyFont2, Brushes.White, 10 * Scale, Pic_gm.ClientRectangle.Height - 25 * Scale)
                Pic_bm.DrawString("→陸", MyFont2, Brushes.White, Pic_gm.ClientRectangle.Width - 45 * Scale, Pic_gm.ClientRectangle.Height - 25 * Scale)
            End If
            For i = 1 To ID
                ' Val reads the leading numeric text of a cell, so a non-numeric cell becomes 0.
                KTan_X(i) = Val(Grid.Rows(i - 1).Cells(0).Value)
                BTan_M(i) = Val(Grid.Rows(i - 1).Cells(1).Value)
                If KTanNum <= BTan_M(i) Then KTanNum = BTan_M(i)
            Next i
            ' The end point repeats the last row's height so the outline runs flat to the right
            ' edge; with no rows it sits on the baseline.
            If ID = 0 Then
                BTan_M(ID + 1) = 0
            Else
                BTan_M(ID + 1) = BTan_M(ID)
            End If
            ' MaxKTanMR is 62.5. A maximum of 5 gives 12.5 px per unit, so the tallest point is
            ' 62.5 px; a maximum of 2 stays at 20 px per unit, giving 40 px.
            If KTanNum * 20.0# >= MaxKTanMR Then
                HaganeScl = MaxKTanMR / KTanNum
            Else
                HaganeScl = 20
            End If
            For i = 1 To ID + 1
                ' Slot 0 is skipped because it already holds pixel coordinates.
                KTan_X(i) = KTan_X(i) * KTanScl
                BTan_M(i) = BTan_M(i) * HaganeScl
            Next i
            Pic_bm.DrawString("受梁－桁長諸元", MyFont2, Brushes.White, 4, 4)

            Pic_bm.DrawString("高さ", MyFont2, Brushes.White, KTan_X(0) - 40 * Scale, BTan_M(0))
            ' Draws two small 4-px-high chevrons 37.5 px to the right of the span's end, at the
            ' baseline and 10 px above it.
            Pic_bm.DrawLine(Pens.White, KTan_X(0) + KTan_X(ID + 1) + 30 * Scale, BTan_M(0) - 0, KTan_X(0) + KTan_X(ID + 1) + 30 * Scale + 1, BTan_M(0) - 4)
            Pic_bm.DrawLine(Pens.White, KTan_X(0) + KTan_X(ID + 1) + 30 * Scale, BTan_M(0) - 0, KTan_X(0) + KTan_X(ID + 1) + 30 * Scale - 1, BTan_M(0) - 4)

            Pic_bm.DrawLine(Pens.White, KTan_X(0) + KTan_X(ID + 1) + 30 * Scale, BTan_M(0) - 10, KTan_X(0) + KTan_X(ID + 1) + 30 * Scale + 1, BTan_M(0) - 10 + 4)
            Pic_bm.DrawLine(Pens.White, KTan_X(0) + KTan_X(ID + 1) + 30 * Scale, BTan_M(0) - 10, KTan_X(0) + KTan_X(ID + 1) + 30 * Scale - 1, BTan_M(0) - 10 + 4)

            ' Heights are further stretched by 5/4 and added to the baseline y, so the outline
            ' hangs below the baseline.
            Pic_bm.DrawLine(Pens.White, KTan_X(0), BTan_M(0), KTan_X(0) + KTan_X(1), BTan_M(0) + BTan_M(1) * 5 / 4)
            For i = 2 To ID + 1
                Pic_bm.DrawLine(Pens.White, KTan_X(0) + KTan_X(i - 1), BTan_M(0) + BTan_M(i - 1) * 5 / 4, KTan_X(0) + KTan_X(i + 0), BTan_M(0) + BTan_M(i + 0) * 5 / 4)
            Next i
            ' Closes the shape with a vertical drop at the right end and the baseline across the
            ' top.
            Pic_bm.DrawLine(Pens.White, KTan_X(0) + KTan_X(ID + 1), BTan_M(0), KTan_X(0) + KTan_X(ID + 1), BTan_M(0) + BTan_M(ID + 1) * 5 / 4)
            Pic_bm.DrawLine(Pens.White, KTan_X(0), BTan_M(0), KTan_X(0) + KTan_X(ID + 1), BTan_M(0))
            Pic_bm.DrawLine(GreenPen, KTan_X(0), BTan_M(0), KTan_X(0), BTan_M(0) - 65 * Scale)
            Pic_bm.DrawLine(GreenPen, KTan_X(0) + KTan_X(ID + 1), BTan_M(0), KTan_X(0) + KTan_X(ID + 1), BTan_M(0) - 65 * Scale)
            Pic_bm.DrawLine(GreenPen, KTan_X(0), BTan_M(0) - 55 * Scale, KTan_X(0) + KTan_X(ID + 1), BTan_M(0) - 55 * Scale)
            Pic_bm.DrawLine(GreenPen, KTan_X(0) + KTan_X(ID + 1), BTan_M(0) - 55 * Scale, KTan_X(0) + KTan_X(ID + 1) - 8, BTan_M(0) - 55 * Scale + 3)
            Pic_bm.DrawLine(GreenPen, KTan_X(0) + KTan_X(ID + 1), BTan_M(0) - 55 * Scale, KTan_X(0) + KTan_X(ID + 1) - 8, BTan_M(0) - 55 * Scale - 3)

            Select Case Blgdata.Kihon.UkehariPos
                Case 0 '横
                    Moji = Format(Blgdata.Kihon.B_Width, "#0.000 m")
                    ' Len(Moji)*2.25 is subtracted to roughly centre the text; an 8-character
                    ' label shifts 18 px left of the midpoint.
                    Pic_bm.DrawString(Moji, MyFontS, Brushes.GreenYellow, CSng(KTan_X(0) + KTan_X(ID + 1) / 2 - Len(Moji) / 2 / 2 * 9), BTan_M(0) - 55 - 12)
                    ID = Blgdata.Kihon.KuiCount(1)
                    ' ReDim without Preserve discards the old contents, which is why the origin in
                    ' slot 0 is set again below.
                    ReDim KTan_X(ID)
                    For i = 1 To Blgdata.Kihon.KuiCount(1)
                        KTan_X(i) = Blgdata.Kihon.Y_Kui(i)
                    Next i
                Case 1 '縦
                    Moji = Format(Blgdata.Kihon.B_Length, "#0.000 m")
                    Pic_bm.DrawString(Moji, MyFontS, Brushes.GreenYellow, CSng(KTan_X(0) + KTan_X(ID + 1) / 2 - Len(Moji) / 2 / 2 * 9), BTan_M(0) - 55 - 12)
                    ID = Blgdata.Kihon.KuiCount(0)
                    ReDim KTan_X(ID)
                    For i = 1 To Blgdata.Kihon.KuiCount(0)
                        KTan_X(i) = Blgdata.Kihon.T_Kui(i)
                    Next i
            End Select

            ' Only cases 0 and 1 reload the tick positions above.
            KTan_X(0) = ix - 160 * Scale
            For i = 1 To ID
                ' Reuses KTanScl so the ticks line up with the outline; each tick runs from 25 to
                ' 81.25 px below the baseline.
                KTan_X(i) = KTan_X(i) * KTanScl
                Pic_bm.DrawLine(Pens.Yellow, KTan_X(0) + KTan_X(i), BTan_M(0) + 20 * Scale, KTan_X(0) + KTan_X(i), BTan_M(0) + 65 * Scale)
            Next i

            Pic_gm.Invalidate() '再描画指示
        End If
        ' The fonts are released on both paths, including when nothing was drawn.
        MyFont.Dispose() '  解放
        MyFont2.Dispose() '  解放
        MyFontC.Dispose() '  解放
        MyFontS.Dispose() '  解放

    End Sub
End Module

' Draws load-position diagrams from a grid for the front or side span: the _H pair centres the
' chosen span inside the larger of the two spans, and the _P pair draws one span fitted to the
' client area. Each public Sub first runs its _Scal routine, which writes the module-level window
' xmin, xmax, ymin, ymax and the scale zscl from the PictureBox size and the span typed in a text
' box. It then runs its _Data routine, which reads those fields to turn span units into pixels.
' The _Data routines draw a dimensioned base line, one line per grid row's position, and, when n
' is nonzero, a light-green highlight of row qGyo shaped by qRet. The PictureBox is invalidated
' last so the bitmap is repainted.
Option Strict Off
Option Explicit On

Imports System.Math

Module Draw_TK

    Dim Dxmin(1), Dxmax(1), Dymin(1), Dymax(1), Dzscl(1) As Double
    Dim Dzxmin(1), Dzxmax(1), Dzymin(1), Dzymax(1) As Integer
    ''' <summary>
    ''' Client-area centre set by the _Scal routines; the _H diagram places its rows at fixed pixel
    ''' offsets above and below Cty.
    ''' </summary>
    Dim Ctx As Single, Cty As Single
    ''' <summary>
    ''' World window in span units, recentred by the _Scal routines so x maps to pixel (x − xmin) ×
    ''' zscl and, in the _P diagram, y maps to (ymax − y) × zscl.
    ''' </summary>
    Dim xmin As Double, xmax As Double, ymin As Double, ymax As Double
    ''' <summary>
    ''' Pixels per span unit, one value for both axes.
    ''' </summary>
    Dim zscl As Double
    ''' <summary>
    ''' Pixel bounds of the client rectangle; ClientRectangle starts at 0, 0, so zxmax − zxmin is
    ''' the client width.
    ''' </summary>
    Dim zxmin As Integer, zxmax As Integer, zymin As Integer, zymax As Integer

    '-----------------------------------------------------------------
    Dim Longes As Integer
    Dim obFnt0 = New Font("ＭＳ Ｐゴシック", 11)
    Dim obFnt1 = New Font("ＭＳ Ｐゴシック", 9)
    Dim obFnt2 = New Font("ＭＳ Ｐゴシック", 8)
    '-----------------------------------------------------------------
    Public qGyo, qRet As Integer


    '============================================================================
    '''   <summary>
    '''    人数図の表示
    '''   </summary>
    Sub Draw_TK_H(
                    ByVal n As Integer,
                    ByVal Pic_bm As Graphics,
                    ByVal Pic_gm As PictureBox,
                    ByVal Grid As AEC_GRID,
                    ByVal Txt1 As TextBox,
                    ByVal Txt2 As TextBox,
                    ByVal Cmb As ComboBox
                    )


        ' n nonzero turns on the highlight of grid row qGyo; Cmb index 0 selects the front span
        ' from Txt1, any other index the side span from Txt2.
        Call Draw_TK_H_Scal(Pic_gm, Txt1, Txt2)
        Call Draw_TK_H_Data(n, Pic_bm, Grid, Txt1, Txt2, Cmb)
        '        再描画
        Pic_gm.Invalidate()

    End Sub
    '
    Private Sub Draw_TK_H_Scal(
                            ByVal Pic_gm As PictureBox,
                            ByVal Txt1 As TextBox,
                            ByVal Txt2 As TextBox
                            )

        zxmin = Pic_gm.ClientRectangle.Left
        zxmax = Pic_gm.ClientRectangle.Width
        zymin = Pic_gm.ClientRectangle.Top
        zymax = Pic_gm.ClientRectangle.Height
        '        クライアント領域の中心を求める
        Ctx = (Pic_gm.ClientRectangle.Width / 2)
        Cty = (Pic_gm.ClientRectangle.Height / 2)
        Dim u, v As Double, x, y As Double
        Dim w1, h1 As Integer

        ' Val reads the leading number of each text, so empty or non-numeric text gives 0.
        u = Val(Txt1.Text)                     '前面
        v = Val(Txt2.Text)                     '側面

        ' Only the horizontal scale is set here: the larger span plus 2 units of margin on each
        ' side fills the client width.
        If u > v Then
            x = u
        Else
            x = v
        End If




        xmin = -2 : xmax = x + 2

        ' h1 is an Integer, so the window width is rounded before dividing; e.g. width 400 with
        ' spans 10 and 6 gives xmin −2, xmax 12, h1 14 and zscl ≈ 28.57.
        w1 = zxmax - zxmin : h1 = xmax - xmin
        zscl = w1 / h1

        x = (xmin + xmax) / 2 : y = (ymin + ymax) / 2
        ' Recentring makes xmin..xmax exactly w1 / zscl wide around the old centre, which changes
        ' the window only for a fractional span; e.g. span 10.3 gives h1 14 and a window from
        ' −1.85 to 12.15.
        xmin = x - w1 / zscl / 2 : xmax = x + w1 / zscl / 2

    End Sub
    '
    Private Sub Draw_TK_H_Data(
                            ByVal n As Integer,
                            ByVal Pic_bm As Graphics,
                            ByVal Grid As AEC_GRID,
                            ByVal Txt1 As TextBox,
                            ByVal Txt2 As TextBox,
                            ByVal Cmb As ComboBox
                              )

        ' These local fonts hide the module fonts of the same names and are disposed on every exit
        ' path.
        Dim obFnt1 = New Font("ＭＳ Ｐゴシック", 14)
        Dim obFnt2 = New Font("ＭＳ Ｐゴシック", 12)
        Dim obFnt3 = New Font("ＭＳ Ｐゴシック", 9)
        Dim Ln, i, j As Integer
        Dim v(), w() As Double
        Dim px, py, qx, qy As Single
        Dim xx1, xx2, yy1, yy2, u, v1, w1 As Double

        Pic_bm.Clear(Color.Black)
        '------------------
        w1 = Val(Txt1.Text)
        v1 = Val(Txt2.Text)

        ' Only the black background remains unless both spans are positive: the first check exits
        ' when both are zero, the second when either is not positive.
        If w1 = 0 And v1 = 0 Then
            obFnt1.Dispose() : obFnt2.Dispose() : obFnt3.Dispose()
            Exit Sub
        End If

        If w1 > v1 Then
            u = w1
        Else
            u = v1
        End If

        If w1 <= 0 Or v1 <= 0 Then
            obFnt1.Dispose() : obFnt2.Dispose() : obFnt3.Dispose()
            Exit Sub
        End If

        i = Cmb.SelectedIndex
        If i = 0 Then
            Moji = "移動荷重－前面" : Longes = Len(Moji)
            Pic_bm.DrawString(Moji, obFnt1, Brushes.White, 10, 10)
            Moji = "全幅" : yy1 = w1
        Else
            Moji = "移動荷重－側面" : Longes = Len(Moji)
            Pic_bm.DrawString(Moji, obFnt1, Brushes.White, 10, 10)
            Moji = "全長" : yy1 = v1
        End If

        ' xx2 = (u − yy1) / 2 centres the selected span inside the larger one; e.g. front 10 and
        ' side 6 with the side selected give xx2 = 2, so the side dimension runs from 2 to 8 and
        ' every load position shifts by 2.
        xx1 = yy1 / 2 : xx2 = u / 2 - xx1

        ' Ln counts grid rows from the top until the first row whose first cell is empty, so rows
        ' after a blank row are ignored.
        Ln = 0
        For i = 0 To Grid.RowCount - 1
            If Grid.Rows(i).Cells(0).Value = "" Then Exit For
            Ln += 1
        Next i

        ' v and w are 1-based, element 0 is never written: v holds each row's position from column
        ' 0 and w the value in column 1.
        ReDim v(Ln), w(Ln)
        For i = 0 To Ln - 1
            v(i + 1) = Val(Grid.Rows(i).Cells(0).Value)
            w(i + 1) = Val(Grid.Rows(i).Cells(1).Value)
        Next i
        '
        xx1 = 0 + xx2 : yy2 = yy1 + xx2
        '---------------- 表示
        px = (xx1 - xmin) * zscl : py = (yy2 - xmin) * zscl
        ' px and py here are the pixel x of the span's start and end (py is an x coordinate), and
        ' the base line sits 63 pixels above the centre.
        Pic_bm.DrawLine(Pens.White, px, Cty - 63, py, Cty - 63)

        ' qx and qy both carry the base line's y: ticks run from 10 to 30 pixels above it, and the
        ' dimension line with its four arrowhead strokes sits 25 above it.
        qx = Cty - 63 : qy = qx
        Pic_bm.DrawLine(Pens.White, px, qx - 10, px, qx - 30)
        Pic_bm.DrawLine(Pens.White, py, qy - 10, py, qy - 30)
        Pic_bm.DrawLine(Pens.White, px, qx - 25, py, qy - 25)
        Pic_bm.DrawLine(Pens.White, px, qx - 25, px + ay, qx - 25 + ax)
        Pic_bm.DrawLine(Pens.White, px, qx - 25, px + ay, qx - 25 - ax)
        Pic_bm.DrawLine(Pens.White, py, qy - 25, py - ay, qy - 25 + ax)
        Pic_bm.DrawLine(Pens.White, py, qy - 25, py - ay, qy - 25 - ax)
        ' The label moves left 9 pixels per character from the midpoint, e.g. 18 pixels for a
        ' two-character label, and sits 18 pixels above the dimension line.
        Longes = Len(Moji) : Pic_bm.DrawString(Moji, obFnt2, Brushes.White, (px + py) / 2 - Longes * 9, qx - 25 - 18)


        For i = 1 To Ln
            ' Each load line is offset by xx2 so positions count from the start of the selected
            ' span; it runs from 63 pixels above to 117 below the centre with arrowhead strokes at
            ' its lower end.
            px = (v(i) + xx2 - xmin) * zscl
            qx = Cty - 63 : py = px : qy = Cty + 117
            Pic_bm.DrawLine(Pens.Cyan, px, qx, py, qy)
            Pic_bm.DrawLine(Pens.Cyan, py, qy, py + ax, qy - ay)
            Pic_bm.DrawLine(Pens.Cyan, py, qy, py - ax, qy - ay)
        Next i
        '-------------------- 作用位置
        If n <> 0 Then
            ' qRet chooses the highlight for row qGyo, which must be an existing grid row: 0 draws
            ' a dimension from the span start to that row's position, 1 redraws the row's load
            ' line in light green, and any other value draws nothing.
            Select Case qRet
                Case 0
                    ' xx2 is overwritten with the absolute end, position plus offset; e.g. offset
                    ' 2 and position 3 give a dimension from 2 to 5, drawn 63 pixels below the
                    ' centre.
                    xx1 = xx2 : xx2 = Val(Grid.Rows(qGyo).Cells(qRet).Value) + xx2
                    px = (xx1 - xmin) * zscl : py = (xx2 - xmin) * zscl
                    qx = Cty + 63 : qy = qx
                    Pic_bm.DrawLine(Pens.LightGreen, px, qx + 3, px, qx - 3)
                    Pic_bm.DrawLine(Pens.LightGreen, px, qx, py, qy)
                    Pic_bm.DrawLine(Pens.LightGreen, px, qx, px + ay, qx + ax)
                    Pic_bm.DrawLine(Pens.LightGreen, px, qx, px + ay, qx - ax)
                    Pic_bm.DrawLine(Pens.LightGreen, py, qy, py - ay, qy + ax)
                    Pic_bm.DrawLine(Pens.LightGreen, py, qy, py - ay, qy - ax)

                    Moji = "作用位置"
                    Longes = Len(Moji) : Pic_bm.DrawString(Moji, obFnt3, Brushes.LightGreen, (px + py) / 2 - Longes * 9, qx - 3 - 12)

                Case 1
                    ' This case reads column 0, the position, so the green line lands on the same
                    ' x as the cyan load line it covers.
                    px = (Val(Grid.Rows(qGyo).Cells(0).Value) + xx2 - xmin) * zscl
                    qx = Cty - 63 : py = px : qy = Cty + 117
                    Pic_bm.DrawLine(Pens.LightGreen, px, qx, py, qy)
                    Pic_bm.DrawLine(Pens.LightGreen, py, qy, py + ax, qy - ay)
                    Pic_bm.DrawLine(Pens.LightGreen, py, qy, py - ax, qy - ay)

                    Moji = "作用荷重"
                    Pic_bm.DrawString(Moji, obFnt3, Brushes.LightGreen, px + 3, (qx + qy) / 2 - 6)

            End Select
        End If
        obFnt1.Dispose() : obFnt2.Dispose() : obFnt3.Dispose()

    End Sub

    '============================================================================
    '''   <summary>
    '''    人数図の表示
    '''   </summary>
    Sub Draw_TK_P(
                    ByVal n As Integer,
                    ByVal Index As Integer,
                    ByVal Pic_bm As Graphics,
                    ByVal Pic_gm As PictureBox,
                    ByVal Grid As AEC_GRID,
                    ByVal Txt1 As TextBox,
                    ByVal Txt2 As TextBox
                    )

        ' Index 0 takes the span from Txt1 and any other value from Txt2, in both the scale step
        ' and the drawing step.
        Call Draw_TK_P_Scal(Pic_gm, Txt1, Txt2, Index)
        Call Draw_TK_P_Data(Pic_bm, Grid, Txt1, Txt2, n, Index)
        '        再描画
        Pic_gm.Invalidate()

    End Sub



    '
    Private Sub Draw_TK_P_Scal(
                            ByVal Pic_gm As PictureBox,
                            ByVal Txt1 As TextBox,
                            ByVal Txt2 As TextBox,
                            ByVal Index As Integer
                            )


        zxmin = Pic_gm.ClientRectangle.Left
        zxmax = Pic_gm.ClientRectangle.Width
        zymin = Pic_gm.ClientRectangle.Top
        zymax = Pic_gm.ClientRectangle.Height
        '        クライアント領域の中心を求める
        Ctx = (Pic_gm.ClientRectangle.Width / 2)
        Cty = (Pic_gm.ClientRectangle.Height / 2)
        Dim t As Double, x, y As Double
        Dim w1, h1, w2, h2 As Integer

        If Index = 0 Then
            t = Val(Txt1.Text)             '版数
        Else
            t = Val(Txt2.Text)             '版数
        End If

        x = t
        ' A 2-unit margin on each side horizontally and a −1..1 band vertically; the smaller of
        ' the two axis scales is then kept so both fit.
        xmin = -2 : xmax = x + 2
        ymin = -1 : ymax = 1

        w1 = zxmax - zxmin : h1 = xmax - xmin
        w2 = zymax - zymin : h2 = ymax - ymin
        zscl = w1 / h1 : y = w2 / h2
        ' E.g. a 400 × 300 client with span 10 gives 400 / 14 ≈ 28.57 and 300 / 2 = 150, so zscl ≈
        ' 28.57 and the width decides.
        If zscl < y Then
            zscl = zscl
        Else
            zscl = y
        End If
        x = (xmin + xmax) / 2 : y = (ymin + ymax) / 2
        ' Recentring widens the looser axis to fill the client: in that example y becomes
        ' −5.25..5.25, so world y = 0 maps to pixel 150, the vertical centre.
        xmin = x - w1 / zscl / 2 : xmax = x + w1 / zscl / 2
        ymin = y - w2 / zscl / 2 : ymax = y + w2 / zscl / 2

    End Sub
    '
    Private Sub Draw_TK_P_Data(
                            ByVal Pic_bm As Graphics,
                            ByVal Grid As AEC_GRID,
                            ByVal Txt1 As TextBox,
                            ByVal Txt2 As TextBox,
                            ByVal n As Integer,
                            ByVal Index As Integer
                              )

        Dim obFnt1 = New Font("ＭＳ Ｐゴシック", 14)
        Dim obFnt2 = New Font("ＭＳ Ｐゴシック", 12)
        Dim obFnt3 = New Font("ＭＳ Ｐゴシック", 9)
        Dim Ln, i, j As Integer
        Dim v(), w() As Double
        Dim px, py, qx, qy As Single
        Dim xx1, xx2, yy1, yy2, t As Double

        Pic_bm.Clear(Color.Black)

        If Index = 0 Then
            Moji = "全幅" : t = Val(Txt1.Text)
        Else
            Moji = "全長" : t = Val(Txt2.Text)
        End If

        ' A non-positive span exits with only the black background, after the local fonts are
        ' disposed.
        If t <= 0 Then obFnt1.Dispose() : obFnt2.Dispose() : obFnt3.Dispose() : Exit Sub

        xx1 = 0 : yy1 = 0
        xx2 = t : yy2 = 0
        '---------------- 表示
        px = (xx1 - xmin) * zscl : py = (ymax - yy1) * zscl
        qx = (xx2 - xmin) * zscl : qy = (ymax - yy2) * zscl
        Pic_bm.DrawLine(Pens.White, px, py, qx, qy)
        Pic_bm.DrawLine(Pens.White, px, py - 10, px, py - 30)
        Pic_bm.DrawLine(Pens.White, qx, qy - 10, qx, qy - 30)
        Pic_bm.DrawLine(Pens.White, px, py - 25, qx, qy - 25)
        Pic_bm.DrawLine(Pens.White, px, py - 25, px + ay, py - 25 + ax)
        Pic_bm.DrawLine(Pens.White, px, py - 25, px + ay, py - 25 - ax)
        Pic_bm.DrawLine(Pens.White, qx, qy - 25, qx - ay, qy - 25 + ax)
        Pic_bm.DrawLine(Pens.White, qx, qy - 25, qx - ay, qy - 25 - ax)
        Longes = Len(Moji) : Pic_bm.DrawString(Moji, obFnt2, Brushes.White, (px + qx) / 2 - Longes * 9, py - 25 - 18)


        Select Case Index
            Case 0
                Moji = "移動荷重－前面"
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, obFnt1, Brushes.White, 10, 10)
                t = Val(Txt1.Text)             '@ 全幅

                ' Front view: positions from column 0 are used without offset and drawn as white
                ' lines from the base line to 100 pixels below it.
                Ln = 0
                For i = 0 To Grid.RowCount - 1
                    If Grid.Rows(i).Cells(0).Value = "" Then Exit For
                    Ln += 1
                Next i

                ReDim v(Ln), w(Ln)
                For i = 0 To Ln - 1
                    v(i + 1) = Val(Grid.Rows(i).Cells(0).Value)
                Next i

                For i = 1 To Ln
                    px = (v(i) - xmin) * zscl : qy = py + 100
                    Pic_bm.DrawLine(Pens.White, px, py, px, qy)
                    Pic_bm.DrawLine(Pens.White, px, py, px, qy)
                Next i


            Case 1
                Moji = "移動荷重－側面"
                Longes = Len(Moji)
                Pic_bm.DrawString(Moji, obFnt1, Brushes.White, 10, 10)
                t = Val(Txt2.Text)             '@ 全長

                Ln = 0
                For i = 0 To Grid.RowCount - 1
                    If Grid.Rows(i).Cells(0).Value = "" Then Exit For
                    Ln += 1
                Next i

                ReDim v(Ln), w(Ln)
                For i = 0 To Ln - 1
                    v(i + 1) = Val(Grid.Rows(i).Cells(0).Value)
                    w(i + 1) = Val(Grid.Rows(i).Cells(1).Value)
                Next i


                xx1 = 0 : yy1 = 0
                xx2 = t : yy2 = 0

                px = (xx1 - xmin) * zscl : py = (ymax - yy1) * zscl
                qx = (xx2 - xmin) * zscl : qy = (ymax - yy2) * zscl
                ' Side view: lines run from the base line to 100 pixels below it, with arrowhead
                ' strokes at the lower end.
                qy = qy + 100
                For i = 1 To Ln
                    px = (v(i) - xmin) * zscl : Pic_bm.DrawLine(Pens.Cyan, px, py, px, qy)
                    Pic_bm.DrawLine(Pens.Cyan, px, qy, px + ax, qy - ay)
                    Pic_bm.DrawLine(Pens.Cyan, px, qy, px - ax, qy - ay)
                Next i

        End Select
        '-------------------- 作用位置
        If n <> 0 Then
            ' Index 0 highlights only qRet 0, a dimension from 0 to row qGyo's position; qRet 1 is
            ' matched there but draws nothing.
            Select Case Index
                Case 0
                    Select Case qRet
                        Case 1
                        Case 0
                            xx1 = 0 : xx2 = Val(Grid.Rows(qGyo).Cells(0).Value)
                            px = (xx1 - xmin) * zscl : qx = (xx2 - xmin) * zscl
                            ' The highlight sits halfway between py and qy; in the front view only
                            ' the load loop sets qy to py + 100, so with rows it lies 50 pixels
                            ' below the base line and with none it lies on the base line.
                            py = (py + qy) / 2 : qy = py
                            Pic_bm.DrawLine(Pens.LightGreen, px, py + 3, px, py - 3)
                            Pic_bm.DrawLine(Pens.LightGreen, px, py, qx, qy)
                            Pic_bm.DrawLine(Pens.LightGreen, px, py, px + ay, py + ax)
                            Pic_bm.DrawLine(Pens.LightGreen, px, py, px + ay, py - ax)
                            Pic_bm.DrawLine(Pens.LightGreen, qx, qy, qx - ay, qy + ax)
                            Pic_bm.DrawLine(Pens.LightGreen, qx, qy, qx - ay, qy - ax)

                            Moji = "作用位置"
                            Longes = Len(Moji) : Pic_bm.DrawString(Moji, obFnt3, Brushes.LightGreen, (px + qx) / 2 - Longes * 9, py - 3 - 12)
                    End Select

                Case 1
                    Select Case qRet
                        Case 0
                            ' Cells(qRet) is column 0 here because this case has qRet = 0.
                            xx1 = 0 : xx2 = Val(Grid.Rows(qGyo).Cells(qRet).Value)
                            px = (xx1 - xmin) * zscl : qx = (xx2 - xmin) * zscl
                            py = (py + qy) / 2 : qy = py
                            Pic_bm.DrawLine(Pens.LightGreen, px, py + 3, px, py - 3)
                            Pic_bm.DrawLine(Pens.LightGreen, px, py, qx, qy)
                            Pic_bm.DrawLine(Pens.LightGreen, px, py, px + ay, py + ax)
                            Pic_bm.DrawLine(Pens.LightGreen, px, py, px + ay, py - ax)
                            Pic_bm.DrawLine(Pens.LightGreen, qx, qy, qx - ay, qy + ax)
                            Pic_bm.DrawLine(Pens.LightGreen, qx, qy, qx - ay, qy - ax)

                            Moji = "作用位置"
                            Longes = Len(Moji) : Pic_bm.DrawString(Moji, obFnt3, Brushes.LightGreen, (px + qx) / 2 - Longes * 9, py - 3 - 12)


                        Case 1
                            ' The green line covers the row's cyan line from py, the base line, to
                            ' qy, 100 pixels below, with arrowhead strokes at the bottom.
                            px = (Val(Grid.Rows(qGyo).Cells(0).Value) - xmin) * zscl
                            qx = px
                            Pic_bm.DrawLine(Pens.LightGreen, px, py, qx, qy)
                            Pic_bm.DrawLine(Pens.LightGreen, qx, qy, qx + ax, qy - ay)
                            Pic_bm.DrawLine(Pens.LightGreen, qx, qy, qx - ax, qy - ay)

                            Moji = "作用荷重"
                            Pic_bm.DrawString(Moji, obFnt3, Brushes.LightGreen, px + 3, (py + qy) / 2 - 6)

                    End Select

            End Select
        End If

        obFnt1.Dispose() : obFnt2.Dispose() : obFnt3.Dispose()

    End Sub

End Module 'Draw_TK

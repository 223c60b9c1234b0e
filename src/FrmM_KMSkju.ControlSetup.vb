' Lays out and transfers the data for a form tab of load-combination tick grids. It uses four
' GridofCombi grids indexed by (Index, p) and two GridofCmbY grids, and each cell shows one of the
' GcImg images for ticked or unticked. Set_Control_KMS must run first, because it fills the
' control arrays (GcImg, GridofCombi, Lbl_gm09, Pnl_gm09, Txt_gm09, GridofCmbY) that every other
' method indexes, and it sizes each grid. SetTabData_KMS then copies Blgdata into the tab, hides
' grid columns according to Index, p and Blgdata.Kihon.UkehariPos, and lines up the header labels
' over the visible columns. GetTabData_KMS writes the ticks back into Blgdata as 0 or 1, and the
' button handlers open help or clear one grid row.
Partial Public Class FrmM_KMSkju
    Inherits Form

    ''' <summary>
    ''' Wires the designer controls into indexed arrays and sizes the grids. A nonzero sw also
    ''' applies Grid_On_BkColor as each grid's AEC_CellColorCheckOn; when the argument is omitted it
    ''' stays Color.Empty, the value of a Nothing Color.
    ''' </summary>
    Public Sub Set_Control_KMS(ByVal sw As Integer, Optional ByVal Grid_On_BkColor As Color = Nothing)
        Dim i, j As Integer

        ImgLst = ImageList1
        ' Slot 0 is the image for False and slot 1 the image for True. Slot 2, used for a disabled
        ' cell, reuses image 0.
        ReDim GcImg(2)
        GcImg(0) = ImgLst.Images(0)
        GcImg(1) = ImgLst.Images(1)
        GcImg(2) = ImgLst.Images(0)

        ' Other methods index GridofCombi(i, j) as (Index, p). The row order here must match
        ' Lbl_gm09 and Pnl_gm09, whose row for that grid is Index * 2 + p: (0,0)→0, (0,1)→1,
        ' (1,0)→2, (1,1)→3.
        ReDim GridofCombi(1, 1)
        i = 0 : j = 0
        GridofCombi(i, j) = GridofCombi00 : j = j + 1 : GridofCombi(i, j) = GridofCombi01
        i = i + 1 : j = 0
        GridofCombi(i, j) = GridofCombi10 : j = j + 1 : GridofCombi(i, j) = GridofCombi11
        ' Each label row holds 19 labels in slots 0 to 18. Slot 19 stays Nothing, and
        ' Set_Grid_Combi_Hr_Pnl never reads it.
        ReDim Lbl_gm09(3, 19)
        ReDim Pnl_gm09(3)
        i = 0 : j = 0
        Lbl_gm09(i, j) = Lbl_gm0900 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0901
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0902 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0903
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0904 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0905
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0906 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0907
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0908 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0909
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0910 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0911
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0912 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0913
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0914 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0915
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0916 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0917
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0918
        Pnl_gm09(i) = Pnl_gm0919
        i = i + 1 : j = 0
        Lbl_gm09(i, j) = Lbl_gm0920 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0921
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0922 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0923
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0924 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0925
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0926 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0927
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0928 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0929
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0930 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0931
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0932 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0933
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0934 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0935
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0936 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0937
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0938
        Pnl_gm09(i) = Pnl_gm0939
        i = i + 1 : j = 0
        Lbl_gm09(i, j) = Lbl_gm0940 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0941
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0942 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0943
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0944 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0945
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0946 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0947
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0948 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0949
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0950 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0951
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0952 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0953
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0954 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0955
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0956 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0957
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0958
        Pnl_gm09(i) = Pnl_gm0959
        i = i + 1 : j = 0
        Lbl_gm09(i, j) = Lbl_gm0960 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0961
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0962 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0963
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0964 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0965
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0966 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0967
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0968 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0969
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0970 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0971
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0972 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0973
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0974 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0975
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0976 : j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0977
        j = j + 1 : Lbl_gm09(i, j) = Lbl_gm0978
        Pnl_gm09(i) = Pnl_gm0979

        For i = 0 To 1
            For j = 0 To 1
                ' The Integer sw tests as True for any nonzero value.
                If sw Then
                    GridofCombi(i, j).AEC_CellColorCheckOn = Grid_On_BkColor
                End If
                Set_Grid_Combi_Hr(GridofCombi(i, j), i, j)
            Next
        Next

        ' Eight text boxes, which SetTabData_KMS reads as Txt_gm09(i * 4 + j) for i 0..1 and j
        ' 0..3.
        ReDim Txt_gm09(7)
        i = 0 : Txt_gm09(i) = Txt_gm0900
        i = i + 1 : Txt_gm09(i) = Txt_gm0901
        i = i + 1 : Txt_gm09(i) = Txt_gm0902
        i = i + 1 : Txt_gm09(i) = Txt_gm0903
        i = i + 1 : Txt_gm09(i) = Txt_gm0904
        i = i + 1 : Txt_gm09(i) = Txt_gm0905
        i = i + 1 : Txt_gm09(i) = Txt_gm0906
        i = i + 1 : Txt_gm09(i) = Txt_gm0907
        i = i + 1

        ReDim GridofCmbY(1)
        GridofCmbY(0) = GridofCmby0
        GridofCmbY(1) = GridofCmby1
        For i = 0 To 1
            If sw Then
                GridofCmbY(i).AEC_CellColorCheckOn = Grid_On_BkColor
            End If
            Set_Grid_CmbYK(GridofCmbY(i))
        Next

    End Sub
    ''' <summary>
    ''' Fills the tab from Blgdata. It requires Set_Control_KMS to have filled the control arrays
    ''' first, or the array lookups fail.
    ''' </summary>
    Public Sub SetTabData_KMS()

        ' S_Sekkei 0 gives the group boxes the ultimate and serviceability limit state captions.
        ' Any other value gives the safety (section failure) and serviceability captions.
        If Blgdata.Kihon.S_Sekkei = 0 Then
            Gpb_gm0900.Text = "終局限界状態"
            Gpb_gm0901.Text = "使用限界状態"
            Gpb_gm0903.Text = "終局限界状態"
            Gpb_gm0904.Text = "使用限界状態"
            Gpb_gm0906.Text = "終局限界状態"
            Gpb_gm0907.Text = "使用限界状態"
        Else
            Gpb_gm0900.Text = "安全性(断面破壊)"
            Gpb_gm0901.Text = "使用性"
            Gpb_gm0903.Text = "安全性(断面破壊)"
            Gpb_gm0904.Text = "使用性"
            Gpb_gm0906.Text = "安全性(断面破壊)"
            Gpb_gm0907.Text = "使用性"
        End If

        Dim i, j As Integer

        For i = 0 To 1
            For j = 0 To 1
                ' Column visibility is set here for each grid, and Get_Grid_Combi_Hr_Data later
                ' relies on it to store hidden columns as 0.
                Set_Grid_Combi_Hr_Pnl(GridofCombi(i, j), i, j)
                Set_Grid_Combi_Hr_Data(GridofCombi(i, j), i, j)
            Next
            Set_Grid_CmbYK_Data(GridofCmbY(i), i)
        Next i

        For i = 0 To 1
            For j = 0 To 3
                ' Flattens KT_Name(i, j) row by row, so KT_Name(1, 2) goes to Txt_gm09(6). The
                ' boxes are disabled, so the names are display-only on this tab.
                Txt_gm09(i * 4 + j).Text = Blgdata.GPw.KT_Name(i, j)
                Txt_gm09(i * 4 + j).Enabled = False
            Next j
        Next i

    End Sub
    ''' <summary>
    ''' Reverse of SetTabData_KMS: reads all four combination grids and both GridofCmbY grids back
    ''' into Blgdata.
    ''' </summary>
    Public Sub GetTabData_KMS()
        Dim i, j As Integer

        For i = 0 To 1
            For j = 0 To 1
                Get_Grid_Combi_Hr_Data(GridofCombi(i, j), i, j)
            Next
            Get_Grid_CmbYK_Data(GridofCmbY(i), i)
        Next
    End Sub
    ''' <summary>
    ''' Sets up a GridofCmbY grid with 3 rows of 21 pixels and 49-pixel columns, sized to fit its
    ''' cells exactly. The height is 1 + 3 * 21 = 64, and with four columns the width is 1 + 4 * 49
    ''' = 197. The help text for choosing the cross-beam load combination shows in
    ''' ToolStripStatusLabel1.
    ''' </summary>
    Private Sub Set_Grid_CmbYK(ByVal Grid As AEC_GRID)

        Grid.Set_GridofRowCount_ImgAll(4, GcImg(0))
        Grid.RowCount = 3
        Grid.RowHeadersVisible = False
        Grid.ColumnHeadersVisible = False
        Grid.BorderStyle = BorderStyle.None
        Grid.RowHeadersWidth = 72
        Dim i As Integer
        Dim w As Single = 1
        Dim h As Single = 1
        For i = 0 To Grid.ColumnCount - 1
            Grid.Img_Val_False(i) = GcImg(0)
            Grid.Img_Val_True(i) = GcImg(1)
            Grid.Img_Enb_False(i) = GcImg(2)
        Next

        Grid.StandardTab = True

        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
            h = h + Grid.Rows(i).Height
        Next i
        For i = 0 To Grid.ColumnCount - 1
            Grid.Columns(i).Width = 49
            Grid.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            w = w + Grid.Columns(i).Width
            Grid.AEC_HelpMsgTxt(i, 0) = "横桁での荷重の組み合わせを選択します"
        Next i
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True
        Grid.Width = CInt(w)
        Grid.Height = CInt(h)

        Grid.AEC_SelectCellColor_Flg = True

    End Sub
    ''' <summary>
    ''' Index 0 writes to Blgdata.Cal.KYT.Kke and Index 1 to Kss; any other Index writes nothing.
    ''' Only rows 0..2 and columns 0..3 are read.
    ''' </summary>
    Public Sub Get_Grid_CmbYK_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        Dim i, j As Integer

        ' Commits a cell that is still being edited, so its new tick is the one read.
        Grid.EndEdit()

        Select Case Index
            Case 0
                For i = 0 To 2
                    For j = 0 To 3
                        ' The grid indexer takes (column, row), so Grid(j, i) is stored in Kke(i,
                        ' j) with the row first. Any value other than False counts as ticked and
                        ' is stored as 1.
                        If Grid(j, i).Value = False Then
                            Blgdata.Cal.KYT.Kke(i, j) = 0
                        Else
                            Blgdata.Cal.KYT.Kke(i, j) = 1
                        End If
                    Next j
                Next i
            Case 1
                For i = 0 To 2
                    For j = 0 To 3
                        If Grid(j, i).Value = False Then
                            Blgdata.Cal.KYT.Kss(i, j) = 0
                        Else
                            Blgdata.Cal.KYT.Kss(i, j) = 1
                        End If
                    Next j
                Next i
        End Select

    End Sub
    ''' <summary>
    ''' Index picks the help text (0 for the receiving beam, 1 for the main girder) and p picks the
    ''' row count. p = 0 gives 7 rows and p = 1 gives 6, so the heights are 1 + 7 * 21 = 148 and 1 +
    ''' 6 * 21 = 127.
    ''' </summary>
    Private Sub Set_Grid_Combi_Hr(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal p As Integer)

        Grid.RowHeadersVisible = False
        Grid.ColumnHeadersVisible = False
        Grid.BorderStyle = BorderStyle.None
        Dim i As Integer
        Dim w As Single = 1
        Dim h As Single = 1
        Grid.StandardTab = True
        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect

        Grid.Set_GridofRowCount_ImgAll(16, GcImg(0))
        If p = 0 Then
            Grid.RowCount = 7
        Else
            Grid.RowCount = 6
        End If
        For i = 0 To Grid.ColumnCount - 1
            Grid.Img_Val_False(i) = GcImg(0)
            Grid.Img_Val_True(i) = GcImg(1)
            Grid.Img_Enb_False(i) = GcImg(2)
        Next
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
            h = h + Grid.Rows(i).Height
        Next i
        ' This width sums only the columns visible now. Set_Grid_Combi_Hr_Pnl recomputes it after
        ' it changes column visibility.
        For i = 0 To Grid.Columns.Count - 1
            Grid.Columns(i).Width = 49
            Grid.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            If Grid.Columns(i).Visible Then
                w += Grid.Columns(i).Width
            End If
            Select Case Index
                Case 0
                    Grid.AEC_HelpMsgTxt(i, 0) = "受梁に作用する荷重の組合せを指定します"
                Case 1
                    Grid.AEC_HelpMsgTxt(i, 0) = "主桁に作用する荷重の組合せを指定します"
            End Select
        Next i
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True
        Grid.Width = CInt(w)
        Grid.Height = CInt(h)
        ' Each cell is set twice, first with "True" and then with "1". The cells come in mirrored
        ' pairs, (2,1)/(1,2), (4,5)/(5,4) and (9,10)/(10,9), plus (6,1) alone.
        Grid.Set_CellTVal(2, 1, "True") : Grid.Set_CellTVal(2, 1, "1")
        Grid.Set_CellTVal(1, 2, "True") : Grid.Set_CellTVal(1, 2, "1")
        Grid.Set_CellTVal(6, 1, "True") : Grid.Set_CellTVal(6, 1, "1")
        Grid.Set_CellTVal(4, 5, "True") : Grid.Set_CellTVal(4, 5, "1")
        Grid.Set_CellTVal(5, 4, "True") : Grid.Set_CellTVal(5, 4, "1")
        Grid.Set_CellTVal(9, 10, "True") : Grid.Set_CellTVal(9, 10, "1")
        Grid.Set_CellTVal(10, 9, "True") : Grid.Set_CellTVal(10, 9, "1")

        Grid.AEC_Gyo_CFlg = True
        Grid.AEC_Gyo_Nmax = 6
        Grid.AEC_SelectCellColor_Flg = True
        ' Sets a current cell and then clears its selection, so the grid opens with nothing
        ' highlighted.
        Grid.CurrentCell = Grid(0, 0)
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False
    End Sub
    ''' <summary>
    ''' Shows only the columns that apply to grid (Index, p), places the header labels of row Index
    ''' * 2 + p above them, and moves the panel to the grid's right edge. Column 3 shows only for p
    ''' = 0 and column 11 only for Index = 1. Columns 4 and 5 show for Index 0 when UkehariPos is 0,
    ''' and otherwise for Index 1.
    ''' </summary>
    Private Sub Set_Grid_Combi_Hr_Pnl(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal p As Integer)
        Dim i, k, m As Integer

        ' All 19 labels are hidden first, so labels over columns that are now hidden don't remain
        ' visible from an earlier call.
        For i = 0 To 18
            Lbl_gm09(Index * 2 + p, i).Visible = False
        Next

        If p = 0 Then
            Grid.Columns(3).Visible = True
        Else
            Grid.Columns(3).Visible = False
        End If
        If Index = 0 Then
            Grid.Columns(11).Visible = False
        Else
            Grid.Columns(11).Visible = True
        End If
        If Blgdata.Kihon.UkehariPos = 0 Then
            If Index = 0 Then
                Grid.Columns(4).Visible = True
                Grid.Columns(5).Visible = True
            Else
                Grid.Columns(4).Visible = False
                Grid.Columns(5).Visible = False
            End If
        Else
            If Index = 0 Then
                Grid.Columns(4).Visible = False
                Grid.Columns(5).Visible = False
            Else
                Grid.Columns(4).Visible = True
                Grid.Columns(5).Visible = True
            End If
        End If
        ' k ends up as the summed width of the visible columns left of column i. Example: Index 0,
        ' p 1 and UkehariPos 0 hide column 3, so column 4 starts at 3 * 49 = 147.
        For i = 0 To Grid.ColumnCount - 1
            k = Grid.Left
            k = 0
            For m = 0 To i - 1
                If Grid.Columns(m).Visible Then
                    k = k + Grid.Columns(m).Width
                End If
            Next m
            If Grid.Columns(i).Visible Then
                ' Columns 1, 9 and 12 each carry two labels, so the 16 columns use labels 0 to 18.
                Select Case i
                    Case 0
                        Lbl_gm09(Index * 2 + p, 0).Left = k : Lbl_gm09(Index * 2 + p, 0).Visible = True
                    Case 1
                        Lbl_gm09(Index * 2 + p, 1).Left = k : Lbl_gm09(Index * 2 + p, 1).Visible = True
                        Lbl_gm09(Index * 2 + p, 2).Left = k : Lbl_gm09(Index * 2 + p, 2).Visible = True
                    Case 2
                        Lbl_gm09(Index * 2 + p, 3).Left = k : Lbl_gm09(Index * 2 + p, 3).Visible = True
                    Case 3
                        Lbl_gm09(Index * 2 + p, 4).Left = k : Lbl_gm09(Index * 2 + p, 4).Visible = True
                    Case 4
                        Lbl_gm09(Index * 2 + p, 5).Left = k : Lbl_gm09(Index * 2 + p, 5).Visible = True
                    Case 5
                        Lbl_gm09(Index * 2 + p, 6).Left = k : Lbl_gm09(Index * 2 + p, 6).Visible = True
                    Case 6
                        Lbl_gm09(Index * 2 + p, 7).Left = k : Lbl_gm09(Index * 2 + p, 7).Visible = True
                    Case 7
                        Lbl_gm09(Index * 2 + p, 8).Left = k : Lbl_gm09(Index * 2 + p, 8).Visible = True
                    Case 8
                        Lbl_gm09(Index * 2 + p, 9).Left = k : Lbl_gm09(Index * 2 + p, 9).Visible = True
                    Case 9
                        Lbl_gm09(Index * 2 + p, 10).Left = k : Lbl_gm09(Index * 2 + p, 10).Visible = True
                        Lbl_gm09(Index * 2 + p, 11).Left = k : Lbl_gm09(Index * 2 + p, 11).Visible = True
                    Case 10
                        Lbl_gm09(Index * 2 + p, 12).Left = k : Lbl_gm09(Index * 2 + p, 12).Visible = True
                    Case 11
                        Lbl_gm09(Index * 2 + p, 13).Left = k : Lbl_gm09(Index * 2 + p, 13).Visible = True
                    Case 12
                        Lbl_gm09(Index * 2 + p, 14).Left = k : Lbl_gm09(Index * 2 + p, 14).Visible = True
                        Lbl_gm09(Index * 2 + p, 15).Left = k : Lbl_gm09(Index * 2 + p, 15).Visible = True
                    Case 13
                        Lbl_gm09(Index * 2 + p, 16).Left = k : Lbl_gm09(Index * 2 + p, 16).Visible = True
                    Case 14
                        Lbl_gm09(Index * 2 + p, 17).Left = k : Lbl_gm09(Index * 2 + p, 17).Visible = True
                    Case 15
                        Lbl_gm09(Index * 2 + p, 18).Left = k : Lbl_gm09(Index * 2 + p, 18).Visible = True

                End Select
            End If

        Next i

        ' Resizes the grid to its visible columns. With 16 columns and only column 11 hidden, the
        ' width is 1 + 15 * 49 = 736, and the panel then sits 1 pixel past the grid's right edge.
        k = 1
        For i = 0 To Grid.Columns.Count - 1
            If Grid.Columns(i).Visible Then
                k += Grid.Columns(i).Width
            End If
        Next i
        Grid.Width = k
        k = Grid.Left + Grid.Width + 1
        Pnl_gm09(Index * 2 + p).Left = k

    End Sub
    ''' <summary>
    ''' Stores each cell as 0 or 1 at (row, column) in Blgdata.KpHK(Index), in Kke for p = 0 and in
    ''' Kss for p = 1. Hidden columns are stored as 0 whatever the cell holds, so ticks left in a
    ''' column hidden by Set_Grid_Combi_Hr_Pnl never reach the data.
    ''' </summary>
    Private Sub Get_Grid_Combi_Hr_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal p As Integer)
        Dim i, j As Integer

        Grid.EndEdit()

        ' The rows read follow RowCount: 7 for p = 0 and 6 for p = 1.
        For i = 0 To Grid.RowCount - 1
            For j = 0 To Grid.ColumnCount - 1
                If Grid.Columns(j).Visible Then
                    Select Case p
                        Case 0
                            If Grid(j, i).Value = False Then
                                Blgdata.KpHK(Index).Kke(i, j) = 0
                            Else
                                Blgdata.KpHK(Index).Kke(i, j) = 1
                            End If
                        Case 1
                            If Grid(j, i).Value = False Then
                                Blgdata.KpHK(Index).Kss(i, j) = 0
                            Else
                                Blgdata.KpHK(Index).Kss(i, j) = 1
                            End If
                    End Select
                Else
                    Select Case p
                        Case 0
                            Blgdata.KpHK(Index).Kke(i, j) = 0
                        Case 1
                            Blgdata.KpHK(Index).Kss(i, j) = 0
                    End Select
                End If
            Next j
        Next i

    End Sub
    ''' <summary>
    ''' The button name carries two two-digit numbers. For Bt_Help0901, characters 8-9 give i = 9
    ''' and characters 10-11 give j = 1. The help program Msg_Lst.HlpEXE is then started with
    ''' HlpNm(i, j) as its argument.
    ''' </summary>
    Private Sub Bt_Help0000_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_Help0900.Click, Bt_Help0901.Click, Bt_Help0902.Click
        Dim btn As Button = CType(sender, Button)
        Dim i As Integer = CInt(Val(Mid(btn.Name, 8, 2)))
        Dim j As Integer = CInt(Val(Mid(btn.Name, 10, 2)))
        Process.Start(Msg_Lst.HlpEXE, Msg_Lst.HlpNm(i, j))
    End Sub
    Private Sub Btn_gmH000_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_gmH000.Click, Btn_gmH001.Click, Btn_gmH002.Click, Btn_gmH003.Click, Btn_gmH004.Click, Btn_gmH005.Click, Btn_gmH006.Click, _
        Btn_gmH010.Click, Btn_gmH011.Click, Btn_gmH012.Click, Btn_gmH013.Click, Btn_gmH014.Click, Btn_gmH015.Click, _
        Btn_gmH100.Click, Btn_gmH101.Click, Btn_gmH102.Click, Btn_gmH103.Click, Btn_gmH104.Click, Btn_gmH105.Click, Btn_gmH106.Click, _
        Btn_gmH110.Click, Btn_gmH111.Click, Btn_gmH112.Click, Btn_gmH113.Click, Btn_gmH114.Click, Btn_gmH115.Click
        Dim btn As Button = CType(sender, Button)
        ' "Btn_gmH" is followed by i, p and r: the button clears every tick in row r of
        ' GridofCombi(i, p), and Get_Grid_Combi_Hr_Data then stores that row as 0.
        Dim i As Integer = CInt(Val(Mid(btn.Name, 8, 1)))
        Dim p As Integer = CInt(Val(Mid(btn.Name, 9, 1)))
        Dim r As Integer = CInt(Val(Mid(btn.Name, 10, 1)))
        Dim j As Integer
        ' The handled buttons reach r = 6 for p = 0 and r = 5 for p = 1, matching the 7 and 6 rows
        ' set in Set_Grid_Combi_Hr. Hidden columns are cleared as well.
        For j = 0 To GridofCombi(i, p).ColumnCount - 1
            GridofCombi(i, p)(j, r).Value = False
        Next j
    End Sub
End Class

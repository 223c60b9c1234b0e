''' <summary>
''' Sets up the input controls for entering beam data: two grids for bar count and
''' shear-reinforcement values, and combo boxes for bar sizes, locations and a list of names. Each
''' grid routine fixes its row heights and column widths, then sizes the grid to fit their sums.
''' Each also links the passed status label to the grid and tries to leave cell (0,0) current with
''' nothing selected. The combo routines clear the list, rebuild it from their arguments or shared
''' data, then pick an initial item.
''' </summary>
Module Gaibu_Control
    Sub Set_Grid_TKNum_Hr(ByVal Grid As AEC_GRID, ByRef ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel)
        Dim I As Integer
        Dim W As Single
        Dim H As Single

        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeight = 16
        Grid.RowHeadersWidth = 42
        Grid.ColumnHeadersVisible = False
        Grid.StandardTab = True

        Grid.BorderStyle = BorderStyle.None

        ' W starts at the row-header width and gains each column width below. H starts at 1, so
        ' three rows of 21 give a height of 64, and two columns give a width of 42 + 41 + 54 =
        ' 137.
        W = Grid.RowHeadersWidth + 0
        H = 1.0!
        Grid.StandardTab = True
        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect
        ' Runs before any column is touched, because Columns(0) and Columns(1) are indexed further
        ' down and must exist by then.
        Grid.Set_GridofRowCount_TxtAll(2)
        Grid.Font = moFnt

        Grid.RowCount = 3
        For I = 0 To Grid.RowCount - 1
            Grid.Rows(I).Height = 21
            H += Grid.Rows(I).Height
        Next

        Grid.Columns(0).Width = 41
        Grid.Columns(1).Width = 54
        For I = 0 To Grid.Columns.Count - 1
            W += Grid.Columns(I).Width
            ' Every column gets the same text at row index 0.
            Grid.AEC_HelpMsgTxt(I, 0) = "梁における鉄筋諸元（本数・鉄筋径）を設定します"
        Next
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True

        Grid.TopLeftHeaderCell.Value = "段"
        Grid.Columns(0).HeaderText = "本数"
        Grid.Columns(0).DataPropertyName = "本数"

        Grid.Set_KetaMoji(0, "#0", True)

        Grid.Width = W
        Grid.Height = H
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False

        Grid.AEC_LineMenuFlag = True
        Grid.AEC_LineNoFlag = True
        ' Any exception from moving the current cell is swallowed, so a grid that can't take a
        ' current cell still finishes setup.
        Try
            Grid.CurrentCell = Grid.Item(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception

        End Try
    End Sub

    Sub Set_Grid_Sdn_Hky(ByVal Grid As AEC_GRID, ByRef ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel)
        Dim I As Integer
        Dim W As Single
        Dim H As Single

        Grid.AEC_LineMenuFlag = True
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeight = 20
        Grid.RowHeadersWidth = 104
        Grid.StandardTab = True

        Grid.BorderStyle = BorderStyle.None
        Grid.ColumnHeadersVisible = False

        W = Grid.RowHeadersWidth + 0
        H = 1.0!
        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect
        Grid.Set_GridofRowCount_TxtAll(1)
        Grid.Font = moFnt

        ' Row 2 is hidden but still gets height 21, so it has a proper size if it is shown later.
        ' Only visible rows add to H: 1 + 3 × 21 = 64.
        Grid.RowCount = 4
        Grid.Rows(2).Visible = False
        For I = 0 To Grid.RowCount - 1
            Grid.Rows(I).Height = 21
            If Grid.Rows(I).Visible = True Then H += Grid.Rows(I).Height
        Next
        ' Every column is 55 wide, so W = 104 + 55 × column count, for example 159 for one column.
        For I = 0 To Grid.Columns.Count - 1
            Grid.Columns(I).Width = 55
            W += Grid.Columns(I).Width
            Grid.AEC_HelpMsgTxt(I, 0) = "せん断補強筋に関する諸元を入力します"
        Next
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True

        Grid.Width = W
        Grid.Height = H

        Grid.Rows(0).HeaderCell.Value = "鉄筋径　"
        Grid.Rows(1).HeaderCell.Value = "組数　　"
        Grid.Rows(2).HeaderCell.Value = "角度(度)"
        Grid.Rows(3).HeaderCell.Value = "間隔(mm)"

        Try
            Grid.CurrentCell = Grid.Item(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' When sw is 0, a leading "なし" entry makes 14 items instead of 13 and shifts every bar size up
    ''' one index. P indexes the resulting list.
    ''' </summary>
    Sub Set_Cmb_TKK(ByVal Cmb As ComboBox, ByVal sw As Integer, ByVal P As Integer)
        Cmb.Items.Clear()
        If sw = 0 Then Cmb.Items.Add("なし")
        Cmb.Items.Add("D 6")
        Cmb.Items.Add("D10")
        Cmb.Items.Add("D13")
        Cmb.Items.Add("D16")
        Cmb.Items.Add("D19")
        Cmb.Items.Add("D22")
        Cmb.Items.Add("D25")
        Cmb.Items.Add("D29")
        Cmb.Items.Add("D32")
        Cmb.Items.Add("D35")
        Cmb.Items.Add("D38")
        Cmb.Items.Add("D41")
        Cmb.Items.Add("D51")
        ' An index past the end falls back to the first item. For example, sw = 1 with P = 13
        ' selects item 0, because only 13 items exist.
        If P >= Cmb.Items.Count Then P = 0
        Cmb.Text = Cmb.Items.Item(P)
    End Sub
    Sub Set_Cmb_Hr(ByVal Cmb As ComboBox, ByVal N As Integer, ByVal sw As Integer, ByVal b As Boolean)

        Cmb.Items.Clear()
        Dim I As Integer
        ' When sw is 0, each of the N supports gives a left and a right item, making 2N items in
        ' all.
        If sw = 0 Then
            For I = 0 To N - 1
                Cmb.Items.Add("支点部" & StrTool.ValToStr(I + 1, "#0", 2) & "－左側")
                Cmb.Items.Add("支点部" & StrTool.ValToStr(I + 1, "#0", 2) & "－右側")
            Next
        Else
            For I = 0 To N - 1

                ' The first index gets no left-side items and the last gets no right-side items.
                ' Each interior index gets six, so N = 3 gives 3 + 6 + 3 = 12 items.
                If I <> 0 Then
                    Cmb.Items.Add("連結部" & StrTool.ValToStr(I + 1, "#0", 2) & "－左側C")
                    Cmb.Items.Add("連結部" & StrTool.ValToStr(I + 1, "#0", 2) & "－左側B")
                    Cmb.Items.Add("連結部" & StrTool.ValToStr(I + 1, "#0", 2) & "－左側A")
                End If

                If I <> N - 1 Then
                    Cmb.Items.Add("連結部" & StrTool.ValToStr(I + 1, "#0", 2) & "－右側A")
                    Cmb.Items.Add("連結部" & StrTool.ValToStr(I + 1, "#0", 2) & "－右側B")
                    Cmb.Items.Add("連結部" & StrTool.ValToStr(I + 1, "#0", 2) & "－右側C")
                End If
            Next

        End If

        '幅計算
        If b = True Then
            ' Appends N−1 numbered entries after the location items. For example, N = 3 adds
            ' entries 1 and 2.
            For I = 0 To N - 2
                Cmb.Items.Add("支間部" & StrTool.ValToStr(I + 1, "#0", 3))
            Next
        End If

        Cmb.Text = Cmb.Items.Item(0)
    End Sub

    Sub Set_frmMain_Cmb_gm_Horo()

        'コンボボックスへ入れるフィールド名をセットする。
        FrmM_SelnovoHri.Cmb_gm0300.Items.Clear()

        Dim I As Integer = 0

        ' Lists HoroNumber + HoroCstmNm names in index order from Blgdata.Jobuko.PC.Horo, then
        ' selects the first name.
        For I = 0 To HoroNumber + HoroCstmNm - 1
            FrmM_SelnovoHri.Cmb_gm0300.Items.Add(Blgdata.Jobuko.PC.Horo(I).Name)
        Next I

        FrmM_SelnovoHri.Cmb_gm0300.SelectedIndex = 0
    End Sub

End Module

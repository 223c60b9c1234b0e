' Edits the soil-layer data of each pile, with piles addressed by a row along one direction and a
' row across it, plus three scalar values and two copy switches held in Blgdata. Set_Control_Dos
' wires the control arrays and the grid once. SetTabData_Dos then copies Blgdata and the selected
' pile's layers into the controls, GetTabData_Dos copies them back, and ChkTabData_Dos compares
' the result with the Chk_Blg and CKui snapshots. The selected pile is held in the shared
' KuHNum(3) and KuiNum(3), and the combo handlers save the grid into the old pile before
' switching. Grid edits, copies and the surface button also redraw the position and model views
' when their menu items are checked.
Option Explicit On

Imports System.Windows.Forms

Public Class FrmM_KuiDos

    ''' <summary>
    ''' Three boxes in order: indices 0 and 1 edit Blgdata.Kihon.alf(0) and alf(1), and index 2
    ''' edits Blgdata.Kihon.Bunbo. Set_Control_Dos fills this array, so every method that uses it
    ''' needs that call to have run first.
    ''' </summary>
    Dim Txt_gm05() As TextBox
    ''' <summary>
    ''' The two pile-row selectors. Index 0 lists KuiCount(0) rows along one direction and index 1
    ''' lists KuiCount(1) rows across it; Set_Cmb_gm_Dos rebuilds both.
    ''' </summary>
    Dim Cmb_gm05() As ComboBox

    ''' <summary>
    ''' Copy-switch check boxes, indexed by the last digit of the control name so the CheckedChanged
    ''' handler can find its own slot; each mirrors Blgdata.sw_cpy_Dos at the same index.
    ''' </summary>
    Public Chk_KC50() As CheckBox
    ''' <summary>
    ''' Panels that are enabled only while the check box at the same index is ticked.
    ''' </summary>
    Public Pnl_KC50() As Panel

    ''' <summary>
    ''' Cmb_HH and Cmb_HT refer to the same two combos as Cmb_gm05 and Cmb_DS; the
    ''' first/previous/next/last buttons move their selection.
    ''' </summary>
    Dim Cmb_HH As ComboBox
    Dim Cmb_HT As ComboBox
    ''' <summary>
    ''' The same two combos again, looked up by check-box index to record the selected row in
    ''' Blgdata.Nm_cpy_Dos.
    ''' </summary>
    Dim Cmb_DS() As ComboBox


    ''' <summary>
    ''' Receives the grid's per-column help text, as assigned in Set_Grid_Doso.
    ''' </summary>
    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    Private Sub frmM_KuiDos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Builds the control arrays, right-aligns the three value boxes, lays out the layer grid and
    ''' ticks both copy switches. Ticking runs Chk_gm0100_CheckedChanged only when the box was
    ''' unticked before, and that handler then writes 1 into Blgdata.sw_cpy_Dos. SetTabData_Dos
    ''' later overwrites the boxes from the data.
    ''' </summary>
    Public Sub Set_Control_Dos()
        Dim i As Integer

        ReDim Cmb_gm05(2 - 1)
        ReDim Chk_KC50(2 - 1)
        ReDim Pnl_KC50(2 - 1)
        i = 0
        Cmb_gm05(i) = Cmb_gm0500
        Chk_KC50(i) = Chk_gm0500
        Pnl_KC50(i) = Pnl_gm0500
        i = i + 1
        Cmb_gm05(i) = Cmb_gm0501
        Chk_KC50(i) = Chk_gm0501
        Pnl_KC50(i) = Pnl_gm0501

        ReDim Txt_gm05(3 - 1)
        Txt_gm05(0) = Txt_gm0500
        Txt_gm05(1) = Txt_gm0501
        Txt_gm05(2) = Txt_gm0502

        For i = 0 To Txt_gm05.Length - 1
            Txt_gm05(i).TextAlign = HorizontalAlignment.Right
            Txt_gm05(i).Font = moFnt
        Next
        ' The grid layout must exist before Set_Grid_Doso_Data writes any rows into it.
        Call Set_Grid_Doso(GridofDoso)


        For i = 0 To Chk_KC50.Length - 1
            Chk_KC50(i).Checked = True
        Next


        ReDim Cmb_DS(2 - 1)
        Cmb_DS(0) = Cmb_gm0500
        Cmb_DS(1) = Cmb_gm0501


        Cmb_HH = Cmb_gm0500
        Cmb_HT = Cmb_gm0501

    End Sub
    ''' <summary>
    ''' Copies Blgdata into the controls. For an opened file it counts the piles that already have
    ''' layers. If there are none, FILE_NEW_FLG is raised and both panels are disabled until
    ''' CalculateKuiPos computes surface elevations and enables them again.
    ''' </summary>
    Public Sub SetTabData_Dos()
        Dim i As Integer
        If frmMain.FILE_NEW_FLG = 0 Then
            Dim NkuiNum As Integer = 0
            ' Piles are numbered from 1 in both directions, KuiCount(0) by KuiCount(1). The loops
            ' run to the end even after the first hit, since only a non-zero count matters.
            For i = 1 To Blgdata.Kihon.KuiCount(0)
                For j As Integer = 1 To Blgdata.Kihon.KuiCount(1)
                    If Pile(i).KRow(j).Doso.Np > 0 Then
                        NkuiNum += 1
                    End If
                Next j
            Next i
            If NkuiNum > 0 Then
                Pnl_gm0502.Enabled = True
                Pnl_gm0503.Enabled = True
            Else
                frmMain.FILE_NEW_FLG = 1
                Pnl_gm0502.Enabled = False
                Pnl_gm0503.Enabled = False
            End If
        Else
            Pnl_gm0502.Enabled = False
            Pnl_gm0503.Enabled = False
        End If

        ' Shows the layers of the pile selected by KuHNum(3) and KuiNum(3), as the combo handlers
        ' left them.
        Set_Grid_Doso_Data(GridofDoso)
        For i = 0 To 2 - 1
            ' Values are rounded to one decimal, so 1.26 appears as 1.3 and GetTabData_Dos stores
            ' 1.3 back.
            Txt_gm05(i).Text = Format(Blgdata.Kihon.alf(i), "#0.0")
        Next

        Txt_gm05(2).Text = Format(Blgdata.Kihon.Bunbo, "#0.0")

        ' sw_cpy_Dos acts as a flag: 0 clears the box and any other value ticks it. A change of
        ' state also runs Chk_gm0100_CheckedChanged, which rewrites the same flag and may redraw
        ' views.
        If Blgdata.sw_cpy_Dos(0) = 0 Then
            Chk_KC50(0).Checked = False
        Else
            Chk_KC50(0).Checked = True
        End If
        If Blgdata.sw_cpy_Dos(1) = 0 Then
            Chk_KC50(1).Checked = False
        Else
            Chk_KC50(1).Checked = True
        End If

        ' A stored row index is used only if the rebuilt list still has that entry; otherwise the
        ' first row is used, so index 4 with three entries falls back to 0. Changing the selection
        ' runs the matching SelectedIndexChanged handler, which may save the grid to the previous
        ' pile and then loads the new one.
        If Cmb_gm0500.Items.Count > Blgdata.Nm_cpy_Dos(0) Then
            Cmb_gm0500.SelectedIndex = Blgdata.Nm_cpy_Dos(0)
        Else
            Cmb_gm0500.SelectedIndex = 0
        End If
        If Cmb_gm0501.Items.Count > Blgdata.Nm_cpy_Dos(1) Then
            Cmb_gm0501.SelectedIndex = Blgdata.Nm_cpy_Dos(1)
        Else
            Cmb_gm0501.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Reverses SetTabData_Dos. The grid is saved into the selected pile first. Val turns empty or
    ''' non-numeric text into 0, and each check box becomes 0 or 1.
    ''' </summary>
    Public Sub GetTabData_Dos()
        Dim i As Integer

        Call Get_Grid_Doso_Data(GridofDoso)
        For i = 0 To 2 - 1
            Blgdata.Kihon.alf(i) = Val(Txt_gm05(i).Text)
        Next

        Blgdata.Kihon.Bunbo = Val(Txt_gm05(2).Text)

        If Chk_KC50(0).Checked = False Then
            Blgdata.sw_cpy_Dos(0) = 0
        Else
            Blgdata.sw_cpy_Dos(0) = 1
        End If

        If Chk_KC50(1).Checked = False Then
            Blgdata.sw_cpy_Dos(1) = 0
        Else
            Blgdata.sw_cpy_Dos(1) = 1
        End If


        ' Stores the indices the user left selected; a combo with no selection gives -1.
        Blgdata.Nm_cpy_Dos(0) = Cmb_gm0500.SelectedIndex
        Blgdata.Nm_cpy_Dos(1) = Cmb_gm0501.SelectedIndex

    End Sub
    ''' <summary>
    ''' Returns -1 when any edited value differs from the Chk_Blg and CKui snapshots, and 0 when
    ''' none does. The values compared are the two alf values, Bunbo, both copy switches and, for
    ''' each pile, the layer count and all nine layer fields.
    ''' </summary>
    Public Function ChkTabData_Dos() As Integer
        Dim m As Integer
        Dim ii As Integer
        Dim n As Integer
        Dim chg_flg As Integer

        chg_flg = 0

        If Blgdata.Kihon.Bunbo <> Chk_Blg.Kihon.Bunbo Then chg_flg = -1
        For n = 0 To 2 - 1
            If Blgdata.Kihon.alf(n) <> Chk_Blg.Kihon.alf(n) Then
                chg_flg = -1
            End If
        Next


        ' Layers are compared only when both snapshots have the same pile counts; with different
        ' counts the per-pile check is skipped and the other values alone decide.
        If Blgdata.Kihon.KuiCount(0) = Chk_Blg.Kihon.KuiCount(0) And _
           Blgdata.Kihon.KuiCount(1) = Chk_Blg.Kihon.KuiCount(1) Then
            For m = 1 To Blgdata.Kihon.KuiCount(0)
                For ii = 1 To Blgdata.Kihon.KuiCount(1)
                    ' A differing layer count marks a change without comparing fields. With equal
                    ' counts, layers 1 to Np are compared field by field.
                    If Pile(m).KRow(ii).Doso.Np <> CKui(m).KRow(ii).Doso.Np Then
                        chg_flg = -1
                    Else
                        For n = 1 To Pile(m).KRow(ii).Doso.Np
                            If Pile(m).KRow(ii).Doso.Hyoko(n) _
                              <> CKui(m).KRow(ii).Doso.Hyoko(n) Then
                                chg_flg = -1
                            End If
                            If Pile(m).KRow(ii).Doso.C0(n) _
                              <> CKui(m).KRow(ii).Doso.C0(n) Then
                                chg_flg = -1
                            End If
                            If Pile(m).KRow(ii).Doso.CKjun(n) _
                              <> CKui(m).KRow(ii).Doso.CKjun(n) Then
                                chg_flg = -1
                            End If
                            If Pile(m).KRow(ii).Doso.kz(n) _
                              <> CKui(m).KRow(ii).Doso.kz(n) Then
                                chg_flg = -1
                            End If
                            If Pile(m).KRow(ii).Doso.khCal(n) _
                              <> CKui(m).KRow(ii).Doso.khCal(n) Then
                                chg_flg = -1
                            End If
                            If Pile(m).KRow(ii).Doso.N0(n) _
                              <> CKui(m).KRow(ii).Doso.N0(n) Then
                                chg_flg = -1
                            End If
                            If Pile(m).KRow(ii).Doso.KH(n) _
                              <> CKui(m).KRow(ii).Doso.KH(n) Then
                                chg_flg = -1
                            End If
                            If Pile(m).KRow(ii).Doso.E0(n) _
                              <> CKui(m).KRow(ii).Doso.E0(n) Then
                                chg_flg = -1
                            End If
                            If Pile(m).KRow(ii).Doso.SijiSW(n) _
                              <> CKui(m).KRow(ii).Doso.SijiSW(n) Then
                                chg_flg = -1
                            End If
                            ' Each Exit For leaves one loop level, so the three checks stop the
                            ' layer, row and column loops in turn once a difference is found.
                            If chg_flg = -1 Then Exit For
                        Next
                    End If
                    If chg_flg = -1 Then Exit For
                Next
                If chg_flg = -1 Then Exit For
            Next
        End If
        For n = 0 To 2 - 1
            If Blgdata.sw_cpy_Dos(n) <> Chk_Blg.sw_cpy_Dos(n) Then
                chg_flg = -1
            End If
        Next

        Return chg_flg
    End Function


    ''' <summary>
    ''' Rebuilds both row lists from the pile counts and selects their first entries. The combo and
    ''' copy handlers read characters 9 to 12 of an entry as its row number, so the 8-character
    ''' prefix before the number must keep its length.
    ''' </summary>
    Public Sub Set_Cmb_gm_Dos()
        Dim ss As Integer, jj As Integer

        For jj = 0 To 2 - 1
            Cmb_gm05(jj).Items.Clear()
            If jj = 0 Then
                For ss = 1 To Blgdata.Kihon.KuiCount(0)
                    Cmb_gm05(jj).Items.Add("法線平行方向 杭" & StrTool.ValToStr(ss, "#0", 4) & "列目")
                Next
            Else
                For ss = 1 To Blgdata.Kihon.KuiCount(1)
                    Cmb_gm05(jj).Items.Add("法線直角方向 杭" & StrTool.ValToStr(ss, "#0", 4) & "列目")
                Next
            End If
            ' Setting the index runs the SelectedIndexChanged handler, which loads that pile into
            ' the grid. The remembered text in KuH_Mj(3) or Kui_Mj(3) is then set to the first
            ' entry.
            Cmb_gm05(jj).SelectedIndex = 0
            If jj = 0 Then
                KuH_Mj(3) = Cmb_gm05(jj).Text
            Else
                Kui_Mj(3) = Cmb_gm05(jj).Text
            End If
        Next

        ' A stored copy target beyond the new list is reset to the first row; for example, index 5
        ' with four rows becomes 0.
        If Cmb_gm05(0).Items.Count <= Blgdata.Nm_cpy_Dos(0) Then
            Blgdata.Nm_cpy_Dos(0) = 0
        End If
        If Cmb_gm05(1).Items.Count <= Blgdata.Nm_cpy_Dos(1) Then
            Blgdata.Nm_cpy_Dos(1) = 0
        End If

    End Sub
    ''' <summary>
    ''' Lays out the nine-column layer grid. Column 4 is a ○/× list, column 5 a list of Kh methods 1
    ''' to 6, and the rest are text. It also sets the help text, display formats and a fixed 20-row
    ''' size.
    ''' </summary>
    Private Sub Set_Grid_Doso(ByVal Grid As AEC_GRID)

        Grid.AEC_LineMenuFlag = True
        Grid.Set_GridofRowCount_TxtAll(9)
        Grid.Set_GridofCol_ComboBox(4, "○|×", 0)
        Grid.Set_GridofCol_ComboBox(5, "1|2|3|4|5|6", 0)
        ' These DataPropertyName values are replaced by the Japanese names assigned further down;
        ' only the Name values keep the I_ codes.
        Grid.Columns(0).DataPropertyName = "I_HYOKO"
        Grid.Columns(0).Name = "I_HYOKO"
        Grid.Columns(1).DataPropertyName = "I_NENCO"
        Grid.Columns(1).Name = "I_NENCO"
        Grid.Columns(2).DataPropertyName = "I_NENKZ"
        Grid.Columns(2).Name = "I_NENKZ"
        Grid.Columns(3).DataPropertyName = "I_NENKJ"
        Grid.Columns(3).Name = "I_NENKJ"
        Grid.Columns(4).DataPropertyName = "I_SIJKN"
        Grid.Columns(4).Name = "I_SIJKN"
        Grid.Columns(5).DataPropertyName = "I_KHCAL"
        Grid.Columns(5).Name = "I_KHCAL"
        Grid.Columns(6).DataPropertyName = "I_NDCHI"
        Grid.Columns(6).Name = "I_NDCHI"
        Grid.Columns(7).DataPropertyName = "I_KHDAT"
        Grid.Columns(7).Name = "I_KHDAT"
        Grid.Columns(8).DataPropertyName = "I_EODAT"
        Grid.Columns(8).Name = "I_EODAT"
        Grid.Columns(0).HeaderText = "層上限の標高(m)"
        Grid.Columns(1).HeaderText = "粘着力" & vbCr & "C₀(kN/m²)"
        Grid.Columns(2).HeaderText = "粘着勾配" & vbCr & "k(kN/m³)"
        Grid.Columns(3).HeaderText = "粘着基準" & vbCr & "高 (m)"
        Grid.Columns(4).HeaderText = "周面摩擦"
        Grid.Columns(5).HeaderText = "Kh値の　" & vbCr & "計算方法"
        Grid.Columns(6).HeaderText = "N値(回)"
        Grid.Columns(7).HeaderText = "Kh" & vbCr & "(kN/m³)"
        Grid.Columns(8).HeaderText = "E0" & vbCr & "(kN/m²)"

        'Set Column DataPropertyName
        Grid.Columns(0).DataPropertyName = "層上限標高"
        Grid.Columns(1).DataPropertyName = "粘着力"
        Grid.Columns(2).DataPropertyName = "粘着勾配"
        Grid.Columns(3).DataPropertyName = "粘着基準高"
        Grid.Columns(4).DataPropertyName = "支持地盤"
        Grid.Columns(5).DataPropertyName = "Kh値の計算方法"
        Grid.Columns(6).DataPropertyName = "N値"
        Grid.Columns(7).DataPropertyName = "Kh"
        Grid.Columns(8).DataPropertyName = "E0"
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.StandardTab = True '当グリッドへのタブの設定
        Grid.ColumnHeadersHeight = 40
        ' Every column is 75 wide and the grid size is derived from that: 50 + 9 × 75 = 725 wide
        ' and 40 + 20 × 21 = 460 high. ColumnCount, RowCount and the 21 row height must therefore
        ' change together with these sums.
        For i As Integer = 0 To Grid.ColumnCount - 1
            Grid.Columns(i).Width = 75
            Grid.Columns(i).DefaultCellStyle.Font = moFnt
        Next
        Grid.RowCount = 20
        For i As Integer = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next
        Grid.RowHeadersWidth = 50
        Grid.BorderStyle = BorderStyle.None
        Grid.Width = Grid.RowHeadersWidth + Grid.ColumnCount * 75 + 0
        Grid.Height = Grid.ColumnHeadersHeight + Grid.RowCount * 21 + 0
        Grid.AEC_HelpMsgTxt(0, 0) = "土層の上限の標高を入力します"
        Grid.AEC_HelpMsgTxt(1, 0) = "粘土層の粘着基準線での粘着力（kN/m²）を入力します"
        Grid.AEC_HelpMsgTxt(2, 0) = "粘土層の粘着勾配(kN/m³)を入力します"
        Grid.AEC_HelpMsgTxt(3, 0) = "粘土層の粘着力基準高（m）を入力します"
        Grid.AEC_HelpMsgTxt(4, 0) = "支持力の検討、負の周面摩擦の検討時の周面摩擦の作用を指定します"
        Grid.AEC_HelpMsgTxt(5, 0) = "地盤反力係数の計算方法を指定します"
        Grid.AEC_HelpMsgTxt(6, 0) = "土層のN値を入力します"
        Grid.AEC_HelpMsgTxt(7, 0) = "横方向地盤反力係数（kN/m³）を入力します（Kh値直接入力を指定した場合に使用）"
        Grid.AEC_HelpMsgTxt(8, 0) = "地盤の変形係数（kN/m²）を入力します（E0→Kh値（道路橋示方書）を指定した場合に使用）"
        ' Help texts are indexed by column. They go to this form's ToolStripStatusLabel1, not to
        ' the main form's label used by the text boxes.
        Grid.AEC_HelpMsgCtl = Me.ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True

        ' Three decimals for the elevation and cohesion columns and one for N, Kh and E0, matching
        ' the Format strings in Set_Grid_Doso_Data.
        Grid.Set_KetaMoji(0, "#0.000", True)
        Grid.Set_KetaMoji(1, "#0.000", True)
        Grid.Set_KetaMoji(2, "#0.000", True)
        Grid.Set_KetaMoji(3, "#0.000", True)
        Grid.Set_KetaMoji(6, "#0.0", True)
        Grid.Set_KetaMoji(7, "#0.0", True)
        Grid.Set_KetaMoji(8, "#0.0", True)


        ' Column 7 is registered with method codes 2 to 6, and column 8 with codes 1 to 4 and 6,
        ' each with column 5 as the second argument.
        Grid.Set_CellTVal(7, 5, "2")
        Grid.Set_CellTVal(7, 5, "3")
        Grid.Set_CellTVal(7, 5, "4")
        Grid.Set_CellTVal(7, 5, "5")
        Grid.Set_CellTVal(7, 5, "6")

        Grid.Set_CellTVal(8, 5, "1")
        Grid.Set_CellTVal(8, 5, "2")
        Grid.Set_CellTVal(8, 5, "3")
        Grid.Set_CellTVal(8, 5, "4")
        Grid.Set_CellTVal(8, 5, "6")

        Grid.AEC_LineNoFlag = True
        Grid.AEC_EnterFlg = True

    End Sub
    ''' <summary>
    ''' Fills rows 0 to Np−1 from layers 1 to Np of the selected pile and blanks every row from Np
    ''' to the end. It then resets the selection and tells the grid how many rows hold data. Np must
    ''' not exceed the grid's 20 rows.
    ''' </summary>
    Private Sub Set_Grid_Doso_Data(ByVal Grid As AEC_GRID)
        Dim i As Integer, n As Integer

        For i = 1 To Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.Np
            n = i - 1
            Grid.Rows(n).HeaderCell.Value = Format(i, "") '行ヘッダ部を自動で付ける
            Grid.Rows(n).Cells(0).Value = Format(Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.Hyoko(i), "#0.000")
            Grid.Rows(n).Cells(1).Value = Format(Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.C0(i), "#0.000")
            Grid.Rows(n).Cells(2).Value = Format(Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.kz(i), "#0.000")
            Grid.Rows(n).Cells(3).Value = Format(Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.CKjun(i), "#0.000")
            ' Codes 0, 1 and 2 all show ○, and anything else shows ×. Get_Grid_Doso_Data writes
            ' back only 0 or 3, so a layer stored as 1 or 2 becomes 0 after a save.
            Select Case Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.SijiSW(i)
                Case 0, 1, 2
                    Grid.Rows(n).Cells(4).Value = "○"
                Case Else
                    Grid.Rows(n).Cells(4).Value = "×"
            End Select
            ' A method code of 0 is rewritten to 1 in the pile data itself, not only in the
            ' display.
            If Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.khCal(i) = 0 Then Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.khCal(i) = 1
            Grid.Rows(n).Cells(5).Value = Format(Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.khCal(i), "0")

            Grid.Rows(n).Cells(6).Value = Format(Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.N0(i), "#0.0")
            Grid.Rows(n).Cells(7).Value = Format(Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.KH(i), "#0.0")
            Grid.Rows(n).Cells(8).Value = Format(Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.E0(i), "#0.0")


        Next
        ' Starting at Np clears the first unused row and all rows below it; with Np = 3, rows 3 to
        ' 19 are emptied.
        For i = Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.Np To Grid.RowCount - 1
            Grid.Rows(i).HeaderCell.Value = " "

            For n = 0 To Grid.ColumnCount - 1
                Grid.Rows(i).Cells(n).Value = ""
            Next n
        Next i

        Grid.Set_GridofCellEditData()
        ' After data is displayed in Grid the first Cell should be current and not selected
        Grid.ClearSelection()
        Grid.CurrentCell = Grid(0, 0)
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False
        ' AEC_RowCount and the two Dsp_Grid_Idx values tell the grid which pile it shows and how
        ' many layers that pile has, before error cells are coloured.
        Grid.AEC_RowCount = Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.Np
        Grid.Dsp_Grid_IdxC = KuHNum(3)
        Grid.Dsp_Grid_IdxR = KuiNum(3)
        Grid.HighlightGridErrorBackColor()


    End Sub
    ''' <summary>
    ''' Saves the grid into the selected pile. The layer count is the number of rows, from the top,
    ''' whose elevation cell is non-empty, stopping at the first blank. With rows 0 and 1 filled,
    ''' row 2 blank and row 3 filled, Np = 2 and row 3 is not saved.
    ''' </summary>
    Private Sub Get_Grid_Doso_Data(ByVal Grid As AEC_GRID)
        Dim n As Integer
        Dim Setsu_Mx As Integer

        Setsu_Mx = 0
        ' Code to force validation, this current edited cell, to fire.
        ' Force current cell to lose focus and fire its validation code
        Grid.EndEdit()

        ' A negative selection means no pile is loaded, so nothing is written.
        If KuiNum(3) < 0 OrElse KuHNum(3) < 0 Then
            Exit Sub
        End If
        For i As Integer = 0 To Grid.RowCount - 1
            If Grid.Rows(i).Cells(0).Value <> "" Then
                Setsu_Mx = Setsu_Mx + 1
            Else
                Exit For
            End If
        Next
        ' Np is overwritten with the counted rows, so deleting grid rows shrinks the pile's layer
        ' list. Layers beyond the new Np keep their old values but are no longer counted.
        If Setsu_Mx <> Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.Np Then
            Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.Np = Setsu_Mx
        End If

        For i As Integer = 1 To Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.Np
            n = i - 1
            Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.Hyoko(i) = Val(Grid.Rows(n).Cells(0).Value)
            Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.C0(i) = Val(Grid.Rows(n).Cells(1).Value)
            Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.kz(i) = Val(Grid.Rows(n).Cells(2).Value)
            Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.CKjun(i) = Val(Grid.Rows(n).Cells(3).Value)
            ' Any cell value other than ○, including an empty cell, is stored as 3.
            Select Case Grid.Rows(n).Cells(4).Value
                Case "○"
                    Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.SijiSW(i) = 0
                Case Else
                    Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.SijiSW(i) = 3
            End Select
            ' Val on an empty cell gives 0, which Set_Grid_Doso_Data later shows as method 1.
            Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.khCal(i) = CInt(Val(Grid.Rows(n).Cells(5).Value))
            Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.N0(i) = Val(Grid.Rows(n).Cells(6).Value)
            Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.KH(i) = Val(Grid.Rows(n).Cells(7).Value)
            Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.E0(i) = Val(Grid.Rows(n).Cells(8).Value)
        Next

    End Sub
    ''' <summary>
    ''' Switches the grid to another row along the first direction. The order matters: the grid is
    ''' saved while KuHNum(3) still names the old pile, and only then is the new number parsed and
    ''' the grid reloaded. Swapping these steps would write the old grid into the new pile.
    ''' </summary>
    Private Sub Cmb_gmHoH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_gm0500.SelectedIndexChanged
        Dim ss As Integer
        Dim Cmb As ComboBox
        Dim j As Integer


        Cmb = sender
        j = 3

        Moji = Cmb.Text

        ' There is no save on the first selection, while KuH_Mj(3) is still empty, or when the
        ' text has not changed.
        If Moji <> KuH_Mj(j) And KuH_Mj(j) <> "" And KuHNum(j) >= 1 Then
            If Kui_P(0) >= KuHNum(j) Then
                Call Get_Grid_Doso_Data(GridofDoso)
            End If
        End If

        If Kui_P(0) >= KuHNum(j) Or KuHNum(j) >= 1 Then
            ' Characters 9 to 12 hold the row number written by Set_Cmb_gm_Dos; for the entry of
            ' row 3, Trim of that field gives 3.
            Moji = Mid(Moji, 9, 4)
            Moji = Trim(Moji)
            KuHNum(j) = CInt(Moji)
        Else
            KuHNum(j) = 1
        End If

        ' The grid reloads only once the other index is set, since both indices are needed to
        ' address a pile.
        If KuiNum(j) >= 0 Then
            Call Set_Grid_Doso_Data(GridofDoso)

            KuH_Mj(j) = Cmb.Text

            ' Views are redrawn only when their menu items are checked; when sw_KntPos is off, the
            ' pile-position view is cleared instead.
            If frmMain.MenuItem_Dsp_KuiPos.Checked And Sel_TabC_Index >= 0 Then
                frmMain.frmDsp_Show(True, True)

                If sw_KntPos Then
                    frmBKDsp.Get_KuiPos_Data(Sel_TabC_Index, Sel_TabP_Index)
                Else
                    frmBKDsp.Dsp_Clear()
                End If
            End If
            If frmMain.MenuItem_Dsp_Moshiki.Checked Then
                frmMain.frmDsp_Show(True, True)
                If sw_KntPos Then
                    frmMSK.Get_Sanbashi_Data(Sel_TabC_Index, Sel_TabP_Index)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Works like the handler above, but for the row across the first direction, using KuiNum(3),
    ''' Kui_Mj(3) and Kui_P(1).
    ''' </summary>
    Private Sub Cmb_gmHoT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_gm0501.SelectedIndexChanged
        Dim ss As Integer
        Dim Cmb As ComboBox
        Dim j As Integer


        Cmb = sender
        j = 3
        Moji = Cmb.Text

        If Moji <> Kui_Mj(j) And Kui_Mj(j) <> "" And KuiNum(j) >= 1 Then
            If Kui_P(1) >= KuiNum(j) Then
                Call Get_Grid_Doso_Data(GridofDoso)
            End If
        End If
        If Kui_P(1) >= KuiNum(j) Or KuiNum(j) >= 1 Then
            Moji = Mid(Moji, 9, 4)
            Moji = Trim(Moji)
            KuiNum(j) = CInt(Moji)
        Else
            KuiNum(j) = 1
        End If
        If KuHNum(j) >= 0 Then

            Call Set_Grid_Doso_Data(GridofDoso)

            Kui_Mj(j) = Cmb.Text

            If frmMain.MenuItem_Dsp_KuiPos.Checked And Sel_TabC_Index >= 0 Then
                frmMain.frmDsp_Show(True, True)

                If sw_KntPos Then
                    frmBKDsp.Get_KuiPos_Data(Sel_TabC_Index, Sel_TabP_Index)
                Else
                    frmBKDsp.Dsp_Clear()
                End If
            End If
            If frmMain.MenuItem_Dsp_Moshiki.Checked Then
                frmMain.frmDsp_Show(True, True)
                If sw_KntPos Then
                    frmMSK.Get_Sanbashi_Data(Sel_TabC_Index, Sel_TabP_Index)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' First/previous/next/last buttons for the first row list. The last character of the button
    ''' name picks the action: Btn_gm0502 gives 2, one step forward, clamped to the last entry.
    ''' Setting SelectedIndex runs Cmb_gmHoH_SelectedIndexChanged, which saves and reloads the grid.
    ''' </summary>
    Private Sub Btn_gm0100_Click(sender As Object, e As EventArgs) Handles Btn_gm0500.Click, Btn_gm0501.Click, Btn_gm0502.Click, Btn_gm0503.Click
        Dim Btn As Button

        Dim k As Integer, j As Integer
        Dim ss As Integer, jj As Integer
        Dim i As Integer

        Btn = sender
        k = CInt(Val(Mid(Btn.Name, 8, 2)))
        j = CInt(Val(Mid(Btn.Name, 10, 1)))
        i = Cmb_HH.SelectedIndex

        Select Case j
            Case 0
                i = 0
            Case 1
                i = i - 1
                If i < 0 Then i = 0
            Case 2
                i = i + 1
                If i >= Cmb_HH.Items.Count Then
                    i = Cmb_HH.Items.Count - 1
                End If
            Case 3
                i = Cmb_HH.Items.Count - 1
        End Select
        Cmb_HH.SelectedIndex = i
    End Sub

    ''' <summary>
    ''' The same navigation for the second row list. The digits after "Btn_gm" form a number:
    ''' Btn_gm0512 gives 512, so j = 512 − 510 = 2. Numbers below 140 are treated as 130-based
    ''' instead.
    ''' </summary>
    Private Sub Btn_gm0130_Click(sender As Object, e As EventArgs) Handles Btn_gm0510.Click, Btn_gm0511.Click, Btn_gm0512.Click, Btn_gm0513.Click
        Dim Btn As Button

        Dim nHt As Integer, j As Integer
        Dim ss As Integer, jj As Integer
        Dim i As Integer

        Btn = sender
        nHt = CInt(Val(Mid(Btn.Name, 7)))

        If nHt < 140 Then
            j = nHt - 130
        Else
            j = nHt - 510
        End If

        i = Cmb_HT.SelectedIndex

        Select Case j
            Case 0
                i = 0
            Case 1
                i = i - 1
                If i < 0 Then i = 0
            Case 2
                i = i + 1
                If i >= Cmb_HT.Items.Count Then
                    i = Cmb_HT.Items.Count - 1
                End If
            Case 3
                i = Cmb_HT.Items.Count - 1
        End Select
        Cmb_HT.SelectedIndex = i
    End Sub


    ''' <summary>
    ''' Keeps the panel's enabled state and Blgdata.sw_cpy_Dos in step with the box. The last
    ''' character of the name is the index, so Chk_gm0501 gives 1. When the box is unticked, the row
    ''' currently chosen in the matching combo is also stored in Nm_cpy_Dos.
    ''' </summary>
    Private Sub Chk_gm0100_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0500.CheckedChanged, Chk_gm0501.CheckedChanged
        Dim Chk As CheckBox
        Dim k As Integer, j As Integer

        Chk = sender
        k = CInt(Val(Mid(Chk.Name, 8, 1)))
        j = CInt(Val(Mid(Chk.Name, 10, 1)))

        Pnl_KC50(j).Enabled = Chk_KC50(j).Checked

        If Chk_KC50(j).Checked = False Then
            Blgdata.sw_cpy_Dos(j) = 0
            Blgdata.Nm_cpy_Dos(j) = Cmb_DS(j).SelectedIndex
        Else
            Blgdata.sw_cpy_Dos(j) = 1
        End If

        ' Errors from redrawing the views are caught and ignored, so the flag change stands even
        ' if a redraw fails.
        Try
            If frmMain.MenuItem_Dsp_KuiPos.Checked And Sel_TabC_Index >= 0 Then
                frmMain.frmDsp_Show(True, True)
                If sw_KntPos Then
                    frmBKDsp.Get_KuiPos_Data(Sel_TabC_Index, Sel_TabP_Index)
                Else
                    frmBKDsp.Dsp_Clear()
                End If
            End If
            If frmMain.MenuItem_Dsp_Moshiki.Checked Then
                frmMain.frmDsp_Show(True, True)
                If sw_KntPos Then
                    frmMSK.Get_Sanbashi_Data(Sel_TabC_Index, Sel_TabP_Index)
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Copies layer data after a Yes/No confirmation. Btn_gm0521 gives index 0, which copies each
    ''' KRow(tt) of the group chosen in the first list onto KRow(tt) of every other group.
    ''' Btn_gm0522 gives 1, which copies the displayed KRow onto every other KRow of the same group.
    ''' </summary>
    Private Sub Btn_gmKuiDos_Copy(sender As Object, e As EventArgs) Handles Btn_gm0521.Click, Btn_gm0522.Click

        Dim Btn As Button

        Dim jj As Integer

        Btn = sender
        jj = CInt(Val(Mid(Btn.Name, 10, 1)) - 1)
        Title = "データのコピー"
        If jj = 0 Then
            Msg = "選択している杭列での土層データを" & vbCr &
            "各法線平行方向杭列の土層データにコピーします" & vbCr &
            "よろしいですか？"
        Else
            Msg = "現在表示している土層データを" & vbCr &
            "法線直角方向の杭の土層データにコピーします" & vbCr &
            "よろしいですか？"
        End If

        If AS_MSG_BOX.AS_MSG(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Title, Nothing) = vbYes Then
            Select Case jj
                Case 0  '法線平行方向
                    Dim ss As Integer, tt As Integer

                    ' The number is read again from the combo, so the grid is saved into the pile
                    ' actually shown before that pile serves as the copy source.
                    Moji = Cmb_gm0500.Text
                    Moji = Mid(Moji, 9, 4)
                    Moji = Trim(Moji)
                    KuHNum(3) = CInt(Moji)

                    '現在の杭列の土層データを設定
                    Call Get_Grid_Doso_Data(GridofDoso)

                    ' Nothing is copied when there is only one group along the first direction.
                    If Blgdata.Kihon.KuiCount(0) > 1 And _
                       Blgdata.Kihon.KuiCount(1) >= 1 Then
                        For ss = 1 To Blgdata.Kihon.KuiCount(0)
                            If ss <> KuHNum(3) Then '対象杭以外
                                For tt = 1 To Blgdata.Kihon.KuiCount(1)
                                    Pile(ss).KRow(tt).Copy_Pile_DsoData(Pile(KuHNum(3)).KRow(tt))
                                Next
                            End If
                        Next

                    End If

                Case 1 '法線直角方向

                    Moji = Cmb_gm0500.Text
                    Moji = Mid(Moji, 9, 4)
                    Moji = Trim(Moji)
                    KuHNum(3) = CInt(Moji)
                    Moji = Cmb_gm0501.Text
                    Moji = Mid(Moji, 9, 4)
                    Moji = Trim(Moji)
                    KuiNum(3) = CInt(Moji)

                    '現在の杭列の土層データを設定
                    Call Get_Grid_Doso_Data(GridofDoso)

                    ' The copy runs only with more than one row and at least one layer in the
                    ' source. Np is set explicitly after each Copy_Pile_DsoData call.
                    If Blgdata.Kihon.KuiCount(1) > 1 AndAlso _
                       Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.Np > 0 Then
                        For mm As Integer = 1 To Blgdata.Kihon.KuiCount(1)
                            If mm <> KuiNum(3) Then '対象杭以外
                                Pile(KuHNum(3)).KRow(mm).Copy_Pile_DsoData(Pile(KuHNum(3)).KRow(KuiNum(3)))
                                Pile(KuHNum(3)).KRow(mm).Doso.Np = Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.Np
                            End If
                        Next
                    End If
            End Select
            If frmMain.MenuItem_Dsp_Moshiki.Checked Then
                frmMain.frmDsp_Show(True, True)
                If sw_KntPos Then
                    frmMSK.Get_Sanbashi_Data(Sel_TabC_Index, Sel_TabP_Index)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the top elevation of layer 1 of every pile to the ground point found by
    ''' CalculateKuiPos, and gives piles without layers one layer. Only the top-left grid cell is
    ''' refreshed, so the other cells of the shown pile keep their displayed values until the next
    ''' reload.
    ''' </summary>
    Private Sub Btn_gm0520_Click(sender As Object, e As EventArgs) Handles Btn_gm0520.Click
        Dim m As Integer
        Dim ii As Integer


        For m = 1 To Blgdata.Kihon.KuiCount(0)
            For ii = 1 To Blgdata.Kihon.KuiCount(1)
                Call CalculateKuiPos(m, ii)
                ' Fsk(0) is used; CalculateKuiPos gives Fsk(1) the same point.
                Pile(m).KRow(ii).Doso.Hyoko(1) = Pile(m).KRow(ii).Fsk(0).Y(8)
                If Pile(m).KRow(ii).Doso.Np = 0 Then
                    Pile(m).KRow(ii).Doso.Np = 1
                End If
            Next
        Next

        ' Three decimals, like the grid's own format for this column.
        GridofDoso.Rows(0).Cells(0).Value = Format(Pile(KuHNum(3)).KRow(KuiNum(3)).Doso.Hyoko(1), "##0.000")


        If frmMain.MenuItem_Dsp_Moshiki.Checked Then
            frmMain.frmDsp_Show(True, True)
            If sw_KntPos Then
                frmMSK.Get_Sanbashi_Data(Sel_TabC_Index, Sel_TabP_Index)
            End If
        End If

    End Sub
    ''' <summary>
    ''' For pile m, n, finds where the pile line meets the ground surface and stores that point as
    ''' point 8 of both Fsk(0) and Fsk(1), which receive the same values; point 0 is the pile head.
    ''' The surface is level at F_Suishin before KobaiPos(0), slopes between KobaiPos(0) and
    ''' KobaiPos(1), and is level at the mean of F_Suishin and B_Suishin beyond that.
    ''' </summary>
    Private Sub CalculateKuiPos(ByVal m As Integer, ByVal n As Integer)
        Dim i As Integer
        '
        Dim B_Suishin As Double, F_Suishin As Double
        Dim s_TAN As Double
        '
        Dim SH As Double, SB As Double
        Dim K13 As Double, K21 As Double, K22 As Double, K23 As Double, K24 As Double
        Dim TT As Double
        Dim KobaiPos(1) As Double, KobaiDir As Integer
        Dim Calcsin As Double
        Dim KetCAL As Integer
        '
        Dim Pi As Double = 3.141592653589793
        '
        SH = Blgdata.Kihon.Jobu_Up
        SB = Blgdata.Kihon.Jobu_Dw
        F_Suishin = Blgdata.Kihon.F_Suishin
        B_Suishin = Blgdata.Kihon.B_Suishin
        '
        KobaiPos(0) = Blgdata.Kihon.KobaiPos(0)
        KobaiPos(1) = Blgdata.Kihon.KobaiPos(1)
        ' Calcsin ends up as the run per unit of rise, (KobaiPos(1) − KobaiPos(0)) / (B_Suishin −
        ' F_Suishin), or 0 when either difference is 0. Ends at 10 and 16 with elevations −5 and
        ' −2 give 6 / 3 = 2.
        If (KobaiPos(1) - KobaiPos(0)) <> 0.0 Then
            Calcsin = (B_Suishin - F_Suishin) / (KobaiPos(1) - KobaiPos(0))
        Else
            Calcsin = 0.0
        End If
        If Calcsin <> 0.0 Then
            Calcsin = 1.0 / Calcsin
        End If
        TT = Pile(m).KRow(n).Kui.Keisya
        ' Tangent of the negated inclination Keisya in degrees: the horizontal shift per unit of
        ' height along the pile, which is 0 for a vertical pile.
        s_TAN = Math.Tan(-TT * Pi / 180)
        ' Suishin_HK = 0 places the pile at Y_Pos(n); any other value places it at T_Pos(m).
        If (Blgdata.Kihon.Suishin_HK = 0) Then
            K13 = Y_Pos(n)
        Else
            K13 = T_Pos(m)
        End If

        ' The sign of the slope run decides which side of KobaiPos(0) is the F_Suishin side; with
        ' a negative run the comparisons are mirrored.
        KobaiDir = Math.Sign(KobaiPos(1) - KobaiPos(0))
        For i = 0 To 2 - 1
            Pile(m).KRow(n).Fsk(i).X(0) = K13
            ' The head sits midway between Jobu_Up and Jobu_Dw.
            Pile(m).KRow(n).Fsk(i).Y(0) = (SH + SB) / 2.0
            ' A vertical pile meets the ground at its own X, so only the surface elevation at K13
            ' is needed.
            If (TT = 0.0) Then
                Pile(m).KRow(n).Fsk(i).X(8) = K13
                If (KobaiDir >= 0) Then
                    If (KobaiPos(0) >= K13) Then
                        Pile(m).KRow(n).Fsk(i).Y(8) = F_Suishin
                    ElseIf (KobaiPos(1) <= K13) Then
                        Pile(m).KRow(n).Fsk(i).Y(8) = (F_Suishin + B_Suishin) / 2.0
                    ElseIf (Calcsin <> 0.0) Then
                        ' Between the slope ends the surface changes by half the elevation
                        ' difference over the run. With Calcsin 2 and K13 = 13, (13 − 10) / 2 / 2
                        ' + (−5) = −4.25. At K13 = 16 it reaches −3.5, the mean used past the far
                        ' end.
                        Pile(m).KRow(n).Fsk(i).Y(8) = (K13 - KobaiPos(0)) / Calcsin / 2.0 + F_Suishin
                    Else
                        Pile(m).KRow(n).Fsk(i).Y(8) = F_Suishin
                    End If
                Else
                    If (KobaiPos(0) <= K13) Then
                        Pile(m).KRow(n).Fsk(i).Y(8) = F_Suishin
                    ElseIf (KobaiPos(1) >= K13) Then
                        Pile(m).KRow(n).Fsk(i).Y(8) = (F_Suishin + B_Suishin) / 2.0
                    ElseIf (Calcsin <> 0.0) Then
                        Pile(m).KRow(n).Fsk(i).Y(8) = (K13 - KobaiPos(0)) / Calcsin / 2.0 + F_Suishin
                    Else
                        Pile(m).KRow(n).Fsk(i).Y(8) = F_Suishin
                    End If
                End If
            Else
                ' For an inclined pile, the slope is y = K21·x + K22, passing through
                ' (KobaiPos(0), F_Suishin) with half the rise per run, and the pile is y = K23·x +
                ' K24 through its head. CalTool.CalNode receives both lines and an x range: the
                ' sloped span, or −100 to 100 when Calcsin is 0.
                If Calcsin <> 0.0 Then
                    K21 = 1.0 / (2.0 * Calcsin)
                Else
                    K21 = 0.0
                End If
                K22 = F_Suishin - KobaiPos(0) * K21
                K23 = 1.0 / s_TAN
                K24 = Pile(m).KRow(n).Fsk(i).Y(0) - Pile(m).KRow(n).Fsk(i).X(0) * K23
                If Calcsin <> 0.0 Then
                    KetCAL = CalTool.CalNode(K21, K22, K23, K24, KobaiPos(0), KobaiPos(0) + (B_Suishin - F_Suishin) * Calcsin)
                Else
                    KetCAL = CalTool.CalNode(K21, K22, K23, K24, -100.0, 100.0)
                End If
                ' Without a result of 1, the pile is followed to elevation F_Suishin, at X = X(0)
                ' + (F_Suishin − Y(0))·s_TAN, or to the mean elevation. Each point is used only if
                ' it lies on the matching level part; if neither test passes, point 8 keeps its
                ' earlier value.
                If KetCAL = 1 Then
                    Pile(m).KRow(n).Fsk(i).X(8) = CalTool.NodeX
                    Pile(m).KRow(n).Fsk(i).Y(8) = CalTool.NodeY
                ElseIf (KobaiDir >= 0) Then
                    If (F_Suishin * s_TAN - Pile(m).KRow(n).Fsk(i).Y(0) * s_TAN + Pile(m).KRow(n).Fsk(i).X(0) <= KobaiPos(0)) Then
                        Pile(m).KRow(n).Fsk(i).X(8) = F_Suishin * s_TAN - Pile(m).KRow(n).Fsk(i).Y(0) * s_TAN + Pile(m).KRow(n).Fsk(i).X(0)
                        Pile(m).KRow(n).Fsk(i).Y(8) = F_Suishin
                    ElseIf ((B_Suishin + (F_Suishin - B_Suishin) / 2.0) * s_TAN - Pile(m).KRow(n).Fsk(i).Y(0) * s_TAN + Pile(m).KRow(n).Fsk(i).X(0) >= KobaiPos(0) + (B_Suishin - F_Suishin) * Calcsin) Then
                        Pile(m).KRow(n).Fsk(i).X(8) = (B_Suishin + (F_Suishin - B_Suishin) / 2.0) * s_TAN - Pile(m).KRow(n).Fsk(i).Y(0) * s_TAN + Pile(m).KRow(n).Fsk(i).X(0)
                        Pile(m).KRow(n).Fsk(i).Y(8) = B_Suishin + (F_Suishin - B_Suishin) / 2.0
                    End If
                Else
                    If (F_Suishin * s_TAN - Pile(m).KRow(n).Fsk(i).Y(0) * s_TAN + Pile(m).KRow(n).Fsk(i).X(0) >= KobaiPos(0)) Then
                        Pile(m).KRow(n).Fsk(i).X(8) = F_Suishin * s_TAN - Pile(m).KRow(n).Fsk(i).Y(0) * s_TAN + Pile(m).KRow(n).Fsk(i).X(0)
                        Pile(m).KRow(n).Fsk(i).Y(8) = F_Suishin
                    ElseIf ((B_Suishin + (F_Suishin - B_Suishin) / 2.0) * s_TAN - Pile(m).KRow(n).Fsk(i).Y(0) * s_TAN + Pile(m).KRow(n).Fsk(i).X(0) <= KobaiPos(0) + (B_Suishin - F_Suishin) * Calcsin) Then
                        Pile(m).KRow(n).Fsk(i).X(8) = (B_Suishin + (F_Suishin - B_Suishin) / 2.0) * s_TAN - Pile(m).KRow(n).Fsk(i).Y(0) * s_TAN + Pile(m).KRow(n).Fsk(i).X(0)
                        Pile(m).KRow(n).Fsk(i).Y(8) = B_Suishin + (F_Suishin - B_Suishin) / 2.0
                    End If
                End If
            End If
        Next i
        '
        If frmMain.FILE_NEW_FLG = 1 Then
            Pnl_gm0502.Enabled = True
            Pnl_gm0503.Enabled = True
            frmMain.FILE_NEW_FLG = 0
        End If

    End Sub
    ''' <summary>
    ''' Shows the status message for the box. Txt_gm0501 gives i = 5 from characters 7–8 and ii = 1
    ''' from characters 9–10.
    ''' </summary>
    Private Sub Txt_gm_Enter(sender As Object, e As EventArgs) Handles Txt_gm0500.Enter, Txt_gm0501.Enter, Txt_gm0502.Enter
        Dim ii As Integer, i As Integer
        Dim m As Integer
        Dim MN(2 - 1) As Integer
        Dim Txt As TextBox


        Txt = sender
        ii = CInt(Val(Mid(Txt.Name, 9, 2)))
        i = CInt(Val(Mid(Txt.Name, 7, 2)))

        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(i, Set_Type_Number(sender), ii)
    End Sub

    ''' <summary>
    ''' Toggles a shared flag on each click, so the first click selects all text and the second
    ''' leaves the default caret behaviour. Txt_gm_Leave resets the flag, so the next box starts
    ''' again with select-all.
    ''' </summary>
    Private Sub Txt_gm_MouseDown(sender As Object, e As MouseEventArgs) Handles Txt_gm0500.MouseDown, Txt_gm0501.MouseDown, Txt_gm0502.MouseDown
        Dim Txt As TextBox
        Txt = sender

        If MD_TXT_SEL_FLG = False Then
            MD_TXT_SEL_FLG = True
        Else
            MD_TXT_SEL_FLG = False
        End If

        If MD_TXT_SEL_FLG Then
            Txt.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Splits the four digits after "Txt_gm": Txt_gm0502 gives 502, so ii = 5 and i = 2, the box
    ''' index passed on.
    ''' </summary>
    Private Sub Txt_gm_Leave(sender As Object, e As EventArgs) Handles Txt_gm0500.Leave, Txt_gm0501.Leave, Txt_gm0502.Leave
        Dim ii As Integer, i As Integer
        Dim m As Integer
        Dim Txt As TextBox

        Txt = sender
        i = CInt(Mid(Txt.Name, 7, 4))
        ii = CInt(Int(i / 100))
        i = i - ii * 100

        MD_TXT_SEL_FLG = False

        Call Leave_Txt_gm05(Index:=i, Txt:=Txt)

    End Sub
    ''' <summary>
    ''' Rewrites boxes 0 to 2 with one decimal, so "abc" or an empty box shows 0.0 and 3.14 shows
    ''' 3.1.
    ''' </summary>
    Private Sub Leave_Txt_gm05(ByVal Index As Integer, ByVal Txt As TextBox)
        Dim i As Integer

        i = Index
        Select Case i
            Case 0 To 2
                Txt.Text = Format(Val(Txt.Text), "#0.0")
            Case Else
        End Select

    End Sub
    ''' <summary>
    ''' Saves the whole grid into the selected pile after every cell edit, so the pile data follows
    ''' the grid without waiting for GetTabData_Dos.
    ''' </summary>
    Private Sub GridofDoso_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles GridofDoso.CellEndEdit
        Call Get_Grid_Doso_Data(GridofDoso)

        If frmMain.MenuItem_Dsp_Moshiki.Checked Then
            frmMain.frmDsp_Show(True, True)
            If sw_KntPos Then
                frmMSK.Get_Sanbashi_Data(Sel_TabC_Index, Sel_TabP_Index)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens help. Bt_Help0500 gives topic indices 5 (characters 8–9) and 0 (characters 10–11) into
    ''' HlpNm, which is passed as the argument to the program named by HlpEXE.
    ''' </summary>
    Private Sub Bt_Help0000_Click(sender As Object, e As EventArgs) Handles Bt_Help0500.Click
        Dim i As Integer, ii As Integer
        Dim Btn As Button


        Btn = sender
        i = CInt(Val(Mid(Btn.Name, 8, 2)))
        ii = CInt(Val(Mid(Btn.Name, 10, 2)))

        System.Diagnostics.Process.Start(HlpEXE, HlpNm(i, ii))

    End Sub

End Class

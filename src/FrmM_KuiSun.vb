''' <summary>
''' The form's pile page keeps the pile data of Blgdata and the Pile array in step with three grids,
''' six text boxes, three option pairs and four check boxes. Set_Control_Kui must run first: it
''' gathers the designer controls into arrays indexed like the data and builds the grids.
''' SetTabData_Kui fills the page from the data, GetTabData_Kui writes it back, and ChkTabData_Kui
''' compares the data with the Chk_Blg and CKui copies. The combos choose which pile row each grid
''' shows through KuHNum, kuiNum, KuH_Mj and Kui_Mj, and a grid is saved to its old row before
''' another row is loaded. Every finished cell edit is saved at once and the views are redrawn
''' through Dsp_Refresh.
''' </summary>
Public Class FrmM_KuiSun

    ' Txt_gm0100 to 0102 are the current state (index 0 of the KuiSun arrays) and 0103 to 0105
    ' the service period (index 1), each as protection rate, protection years and service years.
    Dim Txt_gm01() As TextBox
    ' Cmb_gm0100 to 0102 pick the parallel row of the three pages and use KuHNum(0) to (2).
    ' Cmb_gm0103 picks the perpendicular pile of the corrosion page and uses kuiNum(2).
    Dim Cmb_gm01() As ComboBox

    ' Chk_gm0100 and 0101 are sw_cpy_Kui(0) and (1); Chk_gm0102 and 0103 are sw_cpy_Fsk(0) and
    ' (1). Each enables the panel of the combo with the same index.
    Public Chk_KC10() As CheckBox
    Public Pnl_KC10() As Panel

    ' Row formats of GridofKuiSun. The rows after them hold the fill sections, two rows each.
    Private ReadOnly Fmt_KuiSun() As String = {"0", "0", "##0.000", "##0.000", "###0.0", "#0.0", "#0.0", "##0.000", "0",
                                               "##0.000", "##0.000", "0", "##0.000", "##0.000", "##0.000"}
    ''' <summary>
    ''' Up to five fill sections per pile. GridofKuiSun gets 2 * JTN_MX extra rows, so with fifteen
    ''' field rows it has 25 rows, and the Jtn_N read back from the grid never exceeds this.
    ''' </summary>
    Private Const JTN_MX As Integer = 5
    ' Row formats of GridofKuiHky.
    Private ReadOnly Fmt_KuiHky() As String = {"0", "##0.000", "##0.000", "##0", "##0", "0", "###0.0", "##0.000", "##0.000"}

    ''' <summary>
    ''' Set_Grid_KuiSun, Set_Grid_KuiHky and Set_Grid_KuiFsk hand this label to each grid as its
    ''' help-message target, so it is read when Set_Control_Kui runs.
    ''' </summary>
    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    ''' <summary>
    ''' One-time setup that must come before SetTabData_Kui, GetTabData_Kui and any handler, because
    ''' all of them index Txt_gm01, Cmb_gm01, Chk_KC10 and Pnl_KC10.
    ''' </summary>
    Public Sub Set_Control_Kui()
        Dim i As Integer

        ' Six boxes, three per state, so that i \ 3 in SetTabData_Kui and GetTabData_Kui picks the
        ' state and i Mod 3 picks the field.
        ReDim Txt_gm01(6 - 1)
        Txt_gm01(0) = Txt_gm0100
        Txt_gm01(1) = Txt_gm0101
        Txt_gm01(2) = Txt_gm0102
        Txt_gm01(3) = Txt_gm0103
        Txt_gm01(4) = Txt_gm0104
        Txt_gm01(5) = Txt_gm0105
        For i = 0 To Txt_gm01.Length - 1
            Txt_gm01(i).TextAlign = HorizontalAlignment.Right
            Txt_gm01(i).Font = moFnt
        Next

        ' The combo, check box and panel at the same index belong together. Indices 0 to 2 are the
        ' parallel-row combos of the three pages, and 3 is the perpendicular pile of the corrosion
        ' page.
        ReDim Cmb_gm01(4 - 1)
        ReDim Chk_KC10(4 - 1)
        ReDim Pnl_KC10(4 - 1)
        Cmb_gm01(0) = Cmb_gm0100
        Cmb_gm01(1) = Cmb_gm0101
        Cmb_gm01(2) = Cmb_gm0102
        Cmb_gm01(3) = Cmb_gm0103
        Chk_KC10(0) = Chk_gm0100
        Chk_KC10(1) = Chk_gm0101
        Chk_KC10(2) = Chk_gm0102
        Chk_KC10(3) = Chk_gm0103
        Pnl_KC10(0) = Pnl_gm0100
        Pnl_KC10(1) = Pnl_gm0101
        Pnl_KC10(2) = Pnl_gm0102
        Pnl_KC10(3) = Pnl_gm0103

        ' Both corrosion grids share one layout. The k argument in Set_Grid_Kui_Data and
        ' Get_Grid_Kui_Data decides that GridofKuiFsk0 holds Fsk(0) and GridofKuiFsk1 holds
        ' Fsk(1).
        Call Set_Grid_KuiSun(GridofKuiSun)
        Call Set_Grid_KuiHky(GridofKuiHky)
        Call Set_Grid_KuiFsk(GridofKuiFsk0)
        Call Set_Grid_KuiFsk(GridofKuiFsk1)

        ' Changing Checked raises Chk_gm0100_CheckedChanged, which needs Pnl_KC10 already filled.
        For i = 0 To Chk_KC10.Length - 1
            ' When a box changes from unchecked, the handler enables its panel and sets sw_cpy_Kui
            ' or sw_cpy_Fsk to 1. SetTabData_Kui later restores the saved flags.
            Chk_KC10(i).Checked = True
        Next
    End Sub

    ''' <summary>
    ''' Fills the whole page from the data: first the three grids for the rows now chosen, then the
    ''' boxes and options, then the combos and finally the check boxes.
    ''' </summary>
    Public Sub SetTabData_Kui()
        Dim i As Integer

        ' Each page loads the row held in KuHNum and kuiNum. A page whose row number is below 1
        ' keeps what it showed before.
        For i = 0 To 2
            Call Set_Grid_Kui_Data(i)
        Next

        For i = 0 To Txt_gm01.Length - 1
            ' For example, i = 4 gives 4 Mod 3 = 1, which is Denki_Nensu, and 4 \ 3 = 1, which is
            ' the service period. So Txt_gm0104 shows Denki_Nensu(1).
            Select Case i Mod 3
                Case 0
                    Txt_gm01(i).Text = Format(Blgdata.KuiSun.Denki_Ritsu(i \ 3), "0.00")
                Case 1
                    Txt_gm01(i).Text = Format(Blgdata.KuiSun.Denki_Nensu(i \ 3), "###0")
                Case 2
                    Txt_gm01(i).Text = Format(Blgdata.KuiSun.Taiyo_Nensu(i \ 3), "###0")
            End Select
        Next

        ' Each flag drives one pair of options: 0 checks the first option and any nonzero value
        ' checks the second. GetTabData_Kui writes back 1 for the second option, so a stored 2
        ' comes back as 1.
        Opt_gm0100.Checked = (Blgdata.KuiSun.KuiTob = 0)
        Opt_gm0101.Checked = (Blgdata.KuiSun.KuiTob <> 0)
        Opt_gm0102.Checked = (Blgdata.KuiSun.KuiUme = 0)
        Opt_gm0103.Checked = (Blgdata.KuiSun.KuiUme <> 0)
        Opt_gm0104.Checked = (Blgdata.KuiSun.KuiHky = 0)
        Opt_gm0105.Checked = (Blgdata.KuiSun.KuiHky <> 0)

        ' The combos are restored before the boxes, because unchecking a box records the combo's
        ' index as the copy source. A saved index past the end of the list falls back to the
        ' first row; a change of index saves the grid to the old row and reloads it.
        For i = 0 To 1
            ' For example, with three rows a saved index of 2 is kept and an index of 3 falls back
            ' to 0. A saved -1, which GetTabData_Kui stores when a combo has no selection, passes
            ' this test and clears the selection.
            If Cmb_gm01(i).Items.Count > Blgdata.Nm_cpy_Kui(i) Then
                Cmb_gm01(i).SelectedIndex = Blgdata.Nm_cpy_Kui(i)
            ElseIf Cmb_gm01(i).Items.Count > 0 Then
                Cmb_gm01(i).SelectedIndex = 0
            End If
            If Cmb_gm01(i + 2).Items.Count > Blgdata.Nm_cpy_Fsk(i) Then
                Cmb_gm01(i + 2).SelectedIndex = Blgdata.Nm_cpy_Fsk(i)
            ElseIf Cmb_gm01(i + 2).Items.Count > 0 Then
                Cmb_gm01(i + 2).SelectedIndex = 0
            End If
        Next
        For i = 0 To 1
            ' Checked raises the handler only when the value changes. An uncheck then records the
            ' combo index that the loop above has just restored from Nm_cpy_Kui or Nm_cpy_Fsk.
            Chk_KC10(i).Checked = (Blgdata.sw_cpy_Kui(i) <> 0)
            Chk_KC10(i + 2).Checked = (Blgdata.sw_cpy_Fsk(i) <> 0)
        Next
    End Sub

    ''' <summary>
    ''' The reverse of SetTabData_Kui. It first saves the grids of the rows now shown, then the
    ''' boxes and options, then the copy flags and combo indices.
    ''' </summary>
    Public Sub GetTabData_Kui()
        Dim i As Integer

        For i = 0 To 2
            Call Get_Grid_Kui_Data(i)
        Next

        For i = 0 To Txt_gm01.Length - 1
            Select Case i Mod 3
                Case 0
                    ' Val reads only the leading number, so "3.5 years" gives 3.5, and an empty
                    ' box or text such as "abc" gives 0.
                    Blgdata.KuiSun.Denki_Ritsu(i \ 3) = Val(Txt_gm01(i).Text)
                Case 1
                    Blgdata.KuiSun.Denki_Nensu(i \ 3) = Val(Txt_gm01(i).Text)
                Case 2
                    Blgdata.KuiSun.Taiyo_Nensu(i \ 3) = Val(Txt_gm01(i).Text)
            End Select
        Next

        ' Only the second option of each pair is read, so a pair with neither option checked is
        ' stored as 0.
        Blgdata.KuiSun.KuiTob = If(Opt_gm0101.Checked, 1, 0)
        Blgdata.KuiSun.KuiUme = If(Opt_gm0103.Checked, 1, 0)
        Blgdata.KuiSun.KuiHky = If(Opt_gm0105.Checked, 1, 0)

        For i = 0 To 1
            Blgdata.sw_cpy_Kui(i) = If(Chk_KC10(i).Checked, 1, 0)
            ' SelectedIndex is -1 when the combo has no selection, and that value is stored as it
            ' is.
            Blgdata.Nm_cpy_Kui(i) = Cmb_gm01(i).SelectedIndex
            Blgdata.sw_cpy_Fsk(i) = If(Chk_KC10(i + 2).Checked, 1, 0)
            Blgdata.Nm_cpy_Fsk(i) = Cmb_gm01(i + 2).SelectedIndex
        Next
    End Sub

    ''' <summary>
    ''' Returns -1 when any value of the panel differs from the Chk_Blg and CKui copies, and 0 when
    ''' none does.
    ''' </summary>
    Public Function ChkTabData_Kui() As Integer
        Dim m As Integer, ii As Integer, n As Integer, k As Integer
        Dim chg_flg As Integer

        ' The flag only ever moves from 0 to -1. A later equal value never resets it, so one
        ' difference anywhere is enough.
        chg_flg = 0
        For n = 0 To 1
            If Blgdata.KuiSun.Denki_Ritsu(n) <> Chk_Blg.KuiSun.Denki_Ritsu(n) Then chg_flg = -1
            If Blgdata.KuiSun.Denki_Nensu(n) <> Chk_Blg.KuiSun.Denki_Nensu(n) Then chg_flg = -1
            If Blgdata.KuiSun.Taiyo_Nensu(n) <> Chk_Blg.KuiSun.Taiyo_Nensu(n) Then chg_flg = -1
            If Blgdata.sw_cpy_Kui(n) <> Chk_Blg.sw_cpy_Kui(n) Then chg_flg = -1
            If Blgdata.sw_cpy_Fsk(n) <> Chk_Blg.sw_cpy_Fsk(n) Then chg_flg = -1
        Next
        If Blgdata.KuiSun.KuiTob <> Chk_Blg.KuiSun.KuiTob Then chg_flg = -1
        If Blgdata.KuiSun.KuiUme <> Chk_Blg.KuiSun.KuiUme Then chg_flg = -1
        If Blgdata.KuiSun.KuiHky <> Chk_Blg.KuiSun.KuiHky Then chg_flg = -1

        ' Piles are compared only when both directions keep the same pile count.
        If Blgdata.Kihon.KuiCount(0) = Chk_Blg.Kihon.KuiCount(0) And
           Blgdata.Kihon.KuiCount(1) = Chk_Blg.Kihon.KuiCount(1) Then
            ' Rows of Pile and CKui are counted from 1. A pile count of 0 in either direction
            ' skips the pile comparison.
            For m = 1 To Blgdata.Kihon.KuiCount(0)
                For ii = 1 To Blgdata.Kihon.KuiCount(1)
                    With Pile(m).KRow(ii)
                        If .Kui.kui(0) <> CKui(m).KRow(ii).Kui.kui(0) Then chg_flg = -1
                        If .Kui.kui(1) <> CKui(m).KRow(ii).Kui.kui(1) Then chg_flg = -1
                        If .Kui.length <> CKui(m).KRow(ii).Kui.length Then chg_flg = -1
                        If .Kui.Keisya <> CKui(m).KRow(ii).Kui.Keisya Then chg_flg = -1
                        If .Kui.Kuikei <> CKui(m).KRow(ii).Kui.Kuikei Then chg_flg = -1
                        If .Kui.Atsusa(0) <> CKui(m).KRow(ii).Kui.Atsusa(0) Then chg_flg = -1
                        If .Kui.Atsusa(1) <> CKui(m).KRow(ii).Kui.Atsusa(1) Then chg_flg = -1
                        If .Kui.HenkaPos <> CKui(m).KRow(ii).Kui.HenkaPos Then chg_flg = -1
                        If .Kui.Ktlog <> CKui(m).KRow(ii).Kui.Ktlog Then chg_flg = -1
                        If .Kui.m_dEss <> CKui(m).KRow(ii).Kui.m_dEss Then chg_flg = -1
                        If .Kui.m_dEjt <> CKui(m).KRow(ii).Kui.m_dEjt Then chg_flg = -1
                        If .Kui.sw_JCl <> CKui(m).KRow(ii).Kui.sw_JCl Then chg_flg = -1
                        If .Kui.P_Jiju <> CKui(m).KRow(ii).Kui.P_Jiju Then chg_flg = -1
                        If .Kui.J_Jiju <> CKui(m).KRow(ii).Kui.J_Jiju Then chg_flg = -1
                        If .Kui.W_Jiju <> CKui(m).KRow(ii).Kui.W_Jiju Then chg_flg = -1
                        ' The fill sections are compared only when both counts match, because a
                        ' count difference has already set the flag.
                        If .Kui.Jtn_N <> CKui(m).KRow(ii).Kui.Jtn_N Then
                            chg_flg = -1
                        Else
                            ' Only the first Jtn_N entries are compared, so values left past the
                            ' count never register as a change.
                            For k = 0 To .Kui.Jtn_N - 1
                                If .Kui.JtnHyoko(k) <> CKui(m).KRow(ii).Kui.JtnHyoko(k) Then chg_flg = -1
                                If .Kui.Jtn_Hnti(k) <> CKui(m).KRow(ii).Kui.Jtn_Hnti(k) Then chg_flg = -1
                            Next
                        End If

                        ' The reinforcement fields compared are those Copy_Pile_HkyData copies.
                        If .Hky.sw_Hokyo <> CKui(m).KRow(ii).Hky.sw_Hokyo Then chg_flg = -1
                        If .Hky.Hyoko(0) <> CKui(m).KRow(ii).Hky.Hyoko(0) Then chg_flg = -1
                        If .Hky.Hyoko(1) <> CKui(m).KRow(ii).Hky.Hyoko(1) Then chg_flg = -1
                        If .Hky.Atsu_C <> CKui(m).KRow(ii).Hky.Atsu_C Then chg_flg = -1
                        If .Hky.Atsu_S <> CKui(m).KRow(ii).Hky.Atsu_S Then chg_flg = -1
                        If .Hky.m_dEss <> CKui(m).KRow(ii).Hky.m_dEss Then chg_flg = -1

                        ' The outer loop over n has ended by this point, so n can be reused here
                        ' for the pile's two corrosion lists.
                        For n = 0 To 1
                            If .Fsk(n).Np <> CKui(m).KRow(ii).Fsk(n).Np Then
                                chg_flg = -1
                            Else
                                ' As with the fill sections, only the first Np ranges are
                                ' compared.
                                For k = 0 To .Fsk(n).Np - 1
                                    If .Fsk(n).LvHe(k) <> CKui(m).KRow(ii).Fsk(n).LvHe(k) Then chg_flg = -1
                                    If .Fsk(n).DVal(k) <> CKui(m).KRow(ii).Fsk(n).DVal(k) Then chg_flg = -1
                                    If .Fsk(n).Bosk(k) <> CKui(m).KRow(ii).Fsk(n).Bosk(k) Then chg_flg = -1
                                    If .Fsk(n).LvSW(k) <> CKui(m).KRow(ii).Fsk(n).LvSW(k) Then chg_flg = -1
                                Next
                            End If
                        Next
                    End With
                    ' The scan stops after the first pile where the flag is set. If the scalar
                    ' checks above already set it, the scan stops after the first pile. The test
                    ' below then leaves the parallel loop as well.
                    If chg_flg = -1 Then Exit For
                Next
                If chg_flg = -1 Then Exit For
            Next
        End If

        Return chg_flg
    End Function

    ''' <summary>
    ''' Fills the row combos after the pile counts change. Items read "法線平行方向 杭   n列目" or
    ''' "法線直角方向 杭   n列目", and the handlers read n from characters 9 to 12.
    ''' </summary>
    Public Sub Set_Cmb_gm_Kui()
        ' Called after the pile counts change. It refills all four combos and resets each one to
        ' its first row.
        Dim ss As Integer, jj As Integer

        ' Combos 0 to 2 list the parallel rows 1 to KuiCount(0), and combo 3 lists the
        ' perpendicular piles 1 to KuiCount(1).
        For jj = 0 To Cmb_gm01.Length - 1
            Cmb_gm01(jj).Items.Clear()
            If jj < 3 Then
                For ss = 1 To Blgdata.Kihon.KuiCount(0)
                    ' The prefix before ValToStr's text is eight characters long, so the number
                    ' text starts at character 9, which is where the handlers' Mid(Moji, 9, 4)
                    ' reads it.
                    Cmb_gm01(jj).Items.Add("法線平行方向 杭" & StrTool.ValToStr(ss, "#0", 4) & "列目")
                Next
            Else
                For ss = 1 To Blgdata.Kihon.KuiCount(1)
                    Cmb_gm01(jj).Items.Add("法線直角方向 杭" & StrTool.ValToStr(ss, "#0", 4) & "列目")
                Next
            End If
            ' Setting the index raises the change handler while KuH_Mj and Kui_Mj still hold the
            ' old text, so the grid is saved to the old row before the text is updated below.
            Cmb_gm01(jj).SelectedIndex = 0
            If jj < 3 Then
                KuH_Mj(jj) = Cmb_gm01(jj).Text
            Else
                Kui_Mj(2) = Cmb_gm01(jj).Text
            End If
        Next

        ' Keeps the saved copy-source indices inside the lists when pile counts shrink.
        For jj = 0 To 1
            ' For example, if the count drops from 5 to 3 with a saved index of 4, then 3 <= 4 and
            ' the index is reset to 0.
            If Cmb_gm01(jj).Items.Count <= Blgdata.Nm_cpy_Kui(jj) Then Blgdata.Nm_cpy_Kui(jj) = 0
            If Cmb_gm01(jj + 2).Items.Count <= Blgdata.Nm_cpy_Fsk(jj) Then Blgdata.Nm_cpy_Fsk(jj) = 0
        Next
    End Sub

    ' Page j of Tab_C001: 0 pile sizes, 1 reinforcement, 2 both corrosion grids.
    Private Sub Set_Grid_Kui_Data(ByVal j As Integer)
        Select Case j
            Case 0
                Call Set_Grid_KuiSun_Data(GridofKuiSun)
            Case 1
                Call Set_Grid_KuiHky_Data(GridofKuiHky)
            Case Else
                Call Set_Grid_KuiFsk_Data(GridofKuiFsk0, 0)
                Call Set_Grid_KuiFsk_Data(GridofKuiFsk1, 1)
        End Select
    End Sub

    ''' <summary>
    ''' Uses the same page numbering as Set_Grid_Kui_Data. Each reader commits the edit and returns
    ''' without saving when its row number is below 1.
    ''' </summary>
    Private Sub Get_Grid_Kui_Data(ByVal j As Integer)
        Select Case j
            Case 0
                Call Get_Grid_KuiSun_Data(GridofKuiSun)
            Case 1
                Call Get_Grid_KuiHky_Data(GridofKuiHky)
            Case Else
                Call Get_Grid_KuiFsk_Data(GridofKuiFsk0, 0)
                Call Get_Grid_KuiFsk_Data(GridofKuiFsk1, 1)
        End Select
    End Sub

    ''' <summary>
    ''' One column per perpendicular pile (n列目, the name the data check reports) and one row per
    ''' field of the pile, for the parallel row chosen in Cmb_gm0100.
    ''' </summary>
    Private Sub Set_Grid_KuiSun(ByVal Grid As AEC_GRID)
        ' The order of these fifteen headers must match the order of the v array in
        ' Set_Grid_KuiSun_Data, the Rows(0) to Rows(14) reads in Get_Grid_KuiSun_Data, and
        ' Fmt_KuiSun by index.
        Dim Hdr() As String = {"杭種類（接合より上）", "杭種類（接合より下）", "杭全長 (m)", "傾斜角 (度)", "杭径 (mm)",
                               "肉厚－接合より上 (mm)", "肉厚－接合より下 (mm)", "断面変化位置 (m)", "カタログ値の使用",
                               "鋼管杭のヤング係数 (kN/mm²)", "充填材のヤング係数 (kN/mm²)", "杭自重の算定方法",
                               "杭自重", "充填材自重", "鋼材の単位体積重量 (kN/m³)"}
        Dim r As Integer, c As Integer, k As Integer

        Call Set_Grid_KuiCol(Grid)
        ' 15 + 2 * 5 gives 25 rows. Fill section k uses rows 15 + 2k for the elevation and 16 + 2k
        ' for the type, so the third section (k = 2) uses rows 19 and 20.
        Grid.RowCount = Hdr.Length + 2 * JTN_MX
        For r = 0 To Hdr.Length - 1
            Grid.Rows(r).HeaderCell.Value = Hdr(r)
        Next
        For k = 0 To JTN_MX - 1
            Grid.Rows(Hdr.Length + 2 * k).HeaderCell.Value = "充填箇所" & CStr(k + 1) & "－標高 (m)"
            Grid.Rows(Hdr.Length + 2 * k + 1).HeaderCell.Value = "充填箇所" & CStr(k + 1) & "－区分"
        Next
        Grid.RowHeadersWidth = 260
        For c = 0 To Grid.ColumnCount - 1
            For r = 0 To Hdr.Length - 1
                ' Each field row takes its format from Fmt_KuiSun at the same index, which is the
                ' same format Set_Grid_KuiSun_Data uses to write the value.
                Grid.Set_KetaMoji(c, r, Fmt_KuiSun(r), True)
            Next
            For k = 0 To JTN_MX - 1
                Grid.Set_KetaMoji(c, Hdr.Length + 2 * k, "##0.000", True)
                Grid.Set_KetaMoji(c, Hdr.Length + 2 * k + 1, "0", True)
            Next
            ' The help text is set only on row 0 of each column.
            Grid.AEC_HelpMsgTxt(c, 0) = "杭寸法に関する諸元を入力します（充填箇所は上から順に標高を入力します）"
        Next
        Grid.AEC_HelpMsgCtl = Me.ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True
    End Sub

    ''' <summary>
    ''' Builds nine rows, one per reinforcement field of Hky, in the order of the v array in
    ''' Set_Grid_KuiHky_Data and of the reads in Get_Grid_KuiHky_Data.
    ''' </summary>
    Private Sub Set_Grid_KuiHky(ByVal Grid As AEC_GRID)
        Dim Hdr() As String = {"補修の有無", "補修位置－上限 (m)", "補修位置－下限 (m)", "版厚－コンクリート (mm)",
                               "版厚－鉄板 (mm)", "鉄板径の指定", "鉄板径 (mm)", "補強材のヤング係数 (kN/mm²)", "補強材自重"}
        Dim r As Integer, c As Integer

        Call Set_Grid_KuiCol(Grid)
        Grid.RowCount = Hdr.Length
        For r = 0 To Hdr.Length - 1
            Grid.Rows(r).HeaderCell.Value = Hdr(r)
        Next
        Grid.RowHeadersWidth = 260
        For c = 0 To Grid.ColumnCount - 1
            For r = 0 To Hdr.Length - 1
                Grid.Set_KetaMoji(c, r, Fmt_KuiHky(r), True)
            Next
            Grid.AEC_HelpMsgTxt(c, 0) = "鋼管杭の補強に関する諸元を入力します"
        Next
        Grid.AEC_HelpMsgCtl = Me.ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True
    End Sub

    ' Twenty pile columns, as in the pile-driving grid of panel 8.
    Private Sub Set_Grid_KuiCol(ByVal Grid As AEC_GRID)
        Dim c As Integer

        Grid.Set_GridofRowCount_TxtAll(20)
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.ColumnHeadersHeight = 24
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect
        Grid.TopLeftHeaderCell.Value = "法線直角方向"
        For c = 0 To Grid.ColumnCount - 1
            Grid.Columns(c).HeaderText = CStr(c + 1) & "列目"
            Grid.Columns(c).DataPropertyName = CStr(c + 1) & "列目"
            Grid.Columns(c).Width = 75
            Grid.Columns(c).DefaultCellStyle.Font = moFnt
        Next
        Grid.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' The same layout is used for both corrosion grids. Each row holds one range, and columns 2
    ''' and 3 are combo columns.
    ''' </summary>
    Private Sub Set_Grid_KuiFsk(ByVal Grid As AEC_GRID)
        Dim i As Integer

        Grid.AEC_LineMenuFlag = True
        Grid.Set_GridofRowCount_TxtAll(4)
        ' These texts must match the ones written in Set_Grid_KuiFsk_Data and read in
        ' Get_Grid_KuiFsk_Data.
        Grid.Set_GridofCol_ComboBox(2, "無|有", 0)
        Grid.Set_GridofCol_ComboBox(3, "標高|地表面", 0)
        ' The data check names the first two columns 範囲上限 and 腐食量.
        Grid.Columns(0).DataPropertyName = "範囲上限"
        Grid.Columns(1).DataPropertyName = "腐食量"
        Grid.Columns(2).DataPropertyName = "電気防食"
        Grid.Columns(3).DataPropertyName = "上限の指定"
        Grid.Columns(0).HeaderText = "範囲上限" & vbCr & "(m)"
        Grid.Columns(1).HeaderText = "腐食量" & vbCr & "(mm/年)"
        Grid.Columns(2).HeaderText = "電気防食"
        Grid.Columns(3).HeaderText = "上限の指定"
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeight = 40
        For i = 0 To Grid.ColumnCount - 1
            Grid.Columns(i).Width = 90
            Grid.Columns(i).DefaultCellStyle.Font = moFnt
        Next
        ' Twenty rows is the most ranges that can be entered, and Get_Grid_KuiFsk_Data stops
        ' counting at RowCount.
        Grid.RowCount = 20
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next
        Grid.RowHeadersWidth = 50
        Grid.BorderStyle = BorderStyle.None
        Grid.Set_KetaMoji(0, "#0.000", True)
        Grid.Set_KetaMoji(1, "#0.000", True)
        Grid.AEC_HelpMsgTxt(0, 0) = "腐食を設定する範囲の上限の標高を入力します（上から順に入力します）"
        Grid.AEC_HelpMsgTxt(1, 0) = "範囲ごとの腐食量を入力します"
        Grid.AEC_HelpMsgTxt(2, 0) = "範囲ごとに電気防食の有無を指定します"
        Grid.AEC_HelpMsgTxt(3, 0) = "範囲上限を標高で与えるか地表面とするかを指定します"
        Grid.AEC_HelpMsgCtl = Me.ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True
        Grid.AEC_LineNoFlag = True
        Grid.AEC_EnterFlg = True
    End Sub

    ''' <summary>
    ''' Shows parallel row KuHNum(0) with one column per perpendicular pile and hides the unused
    ''' columns. It does nothing until a row has been chosen.
    ''' </summary>
    Private Sub Set_Grid_KuiSun_Data(ByVal Grid As AEC_GRID)
        Dim m As Integer = KuHNum(0)
        Dim r As Integer, k As Integer, Kui As Integer

        If m < 1 Then Exit Sub
        ' Column Kui - 1 holds perpendicular pile Kui, since KRow is counted from 1.
        For Kui = 1 To Blgdata.Kihon.KuiCount(1)
            Grid.Columns(Kui - 1).Visible = True
            ' The integer fields are widened to Double so that a single Format loop covers all
            ' fifteen rows.
            Dim v() As Double = {Pile(m).KRow(Kui).Kui.kui(0), Pile(m).KRow(Kui).Kui.kui(1), Pile(m).KRow(Kui).Kui.length,
                                 Pile(m).KRow(Kui).Kui.Keisya, Pile(m).KRow(Kui).Kui.Kuikei, Pile(m).KRow(Kui).Kui.Atsusa(0),
                                 Pile(m).KRow(Kui).Kui.Atsusa(1), Pile(m).KRow(Kui).Kui.HenkaPos, Pile(m).KRow(Kui).Kui.Ktlog,
                                 Pile(m).KRow(Kui).Kui.m_dEss, Pile(m).KRow(Kui).Kui.m_dEjt, Pile(m).KRow(Kui).Kui.sw_JCl,
                                 Pile(m).KRow(Kui).Kui.P_Jiju, Pile(m).KRow(Kui).Kui.J_Jiju, Pile(m).KRow(Kui).Kui.W_Jiju}
            For r = 0 To v.Length - 1
                Grid.Rows(r).Cells(Kui - 1).Value = Format(v(r), Fmt_KuiSun(r))
            Next
            ' Fill sections past Jtn_N are shown empty.
            For k = 0 To JTN_MX - 1
                If k < Pile(m).KRow(Kui).Kui.Jtn_N Then
                    Grid.Rows(v.Length + 2 * k).Cells(Kui - 1).Value = Format(Pile(m).KRow(Kui).Kui.JtnHyoko(k), "##0.000")
                    Grid.Rows(v.Length + 2 * k + 1).Cells(Kui - 1).Value = Format(Pile(m).KRow(Kui).Kui.Jtn_Hnti(k), "0")
                Else
                    Grid.Rows(v.Length + 2 * k).Cells(Kui - 1).Value = ""
                    Grid.Rows(v.Length + 2 * k + 1).Cells(Kui - 1).Value = ""
                End If
            Next
        Next
        ' KuiCount(1) is the 0-based column just after the last pile's column. For example, four
        ' piles show columns 0 to 3 and hide columns 4 to 19.
        For Kui = Blgdata.Kihon.KuiCount(1) To Grid.ColumnCount - 1
            Grid.Columns(Kui).Visible = False
        Next
        ' The grid records the parallel row it shows, with 0 for the perpendicular index, before
        ' HighlightGridErrorBackColor runs.
        Grid.Dsp_Grid_IdxC = m
        Grid.Dsp_Grid_IdxR = 0
        Grid.HighlightGridErrorBackColor()
    End Sub

    Private Sub Get_Grid_KuiSun_Data(ByVal Grid As AEC_GRID)
        Dim m As Integer = KuHNum(0)
        Dim c As Integer, k As Integer, Kui As Integer
        ' Index 15, the first fill-section row, since the field rows match Fmt_KuiSun.
        Dim r As Integer = Fmt_KuiSun.Length

        ' Commits the cell being edited, even when the method exits below.
        Grid.EndEdit()
        If m < 1 Then Exit Sub
        For Kui = 1 To Blgdata.Kihon.KuiCount(1)
            c = Kui - 1
            ' CInt rounds the value from Val to the nearest integer with ties to even, so a type
            ' of 1.6 is stored as 2 and 2.5 as 2.
            Pile(m).KRow(Kui).Kui.kui(0) = CInt(Val(Grid.Rows(0).Cells(c).Value))
            Pile(m).KRow(Kui).Kui.kui(1) = CInt(Val(Grid.Rows(1).Cells(c).Value))
            Pile(m).KRow(Kui).Kui.length = Val(Grid.Rows(2).Cells(c).Value)
            Pile(m).KRow(Kui).Kui.Keisya = Val(Grid.Rows(3).Cells(c).Value)
            Pile(m).KRow(Kui).Kui.Kuikei = Val(Grid.Rows(4).Cells(c).Value)
            Pile(m).KRow(Kui).Kui.Atsusa(0) = Val(Grid.Rows(5).Cells(c).Value)
            Pile(m).KRow(Kui).Kui.Atsusa(1) = Val(Grid.Rows(6).Cells(c).Value)
            Pile(m).KRow(Kui).Kui.HenkaPos = Val(Grid.Rows(7).Cells(c).Value)
            Pile(m).KRow(Kui).Kui.Ktlog = CInt(Val(Grid.Rows(8).Cells(c).Value))
            Pile(m).KRow(Kui).Kui.m_dEss = Val(Grid.Rows(9).Cells(c).Value)
            Pile(m).KRow(Kui).Kui.m_dEjt = Val(Grid.Rows(10).Cells(c).Value)
            Pile(m).KRow(Kui).Kui.sw_JCl = CInt(Val(Grid.Rows(11).Cells(c).Value))
            Pile(m).KRow(Kui).Kui.P_Jiju = Val(Grid.Rows(12).Cells(c).Value)
            Pile(m).KRow(Kui).Kui.J_Jiju = Val(Grid.Rows(13).Cells(c).Value)
            Pile(m).KRow(Kui).Kui.W_Jiju = Val(Grid.Rows(14).Cells(c).Value)
            ' Fill sections end at the first empty elevation; a Nothing cell compares equal to "".
            k = 0
            Do While k < JTN_MX
                If Grid.Rows(r + 2 * k).Cells(c).Value = "" Then Exit Do
                Pile(m).KRow(Kui).Kui.JtnHyoko(k) = Val(Grid.Rows(r + 2 * k).Cells(c).Value)
                Pile(m).KRow(Kui).Kui.Jtn_Hnti(k) = CInt(Val(Grid.Rows(r + 2 * k + 1).Cells(c).Value))
                k = k + 1
            Loop
            ' For example, elevations in sections 1 and 2 with the third left empty give Jtn_N =
            ' 2. Sections after the first gap are dropped even if they are filled.
            Pile(m).KRow(Kui).Kui.Jtn_N = k
        Next
    End Sub

    ''' <summary>
    ''' Uses KuHNum(1), the row of the reinforcement page's own combo, which is chosen independently
    ''' of the sizes page.
    ''' </summary>
    Private Sub Set_Grid_KuiHky_Data(ByVal Grid As AEC_GRID)
        Dim m As Integer = KuHNum(1)
        Dim r As Integer, Kui As Integer

        If m < 1 Then Exit Sub
        For Kui = 1 To Blgdata.Kihon.KuiCount(1)
            Grid.Columns(Kui - 1).Visible = True
            Dim v() As Double = {Pile(m).KRow(Kui).Hky.sw_Hokyo, Pile(m).KRow(Kui).Hky.Hyoko(0), Pile(m).KRow(Kui).Hky.Hyoko(1),
                                 Pile(m).KRow(Kui).Hky.Atsu_C, Pile(m).KRow(Kui).Hky.Atsu_S, Pile(m).KRow(Kui).Hky.sw_Kei_S,
                                 Pile(m).KRow(Kui).Hky.KuiKei_S, Pile(m).KRow(Kui).Hky.m_dEss, Pile(m).KRow(Kui).Hky.H_Jiju}
            For r = 0 To v.Length - 1
                Grid.Rows(r).Cells(Kui - 1).Value = Format(v(r), Fmt_KuiHky(r))
            Next
        Next
        For Kui = Blgdata.Kihon.KuiCount(1) To Grid.ColumnCount - 1
            Grid.Columns(Kui).Visible = False
        Next
        Grid.Dsp_Grid_IdxC = m
        Grid.Dsp_Grid_IdxR = 0
        Grid.HighlightGridErrorBackColor()
    End Sub

    Private Sub Get_Grid_KuiHky_Data(ByVal Grid As AEC_GRID)
        Dim m As Integer = KuHNum(1)
        Dim c As Integer, Kui As Integer

        Grid.EndEdit()
        If m < 1 Then Exit Sub
        For Kui = 1 To Blgdata.Kihon.KuiCount(1)
            c = Kui - 1
            Pile(m).KRow(Kui).Hky.sw_Hokyo = CInt(Val(Grid.Rows(0).Cells(c).Value))
            Pile(m).KRow(Kui).Hky.Hyoko(0) = Val(Grid.Rows(1).Cells(c).Value)
            Pile(m).KRow(Kui).Hky.Hyoko(1) = Val(Grid.Rows(2).Cells(c).Value)
            Pile(m).KRow(Kui).Hky.Atsu_C = Val(Grid.Rows(3).Cells(c).Value)
            Pile(m).KRow(Kui).Hky.Atsu_S = Val(Grid.Rows(4).Cells(c).Value)
            Pile(m).KRow(Kui).Hky.sw_Kei_S = CInt(Val(Grid.Rows(5).Cells(c).Value))
            Pile(m).KRow(Kui).Hky.KuiKei_S = Val(Grid.Rows(6).Cells(c).Value)
            Pile(m).KRow(Kui).Hky.m_dEss = Val(Grid.Rows(7).Cells(c).Value)
            Pile(m).KRow(Kui).Hky.H_Jiju = Val(Grid.Rows(8).Cells(c).Value)
        Next
    End Sub

    ''' <summary>
    ''' Shows Fsk(k) of the pile chosen in Cmb_gm0102 and Cmb_gm0103, one row per range.
    ''' </summary>
    Private Sub Set_Grid_KuiFsk_Data(ByVal Grid As AEC_GRID, ByVal k As Integer)
        ' m is the parallel row from Cmb_gm0102 and n is the perpendicular pile from Cmb_gm0103.
        ' Both must be at least 1 before the grid is touched.
        Dim m As Integer = KuHNum(2), n As Integer = kuiNum(2)
        Dim i As Integer, j As Integer

        If m < 1 OrElse n < 1 Then Exit Sub
        ' Ranges are 0-based, so range i goes into grid row i.
        For i = 0 To Pile(m).KRow(n).Fsk(k).Np - 1
            Grid.Rows(i).HeaderCell.Value = Format(i + 1, "")
            Grid.Rows(i).Cells(0).Value = Format(Pile(m).KRow(n).Fsk(k).LvHe(i), "#0.000")
            Grid.Rows(i).Cells(1).Value = Format(Pile(m).KRow(n).Fsk(k).DVal(i), "#0.000")
            Grid.Rows(i).Cells(2).Value = If(Pile(m).KRow(n).Fsk(k).Bosk(i) = 0, "無", "有")
            Grid.Rows(i).Cells(3).Value = If(Pile(m).KRow(n).Fsk(k).LvSW(i) = 0, "標高", "地表面")
        Next
        ' Clears the rows left from the pile shown before.
        For i = Pile(m).KRow(n).Fsk(k).Np To Grid.RowCount - 1
            Grid.Rows(i).HeaderCell.Value = " "
            For j = 0 To Grid.ColumnCount - 1
                Grid.Rows(i).Cells(j).Value = ""
            Next
        Next
        Grid.Set_GridofCellEditData()
        Grid.AEC_RowCount = Pile(m).KRow(n).Fsk(k).Np
        Grid.Dsp_Grid_IdxC = m
        Grid.Dsp_Grid_IdxR = n
        Grid.HighlightGridErrorBackColor()
    End Sub

    ''' <summary>
    ''' Reads back the ranges of Fsk(k) for the pile chosen by the two corrosion combos.
    ''' </summary>
    Private Sub Get_Grid_KuiFsk_Data(ByVal Grid As AEC_GRID, ByVal k As Integer)
        Dim m As Integer = KuHNum(2), n As Integer = kuiNum(2)
        Dim i As Integer, Np As Integer

        Grid.EndEdit()
        If m < 1 OrElse n < 1 Then Exit Sub
        ' Ranges end at the first row with an empty upper limit.
        Np = 0
        ' For example, upper limits in rows 0 to 2 with row 3 empty give Np = 3. Filled rows after
        ' the first gap are dropped.
        Do While Np < Grid.RowCount
            If Grid.Rows(Np).Cells(0).Value = "" Then Exit Do
            Np = Np + 1
        Loop
        Pile(m).KRow(n).Fsk(k).Np = Np
        For i = 0 To Np - 1
            Pile(m).KRow(n).Fsk(k).LvHe(i) = Val(Grid.Rows(i).Cells(0).Value)
            Pile(m).KRow(n).Fsk(k).DVal(i) = Val(Grid.Rows(i).Cells(1).Value)
            ' Any text other than "有" is stored as 0, and any text other than "地表面" is stored as
            ' 0, so an empty combo cell gives 0 for both.
            Pile(m).KRow(n).Fsk(k).Bosk(i) = If(Grid.Rows(i).Cells(2).Value = "有", 1, 0)
            Pile(m).KRow(n).Fsk(k).LvSW(i) = If(Grid.Rows(i).Cells(3).Value = "地表面", 1, 0)
        Next
    End Sub

    ''' <summary>
    ''' Handles the three parallel-row combos. It saves the grid to the old row, parses the new row
    ''' number from the item text, and reloads the page.
    ''' </summary>
    Private Sub Cmb_gmHoH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_gm0100.SelectedIndexChanged, Cmb_gm0101.SelectedIndexChanged, Cmb_gm0102.SelectedIndexChanged
        Dim Cmb As ComboBox = CType(sender, ComboBox)
        ' The last digit of the name is the page, and the KuHNum and KuH_Mj slot, 0 to 2.
        Dim j As Integer = CInt(Val(Mid(Cmb.Name, 10, 1)))

        Moji = Cmb.Text
        ' The grid still shows the previous row, since KuHNum(j) changes only below, so it is
        ' saved first. An empty KuH_Mj(j) means no row has been shown yet.
        If Moji <> KuH_Mj(j) And KuH_Mj(j) <> "" And KuHNum(j) >= 1 Then
            ' The save also needs the old row number to be no greater than Kui_P(0).
            If Kui_P(0) >= KuHNum(j) Then Call Get_Grid_Kui_Data(j)
        End If
        ' For example, the text "法線平行方向 杭   3列目" gives "   3" from Mid, "3" after Trim, and row 3.
        ' When neither condition holds, row 1 is used.
        If Kui_P(0) >= KuHNum(j) Or KuHNum(j) >= 1 Then
            Moji = Mid(Moji, 9, 4)
            Moji = Trim(Moji)
            KuHNum(j) = CInt(Moji)
        Else
            KuHNum(j) = 1
        End If

        ' The corrosion page also needs its perpendicular pile.
        If j < 2 OrElse kuiNum(j) >= 0 Then
            Call Set_Grid_Kui_Data(j)
            KuH_Mj(j) = Cmb.Text
            Call Dsp_Refresh()
        End If
    End Sub

    ''' <summary>
    ''' The perpendicular counterpart for the corrosion page. It keeps kuiNum(2) and Kui_Mj(2) and
    ''' checks against Kui_P(1).
    ''' </summary>
    Private Sub Cmb_gmHoT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_gm0103.SelectedIndexChanged
        Dim Cmb As ComboBox = CType(sender, ComboBox)
        Dim j As Integer = 2

        Moji = Cmb.Text
        ' Same save-before-switch rule as the parallel combos.
        If Moji <> Kui_Mj(j) And Kui_Mj(j) <> "" And kuiNum(j) >= 1 Then
            If Kui_P(1) >= kuiNum(j) Then Call Get_Grid_Kui_Data(j)
        End If
        If Kui_P(1) >= kuiNum(j) Or kuiNum(j) >= 1 Then
            Moji = Mid(Moji, 9, 4)
            Moji = Trim(Moji)
            kuiNum(j) = CInt(Moji)
        Else
            kuiNum(j) = 1
        End If

        ' The reload also needs the corrosion page's parallel row, KuHNum(2).
        If KuHNum(j) >= 0 Then
            Call Set_Grid_Kui_Data(j)
            Kui_Mj(j) = Cmb.Text
            Call Dsp_Refresh()
        End If
    End Sub

    Private Sub Chk_gm0100_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0100.CheckedChanged, Chk_gm0101.CheckedChanged, Chk_gm0102.CheckedChanged, Chk_gm0103.CheckedChanged
        Dim Chk As CheckBox = CType(sender, CheckBox)
        ' The last digit of the name is the index set in Set_Control_Kui.
        Dim j As Integer = CInt(Val(Mid(Chk.Name, 10, 1)))

        Pnl_KC10(j).Enabled = Chk_KC10(j).Checked
        ' Unchecking records the row now selected as the one whose data serves every row.
        If j < 2 Then
            If Chk_KC10(j).Checked Then
                Blgdata.sw_cpy_Kui(j) = 1
            Else
                Blgdata.sw_cpy_Kui(j) = 0
                Blgdata.Nm_cpy_Kui(j) = Cmb_gm01(j).SelectedIndex
            End If
        Else
            If Chk_KC10(j).Checked Then
                Blgdata.sw_cpy_Fsk(j - 2) = 1
            Else
                Blgdata.sw_cpy_Fsk(j - 2) = 0
                Blgdata.Nm_cpy_Fsk(j - 2) = Cmb_gm01(j).SelectedIndex
            End If
        End If
        Call Dsp_Refresh()
    End Sub

    Private Sub Grid_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles GridofKuiSun.CellEndEdit, GridofKuiHky.CellEndEdit, GridofKuiFsk0.CellEndEdit, GridofKuiFsk1.CellEndEdit
        ' Saving after every edit keeps the pile data current for the views redrawn below.
        If sender Is GridofKuiSun Then
            Call Get_Grid_Kui_Data(0)
        ElseIf sender Is GridofKuiHky Then
            Call Get_Grid_Kui_Data(1)
        Else
            ' Both corrosion grids go through page 2, which saves both Fsk(0) and Fsk(1) at once.
            Call Get_Grid_Kui_Data(2)
        End If
        Call Dsp_Refresh()
    End Sub

    Private Sub Tab_C001_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Tab_C001.SelectedIndexChanged
        ' The views draw the page now shown, Tab_P010 to Tab_P012.
        If Tab_C001.TabPages.Count > 0 Then
            ' Draw_BK receives the names of the tab control and the selected page.
            Draw_BK.Get_Tab_Index_Data(Tab_C001.Name, Tab_C001.SelectedTab.Name)
            Call Dsp_Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Handles focus entry for the six boxes and the six options and shows the matching help
    ''' message in the main status label.
    ''' </summary>
    Private Sub Txt_gm_Enter(sender As Object, e As EventArgs) Handles Txt_gm0100.Enter, Txt_gm0101.Enter, Txt_gm0102.Enter, Txt_gm0103.Enter, Txt_gm0104.Enter, Txt_gm0105.Enter,
                                                                   Opt_gm0100.Enter, Opt_gm0101.Enter, Opt_gm0102.Enter, Opt_gm0103.Enter, Opt_gm0104.Enter, Opt_gm0105.Enter
        ' Characters 9 and 10 of the name give the index into the panel 1 messages.
        Dim ii As Integer = CInt(Val(Mid(CType(sender, Control).Name, 9, 2)))

        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(1, Set_Type_Number(sender), ii)
    End Sub

    ''' <summary>
    ''' Reformats a box when focus leaves it, so the box reads the same way it would after a reload.
    ''' </summary>
    Private Sub Txt_gm_Leave(sender As Object, e As EventArgs) Handles Txt_gm0100.Leave, Txt_gm0101.Leave, Txt_gm0102.Leave, Txt_gm0103.Leave, Txt_gm0104.Leave, Txt_gm0105.Leave
        Dim Txt As TextBox = CType(sender, TextBox)

        ' Rates keep two decimals and year counts none, as SetTabData_Kui shows them.
        If CInt(Val(Mid(Txt.Name, 9, 2))) Mod 3 = 0 Then
            Txt.Text = Format(Val(Txt.Text), "0.00")
        Else
            Txt.Text = Format(Val(Txt.Text), "###0")
        End If
    End Sub

    ''' <summary>
    ''' Redraws the pile-position and model views when they are open. Errors are swallowed, since
    ''' this also runs from Set_Control_Kui while frmMain is still being built.
    ''' </summary>
    Private Sub Dsp_Refresh()
        Try
            If frmMain.MenuItem_Dsp_KuiPos.Checked And Sel_TabC_Index >= 0 Then
                frmMain.frmDsp_Show(True, True)
                ' When sw_KntPos is off, the position view is cleared instead of being loaded.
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

End Class

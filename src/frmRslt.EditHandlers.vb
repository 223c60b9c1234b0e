' Finishes in-grid editing on the result form. A text box or combo box is laid over a grid cell.
' Enter hides it and returns focus to its grid, and Leave reads the text, stores the value in the
' shared syk, uke or khn data, then recalculates and redraws. The panel (0 or 1) comes from the
' last digit of the editor's name, and the edited cell comes from the form fields HGyo (row) and
' HRet (column), so both must be set before the editor is shown. Most Leave handlers run the same
' order: store, run a Set_Cal_Shgn_* step, run a Cal_Genk_* step, redraw both panels, then refresh
' frmRTList when Dlg_RT_Flg is nonzero.
Imports System.Math
Imports AS_MSGBOX.MSGBOX
Imports System.Data.OleDb

Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter hides the R text box and returns focus to the Rn grid of the same panel; Txt_EdR_Leave
    ''' stores the value when the box loses focus. The panel is the tenth character of the name, so
    ''' "Txt_EdR001" gives 1.
    ''' </summary>
    Private Sub Txt_EdR_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles Txt_EdR000.KeyPress, _
                Txt_EdR001.KeyPress
        Dim i As Integer
        Dim tbox1 As TextBox

        tbox1 = CType(sender, TextBox)

        i = Val(Mid(tbox1.Name, 10, 1))
        If e.KeyChar = vbCr Then
            tbox1.Visible = False
            GridofTK_Rn(i).Focus()
        End If

    End Sub

    ''' <summary>
    ''' Stores a value typed over the Rn grid into the syk member chosen by the panel's group-1
    ''' combo, then recalculates and redraws every panel. Row HGyo 0 holds m_DY for column HRet, and
    ''' rows 2, 4 and 6 hold TKDN slots 0, 1 and 2 of that column.
    ''' </summary>
    Private Sub Txt_EdR_Leave(sender As Object, e As EventArgs) _
        Handles Txt_EdR000.Leave, _
                Txt_EdR001.Leave

        Dim tmRet As Integer
        Dim tmp As Double
        Dim i As Integer
        Dim j As Integer
        Dim icurrentRow As Integer
        Dim Sw_Row As Integer
        Dim iRow As Integer
        Dim jbpn As Integer
        Dim ikk As Integer ' 工種選択用 複数の工種が有る場合に対応
        ' TKNx and KTKx hold the surviving slots while they are compacted. Their three elements
        ' match the slot range 0 to 2 used below, so j never goes past 3.
        Dim TKNx(2) As Double
        Dim KTKx(2) As Double
        Dim Repeat_flg As Integer
        Dim tbox1 As TextBox

        tbox1 = CType(sender, TextBox)

        ' ikk first picks the panel, and the redraw loops below reuse it as the Gnk grid index.
        ikk = Val(Mid(tbox1.Name, 10, 1))
        tmRet = HRet
        ' Maps the grid row to a slot: HGyo 2, 4 and 6 give iRow 0, 1 and 2. For HGyo 0 the value
        ' is not used.
        iRow = CInt((HGyo - 2) / 2)
        tbox1.Visible = False
        ' The member index goes through Rn_Cmb_nm rather than being the combo index itself, which
        ' is the same mapping the redraw below uses for the Rn grids.
        jbpn = Rn_Cmb_nm(Cmb_HR_gm(1, ikk).SelectedIndex)
        ' Val reads only the leading number of the text, so empty or non-numeric text gives 0 and
        ' is treated as a zero entry.
        tmp = Val(tbox1.Text)
        Repeat_flg = 0
        Select Case HGyo
            Case 0
                Sw_Row = 0
                ' Zero or a negative value in row 0 leaves the stored value as it was and skips
                ' all recalculation and redraw. The editor is already hidden, so the entry is
                ' simply dropped.
                If tmp <= 0 Then
                    Exit Sub
                Else
                    syk.jbp(jbpn).Sk.m_DY(HRet) = tmp
                End If
            Case 2, 4, 6
                Sw_Row = 1
                ' Zero is accepted here because it clears a slot; only a negative value is dropped
                ' without recalculation.
                If tmp < 0 Then
                    Exit Sub
                Else
                    j = 0
                    ' Old_N keeps the slot's previous value so the early exit below can restore
                    ' it.
                    Dim Old_N As Integer = syk.jbp(jbpn).Sk.TKDN(tmRet, iRow)
                    syk.jbp(jbpn).Sk.TKDN(tmRet, iRow) = tmp
                    If tmp = 0 Then
                        ' With a zero entry only the first TKDan slots are scanned, so the cleared
                        ' slot drops out and the slots after it move forward. Example: TKDan 3 and
                        ' TKDN {5, 0, 3} after the edit give TKDN {5, 3, 0}, the DKEI values move
                        ' with their slots, and TKDan becomes 2.
                        For i = 0 To syk.jbp(jbpn).Sk.TKDan(tmRet) - 1
                            If syk.jbp(jbpn).Sk.TKDN(tmRet, i) > 0 Then
                                TKNx(j) = syk.jbp(jbpn).Sk.TKDN(tmRet, i)
                                KTKx(j) = syk.jbp(jbpn).Sk.DKEI(tmRet, i)
                                j = j + 1
                            End If
                        Next
                        ' When every slot is now zero the method returns here, and the slot gets
                        ' its previous value back, so the data and the grids keep their previous
                        ' state.
                        If j = 0 Then
                            syk.jbp(jbpn).Sk.TKDN(tmRet, iRow) = Old_N
                            Exit Sub
                        Else
                            ' Repeat_flg is passed to Set_Cal_Shgn_TKK below and is 1 only when
                            ' the number of filled slots differs from the old TKDan.
                            If (syk.jbp(jbpn).Sk.TKDan(tmRet) <> j) Then
                                Repeat_flg = 1
                            End If
                            syk.jbp(jbpn).Sk.TKDan(tmRet) = j
                            ' All three slots are cleared before the survivors are written back,
                            ' so no stale TKDN, DKEI or DKED remains past the new count.
                            For i = 0 To 2
                                syk.jbp(jbpn).Sk.TKDN(tmRet, i) = 0
                                syk.jbp(jbpn).Sk.DKEI(tmRet, i) = 0
                                syk.jbp(jbpn).Sk.DKED(tmRet, i) = 0
                            Next
                            For i = 0 To j - 1
                                syk.jbp(jbpn).Sk.TKDN(tmRet, i) = TKNx(i)
                                syk.jbp(jbpn).Sk.DKEI(tmRet, i) = KTKx(i)
                                ' DKED is always rebuilt from DKEI through Set_KTK, so the two are
                                ' rewritten together whenever a slot moves.
                                syk.jbp(jbpn).Sk.DKED(tmRet, i) = Set_KTK(KTKx(i))
                            Next
                        End If
                    Else
                        ' A positive entry scans all three slots, not just the first TKDan, so a
                        ' value typed into a slot past the current count joins the set. Example:
                        ' TKDan 1 and TKDN {4, 0, 0}; typing 2 in row 4 gives TKDN {4, 2, 0},
                        ' TKDan 2 and Repeat_flg 1.
                        For i = 0 To 2
                            If syk.jbp(jbpn).Sk.TKDN(tmRet, i) > 0 Then
                                TKNx(j) = syk.jbp(jbpn).Sk.TKDN(tmRet, i)
                                KTKx(j) = syk.jbp(jbpn).Sk.DKEI(tmRet, i)
                                j = j + 1
                            End If
                        Next
                        If (syk.jbp(jbpn).Sk.TKDan(tmRet) <> j) Then
                            Repeat_flg = 1
                        End If
                        syk.jbp(jbpn).Sk.TKDan(tmRet) = j

                        For i = 0 To 2
                            syk.jbp(jbpn).Sk.TKDN(tmRet, i) = 0
                            syk.jbp(jbpn).Sk.DKEI(tmRet, i) = 0
                            syk.jbp(jbpn).Sk.DKED(tmRet, i) = 0
                        Next
                        For i = 0 To j - 1
                            syk.jbp(jbpn).Sk.TKDN(tmRet, i) = TKNx(i)
                            syk.jbp(jbpn).Sk.DKEI(tmRet, i) = KTKx(i)
                            ' A slot with no price yet, such as one just filled, gets DKEI from
                            ' TKK(khn.sw_min_TKK) before DKED is derived. The zero-entry branch
                            ' above applies no such default.
                            If syk.jbp(jbpn).Sk.DKEI(tmRet, i) = 0 Then
                                syk.jbp(jbpn).Sk.DKEI(tmRet, i) = TKK(khn.sw_min_TKK)
                            End If
                            syk.jbp(jbpn).Sk.DKED(tmRet, i) = Set_KTK(syk.jbp(jbpn).Sk.DKEI(tmRet, i))
                        Next
                    End If
                End If
        End Select

        ' Sw_Row is 0 for a row-0 edit and 1 for a slot edit; the price combo handlers below pass
        ' 2 with Repeat_flg 0. Both calculation steps act on the same edited member jbpn with
        ' switch khn.sw_EDT_HR(1).
        Call syk.Set_Cal_Shgn_TKK(khn.sw_EDT_HR(1), jbpn, HGyo, HRet, Sw_Row, Repeat_flg)    ' 負担率変更時の再計算

        ' 表示項目の計算
        Call Cal_Syk.Cal_Genk_Syk_Rn_TKEdt(khn.sw_EDT_HR(1), jbpn)
        ' データーの表示
        For icurrentRow = 0 To 1    ' 元請、自社分
            ' The redraw loop overwrites jbpn and ikk, so nothing after this point can rely on the
            ' edited member or panel. Each panel redraws its Rn grids from Rn_Cmb_nm of group 1,
            ' its Sr grids from group 4 and its Sk grids from group 2, so the change shows
            ' wherever a combo selects the edited member.
            jbpn = Rn_Cmb_nm(Cmb_HR_gm(1, icurrentRow).SelectedIndex)
            ' 戻り先の中継点 
            Call Set_Grid_TK_Rn_Data(GridofTK_Rn(icurrentRow), jbpn)
            Call Set_Grid_HTK_Rn_Data(GridofHTK_Rn(icurrentRow), jbpn)
            ' Rn and Sr each have nine Gnk grids (0 to 8), while Sk has ten (0 to 9).
            For ikk = 0 To 8
                Call Set_Grid_Gk_Rn_Data(GridofGnk_Rn(icurrentRow, ikk), ikk, jbpn, icurrentRow)
            Next
            jbpn = Cmb_HR_gm(4, icurrentRow).SelectedIndex
            Call Set_Grid_TK_Sr_Data(GridofTK_Sr(icurrentRow), jbpn)
            ' Set_Grid_HTK_Sk_Data fills both the HTK_Sr and the HTK_Sk grids; its third argument
            ' is 1 here and 0 for the Sk grid below.
            Call Set_Grid_HTK_Sk_Data(GridofHTK_Sr(icurrentRow), jbpn, 1) ' 作成
            For ikk = 0 To 8
                Call Set_Grid_Gk_Sr_Data(GridofGnk_Sr(icurrentRow, ikk), ikk, jbpn, icurrentRow)
            Next
            jbpn = Cmb_HR_gm(2, icurrentRow).SelectedIndex
            Call Set_Grid_HTK_Sk_Data(GridofHTK_Sk(icurrentRow), jbpn, 0)   ' 詳細
            For ikk = 0 To 9
                Call Set_Grid_Gk_Sk_Data(GridofGnk_Sk(icurrentRow, ikk), ikk, jbpn, icurrentRow)
            Next
        Next

        ' 新予定数量の表示設定
        If Dlg_RT_Flg <> 0 Then
            ' When Dlg_RT_Flg is nonzero, lists 1 and 2 and the combined list are rebuilt; the uke
            ' handler rebuilds list 0 instead.
            Call frmRTList.Set_Grid_Rslt_Gk_Data(1)
            Call frmRTList.Set_Grid_Rslt_Gk_Data(2)
            Call frmRTList.Grid_RTAllList_Data()
        End If

    End Sub

    ''' <summary>
    ''' Enter hides the U text box and returns focus to the Uk grid of the same panel; Txt_EdU_Leave
    ''' stores the value.
    ''' </summary>
    Private Sub Txt_EdU_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles Txt_EdU000.KeyPress, _
                Txt_EdU001.KeyPress
        Dim i As Integer
        Dim tbox1 As TextBox

        tbox1 = CType(sender, TextBox)

        i = Val(Mid(tbox1.Name, 10, 1))
        If e.KeyChar = vbCr Then
            tbox1.Visible = False
            GridofTK_Uk(i).Focus()
        End If

    End Sub

    ''' <summary>
    ''' Applies the same editing rules as Txt_EdR_Leave, but to uke. The member is the group-0 combo
    ''' index used directly, and the panel digit ikk selects both that combo and the entry Uk(ikk)
    ''' inside the member.
    ''' </summary>
    Private Sub Txt_EdU_Leave(sender As Object, e As EventArgs) _
        Handles Txt_EdU000.Leave, _
                Txt_EdU001.Leave


        Dim icurrentRow As Integer
        Dim tmKTKn As Integer
        Dim tmp As Double
        Dim tmRet As Integer
        Dim iRow As Integer
        Dim ikk As Integer
        Dim i As Integer
        Dim k As Integer
        Dim Sw_Row As Integer
        Dim Repeat_flg As Integer
        Dim TKNx(2) As Double
        Dim KTKx(2) As Double
        Dim tbox1 As TextBox

        tbox1 = CType(sender, TextBox)

        ikk = Val(Mid(tbox1.Name, 10, 1))
        tmRet = HRet
        iRow = CInt((HGyo - 2) / 2)

        tbox1.Visible = False       ' コンボボックスを閉じる

        tmKTKn = Cmb_HR_gm(0, ikk).SelectedIndex
        tmp = Val(tbox1.Text)
        Repeat_flg = 0

        Select Case HGyo
            Case 0
                Sw_Row = 0
                If tmp <= 0 Then
                    Exit Sub
                Else
                    '  管理項目
                    uke.jbp(tmKTKn).Uk(ikk).m_DY(HRet) = tmp

                    ' Column 1 is kept equal in both Uk entries of the member, so a row-0 edit
                    ' there is copied to the other entry of the same member tmKTKn, whatever
                    ' member the other panel's combo shows. Example: editing panel 0 with HRet 1
                    ' sets Uk(0).m_DY(1) and then Uk(1).m_DY(1) to the same value.
                    If tmRet = 1 Then
                        For icurrentRow = 0 To 1
                            If icurrentRow <> ikk Then
                                uke.jbp(tmKTKn).Uk(icurrentRow).m_DY(tmRet) = uke.jbp(tmKTKn).Uk(ikk).m_DY(tmRet)
                            End If
                        Next

                    End If
                End If
            Case 2, 4, 6
                Sw_Row = 1
                If tmp < 0 Then
                    Exit Sub
                Else
                    '  管理項目
                    k = 0
                    Dim Old_N As Integer = uke.jbp(tmKTKn).Uk(ikk).TKDN(tmRet, iRow)
                    ' From here the slot handling mirrors the syk version. Zero compacts within
                    ' TKDan; a positive value compacts over all three slots and fills missing
                    ' prices from TKK(khn.sw_min_TKK).
                    uke.jbp(tmKTKn).Uk(ikk).TKDN(tmRet, iRow) = tmp


                    If tmp = 0 Then

                        For icurrentRow = 0 To uke.jbp(tmKTKn).Uk(ikk).TKDan(tmRet) - 1
                            If uke.jbp(tmKTKn).Uk(ikk).TKDN(tmRet, icurrentRow) > 0 Then
                                TKNx(k) = uke.jbp(tmKTKn).Uk(ikk).TKDN(tmRet, icurrentRow)
                                KTKx(k) = uke.jbp(tmKTKn).Uk(ikk).DKEI(tmRet, icurrentRow)
                                k = k + 1
                            End If
                        Next
                        If k = 0 Then
                            ' Restoring and leaving here also skips the column-1 copy below, so
                            ' the other entry stays unchanged.
                            uke.jbp(tmKTKn).Uk(ikk).TKDN(tmRet, iRow) = Old_N
                            Exit Sub
                        Else
                            If uke.jbp(tmKTKn).Uk(ikk).TKDan(tmRet) <> k Then
                                Repeat_flg = 1
                            End If
                            uke.jbp(tmKTKn).Uk(ikk).TKDan(tmRet) = k
                            For icurrentRow = 0 To 2
                                uke.jbp(tmKTKn).Uk(ikk).TKDN(tmRet, icurrentRow) = 0
                                uke.jbp(tmKTKn).Uk(ikk).DKEI(tmRet, icurrentRow) = 0
                                uke.jbp(tmKTKn).Uk(ikk).DKED(tmRet, icurrentRow) = 0
                            Next
                            For icurrentRow = 0 To k - 1
                                uke.jbp(tmKTKn).Uk(ikk).TKDN(tmRet, icurrentRow) = TKNx(icurrentRow)
                                uke.jbp(tmKTKn).Uk(ikk).DKEI(tmRet, icurrentRow) = KTKx(icurrentRow)
                                uke.jbp(tmKTKn).Uk(ikk).DKED(tmRet, icurrentRow) = Set_KTK(KTKx(icurrentRow))
                            Next
                        End If
                    Else
                        For icurrentRow = 0 To 2
                            If uke.jbp(tmKTKn).Uk(ikk).TKDN(tmRet, icurrentRow) > 0 Then
                                TKNx(k) = uke.jbp(tmKTKn).Uk(ikk).TKDN(tmRet, icurrentRow)
                                KTKx(k) = uke.jbp(tmKTKn).Uk(ikk).DKEI(tmRet, icurrentRow)
                                k = k + 1
                            End If
                        Next
                        If uke.jbp(tmKTKn).Uk(ikk).TKDan(tmRet) <> k Then
                            Repeat_flg = 1
                        End If
                        uke.jbp(tmKTKn).Uk(ikk).TKDan(tmRet) = k

                        For icurrentRow = 0 To 2
                            uke.jbp(tmKTKn).Uk(ikk).TKDN(tmRet, icurrentRow) = 0
                            uke.jbp(tmKTKn).Uk(ikk).DKEI(tmRet, icurrentRow) = 0
                            uke.jbp(tmKTKn).Uk(ikk).DKED(tmRet, icurrentRow) = 0
                        Next
                        For icurrentRow = 0 To k - 1
                            uke.jbp(tmKTKn).Uk(ikk).TKDN(tmRet, icurrentRow) = TKNx(icurrentRow)
                            uke.jbp(tmKTKn).Uk(ikk).DKEI(tmRet, icurrentRow) = KTKx(icurrentRow)
                            If uke.jbp(tmKTKn).Uk(ikk).DKEI(tmRet, icurrentRow) = 0 Then
                                uke.jbp(tmKTKn).Uk(ikk).DKEI(tmRet, icurrentRow) = TKK(khn.sw_min_TKK)
                            End If
                            uke.jbp(tmKTKn).Uk(ikk).DKED(tmRet, icurrentRow) = Set_KTK(uke.jbp(tmKTKn).Uk(ikk).DKEI(tmRet, icurrentRow))
                        Next

                    End If

                    ' 作成
                    If tmRet = 1 Then
                        ' The same rule applies to the price slots in column 1: count, price, rate
                        ' and DKED are copied to the other entry. All three slots are copied, so
                        ' the other entry's slots past the count are cleared as well.
                        For icurrentRow = 0 To 1
                            If icurrentRow <> ikk Then
                                ' TKDan is copied along with the slots so that the other entry's
                                ' count matches its compacted slots.
                                uke.jbp(tmKTKn).Uk(icurrentRow).TKDan(tmRet) = uke.jbp(tmKTKn).Uk(ikk).TKDan(tmRet)
                                For i = 0 To 2
                                    uke.jbp(tmKTKn).Uk(icurrentRow).TKDN(tmRet, i) = uke.jbp(tmKTKn).Uk(ikk).TKDN(tmRet, i)
                                    uke.jbp(tmKTKn).Uk(icurrentRow).DKEI(tmRet, i) = uke.jbp(tmKTKn).Uk(ikk).DKEI(tmRet, i)
                                    uke.jbp(tmKTKn).Uk(icurrentRow).DKED(tmRet, i) = uke.jbp(tmKTKn).Uk(ikk).DKED(tmRet, i)
                                Next
                            End If
                        Next
                    End If

                End If
        End Select
        ' Uses khn.sw_EDT_HR(0) for uke, where the syk handlers use index 1.
        Call uke.Set_Cal_Shgn_TKK(khn.sw_EDT_HR(0), tmKTKn, HGyo, HRet, Sw_Row, Repeat_flg)   ' 負担率変更時の再計算
        ' 表示項目の計算
        Call Cal_Uke.Cal_Genk_Uke_Uk_TKEdt(khn.sw_EDT_HR(0), tmKTKn)

        ' データーの表示
        For icurrentRow = 0 To 1        ' 土工事1,土工事2
            ' Only the Uk grids are redrawn, each panel from its own group-0 selection with its
            ' panel index passed along.
            tmKTKn = Cmb_HR_gm(0, icurrentRow).SelectedIndex
            ' 1行目 Uk 管理項目
            Call Set_Grid_TK_Uk_Data(GridofTK_Uk(icurrentRow), tmKTKn, icurrentRow)
            Call Set_Grid_HTK_Uk_Data(GridofHTK_Uk(icurrentRow), tmKTKn, icurrentRow)
            ' 1行目 Gn 管理項目
            For ikk = 0 To 8
                Call Set_Grid_Gk_Uk_Data(GridofGnk_Uk(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next
        Next

        If Dlg_RT_Flg <> 0 Then
            ' Only list 0 and the combined list are rebuilt, since this handler wrote only uke
            ' data.
            Call frmRTList.Set_Grid_Rslt_Gk_Data(0)
            Call frmRTList.Grid_RTAllList_Data()
        End If


    End Sub

    ''' <summary>
    ''' Enter hides a group-4 price combo (Cmb_EdR100/101) and returns focus to the Sr grid;
    ''' Cmb_EdS_Leave stores the choice.
    ''' </summary>
    Private Sub Cmb_EdS_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles Cmb_EdR100.KeyPress, _
                Cmb_EdR101.KeyPress
        Dim i As Integer
        Dim cmb As AEC_ComboBox


        cmb = CType(sender, AEC_ComboBox)

        i = Val(Mid(cmb.Name, 10, 1))
        If e.KeyChar = vbCr Then
            cmb.Visible = False
            GridofTK_Sr(i).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sets HTK.Kei of the syk member chosen in the panel's group-2 combo. The item "なし" stores 0,
    ''' and any other item stores its leading number through Val, so "15" stores 15. Cmb_EdSRH_Leave
    ''' and Cmb_EdRH_Leave do the same for the members chosen in group 4 and in group 1 through
    ''' Rn_Cmb_nm.
    ''' </summary>
    Private Sub Cmb_EdSH_Leave(sender As Object, e As EventArgs) _
        Handles Cmb_EdS010.Leave, _
                Cmb_EdS011.Leave
        Dim tmKTKn As Integer
        Dim tmRet As Integer
        Dim iRow As Integer
        Dim ikk As Integer
        Dim Cmb_2 As AEC_ComboBox

        Dim icurrentRow As Integer

        Cmb_2 = CType(sender, AEC_ComboBox)
        icurrentRow = CInt(Val(Mid(Cmb_2.Name, 10, 1)))
        tmRet = HRet
        iRow = CInt((HGyo - 1) / 2)

        Cmb_2.Visible = False       ' コンボボックスを閉じる

        tmKTKn = Cmb_HR_gm(2, icurrentRow).SelectedIndex
        If Cmb_2.Text = "なし" Then
            ' 下請
            syk.jbp(tmKTKn).Sk.HTK.Kei = 0

        Else
            ' 下請
            syk.jbp(tmKTKn).Sk.HTK.Kei = Val(Cmb_2.Text)
        End If

        ' 表示項目の計算
        Call syk.Set_Cal_Shgn_HTK(khn.sw_EDT_HR(1), tmKTKn)
        ' Here the recalculation step is Set_Cal_Shgn_HTK instead of Set_Cal_Shgn_TKK, followed by
        ' the same Cal_Genk_Syk_Rn_TKEdt call for the same member.
        Call Cal_Syk.Cal_Genk_Syk_Rn_TKEdt(khn.sw_EDT_HR(1), tmKTKn)

        ' データーの表示
        For icurrentRow = 0 To 1 ' 元請、自社分
            ' Every syk handler in this class except Edt_Sk_Leave uses this same redraw block, so
            ' a change to it has to be repeated in each one.
            tmKTKn = Rn_Cmb_nm(Cmb_HR_gm(1, icurrentRow).SelectedIndex)
            ' 元請、自社分の場合

            ' 戻り先中継点 
            Call Set_Grid_TK_Rn_Data(GridofTK_Rn(icurrentRow), tmKTKn)
            Call Set_Grid_HTK_Rn_Data(GridofHTK_Rn(icurrentRow), tmKTKn)
            For ikk = 0 To 8
                Call Set_Grid_Gk_Rn_Data(GridofGnk_Rn(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next

            ' 作成
            tmKTKn = Cmb_HR_gm(4, icurrentRow).SelectedIndex
            Call Set_Grid_TK_Sr_Data(GridofTK_Sr(icurrentRow), tmKTKn)
            ' 業者  
            Call Set_Grid_HTK_Sk_Data(GridofHTK_Sr(icurrentRow), tmKTKn, 1)
            For ikk = 0 To 8
                Call Set_Grid_Gk_Sr_Data(GridofGnk_Sr(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next

            '  詳細
            tmKTKn = Cmb_HR_gm(2, icurrentRow).SelectedIndex
            ' 業者              
            Call Set_Grid_HTK_Sk_Data(GridofHTK_Sk(icurrentRow), tmKTKn, 0)     ' 業者分
            For ikk = 0 To 9
                Call Set_Grid_Gk_Sk_Data(GridofGnk_Sk(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next
        Next


        If Dlg_RT_Flg <> 0 Then
            Call frmRTList.Set_Grid_Rslt_Gk_Data(1)
            Call frmRTList.Set_Grid_Rslt_Gk_Data(2)
            Call frmRTList.Grid_RTAllList_Data()
        End If

    End Sub


    ''' <summary>
    ''' Enter hides a group-2 HTK combo and returns focus to the HTK_Sk grid; Cmb_EdSH_Leave handles
    ''' the same controls' Leave and stores the value.
    ''' </summary>
    Private Sub Cmb_EdSkH_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles Cmb_EdS010.KeyPress, _
                Cmb_EdS011.KeyPress
        Dim i As Integer
        Dim cmb As AEC_ComboBox

        cmb = CType(sender, AEC_ComboBox)

        i = Val(Mid(cmb.Name, 10, 1))

        If e.KeyChar = vbCr Then
            cmb.Visible = False
            GridofHTK_Sk(i).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter hides the main-girder editor (text box or combo) and returns focus to its Sk grid;
    ''' the value is stored by Edt_Sk_Leave.
    ''' </summary>
    Private Sub Edt_Sk_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles Txt_EdS000.KeyPress, Txt_EdS001.KeyPress, _
                Cmb_EdS000.KeyPress, Cmb_EdS001.KeyPress
        Dim i As Integer
        Dim ctl As Control

        ctl = CType(sender, Control)

        i = Val(Mid(ctl.Name, 10, 1))
        If e.KeyChar = vbCr Then
            ctl.Visible = False
            GridofTK_Sk(i).Focus()
        End If
    End Sub

    ''' <summary>
    ''' The Sk grid has two rows: row 0 (text box) is the PC steel diameter khn.K_DKe(0), shared
    ''' by every member, and row 1 (combo) is the tendon count PC.PCDN of side HRet of the member
    ''' chosen in group 2. Zero or a negative value is refused.
    ''' </summary>
    Private Sub Edt_Sk_Leave(sender As Object, e As EventArgs) _
        Handles Txt_EdS000.Leave, Txt_EdS001.Leave, _
                Cmb_EdS000.Leave, Cmb_EdS001.Leave
        Dim tmKTKn As Integer
        Dim tmp As Double
        Dim icurrentRow As Integer
        Dim ctl As Control

        ctl = CType(sender, Control)
        ' Here icurrentRow only picks the group-2 combo; the loops below reuse it as a member
        ' index and then as a panel index.
        icurrentRow = CInt(Val(Mid(ctl.Name, 10, 1)))

        ctl.Visible = False

        tmKTKn = Cmb_HR_gm(2, icurrentRow).SelectedIndex
        tmp = Val(ctl.Text)
        ' Both rows refuse zero and negative values with a message. The editor is already hidden,
        ' so the old value stays and nothing is recalculated.
        If tmp <= 0 Then
            AS_MSG("適切な値を入力して下さい", MsgBoxStyle.OkOnly, "メッセージ", Nothing)
            Exit Sub
        End If
        ' Any other HGyo stores nothing but still runs the recalculation and redraw.
        Select Case HGyo
            Case 0
                khn.K_DKe(0) = tmp
            Case 1
                syk.jbp(tmKTKn).PC.PCDN(HRet) = tmp
        End Select

        ' Cjsg comes from K_DKe(0) and PCDN, and Cal_Genk_Syk_PC takes m_dAs from PCDN before it
        ' checks every member again.
        For icurrentRow = 0 To syk.np(2) - 1
            ' The loop covers every member up to syk.np(2) - 1, not only the edited one, because a
            ' row-0 edit changes a value every member shares.
            syk.jbp(icurrentRow).PC.Cal_Cjsg(syk.jbp(icurrentRow).Sk.m_dhr, khn.sw_TK_KBR)
        Next
        Call Cal_Syk.Cal_Genk_Syk_PC()

        ' データーの表示 (the Rn grids and list 1 read no PC data)
        For icurrentRow = 0 To 1 ' 元請、自社分
            ' The panels are redrawn by calling their selection-changed handlers directly with
            ' Nothing as the event args, so those handlers have to work with a Nothing e.
            Call Cmb_Sr_SelectedIndexChanged(Cmb_HR_gm(4, icurrentRow), Nothing)
            Call Cmb_Sk_SelectedIndexChanged(Cmb_HR_gm(2, icurrentRow), Nothing)
        Next

        If Dlg_RT_Flg <> 0 Then
            ' Only list 2 and the combined list are rebuilt.
            Call frmRTList.Set_Grid_Rslt_Gk_Data(2)
            Call frmRTList.Grid_RTAllList_Data()
        End If
    End Sub

    ''' <summary>
    ''' Enter hides a group-4 HTK combo (Cmb_EdR110/111) and returns focus to the HTK_Sr grid;
    ''' Cmb_EdSRH_Leave stores the value.
    ''' </summary>
    Private Sub Cmb_EdSrH_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles Cmb_EdR110.KeyPress, _
                Cmb_EdR111.KeyPress
        Dim i As Integer
        Dim cmb As AEC_ComboBox

        cmb = CType(sender, AEC_ComboBox)

        i = Val(Mid(cmb.Name, 10, 1))

        If e.KeyChar = vbCr Then
            cmb.Visible = False
            GridofHTK_Sr(i).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Works like Cmb_EdSH_Leave, except that the member comes from the panel's group-4 combo,
    ''' which is the selection the Sr grids show.
    ''' </summary>
    Private Sub Cmb_EdSRH_Leave(sender As Object, e As EventArgs) _
        Handles Cmb_EdR110.Leave, _
                Cmb_EdR111.Leave
        Dim tmKTKn As Integer
        Dim tmRet As Integer
        Dim iRow As Integer
        Dim ikk As Integer
        Dim Cmb_2 As AEC_ComboBox

        Dim icurrentRow As Integer

        Cmb_2 = CType(sender, AEC_ComboBox)
        icurrentRow = CInt(Val(Mid(Cmb_2.Name, 10, 1)))
        tmRet = HRet
        iRow = CInt((HGyo - 1) / 2)

        Cmb_2.Visible = False       ' コンボボックスを閉じる

        tmKTKn = Cmb_HR_gm(4, icurrentRow).SelectedIndex
        If Cmb_2.Text = "なし" Then
            ' 下請
            syk.jbp(tmKTKn).Sk.HTK.Kei = 0
        Else
            ' 下請
            syk.jbp(tmKTKn).Sk.HTK.Kei = Val(Cmb_2.Text)
        End If

        ' 表示項目の計算
        Call syk.Set_Cal_Shgn_HTK(khn.sw_EDT_HR(1), tmKTKn)
        Call Cal_Syk.Cal_Genk_Syk_Rn_TKEdt(khn.sw_EDT_HR(1), tmKTKn)

        ' データーの表示
        For icurrentRow = 0 To 1 ' 元請、自社分
            tmKTKn = Rn_Cmb_nm(Cmb_HR_gm(1, icurrentRow).SelectedIndex)
            ' 元請、自社分の場合

            ' 戻り先中継点 
            Call Set_Grid_TK_Rn_Data(GridofTK_Rn(icurrentRow), tmKTKn)
            Call Set_Grid_HTK_Rn_Data(GridofHTK_Rn(icurrentRow), tmKTKn)
            For ikk = 0 To 8
                Call Set_Grid_Gk_Rn_Data(GridofGnk_Rn(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next

            ' 作成
            tmKTKn = Cmb_HR_gm(4, icurrentRow).SelectedIndex
            Call Set_Grid_TK_Sr_Data(GridofTK_Sr(icurrentRow), tmKTKn)
            ' 業者  
            Call Set_Grid_HTK_Sk_Data(GridofHTK_Sr(icurrentRow), tmKTKn, 1)
            For ikk = 0 To 8
                Call Set_Grid_Gk_Sr_Data(GridofGnk_Sr(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next

            '  詳細
            tmKTKn = Cmb_HR_gm(2, icurrentRow).SelectedIndex
            ' 業者              
            Call Set_Grid_HTK_Sk_Data(GridofHTK_Sk(icurrentRow), tmKTKn, 0)     ' 業者分
            For ikk = 0 To 9
                Call Set_Grid_Gk_Sk_Data(GridofGnk_Sk(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next
        Next


        If Dlg_RT_Flg <> 0 Then
            Call frmRTList.Set_Grid_Rslt_Gk_Data(1)
            Call frmRTList.Set_Grid_Rslt_Gk_Data(2)
            Call frmRTList.Grid_RTAllList_Data()
        End If
    End Sub

    ''' <summary>
    ''' Works like Cmb_EdSH_Leave, except that the member comes from Rn_Cmb_nm of the group-1 combo,
    ''' as for the Rn grids.
    ''' </summary>
    Private Sub Cmb_EdRH_Leave(sender As Object, e As EventArgs) _
        Handles Cmb_EdR010.Leave, _
                Cmb_EdR011.Leave
        Dim tmKTKn As Integer
        Dim tmRet As Integer
        Dim iRow As Integer
        Dim ikk As Integer
        Dim Cmb_2 As AEC_ComboBox

        Dim icurrentRow As Integer

        Cmb_2 = CType(sender, AEC_ComboBox)
        icurrentRow = CInt(Val(Mid(Cmb_2.Name, 10, 1)))
        tmRet = HRet
        iRow = CInt((HGyo - 1) / 2)

        Cmb_2.Visible = False       ' コンボボックスを閉じる

        tmKTKn = Rn_Cmb_nm(Cmb_HR_gm(1, icurrentRow).SelectedIndex)
        If Cmb_2.Text = "なし" Then
            ' 下請
            syk.jbp(tmKTKn).Sk.HTK.Kei = 0
        Else
            ' 下請
            syk.jbp(tmKTKn).Sk.HTK.Kei = Val(Cmb_2.Text)
        End If

        ' 表示項目の計算
        Call syk.Set_Cal_Shgn_HTK(khn.sw_EDT_HR(1), tmKTKn)
        Call Cal_Syk.Cal_Genk_Syk_Rn_TKEdt(khn.sw_EDT_HR(1), tmKTKn)

        ' データーの表示
        For icurrentRow = 0 To 1 ' 元請、自社分
            tmKTKn = Rn_Cmb_nm(Cmb_HR_gm(1, icurrentRow).SelectedIndex)
            ' 元請、自社分の場合

            ' 戻り先中継点 
            Call Set_Grid_TK_Rn_Data(GridofTK_Rn(icurrentRow), tmKTKn)
            Call Set_Grid_HTK_Rn_Data(GridofHTK_Rn(icurrentRow), tmKTKn)
            For ikk = 0 To 8
                Call Set_Grid_Gk_Rn_Data(GridofGnk_Rn(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next

            ' 作成
            tmKTKn = Cmb_HR_gm(4, icurrentRow).SelectedIndex
            Call Set_Grid_TK_Sr_Data(GridofTK_Sr(icurrentRow), tmKTKn)
            ' 業者  
            Call Set_Grid_HTK_Sk_Data(GridofHTK_Sr(icurrentRow), tmKTKn, 1)
            For ikk = 0 To 8
                Call Set_Grid_Gk_Sr_Data(GridofGnk_Sr(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next

            '  詳細
            tmKTKn = Cmb_HR_gm(2, icurrentRow).SelectedIndex
            ' 業者              
            Call Set_Grid_HTK_Sk_Data(GridofHTK_Sk(icurrentRow), tmKTKn, 0)     ' 業者分
            For ikk = 0 To 9
                Call Set_Grid_Gk_Sk_Data(GridofGnk_Sk(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next
        Next


        If Dlg_RT_Flg <> 0 Then
            Call frmRTList.Set_Grid_Rslt_Gk_Data(1)
            Call frmRTList.Set_Grid_Rslt_Gk_Data(2)
            Call frmRTList.Grid_RTAllList_Data()
        End If
    End Sub

    ''' <summary>
    ''' Stores a price chosen over the Sr grid. Val of the combo text goes to DKEI at column HRet,
    ''' slot iRow, of the group-4 member. Zero is stored as given, because the default from TKK
    ''' applies only in the text-box handlers.
    ''' </summary>
    Private Sub Cmb_EdS_Leave(sender As Object, e As EventArgs) _
        Handles Cmb_EdR100.Leave, _
                Cmb_EdR101.Leave
        Dim tmKTKn As Integer
        Dim tmp As Double
        Dim tmRet As Integer
        Dim iRow As Integer
        Dim ikk As Integer

        Dim icurrentRow As Integer
        Dim cmb As AEC_ComboBox

        cmb = CType(sender, AEC_ComboBox)

        icurrentRow = CInt(Val(Mid(cmb.Name, 10, 1)))
        tmRet = HRet
        ' Combo rows are odd: HGyo 1, 3 and 5 give slots 0, 1 and 2, while the text-box handlers
        ' use even rows and subtract 2.
        iRow = CInt((HGyo - 1) / 2)

        cmb.Visible = False

        tmKTKn = Cmb_HR_gm(4, icurrentRow).SelectedIndex
        tmp = Val(cmb.Text)

        '  管理項目
        syk.jbp(tmKTKn).Sk.DKEI(tmRet, iRow) = tmp              ' 金額

        ' DKED is rebuilt right after DKEI so the pair stays matched. The recalculation then
        ' passes Sw_Row 2 and Repeat_flg 0, since this handler leaves TKDan unchanged.
        syk.jbp(tmKTKn).Sk.DKED(tmRet, iRow) = Set_KTK(syk.jbp(tmKTKn).Sk.DKEI(tmRet, iRow))

        'ユーザー入力により、行の削除があるため、数量の再計算

        Call syk.Set_Cal_Shgn_TKK(khn.sw_EDT_HR(1), tmKTKn, HGyo, HRet, 2, 0)   ' 負担率変更時の再計算

        ' 表示項目の計算
        Call Cal_Syk.Cal_Genk_Syk_Rn_TKEdt(khn.sw_EDT_HR(1), tmKTKn)

        ' データーの表示(全ての担当者分に対して)
        For icurrentRow = 0 To 1 ' 元請、自社分
            tmKTKn = Rn_Cmb_nm(Cmb_HR_gm(1, icurrentRow).SelectedIndex)
            ' 前工程
            Call Set_Grid_TK_Rn_Data(GridofTK_Rn(icurrentRow), tmKTKn)
            Call Set_Grid_HTK_Rn_Data(GridofHTK_Rn(icurrentRow), tmKTKn)
            For ikk = 0 To 8
                Call Set_Grid_Gk_Rn_Data(GridofGnk_Rn(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next

            ' 作成
            tmKTKn = Cmb_HR_gm(4, icurrentRow).SelectedIndex
            Call Set_Grid_TK_Sr_Data(GridofTK_Sr(icurrentRow), tmKTKn)
            Call Set_Grid_HTK_Sk_Data(GridofHTK_Sr(icurrentRow), tmKTKn, 1) ' 作成
            For ikk = 0 To 8
                Call Set_Grid_Gk_Sr_Data(GridofGnk_Sr(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next
            ' 詳細
            tmKTKn = Cmb_HR_gm(2, icurrentRow).SelectedIndex
            Call Set_Grid_HTK_Sk_Data(GridofHTK_Sk(icurrentRow), tmKTKn, 0)     ' 詳細
            For ikk = 0 To 9
                Call Set_Grid_Gk_Sk_Data(GridofGnk_Sk(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next

        Next

        ' 新予定数量の表示設定
        If Dlg_RT_Flg <> 0 Then
            Call frmRTList.Set_Grid_Rslt_Gk_Data(1)
            Call frmRTList.Set_Grid_Rslt_Gk_Data(2)
            Call frmRTList.Grid_RTAllList_Data()
        End If
    End Sub

    ''' <summary>
    ''' Works like Cmb_EdS_Leave, but for a price chosen over the Rn grid, so the member comes from
    ''' Rn_Cmb_nm of the group-1 combo instead of group 4.
    ''' </summary>
    Private Sub Cmb_EdR_Leave(sender As Object, e As EventArgs) _
        Handles Cmb_EdR000.Leave, _
                Cmb_EdR001.Leave
        Dim tmKTKn As Integer
        Dim tmp As Double
        Dim tmRet As Integer
        Dim iRow As Integer
        Dim ikk As Integer
        Dim icurrentRow As Integer
        Dim cmb As AEC_ComboBox

        cmb = CType(sender, AEC_ComboBox)
        icurrentRow = CInt(Val(Mid(cmb.Name, 10, 1)))
        tmRet = HRet
        ' Same slot mapping as Cmb_EdS_Leave: HGyo 3 gives CInt(2 / 2) = 1, the second slot.
        iRow = CInt((HGyo - 1) / 2)
        cmb.Visible = False

        tmKTKn = Rn_Cmb_nm(Cmb_HR_gm(1, icurrentRow).SelectedIndex)
        tmp = Val(cmb.Text)

        '  管理項目

        syk.jbp(tmKTKn).Sk.DKEI(tmRet, iRow) = tmp              ' 金額

        syk.jbp(tmKTKn).Sk.DKED(tmRet, iRow) = Set_KTK(syk.jbp(tmKTKn).Sk.DKEI(tmRet, iRow))

        'ユーザー入力により、行の削除があるため、数量の再計算

        Call syk.Set_Cal_Shgn_TKK(khn.sw_EDT_HR(1), tmKTKn, HGyo, HRet, 2, 0)   ' 負担率変更時の再計算

        ' 表示項目の計算
        Call Cal_Syk.Cal_Genk_Syk_Rn_TKEdt(khn.sw_EDT_HR(1), tmKTKn)

        ' データーの表示(全ての担当者分に対して)
        For icurrentRow = 0 To 1 ' 元請、自社分
            tmKTKn = Rn_Cmb_nm(Cmb_HR_gm(1, icurrentRow).SelectedIndex)
            ' 前工程
            Call Set_Grid_TK_Rn_Data(GridofTK_Rn(icurrentRow), tmKTKn)
            Call Set_Grid_HTK_Rn_Data(GridofHTK_Rn(icurrentRow), tmKTKn)
            For ikk = 0 To 8
                Call Set_Grid_Gk_Rn_Data(GridofGnk_Rn(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next


            tmKTKn = Cmb_HR_gm(4, icurrentRow).SelectedIndex
            Call Set_Grid_TK_Sr_Data(GridofTK_Sr(icurrentRow), tmKTKn)
            Call Set_Grid_HTK_Sk_Data(GridofHTK_Sr(icurrentRow), tmKTKn, 1) ' 作成
            For ikk = 0 To 8
                Call Set_Grid_Gk_Sr_Data(GridofGnk_Sr(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next

            ' 詳細
            tmKTKn = Cmb_HR_gm(2, icurrentRow).SelectedIndex
            Call Set_Grid_HTK_Sk_Data(GridofHTK_Sk(icurrentRow), tmKTKn, 0)     ' 詳細
            For ikk = 0 To 9
                Call Set_Grid_Gk_Sk_Data(GridofGnk_Sk(icurrentRow, ikk), ikk, tmKTKn, icurrentRow)
            Next
        Next


        ' 新予定数量の表示設定
        If Dlg_RT_Flg <> 0 Then
            ' Rebuilds the same lists as the other syk handlers: 1, 2 and the combined list.
            Call frmRTList.Set_Grid_Rslt_Gk_Data(1)
            Call frmRTList.Set_Grid_Rslt_Gk_Data(2)
            Call frmRTList.Grid_RTAllList_Data()
        End If

    End Sub
End Class

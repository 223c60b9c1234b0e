' Handles the control events of this form. Choosing a pile row in the combo box reads the grid
' under the old row and loads the new row, and the arrow buttons move the selection by changing
' Cmb_HH.SelectedIndex. Check boxes and radio buttons enable or disable dependent panels and group
' boxes and store copy flags in Blgdata, and a copy button spreads the selected row's
' driving-condition data to every other row of Pile. The row combo and check box handlers both end
' by redrawing the pile-position or model view in frmMain when its menu item is on. Focus and
' hover handlers, and the help buttons, take numbers from the control's name to choose a
' status-bar message or a help topic.
Partial Public Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

#Region " 対象 杭頭 コンボボックスのイベント  "
    '************************************************************
    '  対象　杭頭　コンボボックス　イベント 
    '************************************************************
    Private Sub Cmb_gmHoH_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    Cmb_gm0800.SelectedIndexChanged
        Dim Cmb As ComboBox = CType(sender, ComboBox)
        Dim TypNo As Integer
        TypNo = 4
        Moji = Cmb.Text

        ' The grid is read back only when the text differs from KuH_Mj(4), the text saved on the
        ' previous change, that saved text is not empty, and KuHNum(4) is already 1 or more; even
        ' then, Kui_P(0) must be at least KuHNum(4). This read runs while KuHNum(4) still holds
        ' the old row, before it is overwritten below.
        If Moji <> KuH_Mj(TypNo) And KuH_Mj(TypNo) <> "" And KuHNum(TypNo) >= 1 Then
            If Kui_P(0) >= KuHNum(TypNo) Then Call Get_Grid_KuiSeko_Data(GridofKuiSeko)
        End If

        If Kui_P(0) >= KuHNum(TypNo) Or KuHNum(TypNo) >= 1 Then
            ' The row number is characters 9 to 12 of the combo text, trimmed. For example, if
            ' those characters are "  12", KuHNum(4) becomes 12, so the substring must convert to
            ' a number. When neither condition holds, row 1 is used instead.
            Moji = Mid(Moji, 9, 4)
            Moji = Trim(Moji)
            KuHNum(TypNo) = Moji
        Else
            KuHNum(TypNo) = 1
        End If

        ' Loads the grid for the row now held in KuHNum(4).
        Call Set_Grid_KuiSeko_Data(GridofKuiSeko)

        ' Saving the text lets the next change tell whether the selection really moved.
        KuH_Mj(TypNo) = Cmb.Text

        '**** 対象杭が変わったので図面を再描画する
        Try
            ' The view is redrawn only when the pile-position menu item is checked and a tab is
            ' selected; when sw_KntPos is 0 the view is cleared instead of loaded.
            If ( _
            frmMain.MenuItem_Dsp_KuiPos.Checked = True _
            And Sel_TabC_Index >= 0 _
            ) Then

                frmMain.frmDsp_Show(True, True)
                If sw_KntPos <> 0 Then
                    frmBKDsp.Get_KuiPos_Data(Sel_TabC_Index, Sel_TabP_Index)
                Else
                    frmBKDsp.Dsp_Clear()
                End If
            End If

            ' The model view is checked separately, so both views can be redrawn in one event.
            If frmMain.MenuItem_Dsp_Moshiki.Checked Then
                frmMain.frmDsp_Show(True, True)
                If sw_KntPos <> 0 Then
                    Call frmMSK.Get_Sanbashi_Data(Sel_TabC_Index, Sel_TabP_Index)
                End If
            End If
        Catch ex As Exception
            ' Any exception from the redraw is dropped and the handler returns; the data changes
            ' made above stay in place.
            Exit Sub
        End Try

    End Sub

#End Region

#Region "工事用仮設荷重指定"

    Private Sub Chk_gm0100_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_gm0805.CheckedChanged

        Dim Chk As CheckBox
        Chk = sender
        Dim ChkNo As Integer
        ChkNo = 0

        ' Index 0 is fixed, so only the first entry of Chk_KC80, Pnl_KC80 and the Blgdata copy
        ' arrays is used here.
        Pnl_KC80(ChkNo).Enabled = Chk_KC80(ChkNo).Checked '不規則荷重コピーパネルのEnabledをセット
        If Chk_KC80(ChkNo).Checked = True Then
            Blgdata.sw_cpy_Cal(ChkNo) = 1 '不規則荷重コピーをする
        Else
            Blgdata.sw_cpy_Cal(ChkNo) = 0 '不規則荷重コピーをしない
            ' The combo index is stored only on the unchecked branch; checking the box leaves
            ' Nm_cpy_Cal(0) as it was.
            Blgdata.Nm_cpy_Cal(ChkNo) = Cmb_HH.SelectedIndex '元杭頭コンボボックスインデックスを複写
        End If

        ' This is the same redraw as in the row combo handler, so the view follows the new flag.
        Try
            If ( _
            frmMain.MenuItem_Dsp_KuiPos.Checked = True _
            And Sel_TabC_Index >= 0 _
            ) Then
                frmMain.frmDsp_Show(True, True)
                If sw_KntPos <> 0 Then
                    frmBKDsp.Get_KuiPos_Data(Sel_TabC_Index, Sel_TabP_Index)
                Else
                    frmBKDsp.Dsp_Clear()
                End If
            End If

            If frmMain.MenuItem_Dsp_Moshiki.Checked Then
                frmMain.frmDsp_Show(True, True)
                If sw_KntPos <> 0 Then
                    Call frmMSK.Get_Sanbashi_Data(Sel_TabC_Index, Sel_TabP_Index)
                End If
            End If
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

#End Region

#Region " 計算用杭頭矢印ボタン クリック"
    '************************************************************
    '　計算用杭頭矢印ボタン クリック
    '************************************************************
    Private Sub Btn_gm0100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Btn_gm0805.Click, _
        Btn_gm0806.Click, _
        Btn_gm0804.Click, _
        Btn_gm0807.Click

        Dim Btn As Button = CType(sender, System.Windows.Forms.Button)

        Dim TypeNo As Integer : TypeNo = Microsoft.VisualBasic.Val(Mid(Btn.Name, 8, 2))
        ' The tenth character of the button name picks the action after subtracting 4: Btn_gm0804
        ' gives 0 (first), 0805 gives 1 (back), 0806 gives 2 (forward) and 0807 gives 3 (last).
        Dim HHNo As Integer : HHNo = Microsoft.VisualBasic.Val(Mid(Btn.Name, 10, 1))
        HHNo = HHNo - 4

        Dim Cmbk_id As Integer : Cmbk_id = Cmb_HH.SelectedIndex
        ' Back and forward are clamped to the list ends, so back from index 0 stays at 0 and
        ' forward from the last item stays on it.
        Select Case HHNo
            Case 0  '先頭杭頭
                Cmbk_id = 0
            Case 1  '1つ戻る
                Cmbk_id = Cmbk_id - 1
                If Cmbk_id < 0 Then Cmbk_id = 0
            Case 2  '1つ進む
                Cmbk_id = Cmbk_id + 1
                If Cmbk_id >= Cmb_HH.Items.Count Then
                    Cmbk_id = Cmb_HH.Items.Count - 1
                End If
            Case 3  '終りの杭頭
                Cmbk_id = Cmb_HH.Items.Count - 1
        End Select

        ' Setting SelectedIndex raises the combo box's SelectedIndexChanged event only when the
        ' value actually changes.
        Cmb_HH.SelectedIndex = Cmbk_id     '杭頭コンボボックスのインデックスを設定する　
    End Sub

#End Region
#Region " 杭数設定ボタン クリック "

    Private Sub Btn_gm0800_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_gm0800.Click
        ' Opens the dialog modally, so this handler waits until it closes.
        frmKuiNum.ShowDialog()
    End Sub
#End Region
#Region " 杭数設定ラジオボタン 変更時 "

    Private Sub Opt_gm0818_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0818.CheckedChanged, Opt_gm0819.CheckedChanged
        ' Both radio buttons run this handler, so the button follows either change and is enabled
        ' only while Opt_gm0819 is checked.
        Btn_gm0800.Enabled = Opt_gm0819.Checked    '杭数設定ボタン
    End Sub

#End Region
#Region "直杭・斜杭ラジオボタン変更時"

    Private Sub Opt_gm0805_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    Opt_gm0881.CheckedChanged, _
    Opt_gm0805.CheckedChanged, _
    Opt_gm0806.CheckedChanged

        ' All three radio buttons call this, so the four states are recomputed each time.
        ' Opt_gm0881 checked disables Gpb_gm0801 and enables Gpb_gm0826 and Pnl_gm0801, while
        ' Gpb_gm0804 depends only on Opt_gm0805.
        Gpb_gm0801.Enabled = Not Opt_gm0881.Checked                '1杭の杭頭荷重グループボックス：斜杭の場合
        Gpb_gm0804.Enabled = Opt_gm0805.Checked                    '工事用荷重指定チェックボックス
        Gpb_gm0826.Enabled = Opt_gm0881.Checked                    '斜杭設計条件グループボックス
        Pnl_gm0801.Enabled = Opt_gm0881.Checked                     'A,B,C,D,L,Hパネル

    End Sub

#End Region
#Region "不規則荷重コピー"
    Private Sub Btn_gm0808_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_gm0808.Click

        '//MsgBoxの定型文の設定　
        Msg = "選択している杭列での打設条件データを" & vbCr _
        & "各法線平行方向杭列の打設条件データにコピーします。" & vbCr _
        & "よろしいですか？"
        Title = "データのコピー"

        '**** 全杭列にコピーする時の確認メッセージ
        If AS_MSG(Msg, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Title, Nothing) <> MsgBoxResult.Yes Then Exit Sub

        Moji = Cmb_gm0800.Text
        Moji = Mid(Moji, 9, 4)
        Moji = Trim(Moji)
        ' The source row is read again from characters 9 to 12 of the combo text rather than taken
        ' from the stored KuHNum(4).
        KuHNum(4) = Moji

        ' The grid is read before the loop, just as the combo handler does before a row switch.
        Call Get_Grid_KuiSeko_Data(GridofKuiSeko)
        Dim RowNo As Integer
        ' Each row from 1 to KuiCount(0) except the source row gets Copy_Pile_SekData called for
        ' every index 1 to KuiCount(1), with the source row's matching KRow entry. For example,
        ' with 3 rows and source row 2, rows 1 and 3 are updated.
        For RowNo = 1 To Blgdata.Kihon.KuiCount(0)
            If RowNo <> KuHNum(4) Then
                Dim nc As Integer
                For nc = 1 To Blgdata.Kihon.KuiCount(1)
                    Pile(RowNo).KRow(nc).Copy_Pile_SekData(Pile(KuHNum(4)).KRow(nc))
                Next
            End If
        Next
    End Sub


#End Region

#Region "BK項目全体"
    Private Sub Opt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    Opt_gm0802.Enter, Opt_gm0802.MouseHover, _
    Opt_gm0801.Enter, Opt_gm0801.MouseHover, _
    Opt_gm0800.Enter, Opt_gm0800.MouseHover, _
    Opt_gm0804.Enter, Opt_gm0804.MouseHover, _
    Opt_gm0803.Enter, Opt_gm0803.MouseHover, _
    Opt_gm0805.Enter, Opt_gm0805.MouseHover, _
    Opt_gm0806.Enter, Opt_gm0806.MouseHover, _
    Opt_gm0809.Enter, Opt_gm0809.MouseHover, _
    Opt_gm0808.Enter, Opt_gm0808.MouseHover, _
    Opt_gm0807.Enter, Opt_gm0807.MouseHover, _
    Opt_gm0811.Enter, Opt_gm0811.MouseHover, _
    Opt_gm0810.Enter, Opt_gm0810.MouseHover, _
    Opt_gm0836.Enter, Opt_gm0836.MouseHover, _
    Opt_gm0835.Enter, Opt_gm0835.MouseHover, _
    Opt_gm0834.Enter, Opt_gm0834.MouseHover, _
    Opt_gm0831.Enter, Opt_gm0831.MouseHover, _
    Opt_gm0830.Enter, Opt_gm0830.MouseHover, _
    Opt_gm0829.Enter, Opt_gm0829.MouseHover, _
    Opt_gm0828.Enter, Opt_gm0828.MouseHover, _
    Opt_gm0827.Enter, Opt_gm0827.MouseHover, _
    Opt_gm0826.Enter, Opt_gm0826.MouseHover, _
    Opt_gm0825.Enter, Opt_gm0825.MouseHover, _
    Opt_gm0821.Enter, Opt_gm0821.MouseHover, _
    Opt_gm0820.Enter, Opt_gm0820.MouseHover, _
    Opt_gm0824.Enter, Opt_gm0824.MouseHover, _
    Opt_gm0823.Enter, Opt_gm0823.MouseHover, _
    Opt_gm0822.Enter, Opt_gm0822.MouseHover, _
    Opt_gm0840.Enter, Opt_gm0840.MouseHover, _
    Opt_gm0839.Enter, Opt_gm0839.MouseHover, _
    Opt_gm0813.Enter, Opt_gm0813.MouseHover, _
    Opt_gm0812.Enter, Opt_gm0812.MouseHover, _
    Opt_gm0817.Enter, Opt_gm0817.MouseHover, _
    Opt_gm0816.Enter, Opt_gm0816.MouseHover, _
    Opt_gm0815.Enter, Opt_gm0815.MouseHover, _
    Opt_gm0814.Enter, Opt_gm0814.MouseHover, _
    Opt_gm0838.Enter, Opt_gm0838.MouseHover, _
    Opt_gm0837.Enter, Opt_gm0837.MouseHover, _
    Opt_gm0833.Enter, Opt_gm0833.MouseHover, _
    Opt_gm0832.Enter, Opt_gm0832.MouseHover

        Dim Opt As RadioButton : Opt = CType(sender, RadioButton)
        ' Characters 7-8 and 9-10 of the name give TypeNo and HHNo, so Opt_gm0822 gives 8 and 22.
        Dim TypeNo As Integer : TypeNo = Microsoft.VisualBasic.Val(Mid(Opt.Name, 7, 2))
        Dim HHNo As Integer : HHNo = Microsoft.VisualBasic.Val(Mid(Opt.Name, 9, 2))
        If TypeNo = 10 Then TypeNo += 1
        ' Both keyboard focus and mouse hover show the message that Disp_Msg builds from these
        ' numbers and from Set_Type_Number of the control.
        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(TypeNo, Set_Type_Number(sender), HHNo)
    End Sub
    Private Sub Cmb_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    Cmb_gm0811.Enter, Cmb_gm0811.MouseHover, _
    Cmb_gm0810.Enter, Cmb_gm0810.MouseHover
        Dim Cmb As ComboBox : Cmb = CType(sender, ComboBox)
        ' The name is parsed the same way as for the radio buttons, so Cmb_gm0811 gives 8 and 11.
        Dim TypeNo As Integer : TypeNo = Microsoft.VisualBasic.Val(Mid(Cmb.Name, 7, 2))
        Dim HHNo As Integer : HHNo = Microsoft.VisualBasic.Val(Mid(Cmb.Name, 9, 2))
        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(TypeNo, Set_Type_Number(sender), HHNo)
    End Sub
    Private Sub Chk_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    Chk_gm0810.Enter, Chk_gm0810.MouseHover
        Dim Chk As CheckBox : Chk = CType(sender, CheckBox)
        ' Chk_gm0810 gives TypeNo 8 and HHNo 10.
        Dim TypeNo As Integer : TypeNo = Microsoft.VisualBasic.Val(Mid(Chk.Name, 7, 2))
        Dim HHNo As Integer : HHNo = Microsoft.VisualBasic.Val(Mid(Chk.Name, 9, 2))
        If TypeNo = 10 Then TypeNo += 1
        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(TypeNo, Set_Type_Number(sender), HHNo)
    End Sub


    Private Sub Gpb_gm_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    Gpb_gm0805.MouseHover, Gpb_gm0800.MouseHover, _
    Gpb_gm0801.MouseHover, Gpb_gm0802.MouseHover, _
    Gpb_gm0803.MouseHover, Gpb_gm0804.MouseHover, _
    Gpb_gm0806.MouseHover, Gpb_gm0810.MouseHover, _
    Gpb_gm0811.MouseHover, Gpb_gm0812.MouseHover, _
    Gpb_gm0813.MouseHover, Gpb_gm0814.MouseHover, _
    Gpb_gm0818.MouseHover, Gpb_gm0819.MouseHover, _
    Gpb_gm0820.MouseHover, Gpb_gm0821.MouseHover, _
    Gpb_gm0822.MouseHover, Gpb_gm0809.MouseHover, _
    Gpb_gm0808.MouseHover, Gpb_gm0807.MouseHover
        ' Group boxes react only to hovering, and Gpb_gm0805 gives 8 and 5.
        Dim GBox As GroupBox : GBox = CType(sender, GroupBox)
        Dim TypeNo As Integer : TypeNo = Microsoft.VisualBasic.Val(Mid(GBox.Name, 7, 2))
        Dim HHNo As Integer : HHNo = Microsoft.VisualBasic.Val(Mid(GBox.Name, 9, 2))
        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(TypeNo, Set_Type_Number(sender), HHNo)
    End Sub


    '************************************************
    '   【ヘルプ】ボタンクリックのイベント   2008.07.29追加
    '************************************************
    Private Sub Bt_Help0000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Bt_Help0800.Click, _
    Bt_Help0801.Click, _
    Bt_Help0802.Click, _
    Bt_Help0803.Click
        Dim Bt As Button : Bt = CType(sender, Button)
        ' "Bt_Help" is one character longer than "Opt_gm", so the digits start at character 8:
        ' Bt_Help0803 gives TypeNo 8 and HHNo 3.
        Dim TypeNo As Integer : TypeNo = Microsoft.VisualBasic.Val(Mid(Bt.Name, 8, 2))
        Dim HHNo As Integer : HHNo = Microsoft.VisualBasic.Val(Mid(Bt.Name, 10, 2))
        ' Starts HlpEXE as a separate process, passing the topic that HlpNm holds for these two
        ' numbers as its argument.
        System.Diagnostics.Process.Start(HlpEXE, HlpNm(TypeNo, HHNo))
    End Sub

#End Region


End Class

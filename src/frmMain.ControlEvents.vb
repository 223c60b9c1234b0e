' Handles the main form's control and menu events: two pile grids whose rows hold the spacings
' between consecutive entries of T_Pos (grid 0) or Y_Pos (grid 1), tab changes, status-bar hints
' for input controls, and the View menu's result, pile-position and plan windows. Most handlers
' get an index from fixed character positions in the sender's Name, so control names must keep
' their digit layout. A grid edit is validated on CellLeave and written back as a cumulative
' position. The plan in Pic_bm(0)/Pic_gm(0) is then redrawn, and the open companion forms are
' refreshed from Sel_TabC_Index and Sel_TabP_Index. T_RealP and Y_RealP hold the 1-based current
' row of each grid and are shared by every grid handler.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "宣言_既定値"

#End Region

#Region "グリッドのイベント"

    ''' <summary>
    ''' Records the clicked row as a 1-based position so that the later edit handlers address the
    ''' same entry.
    ''' </summary>
    Private Sub GridofPile0_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridofPile1.CellClick, GridofPile0.CellClick
        ' Mid from character 11 takes the trailing digit of GridofPile0 or GridofPile1, giving 0
        ' or 1; each grid handler uses the same parse.
        Dim Index As Integer = CInt(Val(Mid(CType(sender, AEC_GRID).Name, 11)))
        If Index = 0 Then
            T_RealP = GridofPile(Index).CurrentCell.RowIndex + 1
        Else
            Y_RealP = GridofPile(Index).CurrentCell.RowIndex + 1
        End If
    End Sub

    ''' <summary>
    ''' Runs after the edit ends; when CellLeave rejected the input, it puts back the spacing still
    ''' implied by the stored positions.
    ''' </summary>
    Private Sub GridofPile0_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridofPile1.CellEndEdit, GridofPile0.CellEndEdit
        Dim Index As Integer = CInt(Val(Mid(CType(sender, AEC_GRID).Name, 11)))
        If Index = 0 Then
            If GridofPile(Index).Err_Flg Then
                ' Row T_RealP-1 shows T_Pos(T_RealP)-T_Pos(T_RealP-1), and the arrays are not
                ' updated on rejection, so this restores the last accepted value. Err_Flg is not
                ' cleared here.
                GridofPile(Index).Rows(T_RealP - 1).Cells(0).Value = Format(T_Pos(T_RealP) - T_Pos(T_RealP - 1), "#0.000")
            End If
            ' Picks up the row the cursor has moved to, which may differ from the row that was
            ' edited.
            T_RealP = GridofPile(Index).CurrentCell.RowIndex + 1
        Else
            If GridofPile(Index).Err_Flg Then
                GridofPile(Index).Rows(Y_RealP - 1).Cells(0).Value = Format(Y_Pos(Y_RealP) - Y_Pos(Y_RealP - 1), "#0.000")
            End If
            Y_RealP = GridofPile(Index).CurrentCell.RowIndex + 1
        End If
    End Sub

    Private Sub GridofPile0_CellEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridofPile1.CellEnter, GridofPile0.CellEnter
        Dim Index As Integer = CInt(Val(Mid(CType(sender, AEC_GRID).Name, 11)))
        ' Redraws the whole plan before the current row's dimension and marker are drawn over it.
        Draw_BK.DrawBlock_Knt_Pos(Pic_bm(0), Pic_gm(0), Cmb_gm00, Chk_gm00, Opt_gm0001.Checked, Opt_gm0002.Checked, 1, 1, 33, 7)
        ' Grid 0 passes its row as DrawKuiSunpo's first argument with 0 as the second; grid 1
        ' passes them the other way round.
        If Index = 0 Then
            T_RealP = GridofPile(Index).CurrentCell.RowIndex + 1
            Draw_BK.DrawKuiSunpo(T_RealP, 0, Pic_bm(0), Pic_gm(0))
        Else
            Y_RealP = GridofPile(Index).CurrentCell.RowIndex + 1
            Draw_BK.DrawKuiSunpo(0, Y_RealP, Pic_bm(0), Pic_gm(0))
        End If
        Draw_BK.DrawC_KuiPos(Index, Pic_bm(0))
        ' The pile-position window is refreshed only when a tab is selected; with sw_KntPos off it
        ' is cleared instead of loaded.
        If MenuItem_Dsp_KuiPos.Checked And Sel_TabC_Index >= 0 Then
            Call frmDsp_Show(True, True)
            If sw_KntPos Then
                frmBKDsp.Get_KuiPos_Data(Sel_TabC_Index, Sel_TabP_Index)
            Else
                frmBKDsp.Dsp_Clear()
            End If
        End If
        ' Unlike the block above, the plan window does not test Sel_TabC_Index and is not cleared
        ' when sw_KntPos is off.
        If MenuItem_Dsp_Moshiki.Checked Then
            Call frmDsp_Show(True, True)
            If sw_KntPos Then
                frmMSK.Get_Sanbashi_Data(Sel_TabC_Index, Sel_TabP_Index)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates the typed spacing of the row being left and, if it is accepted, turns it into the
    ''' pile's absolute position. Skipped while the grid has no entries or while SAVEDATA_Pil is
    ''' set.
    ''' </summary>
    Private Sub GridofPile0_CellLeave(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridofPile1.CellLeave, GridofPile0.CellLeave
        Dim Index As Integer = CInt(Val(Mid(CType(sender, AEC_GRID).Name, 11)))
        If Kui_P(Index) <> 0 AndAlso Not SAVEDATA_Pil Then
            If Index = 0 Then
                ' Val turns empty or non-numeric text into 0 rather than failing.
                Moji = CStr(Val(GridofPile(Index).Rows(T_RealP - 1).Cells(0).EditedFormattedValue))
                ' And binds tighter than Or, so the test reads: negative spacing, or a new
                ' position beyond T_Pos(T_RealP+1) by 0.001 or more. The middle clause is already
                ' implied by the first. Example: with T_Pos(0)=0 and T_Pos(2)=5, typing 6 in row 1
                ' gives a gap of 1 past 5, so the input is rejected.
                If Val(Moji) < 0 Or T_Pos(T_RealP - 1) > T_Pos(T_RealP - 1) + Val(Moji) Or T_Pos(T_RealP + 1) < T_Pos(T_RealP - 1) + Val(Moji) And Math.Abs(T_Pos(T_RealP + 1) - T_Pos(T_RealP - 1) - Val(Moji)) >= 0.001 Then
                    ' The lower bound shown is always 0, and the upper bound is the distance to
                    ' the next position, for example 0～5 in the case above.
                    Moji = CStr(T_Pos(T_RealP - 1) - T_Pos(T_RealP - 1)) & "～" & CStr(T_Pos(T_RealP + 1) - T_Pos(T_RealP - 1)) & "の範囲で入力して下さい"
                    AS_MSG_BOX.AS_MSG(Moji, MsgBoxStyle.OkOnly, "メッセージ", Nothing)
                    ' Err_Flg makes CellEndEdit restore the old spacing, and focus returns to the
                    ' grid so the row can be corrected.
                    GridofPile(Index).Err_Flg = True
                    GridofPile(Index).Focus()
                    Exit Sub
                End If
                ' Duplicate positions: the first row compares only with the next position, the
                ' last row (Kui_P(0)) checks only for a zero spacing, and every other row checks
                ' both.
                If T_RealP = 1 Then
                    If T_Pos(T_RealP + 1) = T_Pos(T_RealP - 1) + Val(Moji) Then
                        Jufuku(0) = 1
                    End If
                ElseIf T_RealP = Kui_P(0) Then
                    If T_Pos(T_RealP - 1) = T_Pos(T_RealP - 1) + Val(Moji) Then
                        Jufuku(0) = 1
                    End If
                ElseIf T_Pos(T_RealP - 1) = T_Pos(T_RealP - 1) + Val(Moji) Or T_Pos(T_RealP + 1) = T_Pos(T_RealP - 1) + Val(Moji) Then
                    Jufuku(0) = 1
                End If
                If Jufuku(0) = 1 Then
                    Moji = "同じ位置に配置することはできません"
                    AS_MSG_BOX.AS_MSG(Moji, MsgBoxStyle.OkOnly, "メッセージ", Nothing)
                    GridofPile(Index).Err_Flg = True
                    GridofPile(Index).Focus()
                    ' Jufuku(0) is reset before leaving so that the next check starts clear.
                    Jufuku(0) = 0
                    Exit Sub
                End If
                ' Accepted input is rewritten with three decimals, and T_Pos(T_RealP) becomes the
                ' previous position plus the spacing.
                GridofPile(Index).Rows(T_RealP - 1).Cells(0).Value = Format(Val(Moji), "#0.000")
                T_Pos(T_RealP) = T_Pos(T_RealP - 1) + Val(Moji)
                ' Recomputes the following row so that T_Pos(T_RealP+1) itself does not move.
                ' Example: T_Pos 0, 2, 5 with row 1 changed to 3 gives T_Pos(1)=3, and row 2 then
                ' shows 2.000. The last row has no following row.
                If T_RealP < GridofPile(Index).RowCount Then
                    GridofPile(Index).Rows(T_RealP).Cells(0).Value = Format(T_Pos(T_RealP + 1) - T_Pos(T_RealP), "#0.000")
                End If
            Else
                ' Grid 1 uses the same range test against Y_Pos, but it does not move focus back
                ' to the grid on rejection.
                Moji = CStr(Val(GridofPile(Index).Rows(Y_RealP - 1).Cells(0).EditedFormattedValue))
                If Val(Moji) < 0 Or Y_Pos(Y_RealP - 1) > Y_Pos(Y_RealP - 1) + Val(Moji) Or Y_Pos(Y_RealP + 1) < Y_Pos(Y_RealP - 1) + Val(Moji) And Math.Abs(Y_Pos(Y_RealP + 1) - Y_Pos(Y_RealP - 1) - Val(Moji)) >= 0.001 Then
                    Moji = CStr(Y_Pos(Y_RealP - 1) - Y_Pos(Y_RealP - 1)) & "～" & CStr(Y_Pos(Y_RealP + 1) - Y_Pos(Y_RealP - 1)) & "の範囲で入力して下さい"
                    AS_MSG_BOX.AS_MSG(Moji, MsgBoxStyle.OkOnly, "メッセージ", Nothing)
                    GridofPile(Index).Err_Flg = True
                    Exit Sub
                End If
                ' Here a duplicate only sets Jufuku(1), and only when neither flag is already set;
                ' no message is shown, and the value is still stored below.
                If Jufuku(0) = 0 And Jufuku(1) = 0 Then
                    If Y_Pos(Y_RealP - 1) = Y_Pos(Y_RealP - 1) + Val(Moji) Or Y_Pos(Y_RealP + 1) = Y_Pos(Y_RealP - 1) + Val(Moji) Then
                        Jufuku(1) = 1
                    End If
                End If
                GridofPile(Index).Rows(Y_RealP - 1).Cells(0).Value = Format(Val(Moji), "#0.000")
                Y_Pos(Y_RealP) = Y_Pos(Y_RealP - 1) + Val(Moji)
                If Y_RealP < GridofPile(Index).RowCount Then
                    GridofPile(Index).Rows(Y_RealP).Cells(0).Value = Format(Y_Pos(Y_RealP + 1) - Y_Pos(Y_RealP), "#0.000")
                End If
            End If
            ' After either grid changes, the plan and the open windows are redrawn, and
            ' Set_Knt_Pos(1) is called with the new positions unless SAVEDATA is set.
            Draw_BK.DrawBlock_Knt_Pos(Pic_bm(0), Pic_gm(0), Cmb_gm00, Chk_gm00, Opt_gm0001.Checked, Opt_gm0002.Checked, 1, 1, 33, 7)
            If MenuItem_Dsp_KuiPos.Checked And Sel_TabC_Index >= 0 Then
                Call frmDsp_Show(True, True)
            End If
            If MenuItem_Dsp_Moshiki.Checked Then
                Call frmDsp_Show(True, True)
            End If
            If Not SAVEDATA Then
                Call Set_Knt_Pos(1)
            End If
        End If
    End Sub

#End Region

#Region "TabControlのイベント"

    Private Sub Tab_C_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tab_C000.SelectedIndexChanged, Tab_C004.SelectedIndexChanged, Tab_C007.SelectedIndexChanged
        Dim Index As Integer
        Dim tbc As TabControl = CType(sender, TabControl)
        ' Characters 6 to 8 of the name, for example 000 in Tab_C000, give the index into Tab_gm.
        Index = CInt(Val(Mid(tbc.Name, 6, 3)))
        ' Moving to the second page of tab control 0 first runs Chk_PC_Data.
        If Index = 0 AndAlso Tab_gm(Index).SelectedIndex = 1 Then
            Call Chk_PC_Data()
        End If
        ' SelectedTab is Nothing on a control with no pages, so the tab update and the window
        ' refresh are skipped in that case.
        If tbc.TabPages.Count > 0 Then
            Draw_BK.Get_Tab_Index_Data(tbc.Name, tbc.SelectedTab.Name)
            If MenuItem_Dsp_KuiPos.Checked And Sel_TabC_Index >= 0 Then
                Call frmDsp_Show(True, True)
                If sw_KntPos Then
                    frmBKDsp.Get_KuiPos_Data(Sel_TabC_Index, Sel_TabP_Index)
                Else
                    frmBKDsp.Dsp_Clear()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the pile counts for both directions when the choice between Opt_gm0000 and
    ''' Opt_gm0001 no longer matches UKeP_Flg (0 for Opt_gm0000, 1 for Opt_gm0001).
    ''' </summary>
    Private Sub Chk_PC_Data()
        ' With And binding before Or, this reads: Opt_gm0000 checked while UKeP_Flg is not 0, or
        ' Opt_gm0001 checked while it is not 1.
        If Opt_gm0000.Checked And UKeP_Flg <> 0 Or Opt_gm0001.Checked And Not (UKeP_Flg = 1) Then
            ' The counts are recomputed only when both Txt_Pil boxes have text; UKeP_Flg is
            ' updated either way.
            If Txt_Pil(0).Text <> "" And Txt_Pil(1).Text <> "" Then
                If SAVEDATA Then
                    UKEPOS = False
                Else
                    UKEPOS = True
                End If
                Call Set_KuiCount_Data(0)
                ' UKEPOS is set again before the second call, so Set_KuiCount_Data(1) sees the
                ' same value as the first call even if that call changed it.
                If SAVEDATA Then
                    UKEPOS = False
                Else
                    UKEPOS = True
                End If
                Call Set_KuiCount_Data(1)
            End If
            If Opt_gm0000.Checked Then
                UKeP_Flg = 0
            Else
                UKeP_Flg = 1
            End If
        End If
    End Sub

#End Region

#Region "CheckBoxのイベント"

    Private Sub Chk_gm0000_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_gm0001.CheckedChanged, Chk_gm0000.CheckedChanged
        Dim chk As CheckBox = CType(sender, CheckBox)
        ' Character 10 is the last digit, so Chk_gm0000 gives 0 and Chk_gm0001 gives 1.
        Dim Index As Integer = CInt(Val(Mid(chk.Name, 10, 1)))
        Call Set_Chk_gm00_Enabled(chk, Index)
    End Sub

    Private Sub Chk_gm_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_gm0001.Enter, Chk_gm0001.MouseHover, Chk_gm0000.Enter, Chk_gm0000.MouseHover
        Dim chk As CheckBox = CType(sender, CheckBox)
        ' Characters 7-8 give the group and 9-10 the item; for example, Chk_gm0001 gives group 0,
        ' item 1.
        Dim nGrp As Integer = CInt(Val(Mid(chk.Name, 7, 2)))
        Dim nItm As Integer = CInt(Val(Mid(chk.Name, 9, 2)))
        ' Group 10 is looked up as 11; the combo box and group box handlers do not make this
        ' shift.
        If nGrp = 10 Then
            nGrp = nGrp + 1
        End If
        ' The status bar shows the Msg_Lst hint for this group, control type and item.
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(nGrp, Msg_Lst.Set_Type_Number(sender), nItm)
    End Sub

#End Region

#Region "TextBoxのイベント"

    Private Sub Txt_gm_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_gm0005.Enter, Txt_gm0004.Enter, Txt_gm0003.Enter, Txt_gm0002.Enter, Txt_gm0001.Enter, Txt_gm0009.Enter, Txt_gm0008.Enter, Txt_gm0007.Enter, Txt_gm0006.Enter, Txt_gm0000.Enter, Txt_gm0011.Enter, Txt_gm0010.Enter, Txt_gm0014.Enter, Txt_gm0013.Enter, Txt_gm0012.Enter, Txt_gm0020.Enter, Txt_gm0019.Enter, Txt_gm0017.Enter, Txt_gm0018.Enter, Txt_gm0016.Enter, Txt_gm0015.Enter, Txt_gm0023.Enter, Txt_gm0022.Enter, Txt_gm0021.Enter, Txt_gm0024.Enter, Txt_gm0025.Enter, Txt_gm0026.Enter
        Dim txt As TextBox = CType(sender, TextBox)
        Dim nGrp As Integer
        ' Uses the same name layout as the check box hint, without the group-10 shift.
        Dim nItm As Integer = CInt(Val(Mid(txt.Name, 9, 2)))
        nGrp = CInt(Val(Mid(txt.Name, 7, 2)))
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(nGrp, Msg_Lst.Set_Type_Number(sender), nItm)
    End Sub

    Private Sub Txt_gm_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Txt_gm0005.MouseDown, Txt_gm0004.MouseDown, Txt_gm0003.MouseDown, Txt_gm0002.MouseDown, Txt_gm0001.MouseDown, Txt_gm0009.MouseDown, Txt_gm0008.MouseDown, Txt_gm0007.MouseDown, Txt_gm0006.MouseDown, Txt_gm0000.MouseDown, Txt_gm0011.MouseDown, Txt_gm0010.MouseDown, Txt_gm0014.MouseDown, Txt_gm0013.MouseDown, Txt_gm0012.MouseDown, Txt_gm0020.MouseDown, Txt_gm0019.MouseDown, Txt_gm0017.MouseDown, Txt_gm0018.MouseDown, Txt_gm0016.MouseDown, Txt_gm0015.MouseDown, Txt_gm0023.MouseDown, Txt_gm0022.MouseDown, Txt_gm0021.MouseDown, Txt_gm0024.MouseDown, Txt_gm0025.MouseDown, Txt_gm0026.MouseDown
        Dim txt As TextBox = CType(sender, TextBox)
        ' Toggles on each click: the first click after entering selects all the text, and the next
        ' click leaves the caret where it was placed. Txt_gm_Leave resets the flag, so the cycle
        ' restarts on the next entry.
        If Not MD_TXT_SEL_FLG Then
            MD_TXT_SEL_FLG = True
        Else
            MD_TXT_SEL_FLG = False
        End If
        If MD_TXT_SEL_FLG Then
            txt.SelectAll()
        End If
    End Sub

    Private Sub Txt_gm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_gm0005.Leave, Txt_gm0004.Leave, Txt_gm0003.Leave, Txt_gm0002.Leave, Txt_gm0001.Leave, Txt_gm0009.Leave, Txt_gm0008.Leave, Txt_gm0007.Leave, Txt_gm0006.Leave, Txt_gm0000.Leave, Txt_gm0011.Leave, Txt_gm0010.Leave, Txt_gm0014.Leave, Txt_gm0013.Leave, Txt_gm0012.Leave, Txt_gm0020.Leave, Txt_gm0019.Leave, Txt_gm0017.Leave, Txt_gm0018.Leave, Txt_gm0016.Leave, Txt_gm0015.Leave, Txt_gm0023.Leave, Txt_gm0022.Leave, Txt_gm0021.Leave, Txt_gm0024.Leave, Txt_gm0025.Leave, Txt_gm0026.Leave
        Dim nGrp, nItm As Integer
        Dim txt As TextBox = CType(sender, TextBox)
        ' The four digits are read as one number and split; for example, 0011 gives group 0, item
        ' 11. CInt is applied to the digits directly, so every handled name must end in four
        ' digits.
        nItm = CInt(Mid(txt.Name, 7, 4))
        nGrp = CInt(Int(nItm / 100))
        nItm = nItm - nGrp * 100
        MD_TXT_SEL_FLG = False
        ' Only group 0 items other than item 0 are processed.
        If nGrp = 0 AndAlso nItm <> 0 Then
            Select Case nItm
                Case 10, 11
                    ' Items 10 and 11 map to directions 0 and 1 of Set_KuiCount_Data; other items
                    ' go to Leave_Txt_gm00.
                    Call Set_KuiCount_Data(nItm - 10)
                Case Else
                    Call Leave_Txt_gm00(nItm, txt)
            End Select
        End If
    End Sub

    Private Sub Txt_gm0303_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

#End Region

#Region "RadioButtonのイベント"

    Private Sub Opt_gm_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Opt_gm0001.Enter, Opt_gm0001.MouseHover, Opt_gm0000.Enter, Opt_gm0000.MouseHover, Opt_gm0002.Enter, Opt_gm0002.MouseHover, Opt_gm0003.Enter, Opt_gm0003.MouseHover, Opt_gm0009.Enter, Opt_gm0009.MouseHover, Opt_gm0008.Enter, Opt_gm0008.MouseHover
        Dim opt As RadioButton = CType(sender, RadioButton)
        ' Uses the same name parse and group-10 shift as Chk_gm_Enter.
        Dim nGrp As Integer = CInt(Val(Mid(opt.Name, 7, 2)))
        Dim nItm As Integer = CInt(Val(Mid(opt.Name, 9, 2)))
        If nGrp = 10 Then
            nGrp = nGrp + 1
        End If
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(nGrp, Msg_Lst.Set_Type_Number(sender), nItm)
    End Sub

#End Region

#Region "ComboBoxのイベント"

    Private Sub Cmb_gm_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_gm0001.Enter, Cmb_gm0001.MouseHover, Cmb_gm0000.Enter, Cmb_gm0000.MouseHover, Cmb_gm0011.Enter, Cmb_gm0011.MouseHover, Cmb_gm0010.Enter, Cmb_gm0010.MouseHover
        Dim cmb As ComboBox = CType(sender, ComboBox)
        ' No group-10 shift here, unlike the check box and radio button handlers.
        Dim nGrp As Integer = CInt(Val(Mid(cmb.Name, 7, 2)))
        Dim nItm As Integer = CInt(Val(Mid(cmb.Name, 9, 2)))
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(nGrp, Msg_Lst.Set_Type_Number(sender), nItm)
    End Sub

    Private Sub Cmb_gm0000_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_gm0001.SelectedIndexChanged, Cmb_gm0000.SelectedIndexChanged
        ' Redraws the plan with the same arguments as the grid handlers so that the combo choice
        ' shows at once.
        Draw_BK.DrawBlock_Knt_Pos(Pic_bm(0), Pic_gm(0), Cmb_gm00, Chk_gm00, Opt_gm0001.Checked, Opt_gm0002.Checked, 1, 1, 33, 7)
    End Sub

#End Region

#Region "GroupBoxのイベント"

    Private Sub Gpb_gm_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gpb_gm0003.MouseHover, Gpb_gm0001.MouseHover, Gpb_gm0002.MouseHover, Gpb_gm0004.MouseHover, Gpb_gm0000.MouseHover, Gpb_gm0005.MouseHover, Gpb_gm0006.MouseHover, Gpb_gm0009.MouseHover, Gpb_gm0011.MouseHover, Gpb_gm0010.MouseHover, Gpb_gm0007.MouseHover, Gpb_gm0008.MouseHover
        Dim gpb As GroupBox = CType(sender, GroupBox)
        ' Group boxes show their hint on hover only; they have no Enter handler.
        Dim nGrp As Integer = CInt(Val(Mid(gpb.Name, 7, 2)))
        Dim nItm As Integer = CInt(Val(Mid(gpb.Name, 9, 2)))
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(nGrp, Msg_Lst.Set_Type_Number(sender), nItm)
    End Sub

#End Region

#Region "メニュー処理_表示"

#Region " 結果表示 _Disp_Rslt"

#Region " 工事区分別詳細帳票"
    ''' <summary>
    ''' Reads the stored results behind a progress dialog and checks that they match the current
    ''' version and data. It then shows frmRslt modally.
    ''' </summary>
    Private Sub Disp_Rslt()
        Dim Rtn As Integer
        Dim Msg As String
        Dim MsgBoxStyle_Renamed As MsgBoxStyle
        Dim MsgBoxTitle As String

        Dim dlg As New ProgressDialog(System_Name,
            New System.ComponentModel.DoWorkEventHandler(AddressOf ProgressDialog_DoWork_Disp_Rslt), 100)
        dlg.ShowDialog(Me)
        ' 999 is the value the worker sets in e.Result when any read throws; in that case the
        ' results form is not shown.
        If dlg.Result = 999 Then
            dlg.Dispose()
            Exit Sub
        End If
        dlg.Dispose()

        Call SaveFileAs("PCJ_WIN.CAL", 1)

        ' Return codes: 1 or 2 prompt because the version differs, 3 prompts because the data
        ' differs, and 4 means no calculation exists, which ends here. Any other value goes
        ' straight to the results form.
        Rtn = OpenFileAs_CHK(PCJ_PATH & "\PCJ_WIN.CAL",
                                       PCJ_PATH & "\PCJ_WIN_SI.CAL")
        If Rtn = 1 Or Rtn = 2 Then
            Msg = "計算を行ったバージョンと現在使用しているバージョンが異なります" & vbCr & vbCr &
                   "計算結果を表示しますか？"
            ' DefaultButton2 makes No the default, so pressing Enter cancels the display.
            MsgBoxStyle_Renamed = MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical _
                Or MsgBoxStyle.Question

            MsgBoxTitle = "確認"
            If AS_MSG_BOX.AS_MSG(Msg, MsgBoxStyle_Renamed, MsgBoxTitle, Nothing) = MsgBoxResult.No Then Exit Sub

        ElseIf Rtn = 3 Then
            Msg = "計算を行ったデータと現在のデータが異なります" & vbCr & vbCr &
                "計算結果を表示しますか？"
            MsgBoxStyle_Renamed = MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical _
                Or MsgBoxStyle.Question

            MsgBoxTitle = "確認"
            If AS_MSG_BOX.AS_MSG(Msg, MsgBoxStyle_Renamed, MsgBoxTitle, Nothing) = MsgBoxResult.No Then Exit Sub
        ElseIf Rtn = 4 Then
            AS_MSG_BOX.AS_MSG("計算が実行されておりません" & vbCr & "計算を行ってから帳票印刷を行って下さい",
                          MsgBoxStyle.Critical, "注意", Nothing)
            Exit Sub
        End If

        frmRslt.ShowDialog()
    End Sub
    ''' <summary>
    ''' Runs on the dialog's background worker: it prepares PCJ_WIN.Cal, loads the base data, and
    ''' then loads the results for each active direction.
    ''' </summary>
    Private Sub ProgressDialog_DoWork_Disp_Rslt(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim bw As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        Dim Index As Integer

        bw.ReportProgress(0, "計算結果読込中")
        ' PCJ_WIN.Calを読むため
        ChDrive(PCJ_PATH)
        ' Changes drive and directory so the relative file names below resolve in PCJ_PATH; the
        ' process keeps this current directory afterwards.
        ChDir(PCJ_PATH)

        ' Deletes any existing PCJ_WIN_SI.CAL first.
        If Dir("PCJ_WIN_SI.CAL") <> "" Then Kill("PCJ_WIN_SI.CAL")

        Call Run_PCFileCreate(1) 'PCJ_WIN.Cal作成
        Threading.Thread.Sleep(1)
        bw.ReportProgress(1, "計算結果読込中")

        Try
            Read_CalShgn()
            Read_Rslt_Khn()
            For Index = 0 To 1
                ' A direction whose S_Hoko is 0 is skipped.
                If khn.S_Hoko(Index) = 0 Then Continue For
                ' 0 also reads the section data (*_shgn.csv) that the inline edits of frmRslt
                ' recompute from; the stored results read next replace what they share.
                Read_HRpData(Index, 0)
                Read_RsltData(Index)
            Next Index

        Catch ex As Exception
            ' The exception itself is discarded; only the 999 code reaches Disp_Rslt.
            e.Result = 999
            Exit Sub
        End Try

    End Sub
#End Region

    Private Sub MenuItem_Chinka_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_Chinka.Click
        frmChinka.ShowDialog()
    End Sub
    ''' <summary>
    ''' Lowers the stored elevations by ckr, so a positive ckr moves them down; for example, ckr 0.2
    ''' turns a Jobu_Up of 3.5 into 3.3.
    ''' </summary>
    Public Sub Set_Cal_Chinka(ByVal ckr As Double)  'USE OK 014
        Dim jnp As Integer
        Dim knp As Integer
        Dim typ As Integer
        Dim Ip As Integer

        Call ChkPCJData()

        blgdata.Kihon.Jobu_Up = blgdata.Kihon.Jobu_Up - ckr     ' 天端高さ
        blgdata.Kihon.Jobu_Dw = blgdata.Kihon.Jobu_Dw - ckr     ' 天端高さ Down側
        blgdata.Kihon.F_Suishin = blgdata.Kihon.F_Suishin - ckr     ' 水心高さ
        blgdata.Kihon.B_Suishin = blgdata.Kihon.B_Suishin - ckr     ' 水心高さ Back側

        ' With no pile in either direction, only the four base levels above are lowered.
        If Kui_P(0) > 0 And Kui_P(1) > 0 Then
            For jnp = 1 To Kui_P(0)
                For knp = 1 To Kui_P(1)
                    For typ = 0 To 1
                        ' Fsk levels are 0-based, and only those with LvSW 0 are shifted; the
                        ' others keep their stored values.
                        For Ip = 0 To Pile(jnp).KRow(knp).Fsk(typ).Np - 1
                            If Pile(jnp).KRow(knp).Fsk(typ).LvSW(Ip) = 0 Then
                                Pile(jnp).KRow(knp).Fsk(typ).LvHe(Ip) = Pile(jnp).KRow(knp).Fsk(typ).LvHe(Ip) - ckr
                            End If
                        Next
                    Next
                    ' --- 土被り
                    For Ip = 1 To Pile(jnp).KRow(knp).Doso.Np
                        ' Doso elevations are indexed 1 to Np, unlike the Fsk levels.
                        Pile(jnp).KRow(knp).Doso.Hyoko(Ip) = Pile(jnp).KRow(knp).Doso.Hyoko(Ip) - ckr
                    Next Ip
                    ' The two reinforcement elevations are shifted only when sw_Hokyo is non-zero.
                    If Pile(jnp).KRow(knp).Hky.sw_Hokyo <> 0 Then
                        For Ip = 0 To 1
                            Pile(jnp).KRow(knp).Hky.Hyoko(Ip) = Pile(jnp).KRow(knp).Hky.Hyoko(Ip) - ckr
                        Next Ip
                    End If
                Next
            Next
        End If

        ' Refreshes the tabs for SelPtnB from the shifted data.
        Call SetTabData(SelPtnB)

        ' A zero shift leaves the dirty and calculation states unchanged; any other shift sets
        ' both to -1.
        If Not ckr = 0 Then
            FState.Dirty = -1
            FState.CAL = -1
        End If
    End Sub
#End Region

#Region "杭芯位置一覧表示"
    Private Sub MenuItem_Dsp_KuiPos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_Dsp_KuiPos.Click
        ' Only toggles the check; the CheckedChanged handler opens or closes the window, so
        ' setting Checked from code has the same effect.
        MenuItem_Dsp_KuiPos.Checked = Not MenuItem_Dsp_KuiPos.Checked
    End Sub
    Private Sub MenuItem_Dsp_KuiPos_CheckedChanged(sender As Object,
                                                   e As EventArgs) Handles MenuItem_Dsp_KuiPos.CheckedChanged
        If MenuItem_Dsp_KuiPos.Checked = False Then
            ' Closes the window only when frmBKDsp_Flg is non-zero.
            If frmBKDsp_Flg <> 0 Then
                frmBKDsp.Close()
            End If
        Else
            Call frmDsp_Show(True, True)
            ' The window is shown even when no tab is selected, but it is then left without data.
            If Sel_TabC_Index < 0 Then Exit Sub
            If sw_KntPos Then
                frmBKDsp.Get_KuiPos_Data(Sel_TabC_Index, Sel_TabP_Index)
            Else
                frmBKDsp.Dsp_Clear()
            End If
        End If
    End Sub
    Private Sub MenuItem_Dsp_KuiPos_Dt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_Dsp_KuiPos_00.Click, MenuItem_Dsp_KuiPos_01.Click, MenuItem_Dsp_KuiPos_02.Click, MenuItem_Dsp_KuiPos_03.Click   'USE OK 005
        Dim nDt As Integer
        Dim I As Integer

        ' Characters 21-22 of MenuItem_Dsp_KuiPos_00 to _03 give 0 to 3.
        nDt = Val(Mid(CType(sender, System.Windows.Forms.ToolStripMenuItem).Name, 21, 2))
        ' Works like a radio group that also allows no selection: the clicked item toggles, and
        ' the other three are cleared.
        For I = 0 To 3
            If I <> nDt Then
                Dsp_KuiPos_Dt(I).Checked = False
            Else
                Dsp_KuiPos_Dt(I).Checked = Not Dsp_KuiPos_Dt(I).Checked
            End If
        Next I
        ' Refreshes the window only when it is on and a tab is selected.
        If MenuItem_Dsp_KuiPos.Checked Then
            If Sel_TabC_Index < 0 Then Exit Sub
            Call frmDsp_Show(True, True)
        End If

    End Sub
#End Region

#Region "杭伏図表示"
    Private Sub MenuItem_Dsp_Moshiki_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_Dsp_Moshiki.Click
        ' As with the pile-position menu, the click only toggles Checked, and CheckedChanged does
        ' the work.
        MenuItem_Dsp_Moshiki.Checked = Not MenuItem_Dsp_Moshiki.Checked
    End Sub

    Private Sub MenuItem_Dsp_Moshiki_CheckedChanged(sender As Object,
                                                    e As EventArgs) Handles MenuItem_Dsp_Moshiki.CheckedChanged
        If MenuItem_Dsp_Moshiki.Checked = False Then
            If frmMSK_Flg <> 0 Then
                frmMSK.Close()
            End If
        Else
            Call frmDsp_Show(True, True)
            ' With sw_KntPos at 0, the window is shown but not loaded.
            If sw_KntPos = 0 Then Exit Sub

            frmMSK.Get_Sanbashi_Data(Sel_TabC_Index, Sel_TabP_Index)
        End If
    End Sub
#End Region

#End Region

End Class

' Sets up and runs one input form. A three-row, two-column grid is laid out, then filled from and
' written back to the Blgdata record chosen by a combo box. Most of the form's controls share
' handlers that read a group number and an item number from digits in the control's name. Those
' numbers pick the status-bar text from Disp_Msg, and some of them also switch which panel of a
' pair is visible. Text boxes share one click flag that Leave resets, and Leave also reformats the
' number to a precision chosen by its item number. Set_Grid_Rn_Sgn must run before the two data
' routines, which rely on its three rows and two named columns.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class FrmM_SelnovoHri
    Inherits System.Windows.Forms.Form

    '==================================================
    '　機能：ｸﾞﾘｯﾄﾞﾋﾞｭｰの基本設定
    '==================================================
    Public Sub Set_Grid_Rn_Sgn(Grid As AEC_GRID)

        Dim i As Integer
        ' GrdW and GrdH start at 1 and add up the column widths and row heights, so the grid ends
        ' up 1 pixel larger than its cells in each direction; three rows of 21 give a height of 1
        ' + 63 = 64.
        Dim GrdW As Single = 1
        Dim GrdH As Single = 1

        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Grid.ColumnHeadersHeight = 16
        Grid.RowHeadersWidth = 28
        ' Both header strips are hidden, so the width and height set below cover only the cells.
        Grid.RowHeadersVisible = False
        Grid.ColumnHeadersVisible = False
        Grid.StandardTab = True
        Grid.BorderStyle = BorderStyle.None

        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect

        Grid.Set_GridofRowCount_TxtAll(2)

        Grid.Font = moFnt
        Grid.RowCount = 3
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
            GrdH = GrdH + Grid.Rows(i).Height
        Next
        ' This loop covers however many columns exist at this point, while the code below names
        ' columns 0 and 1, so at least two must exist; with two columns GrdW ends at 1 + 2 × 136 =
        ' 273.
        For i = 0 To Grid.Columns.Count - 1
            Grid.Columns(i).Width = 136
            GrdW = GrdW + Grid.Columns(i).Width
            Grid.AEC_HelpMsgTxt(i, 0) = "梁に関する諸元（配筋配置位置、有効かぶり）を入力します"

        Next
        ' Help text is given for row 0 of each column, and it is shown in this form's status label
        ' once the flag is set.
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True

        Grid.Columns(0).HeaderText = "連結部諸元１"
        Grid.Columns(1).HeaderText = "連結部諸元２"
        ' DataPropertyName matches the header text, so any bound source would need members with
        ' these same names.
        Grid.Columns(0).DataPropertyName = "連結部諸元１"
        Grid.Columns(1).DataPropertyName = "連結部諸元２"
        Grid.Width = GrdW
        Grid.Height = GrdH

        Grid.AEC_LineNoFlag = True
        Grid.AEC_EnterFlg = True
        ' Making cell (0,0) current and then clearing the selection leaves a current cell with no
        ' highlight; an exception here, such as on a grid with no cells, is swallowed so setup
        ' still finishes.
        Try
            Grid.CurrentCell = Grid.Item(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception

        End Try

    End Sub
    '==================================================
    '　機能：ｸﾞﾘｯﾄﾞﾋﾞｭｰの表示
    '==================================================
    Public Sub Set_Grid_Rn_Sgn_Data(Grid As AEC_GRID)

        Dim j As Integer
        Dim HrNo As Integer
        Dim PcdNo As Integer = 1

        ' PcdNo is fixed at 1, so only that RC entry is used; the Hr index comes from the current
        ' choice of cmb_HR_Nm(1) mapped through HRNm(1).p.
        HrNo = HRNm(PcdNo).p(cmb_HR_Nm(PcdNo))
        For j = 0 To 1
            ' Rows 0, 1 and 2 show ykBh, jkTK and jkBh, and column j shows element j of each; the
            ' "##0" format drops decimals with rounding, so 12.6 shows as 13.
            Grid.Rows(0).Cells(j).Value = Format$(Blgdata.Jobuko.PC.RC(PcdNo).Hr(HrNo).ykBh(j), "##0")
            Grid.Rows(1).Cells(j).Value = Format$(Blgdata.Jobuko.PC.RC(PcdNo).Hr(HrNo).jkTK(j), "##0")
            Grid.Rows(2).Cells(j).Value = Format$(Blgdata.Jobuko.PC.RC(PcdNo).Hr(HrNo).jkBh(j), "##0")
        Next j

        '表示インデックス退避
        Grid.Dsp_Grid_IdxC = HrNo
        ' HrNo is stored as the display column index and the row index is reset to 0 before the
        ' change colors are applied again.
        Grid.Dsp_Grid_IdxR = 0
        Grid.HighlightGridErrorBackColor()     'ｸﾞﾘｯﾄﾞ変更色の再設定
    End Sub

    '==================================================
    '　機能：スプレッドシートの取得
    '==================================================
    Public Sub Get_Grid_Rn_Sgn_Data(Grid As AEC_GRID)

        Dim j As Integer
        Dim HrNo As Integer
        Dim PcdNo As Integer = 1

        ' EndEdit commits the cell being edited first; without it the value typed in the active
        ' cell would not yet be in its Value, and the old value would be saved.
        Grid.EndEdit()

        ' The record is chosen from the combo's current selection in the same way as when the grid
        ' is filled; if the selection changed in between, these values go to the newly chosen
        ' record.
        HrNo = HRNm(PcdNo).p(cmb_HR_Nm(PcdNo))
        For j = 0 To 1
            ' Val reads only the leading number of the cell text, so "12abc" stores 12 and
            ' non-numeric text stores 0; no range check is made here.
            Blgdata.Jobuko.PC.RC(PcdNo).Hr(HrNo).ykBh(j) = Val(Grid.Rows(0).Cells(j).Value)
            Blgdata.Jobuko.PC.RC(PcdNo).Hr(HrNo).jkTK(j) = Val(Grid.Rows(1).Cells(j).Value)
            Blgdata.Jobuko.PC.RC(PcdNo).Hr(HrNo).jkBh(j) = Val(Grid.Rows(2).Cells(j).Value)
        Next j

    End Sub


    '------------------------------------------------------------------------------------------------------------------
    Private Sub Btn_gmHoro_Click(sender As Object, e As EventArgs) Handles Btn_gm0327.Click, Btn_gm0326.Click
        Dim i As Integer
        ' The names are Btn_gm0326 and Btn_gm0327, so the tenth character is 6 or 7; subtracting 6
        ' gives 0 for the back button and 1 for the forward button.
        i = Val(Mid$(DirectCast(sender, System.Windows.Forms.Button).Name, 10, 1)) - 6

        ' SelHoro cycles between 0 and 1 with wrap-around: back from 0 gives 1 and forward from 1
        ' gives 0.
        Select Case (i)
            Case 0
                SelHoro = SelHoro - 1
                If SelHoro < 0 Then SelHoro = 1
            Case 1
                SelHoro = SelHoro + 1
                If SelHoro > 1 Then SelHoro = 0
        End Select
        ' The loop reuses i; only the panel and label at index SelHoro stay visible and the other
        ' pair is hidden.
        For i = 0 To 1
            If SelHoro = i Then
                Pnl_gm03(i).Visible = True
                Lbl_gm03(i).Visible = True
            Else
                Pnl_gm03(i).Visible = False
                Lbl_gm03(i).Visible = False
            End If
        Next i
    End Sub

    Private Sub Btn_gm0305_Click(sender As Object, e As EventArgs) Handles Btn_gm0305.Click
        ' The form opens modally, so this handler returns only after frmYHnsn closes.
        frmYHnsn.ShowDialog()
    End Sub


    Private Sub Chk_gm0303_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0303.CheckedChanged
        ' The three text boxes can be edited only while this box is ticked.
        Txt_gm0361.Enabled = Chk_gm0303.Checked
        Txt_gm0362.Enabled = Chk_gm0303.Checked
        Txt_gm0363.Enabled = Chk_gm0303.Checked
    End Sub

	Private Sub Chk_gm0304_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0304.CheckedChanged
        ' The panel switch is the same one the Enter handler makes; the two picture boxes at index
        ' 4 are then redrawn with the new checked state.
        Pnl_gm0303.Visible = True
        Pnl_gm0302.Visible = False
        Call DrawYokoKeta(Pic_bm(4), Pic_gm(4), Chk_gm0304.Checked)
    End Sub

    Private Sub Btn_gm_Horo_Click(sender As Object, e As EventArgs) Handles Btn_gm0303.Click, Btn_gm0302.Click, Btn_gm0301.Click, Btn_gm0300.Click
        ' The tenth character is the last digit of Btn_gm0300 to Btn_gm0303: 0 selects the first
        ' item, 1 the previous, 2 the next and 3 the last.
        Dim Idx As Integer = Val(Mid$(DirectCast(sender, System.Windows.Forms.Button).Name, 10, 1))
        Dim SelIdx As Integer = Cmb_gm0300.SelectedIndex

        Select Case (Idx)
            Case 0
                SelIdx = 0
            Case 1
                ' Previous and next are clamped, not wrapped: with five items and index 4
                ' selected, next gives 5, which is not below 5, so it stays 4; previous from 0
                ' stays 0.
                SelIdx = SelIdx - 1
                If SelIdx < 0 Then SelIdx = 0
            Case 2
                SelIdx = SelIdx + 1
                If SelIdx >= (Cmb_gm0300.Items.Count - 0) Then SelIdx = (Cmb_gm0300.Items.Count - 1)
            Case 3
                SelIdx = (Cmb_gm0300.Items.Count - 1)
        End Select
        ' Assigning SelectedIndex raises SelectedIndexChanged when the index actually changes,
        ' just as a pick by the user does.
        Cmb_gm0300.SelectedIndex = SelIdx

    End Sub

    Private Sub Chk_gm0304_Enter(sender As Object, e As EventArgs) Handles Chk_gm0304.Enter
        ' Focusing the check box shows Pnl_gm0303 even before its state changes, which matches the
        ' CheckedChanged handler.
        Pnl_gm0303.Visible = True
        Pnl_gm0302.Visible = False
    End Sub


    Private Sub Chk_gm0305_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0305.CheckedChanged

        ' Exactly one of the two panels is visible: Pnl_gm0304 when unchecked, Pnl_gm0305 when
        ' checked.
        If Chk_gm0305.Checked = False Then
            Pnl_gm0304.Visible = True
            Pnl_gm0305.Visible = False
        Else
            Pnl_gm0304.Visible = False
            Pnl_gm0305.Visible = True
        End If

    End Sub

    '==============================================================================
    '   機能:ﾃｷｽﾄボックスのEnterｲﾍﾞﾝﾄ処理
    ' 引数:  sender   ：イベントの発生元
    '       e        ：イベントのデータ
    ' 戻値:  なし
    '==============================================================================
    Private Sub Txt_gm_Enter(sender As Object, e As EventArgs) _
     Handles Txt_gm0300.Enter, Txt_gm0301.Enter, Txt_gm0302.Enter, Txt_gm0303.Enter, Txt_gm0304.Enter, Txt_gm0305.Enter,
             Txt_gm0310.Enter, Txt_gm0311.Enter, Txt_gm0312.Enter, Txt_gm0313.Enter, Txt_gm0314.Enter,
             Txt_gm0315.Enter, Txt_gm0316.Enter, Txt_gm0317.Enter, Txt_gm0318.Enter, Txt_gm0319.Enter,
             Txt_gm0320.Enter, Txt_gm0321.Enter, Txt_gm0322.Enter, Txt_gm0323.Enter, Txt_gm0324.Enter,
             Txt_gm0325.Enter, Txt_gm0326.Enter, Txt_gm0327.Enter, Txt_gm0328.Enter, Txt_gm0329.Enter,
             Txt_gm0330.Enter, Txt_gm0331.Enter, Txt_gm0332.Enter, Txt_gm0333.Enter, Txt_gm0334.Enter,
             Txt_gm0335.Enter, Txt_gm0336.Enter,
             Txt_gm0340.Enter, Txt_gm0341.Enter, Txt_gm0342.Enter, Txt_gm0343.Enter, Txt_gm0344.Enter,
             Txt_gm0345.Enter, Txt_gm0346.Enter, Txt_gm0347.Enter, Txt_gm0348.Enter, Txt_gm0349.Enter,
             Txt_gm0350.Enter, Txt_gm0351.Enter, Txt_gm0352.Enter, Txt_gm0353.Enter, Txt_gm0354.Enter,
             Txt_gm0355.Enter, Txt_gm0356.Enter, Txt_gm0357.Enter, Txt_gm0358.Enter, Txt_gm0359.Enter,
             Txt_gm0360.Enter, Txt_gm0361.Enter, Txt_gm0362.Enter, Txt_gm0363.Enter, Txt_gm0364.Enter, Txt_gm0365.Enter

        Dim WYD(1) As Integer
        Dim ij As Integer

        ' In a name such as Txt_gm0312, characters 7-8 give group 3 and characters 9-10 give item
        ' 12.
        Dim Txt As System.Windows.Forms.TextBox = DirectCast(sender, System.Windows.Forms.TextBox)

        'インデックスの取得
        Dim Index As Integer = Val(Mid$(Txt.Name, 9, 2))

        'グループインデックスの取得
        Dim Gidx As Integer = Val(Mid$(Txt.Name, 7, 2))
        ij = Index

        ' Items 10 to 22 bring Pnl_gm0303 forward and hide Pnl_gm0302, the same switch made when
        ' hovering over group boxes 4 and 5 of group 3; other items leave the panels as they are.
        Select Case True
            Case ij >= 10 And ij <= 22

                Pnl_gm0303.Visible = True
                Pnl_gm0302.Visible = False

        End Select

        ' The message, looked up by group, control type and item, goes to frmMain's status label
        ' and not this form's own.
        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(Gidx, Set_Type_Number(sender), Index)
    End Sub
    '==============================================================================
    '   機能:ﾃｷｽﾄボックスのMouseDownｲﾍﾞﾝﾄ処理
    ' 引数:  sender   ：イベントの発生元
    '       e        ：イベントのデータ
    ' 戻値:  なし
    '==============================================================================
    Private Sub Txt_gm_MouseDown(sender As Object, e As MouseEventArgs) _
     Handles Txt_gm0300.MouseDown, Txt_gm0301.MouseDown, Txt_gm0302.MouseDown, Txt_gm0303.MouseDown, Txt_gm0304.MouseDown, Txt_gm0305.MouseDown,
             Txt_gm0310.MouseDown, Txt_gm0311.MouseDown, Txt_gm0312.MouseDown, Txt_gm0313.MouseDown, Txt_gm0314.MouseDown,
             Txt_gm0315.MouseDown, Txt_gm0316.MouseDown, Txt_gm0317.MouseDown, Txt_gm0318.MouseDown, Txt_gm0319.MouseDown,
             Txt_gm0320.MouseDown, Txt_gm0321.MouseDown, Txt_gm0322.MouseDown, Txt_gm0323.MouseDown, Txt_gm0324.MouseDown,
             Txt_gm0325.MouseDown, Txt_gm0326.MouseDown, Txt_gm0327.MouseDown, Txt_gm0328.MouseDown, Txt_gm0329.MouseDown,
             Txt_gm0330.MouseDown, Txt_gm0331.MouseDown, Txt_gm0332.MouseDown, Txt_gm0333.MouseDown, Txt_gm0334.MouseDown,
             Txt_gm0335.MouseDown, Txt_gm0336.MouseDown,
             Txt_gm0340.MouseDown, Txt_gm0341.MouseDown, Txt_gm0342.MouseDown, Txt_gm0343.MouseDown, Txt_gm0344.MouseDown,
             Txt_gm0345.MouseDown, Txt_gm0346.MouseDown, Txt_gm0347.MouseDown, Txt_gm0348.MouseDown, Txt_gm0349.MouseDown,
             Txt_gm0350.MouseDown, Txt_gm0351.MouseDown, Txt_gm0352.MouseDown, Txt_gm0353.MouseDown, Txt_gm0354.MouseDown,
             Txt_gm0355.MouseDown, Txt_gm0356.MouseDown, Txt_gm0357.MouseDown, Txt_gm0358.MouseDown, Txt_gm0359.MouseDown,
             Txt_gm0360.MouseDown, Txt_gm0361.MouseDown, Txt_gm0362.MouseDown, Txt_gm0363.MouseDown, Txt_gm0364.MouseDown, Txt_gm0365.MouseDown

        Dim Txt As System.Windows.Forms.TextBox = DirectCast(sender, System.Windows.Forms.TextBox)

        ' The flag flips on every click and Leave resets it to False, so the first click in a box
        ' selects all of its text, the second leaves the caret where clicked, and the third
        ' selects all again; one flag serves every text box.
        If MD_TXT_SEL_FLG = False Then
            MD_TXT_SEL_FLG = True
        Else
            MD_TXT_SEL_FLG = False
        End If

        'テキストボックス内容選択（全選択）
        If MD_TXT_SEL_FLG = True Then

            Txt.SelectAll()

        End If

    End Sub
    '==============================================================================
    '   機能:ﾃｷｽﾄボックスのLeaveｲﾍﾞﾝﾄ処理
    ' 引数:  sender   ：イベントの発生元
    '       e        ：イベントのデータ
    ' 戻値:  なし
    '==============================================================================
    Private Sub Txt_gm_Leave(sender As Object, e As EventArgs) _
     Handles Txt_gm0300.Leave, Txt_gm0301.Leave, Txt_gm0302.Leave, Txt_gm0303.Leave, Txt_gm0304.Leave, Txt_gm0305.Leave,
             Txt_gm0310.Leave, Txt_gm0311.Leave, Txt_gm0312.Leave, Txt_gm0313.Leave, Txt_gm0314.Leave,
             Txt_gm0315.Leave, Txt_gm0316.Leave, Txt_gm0317.Leave, Txt_gm0318.Leave, Txt_gm0319.Leave,
             Txt_gm0320.Leave, Txt_gm0321.Leave, Txt_gm0322.Leave, Txt_gm0323.Leave, Txt_gm0324.Leave,
             Txt_gm0325.Leave, Txt_gm0326.Leave, Txt_gm0327.Leave, Txt_gm0328.Leave, Txt_gm0329.Leave,
             Txt_gm0330.Leave, Txt_gm0331.Leave, Txt_gm0332.Leave, Txt_gm0333.Leave, Txt_gm0334.Leave,
             Txt_gm0335.Leave, Txt_gm0336.Leave,
             Txt_gm0340.Leave, Txt_gm0341.Leave, Txt_gm0342.Leave, Txt_gm0343.Leave, Txt_gm0344.Leave,
             Txt_gm0345.Leave, Txt_gm0346.Leave, Txt_gm0347.Leave, Txt_gm0348.Leave, Txt_gm0349.Leave,
             Txt_gm0350.Leave, Txt_gm0351.Leave, Txt_gm0352.Leave, Txt_gm0353.Leave, Txt_gm0354.Leave,
             Txt_gm0355.Leave, Txt_gm0356.Leave, Txt_gm0357.Leave, Txt_gm0358.Leave, Txt_gm0359.Leave,
             Txt_gm0360.Leave, Txt_gm0361.Leave, Txt_gm0362.Leave, Txt_gm0363.Leave, Txt_gm0364.Leave, Txt_gm0365.Leave

        ' Leave parses the name differently from Enter but gets the same pair: Txt_gm0312 gives
        ' 312, Int(312 / 100) gives group 3, and 312 - 300 leaves item 12.
        Dim Index As Integer
        Dim Gidx As Integer
        Dim Txt As System.Windows.Forms.TextBox = DirectCast(sender, System.Windows.Forms.TextBox)

        'インデックスの取得
        Index = CInt(Mid$(Txt.Name, 7, 4))

        'グループインデックスの取得
        Gidx = CInt(Int(Index / 100))

        Index = Index - Gidx * 100

        ' Resetting the flag makes the next click in any text box select all.
        MD_TXT_SEL_FLG = False

        ' Text is reformatted only after focus leaves, so it stays as typed while it is being
        ' edited.
        Leave_Txt_gm03(Index, Txt)

    End Sub
    '==============================================================================
    '   機能:ﾃｷｽﾄボックスの表示書式設定
    ' 引数:  Index  ：テキストボックスのインデックス
    ' 　　　 Txt    ：対象のテキストボックス
    ' 戻値:  なし
    '==============================================================================
    Private Sub Leave_Txt_gm03(Index As Integer, Txt As System.Windows.Forms.TextBox)

        ' The item number sets the number of decimals; because Val reads only a leading number,
        ' text such as "abc" becomes 0 in that format, while items with no case here, such as 48
        ' and 60, keep their text unchanged.
        Select Case Index
            Case 0, 35, 36, 49, 55, 61 To 63
                Txt.Text = Format$(Val(Txt.Text), "##0")
            Case 2, 4
                Txt.Text = Format$(Val(Txt.Text), "#0.0")
            Case 1, 3, 5
                ' Three decimals with rounding: 1.23456 becomes 1.235 and 2 becomes 2.000.
                Txt.Text = Format$(Val(Txt.Text), "#0.000")
            Case 46, 47, 59
                ' Five decimals: 0.1 becomes 0.10000.
                Txt.Text = Format$(Val(Txt.Text), "##0.00000")
            Case 10 To 22, 40 To 43, 50 To 54, 56, 57
                Txt.Text = Format$(Val(Txt.Text), "##0.000")
            Case 31 To 34, 64, 65
                Txt.Text = Format$(Val(Txt.Text), "##0.00")
            Case 25 To 30, 44, 45, 58
                Txt.Text = Format$(Val(Txt.Text), "##0.0")
            Case 23, 24
                Txt.Text = Format$(Val(Txt.Text), "#0")
        End Select

    End Sub
    '==============================================================================
    '   機能:ｵﾌﾟｼｮﾝﾎﾞﾀﾝｸﾘｯｸ処理
    ' 引数:  sender イベントの発生元
    ' 　　　 e      イベントのデータ
    ' 戻値:  なし
    '==============================================================================
    Private Sub Opt_gm_Enter(sender As Object, e As EventArgs) _
		Handles Opt_gm0300.Enter, Opt_gm0301.Enter, Opt_gm0300.MouseHover, Opt_gm0301.MouseHover

        Dim rdo As System.Windows.Forms.RadioButton = DirectCast(sender, System.Windows.Forms.RadioButton)
        ' Group and item come from characters 7-8 and 9-10, as for text boxes; one handler serves
        ' both Enter and MouseHover, so hovering shows the same message as focusing.
        Dim GIdx As Integer = Val(Mid$(rdo.Name, 7, 2))
        Dim Idx As Integer = Val(Mid$(rdo.Name, 9, 2))

        '層指定以外で処理を有効
        If GIdx = 10 Then GIdx = GIdx + 1

        ' Group 10 has already been shifted to 11 by this point, so Disp_Msg receives 11 for it.
        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(GIdx, Set_Type_Number(sender), Idx)
    End Sub
    '==============================================================================
    '   機能:ｺﾝﾎﾞﾎﾞｯｸｽのEnterｲﾍﾞﾝﾄ処理
    ' 引数:  sender イベントの発生元
    ' 　　　 e      イベントのデータ
    ' 戻値:  なし
    '==============================================================================
    Private Sub Cmb_gm_Enter(sender As Object, e As EventArgs) _
		Handles Cmb_gm0300.Enter, Cmb_gm0301.Enter, Cmb_gm0302.Enter, Cmb_gm0303.Enter, Cmb_gm0304.Enter, Cmb_gm0305.Enter,
                Cmb_gm0300.MouseHover, Cmb_gm0301.MouseHover, Cmb_gm0302.MouseHover, Cmb_gm0303.MouseHover, Cmb_gm0304.MouseHover, Cmb_gm0305.MouseHover

        ' Combo boxes use the same name layout, so Cmb_gm0305 gives group 3 and item 5; the
        ' message appears on both focus and hover.
        Dim Cmb As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)

        'インデックスの取得
        Dim Idx As Integer = Val(Mid$(Cmb.Name, 9, 2))

        'グループインデックスの取得
        Dim GIdx As Integer = Val(Mid$(Cmb.Name, 7, 2))


        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(GIdx, Set_Type_Number(sender), Idx)
    End Sub
    '==============================================================================
    '   機能:ﾁｪｯｸﾎﾞｯｸｽのEnterｲﾍﾞﾝﾄ処理
    ' 引数:  sender   ：イベントの発生元
    '       e        ：イベントのデータ
    ' 戻値:  なし
    '==============================================================================
    Private Sub Chk_gm_Enter(sender As Object, e As EventArgs) _
     Handles Chk_gm0300.Enter, Chk_gm0301.Enter, Chk_gm0302.Enter, Chk_gm0300.MouseHover, Chk_gm0301.MouseHover, Chk_gm0302.MouseHover
        Dim Chk As System.Windows.Forms.CheckBox = DirectCast(sender, System.Windows.Forms.CheckBox)

        'インデックスの取得
        Dim Idx As Integer = Val(Mid$(Chk.Name, 9, 2))

        'グループインデックスの取得
        Dim GIdx As Integer = Val(Mid$(Chk.Name, 7, 2))

        '層指定以外で処理を有効
        If GIdx = 10 Then GIdx = GIdx + 1

        ' As with the radio buttons, group 10 is passed to Disp_Msg as 11.
        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(GIdx, Set_Type_Number(sender), Idx)
    End Sub
    '==============================================================================
    '   機能:ｸﾞﾙｰﾌﾟﾎﾞｯｸｽMouseHoverイベント処理
    ' 引数:  sender   ：イベントの発生元
    '       e        ：イベントのデータ
    ' 戻値:  なし
    '==============================================================================
    Private Sub Gpb_gm_MouseHover(sender As Object, e As EventArgs) _
     Handles Gpb_gm0301.MouseHover, Gpb_gm0302.MouseHover, Gpb_gm0300.MouseHover, Gpb_gm0303.MouseHover, Gpb_gm0306.MouseHover,
             Gpb_gm0307.MouseHover, Gpb_gm0304.MouseHover, Gpb_gm0305.MouseHover, Gpb_gm0316.MouseHover, Gpb_gm0314.MouseHover,
             Gpb_gm0311.MouseHover, Gpb_gm0312.MouseHover, Gpb_gm0313.MouseHover, Gpb_gm0315.MouseHover, Gpb_gm0308.MouseHover,
             Gpb_gm0310.MouseHover, Gpb_gm0309.MouseHover

        ' Gpb_gm0304 gives group 3 and item 4; group boxes are wired only for MouseHover, so
        ' hovering alone switches the panels below.
        Dim gpb As System.Windows.Forms.GroupBox = DirectCast(sender, System.Windows.Forms.GroupBox)

        'インデックスの取得
        Dim Idx As Integer = Val(Mid$(gpb.Name, 9, 2))

        'グループインデックスの取得
        Dim GIdx As Integer = Val(Mid$(gpb.Name, 7, 2))

        ' In group 3, items 4 and 5 show Pnl_gm0303 and item 6 shows Pnl_gm0302; other items
        ' change no panel but still update the status text.
        If GIdx = 3 Then
            Select Case Idx
                Case 4, 5        '連結部形状
                    Pnl_gm0302.Visible = False
                    Pnl_gm0303.Visible = True

                Case 6          '膨らみ寸法
                    Pnl_gm0302.Visible = True
                    Pnl_gm0303.Visible = False

            End Select
        End If

        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(GIdx, Set_Type_Number(sender), Idx)
    End Sub
    '==============================================================================
    '   機能:ﾎﾞﾀﾝのEnterイベント処理
    ' 引数:  sender   ：イベントの発生元
    '       e        ：イベントのデータ
    ' 戻値:  なし
    '==============================================================================
    Private Sub Btn_gm_Enter(sender As Object, e As EventArgs) _
        Handles Btn_gm0300.Enter, Btn_gm0301.Enter, Btn_gm0302.Enter, Btn_gm0303.Enter, Btn_gm0300.MouseHover, Btn_gm0301.MouseHover, Btn_gm0302.MouseHover, Btn_gm0303.MouseHover,
                Btn_gm0304.Enter, Btn_gm0304.MouseHover,
                Btn_gm0310.Enter, Btn_gm0311.Enter, Btn_gm0312.Enter, Btn_gm0313.Enter, Btn_gm0314.Enter,
                Btn_gm0310.MouseHover, Btn_gm0311.MouseHover, Btn_gm0312.MouseHover, Btn_gm0313.MouseHover, Btn_gm0314.MouseHover,
                Btn_gm0320.Enter, Btn_gm0321.Enter, Btn_gm0322.Enter, Btn_gm0323.Enter, Btn_gm0324.Enter, Btn_gm0325.Enter,
                Btn_gm0320.MouseHover, Btn_gm0321.MouseHover, Btn_gm0322.MouseHover, Btn_gm0323.MouseHover, Btn_gm0324.MouseHover, Btn_gm0325.MouseHover,
                Btn_gm0326.Enter, Btn_gm0327.Enter, Btn_gm0326.MouseHover, Btn_gm0327.MouseHover
        ' Here Idx takes characters 7-8 (the group) and GIdx takes characters 9-10 (the item), and
        ' Idx is passed first, so Disp_Msg still gets group then item as in the other handlers;
        ' Btn_gm0326 gives 3 and 26.
        Dim Btn As System.Windows.Forms.Button = DirectCast(sender, System.Windows.Forms.Button)

        'インデックスの取得
        Dim Idx As Integer = Val(Mid$(Btn.Name, 7, 2))

        'グループインデックスの取得
        Dim GIdx As Integer = Val(Mid$(Btn.Name, 9, 2))

        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(Idx, Set_Type_Number(sender), GIdx)

    End Sub

    Private Sub Bt_Help0000_Click(sender As Object, e As EventArgs) Handles Bt_Help0300.Click, Bt_Help0301.Click, Bt_Help0302.Click, Bt_Help0303.Click
        Dim Bt As System.Windows.Forms.Button = DirectCast(sender, System.Windows.Forms.Button)
        ' In Bt_Help0301, characters 8-9 give 3 and characters 10-11 give 1, and that pair picks
        ' the argument from HlpNm.
        Dim FNo As Integer = Val(Mid$(Bt.Name, 8, 2))
        Dim Idx As Integer = Val(Mid$(Bt.Name, 10, 2))

        ' Process.Start launches HlpEXE with that string as its command-line argument and returns
        ' without waiting for it to exit.
        Call System.Diagnostics.Process.Start(HlpEXE, HlpNm(FNo, Idx))

    End Sub

End Class

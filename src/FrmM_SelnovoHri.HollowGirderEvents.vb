' Loads, stores and reacts to edits of hollow girder data held in Blgdata.Jobuko.PC, using
' AEC_GRID grids, combo boxes, text boxes and picture boxes on this form. Each Set_ routine copies
' stored values into a grid and its Get_ partner reads the grid back into the same fields, so a
' refresh means a Get followed by a Set. Grid and combo events redraw the pictures through Draw_BK
' and Draw_PCData. Button handlers add, delete or load entries in the Horo array and open modal
' dialogs; the dialog sees the chosen entry through the form-level Horo_C, FHN and Horo_Index
' values. The count of entries is HoroNumber + HoroCstmNm, and several handlers clamp the combo
' selection to that range.
Imports AS_MSGBOX.AS_MSG_BOX

Partial Public Class FrmM_SelnovoHri
    Inherits System.Windows.Forms.Form

#Region "UZP桁配置"

    ''' <summary>
    ''' ホロー桁配置・節点・節材配置図のグリッドダブルクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GridofSdn_Hky00_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofSdn_Hky11.CellDoubleClick, GridofSdn_Hky10.CellDoubleClick

        Dim GNum, Ckei, n As Integer
        Dim S As String
        Dim i, j As Integer
        Dim Grid As AEC_GRID
        Dim myleft, mytop As Integer

        Grid = sender
        Ckei = Val(Mid(Grid.Name, 14, 1))           'Cple判定
        ' The 15th character of the grid name picks the combo: "GridofSdn_Hky10" gives GNum 0 and
        ' "GridofSdn_Hky11" gives 1, while the 14th character gives Ckei 1 for both.
        GNum = Val(Mid(Grid.Name, 15, 1))
        i = Grid.CurrentCell.RowIndex
        j = Grid.CurrentCell.ColumnIndex

        ' Only the top-left cell opens the combo; that cell is kept read-only, so its value is
        ' chosen through the combo.
        If i = 0 And j = 0 Then
            myleft = (Grid.Left + Grid.RowHeadersWidth)
            mytop = Grid.Top
            S = CStr(Grid.CurrentCell.Value)
            ' If the cell text matches no item, the loop ends with n equal to Count, and n is
            ' reset to 0 so the first item is shown.
            For n = 0 To Cmb_HTK(GNum).Items.Count - 1
                If S = Cmb_HTK(GNum).Items(n) Then Exit For
            Next
            If n = Cmb_HTK(GNum).Items.Count Then n = 0
            Cmb_HTK(GNum).Text = Cmb_HTK(GNum).Items(n)

            ' The position is the grid origin plus the widths and heights of earlier columns and
            ' rows. With i and j both 0, these loops add nothing and the combo sits at Grid.Left +
            ' RowHeadersWidth, Grid.Top.
            For n = 0 To j - 1
                myleft = myleft + Grid.Columns(n).Width
            Next
            For n = 0 To i - 1
                mytop = mytop + Grid.Rows(n).Height
            Next
            Cmb_HTK(GNum).Left = myleft
            Cmb_HTK(GNum).Top = mytop
            Cmb_HTK(GNum).Width = Grid.Columns(j).Width
            Cmb_HTK(GNum).Visible = True
            Cmb_HTK(GNum).Enabled = True
            Cmb_HTK(GNum).Focus()
        End If

    End Sub

    ''' <summary>
    ''' ホロー決定時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GridofSdn_Hky00_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofSdn_Hky11.CellEndEdit, GridofSdn_Hky10.CellEndEdit

        Dim Grid As AEC_GRID
        Grid = sender
        ' Entering, editing or changing a cell re-locks cell (0,0), shows panel 0302 instead of
        ' 0303 and redraws picture 2 from the grids' current contents.
        Grid.Rows(0).Cells(0).ReadOnly = True

        '描画
        Pnl_gm0302.Visible = True
        Pnl_gm0303.Visible = False
        Draw_BK.DrawHr_Syk(Pic_bm(2), Pic_gm(2), GridofTKNm_Syk(0), GridofTKNm_Syk(1), GridofSdnHky_S(0), Cmb_Hr.Text)
    End Sub

    ''' <summary>
    ''' ホロー決定時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GridofSdn_Hky00_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofSdn_Hky11.CellEnter, GridofSdn_Hky10.CellEnter
        Dim Grid As AEC_GRID
        Grid = sender
        ' Same steps as the end-edit handler, run when the cursor enters a cell.
        Grid.Rows(0).Cells(0).ReadOnly = True
        '描画
        Pnl_gm0302.Visible = True
        Pnl_gm0303.Visible = False
        Draw_BK.DrawHr_Syk(Pic_bm(2), Pic_gm(2), GridofTKNm_Syk(0), GridofTKNm_Syk(1), GridofSdnHky_S(0), Cmb_Hr.Text)
    End Sub

    ''' <summary>
    ''' ホロー決定時の処理(表示桁)変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GridofSdn_Hky_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofSdn_Hky11.CellValueChanged, GridofSdn_Hky10.CellValueChanged
        Dim Grid As AEC_GRID
        Grid = sender
        ' Same steps again, run when a cell value changes.
        Grid.Rows(0).Cells(0).ReadOnly = True
        '描画
        Pnl_gm0302.Visible = True
        Pnl_gm0303.Visible = False
        Draw_BK.DrawHr_Syk(Pic_bm(2), Pic_gm(2), GridofTKNm_Syk(0), GridofTKNm_Syk(1), GridofSdnHky_S(0), Cmb_Hr.Text)
    End Sub

    ''' <summary>
    ''' Fills the grid from column p of the bottom record RC(1). Only when sw is 0 are the row
    ''' headers and column 0 rewritten. Rows past TKDan(p) are blanked, and column 1 is made
    ''' read-only in every row.
    ''' </summary>
    Public Sub Set_Grid_TKNum_Rn_Data(Grid As AEC_GRID, p As Integer, sw As Integer)
        Dim i, HGNo As Integer
        Dim GNo As Integer = 1     '0ならTOP 1ならBOTTOM
        ' HRNm(GNo).p maps the combo selection cmb_HR_Nm(GNo) to the index of the Hr entry.
        HGNo = HRNm(GNo).p(cmb_HR_Nm(GNo))

        If sw = 0 Then
            ' With TKDan(p) = 3 and a five-row grid, rows 0 to 2 get headers "1" to "3" and their
            ' TKDN values, and rows 3 and 4 are blanked.
            For i = 0 To Blgdata.Jobuko.PC.RC(GNo).Hr(HGNo).TKDan(p) - 1
                Grid.Rows(i).HeaderCell.Value = CStr(i + 1)
                Grid.Rows(i).Cells(0).Value = Format(Blgdata.Jobuko.PC.RC(GNo).Hr(HGNo).TKDN(p, i), "0")
            Next
            For i = Blgdata.Jobuko.PC.RC(GNo).Hr(HGNo).TKDan(p) To Grid.Rows.Count - 1
                Grid.Rows(i).HeaderCell.Value = ""
                Grid.Rows(i).Cells(0).Value = ""
            Next
        End If

        For i = 0 To Blgdata.Jobuko.PC.RC(GNo).Hr(HGNo).TKDan(p) - 1
            ' With sw_TKK at 0, every filled row shows a dash placeholder. Otherwise the stored
            ' index TKKN picks the text from Cmb_TKK(p).
            If Blgdata.Jobuko.PC.RC(GNo).sw_TKK = 0 Then
                Grid.Rows(i).Cells(1).Value = "──"
            Else
                Grid.Rows(i).Cells(1).Value = Cmb_TKK(p).Items(Blgdata.Jobuko.PC.RC(GNo).Hr(HGNo).TKKN(p, i))
            End If
        Next
        For i = Blgdata.Jobuko.PC.RC(GNo).Hr(HGNo).TKDan(p) To Grid.Rows.Count - 1
            Grid.Rows(i).Cells(1).Value = ""
        Next
        Grid.AEC_RowCount = Blgdata.Jobuko.PC.RC(GNo).Hr(HGNo).TKDan(p)

        For i = 0 To Grid.Rows.Count - 1
            Grid.Rows(i).Cells(1).ReadOnly = True
        Next

        ' The AEC-specific cell data and highlighting are refreshed only after all values and the
        ' row count are set.
        Grid.Set_GridofCellEditData()       'AEC用セルデータの設定
        Grid.Dsp_Grid_IdxC = HGNo
        Grid.Dsp_Grid_IdxR = 0
        Grid.HighlightGridErrorBackColor()

    End Sub
    ''' <summary>
    ''' Reads the grid back into column p of RC(1). TKDan(p) becomes the count of leading non-empty
    ''' column-0 cells, so "3","5","","7" gives 2 and the "7" is not stored.
    ''' </summary>
    Public Sub Get_Grid_TKNum_Rn_Data(Grid As AEC_GRID, p As Integer)
        Dim i, j, HGNo, CNT As Integer

        Dim GNo As Integer = 1     '0ならTOP 1ならBOTTOM
        ' Commits any cell still being edited so its text is included in the count.
        Grid.EndEdit()
        HGNo = HRNm(GNo).p(cmb_HR_Nm(GNo))

        '鉄筋段数の変更有??
        CNT = 0
        For i = 0 To Grid.Rows.Count - 1
            If Grid.Rows(i).Cells(0).Value <> "" Then
                CNT += 1
            Else
                Exit For
            End If
        Next

        Blgdata.Jobuko.PC.RC(GNo).Hr(HGNo).TKDan(p) = CNT
        For i = 0 To Blgdata.Jobuko.PC.RC(GNo).Hr(HGNo).TKDan(p) - 1
            Blgdata.Jobuko.PC.RC(GNo).Hr(HGNo).TKDN(p, i) = Val(Grid.Rows(i).Cells(0).Value)
            ' When sw_TKK is 0, the stored TKKN indices are left unchanged.
            If Blgdata.Jobuko.PC.RC(GNo).sw_TKK = 0 Then Continue For
            For j = 0 To Cmb_TK0300.Items.Count - 1
                ' Column 1 text is matched against the Cmb_TK0300 items, and a match stores its
                ' item index.
                If Grid.Rows(i).Cells(1).Value = Cmb_TK0300.Items(j) Then
                    Blgdata.Jobuko.PC.RC(GNo).Hr(HGNo).TKKN(p, i) = j
                End If
                If j >= Cmb_TK0300.Items.Count Then
                    Blgdata.Jobuko.PC.RC(GNo).Hr(HGNo).TKKN(p, i) = 0
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Switches sw_TKK for the bottom record, then reads each of the two grids back before
    ''' refilling it. The read comes first so that column-0 edits survive the refill and column 1
    ''' redraws in the new mode.
    ''' </summary>
    Private Sub Chk_TK_Edt_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0301.CheckedChanged
        Dim Chk As CheckBox
        Dim Index As Integer
        Chk = sender
        Index = 1         '0：Top 1：Bottom
        If Chk.Checked = False Then
            Blgdata.Jobuko.PC.RC(Index).sw_TKK = 0
        Else
            Blgdata.Jobuko.PC.RC(Index).sw_TKK = 1
        End If

        For i = 0 To 1
            Get_Grid_TKNum_Rn_Data(GridofTKNm_Syk(i), i)
            Set_Grid_TKNum_Rn_Data(GridofTKNm_Syk(i), i, 0)
        Next
    End Sub

#End Region


#Region "ホロー桁情報"

    Private Sub Chk_gm0300_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0300.CheckedChanged
        ' Shows or hides columns 12 and 13 and resizes the length grid to match.
        Set_Grid_HoroLen_Width(GridofHoroLen)
    End Sub

    Private Sub Btn_gm0304_Click(sender As Object, e As EventArgs) Handles Btn_gm0304.Click
        frmKTkju.ShowDialog()
    End Sub


    ''' <summary>
    ''' Runs on a new hollow girder selection. It refreshes the working copy Horo_T, recalculates,
    ''' redraws, fills four grids and the result boxes, and copies the entry's values into PStress
    ''' slot 0.
    ''' </summary>
    Private Sub Cmb_gm0300_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_gm0300.SelectedIndexChanged
        Dim Chk As ComboBox
        Dim Index As Integer
        Dim i, HM As Integer
        Chk = sender
        Moji = Chk.Text
        Index = Chk.SelectedIndex       '選択されたホロー桁
        Dim Myc As Integer = 0
        HM = 0
        ' When SAVEDATA_Hro is True, Horo_T is not touched and HM stays 0.
        If SAVEDATA_Hro = True Then
        Else

            ' With Chk_gm0302 unchecked, the selected entry is always copied into Horo_T. When it
            ' is checked, the copy happens only if the names differ, so edits held in Horo_T
            ' survive reselecting the same entry.
            If Chk_gm0302.Checked = False Then
                HM = Blgdata.Jobuko.PC.Horo_T.HCopy(Blgdata.Jobuko.PC.Horo(Index), 0, Blgdata.Jobuko.PC.sw_Hrs)
            Else
                If Blgdata.Jobuko.PC.Horo_T.Name = Blgdata.Jobuko.PC.Horo(Index).Name Then

                Else
                    HM = Blgdata.Jobuko.PC.Horo_T.HCopy(Blgdata.Jobuko.PC.Horo(Index), 0, Blgdata.Jobuko.PC.sw_Hrs) '一度したら２回はしない　すでに旧データをコピーしているので
                End If
            End If
        End If
        ' A nonzero HCopy result adds a recalculation of Horo_T here, on top of the one made after
        ' the selected entry's own recalculation.
        If HM <> 0 Then
            Blgdata.Jobuko.PC.Horo_T.Cal_HoroShgn(Blgdata.Kihon.Esps, Blgdata.Kihon.HDanse, Blgdata.Cal.SykKeta, Blgdata.Jobuko.PC.PStress.sw_K_Apk, Blgdata.Jobuko.PC.PStress.K_Apk(0))
        End If
        Blgdata.Jobuko.PC.Horo(Index).Cal_HoroShgn(Blgdata.Kihon.Esps, Blgdata.Kihon.HDanse, Blgdata.Cal.SykKeta, Blgdata.Jobuko.PC.PStress.sw_K_Apk, Blgdata.Jobuko.PC.PStress.K_Apk(0))
        Blgdata.Jobuko.PC.Horo_T.Cal_HoroShgn(Blgdata.Kihon.Esps, Blgdata.Kihon.HDanse, Blgdata.Cal.SykKeta, Blgdata.Jobuko.PC.PStress.sw_K_Apk, Blgdata.Jobuko.PC.PStress.K_Apk(0))

        '描画
        Draw_PCData.DrawHoro(Index, Pic_bm(0), Pic_gm(0), Chk, 0)

        ' The four grids take the argument pairs (0,0), (1,0), (0,1) and (1,1) for the same entry.
        Set_Grid_Horo_Data(GridofHoro(0), Index, 0, 0)
        Set_Grid_Horo_Data(GridofHoro(1), Index, 1, 0)
        Set_Grid_Horo_Data(GridofHoro(2), Index, 0, 1)
        Set_Grid_Horo_Data(GridofHoro(3), Index, 1, 1)

        'パネル表示の切替
        For i = 0 To 1
            ' Only the panel and label whose index equals SelHoro stay visible.
            If SelHoro = i Then
                Pnl_gm03(i).Visible = True
                Lbl_gm03(i).Visible = True
            Else
                Pnl_gm03(i).Visible = False
                Lbl_gm03(i).Visible = False
            End If
        Next

        ' Entries whose sw_Edt is 0 cannot be edited or deleted.
        If Blgdata.Jobuko.PC.Horo(Index).sw_Edt = 0 Then
            Btn_gm0321.Enabled = False          'ホロー桁の編集
            Btn_gm0322.Enabled = False          'ホロー桁の削除
        Else
            Btn_gm0321.Enabled = True
            Btn_gm0322.Enabled = True
        End If

        '計算結果の表示
        Txt_gm0314.Text = Format(Blgdata.Jobuko.PC.Horo(Index).PC(7) / 1000, "##0.000")
        Txt_gm0316.Text = Format(Blgdata.Jobuko.PC.Horo(Index).PC(16) / 1000, "##0.000")
        Txt_gm0318.Text = Format((Blgdata.Jobuko.PC.Horo(Index).PC(7) - Blgdata.Jobuko.PC.Horo(Index).PC(11) - Blgdata.Jobuko.PC.Horo(Index).PC(16)) / 1000, "##0.000")
        Txt_gm0320.Text = Format(Blgdata.Jobuko.PC.Horo(Index).PC(11) / 1000, "##0.000")
        Txt_gm0315.Text = Format((Blgdata.Jobuko.PC.Horo(Index).PC(7) - Blgdata.Jobuko.PC.Horo(Index).PC(5)) / 1000, "##0.000")

        Lbl_gm0302.Text = Txt_gm0314.Text
        Lbl_gm0303.Text = Txt_gm0315.Text
        Lbl_gm0304.Text = Txt_gm0316.Text
        Lbl_gm0305.Text = Txt_gm0318.Text
        Lbl_gm0306.Text = Txt_gm0320.Text

        If SAVEDATA_Hro = True Then

        Else
            ' Copies the entry's values into PStress slot 0 and resizes PCBnd to Np elements,
            ' keeping existing items. It then reads H0 from text boxes 4 and 5, and H1, H2 and H3
            ' from boxes 6, 8 and 10.
            Blgdata.Jobuko.PC.PStress.T_Kei(Myc) = Blgdata.Jobuko.PC.Horo(Index).PCKzi
            Blgdata.Jobuko.PC.PStress.K_Kei(Myc) = Blgdata.Jobuko.PC.Horo(Index).PCKei
            Blgdata.Jobuko.PC.PStress.HHons(Myc) = Blgdata.Jobuko.PC.Horo(Index).PCKzi_Count
            ReDim Preserve Blgdata.Jobuko.PC.PCBnd(Blgdata.Jobuko.PC.Horo(Index).Np - 1)
            For i = 0 To 1
                Blgdata.Jobuko.PC.YkoKeta.H0(i) = Val(Txt_gm031(i + 4).Text)
            Next
            Myc = 0
            Blgdata.Jobuko.PC.YkoKeta.H1(Myc) = Val(Txt_gm031(Myc + 6).Text)
            Blgdata.Jobuko.PC.YkoKeta.H2(Myc) = Val(Txt_gm031(Myc + 8).Text)
            Blgdata.Jobuko.PC.YkoKeta.H3(Myc) = Val(Txt_gm031(Myc + 10).Text)
        End If
        Myc = 0
        ' Stored indices are clamped to the last combo item before they are assigned to
        ' SelectedIndex. With 4 items and T_Kei = 6, T_Kei becomes 3.
        If Cmb_gm03(Myc + 2).Items.Count <= Blgdata.Jobuko.PC.PStress.T_Kei(Myc) Then Blgdata.Jobuko.PC.PStress.T_Kei(Myc) = Cmb_gm03(Myc + 2).Items.Count - 1
        If Cmb_gm03(Myc + 4).Items.Count <= Blgdata.Jobuko.PC.PStress.K_Kei(Myc) Then Blgdata.Jobuko.PC.PStress.K_Kei(Myc) = Cmb_gm03(Myc + 4).Items.Count - 1


        Cmb_gm03(Myc + 2).SelectedIndex = Blgdata.Jobuko.PC.PStress.T_Kei(Myc)
        Cmb_gm03(Myc + 4).SelectedIndex = Blgdata.Jobuko.PC.PStress.K_Kei(Myc)
        Txt_gm031(Myc + 13).Text = Format(Blgdata.Jobuko.PC.PStress.HHons(Myc), "#0")

        Lbl_gm0307.Text = Cmb_gm03(Myc + 2).Text
        Lbl_gm0308.Text = Cmb_gm03(Myc + 4).Text
        Lbl_gm0309.Text = Txt_gm031(Myc + 13).Text



    End Sub

    ''' <summary>
    ''' Appends an entry at index HoroNumber + HoroCstmNm; with 10 and 2 that is 12, and the array
    ''' is grown to upper bound 12. The new entry is initialised, filled from the selected entry and
    ''' named. A copy then goes to Horo_C for the list dialog with Horo_Index 0.
    ''' </summary>
    Private Sub Btn_gm0320_Click(sender As Object, e As EventArgs) Handles Btn_gm0320.Click
        FHN = HoroNumber + HoroCstmNm - 1                        'ホロー桁の点数
        FHN = FHN + 1
        ReDim Preserve Blgdata.Jobuko.PC.Horo(FHN)
        Blgdata.Jobuko.PC.Horo(FHN).Init(1)
        '追加データの初期値の設定
        Blgdata.Jobuko.PC.Copy_HoroData(Cmb_gm0300.SelectedIndex, FHN)
        Blgdata.Jobuko.PC.Set_Horo_Name(Cmb_gm0300.SelectedIndex, FHN)


        Horo_C.HCopy(Blgdata.Jobuko.PC.Horo(FHN), 0, 0)
        Horo_Index = 0
        frmHoroList.ShowDialog()

    End Sub

    ''' <summary>
    ''' Passes a copy of the selected entry to the list dialog, with Horo_Index 0.
    ''' </summary>
    Private Sub Btn_gm0321_Click(sender As Object, e As EventArgs) Handles Btn_gm0321.Click
        FHN = Cmb_gm0300.SelectedIndex
        Horo_C.HCopy(Blgdata.Jobuko.PC.Horo(FHN), 0, 0)
        Horo_Index = 0
        frmHoroList.ShowDialog()
    End Sub

    Private Sub Btn_gm0323_Click(sender As Object, e As EventArgs) Handles Btn_gm0323.Click

        Dim FName As String
        Dim FLG As Integer
        ' Only *.hor files are offered, starting in PCJ_FPath; Cancel leaves without reading.
        With OpenFileDialog1
            .FileName = ""
            .Filter = "ホロー桁(*.hor)|*.hor"
            .InitialDirectory = PCJ_FPath
        End With
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            FName = OpenFileDialog1.FileName
        Else
            FName = ""
            Exit Sub
        End If

        Gaibu_Input.Read_Horo_Data_PCK_Cstm(FName)
        ' After the file is read, the selection is clamped to the last valid index before the
        ' combo is refilled.
        FLG = Cmb_gm0300.SelectedIndex
        If FLG > HoroNumber + HoroCstmNm - 1 Then FLG = HoroNumber + HoroCstmNm - 1
        Set_Cmb_Horo(FLG)

    End Sub

    ''' <summary>
    ''' Removes the selected entry after confirmation by shifting the later entries down one place.
    ''' With HoroNumber 10, HoroCstmNm 2 and Index 10, entry 11 is copied to 10.
    ''' </summary>
    Private Sub Btn_gm0322_Click(sender As Object, e As EventArgs) Handles Btn_gm0322.Click
        Dim Index As Integer
        If AS_MSG("現在表示しているホロー桁のデータを削除します" & vbCr & "よろしいですか", MsgBoxStyle.OkCancel, "確認", Nothing) <> MsgBoxResult.Ok Then Exit Sub
        Index = Cmb_gm0300.SelectedIndex
        For i = Index To HoroNumber + HoroCstmNm - 2                 'ホロー桁を表示する
            Blgdata.Jobuko.PC.Copy_HoroData(i + 1, i)
        Next

        ' HoroCstmNm never drops below 0. The array is then resized to upper bound HoroNumber +
        ' HoroCstmNm, keeping its contents.
        HoroCstmNm = HoroCstmNm - 1
        If HoroCstmNm < 0 Then HoroCstmNm = 0
        ReDim Preserve Blgdata.Jobuko.PC.Horo(HoroNumber + HoroCstmNm)
        Dim FLG As Integer
        FLG = Cmb_gm0300.SelectedIndex
        If FLG > HoroNumber + HoroCstmNm - 1 Then FLG = HoroNumber + HoroCstmNm - 1
        Set_Cmb_Horo(FLG)

    End Sub

    ''' <summary>
    ''' The check box enables three buttons and sets sw_Hrs_FLG for drawing. It also resets SelHoro
    ''' to 0 so that only the first panel shows, then redraws the selected entry.
    ''' </summary>
    Private Sub Chk_gm0302_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0302.CheckedChanged
        Dim i As Integer
        Dim Chk As CheckBox
        Chk = sender


        Btn_gm0324.Enabled = Chk.Checked
        Btn_gm0326.Enabled = Chk.Checked
        Btn_gm0327.Enabled = Chk.Checked
        If Chk_gm0302.Checked = True Then
            Draw_PCData.sw_Hrs_FLG = 1
        Else
            Draw_PCData.sw_Hrs_FLG = 0
        End If

        SelHoro = 0
        For i = 0 To 1
            If SelHoro = i Then
                Pnl_gm03(i).Visible = True
                Lbl_gm03(i).Visible = True
            Else
                Pnl_gm03(i).Visible = False
                Lbl_gm03(i).Visible = False
            End If
        Next

        '描画
        Draw_PCData.DrawHoro(Cmb_gm0300.SelectedIndex, Pic_bm(0), Pic_gm(0), Cmb_gm0300, 0)
    End Sub

    ''' <summary>
    ''' Passes the working copy Horo_T instead of the stored entry, with Horo_Index 1 rather than
    ''' the 0 set by the add and edit buttons.
    ''' </summary>
    Private Sub Btn_gm0324_Click(sender As Object, e As EventArgs) Handles Btn_gm0324.Click
        FHN = Cmb_gm0300.SelectedIndex
        Horo_C.HCopy(Blgdata.Jobuko.PC.Horo_T, 0, 0)
        Horo_Index = 1
        frmHoroList.ShowDialog()
    End Sub

    Private Sub Btn_gm0325_Click(sender As Object, e As EventArgs) Handles Btn_gm0325.Click
        FHN = Cmb_gm0300.SelectedIndex
        Horo_C.HCopy(Blgdata.Jobuko.PC.Horo(FHN), 0, 0)
        ' PCBnd is resized to Np elements of the chosen entry, keeping existing items, before the
        ' bond dialog opens.
        ReDim Preserve Blgdata.Jobuko.PC.PCBnd(Horo_C.Np - 1)
        frmHoroBond.ShowDialog()
    End Sub
    Private Sub GridofHoroLen_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles GridofHoroLen.CellClick
        ' HGyo and HRet hold the one-based row and column of the current cell; the length drawing
        ' uses them.
        HGyo = GridofHoroLen.CurrentCell.RowIndex + 1                         '選択されたｸﾞﾘｯﾄﾞ行
        HRet = GridofHoroLen.CurrentCell.ColumnIndex + 1                         '選択されたｸﾞﾘｯﾄﾞ列
        Draw_PCData.DrawHoroLength(HGyo, HRet, GridofHoroLen, Pic_bm(1), Pic_gm(1))
    End Sub

    Private Sub GridofHoroLen_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles GridofHoroLen.CellEndEdit
        ' Only edits in columns 6 to 11 run the check routine.
        If GridofHoroLen.CurrentCell.ColumnIndex >= 6 And GridofHoroLen.CurrentCell.ColumnIndex <= 11 Then
            Set_Grid_HoroLen_Chk_Data(GridofHoroLen)
        End If

    End Sub

    Private Sub GridofHoroLen_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles GridofHoroLen.CellEnter
        HGyo = GridofHoroLen.CurrentCell.RowIndex + 1                         '選択されたｸﾞﾘｯﾄﾞ行
        HRet = GridofHoroLen.CurrentCell.ColumnIndex + 1                         '選択されたｸﾞﾘｯﾄﾞ列
        Draw_PCData.DrawHoroLength(HGyo, HRet, GridofHoroLen, Pic_bm(1), Pic_gm(1))
    End Sub

    Private Sub GridofHoroLen_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles GridofHoroLen.CellLeave
        If GridofHoroLen.CurrentCell.ColumnIndex >= 6 And GridofHoroLen.CurrentCell.ColumnIndex <= 11 Then
            Set_Grid_HoroLen_Chk_Data(GridofHoroLen)
        End If
    End Sub

    Private Sub GridofHoroLen_CurrentCellChanged(sender As Object, e As EventArgs) Handles GridofHoroLen.CurrentCellChanged
        ' When CurrentCell is Nothing, for example while the grid is being cleared, reading
        ' RowIndex throws; the exception is caught and nothing is drawn.
        Try
            HGyo = GridofHoroLen.CurrentCell.RowIndex + 1
            HRet = GridofHoroLen.CurrentCell.ColumnIndex + 1
            Draw_PCData.DrawHoroLength(HGyo, HRet, GridofHoroLen, Pic_bm(1), Pic_gm(1))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the length grid using UkehariPos, then checks it, sizes it and draws with the first
    ''' cell (1,1) selected.
    ''' </summary>
    Private Sub SetChk_Grid_HoroLen_Data(Grid As AEC_GRID)
        Set_Grid_HoroLen_Data(Grid, Blgdata.Kihon.UkehariPos)
        Set_Grid_HoroLen_Chk_Data(Grid)
        Set_Grid_HoroLen_Width(Grid)
        Draw_PCData.DrawHoroLength(1, 1, Grid, Pic_bm(1), Pic_gm(1))
    End Sub

    Private Sub Set_Grid_HoroLen_Width(Grid As AEC_GRID)
        Dim k As Integer
        Grid.Columns(12).Visible = Chk_gm0300.Checked
        Grid.Columns(13).Visible = Chk_gm0300.Checked
        ' k is the number of column widths to fit: 10 or 12 when PC_SW_SPn is 0, otherwise 12 or
        ' 14, with the larger value when columns 12 and 13 are shown.
        If PC_SW_SPn = 0 Then     '--- 細部ﾊﾟﾗﾒｰﾀ数
            If Chk_gm0300.Checked = False Then
                k = 10
            Else
                k = 12
            End If
        Else
            If Chk_gm0300.Checked = False Then
                k = 12
            Else
                k = 14
            End If
        End If
        ' The 17 extra pixels are added only when there are more than five rows. With a 40 header,
        ' 50-wide columns, k = 12 and 6 rows, the width is 40 + 600 + 2 + 17 = 659.
        If Grid.RowCount > 5 Then
            Grid.Width = Grid.RowHeadersWidth + Grid.Columns(0).Width * k + 2 + 17
        Else
            Grid.Width = Grid.RowHeadersWidth + Grid.Columns(0).Width * k + 2
        End If
    End Sub

    ''' <summary>
    ''' For Index 0 or 1, values come from RC(Index).Hr(H).HTK(p), and Index 1 always uses p = 0;
    ''' any other Index uses PC.HTK and the Cmb_HTK(1) items. Row 0 shows the item text at TKei, and
    ''' rows 1 to 3 show Cple, Angl and Pich.
    ''' </summary>
    Public Sub Set_Grid_Sdn_Hky_Data(Grid As AEC_GRID, Index As Integer, p As Integer)
        Dim H As Integer

        Select Case Index
            Case 0, 1
                If Index = 1 Then p = 0
                H = HRNm(Index).p(cmb_HR_Nm(Index))
                Grid.Rows(0).Cells(0).Value = Cmb_HTK(0).Items(Blgdata.Jobuko.PC.RC(Index).Hr(H).HTK(p).TKei)
                Grid.Rows(1).Cells(0).Value = Format(Blgdata.Jobuko.PC.RC(Index).Hr(H).HTK(p).Cple, "0")
                Grid.Rows(2).Cells(0).Value = Format(Blgdata.Jobuko.PC.RC(Index).Hr(H).HTK(p).Angl, "#0")
                Grid.Rows(3).Cells(0).Value = Format(Blgdata.Jobuko.PC.RC(Index).Hr(H).HTK(p).Pich, "##0")
            Case Else
                Grid.Rows(0).Cells(0).Value = Cmb_HTK(1).Items(Blgdata.Jobuko.PC.HTK.TKei)
                Grid.Rows(1).Cells(0).Value = Format(Blgdata.Jobuko.PC.HTK.Cple, "0")
                Grid.Rows(2).Cells(0).Value = Format(Blgdata.Jobuko.PC.HTK.Angl, "#0")
                Grid.Rows(3).Cells(0).Value = Format(Blgdata.Jobuko.PC.HTK.Pich, "##0")
        End Select

        ' Row 2 is then set to 90, whatever Angl was stored.
        Grid.Rows(2).Cells(0).Value = 90
        Grid.Rows(0).Cells(0).ReadOnly = True

    End Sub

    ''' <summary>
    ''' Reverses the fill above. Row 0 text is matched against the combo items and stored as the
    ''' item index, or 0 if no item matches. Rows 1 to 3 are read with Val, so non-numeric text is
    ''' stored as 0.
    ''' </summary>
    Public Sub Get_Grid_Sdn_Hky_Data(Grid As AEC_GRID, Index As Integer, p As Integer)
        Dim H, j1 As Integer

        Grid.EndEdit()
        Select Case Index
            Case 0, 1
                If Index = 1 Then p = 0
                H = HRNm(Index).p(cmb_HR_Nm(Index))
                For j1 = 0 To Cmb_HTK(0).Items.Count - 1
                    If Grid.Rows(0).Cells(0).Value = Cmb_HTK(0).Items(j1) Then Exit For
                Next
                If j1 >= Cmb_HTK(0).Items.Count Then j1 = 0
                Blgdata.Jobuko.PC.RC(Index).Hr(H).HTK(p).TKei = j1
                Blgdata.Jobuko.PC.RC(Index).Hr(H).HTK(p).Cple = Val(Grid.Rows(1).Cells(0).Value)
                Blgdata.Jobuko.PC.RC(Index).Hr(H).HTK(p).Angl = Val(Grid.Rows(2).Cells(0).Value)
                Blgdata.Jobuko.PC.RC(Index).Hr(H).HTK(p).Pich = Val(Grid.Rows(3).Cells(0).Value)
            Case Else
                For j1 = 0 To Cmb_HTK(1).Items.Count - 1
                    If Grid.Rows(0).Cells(0).Value = Cmb_HTK(1).Items(j1) Then Exit For
                Next
                If j1 >= Cmb_HTK(1).Items.Count Then j1 = 0
                Blgdata.Jobuko.PC.HTK.TKei = j1
                Blgdata.Jobuko.PC.HTK.Cple = Val(Grid.Rows(1).Cells(0).Value)
                Blgdata.Jobuko.PC.HTK.Angl = Val(Grid.Rows(2).Cells(0).Value)
                Blgdata.Jobuko.PC.HTK.Pich = Val(Grid.Rows(3).Cells(0).Value)
        End Select
    End Sub

#End Region

End Class

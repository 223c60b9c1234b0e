' Event handlers and grid load/store routines for the receiving-beam (受梁) input page, all working
' on the record Blgdata.Jobuko.PC.RC(0).Hr(m). The index m comes from HRNm(0).p(cmb_HR_Nm(0)).
' Each Set_ routine fills a grid from that record and each Get_ routine writes the grid back into
' it, so a Get has to run before a Set or a copy, or pending edits are lost. The check box handler
' and the copy button both follow that order. Buttons and text boxes work out their row or column
' index from digits in their control names, and focus and edit events redraw the preview pictures
' through Draw_PCData. MD_TXT_SEL_FLG, Msg and Title are form-level fields shared across these
' handlers.
Partial Public Class FrmM_SelnovoUke
    Inherits System.Windows.Forms.Form

#Region "梁の計算長さ／dot"
    ''' <summary>
    ''' Navigation buttons for the beam selector: the last digit of the button name picks first,
    ''' previous, next or last. Moving past either end is clamped, so with 5 items at index 4 "next"
    ''' computes 5 and stays at 4. Changing Cmb_Hr.SelectedIndex is the only effect here.
    ''' </summary>
    Private Sub Btn_Hr_Edt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
       Handles Btn_gm0200.Click, Btn_gm0201.Click, Btn_gm0202.Click, Btn_gm0203.Click
        Dim BtnNm As Button = CType(sender, Button)
        ' Mid(name, 8, 1) is the "2" of "Btn_gm0200", so Idx_c is 0 for every handled button and
        ' is not used afterwards.
        Dim Idx_c As Integer = Val(Mid(BtnNm.Name, 8, 1)) - 2
        Dim idx_r As Integer = Val(Mid(BtnNm.Name, 10, 1))
        Dim m As Integer = Cmb_Hr.SelectedIndex

        Select Case idx_r
            Case 0
                m = 0
            Case 1
                m = m - 1
                If m < 0 Then m = 0
            Case 2
                m = m + 1
                If m >= Cmb_Hr.Items.Count Then
                    m = Cmb_Hr.Items.Count - 1
                End If
            Case 3
                m = Cmb_Hr.Items.Count - 1
        End Select
        Cmb_Hr.SelectedIndex = m
    End Sub

    ''' <summary>
    ''' Copies the displayed record m onto a range of records after a Yes/No confirmation. The last
    ''' name digit minus 4 selects all records, the support-part records or the span-part records.
    ''' </summary>
    Private Sub Btn_Hr_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
       Handles Btn_gm0204.Click, Btn_gm0205.Click, Btn_gm0206.Click
        Dim NumHr(1) As Integer
        Dim Idx_c, Idx_r, i_hr As Integer
        Dim HrRange(1) As Integer

        ' NumHr(0) takes Num(1) when UkehariPos is 0 and Num(0) otherwise. Only NumHr(0) is read
        ' below, because Idx_c is fixed at 0.
        If Blgdata.Kihon.UkehariPos = 0 Then
            NumHr(0) = Blgdata.Num(1)
            NumHr(1) = Blgdata.Num(0)
        Else
            NumHr(0) = Blgdata.Num(0)
            NumHr(1) = Blgdata.Num(1)
        End If
        Dim BtnNm As Button = CType(sender, Button)
        Idx_c = 0
        Idx_r = Val(Mid(BtnNm.Name, 10, 1)) - 4
        Dim i, n_dan As Integer
        ' m is the source record, the one currently shown in the grids.
        Dim m As Integer = HRNm(Idx_c).p(cmb_HR_Nm(Idx_c))
        Title = "データのコピー"
        Dim CopyFlg(0) As Integer

        Select Case Idx_r
            Case 0
                Msg = "現在表示している受梁諸元データを全ての受梁諸元データにコピーします。" & vbCr & "よろしいですか？"
                HrRange(0) = 0
                ' All records: with NumHr(0) = 4 this gives HrRange 0..11.
                HrRange(1) = NumHr(Idx_c) * 3 - 1
                n_dan = 2
                ReDim CopyFlg(HrRange(1))
                For Idx_r = 0 To HrRange(1)
                    CopyFlg(Idx_r) = 1
                Next
            Case 1
                Msg = "現在表示している受梁諸元データを支点部の受梁諸元データにコピーします。" & vbCr & "よろしいですか？"
                HrRange(0) = 0
                ' Support part: with NumHr(0) = 4 the range is 0..8.
                HrRange(1) = NumHr(Idx_c) * 2
                n_dan = 2
                ReDim CopyFlg(HrRange(1))
                For Idx_r = 0 To HrRange(1)
                    CopyFlg(Idx_r) = 1
                Next
            Case 2
                Msg = "現在表示している受梁諸元データを支間部の受梁諸元データにコピーします。" & vbCr & "よろしいですか？"
                ' Span part: with NumHr(0) = 4 the range is 8..11.
                HrRange(0) = NumHr(Idx_c) * 2
                HrRange(1) = NumHr(Idx_c) * 3 - 1
                n_dan = 2
                ' CopyFlg is sized to HrRange(1)+1 and every entry is set to 1, so each index in
                ' range passes the flag test.
                ReDim CopyFlg(HrRange(1))
                For Idx_r = 0 To HrRange(1)
                    CopyFlg(Idx_r) = 1
                Next
        End Select

        ' Msg and Title are form fields passed to the shared message box. Nothing is changed
        ' unless the answer is Yes.
        If AS_MSG_BOX.AS_MSG(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Title, Nothing) = MsgBoxResult.Yes Then
            ' Get_Grid_Uk_TKKSgn_Data runs before any record is overwritten, so whatever it reads
            ' from the grids is in place in record m before it is copied.
            Get_Grid_Uk_TKKSgn_Data()
            ' The loop stops at HrRange(1)-1. For the support case with NumHr(0) = 4 it writes
            ' records 0 through 7. Record m itself may fall in range, and copying it onto itself
            ' changes nothing.
            For i_hr = HrRange(0) To HrRange(1) - 1
                If CopyFlg(i_hr) <> 0 Then
                    ' For each of the three tables (0..2), the row count TKDan is copied first.
                    ' Only that many TKDN/TKKN entries are then copied, so stale entries beyond
                    ' the count stay in the target. The three per-table values read by
                    ' Set_Grid_Uk_Sgn_Data are copied as well.
                    For Idx_r = 0 To n_dan
                        Blgdata.Jobuko.PC.RC(Idx_c).Hr(i_hr).TKDan(Idx_r) = Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).TKDan(Idx_r)
                        For i_dan As Integer = 0 To Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).TKDan(Idx_r) - 1
                            Blgdata.Jobuko.PC.RC(Idx_c).Hr(i_hr).TKDN(Idx_r, i_dan) = Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).TKDN(Idx_r, i_dan)
                            Blgdata.Jobuko.PC.RC(Idx_c).Hr(i_hr).TKKN(Idx_r, i_dan) = Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).TKKN(Idx_r, i_dan)
                        Next
                        Blgdata.Jobuko.PC.RC(Idx_c).Hr(i_hr).jkBh(Idx_r) = Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).jkBh(Idx_r)
                        Blgdata.Jobuko.PC.RC(Idx_c).Hr(i_hr).jkTK(Idx_r) = Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).jkTK(Idx_r)
                        Blgdata.Jobuko.PC.RC(Idx_c).Hr(i_hr).ykBh(Idx_r) = Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).ykBh(Idx_r)
                    Next
                    ' The HTK loop runs over the target's HTK length and assumes the source has at
                    ' least as many entries.
                    For i = 0 To Blgdata.Jobuko.PC.RC(Idx_c).Hr(i_hr).HTK.Length - 1
                        Blgdata.Jobuko.PC.RC(Idx_c).Hr(i_hr).HTK(i).TKei = Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).HTK(i).TKei
                        Blgdata.Jobuko.PC.RC(Idx_c).Hr(i_hr).HTK(i).Angl = Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).HTK(i).Angl
                        Blgdata.Jobuko.PC.RC(Idx_c).Hr(i_hr).HTK(i).Cple = Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).HTK(i).Cple
                        Blgdata.Jobuko.PC.RC(Idx_c).Hr(i_hr).HTK(i).Pich = Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).HTK(i).Pich
                    Next
                End If
            Next
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Switches the TKKN column on or off for all three tables. Each grid is read back first so
    ''' typed counts are kept, then redrawn with sw = 0 so column 1 shows either "──" or the combo
    ''' texts.
    ''' </summary>
    Private Sub Chk_TK_Edt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_gm0200.CheckedChanged
        Dim ChkNm As CheckBox = CType(sender, CheckBox)
        Dim Idx_c As Integer

        Idx_c = 0
        If ChkNm.Checked = False Then
            Blgdata.Jobuko.PC.RC(Idx_c).sw_TKK = 0
        Else
            Blgdata.Jobuko.PC.RC(Idx_c).sw_TKK = 1
        End If

        For idx_r As Integer = 0 To 2

            Get_Grid_TKNum_Uk_Data(GridofTKNm_Uke(idx_r), idx_r)
            Set_Grid_TKNum_Uk_Data(GridofTKNm_Uke(idx_r), idx_r, 0)

        Next
    End Sub

    ''' <summary>
    ''' The next three handlers redraw the shape preview in picture 0 from this grid on edit end, on
    ''' any value change and on entering the grid.
    ''' </summary>
    Private Sub GridofPCJBK_Uke_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofPCJBK_Uke.CellEndEdit
        Dim GridNm As AEC_GRID = CType(sender, AEC_GRID)

        Draw_PCData.DrawUkeHari_KeijoData(Pic_bm(0), Pic_gm(0), GridNm)
    End Sub

    Private Sub GridofPCJBK_Uke_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofPCJBK_Uke.CellValueChanged
        Dim GridNm As AEC_GRID = CType(sender, AEC_GRID)

        Draw_PCData.DrawUkeHari_KeijoData(Pic_bm(0), Pic_gm(0), GridNm)
    End Sub

    Private Sub GridofPCJBK_Uke_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridofPCJBK_Uke.Enter
        Dim GridNm As AEC_GRID = CType(sender, AEC_GRID)

        Draw_PCData.DrawUkeHari_KeijoData(Pic_bm(0), Pic_gm(0), GridNm)
    End Sub

    ''' <summary>
    ''' The name "Txt_gm0215" gives Idx_c = 2 from characters 7–8 and Idx_r = 15 from characters
    ''' 9–10. Idx_r chooses which preview is drawn. Indexes with no case (7–10, 13, 14, 23) draw
    ''' nothing, but every box still updates the status bar help text.
    ''' </summary>
    Private Sub Txt_gm_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Txt_gm0200.Enter, Txt_gm0201.Enter, Txt_gm0202.Enter, Txt_gm0203.Enter _
              , Txt_gm0204.Enter, Txt_gm0205.Enter, Txt_gm0206.Enter, Txt_gm0207.Enter _
              , Txt_gm0208.Enter, Txt_gm0209.Enter, Txt_gm0210.Enter, Txt_gm0211.Enter _
              , Txt_gm0212.Enter, Txt_gm0213.Enter, Txt_gm0214.Enter, Txt_gm0215.Enter _
              , Txt_gm0216.Enter, Txt_gm0217.Enter, Txt_gm0218.Enter, Txt_gm0219.Enter _
              , Txt_gm0220.Enter, Txt_gm0221.Enter, Txt_gm0222.Enter, Txt_gm0223.Enter _
              , Txt_gm0224.Enter, Txt_gm0225.Enter, Txt_gm0226.Enter, Txt_gm0227.Enter
        Dim grididx(1) As Integer
        Dim TxtNm As TextBox = CType(sender, TextBox)
        Dim cmbHR As Integer
        Dim i As Integer
        Dim Idx_c, Idx_r As Integer
        Idx_r = Val(Mid(TxtNm.Name, 9, 2))
        Idx_c = Val(Mid(TxtNm.Name, 7, 2))

        Select Case Idx_r
            Case 0 To 4 '0 :断面形状図 T型
                Draw_PCData.DrawUkehari_T(Pic_bm(0), Pic_gm(0))
            Case 5, 6  '5, 6 :端面図は共通 
                Draw_PCData.DrawUkehari_D(Pic_bm(0), Pic_gm(0), 0, 0)
            Case 11, 12 '11：主筋径　短辺
                ' Boxes 11 and 15 pass 3 to Set_DrawTifuku, and boxes 12 and 16 pass 6.
                If Idx_r = 11 Then i = 3 Else i = 6
                Set_DrawTifuku(i)
            Case 15, 16 '15：主筋径　長辺
                If Idx_r = 15 Then i = 3 Else i = 6
                Set_DrawTifuku(i)
            Case 17 To 22
                Draw_PCData.DrawKurumaDome(Pic_bm(2), Pic_gm(2))
            Case 24, 26     '24 26スパン方向　間隔
                Draw_PCData.DrawUkehari_D(Pic_bm(0), Pic_gm(0), 1, 0)
            Case 25, 27     '25 27スパン方向　間隔
                ' Boxes 25 and 27 pass the last row index of GridofGLength as the last argument.
                cmbHR = GridofGLength.RowCount - 1
                Draw_PCData.DrawUkehari_D(Pic_bm(0), Pic_gm(0), 2, cmbHR)
        End Select
        frmMain.ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(Idx_c, Msg_Lst.Set_Type_Number(sender), Idx_r)

    End Sub

    ''' <summary>
    ''' Selects the whole text on every other mouse press: the flag flips on each press and
    ''' SelectAll runs only when it becomes True. Txt_gm_Leave resets the flag, so the first click
    ''' after focus returns selects all and the next click places the caret.
    ''' </summary>
    Private Sub Txt_gm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Txt_gm0200.MouseDown, Txt_gm0201.MouseDown, Txt_gm0202.MouseDown, Txt_gm0203.MouseDown _
              , Txt_gm0204.MouseDown, Txt_gm0205.MouseDown, Txt_gm0206.MouseDown, Txt_gm0207.MouseDown _
              , Txt_gm0208.MouseDown, Txt_gm0209.MouseDown, Txt_gm0210.MouseDown, Txt_gm0211.MouseDown _
              , Txt_gm0212.MouseDown, Txt_gm0213.MouseDown, Txt_gm0214.MouseDown, Txt_gm0215.MouseDown _
              , Txt_gm0216.MouseDown, Txt_gm0217.MouseDown, Txt_gm0218.MouseDown, Txt_gm0219.MouseDown _
              , Txt_gm0220.MouseDown, Txt_gm0221.MouseDown, Txt_gm0222.MouseDown, Txt_gm0223.MouseDown _
              , Txt_gm0224.MouseDown, Txt_gm0225.MouseDown, Txt_gm0226.MouseDown, Txt_gm0227.MouseDown
        Dim TxtNm As TextBox = CType(sender, TextBox)

        If MD_TXT_SEL_FLG = False Then
            MD_TXT_SEL_FLG = True
        Else
            MD_TXT_SEL_FLG = False
        End If

        If MD_TXT_SEL_FLG = True Then
            TxtNm.SelectAll()
        End If
    End Sub

    Private Sub Txt_gm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Txt_gm0200.Leave, Txt_gm0201.Leave, Txt_gm0202.Leave, Txt_gm0203.Leave _
              , Txt_gm0204.Leave, Txt_gm0205.Leave, Txt_gm0206.Leave, Txt_gm0207.Leave _
              , Txt_gm0208.Leave, Txt_gm0209.Leave, Txt_gm0210.Leave, Txt_gm0211.Leave _
              , Txt_gm0212.Leave, Txt_gm0213.Leave, Txt_gm0214.Leave, Txt_gm0215.Leave _
              , Txt_gm0216.Leave, Txt_gm0217.Leave, Txt_gm0218.Leave, Txt_gm0219.Leave _
              , Txt_gm0220.Leave, Txt_gm0221.Leave, Txt_gm0222.Leave, Txt_gm0223.Leave _
              , Txt_gm0224.Leave, Txt_gm0225.Leave, Txt_gm0226.Leave, Txt_gm0227.Leave

        Dim Idx_c, Idx_r As Integer
        Dim txtNm As TextBox = CType(sender, TextBox)
        ' "Txt_gm0215" yields 215, split into Idx_c = 2 (hundreds) and Idx_r = 15. Only Idx_r is
        ' passed on.
        Idx_r = CInt(Mid(txtNm.Name, 7, 4))
        Idx_c = Int(Idx_r / 100)
        Idx_r = Idx_r - Idx_c * 100
        MD_TXT_SEL_FLG = False

        Leave_Txt_gm02(Idx_r, txtNm)

    End Sub

    ''' <summary>
    ''' Shows table p (0..2) of the current record in a two-column grid. Column 0 holds TKDN and row
    ''' headers 1..TKDan, and is written only when sw = 0. Column 1 holds the Cmb_TKK(p) text for
    ''' each TKKN, or "──" when sw_TKK is 0. Rows at or after TKDan are blanked in both columns.
    ''' </summary>
    Public Sub Set_Grid_TKNum_Uk_Data(ByVal Grid As AEC_GRID, ByVal p As Integer, ByVal sw As Integer)
        Dim idx_r As Integer
        Dim m As Integer
        Dim idx_c As Integer

        idx_c = 0
        m = HRNm(idx_c).p(cmb_HR_Nm(idx_c))

        If sw = 0 Then
            For idx_r = 0 To Blgdata.Jobuko.PC.RC(idx_c).Hr(m).TKDan(p) - 1
                Grid.Rows(idx_r).HeaderCell.Value = CStr(idx_r + 1)
                Grid.Rows(idx_r).Cells(0).Value = Format(Blgdata.Jobuko.PC.RC(idx_c).Hr(m).TKDN(p, idx_r), "0")
            Next
            For idx_r = Blgdata.Jobuko.PC.RC(idx_c).Hr(m).TKDan(p) To Grid.Rows.Count - 1
                Grid.Rows(idx_r).HeaderCell.Value = ""
                Grid.Rows(idx_r).Cells(0).Value = ""
            Next
        End If
        For idx_r = 0 To Blgdata.Jobuko.PC.RC(idx_c).Hr(m).TKDan(p) - 1
            If Blgdata.Jobuko.PC.RC(idx_c).sw_TKK = 0 Then
                Grid.Rows(idx_r).Cells(1).Value = "──"
            Else
                ' TKKN is used directly as an item index, so it must lie within Cmb_TKK(p).Items.
                Grid.Rows(idx_r).Cells(1).Value = Cmb_TKK(p).Items(Blgdata.Jobuko.PC.RC(idx_c).Hr(m).TKKN(p, idx_r))
            End If
        Next
        For idx_r = Blgdata.Jobuko.PC.RC(idx_c).Hr(m).TKDan(p) To Grid.Rows.Count - 1
            Grid.Rows(idx_r).Cells(1).Value = ""
        Next
        ' AEC_RowCount is set to the stored count after both columns are written.
        Grid.AEC_RowCount = Blgdata.Jobuko.PC.RC(idx_c).Hr(m).TKDan(p)

        ' Column 1 is read-only on every row, whichever way sw_TKK is set.
        For idx_r = 0 To Grid.Rows.Count - 1
            Grid.Rows(idx_r).Cells(1).ReadOnly = True
        Next
        Grid.Set_GridofCellEditData()
        ' Dsp_Grid_IdxC records which record the grid shows.
        Grid.Dsp_Grid_IdxC = m
        Grid.Dsp_Grid_IdxR = 0
        Grid.HighlightGridErrorBackColor()

    End Sub

    ''' <summary>
    ''' Reads table p of the current record back from the grid. EndEdit commits a cell still being
    ''' edited before values are read.
    ''' </summary>
    Public Sub Get_Grid_TKNum_Uk_Data(ByVal Grid As AEC_GRID, ByVal p As Integer)
        Dim idx_r As Integer
        Dim idx_k As Integer
        Dim cnt As Integer
        Dim idx_c As Integer

        idx_c = 0
        Grid.EndEdit()
        Dim m As Integer = HRNm(idx_c).p(cmb_HR_Nm(idx_c))

        cnt = 0
        ' TKDan is the number of leading non-empty cells in column 0. Counting stops at the first
        ' empty cell, so values "3","5","","2" give TKDan = 2 and the trailing "2" is dropped.
        For idx_r = 0 To Grid.Rows.Count - 1
            If Not (Grid.Rows(idx_r).Cells(0).Value <> "") Then Exit For
            cnt += 1
        Next
        Blgdata.Jobuko.PC.RC(idx_c).Hr(m).TKDan(p) = cnt

        For idx_r = 0 To Blgdata.Jobuko.PC.RC(idx_c).Hr(m).TKDan(p) - 1
            ' Val turns non-numeric text into 0.
            Blgdata.Jobuko.PC.RC(idx_c).Hr(m).TKDN(p, idx_r) = Val(Grid.Rows(idx_r).Cells(0).Value)
            If Blgdata.Jobuko.PC.RC(idx_c).sw_TKK <> 0 Then
                ' Column 1 text is matched against Cmb_TK0200 items for every p, and the last
                ' matching index wins. If nothing matches, TKKN keeps its previous value, because
                ' the check below never holds inside the loop.
                For idx_k = 0 To Cmb_TK0200.Items.Count - 1
                    If (Grid.Rows(idx_r).Cells(1).Value = Cmb_TK0200.Items(idx_k)) Then
                        Blgdata.Jobuko.PC.RC(idx_c).Hr(m).TKKN(p, idx_r) = idx_k
                    End If
                    If idx_k >= Cmb_TK0200.Items.Count Then
                        Blgdata.Jobuko.PC.RC(idx_c).Hr(m).TKKN(p, idx_r) = 0
                    End If
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Shows HTK(p) of the current record in four rows: the TKei item text, then Cple, Angl and
    ''' Pich.
    ''' </summary>
    Public Sub Set_Grid_Sdn_Hky_Data(ByVal Grid As AEC_GRID, ByVal p As Integer)
        Dim m As Integer
        Dim idx_c As Integer

        idx_c = 0
        m = HRNm(idx_c).p(cmb_HR_Nm(idx_c))

        Grid.Rows(0).Cells(0).Value = Cmb_HTK(p).Items(Blgdata.Jobuko.PC.RC(idx_c).Hr(m).HTK(p).TKei)
        Grid.Rows(1).Cells(0).Value = Format(Blgdata.Jobuko.PC.RC(idx_c).Hr(m).HTK(p).Cple, "0")
        Grid.Rows(2).Cells(0).Value = Format(Blgdata.Jobuko.PC.RC(idx_c).Hr(m).HTK(p).Angl, "#0")
        Grid.Rows(3).Cells(0).Value = Format(Blgdata.Jobuko.PC.RC(idx_c).Hr(m).HTK(p).Pich, "##0")

        ' Row 2 is overwritten with 90 after formatting, so the grid always shows 90 whatever Angl
        ' holds, and the Get routine then stores 90.
        Grid.Rows(2).Cells(0).Value = 90
        Grid.Rows(0).Cells(0).ReadOnly = True

    End Sub

    ''' <summary>
    ''' Reverses Set_Grid_Sdn_Hky_Data. TKei becomes the index of row 0's text in Cmb_HTK(p), and an
    ''' unmatched text falls back to 0. The other rows go through Val, so a blank cell stores 0.
    ''' </summary>
    Public Sub Get_Grid_Sdn_Hky_Data(ByVal Grid As AEC_GRID, ByVal p As Integer)
        Dim k As Integer
        Dim m As Integer
        Dim Idx_c As Integer

        Idx_c = 0
        Grid.EndEdit()
        m = HRNm(Idx_c).p(cmb_HR_Nm(Idx_c))

        For k = 0 To Cmb_HTK(p).Items.Count - 1
            If (Grid.Rows(0).Cells(0).Value = Cmb_HTK(p).Items(k)) Then Exit For
        Next
        If k >= Cmb_HTK(p).Items.Count Then
            k = 0
        End If
        Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).HTK(p).TKei = k
        Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).HTK(p).Cple = Val(Grid.Rows(1).Cells(0).Value)
        Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).HTK(p).Angl = Val(Grid.Rows(2).Cells(0).Value)
        Blgdata.Jobuko.PC.RC(Idx_c).Hr(m).HTK(p).Pich = Val(Grid.Rows(3).Cells(0).Value)

    End Sub

    ''' <summary>
    ''' Lays out a 3-row grid with headers hidden and 136-pixel columns. Width and height are the
    ''' sum of the cell sizes plus 1, so three columns give 409 × 64.
    ''' </summary>
    Public Sub Set_Grid_Uk_Sgn(ByVal Grid As AEC_GRID)
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeight = 16
        Grid.RowHeadersWidth = 28

        Grid.RowHeadersVisible = False '行ヘッダー  
        Grid.ColumnHeadersVisible = False '列ヘッダー
        Grid.StandardTab = True '編集後
        Grid.BorderStyle = BorderStyle.None

        Dim idx_r As Integer
        Dim ColWidth As Single
        Dim RowHeight As Single
        ColWidth = 1
        RowHeight = 1
        '　 DataGridViewの選択モードを設定する
        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect

        Grid.Set_GridofRowCount_TxtAll(3)

        Grid.Font = moFnt
        Grid.RowCount = 3
        For idx_r = 0 To Grid.RowCount - 1
            Grid.Rows(idx_r).Height = 21
            RowHeight += Grid.Rows(idx_r).Height
        Next
        For idx_r = 0 To Grid.Columns.Count - 1
            Grid.Columns(idx_r).Width = 68 * 2
            ColWidth += Grid.Columns(idx_r).Width
            Grid.AEC_HelpMsgTxt(idx_r, 0) = "梁に関する諸元（配筋配置位置、有効かぶり）を入力します"
        Next
        Grid.AEC_HelpMsgFlag = True
        Grid.Columns(0).HeaderText = "受梁諸元１"
        Grid.Columns(1).HeaderText = "受梁諸元２"
        Grid.Columns(2).HeaderText = "受梁諸元３"
        Grid.Columns(0).DataPropertyName = "受梁諸元１"
        Grid.Columns(1).DataPropertyName = "受梁諸元２"
        Grid.Columns(2).DataPropertyName = "受梁諸元３"

        Grid.Width = ColWidth
        Grid.Height = RowHeight
        Grid.AEC_LineNoFlag = True
        Grid.AEC_EnterFlg = True
        ' The first cell is made current and then deselected so nothing shows as highlighted. Any
        ' exception raised here is ignored.
        Try
            Grid.CurrentCell = Grid.Item(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills columns 0..2, one per table. Row 0 is ykBh, row 1 jkTK and row 2 jkBh, each formatted
    ''' "##0".
    ''' </summary>
    Public Sub Set_Grid_Uk_Sgn_Data(ByVal Grid As AEC_GRID)
        Dim idx_r As Integer
        Dim m As Integer
        Dim idx_c As Integer

        idx_c = 0
        m = HRNm(idx_c).p(cmb_HR_Nm(idx_c))

        For idx_r = 0 To 2
            Grid.Rows(0).Cells(idx_r).Value = Format(Blgdata.Jobuko.PC.RC(idx_c).Hr(m).ykBh(idx_r), "##0")
            Grid.Rows(1).Cells(idx_r).Value = Format(Blgdata.Jobuko.PC.RC(idx_c).Hr(m).jkTK(idx_r), "##0")
            Grid.Rows(2).Cells(idx_r).Value = Format(Blgdata.Jobuko.PC.RC(idx_c).Hr(m).jkBh(idx_r), "##0")
        Next

        Grid.Set_GridofCellEditData()
        Grid.Dsp_Grid_IdxC = m          '表示している要素位置
        Grid.Dsp_Grid_IdxR = 0           '表示している要素位置
        Grid.HighlightGridErrorBackColor()

    End Sub

    Private Sub Cmb_TK0200_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_TK0200.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Mirrors Set_Grid_Uk_Sgn_Data row for row after committing the current edit. Blank or
    ''' non-numeric cells become 0.
    ''' </summary>
    Public Sub Get_Grid_Uk_Sgn_Data(ByVal Grid As AEC_GRID)
        Dim idx_r As Integer
        Dim m As Integer
        Dim idx_c As Integer

        idx_c = 0
        Grid.EndEdit()
        m = HRNm(idx_c).p(cmb_HR_Nm(idx_c))
        For idx_r = 0 To 2
            Blgdata.Jobuko.PC.RC(idx_c).Hr(m).ykBh(idx_r) = Val(Grid.Rows(0).Cells(idx_r).Value)
            Blgdata.Jobuko.PC.RC(idx_c).Hr(m).jkTK(idx_r) = Val(Grid.Rows(1).Cells(idx_r).Value)
            Blgdata.Jobuko.PC.RC(idx_c).Hr(m).jkBh(idx_r) = Val(Grid.Rows(2).Cells(idx_r).Value)
        Next

    End Sub
#Region "Gridは編集可能： TAB, SHIFT+TAB, Enter Move, Enter入力でセル内改行"
    ''' <summary>
    ''' Clicking column 1 cycles column 0 through the four support types, wrapping from ピン back to
    ''' 杭部材. Text not in the list leaves idx_j at 4 after the loop, which becomes 5 and then resets
    ''' to 0. Header clicks (RowIndex −1) are ignored.
    ''' </summary>
    Private Sub GridofPil_Mode_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofPil_Mode.CellClick
        Dim idx_j As Integer
        Dim GridNm As AEC_GRID
        Dim BtnNmArray() As String
        ReDim BtnNmArray(3)

        BtnNmArray(0) = "杭部材"
        BtnNmArray(1) = "バネ(水平ローラー)"
        BtnNmArray(2) = "水平ローラー"
        BtnNmArray(3) = "ピン"
        GridNm = CType(sender, AEC_GRID)

        If e.RowIndex >= 0 And e.ColumnIndex = 1 Then
            For idx_j = 0 To 3
                If GridNm.Rows(e.RowIndex).Cells(0).Value = BtnNmArray(idx_j) Then Exit For
            Next
            idx_j += 1
            If idx_j > 3 Then idx_j = 0
            GridNm.Rows(e.RowIndex).Cells(0).Value = BtnNmArray(idx_j)
        End If

    End Sub

#End Region

    ''' <summary>
    ''' "Bt_Help0200" gives idx_c = 2 from characters 8–9 and idx_r = 0 from characters 10–11. These
    ''' select the help topic passed to Msg_Lst.HlpEXE.
    ''' </summary>
    Private Sub Bt_Help0000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Help0200.Click, Bt_Help0201.Click, Bt_Help0202.Click
        Dim BtnNm As Button = CType(sender, Button)
        Dim idx_c, idx_r As Integer

        idx_c = CInt(Val(Mid(BtnNm.Name, 8, 2)))
        idx_r = CInt(Val(Mid(BtnNm.Name, 10, 2)))
        Process.Start(Msg_Lst.HlpEXE, Msg_Lst.HlpNm(idx_c, idx_r))  'ヘルプファイルを開く

    End Sub
End Class

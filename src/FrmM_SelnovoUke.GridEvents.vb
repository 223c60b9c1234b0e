' Serves the receiving-beam page of this form: it builds and fills a per-support load grid from
' Blgdata and writes edits back, switches panels and drawings when check boxes and radio buttons
' change, and keeps formula text boxes and a computed length label in step. For the reinforcement
' grids it opens a combo box over the clicked cell, and that box's Leave handler writes the choice
' back. The grid handler stores the target cell in the shared fields TGyo and TRet so the Leave
' handler knows where to write. Most handlers finish by calling Draw_BK.DrawHr_Uke, which reads
' the current grid contents. Set routines must run before their Get counterparts, because the Get
' routines read only the rows that Set wrote.
Partial Public Class FrmM_SelnovoUke
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Lays out the three-column load grid: fixed 60-pixel columns, no sorting or resizing, and
    ''' centred headers. Columns 1 and 2 are hidden, so only the self-weight column shows. The data
    ''' routine below relies on these widths.
    ''' </summary>
    Private Sub Set_Grid_UkeGPow(ByVal Grid As AEC_GRID)
        ' グリッドの初期設定
        Grid.Set_GridofRowCount_TxtAll(3)           'グリッドの行数を設定(3行)
        Dim i As Integer
        Dim Wd As Integer
        Dim Ht As Integer
        Grid.Font = moFnt

        ' The 60-pixel width set here is also hard-coded in Wd below and in Set_Grid_UkeGPow_Data,
        ' so change all three places together.
        For i = 0 To Grid.ColumnCount - 1           '行毎の設定(初期高さ)
            Grid.Columns(i).Width = 60
            Grid.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
            Grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Grid.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Grid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Grid.RowHeadersWidth = 80
        Grid.AllowUserToAddRows = False
        Grid.AllowUserToDeleteRows = False
        Grid.AllowUserToResizeRows = False
        Grid.AllowUserToResizeColumns = False
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.Columns(0).HeaderText = "自重"
        Grid.Columns(1).HeaderText = "永続"
        Grid.Columns(2).HeaderText = "変動"

        ' グリッドのヘルプメッセージの表示文字列を設定
        Grid.AEC_HelpMsgTxt(0, 0) = "受梁に作用する集中荷重を入力します"
        Grid.AEC_HelpMsgTxt(1, 0) = "受梁に作用する集中荷重を入力します"
        Grid.AEC_HelpMsgTxt(2, 0) = "受梁に作用する集中荷重を入力します"

        ' グリッドのヘルプメッセージ表示用ラベルの設定
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1

        ' グリッドのヘルプメッセージの表示設定
        Grid.AEC_HelpMsgFlag = True

        ' With RowHeadersWidth 80, Wd is 80 + 60 = 140, which is room for the row header and one
        ' visible column only.
        Wd = Grid.RowHeadersWidth + 60
        Ht = Grid.ColumnHeadersHeight + 75
        Grid.Height = Ht
        Grid.Width = Wd

        ' Uses the same three-decimal pattern that Set_Grid_UkeGPow_Data applies with Format, so
        ' loaded and typed values look alike.
        Grid.Set_KetaMoji(0, "#0.000", True)
        Grid.Set_KetaMoji(1, "#0.000", True)
        Grid.Set_KetaMoji(2, "#0.000", True)

        ' Hidden columns still take values: the Set and Get data routines fill and read all three
        ' cells of every row.
        Grid.Columns(1).Visible = False
        Grid.Columns(2).Visible = False

    End Sub

    ''' <summary>
    ''' Sizes the grid to the support count chosen by UkehariPos and fills one row per support from
    ''' the Ukehari data. The Dn index starts at 1 while grid rows start at 0.
    ''' </summary>
    Private Sub Set_Grid_UkeGPow_Data(ByVal Grid As AEC_GRID)
        Dim Wd As Integer
        Dim i As Integer
        Dim Ht As Integer
        Dim Np As Integer
        Wd = Grid.RowHeadersWidth + 60
        Np = Blgdata.Num(Blgdata.Kihon.UkehariPos)

        ' Height is later fixed at header + 105 and rows are 21 pixels tall, so 105 / 21 = 5 rows
        ' fit. At Np = 6, rows need 126 pixels, a vertical scrollbar appears, and 17 pixels are
        ' added so it does not cover the column.
        If Np >= 6 Then
            'スクロールバー分の幅を調整
            Grid.Width = Wd + 17
        Else
            Grid.Width = Wd
        End If
        ' Saving the count here is what bounds the loop in Get_Grid_UkeGPow_Data, so the grid must
        ' be filled before it is read back.
        Blgdata.Jobuko.PC.Ukehari.Np = Np
        Grid.RowCount = Np

        For i = 1 To Np        '全ての行に対し処理
            ' Row i-1 gets the header "支点部" plus i formatted by StrTool.ValToStr, so the first row
            ' is labelled for support 1.
            Grid.Rows(i - 1).HeaderCell.Value = "支点部" & StrTool.ValToStr(i, "#0", 2)
            ' Values are stored as "0.000" text. For example, 12.3456 becomes "12.346", and
            ' Get_Grid_UkeGPow_Data turns the text back into a number with Val.
            Grid.Rows(i - 1).Cells(0).Value = Format(Blgdata.Jobuko.PC.Ukehari.Dn(i).SKj(0), "0.000")
            Grid.Rows(i - 1).Cells(1).Value = Format(Blgdata.Jobuko.PC.Ukehari.Dn(i).SKj(1), "0.000")  '支点断面力(長期(自重),長期(その他),短期)
            Grid.Rows(i - 1).Cells(2).Value = Format(Blgdata.Jobuko.PC.Ukehari.Dn(i).SKj(2), "0.000")  '支点断面力(長期(自重),長期(その他),短期)
            Grid.Rows(i - 1).Height = 21
        Next i
        ' This replaces the header + 75 height set in Set_Grid_UkeGPow, giving the five-row
        ' viewport used in the width check above.
        Ht = Grid.ColumnHeadersHeight + 105
        Grid.Height = Ht

        ' Needs Np of at least one, since Item(0, 0) must exist. The selection is then cleared so
        ' that no row appears highlighted at start.
        Grid.CurrentCell = Grid.Item(0, 0) '0行のカレントセルを設定
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False 'カレントセルの選択を解除
    End Sub

    ''' <summary>
    ''' Copies the three cells of each row back into SKj(0..2) of the matching Dn entry.
    ''' </summary>
    Private Sub Get_Grid_UkeGPow_Data(ByVal Grid As AEC_GRID)
        Dim i As Integer

        ' EndEdit commits any text still in an open cell editor; without it the last typed value
        ' would be lost.
        Grid.EndEdit()

        For i = 1 To Blgdata.Jobuko.PC.Ukehari.Np
            ' Val reads the leading number of the text: "1.5kN" gives 1.5, and blank or
            ' non-numeric text gives 0.
            Blgdata.Jobuko.PC.Ukehari.Dn(i).SKj(0) = Val(Grid.Rows(i - 1).Cells(0).Value)
            Blgdata.Jobuko.PC.Ukehari.Dn(i).SKj(1) = Val(Grid.Rows(i - 1).Cells(1).Value)
            Blgdata.Jobuko.PC.Ukehari.Dn(i).SKj(2) = Val(Grid.Rows(i - 1).Cells(2).Value)
        Next i

    End Sub

    '受梁長さ入力変更時（受梁長さ<=TKB時）の処理
    Private Sub Chk_Ukehari_Length()
        ' Recomputes the beam length from text boxes 1 to 4 and a support count, shows it in
        ' Lbl_gm0200, and colours the label by whether it matches Txt_gm02(7).
        Dim i As Integer
        Dim Bms() As Double
        Dim Dnt As Double
        Dim Num As Integer

        ' Seven slots match text boxes 0 to 6, though only slots 1 to 4 reach the calculation.
        ReDim Bms(6)
        Dnt = 0

        For i = 0 To 6
            Bms(i) = Val(Txt_gm02(i).Text)
        Next

        ' Takes Blgdata.Num(1) when UkehariPos is 0 and Num(0) for any other value.
        If Blgdata.Kihon.UkehariPos = 0 Then
            Num = Blgdata.Num(1)

        Else
            Num = Blgdata.Num(0)

        End If

        Dnt = CalTool.Cal_Ukehari_Length(Bms(1), Bms(2), Bms(3), Bms(4), Num)

        Lbl_gm0200.Text = Format(Dnt, "#0.000")
        Lbl_gm0200.Enabled = True
        ' The comparison is on text, so Txt_gm02(7) must read exactly like the "#0.000" label, for
        ' example "12.500", to turn blue. "12.5" turns red, because Leave_Txt_gm02 does not
        ' reformat index 7.
        If Txt_gm02(7).Text = Lbl_gm0200.Text Then
            Lbl_gm0200.ForeColor = Color.Blue
        Else
            Lbl_gm0200.ForeColor = Color.Red

        End If
        Txt_gm02(8).Enabled = False
    End Sub

    ''' <summary>
    ''' Forwards to a routine without event arguments, so the panel switch can also run without the
    ''' event.
    ''' </summary>
    Private Sub Chk_gm0201_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0201.CheckedChanged
        Chk_gm0201_Checked()
    End Sub
    ''' <summary>
    ''' Unchecked shows the two input panels, enables Label294 and draws with DrawUkehari_T. Checked
    ''' hides them, shows GridofPCJBK_Uke and draws from that grid.
    ''' </summary>
    Private Sub Chk_gm0201_Checked()
        '6.受梁諸元指定 
        '  受梁諸言
        '    モデル設定モードの実施チェック
        If Chk_gm0201.Checked = False Then
            Pnl_gm0200.Visible = True       'パネル内オブジェクトの設定(受梁の長手・断面形状定義)
            GridofPCJBK_Uke.Visible = False

            Label294.Enabled = True
            Pnl_gm0201.Visible = True       'パネル内オブジェクトの設定(受梁の定着部情報の入力)

            Draw_PCData.DrawUkehari_T(Pic_bm(0), Pic_gm(0))
        Else
            '    受梁長手方向の条件定義（中間断面,定着部断面設定）
            Pnl_gm0200.Visible = False      'パネル内オブジェクトの設定(受梁の長手・断面形状定義)
            GridofPCJBK_Uke.Visible = True

            Label294.Enabled = False
            Pnl_gm0201.Visible = False      'パネル内オブジェクトの設定(受梁の定着部情報の入力)

            Draw_PCData.DrawUkeHari_KeijoData(Pic_bm(0), Pic_gm(0), GridofPCJBK_Uke)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves both check boxes; each enables only its own panel, so either end panel
    ''' can be active alone.
    ''' </summary>
    Private Sub Chk_gm_UkehariDmn_Enabled() Handles Chk_gm0207.CheckedChanged, Chk_gm0206.CheckedChanged
        Pnl_gm0206.Enabled = Chk_gm0206.Checked
        Pnl_gm0207.Enabled = Chk_gm0207.Checked
    End Sub

    ''' <summary>
    ''' Maps check box index ii+2 to text box ii+19 and label ii+1. For example, ii = 0 ties
    ''' Chk_gm02(2) to Txt_gm02(19) and Lbl_gm02(1).
    ''' </summary>
    Private Sub Chk_KurumaDome_of_CheckedChanged() Handles Chk_gm0205.CheckedChanged, Chk_gm0204.CheckedChanged, Chk_gm0203.CheckedChanged, Chk_gm0202.CheckedChanged
        Dim ii As Integer
        ' 車止め諸元の可視性の設定
        For ii = 0 To 3
            Txt_gm02(ii + 19).Enabled = Chk_gm02(ii + 2).Checked
            Lbl_gm02(ii + 1).Enabled = Chk_gm02(ii + 2).Checked
        Next
    End Sub

    ''' <summary>
    ''' Checks only the first and last rows. A first row reading "杭部材" disables Gpb_gm0815, and a
    ''' last row reading it disables Gpb_gm0816. With one row, both follow that row.
    ''' </summary>
    Private Sub GridofPil_Mode_of_CellValueChanged() Handles GridofPil_Mode.CellValueChanged
        '6.受梁諸元指定 
        '  杭部材モデル
        'Gpb_gm0815 :上杭部材，Gpb_gm0816：上杭部材
        '既定の100mmノックアウト（上杭）
        Dim i As Integer = 0

        ' The comparison is with the exact text "杭部材"; any other value, including blank, enables
        ' the group box.
        If GridofPil_Mode.Rows(i).Cells(0).Value = "杭部材" Then
            Gpb_gm0815.Enabled = False
        Else
            Gpb_gm0815.Enabled = True

        End If
        i = GridofPil_Mode.RowCount - 1

        If GridofPil_Mode.Rows(i).Cells(0).Value = "杭部材" Then
            Gpb_gm0816.Enabled = False

        Else
            Gpb_gm0816.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Fills the three bar-count grids and the two end grids, then the sign grid, and only then
    ''' redraws, because DrawHr_Uke reads those grids.
    ''' </summary>
    Private Sub Set_Grid_Uk_TKKSgn_Data()
        Dim i As Integer
        Dim ii As Integer = 0          '対象受梁
        Dim NtKn As Integer = HRNm(ii).p(cmb_HR_Nm(ii))

        For i = 0 To 2
            ' Passes i as the grid position and 0 as the third argument for each of the three
            ' grids.
            Set_Grid_TKNum_Uk_Data(GridofTKNm_Uke(i), i, 0) 'グリッドの初期設定
        Next i

        For i = 0 To 1
            Set_Grid_Sdn_Hky_Data(GridofSdnHky_U(i), i) 'グリッドの初期設定
        Next i

        Set_Grid_Uk_Sgn_Data(GridofHrSgn00)
        Draw_BK.DrawHr_Uke(Pic_bm(1), Pic_gm(1), GridofTKNm_Uke(0), GridofTKNm_Uke(1), GridofTKNm_Uke(2), GridofSdnHky_U(0), GridofSdnHky_U(1), Cmb_Hr.Text)

    End Sub
    ''' <summary>
    ''' Reverses Set_Grid_Uk_TKKSgn_Data over the same grids in the same order.
    ''' Cmb_Hri_SelectedIndexChanged calls it before cmb_HR_Nm changes.
    ''' </summary>
    Private Sub Get_Grid_Uk_TKKSgn_Data()
        Dim i As Integer
        Dim ii As Integer = 0          '対象受梁
        Dim NtKn As Integer = HRNm(ii).p(cmb_HR_Nm(ii))

        For i = 0 To 2
            Get_Grid_TKNum_Uk_Data(GridofTKNm_Uke(i), i) 'グリッドのデータ取得
        Next i

        For i = 0 To 1
            Get_Grid_Sdn_Hky_Data(GridofSdnHky_U(i), i) 'グリッドのデータ取得
        Next i

        Get_Grid_Uk_Sgn_Data(GridofHrSgn00)

    End Sub
    Private Sub Opt_gm_Tifuku_Pattern(ByVal sender As Object, ByVal e As EventArgs) Handles Opt_gm0208.CheckedChanged, Opt_gm0207.CheckedChanged, Opt_gm0206.CheckedChanged, Opt_gm0205.CheckedChanged, Opt_gm0204.CheckedChanged, Opt_gm0203.CheckedChanged

        ' The 10th character of the name gives the button number: "Opt_gm0208" yields 8 and
        ' "Opt_gm0205" yields 5.
        Dim ii As Integer = Val(Mid(CType(sender, RadioButton).Name, 10, 1)) 'Name="Opt_gm0208"）
        '６受梁情報指定
        Pnl_gm0202.Enabled = Opt_gm0205.Checked
        Pnl_gm0204.Enabled = Opt_gm0208.Checked
        Set_DrawTifuku(ii)
    End Sub
    ''' <summary>
    ''' Turns each pair of option buttons into a code: 1 for the first button, 0 for the second and
    ''' -1 for neither. Group 0 uses Opt_gm02(3) and (4); group 1 uses (6) and (7).
    ''' </summary>
    Private Sub Set_DrawTifuku(ByVal Index As Integer)
        Dim i As Integer
        Dim IP(1) As Integer
        For i = 0 To 1
            If Opt_gm02(i * 3 + 3).Checked = True Then
                IP(i) = 1
            Else
                If Opt_gm02(i * 3 + 4).Checked = True Then
                    IP(i) = 0
                Else
                    IP(i) = -1
                End If
            End If
        Next

        ' Buttons 3 to 5 select group 0 and buttons 6 to 8 select group 1; the group is passed to
        ' DrawTifuku with both codes and Txt_gm02(10).
        Select Case Index
            Case 3, 4, 5
                i = 0
            Case 6, 7, 8
                i = 1
            Case Else
        End Select
        Draw_PCData.DrawTifuku(-1, i, IP(0), IP(1), Txt_gm02(10).Text, Pic_bm(2), Pic_gm(2))
    End Sub

    ''' <summary>
    ''' Reformats a text box when it loses focus and, for the length inputs, recomputes the length
    ''' label.
    ''' </summary>
    Private Sub Leave_Txt_gm02(ByVal Index As Integer, ByVal Txt As TextBox)

        Select Case Index
            ' These indexes get three decimals: "2" becomes "2.000", and "abc" becomes "0.000"
            ' through Val.
            Case 0 To 6, 10 To 12, 15 To 22, 24 To 27
                Txt.Text = Format(Val(Txt.Text), "#0.000")

            ' These indexes get one decimal, so "3.25" becomes "3.3" under Format's rounding.
            ' Indexes not listed, such as 7 and 8, keep the text as typed.
            Case 9, 13, 14, 23
                Txt.Text = Format(Val(Txt.Text), "#0.0")

            Case Else

        End Select

        Select Case Index

            ' Only indexes 0 to 4 feed Chk_Ukehari_Length, although it reads all of 0 to 6.
            Case 0 To 4             '受梁長さ・高さ入力位置からの位置が変更された場合の処理
                Chk_Ukehari_Length()

            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Picks a drawing mode from the focused row: mode 1 for the first row when Chk_gm0206 is on,
    ''' mode 2 for the last row when Chk_gm0207 is on, and mode 0 otherwise.
    ''' </summary>
    Private Sub GridofGLength_CellEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridofGLength.CellEnter

        If Chk_gm0206.Checked = False And Chk_gm0207.Checked = False Then
            Draw_PCData.DrawUkehari_D(Pic_bm(0), Pic_gm(0), 0, 0)
        Else
            Try
                Dim j As Integer = GridofGLength.CurrentCell.RowIndex
                ' With a single row, j is both first and last, and the first-row test wins.
                If j = 0 And Chk_gm0206.Checked = True Then
                    Draw_PCData.DrawUkehari_D(Pic_bm(0), Pic_gm(0), 1, j)
                ElseIf j = GridofGLength.RowCount - 1 And Chk_gm0207.Checked = True Then
                    Draw_PCData.DrawUkehari_D(Pic_bm(0), Pic_gm(0), 2, j)
                Else
                    Draw_PCData.DrawUkehari_D(Pic_bm(0), Pic_gm(0), 0, 0)
                End If
            Catch ex As Exception
                Draw_PCData.DrawUkehari_D(Pic_bm(0), Pic_gm(0), 0, 0)
            End Try
        End If
    End Sub

    Private Sub GridofGLength_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles GridofGLength.Leave
        ' Saves the grid as soon as focus leaves, so later reads see the edits.
        Get_Grid_GLength_Data(GridofGLength)
    End Sub

    ''' <summary>
    ''' Opens Cmb_TKK over a bar-size cell in column 1 when double-clicked. It requires a nonzero
    ''' sw_TKK, column 1 text other than "──" or blank, and a column 0 count above zero.
    ''' </summary>
    Private Sub GridofTKNum_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles GridofTKNum02.CellDoubleClick, GridofTKNum01.CellDoubleClick, GridofTKNum00.CellDoubleClick
        '6 受梁諸元指定
        '配筋入力
        '連続配筋データ読込み（上筋）
        '連続配筋データ読込み（斜め筋）
        '連続配筋データ読込み（下筋）
        Dim Dmy As Integer
        Dim KWord As String
        Dim CellLeft As Single
        Dim CellTop As Single
        Dim ii As Integer = 0               '0:梁全て,1:柱の一列の配筋
        ' The 13th character of "GridofTKNum02" is "2", so the three grids map to Cmb_TKK(0) to
        ' (2).
        Dim Index As Integer = Val(Mid(DirectCast(sender, AEC_GRID).Name, 13, 1))    'Name="GridofTKNum00-2"の末尾の"0-2"）

        With DirectCast(sender, AEC_GRID)
            If Blgdata.Jobuko.PC.RC(ii).sw_TKK = 0 Then
                Exit Sub
            End If

            '前回定義の鉄筋径（Grid_gm09(ii * 2 + i)のコントロールに直接入力がある場合）
            'ComboBoxの配置（梁の諸元定義のパネル内)
            If e.ColumnIndex = 1 Then
                If (.CurrentCell.Value <> "──" And _
                    .CurrentCell.Value <> "") And _
                    Val(.Rows(e.RowIndex).Cells(0).Value) > 0 Then
                    '  段数に入力のある場合

                    KWord = .CurrentCell.Value

                    ' If no item matches, the loop ends with Dmy equal to Count and the next test
                    ' resets it to the first item.
                    For Dmy = 0 To Cmb_TKK(Index).Items.Count - 1
                        If KWord = Cmb_TKK(Index).Items(Dmy) Then
                            Exit For
                        End If
                    Next
                    If Dmy >= Cmb_TKK(Index).Items.Count Then
                        Dmy = 0
                    End If
                    Cmb_TKK(Index).Text = CType(Cmb_TKK(Index).Items(Dmy), String)

                    ' TGyo and TRet are kept for Cmb_TKK_Uke_Leave, which writes the chosen size
                    ' back to this cell.
                    TGyo = .CurrentCell.RowIndex
                    TRet = .CurrentCell.ColumnIndex
                    ' Sums the widths of the earlier columns and the heights of the earlier rows
                    ' from the grid's Left and Top. For column 1, row 2 with 21-pixel rows, that
                    ' gives Left + RowHeadersWidth + width of column 0, and Top + 42.
                    CellLeft = .Left + .RowHeadersWidth
                    CellTop = .Top
                    For Dmy = 0 To TRet - 1
                        CellLeft = CellLeft + .Columns(Dmy).Width
                    Next
                    For Dmy = 0 To TGyo - 1
                        CellTop = CellTop + .Rows(Dmy).Height
                    Next

                    Cmb_TKK(Index).Left = CellLeft
                    Cmb_TKK(Index).Top = CellTop
                    Cmb_TKK(Index).Width = .Columns(TRet).Width
                    Cmb_TKK(Index).Visible = True
                    Cmb_TKK(Index).Enabled = True
                    Cmb_TKK(Index).Focus()
                End If
            End If
        End With


    End Sub

    ''' <summary>
    ''' After an edit, the bar-count grids are re-sorted through frmMain and column 1 is locked
    ''' again, so bar sizes change only through the combo box. All four grids then redraw.
    ''' </summary>
    Private Sub GridofTKNum_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) _
    Handles GridofTKNum02.CellEndEdit, GridofTKNum01.CellEndEdit, GridofHrSgn00.CellEndEdit, GridofTKNum00.CellEndEdit
        '6 受梁諸元指定
        '配筋入力

        Dim i As Integer
        Dim head As Integer '下筋：1,上筋：0

        With DirectCast(sender, AEC_GRID)
            head = Val(Mid(.Name, 12, 1))
            ' GridofHrSgn00 does not contain "GridofTKNum", so for that grid only the redraw runs.
            If .Name.IndexOf("GridofTKNum") >= 0 Then
                'グリッド内（配筋）でorgの更新(名称の変更など)
                frmMain.Set_Grid_TKNum_Hr_Data_Sort(DirectCast(sender, AEC_GRID))
                For i = 0 To .Rows.Count - 1
                    .Rows(i).Cells(1).ReadOnly = True            'cellのReadOnlyプロパティを設定する
                Next i
            End If

        End With
        Draw_BK.DrawHr_Uke(Pic_bm(1), Pic_gm(1), GridofTKNm_Uke(0), GridofTKNm_Uke(1), GridofTKNm_Uke(2), GridofSdnHky_U(0), GridofSdnHky_U(1), Cmb_Hr.Text)
    End Sub

    ''' <summary>
    ''' When a row's count in column 0 becomes positive and its size cell is blank, fills the size
    ''' with "──" if sw_TKK is 0, or otherwise with the combo item at the stored TKKN index.
    ''' </summary>
    Private Sub GridofTKNum_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) _
    Handles GridofTKNum02.CellValueChanged, GridofTKNum01.CellValueChanged, GridofTKNum00.CellValueChanged
        '6 受梁諸元指定
        '配筋入力

        Dim i As Integer
        Dim DNm As Integer
        Dim Index As Integer
        Dim head As Integer '下筋：1,上筋：0

        With DirectCast(sender, AEC_GRID)
            head = Val(Mid(.Name, 12, 1))        '下筋：1,上筋：0
            Index = Val(Mid(.Name, 13, 1))    'Name="GridofTKNum00-2"の末尾の"0-2"）
            ' This combined value is replaced a few lines below by the 13th character alone, and
            ' that value indexes Cmb_TKK and TKKN.
            Index = head * 3 + Index

            Dim Grid As AEC_GRID
            Grid = CType(sender, AEC_GRID)

            ' Empty grids and a null HRNm(head).p skip all changes, which guards the lookup of
            ' DNm.
            If Grid.ColumnCount <> 0 And Grid.RowCount <> 0 Then        'グリッド要素が０でないばあい

                If HRNm(head).p IsNot Nothing Then
                    ' DNm picks the Hr entry for the current cmb_HR_Nm selection through
                    ' HRNm(head).p.
                    DNm = HRNm(head).p(cmb_HR_Nm(head))

                    head = Val(Mid(.Name, 12, 1))            '下筋：1,上筋：0
                    Index = Val(Mid(.Name, 13, 1))

                    If e.ColumnIndex = 0 And e.RowIndex >= 0 Then
                        If Val(Grid.Rows(e.RowIndex).Cells(0).Value) > 0 AndAlso Grid.Rows(e.RowIndex).Cells(1).Value = "" Then
                            If Blgdata.Jobuko.PC.RC(head).sw_TKK = 0 Then  '鉄筋径を使用しない場合　(sw_TKK--tekkin type kei kotei)
                                Grid.Rows(e.RowIndex).Cells(1).Value = "──"
                            Else
                                Grid.Rows(e.RowIndex).Cells(1).Value = Cmb_TKK(Index).Items.Item(Blgdata.Jobuko.PC.RC(head).Hr(DNm).TKKN(Index, e.RowIndex))        '鉄筋径データも更新します
                            End If
                        End If
                    End If
                    ' Runs after every value change, so column 1 stays read-only even for rows
                    ' added since.
                    For i = 0 To Grid.Rows.Count - 1
                        Grid.Rows(i).Cells(1).ReadOnly = True            'cellのReadOnlyプロパティを設定する（入力不可）
                    Next i
                End If
            Else
            End If


        End With

    End Sub

    Private Sub GridofTKNum_Enter(ByVal sender As Object, ByVal e As EventArgs) _
    Handles GridofTKNum02.Enter, GridofTKNum01.Enter, GridofHrSgn00.Enter, GridofTKNum00.Enter
        Dim Grid As AEC_GRID = CType(sender, AEC_GRID)

        Draw_BK.DrawHr_Uke(Pic_bm(1), Pic_gm(1), GridofTKNm_Uke(0), GridofTKNm_Uke(1), GridofTKNm_Uke(2), GridofSdnHky_U(0), GridofSdnHky_U(1), Cmb_Hr.Text)
    End Sub

    ''' <summary>
    ''' Does the same as GridofTKNum_CellDoubleClick, but starts when a digit or space is typed on a
    ''' column 1 cell. Changes to one handler should be mirrored in the other.
    ''' </summary>
    Private Sub GridofTKNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles GridofTKNum02.KeyPress, GridofTKNum01.KeyPress, GridofTKNum00.KeyPress
        Dim Dmy As Integer
        Dim KWord As String
        Dim CellLeft As Single
        Dim CellTop As Single
        Dim ii As Integer
        Dim Index As Integer = Val(Mid(CType(sender, AEC_GRID).Name, 13, 1))
        'id_GridofTKNum(Index)＝"GridofTKNum00-2"の末尾の"0-2"）
        ii = 0               '0:梁全て,1:柱の一列の配筋

        With DirectCast(sender, AEC_GRID)
            If Blgdata.Jobuko.PC.RC(ii).sw_TKK = 0 Then
                Exit Sub
            End If

            '前回定義の鉄筋径（Grid_gm09(ii * 2 + i)のコントロールに直接入力がある場合）
            '入力可能コントロール
            If (e.KeyChar >= "0" And e.KeyChar <= "9") Or e.KeyChar = " " Then

                If .CurrentCell.ColumnIndex = 1 Then
                    If (.CurrentCell.Value <> "──" And _
                        .CurrentCell.Value <> "") And _
                        Val(.Rows(.CurrentCell.RowIndex).Cells(0).Value) > 0 Then
                        '  段数に入力のある場合

                        KWord = .CurrentCell.Value

                        For Dmy = 0 To Cmb_TKK(Index).Items.Count - 1
                            If KWord = Cmb_TKK(Index).Items(Dmy) Then
                                Exit For
                            End If
                        Next
                        If Dmy >= Cmb_TKK(Index).Items.Count Then
                            Dmy = 0
                        End If
                        Cmb_TKK(Index).Text = CType(Cmb_TKK(Index).Items(Dmy), String)

                        TGyo = .CurrentCell.RowIndex
                        TRet = .CurrentCell.ColumnIndex
                        CellLeft = .Left + .RowHeadersWidth
                        CellTop = .Top
                        For Dmy = 0 To TRet - 1
                            CellLeft = CellLeft + .Columns(Dmy).Width
                        Next
                        For Dmy = 0 To TGyo - 1
                            CellTop = CellTop + .Rows(Dmy).Height
                        Next

                        Cmb_TKK(Index).Left = CellLeft
                        Cmb_TKK(Index).Top = CellTop
                        Cmb_TKK(Index).Width = .Columns(TRet).Width
                        Cmb_TKK(Index).Visible = True
                        Cmb_TKK(Index).Enabled = True
                        Cmb_TKK(Index).Focus()
                    End If
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' For the end grids only cell (0, 0) opens Cmb_HTK. Both position loops then run zero times,
    ''' so the box sits at the grid's Left + RowHeadersWidth and Top.
    ''' </summary>
    Private Sub GridofSdn_Hky00_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
    Handles GridofSdn_Hky01.CellDoubleClick, GridofSdn_Hky00.CellDoubleClick
        '6 受梁諸元指定
        '配筋入力
        '連続配筋データ読込み（上筋）
        '連続配筋データ読込み（下筋）
        Dim head As Integer      '下筋：1,上筋：0
        Dim Dmy As Integer
        Dim KWord As String
        Dim CellLeft As Integer
        Dim CellTop As Integer
        Dim RowItem As Integer
        Dim ColmItem As Integer

        Dim Index As Integer

        With DirectCast(sender, AEC_GRID)
            head = Val(Mid(.Name, 14, 1))
            '配筋データ欄に対象柱の柱列記号データを入力（上部柱記号：１段目（HRyrkey(0)）配筋の柱記号のセットは予め実施する必要あり)

            Index = Val(Mid(.Name, 15, 1))
            '前回定義の上筋の識別（キー情報"0"）と下筋の識別（キー情報"1"）
            RowItem = .CurrentCell.RowIndex()
            ColmItem = .CurrentCell.ColumnIndex()

            If RowItem = 0 And ColmItem = 0 Then
                CellLeft = .Left + .RowHeadersWidth
                CellTop = .Top
                KWord = .CurrentCell.Value

                For Dmy = 0 To Cmb_HTK(Index).Items.Count - 1

                    If KWord = Cmb_HTK(Index).Items(Dmy) Then
                        ' 一致するキーワードがある場合
                        Exit For

                    End If
                Next

                ' Only an exact equality to Count resets the index, which is where the loop ends
                ' when no item matches.
                If Dmy = Cmb_HTK(Index).Items.Count Then
                    Dmy = 0
                End If

                Cmb_HTK(Index).Text = CType(Cmb_HTK(Index).Items(Dmy), String)

                For Dmy = 0 To ColmItem - 1
                    CellLeft = CellLeft + .Columns(Dmy).Width
                Next

                For Dmy = 0 To RowItem - 1
                    CellTop = CellTop + .Rows(Dmy).Height
                Next

                Cmb_HTK(Index).Left = CellLeft
                Cmb_HTK(Index).Top = CellTop
                Cmb_HTK(Index).Width = .Columns(ColmItem).Width
                Cmb_HTK(Index).Visible = True
                Cmb_HTK(Index).Enabled = True
                Cmb_HTK(Index).Focus()
            End If
        End With

    End Sub

    ''' <summary>
    ''' Locks cell (0, 0) again after an edit so that it changes only through Cmb_HTK, then redraws.
    ''' </summary>
    Private Sub GridofSdn_Hky00_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
    Handles GridofSdn_Hky01.CellEndEdit, GridofSdn_Hky00.CellEndEdit
        '6 受梁諸元指定
        '配筋入力
        '連続配筋データ読込み（上筋）
        '連続配筋データ読込み（下筋）
        Dim head As Integer        '下筋：1,上筋：0

        With DirectCast(sender, AEC_GRID)
            head = Val(Mid(.Name, 14, 1))
            '配筋データ欄に対象柱の柱列記号データを入力（上部柱記号：１段目（HRyrkey(0)）配筋の柱記号のセットは予め実施する必要あり)
            .Rows(0).Cells(0).ReadOnly = True            'cellのReadOnlyプロパティを設定する
        End With

        Draw_BK.DrawHr_Uke(Pic_bm(1), Pic_gm(1), GridofTKNm_Uke(0), GridofTKNm_Uke(1), GridofTKNm_Uke(2), GridofSdnHky_U(0), GridofSdnHky_U(1), Cmb_Hr.Text)

    End Sub

    ''' <summary>
    ''' Relocks cell (0, 0) and redraws each time a cell is entered.
    ''' </summary>
    Private Sub GridofSdn_Hky00_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofSdn_Hky01.CellEnter, GridofSdn_Hky00.CellEnter
        '6 受梁諸元指定
        ' 配筋入力
        '連続配筋データ（上筋）
        '連続配筋データ（下筋）
        Dim head As Integer
        With DirectCast(sender, AEC_GRID)
            head = Val(Mid(.Name, 14, 1))
            '配筋データ欄に対象柱の柱列記号データを入力（上部柱記号：１段目（HRyrkey(0)）配筋の柱記号のセットは予め実施する必要あり)
            .Rows(0).Cells(0).ReadOnly = True            'cellのReadOnlyプロパティを設定する
        End With

        Draw_BK.DrawHr_Uke(Pic_bm(1), Pic_gm(1), GridofTKNm_Uke(0), GridofTKNm_Uke(1), GridofTKNm_Uke(2), GridofSdnHky_U(0), GridofSdnHky_U(1), Cmb_Hr.Text)

    End Sub

    ''' <summary>
    ''' Relocks cell (0, 0) and redraws so the picture follows each committed value.
    ''' </summary>
    Private Sub GridofSdn_Hky_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
       Handles GridofSdn_Hky01.CellValueChanged, GridofSdn_Hky00.CellValueChanged
        Dim head As Integer

        With DirectCast(sender, AEC_GRID)
            head = Val(Mid(.Name, 14, 1))
            '配筋データ欄に対象柱の柱列記号データを入力（上部柱記号：１段目（HRyrkey(0)）配筋の柱記号のセットは予め実施する必要あり)
            .Rows(0).Cells(0).ReadOnly = True            'cellのReadOnlyプロパティを設定する
        End With
        Draw_BK.DrawHr_Uke(Pic_bm(1), Pic_gm(1), GridofTKNm_Uke(0), GridofTKNm_Uke(1), GridofTKNm_Uke(2), GridofSdnHky_U(0), GridofSdnHky_U(1), Cmb_Hr.Text)
    End Sub

    ''' <summary>
    ''' The 10th character of "Cmb_TK0202" is "2". Pressing Enter hides the box and moves focus to
    ''' GridofTKNm_Uke(index), and that focus change also raises the Leave handler below.
    ''' </summary>
    Private Sub Cmb_TKK_Uke_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Cmb_TK0202.KeyPress, Cmb_TK0201.KeyPress, Cmb_TK0200.KeyPress
        Dim Cmb As AEC_ComboBox = CType(sender, AEC_ComboBox)
        Dim index As Integer = Val(Mid(Cmb.Name, 10, 1))
        If e.KeyChar = vbCr Then
            Cmb.Visible = False
            Cmb.Enabled = False
            GridofTKNm_Uke(index).Focus()
        End If

    End Sub

    Private Sub Cmb_TKK_Uke_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_TK0202.Leave, Cmb_TK0201.Leave, Cmb_TK0200.Leave
        Dim Cmb As AEC_ComboBox = CType(sender, AEC_ComboBox)
        Dim index As Integer = Val(Mid(Cmb.Name, 10, 1))

        Cmb.Visible = False
        Cmb.Enabled = False
        ' Writes into the cell saved in TGyo and TRet by the grid handler that opened this box;
        ' whichever handler opened a box last sets those fields.
        GridofTKNm_Uke(index).Rows(TGyo).Cells(TRet).Value = Cmb.Text

    End Sub

    Private Sub Cmb_TKK_UHK_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Cmb_TK0204.KeyPress, Cmb_TK0203.KeyPress
        Dim Cmb As AEC_ComboBox = CType(sender, AEC_ComboBox)
        ' Subtracting 3 maps "Cmb_TK0203" to 0 and "Cmb_TK0204" to 1.
        Dim index As Integer = Val(Mid(Cmb.Name, 10, 1)) - 3
        If e.KeyChar = vbCr Then
            Cmb.Visible = False
            Cmb.Enabled = False
            GridofSdnHky_U(index).Focus()
        End If

    End Sub

    Private Sub Cmb_TKK_UHK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_TK0204.Leave, Cmb_TK0203.Leave
        Dim Cmb As AEC_ComboBox = CType(sender, AEC_ComboBox)
        Dim index As Integer = Val(Mid(Cmb.Name, 10, 1)) - 3

        Cmb.Visible = False
        Cmb.Enabled = False
        ' The end grids take their value only in cell (0, 0), matching where Cmb_HTK was opened.
        GridofSdnHky_U(index).Rows(0).Cells(0).Value = Cmb.Text
    End Sub

    ''' <summary>
    ''' When the selection changes, saves the grids under the old selection and then reloads them
    ''' for the new one. The order matters, because Get_Grid_Uk_TKKSgn_Data reads cmb_HR_Nm before
    ''' it is updated.
    ''' </summary>
    Private Sub Cmb_Hri_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_gm0200.SelectedIndexChanged
        '6 受梁諸元指定
        '　連続梁上端・下端筋条件のキーイベントの設定
        Dim ii As Integer = 0  'オブジェクトのインデックス
        Dim Num(1) As Integer
        Dim CmbSel As ComboBox
        Dim Index As Integer
        Dim Flg As Integer

        CmbSel = CType(sender, ComboBox)
        Index = CmbSel.SelectedIndex
        ' Orders the two counts by UkehariPos, so Num(0) is Blgdata.Num(1) when UkehariPos is 0.
        If Blgdata.Kihon.UkehariPos = 0 Then
            Num(0) = Blgdata.Num(1)
            Num(1) = Blgdata.Num(0)
        Else
            Num(0) = Blgdata.Num(0)
            Num(1) = Blgdata.Num(1)

        End If
        Flg = 0

        If ii = 0 Then
            '連続梁
            If HRNm(ii).p.Length <> Num(ii) * 3 - 1 Then
                Flg = 1
            End If
        Else
            '単独梁
            If HRNm(ii).p.Length <> (Num(ii) - 1) * 6 Then
                Flg = 1
            End If
        End If

        ' A nonzero chk_UKe_Flg(0) skips the save once and is cleared here. Otherwise grids are
        ' saved only when the selection or the length changed and a previous selection of 0 or
        ' more exists.
        If chk_UKe_Flg(ii) = 0 Then
            If (Index <> cmb_HR_Nm(ii) Or Flg <> 0) And cmb_HR_Nm(ii) >= 0 Then
                Get_Grid_Uk_TKKSgn_Data()
            End If
        Else
            chk_UKe_Flg(ii) = 0
        End If
        ' Gives HRNm(0) the current count before the new selection is stored and the grids are
        ' refilled from it.
        HRNm(ii).Set_p_Num(Num(ii), ii)
        cmb_HR_Nm(ii) = Index
        Set_Grid_Uk_TKKSgn_Data()

    End Sub


End Class

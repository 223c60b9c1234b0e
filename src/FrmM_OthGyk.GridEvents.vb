' Builds and drives the beam input page of this form: a moving-load list grid and a
' sectional-force grid, plus the handlers for its text boxes, option buttons and help buttons. The
' load list is kept in the one-based array Blgdata.TK, counted by Blgdata.TKNum, and each add,
' edit, delete, copy or paste first copies the grid's two check columns back into that array
' through Get_Grid_TKList_Data, so edits in the grid survive the change. TKN, TKD, TKC, TK_FLG and
' CP_FLG are shared with the load dialog frmTKList and between the menu handlers. The
' sectional-force grid is filled from and written back to Blgdata.DUk or Blgdata.DSk by Index,
' using two rows per item and four M/S column pairs. Text boxes and buttons find their message,
' format or help entry by reading digits from their own control names.
Partial Public Class FrmM_OthGyk
    '********************************************************************************
    '　その他の入力　梁データ　ＲＣ充腹柱・梁・はり
    '********************************************************************************
#Region "Windows フォーム デザイナで生成されたコード "

    Inherits System.Windows.Forms.Form


#End Region
#Region "Function --> Set_Grid_TKList"
    '-------------------------------------------------------------
    '　グリッドにおける荷重データのタイトル表示設定
    '
    '
    '-------------------------------------------------------------
    Private Sub Set_Grid_TKList(ByVal Grid As AEC_GRID)

        Dim ctr As Integer
        Dim w_W As Single
        Dim w_H As Single
        '
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Grid.ColumnHeadersHeight = 24
        Grid.RowHeadersWidth = 180
        Grid.RowHeadersVisible = False
        Grid.ColumnHeadersVisible = False
        '
        Grid.StandardTab = True
        Grid.BorderStyle = System.Windows.Forms.BorderStyle.None
        '
        w_W = 1.0
        w_H = 1.0
        Grid.StandardTab = True
        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect
        Grid.Set_GridofRowCount_TxtAll(3)
        '
        For ctr = 1 To 2
            ' Only columns 1 and 2 get check images; column 0 stays a text column holding the load
            ' name.
            Grid.Set_GridofCol_Image(ctr, GcImg(0))
        Next ctr
        '
        For ctr = 1 To Grid.ColumnCount - 1
            ' Each check column gets GcImg(0), GcImg(1) and GcImg(2) for its false, true and
            ' disabled-false states, as set by the properties.
            Grid.Img_Val_False(ctr) = GcImg(0)
            Grid.Img_Val_True(ctr) = GcImg(1)
            Grid.Img_Enb_False(ctr) = GcImg(2)
        Next ctr

        ' Row 0 of the two check columns is blanked after the images are set.
        For ctr = 1 To 2
            Grid.Set_CellTVal(ctr, 0, "")
        Next ctr
        Grid.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        '
        Grid.RowCount = MAXTK
        '
        '行の高さの設定
        For ctr = 0 To Grid.RowCount - 1
            Grid.Rows(ctr).Height = 21
        Next ctr

        '列幅の設定
        Grid.Columns(0).Width = 250
        '隠しボタンが１列目にあるため 列数-1回繰り返し
        For ctr = 1 To Grid.Columns.Count - 1
            Grid.Columns(ctr).Width = 54
            Grid.Columns(ctr).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Next ctr
        '
        'ヘルプメッセージの設定
        Grid.set_AEC_HelpMsgTxt(0, 0, "梁に作用させる移動荷重を設定します（右クリックでメニューが表示されます）")

        Grid.set_AEC_HelpMsgTxt(1, 0, "受梁に移動荷重を作用させるかどうかを選択します")
        Grid.set_AEC_HelpMsgTxt(2, 0, "主桁に移動荷重を作用させるかどうかを選択します")
        Grid.Columns(0).DataPropertyName = "名称"
        '
        Grid.AEC_SelectCellColor_Flg = True
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True
        '
        '
        For ctr = 0 To Grid.Columns.Count - 1
            w_W = w_W + Grid.Columns(ctr).Width
        Next ctr
        '
        w_H = w_H + Grid.Rows(0).Height * 22
        Grid.Width = w_W + 17
        Grid.Height = w_H

        ' The right-click menu is attached here so GridofTKList_CellMouseDown can show it after
        ' setting which items are enabled.
        Grid.ContextMenuStrip = ContextMenuStrip1
    End Sub
#End Region
#Region "Function --> Get_Grid_TKList_Data"
    '-------------------------------------------------------------
    '　グリッドのデータをコモンにセット
    '
    '
    '-------------------------------------------------------------
    Private Sub Get_Grid_TKList_Data(ByVal Grid As AEC_GRID)

        Dim ctr1 As Integer
        Dim ctr2 As Integer
        Dim ctr3 As Integer
        '
        ctr3 = 1
        For ctr1 = 0 To Grid.Rows.Count - 1

            ' Stops once all TKNum loads have been visited, so the empty rows beyond the list are
            ' never read.
            If ctr3 > Blgdata.TKNum Then
                Exit For
            End If

            ' The switches are written only when the row's name equals the stored load name, so a
            ' row that no longer matches leaves that load's sw_h untouched.
            If Grid.Rows(ctr1).Cells(0).Value = Blgdata.TK(ctr3).Name Then
                For ctr2 = 0 To 1
                    ' Check column 1 maps to sw_h(0) and column 2 to sw_h(1); a checked cell
                    ' stores 1 and anything else stores 0.
                    If Grid(ctr2 + 1, ctr1).Value = True Then
                        '1個のチェックがはずされた時はＮｅｗのデータ設定不可能の為
                        Blgdata.TK(ctr3).sw_h(ctr2) = 1
                    Else
                        Blgdata.TK(ctr3).sw_h(ctr2) = 0
                    End If
                Next ctr2
            End If
            ctr3 = ctr3 + 1
        Next ctr1

    End Sub
#End Region
#Region "Function --> Set_Grid_DMN"
    '-------------------------------------------------------------
    '　グリッドにおける断面力のタイトル表示設定
    '
    '
    '-------------------------------------------------------------
    Private Sub Set_Grid_DMN(ByVal Grid As AEC_GRID)

        Dim ctr As Integer
        Dim w_W As Single
        Dim w_H As Single
        Dim w_Fnt As Font

        ' A new font object is made on each call and used only for the row headers.
        w_Fnt = New Font("MS UI Gothic", 11)
        '
        Grid.AEC_LineMenuFlag = True
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeight = 36
        Grid.RowHeadersWidth = 136
        Grid.ColumnHeadersVisible = False
        Grid.BorderStyle = System.Windows.Forms.BorderStyle.None
        '
        w_W = Grid.RowHeadersWidth + 0
        w_H = 1.0
        Grid.StandardTab = True
        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect
        Grid.Set_GridofRowCount_TxtAll(8)
        ' 300 rows are made once; Set_Grid_DMN_Data later shows only the rows it labels and hides
        ' the rest.
        Grid.RowCount = 300
        Grid.RowHeadersDefaultCellStyle.Font = w_Fnt
        '行の高さの設定
        For ctr = 0 To Grid.RowCount - 1
            Grid.Rows(ctr).Height = 21
        Next ctr
        ' The visible height is 1 + 21 * 8 = 169 pixels, eight rows, kept fixed instead of
        ' following the item count.
        w_H = w_H + Grid.Rows(0).Height * 8 '8はデータ個数では無い関係で規定置
        '
        For ctr = 0 To Grid.Columns.Count - 1
            Grid.Columns(ctr).DefaultCellStyle.Font = moFnt
            Grid.Columns(ctr).Width = 80
            Grid.Set_KetaMoji(ctr, "##0.000", True)
            w_W = w_W + Grid.Columns(ctr).Width
            Grid.set_AEC_HelpMsgTxt(ctr, 0, "梁に作用する断面力を入力します")
        Next ctr
        '
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True
        '
        Grid.Width = w_W + 17
        Grid.Height = w_H
        '
        Try
            Grid.CurrentCell = Grid.Item(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch p As Exception
        End Try
        '
    End Sub
#End Region
#Region "Function --> Set_Grid_DMN_Data"
    '-------------------------------------------------------------
    '　コモンのデータをグリッドにセット
    '
    '
    '-------------------------------------------------------------
    Private Sub Set_Grid_DMN_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal p As Integer)

        Dim ctr1 As Integer
        Dim ctr2 As Integer
        Dim ctr3 As Integer
        Dim ctr4 As Integer
        Dim hdr() As String = New String(3) {}
        Dim j As Integer
        Dim k As Integer
        Dim w_KetaCount As Integer
        '
        hdr(1) = "A"
        hdr(2) = "B"
        hdr(3) = "C"

        ' Index 0 reads from Blgdata.DUk and Index 1 from Blgdata.DSk; any other Index leaves
        ' w_KetaCount at 0, so no rows get labels or data.
        Select Case Index
            Case 0
                w_KetaCount = Blgdata.DUk.KP(p).np
            Case 1
                w_KetaCount = Blgdata.DSk.KP(p).np
        End Select
        '
        For ctr1 = 0 To Grid.Rows.Count - 1
            Grid.Rows(ctr1).Visible = True
        Next ctr1
        '
        k = 0
        j = 3
        ' Each item ctr1 owns two rows: 2 * ctr1 for the + value and 2 * ctr1 + 1 for the - value.
        For ctr1 = 0 To w_KetaCount - 1
            If p = 0 Then
                If Index = 0 Then
                    ' For p = 0 and Index 0, items alternate left and right of one number: ctr1 =
                    ' 0 gives 1左, 1 gives 1右, 2 gives 2左, because Int(ctr1 / 2) truncates 0.5 to
                    ' 0.
                    If ctr1 Mod 2 = 0 Then
                        Grid.Rows(2 * ctr1 + 0).HeaderCell.Value = StrTool.ValToStr(Int(ctr1 / 2) + 1, "#0", 2) & "左" & "+"
                        Grid.Rows(2 * ctr1 + 1).HeaderCell.Value = StrTool.ValToStr(Int(ctr1 / 2) + 1, "#0", 2) & "左" & "-"
                    Else
                        Grid.Rows(2 * ctr1 + 0).HeaderCell.Value = StrTool.ValToStr(Int(ctr1 / 2) + 1, "#0", 2) & "右" & "+"
                        Grid.Rows(2 * ctr1 + 1).HeaderCell.Value = StrTool.ValToStr(Int(ctr1 / 2) + 1, "#0", 2) & "右" & "-"
                    End If
                    k = k + 2
                Else
                    ' For Index 1 the item is shifted by 3 so that j / 6 gives the number and j
                    ' Mod 6 the position: 0, 1, 2 are left C, B, A, and 3, 4, 5 are right A, B, C.
                    j = ctr1 + 3
                    If j Mod 6 = 0 Or j Mod 6 = 1 Or j Mod 6 = 2 Then
                        ctr4 = j Mod 6 + 1
                        If j Mod 6 = 0 Then ctr4 = 3
                        If j Mod 6 = 1 Then ctr4 = 2
                        If j Mod 6 = 2 Then ctr4 = 1
                        ' Left labels are only written for numbers above the first; a skipped item
                        ' gets no label and adds nothing to k.
                        If Int(j / 6) <> 0 Then
                            Grid.Rows(2 * ctr1 + 0).HeaderCell.Value = StrTool.ValToStr(Int(j / 6) + 1, "#0", 2) & "左" & hdr(ctr4) & "+"
                            Grid.Rows(2 * ctr1 + 1).HeaderCell.Value = StrTool.ValToStr(Int(j / 6) + 1, "#0", 2) & "左" & hdr(ctr4) & "-"
                            k = k + 2
                        End If
                    Else
                        ' j Mod 6 of 3, 4 or 5 gives ctr4 of 1, 2 or 3, so ctr1 = 0 (j = 3)
                        ' becomes 1右A and ctr1 = 3 (j = 6) becomes 2左C.
                        ctr4 = j Mod 6 - 2
                        ' Right labels are skipped for the number Blgdata.Num(Index) - 1, which is
                        ' the last when numbering starts from 0.
                        If Int(j / 6) <> Blgdata.Num(Index) - 1 Then
                            Grid.Rows(2 * ctr1 + 0).HeaderCell.Value = StrTool.ValToStr(Int(j / 6) + 1, "#0", 2) & "右" & hdr(ctr4) & "+"
                            Grid.Rows(2 * ctr1 + 1).HeaderCell.Value = StrTool.ValToStr(Int(j / 6) + 1, "#0", 2) & "右" & hdr(ctr4) & "-"
                            k = k + 2
                        End If
                        '
                    End If
                End If
            Else
                ' For p other than 0 the label is just the running item number, formatted by
                ' StrTool.ValToStr with "#0" and 4, then + or -.
                Grid.Rows(2 * ctr1 + 0).HeaderCell.Value = StrTool.ValToStr(ctr1 + 1, "#0", 4) & "+"
                Grid.Rows(2 * ctr1 + 1).HeaderCell.Value = StrTool.ValToStr(ctr1 + 1, "#0", 4) & "-"
                k = k + 2
            End If
        Next ctr1

        ' Data fill: for item ctr2, position ctr3 (0 to 3) and sign ctr4, M goes to column 2 *
        ' ctr3 and S to 2 * ctr3 + 1 of row 2 * ctr2 + ctr4; item 1, position 2, sign 1 lands in
        ' row 3, columns 4 and 5.
        For ctr2 = 0 To w_KetaCount - 1
            For ctr3 = 0 To 3
                For ctr4 = 0 To 1
                    Select Case Index
                        Case 0
                            Grid.Rows(2 * ctr2 + ctr4).Cells(2 * ctr3 + 0).Value = Format(Blgdata.DUk.KP(p).Dmn(ctr2).M(ctr3, ctr4), "##0.000")
                            Grid.Rows(2 * ctr2 + ctr4).Cells(2 * ctr3 + 1).Value = Format(Blgdata.DUk.KP(p).Dmn(ctr2).S(ctr3, ctr4), "##0.000")
                        Case 1
                            Grid.Rows(2 * ctr2 + ctr4).Cells(2 * ctr3 + 0).Value = Format(Blgdata.DSk.KP(p).Dmn(ctr2).M(ctr3, ctr4), "##0.000")
                            Grid.Rows(2 * ctr2 + ctr4).Cells(2 * ctr3 + 1).Value = Format(Blgdata.DSk.KP(p).Dmn(ctr2).S(ctr3, ctr4), "##0.000")
                    End Select
                Next ctr4
            Next ctr3
        Next ctr2

        ' Rows from k on are hidden and blanked, so the grid shows exactly the k labelled rows,
        ' and AEC_RowCount is set to match.
        For ctr1 = k To Grid.Rows.Count - 1
            Grid.Rows(ctr1).Visible = False
            Grid.Rows(ctr1).HeaderCell.Value = ""
            For ctr2 = 0 To Grid.Columns.Count - 1
                Grid.Rows(ctr1).Cells(ctr2).Value = ""
            Next ctr2
        Next ctr1
        Grid.AEC_RowCount = k

    End Sub
#End Region
#Region "Function --> Get_Grid_DMN_Data"
    '-------------------------------------------------------------
    '　グリッドのデータをコモンにセット
    '
    '
    '-------------------------------------------------------------
    Private Sub Get_Grid_DMN_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal p As Integer)

        Dim ctr1 As Integer
        Dim ctr2 As Integer
        Dim ctr3 As Integer
        Dim w_KetaCount As Integer
        '
        Select Case Index
            Case 0
                w_KetaCount = Blgdata.DUk.KP(p).np
            Case 1
                w_KetaCount = Blgdata.DSk.KP(p).np
        End Select
        ' All np items are read back, including rows that are hidden; Val turns text that does not
        ' start with a number into 0.
        For ctr1 = 0 To w_KetaCount - 1
            For ctr2 = 0 To 3
                For ctr3 = 0 To 1
                    Select Case Index
                        Case 0
                            Blgdata.DUk.KP(p).Dmn(ctr1).M(ctr2, ctr3) = Val(Grid.Rows(2 * ctr1 + ctr3).Cells(2 * ctr2 + 0).Value)
                            Blgdata.DUk.KP(p).Dmn(ctr1).S(ctr2, ctr3) = Val(Grid.Rows(2 * ctr1 + ctr3).Cells(2 * ctr2 + 1).Value)
                        Case 1
                            Blgdata.DSk.KP(p).Dmn(ctr1).M(ctr2, ctr3) = Val(Grid.Rows(2 * ctr1 + ctr3).Cells(2 * ctr2 + 0).Value)
                            Blgdata.DSk.KP(p).Dmn(ctr1).S(ctr2, ctr3) = Val(Grid.Rows(2 * ctr1 + ctr3).Cells(2 * ctr2 + 1).Value)
                    End Select
                Next ctr3
            Next ctr2
        Next ctr1

    End Sub
#End Region
#Region "Sub --> GridofTKList_CellDoubleClick"
    '############################################################################
    '   機能　　：　Grid上をダブルクリックされた時に編集画面を表示するかどうか？
    '               荷重項目（梁のデータのときのみ）
    '
    '############################################################################
    Private Sub GridofTKList_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofTKList.CellDoubleClick

        ' Only a double-click on the name column opens the editor, and only for a row that already
        ' holds a load name.
        If e.ColumnIndex = 0 Then
            Moji = GridofTKList.CurrentCell.Value
            If Moji <> "" Then
                TK_FLG = 1
                ' The check columns are saved before the dialog so that changes there are not lost
                ' when the dialog rewrites the list.
                Get_Grid_TKList_Data(GridofTKList)
                ' Grid rows are zero-based and TK is one-based, so row 0 edits TK(1); TKD gets a
                ' copy of that load for frmTKList to work on.
                TKN = GridofTKList.CurrentCell.RowIndex + 1
                TKD.Copy(Blgdata.TK(TKN))
                If TK_FLG = 1 Then
                    frmTKList.ShowDialog()
                End If
            End If
        End If

    End Sub
#End Region
#Region "Sub --> GridofTKList_CellMouseDown"
    '############################################################################
    '   機能　　：　Grid上をマウスの右ボタンが押された時に処理を決定
    '               荷重項目（梁のデータのときのみ）
    '
    '############################################################################
    Private Sub GridofTKList_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles GridofTKList.CellMouseDown

        Dim w_Grid As AEC_GRID

        w_Grid = CType(sender, AEC_GRID)

        ' Only a right-click on the name column is handled; clicking a column header (RowIndex -1)
        ' keeps the current cell unchanged.
        If e.ColumnIndex = 0 AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then

            If e.RowIndex >= 0 Then w_Grid.CurrentCell = w_Grid.Item(0, e.RowIndex)
            Moji = w_Grid.CurrentCell.Value
            ' Edit, delete and copy need an existing load under the cursor, so an empty name
            ' disables them.
            If Moji = "" Then

                Menu_TK_Edt.Enabled = False
                Menu_TK_Del.Enabled = False
                Menu_TK_Cpy.Enabled = False
            Else

                Menu_TK_Edt.Enabled = True
                Menu_TK_Del.Enabled = True
                Menu_TK_Cpy.Enabled = True
            End If

            ' Adding and pasting are possible only while fewer than MAXTK loads exist; paste also
            ' needs CP_FLG, which Menu_TK_Cpy_Click sets once something has been copied.
            If Blgdata.TKNum < MAXTK Then
                Menu_TK_Add.Enabled = True
                Btn_gm0610.Enabled = True   '移動荷重　登録　追加　ボタン
                If CP_FLG = 0 Then
                    Menu_TK_Pst.Enabled = False
                Else
                    Menu_TK_Pst.Enabled = True
                End If
            Else
                Menu_TK_Add.Enabled = False
                Menu_TK_Pst.Enabled = False
                Btn_gm0610.Enabled = False  '移動荷重　登録　追加　ボタン
            End If
            ' TK_FLG is cleared so that only a later edit or add action marks the dialog as opened
            ' for a load.
            TK_FLG = 0
            w_Grid.ContextMenuStrip.Show()
        End If

    End Sub
#End Region
#Region "Sub --> Set_Bt_gm0610_Enabled"
    '############################################################################
    '   機能　　：　Grid上をマウスの右ボタンが押された時及び　まとめて登録ボタン
    '               をクリックする毎にコマンドボタンのイネーブルをセットする
    '
    '############################################################################
    Public Sub Set_Bt_gm0610_Enabled()

        '移動荷重　登録　追加　ボタン
        If Blgdata.TKNum < MAXTK Then
            ' Applies the same TKNum < MAXTK rule as the right-click menu, for callers that change
            ' the count outside the menu.
            Btn_gm0610.Enabled = True
        Else
            Btn_gm0610.Enabled = False
        End If

    End Sub
#End Region
#Region "Sub --> Menu_TK_Add_Click"
    '############################################################################
    '   機能　　：　コンテキストメニューの"増やす"
    '   移動荷重入力のフォームを起動する
    '
    '############################################################################
    Private Sub Menu_TK_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_TK_Add.Click, Btn_gm0610.Click

        Dim Add_n As Integer
        '
        TK_FLG = 1
        Get_Grid_TKList_Data(GridofTKList)
        ' TKN becomes TKNum + 1, the slot right after the last load; TKNum itself is left
        ' unchanged here.
        TKN = Blgdata.TKNum
        TKN = TKN + 1
        ' ReDim Preserve grows TK by one slot while keeping the existing loads, and Init prepares
        ' the new slot.
        ReDim Preserve Blgdata.TK(TKN)
        Blgdata.TK(TKN).Init()
        ' A new load starts with both switches on, i.e. acting on both the receiving beam and the
        ' main girder columns.
        For Add_n = 0 To 1
            Blgdata.TK(TKN).sw_h(Add_n) = 1
        Next Add_n
        '移動荷重属性入力の為のフォームを呼び出し
        frmTKList.ShowDialog()

    End Sub
#End Region
#Region "Sub --> Menu_TK_Edt_Click"
    '############################################################################
    '   機能　　：　コンテキストメニューの"編集"
    '               クリックされた行のデータを編集画面で表示する
    '
    '############################################################################
    Private Sub Menu_TK_Edt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_TK_Edt.Click
        '
        TK_FLG = 1
        Get_Grid_TKList_Data(GridofTKList)
        ' Same mapping as the double-click: the current grid row plus 1 gives the TK index, and
        ' TKD receives a copy for the dialog.
        TKN = GridofTKList.CurrentCell.RowIndex + 1
        TKD.Copy(Blgdata.TK(TKN))
        frmTKList.ShowDialog()

    End Sub
#End Region
#Region "Sub --> Menu_TK_Del_Click"
    '############################################################################
    '   機能　　：　コンテキストメニューの"減らす"
    '               クリックされた行のデータを削除する
    '
    '############################################################################
    Private Sub Menu_TK_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_TK_Del.Click

        Dim w As Integer
        Dim Dat_Chg As Integer
        '
        TK_FLG = 0
        ' TKN is taken before the confirmation so it names the row under the cursor when the menu
        ' opened.
        TKN = GridofTKList.CurrentCell.RowIndex + 1
        Moji = "荷重データを削除します" & ControlChars.Cr & "よろしいですか"
        w = AS_MSG_BOX.AS_MSG(Moji, MsgBoxStyle.OkCancel, "データの削除", Nothing)

        ' Nothing changes unless the user confirms with OK.
        If w = MsgBoxResult.Ok Then

            Get_Grid_TKList_Data(GridofTKList)           'グリッドのデータをグローバル変数へ
            ' Each later load moves up one slot; with TKNum = 4 and TKN = 2, TK(2) takes TK(3) and
            ' TK(3) takes TK(4), leaving TK(4) to be dropped.
            If TKN < MAXTK Then                        'ダミーデータでない場合
                For Dat_Chg = TKN To Blgdata.TKNum - 1
                    'データ削除＝＞下のデータを上げてゆきます
                    Blgdata.TK(Dat_Chg) = Blgdata.TK(Dat_Chg + 1)
                Next Dat_Chg
            End If
            ' The count drops by one, and ReDim Preserve trims TK to the new upper bound,
            ' discarding the last slot.
            Blgdata.TKNum = Blgdata.TKNum - 1              '荷重数を更新
            TKN = Blgdata.TKNum
            ReDim Preserve Blgdata.TK(Blgdata.TKNum)
            ' The list grid is redrawn from TK, and the add button is re-evaluated since a slot is
            ' now free.
            Set_Grid_TKList_Data(GridofTKList)             '荷重一覧表を更新
            '---------------------------------------登録に伴いコントロールセット
            Set_Bt_gm0610_Enabled()  '移動荷重　登録　追加　ボタン
            '-----------------------------------------------------------------------
        End If

    End Sub
#End Region
#Region "Sub --> Menu_TK_Cpy_Click"
    '############################################################################
    '   機能　　：　コンテキストメニューの"コピー"
    '               クリックされた行のデータを全てコピーする
    '
    '############################################################################
    Private Sub Menu_TK_Cpy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_TK_Cpy.Click

        '
        TK_FLG = 0
        ' CP_FLG = 1 lets the paste item be enabled on later right-clicks; the copied load stays
        ' in TKC until the next copy.
        CP_FLG = 1
        Dim Cpy_Row As Integer
        ' The current grid row plus 1 selects the one-based TK entry to copy.
        Cpy_Row = GridofTKList.CurrentCell.RowIndex + 1

        TKC.Copy(Blgdata.TK(Cpy_Row))   'コピーデータ生成
        ' The list itself is not changed by copying.
        Menu_TK_Pst.Enabled = True

    End Sub
#End Region
#Region "Sub --> Menu_TK_Pst_Click"
    '############################################################################
    '   機能　　：　コンテキストメニューの"ペースト"
    '               保存しているデータを末尾の行へ追加する
    '
    '############################################################################
    Private Sub Menu_TK_Pst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_TK_Pst.Click

        Dim w_n As Integer

        TK_FLG = 0
        ' The check columns are saved first so the redraw at the end does not lose them.
        Get_Grid_TKList_Data(GridofTKList)
        Blgdata.TKNum = Blgdata.TKNum + 1
        ' When the raised count reaches 51 or more, it is set to MAXTK and the handler returns
        ' without storing TKC, so no load is added.
        If Blgdata.TKNum >= 51 Then
            '荷重数が５０以上確保出来ない為
            Blgdata.TKNum = MAXTK
            Set_Bt_gm0610_Enabled()
            Exit Sub
        Else
            ' w_n is the new last index; with TKNum 3 before the paste, TK(4) receives the copy.
            w_n = Blgdata.TKNum
        End If
        ' The slot is grown with ReDim Preserve, initialised and then filled from TKC, so fields
        ' TKC does not set keep their initial values.
        ReDim Preserve Blgdata.TK(w_n)
        Blgdata.TK(w_n).Init()
        Blgdata.TK(w_n).Copy(TKC)

        Set_Grid_TKList_Data(GridofTKList)
        '---------------------------------------登録に伴いコントロールセット
        Set_Bt_gm0610_Enabled()  '移動荷重　登録　追加　ボタン
        '-----------------------------------------------------------------------

    End Sub
#End Region
#Region "Sub --> Btn_gm0600_Click"
    '############################################################################
    '   機能　　：　ユーザー設定　ボタン
    '
    '############################################################################
    Private Sub Btn_gm0600_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_gm0600.Click

        frmPYat.ShowDialog()
    End Sub

#End Region
#Region "Sub --> Opt_gmYatCal_CheckedChanged"
    '############################################################################
    '   機能　　：　梁計算にユーザー規定を使う"のチェック処理
    '               ユーザー規定が選択されている時のみユーザー設定ボタンを有効にする
    '
    '############################################################################
    Private Sub Opt_gmYatCal_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Opt_gm0602.CheckedChanged, _
                                                                                                        Opt_gm0603.CheckedChanged, _
                                                                                                        Opt_gm0604.CheckedChanged

        ' The user setting button is enabled only while Opt_gm0604 is checked; all three options
        ' run this so any change re-evaluates it.
        Btn_gm0600.Enabled = Opt_gm0604.Checked

    End Sub
#End Region
#Region "Sub --> Txt_gm_Enter"
    '############################################################################
    '   機能　　：　テキストボックス作業
    '               ・ステータスバーの更新
    '
    '############################################################################
    Private Sub Txt_gm_Enter(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles Txt_gm0600.Enter, _
                                                                  Txt_gm0601.Enter, _
                                                                  Txt_gm0602.Enter, _
                                                                  Txt_gm0603.Enter, _
                                                                  Txt_gm0604.Enter, _
                                                                  Txt_gm0605.Enter, _
                                                                  Txt_gm0606.Enter, _
                                                                  Txt_gm0607.Enter, _
                                                                  Txt_gm0608.Enter, _
                                                                  Txt_gm0609.Enter, _
                                                                  Txt_gm0610.Enter, _
                                                                  Txt_gm0611.Enter, _
                                                                  Txt_gm0612.Enter, _
                                                                  Txt_gm0613.Enter, _
                                                                  Txt_gm0614.Enter, _
                                                                  Txt_gm0615.Enter, _
                                                                  Txt_gm0616.Enter, _
                                                                  Txt_gm0617.Enter, _
                                                                  Txt_gm0618.Enter, _
                                                                  Txt_gm0619.Enter, _
                                                                  Txt_gm0620.Enter, _
                                                                  Txt_gm0621.Enter, _
                                                                  Txt_gm0622.Enter

        Dim w_num(1) As Integer
        Dim R_Num As Integer
        Dim C_Num As Integer
        Dim cs As TextBox

        ' The row and column numbers come from the control name: Txt_gm0612 gives R_Num = 6 from
        ' characters 7-8 and C_Num = 12 from characters 9-10.
        cs = CType(sender, TextBox)
        C_Num = Val(Mid(cs.Name, 9, 2))
        R_Num = Val(Mid(cs.Name, 7, 2))
        ' The message goes to the status label of frmMain, not to the label that the grids on this
        ' form use.
        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(R_Num, Set_Type_Number(sender), C_Num)

    End Sub
#End Region
#Region "Sub --> Txt_gm_MouseDown"
    '############################################################################
    '   機能　　：　テキストボックス作業
    '               ・マウスでクリックされた時にテキストボックスの全文字列反転
    '
    '############################################################################
    Private Sub Txt_gm_MouseDown(ByVal sender As System.Object, _
                                 ByVal e As System.Windows.Forms.MouseEventArgs) Handles Txt_gm0600.MouseDown, _
                                                                                        Txt_gm0601.MouseDown, _
                                                                                        Txt_gm0602.MouseDown, _
                                                                                        Txt_gm0603.MouseDown, _
                                                                                        Txt_gm0604.MouseDown, _
                                                                                        Txt_gm0605.MouseDown, _
                                                                                        Txt_gm0606.MouseDown, _
                                                                                        Txt_gm0607.MouseDown, _
                                                                                        Txt_gm0608.MouseDown, _
                                                                                        Txt_gm0609.MouseDown, _
                                                                                        Txt_gm0610.MouseDown, _
                                                                                        Txt_gm0611.MouseDown, _
                                                                                        Txt_gm0612.MouseDown, _
                                                                                        Txt_gm0613.MouseDown, _
                                                                                        Txt_gm0614.MouseDown, _
                                                                                        Txt_gm0615.MouseDown, _
                                                                                        Txt_gm0616.MouseDown, _
                                                                                        Txt_gm0617.MouseDown, _
                                                                                        Txt_gm0618.MouseDown, _
                                                                                        Txt_gm0619.MouseDown, _
                                                                                        Txt_gm0620.MouseDown, _
                                                                                        Txt_gm0621.MouseDown, _
                                                                                        Txt_gm0622.MouseDown

        Dim Txt As TextBox

        Txt = CType(sender, TextBox)
        ' The flag toggles on each mouse press, so the first click selects all text and the next
        ' click leaves the caret where the user clicked.
        If MD_TXT_SEL_FLG = False Then
            MD_TXT_SEL_FLG = True
        Else
            MD_TXT_SEL_FLG = False
        End If

        ' Txt_gm_Leave resets the flag to False, so the next entry into any of these boxes starts
        ' again with select-all.
        If MD_TXT_SEL_FLG = True Then
            Txt.SelectAll()
        End If

    End Sub
#End Region
#Region "Sub --> Txt_gm_Leave"
    '############################################################################
    '   機能　　：　テキストボックス作業
    '               ・フォーマットの設定
    '
    '############################################################################
    Private Sub Txt_gm_Leave(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles Txt_gm0600.Leave, _
                                                                  Txt_gm0601.Leave, _
                                                                  Txt_gm0602.Leave, _
                                                                  Txt_gm0603.Leave, _
                                                                  Txt_gm0604.Leave, _
                                                                  Txt_gm0605.Leave, _
                                                                  Txt_gm0606.Leave, _
                                                                  Txt_gm0607.Leave, _
                                                                  Txt_gm0608.Leave, _
                                                                  Txt_gm0609.Leave, _
                                                                  Txt_gm0610.Leave, _
                                                                  Txt_gm0611.Leave, _
                                                                  Txt_gm0612.Leave, _
                                                                  Txt_gm0613.Leave, _
                                                                  Txt_gm0614.Leave, _
                                                                  Txt_gm0615.Leave, _
                                                                  Txt_gm0616.Leave, _
                                                                  Txt_gm0617.Leave, _
                                                                  Txt_gm0618.Leave, _
                                                                  Txt_gm0619.Leave, _
                                                                  Txt_gm0620.Leave, _
                                                                  Txt_gm0621.Leave, _
                                                                  Txt_gm0622.Leave

        Dim w_n As Integer
        Dim jm As Integer
        Dim Txt As TextBox

        Txt = CType(sender, TextBox)
        ' The four digits after "Txt_gm" are converted to a number: Txt_gm0612 gives 612, then 612
        ' - 6 * 100 = 12 is passed on as the index.
        w_n = Mid(Txt.Name, 7, 4)
        jm = Int(w_n / 100)
        w_n = w_n - jm * 100
        ' Clearing the flag here makes the next click in a text box select all text again.
        MD_TXT_SEL_FLG = False
        Leave_Txt_gm06(w_n, Txt)

    End Sub
#End Region
#Region "Sub --> Opt_gm_Enter"
    '############################################################################
    '   機能　　：　ラジオボタン作業
    '               ・ステータスバーの更新
    '
    '############################################################################
    Private Sub Opt_gm_Enter(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles Opt_gm0600.Enter, _
                                                                   Opt_gm0601.Enter, _
                                                                   Opt_gm0602.Enter, _
                                                                   Opt_gm0603.Enter, _
                                                                   Opt_gm0604.Enter, _
                                                                   Opt_gm0600.MouseHover, _
                                                                   Opt_gm0601.MouseHover, _
                                                                   Opt_gm0602.MouseHover, _
                                                                   Opt_gm0603.MouseHover, _
                                                                   Opt_gm0604.MouseHover

        Dim R_Num As Integer
        Dim C_Num As Integer
        Dim cs As RadioButton
        '
        cs = CType(sender, RadioButton)
        ' Names are read as in Txt_gm_Enter: Opt_gm0603 gives R_Num = 6 and C_Num = 3.
        R_Num = Val(Mid(cs.Name, 7, 2))
        C_Num = Val(Mid(cs.Name, 9, 2))
        ' A row number of 10 is moved to 11 before looking up the message.
        If R_Num = 10 Then
            R_Num = R_Num + 1           '設計地震動（液状化検討用）の為
        End If
        ' Also runs on MouseHover, so pointing at an option shows its message without focusing it.
        frmMain.ToolStripStatusLabel1.Text = Disp_Msg(R_Num, Set_Type_Number(sender), C_Num)

    End Sub
#End Region
#Region "Sub --> Leave_Txt_gm06"
    '############################################################################
    '   機能　　：　Txt_gm06999 のLeave時、フォーマットを行う
    '
    '############################################################################
    Private Sub Leave_Txt_gm06(ByVal Index As Integer, _
                               ByVal Txt As TextBox)

        ' The index is the last two digits of the text box name; the listed boxes are rewritten
        ' with three decimals, box 2 with one, and boxes 7 to 14 keep their text as typed.
        Select Case Index
            Case 0, 1, 3, 4, 5, 6, 15, 16, 17, 18, 19, 20, 21, 22
                ' Val reads the leading number, so "1.5" becomes "1.500" and text that does not
                ' start with a number becomes "0.000".
                Txt.Text = Format(Val(Txt.Text), "#0.000")
            Case 2
                Txt.Text = Format(Val(Txt.Text), "#0.0")
        End Select

    End Sub
#End Region
#Region "Sub --> Bt_Help0000_Click"
    '############################################################################
    '   機能　　：　各画面のBT_Help0000_Click
    '               ヘルプを表示する
    '
    '############################################################################
    Private Sub Bt_Help0000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Help0600.Click, _
                                                                                                      Bt_Help0601.Click, _
                                                                                                      Bt_Help0602.Click

        Dim R_Num As Integer
        Dim C_Num As Integer
        Dim cs As Button
        '
        cs = CType(sender, Button)
        ' Help button names have one character less before the digits than the text boxes:
        ' Bt_Help0601 gives R_Num = 6 and C_Num = 1.
        R_Num = Val(Mid(cs.Name, 8, 2))         '0600
        C_Num = Val(Mid(cs.Name, 10, 2))        '0000
        ' The help program HlpEXE is started as a separate process with the topic that HlpNm
        ' returns for that row and column.
        Call System.Diagnostics.Process.Start(HlpEXE, HlpNm(R_Num, C_Num))


    End Sub
#End Region

End Class

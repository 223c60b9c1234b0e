' Checks span lengths entered in a station grid against Blgdata, and edits the per-column Hr
' records of Blgdata.Jobuko.PC.RC(1) through grids, combos and buttons. Data moves in pairs:
' Set_Grid_Rn_TKKSgn_Data fills the grids for the selected column, and Get_Grid_Rn_TKKSgn_Data
' writes them back. The Cmb_gm0301 change handler saves the old column before loading the new one.
' The copy buttons save first, then copy that column's records into a chosen set of columns. The
' number grids open an overlay combo over a cell and record the cell in the shared TGyo/TRet, and
' the combo's Leave handler writes the choice back; many handlers take an array index from a fixed
' character of the control's name, so renaming a control changes which entry it uses.
Partial Public Class FrmM_SelnovoHri
    Inherits System.Windows.Forms.Form

    '' 描画用のコントロールと画像ファイルの宣言

    Private Sub Set_Grid_HoroLen_Chk_Data(ByVal Grid As AEC_GRID)
        ''測点Grid
        Dim ii As Integer
        Dim x As Double
        Dim tmp, a, b As Double
        Dim c, d, L As Double
        ' The check runs only when the grid has at least HNum rows; otherwise nothing is computed
        ' or marked. Grid row ii is compared with Blgdata.Horo(ii + 1), so Horo is read from index
        ' 1 while grid rows start at 0.
        If Grid.RowCount >= Blgdata.HNum Then
            For ii = 0 To Blgdata.HNum - 1
                ''距離の算出
                tmp = 2
                x = (Val(Grid.Rows(ii).Cells(5).Value) - 1)
                ' The length is 2 × cell6 + (cell5 − 1) × cell7 + cell5 × cell8 + 2 × cell9; e.g.
                ' cell5 = 3, cell6 = 0.5, cell7 = 1, cell8 = 2, cell9 = 0.25 gives 1 + 2 + 6 + 0.5
                ' = 9.5, which must match GL within 0.001 or the row gets N.G.(1).
                L = tmp * Val(Grid.Rows(ii).Cells(6).Value) + x * Val(Grid.Rows(ii).Cells(7).Value) _
                    + Val(Grid.Rows(ii).Cells(5).Value) * Val(Grid.Rows(ii).Cells(8).Value) _
                    + 2.0 * Val(Grid.Rows(ii).Cells(9).Value)
                ' The value is shown to three decimals, the same scale as the 0.001 tolerance
                ' below, and cell 12 is locked because it is derived.
                Grid.Rows(ii).Cells(12).Value = Format(L, "##0.000")
                Grid.Rows(ii).Cells(12).ReadOnly = True

                ''入力チェック
                If Math.Abs(Blgdata.Horo(ii + 1).GL - L) >= 0.001 Then
                    ''　距離の入力誤りチェック
                    Grid.Rows(ii).Cells(13).Value = "N.G.(1)"
                    Grid.Rows(ii).Cells(13).Style.ForeColor = Color.Red
                Else
                    ' Val turns blank or non-numeric text into 0, so an empty cell 10 or 11 gives
                    ' N.G.(2). Next, if twice c + d reaches GL the row gets N.G.(3); e.g. GL 10, c
                    ' 2, d 3 gives 10 ≥ 10 and is flagged.
                    c = Val(Grid.Rows(ii).Cells(10).Value)
                    d = Val(Grid.Rows(ii).Cells(11).Value)
                    If c = 0.0 Or d = 0.0 Then
                        ''内法長と建込み長の入力誤りチェック
                        Grid.Rows(ii).Cells(13).Value = "N.G.(2)"
                        Grid.Rows(ii).Cells(13).Style.ForeColor = Color.Red
                    ElseIf (c + d) * 2.0 >= Blgdata.Horo(ii + 1).GL Then
                        ''内法長と建込み長の和が半スパンよりも短い時に入力誤りチェック
                        Grid.Rows(ii).Cells(13).Value = "N.G.(3)"
                        Grid.Rows(ii).Cells(13).Style.ForeColor = Color.Red
                    Else
                        ''内法長と建込み長チェック
                        tmp = Val(Grid.Rows(ii).Cells(9).Value)
                        ' Half of cell 9 is compared with Dn(ii + 1).c and Dn(ii + 2).c, the
                        ' entries on either side of row ii. Being within 1e-5 of either, or below
                        ' either, gives N.G.(4), so O.K. needs it clearly above both; e.g. cell9 =
                        ' 1.0 with c values 0.4 and 0.5 matches the second and fails.
                        If Math.Abs((tmp / 2.0) - Blgdata.Jobuko.PC.Ukehari.Dn(ii + 1).c) < 0.00001 Or Math.Abs((tmp / 2.0) - Blgdata.Jobuko.PC.Ukehari.Dn(ii + 2).c) < 0.00001 Then
                            ''建込み長が内法長と同じであれば入力誤りチェック
                            Grid.Rows(ii).Cells(13).Value = "N.G.(4)"
                            Grid.Rows(ii).Cells(13).Style.ForeColor = Color.Red
                        ElseIf (tmp / 2.0) - Blgdata.Jobuko.PC.Ukehari.Dn(ii + 1).c < 0.0 Or (tmp / 2.0) - Blgdata.Jobuko.PC.Ukehari.Dn(ii + 2).c < 0.0 Then
                            ''建込み長が内法長より小さい時に入力誤りチェック
                            Grid.Rows(ii).Cells(13).Value = "N.G.(4)"
                            Grid.Rows(ii).Cells(13).Style.ForeColor = Color.Red
                        Else
                            Grid.Rows(ii).Cells(13).Value = "O.K."
                            Grid.Rows(ii).Cells(13).Style.ForeColor = Color.Blue
                        End If
                    End If
                End If
                ' The result cell is locked whatever the outcome.
                Grid.Rows(ii).Cells(13).ReadOnly = True
            Next
        End If
    End Sub

    ''' <summary>
    ''' Refills the combo from the zero-based Blgdata.Jobuko.PC.Horo entries 0 to HoroNumber +
    ''' HoroCstmNm − 1, then selects n, which must lie in the new list or be −1, because ComboBox
    ''' rejects any other index.
    ''' </summary>
    Public Sub Set_Cmb_Horo(ByVal n As Integer)
        ''測点Combo
        Dim ii As Integer
        Cmb_gm0300.Items.Clear()
        For ii = 0 To HoroNumber + HoroCstmNm - 1
            Cmb_gm0300.Items.Add(Blgdata.Jobuko.PC.Horo(ii).Name)
        Next
        Cmb_gm0300.SelectedIndex = n
    End Sub

    ''' <summary>
    ''' Both target combos get the same PC_Kzi names in PC_Kzi order, which Set_Cmb_PCkei relies on
    ''' when it matches the text back to an entry.
    ''' </summary>
    Private Sub Set_Cmb_PCkzi()
        ''吊り部材
        Dim ii, i As Integer
        For i = 0 To 1
            Cmb_gm03(i + 2).Items.Clear()
            For ii = 0 To Blgdata.PC_Num - 1
                Cmb_gm03(i + 2).Items.Add(Blgdata.PC_Kzi(ii).Name)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Finds the PC_Kzi entry whose name equals the text of Cmb_gm03(Index + 2), lists its Ns Kei
    ''' values in Cmb_gm03(Index + 4) and selects the first; e.g. a Kei of 12.34 is shown as 12.3.
    ''' </summary>
    Private Sub Set_Cmb_PCkei(ByVal Index As Integer)
        Dim a, i As Integer
        For a = 0 To Blgdata.PC_Num - 1
            If Cmb_gm03(Index + 2).Text = Blgdata.PC_Kzi(a).Name Then Exit For
        Next
        Cmb_gm03(Index + 4).Items.Clear()
        For i = 0 To Blgdata.PC_Kzi(a).Ns - 1
            Cmb_gm03(Index + 4).Items.Add(Format(Blgdata.PC_Kzi(a).Kei(i), "##0.0"))
        Next
        Cmb_gm03(Index + 4).SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Index i is the tenth character of the combo name, so Cmb_TK0300 gives 0 and Cmb_TK0301 gives
    ''' 1. Enter hides the overlay and moves focus to the matching grid; the value itself is written
    ''' by the Leave handler below when focus leaves the combo.
    ''' </summary>
    Private Sub Cmb_TKK_Syk_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Cmb_TK0300.KeyPress, Cmb_TK0301.KeyPress
        ''TKKList_KeyPress
        Dim TKK_Cmb As AEC_ComboBox = CType(sender, AEC_ComboBox)
        Dim i As Integer = Val(Mid(TKK_Cmb.Name, 10, 1))

        If e.KeyChar = Chr(13) Then
            TKK_Cmb.Visible = False
            TKK_Cmb.Enabled = False
            ''鋼管番号GridへFocus移動
            GridofTKNm_Syk(i).Focus()
        End If
    End Sub

    ''' <summary>
    ''' The chosen text goes into the cell remembered in TGyo/TRet by the grid's double-click or key
    ''' handler, so those fields must be set before the combo is shown.
    ''' </summary>
    Private Sub Cmb_TKK_Syk_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_TK0300.Leave, Cmb_TK0301.Leave
        ''Cmb_TKK_Syk_Leave
        Dim TKK_Cmb As AEC_ComboBox = CType(sender, AEC_ComboBox)
        Dim i As Integer = Val(Mid(TKK_Cmb.Name, 10, 1))
        TKK_Cmb.Visible = False
        TKK_Cmb.Enabled = False
        GridofTKNm_Syk(i).Rows(TGyo).Cells(TRet).Value = TKK_Cmb.Text
    End Sub

    ''' <summary>
    ''' Cmb_TK0302/0303 follow the same pattern, with the name digit minus 2 giving 0 or 1 for
    ''' GridofSdnHky_S. Their Leave handler always writes row 0, column 0, not TGyo/TRet.
    ''' </summary>
    Private Sub Cmb_TKK_SHK_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Cmb_TK0302.KeyPress, Cmb_TK0303.KeyPress
        ''Cmb_TKK_SHK_KeyPress
        Dim TKK_Cmb As AEC_ComboBox = CType(sender, AEC_ComboBox)
        Dim i As Integer = Val(Mid(TKK_Cmb.Name, 10, 1)) - 2
        If e.KeyChar = Chr(13) Then
            TKK_Cmb.Visible = False
            TKK_Cmb.Enabled = False
            ''鋼管番号GridへFocus移動
            GridofSdnHky_S(i).Focus()
        End If
    End Sub

    Private Sub Cmb_TKK_SHK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_TK0302.Leave, Cmb_TK0303.Leave
        ''Cmb_TKK_Syk_Leave
        Dim TKK_Cmb As AEC_ComboBox = CType(sender, AEC_ComboBox)
        Dim i As Integer = Val(Mid(TKK_Cmb.Name, 10, 1)) - 2
        TKK_Cmb.Visible = False
        TKK_Cmb.Enabled = False
        GridofSdnHky_S(i).Rows(0).Cells(0).Value = TKK_Cmb.Text
    End Sub

    Private Sub Cmb_Hri_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_gm0301.SelectedIndexChanged
        ''Hr_Nm_Cmb_SelectedIndexChanged
        Dim Kei(1) As Integer
        ''Hr_Nm_Cmb_SelectedIndexChanged
        Dim HRNm_Cmb As ComboBox = CType(sender, ComboBox)
        Dim j, i2, i, Rs As Integer

        ' Only side 1 is handled: i is fixed at 1, and Rs is the newly chosen combo index.
        i = 1 : Rs = HRNm_Cmb.SelectedIndex

        ' When UkehariPos is 0 the two Num counts are swapped, so Kei(1) is Num(0) in that case
        ' and Num(1) otherwise.
        If Blgdata.Kihon.UkehariPos = 0 Then
            Kei(0) = Blgdata.Num(1) : Kei(1) = Blgdata.Num(0)
        Else
            Kei(0) = Blgdata.Num(0) : Kei(1) = Blgdata.Num(1)
        End If

        ''変更があるのか判断
        j = 0
        ' With i fixed at 1 only the second test runs: j becomes 1 when p's length differs from
        ' (Kei(1) − 1) × 6, e.g. Kei(1) = 4 expects 18 entries.
        If i = 0 Then ''繰り返しの時
            If HRNm(i).p.Length <> Kei(i) * 3 - 1 Then j = 1 ''数が異なると
        Else ''繰り返しでない時
            If HRNm(i).p.Length <> (Kei(i) - 1) * 6 Then j = 1 ''数が異なると
        End If

        ' A nonzero chk_UKe_Flg(1) skips the save once and is cleared. Otherwise the grids are
        ' saved into the previous selection's column, because Get_Grid_Rn_TKKSgn_Data reads
        ' cmb_HR_Nm(1) and p before they are replaced below; a previous index of −1 saves nothing.
        If chk_UKe_Flg(i) = 0 Then ''runtebuに登録された物かどうか
            ''現在の吊り材のデータを保存
            If (Rs <> cmb_HR_Nm(i) Or j) And cmb_HR_Nm(i) >= 0 Then
                ''現在のデータを配列に格納
                Get_Grid_Rn_TKKSgn_Data() ''現在のデータを格納 Save_Jobuko()　内に格納
            End If
        Else
            chk_UKe_Flg(i) = 0
        End If

        ' p is rebuilt only after the save, and the new index is stored before
        ' Set_Grid_Rn_TKKSgn_Data loads the grids.
        HRNm(i).Set_p_Num(Kei(i), i) ''番号の設定

        cmb_HR_Nm(i) = Rs ''コンボボックスIndex保存

        ''新しい吊り材のデータを表示
        Set_Grid_Rn_TKKSgn_Data() ''データの設定

    End Sub

    ''' <summary>
    ''' Lays out a one-row grid with hidden headers, 114-pixel columns and a 17-pixel row, sized to
    ''' its cells plus one pixel each way; e.g. three columns give 343 × 18.
    ''' </summary>
    Private Sub Set_Grid_Syk_PC(ByVal Grid As AEC_GRID)
        ''Grid_繰り返し共通
        Dim j, i As Integer
        Dim Wid, Hei As Single
        ''ヘッダ高さの設定
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.RowHeadersVisible = False
        Grid.ColumnHeadersVisible = False
        Grid.Set_GridofRowCount_ImgAll(2, GcImg(0))

        Wid = 1 : Hei = 1
        ''Gridの外枠タイプの設定
        Grid.BorderStyle = BorderStyle.None
        ''--- 列幅と行高
        For j = 0 To Grid.ColumnCount - 1
            ' Every column gets GcImg(0), (1) and (2) for its false, true and disabled images.
            Grid.Img_Val_False(j) = GcImg(0)
            Grid.Img_Val_True(j) = GcImg(1)
            Grid.Img_Enb_False(j) = GcImg(2)
        Next
        For j = 0 To Grid.ColumnCount - 1
            Grid.Columns(j).Width = 114 ''列幅
            Wid = Wid + Grid.Columns(j).Width
        Next
        Grid.RowCount = 1
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 17 ''行高さ
            Hei = Hei + Grid.Rows(i).Height
        Next
        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect
        ''Gridの幅
        Grid.Width = Wid : Grid.Height = Hei
        ''選択0-0
        Try
            ' Makes (0,0) the current cell without leaving it highlighted; any exception, such as
            ' on a grid with no columns, is ignored.
            Grid.CurrentCell = Grid.Item(0, 0) : Grid.CurrentCell.Selected = False : Grid.CurrentRow.Selected = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Each cell is stored as 0 when False, otherwise 1, into PCkz of column Rs taken from
    ''' HRNm(Index).p at the current combo index. PCkz is indexed by grid column only, which matches
    ''' the single row set up by Set_Grid_Syk_PC.
    ''' </summary>
    Private Sub Get_Grid_Syk_PC_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        ''プレキャストのグリッドからデータの移し
        Dim ii, j, Rs As Integer
        Grid.EndEdit()  '' 行を追加した時、空移動と情報が伝わらない為追加

        Rs = HRNm(Index).p(cmb_HR_Nm(Index)) ''列番号の取得
        ''保存
        For ii = 0 To Grid.RowCount - 1 ''位置
            For j = 0 To Grid.ColumnCount - 1 ''吊り位置
                If Grid.Item(j, ii).Value = False Then
                    Blgdata.Jobuko.PC.RC(Index).Hr(Rs).PCkz(j) = 0
                Else
                    Blgdata.Jobuko.PC.RC(Index).Hr(Rs).PCkz(j) = 1
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Fills the two number grids, the Sdn/Hky grid, the PC grid and the Sgn grid for side 1
    ''' through their Set_ helpers, shows panel 0302 in place of 0303, and redraws both pictures.
    ''' </summary>
    Private Sub Set_Grid_Rn_TKKSgn_Data()
        Dim i, Rs As Integer
        i = 1
        Rs = HRNm(i).p(cmb_HR_Nm(i)) ''列番号の取得
        ''鋼管リストNo
        For j As Integer = 0 To 1 ''1,2PCの選択
            Set_Grid_TKNum_Rn_Data(GridofTKNm_Syk(j), j, 0) ''1,2PCの設定
        Next
        ''上弦材弦の取得保存
        Set_Grid_Sdn_Hky_Data(GridofSdnHky_S(0), i, 0)
        ''プレキャストの取得保存
        Set_Grid_Syk_PC_Data(GridofSykPC, i)
        ''シャクリ
        Set_Grid_Rn_Sgn_Data(GridofHrSgn10)

        Pnl_gm0302.Visible = True
        Pnl_gm0303.Visible = False
        DrawHr_Syk(Pic_bm(2), Pic_gm(2), GridofTKNm_Syk(0), GridofTKNm_Syk(1), GridofSdnHky_S(0), Cmb_Hr.Text)
        ''上弦材の位置の描画プレキャスト
        Draw_HoroPos(Pic_bm(3), Pic_gm(3), Cmb_Hr.SelectedIndex, Cmb_Hr.Text)
    End Sub

    ''' <summary>
    ''' Mirrors Set_Grid_Rn_TKKSgn_Data with the same grids through the Get_ helpers, so callers run
    ''' it before cmb_HR_Nm(1) or p changes, and the two lists must stay in step.
    ''' </summary>
    Private Sub Get_Grid_Rn_TKKSgn_Data()
        Dim i, Rs As Integer
        i = 1
        Rs = HRNm(i).p(cmb_HR_Nm(i)) ''列番号の取得
        ''鋼管リストNo
        For j As Integer = 0 To 1 ''1,2PCの選択
            Get_Grid_TKNum_Rn_Data(GridofTKNm_Syk(j), j) ''1,2PCの設定
        Next
        ''上弦材弦の取得保存
        Get_Grid_Sdn_Hky_Data(GridofSdnHky_S(0), i, 0)
        ''プレキャストの取得保存
        Get_Grid_Syk_PC_Data(GridofSykPC, i)
        ''シャクリ
        Get_Grid_Rn_Sgn_Data(GridofHrSgn10)
    End Sub

    Private Sub Btn_Hr_Edt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_gm0310.Click, Btn_gm0311.Click, Btn_gm0312.Click, Btn_gm0313.Click
        Dim BT As Button = CType(sender, Button)
        Dim j, k As Integer
        k = Val(Mid(BT.Name, 8, 1)) - 2 ''吊材1-連結相1-下弦0上弦1
        j = Cmb_Hr.SelectedIndex
        ' The tenth character of the button name picks the move: 0 first, 1 previous, 2 next, 3
        ' last, clamped to the list; e.g. with 5 items at index 4, next stays at 4.
        Select Case Val(Mid(BT.Name, 10, 1))
            Case 0
                j = 0
            Case 1 ''←
                j = j - 1
                If j < 0 Then j = 0
            Case 2 ''→
                j = j + 1
                If j >= Cmb_Hr.Items.Count Then j = Cmb_Hr.Items.Count - 1
            Case 3
                j = Cmb_Hr.Items.Count - 1
        End Select
        Cmb_Hr.SelectedIndex = j
    End Sub

    Private Sub Btn_Hr_Copy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_gm0314.Click, Btn_gm0315.Click, Btn_gm0316.Click, Btn_gm0317.Click
        ''データのコピー(Sub)
        Dim Kei(1) As Integer
        Dim i, j, k, n As Integer
        Dim col1(1) As Integer
        '''--------------------------------------------------
        If Blgdata.Kihon.UkehariPos = 0 Then
            Kei(0) = Blgdata.Num(1) : Kei(1) = Blgdata.Num(0)
        Else
            Kei(0) = Blgdata.Num(0) : Kei(1) = Blgdata.Num(1)
        End If

        Dim sender_Btn As System.Windows.Forms.Button = CType(sender, System.Windows.Forms.Button)
        i = 1 ''L,R選択'
        ' Buttons 0314 to 0317 give j 0 to 3: copy to every column, or only to positions 0/5, 1/4
        ' or 2/3 within each group of six columns.
        j = Val(Mid(sender_Btn.Name, 10, 1)) - 4 '' (左右上末 - 4)
        n = HRNm(i).p(cmb_HR_Nm(i)) ''列番号の取得
        Dim tmpFlg(0) As Integer
        Title = "データのコピー"
        Select Case j
            Case 0 ''すべて
                Msg = "現在表示している連結部諸元データを全ての連結部諸元データにコピーします。" & vbCr & "よろしいですか？"
                ' The range covers columns 0 to (Kei(1) − 1) × 6 − 1; e.g. Kei(1) = 3 gives
                ' columns 0 to 11, and case 1 then flags 0, 5, 6 and 11. tmpFlg has one more entry
                ' than the copy loop reads, and Kei(1) = 1 gives an empty range, so nothing is
                ' copied.
                col1(0) = 0 : col1(1) = (Kei(i) - 1) * 6 : k = 1
                ReDim tmpFlg(col1(1))
                For j = 0 To col1(1)
                    tmpFlg(j) = 1
                Next
            Case 1
                Msg = "現在表示している連結部諸元データを連結部A諸元データにコピーします。" & vbCr & "よろしいですか？"
                col1(0) = 0 : col1(1) = (Kei(i) - 1) * 6 : k = 1
                ReDim tmpFlg(col1(1))
                For j = 0 To col1(1) - 1
                    If j Mod 6 = 0 Or j Mod 6 = 5 Then tmpFlg(j) = 1
                Next
            Case 2
                Msg = "現在表示している連結部諸元データを連結部B諸元データにコピーします。" & vbCr & "よろしいですか？"
                col1(0) = 0 : col1(1) = (Kei(i) - 1) * 6 : k = 1
                ReDim tmpFlg(col1(1))
                For j = 0 To col1(1) - 1
                    If j Mod 6 = 1 Or j Mod 6 = 4 Then tmpFlg(j) = 1
                Next
            Case 3
                Msg = "現在表示している連結部諸元データを連結部C諸元データにコピーします。" & vbCr & "よろしいですか？"
                col1(0) = 0 : col1(1) = (Kei(i) - 1) * 6 : k = 1
                ReDim tmpFlg(col1(1))
                For j = 0 To col1(1) - 1
                    If j Mod 6 = 2 Or j Mod 6 = 3 Then tmpFlg(j) = 1
                Next
        End Select
        ' On Yes the displayed grids are saved first so that source column n holds the on-screen
        ' edits; n itself is rewritten with its own values when it is flagged.
        If AS_MSG(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Title, Nothing) = MsgBoxResult.Yes Then
            Get_Grid_Rn_TKKSgn_Data() ''一旦保存
            For col As Integer = col1(0) To col1(1) - 1
                If tmpFlg(col) Then
                    ' k is 1, so TKDan sets 0 and 1 are copied. Only the first TKDan(j) entries of
                    ' TKDN and TKKN are copied, and later target entries keep their values.
                    For j = 0 To k
                        Blgdata.Jobuko.PC.RC(i).Hr(col).TKDan(j) = Blgdata.Jobuko.PC.RC(i).Hr(n).TKDan(j)
                        For k1 As Integer = 0 To Blgdata.Jobuko.PC.RC(i).Hr(n).TKDan(j) - 1
                            Blgdata.Jobuko.PC.RC(i).Hr(col).TKDN(j, k1) = Blgdata.Jobuko.PC.RC(i).Hr(n).TKDN(j, k1)
                            Blgdata.Jobuko.PC.RC(i).Hr(col).TKKN(j, k1) = Blgdata.Jobuko.PC.RC(i).Hr(n).TKKN(j, k1)
                        Next
                        Blgdata.Jobuko.PC.RC(i).Hr(col).jkBh(j) = Blgdata.Jobuko.PC.RC(i).Hr(n).jkBh(j)
                        Blgdata.Jobuko.PC.RC(i).Hr(col).jkTK(j) = Blgdata.Jobuko.PC.RC(i).Hr(n).jkTK(j)
                        Blgdata.Jobuko.PC.RC(i).Hr(col).ykBh(j) = Blgdata.Jobuko.PC.RC(i).Hr(n).ykBh(j)
                    Next
                    ' HTK is walked over the target's length, so the source must have at least as
                    ' many HTK entries.
                    For k2 As Integer = 0 To Blgdata.Jobuko.PC.RC(i).Hr(col).HTK.Length - 1
                        Blgdata.Jobuko.PC.RC(i).Hr(col).HTK(k2).TKei = Blgdata.Jobuko.PC.RC(i).Hr(n).HTK(k2).TKei
                        Blgdata.Jobuko.PC.RC(i).Hr(col).HTK(k2).Angl = Blgdata.Jobuko.PC.RC(i).Hr(n).HTK(k2).Angl
                        Blgdata.Jobuko.PC.RC(i).Hr(col).HTK(k2).Cple = Blgdata.Jobuko.PC.RC(i).Hr(n).HTK(k2).Cple
                        Blgdata.Jobuko.PC.RC(i).Hr(col).HTK(k2).Pich = Blgdata.Jobuko.PC.RC(i).Hr(n).HTK(k2).Pich
                    Next
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' The name digit minus 2 gives Index 0 or 1, so a change in either combo rebuilds the value
    ''' list that Set_Cmb_PCkei pairs with it.
    ''' </summary>
    Private Sub Cmb_gm0302_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_gm0302.SelectedIndexChanged, Cmb_gm0303.SelectedIndexChanged
        Dim Combo_TK As ComboBox = CType(sender, ComboBox)
        Dim i As Integer = Val(Mid(Combo_TK.Name, 10, 1)) - 2
        Set_Cmb_PCkei(i)
    End Sub

    Private Sub GridofTKNum_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofTKNum10.CellDoubleClick, GridofTKNum11.CellDoubleClick
        Dim TKN_Grid As AEC_GRID = CType(sender, AEC_GRID)
        Dim TmpStr As String
        Dim ii, j As Integer
        Dim x0, y0 As Single
        Dim i2, i As Integer
        i2 = 1
        ' The thirteenth character picks the side: GridofTKNum10 gives 0 and GridofTKNum11 gives
        ' 1, which selects Cmb_TKK(j).
        j = Val(Mid(TKN_Grid.Name, 13, 1)) ''横断図の表示
        ''鋼管ダブルクリック
        If Blgdata.Jobuko.PC.RC(i2).sw_TKK <> 0 Then
            ' Opens only when sw_TKK is nonzero, on column 1 holding neither "──" nor blank, and the
            ' row's number in column 0 is positive.
            If e.ColumnIndex = 1 AndAlso (TKN_Grid.CurrentCell.Value <> "──" And TKN_Grid.CurrentCell.Value <> "") And Val(TKN_Grid.Rows(e.RowIndex).Cells(0).Value) > 0 Then
                TmpStr = TKN_Grid.CurrentCell.Value
                ' The combo item equal to the cell text is preselected, falling back to item 0
                ' when none matches.
                For ii = 0 To Cmb_TKK(j).Items.Count - 1
                    If TmpStr = Cmb_TKK(j).Items(ii) Then Exit For
                Next
                If ii >= Cmb_TKK(j).Items.Count Then ii = 0
                Cmb_TKK(j).Text = Cmb_TKK(j).Items(ii)

                ' TGyo and TRet are form-level fields that the overlay combo's Leave handler reads
                ' to know which cell to write.
                TGyo = TKN_Grid.CurrentCell.RowIndex : TRet = TKN_Grid.CurrentCell.ColumnIndex
                ''位置の取得
                x0 = TKN_Grid.Left + TKN_Grid.RowHeadersWidth
                y0 = TKN_Grid.Top
                For i = 0 To TRet - 1
                    x0 = x0 + TKN_Grid.Columns(i).Width
                Next
                For i = 0 To TGyo - 1
                    y0 = y0 + TKN_Grid.Rows(i).Height
                Next
                ''位置設定
                Cmb_TKK(j).Left = x0 : Cmb_TKK(j).Top = y0
                Cmb_TKK(j).Width = TKN_Grid.Columns(TRet).Width
                Cmb_TKK(j).Visible = True : Cmb_TKK(j).Enabled = True
                Cmb_TKK(j).Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' For the number grids, frmMain's sort helper runs and column 1 is locked again, so names
    ''' change only through the overlay combo. All three grids then redraw the picture.
    ''' </summary>
    Private Sub GridofTKNum_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofTKNum10.CellEndEdit, GridofTKNum11.CellEndEdit, GridofHrSgn10.CellEndEdit
        Dim n As Integer
        Dim TKN_Grid As AEC_GRID = CType(sender, AEC_GRID)
        n = Val(Mid(TKN_Grid.Name, 12, 1)) ''横断図の表示
        If TKN_Grid.Name.IndexOf("GridofTKNum") >= 0 Then
            frmMain.Set_Grid_TKNum_Hr_Data_Sort(TKN_Grid)
            For ii As Integer = 0 To TKN_Grid.Rows.Count - 1
                TKN_Grid.Rows(ii).Cells(1).ReadOnly = True
            Next
        End If
        Pnl_gm0302.Visible = True
        Pnl_gm0303.Visible = False
        DrawHr_Syk(Pic_bm(2), Pic_gm(2), GridofTKNm_Syk(0), GridofTKNm_Syk(1), GridofSdnHky_S(0), Cmb_Hr.Text)
    End Sub

    Private Sub GridofTKNum_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofTKNum10.CellValueChanged, GridofTKNum11.CellValueChanged
        Dim j, n As Integer
        Dim TKN_Grid As AEC_GRID
        Dim i2, i As Integer
        i2 = 1
        TKN_Grid = CType(sender, AEC_GRID)
        ' Empty grids are skipped, as is the time before HRNm(1).p exists, since n is read from p.
        If TKN_Grid.ColumnCount = 0 Or TKN_Grid.RowCount = 0 Then Exit Sub
        If HRNm(i2).p Is Nothing Then Exit Sub
        n = HRNm(i2).p(cmb_HR_Nm(i2)) ''列番号の取得
        j = Val(Mid(TKN_Grid.Name, 13, 1)) ''横断図の表示
        ''値変更の時
        If e.ColumnIndex = 0 And e.RowIndex >= 0 AndAlso Val(TKN_Grid.Rows(e.RowIndex).Cells(0).Value) > 0 Then
            ' A blank name is filled once: "──" when sw_TKK is 0, otherwise the Cmb_TKK(j) item
            ' whose index is stored in TKKN(j, row) of column n, so that stored index must be
            ' within the combo's item count.
            If TKN_Grid.Rows(e.RowIndex).Cells(1).Value = "" Then
                ''鋼管名の設定
                If Blgdata.Jobuko.PC.RC(i2).sw_TKK = 0 Then
                    TKN_Grid.Rows(e.RowIndex).Cells(1).Value = "──"
                Else
                    TKN_Grid.Rows(e.RowIndex).Cells(1).Value = Cmb_TKK(j).Items(Blgdata.Jobuko.PC.RC(i2).Hr(n).TKKN(j, e.RowIndex))
                End If
            End If
        End If
        ' Every row, including one just added, has column 1 locked.
        For ii As Integer = 0 To TKN_Grid.Rows.Count - 1
            TKN_Grid.Rows(ii).Cells(1).ReadOnly = True
        Next
    End Sub

    ''' <summary>
    ''' Entering any of the three grids shows panel 0302 and redraws the same picture as after an
    ''' edit.
    ''' </summary>
    Private Sub GridofTKNum_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridofTKNum10.Enter, GridofTKNum11.Enter, GridofHrSgn10.Enter
        Dim j As Integer
        Dim TKN_Grid As AEC_GRID = CType(sender, AEC_GRID)
        j = Val(Mid(TKN_Grid.Name, 12, 1)) ''横断図の表示
        Pnl_gm0302.Visible = True
        Pnl_gm0303.Visible = False
        DrawHr_Syk(Pic_bm(2), Pic_gm(2), GridofTKNm_Syk(0), GridofTKNm_Syk(1), GridofSdnHky_S(0), Cmb_Hr.Text)
    End Sub

    Private Sub GridofTKNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GridofTKNum10.KeyPress, GridofTKNum11.KeyPress
        Dim TmpStr As String
        Dim ii, j As Integer
        Dim x0, y0 As Single
        Dim TKN_Grid As AEC_GRID = CType(sender, AEC_GRID)
        Dim i2, i As Integer
        j = Val(Mid(TKN_Grid.Name, 13, 1)) ''横断図の表示
        i2 = 1
        ''鋼管キー入力
        If Blgdata.Jobuko.PC.RC(i2).sw_TKK <> 0 Then
            ' Opens the same overlay as the double-click, triggered by a digit or a space on a
            ' valid column 1 cell of a numbered row.
            If (e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or e.KeyChar = " "c Then
                If TKN_Grid.CurrentCell.ColumnIndex = 1 AndAlso (TKN_Grid.CurrentCell.Value <> "──" And TKN_Grid.CurrentCell.Value <> "") And Val(TKN_Grid.Rows(TKN_Grid.CurrentCell.RowIndex).Cells(0).Value) > 0 Then
                    TmpStr = TKN_Grid.CurrentCell.Value
                    For ii = 0 To Cmb_TKK(j).Items.Count - 1
                        If TmpStr = Cmb_TKK(j).Items(ii) Then Exit For
                    Next
                    If ii >= Cmb_TKK(j).Items.Count Then ii = 0
                    Cmb_TKK(j).Text = Cmb_TKK(j).Items(ii)

                    TGyo = TKN_Grid.CurrentCell.RowIndex : TRet = TKN_Grid.CurrentCell.ColumnIndex
                    ''位置の取得
                    x0 = TKN_Grid.Left + TKN_Grid.RowHeadersWidth
                    y0 = TKN_Grid.Top
                    For i = 0 To TRet - 1
                        x0 = x0 + TKN_Grid.Columns(i).Width
                    Next
                    For i = 0 To TGyo - 1
                        y0 = y0 + TKN_Grid.Rows(i).Height
                    Next
                    ''位置設定
                    Cmb_TKK(j).Left = x0 : Cmb_TKK(j).Top = y0
                    Cmb_TKK(j).Width = TKN_Grid.Columns(TRet).Width
                    Cmb_TKK(j).Visible = True : Cmb_TKK(j).Enabled = True
                    Cmb_TKK(j).Focus()
                End If
            End If
        End If
    End Sub

End Class

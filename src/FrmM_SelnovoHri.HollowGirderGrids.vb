' Moves hollow-girder input between the form's controls and the shared Blgdata structure.
' GetTabData_Hri reads text boxes, check boxes, combo boxes and grids into Blgdata.Jobuko.PC and
' Blgdata.Horo, and the Set_Grid_* routines build and fill the grids from that data.
' Set_Grid_HoroLen lays out the 14-column span grid. Set_Grid_HoroLen_Data then sizes it to the
' span count and writes one row per span, deriving GL and KS along the way, and
' Get_Grid_HoroLen_Data reads the editable columns back. Set_Grid_Horo and Set_Grid_Horo_Data
' build and fill an 8-row, one-column section-property grid, staging values through the
' class-level Horo_C. The combo texts 剛結 and ピン tie writing and reading of the coupling columns
' together.
Imports System.Math

Partial Public Class FrmM_SelnovoHri
    Inherits System.Windows.Forms.Form

    '   GridofHoroLen の列番号（1から、列の添字は COLn - 1）
    Private Const COL1 As Integer = 2
    Private Const COL2 As Integer = 3
    ''' <summary>
    ''' Each use subtracts 1, so COL3, COL4 and COL5 address grid columns 3, 4 and 5, the three
    ''' combo-box columns.
    ''' </summary>
    Private Const COL3 As Integer = 4       '結合条件1
    Private Const COL4 As Integer = 5       '結合条件2
    Private Const COL5 As Integer = 6       '横桁数
    ''' <summary>
    ''' SCnt + 1 = 14 matches the column indices 0 to 13 used below; Set_Grid_HoroLen_Data declares
    ''' a local SCnt that hides this constant inside that method.
    ''' </summary>
    Private Const SCnt As Integer = 13  '最終列の添字（SL 〜 判定の14列）

    '/********************************************************************************************/
    '/*  機能      ：タブの入力データを取得
    '/*  返り値    ：なし
    '/********************************************************************************************/
    Public Sub GetTabData_Hri()
        ' Copies every input on the tab into Blgdata.Jobuko.PC and the span grid into
        ' Blgdata.Horo. Val reads only the leading number of a text, so an empty or non-numeric
        ' box becomes 0, and CInt then rounds that to an integer.
        Dim i As Integer

        ' SelectedIndex is stored unchanged, so it is -1 when nothing is selected; the same holds
        ' for the Cmb_gm03 values below.
        Blgdata.HoroNum = Cmb_gm0300.SelectedIndex
        ' Each check box becomes a 0/1 switch, with 1 meaning checked.
        If Chk_gm0302.Checked = False Then
            Blgdata.Jobuko.PC.sw_Hro = 0
        Else
            Blgdata.Jobuko.PC.sw_Hro = 1
        End If

        Blgdata.Jobuko.PC.HoroCnt = CInt(Val(Txt_gm030(0).Text))
        Blgdata.Jobuko.PC.WM_Hba = Val(Txt_gm030(1).Text)
        Blgdata.Jobuko.PC.H_Gnma = Val(Txt_gm030(2).Text)
        Blgdata.Jobuko.PC.K_Gnma = Val(Txt_gm030(4).Text)

        ' Get_Grid_HoroLen_Data commits any pending cell edit before it reads, so a value still
        ' being typed or chosen in the span grid is included.
        Get_Grid_Sdn_Hky_Data(GridofSdnHky_S(1), 2, 0)
        Get_Grid_HoroLen_Data(GridofHoroLen)
        Get_Grid_Rn_TKKSgn_Data()

        ' The two elements of each pair come from adjacent boxes and the pairs step by 2:
        ' Txt_gm031(0) and (1) fill B0, (2) and (3) fill B1, up to (10) and (11) for H3.
        For i = 0 To 1
            Blgdata.Jobuko.PC.YkoKeta.B0(i) = Val(Txt_gm031(i + 0).Text)
            Blgdata.Jobuko.PC.YkoKeta.B1(i) = Val(Txt_gm031(i + 2).Text)
            Blgdata.Jobuko.PC.YkoKeta.H0(i) = Val(Txt_gm031(i + 4).Text)
            Blgdata.Jobuko.PC.YkoKeta.H1(i) = Val(Txt_gm031(i + 6).Text)
            Blgdata.Jobuko.PC.YkoKeta.H2(i) = Val(Txt_gm031(i + 8).Text)
            Blgdata.Jobuko.PC.YkoKeta.H3(i) = Val(Txt_gm031(i + 10).Text)
        Next

        Select Case Chk_gm0304.Checked
            Case False
                Blgdata.Jobuko.PC.YkoKeta.sw_Ktkn = 0
            Case True
                Blgdata.Jobuko.PC.YkoKeta.sw_Ktkn = 1
        End Select

        ' Same pairing as above: Txt_gm031 13 to 24 fill six pairs and Txt_gm032 0 to 7 fill four
        ' pairs, while K_Apk takes Txt_gm032(24) and (25), away from the rest of that run.
        For i = 0 To 1
            Blgdata.Jobuko.PC.PStress.T_Kei(i) = Cmb_gm03(i + 2).SelectedIndex
            Blgdata.Jobuko.PC.PStress.K_Kei(i) = Cmb_gm03(i + 4).SelectedIndex
            Blgdata.Jobuko.PC.PStress.HHons(i) = CInt(Val(Txt_gm031(i + 13).Text))
            Blgdata.Jobuko.PC.PStress.KOryk(i) = Val(Txt_gm031(i + 15).Text)
            Blgdata.Jobuko.PC.PStress.InKyd(i) = Val(Txt_gm031(i + 17).Text)
            Blgdata.Jobuko.PC.PStress.SKOyk(i) = Val(Txt_gm031(i + 19).Text)
            Blgdata.Jobuko.PC.PStress.S_Oyk(i) = Val(Txt_gm031(i + 21).Text)
            Blgdata.Jobuko.PC.PStress.S_Kyd(i) = Val(Txt_gm031(i + 23).Text)
            Blgdata.Jobuko.PC.PStress.R_Rls(i) = Val(Txt_gm032(i + 0).Text)
            Blgdata.Jobuko.PC.PStress.R_KEc(i) = Val(Txt_gm032(i + 2).Text)
            Blgdata.Jobuko.PC.PStress.R_Crp(i) = Val(Txt_gm032(i + 4).Text)
            Blgdata.Jobuko.PC.PStress.R_Eps(i) = Val(Txt_gm032(i + 6).Text)
            Blgdata.Jobuko.PC.PStress.K_Apk(i) = Val(Txt_gm032(i + 24).Text)
        Next

        If Chk_gm0305.Checked = False Then
            Blgdata.Jobuko.PC.PStress.sw_K_Apk = 0
        Else
            Blgdata.Jobuko.PC.PStress.sw_K_Apk = 1
        End If

        ' The third HHons element comes from its own box, apart from the two filled in the loop.
        Blgdata.Jobuko.PC.PStress.HHons(2) = CInt(Val(Txt_gm032(21).Text))
        Blgdata.Jobuko.PC.PStress.ykTks(0) = Val(Txt_gm031(26).Text)
        Blgdata.Jobuko.PC.PStress.ykTks(1) = Val(Txt_gm032(23).Text)
        Blgdata.Jobuko.PC.PStress.D_Nsu = CInt(Val(Txt_gm032(9).Text))
        Blgdata.Jobuko.PC.PStress.P_Rls = Val(Txt_gm032(10).Text)
        Blgdata.Jobuko.PC.PStress.K_Rls = Val(Txt_gm032(11).Text)
        Blgdata.Jobuko.PC.PStress.P_KEc = Val(Txt_gm032(12).Text)
        Blgdata.Jobuko.PC.PStress.PC_Mk = Val(Txt_gm032(13).Text)
        Blgdata.Jobuko.PC.PStress.PC_IK = Val(Txt_gm032(14).Text)
        Blgdata.Jobuko.PC.PStress.T_SET = Val(Txt_gm032(15).Text)
        Blgdata.Jobuko.PC.Alph_p = Val(Txt_gm032(16).Text)
        Blgdata.Jobuko.PC.Beta_p = Val(Txt_gm032(17).Text)
        Blgdata.Jobuko.PC.PStress.Z_Crp = Val(Txt_gm032(18).Text)
        Blgdata.Jobuko.PC.PStress.Z_Eps = Val(Txt_gm032(19).Text)
        Blgdata.Jobuko.PC.PStress.T_Mss = Val(Txt_gm032(20).Text)

        ' The sense here is reversed from the check boxes: the option button checked gives 0,
        ' otherwise 1.
        If Opt_gm0302.Checked = True Then
            Blgdata.Jobuko.PC.PStress.swMss = 0
        Else
            Blgdata.Jobuko.PC.PStress.swMss = 1
        End If

        If Chk_gm0303.Checked = False Then
            Blgdata.Jobuko.PC.PStress.YkkTnb = 0
        Else
            Blgdata.Jobuko.PC.PStress.YkkTnb = 1
        End If
    End Sub

#Region "グリッドデータセット(HORO_C)"
    '/*******************************************************/
    '///<param name="sw">
    '/// 0   :断面性能表
    '/// 2   :振動解析用	
    '/// 1   :たわみによる断面力用
    '///</param>
    '///<returns>なし</returns>
    '/*******************************************************/
    Private Sub Set_Grid_Horo(ByVal Grid As AEC_GRID, ByVal sw As Integer)
        ' Prepares a one-column, eight-row read-only grid for section properties. With sw = 0 or 2
        ' the row labels end in c; any other value, 1 in use, gives labels ending in e. Only the
        ' layout is set here; Set_Grid_Horo_Data fills the values.
        Dim i As Integer
        Dim colWidth As Integer
        Dim rowHeight As Integer
        Dim newFont As New Font("ＭＳ ゴシック", 10)
        Dim wk_column As DataGridViewTextBoxColumn

        ' One column, index 0, holds all eight values; the rows are created only after it exists.
        wk_column = New DataGridViewTextBoxColumn
        wk_column.ReadOnly = True
        Grid.Columns.Add(wk_column)

        Grid.Columns(0).DataPropertyName = "I_HORO"
        Grid.Columns(0).Name = "I_HORO"   '列名称設定。名称はあくまで自由でよい。未入力の場合は数値が入る

        Grid.BorderStyle = BorderStyle.None              ' グリッドの外観の設定

        Grid.AllowUserToAddRows = False                  ' 行追加禁止
        Grid.AllowUserToDeleteRows = False               ' 行削除禁止
        Grid.AllowUserToResizeRows = False               ' 行の高さ禁止
        Grid.AllowUserToResizeColumns = False            ' 列の幅禁止

        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersVisible = False

        ' The eight rows must exist before their header cells are labelled below.
        Grid.RowCount = 8
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Grid.RowHeadersDefaultCellStyle.Font = newFont

        Grid.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Grid.Columns(0).DefaultCellStyle.Font = moFnt

        Grid.Columns(0).ReadOnly = True
        Grid.Columns(0).DefaultCellStyle.BackColor = Color.White
        Grid.Columns(0).DefaultCellStyle.ForeColor = Color.Black
        Grid.Columns(0).DefaultCellStyle.SelectionBackColor = Color.White
        Grid.Columns(0).DefaultCellStyle.SelectionForeColor = Color.Black
        If sw = 0 Or sw = 2 Then
            Grid.Rows(0).HeaderCell.Value = "Ac (cm2)"
            Grid.Rows(1).HeaderCell.Value = "yuc(cm )"
            Grid.Rows(2).HeaderCell.Value = "ylc(cm )"
            Grid.Rows(3).HeaderCell.Value = "epc(cm )"
            Grid.Rows(4).HeaderCell.Value = "Ic (cm4)"
            Grid.Rows(5).HeaderCell.Value = "wuc(cm3)"
            Grid.Rows(6).HeaderCell.Value = "wlc(cm3)"
            Grid.Rows(7).HeaderCell.Value = "wpc(cm3)"
        Else
            Grid.Rows(0).HeaderCell.Value = "Ae (cm2)"
            Grid.Rows(1).HeaderCell.Value = "yue(cm )"
            Grid.Rows(2).HeaderCell.Value = "yle(cm )"
            Grid.Rows(3).HeaderCell.Value = "epe(cm )"
            Grid.Rows(4).HeaderCell.Value = "Ie (cm4)"
            Grid.Rows(5).HeaderCell.Value = "wue(cm3)"
            Grid.Rows(6).HeaderCell.Value = "wle(cm3)"
            Grid.Rows(7).HeaderCell.Value = "wpe(cm3)"
        End If

        ' The control is sized to show everything without scrolling: width 100 + 83 = 183, height
        ' 1 + 8 × 20 = 161.
        Grid.RowHeadersWidth = 100
        Grid.Columns(0).Width = 83
        colWidth = Grid.RowHeadersWidth + Grid.Columns(0).Width
        rowHeight = 1

        For i = 0 To 7

            Grid.Rows(i).Height = 20
            rowHeight = rowHeight + Grid.Rows(i).Height

        Next
        Grid.Width = colWidth
        Grid.Height = rowHeight

    End Sub

    '/********************************************************************************************/
    '/*  機能      ：グリッドにデータをセット
    '/*  返り値    ：なし
    '/********************************************************************************************/
    Public Sub Set_Grid_Horo_Data(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal Index As Integer, ByVal sw As Integer)
        ' Fills the eight cells of a grid built by Set_Grid_Horo, then locks them. The source is
        ' copied into the shared Horo_C first, so each call overwrites whatever a previous call
        ' left there.
        Dim i As Integer
        Dim j As Integer


        ' sw = 0 takes the n-th entry of Horo; any other sw takes Horo_T and ignores n. Index then
        ' picks one element from each property array of the copy.
        If sw = 0 Then
            Horo_C.HCopy(Blgdata.Jobuko.PC.Horo(n), 0, 0)
        Else
            Horo_C.HCopy(Blgdata.Jobuko.PC.Horo_T, 0, 0)
        End If

        ' Areas show one decimal and lengths two, while inertia and section moduli show no
        ' decimals with thousands separators, e.g. 12345.67 → "12,345.7" and 1234567.4 →
        ' "1,234,567".
        Grid.Rows(0).Cells(0).Value = Format(Horo_C.Aa(Index), "#,##0.0")           'Ac      
        Grid.Rows(1).Cells(0).Value = Format(Horo_C.yu(Index), "#,##0.00")          'yuc     ケタ指定は仮
        Grid.Rows(2).Cells(0).Value = Format(Horo_C.yl(Index), "#,##0.00")          'ylc     ケタ指定は仮
        Grid.Rows(3).Cells(0).Value = Format(Horo_C.ep(Index), "#,##0.00")          'epc     ケタ指定は仮
        Grid.Rows(4).Cells(0).Value = Format(Horo_C.Ii(Index), "#,###,##0")         'Ic      
        Grid.Rows(5).Cells(0).Value = Format(Horo_C.wu(Index), "#,###,##0")         'wuc     ケタ指定は仮
        Grid.Rows(6).Cells(0).Value = Format(Horo_C.wl(Index), "#,###,##0")         'wlc     ケタ指定は仮
        Grid.Rows(7).Cells(0).Value = Format(Horo_C.wp(Index), "#,###,##0")         'wpc     ケタ指定は仮



        ' Locks every cell, on top of the column's ReadOnly setting.
        For j = 0 To Grid.Rows.Count - 1
            For i = 0 To Grid.Columns.Count - 1

                ' セル編集不可
                Grid.Rows(j).Cells(i).ReadOnly = True
            Next
        Next

        '-- Current Cellの設定 ---
        Grid.CurrentCell = Grid(0, 0)                               ' 0行0列目のセルを選択
        ' Setting CurrentCell selects cell (0,0); the two lines below clear that selection so no
        ' cell or row shows highlighted.
        Grid.CurrentCell.Selected = False                           ' セル色変更

        Grid.CurrentRow.Selected = False                            ' 行門単位の色反転を解除


    End Sub

    Private Sub Set_Grid_HoroLen(ByVal Grid As AEC_GRID)

        ' Lays out the span grid: 14 columns, with 3 to 5 as combo boxes, 0 to 2 as gray
        ' read-only, and 12 to 13 hidden. Rows are created later by Set_Grid_HoroLen_Data.
        Dim i As Integer


        ' Passes 14; every later line addresses columns 0 to 13, so the grid must have that many
        ' columns after this call.
        Grid.Set_GridofRowCount_TxtAll(SCnt + 1)

        ' These item texts must stay identical to the ones Set_Grid_HoroLen_Data writes and
        ' Get_Grid_HoroLen_Data compares against.
        Call Grid.Set_GridofCol_ComboBox(COL3 - 1, "剛結|ピン", 0)
        Call Grid.Set_GridofCol_ComboBox(COL4 - 1, "剛結|ピン", 0)
        Call Grid.Set_GridofCol_ComboBox(COL5 - 1, "1|2|3|4|5|6|7|8|9|10", 0)


        '--列
        For i = 0 To Grid.ColumnCount - 1
            ' Columns get names I_FPOS0 to I_FPOS13.
            Grid.Columns(i).DataPropertyName = "I_FPOS" & CStr(i)   'データプロパティ名称(バウンドするテーブルのフィールド名)設定。
            Grid.Columns(i).Name = "I_FPOS" & CStr(i)   '列名称の設定。名称はあくまで自由でよい。未入力の場合は数値が入る。

            Grid.Columns(i).Width = 56
            Grid.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet ' データグリッドのカラムの自動フィット禁止
            Grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable   ' 列のソート状態禁止
            ' 列のテキスト配置(グリッドコントロールのデフォルトは左上寄せ)
            Grid.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next

        ' The last column is 8 pixels wider than the others, 64 against 56.
        Grid.Columns(Grid.ColumnCount - 1).Width = 56 + 8
        '----------------------

        Grid.BorderStyle = BorderStyle.None              ' グリッドの外観の設定
        ' Keeps the grid's previous font so the 判定 column can still use it after the grid switches
        ' to moFnt.
        Dim newFont As Font
        newFont = Grid.Font
        Grid.Font = moFnt
        '---- 2016.02 Font Change
        Grid.RowHeadersWidth = 94 + 9
        Grid.ColumnHeadersHeight = 63

        Grid.AllowUserToAddRows = False                  ' 行追加禁止
        Grid.AllowUserToDeleteRows = False               ' 行削除禁止
        Grid.AllowUserToResizeRows = False               ' 行の高さ禁止
        Grid.AllowUserToResizeColumns = False            ' 列の幅禁止

        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Grid.Columns(0).HeaderCell.Value = "SL" & vbCrLf & "(m)"
        Grid.Columns(1).HeaderCell.Value = "GL" & vbCrLf & "(m)"
        Grid.Columns(2).HeaderCell.Value = "KS" & vbCrLf & "(m)"
        Grid.Columns(3).HeaderCell.Value = "結合条件1"
        Grid.Columns(4).HeaderCell.Value = "結合条件2"
        Grid.Columns(5).HeaderCell.Value = "横桁数"
        Grid.Columns(6).HeaderCell.Value = "L1" & vbCrLf & "(m)"
        Grid.Columns(7).HeaderCell.Value = "L2" & vbCrLf & "(m)"
        Grid.Columns(8).HeaderCell.Value = "P1" & vbCrLf & "(m)"
        Grid.Columns(9).HeaderCell.Value = "P2" & vbCrLf & "(m)"
        Grid.Columns(10).HeaderCell.Value = "Q1" & vbCrLf & "(m)"
        Grid.Columns(11).HeaderCell.Value = "Q2" & vbCrLf & "(m)"
        Grid.Columns(12).HeaderCell.Value = "GL計算" & vbCrLf & "(m)"
        Grid.Columns(13).HeaderCell.Value = "判定"
        Grid.Columns(13).DefaultCellStyle.Font = newFont

        Grid.Set_KetaMoji(0, FmtA6, True)
        Grid.Set_KetaMoji(1, FmtA6, True)
        Grid.Set_KetaMoji(2, FmtA6, True)

        Grid.Set_KetaMoji(6, FmtA6, True)
        Grid.Set_KetaMoji(7, FmtA6, True)
        Grid.Set_KetaMoji(8, FmtA6, True)
        Grid.Set_KetaMoji(9, FmtA6, True)
        Grid.Set_KetaMoji(10, FmtA6, True)
        Grid.Set_KetaMoji(11, FmtA6, True)
        Grid.Set_KetaMoji(12, FmtA6, True)
        ' PC_SW_SPn = 0 hides both coupling-condition columns; Set_Grid_HoroLen_Data narrows the
        ' grid to match.
        If PC_SW_SPn = 0 Then
            Grid.Columns(COL3 - 1).Visible = False
            Grid.Columns(COL4 - 1).Visible = False
        Else
            Grid.Columns(COL3 - 1).Visible = True
            Grid.Columns(COL4 - 1).Visible = True
        End If
        ' GL計算 and 判定 are laid out but kept hidden.
        Grid.Columns(12).Visible = False
        Grid.Columns(13).Visible = False

        '-- ヘルプメツセージテキスト ---
        Grid.set_AEC_HelpMsgTxt(0, 0, "")
        Grid.set_AEC_HelpMsgTxt(1, 0, "")
        Grid.set_AEC_HelpMsgTxt(2, 0, "")
        Grid.set_AEC_HelpMsgTxt(3, 0, "ホロー桁の左端部と連結部の結合条件を設定します")
        Grid.set_AEC_HelpMsgTxt(4, 0, "ホロー桁の右端部と連結部の結合条件を設定します")


        Grid.set_AEC_HelpMsgTxt(5, 0, "横桁数を入力します")
        Grid.set_AEC_HelpMsgTxt(6, 0, "L1（m）を入力します")
        Grid.set_AEC_HelpMsgTxt(7, 0, "L2（m）を入力します")
        Grid.set_AEC_HelpMsgTxt(8, 0, "P1（m）を入力します")


        Grid.set_AEC_HelpMsgTxt(9, 0, "P2（m）を入力します")
        Grid.set_AEC_HelpMsgTxt(10, 0, "Q1（m）を入力します")
        Grid.set_AEC_HelpMsgTxt(11, 0, "Q2（m）を入力します")
        Grid.set_AEC_HelpMsgTxt(12, 0, "")
        Grid.set_AEC_HelpMsgTxt(13, 0, "")

        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True
        '--------------------------
        '-- F2キーでのコントロールの有効不能の制御 ---
        Grid.AEC_Cell_EditFlg = False

        Grid.Columns(COL1 - 1).Selected = False
        Grid.Columns(COL2 - 1).Selected = False
        Grid.Columns(COL3 - 1).Selected = False

        ' SL, GL and KS are display-only: SL comes from Blgdata, and GL and KS are recomputed on
        ' each fill, so edits would not survive.
        Grid.Columns(0).ReadOnly = True
        Grid.Columns(1).ReadOnly = True
        Grid.Columns(2).ReadOnly = True

        Grid.Columns(0).DefaultCellStyle.BackColor = Color.LightGray
        Grid.Columns(1).DefaultCellStyle.BackColor = Color.LightGray
        Grid.Columns(2).DefaultCellStyle.BackColor = Color.LightGray

        Grid.Columns(12).DefaultCellStyle.BackColor = Color.LightGray
        Grid.Columns(13).DefaultCellStyle.BackColor = Color.LightGray

        Grid.Columns(13).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Grid.Columns(12).Selected = False
        Grid.Columns(13).Selected = False

        ' This starting size is replaced by Set_Grid_HoroLen_Data; here it is 103 + 56 × 12 + 2 =
        ' 777 wide and 63 + 80 + 40 + 2 = 185 high.
        Grid.Width = Grid.RowHeadersWidth + Grid.Columns(0).Width * 12 + 2
        Grid.Height = Grid.ColumnHeadersHeight + 20 * 4 + 10 * 4 + 2

    End Sub

    Private Sub Set_Grid_HoroLen_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        ' Writes one row per span from Blgdata.Horo and also writes derived values back into
        ' Blgdata. Index 0 takes the count from Num(0) and any other Index from Num(1). The grid
        ' gets count - 1 rows, e.g. a count of 4 gives rows 支間1 to 支間3.
        Dim i As Integer
        Dim j As Integer
        Dim RowHeight As Integer
        Dim SCnt As Integer


        If Index = 0 Then
            SCnt = Blgdata.Num(0)
        Else
            SCnt = Blgdata.Num(1)
        End If

        '仕様変更 行追加(FLDCT-1(dated at 2017.7.4))=行削除(FLDCT)
        Grid.RowCount = SCnt - 1

        ' Ten columns remain visible when the coupling columns are hidden, twelve otherwise.
        ' Example with 56-pixel columns and no coupling columns: 103 + 560 + 2 = 665. A count
        ' above 6 means more than five rows, which no longer fit the height set below, and then 17
        ' pixels are added.
        If PC_SW_SPn = 0 Then

            If SCnt > 6 Then
                Grid.Width = Grid.RowHeadersWidth + Grid.Columns(0).Width * 10 + 2 + 17
            Else
                Grid.Width = Grid.RowHeadersWidth + Grid.Columns(0).Width * 10 + 2
            End If

        Else
            If SCnt > 6 Then
                Grid.Width = Grid.RowHeadersWidth + Grid.Columns(0).Width * 12 + 2 + 17
            Else
                Grid.Width = Grid.RowHeadersWidth + Grid.Columns(0).Width * 12 + 2
            End If
        End If

        '--行
        For i = 1 To SCnt - 1
            '----------------------
            Blgdata.Horo(i).GL = Blgdata.Horo(i).SL - (Blgdata.Jobuko.PC.Ukehari.Dn(i).b + Blgdata.Jobuko.PC.Ukehari.Dn(i + 1).b) / 2
            ' GL, set on the line above, is SL minus the mean of the b values of Dn(i) and
            ' Dn(i+1); KS is GL minus the sum of their c values. Example: SL = 20, b = 0.4 and
            ' 0.6, c = 0.2 and 0.3 give GL = 19.5 and KS = 19.0. Dn is read up to index count, one
            ' past the last span.
            Blgdata.Horo(i).KS = Blgdata.Horo(i).GL - (Blgdata.Jobuko.PC.Ukehari.Dn(i).c + Blgdata.Jobuko.PC.Ukehari.Dn(i + 1).c)
            '----------------------
            j = i - 1
            ' Span i (1-based) goes to grid row i - 1.
            Grid.Rows(j).HeaderCell.Value = "支間" & CStr(i)
            Grid.Rows(j).Cells(0).Value = Format(Blgdata.Horo(i).SL, "##0.000")
            Grid.Rows(j).Cells(1).Value = Format(Blgdata.Horo(i).GL, "##0.000")
            Grid.Rows(j).Cells(2).Value = Format(Blgdata.Horo(i).KS, "##0.000")
            ' A stored 0 shows as 剛結 and any other value as ピン, the inverse of the mapping in
            ' Get_Grid_HoroLen_Data.
            If Blgdata.Horo(i).p1 = 0 Then
                Grid.Rows(j).Cells(3).Value = "剛結"
            Else
                Grid.Rows(j).Cells(3).Value = "ピン"
            End If
            If Blgdata.Horo(i).p2 = 0 Then
                Grid.Rows(j).Cells(4).Value = "剛結"
            Else
                Grid.Rows(j).Cells(4).Value = "ピン"
            End If
            ' A crossbeam count of 0 is replaced by a default stored back into Blgdata: 3 when SL
            ' is 10 or more, else 2, so SL = 9.999 gives 2.
            If Blgdata.Horo(i).Ny = 0 Then
                If Blgdata.Horo(i).SL >= 10 Then
                    Blgdata.Horo(i).Ny = 3
                Else
                    Blgdata.Horo(i).Ny = 2
                End If
            End If
            Grid.Rows(j).Cells(5).Value = CStr(Blgdata.Horo(i).Ny)  '0　2017/3/2
            Grid.Rows(j).Cells(6).Value = Format(Blgdata.Horo(i).L(0), "##0.000")
            Grid.Rows(j).Cells(7).Value = Format(Blgdata.Horo(i).L(1), "##0.000")
            Grid.Rows(j).Cells(8).Value = Format(Blgdata.Horo(i).P(0), "##0.000")
            Grid.Rows(j).Cells(9).Value = Format(Blgdata.Horo(i).P(1), "##0.000")
            Grid.Rows(j).Cells(10).Value = Format(Blgdata.Horo(i).Q(0), "##0.000")
            Grid.Rows(j).Cells(11).Value = Format(Blgdata.Horo(i).Q(1), "##0.000")
            Grid.Rows(j).Height = 21

        Next

        '--------------------------------
        RowHeight = Grid.ColumnHeadersHeight + (Grid.Rows(0).Height * 5)
        '-- ヘルプメツセージテキスト ---
        Grid.set_AEC_HelpMsgTxt(0, 0, "")
        Grid.set_AEC_HelpMsgTxt(1, 0, "")
        Grid.set_AEC_HelpMsgTxt(2, 0, "")
        Grid.set_AEC_HelpMsgTxt(3, 0, "ホロー桁の左端部と連結部の結合条件を設定します")
        Grid.set_AEC_HelpMsgTxt(4, 0, "ホロー桁の右端部と連結部の結合条件を設定します")


        Grid.set_AEC_HelpMsgTxt(5, 0, "横桁数を入力します")
        Grid.set_AEC_HelpMsgTxt(6, 0, "L1（m）を入力します")
        Grid.set_AEC_HelpMsgTxt(7, 0, "L2（m）を入力します")
        Grid.set_AEC_HelpMsgTxt(8, 0, "P1（m）を入力します")


        Grid.set_AEC_HelpMsgTxt(9, 0, "P2（m）を入力します")
        Grid.set_AEC_HelpMsgTxt(10, 0, "Q1（m）を入力します")
        Grid.set_AEC_HelpMsgTxt(11, 0, "Q2（m）を入力します")
        ' Records the row count in the grid's own counter so later row operations start from the
        ' current size.
        Grid.AEC_RowCount = Grid.RowCount                               ' 現行行数(削除等で減少)


        ' The height fits the column headers plus five rows, whatever the row count.
        Grid.Height = RowHeight

        '-- Current Cellの設定 ---
        Grid.Dsp_Grid_IdxC = 0
        Grid.Dsp_Grid_IdxR = 0

        Grid.HighlightGridErrorBackColor()
        ' Selecting cell (0,0) would fail on an empty grid, so this runs only when there are rows
        ' and columns.
        If Grid.Rows.Count > 0 And Grid.Columns.Count > 0 Then
            Grid.CurrentCell = Grid(0, 0)                               ' 0行0列目のセルを選択
            Grid.CurrentCell.Selected = False                           ' セル色変更

            Grid.CurrentRow.Selected = False
        End If

    End Sub

    Private Sub Get_Grid_HoroLen_Data(ByVal Grid As AEC_GRID)
        ' Reads the editable span columns back into Blgdata.Horo for spans 1 to HNum, row i - 1
        ' for span i. The grid must hold at least HNum rows. SL, GL and KS are not read back,
        ' since they are display-only.
        Dim i As Integer
        Dim j As Integer

        ' 編集中の値を確定する
        Grid.EndEdit()
        '--行
        For i = 1 To Blgdata.HNum
            j = i - 1

            ' Only the exact text 剛結 gives 0; anything else, including an empty cell, is stored as
            ' 1.
            If Grid.Rows(j).Cells(3).Value = "剛結" Then
                Blgdata.Horo(i).p1 = 0
            Else
                Blgdata.Horo(i).p1 = 1
            End If

            If Grid.Rows(j).Cells(4).Value = "剛結" Then
                Blgdata.Horo(i).p2 = 0
            Else
                Blgdata.Horo(i).p2 = 1
            End If

            ' Val turns an empty or non-numeric cell into 0, so a cleared crossbeam count comes
            ' back as 0 and gets the SL-based default the next time Set_Grid_HoroLen_Data runs.
            Blgdata.Horo(i).Ny = CInt(Val(Grid.Rows(j).Cells(5).Value))
            Blgdata.Horo(i).L(0) = Val(Grid.Rows(j).Cells(6).Value)
            Blgdata.Horo(i).L(1) = Val(Grid.Rows(j).Cells(7).Value)
            Blgdata.Horo(i).P(0) = Val(Grid.Rows(j).Cells(8).Value)
            Blgdata.Horo(i).P(1) = Val(Grid.Rows(j).Cells(9).Value)
            Blgdata.Horo(i).Q(0) = Val(Grid.Rows(j).Cells(10).Value)
            Blgdata.Horo(i).Q(1) = Val(Grid.Rows(j).Cells(11).Value)

        Next
    End Sub

#End Region
End Class

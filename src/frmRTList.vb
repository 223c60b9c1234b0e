' Shows pass/fail results of structural checks in a tabbed form, with one detail grid per group (0
' 受梁, 1 連結部, 2 主桁, 3 横桁) and a one-row summary grid. The constructor builds the grid and tab-page
' arrays and styles the grids. Load then picks which tab pages to show from khn.S_Hoko and
' khn.psw, fills the matching detail grids from Uke, Syk and Ykk results, and only afterwards
' fills the summary, which counts the × cells already written into each detail grid. A cell shows
' ○ on blue for a pass, × on red for a failure, and ─ on white when there is no result.
' Double-clicking a detail row passes the grid index and row index to frmRslt.
Option Strict Off
Option Explicit On

Imports AS_MSGBOX.MsgBox
Imports AECLicense2

''' <summary>
''' Index positions are shared across the form: position n of Grid_RTList, of Tab_Pg, of the summary
''' grid's columns and of the Index argument to Set_Grid_Rslt_Gk_Data all refer to the same group.
''' Reordering any one of them breaks the summary counts and the double-click lookup.
''' </summary>
Public Class frmRTList
    '****************************************************
    '*      共通変数関連部
    '****************************************************
    Public Dlg_FLG As Integer
    ''' <summary>
    ''' Filled once in Set_Control with the four designer grids. The data routines and the summary
    ''' count read it by position, so it must stay in 0–3 group order.
    ''' </summary>
    Private Grid_RTList() As AEC_GRID   '表示ｸﾞﾘｯﾄﾞ名配列 
    ''' <summary>
    ''' Keeps the four tab pages apart from Tab_C000, so Set_Frm_Data can clear the tab control and
    ''' re-add only the pages that apply.
    ''' </summary>
    Public Tab_Pg() As TabPage          '表示ﾀﾌﾞﾍﾟｰｼﾞ名配列 

    '============================================================================
    '   コンストラクタ
    '============================================================================
    Public Sub New()
        InitializeComponent()
        ' Runs in the constructor, before Load, because Set_Frm_Data and Set_Rslt_Data index
        ' Tab_Pg and Grid_RTList and would fail on unfilled arrays.
        Set_Control()
    End Sub

    '============================================================================
    '   Form Closing
    '============================================================================
    Private Sub frmRTList_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Reset on closing, so the flag set at the end of Load reads 1 only while this form is
        ' open with its grids filled.
        Dlg_RT_Flg = 0
    End Sub

    '============================================================================
    '   Form Load
    '============================================================================
    Private Sub frmRTList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '***************************
        '   フォームデータセット
        '***************************
        Call Set_Frm_Data()                     'タブページセット

        '***************************
        '   ラベル及び検討結果の設定 
        '***************************
        Call Set_Rslt_Data()                    'グリッドデータセット

        '***************************
        ' グリッド全体リスト 
        '***************************
        Call Set_Grid_RTAllList_Length(Me.GridofRTAllList)  '一覧リストサイズ設定
        ' Must follow both Set_Rslt_Data and the length call. It counts × cells already written
        ' into the detail grids, and it writes only into the columns that the length call made
        ' visible.
        Call Set_Grid_RTAllList_Data(Me.GridofRTAllList)    '一覧リストデータ設定

        ' Set last, so code that checks this flag sees 1 only after every grid has been filled.
        Dlg_RT_Flg = 1
    End Sub

    '============================================================================
    '   [OK]ボタンが押された時の処理 
    '       I/O:   なし 
    '============================================================================
    Private Sub Bt_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_OK.Click

        '****************
        ' フォームの終了
        '****************
        Me.Close()
    End Sub

    '============================================================================
    '   コントロールのセット
    '============================================================================
    Private Sub Set_Control()

        '------------------
        ' 対象グリッドセット 
        '------------------
        ReDim Grid_RTList(3)
        ' Arrays are sized 0 to 3 to hold the four designer grids and tab pages, in the same order
        ' as the summary columns.
        ReDim Tab_Pg(3)
        Grid_RTList(0) = Me.GridofRTList000
        Tab_Pg(0) = Me.Tab_P000
        Grid_RTList(1) = Me.GridofRTList001
        Tab_Pg(1) = Me.Tab_P001
        Grid_RTList(2) = Me.GridofRTList002
        Tab_Pg(2) = Me.Tab_P002
        Grid_RTList(3) = Me.GridofRTList003
        Tab_Pg(3) = Me.Tab_P003

        '-------------------------
        '   Tab色の設定
        '-------------------------
        Dim i As Integer

        ' Loops over the pages still on the designer tab control, before Set_Frm_Data clears it;
        ' the pages keep this back colour when they are re-added. Visual styles must be turned off
        ' for BackColor to take effect.
        For i = 0 To Me.Tab_C000.TabCount - 1
            Me.Tab_C000.TabPages(i).UseVisualStyleBackColor = False
            Me.Tab_C000.TabPages(i).BackColor = Me.BackColor
        Next i

        '-------------------
        '   表示グリッドの設定
        '-------------------
        For i = 0 To 2
            ' Grids 0–2 get the sw 0 layout. The 受梁, 連結部 and 主桁 data routines write nine columns
            ' (0–8).
            Call Set_Grid_Rslt_Gk(Me.Grid_RTList(i), 0)
        Next i
        ' After For i = 0 To 2 finishes, i is 3, so this gives Grid_RTList(3) the sw 1 layout used
        ' by the 横桁 routine, which writes three columns.
        Call Set_Grid_Rslt_Gk(Me.Grid_RTList(i), 1)

        '----------------------------
        '   グリッド全体リストの設定
        '----------------------------
        Call Set_Grid_RTAllList(Me.GridofRTAllList)
    End Sub

    '============================================================================
    '  書面セット
    '============================================================================
    Private Sub Set_Frm_Data()
        Dim i As Integer

        '*****************
        ' タブページセット
        '*****************
        Me.Tab_C000.TabPages.Clear()

        '----------------
        ' 受梁
        '----------------
        For i = 0 To 1
            ' Directions 0 and 1 are checked in turn. A direction with nonzero S_Hoko adds the 受梁
            ' page when its psw is 0, and the 連結部, 主桁 and 横桁 pages otherwise. Pages are added in
            ' this order, so the 受梁 tab comes before the other three.
            If (khn.S_Hoko(i) <> 0) Then
                If (khn.psw(i) = 0) Then
                    Me.Tab_C000.TabPages.Add(Me.Tab_Pg(0))
                End If
            End If
        Next i

        '----------------
        ' 連結部・主桁・横桁
        '----------------
        For i = 0 To 1
            If (khn.S_Hoko(i) <> 0) Then
                If (khn.psw(i) <> 0) Then
                    Me.Tab_C000.TabPages.Add(Me.Tab_Pg(1))
                    Me.Tab_C000.TabPages.Add(Me.Tab_Pg(2))
                    Me.Tab_C000.TabPages.Add(Me.Tab_Pg(3))
                End If
            End If
        Next i

        Exit Sub
    End Sub

    '============================================================================
    ' 検討結果データセット 
    '============================================================================
    Private Sub Set_Rslt_Data()
        Dim i As Integer

        '-----------------
        '   主桁タブ数 
        '-----------------
        For i = 0 To 1
            ' Uses the same S_Hoko/psw test as Set_Frm_Data and Set_Grid_RTAllList_Length, so a
            ' grid is filled exactly when its tab page and summary column are shown. Keep the
            ' three tests in step.
            If (khn.S_Hoko(i) <> 0) Then
                If (khn.psw(i) = 0) Then
                    Call Set_Grid_Rslt_Gk_Data(0)   'Grid_RTList(0)
                Else
                    Call Set_Grid_Rslt_Gk_Data(1)   'Grid_RTList(1)
                    Call Set_Grid_Rslt_Gk_Data(2)   'Grid_RTList(2)
                    Call Set_Grid_Rslt_Gk_Data(3)   'Grid_RTList(3)
                End If
            End If
        Next

        '-----------------
        '   設計法に合わせてラベル表示 
        '-----------------
        If (khn.S_Sekkei = 0) Then
            ' S_Sekkei = 0 selects the limit-state captions (終局/使用/疲労限界状態), and any other value
            ' selects 断面破壊/使用性・耐久性/疲労破壊. Labels Lbl_gm0xx to Lbl_gm3xx follow the grid order, and
            ' group 3 has only two.
            Me.Lbl_gm000.Text = "終局限界状態"
            Me.Lbl_gm001.Text = "使用限界状態"
            Me.Lbl_gm002.Text = "疲労限界状態"

            Me.Lbl_gm100.Text = "終局限界状態"
            Me.Lbl_gm101.Text = "使用限界状態"
            Me.Lbl_gm102.Text = "疲労限界状態"

            Me.Lbl_gm200.Text = "終局限界状態"
            Me.Lbl_gm201.Text = "使用限界状態"
            ' Only this caption is broken with vbCr, so it shows as stacked two-character lines.
            Me.Lbl_gm202.Text = "疲労" & vbCr & "限界" & vbCr & "状態"

            Me.Lbl_gm300.Text = "終局限界状態"
            Me.Lbl_gm301.Text = "使用限界状態"
        Else
            Me.Lbl_gm000.Text = "断面破壊"
            Me.Lbl_gm001.Text = "使用性・耐久性"
            Me.Lbl_gm002.Text = "疲労破壊"

            Me.Lbl_gm100.Text = "断面破壊"
            Me.Lbl_gm101.Text = "使用性・耐久性"
            Me.Lbl_gm102.Text = "疲労破壊"

            Me.Lbl_gm200.Text = "断面破壊"
            Me.Lbl_gm201.Text = "使用性・耐久性"
            Me.Lbl_gm202.Text = "疲労" & vbCr & "破壊"

            Me.Lbl_gm300.Text = "断面破壊"
            ' Here Lbl_gm301 reads 使用性 alone, while the other groups show 使用性・耐久性.
            Me.Lbl_gm301.Text = "使用性"
        End If
    End Sub
    '============================================================================
    '   Grid検討結果表の各グリッドの設定
    '       I/O:    Grid        データグリッド名
    '       I/O:   sw          0:受梁・連結部・主桁   1:横桁
    '============================================================================
    Private Sub Set_Grid_Rslt_Gk(ByVal Grid As AEC_GRID, ByVal sw As Integer)
        '****************
        '   グリッド 
        '****************
        Grid.BorderStyle = BorderStyle.None             ' 枠線 

        ' Column headers are hidden, so the Lbl_gm labels act as captions. Row headers stay
        ' visible at 161 pixels, and the data routines start their width total from this value.
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.RowHeadersWidth = 161
        Grid.ColumnHeadersVisible = False

        Select Case sw
            Case 0
                ' The count passed here is 9 for sw 0 and 3 for any other sw value. The data
                ' routines for these grids write columns 0–8 and 0–2 respectively.
                Grid.Set_GridofRowCount_TxtAll(9)
            Case Else
                Grid.Set_GridofRowCount_TxtAll(3)
        End Select

    End Sub

    '============================================================================
    '   Grid検討結果表の各グリッドの設定
    '       I/O:   Index        
    '============================================================================
    Public Sub Set_Grid_Rslt_Gk_Data(ByVal Index As Integer)
        ' Public entry point that lets other code re-fill one detail grid by index. Index must be
        ' 0–3, or the array access throws. The summary is not refreshed here; Grid_RTAllList_Data
        ' does that.
        Set_Grid_Rslt_Gk_Data(Me.Grid_RTList(Index), Index)

    End Sub

    '============================================================================
    '   検討結果表データセット 
    '       I/O:   Grid        データグリッド名
    '       I/O:   Index       0:受梁   1:連結部   2:主桁   3:横桁
    '============================================================================
    Private Sub Set_Grid_Rslt_Gk_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        ' An Index outside 0–3 matches no Case, so no data is written, but the read-only and
        ' alignment pass below still runs.
        Select Case Index
            Case 0          ' 受梁
                Call Set_Grid_Rslt_Uk_Data(Grid)
            Case 1          ' 連結部
                Call Set_Grid_Rslt_Rn_Data(Grid)
            Case 2          ' 主桁
                Call Set_Grid_Rslt_Sk_Data(Grid)
            Case 3          ' 横桁
                Call Set_Grid_Rslt_Yk_Data(Grid)
        End Select

        '----------------------------------------------
        ' セル毎に 
        '   　	非編集
        '   　	中央揃え
        '----------------------------------------------
        Dim i, j As Integer

        ' Runs after the filler so it covers every row the filler created, making each cell
        ' read-only and centred.
        For i = 0 To Grid.Rows.Count - 1
            For j = 0 To Grid.Columns.Count - 1
                Grid.Rows(i).Cells(j).ReadOnly = True
                Grid.Rows(i).Cells(j).Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
            Next j
        Next i

        ' Moving the current cell to (0, 0) and then clearing its selection leaves nothing
        ' highlighted. Grid(0, 0) throws when the grid has no rows, and the empty Catch ignores
        ' that so loading continues.
        Try
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception
        End Try
    End Sub

    '============================================================================
    '   受梁検討結果表データセット 
    '       I/O:   Grid        データグリッド名
    '============================================================================
    Private Sub Set_Grid_Rslt_Uk_Data(ByVal Grid As AEC_GRID)
        Dim j, i, g As Integer
        Dim Gmax, Width_sum As Single
        Dim Genkai_flg As Integer
        Dim k(), dn, ZL() As Integer

        '------------------
        ' 設定する項目 
        '------------------
        ReDim ZL(Grid.Columns.Count - 1)
        ReDim k(Grid.Columns.Count - 1)

        ' g selects the mdYd/Ylim entry used for the computed column: 受梁 uses 0, 連結部 1 and 主桁 2.
        g = 0
        ' ZL maps each grid column to the result index passed to Chk_Genk_Rslt. A value of -1
        ' marks column 5, whose result is computed here instead. ZL is sized by Columns.Count but
        ' assigned up to index 8, so the grid needs at least nine columns.
        ZL(0) = 0
        ZL(1) = 1
        ZL(2) = 2
        ZL(3) = 3
        ZL(4) = 4
        ZL(5) = -1
        ZL(6) = 5
        ZL(7) = 6
        ZL(8) = 7

        ' k maps each column to the second index of khn.sw_Cal_Gk(0, …), and a zero switch shows
        ' ─. Columns 0–2 share switch 0, columns 3–4 share switch 1 and columns 7–8 share switch
        ' 2.
        k(0) = 0
        k(1) = 0
        k(2) = 0
        k(3) = 1
        k(4) = 1
        k(5) = 3
        k(6) = 4
        k(7) = 2
        k(8) = 2

        '---------------
        '   行数設定 
        '---------------
        Grid.RowCount = Uke.np(2)

        '-----------------------------------------
        ' コントロールの大きさ計算のための初期設定 
        '-----------------------------------------
        Gmax = 1
        ' The width starts from the 161-pixel row header. dn is the number of rows counted for
        ' height, capped at 14. When the cap applies, 17 pixels are added to the width, leaving
        ' room for the vertical scroll bar the grid then shows.
        Width_sum = Grid.RowHeadersWidth
        dn = Grid.RowCount
        If (dn > 14) Then
            dn = 14
            Width_sum = Width_sum + 17
        End If

        '----------------------
        '   列数設定 
        '----------------------
        For i = 0 To Grid.Columns.Count - 1
            ' Each column is 66 pixels. With nine columns the width is 161 + 9 × 66 = 755, or 772
            ' with more than 14 rows. Sorting is disabled so the row order stays tied to the jbp
            ' index.
            Grid.Columns(i).Width = 66
            Width_sum = Width_sum + Grid.Columns(i).Width
            Grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next i

        '----------------------
        '   データの表示
        '----------------------
        For i = 0 To Grid.Rows.Count - 1
            '-----------------
            ' 行数表示 
            '-----------------
            If (i < Uke.np(0)) Then
                ' Rows below Uke.np(0) come in left/right pairs per support. Int(i / 2 + 1) gives
                ' 1 for i = 0 and 1, and 2 for i = 2 and 3; even i is 左側. Later rows are numbered
                ' 支間部 from 1, so with np(0) = 4, row 4 reads 支間部1.
                If i Mod 2 = 0 Then
                    Grid.Rows(i).HeaderCell.Value = "支点部" & Int(i / 2 + 1).ToString & "　左側"
                Else
                    Grid.Rows(i).HeaderCell.Value = "支点部" & Int(i / 2 + 1).ToString & "　右側"
                End If
            Else
                Grid.Rows(i).HeaderCell.Value = "支間部" & (i + 1 - Uke.np(0)).ToString
            End If

            '--------------------------
            '   行当たりのデータの表示 
            '--------------------------
            Grid.Rows(i).Height = 23

            ' For each cell, sw_Cal_Gk(0, k(j)) = 0 shows ─. Otherwise, when ZL(j) >= 0 the result
            ' comes from Uke.jbp(i).Chk_Genk_Rslt, and when ZL(j) = -1 it compares khn.Gi(0, 4) ×
            ' mdYd(g) / Ylim(g) with 1. That ratio is the same for every row; for example, 0.8 ×
            ' 1.5 / 1.0 = 1.2 puts × in column 5 of all rows.
            For j = 0 To Grid.Columns.Count - 1
                '------------------------------------------------
                '       データがない場合
                '------------------------------------------------
                If (khn.sw_Cal_Gk(0, k(j)) = 0) Then
                    Grid.Rows(i).Cells(j).Value = "─"
                    Grid.Rows(i).Cells(j).Style.ForeColor = Color.Black
                    Grid.Rows(i).Cells(j).Style.BackColor = Color.White
                Else
                    '------------------------------------------------
                    '       検討結果の正否状態を調べる
                    '------------------------------------------------
                    If (ZL(j) >= 0) Then
                        Genkai_flg = Uke.jbp(i).Chk_Genk_Rslt(ZL(j))
                    Else
                        ' Only a ratio strictly greater than 1 fails, so exactly 1 shows ○.
                        If (khn.Gi(0, 4) * khn.mdYd(g) / khn.Ylim(g) > 1) Then
                            Genkai_flg = 1
                        Else
                            Genkai_flg = 0
                        End If
                    End If

                    '------------------------------------------------
                    '       結果を表示
                    '------------------------------------------------
                    If (Genkai_flg = 0) Then
                        ' Genkai_flg 0 is a pass, and any nonzero value, negative included, shows
                        ' ×.
                        Grid.Rows(i).Cells(j).Value = "○"
                        Grid.Rows(i).Cells(j).Style.ForeColor = Color.White
                        Grid.Rows(i).Cells(j).Style.BackColor = Color.DeepSkyBlue
                    Else
                        Grid.Rows(i).Cells(j).Value = "×"
                        Grid.Rows(i).Cells(j).Style.ForeColor = Color.White
                        Grid.Rows(i).Cells(j).Style.BackColor = Color.Tomato
                    End If
                End If
            Next j
        Next i

        '---------------------
        '   Gridの高さ計算 
        '---------------------
        For i = 0 To dn - 1
            ' Height is 1 plus 23 per counted row; for example, 5 rows give 116, and the 14-row
            ' cap gives 1 + 14 × 23 = 323.
            Gmax = Gmax + Grid.Rows(i).Height
        Next i
        Grid.Width = CInt(Width_sum)
        Grid.Height = CInt(Gmax)
    End Sub

    '============================================================================
    '   連結部検討結果表データセット 
    '       I/O:   Grid        データグリッド名
    '============================================================================
    Private Sub Set_Grid_Rslt_Rn_Data(ByVal Grid As AEC_GRID)
        Dim i, j, g As Integer
        Dim m, y, dn, k() As Integer
        Dim Gmax, Width_sum As Single
        Dim Genkai_flg As Integer
        Dim Chk_Ple(1) As String
        Dim zl(), rp As Integer

        '------------------
        ' 表示する順番 
        '------------------
        ReDim zl(Grid.Columns.Count - 1)
        ReDim k(Grid.Columns.Count - 1)
        g = 1                               '強度区分 1:現行示方書値用

        ' Result indices match the 受梁 table, but results come from Chk_Genk_Rslt_Rnk and switches
        ' from sw_Cal_Gk(3, …).
        zl(0) = 0
        zl(1) = 1
        zl(2) = 2
        zl(3) = 3
        zl(4) = 4
        zl(5) = -1
        zl(6) = 5
        zl(7) = 6
        zl(8) = 7

        k(0) = 0
        k(1) = 0
        k(2) = 0
        k(3) = 1
        k(4) = 1
        k(5) = 3
        k(6) = 4
        k(7) = 2
        k(8) = 2
        ' Chk_Ple is indexed by y below: 0 gives 左 and 1 gives 右.
        Chk_Ple(0) = "左"
        Chk_Ple(1) = "右"

        '---------------------------
        '  RowCount の設定 
        '---------------------------
        rp = 0
        ' Only source points with i Mod 6 equal to 0 or 5 get a grid row. For Syk.np(0) = 12 these
        ' are i = 0, 5, 6 and 11, so RowCount is 4.
        For i = 0 To Syk.np(0) - 1
            If i Mod 6 = 0 Or i Mod 6 = 5 Then
                rp = rp + 1
            End If
        Next i
        Grid.RowCount = rp

        '-----------------------------------------
        ' コントロールの大きさ計算のための初期設定 
        '-----------------------------------------
        Gmax = 1
        Width_sum = Grid.RowHeadersWidth
        dn = Grid.RowCount
        If (dn > 14) Then
            dn = 14
            Width_sum = Width_sum + 17
        End If

        '----------------
        '   列数設定 
        '----------------
        For i = 0 To Grid.Columns.Count - 1
            Grid.Columns(i).Width = 66
            Width_sum = Width_sum + Grid.Columns(i).Width
            Grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next i

        '----------------
        '   データの表示
        '----------------
        rp = 0
        ' rp is reset and now counts written grid rows, while i keeps indexing Syk.jbp, so a grid
        ' row's data comes from jbp(i), not jbp(rp). The filter below must match the counting loop
        ' above, or Grid.Rows(rp) runs past RowCount.
        For i = 0 To Syk.np(0) - 1
            ' Int floors the floating-point quotients. For i = 0: m = Int(3 / 6) = 0 and y = Int(3
            ' / 3) = 1, giving 連結部1 右. For i = 5: m = 1 and y = Int(2 / 3) = 0, giving 連結部2 左. i =
            ' 6 gives 連結部2 右, and i = 11 gives 連結部3 左.
            m = Int((i + 3) / 6)                'i : 番号
            y = Int(((i + 3) Mod 6) / 3)        'y = 0 左列 y= 1 右列 

            If i Mod 6 = 0 Or i Mod 6 = 5 Then
                '------------------------------
                '   行番号の設定 
                '------------------------------
                Grid.Rows(rp).HeaderCell.Value = "連結部" & m + 1 & " " & Chk_Ple(y)
                Grid.Rows(rp).Height = 23

                '------------------------------
                '   データの算出、表示 
                '------------------------------
                For j = 0 To Grid.Columns.Count - 1
                    '------------------------------------------------
                    '       データがない場合
                    '------------------------------------------------
                    If (khn.sw_Cal_Gk(3, k(j)) = 0) Then
                        Grid.Rows(rp).Cells(j).Value = "─"
                        Grid.Rows(rp).Cells(j).Style.ForeColor = Color.Black
                        Grid.Rows(rp).Cells(j).Style.BackColor = Color.White
                    Else

                        '------------------------------------------------
                        '       検討結果の正否状態を調べる
                        '------------------------------------------------
                        If (zl(j) >= 0) Then
                            Genkai_flg = Syk.jbp(i).Chk_Genk_Rslt_Rnk(zl(j))
                        Else
                            ' Uses Gi(1, 4) with g = 1; the 主桁 table uses the same Gi entry but g
                            ' = 2.
                            If (khn.Gi(1, 4) * khn.mdYd(g) / khn.Ylim(g) > 1) Then
                                Genkai_flg = 1
                            Else
                                Genkai_flg = 0
                            End If
                        End If

                        '------------------------------------------------
                        '       結果を表示
                        '------------------------------------------------
                        If (Genkai_flg = 0) Then
                            Grid.Rows(rp).Cells(j).Value = "○"
                            Grid.Rows(rp).Cells(j).Style.ForeColor = Color.White
                            Grid.Rows(rp).Cells(j).Style.BackColor = Color.DeepSkyBlue
                        Else
                            Grid.Rows(rp).Cells(j).Value = "×"
                            Grid.Rows(rp).Cells(j).Style.ForeColor = Color.White
                            Grid.Rows(rp).Cells(j).Style.BackColor = Color.Tomato
                        End If
                    End If

                Next j
                rp = rp + 1
            End If
        Next i

        '---------------------
        '   Gridの高さ計算 
        '---------------------
        For i = 0 To dn - 1
            Gmax = Gmax + Grid.Rows(i).Height
        Next i
        Grid.Width = CInt(Width_sum)
        Grid.Height = CInt(Gmax)
    End Sub

    '============================================================================
    '   主桁検討結果表データセット 
    '       I/O:   Grid        データグリッド名
    '============================================================================
    Private Sub Set_Grid_Rslt_Sk_Data(ByVal Grid As AEC_GRID)
        Dim i, j, g As Integer
        Dim m, y, k() As Integer
        Dim Gmax, Width_sum As Single
        Dim Genkai_flg As Integer
        Dim Chk_Ple(1) As String
        Dim zl() As Integer
        Dim dn As Integer
        Dim Yobi_code As String

        '------------------
        ' 表示する順番 
        '------------------
        ReDim zl(Grid.Columns.Count - 1)
        ReDim k(Grid.Columns.Count - 1)
        g = 2                               '強度区分 2:道路橋示方書値用

        ' Column 4 maps to result 5, so result 4 is never shown here. Column 6 (-1) is the
        ' computed column, and k gives columns 3–5 switch 1.
        zl(0) = 0
        zl(1) = 1
        zl(2) = 2
        zl(3) = 3
        zl(4) = 5
        zl(5) = 6
        zl(6) = -1
        zl(7) = 7
        zl(8) = 8

        k(0) = 0
        k(1) = 0
        k(2) = 0
        k(3) = 1
        k(4) = 1
        k(5) = 1
        k(6) = 3
        k(7) = 4
        k(8) = 2
        Chk_Ple(0) = "左"
        Chk_Ple(1) = "右"

        '------------------
        ' 行数設定 
        '------------------
        Grid.RowCount = Syk.np(2)

        '-----------------------------------------
        ' コントロールの大きさ計算のための初期設定 
        '-----------------------------------------
        Gmax = 1
        ' Same width and row-cap sizing as the 受梁 table, except that unlike 連結部 every point gets a
        ' row, since RowCount is Syk.np(2).
        Width_sum = Grid.RowHeadersWidth
        dn = Grid.RowCount
        If (dn > 14) Then
            dn = 14
            Width_sum = Width_sum + 17
        End If

        '----------------
        '   列数設定 
        '----------------
        For i = 0 To Grid.Columns.Count - 1
            Grid.Columns(i).Width = 66
            Width_sum = Width_sum + Grid.Columns(i).Width
            Grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next i

        '-------------------------
        '   コントロールの設定
        '-------------------------
        For i = 0 To dn - 1
            ' Height is summed here from the first dn rows at 23 pixels, before the row loop. The
            ' loop sets the same 23 again, so a change of row height must be made in both places.
            Grid.Rows(i).Height = 23
            Gmax = Gmax + Grid.Rows(i).Height
        Next i

        '----------------
        '   行数設定 
        '----------------
        Yobi_code = 0
        For i = 0 To Syk.np(2) - 1
            ' Rows below Syk.np(0) are 連結部 points named by side plus a letter from (i + 3) Mod 6.
            ' Rows i = 0–2 are 連結部1 - 右A, 右B, 右C, and i = 3–8 are 連結部2 - 左C, 左B, 左A, 右A, 右B, 右C.
            ' Rows from np(0) onward are 支間部, numbered from 1.
            If (i < Syk.np(0)) Then
                m = Int((i + 3) / 6)                'i : 番号
                y = Int(((i + 3) Mod 6) / 3)        'y = 0 左列   y = 1 右列 
                Select Case (i + 3) Mod 6
                    Case 0
                        Yobi_code = "C"
                    Case 1
                        Yobi_code = "B"
                    Case 2
                        Yobi_code = "A"
                    Case 3
                        Yobi_code = "A"
                    Case 4
                        Yobi_code = "B"
                    Case 5
                        Yobi_code = "C"
                End Select
                Grid.Rows(i).HeaderCell.Value = "連結部" & m + 1 & " - " & Chk_Ple(y) & Yobi_code
            Else
                m = i - Syk.np(0)
                Grid.Rows(i).HeaderCell.Value = "支間部" & m + 1
            End If

            '------------------------------
            '   データの算出、表示 
            '------------------------------
            Grid.Rows(i).Height = 23

            ' A cell shows ─ only when both sw_Cal_Gk(1, …) and sw_Cal_Gk(2, …) for its column are
            ' 0. When either is on, both switch values and the row index are passed to
            ' Chk_Genk_Rslt_Skk.
            For j = 0 To Grid.Columns.Count - 1
                '------------------------------------------------
                '       データがない場合
                '------------------------------------------------
                If ((khn.sw_Cal_Gk(1, k(j)) = 0) And (khn.sw_Cal_Gk(2, k(j)) = 0)) Then
                    Grid.Rows(i).Cells(j).Value = "─"
                    Grid.Rows(i).Cells(j).Style.ForeColor = Color.Black
                    Grid.Rows(i).Cells(j).Style.BackColor = Color.White
                Else

                    '------------------------------------------------
                    '       検討結果の正否状態を調べる
                    '------------------------------------------------
                    If (zl(j) >= 0) Then
                        Genkai_flg = Syk.jbp(i).Chk_Genk_Rslt_Skk(zl(j), i, khn.sw_Cal_Gk(1, k(j)), khn.sw_Cal_Gk(2, k(j)))
                    Else
                        If (khn.Gi(1, 4) * khn.mdYd(g) / khn.Ylim(g) > 1) Then
                            Genkai_flg = 1
                        Else
                            Genkai_flg = 0
                        End If
                    End If

                    '------------------------------------------------
                    '       結果を表示
                    '------------------------------------------------
                    If (Genkai_flg = 0) Then
                        Grid.Rows(i).Cells(j).Value = "○"
                        Grid.Rows(i).Cells(j).Style.ForeColor = Color.White
                        Grid.Rows(i).Cells(j).Style.BackColor = Color.DeepSkyBlue
                    ElseIf (Genkai_flg > 0) Then
                        Grid.Rows(i).Cells(j).Value = "×"
                        Grid.Rows(i).Cells(j).Style.ForeColor = Color.White
                        Grid.Rows(i).Cells(j).Style.BackColor = Color.Tomato
                    Else
                        Grid.Rows(i).Cells(j).Value = "─"
                        Grid.Rows(i).Cells(j).Style.ForeColor = Color.Black
                        Grid.Rows(i).Cells(j).Style.BackColor = Color.White
                    End If
                End If
            Next j
        Next i

        '------------------
        '   Gridの高さ計算
        '------------------
        Grid.Width = CInt(Width_sum)
        Grid.Height = CInt(Gmax)
    End Sub

    '============================================================================
    '   横桁検討結果表データセット 
    '       I/O:   Grid        データグリッド名
    '============================================================================
    Private Sub Set_Grid_Rslt_Yk_Data(ByVal Grid As AEC_GRID)
        Dim i, j, k, m As Integer
        Dim Gmax, Width_sum As Single
        Dim cnt As Integer
        Dim hoko(1) As Integer
        Dim Genkai_flg As Integer
        Dim dn As Integer

        '---------------
        '   行数設定 
        '---------------
        Grid.RowCount = Ykk.np

        '-----------------------------------------
        ' コントロールの大きさ計算のための初期設定 
        '-----------------------------------------
        Gmax = 1
        Width_sum = Grid.RowHeadersWidth
        dn = Grid.RowCount
        If (dn > 14) Then
            dn = 14
            Width_sum = Width_sum + 17
        End If

        '-----------------------------
        '   検討項目の設定 
        '-----------------------------
        Grid.Columns(0).Width = 150
        ' Widths are set only for columns 0–2 (150, 75, 75), but the sum loop adds every column,
        ' so three columns give 161 + 300 = 461, plus 17 above 14 rows.
        Grid.Columns(1).Width = 75
        Grid.Columns(2).Width = 75
        For i = 0 To Grid.Columns.Count - 1
            Width_sum = Width_sum + Grid.Columns(i).Width
            Grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next i

        '-------------------------
        '   行数設定 
        '-------------------------
        For i = 0 To Grid.RowCount - 1
            ' Every row is a 支間部 numbered from 1; no row filtering is applied here.
            Grid.Rows(i).HeaderCell.Value = "支間部" & (i + 1).ToString
            Grid.Rows(i).Height = 23

            '-------------------------
            ' 検討項目の列設定
            ' cnt = 0  1  2
            '-------------------------
            For cnt = 0 To 2
                ' Genkai_flg accumulates several Chk_Genk_Rslt results, and the cell shows ○ only
                ' when the total is 0.
                Genkai_flg = 0

                Select Case cnt
                    Case 0              'せん断
                        ' Column 0 sums Chk_Genk_Rslt(0, 0, k, 0) over both Yk(j) and both k,
                        ' which is 4 calls. Four more calls with second argument 1 are added when
                        ' khn.YkkTnb is nonzero.
                        For j = 0 To 1
                            For k = 0 To 1
                                Genkai_flg = Genkai_flg + Ykk.skn(i).Yk(j).Chk_Genk_Rslt(cnt, 0, k, 0)
                                If (khn.YkkTnb <> 0) Then
                                    Genkai_flg = Genkai_flg + Ykk.skn(i).Yk(j).Chk_Genk_Rslt(cnt, 1, k, 0)
                                End If
                            Next k
                        Next j

                    Case Else
                        ' For column 1 the hoko table is {0, 0}, but the j loop runs only j = 0.
                        ' For column 2 it is {1, 2} and j runs 0 and 1, so the last argument takes
                        ' both values. The first argument is fixed at 1 for both columns, not cnt.
                        If (cnt = 1) Then
                            hoko(0) = 0
                            hoko(1) = 0
                        Else
                            hoko(0) = 1
                            hoko(1) = 2
                        End If

                        ' Here k picks Yk and m is the third argument, the reverse of column 0's
                        ' loop roles. Column 1 makes 4 calls (8 with YkkTnb), and column 2 makes 8
                        ' (16).
                        For j = 0 To cnt - 1
                            For k = 0 To 1
                                For m = 0 To 1
                                    Genkai_flg = Genkai_flg + Ykk.skn(i).Yk(k).Chk_Genk_Rslt(1, 0, m, hoko(j))
                                    If (khn.YkkTnb <> 0) Then
                                        Genkai_flg = Genkai_flg + Ykk.skn(i).Yk(k).Chk_Genk_Rslt(1, 1, m, hoko(j))
                                    End If
                                Next m
                            Next k
                        Next j
                End Select

                '----------------------------
                ' データの表示設定
                '   OK
                '   NG
                '----------------------------
                If (Genkai_flg = 0) Then
                    ' Any nonzero total, from any of the summed calls, shows ×.
                    Grid.Rows(i).Cells(cnt).Value = "○"
                    Grid.Rows(i).Cells(cnt).Style.ForeColor = Color.White
                    Grid.Rows(i).Cells(cnt).Style.BackColor = Color.DeepSkyBlue
                Else
                    Grid.Rows(i).Cells(cnt).Value = "×"
                    Grid.Rows(i).Cells(cnt).Style.ForeColor = Color.White
                    Grid.Rows(i).Cells(cnt).Style.BackColor = Color.Tomato
                End If
            Next cnt
        Next i


        '------------------------------------
        '   Gridの高さ計算 
        '------------------------------------
        For i = 0 To dn - 1
            Gmax = Gmax + Grid.Rows(i).Height
        Next i
        Grid.Width = CInt(Width_sum)
        Grid.Height = CInt(Gmax)
    End Sub

    '============================================================================
    '   グリッド全体リストの設定
    '       I/O:    Grid        データグリッド名
    '============================================================================
    Private Sub Set_Grid_RTAllList(ByVal Grid As AEC_GRID)
        '****************
        '   グリッド 
        '****************
        Grid.BorderStyle = BorderStyle.None             ' 枠線 

        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Both headers are hidden, so the one-row grid shows only the ○/× cells. The data routine
        ' later writes columns 0–3, matching the 4 passed below.
        Grid.RowHeadersVisible = False
        Grid.ColumnHeadersVisible = False

        Grid.Set_GridofRowCount_TxtAll(4)

    End Sub

    '============================================================================
    '   グリッド全体リストの大きさ設定
    '       I/O:    Grid  : グリッド名
    '============================================================================
    Private Sub Set_Grid_RTAllList_Length(ByVal Grid As AEC_GRID)
        Dim bf_Gmax As Single
        Dim bf_Width_sum As Single
        Dim i As Integer

        ' Sizes start at 1 pixel, the same allowance the detail grids start their height from.
        bf_Gmax = 1
        bf_Width_sum = 1

        '-------------------------
        '   ｸﾞﾘｯﾄﾞ全体
        '-------------------------
        '   列 
        For i = 0 To Grid.ColumnCount - 1
            ' All columns start hidden at 160 pixels. The loop below shows the ones whose group is
            ' loaded, using the same test as Set_Frm_Data.
            Grid.Columns(i).Visible = False         '非表示初期設定 
            Grid.Columns(i).Width = 160             '幅設定 
        Next i

        For i = 0 To 1
            If (khn.S_Hoko(i) <> 0) Then
                If (khn.psw(i) = 0) Then
                    ' Column n corresponds to Grid_RTList(n): 0 for 受梁, and 1–3 for 連結部, 主桁 and
                    ' 横桁.
                    Grid.Columns(0).Visible = True
                Else
                    Grid.Columns(1).Visible = True
                    Grid.Columns(2).Visible = True
                    Grid.Columns(3).Visible = True
                End If
            End If
        Next

        '-------------------------
        '   行数設定
        '-------------------------
        Grid.RowCount = 1

        '-----------------------------------------
        ' コントロールの大きさ計算のための初期設定 
        '-----------------------------------------
        '   列 
        For i = 0 To Grid.ColumnCount - 1
            ' Only visible columns count toward the width: column 0 alone gives 1 + 160 = 161,
            ' columns 1–3 give 481, and all four give 641. The height is 1 + 23 = 24.
            If (Grid.Columns(i).Visible) Then
                bf_Width_sum = bf_Width_sum + Grid.Columns(i).Width
            End If
        Next i
        '   行 
        Grid.Rows(0).Height = 23
        bf_Gmax = bf_Gmax + Grid.Rows(0).Height

        Grid.Width = CInt(bf_Width_sum)
        Grid.Height = CInt(bf_Gmax)
    End Sub

    '============================================================================
    '   グリッド全体リスト表データセット 
    '       I/O:   Grid        データグリッド名
    '============================================================================
    Private Sub Set_Grid_RTAllList_Data(ByVal Grid As AEC_GRID)
        Dim j, i As Integer
        '----------------------------
        '   列 
        '----------------------------
        For i = 0 To 3

            ' Sorting is turned off for columns 0–3 whether they are visible or not; hidden
            ' columns are left blank.
            Grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            If (Grid.Columns(i).Visible) Then
                ' A column shows ○ only when the matching detail grid holds no × cell. ─ cells are
                ' not counted, so a grid whose checks are all switched off still shows ○.
                If (CInt(Count_Grid_RTList_OUT(Grid_RTList(i))) = 0) Then
                    Grid.Rows(0).Cells(i).Value = "○"
                    Grid.Rows(0).Cells(i).Style.ForeColor = Color.White
                    Grid.Rows(0).Cells(i).Style.BackColor = Color.DeepSkyBlue
                Else
                    Grid.Rows(0).Cells(i).Value = "×"
                    Grid.Rows(0).Cells(i).Style.ForeColor = Color.White
                    Grid.Rows(0).Cells(i).Style.BackColor = Color.Tomato
                End If
            End If
        Next i

        '----------------------------------------------
        ' セル毎に 
        '   　	非編集
        '   　	中央揃え
        '----------------------------------------------
        For i = 0 To Grid.Rows.Count - 1
            For j = 0 To Grid.Columns.Count - 1

                Grid.Rows(i).Cells(j).ReadOnly = True
                Grid.Rows(i).Cells(j).Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter

            Next j
        Next i

        ' Setting the current cell to a hidden cell throws, which happens here when column 0 is
        ' not shown. The empty Catch leaves the selection unchanged.
        Try
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception
        End Try
    End Sub

    '============================================================================
    ' グリッド全体リスト表データセット 
    '============================================================================
    Public Sub Grid_RTAllList_Data()
        ' Public wrapper that recounts the summary after detail grids are re-filled through
        ' Set_Grid_Rslt_Gk_Data.
        Set_Grid_RTAllList_Data(Me.GridofRTAllList)
    End Sub

    '============================================================================
    '   グリッド検討結果で×の数をカウントする
    '       I/O:    Grid : グリッド名
    '============================================================================
    Private Function Count_Grid_RTList_OUT(ByVal Grid As AEC_GRID)
        ' Scans every row and column and counts cells whose value equals ×. With Option Strict Off
        ' the comparison on the Object Value is late-bound, and a Nothing value compares unequal.
        ' The function has no declared return type, so the caller converts the result with CInt.
        Dim i, j, ng_cnt As Integer

        ng_cnt = 0
        For i = 0 To Grid.Rows.Count - 1
            For j = 0 To Grid.Columns.Count - 1
                If (Grid.Rows(i).Cells(j).Value = "×") Then
                    ng_cnt = ng_cnt + 1
                End If
            Next j
        Next i
        Return ng_cnt
    End Function
    '------------------------------------------------------------------------------- 
    ' 検討結果一覧  ダブルクリックした行の詳細結果を表示する 
    '------------------------------------------------------------------------------- 
    Private Sub GridofRTList000_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofRTList000.CellDoubleClick _
                                                                                                                        , GridofRTList001.CellDoubleClick _
                                                                                                                        , GridofRTList002.CellDoubleClick _
                                                                                                                        , GridofRTList003.CellDoubleClick

        Dim MyGrid As AEC_GRID
        MyGrid = CType(sender, AEC_GRID)
        ' Mid takes the 15th character of the control name, the last digit of GridofRTList000–003,
        ' so ConnectNo is 0–3 and matches the grid's Grid_RTList index. Renaming the grids breaks
        ' this.
        Dim ConnectNo As Integer = Val(Mid(MyGrid.Name, 15, 1))    'Mid = ("GridofRTList000" , 15 , 1 ) 
        ' The row comes from CurrentCell, not e.RowIndex, and only rows of 0 or more are passed
        ' on. For the 連結部 grid this is the filtered grid row, not the Syk.jbp index.
        Dim GyoNo As Integer = MyGrid.CurrentCell.RowIndex
        If (GyoNo >= 0) Then
            frmRslt.Set_Tab_And_Cmb_Dsp(ConnectNo, GyoNo)
        End If
    End Sub

End Class

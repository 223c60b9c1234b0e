' Sets up the calculation-condition controls of the form: designer controls are gathered into
' arrays so other code can reach them by index, and the AEC_GRID grids for load case names and
' pile driving parameters are laid out. Set_Control_Cal drives the setup and calls the grid layout
' routines, which fix the row and column order. The paired Set_..._Data and Get_..._Data routines
' rely on that order to move values between the grids and the shared data in Blgdata.Cal.CaseName
' and Pile(KuHNum(4)).KRow(...).Seko. The four-argument Set_Grid_KuiSeko then hides every row of a
' pile grid and shows only the rows that match a selection.
Imports System.Math
Imports TALLALOR.Include_Pile

Partial Public Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The body is empty, so nothing in this file runs when the form loads.
    ''' </summary>
    Private Sub FrmM_CalJkn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Builds the control arrays and grid layouts. Flg is reused as the array cursor and as the
    ''' loop counter throughout.
    ''' </summary>
    Public Sub Set_Control_Cal()
        Dim Flg As Integer
        '========================================================================================================================================
        '計算条件
        '事前設定
        '========================================================================================================================================
        ReDim Cmb_gm08(1)                          '設定条件 
        ' Two setting combos go into Cmb_gm08; the loop below gives each the same Set_Cmb_TKK(…,
        ' 1, 2) setup.
        Cmb_gm08(0) = Cmb_gm0810
        Cmb_gm08(1) = Cmb_gm0811
        ReDim Cmb_gm80(0)                          '計算条件
        Cmb_gm80(0) = Cmb_gm0800
        For Flg = 0 To 1                'Cmb_gm08を使用
            Call Set_Cmb_TKK(Cmb_gm08(Flg), 1, 2)
        Next

        ' The array has 20 slots (0 to 19), and the sequence below fills them with Opt_gm0857
        ' through Opt_gm0876, one per slot in that order. Inserting a control means growing the
        ' ReDim and keeping the order, because positions are the index other code uses.
        ReDim Opt_gm08s(19)    '構造形状
        Flg = 0                 '構造形状 

        Opt_gm08s(Flg) = Opt_gm0857
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0858
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0859
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0860
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0861
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0862
        '控え工
        Flg += 1
        ' Index 6 holds Opt_gm0863, the only button under this heading; the pile-shape buttons
        ' start at index 7.
        Opt_gm08s(Flg) = Opt_gm0863
        '控え杭形状
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0864
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0865
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0866
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0867
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0868
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0869
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0870
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0871
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0872
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0873
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0874
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0875
        Flg += 1
        Opt_gm08s(Flg) = Opt_gm0876
        ' This last increment leaves Flg at 20. The value is never read, because the loop further
        ' down reassigns Flg.
        Flg += 1

        '作用名称 GRID
        Call Set_Grid_CaseName(GridofCaseName)

        ' Chk_KC80 and Pnl_KC80 each hold one element, so the check-all loop below touches only
        ' Chk_gm0805.
        ReDim Chk_KC80(0)
        ReDim Pnl_KC80(0)
        Chk_KC80(0) = Chk_gm0805
        Pnl_KC80(0) = Pnl_gm0800

        ReDim Chk_gm08(2)
        Chk_gm08(0) = Chk_gm0800
        Chk_gm08(1) = Chk_gm0801
        Chk_gm08(2) = Chk_gm0802

        '杭諸元 グリッドの設定
        Call Set_Grid_KuiSeko(GridofKuiSeko)
        '杭体検討 GRID
        Call Set_Grid_TKK(GridofTKK)

        ' Works off the array length, so every check box added to Chk_KC80 starts checked.
        For Flg = 0 To Chk_KC80.Length - 1
            Chk_KC80(Flg).Checked = True
        Next

        'ﾋﾞｵｰページ番号
        Cmb_HH = Cmb_gm0800
    End Sub
    ''' <summary>
    ''' Lays out the load-name grid with 5 fixed rows and sizes the control to fit its cells
    ''' exactly. Widths and Height start from the header sizes and add the cell area afterwards.
    ''' </summary>
    Private Sub Set_Grid_CaseName(ByVal Grid As AEC_GRID)
        Dim Flg_Col, Flg_Row As Integer
        Dim Widths As Single
        Dim Height As Single
        Dim Mes_T1 As String = "梁に作用する各荷重の名称を入力します"
        'グリッドの設定-------------------------------------------------------
        '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
        'グリットの条件を設定
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeight = 24
        Grid.RowHeadersWidth = 115

        '罫線の設定
        Grid.BorderStyle = BorderStyle.None
        ' Starting from the header sizes, the final size is 115 + 150 × column count wide and 24 +
        ' 21 × 5 = 129 high. With the two named columns that is 415 × 129.
        Widths = Grid.RowHeadersWidth + 0
        Height = Grid.ColumnHeadersHeight + 0

        '選択方法
        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect

        '移動禁止範囲設定
        Grid.Set_GridofRowCount_TxtAll(2)

        '行数
        Grid.RowCount = 5
        '移動方法
        Grid.StandardTab = True



        '行の高さを設定する
        For Flg_Row = 0 To Grid.RowCount - 1
            Grid.Rows(Flg_Row).Height = 21
        Next

        'リストの設定
        With Grid
            'ユーザーに行追加、削除を許可しない
            .AllowUserToDeleteRows = False
            '列の幅
            'datagridviewのタブ指定移動が行われる必要がある場合には指定
            '直線状の移動になってしまうため
            For Flg_Col = 0 To Grid.Columns.Count - 1
                Grid.Columns(Flg_Col).Width = 150
                ' Help text is attached only to row 0 of each column.
                Grid.AEC_HelpMsgTxt(Flg_Col, 0) = Mes_T1
                Grid.Columns(Flg_Col).DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
            Next Flg_Col
        End With
        '----------------------------------------------------------------------------
        'グリッド　ヘルプメッセージ設定
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True
        '----------------------------------------------------------------------------
        Widths = Widths + (Grid.Columns(0).Width * Grid.Columns.Count)
        Height = Height + (Grid.Rows(0).Height * Grid.RowCount)
        Grid.Width = CInt(Widths)
        Grid.Height = CInt(Height)
        '行名称
        Grid.Rows(0).HeaderCell.Value = ("  接岸力    ")
        Grid.Rows(1).HeaderCell.Value = ("  牽引力    ")
        Grid.Rows(2).HeaderCell.Value = ("  風荷重    ")
        Grid.Rows(3).HeaderCell.Value = ("  車両荷重  ")
        Grid.Rows(4).HeaderCell.Value = ("クレーン荷重")
        '列名称
        Grid.Columns(0).HeaderText = "受梁"
        Grid.Columns(1).HeaderText = "主桁"

        ' Selects cell (0,0) to set the current cell and then clears the highlight, so the grid
        ' opens with nothing shown as selected. Any exception, such as having no current row, is
        ' ignored.
        Try
            Grid.CurrentCell = Grid.Item(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' CaseName is indexed column first, then row. The grid's rows and columns map directly onto
    ''' its two dimensions.
    ''' </summary>
    Private Sub Set_Grid_CaseName_Data(ByVal Grid As AEC_GRID)
        Dim Flg_Col As Integer
        Dim Flg_Row As Integer

        For Flg_Col = 0 To Grid.Columns.Count - 1
            For Flg_Row = 0 To Grid.Rows.Count - 1
                Grid.Rows(Flg_Row).Cells(Flg_Col).Value = Blgdata.Cal.CaseName(Flg_Col, Flg_Row)
            Next Flg_Row
        Next Flg_Col
    End Sub
    Private Sub Get_Grid_CaseName_Data(ByVal Grid As AEC_GRID)
        Dim Flg_Col As Integer
        Dim Flg_Row As Integer

        For Flg_Col = 0 To Grid.Columns.Count - 1
            For Flg_Row = 0 To Grid.Rows.Count - 1
                ' Trim turns an empty cell into an empty string, so blank names are stored as ""
                ' and not as Nothing.
                Blgdata.Cal.CaseName(Flg_Col, Flg_Row) = Trim(Grid.Rows(Flg_Row).Cells(Flg_Col).Value)
            Next Flg_Row
        Next Flg_Col
    End Sub

    ''' <summary>
    ''' Lays out the pile driving grid: 11 labelled rows, columns headed "1列目", "2列目" and so on, and
    ''' a display format per cell. The row order here must match the order used by
    ''' Set_Grid_KuiSeko_Data and Get_Grid_KuiSeko_Data.
    ''' </summary>
    Private Sub Set_Grid_KuiSeko(ByVal Grid As AEC_GRID)
        Dim Flg_Col, Flg_Row As Integer
        Dim Widths As Single
        Dim Height As Single
        Dim Mes_T1 As String = "打設条件に関する諸元を入力します"
        '
        'グリッドの設定-------------------------------------------------------
        '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－

        'グリットの条件を設定
        Grid.BorderStyle = BorderStyle.None
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.ColumnHeadersHeight = 24
        Grid.RowHeadersWidth = 320

        '選択方法
        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect

        '移動禁止範囲設定
        Grid.Set_GridofRowCount_TxtAll(20)

        '-------------------------------------
        '列見出し
        For Flg_Col = 0 To Grid.Columns.Count - 1
            ' Column headers are 1-based, so column 0 shows "1列目".
            Grid.Columns(Flg_Col).HeaderText = CStr(Flg_Col + 1) & "列目"
            Grid.Columns(Flg_Col).DefaultCellStyle.Font = moFnt
        Next


        '行数
        Grid.RowCount = 11
        '行名称
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        '行名称
        Flg_Row = 0
        Grid.Rows(Flg_Row).HeaderCell.Value = ("                 杭先端位置でのN値：N1")
        Flg_Row += 1
        Grid.Rows(Flg_Row).HeaderCell.Value = ("杭先端から4×杭径の範囲内の平均N値：N2")
        Flg_Row += 1
        Grid.Rows(Flg_Row).HeaderCell.Value = ("                        杭の閉塞率：α")
        Flg_Row += 1
        Grid.Rows(Flg_Row).HeaderCell.Value = ("支持層への換算根入れ／杭径：a")
        Flg_Row += 1
        Grid.Rows(Flg_Row).HeaderCell.Value = ("           先端地盤平均N値：N")
        Flg_Row += 1
        Grid.Rows(Flg_Row).HeaderCell.Value = ("先端地盤平均N値：N")
        Flg_Row += 1
        Grid.Rows(Flg_Row).HeaderCell.Value = ("先端地盤平均N値：N")
        Flg_Row += 1
        Grid.Rows(Flg_Row).HeaderCell.Value = ("一軸圧縮強度：qu")
        Flg_Row += 1
        Grid.Rows(Flg_Row).HeaderCell.Value = ("開端杭の閉塞効力：ηu")
        Flg_Row += 1
        Grid.Rows(Flg_Row).HeaderCell.Value = (" 先端地盤抵抗N値：N  ")
        Flg_Row += 1
        Grid.Rows(Flg_Row).HeaderCell.Value = (" 先端地盤平均N値：N  ")
        Flg_Row += 1

        '入力制限（数値 整数部3桁 小数部1桁）
        '上杭諸元

        For Flg_Col = 0 To Grid.Columns.Count - 1
            Flg_Row = 0
            Grid.Set_KetaMoji(Flg_Col, Flg_Row, "#0.0", True)      '先端地盤抵抗N値：N1）
            Flg_Row += 1
            Grid.Set_KetaMoji(Flg_Col, Flg_Row, "#0.0", True)      '先端地盤抵抗N値：N2
            Flg_Row += 1
            Grid.Set_KetaMoji(Flg_Col, Flg_Row, "0.00", True)      '杭の閉塞率：α
            Flg_Row += 1
            Grid.Set_KetaMoji(Flg_Col, Flg_Row, "#0.00", True)   ' '支持層への換算根入れ／杭径：a
            Flg_Row += 1
            Grid.Set_KetaMoji(Flg_Col, Flg_Row, "##0.0", True)     'N   
            Flg_Row += 1
            Grid.Set_KetaMoji(Flg_Col, Flg_Row, "##0.0", True)      'Ns   
            Flg_Row += 1
            Grid.Set_KetaMoji(Flg_Col, Flg_Row, "##0.0", True)   '上部杭　深さlk0    
            Flg_Row += 1
            Grid.Set_KetaMoji(Flg_Col, Flg_Row, "#0.00", True)   '上部杭　杭径D0  
            Flg_Row += 1
            Grid.Set_KetaMoji(Flg_Col, Flg_Row, "#0.00", True)   ' '一軸圧縮強度：qu 
            Flg_Row += 1
            Grid.Set_KetaMoji(Flg_Col, Flg_Row, "##0.0", True)    ' '開端杭の閉塞効力：ηu
            Flg_Row += 1
            Grid.Set_KetaMoji(Flg_Col, Flg_Row, "##0.0", True)    'N   
            Flg_Row += 1
            'ヘルプを表示
            Grid.AEC_HelpMsgTxt(Flg_Col, 0) = Mes_T1
        Next

        'グリッド　ヘルプメッセージ設定
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True

    End Sub

    ''' <summary>
    ''' Hides all rows, then shows only those chosen by Index and p, and resizes the grid to
    ''' RowTextCount rows. Index 0 or 3 shows rows 0–2, with rows 0 and 1 controlled by sw. Index 1
    ''' with p = 0, 1, 2 or 5 shows rows 3–4, 5, 6 or 7. Index 2 shows rows 8–9, and Index 4 shows
    ''' row 10.
    ''' </summary>
    Private Sub Set_Grid_KuiSeko(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal p As Integer, ByVal sw As Boolean)
        Dim RowTextCount As Integer
        Dim Flg_Row As Integer
        Dim Widths As Single
        Dim Height As Single
        '
        'グリッドの設定-------------------------------------------------------
        '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
        Grid.BorderStyle = BorderStyle.None

        '================================================================================
        '打設条件の増加
        '‘「詳細を表示 」にチェックの場合にグリッド項目を再表示 
        '================================================================================

        'グリッドの設置

        Widths = Grid.RowHeadersWidth
        ' Captured before any changes, so the size is built on the current header dimensions. With
        ' the 24 and 320 set by the other overload, Index 2 gives 24 + 21 × 2 + 18 = 84 high and
        ' 320 + 75 × 8 = 920 wide.
        Height = Grid.ColumnHeadersHeight
        '
        Select Case Index

            Case 0, 3 '「Index=0 and Index=3」の時、 【上杭】
                RowTextCount = 3
            Case 1       '「Index=1」の時

                Select Case p

                    Case 0   '「p=0」の時
                        RowTextCount = 2
                    Case 3, 4  '「p=3 or p=4」の時
                        ' For p = 3 or 4 the routine returns before anything changes, so rows,
                        ' widths and size stay as they were.
                        Exit Sub

                    Case 1, 2, 5   '「p=1 or p=2 or p=5」の時
                        RowTextCount = 1
                End Select
            Case 4
                '控え根継ぎ　
                RowTextCount = 1
            Case 2
                RowTextCount = 2
        End Select

        '-------------------------------------
        '列見出し
        For Flg_Row = 0 To Grid.Columns.Count - 1
            ' Flg_Row is used here as a column counter; each column gets a width of 75.
            Grid.Columns(Flg_Row).Width = 75
        Next

        '行数
        For Flg_Row = 0 To Grid.RowCount - 1
            '行の高さを設定する
            Grid.Rows(Flg_Row).Height = 21
            Grid.Rows(Flg_Row).Visible = False       '行を不表示
        Next

        '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
        'グリットの条件を設定
        '罫線の設定
        Widths = Widths + (Grid.Columns(0).Width * 8)
        ' RowTextCount is 3 for Index 0 or 3 even when sw hides rows 0 and 1, so the height still
        ' fits three rows. An Index or p value not listed leaves the count at 0, which gives a
        ' header-only height plus 18.
        Height = Height + (Grid.Rows(0).Height * RowTextCount + 18)
        ' Appends an ideographic space (U+3000) to the corner header text.
        Grid.TopLeftHeaderCell.Value = ("法線直角方向" + ChrW(&H3000))
        Select Case Index

            Case 0, 3 '「Index=0 and Index=3」の時、 【上杭】
                Grid.Rows(0).Visible = sw
                Grid.Rows(1).Visible = sw
                Grid.Rows(2).Visible = True

            Case 1       '「Index=1」の時

                Select Case p

                    Case 0 '「p=0」の時
                        Grid.Rows(3).Visible = True
                        Grid.Rows(4).Visible = True

                    Case 1   '「p=1」の時
                        Grid.Rows(5).Visible = True

                    Case 2   '「p=2」の時
                        Grid.Rows(6).Visible = True

                    Case 5 '「p=5」の時
                        Grid.Rows(7).Visible = True

                End Select
            Case 2
                Grid.Rows(8).Visible = True
                Grid.Rows(9).Visible = True
            Case 4
                '控え根継ぎ
                Grid.Rows(10).Visible = True
        End Select
        Grid.Width = CInt(Widths)
        Grid.Height = CInt(Height)


        '行名称
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing


    End Sub

    'Set_Grid_KuiSeko_Data     Grid更新処理
    Public Sub Set_Grid_KuiSeko_Data(ByVal Grid As AEC_GRID)
        Dim Flg_Row As Integer
        Dim Flg_Col As Integer
        Dim Kui As Integer

        ' KRow is indexed from 1 while grid columns start at 0, so pile 3 appears in column 2.
        For Kui = 1 To Include.Blgdata.kihon.KuiCount(1)
            Flg_Row = 0
            Flg_Col = Kui - 1
            Grid.Columns(Kui - 1).Visible = True
            ' Pile(KuHNum(4)) selects which pile group is shown; the same selector is used when
            ' reading back.
            Grid.Rows(Flg_Row).Cells(Flg_Col).Value = Format(Pile(KuHNum(4)).KRow(Kui).Seko.P(0), "#0.0")
            Flg_Row += 1
            Grid.Rows(Flg_Row).Cells(Flg_Col).Value = Format(Pile(KuHNum(4)).KRow(Kui).Seko.P(1), "#0.0")
            Flg_Row += 1
            Grid.Rows(Flg_Row).Cells(Flg_Col).Value = Format(Pile(KuHNum(4)).KRow(Kui).Seko.P(2), "0.00")
            Flg_Row += 1
            Grid.Rows(Flg_Row).Cells(Flg_Col).Value = Format(Pile(KuHNum(4)).KRow(Kui).Seko.q(0), "#0.00")
            Flg_Row += 1
            Grid.Rows(Flg_Row).Cells(Flg_Col).Value = Format(Pile(KuHNum(4)).KRow(Kui).Seko.q(1), "##0.0")
            Flg_Row += 1
            Grid.Rows(Flg_Row).Cells(Flg_Col).Value = Format(Pile(KuHNum(4)).KRow(Kui).Seko.q(2), "##0.0")
            Flg_Row += 1
            Grid.Rows(Flg_Row).Cells(Flg_Col).Value = Format(Pile(KuHNum(4)).KRow(Kui).Seko.q(3), "##0.0")
            Flg_Row += 1

            Grid.Rows(Flg_Row).Cells(Flg_Col).Value = Format(Pile(KuHNum(4)).KRow(Kui).Seko.q(4), "#0.00")

            Flg_Row += 1

            Grid.Rows(Flg_Row).Cells(Flg_Col).Value = Format(Pile(KuHNum(4)).KRow(Kui).Seko.r(0), "#0.00")

            Flg_Row += 1

            Grid.Rows(Flg_Row).Cells(Flg_Col).Value = Format(Pile(KuHNum(4)).KRow(Kui).Seko.r(1), "##0.0")

            Flg_Row += 1

            Grid.Rows(Flg_Row).Cells(Flg_Col).Value = Format(Pile(KuHNum(4)).KRow(Kui).Seko.s(0), "#0.0")

            Flg_Row += 1

        Next
        '------------------------------------------------------

        '先に書いたデータを非表示にする処理
        For Kui = Include.Blgdata.kihon.KuiCount(1) To Grid.ColumnCount - 1
            Grid.Columns(Kui).Visible = False
        Next
        '------------------------------------------------------
    End Sub

    'Get_Grid_KuiSeko_Data            Grid更新 〜 データ取得
    Public Sub Get_Grid_KuiSeko_Data(ByVal Grid As AEC_GRID)
        Dim Flg_Row As Integer
        Dim Flg_Col As Integer
        Dim Kui As Integer
        ' Commits any cell still being edited so its typed text is in Value before it is read.
        Grid.EndEdit()
        ' Reads only the columns for piles 1 to KuiCount(1), so values left in hidden columns are
        ' ignored.
        For Kui = 1 To Include.Blgdata.kihon.KuiCount(1)
            Flg_Row = 0
            Flg_Col = Kui - 1
            ' Val reads the leading number in the cell text and yields 0 for a blank or
            ' non-numeric cell, so empty input is stored as 0.
            Pile(KuHNum(4)).KRow(Kui).Seko.P(0) = Val(Grid.Rows(Flg_Row).Cells(Flg_Col).Value)
            Flg_Row += 1
            Pile(KuHNum(4)).KRow(Kui).Seko.P(1) = Val(Grid.Rows(Flg_Row).Cells(Flg_Col).Value)
            Flg_Row += 1
            Pile(KuHNum(4)).KRow(Kui).Seko.P(2) = Val(Grid.Rows(Flg_Row).Cells(Flg_Col).Value)
            Flg_Row += 1
            Pile(KuHNum(4)).KRow(Kui).Seko.q(0) = Val(Grid.Rows(Flg_Row).Cells(Flg_Col).Value)
            Flg_Row += 1
            Pile(KuHNum(4)).KRow(Kui).Seko.q(1) = Val(Grid.Rows(Flg_Row).Cells(Flg_Col).Value)
            Flg_Row += 1
            Pile(KuHNum(4)).KRow(Kui).Seko.q(2) = Val(Grid.Rows(Flg_Row).Cells(Flg_Col).Value)
            Flg_Row += 1
            Pile(KuHNum(4)).KRow(Kui).Seko.q(3) = Val(Grid.Rows(Flg_Row).Cells(Flg_Col).Value)
            Flg_Row += 1
            Pile(KuHNum(4)).KRow(Kui).Seko.q(4) = Val(Grid.Rows(Flg_Row).Cells(Flg_Col).Value)
            Flg_Row += 1
            Pile(KuHNum(4)).KRow(Kui).Seko.r(0) = Val(Grid.Rows(Flg_Row).Cells(Flg_Col).Value)
            Flg_Row += 1
            Pile(KuHNum(4)).KRow(Kui).Seko.r(1) = Val(Grid.Rows(Flg_Row).Cells(Flg_Col).Value)
            Flg_Row += 1
            Pile(KuHNum(4)).KRow(Kui).Seko.s(0) = Val(Grid.Rows(Flg_Row).Cells(Flg_Col).Value)
        Next
    End Sub


End Class

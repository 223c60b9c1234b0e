' Builds and fills the small result grids on the results form, one grid per verification check
' (Index 0 to 8), for one load number n and one side p. Set_Grid_Gk_Uk runs first to shape a grid
' for an index: its columns, headers, row labels, pixel size and blank read-only cells.
' Set_Grid_Gk_Uk_Data then either greys the whole grid when that check's switch in
' FILE_IO_RT.khn.sw_Cal_Gk is 0, or dispatches on the same index to one fill routine. Each fill
' routine reads computed values from FILE_IO_Uke.Uke.jbp(n) and writes them into fixed row
' positions, mostly to three decimals. It then colours the ratio cell from Chk_Genk_Rslt: zero
' gives OK_Color, positive gives NG_Color, and negative gives a plain background. Row order in the
' layout method and in the fill routines must be changed together.
Option Strict Off
Option Explicit On

Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index selects the layout and must match the Index later passed to Set_Grid_Gk_Uk_Data. The
    ''' grid's final size is computed from its columns and rows, so RowCount and column widths must
    ''' be set before the sizing loops further down.
    ''' </summary>
    Private Sub Set_Grid_Gk_Uk(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Header height is fixed at 23 and resizing is disabled, so h_head can use
        ' ColumnHeadersHeight as a known value when the total height is computed.
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeight = 23

        Dim i As Integer
        Dim h_all As Single
        Dim h_head As Single

        ' Decides the column layout and the starting height h_head. When column headers are
        ' hidden, h_head starts at 1 pixel for the border; when they are shown, it starts at the
        ' header height.
        Select Case Index
            Case 5, 6
                '--- １列 ---
                Grid.Set_GridofRowCount_TxtAll(1)
                Grid.ColumnHeadersVisible = False
                h_head = 1
            Case Else
                '--- ２列 ---
                Grid.Set_GridofRowCount_TxtAll(2)
                Grid.Columns(0).HeaderText = "上側"
                Grid.Columns(1).HeaderText = "下側"
                h_head = Grid.ColumnHeadersHeight
                ' Index 2 keeps the two labelled columns but hides the header row, so its height
                ' starts at 1 like the one-column grids.
                If Index = 2 Then
                    Grid.ColumnHeadersVisible = False
                    h_head = 1
                End If
        End Select

        ' Sets RowCount and the row labels for each check. These row positions are the ones the
        ' matching fill routine writes to; for example, Index 1 puts γi・Vd/Vyd in row 4, and that
        ' is the row Set_Grid_Gk_Uk_Data_eg_s1 colours.
        Select Case Index
            Case 0  '--- 曲げ の検討 ---
                Grid.RowCount = 3
                ' 行ヘッダーと左上セル(0, 0)の設定
                Grid.TopLeftHeaderCell.Value = "曲げの検討"
                Grid.Rows(0).HeaderCell.Value = "設計用値 Md (kN・m)"
                Grid.Rows(1).HeaderCell.Value = "曲げ耐力 Mu (kN・m)"
                Grid.Rows(2).HeaderCell.Value = "γi・Md/Mu"
                Grid.RowHeadersWidth = 130

            Case 1  '--- せん断の検討 ---
                Grid.RowCount = 5
                Grid.TopLeftHeaderCell.Value = "せん断の検討"                       ' 行ヘッダーと左上セル(0, 0)の設定
                Grid.Rows(0).HeaderCell.Value = "設計用値 Vd (kN)"
                Grid.Rows(1).HeaderCell.Value = "Vcd (kN)"
                Grid.Rows(2).HeaderCell.Value = "Vsd (kN)"
                Grid.Rows(3).HeaderCell.Value = "Vyd (kN)"
                Grid.Rows(4).HeaderCell.Value = "γi・Vd/Vyd"
                Grid.RowHeadersWidth = 125

            ' Index 2 sets no top-left header text, unlike the other indexes.
            Case 2  '--- せん断の検討(Vwcd) ---
                Grid.RowCount = 2
                Grid.Rows(0).HeaderCell.Value = "Vwcd (kN)"
                Grid.Rows(1).HeaderCell.Value = "γi・Vd/Vwcd"
                Grid.RowHeadersWidth = 125

            Case 3  '--- 曲げひび割れ幅の検討 ---
                Grid.RowCount = 4
                Grid.TopLeftHeaderCell.Value = "曲げひび割れの検討"                 ' 行ヘッダーと左上セル(0, 0)の設定
                Grid.Rows(0).HeaderCell.Value = "設計用値 Md (kN・m)"
                Grid.Rows(1).HeaderCell.Value = "増加応力度"
                Grid.Rows(2).HeaderCell.Value = "許容ひび割れ幅"
                Grid.Rows(3).HeaderCell.Value = "ひび割れ幅 W"
                Grid.RowHeadersWidth = 130

            Case 4  '--- せん断ひび割れ幅の検討 ---
                Grid.RowCount = 4
                Grid.TopLeftHeaderCell.Value = "せん断の検討"
                Grid.Rows(0).HeaderCell.Value = "設計用値 Vd (kN)"
                Grid.Rows(1).HeaderCell.Value = "Vcd×0.7"
                Grid.Rows(2).HeaderCell.Value = "σwd"
                Grid.Rows(3).HeaderCell.Value = "σwdの制限値"
                Grid.RowHeadersWidth = 120

            Case 5  '--- 中性化の検討 ---
                Grid.RowCount = 3
                Grid.TopLeftHeaderCell.Value = "中性化"                            ' 行ヘッダーと左上セル(0, 0)の設定
                Grid.Rows(0).HeaderCell.Value = "yd"
                Grid.Rows(1).HeaderCell.Value = "ylim"
                Grid.Rows(2).HeaderCell.Value = "yd/ylim"
                Grid.RowHeadersWidth = 110

            Case 6  '--- 塩化物イオン濃度の検討 ---
                Grid.RowCount = 3
                Grid.TopLeftHeaderCell.Value = "塩化物イオン濃度"                   ' 行ヘッダーと左上セル(0, 0)の設定
                Grid.Rows(0).HeaderCell.Value = "Cd"
                Grid.Rows(1).HeaderCell.Value = "Clim"
                Grid.Rows(2).HeaderCell.Value = "γi･Cd/Clim"
                Grid.RowHeadersWidth = 110

            Case 7   '--- 疲労強度(曲げ) の検討 ---
                Grid.RowCount = 4
                Grid.TopLeftHeaderCell.Value = "曲げの検討"                       ' 行ヘッダーと左上セル(0, 0)の設定
                Grid.Rows(0).HeaderCell.Value = "設計疲労強度 fsrd"
                Grid.Rows(1).HeaderCell.Value = "γi･σrd/(fsrd/γb)"
                Grid.Rows(2).HeaderCell.Value = "設計疲労強度 fcrd"
                Grid.Rows(3).HeaderCell.Value = "γi･σrd/(fcrd/γb)"
                Grid.RowHeadersWidth = 130

            Case 8  '--- 疲労強度(せん断) の検討 ---
                Grid.RowCount = 4
                Grid.TopLeftHeaderCell.Value = "せん断の検討"                       ' 行ヘッダーと左上セル(0, 0)の設定
                Grid.Rows(0).HeaderCell.Value = "設計せん断耐力 Vrcd"
                Grid.Rows(1).HeaderCell.Value = "γi･Vrd/(Vrcd/γb)"
                Grid.Rows(2).HeaderCell.Value = "設計疲労強度 f'srd"
                Grid.Rows(3).HeaderCell.Value = "γi･σwrd/(f'srd/γb)"
                Grid.RowHeadersWidth = 140

        End Select

        ' 外観設定
        Grid.BorderStyle = BorderStyle.None
        ' Row headers are hidden after their labels and widths are set, so the width computed
        ' below counts only the data columns.
        Grid.RowHeadersVisible = False

        For i = 0 To Grid.Columns.Count - 1
            Grid.Columns(i).DefaultCellStyle.Font = Include.moFnt               ' Set_TextBoxのDefaultCellStyleが無視されるようである
            ' Every column is set to 80 pixels, so the width formula below depends only on the
            ' column count.
            Grid.Columns(i).Width = 80
        Next i

        h_all = 1                                       ' 枠部の幅１（ピクセル）のため

        For i = 0 To Grid.Columns.Count - 1
            h_all = h_all + Grid.Columns(i).Width       ' 各列の幅を合計
        Next

        ' Each row is forced to 20 pixels, and only visible rows add to the height. For Index 0
        ' with headers shown: 23 + 3×20 = 83, and with two columns the width is 1 + 80 + 80 = 161.
        ' For Index 5: height 1 + 3×20 = 61, width 1 + 80 = 81.
        For i = 0 To Grid.Rows.Count - 1
            Grid.Rows(i).Height = 20
            If Grid.Rows(i).Visible Then
                h_head = h_head + Grid.Rows(i).Height       ' 各行の高さを合計
            End If
        Next

        ' 表の大きさは行の大きさより１ピクセル大きくする必要がある
        Grid.Width = h_all
        Grid.Height = h_head

        ' Every cell is centred, cleared to an empty string and made read-only. This ensures no
        ' value from an earlier fill remains and results cannot be edited in place.
        For i = 0 To Grid.Rows.Count - 1
            For j As Integer = 0 To Grid.Columns.Count - 1
                Grid.Rows(i).Cells(j).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                Grid.Rows(i).Cells(j).Value = ""
                Grid.Rows(i).Cells(j).ReadOnly = True
            Next j
        Next

        ' Moves the current cell to (0, 0) and then clears its selection, so no cell appears
        ' highlighted. Any exception here is ignored, so setup still completes for a grid that
        ' cannot take a current cell.
        Try
            Grid.CurrentCell = Grid.Item(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' n is the load number and p the side flag (0 upper, 1 lower) passed through to the fill
    ''' routines. iC maps each check index to a column of sw_Cal_Gk row 0: indexes 0 to 2 use column
    ''' 0, 3 and 4 use 1, 5 uses 3, 6 uses 4, and 7 and 8 use 2. For example, Index 4 tests
    ''' sw_Cal_Gk(0, 1).
    ''' </summary>
    Private Sub Set_Grid_Gk_Uk_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal n As Integer, ByVal p As Integer)
        Dim i As Integer
        Dim j As Integer
        '
        Dim iC(8) As Integer

        'Y 列の決定
        iC(0) = 0   '(1)⇒0
        iC(1) = 0
        iC(2) = 0
        iC(3) = 1
        iC(4) = 1
        iC(5) = 3   '(2)、(3)⇒3
        iC(6) = 4
        iC(7) = 2   '(4)、(5)、(6)、(7)、(8)⇒2
        iC(8) = 2

        ' When the switch is 0, every cell gets "───" on Rs_Color, and the method returns before
        ' any fill routine runs. For Index 6, the chloride panel and labels for side p are also
        ' hidden here.
        If FILE_IO_RT.khn.sw_Cal_Gk(0, iC(Index)) = 0 Then
            'チェックマークがオフならデータは計算しない
            For i = 0 To Grid.Rows.Count - 1
                For j = 0 To Grid.Columns.Count - 1
                    Grid.Rows(i).Cells(j).Value = "───"
                    Grid.Rows(i).Cells(j).Style.ForeColor = Mj_Color
                    Grid.Rows(i).Cells(j).Style.BackColor = Rs_Color
                Next j
            Next i
            ' 検討項目が無い場合に塩害用のコントロール非表示としている。
            Select Case Index
                Case 6  '塩化物イオンのとき
                    Pnl_Cl(0, p).Visible = False
                    Lbl_Hr(0, p).Visible = False
                    Lbl_Cn(0, p).Visible = False
            End Select
            Exit Sub
        End If

        ' Dispatches by the same index used for layout; each routine writes only the rows created
        ' for that index.
        Select Case Index
            Case 0           '曲げの検討　鉄筋
                Call Set_Grid_Gk_Uk_Data_eg_m(Grid, n, p)
            Case 1           'せん断の検討　鉄筋
                Call Set_Grid_Gk_Uk_Data_eg_s1(Grid, n, p)
            Case 2           'せん断の検討（Vwcd）　鉄筋
                Call Set_Grid_Gk_Uk_Data_eg_s2(Grid, n, p)
            Case 3           '曲げひび割れの検討　鉄筋
                Call Set_Grid_Gk_Uk_Data_sg_m(Grid, n, p)
            Case 4           'せん断ひび割れの検討　鉄筋
                Call Set_Grid_Gk_Uk_Data_sg_s(Grid, n, p)

            Case 5           '中性化　コンクリート
                ' The carbonation routine takes neither n nor p, so it shows the same khn values
                ' for every load and side.
                Call Set_Grid_Gk_Uk_Data_kg_y(Grid)
            Case 6
                ' Shows the chloride panel and labels before filling. This order matters because
                ' Set_Grid_Gk_Uk_Data_kg_c may hide the labels again based on the graph result.
                Pnl_Cl(0, p).Visible = True
                Lbl_Hr(0, p).Visible = True
                Lbl_Cn(0, p).Visible = True
                Call Set_Grid_Gk_Uk_Data_kg_c(Grid, n, p)

            Case 7          '疲労強度（曲げ)
                Call Set_Grid_Gk_Uk_Data_hg_m(Grid, n, p)
            Case 8          '疲労強度（せん断)
                Call Set_Grid_Gk_Uk_Data_hg_s(Grid, n, p)

        End Select

    End Sub

    ''' <summary>
    ''' 曲げの検討　鉄筋
    ''' </summary>
    ''' <param name="Grid">対象のグリッド</param>
    ''' <param name="n">対象の荷重番号</param>
    ''' <param name="p">上側か下側かのフラグ（0:上側、1:下側）</param>
    ''' <remarks>Gridの行は、
    ''' 0→ 設計用値Md (kN･m)
    ''' 1→ 曲げ耐力Mu (kN･m)
    ''' 2→ γi・Md/Mu
    ''' </remarks>
    Private Sub Set_Grid_Gk_Uk_Data_eg_m(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim z As Integer
        Dim j As Integer
        Dim k As Integer

        '荷重番号の計算書の記載より
        If p = 0 Then
            '引張り側が上側の場合
            j = 0
        Else
            '引張り側が下側の場合
            j = 2
        End If

        ' k walks the two columns, 0 under the 上側 header and 1 under 下側. j is 0 for p = 0 and 2
        ' for p = 1, and it is used only as the first index into Uks.m_dMdeg; Ukg and Uk are
        ' indexed by p directly. For example, p = 1 and k = 0 reads m_dMdeg(2, 0) and Ukg(1).
        For k = 0 To 1
            ' A zero mdAs for column k blanks all three value cells. The ratio cell in row 2 is
            ' still coloured below from Chk_Genk_Rslt.
            If FILE_IO_Uke.Uke.jbp(n).Uk(p).mdAs(k) <> 0 Then
                Grid.Rows(0).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Uks.m_dMdeg(j, k), "###0.000")
                Grid.Rows(1).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).m_dMud(k), "###0.000")
                Grid.Rows(2).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).egMdMu(k), "##0.000")
            Else
                Grid.Rows(0).Cells(k).Value = ""
                Grid.Rows(1).Cells(k).Value = ""
                Grid.Rows(2).Cells(k).Value = ""
            End If

            ' Check 0 colours only the γi・Md/Mu row. A negative result resets the background to
            ' white but leaves the fore colour as it was.
            z = FILE_IO_Uke.Uke.jbp(n).Chk_Genk_Rslt(0, p, k, 0)
            If z = 0 Then
                Grid.Rows(2).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(2).Cells(k).Style.BackColor = OK_Color
            ElseIf z > 0 Then
                Grid.Rows(2).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(2).Cells(k).Style.BackColor = NG_Color
            ElseIf z < 0 Then
                Grid.Rows(2).Cells(k).Style.BackColor = Color.White
            End If

        Next k

    End Sub

    '---------------------------------------------------------------------------------------------------
    Private Sub Set_Grid_Gk_Uk_Data_eg_s1(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        ' Fills the Index 1 shear grid with the same j rule and mdAs gate as the bending grid,
        ' across five rows. Check 1 from Chk_Genk_Rslt colours the γi・Vd/Vyd cell in row 4.
        Dim z As Integer
        Dim j As Integer
        Dim k As Integer

        '荷重番号の計算書の記載より
        If p = 0 Then
            '引張り側が上側の場合
            j = 0
        Else
            '引張り側が下側の場合
            j = 2
        End If

        For k = 0 To 1

            If FILE_IO_Uke.Uke.jbp(n).Uk(p).mdAs(k) <> 0 Then
                Grid.Rows(0).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Uks.m_dSdeg(j, k), "###0.000")
                Grid.Rows(1).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).m_dVcdeg(k), "###0.000")
                Grid.Rows(2).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).m_dVsdeg(k), "###0.000")
                Grid.Rows(3).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).m_dVydeg(k), "###0.000")  'Vyd
                Grid.Rows(4).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).egVdVyd(k), "###0.000")   '(γi･Vd/Vyd)
            Else
                Grid.Rows(0).Cells(k).Value = ""
                Grid.Rows(1).Cells(k).Value = ""
                Grid.Rows(2).Cells(k).Value = ""
                Grid.Rows(3).Cells(k).Value = ""
                Grid.Rows(4).Cells(k).Value = ""
            End If

            z = FILE_IO_Uke.Uke.jbp(n).Chk_Genk_Rslt(1, p, k, 0)
            If z = 0 Then
                Grid.Rows(4).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(4).Cells(k).Style.BackColor = OK_Color
            ElseIf z > 0 Then
                Grid.Rows(4).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(4).Cells(k).Style.BackColor = NG_Color
            ElseIf z < 0 Then
                Grid.Rows(4).Cells(k).Style.BackColor = Color.White
            End If
        Next k
    End Sub
    '---------------------------------------------------------------------------------------------------
    Private Sub Set_Grid_Gk_Uk_Data_eg_s2(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)

        ' Fills the Index 2 grid. All its values come from Ukg(p), so no j offset is needed. Check
        ' 2 colours the ratio in row 1.
        Dim z As Integer
        Dim k As Integer

        For k = 0 To 1

            If FILE_IO_Uke.Uke.jbp(n).Uk(p).mdAs(k) <> 0 Then
                Grid.Rows(0).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).m_dVwdeg(k), "###0.000")
                Grid.Rows(1).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).egVdVwd(k), "###0.000")
            Else
                Grid.Rows(0).Cells(k).Value = ""
                Grid.Rows(1).Cells(k).Value = ""
            End If

            z = FILE_IO_Uke.Uke.jbp(n).Chk_Genk_Rslt(2, p, k, 0)
            If z = 0 Then
                Grid.Rows(1).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(1).Cells(k).Style.BackColor = OK_Color
            ElseIf z > 0 Then
                Grid.Rows(1).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(1).Cells(k).Style.BackColor = NG_Color
            ElseIf z < 0 Then
                Grid.Rows(1).Cells(k).Style.BackColor = Color.White
            End If
        Next k

    End Sub
    '---------------------------------------------------------------------------------------------------

    Private Sub Set_Grid_Gk_Uk_Data_sg_m(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        ' Fills the bending crack-width grid (Index 3). There is no mdAs gate, so all four rows
        ' are written for both columns. Check 3 colours the crack width W in row 3.
        Dim z As Integer
        Dim j As Integer
        Dim k As Integer

        '荷重番号の計算書の記載より
        If p = 0 Then
            '引張り側が上側の場合
            j = 0
        Else
            '引張り側が下側の場合
            j = 2
        End If

        For k = 0 To 1

            Grid.Rows(0).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Uks.m_dMdsg(j, k), "##0.000")
            Grid.Rows(1).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).m_dSgse(k), "##0.000")
            Grid.Rows(2).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).wlim(k), "##0.000")
            Grid.Rows(3).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).m_dwsg(k), "##0.000")
            '
            z = FILE_IO_Uke.Uke.jbp(n).Chk_Genk_Rslt(3, p, k, 0)
            If z = 0 Then
                Grid.Rows(3).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(3).Cells(k).Style.BackColor = OK_Color
            ElseIf z > 0 Then
                Grid.Rows(3).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(3).Cells(k).Style.BackColor = NG_Color
            ElseIf z < 0 Then
                Grid.Rows(3).Cells(k).Style.BackColor = Color.White
            End If
        Next k
    End Sub

    '---------------------------------------------------------------------------------------------------
    Private Sub Set_Grid_Gk_Uk_Data_sg_s(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        ' Fills the shear crack grid (Index 4), comparing 0.7×Vcd against the design shear for
        ' each column before deciding whether σwd rows apply.
        Dim z As Integer
        Dim j As Integer
        Dim k As Integer
        Dim i As Integer

        '荷重番号の計算書の記載より

        If p = 0 Then
            '引張り側が上側の場合
            j = 0
        Else
            '引張り側が下側の場合
            j = 2
        End If

        For k = 0 To 1
            Grid.Rows(0).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Uks.m_dSdsg(j, k), "##0.000")
            ' The design shear is kept here because the comparison below needs it in addition to
            ' the displayed text.
            Dim m_dSdsg As Double = FILE_IO_Uke.Uke.jbp(n).Hr.Uks.m_dSdsg(j, k)   ' 設計用値を変数へ格納

            Grid.Rows(1).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).m_dVcdsg(k) * 0.7, "##0.000")

            ' If 0.7×Vcd exceeds Vd, rows 2 and 3 are greyed with dashes. For example, Vcd = 100
            ' and Vd = 60 give 70 > 60, so they are greyed; with Vd = 80 the σwd rows are filled
            ' instead.
            If FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).m_dVcdsg(k) * 0.7 > m_dSdsg Then
                ' σwd 以降の行をグレーにする
                For i = 2 To 3
                    Grid.Rows(i).Cells(k).Value = "───"
                    Grid.Rows(i).Cells(k).Style.ForeColor = Mj_Color
                    Grid.Rows(i).Cells(k).Style.BackColor = Rs_Color
                Next i
            Else
                ' σwd and its limit are shown, to one decimal, only when HTK.Kei is positive;
                ' otherwise they are dashed like the case above.
                If FILE_IO_Uke.Uke.jbp(n).Uk(p).HTK.Kei > 0 Then
                    Grid.Rows(2).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).m_dSgwds(k), "##0.0")
                    ' The limit comes from the single value khn.TKsg, so it is the same for every
                    ' column and load.
                    Grid.Rows(3).Cells(k).Value = Format(FILE_IO_RT.khn.TKsg, "##0.0")
                Else
                    For i = 2 To 3
                        Grid.Rows(i).Cells(k).Value = "───"
                        Grid.Rows(i).Cells(k).Style.ForeColor = Mj_Color
                        Grid.Rows(i).Cells(k).Style.BackColor = Rs_Color
                    Next i

                End If
            End If

            ' Colouring is two-stage. A non-negative result from fourth argument 1 colours row 1
            ' and paints row 2 grey. A negative result greys row 1 and queries again with argument
            ' 2 to colour the σwd cell in row 2.
            z = FILE_IO_Uke.Uke.jbp(n).Chk_Genk_Rslt(4, p, k, 1)
            If z = 0 Then
                Grid.Rows(1).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(1).Cells(k).Style.BackColor = OK_Color
                Grid.Rows(2).Cells(k).Style.BackColor = Rs_Color
            ElseIf z > 0 Then
                Grid.Rows(1).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(1).Cells(k).Style.BackColor = NG_Color
                Grid.Rows(2).Cells(k).Style.BackColor = Rs_Color
            ElseIf z < 0 Then
                Grid.Rows(1).Cells(k).Style.BackColor = Rs_Color
                z = FILE_IO_Uke.Uke.jbp(n).Chk_Genk_Rslt(4, p, k, 2)
                If z = 0 Then
                    Grid.Rows(2).Cells(k).Style.ForeColor = Mj_Color
                    Grid.Rows(2).Cells(k).Style.BackColor = OK_Color
                ElseIf z > 0 Then
                    Grid.Rows(2).Cells(k).Style.ForeColor = Mj_Color
                    Grid.Rows(2).Cells(k).Style.BackColor = NG_Color
                ElseIf z < 0 Then
                    Grid.Rows(2).Cells(k).Style.BackColor = Rs_Color
                End If
            End If
        Next k

    End Sub

    ''' <summary>
    ''' Fills the one-column carbonation grid from khn alone. The ratio is computed here rather than
    ''' read: Gi(0, 4) × yd / ylim. For example, 1.0 × 20 / 40 displays 0.500.
    ''' </summary>
    Private Sub Set_Grid_Gk_Uk_Data_kg_y(ByVal Grid As AEC_GRID)
        Dim i As Integer

        ' i is fixed at 0, so only the first entries of mdYd and Ylim are shown.
        i = 0

        Grid.Rows(0).Cells(0).Value = Format(FILE_IO_RT.khn.mdYd(i), "##0.000")
        Grid.Rows(1).Cells(0).Value = Format(FILE_IO_RT.khn.Ylim(i), "##0.000")
        Grid.Rows(2).Cells(0).Value = Format(FILE_IO_RT.khn.Gi(0, 4) * FILE_IO_RT.khn.mdYd(i) / FILE_IO_RT.khn.Ylim(i), "##0.000")

    End Sub

    ''' <summary>
    ''' Fills the one-column chloride grid and draws its prediction graph. Cd and CdClim come from
    ''' Ukg(p), while Clim comes from khn.Clim(0).
    ''' </summary>
    Private Sub Set_Grid_Gk_Uk_Data_kg_c(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim i As Integer
        Dim Ret As Integer

        'モバイル版では、塩化物イオン濃度の検討 に i = 0 となっていたので本プロジェクトも変更
        i = 0

        Grid.Rows(0).Cells(0).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).Cd, "##0.000")
        Grid.Rows(1).Cells(0).Value = Format(FILE_IO_RT.khn.Clim(i), "##0.000")
        Grid.Rows(2).Cells(0).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).CdClim, "##0.000")

        '塩害予測グラフ検討用データを作成して表示する
        Lbl_Hr(0, p).Text = Draw_Ion_Cl.Disp_Ion_Graph(Pic_Hg(0, p), Pic_Hr(0, p), i, _
            FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).Dd, FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).Cjkg(1))

        '表示しない条件の場合コントロールを非表示にする
        If Lbl_Hr(0, p).Text = "XXX" Then
            Lbl_Hr(0, p).Visible = False
            Lbl_Cn(0, p).Visible = False
        Else
            ' The panel's visibility is left as the caller set it; only the two labels follow the
            ' "XXX" result returned by the graph routine.
            Lbl_Hr(0, p).Visible = True
            Lbl_Cn(0, p).Visible = True
        End If

        ' Chloride has a single column, so the third argument is fixed at 1 instead of looping
        ' over k, and only the ratio cell is coloured.
        Ret = FILE_IO_Uke.Uke.jbp(n).Chk_Genk_Rslt(5, p, 1, 0)        'n:荷重番号,p:0:上側 1:下側
        If Ret = 0 Then
            Grid.Rows(2).Cells(0).Style.ForeColor = Mj_Color
            Grid.Rows(2).Cells(0).Style.BackColor = OK_Color
        ElseIf Ret > 0 Then
            Grid.Rows(2).Cells(0).Style.ForeColor = Mj_Color
            Grid.Rows(2).Cells(0).Style.BackColor = NG_Color
        ElseIf Ret < 0 Then
            Grid.Rows(2).Cells(0).Style.BackColor = Color.White
        End If
    End Sub

    '---------------------------------------------------------------------------------------------------
    Private Sub Set_Grid_Gk_Uk_Data_hg_m(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)

        ' Fills the fatigue bending grid (Index 7); all four rows are written unconditionally for
        ' both columns. Two checks are made per column: fourth argument 1 colours the steel ratio
        ' in row 1, and 2 colours the concrete ratio in row 3.
        Dim k As Integer
        Dim z As Integer

        For k = 0 To 1
            Grid.Rows(0).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).Fsrd(k), "##0.000")
            Grid.Rows(1).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).hgSgFsrd(k), "##0.000")
            Grid.Rows(2).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).Fcrd(k), "##0.000")
            Grid.Rows(3).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).hgSgFcrd(k), "##0.000")

            z = FILE_IO_Uke.Uke.jbp(n).Chk_Genk_Rslt(6, p, k, 1)
            If z = 0 Then
                Grid.Rows(1).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(1).Cells(k).Style.BackColor = OK_Color
            ElseIf z > 0 Then
                Grid.Rows(1).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(1).Cells(k).Style.BackColor = NG_Color
            ElseIf z < 0 Then
                Grid.Rows(1).Cells(k).Style.BackColor = Color.White
            End If

            z = FILE_IO_Uke.Uke.jbp(n).Chk_Genk_Rslt(6, p, k, 2)
            If z = 0 Then
                Grid.Rows(3).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(3).Cells(k).Style.BackColor = OK_Color
            ElseIf z > 0 Then
                Grid.Rows(3).Cells(k).Style.ForeColor = Mj_Color
                Grid.Rows(3).Cells(k).Style.BackColor = NG_Color
            ElseIf z < 0 Then
                Grid.Rows(3).Cells(k).Style.BackColor = Color.White
            End If
        Next k
    End Sub

    '---------------------------------------------------------------------------------------------------
    Private Sub Set_Grid_Gk_Uk_Data_hg_s(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        ' Fills the fatigue shear grid (Index 8), choosing per column by HTK.Kei, the same value
        ' that gates σwd in the shear crack grid. When Kei is positive, rows 2 and 3 (f'srd and
        ' its ratio) are shown and rows 0 and 1 are dashed; otherwise the reverse. The single
        ' result of Chk_Genk_Rslt(7, p, k, 0) colours whichever ratio row is shown.
        Dim k As Integer
        Dim z As Integer

        For k = 0 To 1
            If FILE_IO_Uke.Uke.jbp(n).Uk(p).HTK.Kei > 0 Then
                Grid.Rows(0).Cells(k).Value = "───"
                Grid.Rows(1).Cells(k).Value = "───"
                Grid.Rows(2).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).Fwsrd(k), "##0.000")
                Grid.Rows(3).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).hgSgFwsrd(k), "##0.000")

                z = FILE_IO_Uke.Uke.jbp(n).Chk_Genk_Rslt(7, p, k, 0)
                If z = 0 Then
                    Grid.Rows(3).Cells(k).Style.ForeColor = Mj_Color
                    Grid.Rows(3).Cells(k).Style.BackColor = OK_Color
                ElseIf z > 0 Then
                    Grid.Rows(3).Cells(k).Style.ForeColor = Mj_Color
                    Grid.Rows(3).Cells(k).Style.BackColor = NG_Color
                ElseIf z < 0 Then
                    Grid.Rows(3).Cells(k).Style.BackColor = Color.White
                End If
            Else
                Grid.Rows(0).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).Vrcdhg(k), "##0.000")
                Grid.Rows(1).Cells(k).Value = Format(FILE_IO_Uke.Uke.jbp(n).Hr.Ukg(p).hgVrdVrcd(k), "##0.000")
                Grid.Rows(2).Cells(k).Value = "───"
                Grid.Rows(3).Cells(k).Value = "───"

                z = FILE_IO_Uke.Uke.jbp(n).Chk_Genk_Rslt(7, p, k, 0)
                If z = 0 Then
                    Grid.Rows(1).Cells(k).Style.ForeColor = Mj_Color
                    Grid.Rows(1).Cells(k).Style.BackColor = OK_Color
                ElseIf z > 0 Then
                    Grid.Rows(1).Cells(k).Style.ForeColor = Mj_Color
                    Grid.Rows(1).Cells(k).Style.BackColor = NG_Color
                ElseIf z < 0 Then
                    Grid.Rows(1).Cells(k).Style.BackColor = Color.White
                End If
            End If
        Next k
    End Sub
End Class

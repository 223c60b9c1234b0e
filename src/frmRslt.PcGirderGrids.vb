' Builds and fills the small result grids that show each check of a girder position on this form.
' Set_Grid_Gk_Sk lays out a grid for a check index from 0 to 10: column count and headers, row
' count and labels, fixed sizes, and blank read-only cells. Set_Grid_Gk_Sk_Data then fills that
' grid for position n and item p. When the check group or the load combination is switched off, it
' shows dashes. Otherwise it passes control to the filler for that index, which writes values from
' Syk.jbp(n).Hr(p) and khn and colours the judged cell by the sign of Chk_Genk_Rslt_Sk. The layout
' call must come first for the same index, because the fillers write to fixed row and column
' positions.
Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    'e/gｳﾞｧﾚｲｼｮﾝｸﾞﾘｯﾄﾞデーターをセットする
    Private Sub Set_Grid_Gk_Sk(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        ' Loop counter reused for both the column and row passes below.
        Dim i As Integer
        ' Width and height are built up in pixels and applied to the grid at the end, so the
        ' control fits its cells exactly.
        Dim Wid As Single
        Dim Hgt As Single

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' This header height becomes the starting height whenever column headers stay visible.
        Grid.ColumnHeadersHeight = 23

        ' Indexes 4, 7, 8 and 9 get one data column with no headers, and their fillers write only
        ' column 0. All other indexes get two columns labelled upper and lower. Index 2 keeps two
        ' columns but hides the headers.
        Select Case Index
            Case 4, 7 To 9
                ' Called with 1 here and 2 in the other branch, matching the number of columns the
                ' fillers later address.
                Grid.Set_GridofRowCount_TxtAll(1)
                Grid.ColumnHeadersVisible = False
                ' With headers hidden, the height starts at 1 instead of the header height.
                Hgt = 1
            Case Else
                Grid.Set_GridofRowCount_TxtAll(2)
                Grid.Columns(0).HeaderText = "上側"
                Grid.Columns(1).HeaderText = "下側"
                Hgt = Grid.ColumnHeadersHeight

                ' Index 2 already went through the two-column setup above, so only its headers and
                ' starting height are changed here.
                If Index = 2 Then
                    Grid.ColumnHeadersVisible = False
                    Hgt = 1
                End If

        End Select
        ' Row counts here must match the highest row each filler writes. For example, index 1
        ' needs 5 rows because its filler writes rows 0 to 4.
        Select Case Index
            Case 0      '曲げ
                Grid.RowCount = 3
                Grid.TopLeftHeaderCell.Value = "曲げの検討"
                Grid.Rows(0).HeaderCell.Value = "設計用値 Md (kN・m)"
                Grid.Rows(1).HeaderCell.Value = "曲げ耐力 Mu (kN・m)"
                Grid.Rows(2).HeaderCell.Value = "γi・Md/Mu"
                Grid.RowHeadersWidth = 130
            Case 1      'ｾﾝ断
                Grid.RowCount = 5
                Grid.TopLeftHeaderCell.Value = "せん断の検討"
                Grid.Rows(0).HeaderCell.Value = "設計用値 Vd (kN)"
                Grid.Rows(1).HeaderCell.Value = "Vcd (kN)"
                Grid.Rows(2).HeaderCell.Value = "Vsd (kN)"
                Grid.Rows(3).HeaderCell.Value = "Vyd (kN)"
                Grid.Rows(4).HeaderCell.Value = "γi・Vd/Vyd"
                Grid.RowHeadersWidth = 125
            Case 2      'ｱ-ﾁ部のｾﾝ断
                Grid.RowCount = 2
                Grid.Rows(0).HeaderCell.Value = "Vwcd (kN)"
                Grid.Rows(1).HeaderCell.Value = "γi・Vd/Vwcd"
                Grid.RowHeadersWidth = 125
            ' Cases from here on use the "Case Is =" form, which matches the same single values as
            ' the plain form above.
            Case Is = 3     '永久荷重によるｺﾝｸﾘｰﾄの検討
                Grid.RowCount = 2
                Grid.TopLeftHeaderCell.Value = "永久荷重－コンクリート"         '列ヘッダー
                Grid.Rows(0).HeaderCell.Value = "各自重の合計"
                Grid.Rows(1).HeaderCell.Value = "0.4・f'ck/γc"
                Grid.RowHeadersWidth = 130
            Case Is = 4     '永久荷重によるPC鋼材の検討
                Grid.RowCount = 2
                Grid.TopLeftHeaderCell.Value = "永久荷重－PC鋼材"         '列ヘッダー
                Grid.Rows(0).HeaderCell.Value = "各増分の合計"
                Grid.Rows(1).HeaderCell.Value = "引張応力度限界値"
                Grid.RowHeadersWidth = 130
            ' Indexes 5 and 6 share one layout, and later one filler, which receives Index - 5 as
            ' its selector.
            Case Is = 5, Is = 6       '変動荷重によるｺﾝｸﾘｰﾄの検討
                Grid.RowCount = 3
                Grid.TopLeftHeaderCell.Value = "変動荷重－コンクリート"         '列ヘッダー
                Grid.Rows(0).HeaderCell.Value = "永久荷重の合計"
                Grid.Rows(1).HeaderCell.Value = "変動荷重の合計"
                Grid.Rows(2).HeaderCell.Value = "曲げ応力度の合計"
                Grid.RowHeadersWidth = 130
            Case Is = 7     '変動荷重によるせん断の検討
                Grid.RowCount = 3
                Grid.TopLeftHeaderCell.Value = "変動荷重－せん断"         '列ヘッダー
                Grid.Rows(0).HeaderCell.Value = "せん断応力度"
                Grid.Rows(1).HeaderCell.Value = "斜め引張応力度"
                Grid.Rows(2).HeaderCell.Value = "限界値"
                Grid.RowHeadersWidth = 130
            Case Is = 8     '«中性化
                Grid.RowCount = 3
                Grid.TopLeftHeaderCell.Value = "中性化"         '列ヘッダー
                Grid.Rows(0).HeaderCell.Value = "yd"
                Grid.Rows(1).HeaderCell.Value = "ylim"
                Grid.Rows(2).HeaderCell.Value = "yd/ylim"
                Grid.RowHeadersWidth = 110
            Case Is = 9     '«塩化物イオン濃度
                Grid.RowCount = 3
                Grid.TopLeftHeaderCell.Value = "塩化物イオン濃度"         '列ヘッダー
                Grid.Rows(0).HeaderCell.Value = "Cd"
                Grid.Rows(1).HeaderCell.Value = "Clim"
                Grid.Rows(2).HeaderCell.Value = "γi･Cd/Clim"
                Grid.RowHeadersWidth = 110
            Case Is = 10        '曲げ疲労強度
                Grid.RowCount = 2
                Grid.TopLeftHeaderCell.Value = "曲げの検討"
                Grid.Rows(0).HeaderCell.Value = "設計疲労強度 fcrd"
                Grid.Rows(1).HeaderCell.Value = "γi･σrd/(fcrd/γb)"
                ' Row header widths differ by case, but row headers are turned off below, so these
                ' widths do not enter the size calculation.
                Grid.RowHeadersWidth = 130
        End Select

        Grid.BorderStyle = BorderStyle.None
        ' With row headers hidden, the width sum below covers only the data columns.
        Grid.RowHeadersVisible = False

        ' Every data column gets the form's cell font and a fixed width of 80.
        For i = 0 To Grid.Columns.Count - 1
            Grid.Columns(i).DefaultCellStyle.Font = moFnt
            Grid.Columns(i).Width = 80
        Next
        ' Width starts at 1 as a border allowance. Two columns give 1 + 80 + 80 = 161, and one
        ' column gives 81.
        Wid = 1
        For i = 0 To Grid.Columns.Count - 1
            Wid = Wid + Grid.Columns(i).Width
        Next
        '行
        For i = 0 To Grid.Rows.Count - 1
            ' Rows are fixed at 20. Only visible rows add to the height, so index 0 gives 23 +
            ' 3×20 = 83 and index 8 gives 1 + 3×20 = 61.
            Grid.Rows(i).Height = 20
            If Grid.Rows(i).Visible = True Then Hgt = Hgt + Grid.Rows(i).Height
        Next
        ' CInt rounds the Single sums to whole pixels for the control size.
        Grid.Width = CInt(Wid)
        Grid.Height = CInt(Hgt)

        ' Every cell is reset to empty, centred and read-only, so values and styles from earlier
        ' use of the same grid do not survive a new layout.
        For i = 0 To Grid.Rows.Count - 1
            For j As Integer = 0 To Grid.Columns.Count - 1
                Grid.Rows(i).Cells(j).Style.Alignment = DataGridViewContentAlignment.MiddleCenter  'ｾﾙの中央寄せ
                Grid.Rows(i).Cells(j).Value = ""
                Grid.Rows(i).Cells(j).ReadOnly = True  '読み取り専用
            Next
        Next
        ' Moving the current cell to (0, 0) and then clearing its selection leaves nothing
        ' highlighted. Any exception here is swallowed, so layout still counts as done.
        Try
            Grid.CurrentCell = Grid(0, 0)  '0行0列目のセルにフォーカスを設定
            Grid.CurrentCell.Selected = False '選択されたように見せない。
            Grid.CurrentRow.Selected = False '選択されたように見せない。
        Catch ex As Exception
        End Try

    End Sub
    'e/gｳﾞｧﾚｲｼｮﾝｸﾞﾘｯﾄﾞデーターをセットする
    Private Sub Set_Grid_Gk_Sk_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal n As Integer, ByVal p As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim Flg As Integer
        ' Maps each Index from 0 to 10 to the column of khn.sw_Cal_Gk(1, ·) that enables its
        ' group. Indexes 0–2 map to 0, 3–7 to 1, 8 to 3, 9 to 4 and 10 to 2. Any Index outside
        ' 0–10 fails on this array lookup.
        Dim TblNo() As Integer = New Integer(10) {0, 0, 0, 1, 1, 1, 1, 1, 3, 4, 2}

        ' A switch value of 0 means the group is off. Every cell then shows dashes with the reset
        ' background and the method returns before any data is read.
        If khn.sw_Cal_Gk(1, TblNo(Index)) = 0 Then
            For i = 0 To Grid.Rows.Count - 1
                For j = 0 To Grid.Columns.Count - 1
                    Grid.Rows(i).Cells(j).Value = "───"
                    Grid.Rows(i).Cells(j).Style.ForeColor = Mj_Color
                    Grid.Rows(i).Cells(j).Style.BackColor = Rs_Color
                Next
            Next

            Select Case Index
                Case = 9            '«塩化物イオン濃度
                    ' The chloride view also owns a panel and two labels for item p, which are
                    ' hidden when no data is shown.
                    Pnl_Cl(2, p).Visible = False
                    Lbl_Hr(2, p).Visible = False
                    Lbl_Cn(2, p).Visible = False
            End Select
            Exit Sub
        End If
        'e/gが(1)のコマンドで(0)は計算しない
        Flg = 0
        ' Only positions below Syk.np(0) are tested. n Mod 6 folds the position into pairs:
        ' remainders 0 and 5 use sw_SykRnt(0,0), 1 and 4 use (1,0), and 2 and 3 use (2,0). For
        ' example, n = 7 gives remainder 1, so sw_SykRnt(1,0) decides.
        If n < Syk.np(0) Then
            i = n Mod 6
            Select Case i
                Case = 0, 5     'G+eG+P+e1
                    If khn.sw_SykRnt(0, 0) = 0 Then
                        Flg = 1
                    End If
                Case = 1, 4     'G+eG+P+e2
                    If khn.sw_SykRnt(1, 0) = 0 Then
                        Flg = 1
                    End If
                Case = 2, 3     'G+eG+P+e3
                    If khn.sw_SykRnt(2, 0) = 0 Then
                        Flg = 1
                    End If
            End Select
        End If

        ' This blanking matches the group-off case above, so a disabled combination looks the same
        ' as a disabled check.
        If Flg <> 0 Then
            For i = 0 To Grid.Rows.Count - 1
                For j = 0 To Grid.Columns.Count - 1
                    Grid.Rows(i).Cells(j).Value = "───"
                    Grid.Rows(i).Cells(j).Style.ForeColor = Mj_Color
                    Grid.Rows(i).Cells(j).Style.BackColor = Rs_Color
                Next
            Next

            Select Case Index
                Case = 9            '«塩化物イオン濃度
                    Pnl_Cl(2, p).Visible = False
                    Lbl_Hr(2, p).Visible = False
                    Lbl_Cn(2, p).Visible = False
            End Select
            Exit Sub
        End If

        ' Each filler assumes the row and column counts that Set_Grid_Gk_Sk produced for the same
        ' Index.
        Select Case Index
            Case 0      '曲げ
                Call Set_Grid_Gk_Sk_Data_eg_m(Grid, n, p)
            Case 1      'ｾﾝ断
                Call Set_Grid_Gk_Sk_Data_eg_s1(Grid, n, p)
            Case 2      'ｱ-ﾁ部のｾﾝ断
                Call Set_Grid_Gk_Sk_Data_eg_s2(Grid, n, p)
            Case Is = 3     '永久荷重によるｺﾝｸﾘｰﾄの検討
                Call Set_Grid_Gk_Sk_Data_sg_m1(Grid, n, p)
            Case Is = 4     '永久荷重によるPC鋼材の検討
                Call Set_Grid_Gk_Sk_Data_sg_m2(Grid, n, p)
            Case Is = 5, Is = 6     '変動荷重によるｺﾝｸﾘｰﾄの検討
                ' Index 5 passes m = 0 and index 6 passes m = 1. The filler uses m to pick the
                ' load slice and the check number 5 + m.
                Call Set_Grid_Gk_Sk_Data_sg_m3(Grid, (Index - 5), n, p)
            Case Is = 7     '変動荷重によるせん断の検討
                Call Set_Grid_Gk_Sk_Data_sg_s(Grid, n, p)
            Case Is = 8     '«中性化
                ' This filler takes no position or item, so the carbonation result is the same for
                ' every n and p.
                Call Set_Grid_Gk_Sk_Data_kg_y(Grid)
            Case Is = 9     '«塩化物イオン濃度
                ' The panel and labels are shown before filling, and the filler may hide the
                ' labels again depending on the graph result.
                Pnl_Cl(2, p).Visible = True
                Lbl_Hr(2, p).Visible = True
                Lbl_Cn(2, p).Visible = True
                Call Set_Grid_Gk_Sk_Data_kg_c(Grid, n, p)
            Case Is = 10        '曲げ疲労強度
                Call Set_Grid_Gk_Sk_Data_hg_m(Grid, n, p)

        End Select

    End Sub
    ''' <summary>
    ''' Each column i (0 and 1) is filled only when Syk.jbp(n).PC.m_dAs(i) is nonzero, otherwise its
    ''' cells stay empty. The judgement colour is applied in both cases.
    ''' </summary>
    Private Sub Set_Grid_Gk_Sk_Data_eg_m(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim i As Integer

        For i = 0 To 1
            If Syk.jbp(n).PC.m_dAs(i) <> 0 Then

                ' "###0.000" always shows three decimals, so 12.3456 becomes "12.346".
                Grid.Rows(0).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Sks.m_dMdeg(i), "###0.000")
                Grid.Rows(1).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skg.m_dMud(i), "###0.000")
                Grid.Rows(2).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skg.egMdMu(i), "##0.000")
            Else
                Grid.Rows(0).Cells(i).Value = ""
                Grid.Rows(1).Cells(i).Value = ""
                Grid.Rows(2).Cells(i).Value = ""
            End If
            ' The check result is cast to Integer and read by sign. Zero paints the ratio cell OK
            ' and a positive value paints it NG. A negative value only resets the background and
            ' leaves the fore colour as it was. The first argument is the check number, 0 for
            ' bending.
            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sk(0, p, i, n, 0))
                Case = 0
                    Grid.Rows(2).Cells(i).Style.ForeColor = Mj_Color '文字の色
                    Grid.Rows(2).Cells(i).Style.BackColor = OK_Color 'OK
                Case Is > 0
                    Grid.Rows(2).Cells(i).Style.ForeColor = Mj_Color '文字の色
                    Grid.Rows(2).Cells(i).Style.BackColor = NG_Color 'NG
                Case Is < 0
                    Grid.Rows(2).Cells(i).Style.BackColor = Rs_Color
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Same pattern as the bending filler, with five rows. Only the final ratio in row 4 is
    ''' coloured, using check number 1.
    ''' </summary>
    Private Sub Set_Grid_Gk_Sk_Data_eg_s1(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim i As Integer

        For i = 0 To 1
            If Syk.jbp(n).PC.m_dAs(i) <> 0 Then

                Grid.Rows(0).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Sks.m_dSdeg(i), "###0.000")
                Grid.Rows(1).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skg.m_dVcdeg(i), "###0.000")
                Grid.Rows(2).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skg.m_dVsdeg(i), "###0.000")
                Grid.Rows(3).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skg.m_dVydeg(i), "###0.000")
                Grid.Rows(4).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skg.egVdVyd(i), "###0.000")
            Else
                Grid.Rows(0).Cells(i).Value = ""
                Grid.Rows(1).Cells(i).Value = ""
                Grid.Rows(2).Cells(i).Value = ""
                Grid.Rows(3).Cells(i).Value = ""
                Grid.Rows(4).Cells(i).Value = ""
            End If

            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sk(1, p, i, n, 0))
                Case = 0
                    Grid.Rows(4).Cells(i).Style.ForeColor = Mj_Color '文字の色
                    Grid.Rows(4).Cells(i).Style.BackColor = OK_Color 'OK
                Case Is > 0
                    Grid.Rows(4).Cells(i).Style.ForeColor = Mj_Color '文字の色
                    Grid.Rows(4).Cells(i).Style.BackColor = NG_Color 'NG
                Case Is < 0
                    Grid.Rows(4).Cells(i).Style.BackColor = Rs_Color
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Arch-part shear shows two rows per column, gated by the same m_dAs test. The ratio in row 1
    ''' is judged by check number 2.
    ''' </summary>
    Private Sub Set_Grid_Gk_Sk_Data_eg_s2(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim i As Integer

        For i = 0 To 1
            If Syk.jbp(n).PC.m_dAs(i) <> 0 Then
                Grid.Rows(0).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skg.m_dVwdeg(i), "###0.000")
                Grid.Rows(1).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skg.egVdVwd(i), "###0.000")
            Else
                Grid.Rows(0).Cells(i).Value = ""
                Grid.Rows(1).Cells(i).Value = ""
            End If
            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sk(2, p, i, n, 0))
                Case = 0
                    Grid.Rows(1).Cells(i).Style.ForeColor = Mj_Color '文字の色
                    Grid.Rows(1).Cells(i).Style.BackColor = OK_Color 'OK
                Case Is > 0
                    Grid.Rows(1).Cells(i).Style.ForeColor = Mj_Color '文字の色
                    Grid.Rows(1).Cells(i).Style.BackColor = NG_Color 'NG
                Case Is < 0
                    Grid.Rows(1).Cells(i).Style.BackColor = Rs_Color
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Unlike the ultimate-state fillers, there is no m_dAs test, so both columns are always
    ''' filled. Row 1 repeats the same khn limit in each column.
    ''' </summary>
    Private Sub Set_Grid_Gk_Sk_Data_sg_m1(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim i As Integer

        For i = 0 To 1
            Grid.Rows(0).Cells(i).Value = StrTool.ValToStr(Syk.jbp(n).Hr(p).Skg.m_dSg_ej(0, i), "##0.0", 5)
            Grid.Rows(1).Cells(i).Value = StrTool.ValToStr(khn.m_dFcd_sg, "##0.0", 5)
            ' Here the coloured cell is the summed stress in row 0 itself, not a ratio row, judged
            ' by check number 3.
            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sk(3, p, i, n, 0))
                Case = 0
                    Grid.Rows(0).Cells(i).Style.ForeColor = Mj_Color '文字の色
                    Grid.Rows(0).Cells(i).Style.BackColor = OK_Color 'OK
                Case Is > 0
                    Grid.Rows(0).Cells(i).Style.ForeColor = Mj_Color '文字の色
                    Grid.Rows(0).Cells(i).Style.BackColor = NG_Color 'NG
                Case Is < 0
                    Grid.Rows(0).Cells(i).Style.BackColor = Rs_Color
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Only column 0 exists for index 4, so the single value and its limit are written there and
    ''' judged by check number 4.
    ''' </summary>
    Private Sub Set_Grid_Gk_Sk_Data_sg_m2(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim i As Integer

        i = 0
        Grid.Rows(0).Cells(i).Value = StrTool.ValToStr(Syk.jbp(n).Hr(p).Skg.m_dDSgmax, "##0.0", 5)
        Grid.Rows(1).Cells(i).Value = StrTool.ValToStr(khn.m_dFpud_s, "##0.0", 5)
        Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sk(4, p, i, n, 0))
            Case = 0
                Grid.Rows(0).Cells(i).Style.ForeColor = Mj_Color '文字の色
                Grid.Rows(0).Cells(i).Style.BackColor = OK_Color 'OK
            Case Is > 0
                Grid.Rows(0).Cells(i).Style.ForeColor = Mj_Color '文字の色
                Grid.Rows(0).Cells(i).Style.BackColor = NG_Color 'NG
            Case Is < 0
                Grid.Rows(0).Cells(i).Style.BackColor = Rs_Color
        End Select
    End Sub
    ''' <summary>
    ''' Row 0 reads the same permanent-load value as the index 3 filler. Rows 1 and 2 use the m
    ''' slice, so index 5 and index 6 differ only in m.
    ''' </summary>
    Private Sub Set_Grid_Gk_Sk_Data_sg_m3(ByVal Grid As AEC_GRID, ByVal m As Integer, ByVal n As Integer, ByVal p As Integer)
        Dim i As Integer

        For i = 0 To 1
            Grid.Rows(0).Cells(i).Value = StrTool.ValToStr(Syk.jbp(n).Hr(p).Skg.m_dSg_ej(0, i), "##0.0", 5)
            Grid.Rows(1).Cells(i).Value = StrTool.ValToStr(Syk.jbp(n).Hr(p).Skg.m_dSg_hk(0, i, m), "##0.0", 5)
            Grid.Rows(2).Cells(i).Value = StrTool.ValToStr(Syk.jbp(n).Hr(p).Skg.m_dSg_c(i, m), "##0.0", 5)
            ' The check number is 5 + m, so index 5 is judged by check 5 and index 6 by check 6.
            ' The total in row 2 is coloured.
            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sk(5 + m, p, i, n, 0))
                Case = 0
                    Grid.Rows(2).Cells(i).Style.ForeColor = Mj_Color '文字の色
                    Grid.Rows(2).Cells(i).Style.BackColor = OK_Color 'OK
                Case Is > 0
                    Grid.Rows(2).Cells(i).Style.ForeColor = Mj_Color '文字の色
                    Grid.Rows(2).Cells(i).Style.BackColor = NG_Color 'NG
                Case Is < 0
                    Grid.Rows(2).Cells(i).Style.BackColor = Rs_Color
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Single-column grid for index 7. The middle row, not the limit row, carries the colour from
    ''' check number 7.
    ''' </summary>
    Private Sub Set_Grid_Gk_Sk_Data_sg_s(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim i As Integer

        i = 0
        Grid.Rows(0).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skg.m_dTaud, "##0.000")
        Grid.Rows(1).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skg.m_dSG_I, "##0.000")
        Grid.Rows(2).Cells(i).Value = Format(khn.m_dFcd_In, "##0.000")
        Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sk(7, p, i, n, 0))
            Case = 0
                Grid.Rows(1).Cells(i).Style.ForeColor = Mj_Color '文字の色
                Grid.Rows(1).Cells(i).Style.BackColor = OK_Color 'OK
            Case Is > 0
                Grid.Rows(1).Cells(i).Style.ForeColor = Mj_Color '文字の色
                Grid.Rows(1).Cells(i).Style.BackColor = NG_Color 'NG
            Case Is < 0
                Grid.Rows(1).Cells(i).Style.BackColor = Rs_Color
        End Select
    End Sub
    ''' <summary>
    ''' Fixed slot 1 of the khn arrays is used.
    ''' </summary>
    Private Sub Set_Grid_Gk_Sk_Data_kg_y(ByVal Grid As AEC_GRID)
        Dim i As Integer

        i = 1
        Grid.Rows(0).Cells(0).Value = Format(khn.mdYd(i), "##0.000")
        Grid.Rows(1).Cells(0).Value = Format(khn.Ylim(i), "##0.000")
        ' The ratio is computed here rather than read from stored results. For example, Gi(1,4) =
        ' 1.1, mdYd(1) = 20 and Ylim(1) = 25 give 0.88.
        Grid.Rows(2).Cells(0).Value = Format(khn.Gi(1, 4) * khn.mdYd(i) / khn.Ylim(i), "##0.000")
        ' Judged directly against 1.0 instead of through Chk_Genk_Rslt_Sk, so this grid has no
        ' reset-colour branch: a ratio of exactly 1.0 counts as OK.
        If khn.Gi(1, 4) * khn.mdYd(i) / khn.Ylim(i) <= 1# Then
            Grid.Rows(2).Cells(0).Style.ForeColor = Mj_Color '文字の色
            Grid.Rows(2).Cells(0).Style.BackColor = OK_Color 'OK
        Else
            Grid.Rows(2).Cells(0).Style.ForeColor = Mj_Color '文字の色
            Grid.Rows(2).Cells(0).Style.BackColor = NG_Color 'NG
        End If
    End Sub
    ''' <summary>
    ''' Everything goes into column 0. The limit uses slot 1 of khn.Clim, and the same slot is
    ''' passed to the graph routine.
    ''' </summary>
    Private Sub Set_Grid_Gk_Sk_Data_kg_c(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim i As Integer

        i = 1
        Grid.Rows(0).Cells(0).Value = Format(Syk.jbp(n).Hr(p).Skg.Cd, "##0.000")
        Grid.Rows(1).Cells(0).Value = Format(khn.Clim(i), "##0.000")
        Grid.Rows(2).Cells(0).Value = Format(Syk.jbp(n).Hr(p).Skg.CdClim, "##0.000")
        ' Check number 8 is used here with a fixed column argument of 1, even though the value
        ' sits in column 0.
        Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sk(8, p, 1, n, 0))
            Case = 0
                Grid.Rows(2).Cells(0).Style.ForeColor = Mj_Color '文字の色
                Grid.Rows(2).Cells(0).Style.BackColor = OK_Color 'OK
            Case Is > 0
                Grid.Rows(2).Cells(0).Style.ForeColor = Mj_Color '文字の色
                Grid.Rows(2).Cells(0).Style.BackColor = NG_Color 'NG
            Case Is < 0
                Grid.Rows(2).Cells(0).Style.BackColor = Rs_Color
        End Select

        ' Disp_Ion_Graph draws into this item's two picture boxes and returns the label text.
        Lbl_Hr(2, p).Text = Disp_Ion_Graph(Pic_Hg(2, p), Pic_Hr(2, p), i, Syk.jbp(n).Hr(p).Skg.Dd, Syk.jbp(n).PC.Cjkg)
        ' A returned "XXX" hides both labels. Any other text shows them, overriding the visibility
        ' set before this call.
        If Lbl_Hr(2, p).Text = "XXX" Then
            Lbl_Hr(2, p).Visible = False
            Lbl_Cn(2, p).Visible = False
        Else
            Lbl_Hr(2, p).Visible = True
            Lbl_Cn(2, p).Visible = True
        End If

    End Sub
    ''' <summary>
    ''' For each column, the filler shows whichever of the two fatigue slots has the larger ratio.
    ''' </summary>
    Private Sub Set_Grid_Gk_Sk_Data_hg_m(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim i As Integer
        Dim fdp As Integer

        For i = 0 To 1
            ' The slot with the larger hgSgFcrd ratio wins, and a tie goes to slot 1. For example,
            ' 0.6 against 0.8 gives fdp = 1, so Fcrd and the ratio are both read from slot 1.
            If Syk.jbp(n).Hr(p).Skg.hgSgFcrd(i, 0) > Syk.jbp(n).Hr(p).Skg.hgSgFcrd(i, 1) Then
                fdp = 0
            Else
                fdp = 1
            End If
            Grid.Rows(0).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skg.Fcrd(i, fdp), "##0.000")
            Grid.Rows(1).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skg.hgSgFcrd(i, fdp), "##0.000")

            ' Fatigue is judged by check number 9, not 10 as its Index might suggest, and the
            ' colour goes on the ratio in row 1.
            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sk(9, p, i, n, 0))
                Case = 0
                    Grid.Rows(1).Cells(i).Style.ForeColor = Mj_Color '文字の色
                    Grid.Rows(1).Cells(i).Style.BackColor = OK_Color 'OK
                Case Is > 0
                    Grid.Rows(1).Cells(i).Style.ForeColor = Mj_Color '文字の色
                    Grid.Rows(1).Cells(i).Style.BackColor = NG_Color 'NG
                Case Is < 0
                    Grid.Rows(1).Cells(i).Style.BackColor = Rs_Color
            End Select
        Next
    End Sub
End Class

' Event handlers and grid routines for a read-only results form. Digits at fixed positions in
' control names select the panel, the combo and the step action, so renaming a control changes
' what it drives. Each combo change handler refills a multi-row summary grid, a one-cell grid and
' a series of per-item grids. The Set_Grid_*_Data routines write formatted values from the Uke,
' Syk and Ykk objects and color cells from check sums. The layout routines size each grid to its
' rows and columns. The data routines write rows by fixed index, so a grid needs enough rows
' before they run.
Option Strict Off
Option Explicit On

Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    Private Sub Tool_Bt_CheckedChanged(sender As Object, e As EventArgs) Handles Tool_Bt00.CheckedChanged, Tool_Bt01.CheckedChanged, Tool_Bt02.CheckedChanged, Tool_Bt03.CheckedChanged
        Dim Sb1 As ToolStripButton
        Dim sw As Integer

        Sb1 = sender
        ' Skips the seven characters of "Tool_Bt" and converts the rest, so "Tool_Bt02" gives 2.
        ' The handler runs when a button is unchecked as well as when it is checked.
        sw = Val(Mid(sender.name, 8))

        Call Set_Tool_Bt_Click(sw)

    End Sub

    ''' <summary>
    ''' Prints results only for the directions j whose khn.S_Hoko(j) is nonzero. It then runs the
    ''' same Run_PCFileCreate(0) call as Cancel before closing.
    ''' </summary>
    Private Sub Bt_OK_Click(sender As Object, e As EventArgs) Handles Bt_OK.Click
        Dim j As Integer

        For j = 0 To 1
            If khn.S_Hoko(j) <> 0 Then Print_RsltData(j)
        Next j

        Call Run_PCFileCreate(0)

        Call Me.Close()

    End Sub

    Private Sub Bt_Cancel_Click(sender As Object, e As EventArgs) Handles Bt_Cancel.Click
        ' Cancel skips printing but still runs the file step that OK runs.
        Call Run_PCFileCreate(0)

        Call Me.Close()

    End Sub

    Private Sub Btn_HR_Click(sender As Object, e As EventArgs) Handles Btn_HR000.Click, Btn_HR100.Click, Btn_HR200.Click, Btn_HR300.Click, Btn_HR010.Click, Btn_HR110.Click, Btn_HR210.Click, Btn_HR310.Click, Btn_HR001.Click, Btn_HR101.Click, Btn_HR201.Click, Btn_HR301.Click, Btn_HR011.Click, Btn_HR111.Click, Btn_HR211.Click, Btn_HR311.Click, Btn_HR002.Click, Btn_HR102.Click, Btn_HR202.Click, Btn_HR302.Click, Btn_HR012.Click, Btn_HR112.Click, Btn_HR212.Click, Btn_HR312.Click, Btn_HR003.Click, Btn_HR103.Click, Btn_HR203.Click, Btn_HR303.Click, Btn_HR013.Click, Btn_HR113.Click, Btn_HR213.Click, Btn_HR313.Click, Btn_HR400.Click, Btn_HR410.Click, Btn_HR401.Click, Btn_HR411.Click, Btn_HR402.Click, Btn_HR412.Click, Btn_HR403.Click, Btn_HR413.Click
        Dim Btn As Button = sender
        Dim k, n, p, Nm As Integer

        ' After the six characters of "Btn_HR", the digits give the combo indices k and n and the
        ' action p. For example, Btn_HR312 gives k=3, n=1 and p=2 (step forward).
        k = Val(Mid(Btn.Name, 7, 1))
        n = Val(Mid(Btn.Name, 8, 1))
        p = Val(Mid(Btn.Name, 9, 1))

        Nm = Cmb_HR_gm(k, n).SelectedIndex
        Dim nmMax As Integer = Cmb_HR_gm(k, n).Items.Count - 1

        ' 0 selects the first item, 1 the previous, 2 the next and 3 the last, clamped to the
        ' list. With 5 items and index 4, p=2 gives 5, which is clamped back to 4. With nothing
        ' selected (-1), p=1 gives -2, which is clamped to 0, and p=2 gives 0.
        Select Case p
            Case 0
                Nm = 0
            Case 1
                Nm -= 1
                If Nm < 0 Then Nm = 0
            Case 2
                Nm += 1
                If Nm > nmMax Then Nm = nmMax
            Case 3
                Nm = nmMax
        End Select
        ' Assigning a different index raises the combo's SelectedIndexChanged event, so any
        ' refresh hooked to that combo runs from here.
        Cmb_HR_gm(k, n).SelectedIndex = Nm

    End Sub

    ''' <summary>
    ''' Refreshes the Uk grids of panel p for the chosen item. The selected index is used directly
    ''' as the item number.
    ''' </summary>
    Private Sub Cmb_Uk_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Uk001.SelectedIndexChanged, Cmb_Uk000.SelectedIndexChanged
        Dim Cmb As ComboBox
        Dim Gk_nm, Uk_nm, p As Integer

        Cmb = sender

        Uk_nm = Cmb.SelectedIndex
        ' The ninth character is the last digit of a name such as "Cmb_Uk001", so this gives p=1
        ' and "Cmb_Uk000" gives p=0.
        p = Val(Mid(Cmb.Name, 9, 1))

        Call Set_Grid_TK_Uk_Data(GridofTK_Uk(p), Uk_nm, p)
        Call Set_Grid_HTK_Uk_Data(GridofHTK_Uk(p), Uk_nm, p)

        ' Nine per-item grids, numbered 0 to 8, exist for each panel.
        For Gk_nm = 0 To 8
            Call Set_Grid_Gk_Uk_Data(GridofGnk_Uk(p, Gk_nm), Gk_nm, Uk_nm, p)
        Next

    End Sub

    Private Sub Cmb_Rn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Rn001.SelectedIndexChanged, Cmb_Rn000.SelectedIndexChanged
        Dim Cmb As ComboBox
        Dim Gk_nm, Rn_nm, Rn_cmb_n, p As Integer

        Cmb = sender

        ' Unlike the Uk, Sr and Sk handlers, the selected position is mapped through Rn_Cmb_nm to
        ' get the item number.
        Rn_cmb_n = Cmb.SelectedIndex
        p = Val(Mid(Cmb.Name, 9, 1))
        Rn_nm = Rn_Cmb_nm(Rn_cmb_n)

        ' These two routines receive no p and combine the checks for both panels, so both panels
        ' show the same summary for a given item.
        Call Set_Grid_TK_Rn_Data(GridofTK_Rn(p), Rn_nm)
        Call Set_Grid_HTK_Rn_Data(GridofHTK_Rn(p), Rn_nm)

        For Gk_nm = 0 To 8
            Call Set_Grid_Gk_Rn_Data(GridofGnk_Rn(p, Gk_nm), Gk_nm, Rn_nm, p)
        Next

    End Sub

    Private Sub Cmb_Sr_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Sr001.SelectedIndexChanged, Cmb_Sr000.SelectedIndexChanged
        Dim Cmb As ComboBox
        Dim Gk_nm, Sr_nm, p As Integer

        Cmb = sender

        Sr_nm = Cmb.SelectedIndex
        p = Val(Mid(Cmb.Name, 9, 1))

        Call Set_Grid_TK_Sr_Data(GridofTK_Sr(p), Sr_nm)
        ' The Sr summary grid is filled by the Sk routine with sw=1, while the Sk handler passes
        ' sw=0. The same sw is passed through to the check functions.
        Call Set_Grid_HTK_Sk_Data(GridofHTK_Sr(p), Sr_nm, 1)   '上階の場合(3)あり

        For Gk_nm = 0 To 8
            Call Set_Grid_Gk_Sr_Data(GridofGnk_Sr(p, Gk_nm), Gk_nm, Sr_nm, p)
        Next

    End Sub

    Private Sub Cmb_Sk_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Sk001.SelectedIndexChanged, Cmb_Sk000.SelectedIndexChanged
        Dim Cmb As ComboBox
        Dim Gk_nm, Sk_nm, p As Integer

        Cmb = sender

        Sk_nm = Cmb.SelectedIndex
        p = Val(Mid(Cmb.Name, 9, 1))

        Call Set_Grid_TK_Sk_Data(GridofTK_Sk(p), Sk_nm)
        Call Set_Grid_HTK_Sk_Data(GridofHTK_Sk(p), Sk_nm, 0)

        ' The Sk handler has eleven per-item grids (0 to 10), where the Uk, Rn and Sr handlers
        ' have nine.
        For Gk_nm = 0 To 10
            Call Set_Grid_Gk_Sk_Data(GridofGnk_Sk(p, Gk_nm), Gk_nm, Sk_nm, p)
        Next

    End Sub

    Private Sub Cmb_Yk_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Yk001.SelectedIndexChanged, Cmb_Yk000.SelectedIndexChanged
        Dim Cmb As ComboBox
        Dim Gk_nm, Yk_nm, ny, p As Integer

        Cmb = sender

        Yk_nm = Cmb.SelectedIndex
        p = Val(Mid(Cmb.Name, 9, 1))

        ' For each of the two ny values it fills one summary grid and two per-item grids. That is
        ' six grids per panel.
        For ny = 0 To 1
            Call Set_Grid_TK_Yk_Data(GridofTK_Yk(ny, p), ny, Yk_nm, p)

            For Gk_nm = 0 To 1
                Call Set_Grid_Gk_Yk_Data(GridofGnk_Yk(ny, p, Gk_nm), Gk_nm, ny, Yk_nm, p)
            Next
        Next

    End Sub


    ''' <summary>
    ''' Lays out a two-column grid whose row count depends on sw. Height is the header height plus
    ''' 22 per row, and width is 1 plus 70 per column. For sw=0 that is 49+7×22=203 high and
    ''' 1+2×70=141 wide. For sw=3 it is 22+4×22=110 high. An sw outside 0 to 4 leaves RowCount
    ''' unchanged.
    ''' </summary>
    Private Sub Set_Grid_TK_Hr(ByVal Grid As AEC_GRID, ByVal sw As Integer)
        Dim j As Integer
        Dim h, w As Single

        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing               '列見出し高さの固定

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter                   '行の見出し   文字位置設定
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter                '列の見出し   文字位置設定

        Grid.ColumnHeadersHeight = 24 * 2 + 1 '見出しの高さ
        Grid.RowHeadersWidth = 18 * 10 '行見出しの幅
        Grid.RowHeadersVisible = False                                                                          '行見出し表示設定

        Grid.BorderStyle = BorderStyle.None                                                                     '枠の非表示

        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect

        ' Only columns 0 and 1 get headers, and the data routines write only these two columns.
        Grid.Columns(0).HeaderCell.Value = "上側"
        Grid.Columns(1).HeaderCell.Value = "下側"

        Select Case sw
            Case 0, 1
                ' Seven rows fit the fill pattern used by the TK data routines. Row 0 holds one
                ' value and rows 2j+1 and 2j+2 hold up to three tiers (j=0 to 2).
                Grid.RowCount = 7
            Case 2
                Grid.RowCount = 2
            Case 3      '上階チェック用
                Grid.ColumnHeadersHeight = 22
                Grid.RowCount = 4
            Case 4
                Grid.RowCount = 7
        End Select

        w = 1
        h = Grid.ColumnHeadersHeight
        For j = 0 To Grid.RowCount - 1
            Grid.Rows(j).Height = 22
            h += Grid.Rows(j).Height
        Next j
        For j = 0 To Grid.Columns.Count - 1
            Grid.Columns(j).DefaultCellStyle.Font = moFnt

            Grid.Columns(j).Width = 70
            w += Grid.Columns(j).Width
        Next j
        Grid.Width = w
        Grid.Height = h

        ' Making (0,0) current and then deselecting it leaves no cell highlighted. Any exception
        ' is discarded, for example when the grid has no rows, so the sizing above still stands.
        Try
            Grid.CurrentCell = Grid(0, 0)                                                                       'ｶﾚﾝﾄｾﾙ設定
            Grid.CurrentCell.Selected = False                                                                   'ｶﾚﾝﾄｾﾙ選択
            Grid.CurrentRow.Selected = False                                                                    'ｶﾚﾝﾄ行選択
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Lays out a single-row grid with no headers. This fits the one cell (row 0, column 0) that
    ''' the HTK routines write. Height is 1+22=23 and width is 1 plus 140 per column, so one column
    ''' gives 141.
    ''' </summary>
    Private Sub Set_Grid_TK_Hr_Hky(ByVal Grid As AEC_GRID)
        Dim j As Integer
        Dim h, w As Single

        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing               '列見出し高さの固定

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter                   '行の見出し   文字位置設定
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter                '列の見出し   文字位置設定

        Grid.ColumnHeadersHeight = 20 '見出しの高さ
        Grid.RowHeadersWidth = 10 * 18  '行見出しの幅
        Grid.RowHeadersVisible = False                                                                          '行見出し表示設定
        Grid.ColumnHeadersVisible = False                                                                       '列見出し表示設定

        Grid.BorderStyle = BorderStyle.None                                                                     '枠の非表示

        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect

        Grid.RowCount = 1

        w = 1
        h = 1
        For j = 0 To Grid.RowCount - 1
            Grid.Rows(j).Height = 22
            h += Grid.Rows(j).Height
        Next j
        For j = 0 To Grid.Columns.Count - 1
            Grid.Columns(j).DefaultCellStyle.Font = moFnt
            Grid.Columns(j).Width = 7 * 20  '140
            w += Grid.Columns(j).Width
        Next j
        Grid.Width = w
        Grid.Height = h

        Try
            Grid.CurrentCell = Grid(0, 0)                                                                       'ｶﾚﾝﾄｾﾙ設定
            Grid.CurrentCell.Selected = False                                                                   'ｶﾚﾝﾄｾﾙ選択
            Grid.CurrentRow.Selected = False                                                                    'ｶﾚﾝﾄ行選択
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills column k (0 upper, 1 lower, matching the headers) for item n and panel p. Colors come
    ''' from the check: zero gives OK_Color and any other value gives NG_Color. Row 0 holds m_dy
    ''' rounded to an integer, then each tier j holds DKEI in row 2j+1 and TKDN in row 2j+2. Tiers
    ''' from TKDan up to 2 are blanked, so TKDan=2 fills rows 1 to 4 and clears rows 5 and 6.
    ''' TKDan=0 clears rows 1 to 6.
    ''' </summary>
    Private Sub Set_Grid_TK_Uk_Data(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)                                         '解析モデル

        Dim j, k As Integer

        '梁下 上側 下側()

        For k = 0 To 1
            If Uke.jbp(n).Chk_Genk_Rslt_All(p, k) = 0 Then
                For j = 0 To Grid.Rows.Count - 1
                    Grid.Rows(j).Cells(k).Style.ForeColor = Mj_Color
                    Grid.Rows(j).Cells(k).Style.BackColor = OK_Color
                Next
            Else
                For j = 0 To Grid.Rows.Count - 1
                    Grid.Rows(j).Cells(k).Style.ForeColor = Mj_Color
                    Grid.Rows(j).Cells(k).Style.BackColor = NG_Color
                Next
            End If

            Grid.Rows(0).Cells(k).Value = Format(Uke.jbp(n).Uk(p).m_dy(k), "##0")
            For j = 0 To Uke.jbp(n).Uk(p).TKDan(k) - 1
                Grid.Rows(2 * j + 1).Cells(k).Value = Format(Uke.jbp(n).Uk(p).DKEI(k, j), "#0")
                Grid.Rows(2 * j + 2).Cells(k).Value = Format(Uke.jbp(n).Uk(p).TKDN(k, j), "#0")
            Next

            For j = Uke.jbp(n).Uk(p).TKDan(k) To 2
                Grid.Rows(2 * j + 1).Cells(k).Value = ""
                Grid.Rows(2 * j + 2).Cells(k).Value = ""
            Next
        Next

        ' Every cell is made read-only after filling, because the form only displays results.
        For j = 0 To Grid.Rows.Count - 1
            For k = 0 To Grid.Columns.Count - 1
                Grid.Rows(j).Cells(k).ReadOnly = True
            Next
        Next

    End Sub

    Private Sub Set_Grid_TK_Rn_Data(ByVal Grid As AEC_GRID, ByVal n As Integer)                                         '解析モデル
        Dim j, k As Integer

        Dim Chk As Integer

        '梁下 上側 下側()

        For k = 0 To 1
            ' The checks for both indices 0 and 1 are summed, so a nonzero sum from either side
            ' marks the whole column NG.
            Chk = Syk.jbp(n).Chk_Genk_Rslt_Rn_All(0, k) + Syk.jbp(n).Chk_Genk_Rslt_Rn_All(1, k)
            If Chk = 0 Then
                For j = 0 To Grid.Rows.Count - 1
                    Grid.Rows(j).Cells(k).Style.ForeColor = Mj_Color
                    Grid.Rows(j).Cells(k).Style.BackColor = OK_Color
                Next
            Else
                For j = 0 To Grid.Rows.Count - 1
                    Grid.Rows(j).Cells(k).Style.ForeColor = Mj_Color
                    Grid.Rows(j).Cells(k).Style.BackColor = NG_Color
                Next
            End If

            Grid.Rows(0).Cells(k).Value = Format(Syk.jbp(n).Sk.m_dy(k), "##0")
            For j = 0 To Syk.jbp(n).Sk.TKDan(k) - 1
                Grid.Rows(2 * j + 1).Cells(k).Value = Format(Syk.jbp(n).Sk.DKEI(k, j), "#0")
                Grid.Rows(2 * j + 2).Cells(k).Value = Format(Syk.jbp(n).Sk.TKDN(k, j), "#0")
            Next

            For j = Syk.jbp(n).Sk.TKDan(k) To 2
                Grid.Rows(2 * j + 1).Cells(k).Value = ""
                Grid.Rows(2 * j + 2).Cells(k).Value = ""
            Next
        Next

        For j = 0 To Grid.Rows.Count - 1
            For k = 0 To Grid.Columns.Count - 1
                Grid.Rows(j).Cells(k).ReadOnly = True
            Next
        Next

    End Sub

    Private Sub Set_Grid_TK_Sk_Data(ByVal Grid As AEC_GRID, ByVal n As Integer)                                         '解析モデル
        Dim k As Integer

        '鉛直部材の構成

        For k = 0 To 1
            ' When PCDN(k) is zero, both rows of the column are blank. Otherwise row 0 shows
            ' khn.K_DKe(0) to one decimal and row 1 shows the count. No colors are set here.
            If Syk.jbp(n).PC.PCDN(k) = 0 Then
                Grid.Rows(0).Cells(k).Value = ""
                Grid.Rows(1).Cells(k).Value = ""
            Else
                Grid.Rows(0).Cells(k).Value = Format(khn.K_DKe(0), "##0.0")
                Grid.Rows(1).Cells(k).Value = Format(Syk.jbp(n).PC.PCDN(k), "#0")
            End If
        Next

        For k = 0 To Grid.Rows.Count - 1
            For j As Integer = 0 To Grid.Columns.Count - 1
                Grid.Rows(k).Cells(j).ReadOnly = True
            Next
        Next

    End Sub

    Private Sub Set_Grid_TK_Sr_Data(ByVal Grid As AEC_GRID, ByVal n As Integer)                                         '解析モデル

        Dim k As Integer
        Dim Chk As Integer

        '梁下 上側 下側()
        For k = 0 To 1
            ' Items at or beyond Syk.np(0) get dash marks in rows 0 to 6. Their check and colors
            ' are skipped, so these cells keep whatever colors they had before.
            If n >= Syk.np(0) Then
                For j As Integer = 0 To 6
                    Grid.Rows(j).Cells(k).Value = "──"
                Next
            Else
                ' This uses three-way coloring. Zero gives OK, positive gives NG and negative
                ' gives Rs_Color. Rows 0 to 6 are written directly, so the grid needs seven rows.
                Chk = Syk.jbp(n).Chk_Genk_Rslt_Sr_All(0, k, n) + Syk.jbp(n).Chk_Genk_Rslt_Sr_All(1, k, n)
                If Chk = 0 Then
                    For j As Integer = 0 To 6
                        Grid.Rows(j).Cells(k).Style.ForeColor = Mj_Color
                        Grid.Rows(j).Cells(k).Style.BackColor = OK_Color
                    Next
                ElseIf Chk > 0 Then
                    For j As Integer = 0 To 6
                        Grid.Rows(j).Cells(k).Style.ForeColor = Mj_Color
                        Grid.Rows(j).Cells(k).Style.BackColor = NG_Color
                    Next
                Else
                    For j As Integer = 0 To 6
                        Grid.Rows(j).Cells(k).Style.ForeColor = Mj_Color
                        Grid.Rows(j).Cells(k).Style.BackColor = Rs_Color
                    Next
                End If

                Grid.Rows(0).Cells(k).Value = Format(Syk.jbp(n).Sk.m_dy(k), "##0")
                For j As Integer = 0 To Syk.jbp(n).Sk.TKDan(k) - 1
                    Grid.Rows(2 * j + 1).Cells(k).Value = Format(Syk.jbp(n).Sk.DKEI(k, j), "#0")
                    Grid.Rows(2 * j + 2).Cells(k).Value = Format(Syk.jbp(n).Sk.TKDN(k, j), "#0")
                Next

                For j As Integer = Syk.jbp(n).Sk.TKDan(k) To 2
                    Grid.Rows(2 * j + 1).Cells(k).Value = ""
                    Grid.Rows(2 * j + 2).Cells(k).Value = ""
                Next
            End If
        Next

        For k = 0 To Grid.Rows.Count - 1
            For j As Integer = 0 To Grid.Columns.Count - 1
                Grid.Rows(k).Cells(j).ReadOnly = True
            Next
        Next

    End Sub

    ''' <summary>
    ''' m is the ny index from the handler, n the item and p the panel. Both columns get the same
    ''' K_DKe(1) and HHons values, and only rows 0 and 1 differ per column k.
    ''' </summary>
    Private Sub Set_Grid_TK_Yk_Data(ByVal Grid As AEC_GRID, ByVal m As Integer, ByVal n As Integer, ByVal p As Integer)                                         '解析モデル

        Dim k As Integer

        '梁下 上側 下側()

        For k = 0 To 1
            Grid.Rows(0).Cells(k).Value = Format(Ykk.skn(n).B1B(m, k), "###0")
            Grid.Rows(1).Cells(k).Value = Format(Ykk.skn(n).Ykt(m, p, k), "###0")
            Grid.Rows(2).Cells(k).Value = Format(khn.K_DKe(1), "##0.0")
            ' HHons is read at m+1, so m=0 reads HHons(1) and m=1 reads HHons(2).
            Grid.Rows(3).Cells(k).Value = Format(khn.HHons(m + 1), "##0")
        Next

        For j As Integer = 0 To Grid.Rows.Count - 1
            For i As Integer = 0 To Grid.Columns.Count - 1
                Grid.Rows(j).Cells(i).ReadOnly = True
            Next
        Next

    End Sub

    ''' <summary>
    ''' Writes the single value cell and colors it. It is OK only when the two check values for
    ''' panel p sum to zero.
    ''' </summary>
    Private Sub Set_Grid_HTK_Uk_Data(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)  '解析モデル

        Grid.Rows(0).Cells(0).Value = Format(Uke.jbp(n).Uk(p).HTK.Kei, "##0")
        Grid.Rows(0).Cells(0).ReadOnly = True

        Dim Chk As Integer = 0
        For k As Integer = 0 To 1
            Chk += Uke.jbp(n).Chk_Genk_Rslt_Hky_All(p, k)
        Next

        If Chk = 0 Then
            Grid.Rows(0).Cells(0).Style.ForeColor = Mj_Color
            Grid.Rows(0).Cells(0).Style.BackColor = OK_Color
        Else
            Grid.Rows(0).Cells(0).Style.ForeColor = Mj_Color
            Grid.Rows(0).Cells(0).Style.BackColor = NG_Color
        End If

    End Sub

    Private Sub Set_Grid_HTK_Rn_Data(ByVal Grid As AEC_GRID, ByVal n As Integer)  '解析モデル

        ' The value comes from Syk's Sk data for item n. The color is OK only when all four check
        ' values sum to zero, across both first indices and both columns.
        Grid.Rows(0).Cells(0).Value = Format(Syk.jbp(n).Sk.HTK.Kei, "##0")
        Grid.Rows(0).Cells(0).ReadOnly = True

        Dim Chk As Integer = 0
        For j As Integer = 0 To 1
            For k As Integer = 0 To 1
                Chk += Syk.jbp(n).Chk_Genk_Rslt_Rn_Hky_All(j, k)
            Next
        Next

        If Chk = 0 Then
            Grid.Rows(0).Cells(0).Style.ForeColor = Mj_Color
            Grid.Rows(0).Cells(0).Style.BackColor = OK_Color
        Else
            Grid.Rows(0).Cells(0).Style.ForeColor = Mj_Color
            Grid.Rows(0).Cells(0).Style.BackColor = NG_Color
        End If

    End Sub

    ''' <summary>
    ''' Combines an Sk check and an Sr check per column and colors the single cell with the same
    ''' three-way rule as Set_Grid_TK_Sr_Data.
    ''' </summary>
    Private Sub Set_Grid_HTK_Sk_Data(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal sw As Integer)  '解析モデル
        Dim j, k As Integer
        Dim Chk As Integer = 0
        Dim Chks(1) As Integer
        Dim Chkr(1) As Integer

        Grid.Rows(0).Cells(0).Value = Format(Syk.jbp(n).Sk.HTK.Kei, "##0")
        Grid.Rows(0).Cells(0).ReadOnly = True

        Chks(0) = 0
        Chks(1) = 0

        'sw=1  上階
        For j = 0 To 1
            For k = 0 To 1
                Chks(k) += Syk.jbp(n).Chk_Genk_Rslt_Sk_Hky_All(j, k, n, sw)
                ' Chkr is not explicitly zeroed, but VB initializes Integer arrays to 0, so both
                ' arrays start from zero before these sums.
                Chkr(k) += Syk.jbp(n).Chk_Genk_Rslt_Sr_Hky_All(j, k, n, sw)
            Next
        Next
        For k = 0 To 1
            ' When both checks for a column are nonnegative, the smaller one is kept. If either is
            ' negative, the Sk value stands. For example, Chks=(2,0) and Chkr=(1,3) become
            ' Chks=(1,0).
            If Chks(k) >= 0 And Chkr(k) >= 0 Then If (Chks(k) > Chkr(k)) Then Chks(k) = Chkr(k)
        Next
        ' A negative column is dropped when the other column is nonnegative, and the total turns
        ' negative only when both are negative. For example, (0,-1) gives 0, so OK, while (-1,-2)
        ' gives -3, so Rs_Color.
        If Chks(0) >= 0 And Chks(1) >= 0 Then
            Chk = Chks(0) + Chks(1)
        ElseIf Chks(0) >= 0 And Chks(1) < 0 Then
            Chk = Chks(0)
        ElseIf Chks(0) < 0 And Chks(1) >= 0 Then
            Chk = Chks(1)
        Else
            Chk = Chks(0) + Chks(1)
        End If

        If Chk = 0 Then
            Grid.Rows(0).Cells(0).Style.ForeColor = Mj_Color
            Grid.Rows(0).Cells(0).Style.BackColor = OK_Color
        ElseIf Chk > 0 Then
            Grid.Rows(0).Cells(0).Style.ForeColor = Mj_Color
            Grid.Rows(0).Cells(0).Style.BackColor = NG_Color
        Else
            Grid.Rows(0).Cells(0).Style.ForeColor = Mj_Color
            Grid.Rows(0).Cells(0).Style.BackColor = Rs_Color
        End If

    End Sub

End Class

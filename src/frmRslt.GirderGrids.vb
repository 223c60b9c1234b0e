' Builds and fills the limit-state result grids on the result form: bending, shear, crack,
' carbonation, chloride ion and fatigue checks. Set_Grid_Gk_Rn must run first, because it creates
' the columns and rows (Index 0 to 8) and sets the sizes that the fillers then write into by fixed
' row and column numbers. Set_Grid_Gk_Rn_Data then either dashes out the whole grid, when the
' matching khn.sw_Cal_Gk switch is 0, or passes the grid to one filler per Index. Most fillers
' loop f = 0 and 1 over the two side columns (上側, 下側 are upper and lower side). Each filler writes
' values read from Syk.jbp(n).Hr(p) and colours a ratio cell by the sign of Chk_Genk_Rslt_Rn: zero
' gives OK_Color, positive gives NG_Color and negative gives a neutral background.
Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

#Region "限界状態グリッド生成"
#Region "限界状態グリッド生成"
    ''' <summary>
    ''' Lays out an empty, read-only grid for one check type chosen by Index (0 to 8) and sizes the
    ''' control exactly to its columns and rows. Indices 5 and 6 get a single column with hidden
    ''' headers. The others get two columns headed upper and lower side. Index 2 also hides its
    ''' column headers and gets no top-left caption.
    ''' </summary>
    Private Sub Set_Grid_Gk_Rn(ByVal Grid As AEC_GRID, ByVal Index As Integer)

        '------------------
        'グリッド初期設定
        '------------------
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeight = 23

        '------------------
        '列数,幅を設定
        '------------------
        Dim i As Integer
        ' Gx and Gy collect the pixel width and height so that Grid.Width and Grid.Height match
        ' the content. Gy starts at the header height when headers show, and at 1 when they are
        ' hidden.
        Dim Gx, Gy As Single
        Select Case Index
            Case 5, 6
                ' Set_GridofRowCount_TxtAll is called with 1 here and 2 below. After the 2 call
                ' the code addresses Columns(0) and Columns(1), so it depends on that call having
                ' created that many columns.
                Grid.Set_GridofRowCount_TxtAll(1)
                Grid.ColumnHeadersVisible = False
                Gy = 1
            Case Else
                Grid.Set_GridofRowCount_TxtAll(2)
                Grid.Columns(0).HeaderText = "上側"
                Grid.Columns(1).HeaderText = "下側"
                Gy = Grid.ColumnHeadersHeight
                If Index = 2 Then
                    Grid.ColumnHeadersVisible = False
                    Gy = 1
                End If

        End Select

        ' Fixes the row count and captions for each check. The fillers below write to exactly
        ' these row numbers, so adding or reordering rows here means changing the matching filler
        ' as well.
        Select Case Index
            Case 0  '#### 曲げ検討
                Grid.RowCount = 3
                Grid.TopLeftHeaderCell.Value = "曲げの検討"
                Grid.Rows(0).HeaderCell.Value = "設計用値 Md (kN・m)"
                Grid.Rows(1).HeaderCell.Value = "曲げ耐力 Mu (kN・m)"
                Grid.Rows(2).HeaderCell.Value = "γi・Md/Mu"
                Grid.RowHeadersWidth = 130

            Case 1  '#### せん断検討
                Grid.RowCount = 5
                Grid.TopLeftHeaderCell.Value = "せん断の検討"
                Grid.Rows(0).HeaderCell.Value = "設計用値 Vd (kN)"
                Grid.Rows(1).HeaderCell.Value = "Vcd (kN)"
                Grid.Rows(2).HeaderCell.Value = "Vsd (kN)"
                Grid.Rows(3).HeaderCell.Value = "Vyd (kN)"
                Grid.Rows(4).HeaderCell.Value = "γi・Vd/Vyd"
                Grid.RowHeadersWidth = 125

            Case 2  '#### せん断検討２
                Grid.RowCount = 2
                Grid.Rows(0).HeaderCell.Value = "Vwcd (kN)"
                Grid.Rows(1).HeaderCell.Value = "γi・Vd/Vwcd"
                Grid.RowHeadersWidth = 125

            Case 3  '#### ひび割れ検討
                Grid.RowCount = 4
                Grid.TopLeftHeaderCell.Value = "曲げひび割れの検討"
                Grid.Rows(0).HeaderCell.Value = "設計用値 Md (kN・m)"
                Grid.Rows(1).HeaderCell.Value = "増加応力度"
                Grid.Rows(2).HeaderCell.Value = "許容ひび割れ幅"
                Grid.Rows(3).HeaderCell.Value = "ひび割れ幅 W"
                Grid.RowHeadersWidth = 130

            ' Shear stress check for the serviceability case. Rows 2 and 3 may later be dashed out
            ' by Set_Grid_Gk_Rn_Data_sg_s.
            Case 4
                Grid.RowCount = 4
                Grid.TopLeftHeaderCell.Value = "せん断の検討"
                Grid.Rows(0).HeaderCell.Value = "設計用値 Vd (kN)"
                Grid.Rows(1).HeaderCell.Value = "Vcd×0.7"
                Grid.Rows(2).HeaderCell.Value = "σwd"
                Grid.Rows(3).HeaderCell.Value = "σwdの制限値"
                Grid.RowHeadersWidth = 120

            Case 5
                Grid.RowCount = 3
                Grid.TopLeftHeaderCell.Value = "中性化"
                Grid.Rows(0).HeaderCell.Value = "yd"
                Grid.Rows(1).HeaderCell.Value = "ylim"
                Grid.Rows(2).HeaderCell.Value = "yd/ylim"
                Grid.RowHeadersWidth = 110

            Case 6  '#### 塩化
                Grid.RowCount = 3
                Grid.TopLeftHeaderCell.Value = "塩化物イオン濃度"
                Grid.Rows(0).HeaderCell.Value = "Cd"
                Grid.Rows(1).HeaderCell.Value = "Clim"
                Grid.Rows(2).HeaderCell.Value = "γi･Cd/Clim"
                Grid.RowHeadersWidth = 110

            Case 7  '#### 曲げ検討
                Grid.RowCount = 4
                Grid.TopLeftHeaderCell.Value = "曲げの検討"
                Grid.Rows(0).HeaderCell.Value = "設計疲労強度 fsrd"
                Grid.Rows(1).HeaderCell.Value = "γi･σrd/(fsrd/γb)"
                Grid.Rows(2).HeaderCell.Value = "設計疲労強度 fcrd"
                Grid.Rows(3).HeaderCell.Value = "γi･σrd/(fcrd/γb)"
                Grid.RowHeadersWidth = 130

            Case 8  '#### せん断検討
                Grid.RowCount = 4
                Grid.TopLeftHeaderCell.Value = "せん断の検討"
                Grid.Rows(0).HeaderCell.Value = "設計せん断耐力 Vrcd"
                Grid.Rows(1).HeaderCell.Value = "γi･Vrd/(Vrcd/γb)"
                Grid.Rows(2).HeaderCell.Value = "設計疲労強度 f'srd"
                Grid.Rows(3).HeaderCell.Value = "γi･σwrd/(f'srd/γb)"
                Grid.RowHeadersWidth = 140

        End Select

        ' Row headers are hidden after their captions and widths are set. That is why the width
        ' sum below counts only the data columns and leaves RowHeadersWidth out.
        Grid.BorderStyle = BorderStyle.None
        Grid.RowHeadersVisible = False

        For i = 0 To Grid.Columns.Count - 1
            Grid.Columns(i).DefaultCellStyle.Font = moFnt
            Grid.Columns(i).Width = 80
        Next

        ' 全体のセル幅をたす
        Gx = 1
        ' Example: two columns of 80 give Gx = 1 + 160 = 161. The single-column grids of Index 5
        ' and 6 give 81.
        For i = 0 To Grid.Columns.Count - 1
            Gx = Gx + Grid.Columns(i).Width
        Next

        ' 行幅を揃える
        For i = 0 To Grid.Rows.Count - 1
            Grid.Rows(i).Height = 20
            ' Only visible rows add height. Example: Index 0 with headers shown gives Gy = 23 + 3
            ' × 20 = 83. Index 2 gives 1 + 2 × 20 = 41. Index 5 gives 1 + 3 × 20 = 61.
            If Grid.Rows(i).Visible Then Gy = Gy + Grid.Rows(i).Height
        Next
        Grid.Width = CInt(Gx)
        Grid.Height = CInt(Gy)

        For i = 0 To Grid.Rows.Count - 1
            For j As Integer = 0 To Grid.Columns.Count - 1
                Grid.Rows(i).Cells(j).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' Every cell starts blank and read-only, so a filler that skips a cell leaves it
                ' empty and not editable.
                Grid.Rows(i).Cells(j).Value = ""
                Grid.Rows(i).Cells(j).ReadOnly = True
            Next
        Next

        ' Makes (0,0) the current cell and then deselects it and its row, so no cell shows as
        ' highlighted when the grid first appears. Any exception raised here is ignored.
        Try
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fills a grid that Set_Grid_Gk_Rn built with the same Index. Array b maps Index to the second
    ''' subscript of khn.sw_Cal_Gk(3, ...): indexes 0 to 2 map to 0, 3 and 4 map to 1, 7 and 8 map
    ''' to 2, 5 maps to 3 and 6 maps to 4. Example: Index 4 reads sw_Cal_Gk(3, 1). An Index outside
    ''' 0 to 8 fails on b.
    ''' </summary>
    Private Sub Set_Grid_Gk_Rn_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal n As Integer, ByVal p As Integer)
        Dim b As Integer() = {0, 0, 0, 1, 1, 3, 4, 2, 2}
        If khn.sw_Cal_Gk(3, b(Index)) = 0 Then
            '外力時の検討でシーケンスを省く場合
            Dim i, j As Integer
            ' When the switch is 0, every cell gets a dash with the Rs_Color background, and no
            ' filler runs.
            For i = 0 To Grid.Rows.Count - 1
                For j = 0 To Grid.Columns.Count - 1
                    Grid.Rows(i).Cells(j).Value = "───"
                    Grid.Rows(i).Cells(j).Style.ForeColor = Mj_Color
                    Grid.Rows(i).Cells(j).Style.BackColor = Rs_Color
                Next
            Next

            ' The chloride panel and labels at slot (1, p) are hidden here and shown again in Case
            ' 6 below, so they follow whether the check was run.
            Select Case Index
                Case 6
                    Pnl_Cl(1, p).Visible = False
                    Lbl_Hr(1, p).Visible = False
                    Lbl_Cn(1, p).Visible = False
            End Select

            Exit Sub
        End If

        ' Dispatches to one filler per Index. Index 5 reads only khn values, so it takes neither n
        ' nor p.
        Select Case Index
            Case 0
                Set_Grid_Gk_Rn_Data_eg_m(Grid, n, p)
            Case 1
                Set_Grid_Gk_Rn_Data_eg_s1(Grid, n, p)
            Case 2
                Set_Grid_Gk_Rn_Data_eg_s2(Grid, n, p)
            Case 3
                Set_Grid_Gk_Rn_Data_sg_m(Grid, n, p)
            Case 4
                Set_Grid_Gk_Rn_Data_sg_s(Grid, n, p)
            Case 5
                Set_Grid_Gk_Rn_Data_kg_y(Grid)
            Case 6
                Pnl_Cl(1, p).Visible = True
                Lbl_Hr(1, p).Visible = True
                Lbl_Cn(1, p).Visible = True
                Set_Grid_Gk_Rn_Data_kg_c(Grid, n, p)
            Case 7
                Set_Grid_Gk_Rn_Data_hg_m(Grid, n, p)
            Case 8
                Set_Grid_Gk_Rn_Data_hg_s(Grid, n, p)
        End Select

    End Sub

    ''' <summary>
    ''' Bending ultimate-limit check for the two columns. The Do ... Loop While form runs its body
    ''' for f = 0 and then f = 1, and stops once f reaches 2. When Sk.mdAs(f) is 0 that column's
    ''' values are blanked, yet its ratio cell is still coloured from the check result.
    ''' </summary>
    Private Sub Set_Grid_Gk_Rn_Data_eg_m(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim f As Integer = 0
        Do
            If Syk.jbp(n).Sk.mdAs(f) <> 0.0 Then
                ' "###0.000" always prints three decimals. For example, 12.3456 prints as 12.346.
                Grid.Rows(0).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rns.m_dMdeg(f), "###0.000")
                Grid.Rows(1).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.m_dMud(f), "###0.000")
                Grid.Rows(2).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.egMdMu(f), "##0.000")
            Else
                Grid.Rows(0).Cells(f).Value = ""
                Grid.Rows(1).Cells(f).Value = ""
                Grid.Rows(2).Cells(f).Value = ""
            End If

            ' The first argument 0 picks the bending check. A negative result means no judgement,
            ' and it gives the Rs_Color background with no foreground change.
            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Rn(0, p, f, 0))
                Case Is = 0
                    Grid.Rows(2).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(2).Cells(f).Style.BackColor = OK_Color
                Case Is > 0
                    Grid.Rows(2).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(2).Cells(f).Style.BackColor = NG_Color
                Case Is < 0
                    Grid.Rows(2).Cells(f).Style.BackColor = Rs_Color
            End Select

            f += 1
        Loop While (f <= 1)
    End Sub

    ''' <summary>
    ''' Shear ultimate-limit check, following the same pattern as bending. Rows 0 to 4 are Vd, Vcd,
    ''' Vsd, Vyd and the ratio, and they are blanked when Sk.mdAs(f) is 0.
    ''' </summary>
    Private Sub Set_Grid_Gk_Rn_Data_eg_s1(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim f As Integer = 0
        Do
            If Syk.jbp(n).Sk.mdAs(f) <> 0.0 Then
                Grid.Rows(0).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rns.m_dSdeg(f), "###0.000")
                Grid.Rows(1).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.m_dVcdeg(f), "###0.000")
                Grid.Rows(2).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.m_dVsdeg(f), "###0.000")
                Grid.Rows(3).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.m_dVydeg(f), "###0.000")
                Grid.Rows(4).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.egVdVyd(f), "###0.000")
            Else
                Grid.Rows(0).Cells(f).Value = ""
                Grid.Rows(1).Cells(f).Value = ""
                Grid.Rows(2).Cells(f).Value = ""
                Grid.Rows(3).Cells(f).Value = ""
                Grid.Rows(4).Cells(f).Value = ""
            End If

            ' Check 1 colours the ratio in row 4. Here a negative result gives a white background
            ' rather than Rs_Color.
            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Rn(1, p, f, 0))
                Case Is = 0
                    Grid.Rows(4).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(4).Cells(f).Style.BackColor = OK_Color
                Case Is > 0
                    Grid.Rows(4).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(4).Cells(f).Style.BackColor = NG_Color
                Case Is < 0
                    Grid.Rows(4).Cells(f).Style.BackColor = Color.White
            End Select

            f += 1
        Loop While (f <= 1)
    End Sub

    ''' <summary>
    ''' Second shear check, shown in the headerless Index 2 grid: the web value and its ratio for
    ''' each side.
    ''' </summary>
    Private Sub Set_Grid_Gk_Rn_Data_eg_s2(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim f As Integer = 0
        Do
            If Syk.jbp(n).Sk.mdAs(f) <> 0.0 Then
                Grid.Rows(0).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.m_dVwdeg(f), "###0.000")
                Grid.Rows(1).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.egVdVwd(f), "###0.000")
            Else
                Grid.Rows(0).Cells(f).Value = ""
                Grid.Rows(1).Cells(f).Value = ""
            End If

            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Rn(2, p, f, 0))
                Case Is = 0
                    Grid.Rows(1).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(1).Cells(f).Style.BackColor = OK_Color
                Case Is > 0
                    Grid.Rows(1).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(1).Cells(f).Style.BackColor = NG_Color
                Case Is < 0
                    Grid.Rows(1).Cells(f).Style.BackColor = Color.White
            End Select

            f += 1
        Loop While (f <= 1)
    End Sub

    ''' <summary>
    ''' Crack-width check. Unlike the fillers above, it has no Sk.mdAs guard, so all four rows are
    ''' always written for both sides.
    ''' </summary>
    Private Sub Set_Grid_Gk_Rn_Data_sg_m(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim f As Integer = 0
        Do
            Grid.Rows(0).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rns.m_dMdsg(f), "##0.000")
            Grid.Rows(1).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.m_dSgse(f), "##0.000")
            Grid.Rows(2).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.wlim(f), "##0.000")
            Grid.Rows(3).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.m_dwsg(f), "##0.000")

            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Rn(3, p, f, 0))
                Case Is = 0
                    Grid.Rows(3).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(3).Cells(f).Style.BackColor = OK_Color
                Case Is > 0
                    Grid.Rows(3).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(3).Cells(f).Style.BackColor = NG_Color
                Case Is < 0
                    Grid.Rows(3).Cells(f).Style.BackColor = Color.White
            End Select

            f += 1
        Loop While (f <= 1)
    End Sub

    ''' <summary>
    ''' Serviceability shear check. Row 1 always shows 0.7 × Vcd. Row 2 (σwd) and row 3 (its limit
    ''' khn.TKsg) are shown only when Vd reaches 0.7 × Vcd and Sk.HTK.Kei &gt; 0. Otherwise they are
    ''' dashed.
    ''' </summary>
    Private Sub Set_Grid_Gk_Rn_Data_sg_s(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim f As Integer = 0
        Do
            Grid.Rows(0).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rns.m_dSdsg(f), "##0.000")
            Grid.Rows(1).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.m_dVcdsg(f) * 0.7, "##0.000")

            ' Example: with Vcd = 100 and Vd = 60, 0.7 × Vcd = 70 > 60, so σwd is not needed and
            ' rows 2 and 3 are dashed. With Vd = 80 the else branch runs.
            If Syk.jbp(n).Hr(p).Rng.m_dVcdsg(f) * 0.7 > Syk.jbp(n).Hr(p).Rns.m_dSdsg(f) Then
                'Vcdx0.7のほうが大きければ
                For R As Integer = 2 To 3
                    Grid.Rows(R).Cells(f).Value = "───"
                    Grid.Rows(R).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(R).Cells(f).Style.BackColor = Rs_Color
                Next
            Else
                If Syk.jbp(n).Sk.HTK.Kei > 0.0 Then
                    Grid.Rows(2).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.m_dSgwds(f), "##0.0")
                    Grid.Rows(3).Cells(f).Value = Format(khn.TKsg, "##0.0")
                Else
                    For R As Integer = 2 To 3
                        Grid.Rows(R).Cells(f).Value = "───"
                        Grid.Rows(R).Cells(f).Style.ForeColor = Mj_Color
                        Grid.Rows(R).Cells(f).Style.BackColor = Rs_Color
                    Next
                End If
            End If

            ' The result with last argument 1 judges row 1. Only when it is negative is the second
            ' result (last argument 2) used to colour the σwd cell in row 2. In the other cases
            ' row 2 gets the Rs_Color background.
            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Rn(4, p, f, 1))
                Case Is = 0
                    Grid.Rows(1).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(1).Cells(f).Style.BackColor = OK_Color
                    Grid.Rows(2).Cells(f).Style.BackColor = Rs_Color

                Case Is > 0
                    Grid.Rows(1).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(1).Cells(f).Style.BackColor = NG_Color
                    Grid.Rows(2).Cells(f).Style.BackColor = Rs_Color

                Case Is < 0
                    Grid.Rows(1).Cells(f).Style.BackColor = Rs_Color
                    Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Rn(4, p, f, 2))
                        Case Is = 0
                            Grid.Rows(2).Cells(f).Style.ForeColor = Mj_Color
                            Grid.Rows(2).Cells(f).Style.BackColor = OK_Color
                        Case Is > 0
                            Grid.Rows(2).Cells(f).Style.ForeColor = Mj_Color
                            Grid.Rows(2).Cells(f).Style.BackColor = NG_Color
                        Case Is < 0
                            Grid.Rows(2).Cells(f).Style.BackColor = Color.White
                    End Select
            End Select

            f += 1
        Loop While (f <= 1)
    End Sub

    ''' <summary>
    ''' Carbonation check, written to the single column. The subscript f is fixed at 2 for both
    ''' khn.mdYd and khn.Ylim.
    ''' </summary>
    Private Sub Set_Grid_Gk_Rn_Data_kg_y(ByVal Grid As AEC_GRID)
        Dim f As Integer = 2
        Grid.Rows(0).Cells(0).Value = Format(khn.mdYd(f), "##0.000")
        Grid.Rows(1).Cells(0).Value = Format(khn.Ylim(f), "##0.000")
        ' The ratio is worked out here rather than read. Example: Gi(1,4) = 1.0, yd = 10 and ylim
        ' = 20 give 0.500. Unlike the other checks, this cell is not coloured.
        Grid.Rows(2).Cells(0).Value = Format(khn.Gi(1, 4) * khn.mdYd(f) / khn.Ylim(f), "##0.000")
    End Sub

    ''' <summary>
    ''' Chloride ion check. Cd and the ratio come from Rng, and the limit comes from khn.Clim at a
    ''' fixed subscript of 2.
    ''' </summary>
    Private Sub Set_Grid_Gk_Rn_Data_kg_c(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim f As Integer = 2
        Grid.Rows(0).Cells(0).Value = Format(Syk.jbp(n).Hr(p).Rng.Cd, "##0.000")
        Grid.Rows(1).Cells(0).Value = Format(khn.Clim(f), "##0.000")
        Grid.Rows(2).Cells(0).Value = Format(Syk.jbp(n).Hr(p).Rng.CdClim, "##0.000")
        ' The text that Disp_Ion_Graph returns becomes the label. The value "XXX" is treated as no
        ' result and hides both labels.
        Lbl_Hr(1, p).Text = Disp_Ion_Graph(Pic_Hg(1, p), Pic_Hr(1, p), f, Syk.jbp(n).Hr(p).Rng.Dd, Syk.jbp(n).Hr(p).Rng.Cjkg(1))
        If Lbl_Hr(1, p).Text = "XXX" Then
            Lbl_Hr(1, p).Visible = False
            Lbl_Cn(1, p).Visible = False
        Else
            Lbl_Hr(1, p).Visible = True
            Lbl_Cn(1, p).Visible = True
        End If

        ' Uses a literal 1 as the third argument, not a side loop variable, because this grid has
        ' a single column.
        Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Rn(5, p, 1, 0))
            Case Is = 0
                Grid.Rows(2).Cells(0).Style.ForeColor = Mj_Color
                Grid.Rows(2).Cells(0).Style.BackColor = OK_Color
            Case Is > 0
                Grid.Rows(2).Cells(0).Style.ForeColor = Mj_Color
                Grid.Rows(2).Cells(0).Style.BackColor = NG_Color
            Case Is < 0
                Grid.Rows(2).Cells(0).Style.BackColor = Color.White
        End Select
    End Sub

    ''' <summary>
    ''' Fatigue bending check for both sides, with steel rows (0, 1) and concrete rows (2, 3). Each
    ''' ratio row is coloured by its own result: last argument 1 for row 1 and last argument 2 for
    ''' row 3.
    ''' </summary>
    Private Sub Set_Grid_Gk_Rn_Data_hg_m(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim f As Integer = 0
        Do
            Grid.Rows(0).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.Fsrd(f), "##0.000")
            Grid.Rows(1).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.hgSgFsrd(f), "##0.000")
            Grid.Rows(2).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.Fcrd(f), "##0.000")
            Grid.Rows(3).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.hgSgFcrd(f), "##0.000")

            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Rn(6, p, f, 1))
                Case Is = 0
                    Grid.Rows(1).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(1).Cells(f).Style.BackColor = OK_Color
                Case Is > 0
                    Grid.Rows(1).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(1).Cells(f).Style.BackColor = NG_Color
                Case Is < 0
                    Grid.Rows(1).Cells(f).Style.BackColor = Color.White
            End Select

            Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Rn(6, p, f, 2))
                Case Is = 0
                    Grid.Rows(3).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(3).Cells(f).Style.BackColor = OK_Color
                Case Is > 0
                    Grid.Rows(3).Cells(f).Style.ForeColor = Mj_Color
                    Grid.Rows(3).Cells(f).Style.BackColor = NG_Color
                Case Is < 0
                    Grid.Rows(3).Cells(f).Style.BackColor = Color.White
            End Select
            f += 1
        Loop While (f <= 1)
    End Sub

    ''' <summary>
    ''' Fatigue shear check. When Sk.HTK.Kei &gt; 0, only the f'srd rows (2, 3) are filled.
    ''' Otherwise only the Vrcd rows (0, 1) are filled. The unused pair is dashed, and the same
    ''' result (7, p, f, 0) colours whichever ratio row is in use.
    ''' </summary>
    Private Sub Set_Grid_Gk_Rn_Data_hg_s(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
        Dim f As Integer = 0
        Do
            If Syk.jbp(n).Sk.HTK.Kei > 0.0 Then
                Grid.Rows(0).Cells(f).Value = "───"
                Grid.Rows(1).Cells(f).Value = "───"
                Grid.Rows(2).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.Fwsrd(f), "##0.000")
                Grid.Rows(3).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.hgSgFwsrd(f), "##0.000")

                Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Rn(7, p, f, 0))
                    Case Is = 0
                        Grid.Rows(3).Cells(f).Style.ForeColor = Mj_Color
                        Grid.Rows(3).Cells(f).Style.BackColor = OK_Color
                    Case Is > 0
                        Grid.Rows(3).Cells(f).Style.ForeColor = Mj_Color
                        Grid.Rows(3).Cells(f).Style.BackColor = NG_Color
                    Case Is < 0
                        Grid.Rows(3).Cells(f).Style.BackColor = Color.White
                End Select
            Else
                Grid.Rows(0).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.Vrcdhg(f), "##0.000")
                Grid.Rows(1).Cells(f).Value = Format(Syk.jbp(n).Hr(p).Rng.hgVrdVrcd(f), "##0.000")
                Grid.Rows(2).Cells(f).Value = "───"
                Grid.Rows(3).Cells(f).Value = "───"
                Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Rn(7, p, f, 0))
                    Case Is = 0
                        Grid.Rows(1).Cells(f).Style.ForeColor = Mj_Color
                        Grid.Rows(1).Cells(f).Style.BackColor = OK_Color
                    Case Is > 0
                        Grid.Rows(1).Cells(f).Style.ForeColor = Mj_Color
                        Grid.Rows(1).Cells(f).Style.BackColor = NG_Color
                    Case Is < 0
                        Grid.Rows(1).Cells(f).Style.BackColor = Color.White
                End Select
            End If

            f += 1
        Loop While (f <= 1)
    End Sub
#End Region
#End Region
End Class

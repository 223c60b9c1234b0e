''' <summary>
''' A modal dialog for editing two rows of seven reaction values (kN) held in Blgdata.Jobuko.PC.Rin.
''' On load, Set_Grid_KSel lays out GridofKSel and Set_Grid_KSel_Data copies Rin(0) and Rin(1) into
''' it, so the layout call must come first to give the grid its rows. OK copies the edited cells
''' back into the same Rin entries through Get_Grid_KSel_Data before closing; Cancel closes without
''' touching Blgdata, so edits are simply discarded.
''' </summary>
Public Class frmKTkju

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        ' Values are written back before DialogResult is set, so the caller sees the updated
        ' Blgdata as soon as ShowDialog returns OK.
        Get_Grid_KSel_Data(GridofKSel)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub Set_Grid_KSel(ByVal Grid As AEC_GRID)
        Dim icols, irows, cnt1, cnt2 As Integer

        ' The header assignments below index columns 0 to 6, so the grid must have seven columns
        ' after this call.
        Grid.Set_GridofRowCount_TxtAll(7)
        Grid.Columns(0).HeaderText = "主桁"
        Grid.Columns(1).HeaderText = "桁間"
        ' A UkehariPos of 0 gives columns 2 to 5 sea-side/land-side labels; any other value gives
        ' left/right labels.
        If Blgdata.Kihon.UkehariPos = 0 Then
            Grid.Columns(2).HeaderText = "海側地覆"
            Grid.Columns(3).HeaderText = "陸側地覆"
        Else
            Grid.Columns(2).HeaderText = "左側地覆"
            Grid.Columns(3).HeaderText = "右側地覆"
        End If
        If Blgdata.Kihon.UkehariPos = 0 Then
            Grid.Columns(4).HeaderText = "海側車止"
            Grid.Columns(5).HeaderText = "陸側車止"
        Else
            Grid.Columns(4).HeaderText = "左側車止"
            Grid.Columns(5).HeaderText = "右側車止"
        End If
        Grid.Columns(6).HeaderText = "舗装"
        Grid.BorderStyle = BorderStyle.None
        Grid.TopLeftHeaderCell.Value = "(kN)"
        Grid.AllowUserToAddRows = False
        Grid.AllowUserToDeleteRows = False
        Grid.AllowUserToResizeRows = False
        Grid.AllowUserToResizeColumns = False
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' The fixed count of 2 also decides how many Rin entries are loaded and saved, so Rin must
        ' have at least indices 0 and 1.
        Grid.RowCount = 2
        Grid.Font = moFnt

        Grid.Columns(0).DefaultCellStyle.BackColor = Color.White
        Grid.Columns(0).DefaultCellStyle.ForeColor = Color.Black
        Grid.Columns(0).DefaultCellStyle.SelectionBackColor = Color.White
        Grid.Columns(0).DefaultCellStyle.SelectionForeColor = Color.Black
        Grid.ColumnHeadersHeight = 25
        Grid.RowHeadersWidth = 100
        For icols = 0 To Grid.ColumnCount - 1
            Grid.Columns(icols).Width = 95
        Next
        ' The grid is sized to exactly fit its headers and cells: with 7 columns the width is 100
        ' + 95 × 7 = 765, and with 2 rows the height is 25 + 21 × 2 = 67.
        cnt1 = Grid.RowHeadersWidth + (Grid.Columns(0).Width * Grid.ColumnCount)
        cnt2 = Grid.ColumnHeadersHeight
        For irows = 0 To Grid.RowCount - 1
            Grid.Rows(irows).Height = 21
            cnt2 = cnt2 + Grid.Rows(irows).Height
            ' The row headers read 隣径間1 and 隣径間2, numbered from 1 while the row index starts at 0.
            Grid.Rows(irows).HeaderCell.Value = "隣径間" & irows + 1
        Next

        Grid.Set_KetaMoji(0, "#0.000", True)
        Grid.Set_KetaMoji(1, "#0.000", True)
        Grid.Set_KetaMoji(2, "#0.000", True)
        Grid.Set_KetaMoji(3, "#0.000", True)
        Grid.Set_KetaMoji(4, "#0.000", True)
        Grid.Set_KetaMoji(5, "#0.000", True)
        Grid.Set_KetaMoji(6, "#0.000", True)

        Grid.Width = cnt1 + 0
        Grid.Height = cnt2 + 0

    End Sub

    Private Sub Set_Grid_KSel_Data(ByVal Grid As AEC_GRID)
        Dim irow As Integer

        With Grid.Rows
            ' Row irow is filled from Rin(irow), and cell order matches the field order used in
            ' Get_Grid_KSel_Data. Each value is shown with three decimals, so 12.5 displays as
            ' "12.500" and 0 as "0.000".
            For irow = 0 To Grid.Rows.Count - 1
                '主桁反力
                With Grid.Rows(irow).Cells(0)
                    .Value = Format(Blgdata.Jobuko.PC.Rin(irow).Sykt, "##0.000")
                End With
                '桁間反力
                With Grid.Rows(irow).Cells(1)
                    .Value = Format(Blgdata.Jobuko.PC.Rin(irow).KTkn, "##0.000")
                End With
                '荷重
                With Grid.Rows(irow).Cells(2)
                    .Value = Format(Blgdata.Jobuko.PC.Rin(irow).Tfk1, "##0.000")

                End With
                With Grid.Rows(irow).Cells(3)
                    .Value = Format(Blgdata.Jobuko.PC.Rin(irow).Tfk2, "##0.000")

                End With
                With Grid.Rows(irow).Cells(4)
                    .Value = Format(Blgdata.Jobuko.PC.Rin(irow).CSt1, "##0.000")
                End With
                With Grid.Rows(irow).Cells(5)
                    .Value = Format(Blgdata.Jobuko.PC.Rin(irow).CSt2, "##0.000")
                End With
                With Grid.Rows(irow).Cells(6)
                    .Value = Format(Blgdata.Jobuko.PC.Rin(irow).Hoso, "##0.000")
                End With
            Next
        End With
        ' Making (0,0) current and then deselecting it leaves no cell or row highlighted when the
        ' dialog opens.
        Grid.CurrentCell = Grid.Item(0, 0)
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False
    End Sub
    Private Sub Get_Grid_KSel_Data(ByVal Grid As AEC_GRID)
        Dim irow As Integer
        With Grid.Rows
            For irow = 0 To Grid.Rows.Count - 1
                ' Val reads only the leading numeric text, so "1.5kN" saves 1.5, while an empty or
                ' non-numeric cell saves 0 instead of raising an error.
                Blgdata.Jobuko.PC.Rin(irow).Sykt = Val(Grid.Rows(irow).Cells(0).Value)
                Blgdata.Jobuko.PC.Rin(irow).KTkn = Val(Grid.Rows(irow).Cells(1).Value)
                Blgdata.Jobuko.PC.Rin(irow).Tfk1 = Val(Grid.Rows(irow).Cells(2).Value)
                Blgdata.Jobuko.PC.Rin(irow).Tfk2 = Val(Grid.Rows(irow).Cells(3).Value)
                Blgdata.Jobuko.PC.Rin(irow).CSt1 = Val(Grid.Rows(irow).Cells(4).Value)
                Blgdata.Jobuko.PC.Rin(irow).CSt2 = Val(Grid.Rows(irow).Cells(5).Value)
                Blgdata.Jobuko.PC.Rin(irow).Hoso = Val(Grid.Rows(irow).Cells(6).Value)
            Next
        End With
    End Sub

    Private Sub frmKTkju_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '反力の設定
        Call Set_Grid_KSel(GridofKSel)
        Call Set_Grid_KSel_Data(GridofKSel)

    End Sub


End Class

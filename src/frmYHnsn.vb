''' <summary>
''' Edits two whole-number values for each span, read from and written back to
''' Blgdata.Horo(I).YHnsn. The constructor builds the grid layout, and Load then creates one row per
''' span from Blgdata.HNum and fills it. Grid row I−1 maps to Horo(I), because Horo is indexed from
''' 1 here. OK copies the grid back before closing, while Cancel only closes, so Horo keeps its
''' earlier values.
''' </summary>
Public Class frmYHnsn
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' Layout is done here, before Load, so the data step can rely on the columns and
        ' RowHeadersWidth already being set.
        Set_Grid_YHnsn(Me.GridofHnsn)
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub
    Private Sub frmYHnsn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call Set_Grid_YHnsn_Data(Me.GridofHnsn)
    End Sub
    Private Sub Set_Grid_YHnsn(ByVal Grid As AEC_GRID)
        Dim I As Integer
        Grid.Set_GridofRowCount_TxtAll(2)
        For I = 0 To Grid.ColumnCount - 1
            Grid.Columns(I).AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
            Grid.Columns(I).Width = 30
            Grid.Columns(I).SortMode = DataGridViewColumnSortMode.NotSortable
            Grid.Columns(I).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Grid.ColumnHeadersHeight = 20
        Grid.RowHeadersWidth = 80
        Grid.AllowUserToAddRows = False '　行追加禁止
        Grid.AllowUserToDeleteRows = False '　行削除禁止
        Grid.AllowUserToResizeRows = False
        Grid.AllowUserToResizeColumns = False
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.Columns(0).HeaderText = "標準部"
        Grid.Columns(1).HeaderText = "支点部"
        ' 60 is the two 30-wide columns, so w = 80 + 60 = 140 and h = 20 + 180 = 200. The extra 2
        ' in each size leaves room for the border.
        Dim w As Integer = Grid.RowHeadersWidth + 60
        Dim h As Integer = Grid.ColumnHeadersHeight + 180
        Grid.Height = h + 2
        Grid.Width = w + 2
        Grid.Set_KetaMoji(0, "##0", True)
        Grid.Set_KetaMoji(1, "##0", True)

    End Sub
    Private Sub Set_Grid_YHnsn_Data(ByVal Grid As AEC_GRID)
        Dim I As Integer
        Dim W As Integer = Grid.RowHeadersWidth + 60

        Grid.RowCount = Blgdata.HNum
        ' The 180 height fits ten rows of 18. From 11 spans on, rows overflow, so 18 extra width
        ' leaves room for the vertical scroll bar.
        Select Case Blgdata.HNum
            Case Is >= 11
                Grid.Width = W + 18
            Case Else
                Grid.Width = W
        End Select

        For I = 1 To Blgdata.HNum
            Grid.Rows.Item(I - 1).HeaderCell.Value = "支間" & I
            Grid.Rows.Item(I - 1).Cells(0).Value = Format(Blgdata.Horo(I).YHnsn(0), "#0")
            Grid.Rows.Item(I - 1).Cells(1).Value = Format(Blgdata.Horo(I).YHnsn(1), "#0")
            Grid.Rows.Item(I - 1).Height = 18
        Next


        Dim h As Integer = Grid.ColumnHeadersHeight + 180
        ' Resets the height to 200, dropping the extra 2 added in Set_Grid_YHnsn.
        Grid.Height = h
        ' Needs HNum to be at least 1, because cell (0,0) must exist.
        Grid.CurrentCell = Grid.Item(0, 0)
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False
    End Sub
    Private Sub Get_Grid_YHnsn_Data(ByVal Grid As AEC_GRID)
        Dim I As Integer

        ' Val reads the leading number and gives 0 for blank or non-numeric text. For example,
        ' "12abc" becomes 12 and "" becomes 0.
        For I = 1 To Grid.RowCount
            Blgdata.Horo(I).YHnsn(0) = Val(Grid.Rows(I - 1).Cells(0).Value)
            Blgdata.Horo(I).YHnsn(1) = Val(Grid.Rows(I - 1).Cells(1).Value)
        Next
    End Sub

    Private Sub Bt_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_OK.Click
        Call Get_Grid_YHnsn_Data(GridofHnsn)
        Me.Close()
    End Sub

    Private Sub Bt_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Cancel.Click
        Me.Close()
    End Sub

End Class

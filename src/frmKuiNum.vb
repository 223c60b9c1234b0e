' Shows one column of pile values for a single direction and lets the user edit them in place in
' the shared Blgdata calculation arrays. The constructor lays out a fixed 20-row grid, Load fills
' it from either the KSHH/KNHH pair or the KSHT/KNHT pair, chosen by UkehariPos, and hides the
' unused rows. OK copies the edited cells back into the same array, while Cancel closes without
' writing anything.
Imports System.Windows.Forms
Imports AS_MSGBOX.mprAsMsg

Public Class frmKuiNum

#Region "Event"
    Private Sub frmKuiNum_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Blgdata.Kihon.UkehariPos = 0 Then
            Lbl_gm.Text = "法線平行方向"
        Else
            Lbl_gm.Text = "法線直角方向"
        End If
        Set_Grid_KuiNum_Data(GridofKuiNum)
    End Sub

    ''' <summary>
    ''' Sizes the control to fit its cells exactly: width is 88 row header plus 88 column, giving
    ''' 176, and height is 25 header plus 20 rows of 21, giving 445.
    ''' </summary>
    Private Sub Set_Grid_KuiNum(ByVal Grid As AEC_GRID)
        Dim RowLngth As Single
        Dim HaigoLngth As Single
        Dim I As Integer

        Grid.Set_GridofRowCount_TxtAll(1)
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.ColumnHeadersHeight = 25
        Grid.RowHeadersWidth = 88

        Grid.StandardTab = True
        Grid.BorderStyle = BorderStyle.None

        '列の高さの合計ｗを取得する
        HaigoLngth = Grid.RowHeadersWidth
        RowLngth = Grid.ColumnHeadersHeight + 0

        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect

        Grid.RowCount = 20
        Grid.Columns.Item(0).HeaderCell.Value = "杭本数"
        Grid.Columns.Item(0).Width = 88
        Grid.Columns.Item(0).DefaultCellStyle.Font = moFnt
        Grid.Set_KetaMoji(0, "##0.000", True)
        For I = 0 To Grid.RowCount - 1
            Grid.Rows(I).Height = 21
            Grid.Rows(I).HeaderCell.Value = CStr(I + 1)
            RowLngth = RowLngth + Grid.Rows(I).Height
        Next I

        HaigoLngth = HaigoLngth + Grid.Columns.Item(0).Width
        RowLngth = RowLngth

        Grid.Width = HaigoLngth
        Grid.Height = RowLngth

        Grid.RowHeadersDefaultCellStyle.Alignment =
        DataGridViewContentAlignment.MiddleRight

        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.Set_CellColorSelected(Color.White, Color.Navy)
        ' Clears the highlight on the first cell so that no cell looks selected at start, and
        ' ignores any error while doing so.
        Try
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' For a count of 5, rows 0 to 4 show values with three decimals and rows 5 to 19 are hidden.
    ''' </summary>
    Private Sub Set_Grid_KuiNum_Data(ByVal Grid As AEC_GRID)
        Dim Ct As Integer
        Dim KNum As Integer

        ' Load, Set and Get all use this same UkehariPos test, so the label, the shown array and
        ' the written-back array stay matched.
        If Blgdata.Kihon.UkehariPos = 0 Then
            KNum = Blgdata.Cal.KNHH
            For Ct = 0 To Blgdata.Cal.KNHH - 1
                Grid.Rows(Ct).Cells(0).Value = Format(Blgdata.Cal.KSHH(Ct), "##0.000")
                Grid.Rows(Ct).Visible = True
            Next
        Else
            KNum = Blgdata.Cal.KNHT
            For Ct = 0 To Blgdata.Cal.KNHT - 1
                Grid.Rows(Ct).Cells(0).Value = Format(Blgdata.Cal.KSHT(Ct), "##0.000")
                Grid.Rows(Ct).Visible = True
            Next
        End If

        For Ct = KNum To Grid.Rows.Count - 1
            Grid.Rows(Ct).Visible = False
        Next
    End Sub

    ''' <summary>
    ''' Reads back only the first count rows and turns each cell's text into a number with Val, so
    ''' hidden rows are never read.
    ''' </summary>
    Private Sub Get_Grid_KuiNum_Data(ByVal Grid As AEC_GRID)
        Dim Ct As Integer

        If Blgdata.Kihon.UkehariPos = 0 Then
            For Ct = 0 To Blgdata.Cal.KNHH - 1
                Blgdata.Cal.KSHH(Ct) = Val(Grid.Rows(Ct).Cells(0).Value)
            Next
        Else
            For Ct = 0 To Blgdata.Cal.KNHT - 1
                Blgdata.Cal.KSHT(Ct) = Val(Grid.Rows(Ct).Cells(0).Value)
            Next
        End If
    End Sub

    ''' <summary>
    ''' The values are written back before the form closes, because Close and Dispose end the form
    ''' and its grid.
    ''' </summary>
    Private Sub Bt_OK_Click(sender As Object, e As EventArgs) Handles Bt_OK.Click
        Get_Grid_KuiNum_Data(GridofKuiNum)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Bt_Cancel_Click(sender As Object, e As EventArgs) Handles Bt_Cancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

    ''' <summary>
    ''' The layout must follow InitializeComponent, which creates the grid, while the data is filled
    ''' in later by Load.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Set_Grid_KuiNum(GridofKuiNum)

    End Sub

End Class

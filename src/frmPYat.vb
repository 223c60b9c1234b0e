''' <summary>
''' A dialog for editing the per-span coefficient k stored in Blgdata.GPw, with grid 0 bound to the
''' superstructure beam list PYhh (count yHH) and grid 1 bound to the substructure beam list PYht
''' (count yHT). The constructor lays out both grids, Load copies the stored values into them, and
''' OK writes the grid text back and closes. Cancel closes without writing back. Layout must run
''' before data is loaded, because loading assumes the rows already exist.
''' </summary>
Public Class frmPYat

    ''' <summary>
    ''' Index 0 and 1 here match the Index argument that the data methods use to choose PYhh or
    ''' PYht.
    ''' </summary>
    Dim GridofPYat() As AEC_GRID

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ReDim GridofPYat(1)

        'PRINT用グリッドコントロールの定義
        GridofPYat(0) = Me.GridofPYat0
        GridofPYat(1) = Me.GridofPYat1

        'PRINT用Gridの初期設定
        For i As Integer = 0 To 1
            ' Done in the constructor so that the fixed rows exist before the Load event fills
            ' them.
            Set_Grid_PYat(GridofPYat(i))
        Next

    End Sub

    ''' <summary>
    ''' フォーム クロージングイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmPYat_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    ''' <summary>
    ''' フォームロードイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmPYat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'PRINT用Gridへデータセット
        For i As Integer = 0 To 1
            Set_Grid_PYat_Data(GridofPYat(i), i)
        Next
    End Sub

    ''' <summary>
    ''' PRINT用Gridのレイアウト初期処理
    ''' </summary>
    ''' <param name="Grid"></param>
    ''' <remarks></remarks>
    Private Sub Set_Grid_PYat(ByVal Grid As AEC_GRID)
        'Grid設定
        Grid.Set_GridofRowCount_TxtAll(1)
        ' Twenty-two rows is a hard ceiling, so a yHH or yHT count above 22 would index past the
        ' last row.
        Grid.RowCount = 22
        Grid.StandardTab = True
        Grid.BorderStyle = BorderStyle.None
        Grid.Set_KetaMoji(0, "#0.000", True) '少数点以下3桁

        'ヘッダの設定
        Dim iGyo, iTotalH, iTotalW As Integer

        '行ヘッダの設定
        For iGyo = 0 To Grid.RowCount - 1
            '行番号の表示
            Grid.Rows(iGyo).HeaderCell.Value = "スパン" & StrTool.ValToStr(iGyo + 1, "#0", 2)
            Grid.Rows(iGyo).Height = 21
        Next

        '行ヘッダ長さ
        Grid.RowHeadersWidth = 103

        '列ヘッダの設定
        Grid.Columns(0).Width = 88
        Grid.Columns(0).HeaderCell.Value = "係数 k"
        Grid.Columns(0).DefaultCellStyle.Font = Include.moFnt
        Grid.ColumnHeadersHeight = 20

        'GRID全体の大きさの設定
        iTotalW = Grid.RowHeadersWidth
        iTotalH = Grid.ColumnHeadersHeight
        iTotalW = iTotalW + Grid.Columns(0).Width
        For iGyo = 0 To Grid.RowCount - 1
            ' The height is computed from the fixed 21-pixel row height, so hidden rows still
            ' count. For example, 20 + 22 × 21 = 482, plus 2 gives 484, and the width is 103 + 88
            ' + 2 = 193.
            iTotalH = iTotalH + 21
        Next

        Grid.Width = iTotalW + 2
        Grid.Height = iTotalH + 2

        Grid.CurrentCell = Grid(0, 0)
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False
    End Sub

    ''' <summary>
    ''' PRINT用Gridへデータセット処理
    ''' </summary>
    ''' <param name="Grid"></param>
    ''' <remarks></remarks>
    Private Sub Set_Grid_PYat_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        'データ部の設定

        Dim I, stRow As Integer
        Select Case Index
            Case 0 '上部工梁 
                stRow = Blgdata.GPw.yHH
                For I = 0 To Blgdata.GPw.yHH - 1
                    Grid.Rows(I).Visible = True
                    ' A zero coefficient is replaced by 1 in Blgdata itself, not only in the
                    ' display, so the stored value changes even if the user later cancels.
                    If Blgdata.GPw.PYhh(I) = 0 Then Blgdata.GPw.PYhh(I) = 1
                    Grid.Rows(I).Cells(0).Value = Format(Blgdata.GPw.PYhh(I), "#0.000")
                Next
            Case 1 '下部工梁 
                stRow = Blgdata.GPw.yHT
                For I = 0 To Blgdata.GPw.yHT - 1
                    Grid.Rows(I).Visible = True
                    If Blgdata.GPw.PYht(I) = 0 Then Blgdata.GPw.PYht(I) = 1
                    Grid.Rows(I).Cells(0).Value = Format(Blgdata.GPw.PYht(I), "#0.000")
                Next
        End Select

        ' Rows at or after the span count are hidden, and a count of zero hides every row.
        For I = stRow To Grid.Rows.Count - 1
            Grid.Rows(I).Visible = False
        Next
    End Sub


    ''' <summary>
    ''' Gridの値をBlgdata.GPwのデータに再せット
    ''' </summary>
    ''' <param name="Grid"></param>
    ''' <remarks></remarks>
    Private Sub Get_Grid_PYat_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        Dim I As Integer
        Select Case Index
            Case 0 '上部工梁
                For I = 0 To Blgdata.GPw.yHH - 1
                    ' Val yields 0 for blank or non-numeric text, so a cleared cell is stored as
                    ' 0, and the next Load shows it as 1.000.
                    Blgdata.GPw.PYhh(I) = Val(Grid.Rows(I).Cells(0).Value)
                Next
            Case 1 '下部工梁
                For I = 0 To Blgdata.GPw.yHT - 1
                    Blgdata.GPw.PYht(I) = Val(Grid.Rows(I).Cells(0).Value)
                Next
        End Select


    End Sub

    ''' <summary>
    ''' OKボタンクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Bt_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_OK.Click

        'Gridの値をBlgdata.GPwのデータに再せットする
        For i As Integer = 0 To 1
            Get_Grid_PYat_Data(GridofPYat(i), i)
        Next
        Me.Close()
    End Sub

    ''' <summary>
    ''' キャンセルボタン処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Bt_Cancel_Click(sender As Object, e As EventArgs) Handles Bt_Cancel.Click
        ' The grids are not read back here, so edits are discarded, but any zero-to-1
        ' substitutions made during Load stay in Blgdata.
        Me.Close()
    End Sub

End Class

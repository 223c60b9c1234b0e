' Lets the user view a hollow girder's steel positions and edit each one's bondless length, while
' a picture box shows the cross-section with the steel marked. Construction creates a bitmap for
' the picture box and the Graphics that draws on it, then lays out the grid. Load copies
' coordinates from Horo_C and lengths from Blgdata.Jobuko.PC.PCBnd into the grid, then draws.
' Later redraws read their points back from the grid cells, not from Horo_C. OK writes only the
' length column back, Cancel writes nothing, and Disposed frees the Graphics and bitmap.
Imports AS_MSGBOX

Public Class frmHoroBond

    ''' <summary>
    ''' Draws into Pic_gm.Image. It is created in Set_Control, so it exists before the Load event
    ''' draws, and it is disposed when the form is disposed.
    ''' </summary>
    Dim Pic_bm As Graphics

    '--------------------------------------------
    ' コントロールの設定
    '--------------------------------------------
    Private Sub Set_Control()

        ' The bitmap is sized once, from the client area at construction. Drawing uses the same
        ' client size to find the centre, so the two stay in step.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)

        '鋼材諸元設定グリッドの設定
        Call Set_Grid_PCKList(GridofPCKList)
    End Sub

    ''' <summary>
    ''' Builds a 3-column, 50-row grid where only column 2, the bondless length, can be edited. The
    ''' 50 rows limit how many steel positions Set_Grid_PCKList_Data can show.
    ''' </summary>
    Private Sub Set_Grid_PCKList(ByVal Grid As AEC_GRID)
        Dim W_n As Integer
        Dim W_Wgrid As Integer

        Call Grid.Set_GridofRowCount_TxtAll(3)
        Grid.RowCount = 50
        Grid.AEC_LineNoFlag = True
        Grid.TopLeftHeaderCell.Value = "鋼材" & vbCrLf & "諸元"
        Grid.Columns(0).HeaderText = "X座標(mm)"
        Grid.Columns(1).HeaderText = "Y座標(mm)"
        Grid.Columns(2).HeaderText = "ボンドレス" & vbCrLf & "区間(mm)"
        Grid.set_AEC_HelpMsgTxt(0, 0, "ホロー桁の中立軸を基準としたX座標を表示します")
        Grid.set_AEC_HelpMsgTxt(1, 0, "ホロー桁の下端を基準としたY座標を表示します")
        Grid.set_AEC_HelpMsgTxt(2, 0, "ボンドレス区間を入力します")
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True
        Grid.ColumnHeadersHeight = 40
        Grid.BorderStyle = BorderStyle.None
        W_Wgrid = 0
        For W_n = 0 To Grid.ColumnCount - 1
            If Grid.Columns(W_n).Visible = True Then
                Grid.Columns(W_n).Width = 85
                Grid.Columns(W_n).DefaultCellStyle.Font = moFnt
                W_Wgrid = W_Wgrid + Grid.Columns(W_n).Width
            End If
        Next
        For W_n = 0 To Grid.RowCount - 1
            Grid.Rows(W_n).Height = 21
        Next
        Grid.RowHeadersWidth = 60
        ' The width is the visible columns plus the row header plus 17 px. With three columns at
        ' 85 px this gives 255 + 60 + 17 = 332.
        W_Wgrid = W_Wgrid + Grid.RowHeadersWidth + 17
        Grid.Width = W_Wgrid
        Grid.Height = 400

        Call Grid.Set_KetaMoji(0, "##0.00", True)
        Call Grid.Set_KetaMoji(1, "##0.00", True)
        Call Grid.Set_KetaMoji(2, "###0.0", True)

        Grid.AEC_Cell_EditFlg = False
        Grid.Columns(0).Selected = False
        Grid.Columns(1).Selected = False
        Grid.Columns(0).ReadOnly = True
        Grid.Columns(1).ReadOnly = True
        Grid.Columns(0).DefaultCellStyle.BackColor = Color.LightGray
        Grid.Columns(1).DefaultCellStyle.BackColor = Color.LightGray
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
    End Sub

    '--------------------------------------------
    ' グリッドへのデータ表示
    '--------------------------------------------
    Private Sub Set_Grid_PCKList_Data(ByVal Grid As AEC_GRID)
        ' Rows 0 to Np−1 hold the data and every later row is set to "". DrawHoro_PCK counts
        ' points by stopping at the first all-blank row, so these blanks end the drawn list. Np
        ' must not exceed the grid's 50 rows.
        Dim W_n As Integer

        ' ホロー桁名称
        If HoroNumber + HoroCstmNm > FHN Then
            TextBox1.Text = FrmM_SelnovoHri.Cmb_gm0300.Text
        ElseIf HoroNumber + HoroCstmNm <= FHN Then
            TextBox1.Text = Horo_C.Name
        End If

        TextBox1.Enabled = False

        For W_n = 0 To Horo_C.Np - 1
            Grid.Rows(W_n).HeaderCell.Value = CStr(W_n + 1)
            Grid.Rows(W_n).Cells(0).Value = Format(Horo_C.PCK(W_n).X, "##0.00")
            Grid.Rows(W_n).Cells(1).Value = Format(Horo_C.PCK(W_n).Y, "##0.00")
            Grid.Rows(W_n).Cells(2).Value = Format(Blgdata.Jobuko.PC.PCBnd(W_n), "#0.0")
        Next

        For W_n = Horo_C.Np To Grid.Rows.Count - 1
            Grid.Rows(W_n).HeaderCell.Value = ""
            Grid.Rows(W_n).Cells(0).Value = ""
            Grid.Rows(W_n).Cells(1).Value = ""
            Grid.Rows(W_n).Cells(2).Value = ""
        Next

        Grid.CurrentCell = Grid.Item(0, 0)
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False
    End Sub

    ''' <summary>
    ''' Val turns a blank or non-numeric cell into 0. Only the first Np rows are copied, so rows
    ''' past the data are ignored.
    ''' </summary>
    Private Sub Get_Grid_PCKList_Data(ByVal Grid As AEC_GRID)
        Dim W_n As Integer

        For W_n = 0 To Horo_C.Np - 1
            Blgdata.Jobuko.PC.PCBnd(W_n) = Val(Grid.Rows(W_n).Cells(2).Value)
        Next
    End Sub

    ''' <summary>
    ''' Set_Control must run after InitializeComponent, because it uses Pic_gm and GridofPCKList,
    ''' which the designer creates.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは  Windowsフォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call Set_Control()

    End Sub

    Private Sub frmHoroBond_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If Pic_bm IsNot Nothing Then Pic_bm.Dispose()
        If Pic_gm.Image IsNot Nothing Then Pic_gm.Image.Dispose()
    End Sub

    ''' <summary>
    ''' The grid is filled before drawing, since DrawHoro_PCK takes the point positions from the
    ''' grid cells. An argument of −1 draws without a highlight.
    ''' </summary>
    Private Sub frmHoroBond_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Set_Grid_PCKList_Data(GridofPCKList)
        Call DrawHoro_PCK(-1, Pic_bm, Pic_gm)
    End Sub

    '--------------------------------------------
    ' 断面作図
    '--------------------------------------------
    Private Sub DrawHoro_PCK(ByVal n As Integer, ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox)
        Dim W_PC(32) As Double
        Dim W_PCd(32) As Single
        Dim wXc As Single
        Dim wYc As Single
        Dim wRat As Single
        Dim wPiR As Single
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim wPiX As Single
        Dim wPiY As Single

        Dim Font1 As New Font("ＭＳ Ｐゴシック", 14)
        Dim Font2 As New Font("ＭＳ Ｐゴシック", 11)
        Dim Font3 As New Font("ＭＳ Ｐゴシック", 9)

        wPiR = 3.6666667
        Pic_bm.Clear(Color.Black)

        ' 作図位置
        wXc = Pic_gm.ClientRectangle.Width / 2
        wYc = Pic_gm.ClientRectangle.Height / 2

        'キャプション
        Pic_bm.DrawString("ホロー桁", Font1, Brushes.White, 3, 3)      'キャプション

        '断面諸元
        W_PC(0) = Horo_C.PC(0)            'Ｂt1
        W_PC(10) = Horo_C.PC(10)          'Ｂt2
        W_PC(7) = Horo_C.PC(7)            'Ｈ
        W_PC(5) = Horo_C.PC(5)            'Ｈ1
        W_PC(4) = Horo_C.PC(4)            'Ｈ2

        W_PC(11) = Horo_C.PC(11)          'Ｂf1
        W_PC(12) = Horo_C.PC(12)          'Ｈf1
        W_PC(14) = Horo_C.PC(14)          'Ｂf2
        W_PC(15) = Horo_C.PC(15)          'ｔf2
        W_PC(16) = Horo_C.PC(16)          'Ｂs3
        W_PC(17) = Horo_C.PC(17)          'Ｂs4

        ' W_PC(3) is the side height left after H1 and H2, so H3 + H2 + H1 = H and the left and
        ' right outlines meet at the same top. For example, Bt1 = 1000 and Bs4 = 600 give W_PC(13)
        ' = 200.
        W_PC(3) = W_PC(7) - W_PC(4) - W_PC(5)
        W_PC(13) = (W_PC(0) - W_PC(17)) / 2

        ' Dimensions in mm are divided by 15 here and multiplied by wRat = 4.5 when drawn, so 1 mm
        ' becomes 0.3 px. A 1000 mm height therefore draws 300 px tall, centred on wYc.
        For j = 0 To 31
            W_PCd(j) = W_PC(j) / 15
        Next

        wRat = 4.5

        ' Eight lines close the outer outline. They go from the bottom of width Bt2, up H1 on each
        ' side, slant out to width Bt1 over H2, and then run up to the top edge.
        Pic_bm.DrawLine(Pens.White, wXc - wRat * W_PCd(10) / 2, wYc + wRat * W_PCd(7) / 2, wXc + wRat * W_PCd(10) / 2, wYc + wRat * W_PCd(7) / 2)
        Pic_bm.DrawLine(Pens.White, wXc + wRat * W_PCd(10) / 2, wYc + wRat * W_PCd(7) / 2, wXc + wRat * W_PCd(10) / 2, wYc + wRat * W_PCd(7) / 2 - wRat * W_PCd(5))
        Pic_bm.DrawLine(Pens.White, wXc + wRat * W_PCd(10) / 2, wYc + wRat * W_PCd(7) / 2 - wRat * W_PCd(5), wXc + wRat * W_PCd(0) / 2, wYc + wRat * W_PCd(7) / 2 - wRat * (W_PCd(5) + W_PCd(4)))
        Pic_bm.DrawLine(Pens.White, wXc + wRat * W_PCd(0) / 2, wYc + wRat * W_PCd(7) / 2 - wRat * (W_PCd(5) + W_PCd(4)), wXc + wRat * W_PCd(0) / 2, wYc - wRat * W_PCd(7) / 2)
        Pic_bm.DrawLine(Pens.White, wXc + wRat * W_PCd(0) / 2, wYc - wRat * W_PCd(7) / 2, wXc - wRat * W_PCd(0) / 2, wYc - wRat * W_PCd(7) / 2)
        Pic_bm.DrawLine(Pens.White, wXc - wRat * W_PCd(0) / 2, wYc - wRat * W_PCd(7) / 2, wXc - wRat * W_PCd(0) / 2, wYc - wRat * W_PCd(7) / 2 + wRat * W_PCd(3))
        Pic_bm.DrawLine(Pens.White, wXc - wRat * W_PCd(0) / 2, wYc - wRat * W_PCd(7) / 2 + wRat * W_PCd(3), wXc - wRat * W_PCd(10) / 2, wYc + wRat * W_PCd(7) / 2 - wRat * W_PCd(5))
        Pic_bm.DrawLine(Pens.White, wXc - wRat * W_PCd(10) / 2, wYc + wRat * W_PCd(7) / 2 - wRat * W_PCd(5), wXc - wRat * W_PCd(10) / 2, wYc + wRat * W_PCd(7) / 2)
        '１段目の下フランジ
        If W_PCd(11) > 0 And W_PCd(12) > 0 Then
            Pic_bm.DrawLine(Pens.White, wXc, wYc + wRat * W_PCd(7) / 2 - wRat * W_PCd(11), wXc - wRat * W_PCd(0) / 2 + wRat * W_PCd(13), wYc + wRat * W_PCd(7) / 2 - wRat * (W_PCd(11) + W_PCd(12)))
            Pic_bm.DrawLine(Pens.White, wXc - wRat * W_PCd(0) / 2 + wRat * W_PCd(13), wYc + wRat * W_PCd(7) / 2 - wRat * (W_PCd(11) + W_PCd(12)), wXc - wRat * W_PCd(0) / 2 + wRat * W_PCd(13), wYc - wRat * W_PCd(7) / 2 + wRat * (W_PCd(16) + W_PCd(15)))
            Pic_bm.DrawLine(Pens.White, wXc - wRat * W_PCd(0) / 2 + wRat * W_PCd(13), wYc - wRat * W_PCd(7) / 2 + wRat * (W_PCd(16) + W_PCd(15)), wXc - wRat * W_PCd(0) / 2 + wRat * (W_PCd(13) + W_PCd(15)), wYc - wRat * W_PCd(7) / 2 + wRat * W_PCd(16))
            Pic_bm.DrawLine(Pens.White, wXc - wRat * W_PCd(0) / 2 + wRat * (W_PCd(13) + W_PCd(15)), wYc - wRat * W_PCd(7) / 2 + wRat * W_PCd(16), wXc + wRat * W_PCd(0) / 2 - wRat * (W_PCd(13) + W_PCd(15)), wYc - wRat * W_PCd(7) / 2 + wRat * W_PCd(16))
            Pic_bm.DrawLine(Pens.White, wXc + wRat * W_PCd(0) / 2 - wRat * (W_PCd(13) + W_PCd(15)), wYc - wRat * W_PCd(7) / 2 + wRat * W_PCd(16), wXc + wRat * W_PCd(0) / 2 - wRat * W_PCd(13), wYc - wRat * W_PCd(7) / 2 + wRat * (W_PCd(16) + W_PCd(15)))
            Pic_bm.DrawLine(Pens.White, wXc + wRat * W_PCd(0) / 2 - wRat * W_PCd(13), wYc - wRat * W_PCd(7) / 2 + wRat * (W_PCd(16) + W_PCd(15)), wXc + wRat * W_PCd(0) / 2 - wRat * W_PCd(13), wYc + wRat * W_PCd(7) / 2 - wRat * (W_PCd(11) + W_PCd(12)))
            Pic_bm.DrawLine(Pens.White, wXc + wRat * W_PCd(0) / 2 - wRat * W_PCd(13), wYc + wRat * W_PCd(7) / 2 - wRat * (W_PCd(11) + W_PCd(12)), wXc, wYc + wRat * W_PCd(7) / 2 - wRat * W_PCd(11))
        End If

        '-------------------------------------------------
        '  ボンドレス区間
        '-------------------------------------------------
        Dim ptr As Single
        ptr = 0
        ' Counts the leading rows with any non-blank cell. Rows after the first fully blank row
        ' are not drawn.
        For i = 0 To GridofPCKList.Rows.Count - 1
            If GridofPCKList.Rows(i).Cells(0).Value = "" And _
               GridofPCKList.Rows(i).Cells(1).Value = "" And _
               GridofPCKList.Rows(i).Cells(2).Value = "" Then
                Exit For
            Else
                ptr += 1
            End If
        Next

        wPiR = 2.5
        For j = 0 To ptr - 1
            wPiX = Val(GridofPCKList.Rows(j).Cells(0).Value)
            wPiY = Val(GridofPCKList.Rows(j).Cells(1).Value)
            wPiX /= 15
            wPiY /= 15
            ' (−1)^k gives +1 and then −1, so each point is drawn mirrored on both sides of the
            ' centreline. Y is measured upward from the bottom edge at wYc + wRat·H/2.
            For k = 0 To 1
                Pic_bm.FillEllipse(Brushes.White, _
                             CSng(wXc + wRat * wPiX * ((-1) ^ k)) - wPiR, _
                             wYc + wRat * W_PCd(7) / 2 - wRat * wPiY - wPiR, _
                             wPiR * 2, wPiR * 2)
            Next
        Next

        ' The highlight is drawn after the white dots so it appears on top: a cyan disc of radius
        ' 5 with a blue disc of radius 3, plus a yellow centreline 10 px past the top and bottom.
        ' A row past the data reads as Val("") = 0, which puts the mark at the bottom centre.
        If n >= 0 Then

            wPiX = Val(GridofPCKList.Rows(n - 1).Cells(0).Value)
            wPiY = Val(GridofPCKList.Rows(n - 1).Cells(1).Value)
            wPiX /= 15
            wPiY /= 15
            Pic_bm.DrawLine(Pens.Yellow, wXc, wYc - wRat * W_PCd(7) / 2 - 10, wXc, wYc + wRat * W_PCd(7) / 2 + 10)
            For j = 0 To 1
                wPiR = 5
                Pic_bm.FillEllipse(Brushes.Cyan, _
                             CSng(wXc + wRat * wPiX * ((-1) ^ j)) - wPiR, _
                             wYc + wRat * W_PCd(7) / 2 - wRat * wPiY - wPiR, _
                             wPiR * 2, wPiR * 2)
                wPiR = 3
                Pic_bm.FillEllipse(Brushes.Blue, _
                             CSng(wXc + wRat * wPiX * ((-1) ^ j)) - wPiR, _
                             wYc + wRat * W_PCd(7) / 2 - wRat * wPiY - wPiR, _
                             wPiR * 2, wPiR * 2)
            Next
        End If

        Font1.Dispose()
        Font2.Dispose()
        Font3.Dispose()

        ' The drawing changes only the bitmap, so Invalidate is needed for the picture box to
        ' repaint it.
        Pic_gm.Invalidate()

    End Sub

    '--------------------------------------------
    ' グリッドのクリック
    '--------------------------------------------
    Private Sub GridofPCKList_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridofPCKList.CellClick
        Dim wGrid As AEC_GRID
        Dim wRow As Integer

        wGrid = CType(sender, AEC_GRID)
        wRow = wGrid.CurrentCell.RowIndex + 1

        For i = 0 To wGrid.Rows.Count - 1
            wGrid.Rows(i).Cells(0).ReadOnly = True
            wGrid.Rows(i).Cells(1).ReadOnly = True
        Next

        Call DrawHoro_PCK(wRow, Pic_bm, Pic_gm)
    End Sub

    '--------------------------------------------
    ' グリッドにフォーカス
    '--------------------------------------------
    Private Sub GridofPCKList_CellEnter(ByVal sender As Object,
                                       ByVal e As DataGridViewCellEventArgs) Handles GridofPCKList.CellEnter

        Dim wGrid As AEC_GRID
        Dim wRow As Integer

        wGrid = CType(sender, AEC_GRID)
        wRow = wGrid.CurrentCell.RowIndex + 1

        For i = 0 To wGrid.Rows.Count - 1
            wGrid.Rows(i).Cells(0).ReadOnly = True
            wGrid.Rows(i).Cells(1).ReadOnly = True
        Next

        Call DrawHoro_PCK(wRow, Pic_bm, Pic_gm)
    End Sub

    '--------------------------------------------
    ' グリッドのフォーカス喪失
    '--------------------------------------------
    Private Sub GridofPCKList_Leave(sender As Object, e As EventArgs) Handles GridofPCKList.Leave
        ' Redraws with −1 so the highlight disappears when focus leaves the grid.
        Call DrawHoro_PCK(-1, Pic_bm, Pic_gm)
    End Sub

    '--------------------------------------------
    ' OKボタンのクリック
    '--------------------------------------------
    Private Sub Bt_OK_Click(sender As Object, e As EventArgs) Handles Bt_OK.Click

        ' The grid is read before Close, while its cells still hold the edited values.
        Call Get_Grid_PCKList_Data(GridofPCKList)
        Me.Close()
    End Sub

    '--------------------------------------------
    ' キャンセルボタンのクリック
    '--------------------------------------------
    Private Sub Bt_Cancel_Click(sender As Object, e As EventArgs) Handles Bt_Cancel.Click
        ' Closes without calling Get_Grid_PCKList_Data, so PCBnd keeps its earlier values.
        Me.Close()
    End Sub
End Class

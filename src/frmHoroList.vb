' Lets the user edit one hollow girder section (outer widths, heights and hunch, hollow-part
' dimensions and PC steel positions) in grids, with a live cross-section preview drawn into a
' bitmap. The constructor builds the grids and combo boxes, Load fills them from the shared Horo_C
' and locks editing when Horo_Index is not 0, and grid cell events redraw the preview through
' DrawHoro_Edt with the current dimension or steel highlighted. The OK button reads the grids back
' into Horo_C, rejects inconsistent dimensions with a message, recalculates the section with
' Cal_HoroShgn and copies the result into either Blgdata.Jobuko.PC.Horo(FHN) or Horo_T before
' refreshing FrmM_SelnovoHri. Grid row order is a shared contract: the same row-to-index mapping
' is repeated in the grid fill, the grid read-back and the drawing code, so a change to one must
' be made in all three.
Option Explicit On

Imports System.Math

''' <summary>
''' Pic_bm is a Graphics created from Pic_gm.Image, so it only draws onto the image it was made
''' from; whenever Pic_gm.Image is replaced, Pic_bm must be disposed and created again from the new
''' image, as Load does.
''' </summary>
Public Class frmHoroList
    '梁形状設定画面
    Private Pic_bm As Graphics
    ''' <summary>
    ''' Index passed to Include.SER for every error registration, error-flag test and highlight call
    ''' in this form; nothing in the form assigns it after this initialiser, so all those calls use
    ''' entry 1.
    ''' </summary>
    Private ps As Integer = 1  '実行前提ケースの按分率　1:長期　2:地震
    ''' <summary>
    ''' Runs once from the constructor, before Load; it only builds layouts and an initial drawing
    ''' surface, and the grids receive data later in Load, so the order is layout first and values
    ''' second.
    ''' </summary>
    Private Sub Set_Control()
        'Control初期設定
        '図面表示
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        ' Both the bitmap and this Graphics are temporary: Load disposes them and creates new ones
        ' sized to the client area at that time.
        Pic_bm = System.Drawing.Graphics.FromImage(Pic_gm.Image)
        'ホロー形状表示グリッドの初期設定
        Set_Grid_HoroList(GridofHoroSunpo)
        'PC鋼材表示グリッドの初期設定
        Set_Grid_PCKList(GridofPCKList)
        '桁高判定表示グリッドの初期設定
        Set_Grid_HoroChk(GridofHoroSunChk0, 0)
        ' The second argument picks the layout: 0 gives the four-row width check, 1 gives the
        ' seven-row hollow-height check, and Set_Grid_HoroChk_Data must be called with the same
        ' value for the same grid.
        Set_Grid_HoroChk(GridofHoroSunChk1, 1)
        '材料のコンボボックスの初期設定
        Set_Cmb_PCkzi(Cmb_gm00)
        'エラー表示用コントロールの登録
        RegisterBindings()

    End Sub
    ''' <summary>
    ''' Links the property name "入力判定" to Chk_gm0200 so that HighlightError("入力判定") in Load marks
    ''' that checkbox when an input error is flagged for this girder.
    ''' </summary>
    Private Sub RegisterBindings()
        Include.SER(ps).Ecd.Set_PropertyControlMap("入力判定", Chk_gm0200)
        ' Registration happens after the property map is filled, so the handlers are set up with
        ' Chk_gm0200 already mapped.
        Include.SER(ps).Ecd.RegisterInputHandlers()
    End Sub
    ''' <summary>
    ''' Lays out the shape grid as a single column of 11 rows whose order is fixed:
    ''' Set_Grid_HoroList_Data, Get_Grid_HoroList_Data and DrawHoro_Edt all address Horo_C.PC and SQ
    ''' through these row indices, and the grid event handlers turn a row index plus one into the
    ''' Select Case number in DrawHoro_Edt.
    ''' </summary>
    Private Sub Set_Grid_HoroList(ByVal Grid As AEC_GRID)
        ' フォーム上にグリッドの初期設定
        ' 行数
        Grid.Set_GridofRowCount_TxtAll(1)
        ' Eleven rows, one per dimension labelled below; rows 7 and 8 carry the same header text.
        Grid.RowCount = 11
        Grid.Columns(0).DefaultCellStyle.Font = moFnt
        Grid.BorderStyle = BorderStyle.None

        Grid.TopLeftHeaderCell.Value = "ホロー桁形状"
        Grid.Columns(0).HeaderText = "(mm)"
        Grid.Rows(0).HeaderCell.Value = "上幅　"
        Grid.Rows(1).HeaderCell.Value = "下幅　"
        Grid.Rows(2).HeaderCell.Value = "桁高　"
        Grid.Rows(3).HeaderCell.Value = "高さ　"
        Grid.Rows(4).HeaderCell.Value = "ハンチ　"
        Grid.Rows(5).HeaderCell.Value = "中空部寸法1"
        Grid.Rows(6).HeaderCell.Value = "中空部寸法2"
        Grid.Rows(7).HeaderCell.Value = "中空部寸法3"
        ' Grid row 8 is the visible 中空部寸法3 entry; grid row 7 with the same label is hidden further
        ' down.
        Grid.Rows(8).HeaderCell.Value = "中空部寸法3"
        Grid.Rows(9).HeaderCell.Value = "中空部寸法4"
        Grid.Rows(10).HeaderCell.Value = "中空部寸法5"

        'ヘルプメッセージの設定
        Grid.AEC_HelpMsgTxt(0, 0) = "ホロー桁寸法形状を入力します"
        ' The help text goes to the status strip label shared with the steel grid, so both grids
        ' write into the same place.
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True

        'すべてフォーマットを "##0"とする
        Grid.Set_KetaMoji(0, "##0", True)
        ' Grid row 7 stays in the grid and still takes a value from Horo_C.PC(14), but the user
        ' cannot see or edit it.
        Grid.Rows(7).Visible = False

        'フォーム上にグリッド表示サイズの設定
        '    列幅と行高さの設定
        Grid.ColumnHeadersHeight = 40
        Dim i As Integer
        ' The grid has a single column here, so this loop sets only column 0 to 75 px.
        For i = 0 To Grid.ColumnCount - 1
            Grid.Columns(i).Width = 75
        Next i

        Grid.RowCount = 11
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next i

        ' Width works out as 138 for the row headers plus 1 × 75 for the column plus 2, giving 215
        ' px.
        Grid.RowHeadersWidth = 138
        Grid.Width = Grid.RowHeadersWidth + Grid.ColumnCount * Grid.Columns(0).Width + 2
        ' Fixed at 404 px rather than derived from the row count.
        Grid.Height = 404
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

    End Sub
    ''' <summary>
    ''' Copies Horo_C.PC into the shape grid with the mapping row0←PC(0), row1←PC(10), row2←PC(7),
    ''' row3←PC(5), row4←PC(4), row5←PC(11), row6←PC(12), row7←PC(14), row8←PC(15), row9←PC(16),
    ''' row10←PC(17); the "##0" format drops decimals, so 599.6 is shown as 600.
    ''' </summary>
    Private Sub Set_Grid_HoroList_Data(ByVal Grid As AEC_GRID)
        ' フォーム上にグリッドの書き込み
        Grid.Rows(0).Cells(0).Value = Format(Horo_C.PC(0), "##0")
        Grid.Rows(1).Cells(0).Value = Format(Horo_C.PC(10), "##0")
        Grid.Rows(2).Cells(0).Value = Format(Horo_C.PC(7), "##0")
        Grid.Rows(3).Cells(0).Value = Format(Horo_C.PC(5), "##0")
        Grid.Rows(4).Cells(0).Value = Format(Horo_C.PC(4), "##0")
        Grid.Rows(5).Cells(0).Value = Format(Horo_C.PC(11), "##0")
        Grid.Rows(6).Cells(0).Value = Format(Horo_C.PC(12), "##0")
        Grid.Rows(7).Cells(0).Value = Format(Horo_C.PC(14), "##0")
        Grid.Rows(8).Cells(0).Value = Format(Horo_C.PC(15), "##0")
        Grid.Rows(9).Cells(0).Value = Format(Horo_C.PC(16), "##0")
        Grid.Rows(10).Cells(0).Value = Format(Horo_C.PC(17), "##0")

        '外形寸法の表示切替
        Dim i As Integer
        ' When Horo_Index is 0 the outer dimensions (rows 0 to 4) are shown; otherwise only the
        ' hollow-part rows remain visible.
        If Horo_Index = 0 Then
            For i = 0 To 4
                Grid.Rows(i).Visible = True
            Next i
            ' Grid(0, 0) indexes column first and row second, so this is row 0 of the only column.
            Grid.CurrentCell = Grid(0, 0)
        Else
            For i = 0 To 4
                Grid.Rows(i).Visible = False
            Next i
            ' The current cell is moved to row 5 because a DataGridView refuses to make a cell in
            ' a hidden row current, and rows 0 to 4 have just been hidden.
            Grid.CurrentCell = Grid(0, 5)
        End If
        ' Clears the selection highlight that setting CurrentCell leaves, so no cell looks
        ' selected when the form opens.
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False

    End Sub
    ''' <summary>
    ''' Reverse of Set_Grid_HoroList_Data using the same row-to-index mapping; Val turns empty or
    ''' non-numeric text into 0, so a blank cell stores 0 in Horo_C.PC.
    ''' </summary>
    Private Sub Get_Grid_HoroList_Data(ByVal Grid As AEC_GRID)
        ' フォーム上のグリッドからホロー桁形状寸法を取得
        Horo_C.PC(0) = Val(Grid.Rows(0).Cells(0).Value)
        Horo_C.PC(10) = Val(Grid.Rows(1).Cells(0).Value)
        Horo_C.PC(7) = Val(Grid.Rows(2).Cells(0).Value)
        Horo_C.PC(5) = Val(Grid.Rows(3).Cells(0).Value)
        Horo_C.PC(4) = Val(Grid.Rows(4).Cells(0).Value)
        Horo_C.PC(11) = Val(Grid.Rows(5).Cells(0).Value)
        Horo_C.PC(12) = Val(Grid.Rows(6).Cells(0).Value)
        Horo_C.PC(14) = Val(Grid.Rows(7).Cells(0).Value)
        Horo_C.PC(15) = Val(Grid.Rows(8).Cells(0).Value)
        Horo_C.PC(16) = Val(Grid.Rows(9).Cells(0).Value)
        Horo_C.PC(17) = Val(Grid.Rows(10).Cells(0).Value)
        ' PC(3) is the left vertical part of the outline: 桁高 minus ハンチ minus 高さ, for example 600 −
        ' 50 − 200 = 350; DrawHoro_Edt computes SQ(3) the same way.
        Horo_C.PC(3) = Horo_C.PC(7) - Horo_C.PC(4) - Horo_C.PC(5)
        ' PC(13) is the distance from the top-width edge to the hollow wall on each side: (上幅 −
        ' 中空部寸法5) / 2, for example (1000 − 600) / 2 = 200.
        Horo_C.PC(13) = (Horo_C.PC(0) - Horo_C.PC(17)) / 2
        ' PC(14) is recomputed from the other hollow dimensions, so the hidden row 7 value just
        ' read is replaced: 600 − (100 + 150 + 100 + 100) = 150.
        Horo_C.PC(14) = Horo_C.PC(7) - (Horo_C.PC(11) + Horo_C.PC(12) + Horo_C.PC(15) + Horo_C.PC(16))
        ' If the four hollow dimensions are all zero, the formula above returns the full 桁高; this
        ' tolerance test stores 0 in that case instead.
        If Abs(Horo_C.PC(14) - Horo_C.PC(7)) < 0.001 Then
            Horo_C.PC(14) = 0
        End If

    End Sub
    ''' <summary>
    ''' Lays out the steel grid with X, Y and diameter columns; the diameter column is hidden, and
    ''' Get_Grid_PCKList_Data takes every steel's diameter from Cmb_gm01, not from this column.
    ''' </summary>
    Private Sub Set_Grid_PCKList(ByVal Grid As AEC_GRID)
        ' フォーム上にグリッドの初期設定
        ' 列数
        Grid.Set_GridofRowCount_TxtAll(3)
        ' Column 2 becomes a combo box with this fixed list of diameters; it only affects display
        ' because the column is hidden below.
        Grid.Set_GridofCol_ComboBox(2, "12.7|15.2|17.8|19.3|20.3|21.8", 0)
        ' Fifty rows is the room for steel rows; Set_Grid_PCKList_Data writes Np rows starting at
        ' row 0, one steel per row.
        Grid.RowCount = 50
        Grid.AEC_LineMenuFlag = True

        Grid.TopLeftHeaderCell.Value = "PC鋼材諸元"
        Grid.Columns(0).HeaderText = "X座標(mm)"
        Grid.Columns(1).HeaderText = "Y座標(mm)"
        Grid.Columns(2).HeaderText = "PC鋼材径(mm)"

        'ヘルプメッセージの設定
        Grid.AEC_HelpMsgTxt(0, 0) = "ホロー桁の中立軸を基準としたX座標を入力します"
        Grid.AEC_HelpMsgTxt(1, 0) = "ホロー桁の下端を基準としたY座標を入力します"
        Grid.AEC_HelpMsgTxt(2, 0) = "PC鋼材径を設定します"
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True

        Grid.Columns(0).DefaultCellStyle.Font = moFnt
        Grid.Columns(1).DefaultCellStyle.Font = moFnt
        Grid.ColumnHeadersHeight = 40
        ' With the diameter column hidden, the width loop below counts only the X and Y columns.
        Grid.Columns(2).Visible = False
        Grid.BorderStyle = BorderStyle.None

        'フォーム上にグリッド表示サイズの設定
        '    列幅と行高さの設定
        Dim i As Integer
        Dim wWidth As Integer = 0
        ' Only visible columns add to wWidth: 2 × 75 = 150 here.
        For i = 0 To Grid.ColumnCount - 1
            If Grid.Columns(i).Visible Then
                Grid.Columns(i).Width = 75
                wWidth += Grid.Columns(i).Width
            End If
        Next i

        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next i

        Grid.RowHeadersWidth = 63
        ' Total width is 150 + 63 + 17 = 230 px; 50 rows of 21 px are far taller than the 378 px
        ' height, so the grid scrolls vertically.
        wWidth += Grid.RowHeadersWidth + 17
        Grid.Width = wWidth
        Grid.Height = 378

        ' X and Y are shown with two decimals, matching the "##0.00" strings written by
        ' Set_Grid_PCKList_Data.
        Grid.Set_KetaMoji(0, "##0.00", True)
        Grid.Set_KetaMoji(1, "##0.00", True)
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.AEC_LineNoFlag = True
        Grid.AEC_EnterFlg = True

    End Sub
    ''' <summary>
    ''' Fills the name box and the steel rows from Horo_C, blanks the unused rows, and makes all
    ''' cells read-only when Horo_Index is not 0.
    ''' </summary>
    Private Sub Set_Grid_PCKList_Data(ByVal Grid As AEC_GRID)
        ' フォーム上にグリッドの書き込み
        'ホロー桁名称
        If HoroNumber + HoroCstmNm > FHN Then
            TextBox1.Text = FrmM_SelnovoHri.Cmb_gm0300.Text
        ElseIf HoroNumber + HoroCstmNm <= FHN Then
            TextBox1.Text = Horo_C.Name
        End If
        ' The name can be edited only in the Horo_Index 0 case; it is saved by
        ' Get_Grid_PCKList_Data on OK.
        TextBox1.Enabled = (Horo_Index = 0)

        'PC鋼材の座標
        Dim i As Integer
        ' Row headers are numbered from 1 only for filled rows, so the header number matches the
        ' steel number the user sees.
        For i = 0 To Horo_C.Np - 1
            Grid.Rows(i).HeaderCell.Value = CStr(i + 1)
            Grid.Rows(i).Cells(0).Value = Format(Horo_C.PCK(i).X, "##0.00")
            Grid.Rows(i).Cells(1).Value = Format(Horo_C.PCK(i).Y, "##0.00")
            Grid.Rows(i).Cells(2).Value = Format(Horo_C.PCK(i).Kei, "#0.0")
        Next i
        ' Every row from Np down is blanked in all three cells; this is what lets the
        ' first-blank-row scans in Get_Grid_PCKList_Data and DrawHoro_Edt stop exactly at Np.
        For i = Horo_C.Np To Grid.Rows.Count - 1
            Grid.Rows(i).HeaderCell.Value = ""
            Grid.Rows(i).Cells(0).Value = ""
            Grid.Rows(i).Cells(1).Value = ""
            Grid.Rows(i).Cells(2).Value = ""
        Next i
        Grid.CurrentCell = Grid(0, 0)
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False

        'フォーム上にグリッドの入力可不可の設定
        If Horo_Index = 0 Then
            For i = 0 To Grid.Rows.Count - 1
                Grid.Rows(i).Cells(0).ReadOnly = False
                Grid.Rows(i).Cells(1).ReadOnly = False
                Grid.Rows(i).Cells(2).ReadOnly = False
            Next i
        Else
            For i = 0 To Grid.Rows.Count - 1
                Grid.Rows(i).Cells(0).ReadOnly = True
                Grid.Rows(i).Cells(1).ReadOnly = True
                Grid.Rows(i).Cells(2).ReadOnly = True
            Next i
        End If
        ' Hands the grid the same steel count Np that was used to fill the rows above.
        Grid.AEC_RowCount = Horo_C.Np

    End Sub
    ''' <summary>
    ''' Counts steels by scanning from row 0 until a row whose X, Y and diameter cells are all
    ''' empty; a fully blank row in the middle therefore ends the list, and rows after it are not
    ''' saved.
    ''' </summary>
    Private Sub Get_Grid_PCKList_Data(ByVal Grid As AEC_GRID)
        ' フォーム上のグリッドからPC鋼材の数量・座標を取得
        Dim i As Integer
        Dim wNp As Integer = 0
        For i = 0 To Grid.Rows.Count - 1
            ' Under VB comparison a cell holding Nothing also equals "", so rows that were never
            ' edited count as blank as well.
            If Grid.Rows(i).Cells(0).Value = "" And _
               Grid.Rows(i).Cells(1).Value = "" And _
               Grid.Rows(i).Cells(2).Value = "" Then
                Exit For
            End If
            wNp += 1
        Next i

        Horo_C.Np = wNp
        Horo_C.Name = TextBox1.Text
        ' Horo_C receives its new steel count before the loop, and the loop writes exactly wNp
        ' entries.
        Horo_C.Set_PCK(wNp)
        For i = 0 To Horo_C.Np - 1
            Horo_C.PCK(i).X = Val(Grid.Rows(i).Cells(0).Value)
            Horo_C.PCK(i).Y = Val(Grid.Rows(i).Cells(1).Value)
            ' Every steel gets the same diameter, Horo_C.PCKed, which Bt_OK_Click sets from
            ' Cmb_gm01 before calling this method; calling it earlier would store the previous
            ' diameter.
            Horo_C.PCK(i).Kei = Horo_C.PCKed
        Next i

    End Sub
    ''' <summary>
    ''' InitializeComponent must run first because Set_Control uses the designer-created grids,
    ''' combo boxes and picture box.
    ''' </summary>
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        'Control初期設定
        Set_Control()
    End Sub
    ''' <summary>
    ''' Sets up the display in a fixed order: error-colour registration, the modulus label, a new
    ''' drawing surface, the grid data, the view checkbox, the material and diameter combos, the
    ''' panel lock, the initial preview and finally any pending error highlight.
    ''' </summary>
    Private Sub frmHoroList_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Both Ecd and Egd are registered through the same SER(ps) entry that RegisterBindings
        ' used.
        Include.SER(ps).Ecd.Register_ClearBackColor()           '色クリア対象コントロール登録（エラー色）
        Include.SER(ps).Egd.Register_ClearBackColor()           '色クリア対象コントロール登録（入力不可色）
        ' データセット
        'ヤング係数
        Dim wkDoubl1 As Double = Blgdata.Kihon.HDanse
        ' A stored value of 0 is shown as 33 instead; Horo_C and Blgdata are left unchanged.
        If wkDoubl1 = 0 Then wkDoubl1 = 33
        ' Three decimals, so 33 is shown as "33.000".
        Me.Label3.Text = Format(wkDoubl1, "#0.000")
        'ステータスラベルの初期化
        ToolStripStatusLabel1.Text = ""
        'ホロー桁形状図表示領域の初期化宣言
        Pic_bm.Dispose()
        Dim wOldImg As Image = Pic_gm.Image
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        If wOldImg IsNot Nothing Then wOldImg.Dispose()
        ' From here on Pic_bm draws onto the new bitmap, which every later DrawHoro_Edt call
        ' receives.
        Pic_bm = System.Drawing.Graphics.FromImage(Pic_gm.Image)
        'ホロー形状表示グリッドの初期設定
        Set_Grid_HoroList_Data(GridofHoroSunpo)
        'PC鋼材表示グリッドの初期設定
        Set_Grid_PCKList_Data(GridofPCKList)
        '桁高判定表示グリッドの初期設定
        Set_Grid_HoroChk_Data(GridofHoroSunChk0, Me.GridofHoroSunpo, 0)
        ' Both check grids read from the shape grid just filled above, so this must follow
        ' Set_Grid_HoroList_Data.
        Set_Grid_HoroChk_Data(GridofHoroSunChk1, Me.GridofHoroSunpo, 1)
        Me.Chk_gm0200.Checked = False
        ' Called directly because setting Checked to False when it is already False raises no
        ' CheckedChanged event, and the grid visibility still has to be set.
        Chk_gm00_CheckedChanged()

        ' Clamps a stored material index that is past the end of the list to the last item before
        ' it is applied.
        If Horo_C.PCKzi >= Cmb_gm00.Items.Count Then
            Horo_C.PCKzi = Cmb_gm00.Items.Count - 1
        End If
        ' Changing the index raises Cmb_gm00_SelectedIndexChanged, which refills Cmb_gm01 for this
        ' material; if the index is already 0 no event fires and Cmb_gm01 keeps the list filled
        ' for item 0 during construction.
        Cmb_gm00.SelectedIndex = Horo_C.PCKzi
        ' Cmb_gm01 is clamped only after the material is set, because its item count depends on
        ' the material chosen.
        If Horo_C.PCKei >= Cmb_gm01.Items.Count Then
            Horo_C.PCKei = Cmb_gm01.Items.Count - 1
        End If
        Cmb_gm01.SelectedIndex = Horo_C.PCKei

        ' Pnl_gm00 follows the same Horo_Index rule as the grids: enabled only when it is 0.
        If Horo_Index = 0 Then
            Me.Pnl_gm00.Enabled = True
        Else
            Me.Pnl_gm00.Enabled = False
        End If

        'ガイドライン表示線の作図
        DrawHoro_Edt(-1, -1, -1, Pic_bm, Pic_gm)


        ' The highlight is applied only when an error is flagged, it belongs to this girder
        ' (HoroNum equals Er_Col) and Er_Flg is 1; any other Er_Flg value shows nothing.
        If SER(ps).Ecd.Err_Ocr_Flg = 1 AndAlso Blgdata.HoroNum = SER(ps).Er_Col Then
            Select Case SER(ps).Er_Flg
                Case 1
                    SER(ps).Ecd.HighlightError("入力判定")
            End Select
        End If

    End Sub
    ''' <summary>
    ''' Saves the edited girder. Horo_C is updated from the form before the checks, so when a check
    ''' fails and the method exits, Horo_C already holds the new values, but nothing is copied to
    ''' Blgdata and the form stays open.
    ''' </summary>
    Private Sub Bt_OK_Click(sender As System.Object, e As System.EventArgs) Handles Bt_OK.Click
        Dim w1Doubl1 As Double
        ' Eleven entries, one per shape-grid row, indexed like the rows.
        Dim wKyhri(10) As Double
        Dim i As Integer

        '中空部寸法・開口部寸法の記憶
        ' 材料
        Horo_C.PCKzi = Cmb_gm00.SelectedIndex
        ' Index and text are saved together; PCKed is the numeric diameter from the combo text,
        ' for example "15.2" gives 15.2.
        Horo_C.PCKei = Cmb_gm01.SelectedIndex
        Horo_C.PCKed = Val(Cmb_gm01.Text)
        'PC鋼材の数量・座標の取得
        Call Get_Grid_PCKList_Data(GridofPCKList)

        'ホロー桁形状寸法の記憶
        Call Get_Grid_HoroList_Data(GridofHoroSunpo)

        ' Reads the raw grid values again, in grid row order, for the checks below.
        For i = 0 To GridofHoroSunpo.Rows.Count - 1
            wKyhri(i) = Val(GridofHoroSunpo.Rows(i).Cells(0).Value)
        Next i

        '---------   桁寸法上幅と下幅の判定  -------------
        w1Doubl1 = wKyhri(0) + wKyhri(4) * 2
        ' Exact comparison: 上幅 + 2 × ハンチ must equal 下幅, for example 800 + 2 × 100 = 1000 passes
        ' only if 下幅 is 1000; the same rule drives the OK/NG row in the width check grid.
        If w1Doubl1 <> wKyhri(1) Then
            AS_MSG_BOX.AS_MSG("上幅と両側のハンチを足し合わせた値が下幅と一致するように入力して下さい", MsgBoxStyle.OkOnly, "入力エラー", Nothing)
            Exit Sub
        End If

        '---------   桁寸法中空寸法の判定  -------------
        If (wKyhri(5) <> 0 And wKyhri(6) <> 0 And wKyhri(8) <> 0 And wKyhri(9) <> 0 And wKyhri(10) <> 0) Xor _
            (wKyhri(5) = 0 And wKyhri(6) = 0 And wKyhri(8) = 0 And wKyhri(9) = 0 And wKyhri(10) = 0) Then
        Else
            ' Reached when rows 5, 6, 8, 9 and 10 mix zero and nonzero values, for example 100,
            ' 150, 0, 100, 600; all five nonzero (hollow present) or all five zero (solid) passes,
            ' and because both cases cannot hold at once the Xor acts like Or.
            AS_MSG_BOX.AS_MSG("中空部寸法の値が適切に入力されていません", MsgBoxStyle.OkOnly, "入力エラー", Nothing)
            Exit Sub
        End If
        '---------   桁寸法中空寸法の判定  -------------
        If wKyhri(5) <> 0 And wKyhri(6) <> 0 And wKyhri(8) <> 0 And wKyhri(9) <> 0 Then
            ' The four vertical hollow dimensions (rows 5, 6, 8, 9) may sum to at most 桁高: 100 +
            ' 150 + 100 + 100 = 450 passes for 桁高 600; the horizontal width in row 10 is not
            ' included.
            w1Doubl1 = wKyhri(5) + wKyhri(6) + wKyhri(8) + wKyhri(9)
            If w1Doubl1 > wKyhri(2) Then
                AS_MSG_BOX.AS_MSG("中空部寸法1～4を足し合わせた値が桁高以下になるように入力して下さい", MsgBoxStyle.OkOnly, "入力エラー", Nothing)
                Exit Sub
            End If
        End If

        'モデルの更新
        Call Horo_C.Cal_HoroShgn(Blgdata.Kihon.Esps, Blgdata.Kihon.HDanse, Blgdata.Cal.SykKeta, _
              Blgdata.Jobuko.PC.PStress.sw_K_Apk, Blgdata.Jobuko.PC.PStress.K_Apk(0))

        ' Horo_Index 0 writes the girder into the list slot FHN; any other value writes it into
        ' Horo_T and redraws the main form's preview.
        If Horo_Index = 0 Then
            '桁情報の記憶
            Blgdata.Jobuko.PC.Horo(FHN).HCopy(Horo_C, 0, 0)
            ' The main form shows these three values in metres: with PC(7) 600, PC(11) 100 and
            ' PC(16) 100 the boxes read "0.100", "0.400" and "0.100".
            FrmM_SelnovoHri.Txt_gm0316.Text = Format(Horo_C.PC(16) / 1000#, "##0.000")
            FrmM_SelnovoHri.Txt_gm0318.Text = Format((Horo_C.PC(7) - Horo_C.PC(11) - Horo_C.PC(16)) / 1000#, "##0.000")
            FrmM_SelnovoHri.Txt_gm0320.Text = Format(Horo_C.PC(11) / 1000#, "##0.000")
            ' An existing slot (count above FHN) refreshes the combo first and then the grids; a
            ' new slot (count not above FHN) raises HoroCstmNm first, so with HoroNumber 5,
            ' HoroCstmNm 0 and FHN 5 the count becomes 6 and the next save of FHN 5 takes the
            ' first branch.
            If HoroNumber + HoroCstmNm > FHN Then
                '桁選択コンボボックスの項目書き換え
                FrmM_SelnovoHri.Set_Cmb_Horo(FHN)
                ' Grid index Horo_Index × 2 + i, so with Horo_Index 0 main-form grids 0 and 1 are
                ' refreshed.
                For i = 0 To 1
                    'フォーム上のグリッドの書き換え
                    FrmM_SelnovoHri.Set_Grid_Horo_Data(FrmM_SelnovoHri.GridofHoro(Horo_Index * 2 + i), FHN, i, Horo_Index)
                Next i
                '引張り後原点計算用PC鋼材設定領域の設定
                Blgdata.Jobuko.PC.Horo_T.HCopy(Blgdata.Jobuko.PC.Horo(FHN), 0, 1)

            ElseIf HoroNumber + HoroCstmNm <= FHN Then
                ' The count must be raised before the grids and combo are refreshed, so that they
                ' already include the new slot FHN.
                HoroCstmNm += 1
                For i = 0 To 1
                    'フォーム上のグリッドの書き換え
                    FrmM_SelnovoHri.Set_Grid_Horo_Data(FrmM_SelnovoHri.GridofHoro(Horo_Index * 2 + i), FHN, i, Horo_Index)
                Next i
                '桁選択コンボボックスの項目書き換え
                FrmM_SelnovoHri.Set_Cmb_Horo(FHN)
            End If

        Else
            ' Here the section goes only into Horo_T, and the refreshed grids are Horo_Index × 2
            ' and Horo_Index × 2 + 1, for example 2 and 3 when Horo_Index is 1.
            Blgdata.Jobuko.PC.Horo_T.HCopy(Horo_C, 0, 0)
            For i = 0 To 1
                'フォーム上のグリッドの書き換え
                FrmM_SelnovoHri.Set_Grid_Horo_Data(FrmM_SelnovoHri.GridofHoro(Horo_Index * 2 + i), FHN, i, Horo_Index)
            Next i
            ' Redraws main-form picture 0 for the girder selected in Cmb_gm0300.
            Call Draw_PCData.DrawHoro(FrmM_SelnovoHri.Cmb_gm0300.SelectedIndex, _
               FrmM_SelnovoHri.Pic_bm(0), FrmM_SelnovoHri.Pic_gm(0), FrmM_SelnovoHri.Cmb_gm0300, 1)
        End If

        '画面を閉じる
        Call Me.Close()

    End Sub
    ''' <summary>
    ''' Closes without reading the grids; Horo_C keeps whatever it held, including any reload done
    ''' by Btn_gm00.
    ''' </summary>
    Private Sub Bt_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Cancel.Click
        Call Me.Close()
    End Sub
    ''' <summary>
    ''' Releases the drawing surface made in Load; the Graphics is disposed before its bitmap.
    ''' </summary>
    Private Sub frmHoroList_Disposed(sender As Object, e As System.EventArgs) Handles MyBase.Disposed
        If Pic_bm IsNot Nothing Then Pic_bm.Dispose()
        If Pic_gm IsNot Nothing AndAlso Pic_gm.Image IsNot Nothing Then Pic_gm.Image.Dispose()
    End Sub
    ''' <summary>
    ''' Redraws the whole preview from the current grid text, not from Horo_C, so unsaved edits show
    ''' at once. m is the 1-based shape-grid row to dimension, n the 1-based steel row to highlight
    ''' and p its 1-based column; a value of -1 means none. The Pic_bm parameter hides the field of
    ''' the same name.
    ''' </summary>
    Private Sub DrawHoro_Edt(ByVal m As Integer, ByVal n As Integer, ByVal p As Integer, _
                    ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox)
        ' フォーム上のグリッドの数値から、ホロー桁の図形を作成
        ' m=0: ガイドライン表示せず　m>0:寸法を表す矢印表示
        ' n, p:ＰＣ鋼材の行・列
        ' Pic_bm: 書き込み用ビットマップバッファ
        ' Pic_gm:ピクチャーボックス名
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        ' X0 and Y0 hold a steel position after scaling, before the m1 factor is applied.
        Dim X0, Y0 As Single           '変換後の座標
        Dim R, PL As Single            'Ｒ：半径、pl：ずれ量
        Dim xn As Single               'ピクチャーボックス上での桁位置（中心座標）
        Dim yn As Single
        ' m0 and m1 together set the scale: a millimetre value is divided by 15, multiplied by m0
        ' and then by m1.
        Dim m0 As Single               '座標変換倍率
        Dim m1 As Single               '尺度倍数
        Dim SQ(32) As Double           '寸法入力データ
        Dim SQ1(32) As Single          '寸法入力データ
        Dim wRow As Single
        Dim X, Y As Single             '（番目の座標点


        Dim w1fonts As New System.Drawing.Font("ＭＳ Ｐゴシック", 14)
        Dim w2fonts As New System.Drawing.Font("ＭＳ Ｐゴシック", 12)
        Dim w3fonts As New System.Drawing.Font("ＭＳ Ｐゴシック", 11)
        ' Overall scale is 1 / 15 × 1.25 × 4.5 = 0.375 px per mm, so a 600 mm 桁高 is drawn 225 px
        ' tall.
        m0 = 1.25
        R = 3.6666666666666665 * m0

        ' Each call starts from an empty black image; nothing from the previous call remains.
        Pic_bm.Clear(Color.Black)

        'ピクチャーボックス上での中心座標
        xn = Pic_gm.ClientRectangle.Width / 2
        ' (xn, yn) is the centre of the section; the top edge is at yn − m1 × SQ1(7) / 2 and the
        ' bottom edge at yn + m1 × SQ1(7) / 2, because screen Y grows downward.
        yn = Pic_gm.ClientRectangle.Height / 2

        Pic_bm.DrawString("ホロー桁", w1fonts, Brushes.White, 3, 3)

        'ホロー桁の形状寸法の取得
        SQ(0) = Val(GridofHoroSunpo.Rows(0).Cells(0).Value)
        SQ(10) = Val(GridofHoroSunpo.Rows(1).Cells(0).Value)
        SQ(7) = Val(GridofHoroSunpo.Rows(2).Cells(0).Value)
        SQ(5) = Val(GridofHoroSunpo.Rows(3).Cells(0).Value)
        SQ(4) = Val(GridofHoroSunpo.Rows(4).Cells(0).Value)
        SQ(11) = Val(GridofHoroSunpo.Rows(5).Cells(0).Value)
        SQ(12) = Val(GridofHoroSunpo.Rows(6).Cells(0).Value)
        SQ(14) = Val(GridofHoroSunpo.Rows(7).Cells(0).Value)
        SQ(15) = Val(GridofHoroSunpo.Rows(8).Cells(0).Value)
        SQ(16) = Val(GridofHoroSunpo.Rows(9).Cells(0).Value)
        SQ(17) = Val(GridofHoroSunpo.Rows(10).Cells(0).Value)
        ' SQ(3) and SQ(13) are derived as in Get_Grid_HoroList_Data; SQ(14) is taken from grid row
        ' 7 as it stands and is used only to place the case 8 label.
        SQ(3) = SQ(7) - SQ(4) - SQ(5)
        SQ(13) = (SQ(0) - SQ(17)) / 2

        ' Converts all 32 slots; slots that were never assigned stay 0.
        For k = 0 To 31
            SQ1(k) = CSng(SQ(k) / 15 * m0)
        Next

        m1 = 4.5

        'ホロー桁の作図
        ' 上下弦材縁の作図
        Pic_bm.DrawLine(Pens.White, xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2, _
                         xn + m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2)
        ' Together with the line above, eight segments trace the outline: the bottom edge of width
        ' 下幅, a right vertical of 高さ, the right hunch slope up to the 上幅 edge, a vertical to the
        ' top, the top edge, a left vertical of SQ1(3), the left hunch and the left lower vertical
        ' back to the start.
        Pic_bm.DrawLine(Pens.White, xn + m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2, _
                         xn + m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5))
        Pic_bm.DrawLine(Pens.White, xn + m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5), _
                         xn + m1 * SQ1(0) / 2, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(5) + SQ1(4)))

        Pic_bm.DrawLine(Pens.White, xn + m1 * SQ1(0) / 2, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(5) + SQ1(4)), _
                         xn + m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2)
        Pic_bm.DrawLine(Pens.White, xn + m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2, _
                         xn - m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2)
        Pic_bm.DrawLine(Pens.White, xn - m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2, _
                         xn - m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2 + m1 * SQ1(3))

        Pic_bm.DrawLine(Pens.White, xn - m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2 + m1 * SQ1(3), _
                         xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5))
        Pic_bm.DrawLine(Pens.White, xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5), _
                         xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2)


        '扁平率の判定（５％以上）
        If SQ1(11) > 0 And SQ1(12) > 0 Then
            '中空部の作図

            Pic_bm.DrawLine(Pens.White, xn, _
                             yn + m1 * SQ1(7) / 2 - m1 * SQ1(11), _
                             xn - m1 * SQ1(0) / 2 + m1 * SQ1(13), _
                             yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)))
            ' With both hollow dimensions 1 and 2 above zero, seven segments close the hollow:
            ' from the centre point at 中空部寸法1 out to each wall at 中空部寸法1 + 2, up the walls, then
            ' slopes and a top line set by dimensions 3 and 4; the walls sit SQ1(13) inside the
            ' top-width edges, for example 200 mm or 75 px each side.
            Pic_bm.DrawLine(Pens.White, xn - m1 * SQ1(0) / 2 + m1 * SQ1(13), _
                             yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)), _
                             xn - m1 * SQ1(0) / 2 + m1 * SQ1(13), _
                             yn - m1 * SQ1(7) / 2 + m1 * (SQ1(16) + SQ1(15)))
            Pic_bm.DrawLine(Pens.White, xn - m1 * SQ1(0) / 2 + m1 * SQ1(13), _
                             yn - m1 * SQ1(7) / 2 + m1 * (SQ1(16) + SQ1(15)), _
                             xn - m1 * SQ1(0) / 2 + m1 * (SQ1(13) + SQ1(15)), _
                             yn - m1 * SQ1(7) / 2 + m1 * SQ1(16))
            Pic_bm.DrawLine(Pens.White, xn - m1 * SQ1(0) / 2 + m1 * (SQ1(13) + SQ1(15)), _
                             yn - m1 * SQ1(7) / 2 + m1 * SQ1(16), _
                             xn + m1 * SQ1(0) / 2 - m1 * (SQ1(13) + SQ1(15)), _
                             yn - m1 * SQ1(7) / 2 + m1 * SQ1(16))
            Pic_bm.DrawLine(Pens.White, xn + m1 * SQ1(0) / 2 - m1 * (SQ1(13) + SQ1(15)), _
                             yn - m1 * SQ1(7) / 2 + m1 * SQ1(16), _
                             xn + m1 * SQ1(0) / 2 - m1 * SQ1(13), _
                             yn - m1 * SQ1(7) / 2 + m1 * (SQ1(16) + SQ1(15)))
            Pic_bm.DrawLine(Pens.White, xn + m1 * SQ1(0) / 2 - m1 * SQ1(13), _
                             yn - m1 * SQ1(7) / 2 + m1 * (SQ1(16) + SQ1(15)), _
                             xn + m1 * SQ1(0) / 2 - m1 * SQ1(13), _
                             yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)))
            Pic_bm.DrawLine(Pens.White, xn + m1 * SQ1(0) / 2 - m1 * SQ1(13), _
                             yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)), _
                             xn, _
                             yn + m1 * SQ1(7) / 2 - m1 * SQ1(11))

        End If

        'ＰＣ鋼材の座標設定範囲の判定(対象データの最終行探索）
        wRow = 0
        ' Same first-blank-row scan as Get_Grid_PCKList_Data, so the preview shows exactly the
        ' steels that OK would save.
        For i = 0 To GridofPCKList.Rows.Count - 1
            If GridofPCKList.Rows(i).Cells(0).Value = "" And _
               GridofPCKList.Rows(i).Cells(1).Value = "" And _
               GridofPCKList.Rows(i).Cells(2).Value = "" Then
                Exit For
            End If
            wRow += 1
        Next i

        'ＰＣ鋼材の表示
        R = 2.5
        ' Each steel is drawn twice, at +X and −X from the centre line, with Y measured upward
        ' from the bottom edge: X 100 and Y 50 give dots 37.5 px either side of centre and 18.75
        ' px above the bottom.
        For k = 0 To wRow - 1
            X = Val(GridofPCKList.Rows(k).Cells(0).Value)
            Y = Val(GridofPCKList.Rows(k).Cells(1).Value)
            X0 = CSng(X / 15 * m0)
            Y0 = CSng(Y / 15 * m0)
            For j = 0 To 1
                Pic_bm.FillEllipse(Brushes.White, CSng(xn + m1 * X0 * (-1) ^ j) - R, yn + m1 * SQ1(7) / 2 - m1 * Y0 - R, _
                                        R * 2, R * 2)
            Next
        Next k

        ' PL works out to 1.0 and is the unit for the label offsets below, for example PL × 20 =
        ' 20 px.
        PL = CSng(0.8 * m0)
        'ガイドライン表示線の作図（寸法部表示）
        If m > 0 Then
            ' The case number is the shape-grid row index plus one, as passed by the CellClick and
            ' CellEnter handlers, so case k annotates grid row k − 1.
            Select Case m
                Case 1
                    ' Extension lines run from 7 px to 47 px above the top corners, and the
                    ' dimension line itself lies 40 px above the top edge.
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2 - 7, _
                                     xn - m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2 - 47)
                    Pic_bm.DrawLine(Pens.Yellow, xn + m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2 - 7, _
                                     xn + m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2 - 47)

                    '上幅
                    moji = "上幅"
                    Longes = Len(moji)
                    ' The two-character label is shifted 2 / 2 × 1 × 20 = 20 px left of centre and
                    ' 20 px above the dimension line.
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - Longes / 2 * PL * 20, yn - m1 * SQ1(7) / 2 - 40 - PL * 20)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2 - 40, _
                                     xn + m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2 - 40)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2 - 40, _
                                     xn - m1 * SQ1(0) / 2 + ay, yn - m1 * SQ1(7) / 2 - 40 + ax)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2 - 40, _
                                     xn - m1 * SQ1(0) / 2 + ay, yn - m1 * SQ1(7) / 2 - 40 - ax)
                    Pic_bm.DrawLine(Pens.Yellow, xn + m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2 - 40, _
                                     xn + m1 * SQ1(0) / 2 - ay, yn - m1 * SQ1(7) / 2 - 40 + ax)
                    Pic_bm.DrawLine(Pens.Yellow, xn + m1 * SQ1(0) / 2, yn - m1 * SQ1(7) / 2 - 40, _
                                     xn + m1 * SQ1(0) / 2 - ay, yn - m1 * SQ1(7) / 2 - 40 - ax)

                Case 2

                    '下幅
                    moji = "下幅"
                    Longes = Len(moji)
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - Longes / 2 * PL * 20, yn + m1 * SQ1(7) / 2 + 40 - PL * 20)

                    ' Mirror of case 1 below the section, using 下幅 (SQ1(10)) as the width.
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 + 7, _
                                     xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 + 47)
                    Pic_bm.DrawLine(Pens.Yellow, xn + m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 + 7, _
                                     xn + m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 + 47)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 + 40, _
                                     xn + m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 + 40)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 + 40, _
                                     xn - m1 * SQ1(10) / 2 + ay, yn + m1 * SQ1(7) / 2 + 40 + ax)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 + 40, _
                                     xn - m1 * SQ1(10) / 2 + ay, yn + m1 * SQ1(7) / 2 + 40 - ax)
                    Pic_bm.DrawLine(Pens.Yellow, xn + m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 + 40, _
                                     xn + m1 * SQ1(10) / 2 - ay, yn + m1 * SQ1(7) / 2 + 40 + ax)
                    Pic_bm.DrawLine(Pens.Yellow, xn + m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 + 40, _
                                     xn + m1 * SQ1(10) / 2 - ay, yn + m1 * SQ1(7) / 2 + 40 - ax)

                Case 3
                    ' 桁高
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 7, yn + m1 * SQ1(7) / 2, _
                                                  xn - m1 * SQ1(10) / 2 - 47, yn + m1 * SQ1(7) / 2)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2 - 7, yn - m1 * SQ1(7) / 2, _
                                               xn - m1 * SQ1(10) / 2 - 47, yn - m1 * SQ1(7) / 2)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 40, yn - m1 * SQ1(7) / 2, _
                                               xn - m1 * SQ1(10) / 2 - 40, yn + m1 * SQ1(7) / 2)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 40, yn - m1 * SQ1(7) / 2, _
                                               xn - m1 * SQ1(10) / 2 - 40 + ax, yn - m1 * SQ1(7) / 2 + ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 40, yn - m1 * SQ1(7) / 2, _
                                               xn - m1 * SQ1(10) / 2 - 40 - ax, yn - m1 * SQ1(7) / 2 + ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 40, yn + m1 * SQ1(7) / 2, _
                                               xn - m1 * SQ1(10) / 2 - 40 + ax, yn + m1 * SQ1(7) / 2 - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 40, yn + m1 * SQ1(7) / 2, _
                                               xn - m1 * SQ1(10) / 2 - 40 - ax, yn + m1 * SQ1(7) / 2 - ay)
                    '桁高
                    moji = "桁高"
                    Longes = Len(moji)
                    ' The label sits left of that line: 2 × 1 × 10 + 2 = 22 px further left,
                    ' vertically centred on yn.
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - m1 * SQ1(10) / 2 - 40 - Longes * PL * 10 - 2, yn - PL * 10)
                Case 4

                    ' 高さ
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 20, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5), _
                                                 xn - m1 * SQ1(10) / 2 - 20, yn + m1 * SQ1(7) / 2)

                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 20, yn + m1 * SQ1(7) / 2, _
                                                xn - m1 * SQ1(10) / 2 - 20 + ax, yn + m1 * SQ1(7) / 2 - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 20, yn + m1 * SQ1(7) / 2, _
                                               xn - m1 * SQ1(10) / 2 - 20 - ax, yn + m1 * SQ1(7) / 2 - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 20, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5), _
                                                xn - m1 * SQ1(10) / 2 - 20 + ax, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) + ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 20, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5), _
                                               xn - m1 * SQ1(10) / 2 - 20 - ax, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) + ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 7, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5), _
                                            xn - m1 * SQ1(10) / 2 - 27, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5))
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 7, yn + m1 * SQ1(7) / 2, _
                                            xn - m1 * SQ1(10) / 2 - 27, yn + m1 * SQ1(7) / 2)
                    '高さ
                    moji = "高さ"
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - m1 * SQ1(10) / 2 - 20 + 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) / 2 - PL * 10)

                Case 5
                    'ハンチ
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 7, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5), _
                                                 xn - m1 * SQ1(10) / 2 - 27, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5))  ' ↑必要
                    ' The hunch spans from the top of 高さ up to SQ1(3) below the top edge; the
                    ' horizontal dimension between 下幅 and 上幅 sits 30 px above the hunch foot.
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2 - 7, yn - m1 * SQ1(7) / 2 + m1 * SQ1(3), _
                                              xn - m1 * SQ1(10) / 2 - 27, yn - m1 * SQ1(7) / 2 + m1 * SQ1(3))
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 20, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 20, _
                                                 xn - m1 * SQ1(10) / 2 - 20, yn - m1 * SQ1(7) / 2 + m1 * SQ1(3) + 20)  '↑必要

                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 20, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5), _
                                                xn - m1 * SQ1(10) / 2 - 20 + ax, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) + ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 20, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5), _
                                               xn - m1 * SQ1(10) / 2 - 20 - ax, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) + ay)

                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 20, yn - m1 * SQ1(7) / 2 + m1 * SQ1(3), _
                                                xn - m1 * SQ1(10) / 2 - 20 + ax, yn - m1 * SQ1(7) / 2 + m1 * SQ1(3) - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 20, yn - m1 * SQ1(7) / 2 + m1 * SQ1(3), _
                                               xn - m1 * SQ1(10) / 2 - 20 - ax, yn - m1 * SQ1(7) / 2 + m1 * SQ1(3) - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 7, _
                                                 xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 37)  ' ↑必要
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2 - 10, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 30, _
                                         xn - m1 * SQ1(0) / 2 + 10, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 30)   ' ↑必要
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 30, _
                                            xn - m1 * SQ1(10) / 2 - ay, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 30 + ax)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(10) / 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 30, _
                                             xn - m1 * SQ1(10) / 2 - ay, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 30 - ax)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 30, _
                                       xn - m1 * SQ1(0) / 2 + ay, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 30 + ax)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 30, _
                                      xn - m1 * SQ1(0) / 2 + ay, yn + m1 * SQ1(7) / 2 - m1 * SQ1(5) - 30 - ax)

                    'ハンチ
                    moji = "ハンチ"
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - m1 * SQ1(10) / 2 - 20 + 2, yn - m1 * SQ1(7) / 2 + m1 * SQ1(3) + m1 * SQ1(4) / 2 - PL * 10)

                Case 6
                    '中空部寸法１
                    ' 上弦材厚
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11), _
                                                   xn - 27, yn + m1 * SQ1(7) / 2)
                    'Y寸法の表示
                    Pic_bm.DrawLine(Pens.Yellow, xn - 7, yn + m1 * SQ1(7) / 2, _
                                                 xn - 33, yn + m1 * SQ1(7) / 2)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 7, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11), _
                                                 xn - 33, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11))
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn + m1 * SQ1(7) / 2, _
                                                     xn - 27 + ax, yn + m1 * SQ1(7) / 2 - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn + m1 * SQ1(7) / 2, _
                                                     xn - 27 - ax, yn + m1 * SQ1(7) / 2 - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11), _
                                            xn - 27 + ax, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11) + ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11), _
                                                xn - 27 - ax, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11) + ay)

                    '中空部寸法１
                    moji = "中空部寸法1"
                    Longes = Len(moji)
                    ' Labels are right-aligned against the dimension line: 6 characters × 1 × 10 +
                    ' 2 = 62 px left of it, at mid-height of the measured span.
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - 27 - Longes * PL * 10 - 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11) / 2 - PL * 10)
                Case 7

                    ' 芯板厚
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11), _
                                                  xn - 27, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)))
                    'Y寸法の表示
                    Pic_bm.DrawLine(Pens.Yellow, xn - 7, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11), _
                                            xn - 33, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11))
                    Pic_bm.DrawLine(Pens.Yellow, xn - 7, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)), _
                                                xn - 33, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)))
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11), _
                                                  xn - 27 + ax, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11) - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11), _
                                                  xn - 27 - ax, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11) - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)), _
                                            xn - 27 + ax, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) + ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)), _
                                             xn - 27 - ax, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) + ay)

                    moji = "中空部寸法2"
                    Longes = Len(moji)
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - 27 - Longes * PL * 10 - 2, yn + m1 * SQ1(7) / 2 - m1 * SQ1(11) - m1 * SQ1(12) / 2 - PL * 10)

                Case 8
                    '中空部寸法3
                    ' 下弦材上面
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)), _
                                                xn - 27, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)))

                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2 + m1 * SQ1(13) + 7, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)), _
                                                  xn - 20, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)))
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2 + m1 * SQ1(13) + 7, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)), _
                                               xn - 20, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)))
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)), _
                                                xn - 27 + ax, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)), _
                                                xn - 27 - ax, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)), _
                                    xn - 27 + ax, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)) + ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)), _
                                                xn - 27 - ax, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)) + ay)

                    moji = "中空部寸法3"
                    Longes = Len(moji)
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - 27 - Longes * PL * 10 - 2, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16) + m1 * SQ1(15) + m1 * SQ1(14) / 2 - PL * 10)

                Case 9

                    ' Case 9 (grid row 8) spans 中空部寸法3, the band just below the top 中空部寸法4 band.
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)), _
                                                  xn - 27, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16))
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2 + m1 * SQ1(13) + 7, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16), _
                                                xn - 20, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16))
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2 + m1 * SQ1(13) + 7, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)), _
                                            xn - 20, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)))
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)), _
                                                   xn - 27 + ax, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)) - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)), _
                                            xn - 27 - ax, yn - m1 * SQ1(7) / 2 + m1 * (SQ1(15) + SQ1(16)) - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16), _
                                                    xn - 27 + ax, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16) + ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16), _
                                            xn - 27 - ax, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16) + ay)

                    moji = "中空部寸法3"
                    Longes = Len(moji)
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - 27 - Longes * PL * 10 - 2, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16) + m1 * SQ1(15) / 2 - PL * 10)

                Case 10

                    ' Case 10 spans 中空部寸法4 down from the top edge.
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16), _
                                                  xn - 27, yn - m1 * SQ1(7) / 2)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2 + m1 * SQ1(13) + 7, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16), _
                                                 xn - 20, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16))
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2 + m1 * SQ1(13) + 7, yn - m1 * SQ1(7) / 2, _
                                                xn - 20, yn - m1 * SQ1(7) / 2)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16), _
                                                    xn - 27 + ax, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16) - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16), _
                                           xn - 27 - ax, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16) - ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2, _
                                                    xn - 27 + ax, yn - m1 * SQ1(7) / 2 + ay)
                    Pic_bm.DrawLine(Pens.Yellow, xn - 27, yn - m1 * SQ1(7) / 2, _
                                            xn - 27 - ax, yn - m1 * SQ1(7) / 2 + ay)

                    moji = "中空部寸法4"
                    Longes = Len(moji)
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - 27 - Longes * PL * 10 - 2, yn - m1 * SQ1(7) / 2 + m1 * SQ1(16) / 2 - PL * 10)
                Case 11
                    '中空部寸法5
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2 + m1 * SQ1(13), yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - 7, _
                                                  xn + m1 * SQ1(0) / 2 - m1 * SQ1(13), yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - 7)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2 + m1 * SQ1(13), yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - 7, _
                                            xn - m1 * SQ1(0) / 2 + m1 * SQ1(13) + ay, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - 7 + ax)
                    Pic_bm.DrawLine(Pens.Yellow, xn - m1 * SQ1(0) / 2 + m1 * SQ1(13), yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - 7, _
                                                xn - m1 * SQ1(0) / 2 + m1 * SQ1(13) + ay, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - 7 - ax)
                    Pic_bm.DrawLine(Pens.Yellow, xn + m1 * SQ1(0) / 2 - m1 * SQ1(13), yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - 7, _
                                            xn + m1 * SQ1(0) / 2 - m1 * SQ1(13) - ay, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - 7 + ax)
                    Pic_bm.DrawLine(Pens.Yellow, xn + m1 * SQ1(0) / 2 - m1 * SQ1(13), yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - 7, _
                                             xn + m1 * SQ1(0) / 2 - m1 * SQ1(13) - ay, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - 7 - ax)
                    moji = "中空部寸法5"

                    Longes = Len(moji)
                    ' Centred on xn: 6 / 2 × 1 × 10 = 30 px left of centre, 20 px above the
                    ' dimension line.
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - Longes / 2 * PL * 10, yn + m1 * SQ1(7) / 2 - m1 * (SQ1(11) + SQ1(12)) - 7 - PL * 20)
            End Select
        End If

        ' n is the 1-based steel row, so row n − 1 of the steel grid is read; a blank row gives X
        ' and Y of 0 through Val.
        If n > 0 Then
            'ガイドライン表示線の作図（PC鋼材の座標設定）
            X = Val(GridofPCKList.Rows(n - 1).Cells(0).Value)
            Y = Val(GridofPCKList.Rows(n - 1).Cells(1).Value)
            X0 = CSng(X / 15 * m0)
            Y0 = CSng(Y / 15 * m0)

            ' Vertical centre line reaching 10 px beyond the top and bottom edges, the reference
            ' for the mirrored X values.
            Pic_bm.DrawLine(Pens.Yellow, xn, yn - m1 * SQ1(7) / 2 - 10, xn, yn + m1 * SQ1(7) / 2 + 10)

            ' The highlighted steel is redrawn in cyan with a 6 px dot over the 5 px white ones,
            ' on both mirrored sides.
            R = 3
            For j = 0 To 1
                Pic_bm.FillEllipse(Brushes.Cyan, CSng(xn + m1 * X0 * (-1) ^ j) - R, yn + m1 * SQ1(7) / 2 - m1 * Y0 - R, _
                                      R * 2, R * 2)
            Next


            ' p is the 1-based column of the current steel cell: 1 annotates X, 2 annotates Y and
            ' 3 labels the steel.
            Select Case p
                Case 1
                    '   X寸法
                    moji = "X座標"
                    Longes = Len(moji)

                    ' The three-character label is centred 3 / 2 × 1 × 15 = 22.5 px left of
                    ' centre, 21 px above the top edge.
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - Longes / 2 * PL * 15, yn - m1 * SQ1(7) / 2 - PL * 21)

                    For j = 0 To 1
                        ' For each side the X dimension runs from the centre line to the steel, 15
                        ' px below the dot, with a 30 px extension line down from the dot.
                        Pic_bm.DrawLine(Pens.Yellow, xn - m1 * X0 * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0, xn - m1 * X0 * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0 + 30)
                        Pic_bm.DrawLine(Pens.Yellow, xn, yn + m1 * SQ1(7) / 2 - m1 * Y0 + 15, xn - m1 * X0 * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0 + 15)
                        Pic_bm.DrawLine(Pens.Yellow, xn, yn + m1 * SQ1(7) / 2 - m1 * Y0 + 15, xn - ay * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0 + 15 + ax)
                        Pic_bm.DrawLine(Pens.Yellow, xn, yn + m1 * SQ1(7) / 2 - m1 * Y0 + 15, xn - ay * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0 + 15 - ax)
                        Pic_bm.DrawLine(Pens.Yellow, xn - m1 * X0 * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0 + 15, xn - m1 * X0 * CSng((-1) ^ j) + ay * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0 + 15 + ax)
                        Pic_bm.DrawLine(Pens.Yellow, xn - m1 * X0 * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0 + 15, xn - m1 * X0 * CSng((-1) ^ j) + ay * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0 + 15 - ax)
                    Next

                Case 2
                    'Y寸法
                    moji = "Y座標"
                    Longes = Len(moji)
                    Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, xn - Longes / 2 * PL * 15, yn - m1 * SQ1(7) / 2 - PL * 21)
                    For j = 0 To 1
                        ' The Y dimension line stands m1 × 5 px outside the steel on each side and
                        ' runs from the bottom edge up to the steel's height.
                        Pic_bm.DrawLine(Pens.Yellow, xn - m1 * X0 * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0, _
                                        xn - m1 * (X0 + 10) * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0)
                        Pic_bm.DrawLine(Pens.Yellow, xn - m1 * (X0 + 5) * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2, _
                                                     xn - m1 * (X0 + 5) * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0)
                        Pic_bm.DrawLine(Pens.Yellow, xn - m1 * (X0 + 5) * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2, _
                                                     xn - m1 * (X0 + 5) * CSng((-1) ^ j) + ax, yn + m1 * SQ1(7) / 2 - ay)
                        Pic_bm.DrawLine(Pens.Yellow, xn - m1 * (X0 + 5) * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2, _
                                                     xn - m1 * (X0 + 5) * CSng((-1) ^ j) - ax, yn + m1 * SQ1(7) / 2 - ay)
                        Pic_bm.DrawLine(Pens.Yellow, xn - m1 * (X0 + 5) * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0, _
                                                     xn - m1 * (X0 + 5) * CSng((-1) ^ j) + ax, yn + m1 * SQ1(7) / 2 - m1 * Y0 + ay)
                        Pic_bm.DrawLine(Pens.Yellow, xn - m1 * (X0 + 5) * CSng((-1) ^ j), yn + m1 * SQ1(7) / 2 - m1 * Y0, _
                                                     xn - m1 * (X0 + 5) * CSng((-1) ^ j) - ax, yn + m1 * SQ1(7) / 2 - m1 * Y0 + ay)
                    Next
                Case 3
                    ' 径
                    moji = "鋼材径"
                    Longes = Len(moji)

                    For j = 0 To 1
                        Pic_bm.DrawString(moji, w3fonts, Brushes.Cyan, CSng(xn - m1 * X0 * (-1) ^ j) - Longes / 2 * PL * 15, yn + m1 * SQ1(7) / 2 - m1 * Y0 + 7 + PL * 20)
                    Next
            End Select

        End If

        ' The three fonts are created on every call, so they are released on every call.
        w1fonts.Dispose()     'フォントの解放
        w2fonts.Dispose()
        w3fonts.Dispose()

        ' The bitmap was changed through Graphics, which the picture box does not notice;
        ' Invalidate makes it repaint the new image.
        Pic_gm.Invalidate()        '描画のクリアー

    End Sub
    ''' <summary>
    ''' Clicking a shape cell redraws with that row's dimension annotated; the row index plus one
    ''' matches the Select Case numbers in DrawHoro_Edt.
    ''' </summary>
    Private Sub GridofHoroSunpo_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofHoroSunpo.CellClick

        Dim m As Integer

        'セルのポジションの行と列の定義
        m = GridofHoroSunpo.CurrentCell.RowIndex + 1

        ' データグリッドに表示されたモデル値からモデル図を作成
        DrawHoro_Edt(m, -1, -1, Pic_bm, Pic_gm)

    End Sub
    ''' <summary>
    ''' Recomputes both check grids from the edited grid so their OK/NG rows follow each edit; the
    ''' preview itself is redrawn on the next cell enter or click.
    ''' </summary>
    Private Sub GridofHoroSunpo_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofHoroSunpo.CellEndEdit
        'ホロー桁形状寸法入力値の画面表示
        Dim GP As AEC_GRID = CType(sender, AEC_GRID)

        '--------------------------------------------------------------
        ' ホロー桁形状寸法のフォーム上のグリッド書き換え
        Set_Grid_HoroChk_Data(GridofHoroSunChk0, GP, 0)
        ' ホロー桁形状寸法のフォーム上のグリッド書き換え
        Set_Grid_HoroChk_Data(GridofHoroSunChk1, GP, 1)

    End Sub
    ''' <summary>
    ''' Same redraw as CellClick, so keyboard navigation also moves the annotation.
    ''' </summary>
    Private Sub GridofHoroSunpo_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofHoroSunpo.CellEnter

        Dim m As Integer

        'セルのポジションの行と列の定義
        m = GridofHoroSunpo.CurrentCell.RowIndex + 1

        'データグリッドに表示されたモデル値からモデル図を作成
        DrawHoro_Edt(m, -1, -1, Pic_bm, Pic_gm)

    End Sub
    ''' <summary>
    ''' Leaving the grid redraws the preview without any dimension annotation.
    ''' </summary>
    Private Sub GridofHoroSunpo_Leave(sender As Object, e As System.EventArgs) Handles GridofHoroSunpo.Leave

        'データグリッドに表示されたモデル値からモデル図を作成
        DrawHoro_Edt(-1, -1, -1, Pic_bm, Pic_gm)

    End Sub
    ''' <summary>
    ''' The local m (row + 1) is passed as DrawHoro_Edt's n and the column + 1 as its p, so the
    ''' preview highlights that steel and annotates that coordinate.
    ''' </summary>
    Private Sub GridofPCKList_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofPCKList.CellClick

        Dim m As Integer
        Dim n As Integer

        'セルのポジションの行と列の定義
        m = GridofPCKList.CurrentCell.RowIndex + 1
        n = GridofPCKList.CurrentCell.ColumnIndex + 1

        ' データグリッドに表示されたモデル値からモデル図を作成
        DrawHoro_Edt(-1, m, n, Pic_bm, Pic_gm)

    End Sub
    ''' <summary>
    ''' Keyboard counterpart of the click handler, with the same row and column mapping.
    ''' </summary>
    Private Sub GridofPCKList_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofPCKList.CellEnter

        Dim m As Integer
        Dim n As Integer

        'セルのポジションの行と列の定義
        m = GridofPCKList.CurrentCell.RowIndex + 1
        n = GridofPCKList.CurrentCell.ColumnIndex + 1

        'データグリッドに表示されたモデル値からモデル図を作成

        DrawHoro_Edt(-1, m, n, Pic_bm, Pic_gm)
    End Sub
    ''' <summary>
    ''' Leaving the steel grid removes the steel highlight from the preview.
    ''' </summary>
    Private Sub GridofPCKList_Leave(sender As Object, e As System.EventArgs) Handles GridofPCKList.Leave

        'データグリッドに表示されたモデル値からモデル図を作成
        DrawHoro_Edt(-1, -1, -1, Pic_bm, Pic_gm)

    End Sub
    ''' <summary>
    ''' Forwards to the shared visibility routine that Load also calls directly.
    ''' </summary>
    Private Sub Chk_gm0200_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chk_gm0200.CheckedChanged
        Chk_gm00_CheckedChanged()
    End Sub
    ''' <summary>
    ''' The steel grid and the two check grids are never visible together: checked shows the checks,
    ''' unchecked shows the steels.
    ''' </summary>
    Private Sub Chk_gm00_CheckedChanged()


        GridofPCKList.Visible = Not Chk_gm0200.Checked
        GridofHoroSunChk0.Visible = Chk_gm0200.Checked
        GridofHoroSunChk1.Visible = Chk_gm0200.Checked

    End Sub
    Private Sub Chk_Grid_HoroSunpo(ByVal Grid As AEC_GRID)

        Grid.Rows(0).Cells(2).Value = Grid.Rows(0)

        ' 桁高判定のためのレイアウト
        Grid.Rows(11).HeaderCell.Value = "合計値"
        Grid.Rows(12).HeaderCell.Value = "判定"

    End Sub

    ''' <summary>
    ''' Builds one of the two read-only check grids; sw 0 gives four rows for the width rule and any
    ''' other value gives seven rows for the hollow-height rule, matching Set_Grid_HoroChk_Data.
    ''' </summary>
    Private Sub Set_Grid_HoroChk(ByVal Grid As AEC_GRID, ByVal sw As Integer)
        ' フォーム上にグリッドの初期設定
        ' 行数
        Grid.Set_GridofRowCount_TxtAll(1)


        Grid.Columns(0).DefaultCellStyle.Font = moFnt
        If sw = 0 Then
            Grid.RowCount = 4
            Grid.Columns(0).HeaderText = "桁高判定"
            Grid.Rows(0).HeaderCell.Value = "上幅　"
            Grid.Rows(1).HeaderCell.Value = "ハンチ　"
            Grid.Rows(2).HeaderCell.Value = "下幅計算"
            Grid.Rows(3).HeaderCell.Value = "判定"

        Else
            Grid.RowCount = 7

            Grid.Columns(0).HeaderText = "桁高判定"
            Grid.Rows(0).HeaderCell.Value = "中空部寸法1"
            Grid.Rows(1).HeaderCell.Value = "中空部寸法2"
            Grid.Rows(2).HeaderCell.Value = "中空部寸法3"
            Grid.Rows(3).HeaderCell.Value = "中空部寸法4"
            Grid.Rows(4).HeaderCell.Value = "合計"
            Grid.Rows(5).HeaderCell.Value = "桁高"
            Grid.Rows(6).HeaderCell.Value = "判定"

        End If


        Grid.BorderStyle = BorderStyle.None

        'すべてフォーマットを "##0"とする

        'フォーム上にグリッド表示サイズの設定
        '    列幅と行高さの設定

        Grid.Set_KetaMoji(0, "##0", True)

        Grid.ColumnHeadersHeight = 40
        Dim i As Integer
        For i = 0 To Grid.ColumnCount - 1
            Grid.Columns(i).Width = 75
        Next i

        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next i

        Grid.RowHeadersWidth = 138
        ' One column, so the width is 138 + 75 = 213 px.
        Grid.Width = Grid.RowHeadersWidth + Grid.ColumnCount * Grid.Columns(0).Width
        ' The height fits the rows exactly: 40 + 4 × 21 = 124 px for sw 0 and 40 + 7 × 21 = 187 px
        ' for sw 1.
        Grid.Height = Grid.ColumnHeadersHeight + Grid.RowCount * Grid.Rows(0).Height  '表示数 + 1行の高さ

    End Sub

    ''' <summary>
    ''' Fills a check grid from the shape grid CGrid, using its row indices (0 上幅, 1 下幅, 2 桁高, 4
    ''' ハンチ, 5, 6, 8, 9 hollow), and repeats the rules Bt_OK_Click enforces, so an NG here predicts
    ''' the message on OK.
    ''' </summary>
    Private Sub Set_Grid_HoroChk_Data(ByVal Grid As AEC_GRID, ByVal CGrid As AEC_GRID, ByVal sw As Integer)
        ' フォーム上にグリッドの書き込み


        If sw = 0 Then
            ' 判定ルーチン
            ' 上幅
            Grid.Rows(0).Cells(0).Value = CGrid.Rows(0).Cells(0).Value
            '　ハンチ
            Grid.Rows(1).Cells(0).Value = CGrid.Rows(4).Cells(0).Value
            '下幅上幅＋ハンチ
            Grid.Rows(2).Cells(0).Value = Val(CGrid.Rows(0).Cells(0).Value) + 2 * Val(CGrid.Rows(4).Cells(0).Value)
            ' Same exact rule as the first OK check: 上幅 800 and ハンチ 100 give 1000, which is OK
            ' only if 下幅 is 1000.
            If Val(Grid.Rows(2).Cells(0).Value) = Val(CGrid.Rows(1).Cells(0).Value) Then
                Grid.Rows(3).Cells(0).Value = "OK"
                Grid.Rows(3).Cells(0).Style.ForeColor = Color.Blue
            Else
                Grid.Rows(3).Cells(0).Value = "NG"
                Grid.Rows(3).Cells(0).Style.ForeColor = Color.Red
            End If
        Else
            ' 判定ルーチン
            ' 中空部寸法1
            Grid.Rows(0).Cells(0).Value = CGrid.Rows(5).Cells(0).Value
            ' 中空部寸法2
            Grid.Rows(1).Cells(0).Value = CGrid.Rows(6).Cells(0).Value
            ' 中空部寸法3
            Grid.Rows(2).Cells(0).Value = CGrid.Rows(8).Cells(0).Value
            ' 中空部寸法4
            Grid.Rows(3).Cells(0).Value = CGrid.Rows(9).Cells(0).Value
            ' 合計
            Grid.Rows(4).Cells(0).Value = Val(CGrid.Rows(5).Cells(0).Value) + Val(CGrid.Rows(6).Cells(0).Value) + Val(CGrid.Rows(8).Cells(0).Value) + Val(CGrid.Rows(9).Cells(0).Value)
            ' 桁高
            Grid.Rows(5).Cells(0).Value = CGrid.Rows(2).Cells(0).Value
            ' 判定
            If Val(Grid.Rows(5).Cells(0).Value) = 0 Then
                ' With 桁高 0 or blank no judgement is made, and a dash is shown in black.
                Grid.Rows(6).Cells(0).Value = "──"
                Grid.Rows(6).Cells(0).Style.ForeColor = Color.Black
            ElseIf Val(Grid.Rows(4).Cells(0).Value) <= Val(CGrid.Rows(2).Cells(0).Value) Then
                Grid.Rows(6).Cells(0).Value = "OK"
                Grid.Rows(6).Cells(0).Style.ForeColor = Color.Blue
            Else
                Grid.Rows(6).Cells(0).Value = "NG"
                Grid.Rows(6).Cells(0).Style.ForeColor = Color.Red
            End If

        End If


        ' These grids only display results, so every cell is locked after each refill.
        Dim i As Integer
        For i = 0 To Grid.Rows.Count - 1
            Grid.Rows(i).Cells(0).ReadOnly = True
        Next i

    End Sub

    ''' <summary>
    ''' Discards the edits by copying the stored girder Horo(FHN) back into Horo_C and refilling the
    ''' steel and shape grids; the check grids and the preview are not refreshed here.
    ''' </summary>
    Private Sub Btn_gm00_Click(sender As System.Object, e As System.EventArgs) Handles Btn_gm00.Click


        Horo_C.HCopy(Blgdata.Jobuko.PC.Horo(FHN), 0, 0)
        Call Set_Grid_PCKList_Data(GridofPCKList)
        Call Set_Grid_HoroList_Data(GridofHoroSunpo)

    End Sub
    ''' <summary>
    ''' Lists material names in Blgdata.PC_Kzi order, so a combo index equals a PC_Kzi index, which
    ''' is what Horo_C.PCKzi stores.
    ''' </summary>
    Private Sub Set_Cmb_PCkzi(ByVal Cmb As ComboBox)
        ' フォーム上にコンボボックスの書き込み
        Cmb.Items.Clear()
        ' PC鋼材諸元名称

        Dim wks As Integer
        For wks = 0 To Blgdata.PC_Num - 1
            Cmb.Items.Add(Blgdata.PC_Kzi(wks).Name)
        Next wks
        ' Clear leaves no selection, so selecting item 0 is a change and raises
        ' SelectedIndexChanged, which fills the diameter combo for the first material.
        Cmb.SelectedIndex = 0                         ' 初期設定:0番目

    End Sub
    ''' <summary>
    ''' Finds the material by matching Cmb_gm00's text against the PC_Kzi names and lists its Ns
    ''' diameters; the first match wins if two names are equal.
    ''' </summary>
    Private Sub Set_Cmb_PCkei(ByVal Cmb As ComboBox)
        ' フォーム上にコンボボックスの書き込み
        ' 同じ材料を探す
        Dim wkk As Integer
        Dim wkKe As Integer

        For wkk = 0 To Blgdata.PC_Num - 1
            If Cmb_gm00.Text = Blgdata.PC_Kzi(wkk).Name Then Exit For
        Next

        Cmb.Items.Clear()
        For wkKe = 0 To Blgdata.PC_Kzi(wkk).Ns - 1
            ' Diameters are shown with one decimal, for example 12.7 as "12.7" and 15 as "15.0";
            ' Bt_OK_Click reads the number back from this text with Val.
            Cmb.Items.Add(Format(Blgdata.PC_Kzi(wkk).Kei(wkKe), "##0.0"))
        Next wkKe
        ' Each material change resets the diameter choice to the first entry; Load then applies
        ' the stored Horo_C.PCKei.
        Cmb.SelectedIndex = 0                         ' 初期設定:0番目
    End Sub
    ''' <summary>
    ''' Keeps the diameter list matched to the selected material on every change, including the
    ''' changes made in code during construction and Load.
    ''' </summary>
    Private Sub Cmb_gm00_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles Cmb_gm00.SelectedIndexChanged
        Call Set_Cmb_PCkei(Cmb_gm01)
    End Sub

    Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

    End Sub

End Class

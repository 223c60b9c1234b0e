' Moves the receiving-beam tab's settings between the shared Blgdata model (mostly
' Blgdata.Jobuko.PC, with counts and orientation from Blgdata.Kihon and Blgdata.Num) and the
' form's controls. SetTabData_Uke fills text boxes, check boxes, option buttons and grids from the
' model, and GetTabData_Uke reads the same controls back, formatting numbers to text going in and
' converting with Val coming out. The grid routines come in groups: Set_Grid_PC_Hr,
' Set_Grid_GLength and Set_Grid_PileMode set up columns and layout, the matching _Data routines
' fill rows, and the Get_ routines write rows back to the model. Blgdata.Kihon.UkehariPos chooses
' which count in Blgdata.Num, which pile array (PJht or PJhh) and which side labels apply
' throughout.
Option Strict Off
Option Explicit On

Imports vb = Microsoft.VisualBasic
Imports AS_MSGBOX.MsgBox
Imports Microsoft.VisualBasic
Imports Error_Regist
Imports Microsoft.VisualBasic.FileIO.FileSystem

Partial Public Class FrmM_SelnovoUke
    Inherits System.Windows.Forms.Form

#Region "Set_TabPage"
    ''' <summary>
    ''' Loads every control on the tab from Blgdata. The shape grid is filled before
    ''' Chk_gm0201_Checked, Chk_Ukehari_Length and the redraw run, so the checked-state drawing can
    ''' read the grid rows.
    ''' </summary>
    Public Sub SetTabData_Uke()
        Draw_PCData.DrawUkehari_T(Pic_bm(0), Pic_gm(0))
        ' Txt_gm02(7) is display only: it shows B_Width when UkehariPos is 0 and B_Length
        ' otherwise. GetTabData_Uke reads only indices 0 to 6 into Ukehari.a.
        Txt_gm02(7).Enabled = False
        If Blgdata.Kihon.UkehariPos = 0 Then
            Txt_gm02(7).Text = Format(Blgdata.Kihon.B_Width, "#0.000")
        Else
            Txt_gm02(7).Text = Format(Blgdata.Kihon.B_Length, "#0.000")
        End If

        Set_Grid_PC_Hr_Data(GridofPCJBK_Uke)

        Dim i As Integer
        ' Txt_gm02(0..6) map one-to-one to Ukehari.a(0..6). GetTabData_Uke uses the same mapping.
        For i = 0 To 6
            Txt_gm02(i).Text = Format(Blgdata.Jobuko.PC.Ukehari.a(i), "#0.000")
        Next i

        Chk_gm0201.Checked = Blgdata.Jobuko.PC.sw_Uke
        Chk_gm0201_Checked()
        Chk_Ukehari_Length()
        ' The first draw at the top uses the default shape. After the check handlers have run, the
        ' picture is redrawn: unchecked keeps the default shape, and checked draws from the rows
        ' in GridofPCJBK_Uke.
        If Chk_gm0201.Checked = False Then
            Draw_PCData.DrawUkehari_T(Pic_bm(0), Pic_gm(0))
        Else
            Draw_PCData.DrawUkeHari_KeijoData(Pic_bm(0), Pic_gm(0), GridofPCJBK_Uke)
        End If

        Txt_gm02(9).Text = Format(Blgdata.Jobuko.PC.U_Gnma, "#0.0")

        ' UkeDan values 0 and 1 each select their own option, and any other value selects
        ' Opt_gm02(2). Because GetTabData_Uke stores that option as 2, an out-of-range UkeDan
        ' comes back as 2 after a save.
        If Blgdata.Jobuko.PC.UkeDan = 0 Then
            Opt_gm02(0).Checked = True
        ElseIf Blgdata.Jobuko.PC.UkeDan = 1 Then
            Opt_gm02(1).Checked = True
        Else
            Opt_gm02(2).Checked = True
        End If

        ' Index offsets: for i = 1, tsw(1) drives Chk_gm02(7), d(1) goes to Txt_gm02(25) and e(1)
        ' goes to Txt_gm02(27). Any nonzero tsw checks the box, and saving stores 1.
        For i = 0 To 1
            If (Blgdata.Jobuko.PC.Ukehari.tsw(i) = 0) Then
                Chk_gm02(i + 6).Checked = False
            Else
                Chk_gm02(i + 6).Checked = True
            End If
            Txt_gm02(i + 24).Text = Format(Blgdata.Jobuko.PC.Ukehari.d(i), "#0.000")
            Txt_gm02(i + 26).Text = Format(Blgdata.Jobuko.PC.Ukehari.e(i), "#0.000")
        Next i
        Chk_gm_UkehariDmn_Enabled()

        Set_Grid_GLength_Data(GridofGLength)

        Set_Grid_UkeGPow_Data(GridofUkSKj)

        Chk_gm0206.Text = "1列目の形状変更"
        ' The label shows the row count for the current orientation. For example, Num(UkehariPos)
        ' = 5 gives "5列目の形状変更".
        Chk_gm0207.Text = Blgdata.Num(Blgdata.Kihon.UkehariPos).ToString + "列目の形状変更"

        Dim chk As Integer

        ' Zero selects the first option of each pair and any other value selects the second.
        ' GetTabData_Uke writes back 0 or 1 only.
        chk = Blgdata.Jobuko.PC.sw_UkeHri(0)
        If chk = 0 Then
            Opt_gm0841.Checked = True
        Else
            Opt_gm0842.Checked = True
        End If

        chk = Blgdata.Jobuko.PC.sw_UkeHri(1)
        If chk = 0 Then
            Opt_gm0843.Checked = True
        Else
            Opt_gm0844.Checked = True
        End If

        ' The pile grid is filled before its change handler runs, so the handler sees the loaded
        ' support conditions. The grid's row count also feeds the group-box label two lines below.
        Set_Grid_PileMode_Data(GridofPil_Mode)
        GridofPil_Mode_of_CellValueChanged()

        Gpb_gm0815.Text = "連結部1－受梁の考慮"
        ' For example, pHH = 4 with UkehariPos = 0 gives four rows and the label "連結部4－受梁の考慮".
        Gpb_gm0816.Text = "連結部" + GridofPil_Mode.RowCount.ToString + "－受梁の考慮"

        ' The combo takes the count from the other direction: Num(1) when UkehariPos is 0, and
        ' Num(0) otherwise.
        If Blgdata.Kihon.UkehariPos = 0 Then
            Set_Cmb_Hr(Cmb_gm0200, Blgdata.Num(1), 0, True)
        Else
            Set_Cmb_Hr(Cmb_gm0200, Blgdata.Num(0), 0, True)
        End If
        Set_Grid_Uk_TKKSgn_Data()

        ' Only RC(0).sw_TKK drives Chk_Hr, and any nonzero value checks it. The handler call then
        ' applies the resulting state.
        If Blgdata.Jobuko.PC.RC(0).sw_TKK = 0 Then
            Chk_Hr.Checked = False
        Else
            Chk_Hr.Checked = True
        End If
        Chk_KurumaDome_of_CheckedChanged()


        Txt_gm02(10).Text = Format(Blgdata.Jobuko.PC.HosoAtsu, "#0.000")
        Txt_gm02(13).Text = Format(Blgdata.Jobuko.PC.T_Gnma, "#0.0")
        Txt_gm02(14).Text = Format(Blgdata.Jobuko.PC.Hoso_Gnma, "#0.0")
        Txt_gm02(23).Text = Format(Blgdata.Jobuko.PC.CS_Gnma, "#0.0")

        ' Opt_gm02 indices follow i * 3 + 3, 4 or 5: options 3 to 5 belong to Tifuku(0) and
        ' options 6 to 8 to Tifuku(1). For example, i = 1 with Pattern 1 checks Opt_gm02(7). Any
        ' Pattern other than 0 or 1 selects the third option.
        For i = 0 To 1
            Txt_gm02(i + 11).Text = Format(Blgdata.Jobuko.PC.Tifuku(i).Haba_d, "#0.000")
            Txt_gm02(i + 15).Text = Format(Blgdata.Jobuko.PC.Tifuku(i).Haba_u, "#0.000")

            Select Case Blgdata.Jobuko.PC.Tifuku(i).Pattern
                Case 0
                    Opt_gm02(i * 3 + 3).Checked = True
                Case 1
                    Opt_gm02(i * 3 + 4).Checked = True
                Case Else
                    Opt_gm02(i * 3 + 5).Checked = True
            End Select
        Next

        ' Runs after both pattern options have been set, so each call sees the loaded selections.
        For i = 3 To 6
            Set_DrawTifuku(i)
        Next

        ' UkehariPos 0 labels the two sides sea/land, and any other value labels them left/right.
        If Blgdata.Kihon.UkehariPos = 0 Then
            Gpb_gm0207.Text = "海側地覆"
            Gpb_gm0208.Text = "陸側地覆"
        Else
            Gpb_gm0207.Text = "左側地覆"
            Gpb_gm0208.Text = "右側地覆"
        End If

        Txt_gm02(17).Text = Format(Blgdata.Jobuko.PC.CS_b, "#0.000")
        Txt_gm02(18).Text = Format(Blgdata.Jobuko.PC.CS_h, "#0.000")

        ' CS_sw(i) is assigned straight to Checked, relying on Option Strict Off conversion, so
        ' any nonzero value checks the box. Saving stores 1 or 0. The boxes map to Chk_gm02(2..5)
        ' and the values to Txt_gm02(19..22).
        For i = 0 To 3
            Chk_gm02(i + 2).Checked = Blgdata.Jobuko.PC.CS_sw(i)
            Txt_gm02(i + 19).Text = Format(Blgdata.Jobuko.PC.CS_Ps(i), "#0.000")
        Next

        ' The grid is filled a second time, after Chk_KurumaDome_of_CheckedChanged and the
        ' remaining fields have been loaded.
        Set_Grid_Uk_TKKSgn_Data()
    End Sub
#End Region

#Region "Get_TabPage"
    ''' <summary>
    ''' Writes the tab back into Blgdata using the same control-to-field mapping as SetTabData_Uke.
    ''' Val turns text into numbers, so "1.5m" becomes 1.5 and blank or non-numeric text becomes 0
    ''' instead of raising an error.
    ''' </summary>
    Public Sub GetTabData_Uke()

        If Chk_gm0201.Checked = False Then
            Blgdata.Jobuko.PC.sw_Uke = 0
        Else
            Blgdata.Jobuko.PC.sw_Uke = 1
        End If

        ' This call can change Hr.np to the number of leading non-blank rows in the grid.
        Get_Grid_PC_Hr_Data(GridofPCJBK_Uke)

        For i As Integer = 0 To 6
            Blgdata.Jobuko.PC.Ukehari.a(i) = Val(Txt_gm02(i).Text)
        Next i

        Blgdata.Jobuko.PC.U_Gnma = Val(Txt_gm02(9).Text)

        If Opt_gm02(0).Checked = True Then
            Blgdata.Jobuko.PC.UkeDan = 0
        ElseIf Opt_gm02(1).Checked = True Then
            Blgdata.Jobuko.PC.UkeDan = 1
        Else
            Blgdata.Jobuko.PC.UkeDan = 2
        End If

        For i As Integer = 0 To 1
            Select Case Chk_gm02(i + 6).Checked
                Case True
                    Blgdata.Jobuko.PC.Ukehari.tsw(i) = 1
                Case False
                    Blgdata.Jobuko.PC.Ukehari.tsw(i) = 0
            End Select
            Blgdata.Jobuko.PC.Ukehari.d(i) = Val(Txt_gm02(i + 24).Text)
            Blgdata.Jobuko.PC.Ukehari.e(i) = Val(Txt_gm02(i + 26).Text)
        Next i

        If Opt_gm0841.Checked = True Then
            Blgdata.Jobuko.PC.sw_UkeHri(0) = 0
        Else
            Blgdata.Jobuko.PC.sw_UkeHri(0) = 1
        End If

        If Opt_gm0843.Checked = True Then
            Blgdata.Jobuko.PC.sw_UkeHri(1) = 0
        Else
            Blgdata.Jobuko.PC.sw_UkeHri(1) = 1
        End If

        ' Reads Ukehari.Np rows, so it relies on Np having been set when the grid was filled.
        Get_Grid_GLength_Data(GridofGLength)

        Get_Grid_UkeGPow_Data(GridofUkSKj)

        Get_Grid_PileMode_Data(GridofPil_Mode)

        For i As Integer = 0 To 1
            Blgdata.Jobuko.PC.Tifuku(i).Haba_d = Val(Txt_gm02(i + 11).Text)
            Blgdata.Jobuko.PC.Tifuku(i).Haba_u = Val(Txt_gm02(i + 15).Text)
            If (Opt_gm02(i * 3 + 3).Checked = True) Then
                Blgdata.Jobuko.PC.Tifuku(i).Pattern = 0
            ElseIf (Opt_gm02(i * 3 + 4).Checked = True) Then
                Blgdata.Jobuko.PC.Tifuku(i).Pattern = 1
            Else
                Blgdata.Jobuko.PC.Tifuku(i).Pattern = 2
            End If
        Next i

        Blgdata.Jobuko.PC.HosoAtsu = Val(Txt_gm02(10).Text)
        Blgdata.Jobuko.PC.T_Gnma = Val(Txt_gm02(13).Text)
        Blgdata.Jobuko.PC.Hoso_Gnma = Val(Txt_gm02(14).Text)
        Blgdata.Jobuko.PC.CS_Gnma = Val(Txt_gm02(23).Text)

        Blgdata.Jobuko.PC.CS_b = Val(Txt_gm02(17).Text)
        Blgdata.Jobuko.PC.CS_h = Val(Txt_gm02(18).Text)
        For i As Integer = 0 To 3
            Select Case Chk_gm02(i + 2).Checked
                Case True
                    Blgdata.Jobuko.PC.CS_sw(i) = 1
                Case False
                    Blgdata.Jobuko.PC.CS_sw(i) = 0
            End Select
            Blgdata.Jobuko.PC.CS_Ps(i) = Val(Txt_gm02(i + 19).Text)
        Next

        Get_Grid_Uk_TKKSgn_Data()

    End Sub
#End Region

#Region "Grid_Set"

#Region "受梁形状"

    ''' <summary>
    ''' Sets up the two-column length/height grid with 50 rows of 21 pixels each. The height is the
    ''' header plus five rows (25 + 21 * 5 = 130). The width is the row header plus both columns
    ''' plus 17 (42 + 75 + 75 + 17 = 209).
    ''' </summary>
    Private Sub Set_Grid_PC_Hr(ByVal Grid As AEC_GRID)
        Dim i As Integer
        Grid.AEC_LineMenuFlag = True

        Grid.ColumnHeadersHeight = 25
        Grid.RowHeadersWidth = 42
        Grid.BorderStyle = BorderStyle.None

        Dim Gw As Single = Grid.RowHeadersWidth
        Dim Gh As Single = Grid.ColumnHeadersHeight

        Grid.SelectionMode = DataGridViewSelectionMode.CellSelect
        Grid.Set_GridofRowCount_TxtAll(2)
        Grid.Font = moFnt

        Grid.Columns(0).HeaderText = "長さ(m)"
        Grid.Columns(1).HeaderText = "高さ(m)"

        Grid.Columns(0).DataPropertyName = "長さ"
        Grid.Columns(1).DataPropertyName = "高さ"

        ' This is the row capacity for shape points. Set_Grid_PC_Hr_Data fills the first Hr.np
        ' rows and blanks the rest.
        Grid.RowCount = 50

        Grid.AEC_HelpMsgTxt(0, 0) = "受梁形状に関する諸元を入力します"
        Grid.AEC_HelpMsgTxt(1, 0) = "受梁形状に関する諸元を入力します"
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True

        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next
        Gh += Grid.Rows(0).Height * 5

        For i = 0 To Grid.Columns.Count - 1
            Grid.Columns(i).Width = 75
            Grid.Set_KetaMoji(i, "##0.000", True)
            Gw += Grid.Columns(i).Width
        Next

        Grid.Width = Gw + 17
        Grid.Height = Gh

        Grid.AEC_LineNoFlag = True
        Grid.AEC_EnterFlg = True
    End Sub

    ''' <summary>
    ''' For example, np = 3 fills rows 0 to 2 with L and H and labels them 1 to 3. Rows 3 to 49 get
    ''' blank cells and blank headers. AEC_RowCount is set to np so the grid knows how many rows
    ''' hold data.
    ''' </summary>
    Private Sub Set_Grid_PC_Hr_Data(ByVal Grid As AEC_GRID)

        Dim i As Integer

        For i = 0 To Blgdata.Jobuko.PC.Hr.np - 1
            Grid.Rows(i).HeaderCell.Value = CStr(i + 1)
            Grid.Rows(i).Cells(0).Value = Format(Blgdata.Jobuko.PC.Hr.L(i), "#0.000")
            Grid.Rows(i).Cells(1).Value = Format(Blgdata.Jobuko.PC.Hr.H(i), "#0.000")
        Next

        For i = Blgdata.Jobuko.PC.Hr.np To Grid.Rows.Count - 1
            Grid.Rows(i).HeaderCell.Value = ""
            Grid.Rows(i).Cells(0).Value = ""
            Grid.Rows(i).Cells(1).Value = ""
        Next

        Grid.AEC_RowCount = Blgdata.Jobuko.PC.Hr.np

        Grid.Dsp_Grid_IdxC = 0
        Grid.Dsp_Grid_IdxR = 0

        Grid.HighlightGridErrorBackColor()
    End Sub

    ''' <summary>
    ''' EndEdit commits any cell still being edited before the values are read. The point count is
    ''' the number of consecutive rows, from the top, whose length cell is not blank. For example,
    ''' if rows 0 and 1 are filled, row 2 is blank and row 3 is filled, np becomes 2 and row 3 is
    ''' ignored. A blank height cell in a counted row is stored as 0.
    ''' </summary>
    Private Sub Get_Grid_PC_Hr_Data(ByVal Grid As AEC_GRID)

        Dim i As Integer
        Dim nHr As Integer = 0

        Grid.EndEdit()

        Dim emptyflg As Boolean
        For i = 0 To Grid.Rows.Count - 1
            emptyflg = Grid.Rows(i).Cells(0).Value <> ""
            If emptyflg Then
                nHr += 1
            Else
                Exit For
            End If
        Next

        If nHr <> Blgdata.Jobuko.PC.Hr.np Then
            Blgdata.Jobuko.PC.Hr.np = nHr
        End If

        For i = 0 To Blgdata.Jobuko.PC.Hr.np - 1
            Blgdata.Jobuko.PC.Hr.L(i) = Val(Grid.Rows(i).Cells(0).Value)
            Blgdata.Jobuko.PC.Hr.H(i) = Val(Grid.Rows(i).Cells(1).Value)
        Next

    End Sub

    ''' <summary>
    ''' Sets up the three-column h/i/j grid with fixed rows and columns. The width and height set
    ''' here are replaced once Set_Grid_GLength_Data has run.
    ''' </summary>
    Private Sub Set_Grid_GLength(ByVal Grid As AEC_GRID)
        Dim i As Integer
        Grid.Set_GridofRowCount_TxtAll(3)
        Grid.Font = moFnt

        For i = 0 To Grid.ColumnCount - 1
            Grid.Columns(i).Width = 56
            Grid.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
            Grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Grid.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next i

        Grid.BorderStyle = BorderStyle.None
        Grid.RowHeadersWidth = 80
        Grid.AEC_LineMenuFlag = True

        'データの追加・削除・変更を禁止
        Grid.AllowUserToAddRows = False
        Grid.AllowUserToDeleteRows = False
        Grid.AllowUserToResizeRows = False
        Grid.AllowUserToResizeColumns = False
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Grid.Columns(0).HeaderText = "h(m)"
        Grid.Columns(1).HeaderText = "i(m)"
        Grid.Columns(2).HeaderText = "j(m)"

        Grid.AEC_HelpMsgTxt(0, 0) = "受梁の断面諸元を入力します"
        Grid.AEC_HelpMsgTxt(1, 0) = "受梁の断面諸元を入力します"
        Grid.AEC_HelpMsgTxt(2, 0) = "受梁－ホロー桁の設置位置を入力します"
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True

        Dim Tw, Th As Integer
        Tw = Grid.RowHeadersWidth + 60
        Th = Grid.ColumnHeadersHeight + 75

        Grid.Height = Th
        Grid.Width = Tw
        Grid.Set_KetaMoji(0, "#0.000", True)
        Grid.Set_KetaMoji(1, "#0.000", True)
        Grid.Set_KetaMoji(2, "#0.000", True)
        Exit Sub
    End Sub

    ''' <summary>
    ''' The starting width of 240 is overwritten at once: with an 80-pixel row header and three
    ''' 56-pixel columns, Gw = 80 + 56 * 3 = 248. The height of header + 105 fits five 21-pixel
    ''' rows, so six or more rows get 17 extra pixels of width. The call to Get_GLength_Dn_AB
    ''' resizes Dn and calls Init(0) on each element before the values are displayed.
    ''' </summary>
    Private Sub Set_Grid_GLength_Data(ByVal Grid As AEC_GRID)

        Dim Gw As Integer = 240
        Gw = Grid.RowHeadersWidth + Grid.Columns(0).Width * Grid.ColumnCount
        Get_GLength_Dn_AB()

        Dim n As Integer
        n = Blgdata.Num(Blgdata.Kihon.UkehariPos)
        If n >= 6 Then
            Grid.Width = Gw + 17
        Else
            Grid.Width = Gw
        End If
        ' Np is set to the grid's row count, which Get_Grid_GLength_Data later uses as its loop
        ' bound.
        Blgdata.Jobuko.PC.Ukehari.Np = n

        Grid.RowCount = n
        Grid.AEC_RowCount = n
        Grid.AEC_HelpMsgTxt(0, 0) = "受梁の断面諸元を入力します"
        Grid.AEC_HelpMsgTxt(1, 0) = "受梁の断面諸元を入力します"
        Grid.AEC_HelpMsgTxt(2, 0) = "ホロー桁の支点位置を入力します"

        Dim i, j As Integer
        ' Dn is used from index 1: grid row i shows Dn(i + 1), so Dn(0) never appears in the grid.
        For i = 0 To Grid.RowCount - 1
            j = i + 1
            Grid.Rows(i).HeaderCell.Value = j.ToString + "列目"
            Grid.Rows(i).Cells(0).Value = Format(Blgdata.Jobuko.PC.Ukehari.Dn(j).a, "0.000")
            Grid.Rows(i).Cells(1).Value = Format(Blgdata.Jobuko.PC.Ukehari.Dn(j).b, "0.000")
            Grid.Rows(i).Cells(2).Value = Format(Blgdata.Jobuko.PC.Ukehari.Dn(j).c, "0.000")
            Grid.Rows(i).Height = 21
        Next i

        Dim Th As Integer
        Th = Grid.ColumnHeadersHeight + 105
        Grid.Height = Th
        ' Sets the current cell and then clears the selection, so no cell starts highlighted. This
        ' assumes the grid has at least one row.
        Grid.CurrentCell = Grid.Item(0, 0)
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False
    End Sub

    ''' <summary>
    ''' Reverses the display mapping: grid rows 0 to Np - 1 are read into Dn(1..Np).
    ''' </summary>
    Private Sub Get_Grid_GLength_Data(ByVal Grid As AEC_GRID)
        Dim i, j As Integer
        Grid.EndEdit()
        For i = 1 To Blgdata.Jobuko.PC.Ukehari.Np
            j = i - 1
            Blgdata.Jobuko.PC.Ukehari.Dn(i).a = Val(Grid.Rows(j).Cells(0).Value)
            Blgdata.Jobuko.PC.Ukehari.Dn(i).b = Val(Grid.Rows(j).Cells(1).Value)
            Blgdata.Jobuko.PC.Ukehari.Dn(i).c = Val(Grid.Rows(j).Cells(2).Value)
        Next
    End Sub

    ''' <summary>
    ''' Takes Num(0) when UkehariPos is 0 and Num(1) otherwise, stores it in Np, and resizes Dn to
    ''' indices 0 through n. Init(0) is then called on every element, including those kept by
    ''' Preserve.
    ''' </summary>
    Public Sub Get_GLength_Dn_AB()
        Dim nmi(1) As Double
        Dim i, n As Integer
        If Blgdata.Kihon.UkehariPos = 0 Then
            n = Blgdata.Num(0)
            Blgdata.Jobuko.PC.Ukehari.Np = n
            ReDim Preserve Blgdata.Jobuko.PC.Ukehari.Dn(n)
        Else
            n = Blgdata.Num(1)
            Blgdata.Jobuko.PC.Ukehari.Np = n
            ReDim Preserve Blgdata.Jobuko.PC.Ukehari.Dn(n)
        End If
        For i = 0 To Blgdata.Jobuko.PC.Ukehari.Dn.Length - 1
            Blgdata.Jobuko.PC.Ukehari.Dn(i).Init(0)
        Next
    End Sub

#End Region

#Region "杭条件"

    ''' <summary>
    ''' Sets up the pile-condition grid: column 0 is a combo box with four choices in code order 1
    ''' to 4, column 1 is a button, and headers are hidden.
    ''' </summary>
    Private Sub Set_Grid_PileMode(ByVal Grid As AEC_GRID)

        Grid.Set_GridofRowCount_TxtAll(2)
        Grid.Set_GridofCol_ComboBox(0, "杭部材|バネ(水平ローラー)|水平ローラー|ピン", 0)
        Grid.Set_GridofCol_Button(1)

        'データの追加・削除・変更を禁止
        Grid.AllowUserToAddRows = False
        Grid.AllowUserToDeleteRows = False
        Grid.AllowUserToResizeRows = False
        Grid.AllowUserToResizeColumns = False
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Grid.AEC_HelpMsgTxt(0, 0) = "杭の条件を指定します(主桁方向のみ)"
        Grid.AEC_HelpMsgTxt(1, 0) = "杭の条件を指定します(主桁方向のみ)"

        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True

        Grid.BorderStyle = BorderStyle.None
        Grid.ColumnHeadersVisible = False

    End Sub

    ''' <summary>
    ''' Uses pHT rows with PJht when UkehariPos is nonzero, and pHH rows with PJhh otherwise. A
    ''' stored code of 0 is changed to 1 in the model before display. Codes 1 to 4 map to the four
    ''' combo texts, and any other value leaves the cell as it was.
    ''' </summary>
    Private Sub Set_Grid_PileMode_Data(ByVal Grid As AEC_GRID)

        Dim i As Integer
        Dim Th As Integer = 1
        Dim Tw As Integer = 1

        If Blgdata.Kihon.UkehariPos <> 0 Then
            Grid.RowCount = Blgdata.Jobuko.pHT
        Else
            Grid.RowCount = Blgdata.Jobuko.pHH
        End If
        Grid.RowHeadersWidth = 106
        Grid.Columns(0).Width = 125
        Grid.Columns(1).Width = 30

        Grid.AEC_HelpMsgTxt(0, 0) = "杭の条件を指定します(主桁方向のみ)"
        Grid.AEC_HelpMsgTxt(1, 0) = "杭の条件を指定します(主桁方向のみ)"

        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
            Grid.Rows(i).HeaderCell.Value = "支点部" + (i + 1).ToString
            If Blgdata.Kihon.UkehariPos <> 0 Then
                If Blgdata.Jobuko.PC.PJht(i) = 0 Then Blgdata.Jobuko.PC.PJht(i) = 1
                If Blgdata.Jobuko.PC.PJht(i) = 1 Then
                    Grid.Rows(i).Cells(0).Value = "杭部材"
                ElseIf Blgdata.Jobuko.PC.PJht(i) = 2 Then
                    Grid.Rows(i).Cells(0).Value = "バネ(水平ローラー)"
                ElseIf Blgdata.Jobuko.PC.PJht(i) = 3 Then
                    Grid.Rows(i).Cells(0).Value = "水平ローラー"
                ElseIf Blgdata.Jobuko.PC.PJht(i) = 4 Then
                    Grid.Rows(i).Cells(0).Value = "ピン"
                End If
            Else
                If Blgdata.Jobuko.PC.PJhh(i) = 0 Then Blgdata.Jobuko.PC.PJhh(i) = 1
                If Blgdata.Jobuko.PC.PJhh(i) = 1 Then
                    Grid.Rows(i).Cells(0).Value = "杭部材"
                ElseIf Blgdata.Jobuko.PC.PJhh(i) = 2 Then
                    Grid.Rows(i).Cells(0).Value = "バネ(水平ローラー)"
                ElseIf Blgdata.Jobuko.PC.PJhh(i) = 3 Then
                    Grid.Rows(i).Cells(0).Value = "水平ローラー"
                ElseIf Blgdata.Jobuko.PC.PJhh(i) = 4 Then
                    Grid.Rows(i).Cells(0).Value = "ピン"
                End If
            End If

            ' Only the first and last supports are visible, and every hidden row has its code set
            ' to 1 in the model. For example, with four rows, rows 0 and 3 stay visible and
            ' entries 1 and 2 become 1.
            If i = 0 Or i = Grid.RowCount - 1 Then
                Grid.Rows(i).Visible = True
            Else
                Grid.Rows(i).Visible = False
                If Blgdata.Kihon.UkehariPos <> 0 Then
                    Blgdata.Jobuko.PC.PJht(i) = 1
                Else
                    Blgdata.Jobuko.PC.PJhh(i) = 1
                End If
            End If
        Next

        ' The height is 1 + 42, which is two 21-pixel rows with no header. With the widths set
        ' above, the width is 1 + 106 + 125 + 30 = 262.
        Th += 42
        Tw += Grid.RowHeadersWidth + Grid.Columns(0).Width + Grid.Columns(1).Width
        Grid.Width = Tw
        Grid.Height = Th

    End Sub

    ''' <summary>
    ''' Maps each row's combo text back to its code in PJht or PJhh, chosen by UkehariPos, for every
    ''' row including the hidden ones. A cell whose text matches none of the four choices leaves its
    ''' array entry unchanged.
    ''' </summary>
    Private Sub Get_Grid_PileMode_Data(ByVal Grid As AEC_GRID)

        Dim i As Integer

        Grid.EndEdit()
        For i = 0 To Grid.Rows.Count - 1

            If Grid.Rows(i).Cells(0).Value = "杭部材" Then
                If Blgdata.Kihon.UkehariPos <> 0 Then
                    Blgdata.Jobuko.PC.PJht(i) = 1
                Else
                    Blgdata.Jobuko.PC.PJhh(i) = 1
                End If
            ElseIf Grid.Rows(i).Cells(0).Value = "バネ(水平ローラー)" Then
                If Blgdata.Kihon.UkehariPos <> 0 Then
                    Blgdata.Jobuko.PC.PJht(i) = 2
                Else
                    Blgdata.Jobuko.PC.PJhh(i) = 2
                End If
            ElseIf Grid.Rows(i).Cells(0).Value = "水平ローラー" Then
                If Blgdata.Kihon.UkehariPos <> 0 Then
                    Blgdata.Jobuko.PC.PJht(i) = 3
                Else
                    Blgdata.Jobuko.PC.PJhh(i) = 3
                End If
            ElseIf Grid.Rows(i).Cells(0).Value = "ピン" Then
                If Blgdata.Kihon.UkehariPos <> 0 Then
                    Blgdata.Jobuko.PC.PJht(i) = 4
                Else
                    Blgdata.Jobuko.PC.PJhh(i) = 4
                End If
            End If
        Next i

    End Sub

#End Region

#End Region

End Class

' Edits one entry of Blgdata.TK, chosen by TKN, through a form with a main load grid that switches
' between two directions, two point-load grids, pattern pictures and scalar text fields. Load
' copies the entry into TKD as a backup, then Set_TK_Data pushes every stored value into the
' controls. Get_Data_TK does the reverse and writes the controls back into the same entry; OK,
' Save and the reverse buttons call it before they act. Cancel restores the entry from TKD, or
' drops the last array slot when TKN lies past Blgdata.TKNum. Most input events end by redrawing
' the pictures through Draw_TK or Draw_EK, and grid errors recorded in SER(ps) are highlighted
' when the data is shown.
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System
Imports AS_MSGBOX
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports TALLALOR.Include
Imports System.Windows.Forms
Imports System.Windows.Forms.Control

Public Class frmTKList

    ''' <summary>
    ''' CmbNum1 is the direction index stepped by Bt_gm0 and Bt_gm1. Only those two handlers write
    ''' it, and it starts at 0.
    ''' </summary>
    Dim CmbNum1 As Integer
    Dim Grd_Flg As Integer

    ''' <summary>
    ''' Pic_bm(k) draws onto the bitmap held as the Image of Pic_gm(k). Slots 0 and 1 show the two
    ''' point-load grids, slot 2 shows the pattern chosen by the option buttons, and slot 3 shows
    ''' the main load grid.
    ''' </summary>
    Dim Pic_bm() As Graphics
    Dim Pic_gm() As PictureBox

    Dim Pnl_gm() As Panel
    Dim Opt_gm() As RadioButton

    ''' <summary>
    ''' qGyo and qRet receive the row and column of the current cell whenever a grid cell is entered
    ''' or left.
    ''' </summary>
    Dim qGyo As Integer
    Dim qRet As Integer

    Dim GridofTKp() As AEC_GRID
    Public Csx As Single
    Public Csy As Single
    ''' <summary>
    ''' ps selects the SER entry used for grid bindings, background clearing and error highlighting,
    ''' and it stays at 2 in this form.
    ''' </summary>
    Dim ps As Integer = 2

    ''' <summary>
    ''' Runs from New, before Load, so every array that the drawing and data methods index is filled
    ''' before the first event arrives.
    ''' </summary>
    Private Sub Set_Control()

        ' The slot order matters: Opt_gm(k) is Opt_gm00k, and Set_TK_Data and Get_Data_TK address
        ' slots 0 to 5 and 8 to 11 by number.
        ReDim Opt_gm(11)
        Dim i As Integer = 0
        Opt_gm(i) = Opt_gm000 : i += 1
        Opt_gm(i) = Opt_gm001 : i += 1
        Opt_gm(i) = Opt_gm002 : i += 1
        Opt_gm(i) = Opt_gm003 : i += 1
        Opt_gm(i) = Opt_gm004 : i += 1
        Opt_gm(i) = Opt_gm005 : i += 1
        Opt_gm(i) = Opt_gm006 : i += 1
        Opt_gm(i) = Opt_gm007 : i += 1
        Opt_gm(i) = Opt_gm008 : i += 1
        Opt_gm(i) = Opt_gm009 : i += 1
        Opt_gm(i) = Opt_gm010 : i += 1
        Opt_gm(i) = Opt_gm011

        ' 荷重-作用荷重等
        ReDim Pic_bm(3)
        ReDim Pic_gm(3)
        Pic_gm(0) = Pic_gm00
        Pic_gm(1) = Pic_gm01
        Pic_gm(2) = Pic_gm02
        Pic_gm(3) = Pic_gm03
        ' Pic_bm(i) is bound to the bitmap just set as Pic_gm(i).Image, so anything drawn through
        ' it changes what that picture box shows.
        For i = 0 To Pic_gm.Length - 1
            Pic_gm(i).Image = New Bitmap(Pic_gm(i).ClientRectangle.Width, Pic_gm(i).ClientRectangle.Height)
            Pic_bm(i) = Graphics.FromImage(Pic_gm(i).Image)
        Next i
        Txt_gm000.Font = moFnt
        Txt_gm001.Font = moFnt
        Txt_gm002.Font = moFnt
        Txt_gm003.Font = moFnt
        Txt_gm004.Font = moFnt
        Txt_gm005.Font = moFnt
        Txt_gm006.Font = moFnt
        Txt_gm007.Font = moFnt
        Txt_gm008.Font = moFnt
        ' Clearing TKMoji makes the first direction change in Cmb_gm001_SelectedIndexChanged skip
        ' saving the grid, since no direction has been shown yet.
        TKMoji = ""
        ReDim Pnl_gm(1)
        Pnl_gm(0) = Pnl_gm000
        Pnl_gm(1) = Pnl_gm001
        ReDim GridofTKp(1)
        GridofTKp(0) = GridofTKLpc00
        GridofTKp(1) = GridofTKLpc01
        For i = 0 To Tab_C001.TabCount - 1
            Tab_C001.TabPages.Item(i).UseVisualStyleBackColor = False
            Tab_C001.TabPages.Item(i).BackColor = BackColor
        Next i
        ' The main grid and both point-load grids are formatted before Set_Opt_TK_Data, because
        ' that call draws from their contents.
        Set_Grid_TKLst_Hr(GridofTKLst)
        Set_Grid_TKLst_Hr_C(0, GridofTKp(0))
        Set_Grid_TKLst_Hr_C(1, GridofTKp(1))
        Set_Opt_TK_Data()
        Set_Cmb_Srs_List(Cmb_gm000)
        Set_Cmb_HK_List(Cmb_gm001)
        ' RegisterBindings runs last so that the grids it maps are already formatted.
        RegisterBindings()

    End Sub

    ''' <summary>
    ''' The three keys registered here are the names that Set_TK_Data later passes to
    ''' Get_Highlight_Grid_Error and HighlightGridErrorBackColor, so they must match exactly.
    ''' </summary>
    Private Sub RegisterBindings()
        SER(ps).Egd.Set_Property_Grid_Map("梁作用", GridofTKLst)
        SER(ps).Egd.Set_Property_Grid_Map("梁作用計算1", GridofTKLpc00)
        SER(ps).Egd.Set_Property_Grid_Map("梁作用計算2", GridofTKLpc01)
        SER(ps).Egd.RegisterInputHandlers()
    End Sub

    ''' <summary>
    ''' Places both panels at the same spot and shows panel 0. It then redraws picture 3 from the
    ''' main grid and pictures 0 and 1 from the point-load grids, all in mode 0, passing Txt_gm001
    ''' and Txt_gm002 with each grid.
    ''' </summary>
    Private Sub Set_Opt_TK_Data()
        Dim i As Integer
        For i = 0 To 1
            Pnl_gm(i).Left = 3
            Pnl_gm(i).Top = 4
        Next i
        Pnl_gm(0).Visible = True
        Pnl_gm(1).Visible = False
        Call Draw_TK.Draw_TK_H(0, Pic_bm(3), Pic_gm(3), GridofTKLst, Txt_gm001, Txt_gm002, Cmb_gm001)
        For i = 0 To 1
            Call Draw_TK.Draw_TK_P(0, i, Pic_bm(i), Pic_gm(i), GridofTKp(i), Txt_gm001, Txt_gm002)
        Next i

    End Sub

    ''' <summary>
    ''' Shows panel 1 and draws a pattern into picture 2. An sw of 0 picks from Opt_gm000 and
    ''' Opt_gm001 through Draw_ETK_Ptn. Any other sw picks from Opt_gm002 to Opt_gm005 through
    ''' Draw_EK_SPtn, and when none of 002 to 004 is checked the index falls to 3.
    ''' </summary>
    Private Sub Set_Opt_ETK_Data(ByVal sw As Integer)
        Dim i As Integer
        For i = 0 To 1
            Pnl_gm(i).Left = 3
            Pnl_gm(i).Top = 4
        Next i
        Pnl_gm(0).Visible = False
        Pnl_gm(1).Visible = True
        If sw = 0 Then
            If Opt_gm000.Checked Then
                i = 0
            ElseIf Opt_gm001.Checked Then
                i = 1
            End If
            Call Draw_EK.Draw_ETK_Ptn(Pic_bm(2), Pic_gm(2), i)
        Else
            If Opt_gm002.Checked Then
                i = 0
            ElseIf Opt_gm003.Checked Then
                i = 1
            ElseIf Opt_gm004.Checked Then
                i = 2
            Else
                i = 3
            End If
            Call Draw_EK.Draw_EK_SPtn(Pic_bm(2), Pic_gm(2), i)
        End If
    End Sub

    ''' <summary>
    ''' The position is saved into TKLsLft and TKLsTop on every close, whether it comes from OK,
    ''' Cancel or the window frame.
    ''' </summary>
    Private Sub frmTKList_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' 座標保持
        TKLsLft = Me.Left
        TKLsTop = Me.Top
    End Sub

    Private Sub frmTKList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' イベントハンドラの登録
        Custom_Opt.AddHandlerToRadioButtons(Me)
        SER(ps).Ecd.Register_ClearBackColor()
        SER(ps).Egd.Register_ClearBackColor()

        ' 作業バッファに現在データをセット
        TKD.Copy(Blgdata.TK(TKN))
        ' 荷重データの表示
        Call Set_TK_Data()
    End Sub

    ''' <summary>
    ''' Reads Blgdata.TK(TKN) straight into the controls, so it shows whatever the entry holds now,
    ''' including values written by Get_Data_TK or by a file read. Setting Cmb_gm000.SelectedIndex
    ''' and the option buttons raises their change handlers, which enable the group box, add or
    ''' remove Tab_P001 and redraw the pattern picture.
    ''' </summary>
    Private Sub Set_TK_Data()
        Cmb_gm000.SelectedIndex = Blgdata.TK(TKN).Sers
        Txt_gm000.Text = Blgdata.TK(TKN).Name

        Txt_gm001.Text = Format(Blgdata.TK(TKN).TK_leng(0), "##0.000")
        Txt_gm002.Text = Format(Blgdata.TK(TKN).TK_leng(1), "##0.000")
        Txt_gm003.Text = Format(Blgdata.TK(TKN).ALTK, "##0.000")
        Txt_gm004.Text = Format(Blgdata.TK(TKN).STTK, "##0.000")
        Txt_gm005.Text = Format(Blgdata.TK(TKN).Sk_Ds_Et(0), "##0")
        Txt_gm006.Text = Format(Blgdata.TK(TKN).Sk_Ds_Et(1), "##0")
        Txt_gm007.Text = Format(Blgdata.TK(TKN).Sk_Ds_Ek(0), "##0")
        Txt_gm008.Text = Format(Blgdata.TK(TKN).Sk_Ds_Ek(1), "##0")
        ' An sw_CalB of 0 checks Opt_gm007, which makes Opt_gmUke_CheckedChanged show Tab_P001.
        ' Any other value checks Opt_gm006 and hides that page.
        If Blgdata.TK(TKN).sw_CalB = 0 Then
            Opt_gm007.Checked = True
        Else
            Opt_gm006.Checked = True
        End If
        If Blgdata.TK(TKN).sw_CalBkj = 0 Then
            Opt_gm(10).Checked = True
        Else
            Opt_gm(11).Checked = True
        End If
        If Blgdata.TK(TKN).sw_TKptnB = 0 Then
            Opt_gm(0).Checked = True
        Else
            Opt_gm(1).Checked = True
        End If
        If Blgdata.TK(TKN).KntJ = 0 Then
            Opt_gm(8).Checked = True
        Else
            Opt_gm(9).Checked = True
        End If
        ' 2 checks pattern 3 (Opt_gm(4)), and any value other than 0, 1 or 2 checks pattern 4
        ' (Opt_gm(5)).
        If Blgdata.TK(TKN).sw_EKptnB = 0 Then
            Opt_gm(2).Checked = True
        ElseIf Blgdata.TK(TKN).sw_EKptnB = 1 Then
            Opt_gm(3).Checked = True
        ElseIf Blgdata.TK(TKN).sw_EKptnB = 2 Then
            Opt_gm(4).Checked = True
        Else
            Opt_gm(5).Checked = True
        End If
        ' The main grid shows only the direction now selected in Cmb_gm001. The other direction
        ' stays in TKh until the combo box switches to it.
        Set_Grid_TKLst_Hr_Data(GridofTKLst, Cmb_gm001.SelectedIndex)
        Set_Grid_TKLst_Hr_C_Data(GridofTKp(0), 0)
        Set_Grid_TKLst_Hr_C_Data(GridofTKp(1), 1)
        ' 荷重-作用荷重等
        Dim i As Integer
        For i = 0 To 1
            Call Draw_TK.Draw_TK_P(0, i, Pic_bm(i), Pic_gm(i), GridofTKp(i), Txt_gm001, Txt_gm002)
        Next i
        ' Highlighting happens only when SER(ps) recorded an error for this same entry TKN. An
        ' Er_Flg of 100 or 101 marks point-load grid 0 or 1. A smaller value marks a main-grid row
        ' counted from 10, so Er_Flg 13 highlights row 3.
        If SER(ps).Egd.Err_Ocr_Flg = 1 Then
            If SER(ps).Er_Col = TKN Then
                If SER(ps).Er_Flg >= 100 Then
                    ' The offset is removed only where the value is used, so the shared Er_Flg
                    ' keeps the recorded value and a later call highlights the same grid.
                    Select Case SER(ps).Er_Flg - 100
                        Case 0
                            ' エラーハイライト
                            SER(ps).Egd.Get_Highlight_Grid_Error("梁作用計算1", "作用位置", 0, 0, 0)
                            SER(ps).Egd.HighlightGridErrorBackColor("梁作用計算1")
                        Case 1
                            ' エラーハイライト
                            SER(ps).Egd.Get_Highlight_Grid_Error("梁作用計算2", "作用位置", 0, 0, 0)
                            SER(ps).Egd.HighlightGridErrorBackColor("梁作用計算2")
                    End Select
                Else
                    ' エラーハイライト
                    SER(ps).Egd.Get_Highlight_Grid_Error("梁作用", "作用位置", 0, SER(ps).Er_Flg - 10, 0)
                    SER(ps).Egd.HighlightGridErrorBackColor("梁作用")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes every control back into Blgdata.TK(TKN) and keeps no undo of its own. Val turns text
    ''' with no leading number into 0, and CInt rounds the four integer fields, so "12.6" in
    ''' Txt_gm005 stores 13.
    ''' </summary>
    Private Sub Get_Data_TK()
        Blgdata.TK(TKN).Sers = Cmb_gm000.SelectedIndex
        Blgdata.TK(TKN).Name = Txt_gm000.Text

        Blgdata.TK(TKN).TK_leng(0) = Val(Txt_gm001.Text)
        Blgdata.TK(TKN).TK_leng(1) = Val(Txt_gm002.Text)
        Blgdata.TK(TKN).ALTK = Val(Txt_gm003.Text)
        Blgdata.TK(TKN).STTK = Val(Txt_gm004.Text)
        Blgdata.TK(TKN).Sk_Ds_Et(0) = CInt(Val(Txt_gm005.Text))
        Blgdata.TK(TKN).Sk_Ds_Et(1) = CInt(Val(Txt_gm006.Text))
        Blgdata.TK(TKN).Sk_Ds_Ek(0) = CInt(Val(Txt_gm007.Text))
        Blgdata.TK(TKN).Sk_Ds_Ek(1) = CInt(Val(Txt_gm008.Text))
        ' Each two-way option pair is read from one button only, so anything other than that
        ' button being checked stores 1.
        If Opt_gm007.Checked = True Then
            Blgdata.TK(TKN).sw_CalB = 0
        Else
            Blgdata.TK(TKN).sw_CalB = 1
        End If
        If Opt_gm(8).Checked = True Then
            Blgdata.TK(TKN).KntJ = 0
        Else
            Blgdata.TK(TKN).KntJ = 1
        End If
        If Opt_gm(10).Checked = True Then
            Blgdata.TK(TKN).sw_CalBkj = 0
        Else
            Blgdata.TK(TKN).sw_CalBkj = 1
        End If

        If Opt_gm(0).Checked = True Then
            Blgdata.TK(TKN).sw_TKptnB = 0
        Else
            Blgdata.TK(TKN).sw_TKptnB = 1
        End If
        ' The stored value is the pattern number less one: pattern 3 stores 2 and pattern 4
        ' stores 3.
        If Opt_gm(2).Checked = True Then
            Blgdata.TK(TKN).sw_EKptnB = 0
        ElseIf Opt_gm(3).Checked = True Then
            Blgdata.TK(TKN).sw_EKptnB = 1
        ElseIf Opt_gm(4).Checked = True Then
            Blgdata.TK(TKN).sw_EKptnB = 2
        Else
            Blgdata.TK(TKN).sw_EKptnB = 3
        End If
        ' Only the direction currently selected in Cmb_gm001 is read back. The other direction was
        ' saved into TKh when the combo box last left it.
        Get_Grid_TKLst_Hr_Data(GridofTKLst, Cmb_gm001.SelectedIndex)
        Get_Grid_TKLst_Hr_C_Data(GridofTKp(0), 0)
        Get_Grid_TKLst_Hr_C_Data(GridofTKp(1), 1)
    End Sub

    ''' <summary>
    ''' Lays out the two-column main grid with 50 rows and sizes the control to fit. Width is 50 for
    ''' row headers plus 75 for each visible column plus 17, which gives 217 here. Height is the
    ''' 40-pixel header plus ten rows of 21, which gives 250, so the remaining 40 rows need
    ''' scrolling.
    ''' </summary>
    Private Sub Set_Grid_TKLst_Hr(ByVal Grid As AEC_GRID)
        Dim ii As Integer
        Dim Goukei As Integer
        Dim Gousa As Integer
        Grid.Set_GridofRowCount_TxtAll(2)
        Grid.RowCount = 50
        For ii = 0 To Grid.ColumnCount - 1
            Grid.Columns(ii).Width = 75
        Next ii
        For ii = 0 To Grid.RowCount - 1
            Grid.Rows(ii).Height = 21
        Next ii
        ' データグリッドビューの基本設定
        Grid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' アクティベーションの設定

        Grid.StandardTab = True
        ' 行ヘッダーの設定
        Grid.ColumnHeadersHeight = 40
        Grid.TopLeftHeaderCell.Value = "No"
        Grid.Columns(0).HeaderText = "作用位置(m)"
        Grid.Columns(1).HeaderText = "作用荷重(kN)"
        ' These DataPropertyName strings are the column keys that error highlighting uses;
        ' Set_TK_Data passes "作用位置" to Get_Highlight_Grid_Error.
        Grid.Columns(0).DataPropertyName = "作用位置"
        Grid.Columns(1).DataPropertyName = "作用荷重"

        ' 桁数、文字の設定
        Grid.Set_KetaMoji(0, "#0.000", True)
        Grid.Set_KetaMoji(1, "#0.000", True)
        ' 列幅の設定
        Grid.RowHeadersWidth = 50
        Goukei = Grid.RowHeadersWidth
        For ii = 0 To Grid.ColumnCount - 1
            Grid.Columns(ii).DefaultCellStyle.Font = moFnt
            If Grid.Columns(ii).Visible = True Then
                Goukei = Goukei + Grid.Columns(ii).Width
            End If
        Next ii
        ' 行高さの設定
        Gousa = Grid.ColumnHeadersHeight
        For ii = 0 To Grid.RowCount - 1
            Grid.Rows(ii).Height = 21
        Next ii
        For ii = 0 To 9
            Gousa = Gousa + Grid.Rows(ii).Height
        Next ii
        Goukei = Goukei + 17
        Grid.AEC_LineMenuFlag = True
        ' コントロールの高さ幅の設定
        Grid.Width = Goukei + 0
        Grid.Height = Gousa + 0
        ' カレントセルの設定
        Grid.CurrentCell = Grid(0, 0)
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False
        ' 行番号表示
        Grid.AEC_LineNoFlag = True
        Grid.AEC_EnterFlg = True
    End Sub

    ''' <summary>
    ''' Index picks which TKh slot fills the grid and matches the Cmb_gm001 position. Rows from Ns
    ''' to the end are blanked so that a shorter entry never leaves rows of an earlier one behind,
    ''' and AEC_RowCount is set to Ns.
    ''' </summary>
    Private Sub Set_Grid_TKLst_Hr_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        Dim ii As Integer
        For ii = 0 To Blgdata.TK(TKN).TKh(Index).Ns - 1
            Grid.Rows(ii).HeaderCell.Value = CStr(ii + 1)
            Grid.Rows(ii).Cells(0).Value = Format(Blgdata.TK(TKN).TKh(Index).DDx(ii), "##0.000")
            Grid.Rows(ii).Cells(1).Value = Format(Blgdata.TK(TKN).TKh(Index).Dpp(ii), "##0.000")
        Next ii
        For ii = Blgdata.TK(TKN).TKh(Index).Ns To Grid.Rows.Count - 1
            Grid.Rows(ii).HeaderCell.Value = ""
            Grid.Rows(ii).Cells(0).Value = ""
            Grid.Rows(ii).Cells(1).Value = ""
        Next ii
        Grid.AEC_RowCount = Blgdata.TK(TKN).TKh(Index).Ns
        ' グリッドの編集状態を初期化
        Grid.Set_GridofCellEditData()
        Grid.Dsp_Grid_IdxC = Index
        Grid.Dsp_Grid_IdxR = 0
        Grid.HighlightGridErrorBackColor()
    End Sub

    ''' <summary>
    ''' Ns is the count of leading rows with both cells filled, and the first row with an empty cell
    ''' ends the scan. For example, rows 0 and 1 filled, row 2 empty and row 3 filled gives Ns 2,
    ''' and row 3 is dropped.
    ''' </summary>
    Private Sub Get_Grid_TKLst_Hr_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        Dim ii As Integer
        Dim NumSt As Integer
        NumSt = 0
        For ii = 0 To Grid.Rows.Count - 1
            If Grid.Rows(ii).Cells(0).Value <> "" And Grid.Rows(ii).Cells(1).Value <> "" Then
                NumSt = NumSt + 1
            Else
                Exit For
            End If
        Next ii
        Blgdata.TK(TKN).TKh(Index).Ns = NumSt
        For ii = 0 To Blgdata.TK(TKN).TKh(Index).Ns - 1
            Blgdata.TK(TKN).TKh(Index).DDx(ii) = Val(Grid.Rows(ii).Cells(0).Value)
            Blgdata.TK(TKN).TKh(Index).Dpp(ii) = Val(Grid.Rows(ii).Cells(1).Value)
        Next ii
    End Sub

    ''' <summary>
    ''' Uses the same layout as Set_Grid_TKLst_Hr, except that Index 0 hides the load column. Grid 0
    ''' therefore holds positions only and is sized to 50 + 75 + 17 = 142 wide.
    ''' </summary>
    Private Sub Set_Grid_TKLst_Hr_C(ByVal Index As Integer, ByVal Grid As AEC_GRID)
        Dim ii As Integer
        Dim Goukei As Integer
        Dim Gousa As Integer
        Grid.Set_GridofRowCount_TxtAll(2)
        Grid.RowCount = 50
        For ii = 0 To Grid.ColumnCount - 1
            Grid.Columns(ii).Width = 75
        Next ii
        For ii = 0 To Grid.RowCount - 1
            Grid.Rows(ii).Height = 21
        Next ii
        ' データグリッドビューの基本設定
        Grid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' アクティベーションの設定

        Grid.StandardTab = True
        ' 行ヘッダーの設定
        Grid.ColumnHeadersHeight = 40
        Grid.TopLeftHeaderCell.Value = "No"
        Grid.Columns(0).HeaderText = "作用位置(m)"

        Grid.Columns(0).DataPropertyName = "作用位置"

        ' 桁数、文字の設定
        Grid.Set_KetaMoji(0, "#0.000", True)
        If Index <> 0 Then
            Grid.Columns(1).HeaderText = "作用荷重(kN)"

            Grid.Columns(1).DataPropertyName = "作用荷重"

            Grid.Set_KetaMoji(1, "#0.000", True)
        End If
        If Index = 0 Then
            Grid.Columns(1).Visible = False
        End If
        ' 列幅の設定
        Grid.RowHeadersWidth = 50
        Goukei = Grid.RowHeadersWidth
        For ii = 0 To Grid.ColumnCount - 1
            Grid.Columns(ii).DefaultCellStyle.Font = moFnt
            If Grid.Columns(ii).Visible = True Then
                Goukei = Goukei + Grid.Columns(ii).Width
            End If
        Next ii
        ' 行高さの設定
        Gousa = Grid.ColumnHeadersHeight
        For ii = 0 To Grid.RowCount - 1
            Grid.Rows(ii).Height = 21
        Next ii
        For ii = 0 To 9
            Gousa = Gousa + Grid.Rows(ii).Height
        Next ii
        Goukei = Goukei + 17
        Grid.AEC_LineMenuFlag = True
        ' コントロールの高さ幅の設定
        Grid.Width = Goukei + 0
        Grid.Height = Gousa + 0
        ' カレントセルの設定
        Grid.CurrentCell = Grid(0, 0)
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False
        ' 行番号表示
        Grid.AEC_LineNoFlag = True
        Grid.AEC_EnterFlg = True
    End Sub

    ''' <summary>
    ''' Fills point-load grid Index from TKp(Index) the way Set_Grid_TKLst_Hr_Data does for TKh,
    ''' including the hidden load column of grid 0, and always sets Dsp_Grid_IdxC to 0.
    ''' </summary>
    Private Sub Set_Grid_TKLst_Hr_C_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        Dim ii As Integer
        For ii = 0 To Blgdata.TK(TKN).TKp(Index).Ns - 1
            Grid.Rows(ii).HeaderCell.Value = CStr(ii + 1)
            Grid.Rows(ii).Cells(0).Value = Format(Blgdata.TK(TKN).TKp(Index).DDx(ii), "##0.000")
            Grid.Rows(ii).Cells(1).Value = Format(Blgdata.TK(TKN).TKp(Index).Dpp(ii), "##0.000")
        Next ii
        For ii = Blgdata.TK(TKN).TKp(Index).Ns To Grid.RowCount - 1
            Grid.Rows(ii).HeaderCell.Value = ""
            Grid.Rows(ii).Cells(0).Value = ""
            Grid.Rows(ii).Cells(1).Value = ""
        Next ii
        Grid.AEC_RowCount = Blgdata.TK(TKN).TKp(Index).Ns
        ' グリッドの編集状態を初期化
        Grid.Set_GridofCellEditData()
        Grid.Dsp_Grid_IdxC = 0
        Grid.Dsp_Grid_IdxR = 0
        Grid.HighlightGridErrorBackColor()
    End Sub

    ''' <summary>
    ''' In grid 0 a row counts once its position cell is filled, because its load column is hidden;
    ''' grid 1 needs both cells. In both grids the scan stops at the first incomplete row.
    ''' </summary>
    Private Sub Get_Grid_TKLst_Hr_C_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        Dim ii As Integer
        Dim NumSt As Integer
        NumSt = 0
        For ii = 0 To Grid.RowCount - 1
            If Index = 0 Then
                If Grid.Rows(ii).Cells(0).Value <> "" Then
                    NumSt = NumSt + 1
                Else
                    Exit For
                End If
            Else
                If Grid.Rows(ii).Cells(0).Value <> "" And Grid.Rows(ii).Cells(1).Value <> "" Then
                    NumSt = NumSt + 1
                Else
                    Exit For
                End If
            End If
        Next ii
        If NumSt <> Blgdata.TK(TKN).TKp(Index).Ns Then
            Blgdata.TK(TKN).TKp(Index).Ns = NumSt
        End If
        For ii = 0 To Blgdata.TK(TKN).TKp(Index).Ns - 1
            Blgdata.TK(TKN).TKp(Index).DDx(ii) = Val(Grid.Rows(ii).Cells(0).Value)
            Blgdata.TK(TKN).TKp(Index).Dpp(ii) = Val(Grid.Rows(ii).Cells(1).Value)
        Next ii
    End Sub

    ''' <summary>
    ''' Sers stores the item's position in this list, so inserting or reordering items changes the
    ''' meaning of entries already stored.
    ''' </summary>
    Private Sub Set_Cmb_Srs_List(ByVal Cmb As ComboBox)
        Cmb.Items.Clear()
        Cmb.Items.Add("トラック・トレーラー")
        Cmb.Items.Add("フォークリフト")
        Cmb.Items.Add("トラッククレーン(アウトリガー)")
        Cmb.Items.Add("ガントリークレーン")
        Cmb.Text = Cmb.Items(0)
    End Sub

    ''' <summary>
    ''' Items 0 and 1 are the TKh slots and the TK_leng indexes used by the main grid and by
    ''' Bt_Rvs_Click, so their order must stay fixed.
    ''' </summary>
    Private Sub Set_Cmb_HK_List(ByVal Cmb As ComboBox)
        Cmb.Items.Clear()
        Cmb.Items.Add("全幅方向")
        Cmb.Items.Add("全長方向")
        Cmb.Text = Cmb.Items(0)
    End Sub

    ''' <summary>
    ''' Steps down one direction and stops at 0. Setting SelectedIndex raises
    ''' Cmb_gm001_SelectedIndexChanged, which saves the grid and swaps in the new direction.
    ''' </summary>
    Private Sub Bt_gm0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_gm0.Click
        CmbNum1 = CmbNum1 - 1
        If CmbNum1 < 0 Then CmbNum1 = 0
        Cmb_gm001.SelectedIndex = CmbNum1
    End Sub

    ''' <summary>
    ''' Steps up one direction and clamps at the last item. With two items, 0 becomes 1, and a
    ''' further click stays at 1.
    ''' </summary>
    Private Sub Bt_gm1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_gm1.Click
        CmbNum1 = CmbNum1 + 1
        If CmbNum1 >= Cmb_gm001.Items.Count - 1 Then CmbNum1 = Cmb_gm001.Items.Count - 1
        Cmb_gm001.SelectedIndex = CmbNum1
    End Sub

    ''' <summary>
    ''' Mirrors the current direction's loads end to end: each new position is the length minus an
    ''' old position, and the order is reversed so positions still run upward. With length 10,
    ''' positions 1 and 4 carrying loads 5 and 6 become load 6 at 6 and load 5 at 9. The selected
    ''' index picks both the TKh slot and the TK_leng that is used.
    ''' </summary>
    Private Sub Bt_Rvs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Rvs.Click
        Dim i, j, Idx As Integer
        Dim XX(100) As Double
        Dim YY(100) As Double
        Idx = Cmb_gm001.SelectedIndex
        Blgdata.TK(TKN).TK_leng(0) = Val(Txt_gm001.Text)
        Blgdata.TK(TKN).TK_leng(1) = Val(Txt_gm002.Text)
        ' The grid is saved before reversing so that the edits still unsaved in it are the ones
        ' mirrored.
        Call Get_Grid_TKLst_Hr_Data(GridofTKLst, Cmb_gm001.SelectedIndex)
        For i = 0 To Blgdata.TK(TKN).TKh(Idx).Ns - 1
            XX(i) = Blgdata.TK(TKN).TKh(Idx).DDx(i)
            YY(i) = Blgdata.TK(TKN).TKh(Idx).Dpp(i)
        Next i
        j = Blgdata.TK(TKN).TKh(Idx).Ns - 1
        For i = 0 To Blgdata.TK(TKN).TKh(Idx).Ns - 1
            Blgdata.TK(TKN).TKh(Idx).DDx(i) = Blgdata.TK(TKN).TK_leng(Idx) - XX(j)
            Blgdata.TK(TKN).TKh(Idx).Dpp(i) = YY(j)
            j = j - 1
        Next i
        Call Set_Grid_TKLst_Hr_Data(GridofTKLst, Cmb_gm001.SelectedIndex)
        Call Draw_TK.Draw_TK_H(0, Pic_bm(3), Pic_gm(3), GridofTKLst, Txt_gm001, Txt_gm002, Cmb_gm001)
    End Sub

    Private Sub Cmb_gm000_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_gm000.SelectedIndexChanged
        Call Set_Gpb_gm000_Enabled()
    End Sub

    ''' <summary>
    ''' Gpb_gm000 is enabled only while the series text equals the fourth item added by
    ''' Set_Cmb_Srs_List.
    ''' </summary>
    Private Sub Set_Gpb_gm000_Enabled()
        If Cmb_gm000.Text = "ガントリークレーン" Then
            Gpb_gm000.Enabled = True
        Else
            Gpb_gm000.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' TKMoji holds the text of the direction whose data the grid currently shows. On a change, the
    ''' grid is first saved into the TKh slot whose item text matches TKMoji, then refilled from the
    ''' newly selected slot, and TKMoji is updated.
    ''' </summary>
    Private Sub Cmb_gm001_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_gm001.SelectedIndexChanged
        Dim i As Integer
        Dim Cmb As ComboBox
        Cmb = sender
        If TKMoji <> "" Then
            If TKMoji <> Cmb.Text Then
                For i = 0 To Cmb.Items.Count - 1
                    If TKMoji = Cmb.Items(i) Then
                        Exit For
                    End If
                Next i
                Call Get_Grid_TKLst_Hr_Data(GridofTKLst, i)
            End If
        End If
        Call Set_Grid_TKLst_Hr_Data(GridofTKLst, Cmb.SelectedIndex)
        TKMoji = Cmb.Text
        Call Draw_TK.Draw_TK_H(0, Pic_bm(3), Pic_gm(3), GridofTKLst, Txt_gm001, Txt_gm002, Cmb)
    End Sub

    ''' <summary>
    ''' Entering any text box clears MD_TXT_SEL_FLG so that the next click selects all text, and it
    ''' returns the picture panel to the load view.
    ''' </summary>
    Private Sub Txt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm008.Enter, Txt_gm007.Enter, Txt_gm006.Enter, Txt_gm005.Enter, Txt_gm004.Enter, Txt_gm003.Enter, Txt_gm002.Enter, Txt_gm001.Enter, Txt_gm000.Enter
        Dim ii As Integer
        ii = Val(Mid(CType(sender, TextBox).Name, 7))
        MD_TXT_SEL_FLG = False
        Call Set_Opt_TK_Data()
    End Sub

    ''' <summary>
    ''' The flag toggles on each click. The first click after entering the box selects all its text,
    ''' and the second leaves the caret where it was clicked.
    ''' </summary>
    Private Sub Txt_gm_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Txt_gm008.MouseDown, Txt_gm007.MouseDown, Txt_gm006.MouseDown, Txt_gm005.MouseDown, Txt_gm004.MouseDown, Txt_gm003.MouseDown, Txt_gm002.MouseDown, Txt_gm001.MouseDown, Txt_gm000.MouseDown
        If MD_TXT_SEL_FLG = False Then
            MD_TXT_SEL_FLG = True
        Else
            MD_TXT_SEL_FLG = False
        End If
        If MD_TXT_SEL_FLG = True Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The number after "Txt_gm" picks the format: Mid from character 7 of "Txt_gm005" gives "005",
    ''' which is 5. Boxes 1 to 4 get three decimals, so "12.5" becomes "12.500". Boxes 5 to 8 become
    ''' whole numbers, and box 0, the name, is left as typed.
    ''' </summary>
    Private Sub Txt_gm_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm008.Leave, Txt_gm007.Leave, Txt_gm006.Leave, Txt_gm005.Leave, Txt_gm004.Leave, Txt_gm003.Leave, Txt_gm002.Leave, Txt_gm001.Leave, Txt_gm000.Leave
        Dim ii As Integer
        Dim Txt As TextBox
        Txt = sender
        ii = Val(Mid(Txt.Name, 7))
        If 1 <= ii And ii <= 4 Then
            Txt.Text = Format(Val(Txt.Text), "##0.000")
        ElseIf 5 <= ii And ii <= 8 Then
            Txt.Text = Format(Val(Txt.Text), "##0")
        End If
        Call Set_Opt_TK_Data()
    End Sub

    ''' <summary>
    ''' Redraws picture 3 in mode 1 from the grid that raised the event, each time the current cell
    ''' moves.
    ''' </summary>
    Private Sub GridofTKLst_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofTKLst.CellEnter
        Dim Grid As AEC_GRID
        Grid = sender
        qGyo = Grid.CurrentCell.RowIndex
        qRet = Grid.CurrentCell.ColumnIndex
        Call Draw_TK.Draw_TK_H(1, Pic_bm(3), Pic_gm(3), Grid, Txt_gm001, Txt_gm002, Cmb_gm001)
    End Sub

    Private Sub GridofTKLst_CellLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofTKLst.CellLeave
        Dim Grid As AEC_GRID
        Grid = sender
        qGyo = Grid.CurrentCell.RowIndex
        qRet = Grid.CurrentCell.ColumnIndex
        Call Draw_TK.Draw_TK_H(1, Pic_bm(3), Pic_gm(3), Grid, Txt_gm001, Txt_gm002, Cmb_gm001)
    End Sub

    ''' <summary>
    ''' The grid number comes from the grid's name: two characters from character 12 of
    ''' "GridofTKLpc01" give "01", which is 1. That number picks the matching picture and Graphics
    ''' slot.
    ''' </summary>
    Private Sub GridofTKLpc00_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofTKLpc00.CellEndEdit, GridofTKLpc01.CellEndEdit

        Dim Grid As AEC_GRID
        Dim ii As Integer
        Grid = sender
        ii = Val(Mid(sender.name, 12, 2))

        Call Draw_TK.Draw_TK_P(1, ii, Pic_bm(ii), Pic_gm(ii), Grid, Txt_gm001, Txt_gm002)

    End Sub

    Private Sub GridofTKLpc00_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofTKLpc00.CellEnter, GridofTKLpc01.CellEnter
        Dim Grid As AEC_GRID
        Dim ii As Integer
        Grid = sender
        ii = Val(Mid(sender.name, 12, 2))
        qGyo = GridofTKp(ii).CurrentCell.RowIndex
        qRet = GridofTKp(ii).CurrentCell.ColumnIndex

        Call Draw_TK.Draw_TK_P(1, ii, Pic_bm(ii), Pic_gm(ii), Grid, Txt_gm001, Txt_gm002)
    End Sub

    Private Sub GridofTKLpc00_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridofTKLpc00.Leave, GridofTKLpc01.Leave
        Dim Grid As AEC_GRID
        Dim ii As Integer
        Grid = sender
        ii = Val(Mid(sender.name, 12, 2))

        Call Draw_TK.Draw_TK_P(1, ii, Pic_bm(ii), Pic_gm(ii), Grid, Txt_gm001, Txt_gm002)

    End Sub

    Private Sub GridofTKLpc00_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridofTKLpc00.MouseEnter, GridofTKLpc01.MouseEnter
        Call Set_Opt_TK_Data()
    End Sub

    ''' <summary>
    ''' Reverses point-load grid 1 only, against TK_leng(1), in the same way as Bt_Rvs_Click.
    ''' Get_Data_TK first stores every control into the entry, the loop rewrites TKp(1) in place,
    ''' and Set_TK_Data then redraws the whole form from the entry.
    ''' </summary>
    Private Sub Bt_RvsPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_RvsPC.Click
        Dim i, j, Idx As Integer
        Dim XX(50) As Double
        Dim YY(50) As Double
        Idx = 1
        Call Get_Data_TK()
        For i = 0 To Blgdata.TK(TKN).TKp(Idx).Ns - 1
            XX(i) = Blgdata.TK(TKN).TKp(Idx).DDx(i)
            YY(i) = Blgdata.TK(TKN).TKp(Idx).Dpp(i)
        Next i
        ' j starts at Ns and is decremented before each use, so the first new row takes old row Ns
        ' - 1.
        j = Blgdata.TK(TKN).TKp(Idx).Ns
        For i = 0 To Blgdata.TK(TKN).TKp(Idx).Ns - 1
            j = j - 1
            Blgdata.TK(TKN).TKp(Idx).DDx(i) = Blgdata.TK(TKN).TK_leng(Idx) - XX(j)
            Blgdata.TK(TKN).TKp(Idx).Dpp(i) = YY(j)
        Next i
        Call Set_TK_Data()
    End Sub

    ''' <summary>
    ''' When Opt_gm007 is checked, Tab_P001 is added at the end, but only if it is not already a
    ''' page. Otherwise Tab_P000 is selected before Tab_P001 is removed, so the page being removed
    ''' is never the one on view. Pages are found by Name, not by reference.
    ''' </summary>
    Private Sub Opt_gmUke_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm007.CheckedChanged, Opt_gm006.CheckedChanged
        Dim i As Integer
        Dim Flg As Integer
        Flg = 0
        If Opt_gm007.Checked = True Then
            For i = 0 To Tab_C001.TabPages.Count - 1
                If Tab_C001.TabPages(i).Name = "Tab_P001" Then
                    Flg = 1
                    Exit For
                End If
            Next i
            If Flg = 0 Then
                Tab_C001.TabPages.Add(Tab_P001)
            End If
        Else
            For i = 0 To Tab_C001.TabPages.Count - 1
                If Tab_C001.TabPages(i).Name = "Tab_P001" Then
                    Flg = 1
                    Exit For
                End If
            Next i
            If Flg <> 0 Then
                Tab_C001.SelectedTab = Tab_P000
                Tab_C001.TabPages.Remove(Tab_P001)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A return of 0 from File_Open_TK means TKI now holds the entry that was read; it replaces
    ''' Blgdata.TK(TKN) and the form is refilled. Any other return leaves both the entry and the
    ''' form unchanged.
    ''' </summary>
    Private Sub Bt_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Read0.Click, Bt_Read1.Click
        If File_Open_TK() = 0 Then
            Blgdata.TK(TKN).Copy(TKI)
            ' 荷重データの表示
            Call Set_TK_Data()
        End If
    End Sub

    ''' <summary>
    ''' TKI is the buffer between the form and the file routines. The form is written into the
    ''' entry, the entry is copied into a freshly initialised TKI, and File_Save_TK writes TKI out.
    ''' </summary>
    Private Sub Bt_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Save0.Click, Bt_Save1.Click
        Call Get_Data_TK()
        TKI.Init()
        TKI.Copy(Blgdata.TK(TKN))
        Call File_Save_TK()
    End Sub

    ''' <summary>
    ''' Get_Data_TK runs before the checks, so an entry that fails them already holds the form's
    ''' values while the form stays open. The checks require a non-empty name, at least one row in
    ''' either TKh direction when sw_CalB is 0, and at least one row in either point-load grid.
    ''' Passing all of them refreshes the list on FrmM_OthGyk and closes the form.
    ''' </summary>
    Private Sub Bt_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_OK0.Click, Bt_OK1.Click
        Call Get_Data_TK()
        If Blgdata.TK(TKN).Name = "" Then
            AS_MSG_BOX.AS_MSG("名称を入力して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
            Exit Sub
        End If
        If Blgdata.TK(TKN).sw_CalB = 0 Then
            If Blgdata.TK(TKN).TKh(0).Ns = 0 And Blgdata.TK(TKN).TKh(1).Ns = 0 Then
                AS_MSG_BOX.AS_MSG("受梁－直接入力での作用荷重等が設定されておりません" & vbCr & _
                       "【受梁】における作用荷重を入力して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
                Exit Sub
            End If
        End If
        If Blgdata.TK(TKN).TKp(0).Ns = 0 And Blgdata.TK(TKN).TKp(1).Ns = 0 Then
            AS_MSG_BOX.AS_MSG("作用荷重等が設定されておりません" & vbCr & _
                   "【基本】における作用荷重及び作用位置を入力して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
            Exit Sub
        End If
        Call FrmM_OthGyk.Set_Grid_TKList_Data(FrmM_OthGyk.GridofTKList)
        Call FrmM_OthGyk.Set_Bt_gm0610_Enabled()

        Me.Close()
    End Sub

    ''' <summary>
    ''' When TKN is above Blgdata.TKNum, the last slot of Blgdata.TK is dropped and TKN moves back
    ''' by one. Any other TKN gets the TKD backup taken in Load.
    ''' </summary>
    Private Sub Bt_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Cancel0.Click, Bt_Cancel1.Click
        If TKN > Blgdata.TKNum Then
            TKN = TKN - 1
            ReDim Preserve Blgdata.TK(TKN)
        ElseIf TKN = Blgdata.TKNum Then
            Blgdata.TK(TKN).Copy(TKD)
        Else
            Blgdata.TK(TKN).Copy(TKD)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checking either button of the first pattern pair redraws picture 2 from Opt_gm000 and
    ''' Opt_gm001. The handlers below do the same on hover, and for Opt_gm002 to Opt_gm005.
    ''' </summary>
    Private Sub Op_gm000_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm000.CheckedChanged, Opt_gm001.CheckedChanged
        Call Set_Opt_ETK_Data(0)
    End Sub

    Private Sub Opt_gm000_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Opt_gm000.MouseEnter, Opt_gm001.MouseEnter
        Call Set_Opt_ETK_Data(0)
    End Sub

    Private Sub Op_gm002_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm002.CheckedChanged, Opt_gm003.CheckedChanged, Opt_gm004.CheckedChanged, Opt_gm005.CheckedChanged
        Call Set_Opt_ETK_Data(1)
    End Sub

    Private Sub Opt_gm002_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Opt_gm002.MouseEnter, Opt_gm003.MouseEnter, Opt_gm004.MouseEnter, Opt_gm005.MouseEnter
        Call Set_Opt_ETK_Data(1)
    End Sub

    Private Sub Gpb_gm001_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gpb_gm001.MouseEnter
        Call Set_Opt_ETK_Data(0)
    End Sub

    Private Sub Gpb_gm002_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gpb_gm002.MouseEnter
        Call Set_Opt_ETK_Data(1)
    End Sub

    ''' <summary>
    ''' Hovering over the first tab returns the picture panel to the load view.
    ''' </summary>
    Private Sub Tab_P000_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tab_P000.MouseEnter
        Call Set_Opt_TK_Data()
    End Sub

    ''' <summary>
    ''' Set_Control must follow InitializeComponent, because it copies the designer-created controls
    ''' into arrays.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call Set_Control()
    End Sub

    Private Sub Bt_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Help0000.Click, Bt_Help0001.Click

    End Sub

End Class

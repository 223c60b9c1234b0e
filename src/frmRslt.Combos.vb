' Lays out and fills the limit-state result grids, fills the selector combo boxes with position
' labels, and lets the user edit grid cells through a combo box or text box placed over the cell.
' Editing runs in three steps. A double-click, digit or space key in a grid calls
' Set_Cmb_And_Txt_EdH, which stores the current cell in the form fields HGyo and HRet and shows an
' editor there. Enter in the combo hides it, and the combo's Leave handler writes the value into
' FILE_IO_Uke data, reruns the calculation and redraws both sides' grids. Because the Leave
' handlers read HGyo and HRet, a cell method must open the editor first. Rn_Cmb_nm, filled by
' Set_Cmb_Rn, maps combo positions back to the index that Set_Cmb__EdHTK uses.
Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sizes and clears a three-row display grid for Index 0 or 1; any other Index skips the row
    ''' setup. The later data fillers write columns 0–1 for Index 0 and columns 0–5 for Index 1, so
    ''' the grid needs that many columns after Set_GridofRowCount_TxtAll.
    ''' </summary>
    Private Sub Set_Grid_Gk_Yk(Grid As AEC_GRID, Index As Integer)
        Dim i, Ret_Wdth As Integer
        Dim Sngl_Grid_Wdth, Grid_Hght As Single

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeight = 19

        Select Case Index
            Case 0
                Grid.Set_GridofRowCount_TxtAll(2)
                With Grid
                    .Columns(0).HeaderText = "上側"
                    .Columns(1).HeaderText = "下側"
                    ' Column headers end up hidden, so the height sum starts from a 1-pixel base
                    ' instead of the header height.
                    Grid_Hght = .ColumnHeadersHeight
                    .ColumnHeadersVisible = False
                    Grid_Hght = 1
                End With
            Case 1
                Grid.Set_GridofRowCount_TxtAll(6)
                With Grid
                    .ColumnHeadersVisible = False
                    Grid_Hght = 1
                End With
        End Select

        Select Case Index
            Case 0
                With Grid
                    .RowCount = 3
                    .Rows(0).HeaderCell.Value = "設計用値　Md"
                    .Rows(1).HeaderCell.Value = "曲げ耐力　Mu"
                    .Rows(2).HeaderCell.Value = "γi・Md/Mu"
                    .RowHeadersWidth = 125
                End With
            Case 1
                With Grid
                    .RowCount = 3
                    .Rows(0).HeaderCell.Value = "曲げモーメント"
                    .Rows(1).HeaderCell.Value = "応力度の合計"
                    .Rows(2).HeaderCell.Value = "γi・Md/Mu"
                    .RowHeadersWidth = 125
                End With
        End Select

        With Grid
            .BorderStyle = BorderStyle.None
            .RowHeadersVisible = False
            ' Every column gets moFnt and a fixed width of 80.
            For i = 0 To .Columns.Count - 1
                .Columns(i).DefaultCellStyle.Font = moFnt
                .Columns(i).Width = 80
            Next i
            ' Width is 1 plus the column widths; with two columns that is 1 + 2×80 = 161.
            Sngl_Grid_Wdth = 1
            For i = 0 To .Columns.Count - 1
                Sngl_Grid_Wdth += .Columns(i).Width
            Next i

            ' Each row is forced to 20 pixels, and only visible rows add to the height; three
            ' visible rows give 1 + 3×20 = 61.
            For i = 0 To .Rows.Count - 1
                .Rows(i).Height = 20

                If .Rows(i).Visible = True Then
                    Grid_Hght += .Rows(i).Height
                End If

            Next i
            .Width = Sngl_Grid_Wdth
            .Height = Grid_Hght

            ' Every cell is centred, emptied and made read-only, so the grid only displays what
            ' the data fillers write later.
            For i = 0 To .Rows.Count - 1
                For Ret_Wdth = 0 To .Columns.Count - 1
                    .Rows(i).Cells(Ret_Wdth).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Rows(i).Cells(Ret_Wdth).Value = ""
                    .Rows(i).Cells(Ret_Wdth).ReadOnly = True
                Next

            Next
            ' Selecting cell (0,0) and then deselecting it leaves no highlighted cell. Any
            ' exception here is ignored, so layout still completes when that cell cannot be made
            ' current.
            Try
                .CurrentCell = .Item(0, 0)
                .CurrentCell.Selected = False
                .CurrentRow.Selected = False
            Catch ex As Exception
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Chooses the filler by Index; any other Index writes nothing. In both fillers n indexes
    ''' Ykk.skn, p indexes Yk under it, and m is the first index of every array read.
    ''' </summary>
    Private Sub Set_Grid_Gk_Yk_Data(Grid As AEC_GRID, Index As Integer, m As Integer, n As Integer, p As Integer)
        Select Case Index
            Case 0  '鋼桁　限界状態設計法、終局状態
                Set_Grid_Gk_Yk_Data_eg(Grid, m, n, p)
            Case 1  '鋼桁　限界状態設計法、使用状態
                Set_Grid_Gk_Yk_Data_sg(Grid, m, n, p)
        End Select
    End Sub

    ''' <summary>
    ''' Fills columns 0 and 1, using the column number as the last array index. Row 0 comes from
    ''' skn(n) itself, rows 1–2 from Yk(p). Values use "##0.000", so 12.3456 shows as "12.346" and
    ''' 0.5 as "0.500".
    ''' </summary>
    Private Sub Set_Grid_Gk_Yk_Data_eg(Grid As AEC_GRID, m As Integer, n As Integer, p As Integer) '鋼桁　限界状態設計法、終局状態
        Dim i As Integer
        For i = 0 To 1
            With Grid
                .Rows(0).Cells(i).Value = Format(Ykk.skn(n).m_dMdeg(m, i), "##0.000")
                .Rows(1).Cells(i).Value = Format(Ykk.skn(n).Yk(p).m_dMud(m, i), "##0.000")
                .Rows(2).Cells(i).Value = Format(Ykk.skn(n).Yk(p).egMdMu(m, i), "##0.000")
                ' Only row 2 is coloured. A Chk_Genk_Rslt(0, m, i, 0) of 0 gives OK_Color and
                ' anything else NG_Color; the text colour is Mj_Color either way.
                If Ykk.skn(n).Yk(p).Chk_Genk_Rslt(0, m, i, 0) = 0 Then
                    .Rows(2).Cells(i).Style.ForeColor = Mj_Color
                    .Rows(2).Cells(i).Style.BackColor = OK_Color
                Else
                    .Rows(2).Cells(i).Style.ForeColor = Mj_Color
                    .Rows(2).Cells(i).Style.BackColor = NG_Color
                End If
            End With
        Next

    End Sub

    ''' <summary>
    ''' Writes three column pairs at i, i+2 and i+4. On the first pass it fills columns 0, 2 and 4,
    ''' and on the second columns 1, 3 and 5. Row 2 of every column shows the same
    ''' FILE_IO_RT.khn.m_dFcd_sy.
    ''' </summary>
    Private Sub Set_Grid_Gk_Yk_Data_sg(Grid As AEC_GRID, m As Integer, n As Integer, p As Integer) '鋼桁　限界状態設計法、使用状態
        Dim i As Integer = 0
        Do
            With Grid
                '側径間部Mg
                .Rows(0).Cells(i + 0).Value = Format(Ykk.skn(n).m_dMe(m), "##0.000")
                .Rows(1).Cells(i + 0).Value = Format(Ykk.skn(n).Yk(p).m_dSGgej(m, i), "##0.000")
                .Rows(2).Cells(i + 0).Value = Format(FILE_IO_RT.khn.m_dFcd_sy, "##0.000")
                ' Unlike the ultimate-state filler, this one colours row 1. The last argument of
                ' Chk_Genk_Rslt (0, 1 or 2) matches the column pair being written.
                If Ykk.skn(n).Yk(p).Chk_Genk_Rslt(1, m, i, 0) = 0 Then
                    .Rows(1).Cells(i + 0).Style.ForeColor = Mj_Color
                    .Rows(1).Cells(i + 0).Style.BackColor = OK_Color
                Else
                    .Rows(1).Cells(i + 0).Style.ForeColor = Mj_Color
                    .Rows(1).Cells(i + 0).Style.BackColor = NG_Color
                End If
                '中間補剛材
                .Rows(0).Cells(i + 2).Value = Format(Ykk.skn(n).m_dMg_hk(m, 0, 0), "##0.000")
                .Rows(1).Cells(i + 2).Value = Format(Ykk.skn(n).Yk(p).m_dSGghk(m, 0, i), "##0.000")
                .Rows(2).Cells(i + 2).Value = Format(FILE_IO_RT.khn.m_dFcd_sy, "##0.000")
                If Ykk.skn(n).Yk(p).Chk_Genk_Rslt(1, m, i, 1) = 0 Then
                    .Rows(1).Cells(i + 2).Style.ForeColor = Mj_Color
                    .Rows(1).Cells(i + 2).Style.BackColor = OK_Color
                Else
                    .Rows(1).Cells(i + 2).Style.ForeColor = Mj_Color
                    .Rows(1).Cells(i + 2).Style.BackColor = NG_Color
                End If
                '支間部補剛材
                .Rows(0).Cells(i + 4).Value = Format(Ykk.skn(n).m_dMg_hk(m, 0, 1), "##0.000")
                .Rows(1).Cells(i + 4).Value = Format(Ykk.skn(n).Yk(p).m_dSGghk(m, 1, i), "##0.000")
                .Rows(2).Cells(i + 4).Value = Format(FILE_IO_RT.khn.m_dFcd_sy, "##0.000")
                If Ykk.skn(n).Yk(p).Chk_Genk_Rslt(1, m, i, 2) = 0 Then
                    .Rows(1).Cells(i + 4).Style.ForeColor = Mj_Color
                    .Rows(1).Cells(i + 4).Style.BackColor = OK_Color
                Else
                    .Rows(1).Cells(i + 4).Style.ForeColor = Mj_Color
                    .Rows(1).Cells(i + 4).Style.BackColor = NG_Color
                End If
            End With
            ' The loop runs exactly twice, for i = 0 and i = 1.
            i += 1
        Loop Until i > 1

    End Sub

    ''' <summary>
    ''' Fills np(0) support items as left/right pairs, then np(1) span items, so a combo position
    ''' below np(0) is always a support item. Example: i = 0, 1, 2 give "支点部1 左", "支点部1 右" and "支点部2
    ''' 左". With no items at all, setting SelectedIndex to 0 throws.
    ''' </summary>
    Private Sub Set_Cmb_Uk(Cmb As System.Windows.Forms.ComboBox) '底鋼Cmb再設定
        Dim i, j, k As Integer
        Dim aryLRC(1) As String
        aryLRC(0) = "左"
        aryLRC(1) = "右"

        Cmb.Items.Clear()
        For i = 0 To FILE_IO_Uke.Uke.np(0) - 1
            j = Int(i / 2)
            k = i Mod 2
            Cmb.Items.Add("支点部" & (j + 1) & " " & aryLRC(k))
        Next i
        For i = 0 To FILE_IO_Uke.Uke.np(1) - 1
            Cmb.Items.Add("支間部" & (i + 1))
        Next i
        Cmb.SelectedIndex = 0

    End Sub

    Private Sub Set_Cmb_Rn(Cmb As System.Windows.Forms.ComboBox) '腹鋼Cmb再設定
        Dim i, j, k, Cnt As Integer
        Dim aryLRC(1) As String
        aryLRC(0) = "左"
        aryLRC(1) = "右"
        Cnt = 0
        Cmb.Items.Clear()

        For i = 0 To FILE_IO_Syk.Syk.np(0) - 1
            ' Int floors the Double quotient, so (i+3)/6 and ((i+3) Mod 6)/3 give whole numbers.
            ' The first is 0 for i = 0–2 and 1 for i = 3–8; the second is 0 for remainders 0–2 and
            ' 1 for remainders 3–5.
            j = Int((i + 3) / 6)    '補剛材間隔数
            k = Int(((i + 3) Mod 6) / 3)   'Lr
            ' Only i with i Mod 6 equal to 0 or 5 is listed. Example: i = 0 gives "連結部1 右", i = 5
            ' gives "連結部2 左" and i = 6 gives "連結部2 右". Rn_Cmb_nm(position) keeps the i, so with 12
            ' entries the array ends as 0, 5, 6, 11.
            If (i Mod 6 = 0) Or (i Mod 6 = 5) Then
                ReDim Preserve Rn_Cmb_nm(Cnt)
                Rn_Cmb_nm(Cnt) = i
                Cnt += 1
                Cmb.Items.Add("連結部" & (j + 1) & " " & aryLRC(k))
            End If
        Next i

        Cmb.SelectedIndex = 0

    End Sub

    Private Sub Set_Cmb_Sk(Cmb As System.Windows.Forms.ComboBox) '腹鋼Cmb再設定
        Dim i, j, k, k2 As Integer
        Dim aryLRC(1) As String
        Dim aryABC(2) As String
        aryABC(0) = "A"
        aryABC(1) = "B"
        aryABC(2) = "C"
        aryLRC(0) = "左"
        aryLRC(1) = "右"

        Cmb.Items.Clear()

        For i = 0 To FILE_IO_Syk.Syk.np(0) - 1
            j = Int((i + 3) / 6)    '補剛材間隔数
            k = Int(((i + 3) Mod 6) / 3)   'Lr
            ' The remainder picks a letter that mirrors around the joint. For example, i = 0, 1, 2
            ' give "連結部1 右 - A/B/C" and i = 3, 4, 5 give "連結部2 左 - C/B/A". Combo position equals i
            ' for these items, followed by np(1) span items.
            Select Case ((i + 3) Mod 6)
                Case 0
                    k2 = 2
                Case 1
                    k2 = 1
                Case 2
                    k2 = 0
                Case 3
                    k2 = 0
                Case 4
                    k2 = 1
                Case 5
                    k2 = 2
            End Select
            Cmb.Items.Add("連結部" & (j + 1) & " " & aryLRC(k) & " - " & aryABC(k2))
        Next i

        For i = 0 To FILE_IO_Syk.Syk.np(1) - 1
            Cmb.Items.Add("支間部" & (i + 1))
        Next i
        Cmb.SelectedIndex = 0

    End Sub

    Private Sub Set_Cmb_Sr(Cmb As System.Windows.Forms.ComboBox) '腹鋼Cmb再設定
        Dim i, j, k, k2 As Integer
        Dim aryLRC(1) As String
        Dim aryABC(2) As String
        aryABC(0) = "A"
        aryABC(1) = "B"
        aryABC(2) = "C"
        aryLRC(0) = "左"
        aryLRC(1) = "右"

        Cmb.Items.Clear()

        ' Uses the same labels and letter table as Set_Cmb_Sk, but adds no span items, so every
        ' position equals its i.
        For i = 0 To FILE_IO_Syk.Syk.np(0) - 1
            j = Int((i + 3) / 6)    '補剛材間隔数
            k = Int(((i + 3) Mod 6) / 3)   'Lr
            Select Case ((i + 3) Mod 6)
                Case 0
                    k2 = 2
                Case 1
                    k2 = 1
                Case 2
                    k2 = 0
                Case 3
                    k2 = 0
                Case 4
                    k2 = 1
                Case 5
                    k2 = 2
            End Select
            Cmb.Items.Add("連結部" & (j + 1) & " " & aryLRC(k) & " - " & aryABC(k2))
        Next i

        Cmb.SelectedIndex = 0

    End Sub

    Private Sub Set_Cmb_Yk(Cmb As System.Windows.Forms.ComboBox) '腹鋼Cmb再設定
        Dim i As Integer

        Cmb.Items.Clear()
        '支間部Cmb設定
        For i = 0 To Ykk.np - 1
            Cmb.Items.Add("支間部" & (i + 1))
        Next i
        Cmb.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Index 0 and 1 each give three check-mode choices, and any other Index leaves the combo
    ''' empty. No selection is set here; the chosen position is stored by
    ''' Cmb_gm000_SelectedIndexChanged.
    ''' </summary>
    Private Sub Set_Cmb_Edt(Cmb As System.Windows.Forms.ComboBox, Index As Integer) 'Cmb_EDHange
        Cmb.Items.Clear()
        Select Case Index
            Case 0
                Cmb.Items.Add("梁全体で照査")
                Cmb.Items.Add("支点部・支間部で照査")
                Cmb.Items.Add("各支点部・支間部で照査")
            Case 1
                Cmb.Items.Add("梁全体で照査")
                Cmb.Items.Add("各受梁で照査")
                Cmb.Items.Add("各連結部で照査")
        End Select
    End Sub

    Private Sub Set_Cmb_TK(Cmb As System.Windows.Forms.ComboBox, sw As Integer) 'Cmb_TK
        Dim i As Integer
        Cmb.Items.Clear()

        ' One item per FILE_IO_RT.TKK entry, in array order. When sw is non-zero, "なし" is added
        ' last. Cmb_EdUH_Leave stores it as 0, and Set_Cmb__EdHTK falls back to the last item when
        ' nothing matches.
        For i = 0 To FILE_IO_RT.TKK.Length - 1
            Cmb.Items.Add(StrTool.ValToStr(FILE_IO_RT.TKK(i), "##0", 4))
        Next i
        If sw <> 0 Then Cmb.Items.Add("なし")
    End Sub

    Private Sub Cmb_gm000_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles Cmb_gm000.SelectedIndexChanged, Cmb_gm001.SelectedIndexChanged
        Dim Cmb As System.Windows.Forms.ComboBox
        Dim Index As Integer
        Cmb = DirectCast(sender, ComboBox)
        ' The ninth character of the name selects the slot: "Cmb_gm000" gives 0 and "Cmb_gm001"
        ' gives 1. The stored position is later passed as the first argument of the recalculation
        ' calls in the Leave handlers.
        Index = CInt(Val(Mid(Cmb.Name, 9, 1)))
        khn.sw_EDT_HR(Index) = Cmb.SelectedIndex
    End Sub

    Private Sub Set_Cmb_And_Txt_EdH(sender As Object, Index As Integer)

        Dim i As Integer
        Dim Grid As AEC_GRID
        Dim n As Integer
        Dim Cmb As AEC_ComboBox
        Dim Txt As System.Windows.Forms.TextBox
        Dim X, Y, Wdth As Single
        Dim str_hyoji As String
        Grid = DirectCast(sender, AEC_GRID)
        ' The 13th character of the name gives the side: "GridofTK_Uk00" gives 0 and
        ' "GridofTK_Uk01" gives 1. Index 3 and any unlisted value show an error and stop.
        n = CInt(Val(Mid(Grid.Name, 13, 1)))

        Select Case Index
            Case 0
                Cmb = Cmb_EdtUk(n, 0)
                Txt = Txt_EdtUk(n)
            Case 1
                Cmb = Cmb_EdtRn(n, 0)
                Txt = Txt_EdtRn(n)
            Case 2
                Cmb = Cmb_EdtSk(n, 0)
                Txt = Txt_EdtSk(n)
            Case 4
                Cmb = Cmb_EdtSr(n, 0)
                Txt = Txt_EdtSr(n)
            Case Else
                AS_MSG_BOX.AS_MSG("Indexが正しく設定されておりません", MsgBoxStyle.OkOnly, "エラー")
                Exit Sub
        End Select
        ' HGyo and HRet are stored before any early exit, so even a cell that opens no editor
        ' replaces the values the Leave handlers will read.
        HGyo = Grid.CurrentCell.RowIndex
        HRet = Grid.CurrentCell.ColumnIndex
        str_hyoji = Grid.CurrentCell.Value

        ' A cell showing "──" is not editable, so no editor opens.
        If str_hyoji = "──" Then Exit Sub
        ' The editor position is the grid origin below the column header, plus the widths of
        ' earlier columns and the heights of earlier rows. With 20-pixel rows, row 3 sits 60
        ' pixels below the header.
        X = Grid.Left
        Y = Grid.Top + Grid.ColumnHeadersHeight
        For i = 0 To HRet - 1
            X += Grid.Columns(i).Width
        Next i

        For i = 0 To HGyo - 1
            Y += Grid.Rows(i).Height
        Next i

        ' Rows 1, 3 and 5 are edited by combo and rows 0, 2, 4 and 6 by text box; other rows open
        ' nothing. The combo opens only if an item has the same Val as the cell, for example "13"
        ' matching item "13". Otherwise it stays hidden.
        Select Case HGyo
            Case 1, 3, 5    ' 前・中・後
                For i = 0 To Cmb.Items.Count - 1
                    If Val(str_hyoji) = Val(Cmb.Items(i)) Then
                        Exit For
                    End If
                Next i
                If i >= Cmb.Items.Count Then Exit Sub
                Cmb.Text = Cmb.Items(i)
                Cmb.Left = X
                Cmb.Top = Y
                Cmb.Width = Grid.Columns(HRet).Width
                Cmb.Visible = True
                Cmb.BringToFront()
                Cmb.Focus()
            Case 0, 2, 4, 6 '距離・鋼材仕様
                Txt.Left = X
                Txt.Top = Y
                Txt.Width = Grid.Columns(HRet).Width
                Txt.Text = str_hyoji
                Txt.Visible = True
                Txt.BringToFront()
                Txt.Focus()
        End Select


    End Sub

    ''' <summary>
    ''' Works like Set_Cmb_And_Txt_EdH but uses the second editor of each pair and places it at the
    ''' grid's top-left corner rather than over the cell. The side comes from the 14th character, so
    ''' "GridofHTK_Uk01" gives 1.
    ''' </summary>
    Private Sub Set_Cmb__EdHTK(sender As Object, Index As Integer)
        Dim i, j, k As Integer
        Dim Grid As AEC_GRID
        Dim n As Integer
        Dim Cmb As AEC_ComboBox
        Dim str_hyoji As String
        Dim X, Y As Single
        Grid = DirectCast(sender, AEC_GRID)
        n = CInt(Val(Mid(Grid.Name, 14, 1)))

        Select Case Index
            Case 0
                Cmb = Cmb_EdtUk(n, 1)
            Case 1
                Cmb = Cmb_EdtRn(n, 1)
            Case 2
                Cmb = Cmb_EdtSk(n, 1)
            Case 4
                Cmb = Cmb_EdtSr(n, 1)
            Case Else
                AS_MSG_BOX.AS_MSG("Indexが正しく設定されておりません", MsgBoxStyle.OkOnly, "エラー")
                Exit Sub
        End Select

        HGyo = Grid.CurrentCell.RowIndex
        HRet = Grid.CurrentCell.ColumnIndex
        str_hyoji = Grid.CurrentCell.Value
        X = Grid.Left
        Y = Grid.Top
        ' The selected position from Cmb_HR_gm gives the jbp index; for Index 1 it first passes
        ' through Rn_Cmb_nm. For Index 1, 2 and 4, a zero Pich or Cple shows an error and opens
        ' nothing; Index 0 skips the check.
        Select Case Index
            Case 0
                k = Cmb_HR_gm(Index, n).SelectedIndex
            Case 1
                k = Rn_Cmb_nm(Cmb_HR_gm(Index, n).SelectedIndex)
                If (FILE_IO_Syk.Syk.jbp(k).Sk.HTK.Pich = 0.0# Or FILE_IO_Syk.Syk.jbp(k).Sk.HTK.Cple = 0) Then
                    AS_MSG_BOX.AS_MSG("せん断補強筋の配筋間隔・組数が設定されておりません", MsgBoxStyle.OkOnly, "エラー")
                    Exit Sub
                End If
            Case 2, 4
                k = Cmb_HR_gm(Index, n).SelectedIndex
                If (FILE_IO_Syk.Syk.jbp(k).Sk.HTK.Pich = 0.0# Or FILE_IO_Syk.Syk.jbp(k).Sk.HTK.Cple = 0) Then
                    AS_MSG_BOX.AS_MSG("せん断補強筋の配筋間隔・組数が設定されておりません", MsgBoxStyle.OkOnly, "エラー")
                    Exit Sub
                End If
        End Select

        ' When no item matches the cell, the last item is used, which is "なし" when Set_Cmb_TK
        ' added it. An empty list leaves i at -1, and Items(-1) then throws.
        For i = 0 To Cmb.Items.Count - 1
            If Val(str_hyoji) = Val(Cmb.Items(i)) Then
                Exit For
            End If
        Next i
        If i >= Cmb.Items.Count Then
            i = Cmb.Items.Count - 1
        End If

        Cmb.Text = Cmb.Items(i)
        Cmb.Left = X
        Cmb.Top = Y
        Cmb.Width = Grid.Columns(HRet).Width
        Cmb.Visible = True
        Cmb.BringToFront()
        Cmb.Focus()
    End Sub

    ''' <summary>
    ''' The four grid families map to editor Index 0 (Uk), 1 (Rn), 4 (Sr) and 2 (Sk); Index 3 is not
    ''' used by any of these handlers.
    ''' </summary>
    Private Sub GridofTK_Uk_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofTK_Uk00.CellDoubleClick, GridofTK_Uk01.CellDoubleClick
        Set_Cmb_And_Txt_EdH(sender, 0)
    End Sub

    Private Sub GridofTK_Rn_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofTK_Rn00.CellDoubleClick, GridofTK_Rn01.CellDoubleClick
        Set_Cmb_And_Txt_EdH(sender, 1)
    End Sub

    Private Sub GridofTK_Sr_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofTK_Sr00.CellDoubleClick, GridofTK_Sr01.CellDoubleClick
        Set_Cmb_And_Txt_EdH(sender, 4)
    End Sub

    Private Sub GridofTK_Sk_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofTK_Sk00.CellDoubleClick, GridofTK_Sk01.CellDoubleClick
        Set_Cmb_And_Txt_EdH(sender, 2)
    End Sub

    ''' <summary>
    ''' Only the digits 0–9 and space open the editor. The key itself is not passed on, so the
    ''' editor opens showing the cell's current value.
    ''' </summary>
    Private Sub GridofTK_Uk_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles GridofTK_Uk00.KeyPress, GridofTK_Uk01.KeyPress
        If Not (e.KeyChar < "0"c Or e.KeyChar > "9"c) Or e.KeyChar = " "c Then
            Set_Cmb_And_Txt_EdH(sender, 0)
        End If
    End Sub

    Private Sub GridofTK_Rn_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles GridofTK_Rn00.KeyPress, GridofTK_Rn01.KeyPress
        If Not (e.KeyChar < "0"c Or e.KeyChar > "9"c) Or e.KeyChar = " "c Then
            Set_Cmb_And_Txt_EdH(sender, 1)
        End If
    End Sub

    Private Sub GridofTK_Sr_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles GridofTK_Sr00.KeyPress, GridofTK_Sr01.KeyPress
        If Not (e.KeyChar < "0"c Or e.KeyChar > "9"c) Or e.KeyChar = " "c Then
            Set_Cmb_And_Txt_EdH(sender, 4)
        End If
    End Sub

    Private Sub GridofTK_Sk_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles GridofTK_Sk00.KeyPress, GridofTK_Sk01.KeyPress
        If Not (e.KeyChar < "0"c Or e.KeyChar > "9"c) Or e.KeyChar = " "c Then
            Set_Cmb_And_Txt_EdH(sender, 2)
        End If
    End Sub

    ''' <summary>
    ''' The tenth character of the name gives the side, so "Cmb_EdU001" gives 1. Enter hides the
    ''' combo and returns focus to that side's grid. The value is written in Cmb_EdU_Leave.
    ''' </summary>
    Private Sub Cmb_EdU_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Cmb_EdU000.KeyPress, Cmb_EdU001.KeyPress
        Dim Cmb As AEC_ComboBox
        Dim n As Integer

        Cmb = DirectCast(sender, AEC_ComboBox)
        n = CInt(Val(Mid(Cmb.Name, 10, 1)))

        If e.KeyChar = Chr(13) Then
            Cmb.Visible = False
            GridofTK_Uk(n).Focus()
        End If

    End Sub

    Private Sub Cmb_EdUH_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Cmb_EdU010.KeyPress, Cmb_EdU011.KeyPress
        Dim Cmb As AEC_ComboBox
        Dim n As Integer
        Cmb = DirectCast(sender, AEC_ComboBox)
        n = CInt(Val(Mid(Cmb.Name, 10, 1)))
        If e.KeyChar = Chr(13) Then
            Cmb.Visible = False

            GridofHTK_Uk(n).Focus()
        End If

    End Sub

    ''' <summary>
    ''' Writes on every Leave, even when the text is unchanged; non-numeric text becomes 0 through
    ''' Val. Example: editing row 3, column 1 of side 0 gives j = 1 and i = (3−1)/2 = 1, so
    ''' DKEI(1,1) is written. Column 1 is then copied to the other side, keeping both sides equal
    ''' there.
    ''' </summary>
    Private Sub Cmb_EdU_Leave(sender As Object, e As System.EventArgs) Handles Cmb_EdU000.Leave, Cmb_EdU001.Leave

        Dim i, j, QQ, k As Integer

        Dim Cmb As AEC_ComboBox
        Dim n As Integer

        Cmb = DirectCast(sender, AEC_ComboBox)
        n = CInt(Val(Mid(Cmb.Name, 10, 1)))
        '-------------------------------------
        j = HRet
        i = CInt((HGyo - 1) / 2)
        Cmb.Visible = False
        QQ = Cmb_HR_gm(0, n).SelectedIndex
        FILE_IO_Uke.Uke.jbp(QQ).Uk(n).DKEI(j, i) = CDbl(Val(Cmb.Text))
        FILE_IO_Uke.Uke.jbp(QQ).Uk(n).DKED(j, i) = FILE_IO_RT.Set_KTK(FILE_IO_Uke.Uke.jbp(QQ).Uk(n).DKEI(j, i))
        If j = 1 Then
            For k = 0 To 1
                If k <> n Then
                    FILE_IO_Uke.Uke.jbp(QQ).Uk(k).DKEI(j, i) = CDbl(Val(Cmb.Text))
                    FILE_IO_Uke.Uke.jbp(QQ).Uk(k).DKED(j, i) = FILE_IO_RT.Set_KTK(FILE_IO_Uke.Uke.jbp(QQ).Uk(k).DKEI(j, i))
                End If
            Next
        End If
        ' The recalculation runs before the redraw so the grids show the new results. The loop
        ' reuses i and j and redraws both sides, each with its own combo selection, including the
        ' nine result grids per side. frmRTList is refreshed only when Dlg_RT_Flg is non-zero.
        Call FILE_IO_Uke.Uke.Set_Cal_Shgn_TKK(khn.sw_EDT_HR(0), QQ, HGyo, HRet, 2, 0)
        Call Cal_Uke.Cal_Genk_Uke_Uk_TKEdt(khn.sw_EDT_HR(0), QQ)
        For i = 0 To 1
            QQ = Cmb_HR_gm(0, i).SelectedIndex
            Call Set_Grid_TK_Uk_Data(GridofTK_Uk(i), QQ, i)
            Call Set_Grid_HTK_Uk_Data(GridofHTK_Uk(i), QQ, i)

            For j = 0 To 8
                Call Set_Grid_Gk_Uk_Data(GridofGnk_Uk(i, j), j, QQ, i)
            Next j
        Next

        If FILE_EO_CK.Dlg_RT_Flg <> 0 Then
            Call frmRTList.Set_Grid_Rslt_Gk_Data(0)
            Call frmRTList.Grid_RTAllList_Data()
        End If


    End Sub

    Private Sub Cmb_EdUH_Leave(sender As Object, e As System.EventArgs) Handles Cmb_EdU010.Leave, Cmb_EdU011.Leave
        Dim i, j, QQ As Integer

        Dim Cmb As AEC_ComboBox
        Dim n As Integer

        Cmb = DirectCast(sender, AEC_ComboBox)
        n = CInt(Val(Mid(Cmb.Name, 10, 1)))
        '-------------------------------------
        j = HRet
        i = CInt((HGyo - 1) / 2)
        Cmb.Visible = False
        QQ = Cmb_HR_gm(0, n).SelectedIndex
        ' "なし" is stored as 0. Only HTK.Kei changes, and Set_Cal_Shgn_HTK replaces the table
        ' update before the same recalculation and redraw used by Cmb_EdU_Leave.
        If Cmb.Text = "なし" Then
            FILE_IO_Uke.Uke.jbp(QQ).Uk(n).HTK.Kei = 0
        Else
            FILE_IO_Uke.Uke.jbp(QQ).Uk(n).HTK.Kei = CDbl(Val(Cmb.Text))
        End If

        Call FILE_IO_Uke.Uke.Set_Cal_Shgn_HTK(khn.sw_EDT_HR(0), QQ)
        Call Cal_Uke.Cal_Genk_Uke_Uk_TKEdt(khn.sw_EDT_HR(0), QQ)

        For i = 0 To 1
            QQ = Cmb_HR_gm(0, i).SelectedIndex
            Call Set_Grid_TK_Uk_Data(GridofTK_Uk(i), QQ, i)
            Call Set_Grid_HTK_Uk_Data(GridofHTK_Uk(i), QQ, i)

            For j = 0 To 8
                Call Set_Grid_Gk_Uk_Data(GridofGnk_Uk(i, j), j, QQ, i)
            Next j
        Next

        If FILE_EO_CK.Dlg_RT_Flg <> 0 Then
            Call frmRTList.Set_Grid_Rslt_Gk_Data(0)
            Call frmRTList.Grid_RTAllList_Data()
        End If
    End Sub

    ''' <summary>
    ''' Enter hides the combo and sends focus to GridofTK_Rn on the side given by the tenth
    ''' character of the name.
    ''' </summary>
    Private Sub Cmb_EdR_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Cmb_EdR000.KeyPress, Cmb_EdR001.KeyPress
        Dim Cmb As AEC_ComboBox
        Dim n As Integer

        Cmb = DirectCast(sender, AEC_ComboBox)
        n = CInt(Val(Mid(Cmb.Name, 10, 1)))

        If e.KeyChar = Chr(13) Then
            Cmb.Visible = False
            GridofTK_Rn(n).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter hides the combo and sends focus to GridofHTK_Rn on the side given by the tenth
    ''' character, so "Cmb_EdR011" gives 1.
    ''' </summary>
    Private Sub Cmb_EdRH_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Cmb_EdR010.KeyPress, Cmb_EdR011.KeyPress
        Dim Cmb As AEC_ComboBox
        Dim n As Integer
        Cmb = DirectCast(sender, AEC_ComboBox)
        n = CInt(Val(Mid(Cmb.Name, 10, 1)))
        If e.KeyChar = Chr(13) Then
            Cmb.Visible = False
            GridofHTK_Rn(n).Focus()
        End If
    End Sub

End Class

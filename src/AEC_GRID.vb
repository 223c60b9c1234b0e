'----------------------------------------------------------------------------------------------
' 入力用グリッド（AEC_GRID）とコンボボックス（AEC_ComboBox）
'   グリッドの添字 Grid(列, 行) は DataGridView のとおりセルを返す。
'----------------------------------------------------------------------------------------------
Public Class AEC_GRID
    Inherits DataGridView

    '--- 設計プロパティ
    Public AEC_Cell_Col_Flg As Boolean = True               '入力不可セルを入力不可色で表示する
    Public AEC_Cell_EditFlg As Boolean = True               'F2キーでセルを編集状態にする
    ''' <summary>
    ''' Both limits default to 0, so OnCellEndEdit skips the range check until the maximum is set
    ''' above the minimum. A value equal to either limit is accepted.
    ''' </summary>
    Public AEC_Cell_MAX_Value As Double                     '数値の上限（上限 > 下限 のとき有効）
    Public AEC_Cell_MIN_Value As Double                     '数値の下限
    Public AEC_CellBackColorNotEdit As Color = Color.LightGray  '入力不可セルの背景色
    Public AEC_CellForeColorNotEdit As Color = Color.Black      '入力不可セルの文字色
    Public AEC_CellColorCheckOn As Color = Color.LightGreen     'チェックされたセルの背景色
    Public AEC_CellPst_ReadOnlyFlg As Boolean               '入力不可セルへの貼り付け可否
    Public AEC_EnterFlg As Boolean                          'Enterキーで右のセルへ移動する
    Public AEC_GridName As String = ""                      'グリッド名称
    Public AEC_Gyo_CFlg As Boolean                          '行フラグ
    Public AEC_Gyo_Nmax As Integer                          '行の最大数
    Public AEC_HelpMsgCtl As Object                         'ヘルプメッセージを表示するコントロール
    Public AEC_HelpMsgFlag As Boolean                       'ヘルプメッセージを表示する
    Public Aec_Img_Click_Flg As Boolean = True              'クリックでイメージセルを切り替える
    ''' <summary>
    ''' Any nonzero value makes an unchecked image cell that cannot be selected show Img_Val_False
    ''' instead of Img_Enb_False.
    ''' </summary>
    Public AEC_Img_Enb_Change As Byte                       '0:入力不可のイメージセルは Img_Enb_False を表示
    Public AEC_KeyCmdDelFlg As Boolean                      'Deleteキーで選択セルを消去する
    Public AEC_LeaveEv_Flg As Short                         'Leave イベントフラグ
    Public AEC_LineMenuFlag As Boolean                      '右クリックで行挿入・行削除メニューを出す
    Public AEC_ReadOnly_Flg As Boolean                      'グリッド全体を入力不可にする
    ''' <summary>
    ''' Line_Shift keeps this in step when it inserts or deletes rows. While it is 0, Set_LineNo
    ''' numbers every row.
    ''' </summary>
    Public AEC_RowCount As Integer                          '現行行数（データのある行数）
    Public AEC_SelectCellColor_Flg As Boolean               'チェックされたセルを CellColorCheckOn で塗る
    Public AEC_Txt_Enb_Change As Byte                       '0:入力不可のテキストセルを入力不可色にする

    '--- 表示中の要素位置、入力エラー
    Public Dsp_Grid_IdxC As Integer
    ''' <summary>
    ''' Together with Dsp_Grid_IdxC, this picks which error-list entries HighlightGridErrorBackColor
    ''' paints.
    ''' </summary>
    Public Dsp_Grid_IdxR As Integer
    ''' <summary>
    ''' OnCellBeginEdit and Set_GridofCellEditData clear it. OnCellEndEdit sets it when it puts the
    ''' old value back.
    ''' </summary>
    Public Err_Flg As Boolean                               '入力値を受け付けなかった

    '--- イメージ列（列番号ごと）
    Public ReadOnly Img_Val_False As New Dictionary(Of Integer, Image)
    ''' <summary>
    ''' All three image maps are keyed by column index. A column with no entry for a state shows no
    ''' image in that state.
    ''' </summary>
    Public ReadOnly Img_Val_True As New Dictionary(Of Integer, Image)
    Public ReadOnly Img_Enb_False As New Dictionary(Of Integer, Image)

    '--- ヘルプメッセージ (列, 行)。行 0 は列全体に使う
    Public ReadOnly AEC_HelpMsgTxt As New HelpMsgTable

    Private m_LineNoFlag As Boolean
    ''' <summary>
    ''' OnCellBeginEdit captures it so that OnCellEndEdit can put back a rejected entry.
    ''' </summary>
    Private m_OldValue As Object
    Private m_LineRow As Integer
    Private m_LineMenu As ContextMenuStrip
    ''' <summary>
    ''' Each entry is (column, referenced column, blocking text), and Img_Enb reads it.
    ''' </summary>
    Private ReadOnly m_TVal As New List(Of Tuple(Of Integer, Integer, String))
    ''' <summary>
    ''' Entries are (IdxC, IdxR, column name, row). They accumulate until AllClear_Error_List.
    ''' </summary>
    Private ReadOnly m_ErrList As New List(Of Tuple(Of Integer, Integer, String, Integer))
    ''' <summary>
    ''' Maps each painted cell to the back colour it had before its first highlight, so that
    ''' Clear_ErrorColor can restore it.
    ''' </summary>
    Private ReadOnly m_ErrCells As New Dictionary(Of DataGridViewCell, Color)

    Public Class HelpMsgTable
        Private ReadOnly m As New Dictionary(Of Point, String)
        Default Public Property Item(ByVal c As Integer, ByVal r As Integer) As String
            Get
                Dim s As String = Nothing
                ' The (c, r) entry is tried first, then (c, 0), and "" is returned when neither
                ' exists. Data row 0 therefore shares its key with the column-wide entry.
                If Not m.TryGetValue(New Point(c, r), s) Then m.TryGetValue(New Point(c, 0), s)
                Return If(s, "")
            End Get
            Set(ByVal value As String)
                ' Setting the same key again overwrites the earlier text.
                m(New Point(c, r)) = value
            End Set
        End Property
    End Class

    Public Sub set_AEC_HelpMsgTxt(ByVal c As Integer, ByVal r As Integer, ByVal s As String)
        AEC_HelpMsgTxt(c, r) = s
    End Sub

    '行ヘッダに行番号を表示する
    Public Property AEC_LineNoFlag As Boolean
        Get
            Return m_LineNoFlag
        End Get
        Set(ByVal value As Boolean)
            m_LineNoFlag = value
            ' Numbers are written as soon as the flag is turned on. Turning it off leaves the
            ' header text that is already there.
            If value Then Set_LineNo()
        End Set
    End Property


    '----------------------------------------------------------------------------------------------
    ' 列の設定
    '----------------------------------------------------------------------------------------------
    ' n 列のテキスト列にする
    Public Sub Set_GridofRowCount_TxtAll(ByVal n As Integer)
        ' Every existing column is removed first, together with its settings and cell values.
        Columns.Clear()
        For i As Integer = 0 To n - 1
            ' NotSortable means a header click never reorders the rows.
            Columns.Add(New DataGridViewTextBoxColumn With {.SortMode = DataGridViewColumnSortMode.NotSortable})
        Next
    End Sub

    ' n 列のイメージ（チェック）列にする。セルの値は True / False
    Public Sub Set_GridofRowCount_ImgAll(ByVal n As Integer, ByVal img As Image)
        Columns.Clear()
        For i As Integer = 0 To n - 1
            Columns.Add(New DataGridViewImageColumn)
            ' Each new image column gets the same False image, keyed by its index i.
            Img_Val_False(i) = img
        Next
    End Sub

    Public Sub Set_GridofCol_Image(ByVal col As Integer, ByVal img As Image)
        ' The new column's cells start empty, so Set_ImgFalse fills every existing row with False.
        Set_Col(col, New DataGridViewImageColumn)
        Set_ImgFalse(col, 0, RowCount)
        Img_Val_False(col) = img
    End Sub

    Public Sub Set_GridofCol_Button(ByVal col As Integer)
        Set_Col(col, New DataGridViewButtonColumn)
    End Sub

    ' 項目を "|" で区切って与える。sw は表示形式 (DataGridViewComboBoxDisplayStyle)
    Public Sub Set_GridofCol_ComboBox(ByVal col As Integer, ByVal items As String, ByVal sw As Integer)
        ' sw is cast straight to the enum: 0 is ComboBox, 1 is DropDownButton and 2 is Nothing.
        Dim c As New DataGridViewComboBoxColumn With {.DisplayStyle = CType(sw, DataGridViewComboBoxDisplayStyle)}
        ' "A|B|C" gives three items, and an empty string gives one empty item.
        c.Items.AddRange(items.Split("|"c))
        Set_Col(col, c)
    End Sub

    ' 行ごとに選べる項目を Set_GridofCell_DisabledComboBox で絞るコンボボックス列
    Public Sub Set_GridofCol_DisabledComboBox(ByVal col As Integer, ByVal items As String, ByVal sw As Integer)
        Set_GridofCol_ComboBox(col, items, sw)
    End Sub

    Public Sub Set_GridofCell_DisabledComboBox(ByVal col As Integer, ByVal row As Integer, ByVal src As BindingSource, ByVal sw As Integer)
        ' The cast throws unless the cell is in a combo box column, so
        ' Set_GridofCol_DisabledComboBox must have run for col first.
        Dim c As DataGridViewComboBoxCell = CType(Me(col, row), DataGridViewComboBoxCell)
        ' A data source set on the cell replaces the column's item list for that cell only.
        c.DataSource = src
        c.DisplayStyle = CType(sw, DataGridViewComboBoxDisplayStyle)
    End Sub

    Private Sub Set_Col(ByVal col As Integer, ByVal c As DataGridViewColumn)
        c.SortMode = DataGridViewColumnSortMode.NotSortable
        ' Removing the column and inserting the new one at the same index keeps the column order,
        ' but the replaced cells' values are not carried over.
        Columns.RemoveAt(col)
        Columns.Insert(col, c)
    End Sub

    ' 列（またはセル）の数値書式。num = True で数値だけを受け付け、書式の整数部の桁数を超える値は受け付けない
    Public Sub Set_KetaMoji(ByVal col As Integer, ByVal fmt As String, ByVal num As Boolean)
        Columns(col).DefaultCellStyle.Format = fmt
        ' OnCellEndEdit reads the Tag as a Boolean numeric-only switch.
        Columns(col).DefaultCellStyle.Tag = num
    End Sub
    Public Sub Set_KetaMoji(ByVal col As Integer, ByVal row As Integer, ByVal fmt As String, ByVal num As Boolean)
        ' OnCellEndEdit uses this cell style only when its Format is not empty. Otherwise the
        ' column style and its Tag apply.
        Me(col, row).Style.Format = fmt
        Me(col, row).Style.Tag = num
    End Sub

    ' 列 col のセルは、同じ行の列 ref の値が s の間は選べない
    Public Sub Set_CellTVal(ByVal col As Integer, ByVal ref As Integer, ByVal s As String)
        ' Rules are only ever appended, so repeated calls add more blocking conditions.
        m_TVal.Add(Tuple.Create(col, ref, s))
    End Sub

    Public Sub Set_CellColorSelected(ByVal fore As Color, ByVal back As Color)
        DefaultCellStyle.SelectionForeColor = fore
        DefaultCellStyle.SelectionBackColor = back
    End Sub

    ' データ表示後の編集状態の初期化：入力不可セルを入力不可色にする
    Public Sub Set_GridofCellEditData()
        ' The flag is cleared even when the colouring below is skipped.
        Err_Flg = False
        If Not AEC_Cell_Col_Flg OrElse AEC_Txt_Enb_Change <> 0 Then Exit Sub
        For Each row As DataGridViewRow In Rows
            For Each c As DataGridViewCell In row.Cells
                If c.ReadOnly Then
                    c.Style.BackColor = AEC_CellBackColorNotEdit
                    c.Style.ForeColor = AEC_CellForeColorNotEdit
                ElseIf c.HasStyle AndAlso c.Style.BackColor = AEC_CellBackColorNotEdit Then
                    c.Style.BackColor = Color.Empty
                    c.Style.ForeColor = Color.Empty
                End If
            Next
        Next
    End Sub

    '----------------------------------------------------------------------------------------------
    ' 入力エラーの表示（Dictionary_Event_CGrid から）
    '----------------------------------------------------------------------------------------------
    ' 要素位置 (IdxC, IdxR) の、列 colName（DataPropertyName、Name または見出し）の行 row
    ' （-1 で列全体）をエラーとして記録する
    Public Sub Get_ErrorCell_Index(ByVal IdxC As Integer, ByVal IdxR As Integer, ByVal colName As String, ByVal row As Integer)
        ' Entries are appended without a duplicate check and are painted only when
        ' HighlightGridErrorBackColor runs.
        m_ErrList.Add(Tuple.Create(IdxC, IdxR, colName, row))
    End Sub

    ' 表示中の要素位置 (Dsp_Grid_IdxC, Dsp_Grid_IdxR) のエラーセルを黄色にする
    Public Sub HighlightGridErrorBackColor()
        ' Earlier highlights are undone first, so changing Dsp_Grid_IdxC or Dsp_Grid_IdxR shows
        ' only the errors for the new position.
        Clear_ErrorColor()
        For Each er In m_ErrList
            If er.Item1 <> Dsp_Grid_IdxC OrElse er.Item2 <> Dsp_Grid_IdxR Then Continue For
            For Each col As DataGridViewColumn In Columns
                ' A column matches when the name equals its DataPropertyName, Name or HeaderText,
                ' so one entry can paint several columns.
                If col.DataPropertyName <> er.Item3 AndAlso col.Name <> er.Item3 AndAlso col.HeaderText <> er.Item3 Then Continue For
                For r As Integer = 0 To RowCount - 1
                    ' For example, with Dsp_Grid_IdxC = 1 and Dsp_Grid_IdxR = 0, the entry (1, 0,
                    ' "Price", -1) paints every row of a column named "Price". A row value of 2
                    ' paints only row 2.
                    If er.Item4 <> -1 AndAlso er.Item4 <> r Then Continue For
                    Dim c As DataGridViewCell = Me(col.Index, r)
                    ' Only the first colour is saved, so a cell hit by two entries still goes back
                    ' to its colour from before the highlight, not to yellow.
                    If Not m_ErrCells.ContainsKey(c) Then m_ErrCells(c) = c.Style.BackColor
                    c.Style.BackColor = Color.Yellow
                Next
            Next
        Next
    End Sub

    Public Sub AllClear_Error_List()
        ' Restores the painted colours, then drops every recorded error.
        Clear_ErrorColor()
        m_ErrList.Clear()
    End Sub

    Private Sub Clear_ErrorColor()
        For Each kv In m_ErrCells
            kv.Key.Style.BackColor = kv.Value
        Next
        m_ErrCells.Clear()
    End Sub

    '----------------------------------------------------------------------------------------------
    ' 動作
    '----------------------------------------------------------------------------------------------
    Protected Overrides Sub OnCellEnter(ByVal e As DataGridViewCellEventArgs)
        ' AEC_HelpMsgCtl is typed as Object, so Text is set through late binding and the object
        ' needs a writable Text member.
        If AEC_HelpMsgFlag AndAlso AEC_HelpMsgCtl IsNot Nothing Then AEC_HelpMsgCtl.Text = AEC_HelpMsgTxt(e.ColumnIndex, e.RowIndex)
        MyBase.OnCellEnter(e)
    End Sub

    Protected Overrides Sub OnCellBeginEdit(ByVal e As DataGridViewCellCancelEventArgs)
        ' The old value is still recorded below even when the edit is cancelled.
        If AEC_ReadOnly_Flg Then e.Cancel = True
        Err_Flg = False
        m_OldValue = Me(e.ColumnIndex, e.RowIndex).Value
        MyBase.OnCellBeginEdit(e)
    End Sub

    ' 数値のみのセル（Set_KetaMoji の num = True）の数値でない値、上下限を超える値は受け付けず元の値に戻す（Err_Flg = True）
    Protected Overrides Sub OnCellEndEdit(ByVal e As DataGridViewCellEventArgs)
        Dim c As DataGridViewCell = Me(e.ColumnIndex, e.RowIndex)
        ' The cell's own style is used only when its Format is not empty. Otherwise the column
        ' default style, with its Tag, decides.
        Dim st As DataGridViewCellStyle = If(c.HasStyle AndAlso c.Style.Format <> "", c.Style, Columns(e.ColumnIndex).DefaultCellStyle)
        ' Only String values are examined. Any other value gives "" and skips both tests.
        Dim s As String = Trim(CStr(If(TypeOf c.Value Is String, c.Value, "")))
        Dim ng As Boolean = False
        If s <> "" AndAlso st.Format <> "" AndAlso TypeOf st.Tag Is Boolean AndAlso CBool(st.Tag) Then
            ng = Not IsNumeric(s)
            ' Accepted text is stored reformatted. For example, format "0.00" turns "3.5" into
            ' "3.50".
            If Not ng Then c.Value = Format(CDbl(s), st.Format)
        End If
        ' This range test covers any cell whose text is numeric, not only cells marked by
        ' Set_KetaMoji. For example, with limits 0 and 100, "150" is rejected.
        If s <> "" AndAlso IsNumeric(s) AndAlso AEC_Cell_MAX_Value > AEC_Cell_MIN_Value Then
            If CDbl(s) > AEC_Cell_MAX_Value OrElse CDbl(s) < AEC_Cell_MIN_Value Then ng = True
        End If
        If ng Then
            c.Value = m_OldValue
            Err_Flg = True
        End If
        MyBase.OnCellEndEdit(e)
    End Sub

    ' Mono は編集の終了（CellEndEdit）を CellLeave より先に起こす。CellLeave で入力値を受け付けなかった
    ' （Err_Flg が立った）ときは、.NET の順のとおり CellEndEdit を後から起こして元の値に戻させる
    Protected Overrides Sub OnCellLeave(ByVal e As DataGridViewCellEventArgs)
        ' The flag is sampled before the base call, so a change made by a CellLeave handler can be
        ' told apart from a value left over from earlier.
        Dim flg As Boolean = Err_Flg
        MyBase.OnCellLeave(e)
        ' This calls the base OnCellEndEdit directly, which raises CellEndEdit without repeating
        ' this class's value checks.
        If Not flg AndAlso Err_Flg AndAlso Not IsCurrentCellInEditMode Then MyBase.OnCellEndEdit(e)
    End Sub

    ' イメージ列：値 True / False を Img_Val_True / Img_Val_False で、選べないセルを Img_Enb_False で表示
    Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
        ' Header cells have index -1 and are left to the base class.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso TypeOf Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
            Dim img As Image = Nothing
            If IsOn(Me(e.ColumnIndex, e.RowIndex).Value) Then
                Img_Val_True.TryGetValue(e.ColumnIndex, img)
                If AEC_SelectCellColor_Flg Then e.CellStyle.BackColor = AEC_CellColorCheckOn
            ElseIf AEC_Img_Enb_Change = 0 AndAlso Not Img_Enb(e.ColumnIndex, e.RowIndex) AndAlso Img_Enb_False.ContainsKey(e.ColumnIndex) Then
                img = Img_Enb_False(e.ColumnIndex)
            Else
                Img_Val_False.TryGetValue(e.ColumnIndex, img)
            End If
            ' A missing map entry leaves img as Nothing, so the cell shows no image.
            e.Value = img
            e.FormattingApplied = True
        End If
        ' Mono は文字の高さより狭いセルの文字を描かないので、低い行では上下の余白を詰める
        If e.RowIndex >= 0 AndAlso Rows(e.RowIndex).Height < 22 Then e.CellStyle.Padding = New Padding(0, -2, 0, -2)
        MyBase.OnCellFormatting(e)
    End Sub

    Private Function IsOn(ByVal v As Object) As Boolean
        ' True and "True" count as on, and so does any text with a nonzero leading number. For
        ' example, "2" and "12abc" are on, while "0", "False" and "abc" are off.
        Return (TypeOf v Is Boolean OrElse TypeOf v Is String OrElse IsNumeric(v)) AndAlso (CStr(v) = "True" OrElse Val(CStr(v)) <> 0)
    End Function

    ' イメージセルを選べるか（入力不可でなく、Set_CellTVal の条件に当たらない）
    Private Function Img_Enb(ByVal col As Integer, ByVal row As Integer) As Boolean
        ' A read-only cell or a read-only grid is never selectable.
        If AEC_ReadOnly_Flg OrElse Me(col, row).ReadOnly Then Return False
        For Each t In m_TVal
            ' The referenced value is compared as text. For example, after Set_CellTVal(3, 1,
            ' "A"), a row whose column 1 holds "A" cannot check column 3.
            If t.Item1 = col AndAlso Convert.ToString(Me(t.Item2, row).Value) = t.Item3 Then Return False
        Next
        Return True
    End Function

    ' クリックでイメージセルを切り替える（チェックを外すのは選べないセルでも可）
    Protected Overrides Sub OnCellClick(ByVal e As DataGridViewCellEventArgs)
        If Aec_Img_Click_Flg AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso TypeOf Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
            Dim c As DataGridViewCell = Me(e.ColumnIndex, e.RowIndex)
            If IsOn(c.Value) Then
                ' Unchecking ignores the Set_CellTVal rules but still needs an editable cell.
                If Not AEC_ReadOnly_Flg AndAlso Not c.ReadOnly Then c.Value = False
            ElseIf Img_Enb(e.ColumnIndex, e.RowIndex) Then
                c.Value = True
            End If
            ' Repainting the row reruns OnCellFormatting, so the new image and check colour
            ' appear.
            InvalidateRow(e.RowIndex)
        End If
        MyBase.OnCellClick(e)
    End Sub

    ' 右クリックで行メニュー
    Protected Overrides Sub OnCellMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
        MyBase.OnCellMouseClick(e)
        ' If a ContextMenuStrip is already assigned, it takes precedence and this menu is not
        ' shown.
        If e.Button <> MouseButtons.Right OrElse Not AEC_LineMenuFlag OrElse e.RowIndex < 0 OrElse ContextMenuStrip IsNot Nothing Then Exit Sub
        ' The menu is built only once. Its handlers read m_LineRow when clicked, so they act on
        ' the row stored below at the latest right-click.
        If m_LineMenu Is Nothing Then
            m_LineMenu = New ContextMenuStrip
            m_LineMenu.Items.Add("行挿入", Nothing, Sub() Line_Shift(m_LineRow, 1))
            m_LineMenu.Items.Add("行削除", Nothing, Sub() Line_Shift(m_LineRow, -1))
        End If
        m_LineRow = e.RowIndex
        m_LineMenu.Show(Me, PointToClient(MousePosition))
    End Sub

    ' 行 r に空行を挿入（d = 1、最終行が押し出される）、または行 r を削除（d = -1）する。行数は変えない
    Private Sub Line_Shift(ByVal r As Integer, ByVal d As Integer)
        If Me.ReadOnly OrElse AEC_ReadOnly_Flg Then Exit Sub
        ' Insertion is refused once every row holds data, since shifting would push the last data
        ' row out.
        If d > 0 AndAlso AEC_RowCount >= RowCount Then Exit Sub
        ' A pending edit is committed first, so the value being typed moves with its row.
        EndEdit()
        Dim i, j As Integer
        If d > 0 Then
            ' For example, with RowCount 5 and r = 1, row 3 is copied to 4, 2 to 3 and 1 to 2,
            ' then row 1 is cleared. The old row 4 is lost.
            For i = RowCount - 1 To r + 1 Step -1
                For j = 0 To ColumnCount - 1
                    Me(j, i).Value = Me(j, i - 1).Value
                Next
            Next
            ' Min keeps the count within RowCount, and a count of 0 becomes 1.
            AEC_RowCount = Math.Min(AEC_RowCount + 1, RowCount)
        Else
            ' Rows below r move up by one. r is then set to the last row so that the clearing loop
            ' empties it.
            For i = r To RowCount - 2
                For j = 0 To ColumnCount - 1
                    Me(j, i).Value = Me(j, i + 1).Value
                Next
            Next
            ' The count drops only when the deleted row was inside the data rows.
            If r < AEC_RowCount Then AEC_RowCount -= 1
            r = RowCount - 1
        End If
        For j = 0 To ColumnCount - 1
            ' Image cells are cleared to False and all others to "", which keeps the values IsOn
            ' and Set_ImgFalse expect.
            Me(j, r).Value = If(TypeOf Columns(j) Is DataGridViewImageColumn, CObj(False), "")
        Next
        If m_LineNoFlag Then Set_LineNo()
    End Sub

    ' 行番号（現行行数が決まっていればその行まで）
    Private Sub Set_LineNo()
        For i As Integer = 0 To RowCount - 1
            ' For example, AEC_RowCount 3 with 5 rows gives "1", "2", "3", "", "".
            Rows(i).HeaderCell.Value = If(AEC_RowCount = 0 OrElse i < AEC_RowCount, CStr(i + 1), "")
        Next
    End Sub

    ' イメージセルの値は False から。カレントセルが無ければ先頭のセルにする
    Protected Overrides Sub OnRowsAdded(ByVal e As DataGridViewRowsAddedEventArgs)
        For Each col As DataGridViewColumn In Columns
            ' Every row is checked, not only the added ones. Boolean values that are already
            ' present are kept.
            If TypeOf col Is DataGridViewImageColumn Then Set_ImgFalse(col.Index, 0, RowCount)
        Next
        MyBase.OnRowsAdded(e)
        If m_LineNoFlag Then Set_LineNo()
        ' Otherwise the first visible cell becomes current, searching columns in index order and
        ' rows from the top.
        If CurrentCell IsNot Nothing Then Exit Sub
        For Each c As DataGridViewColumn In Columns
            For r As Integer = 0 To RowCount - 1
                If c.Visible AndAlso Rows(r).Visible Then
                    CurrentCell = Me(c.Index, r)
                    Exit Sub
                End If
            Next
        Next
    End Sub

    Private Sub Set_ImgFalse(ByVal col As Integer, ByVal r0 As Integer, ByVal n As Integer)
        For r As Integer = r0 To r0 + n - 1
            ' Any value that is not a Boolean, including Nothing or text, becomes False.
            If Not TypeOf Me(col, r).Value Is Boolean Then Me(col, r).Value = False
        Next
    End Sub

    ' 編集中のキー（Enter）
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If AEC_EnterFlg AndAlso keyData = Keys.Enter Then
            ' Committing first runs the checks in OnCellEndEdit before the move. Returning True
            ' keeps the base grid from also moving down.
            EndEdit()
            Return Move_Right()
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ' 非編集中のキー（Enter、F2、Delete）
    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        If AEC_EnterFlg AndAlso e.KeyData = Keys.Enter Then Return Move_Right()
        ' Swallowing F2 stops the key from putting the cell into edit mode.
        If Not AEC_Cell_EditFlg AndAlso e.KeyData = Keys.F2 Then Return True
        If AEC_KeyCmdDelFlg AndAlso e.KeyData = Keys.Delete AndAlso Not AEC_ReadOnly_Flg Then
            For Each c As DataGridViewCell In SelectedCells
                ' Image cells and read-only cells are skipped. Returning True below prevents the
                ' base Delete handling.
                If Not c.ReadOnly AndAlso Not TypeOf c Is DataGridViewImageCell Then c.Value = ""
            Next
            Return True
        End If
        Return MyBase.ProcessDataGridViewKey(e)
    End Function

    ' 右のセルへ（行末では次の行の先頭へ）
    Private Function Move_Right() As Boolean
        If CurrentCell Is Nothing Then Return True
        Dim c As Integer = CurrentCell.ColumnIndex
        Dim r As Integer = CurrentCell.RowIndex
        Do
            c += 1
            ' For example, with three visible columns, (2, 0) moves to (0, 1). Hidden columns and
            ' rows are passed over.
            If c >= ColumnCount Then c = 0 : r += 1
            ' Past the last row the current cell stays where it is, and True still reports the key
            ' as handled.
            If r >= RowCount Then Return True
        Loop Until Columns(c).Visible AndAlso Rows(r).Visible
        CurrentCell = Me(c, r)
        Return True
    End Function

    ' コンボボックスの一覧にない値などでエラーダイアログを出さない
    Protected Overrides Sub OnDataError(ByVal displayErrorDialogIfNoHandler As Boolean, ByVal e As DataGridViewDataErrorEventArgs)
        ' Passing False suppresses the default error dialog, while DataError is still raised to
        ' handlers.
        MyBase.OnDataError(False, e)
    End Sub
End Class

' 外部のコントロールライブラリ AEC_Control の代わり：その AEC_GRID は上の AEC_GRID
Namespace AEC_Control
    ''' <summary>
    ''' An empty subclass, so code that names AEC_Control.AEC_GRID gets all of the grid behaviour
    ''' above.
    ''' </summary>
    Public Class AEC_GRID
        Inherits TALLALOR.AEC_GRID
    End Class
End Namespace

'----------------------------------------------------------------------------------------------
' コンボボックス（DrawMode = OwnerDrawFixed で項目を自分で描く）
'----------------------------------------------------------------------------------------------
Public Class AEC_ComboBox
    Inherits ComboBox

    Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
        e.DrawBackground()
        ' When Index is -1 there is no item to draw, so only the background and focus rectangle
        ' are drawn.
        If e.Index >= 0 Then
            ' e.ForeColor follows the item's selected state, so a highlighted item is drawn in the
            ' selection text colour.
            TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
        End If
        e.DrawFocusRectangle()
        MyBase.OnDrawItem(e)
    End Sub
End Class

''' <summary>
''' Holds AEC_GRID grids under property names so grid error highlighting can be requested by name.
''' Names that are not in the map are silently ignored. RegisterInputHandlers hooks only grids that
''' are already mapped, so it must run after the Set_Property_Grid_Map calls. Any cell click then
''' resets Err_Ocr_Flg to 0.
''' </summary>
Class Dictionary_Event_CGrid
    Private Property_Grid_lMap As New Dictionary(Of String, AEC_GRID)
    Public Err_Ocr_Flg As Integer = 0
    Public Sub Get_Highlight_Grid_Error(propertyName As String, Col_PropertyName As String, RowIndex As Integer, Grid_IdxC As Integer, Grid_IdxR As Integer)

        If Property_Grid_lMap.ContainsKey(propertyName) Then
            Property_Grid_lMap(propertyName).Get_ErrorCell_Index(Grid_IdxC, Grid_IdxR, Col_PropertyName, RowIndex)
        End If

    End Sub

    Public Sub HighlightGridErrorBackColor(propertyName As String)

        If Property_Grid_lMap.ContainsKey(propertyName) Then
            Property_Grid_lMap(propertyName).HighlightGridErrorBackColor()
        End If

    End Sub

    Public Sub RegisterInputHandlers()
        ' 各グリッドにCellClickイベントのハンドラを登録
        For Each ctrl In Property_Grid_lMap.Values
            If TypeOf ctrl Is AEC_GRID Then
                ' Calling RegisterInputHandlers twice attaches the handler twice, which does no
                ' harm because it only sets the flag to 0.
                AddHandler ctrl.CellClick, AddressOf ClearError_Flg
            End If
        Next
    End Sub

    Private Sub ClearError_Flg(sender As Object, e As EventArgs)

        Err_Ocr_Flg = 0

    End Sub

    Public Sub Register_ClearBackColor()
        For Each ctrl In Property_Grid_lMap.Values
            ctrl.AllClear_Error_List()
        Next
    End Sub

    Public Sub Set_Property_Grid_Map(mj As String, Ctrl As AEC_GRID)
        ' Assigning by key replaces a grid already stored under the same name instead of throwing.
        Property_Grid_lMap(mj) = Ctrl
    End Sub

End Class

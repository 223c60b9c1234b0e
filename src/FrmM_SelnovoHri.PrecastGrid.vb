Partial Public Class FrmM_SelnovoHri
    ''' <summary>
    ''' Fills every grid cell with a check value: True when the stored flag for that column, in the
    ''' selected entry for this Index, is non-zero.
    ''' </summary>
    Private Sub Set_Grid_Syk_PC_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        ''プレキャストのデータをグリッドへ（Get_Grid_Syk_PC_Data の逆）
        Dim ii, j, Rs As Integer

        ' Rs turns the current combo selection for this Index into the slot read below.
        Rs = HRNm(Index).p(cmb_HR_Nm(Index)) ''列番号の取得
        For ii = 0 To Grid.RowCount - 1 ''位置
            For j = 0 To Grid.ColumnCount - 1 ''吊り位置
                Grid.Item(j, ii).Value = (Blgdata.Jobuko.PC.RC(Index).Hr(Rs).PCkz(j) <> 0)
            Next
        Next
    End Sub
End Class

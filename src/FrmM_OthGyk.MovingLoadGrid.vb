Partial Public Class FrmM_OthGyk
#Region "Function --> Set_Grid_TKList_Data"
    '-------------------------------------------------------------
    '　コモンのデータをグリッドにセット（Get_Grid_TKList_Data の逆）
    '　frmTKList で追加して OK した荷重（TKN = TKNum + 1）はここで荷重数に入る
    '-------------------------------------------------------------
    Public Sub Set_Grid_TKList_Data(ByVal Grid As AEC_GRID)

        Dim ctr1 As Integer
        Dim ctr2 As Integer
        '
        If TKN > Blgdata.TKNum Then Blgdata.TKNum = TKN
        ' Every grid row is written, so rows past the load count are blanked instead of keeping
        ' old values. With TKNum = 2 and five rows, rows 0 and 1 show TK(1) and TK(2), and rows 2
        ' to 4 are cleared.
        For ctr1 = 0 To Grid.Rows.Count - 1
            If ctr1 < Blgdata.TKNum Then
                Grid.Rows(ctr1).Cells(0).Value = Blgdata.TK(ctr1 + 1).Name
                For ctr2 = 0 To 1
                    ' Columns 1 and 2 show sw_h(0) and sw_h(1) as check states, so any nonzero
                    ' flag appears checked.
                    Grid(ctr2 + 1, ctr1).Value = (Blgdata.TK(ctr1 + 1).sw_h(ctr2) <> 0)
                Next ctr2
            Else
                Grid.Rows(ctr1).Cells(0).Value = ""
                For ctr2 = 0 To 1
                    Grid(ctr2 + 1, ctr1).Value = False
                Next ctr2
            End If
        Next ctr1

    End Sub
#End Region
End Class

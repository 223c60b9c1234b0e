Partial Public Class FrmM_KMSkju
    ''' <summary>
    ''' Shows KpHK(Index) as ticks, the reverse of Get_Grid_Combi_Hr_Data: p = 0 from Kke and
    ''' p = 1 from Kss.
    ''' </summary>
    Private Sub Set_Grid_Combi_Hr_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal p As Integer)
        Dim i, j As Integer

        For i = 0 To Grid.RowCount - 1
            For j = 0 To Grid.ColumnCount - 1
                Select Case p
                    Case 0
                        Grid(j, i).Value = (Blgdata.KpHK(Index).Kke(i, j) <> 0)
                    Case 1
                        Grid(j, i).Value = (Blgdata.KpHK(Index).Kss(i, j) <> 0)
                End Select
            Next j
        Next i

    End Sub
    ''' <summary>
    ''' Index 0 shows KYT.Kke and Index 1 KYT.Kss, the reverse of Get_Grid_CmbYK_Data.
    ''' </summary>
    Public Sub Set_Grid_CmbYK_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        Dim i, j As Integer

        For i = 0 To 2
            For j = 0 To 3
                Select Case Index
                    Case 0
                        Grid(j, i).Value = (Blgdata.Cal.KYT.Kke(i, j) <> 0)
                    Case 1
                        Grid(j, i).Value = (Blgdata.Cal.KYT.Kss(i, j) <> 0)
                End Select
            Next j
        Next i

    End Sub
End Class

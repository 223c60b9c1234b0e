Partial Public Class FrmM_GnkJkn
    ''' <summary>
    ''' Shows Cal_Gk(Ri, Ci) as ticks, the reverse of Get_Grid_Gnk_Lst_Data.
    ''' </summary>
    Private Sub Set_Grid_Gnk_Lst_Data(ByVal Grid As AEC_GRID)
        Dim Ri, Ci As Integer
        For Ri = 0 To 3
            For Ci = 0 To 4
                Grid(Ci, Ri).Value = (Blgdata.Gnk.Cal_Gk(Ri, Ci) <> 0)
            Next Ci
        Next Ri

    End Sub
End Class

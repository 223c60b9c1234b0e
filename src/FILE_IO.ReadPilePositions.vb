' Reads the pile grid coordinates from an open text stream into the building data. It first sizes
' the coordinate arrays from the two pile counts and resets every pile cell. It then reads an X
' block and a Y block, each starting with a header line.
Partial Module FILE_IO

    Private Sub OpenFileAs_KuiPos(sr As System.IO.StreamReader, sw As Integer)
        Dim a As Integer
        Dim Kx As Integer
        Dim Ky As Integer
        Dim SData As String

        ' Each array gets indices 0 to count+1, because positions 1 to count+1 are read from the
        ' file and index 0 is set to zero.
        ReDim Blgdata.Kihon.T_Kui(Blgdata.Kihon.KuiCount(0) + 1)
        ReDim Blgdata.Kihon.Y_Kui(Blgdata.Kihon.KuiCount(1) + 1)

        ReDim T_Pos(Blgdata.Kihon.KuiCount(0) + 1)
        ReDim Y_Pos(Blgdata.Kihon.KuiCount(1) + 1)

        Blgdata.Cal.KNHH = Blgdata.Kihon.KuiCount(0)
        Blgdata.Cal.KNHT = Blgdata.Kihon.KuiCount(1)

        ReDim Blgdata.Cal.KSHH(Blgdata.Cal.KNHH)
        ReDim Blgdata.Cal.KSHT(Blgdata.Cal.KNHT)

        For a = 0 To 1
            Kui_P(a) = Blgdata.Kihon.KuiCount(a)
        Next a
        SAVEDATA = True

        For a = 0 To 1
            Kui_P(a) = Blgdata.Kihon.KuiCount(a)
        Next a

        '////Set PileData
        ReDim Preserve Pile(Blgdata.Kihon.KuiCount(0))

        For Kx = 0 To Blgdata.Kihon.KuiCount(0)
            ReDim Preserve Pile(Kx).KRow(Blgdata.Kihon.KuiCount(1))
            For Ky = 0 To Blgdata.Kihon.KuiCount(1)
                Pile(Kx).KRow(Ky).Set_Pile_Array(0)
            Next Ky
        Next Kx

        '////Set PKui
        ReDim Preserve PKui(Blgdata.Kihon.KuiCount(1))
        For Ky = 0 To Blgdata.Kihon.KuiCount(1)
            PKui(Ky).Set_Pile_Array(0)
        Next Ky

        SAVEDATA = True

        ' The flag is 1 only when both directions have at least one pile.
        If Kui_P(0) > 0 And Kui_P(1) > 0 Then
            sw_Pile_KRow = 1
        Else
            sw_Pile_KRow = 0
        End If

        SData = sr.ReadLine 'XX_Kui
        T_Pos(0) = 0

        If Blgdata.Kihon.KuiCount(0) > 0 Then
            For a = 1 To Blgdata.Kihon.KuiCount(0) + 1
                SData = sr.ReadLine()    '通りデータ
                ' Only the first 11 characters are parsed, and Val gives 0 for a non-numeric
                ' field. For example, a count of 2 reads three lines into indices 1 to 3.
                Blgdata.Kihon.T_Kui(a) = Val(Mid(SData, 1, 11))
                T_Pos(a) = Blgdata.Kihon.T_Kui(a)
            Next

        Else
            ' With a zero count, one line is skipped only when sw is 0. Otherwise the next header
            ' is read at once.
            If sw = 0 Then SData = sr.ReadLine()
        End If

        SData = sr.ReadLine() '//YY_KUI
        Y_Pos(0) = 0
        If Blgdata.Kihon.KuiCount(1) > 0 Then
            For a = 1 To Blgdata.Kihon.KuiCount(1) + 1
                SData = sr.ReadLine()    '通りデータ
                Blgdata.Kihon.Y_Kui(a) = Val(Mid(SData, 1, 11))
                Y_Pos(a) = Blgdata.Kihon.Y_Kui(a)
            Next
        Else
            If sw = 0 Then SData = sr.ReadLine()
        End If
    End Sub


End Module

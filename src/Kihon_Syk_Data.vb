Partial Module FILE_IO_Syk

    Structure Kihon_Syk_Data
        Dim sw_TKK As Integer                           '0: bar layouts chosen by Cal_Genk_Syk_Rn
        Dim np() As Integer                             '0: points with joint data, 2: all points
        Dim nKs(,) As Integer                           'column 7 holds the segment count

        Dim jbp() As Syk_Shgn_Data

        ''' <summary>
        ''' Sizes np and nKs. Read_HRpData_Sk runs it before the counts are read.
        ''' </summary>
        Sub Init()
            ReDim np(2), nKs(5, 7)
        End Sub
        Sub Init_jbp()
            If np(2) <= 0 Then Exit Sub
            ReDim jbp(np(2) - 1)
            For i As Integer = 0 To np(2) - 1
                jbp(i).Init()
            Next
        End Sub

        ''' <summary>
        ''' Re-derives the section data after a bar edit on side Ret of point n (Gyo is the edited
        ''' grid row; sw_Row 0 depth, 1 bar count, 2 bar size; Repeat_flg 1 when the number of
        ''' layers changed). The edit is spread over the points that sw_EDT makes share one
        ''' arrangement, the same range that Cal_Genk_Syk_Rn_TKEdt then checks again.
        ''' </summary>
        Sub Set_Cal_Shgn_TKK(ByVal sw_EDT As Integer, ByVal n As Integer, ByVal Gyo As Integer, ByVal Ret As Integer, ByVal sw_Row As Integer, ByVal Repeat_flg As Integer)
            Dim i, k, kk, nn As Integer
            Get_EDT_Range(sw_EDT, n, kk, nn)
            For k = kk To nn - 1
                If k <> n Then
                    If Repeat_flg <> 0 Then
                        jbp(k).Sk.TKDan(Ret) = jbp(n).Sk.TKDan(Ret)
                        For i = 0 To 2
                            jbp(k).Sk.TKDN(Ret, i) = jbp(n).Sk.TKDN(Ret, i)
                            jbp(k).Sk.DKEI(Ret, i) = jbp(n).Sk.DKEI(Ret, i)
                            jbp(k).Sk.DKED(Ret, i) = jbp(n).Sk.DKED(Ret, i)
                        Next
                    ElseIf sw_Row = 1 Then
                        i = (Gyo - 2) \ 2
                        jbp(k).Sk.TKDN(Ret, i) = jbp(n).Sk.TKDN(Ret, i)
                    ElseIf sw_Row = 2 Then
                        i = (Gyo - 1) \ 2
                        jbp(k).Sk.DKEI(Ret, i) = jbp(n).Sk.DKEI(Ret, i)
                        jbp(k).Sk.DKED(Ret, i) = jbp(n).Sk.DKED(Ret, i)
                    End If
                End If
                jbp(k).Sk.Cal_Hr_Shgn_Data(0)
                jbp(k).Sk.Cal_Hr_Shgn_Data(1)
            Next
        End Sub

        ''' <summary>
        ''' Spreads the stirrup size of point n over the same range and recomputes its area.
        ''' </summary>
        Sub Set_Cal_Shgn_HTK(ByVal sw_EDT As Integer, ByVal n As Integer)
            Dim k, kk, nn As Integer
            Get_EDT_Range(sw_EDT, n, kk, nn)
            For k = kk To nn - 1
                If k <> n Then jbp(k).Sk.HTK.Kei = jbp(n).Sk.HTK.Kei
                jbp(k).Sk.HTK.Cal_As()
            Next
        End Sub

        ''' <summary>
        ''' The ranges of Cal_Genk_Syk_Rn_TKEdt: 0 all points below np(0), 1 the block holding n, 2
        ''' n alone. Point n is always inside the range.
        ''' </summary>
        Private Sub Get_EDT_Range(ByVal sw_EDT As Integer, ByVal n As Integer, ByRef kk As Integer, ByRef nn As Integer)
            kk = n : nn = n + 1
            Select Case sw_EDT
                Case 0
                    kk = 0 : nn = np(0)
                Case 1
                    kk = 0 : nn = 0
                    For sw As Integer = 0 To np(0) Step 6
                        kk = nn
                        nn = sw + 3
                        If nn > np(0) Then nn = np(0)
                        If kk <= n And n < nn Then Exit For
                    Next sw
            End Select
            If n < kk Or n >= nn Then kk = n : nn = n + 1
        End Sub
    End Structure

    ' Cal_Syk.PcStressAndCover.vb, FILE_IO_Syk.ReadResults.vb and FILE_IO_Syk.PrintResults.vb name
    ' Syk's members bare; these lead them to Syk.
    Public ReadOnly Property np As Integer()
        Get
            Return Syk.np
        End Get
    End Property
    Public ReadOnly Property nKs As Integer(,)
        Get
            Return Syk.nKs
        End Get
    End Property
    Public ReadOnly Property jbp As Syk_Shgn_Data()
        Get
            Return Syk.jbp
        End Get
    End Property
    Public Property sw_TKK As Integer
        Get
            Return Syk.sw_TKK
        End Get
        Set(value As Integer)
            Syk.sw_TKK = value
        End Set
    End Property

End Module

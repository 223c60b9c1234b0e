' Stand-in for the calculation programs: reads the project from PCJ_WIN.CAL as TALLALOR's
' SaveFileAs (FILE_IO.SaveFile.vb) writes it, line by line in the writer's order, fields 11 characters
' wide unless noted; each "$" head line the writer puts before a block is looked for by name.
' Values are kept by name (the writer's names) in R: R("Fck") holds Fck_u, Fck_s, Fck_y, Ddmax.
Module CalIn

    Public R As New Dictionary(Of String, Double())
    Public Piles As New List(Of Pile)
    Public Title As String = ""

    ''' <summary>
    ''' One pile (I, J) with what the checks of PCCreateData need. Fsk(K) rows: level, amount.
    ''' </summary>
    Class Pile
        Public I, J As Integer
        Public Length, Atsusa As Double
        Public Fsk(1) As List(Of Double())
        Public Doso As New List(Of Double)    'upper level of each soil layer
    End Class

    Private Ln() As String
    Private Pos As Integer

    Private Function NextLine() As String
        Pos += 1
        If Pos > Ln.Length Then Throw New IO.EndOfStreamException("PCJ_WIN.CAL")
        Return Ln(Pos - 1)
    End Function

    Private Sub Skip(ByVal n As Integer)
        For i As Integer = 1 To n
            NextLine()
        Next
    End Sub

    ''' <summary>
    ''' Moves past the next line that is the head line given.
    ''' </summary>
    Private Sub Seek(ByVal head As String)
        Do While NextLine().Trim() <> head
        Loop
    End Sub

    ''' <summary>
    ''' Reads the next line as n fields of width w and keeps them under name.
    ''' </summary>
    Private Function Take(ByVal name As String, ByVal n As Integer, Optional ByVal w As Integer = 11) As Double()
        Dim s As String = NextLine(), v(n - 1) As Double
        For i As Integer = 0 To n - 1
            If s.Length > i * w Then v(i) = Val(Mid(s, i * w + 1, w))
        Next
        R(name) = v
        Return v
    End Function

    ''' <summary>
    ''' The first field of the next line, a count or a value not kept.
    ''' </summary>
    Private Function One() As Double
        Return Val(Mid(NextLine(), 1, 11))
    End Function

    ''' <summary>
    ''' Field i of a value read under name; 0 when the file had no such line.
    ''' </summary>
    Public Function G(ByVal name As String, Optional ByVal i As Integer = 0) As Double
        Dim v() As Double = Nothing
        If R.TryGetValue(name, v) AndAlso i < v.Length Then Return v(i)
        Return 0
    End Function

    Public Function GI(ByVal name As String, Optional ByVal i As Integer = 0) As Integer
        Return CInt(G(name, i))
    End Function

    Public Sub Load(ByVal file As String)
        Dim i, j, k, n As Integer
        Ln = IO.File.ReadAllLines(file, SJIS)
        Pos = 0
        Skip(1)
        Title = NextLine()
        Take("Syurui", 2) : Take("Hoko", 2) : Take("Fck", 4) : Take("UDanse", 1) : Take("Ess", 3) : Take("Fyk", 1) : Take("Fuk", 1)
        For j = 0 To 1 : Take("GanmaM" & j, 3) : Next
        For k = 0 To 1
            Skip(1)
            For j = 0 To 14 : Take("GanmaF" & k & "_" & j, 4) : Next
        Next
        For j = 0 To 1 : Take("GanmaI" & j, 6) : Next
        For j = 0 To 2 : Take("GanmaB" & j, 4) : Next

        Seek("$桟橋諸元")
        For Each nm As String In {"B_Length", "B_Width", "Jobu_Up", "Jobu_Dw", "W_Width", "W_Cnd", "W_JA0", "W_JA1", "F_Suishin", "B_Suishin", "KobaiPos0", "KobaiPos1", "KuiCount0", "KuiCount1"}
            Take(nm, 2)
        Next
        Dim nI As Integer = GI("KuiCount0"), nJ As Integer = GI("KuiCount1")
        Skip(1)
        For i = 1 To nI + 1 : Take("T_Pos" & i, 1) : Next
        Skip(1)
        For i = 1 To nJ + 1 : Take("Y_Pos" & i, 1) : Next
        Take("Keta", 4) : Take("UkehariPos", 1)

        '腐食, then 杭寸法・補修・土質条件 for the same piles in the same order
        Piles.Clear()
        For i = 1 To nI
            For j = 1 To nJ
                Piles.Add(New Pile With {.I = i, .J = j})
            Next
        Next
        Seek("$腐食")
        For k = 0 To 1
            Skip(1) : Take("Denki_Ritsu" & k, 1) : Take("Taiyo_Nensu" & k, 1) : Take("Denki_Nensu" & k, 1)
            For Each p As Pile In Piles
                Skip(1)
                n = CInt(One())
                p.Fsk(k) = New List(Of Double())
                For i = 1 To n : p.Fsk(k).Add(Take("Fsk", 2)) : Next
            Next
        Next
        Seek("$杭寸法・補修・土質条件")
        For Each p As Pile In Piles
            Skip(4)
            p.Length = One()
            Skip(2)
            p.Atsusa = One()
            Skip(2)
            If One() > 0 Then Skip(3)
            Skip(2)
            Skip(CInt(One()))
            Skip(12)
            n = CInt(One())
            For i = 1 To n
                p.Doso.Add(One())
                Skip(8)
            Next
        Next

        Seek("$検討箇所")
        Take("HoH", 4) : Skip(1) : Take("Jishin0", 1) : Take("HoT", 4) : Skip(1) : Take("Jishin1", 1)

        Seek("$受梁")
        Take("sw_Uke", 1)
        For i = 0 To 6 : Take("Ukehari_a" & i, 1) : Next
        n = CInt(One())
        For i = 0 To n - 1 : Take("Hr" & i, 2) : Next
        Take("Ukehari", 8)
        For i = 1 To GI("Ukehari") : Take("Dn" & i, 3) : Next
        Take("U_Gnma", 1)

        Seek("$ホロー桁")
        Take("Horo", 3) : Take("HoroPC", 13) : Take("Horo0", 8) : Take("Horo1", 8)
        If GI("Horo", 2) <> 0 Then
            Skip(1) : Take("Horo_TPC", 13) : Take("Horo_T0", 8) : Take("Horo_T1", 8)
        End If
        Take("H_Gnma", 2) : Take("HDanse", 2) : Take("HoroCnt", 1) : Take("HNum", 1)
        For i = 1 To GI("HNum")
            Skip(1) : Take("GL" & i, 4) : Take("SL" & i, 1) : Take("KS" & i, 1)
            Skip(6)
        Next
        Take("K_Gnma", 1) : Take("KDanse", 1)
        Seek("$地覆")
        Skip(7) : Take("HosoAtsu", 1) : Take("T_Gnma", 1) : Take("Hoso_Gnma", 1)
        Seek("$車止め")
        Skip(7) : Take("HTK", 4)

        '受梁部・主桁部: RC(I).Hr(J) kept as "RC" & I & "_" & J & ...
        Seek("$受梁部・主桁部")
        For i = 0 To 1
            Take("RC" & i & "sw_TKK", 1)
            Take("RC" & i & "np", 3)
            k = If(i = 0, 2, 1)
            For j = 0 To GI("RC" & i & "np", 2) - 1
                Dim h As String = "RC" & i & "_" & j & "_"
                Skip(1)
                For j1 As Integer = 0 To k
                    n = CInt(Take(h & "TKDan" & j1, 1)(0))
                    For j2 As Integer = 0 To n - 1 : Take(h & "TK" & j1 & "_" & j2, 2) : Next
                    Take(h & "Bh" & j1, 3)
                Next
                Take(h & "HK", 4) : Take(h & "PCkz", 2)
                For j1 As Integer = 0 To If(i = 0, k - 1, 0) : Take(h & "HTK" & j1, 4) : Next
            Next
        Next
        Seek("$横桁")
        For i = 0 To 1
            Skip(1)
            For Each nm As String In {"B0", "B1", "H0", "H1", "H2", "H3"} : Take(nm & i, 1) : Next
        Next
        Seek("$プレストレス")
        For i = 0 To 1
            Skip(1)
            Take("PStress" & i, 3)
            For Each nm As String In {"HHons", "KOryk", "InKyd", "SKOyk", "S_Oyk", "S_Kyd", "R_Rls", "R_KEc", "R_Crp", "R_Eps"} : Take(nm & i, 1) : Next
        Next
        Take("ykTks", 6) : Skip(9) : Take("Alph_p", 2) : Skip(2) : Take("sw_GShgn", 9)

        Seek("$影響線")
        Take("Jo_Kju", 2)
        Seek("$揚圧力（任意指定）")
        n = CInt(One())
        For i = 0 To n - 1 : Take("PYhh" & i, 1) : Next
        Seek("$移動荷重")
        Take("TKNum", 1)
        For i = 1 To GI("TKNum")
            Skip(2) : Take("TK" & i, 3) : Take("TK_leng" & i, 2) : Skip(2)
            For j = 0 To 3 : Skip(CInt(One())) : Next
        Next
        Seek("$計算条件")
        Skip(2) : Take("sw_Cal_TK", 1) : Take("sw_max_TK", 2) : Take("sw_EDT_HR", 13) : Take("sw_Kt_TKK", 13)
        Seek("$荷重の組合せ")
        For j = 0 To 1
            Skip(2)
            For i = 0 To 6 : Take("Kke" & j & "_" & i, 16, 5) : Next
            Skip(1)
            For i = 0 To 5 : Take("Kss" & j & "_" & i, 16, 5) : Next
        Next
        Skip(2)
        For i = 0 To 2 : Take("KYTKke" & i, 4) : Next
        Skip(1)
        For i = 0 To 2 : Take("KYTKss" & i, 4) : Next
        Seek("$受梁作用荷重")
        For i = 1 To GI("Ukehari") : Take("SKj" & i, 3) : Next

        Seek("$限界状態2016")
        For j = 0 To 3 : Take("Cal_Gk" & j, 5) : Next
        Take("WlimU", 3) : Take("WlimS", 2) : Take("EpF", 9) : Take("sw_Wlim", 11) : Take("W_C", 6)
        For Each nm As String In {"Ganmacb", "Betae", "Ganmae", "Cb_C"} : Take(nm, 3) : Next
        Take("Cb_Ck", 6) : Take("SW_NaCl", 1) : Take("SW_DDCAL", 1) : Take("SW_Ckval", 3) : Take("SW_DKCAL", 1) : Take("Clim", 3) : Take("C0", 6)
        For Each nm As String In {"D0", "Dk", "Kk_a", "Ganmasp"} : Take(nm, 3) : Next
        For j = 0 To 2 : Take("sw_HkyCl" & j, 2) : Next
        For Each nm As String In {"C_ep", "Depd", "C__F", "D_Fd"} : Take(nm, 3) : Next
        Take("Ganmacl", 1) : Take("sw_TKhg", 3) : Take("sw_Cmve", 2) : Take("SumKm0", 1, 20) : Take("SumKm1", 1, 20)
        Seek("$ホロー桁(PC鋼材)")
        Take("PCK", 3)
        For i = 0 To GI("PCK") - 1 : Take("PCK" & i, 5) : Next
    End Sub

    ''' <summary>
    ''' CAL_DATA (Save_CAL_DATA): title, folder, direction m, position, 1 when m is the girder
    ''' direction (受梁 elsewhere), count n of the directions run before.
    ''' </summary>
    Public Function CalData() As String()
        Return IO.File.ReadAllLines("CAL_DATA", SJIS)
    End Function

End Module

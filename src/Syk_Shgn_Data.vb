Partial Module FILE_IO_Syk

    Partial Public Structure Syk_Shgn_Data

        Public Sr As FILE_IO_RT.Hri_Shgn_Data
        Public PC As Syk_PC_Data

        Public Sub Init()
            Sk.Init()
            Sr.Init()
            PC.Init()
            ReDim Hr(1)
            For i As Integer = 0 To 1
                Hr(i).Init()
            Next
        End Sub

        ''' <summary>
        ''' PC steel of the main girder, per side (0 upper, 1 lower).
        ''' </summary>
        Structure Syk_PC_Data
            Public PCDN As Integer()                    'number of tendons
            Public YKBh As Double()
            Public PCkty As Double()
            Public PCKz As Double()
            Public m_dAs As Double()
            Public m_dy As Double()
            Public mdy2 As Double()
            Public PC_dy As Double()
            Public Cjsg As Double
            Public Cjkg As Double
            Public wg As Double(,)
            Public Hro As FILE_IO_RT.Horo_Data()

            Public Sub Init()
                ReDim PCDN(1), YKBh(1), PCkty(1), PCKz(1), m_dAs(1), m_dy(1), mdy2(1), PC_dy(1), wg(1, 2)
                ReDim Hro(1)
                For i As Integer = 0 To 1
                    Hro(i).Init()
                Next
            End Sub

            ''' <summary>
            ''' Depths as Hri_Shgn_Data.Cal_dy takes them, with PC_dy the depth to the bars at
            ''' PCkty.
            ''' </summary>
            Public Sub Cal_dy(ByVal h As Double)
                m_dy(0) = h - YKBh(0)
                m_dy(1) = h - YKBh(1)
                mdy2(0) = YKBh(1)
                mdy2(1) = YKBh(0)
                PC_dy(0) = h - PCkty(0)
                PC_dy(1) = h - PCkty(1)
            End Sub

            ''' <summary>
            ''' Cover of the PC steel: the smallest YKBh of a side that has steel, less the
            ''' allowance for the steel diameter K_DKe(0) that sw (khn.sw_TK_KBR) selects, as in
            ''' Cal_Genk_Syk_PC_kg. It is never more than h, and Cjkg starts equal to it.
            ''' </summary>
            Public Sub Cal_Cjsg(ByVal h As Double, ByVal sw As Integer)
                Dim Cj As Double = 0.0
                Select Case sw
                    Case 0
                        Cj = 10 + Math.Floor(khn.K_DKe(0) / 20) * 10
                    Case 1
                        Cj = Math.Ceiling(khn.K_DKe(0) / 10) * 10 / 2
                    Case 2
                        Cj = Math.Ceiling(khn.K_DKe(0) / 2)
                End Select
                Cjsg = h
                For i As Integer = 0 To 1
                    If PCDN(i) > 0 AndAlso YKBh(i) - Cj < Cjsg Then Cjsg = YKBh(i) - Cj
                Next
                Cjkg = Cjsg
            End Sub
        End Structure

        ''' <summary>
        ''' Joint (連結部) twin of Chk_Genk_Rslt_Sr, read from Rng and Rns. Joints are not switched
        ''' off by khn.sw_SykRnt. 0 passed, above 0 failed, -1 not checked.
        ''' </summary>
        Public Function Chk_Genk_Rslt_Rn(ByVal Index As Integer, ByVal m As Integer, ByVal n As Integer, Optional ByVal sw As Integer = 0) As Integer
            If Sk.mdAs(n) = 0 Then Return -1
            Return Chk_Genk_Rslt_Gk(Hr(m).Rng, Hr(m).Rns.m_dSdsg(n), Sk.HTK.Kei, Index, n, sw)
        End Function

        ''' <summary>
        ''' Number of failed joint checks for case m and side n, counting only the checks switched
        ''' on in row 3 of khn.sw_Cal_Gk.
        ''' </summary>
        Public Function Chk_Genk_Rslt_Rn_All(ByVal m As Integer, ByVal n As Integer) As Integer
            Dim idx_tmp() As Integer = {0, 0, 0, 1, 1, 4, 2, 2}
            Dim rtn As Integer, ia As Integer = 0
            For Index As Integer = 0 To 7
                If khn.sw_Cal_Gk(3, idx_tmp(Index)) <> 0 Then
                    rtn = Chk_Genk_Rslt_Rn(Index, m, n)
                    If rtn > 0 Then ia += rtn
                End If
            Next
            Return ia
        End Function

        ''' <summary>
        ''' As Chk_Genk_Rslt_Rn_All over the checks that depend on the shear reinforcement (HTK):
        ''' shear capacity, shear in service and shear fatigue.
        ''' </summary>
        Public Function Chk_Genk_Rslt_Rn_Hky_All(ByVal m As Integer, ByVal n As Integer) As Integer
            Dim idx_tmp() As Integer = {0, 0, 0, 1, 1, 4, 2, 2}
            Dim rtn As Integer, ia As Integer = 0
            For Each Index As Integer In {1, 4, 7}
                If khn.sw_Cal_Gk(3, idx_tmp(Index)) <> 0 Then
                    rtn = Chk_Genk_Rslt_Rn(Index, m, n)
                    If rtn > 0 Then ia += rtn
                End If
            Next
            Return ia
        End Function

        ''' <summary>
        ''' Number of failures of joint check Index over both cases and sides (frmRTList).
        ''' </summary>
        Public Function Chk_Genk_Rslt_Rnk(ByVal Index As Integer) As Integer
            Dim rtn As Integer, ia As Integer = 0
            For m As Integer = 0 To 1
                For n As Integer = 0 To 1
                    rtn = Chk_Genk_Rslt_Rn(Index, m, n)
                    If rtn > 0 Then ia += rtn
                Next
            Next
            Return ia
        End Function

        ''' <summary>
        ''' PC checks of the main girder (Hr(m).Skg) at side n of point r, in the order of the
        ''' frmRslt grids: 0 bending, 1 shear, 2 web shear, 3 concrete stress under permanent load,
        ''' 4 PC steel stress, 5 and 6 concrete stress under variable load case 0 and 1, 7 diagonal
        ''' tension, 8 chloride, 9 fatigue. 0 passed, 1 failed, -1 not checked (the point's load
        ''' combination is off in column 0 of khn.sw_SykRnt, or the side has no PC steel). sw is
        ''' kept for the callers' form; no PC check has sub-checks.
        ''' </summary>
        Public Function Chk_Genk_Rslt_Sk(ByVal Index As Integer, ByVal m As Integer, ByVal n As Integer, ByVal r As Integer, Optional ByVal sw As Integer = 0) As Integer
            Dim i As Integer = 0
            If r < Syk.np(0) Then
                Select Case r Mod 6
                    Case 0, 5
                        If khn.sw_SykRnt(0, 0) = 0 Then i = 1
                    Case 1, 4
                        If khn.sw_SykRnt(1, 0) = 0 Then i = 1
                    Case 2, 3
                        If khn.sw_SykRnt(2, 0) = 0 Then i = 1
                End Select
            End If
            If i <> 0 Then Return -1

            Dim ng As Boolean = False
            Select Case Index
                Case 0, 1, 2
                    If PC.m_dAs(n) = 0 Then Return -1
                    Select Case Index
                        Case 0 : ng = Hr(m).Skg.egMdMu(n) > 1
                        Case 1 : ng = Hr(m).Skg.egVdVyd(n) > 1
                        Case 2 : ng = Hr(m).Skg.egVdVwd(n) > 1
                    End Select
                Case 3
                    ' Compression above the limit and any tension both fail.
                    ng = Hr(m).Skg.m_dSg_ej(0, n) > khn.m_dFcd_sg Or Hr(m).Skg.m_dSg_ej(0, n) < 0
                Case 4
                    ng = Hr(m).Skg.m_dDSgmax > khn.m_dFpud_s
                Case 5, 6
                    ng = Hr(m).Skg.m_dSg_c(n, Index - 5) > khn.m_dFcd_sg Or Hr(m).Skg.m_dSg_c(n, Index - 5) < 0
                Case 7
                    ' Both are tension values below zero.
                    ng = Hr(m).Skg.m_dSG_I < khn.m_dFcd_In
                Case 8
                    ng = Hr(m).Skg.CdClim > 1
                Case 9
                    ng = Hr(m).Skg.hgSgFcrd(n, 0) > 1 Or Hr(m).Skg.hgSgFcrd(n, 1) > 1
            End Select
            If ng Then Return 1
            Return 0
        End Function

        ''' <summary>
        ''' PC shear check (Index 1) for the stirrup grid, switched by row 1 of khn.sw_Cal_Gk.
        ''' Failures counted, 0 passed, -1 not checked.
        ''' </summary>
        Public Function Chk_Genk_Rslt_Sk_Hky_All(ByVal m As Integer, ByVal n As Integer, ByVal r As Integer, ByVal sw As Integer) As Integer
            If khn.sw_Cal_Gk(1, 0) = 0 Then Return -1
            Return Chk_Genk_Rslt_Sk(1, m, n, r, sw)
        End Function

        ''' <summary>
        ''' Chk_Genk_Rslt_Sr over the checks that depend on the shear reinforcement (1 shear, 4 shear
        ''' in service, 7 shear fatigue), sw passed on. Failures counted, 0 passed, -1 none checked.
        ''' </summary>
        Public Function Chk_Genk_Rslt_Sr_Hky_All(ByVal m As Integer, ByVal n As Integer, ByVal r As Integer, ByVal sw As Integer) As Integer
            Dim idx_tmp() As Integer = {0, 0, 0, 1, 1, 4, 2, 2}
            Dim rtn As Integer, ng As Integer = 0, ok As Boolean = False
            For Each Index As Integer In {1, 4, 7}
                If khn.sw_Cal_Gk(2, idx_tmp(Index)) <> 0 Then
                    rtn = CInt(Chk_Genk_Rslt_Sr(Index, m, n, r, sw))
                    If rtn > 0 Then ng += rtn
                    If rtn = 0 Then ok = True
                End If
            Next
            If ng > 0 Then Return ng
            If ok Then Return 0
            Return -1
        End Function

        ''' <summary>
        ''' One column of the main girder list (frmRTList) for point r: 0 bending, 1 shear, 2 web
        ''' shear, 3 bending under permanent load, 4 PC steel, 5 bending under variable load, 6
        ''' shear in service, 7 chloride, 8 fatigue. The PC checks count when sw_sk is nonzero, the
        ''' RC checks (points below np(0) only) when sw_sr is. Failures counted, 0 passed, -1 none
        ''' checked.
        ''' </summary>
        Public Function Chk_Genk_Rslt_Skk(ByVal Index As Integer, ByVal r As Integer, ByVal sw_sk As Integer, ByVal sw_sr As Integer) As Integer
            Dim isk() As Integer, isr() As Integer
            Select Case Index
                Case 4
                    isk = {4} : isr = {}
                Case 5
                    isk = {5, 6} : isr = {}
                Case 6
                    isk = {7} : isr = {4}
                Case 7
                    isk = {8} : isr = {5}
                Case 8
                    isk = {9} : isr = {6}
                Case Else
                    isk = {Index} : isr = {Index}
            End Select
            If sw_sk = 0 Then isk = {}
            If sw_sr = 0 Or r >= Syk.np(0) Then isr = {}

            Dim rtn As Integer, ng As Integer = 0, ok As Boolean = False
            For m As Integer = 0 To 1
                For n As Integer = 0 To 1
                    For Each i As Integer In isk
                        rtn = Chk_Genk_Rslt_Sk(i, m, n, r)
                        If rtn > 0 Then ng += rtn
                        If rtn = 0 Then ok = True
                    Next
                    For Each i As Integer In isr
                        rtn = CInt(Chk_Genk_Rslt_Sr(i, m, n, r))
                        If rtn > 0 Then ng += rtn
                        If rtn = 0 Then ok = True
                    Next
                Next
            Next
            If ng > 0 Then Return ng
            If ok Then Return 0
            Return -1
        End Function

    End Structure

    ''' <summary>
    ''' The verdicts of Chk_Genk_Rslt_Sr for one RC result set g (Rng, Skr or Ukg), with Sd the
    ''' design shear of the serviceability check and Kei the stirrup size. Index 4 and 6 take the
    ''' sub-check sw; Index 4 with sw 1 gives -1 when the stirrup stress (sw 2) decides.
    ''' </summary>
    Friend Function Chk_Genk_Rslt_Gk(ByVal g As FILE_IO_RT.Selnovo_Genk_Data, ByVal Sd As Double, ByVal Kei As Double, ByVal Index As Integer, ByVal n As Integer, ByVal sw As Integer) As Integer
        Select Case Index
            Case 0, 1, 2, 3
                Return g.Genk_Rslt_Chk(Index, n)
            Case 4
                If sw <> 2 AndAlso g.m_dVcdsg(n) * 0.7 > Sd Then Return 0
                If Kei <= 0 Then Return 1
                If sw = 1 Then Return -1
                Return g.Genk_Rslt_Chk(Index, n)
            Case 5
                Return g.Genk_Rslt_Chk(Index, 1)
            Case 6
                Select Case sw
                    Case 0
                        Return g.Genk_Rslt_Chk(6, n) + g.Genk_Rslt_Chk(7, n)
                    Case 1
                        Return g.Genk_Rslt_Chk(6, n)
                    Case 2
                        Return g.Genk_Rslt_Chk(7, n)
                End Select
            Case 7
                If Kei > 0 Then Return g.Genk_Rslt_Chk(8, n)
                Return g.Genk_Rslt_Chk(9, n)
        End Select
        Return 0
    End Function

End Module

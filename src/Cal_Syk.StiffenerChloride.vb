' For structure n, works out and stores a set of values on Rng for each of the two entries Hr(0)
' and Hr(1): an adjusted Cjsg(1) value, DeltaDm, Dd, Cd and the ratio CdClim. It returns 1 if
' either entry's CdClim exceeds 1, otherwise 0. Every khn array is read at the fixed index j = 2,
' and Rng arrays at ss1 = 1. Within each pass the order matters: Dd must be set before it feeds
' the erf argument, and Cd before CdClim.
Partial Module Cal_Syk
    Public Function Cal_Genk_Syk_Rnt_kg(n As Integer) As Integer
        Dim i As Integer
        Dim j As Integer
        Dim ss1 As Integer
        Dim SIGMAm1 As Double
        Dim DeltaDm As Double
        Dim Wlimd As Double
        Dim SIGMAm As Double
        Dim ERFC As Double
        Dim Dm As Double
        Dim Cm As Double
        Dim YGK() As Double
        ReDim YGK(1)
        ss1 = 1
        j = 2

        ' YGK(0) and YGK(1) weight the C_ep and C__F terms in the erf argument, and a nonzero
        ' YGK(1) also turns on the C__F deduction below.
        YGK(0) = khn.sw_HkyCl(j, 0)
        YGK(1) = khn.sw_HkyCl(j, 1)

        ' Stays 0 unless some entry's CdClim exceeds 1, and a later entry never resets it to 0.
        Cal_Genk_Syk_Rnt_kg = 0

        For i = 0 To 1
            SIGMAm1 = Syk.jbp(n).Hr(i).Rng.Cjsg(1)

            If khn.S_Sekkei <> 0 Then
                SIGMAm1 = Syk.jbp(n).Hr(i).Rng.Cjsg(1) - khn.Cb_sk(j)
            End If

            If YGK(1) <> 0.0 Then
                ' C__F is subtracted only when the result stays positive: 30 with C__F = 10 gives
                ' 20, but 8 stays 8.
                If SIGMAm1 - khn.C__F(j) > 0.0 Then
                    SIGMAm1 = SIGMAm1 - khn.C__F(j)
                End If
            End If

            Syk.jbp(n).Hr(i).Rng.Cjkg(1) = SIGMAm1

            If khn.S_Sekkei = 0 Then
                ' The factor is 3 when S_Sekkei is 0 and 1 otherwise, and Ess*1000/1000000 equals
                ' Ess/1000.
                DeltaDm = 3.0 * (Syk.jbp(n).Hr(i).Rng.m_dSgse(ss1) / 1000 / (khn.Ess * 1000 / 1000000) + khn.Epsf(j))
            Else
                DeltaDm = 1.0 * (Syk.jbp(n).Hr(i).Rng.m_dSgse(ss1) / 1000 / (khn.Ess * 1000 / 1000000) + khn.Epsf(j))
            End If

            DeltaDm = Marume.rnd455(DeltaDm, 6)
            Syk.jbp(n).Hr(i).Rng.m_dwl = DeltaDm

            Wlimd = Syk.jbp(n).Hr(i).Rng.m_dwsg(ss1)
            SIGMAm = Syk.jbp(n).Hr(i).Rng.wlim(ss1)

            ' A zero Dk or zero wlim gives Dd = 0, which avoids dividing by SIGMAm and later sets
            ' ERFC to 0.
            If khn.Dk(j) = 0 Or SIGMAm = 0 Then
                Syk.jbp(n).Hr(i).Rng.Dd = 0
            ElseIf khn.S_Sekkei = 0 Then
                If khn.sw_DDcl = 0 Then
                    Syk.jbp(n).Hr(i).Rng.Dd = Marume.rnd455(khn.Gm(0, 1) * khn.Dk(j) + DeltaDm * Math.Pow(Wlimd / SIGMAm, 2.0) * khn.D0(j), 6)
                Else
                    ' When sw_DDcl is nonzero, Dd is taken from khn.Dd(j) instead of being
                    ' computed.
                    Syk.jbp(n).Hr(i).Rng.Dd = Marume.rnd455(khn.Dd(j), 6)
                End If
            Else
                If khn.sw_DDcl = 0 Then
                    ' Here the fixed 1.5 takes the place of the (Wlimd/SIGMAm)^2 factor.
                    Syk.jbp(n).Hr(i).Rng.Dd = Marume.rnd455(khn.Gm(0, 1) * khn.Dk(j) + DeltaDm * 1.5 * khn.D0(j), 6)
                Else
                    Syk.jbp(n).Hr(i).Rng.Dd = Marume.rnd455(khn.Dd(j), 6)
                End If
            End If

            Dm = Syk.jbp(n).Hr(i).Rng.Dd

            ' Checking Dm first keeps the code from dividing by Sqrt(0).
            If Dm <> 0.0 Then
                ERFC = CalTool.erf(0.1 / (2.0 * Math.Sqrt(khn.Taiyo_Nensu)) * (SIGMAm1 / Math.Sqrt(Dm) + khn.C_ep(j) / Math.Sqrt(khn.Depd(j)) * YGK(0) _
                     + khn.C__F(j) / Math.Sqrt(khn.D_Fd(j)) * YGK(1)))
            Else
                ERFC = 0.0
            End If

            ' When ERFC is 0, Cm reduces to Gcl*C0(j)+Ci(j).
            Cm = khn.Gcl * khn.C0(j) * (1 - ERFC) + khn.Ci(j)

            Syk.jbp(n).Hr(i).Rng.Cd = Marume.rnd455(Cm, 3)

            If Syk.jbp(n).Hr(i).Rng.Cd <> 0 Then
                Syk.jbp(n).Hr(i).Rng.CdClim = khn.Gi(1, 4) * Syk.jbp(n).Hr(i).Rng.Cd / khn.Clim(j)
            Else
                Syk.jbp(n).Hr(i).Rng.CdClim = 0.0
            End If

            If Syk.jbp(n).Hr(i).Rng.CdClim > 1.0 Then
                Cal_Genk_Syk_Rnt_kg = 1
            End If

        Next i

    End Function

End Module

' Runs two checks for one member n and one case p, each over the entries Hr(0) and Hr(1). All
' inputs come from the shared structures FILE_IO_Syk.Syk.jbp(n) and FILE_IO_RT.khn, and all
' intermediate values and ratios are written back into each entry's Rng. Cal_Genk_Syk_Rnt_eg calls
' Cal_HR.Cal_Tps_TK and turns its result into capacities and demand-to-capacity ratios.
' Cal_Genk_Syk_Rnt_sg computes section stresses, a width compared against a limit, and a stirrup
' stress compared against TKsg. The second function reads m_dBd, m_dBp and m_dBn from Rng, and
' only the first function writes them, so the first must run before the second for the same n and
' p.
Partial Module Cal_Syk
    ''' <summary>
    ''' Returns how many of the six ratios (three per entry, two entries) exceed 1, or 0 when
    ''' sw_Cal_Gk(3, 0) is 0; the Rng values are written in either case.
    ''' </summary>
    Public Function Cal_Genk_Syk_Rnt_eg(ByVal n As Integer, ByVal p As Integer) As Integer
        'ð‰ŒWŽŸŒ³ŒŸ“¢iŽÀÛ‚É‚Í‚QŠK‚Æ‚·‚éj
        'n:1-‚R
        'p:0:ŽžÝ‚P 1:ŽžÝ‚Q
        '
        Dim m As Integer
        ' Held at 1, so every fc lookup below reads row 1 of Gi.
        Dim mj As Integer = 1        ' ‘å•Ï•`XÀ

        'ÄŒÉŒ³ŒŸ“¢
        Dim e As Double, fc As Double, fy As Double
        ' The loop runs exactly twice (m = 0, then m = 1), so Hr must hold at least two entries.
        m = 0
        Do
            Call Cal_HR.Cal_Tps_TK(FILE_IO_RT.khn.m_dFcd(0, 0), FILE_IO_RT.khn.m_dFyd(0), FILE_IO_RT.khn.m_dEsfy_0, _
            FILE_IO_Syk.Syk.jbp(n).Sk.m_db, FILE_IO_Syk.Syk.jbp(n).Sk.m_dy(p), FILE_IO_Syk.Syk.jbp(n).Sk.mdAs(p), _
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dx(p), FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dEps(p), FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_iEps(p), _
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dCx(p, 0), FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dCx(p, 1), FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dCx(p, 2), _
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dTps(p))

            ' Reads the m_dTps(p) that was passed into the call above and scales it by 1000 (250
            ' becomes 250000).
            e = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dTps(p) * 1000 'N/c©

            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dkx(p) = rnd455(0.4 * FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dx(p), 1)

            ' m_iMeg picks the fc column of Gi and the fy entry of Gb row 0: values 0, 1 and 4 use
            ' column 0, 2 uses 3, 3 uses 2, and 5 and 6 use Gi column 1 with Gb(0, 1); any other
            ' value keeps the previous fc and fy, which are 0 on the first pass.
            Select Case FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_iMeg(p) 'ω||©
                Case 0
                    fc = FILE_IO_RT.khn.Gi(mj, 0)
                    fy = FILE_IO_RT.khn.Gb(0, 0)
                Case 1
                    fc = FILE_IO_RT.khn.Gi(mj, 0)
                    fy = FILE_IO_RT.khn.Gb(0, 0)
                Case 2
                    fc = FILE_IO_RT.khn.Gi(mj, 3)
                    fy = FILE_IO_RT.khn.Gb(0, 0)
                Case 3
                    fc = FILE_IO_RT.khn.Gi(mj, 2)
                    fy = FILE_IO_RT.khn.Gb(0, 0)
                Case 4
                    fc = FILE_IO_RT.khn.Gi(mj, 0)
                    fy = FILE_IO_RT.khn.Gb(0, 0)
                Case 5
                    fc = FILE_IO_RT.khn.Gi(mj, 1)
                    fy = FILE_IO_RT.khn.Gb(0, 1)
                Case 6
                    fc = FILE_IO_RT.khn.Gi(mj, 1)
                    fy = FILE_IO_RT.khn.Gb(0, 1)
            End Select
            ' Tension times the arm (y - 0.4x), divided by fy; with e = 200000, y = 500, x = 100
            ' and fy = 1.1 this is 83636363.6, which becomes 83.636 after the 10^6 scaling on the
            ' next line.
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dMud(p) = e * (FILE_IO_Syk.Syk.jbp(n).Sk.m_dy(p) - 0.4 * FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dx(p)) / fy
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dMud(p) = rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dMud(p) / 10 ^ 6, 3)
            ' Demand m_dMdeg times fc over the capacity; a value above 1 is counted at the end.
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.egMdMu(p) = rnd455(fc * FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dMdeg(p) / FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dMud(p), 3)

            'ÄE“Ï”\—Í
            Select Case FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_iSeg(p) 'ω||©
                ' m_iSeg picks fc and fy again, with the same column mapping but Gb row 1; this fc
                ' is the one used by both shear ratios below.
                Case 0
                    fc = FILE_IO_RT.khn.Gi(mj, 0)
                    fy = FILE_IO_RT.khn.Gb(1, 0)
                Case 1
                    fc = FILE_IO_RT.khn.Gi(mj, 0)
                    fy = FILE_IO_RT.khn.Gb(1, 0)
                Case 2
                    fc = FILE_IO_RT.khn.Gi(mj, 3)
                    fy = FILE_IO_RT.khn.Gb(1, 0)
                Case 3
                    fc = FILE_IO_RT.khn.Gi(mj, 2)
                    fy = FILE_IO_RT.khn.Gb(1, 0)
                Case 4
                    fc = FILE_IO_RT.khn.Gi(mj, 0)
                    fy = FILE_IO_RT.khn.Gb(1, 0)
                Case 5
                    fc = FILE_IO_RT.khn.Gi(mj, 1)
                    fy = FILE_IO_RT.khn.Gb(1, 1)
                Case 6
                    fc = FILE_IO_RT.khn.Gi(mj, 1)
                    fy = FILE_IO_RT.khn.Gb(1, 1)
            End Select

            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBd(p) = rnd455((1 / FILE_IO_Syk.Syk.jbp(n).Sk.m_dy(p) * 1000) ^ 0.25, 3)
            ' Cube root of 100·As/(b·y); As = 2000, b = 400 and y = 500 give 0.01·100 = 1, so 1.0.
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBp(p) = rnd455((rnd455(FILE_IO_Syk.Syk.jbp(n).Sk.mdAs(p) / FILE_IO_Syk.Syk.jbp(n).Sk.m_db / FILE_IO_Syk.Syk.jbp(n).Sk.m_dy(p), 6) * 100) ^ (1 / 3), 3)
            '   "      JASS5 4.4.1(2)e)ê—ˆ‚é‚¾‚¯‰ª‚³‚¹‚é
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBn(p) = 1
            If FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBd(p) > 1.5 Then FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBd(p) = 1.5
            If FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBp(p) > 1.5 Then FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBp(p) = 1.5

            Dim ẞO As Double = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBd(p)
            Dim ẞI As Double = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBp(p)
            Dim ẞN As Double = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBn(p)

            ' Product of the three factors times Fvcd·b·y over fy, then divided by 1000 on the
            ' next line.
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdeg(p) = ẞO * ẞI * ẞN * FILE_IO_RT.khn.m_dFvcd(0, 0) * FILE_IO_Syk.Syk.jbp(n).Sk.m_db * FILE_IO_Syk.Syk.jbp(n).Sk.m_dy(p) / fy
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdeg(p) = rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdeg(p) / 1000, 3)

            ' Stirrup capacity is computed only when HTK.Kei is non-zero; otherwise m_dVsdeg is 0
            ' and m_dVydeg equals m_dVcdeg.
            If (FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Kei <> 0) Then
                Select Case FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_iSeg(p) 'ω||©
                    Case 5, 6
                        ' Overwrites fy with Gb row 2 for this term only; fc from the m_iSeg
                        ' selection stays unchanged.
                        fy = FILE_IO_RT.khn.Gb(2, 1)
                    Case Else
                        fy = FILE_IO_RT.khn.Gb(2, 0)
                End Select

                Dim Fs As Double = FILE_IO_RT.khn.m_dFwyd
                Dim Dnb As Double
                ' sw_HriSdn chooses between y for this case and y for case 0; either depth is
                ' divided by 1.15.
                If FILE_IO_RT.khn.sw_HriSdn = 0 Then
                    Dnb = FILE_IO_Syk.Syk.jbp(n).Sk.m_dy(p) / 1.15
                Else
                    Dnb = FILE_IO_Syk.Syk.jbp(n).Sk.m_dy(0) / 1.15
                End If
                ' Degrees to radians; at 90 degrees sin + cos is 1, and at 45 degrees it is about
                ' 1.414.
                Dim Gm As Double = FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Angl * 3.14159265358979 / 180 'ŒX‚«
                Dim Hp As Double = FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Pich
                Dim Aws As Double = FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Aws
                ' A zero Pich makes this Double division infinite rather than throwing.
                FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVsdeg(p) = Aws * Fs * (Math.Sin(Gm) + Math.Cos(Gm)) / Hp * Dnb / fy
                FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVsdeg(p) = rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVsdeg(p) / 1000, 3)
            Else
                FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVsdeg(p) = 0
            End If

            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVydeg(p) = rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdeg(p) + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVsdeg(p), 3)
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.egVdVyd(p) = rnd455(fc * FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dSdeg(p) / FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVydeg(p), 3)

            Select Case FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_iSeg(p) 'ω||©
                Case 5, 6
                    fy = FILE_IO_RT.khn.Gb(1, 1)
                Case Else
                    fy = FILE_IO_RT.khn.Gb(1, 0)
            End Select
            Dim Fwcd As Double = FILE_IO_RT.khn.m_dFwcd(0, 0)
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVwdeg(p) = Fwcd * FILE_IO_Syk.Syk.jbp(n).Sk.m_db * FILE_IO_Syk.Syk.jbp(n).Sk.m_dy(p) / fy
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVwdeg(p) = rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVwdeg(p) / 1000, 3)
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.egVdVwd(p) = rnd455(fc * FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dSdeg(p) / FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVwdeg(p), 3)

            'ÄŒÉŒ³ŒŸ“¢I—¹A
            m = m + 1
            ' Stops after the second entry, leaving m at 2.
            If m > 1 Then Exit Do
        Loop

        If FILE_IO_RT.khn.sw_Cal_Gk(3, 0) = 0 Then
            Cal_Genk_Syk_Rnt_eg = 0
        Else
            Dim NumKakuho As Integer = 0
            ' Re-reads the ratios stored above, so each entry contributes 0 to 3 to the count.
            For m = 0 To 1
                If FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.egMdMu(p) > 1 Then NumKakuho += 1
                If FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.egVdVyd(p) > 1 Then NumKakuho += 1
                If FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.egVdVwd(p) > 1 Then NumKakuho += 1
            Next m
            Cal_Genk_Syk_Rnt_eg = NumKakuho
        End If
    End Function
    ''' <summary>
    ''' Uses the m_dBd, m_dBp and m_dBn stored by Cal_Genk_Syk_Rnt_eg; returns the count of failed
    ''' width and stirrup checks over both entries, or 0 when sw_Cal_Gk(3, 1) is 0.
    ''' </summary>
    Public Function Cal_Genk_Syk_Rnt_sg(ByVal n As Integer, ByVal p As Integer) As Integer
        'üŽ@“–‚½‚è‚Ì‚‚³Lwcj‚ئˆ³‘«‰Á“x
        'n:1-‚R
        'p:0:ŽžÝ‚P 1:ŽžÝ‚Q
        '
        Dim m As Integer
        Dim bsg(2) As Double 'ð‰üŽ@‚ÌŒú‚è‚Á‚Ü‚è‰ñ”
        Dim hh1(1) As Double
        Dim hlimK(1) As Double 'Ã–Ú•Ö€
        Dim Lb1 As Double, hh As Double, bb As Double, aa As Double
        Dim Lb2 As Double
        Dim Mu As Double
        Dim Bjb As Double, Sjb As Double, ZA As Double, Ag As Double
        Dim jb As Double, Dzn As Double
        Dim cc As Double, cs As Double, fai As Double
        Dim Sgse As Double
        Dim Bd As Double, Bp As Double, Bn As Double
        Dim Dnb As Double, Gm As Double, Hp As Double, Aws As Double
        Dim SgL As Double 'ƒ}ƒCƒiƒX‚ƪ‚èŽû
        Dim jbt As Double, gftmp As Integer
        Dim NumNG As Integer
        If FILE_IO_RT.khn.sw_HkyCl(2, 0) = 0 Then
            jbt = 1
        Else
            jbt = 1.1
        End If

        Bjb = FILE_IO_Syk.Syk.jbp(n).Sk.m_db
        Sjb = FILE_IO_Syk.Syk.jbp(n).Sk.m_dy(p)
        jb = FILE_IO_RT.khn.m_dNe
        ZA = FILE_IO_Syk.Syk.jbp(n).Sk.mdpw(p)
        Ag = FILE_IO_Syk.Syk.jbp(n).Sk.mdAs(p)
        Dzn = FILE_IO_RT.khn.Gb(1, 2)
        Select Case p
            Case 0
                gftmp = 1
            Case 1
                gftmp = 0
        End Select

        m = 0
        Do
            ' Magnitude of the moment, scaled by 10^6, so the sign of m_dMdsg has no effect.
            Mu = System.Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dMdsg(p)) * 10 ^ 6
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.kksg(p) = -1 * rnd455(jb * Ag / Bjb * (1 - Math.Sqrt(1 + 2 * Bjb * Sjb / jb / Ag)), 6)
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.jjsg(p) = rnd455(Sjb - FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.kksg(p) / 3, 6)

            Lb1 = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.kksg(p)
            Lb2 = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.jjsg(p)

            hh = 1
            ' 15/(fcd + 20) + 0.7; fcd = 30 gives 1.0.
            bb = rnd455(15 / (FILE_IO_RT.khn.m_dFcd(0, 1) + 20) + 0.7, 6)
            ' 5(k + 2)/(7k + 8); TKDan = 1 gives 1.0, and 2 gives 0.909.
            aa = rnd455((5 * (FILE_IO_Syk.Syk.jbp(n).Sk.TKDan(p) + 2)) / (7 * FILE_IO_Syk.Syk.jbp(n).Sk.TKDan(p) + 8), 6)
            ' When sw_Wlim is 0, Cjsg is fixed at 50 for p = 0 and 70 otherwise; the cover rules
            ' below are skipped.
            If FILE_IO_RT.khn.sw_Wlim = 0 Then
                If p = 0 Then
                    FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.Cjsg(p) = 50
                Else
                    FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.Cjsg(p) = 70
                End If
            Else
                ' For DKEI = 25: mode 0 gives 10 + Int(1.25)·10 = 20, mode 1 gives 30/2 = 15, and
                ' mode 2 gives 13; any other mode keeps hh1 from the previous pass.
                Select Case FILE_IO_RT.khn.sw_TK_KBR
                    Case 0
                        hh1(0) = 10 + Int(FILE_IO_Syk.Syk.jbp(n).Sk.DKEI(p, 0) / 20) * 10
                        hh1(1) = 10 + Int(FILE_IO_Syk.Syk.jbp(n).Sk.Kmx(p) / 20) * 10
                    Case 1
                        hh1(0) = Math.Ceiling(FILE_IO_Syk.Syk.jbp(n).Sk.DKEI(p, 0) / 10) * 10 / 2
                        hh1(1) = Math.Ceiling(FILE_IO_Syk.Syk.jbp(n).Sk.Kmx(p) / 10) * 10 / 2
                    Case 2
                        hh1(0) = Math.Ceiling(FILE_IO_Syk.Syk.jbp(n).Sk.DKEI(p, 0) / 2)
                        hh1(1) = Math.Ceiling(FILE_IO_Syk.Syk.jbp(n).Sk.Kmx(p) / 2)
                End Select
                '
                hlimK(0) = FILE_IO_Syk.Syk.jbp(n).Sk.JKTK(p) - hh1(0)
                ' Each limit is the stored distance minus its half-size from above.
                hlimK(1) = FILE_IO_Syk.Syk.jbp(n).Sk.JKBh(p) - hh1(1)
                ' When sw_KBR_mx is set, both limits are capped at 100.
                If FILE_IO_RT.khn.sw_KBR_mx <> 0 Then
                    If hlimK(0) >= 100 Then hlimK(0) = 100
                    If hlimK(1) >= 100 Then hlimK(1) = 100
                End If

                ' sw_SelKBR = 0 takes the smaller of the two limits; otherwise only hlimK(0) is
                ' used.
                If FILE_IO_RT.khn.sw_SelKBR = 0 Then
                    If hlimK(0) < hlimK(1) Then
                        FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.Cjsg(p) = hlimK(0)
                    Else
                        FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.Cjsg(p) = hlimK(1)
                    End If
                Else
                    FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.Cjsg(p) = hlimK(0)
                End If
            End If
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.kkk1(p) = hh
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.kkk2(p) = bb
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.kkk3(p) = aa

            ' Limit is Cjsg·WlimS(p), capped at 100·WlimS(p); the cap binds whenever Cjsg exceeds
            ' 100.
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.wlim(p) = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.Cjsg(p) * FILE_IO_RT.khn.WlimS(p)
            If FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.wlim(p) > 100 * FILE_IO_RT.khn.WlimS(p) Then FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.wlim(p) = 100 * FILE_IO_RT.khn.WlimS(p)

            cc = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.Cjsg(p)
            cs = FILE_IO_Syk.Syk.jbp(n).Sk.cfi(p)
            fai = FILE_IO_Syk.Syk.jbp(n).Sk.Kmn(p)
            ' 2M/(b·k·j); M = 100e6 with the depths traced above gives 2e8/35964224 = 5.561.
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgck(p) = rnd455(2 * Mu / (Bjb * Lb1 * Lb2), 3)
            ' n·σ·(y - k)/k; 15·5.561·291.1/208.9 gives 116.24.
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgse(p) = rnd455(jb * FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgck(p) * (Sjb - Lb1) / Lb1, 3)
            Sgse = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgse(p)

            ' The stress term simplifies to Sgse/Ess, because the 10^3 and 10^6 factors cancel;
            ' Epsf(2) is added to it before the product.
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dwsg(p) = 1.1 * hh * bb * aa * (4 * cc + 0.7 * (cs - fai)) * (Sgse / 10 ^ 3 / (FILE_IO_RT.khn.Ess * 10 ^ 3 / 10 ^ 6) + FILE_IO_RT.khn.Epsf(2))
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dwsg(p) *= jbt
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.wlim(p) *= jbt
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.kkk1(p) = jbt
            ' Called after the jbt scaling so that width and limit are both already scaled.
            Call Set_PdKetaMarume(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dwsg(p), FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.wlim(p), 3)

            Bd = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBd(p)
            Bp = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBp(p)
            Bn = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dBn(p)
            ' Same factors as m_dVcdeg but with Fvcd(0, 1), and divided by Dzn (Gb(1, 2)) instead
            ' of fy.
            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p) = rnd455(Bd * Bp * Bn * FILE_IO_RT.khn.m_dFvcd(0, 1) * Bjb * Sjb / Dzn / 10 ^ 3, 3)

            ' Only when demand exceeds 0.7 of the concrete share is m_dSgwds written; the count
            ' below repeats this test, so a value left from an earlier run is not used.
            If 0.7 * FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p) < FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dSdsg(p) Then
                If FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Kei <> 0 Then
                    If FILE_IO_RT.khn.sw_HriSdn = 0 Then
                        Dnb = FILE_IO_Syk.Syk.jbp(n).Sk.m_dy(p) / 1.15
                    Else
                        Dnb = FILE_IO_Syk.Syk.jbp(n).Sk.m_dy(0) / 1.15
                    End If
                    Gm = FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Angl * 3.14159265358979 / 180 'ŒX‚«
                    Hp = FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Pich
                    Aws = FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Aws

                    ' sw_CalSdn = 0 takes the other case's m_dS; otherwise it takes the larger
                    ' magnitude of the two.
                    If FILE_IO_RT.khn.sw_CalSdn = 0 Then
                        SgL = System.Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dS(0, gftmp))
                        If FILE_IO_RT.khn.sw_SG_case = 0 Then
                            ' (S - K2·Vc)·1000·Pich/(Aws·Dnb·(sin + cos)), then scaled by (Gf·SgL
                            ' + Vc)/(S + Vc).
                            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) = (FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dSdsg(p) - FILE_IO_RT.khn.mdK2 * FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p)) * 10 ^ 3 * Hp / (Aws * Dnb * (Math.Sin(Gm) + Math.Cos(Gm)))
                            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) * (FILE_IO_RT.khn.Gf(0, 0, 2) * SgL + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p)) / (FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dSdsg(p) + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p))
                        Else
                            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) = (FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dVpdsg(p) + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dVrdsg(p) - FILE_IO_RT.khn.mdK2 * FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p)) * 10 ^ 3 * Hp / (Aws * Dnb * (Math.Sin(Gm) + Math.Cos(Gm)))
                            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) * (FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dVpdsg(p) + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p)) / (FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dVpdsg(p) + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dVrdsg(p) + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p))
                        End If
                    Else
                        If System.Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dS(0, 0)) > System.Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dS(0, 1)) Then
                            SgL = System.Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dS(0, 0))
                        Else
                            SgL = System.Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dS(0, 1))
                        End If
                        If FILE_IO_RT.khn.sw_SG_case = 0 Then
                            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) = (FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dSdsg(p) - FILE_IO_RT.khn.mdK2 * FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p)) * 10 ^ 3 * Hp / (Aws * Dnb * (Math.Sin(Gm) + Math.Cos(Gm)))
                            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) * (FILE_IO_RT.khn.Gf(0, 0, 2) * SgL + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p)) / (FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dSdsg(p) + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p))
                        Else
                            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) = (FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dVpdsg(p) + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dVrdsg(p) - FILE_IO_RT.khn.mdK2 * FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p)) * 10 ^ 3 * Hp / (Aws * Dnb * (Math.Sin(Gm) + Math.Cos(Gm)))
                            FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) = FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) * (FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dVpdsg(p) + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p)) / (FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dVpdsg(p) + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dVrdsg(p) + FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p))
                        End If
                    End If
                    FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) = rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p), 3)
                    Call Set_PdKetaMarume(FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p), FILE_IO_RT.khn.TKsg, 3)
                Else
                    FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) = 0
                End If
            End If

            m = m + 1
            If m > 1 Then Exit Do
        Loop

        NumNG = 0
        For m = 0 To 1
            ' A width above its limit adds one; each entry can add at most 2, so the total is at
            ' most 4.
            If FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dwsg(p) > FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.wlim(p) Then NumNG += 1
            If 0.7 * FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dVcdsg(p) < FILE_IO_Syk.Syk.jbp(n).Hr(m).Rns.m_dSdsg(p) Then
                If FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Kei = 0 Then
                    NumNG += 1
                ElseIf FILE_IO_Syk.Syk.jbp(n).Hr(m).Rng.m_dSgwds(p) > FILE_IO_RT.khn.TKsg Then
                    NumNG += 1
                End If
            End If
        Next m

        ' The count is computed whether or not the switch is set; only the return value depends on
        ' it.
        If FILE_IO_RT.khn.sw_Cal_Gk(3, 1) = 0 Then
            Cal_Genk_Syk_Rnt_sg = 0
        Else
            Cal_Genk_Syk_Rnt_sg = NumNG
        End If
    End Function


End Module

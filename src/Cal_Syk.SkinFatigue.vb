' Runs a fatigue check for member n and face p. It reads section data from Syk.jbp(n).Sk and
' settings from khn, and writes every intermediate and result into Syk.jbp(n).Sr and into
' Syk.jbp(n).Hr(x).Skr for x = 0 and x = 1. For each x it derives neutral-axis depth and stresses
' from two moments, then builds blocks of stress level and cycle count. It turns those blocks into
' equivalent cycle counts and forms steel, concrete-compression and shear fatigue strengths and
' ratios, plus a stirrup check when Sk.HTK.Kei is positive. The scratch arrays sigt and sigc are
' shared by all these stages, so each stage fills them before reading them; the function returns 0
' whether it computes or skips.
Partial Module Cal_Syk

    '-------------------------------------------------------------------------------
    '　疲労照査
    '-------------------------------------------------------------------------------
    Function Cal_Genk_Syk_Skr_hg(
                                ByVal n As Integer, ByVal p As Integer
                               ) As Integer

        Dim x As Integer
        Dim i As Integer
        Dim j As Integer
        Dim lb(1) As Double         'As/As2
        Dim m_dNp As Double
        Dim m_keta As Double
        Dim m_keta1 As Double
        Dim m_max As Double
        Dim pw1 As Double
        Dim pw2 As Double
        Dim nb As Double
        Dim Ss As Double

        Dim o As Double
        Dim q As Double
        Dim r As Double

        Dim Nm As Double
        ' Shared scratch lists of per-block stress levels, indexed 0 to Num-1 or Nns-1; the shear
        ' and stirrup stages overwrite what the bending stage left here.
        Dim sigt(100) As Double
        Dim sigc(100) As Double
        Dim sgp(1) As Double
        Dim sgc(1) As Double

        'Fsr
        Dim CHpjb As Double
        Dim CHpjsg As Double
        Dim Sgpe As Double
        Dim sgFc0 As Double
        ' Fixed factor applied to the compression stress sgc in Bc, Fcrd and the concrete ratio,
        ' so all three stay consistent.
        Dim mdK5 As Double = 0.75
        'Fcr
        Dim N0 As Double
        Dim AaAc As Double
        Dim Cc As Double
        Dim Ne As Double

        'Vcd
        Dim Vpd As Double
        Dim Vrs As Double
        Dim Vdd As Double
        Dim Bd As Double
        Dim Bp As Double
        Dim Bn As Double

        '水圧
        Dim Aw As Double
        Dim Hw As Double
        Dim dsin As Double
        Dim Pi As Double
        Dim nsgokakokei As Double
        Dim sgWpo As Double
        Dim sgWro As Double

        ' Only members below Syk.np(0) can be switched off. n Mod 6 folds onto three switch rows
        ' symmetrically: residues 0 and 5 use row 0, 1 and 4 use row 1, 2 and 3 use row 2. For
        ' example n = 7 gives 1, so row 1 is tested, and a 0 there skips everything.
        If n < Syk.np(0) Then

            x = n Mod 6

            Select Case x
                Case 0, 5
                    If khn.sw_SykRnt(0, 1) = 0 Then
                        GoTo Loop_End
                    End If
                Case 1, 4
                    If khn.sw_SykRnt(1, 1) = 0 Then
                        GoTo Loop_End
                    End If
                Case 2, 3
                    If khn.sw_SykRnt(2, 1) = 0 Then
                        GoTo Loop_End
                    End If
            End Select
        End If

        ' Material and factor values read once here; Cc and CHpjsg are read again later because
        ' the shear and stirrup stages need them fresh.
        m_dNp = khn.m_dNp
        CHpjb = khn.m_dFcd(1, 2)
        N0 = khn.m_dFud(2)
        CHpjsg = khn.Gm(1, 2)
        AaAc = khn.Gi(1, 5)
        Cc = khn.Gb(0, 3)

        ' sw_TKhg picks the value that sets Ne below: the larger of the two Kmx entries when it is
        ' 0, otherwise the smaller of the two Kmn entries.
        If khn.sw_TKhg = 0 Then
            If Syk.jbp(n).Sk.Kmx(0) > Syk.jbp(n).Sk.Kmx(1) Then
                m_max = Syk.jbp(n).Sk.Kmx(0)
            Else
                m_max = Syk.jbp(n).Sk.Kmx(1)
            End If
        Else
            If Syk.jbp(n).Sk.Kmn(0) < Syk.jbp(n).Sk.Kmn(1) Then
                m_max = Syk.jbp(n).Sk.Kmn(0)
            Else
                m_max = Syk.jbp(n).Sk.Kmn(1)
            End If
        End If

        ' Both bar areas must be nonzero; otherwise no result for this member is written at all.
        If Syk.jbp(n).Sk.mdAs(0) = 0 Or Syk.jbp(n).Sk.mdAs(1) = 0 Then
            GoTo Loop_End
        End If

        ' Two passes share the same section quantities (pwhg, kkhg and Cchg are recomputed
        ' identically on each pass) but read the moments, shears and counts of Hr(x).
        For x = 0 To 1
            ' Reset on every pass because the shear stage sets Cc to khn.Gb(1, 3); without this,
            ' pass 1 would divide the bending ratios by the shear value.
            Cc = khn.Gb(0, 3)
            lb(0) = Syk.jbp(n).Sk.mdAs(0)     'As
            m_keta = Syk.jbp(n).Sk.m_dy(p)
            ' Both ratios divide by the same depth m_keta for face p and by the width m_db;
            ' m_keta1 enters only the nb and Cchg formulas.
            Syk.jbp(n).Sr.pwhg(p, 0) = Marume.rnd455(lb(0) / m_keta / Syk.jbp(n).Sk.m_db, 6)
            lb(1) = Syk.jbp(n).Sk.mdAs(1) 'As2
            m_keta1 = Syk.jbp(n).Sk.mdy2(p)
            Syk.jbp(n).Sr.pwhg(p, 1) = Marume.rnd455(lb(1) / m_keta / Syk.jbp(n).Sk.m_db, 6)
            ' The face decides which ratio counts as the main one: p = 0 takes As as pw1, while p
            ' = 1 swaps the two ratios.
            Select Case p
                Case 0
                    pw1 = Syk.jbp(n).Sr.pwhg(p, 0)
                    pw2 = Syk.jbp(n).Sr.pwhg(p, 1)
                Case 1
                    pw1 = Syk.jbp(n).Sr.pwhg(p, 1)
                    pw2 = Syk.jbp(n).Sr.pwhg(p, 0)
            End Select
            ' Neutral-axis ratio with two layers. Example: m_dNp = 10, pw1 = 0.01, pw2 = 0 gives
            ' -0.1 + Sqrt(0.2 + 0.01) = 0.358258 before rounding.
            nb = Marume.rnd455(-m_dNp * (pw1 + pw2) + Math.Sqrt(2 * m_dNp * (pw1 + m_keta1 * pw2 / m_keta) + m_dNp * m_dNp * (pw1 + pw2) * (pw1 + pw2)), 6)
            'Nb
            Syk.jbp(n).Sr.kkhg(p) = nb
            Sgpe = nb / 3
            ' Lever factor used to turn moment into concrete stress. Continuing the example (pw2 =
            ' 0): 0.358258 / 2 × (1 - 0.119419) ≈ 0.157738.
            Syk.jbp(n).Sr.Cchg(p) = Marume.rnd455(nb / 2 * (1 - nb / 3) + m_dNp * pw2 / nb * (nb - m_keta1 / m_keta) * (1 - m_keta1 / m_keta), 6)

            ' Moment magnitude scaled by 1,000,000; the concrete stress is Ss / (b·d²) / Cchg. The
            ' two steel stresses below scale that stress by m_dNp times a depth ratio.
            Ss = Math.Abs(Syk.jbp(n).Hr(x).Sks.m_dMehg(p)) * 1000000
            Syk.jbp(n).Hr(x).Skr.Sgcehg(p) = Marume.rnd455(Ss / (Syk.jbp(n).Sk.m_db * m_keta * m_keta) / Syk.jbp(n).Sr.Cchg(p), 3)
            Syk.jbp(n).Hr(x).Skr.Sgsehg(p) = Marume.rnd455(Syk.jbp(n).Hr(x).Skr.Sgcehg(p) * m_dNp * (1 - nb) / nb, 3)
            Syk.jbp(n).Hr(x).Skr.Sgtehg(p) = Marume.rnd455(Syk.jbp(n).Hr(x).Skr.Sgcehg(p) * m_dNp * (1 - m_keta1 / nb / m_keta), 3)
            ' The larger of the two steel stresses becomes Sgpehg and is used as the steel stress
            ' from here on.
            If Syk.jbp(n).Hr(x).Skr.Sgsehg(p) > Syk.jbp(n).Hr(x).Skr.Sgtehg(p) Then
                Syk.jbp(n).Hr(x).Skr.Sgpehg(p) = Syk.jbp(n).Hr(x).Skr.Sgsehg(p)
            Else
                Syk.jbp(n).Hr(x).Skr.Sgpehg(p) = Syk.jbp(n).Hr(x).Skr.Sgtehg(p)
            End If

            ' Same chain for the second moment, m_dMhhg. Ss keeps this value and is tested in the
            ' condition below.
            Ss = Math.Abs(Syk.jbp(n).Hr(x).Sks.m_dMhhg(p)) * 1000000
            Syk.jbp(n).Hr(x).Skr.Sgchhg(p) = Marume.rnd455(Ss / (Syk.jbp(n).Sk.m_db * m_keta * m_keta) / Syk.jbp(n).Sr.Cchg(p), 3)
            Syk.jbp(n).Hr(x).Skr.Sgshhg(p) = Marume.rnd455(Syk.jbp(n).Hr(x).Skr.Sgchhg(p) * m_dNp * (1 - nb) / nb, 3)
            Syk.jbp(n).Hr(x).Skr.Sgthhg(p) = Marume.rnd455(Syk.jbp(n).Hr(x).Skr.Sgchhg(p) * m_dNp * (1 - m_keta1 / nb / m_keta), 3)
            If Syk.jbp(n).Hr(x).Skr.Sgshhg(p) > Syk.jbp(n).Hr(x).Skr.Sgthhg(p) Then
                Syk.jbp(n).Hr(x).Skr.Sgphhg(p) = Syk.jbp(n).Hr(x).Skr.Sgshhg(p)
            Else
                Syk.jbp(n).Hr(x).Skr.Sgphhg(p) = Syk.jbp(n).Hr(x).Skr.Sgthhg(p)
            End If

            ' o is the divisor for the cycle count, and q/r is the ratio applied to the last
            ' stress block in modes 0 and 1.
            o = Syk.jbp(n).Hr(x).Sks.m_dSTTKm(p)
            q = Syk.jbp(n).Hr(x).Sks.m_dSRKjm(p)
            r = Syk.jbp(n).Hr(x).Sks.m_dSmTKm(p)

            ' Bending fatigue runs when o and r are both nonzero, or when Ss is nonzero and the
            ' mode is 3, or the mode is 2 with o nonzero. These are the cases where the divisions
            ' below are defined.
            If ((o <> 0 And r <> 0) Or (Ss <> 0 And (Syk.jbp(n).Hr(x).Sks.m_iSrsm(p) = 3 Or (Syk.jbp(n).Hr(x).Sks.m_iSrsm(p) = 2 And o <> 0)))) Then
                ' Index 0 holds the stresses from m_dMehg, which reduce the strengths. Index 1
                ' holds those from m_dMhhg, which are the reference levels for the block ratios.
                sgp(0) = Syk.jbp(n).Hr(x).Skr.Sgpehg(p)
                sgc(0) = Syk.jbp(n).Hr(x).Skr.Sgcehg(p)
                sgp(1) = Syk.jbp(n).Hr(x).Skr.Sgphhg(p)
                sgc(1) = Syk.jbp(n).Hr(x).Skr.Sgchhg(p)

                ' The mode sets the block count Num, each block's stress (sigt for steel, sigc for
                ' concrete) and its cycle count Nsh.
                Select Case Syk.jbp(n).Hr(x).Sks.m_iSrsm(p)

                    Case 0
                        Nm = Marume.rnd455((khn.m_dSum(0) / o) * 1, 0)
                        Syk.jbp(n).Hr(x).Skr.Num(p) = 2
                        sigt(0) = Syk.jbp(n).Hr(x).Skr.Sgphhg(p)
                        sigt(1) = Syk.jbp(n).Hr(x).Skr.Sgphhg(p) * q / r
                        sigc(0) = Syk.jbp(n).Hr(x).Skr.Sgchhg(p)
                        sigc(1) = Syk.jbp(n).Hr(x).Skr.Sgchhg(p) * q / r
                        Syk.jbp(n).Hr(x).Skr.Nsh(p, 0) = Nm
                        Syk.jbp(n).Hr(x).Skr.Nsh(p, 1) = Nm
                    Case 1
                        ' Four blocks at 100%, 90%, 80% and 70% plus one at q/r, the last with
                        ' four times the cycles. Example: m_dSum(0) = 1,000,000 and o = 100 give
                        ' Nm = 4000, so the counts are 4000 ×4 and 16000.
                        Nm = Marume.rnd455((khn.m_dSum(0) / o) * 0.4, 0)
                        Syk.jbp(n).Hr(x).Skr.Num(p) = 5
                        sigt(0) = Syk.jbp(n).Hr(x).Skr.Sgphhg(p) * 1
                        sigt(1) = Syk.jbp(n).Hr(x).Skr.Sgphhg(p) * 0.9
                        sigt(2) = Syk.jbp(n).Hr(x).Skr.Sgphhg(p) * 0.8
                        sigt(3) = Syk.jbp(n).Hr(x).Skr.Sgphhg(p) * 0.7
                        sigt(4) = Syk.jbp(n).Hr(x).Skr.Sgphhg(p) * q / r
                        sigc(0) = Syk.jbp(n).Hr(x).Skr.Sgchhg(p) * 1
                        sigc(1) = Syk.jbp(n).Hr(x).Skr.Sgchhg(p) * 0.9
                        sigc(2) = Syk.jbp(n).Hr(x).Skr.Sgchhg(p) * 0.8
                        sigc(3) = Syk.jbp(n).Hr(x).Skr.Sgchhg(p) * 0.7
                        sigc(4) = Syk.jbp(n).Hr(x).Skr.Sgchhg(p) * q / r
                        Syk.jbp(n).Hr(x).Skr.Nsh(p, 0) = Nm
                        Syk.jbp(n).Hr(x).Skr.Nsh(p, 1) = Nm
                        Syk.jbp(n).Hr(x).Skr.Nsh(p, 2) = Nm
                        Syk.jbp(n).Hr(x).Skr.Nsh(p, 3) = Nm
                        Syk.jbp(n).Hr(x).Skr.Nsh(p, 4) = Nm * 4
                    Case 2
                        ' Equals m_dSum(0) × 2.5 / o.
                        Nm = Marume.rnd455(khn.m_dSum(0) * 0.5 / (o * 0.2), 0)
                        Syk.jbp(n).Hr(x).Skr.Num(p) = 1
                        Syk.jbp(n).Hr(x).Skr.Nsh(p, 0) = Nm
                        sigt(0) = Syk.jbp(n).Hr(x).Skr.Sgphhg(p)
                        sigc(0) = Syk.jbp(n).Hr(x).Skr.Sgchhg(p)
                    Case 3
                        ' Mode 3 uses either a fixed sum with one block, or Taiyo_Nensu × 600 with
                        ' two identical blocks.
                        If khn.sw_Cmve(1) = 0 Then
                            Nm = khn.m_dSum(1)
                            Syk.jbp(n).Hr(x).Skr.Num(p) = 1
                        Else
                            Nm = khn.Taiyo_Nensu * 600
                            Syk.jbp(n).Hr(x).Skr.Num(p) = 2
                        End If
                        Syk.jbp(n).Hr(x).Skr.Nsh(p, 0) = Nm
                        Syk.jbp(n).Hr(x).Skr.Nsh(p, 1) = Nm
                        sigt(0) = Syk.jbp(n).Hr(x).Skr.Sgphhg(p)
                        sigt(1) = Syk.jbp(n).Hr(x).Skr.Sgphhg(p)
                        sigc(0) = Syk.jbp(n).Hr(x).Skr.Sgchhg(p)
                        sigc(1) = Syk.jbp(n).Hr(x).Skr.Sgchhg(p)
                End Select

                Syk.jbp(n).Hr(x).Skr.nnsh(p) = Nm
                sgFc0 = 0.85
                ' Bc = 17 / K, where K is the first factor of Fcrd below. It is clamped to 0 when
                ' sgc(0) × mdK5 exceeds CHpjb and K turns negative.
                Syk.jbp(n).Hr(x).Skr.Bc(p) = Marume.rnd455(17 / (sgFc0 * CHpjb * (1 - sgc(0) * mdK5 / CHpjb)), 6)

                If Syk.jbp(n).Hr(x).Skr.Bc(p) < 0 Then
                    Syk.jbp(n).Hr(x).Skr.Bc(p) = 0
                End If

                ' Both totals must start at zero because they are accumulated with += below.
                Syk.jbp(n).Hr(x).Skr.Njc(p) = 0
                Syk.jbp(n).Hr(x).Skr.Njs(p) = 0

                ' Equivalent steel cycles: Nsh × (sigt/sgp(1))^(1/0.12). The exponent is the
                ' reciprocal of the 0.12 used on Njs in Fsrd. A 90% block gives 0.9^8.333 ≈ 0.416
                ' of its cycles.
                For i = 0 To Syk.jbp(n).Hr(x).Skr.Num(p) - 1
                    If sgp(1) = 0 Then
                        Syk.jbp(n).Hr(x).Skr.nmis(p, i) = 0
                    Else
                        Syk.jbp(n).Hr(x).Skr.nmis(p, i) = Marume.rnd455(Syk.jbp(n).Hr(x).Skr.Nsh(p, i) * (sigt(i) / sgp(1)) ^ 8.333333333333334, 0)
                    End If
                    Syk.jbp(n).Hr(x).Skr.Njs(p) += Syk.jbp(n).Hr(x).Skr.nmis(p, i)
                    ' Once the running total reaches 2,000,000, the loop stops and every remaining
                    ' block is marked -1 so it is not read as a count.
                    If Syk.jbp(n).Hr(x).Skr.Njs(p) >= 2000000 Then
                        For j = i + 1 To Syk.jbp(n).Hr(x).Skr.Num(p) - 1
                            Syk.jbp(n).Hr(x).Skr.nmis(p, j) = -1
                        Next
                        Exit For
                    End If
                Next
                ' Equivalent concrete cycles scale by 10^(Bc × stress difference). A block at
                ' sgc(1) keeps its own count, lower blocks give fewer cycles, and Bc = 0 leaves
                ' every count unchanged.
                For i = 0 To Syk.jbp(n).Hr(x).Skr.Num(p) - 1
                    Syk.jbp(n).Hr(x).Skr.nmic(p, i) = Marume.rnd455(Syk.jbp(n).Hr(x).Skr.Nsh(p, i) * 10 ^ (Syk.jbp(n).Hr(x).Skr.Bc(p) * (sigc(i) - sgc(1))), 0)
                    Syk.jbp(n).Hr(x).Skr.Njc(p) += Syk.jbp(n).Hr(x).Skr.nmic(p, i)
                    If Syk.jbp(n).Hr(x).Skr.Njc(p) >= 2000000 Then
                        For j = i + 1 To Syk.jbp(n).Hr(x).Skr.Num(p) - 1
                            Syk.jbp(n).Hr(x).Skr.nmic(p, j) = -1
                        Next
                        Exit For
                    End If
                Next

                ' Example: m_max = 19 gives Ne = 0.753, so 190 × 10^Ne ≈ 1075.8 before dividing by
                ' Njs^0.12.
                Ne = 1 * (0.81 - 0.003 * m_max)
                ' Zero cycles would make Njs^0.12 zero, so strength and ratio are both set to 0.
                If Syk.jbp(n).Hr(x).Skr.Njs(p) = 0 Then
                    Syk.jbp(n).Hr(x).Skr.Fsrd(p) = 0
                    Syk.jbp(n).Hr(x).Skr.hgSgFsrd(p) = 0
                Else
                    Syk.jbp(n).Hr(x).Skr.Fsrd(p) = Marume.rnd455(190 * 10 ^ Ne / (Syk.jbp(n).Hr(x).Skr.Njs(p) ^ 0.12) * (1 - sgp(0) / N0) / CHpjsg, 3)
                    Syk.jbp(n).Hr(x).Skr.hgSgFsrd(p) = Marume.rnd455(AaAc * sgp(1) * 1 / (Syk.jbp(n).Hr(x).Skr.Fsrd(p) / Cc), 3)
                End If
                If Syk.jbp(n).Hr(x).Skr.Njc(p) = 0 Then
                    Syk.jbp(n).Hr(x).Skr.Fcrd(p) = 0
                    Syk.jbp(n).Hr(x).Skr.hgSgFcrd(p) = 0
                Else
                    ' Strength falls with log10 of the cycles. Example: Njc = 2,000,000 gives 1 -
                    ' 6.30103/17 ≈ 0.6294 times K.
                    Syk.jbp(n).Hr(x).Skr.Fcrd(p) = Marume.rnd455(sgFc0 * CHpjb * (1 - sgc(0) * mdK5 / CHpjb) * (1 - Marume.Log10(Syk.jbp(n).Hr(x).Skr.Njc(p)) / 17), 3)
                    Syk.jbp(n).Hr(x).Skr.hgSgFcrd(p) = Marume.rnd455(AaAc * sgc(1) * mdK5 / (Syk.jbp(n).Hr(x).Skr.Fcrd(p) / Cc), 3)
                End If
                Set_PdKetaMarume(Syk.jbp(n).Hr(x).Skr.hgSgFsrd(p), 1, 3)
                Set_PdKetaMarume(Syk.jbp(n).Hr(x).Skr.hgSgFcrd(p), 1, 3)
            End If

            ' Shear stage: Vpd is from m_dSehg and Vrs from m_dShhg. o, q and r are reloaded from
            ' the shear fields and follow the same mode rules as bending.
            Vpd = Math.Abs(Syk.jbp(n).Hr(x).Sks.m_dSehg(p))
            Syk.jbp(n).Hr(x).Skr.Vpdhg(p) = Vpd
            Vrs = Math.Abs(Syk.jbp(n).Hr(x).Sks.m_dShhg(p))
            Syk.jbp(n).Hr(x).Skr.Vrdhg(p) = Vrs
            o = Syk.jbp(n).Hr(x).Sks.m_dSTTKs(p)
            q = Syk.jbp(n).Hr(x).Sks.m_dSRKjs(p)
            r = Syk.jbp(n).Hr(x).Sks.m_dSmTKs(p)

            If ((o <> 0 And r <> 0) Or (Vrs <> 0 And (Syk.jbp(n).Hr(x).Sks.m_iSrss(p) = 3 Or (Syk.jbp(n).Hr(x).Sks.m_iSrss(p) = 2 And o <> 0)))) Then

                Select Case Syk.jbp(n).Hr(x).Sks.m_iSrss(p)
                    Case 0
                        Nm = Marume.rnd455(khn.m_dSum(0) / o, 0)
                        Syk.jbp(n).Hr(x).Skr.Nns(p) = 2
                        sigc(0) = Vrs
                        sigc(1) = Vrs * q / r
                        Syk.jbp(n).Hr(x).Skr.Nss(p, 0) = Nm
                        Syk.jbp(n).Hr(x).Skr.Nss(p, 1) = Nm
                    Case 1
                        Nm = Marume.rnd455((khn.m_dSum(0) / o) * 0.4, 0)
                        Syk.jbp(n).Hr(x).Skr.Nns(p) = 5
                        sigc(0) = Vrs * 1
                        sigc(1) = Vrs * 0.9
                        sigc(2) = Vrs * 0.8
                        sigc(3) = Vrs * 0.7
                        sigc(4) = Vrs * q / r
                        Syk.jbp(n).Hr(x).Skr.Nss(p, 0) = Nm
                        Syk.jbp(n).Hr(x).Skr.Nss(p, 1) = Nm
                        Syk.jbp(n).Hr(x).Skr.Nss(p, 2) = Nm
                        Syk.jbp(n).Hr(x).Skr.Nss(p, 3) = Nm
                        Syk.jbp(n).Hr(x).Skr.Nss(p, 4) = Nm * 4
                    Case 2
                        Nm = Marume.rnd455(khn.m_dSum(0) * 0.5 / (o * 0.2), 0)
                        Syk.jbp(n).Hr(x).Skr.Nns(p) = 1
                        Syk.jbp(n).Hr(x).Skr.Nss(p, 0) = Nm
                        sigc(0) = Vrs
                    Case 3
                        If khn.sw_Cmve(p) = 0 Then
                            Nm = khn.m_dSum(1)
                            Syk.jbp(n).Hr(x).Skr.Nns(p) = 1
                        Else
                            Nm = khn.Taiyo_Nensu * 600
                            Syk.jbp(n).Hr(x).Skr.Nns(p) = 2
                        End If
                        Syk.jbp(n).Hr(x).Skr.Nss(p, 0) = Nm
                        Syk.jbp(n).Hr(x).Skr.Nss(p, 1) = Nm
                        sigc(0) = Vrs
                        sigc(1) = Vrs
                End Select

                Syk.jbp(n).Hr(x).Skr.nnss(p) = Nm
                Bd = Syk.jbp(n).Hr(x).Skr.m_dBd(p)
                Bp = Syk.jbp(n).Hr(x).Skr.m_dBp(p)
                Bn = Syk.jbp(n).Hr(x).Skr.m_dBn(p)
                ' The shear factor replaces the bending Cc from here until the next pass resets
                ' it.
                Cc = khn.Gb(1, 3)
                AaAc = khn.Gi(1, 5)
                ' Shear capacity from the three factors, m_dFvcd(1, 2), the web width m_dbw and
                ' depth m_keta.
                Syk.jbp(n).Hr(x).Skr.Vcdhg(p) = Marume.rnd455(Bd * Bp * Bn * khn.m_dFvcd(1, 2) * Syk.jbp(n).Sk.m_dbw * m_keta / Cc / 1000, 3)
                Vdd = Syk.jbp(n).Hr(x).Skr.Vcdhg(p)
                Syk.jbp(n).Hr(x).Skr.Nkc(p) = 0
                For i = 0 To Syk.jbp(n).Hr(x).Skr.Nns(p) - 1
                    ' Cycles are 10^(11 × (1 - sigc/(Vdd - Vpd))), and 2,000,000 is used when the
                    ' exponent exceeds 7. Example: a ratio of 0.3 gives 7.7, so 2,000,000; a ratio
                    ' of 0.5 gives 10^5.5 ≈ 316,228.
                    If (11 * (1 - sigc(i) / (Vdd - Vpd))) > 7 Then
                        Syk.jbp(n).Hr(x).Skr.nsic(p, i) = Marume.rnd455(2000000, 3)
                    Else
                        Syk.jbp(n).Hr(x).Skr.nsic(p, i) = Marume.rnd455(10 ^ (11 * (1 - sigc(i) / (Vdd - Vpd))), 3)
                    End If
                    Syk.jbp(n).Hr(x).Skr.Nkc(p) += Syk.jbp(n).Hr(x).Skr.nsic(p, i)
                    If Syk.jbp(n).Hr(x).Skr.Nkc(p) >= 2000000 Then
                        For j = i + 1 To Syk.jbp(n).Hr(x).Skr.Nns(p) - 1
                            Syk.jbp(n).Hr(x).Skr.nsic(p, j) = -1
                        Next
                        Exit For
                    End If
                Next
                ' A near-zero total becomes 1 so that log10 below is 0 and Vrcd is the full (Vdd -
                ' Vpd).
                If Math.Abs(Syk.jbp(n).Hr(x).Skr.Nkc(p)) < 0.00001 Then
                    Syk.jbp(n).Hr(x).Skr.Nkc(p) = 1
                End If
                If Syk.jbp(n).Sk.mdAs(p) = 0 Then
                    Syk.jbp(n).Hr(x).Skr.Vrcdhg(p) = 0
                    Syk.jbp(n).Hr(x).Skr.hgVrdVrcd(p) = 0
                Else
                    ' Vdd × (1 - Vpd/Vdd) equals Vdd - Vpd, reduced by log10(Nkc)/11.
                    Syk.jbp(n).Hr(x).Skr.Vrcdhg(p) = Marume.rnd455(Vdd * (1 - Vpd / Vdd) * (1 - Marume.Log10(Syk.jbp(n).Hr(x).Skr.Nkc(p)) / 11), 3)
                    Syk.jbp(n).Hr(x).Skr.hgVrdVrcd(p) = Marume.rnd455(AaAc * Vrs / Syk.jbp(n).Hr(x).Skr.Vrcdhg(p), 3)
                End If
                Set_PdKetaMarume(Syk.jbp(n).Hr(x).Skr.hgVrdVrcd(p), 1, 3)

                ' Stirrup check runs only when Kei is positive. Aw is the area, Hw the spacing,
                ' and dsin is the depth divided by 1.15.
                If Syk.jbp(n).Sk.HTK.Kei > 0 Then
                    Aw = Syk.jbp(n).Sk.HTK.Aws
                    Hw = Syk.jbp(n).Sk.HTK.Pich
                    dsin = m_keta / 1.15
                    ' For this angle Math.Sin + Math.Cos evaluates to about 1, so the denominator
                    ' is about Aw × dsin.
                    Pi = 1.570796326794895
                    nsgokakokei = khn.mdK2

                    ' One stress is computed from the shear beyond nsgokakokei × Vdd and split in
                    ' proportion: Vrs/(Vpd+Vrs+Vdd) for Sgwrdhg and (Vpd+Vdd)/(Vpd+Vrs+Vdd) for
                    ' Sgwpdhg.
                    Syk.jbp(n).Hr(x).Skr.Sgwrdhg(p) = Marume.rnd455((Vpd + Vrs - nsgokakokei * Vdd) * Hw / (Aw * dsin * (Math.Sin(Pi) + Math.Cos(Pi))) * Vrs / (Vpd + Vrs + Vdd) * 1000, 3)
                    Syk.jbp(n).Hr(x).Skr.Sgwpdhg(p) = Marume.rnd455((Vpd + Vrs - nsgokakokei * Vdd) * Hw / (Aw * dsin * (Math.Sin(Pi) + Math.Cos(Pi))) * (Vpd + Vdd) / (Vpd + Vrs + Vdd) * 1000, 3)
                    sgWpo = Syk.jbp(n).Hr(x).Skr.Sgwpdhg(p)              'sgWp
                    sgWro = Syk.jbp(n).Hr(x).Skr.Sgwrdhg(p)              'sgWr

                    Syk.jbp(n).Hr(x).Skr.Nks(p) = 0
                    For i = 0 To Syk.jbp(n).Hr(x).Skr.Nns(p) - 1
                        ' Each shear block in sigc is turned into a stirrup stress with the same
                        ' formula, replacing the shear stress with the block's value. The results
                        ' overwrite sigt.
                        sigt(i) = (Vpd + sigc(i) - nsgokakokei * Vdd) * Hw / (Aw * dsin * (Math.Sin(Pi) + Math.Cos(Pi))) * sigc(i) / (Vpd + sigc(i) + Vdd) * 1000
                        sigt(i) = Marume.rnd455(sigt(i), 3)
                        ' Negative block stresses, or a reference sgWro of zero or below, add no
                        ' cycles.
                        If sigt(i) < 0 Or sgWro < 0 Then
                            Syk.jbp(n).Hr(x).Skr.nsis(p, i) = 0
                        Else
                            If sgWro = 0 Then
                                Syk.jbp(n).Hr(x).Skr.nsis(p, i) = 0
                            Else
                                Syk.jbp(n).Hr(x).Skr.nsis(p, i) = Marume.rnd455(Syk.jbp(n).Hr(x).Skr.Nss(p, i) * ((sigt(i) / sgWro) ^ 8.333333333333334), 0)
                                ' A block never counts more cycles than it actually has.
                                If Syk.jbp(n).Hr(x).Skr.nsis(p, i) > Syk.jbp(n).Hr(x).Skr.Nss(p, i) Then
                                    Syk.jbp(n).Hr(x).Skr.nsis(p, i) = Syk.jbp(n).Hr(x).Skr.Nss(p, i)
                                End If
                            End If
                        End If
                        Syk.jbp(n).Hr(x).Skr.Nks(p) += Syk.jbp(n).Hr(x).Skr.nsis(p, i)
                        If Syk.jbp(n).Hr(x).Skr.Nks(p) >= 2000000 Then
                            For j = i + 1 To Syk.jbp(n).Hr(x).Skr.Nns(p) - 1
                                Syk.jbp(n).Hr(x).Skr.nsis(p, j) = -1
                            Next
                            Exit For
                        End If
                    Next

                    ' Same strength form as Fsrd, with the diameter Kei in place of m_max and
                    ' sgWpo in place of sgp(0). A total of 0 again gives 0 for strength and ratio.
                    Ne = 1 * (0.81 - 0.003 * Syk.jbp(n).Sk.HTK.Kei)
                    CHpjsg = khn.Gm(1, 2)

                    If Syk.jbp(n).Hr(x).Skr.Nks(p) = 0 Then
                        Syk.jbp(n).Hr(x).Skr.Fwsrd(p) = 0
                        Syk.jbp(n).Hr(x).Skr.hgSgFwsrd(p) = 0
                    Else
                        Syk.jbp(n).Hr(x).Skr.Fwsrd(p) = Marume.rnd455(190 * 10 ^ Ne / (Syk.jbp(n).Hr(x).Skr.Nks(p) ^ 0.12) * (1 - sgWpo / khn.m_dFud(2)) / CHpjsg, 3)
                        Syk.jbp(n).Hr(x).Skr.hgSgFwsrd(p) = Marume.rnd455(AaAc * Syk.jbp(n).Hr(x).Skr.Sgwrdhg(p) / (Syk.jbp(n).Hr(x).Skr.Fwsrd(p) / khn.Gb(1, 3)), 3)
                    End If
                    Set_PdKetaMarume(Syk.jbp(n).Hr(x).Skr.hgSgFwsrd(p), 1, 3)
                End If
            End If
        Next

' Skip target: on any skip no result field is changed, and the function still returns 0.
Loop_End:

        Cal_Genk_Syk_Skr_hg = 0

    End Function

End Module

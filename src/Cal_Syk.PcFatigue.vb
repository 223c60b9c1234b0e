' Runs a fatigue check for member n at slot p, once for each of Hr(0) and Hr(1). For each m, it
' turns the moment amplitude m_dMhhg(m) into a stress and picks a loading spectrum by m_iSrsm(m).
' It then counts allowable cycles per amplitude level for steel (nmis, summed into Njs) and for
' concrete (nmic, summed into Njc). The concrete total sets the reduced strength Fcrd and the
' ratio hgSgFcrd. Results are written into Syk.jbp(n).Hr(mcal).Skg, and Sgcehg(p) is copied from
' m_dSg_ej(0, p) before the m loop.
Option Strict Off
Option Explicit On
Partial Module Cal_Syk

    ''' <summary>
    ''' p = 0 divides the moment by wu(2); any other p divides it by wl(2).
    ''' </summary>
    Public Sub Cal_Genk_Syk_PC_hg(ByVal n As Integer, ByVal p As Integer)
        'H23 6/21 Genk_Syk 改 (鉄骨)ｶﾞｾｯﾄ

        Dim j_Renamed As Integer
        Dim m As Integer

        ' Amplitude levels per spectrum entry k, dSg_PC_Ten for steel and dCg_PC_Ten for concrete;
        ' at most five entries are filled.
        Dim dSg_PC_Ten(100), dCg_PC_Ten(100) As Double
        ' Index 0 holds the absolute constant stress and index 1 the absolute amplitude; dMhhg and
        ' dSGtyo get identical values because Sgpehg and Sgphhg are copies of Sgcehg and Sgchhg.
        Dim dMhhg(1) As Double
        Dim dSGtyo(1) As Double
        Dim dsum0 As Double
        Dim d, e, f As Double
        Dim ctt As Double
        Dim Bc As Double
        Dim Mg_tmp As Double
        Dim pn As Double

        Dim Ec As Double
        Dim SgK1 As Double

        Dim tgs As Double

        Dim Sigb As Double
        Dim Skb As Double
        Dim Sa As Double

        Dim mcal As Integer

        ' Sigb feeds Bc and Fcrd, Skb and SgK1 only scale hgSgFcrd, and tgs = 0.75 weights the
        ' constant stress.
        With khn
            Sigb = .m_dFcd(1, 2)
            Sa = .m_dFud(2)
            Ec = .Gm(1, 2)
            Skb = .Gi(1, 5)
            SgK1 = .Gb(0, 3)

            'GS4階対応 高強度コンクリート
            tgs = 0.75

        End With

        ' Each pass writes Hr(mcal) and reads PC.Hro(mcal).
        mcal = 0
        Do While mcal <= 1
            If n < Syk.np(0) Then
                Select Case (n Mod 6)
                    Case 0, 5
                        If khn.sw_SykSgn(0) = 0 Then
                            j_Renamed = 2 + mcal
                        Else
                            j_Renamed = 0 + mcal
                        End If
                    Case 1, 4
                        If khn.sw_SykSgn(1) = 0 Then
                            j_Renamed = 2 + mcal
                        Else
                            j_Renamed = 0 + mcal
                        End If
                    Case 2, 3
                        If khn.sw_SykSgn(2) = 0 Then
                            j_Renamed = 2 + mcal
                        Else
                            j_Renamed = 0 + mcal
                        End If
                End Select
            Else
                'X1,X2方向
                j_Renamed = 0 + mcal
            End If
            '鉄骨

            Syk.jbp(n).Hr(mcal).Skg.Sgcehg(p) = Syk.jbp(n).Hr(mcal).Skg.m_dSg_ej(0, p) '内柱と鉄骨に作用する応力度(tf/cm2)は同じ

            ' Each m gets its own cycle counts, Njs, Njc and Fcrd.
            For m = 0 To 1
                ' Amplitude stress in t/cm2 is the moment divided by the section value and by
                ' 1000, passed through rnd455 with argument 1.
                If p = 0 Then
                    Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m) = rnd455(Syk.jbp(n).Hr(mcal).Sks.m_dMhhg(m) / Math.Abs(Syk.jbp(n).PC.Hro(mcal).wu(2)) / 1000, 1) '圧縮縁(t/cm2)
                Else
                    Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m) = rnd455(Syk.jbp(n).Hr(mcal).Sks.m_dMhhg(m) / Math.Abs(Syk.jbp(n).PC.Hro(mcal).wl(2)) / 1000, 1) '圧縮縁(t/cm2)
                End If
                ' Scaled absolute moment, used only to test below whether any moment exists.
                Mg_tmp = Math.Abs(Syk.jbp(n).Hr(mcal).Sks.m_dMhhg(m)) * 1000000.0#
                Syk.jbp(n).Hr(mcal).Skg.Sgpehg(p) = Syk.jbp(n).Hr(mcal).Skg.Sgcehg(p)
                Syk.jbp(n).Hr(mcal).Skg.Sgphhg(p, m) = Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m)

                '柱梁耐力比
                d = Syk.jbp(n).Hr(mcal).Sks.m_dSTTKm(m) '梁全塑性モーメント
                e = Syk.jbp(n).Hr(mcal).Sks.m_dSRKjm(m) '柱脚塑性強度
                f = Syk.jbp(n).Hr(mcal).Sks.m_dSmTKm(m) '柱の全塑性モーメント

                ' Cases 0 and 1 of m_iSrsm can pass only through the first clause, so d and f are
                ' nonzero there when dividing. Case 2 also needs d nonzero, and case 3 needs only
                ' a nonzero moment.
                If (d <> 0 And f <> 0) Or (Mg_tmp <> 0 And (Syk.jbp(n).Hr(mcal).Sks.m_iSrsm(m) = 3 Or (Syk.jbp(n).Hr(mcal).Sks.m_iSrsm(m) = 2 And d <> 0))) Then     '梁が存在する
                    dMhhg(0) = Syk.jbp(n).Hr(mcal).Skg.Sgpehg(p)
                    dSGtyo(0) = Syk.jbp(n).Hr(mcal).Skg.Sgcehg(p)
                    dMhhg(1) = Syk.jbp(n).Hr(mcal).Skg.Sgphhg(p, m)
                    dSGtyo(1) = Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m)
                    For k As Integer = 0 To 1
                        dMhhg(k) = Math.Abs(dMhhg(k))
                        dSGtyo(k) = Math.Abs(dSGtyo(k))
                    Next k
                    Select Case Syk.jbp(n).Hr(mcal).Sks.m_iSrsm(m)
                        ' Two levels, the full amplitude and the amplitude times e/f, each with
                        ' m_dSum(0)/d cycles; m_dSum(0) = 1000 and d = 2 give 500 per level.
                        Case 0
                            ctt = rnd455(khn.m_dSum(0) / d * 1, 0)
                            Syk.jbp(n).Hr(mcal).Skg.Num(p, m) = 2
                            dSg_PC_Ten(0) = Syk.jbp(n).Hr(mcal).Skg.Sgphhg(p, m)
                            dSg_PC_Ten(1) = Syk.jbp(n).Hr(mcal).Skg.Sgphhg(p, m) * e / f
                            dCg_PC_Ten(0) = Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m)
                            dCg_PC_Ten(1) = Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m) * e / f
                            Syk.jbp(n).Hr(mcal).Skg.Nsh(p, 0) = ctt
                            Syk.jbp(n).Hr(mcal).Skg.Nsh(p, 1) = ctt

                        ' Five levels at 1.0, 0.9, 0.8, 0.7 and e/f times the amplitude; m_dSum(0)
                        ' = 1000 and d = 2 give ctt = 200, so Nsh is 200, 200, 200, 200 and 800.
                        Case 1
                            ctt = rnd455(khn.m_dSum(0) / d * 0.4, 0) '制限値C＝0.4
                            Syk.jbp(n).Hr(mcal).Skg.Num(p, m) = 5
                            dSg_PC_Ten(0) = Syk.jbp(n).Hr(mcal).Skg.Sgphhg(p, m) * 1.0
                            dSg_PC_Ten(1) = Syk.jbp(n).Hr(mcal).Skg.Sgphhg(p, m) * 0.9
                            dSg_PC_Ten(2) = Syk.jbp(n).Hr(mcal).Skg.Sgphhg(p, m) * 0.8
                            dSg_PC_Ten(3) = Syk.jbp(n).Hr(mcal).Skg.Sgphhg(p, m) * 0.7
                            dSg_PC_Ten(4) = Syk.jbp(n).Hr(mcal).Skg.Sgphhg(p, m) * e / f

                            dCg_PC_Ten(0) = Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m) * 1.0
                            dCg_PC_Ten(1) = Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m) * 0.9
                            dCg_PC_Ten(2) = Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m) * 0.8
                            dCg_PC_Ten(3) = Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m) * 0.7
                            dCg_PC_Ten(4) = Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m) * e / f
                            Syk.jbp(n).Hr(mcal).Skg.Nsh(p, 0) = ctt
                            Syk.jbp(n).Hr(mcal).Skg.Nsh(p, 1) = ctt
                            Syk.jbp(n).Hr(mcal).Skg.Nsh(p, 2) = ctt
                            Syk.jbp(n).Hr(mcal).Skg.Nsh(p, 3) = ctt
                            Syk.jbp(n).Hr(mcal).Skg.Nsh(p, 4) = ctt * 4

                        ' One full-amplitude level with m_dSum(0)*0.5/(0.2*d) cycles, which is
                        ' 2.5*m_dSum(0)/d; 1000 and 2 give 1250.
                        Case 2
                            '一様移動ﾗﾝﾀﾞﾑ入力 半分振幅
                            ctt = rnd455(khn.m_dSum(0) * 0.5 / (d * 0.2), 0)
                            Syk.jbp(n).Hr(mcal).Skg.Nsh(p, 0) = ctt
                            Syk.jbp(n).Hr(mcal).Skg.Num(p, m) = 1
                            dSg_PC_Ten(0) = Syk.jbp(n).Hr(mcal).Skg.Sgphhg(p, m)
                            dCg_PC_Ten(0) = Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m)

                        ' Both levels carry the full amplitude. With sw_Cmve(1) = 0, one level of
                        ' m_dSum(1) cycles is counted; otherwise two levels of Taiyo_Nensu*600 are
                        ' counted, so 50 gives 30000.
                        Case 3
                            '長周期地震波
                            If khn.sw_Cmve(1) = 0 Then      'H23 6/21 Genk_Syk 改
                                ctt = khn.m_dSum(1)
                                Syk.jbp(n).Hr(mcal).Skg.Num(p, m) = 1
                            Else
                                ctt = khn.Taiyo_Nensu * 600.0
                                Syk.jbp(n).Hr(mcal).Skg.Num(p, m) = 2
                            End If

                            Syk.jbp(n).Hr(mcal).Skg.Nsh(p, 0) = ctt
                            Syk.jbp(n).Hr(mcal).Skg.Nsh(p, 1) = ctt
                            dSg_PC_Ten(0) = Syk.jbp(n).Hr(mcal).Skg.Sgphhg(p, m)
                            dSg_PC_Ten(1) = Syk.jbp(n).Hr(mcal).Skg.Sgphhg(p, m)
                            dCg_PC_Ten(0) = Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m)
                            dCg_PC_Ten(1) = Syk.jbp(n).Hr(mcal).Skg.Sgchhg(p, m)

                    End Select
                    ' Keeps the base cycle count per m, while Nsh is indexed by level and shared
                    ' by both m.
                    Syk.jbp(n).Hr(mcal).Skg.nnsh(p, m) = ctt
                    pn = 0.85
                    ' Bc = 17/(0.85*(Sigb - 0.75*constant stress)); Sigb = 0.3 and stress 0.04
                    ' give 17/0.2295 ≈ 74.07.
                    Bc = 17.0 / (pn * Sigb * (1.0 - dSGtyo(0) * tgs / Sigb))
                    Syk.jbp(n).Hr(mcal).Skg.Bc(p) = rnd455(Bc, 6)
                    ' A constant stress above Sigb/0.75 makes Bc negative; clamping it to zero
                    ' makes every concrete count equal Nsh.
                    If Syk.jbp(n).Hr(mcal).Skg.Bc(p) < 0 Then Syk.jbp(n).Hr(mcal).Skg.Bc(p) = 0.0

                    Syk.jbp(n).Hr(mcal).Skg.Njc(p, m) = 0.0
                    Syk.jbp(n).Hr(mcal).Skg.Njs(p, m) = 0.0
                    ' The 1.0 level keeps Nsh(k), and a 0.9 level keeps 0.9^8.333 ≈ 0.416 of it,
                    ' so 200 cycles give 83.
                    For k As Integer = 0 To Syk.jbp(n).Hr(mcal).Skg.Num(p, m) - 1
                        ' A zero amplitude gives zero steel cycles instead of dividing by zero.
                        If dMhhg(1) = 0 Then
                            Syk.jbp(n).Hr(mcal).Skg.nmis(p, k, m) = 0 '許容繰り返し数
                        Else
                            Syk.jbp(n).Hr(mcal).Skg.nmis(p, k, m) = rnd455(Syk.jbp(n).Hr(mcal).Skg.Nsh(p, k) * ((Math.Abs(dSg_PC_Ten(k)) / dMhhg(1)) ^ 8.333333333333334), 0) '許容繰り返し数
                        End If
                        Syk.jbp(n).Hr(mcal).Skg.Njs(p, m) += Syk.jbp(n).Hr(mcal).Skg.nmis(p, k, m)
                        ' Once the running total reaches two million, the level that crossed it
                        ' stays, and later levels are set to -1 and left out of Njs.
                        If Syk.jbp(n).Hr(mcal).Skg.Njs(p, m) >= 2.0 * (10 ^ 6) Then
                            For nn As Integer = k + 1 To Syk.jbp(n).Hr(mcal).Skg.Num(p, m) - 1
                                Syk.jbp(n).Hr(mcal).Skg.nmis(p, nn, m) = -1
                            Next nn
                            Exit For
                        End If
                    Next k
                    For k As Integer = 0 To Syk.jbp(n).Hr(mcal).Skg.Num(p, m) - 1
                        ' The exponent is zero at the 1.0 level and negative below it; Bc = 74,
                        ' amplitude 0.05 and level 0.045 give 10^-0.37 ≈ 0.427 of Nsh(k).
                        Syk.jbp(n).Hr(mcal).Skg.nmic(p, k, m) = rnd455(Syk.jbp(n).Hr(mcal).Skg.Nsh(p, k) * (10 ^ (Syk.jbp(n).Hr(mcal).Skg.Bc(p) * (Math.Abs(dCg_PC_Ten(k)) - dSGtyo(1)))), 0) '許容繰り返し数
                        Syk.jbp(n).Hr(mcal).Skg.Njc(p, m) += Syk.jbp(n).Hr(mcal).Skg.nmic(p, k, m)
                        ' Applies the same two-million cutoff as the steel count.
                        If Syk.jbp(n).Hr(mcal).Skg.Njc(p, m) >= 2.0 * (10 ^ 6) Then
                            For nn As Integer = k + 1 To Syk.jbp(n).Hr(mcal).Skg.Num(p, m) - 1
                                Syk.jbp(n).Hr(mcal).Skg.nmic(p, nn, m) = -1
                            Next nn
                            Exit For
                        End If
                    Next k
                    dsum0 = Syk.jbp(n).PC.PCKz(p)

                    ' With no concrete cycles, the strength and the ratio are both reported as
                    ' zero.
                    If (Syk.jbp(n).Hr(mcal).Skg.Njc(p, m) = 0) Then
                        Syk.jbp(n).Hr(mcal).Skg.Fcrd(p, m) = 0.0
                        Syk.jbp(n).Hr(mcal).Skg.hgSgFcrd(p, m) = 0.0
                    Else
                        ' Before rounding this equals (17 - Marume.Log10(Njc))/Bc; with
                        ' Marume.Log10(Njc) = 6, it keeps 11/17 ≈ 0.647 of 0.85*(Sigb -
                        ' 0.75*constant stress).
                        Syk.jbp(n).Hr(mcal).Skg.Fcrd(p, m) = rnd455(pn * Sigb * (1.0 - dSGtyo(0) * tgs / Sigb) * (1.0 - Marume.Log10(Syk.jbp(n).Hr(mcal).Skg.Njc(p, m)) / 17.0), 3)
                        ' Equals Skb*0.75*amplitude*SgK1/Fcrd, so a lower Fcrd after more cycles
                        ' raises it.
                        Syk.jbp(n).Hr(mcal).Skg.hgSgFcrd(p, m) = rnd455(Skb * dSGtyo(1) * tgs / (Syk.jbp(n).Hr(mcal).Skg.Fcrd(p, m) / SgK1), 3)
                    End If
                End If
            Next m
            ' Moves on to Hr(1), and the loop ends after mcal = 1.
            mcal = mcal + 1
        Loop
    End Sub

End Module

' Runs two checks for member index n, each over entries i = 0 and 1 of Syk.jbp(n).Hr.
' Cal_Genk_Syk_Skr_sg solves a cracked elastic section for index p, derives section stresses, and
' computes m_dwsg to test against wlim. When 0.7·m_dVcdsg falls below m_dSdsg, it also computes
' m_dSgwds to test against khn.TKsg. It stores everything in Skr and returns a count of
' exceedances. Cal_Genk_Syk_Skr_kg reads the p = 1 results to build Dd and Cd, so it must run
' after Cal_Genk_Syk_Skr_sg(n, 1) for the same n.
Option Strict Off
Option Explicit On

Imports AS_MSGBOX
Partial Module Cal_Syk

    ''' <summary>
    ''' Returns how many tests fail across both i, from 0 to 4, or 0 when gated off; p selects the
    ''' element of each per-index array that is read and written.
    ''' </summary>
    Function Cal_Genk_Syk_Skr_sg(ByVal n As Integer, ByVal p As Integer) As Integer

        Dim j As Integer

        Dim w2(2) As Double

        Dim Kmx(1), JKD(1) As Double

        Dim i As Integer, a As Integer, k As Integer
        Dim hh As Double
        Dim mm As Double, mm0 As Double, ss As Double
        Dim aa As Double, dd As Double, ff0 As Double, ff1 As Double, ff2 As Double
        Dim gx As Double, gy As Double, gd As Double, kt As Double
        Dim Lb1 As Double, Lb2 As Double

        Dim eet As Double
        Dim Gk1 As Double

        ' The gate applies only when n < Syk.np(0): n Mod 6 folds the pairs 0/5, 1/4 and 2/3 onto
        ' rows 0, 1 and 2 of sw_SykRnt, so n = 10 gives 4 and reads row 1; a zero there returns
        ' before any Skr value is written.
        If n < Syk.np(0) Then
            a = n Mod 6
            Select Case a
                Case 0, 5
                    If khn.sw_SykRnt(0, 1) = 0 Then Cal_Genk_Syk_Skr_sg = 0 : Exit Function
                Case 1, 4
                    If khn.sw_SykRnt(1, 1) = 0 Then Cal_Genk_Syk_Skr_sg = 0 : Exit Function
                Case 2, 3
                    If khn.sw_SykRnt(2, 1) = 0 Then Cal_Genk_Syk_Skr_sg = 0 : Exit Function
            End Select
        End If

        ' Gk1 later multiplies both m_dwsg and wlim and replaces kkk1, so both sides of the
        ' counting test grow together.
        If khn.sw_HkyCl(1, 0) = 0 Then
            Gk1 = 1.0
        Else
            Gk1 = 1.1
        End If

        Dim BTK As Double, hy1 As Double
        BTK = Syk.jbp(n).Sk.m_db
        hy1 = Syk.jbp(n).Sk.m_dy(p)
        eet = khn.m_dNp
        mm = Syk.jbp(n).Sk.mdpw(p)
        ss = Syk.jbp(n).Sk.mdAs(p)
        kt = khn.Gb(1, 2)

        ' k is the opposite index of p (0 gives 1, 1 gives 0) and is used only for m_dS(0, k) when
        ' sw_CalSdn = 0.
        Select Case p
            Case 0
                k = 1
            Case 1
                k = 0
        End Select

        For i = 0 To 1

            ' With ss = 0 only these four outputs are cleared; Cjsg, wlim and the rest keep
            ' earlier values, and the counting loop still tests them.
            If ss = 0.0 Then
                Syk.jbp(n).Hr(i).Skr.m_dSgse(p) = 0.0
                Syk.jbp(n).Hr(i).Skr.m_dwsg(p) = 0.0
                Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p) = 0.0
                Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) = 0.0
                GoTo NextLine1
            End If

            mm0 = System.Math.Abs(Syk.jbp(n).Hr(i).Sks.m_dMdsg(p)) * 1000000.0#
            ' kksg is the positive root of BTK·x²/2 = eet·ss·(hy1 − x); e.g. BTK = 1000, hy1 =
            ' 500, eet = 15, ss = 2000 give 30·(sqrt(34.33) − 1) ≈ 145.8, and jjsg ≈ 500 − 48.6 =
            ' 451.4.
            Syk.jbp(n).Hr(i).Skr.kksg(p) = -1.0# * rnd455(eet * ss / BTK * (1.0# - System.Math.Sqrt(1.0# + 2.0# * BTK * hy1 / eet / ss)), 6)
            Syk.jbp(n).Hr(i).Skr.jjsg(p) = rnd455(hy1 - Syk.jbp(n).Hr(i).Skr.kksg(p) / 3.0#, 6)
            Lb1 = Syk.jbp(n).Hr(i).Skr.kksg(p)
            Lb2 = Syk.jbp(n).Hr(i).Skr.jjsg(p)

            hh = 1.0#
            aa = rnd455(15.0# / (khn.m_dFcd(1, 1) + 20.0#) + 0.7, 6)
            dd = rnd455(5 * (Syk.jbp(n).Sk.TKDan(p) + 2) / (7 * Syk.jbp(n).Sk.TKDan(p) + 8), 6)

            If khn.sw_Wlim = 0 Then
                If p = 0 Then
                    Syk.jbp(n).Hr(i).Skr.Cjsg(p) = 50.0#
                Else
                    Syk.jbp(n).Hr(i).Skr.Cjsg(p) = 70.0#
                End If
            Else
                ' For a value of 45, mode 0 gives 10 + floor(2.25)·10 = 30, mode 1 gives
                ' ceil(4.5)·10/2 = 25 and mode 2 gives ceil(22.5) = 23; any other mode leaves Kmx
                ' as set on the previous pass, or 0.
                Select Case khn.sw_TK_KBR
                    Case 0
                        Kmx(0) = 10.0# + System.Math.Floor(Syk.jbp(n).Sk.DKEI(p, 0) / 20.0#) * 10.0#
                        Kmx(1) = 10.0# + System.Math.Floor(Syk.jbp(n).Sk.Kmx(p) / 20.0#) * 10.0#
                    Case 1
                        Kmx(0) = System.Math.Ceiling(Syk.jbp(n).Sk.DKEI(p, 0) / 10.0#) * 10.0# / 2.0#
                        Kmx(1) = System.Math.Ceiling(Syk.jbp(n).Sk.Kmx(p) / 10.0#) * 10.0# / 2.0#
                    Case 2
                        Kmx(0) = System.Math.Ceiling(Syk.jbp(n).Sk.DKEI(p, 0) / 2.0#)
                        Kmx(1) = System.Math.Ceiling(Syk.jbp(n).Sk.Kmx(p) / 2.0#)
                End Select
                JKD(0) = Syk.jbp(n).Sk.JKTK(p) - Kmx(0)
                JKD(1) = Syk.jbp(n).Sk.JKBh(p) - Kmx(1)
                ' sw_KBR_mx caps each difference at 100; sw_SelKBR = 0 keeps the smaller
                ' difference, otherwise JKD(0).
                If khn.sw_KBR_mx <> 0 Then
                    If JKD(0) >= 100.0# Then JKD(0) = 100.0#
                    If JKD(1) >= 100.0# Then JKD(1) = 100.0#
                End If
                If khn.sw_SelKBR = 0 Then
                    If JKD(0) < JKD(1) Then
                        Syk.jbp(n).Hr(i).Skr.Cjsg(p) = JKD(0)
                    Else
                        Syk.jbp(n).Hr(i).Skr.Cjsg(p) = JKD(1)
                    End If
                Else
                    Syk.jbp(n).Hr(i).Skr.Cjsg(p) = JKD(0)
                End If
            End If

            Syk.jbp(n).Hr(i).Skr.kkk1(p) = hh
            Syk.jbp(n).Hr(i).Skr.kkk2(p) = aa
            Syk.jbp(n).Hr(i).Skr.kkk3(p) = dd

            Syk.jbp(n).Hr(i).Skr.wlim(p) = Syk.jbp(n).Hr(i).Skr.Cjsg(p) * khn.WlimS(p)

            ' This caps Cjsg's effect on the limit at 100, so Cjsg = 120 gives 100·WlimS(p).
            If Syk.jbp(n).Hr(i).Skr.wlim(p) > 100.0# * khn.WlimS(p) Then Syk.jbp(n).Hr(i).Skr.wlim(p) = 100.0# * khn.WlimS(p)

            gx = Syk.jbp(n).Hr(i).Skr.Cjsg(p)
            gy = Syk.jbp(n).Sk.cfi(p)
            gd = Syk.jbp(n).Sk.Kmn(p)
            ' m_dSgck is 2·mm0/(BTK·x·j) with the root and arm just found; m_dSgse scales it by
            ' eet·(hy1 − x)/x, the similar-triangle ratio from depth x to hy1.
            Syk.jbp(n).Hr(i).Skr.m_dSgck(p) = rnd455(2.0# * mm0 / (BTK * Lb1 * Lb2), 3)
            Syk.jbp(n).Hr(i).Skr.m_dSgse(p) = rnd455(eet * Syk.jbp(n).Hr(i).Skr.m_dSgck(p) * (hy1 - Lb1) / Lb1, 3)

            Dim mdSgse As Double
            mdSgse = Syk.jbp(n).Hr(i).Skr.m_dSgse(p)

            ' mdSgse/1000/(Ess·1000/1e6) reduces to mdSgse/Ess; gx reuses Cjsg, so the same value
            ' drives both wlim and the 4·gx term.
            Syk.jbp(n).Hr(i).Skr.m_dwsg(p) = 1.1# * hh * aa * dd * (4.0# * gx + 0.7 * (gy - gd)) * (mdSgse / 1000.0# / (khn.Ess * 1000.0# / 1000000.0#) + khn.Epsf(1))
            Syk.jbp(n).Hr(i).Skr.m_dwsg(p) *= Gk1
            Syk.jbp(n).Hr(i).Skr.wlim(p) *= Gk1
            Syk.jbp(n).Hr(i).Skr.kkk1(p) = Gk1

            Call CalTool.Set_PdKetaMarume(Syk.jbp(n).Hr(i).Skr.m_dwsg(p), Syk.jbp(n).Hr(i).Skr.wlim(p), 3)

            ff0 = Syk.jbp(n).Hr(i).Skr.m_dBd(p)
            ff1 = Syk.jbp(n).Hr(i).Skr.m_dBp(p)
            ff2 = Syk.jbp(n).Hr(i).Skr.m_dBn(p)

            Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p) = rnd455(ff0 * ff1 * ff2 * khn.m_dFvcd(1, 1) * Syk.jbp(n).Sk.m_dbw * hy1 / kt / 1000.0#, 3)

            ' m_dSgwds is recomputed only when 0.7·m_dVcdsg < m_dSdsg; otherwise it keeps its old
            ' value, which the counting loop reads only under the same condition.
            If 0.7 * Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p) < Syk.jbp(n).Hr(i).Sks.m_dSdsg(p) Then
                If Syk.jbp(n).Sk.HTK.Kei <> 0.0# Then
                    Dim k_hy As Double
                    Dim ccnsa, pich As Double
                    Dim Aws As Double
                    ' k_hy uses m_dy(p), or m_dy(0) when sw_HriSdn is set, over 1.15; the angle
                    ' goes from degrees to radians for the sin + cos term.
                    If khn.sw_HriSdn = 0 Then
                        k_hy = Syk.jbp(n).Sk.m_dy(p) / 1.15
                    Else
                        k_hy = Syk.jbp(n).Sk.m_dy(0) / 1.15
                    End If
                    ccnsa = Syk.jbp(n).Sk.HTK.Angl * 3.14159265358979 / 180.0#
                    pich = Syk.jbp(n).Sk.HTK.Pich
                    Aws = Syk.jbp(n).Sk.HTK.Aws

                    ' The sw_CalSdn branches differ only in mm: the value at index k, or the
                    ' larger of both magnitudes. mm matters only when sw_SG_case = 0.
                    If khn.sw_CalSdn = 0 Then
                        mm = System.Math.Abs(Syk.jbp(n).Hr(i).Sks.m_dS(0, k))

                        If khn.sw_SG_case = 0 Then
                            ' The part of m_dSdsg above mdK2·m_dVcdsg becomes a stress through
                            ' pich/(Aws·k_hy·(sin + cos)) and is scaled by (Gf·mm + Vc)/(Sdsg +
                            ' Vc); the other case uses m_dVpdsg + m_dVrdsg as the total and
                            ' m_dVpdsg in the numerator.
                            Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) = (Syk.jbp(n).Hr(i).Sks.m_dSdsg(p) - khn.mdK2 * Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p)) * 1000.0# * pich / (Aws * k_hy * (Math.Sin(ccnsa) + Math.Cos(ccnsa)))
                            Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) = Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) * (khn.Gf(1, 0, 2) * mm + Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p)) / (Syk.jbp(n).Hr(i).Sks.m_dSdsg(p) + Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p))
                        Else
                            Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) = (Syk.jbp(n).Hr(i).Sks.m_dVpdsg(p) + Syk.jbp(n).Hr(i).Sks.m_dVrdsg(p) - khn.mdK2 * Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p)) * 1000.0# * pich / (Aws * k_hy * (Math.Sin(ccnsa) + Math.Cos(ccnsa)))
                            Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) = Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) * (Syk.jbp(n).Hr(i).Sks.m_dVpdsg(p) + Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p)) / (Syk.jbp(n).Hr(i).Sks.m_dVpdsg(p) + Syk.jbp(n).Hr(i).Sks.m_dVrdsg(p) + Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p))
                        End If
                    Else
                        If System.Math.Abs(Syk.jbp(n).Hr(i).Sks.m_dS(0, 0)) > System.Math.Abs(Syk.jbp(n).Hr(i).Sks.m_dS(0, 1)) Then
                            mm = System.Math.Abs(Syk.jbp(n).Hr(i).Sks.m_dS(0, 0))
                        Else
                            mm = System.Math.Abs(Syk.jbp(n).Hr(i).Sks.m_dS(0, 1))
                        End If

                        If khn.sw_SG_case = 0 Then
                            Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) = (Syk.jbp(n).Hr(i).Sks.m_dSdsg(p) - khn.mdK2 * Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p)) * 1000.0# * pich / (Aws * k_hy * (Math.Sin(ccnsa) + Math.Cos(ccnsa)))
                            Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) = Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) * (khn.Gf(1, 0, 2) * mm + Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p)) / (Syk.jbp(n).Hr(i).Sks.m_dSdsg(p) + Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p))
                        Else
                            Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) = (Syk.jbp(n).Hr(i).Sks.m_dVpdsg(p) + Syk.jbp(n).Hr(i).Sks.m_dVrdsg(p) - khn.mdK2 * Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p)) * 1000.0# * pich / (Aws * k_hy * (Math.Sin(ccnsa) + Math.Cos(ccnsa)))
                            Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) = Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) * (Syk.jbp(n).Hr(i).Sks.m_dVpdsg(p) + Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p)) / (Syk.jbp(n).Hr(i).Sks.m_dVpdsg(p) + Syk.jbp(n).Hr(i).Sks.m_dVrdsg(p) + Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p))
                        End If
                    End If
                    Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) = rnd455(Syk.jbp(n).Hr(i).Skr.m_dSgwds(p), 3)

                    Call CalTool.Set_PdKetaMarume(Syk.jbp(n).Hr(i).Skr.m_dSgwds(p), khn.TKsg, 3)

                Else
                    Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) = 0.0#
                End If
            End If
NextLine1:
        Next i

        ' Each i adds one when m_dwsg exceeds wlim. It adds one more when 0.7·Vc < Sdsg and either
        ' HTK.Kei is zero or m_dSgwds exceeds TKsg. For example, a width failure on i = 0 and a
        ' zero Kei on i = 1 give 2.
        j = 0

        For i = 0 To 1

            If Syk.jbp(n).Hr(i).Skr.m_dwsg(p) > Syk.jbp(n).Hr(i).Skr.wlim(p) Then j = j + 1

            If 0.7 * Syk.jbp(n).Hr(i).Skr.m_dVcdsg(p) < Syk.jbp(n).Hr(i).Sks.m_dSdsg(p) Then
                If Syk.jbp(n).Sk.HTK.Kei = 0.0# Then
                    j = j + 1
                Else
                    If Syk.jbp(n).Hr(i).Skr.m_dSgwds(p) > khn.TKsg Then j = j + 1
                End If
            End If
        Next i

        ' With sw_Cal_Gk(2,1) = 0 every value is still stored, but the result is 0.
        If khn.sw_Cal_Gk(2, 1) = 0 Then
            Cal_Genk_Syk_Skr_sg = 0
        Else
            Cal_Genk_Syk_Skr_sg = j
        End If

    End Function

    ''' <summary>
    ''' Returns 1 if CdClim exceeds 1 on either i, else 0; it uses the same n Mod 6 gate as
    ''' Cal_Genk_Syk_Skr_sg.
    ''' </summary>
    Function Cal_Genk_Syk_Skr_kg(ByVal n As Integer) As Integer

        Dim i As Integer, a As Integer, k As Integer, l As Integer
        Dim Ki As Double, Xgs As Double, a1 As Double, a2 As Double, kou As Double
        Dim Cijx4 As Double, Cijx5 As Double
        Dim FcC(1) As Double

        If n < Syk.np(0) Then
            a = n Mod 6
            Select Case a
                Case 0, 5
                    If khn.sw_SykRnt(0, 1) = 0 Then Cal_Genk_Syk_Skr_kg = 0 : Exit Function
                Case 1, 4
                    If khn.sw_SykRnt(1, 1) = 0 Then Cal_Genk_Syk_Skr_kg = 0 : Exit Function
                Case 2, 3
                    If khn.sw_SykRnt(2, 1) = 0 Then Cal_Genk_Syk_Skr_kg = 0 : Exit Function
            End Select
        End If

        k = 1
        l = 1

        ' With mdAs(1) = 0, only CdClim is cleared on both sides before returning 0.
        If Syk.jbp(n).Sk.mdAs(k) = 0.0# Then
            For i = 0 To 1
                Syk.jbp(n).Hr(i).Skr.CdClim = 0.0#
            Next i
            Cal_Genk_Syk_Skr_kg = 0
            Exit Function
        End If

        ' FcC values multiply the two extra erf terms, so 0 drops a term; FcC(1) also decides
        ' whether C__F is subtracted from Ki.
        FcC(0) = khn.sw_HkyCl(l, 0)
        FcC(1) = khn.sw_HkyCl(l, 1)
        kou = 0
        For i = 0 To 1

            Ki = Syk.jbp(n).Hr(i).Skr.Cjsg(1)
            ' C__F is subtracted only if Ki stays positive: Ki = 50 with C__F = 60 would give −10,
            ' so Ki stays 50.
            If khn.S_Sekkei <> 0 Then
                Ki = Syk.jbp(n).Hr(i).Skr.Cjsg(1) - khn.Cb_sk(l)
            End If

            If FcC(1) <> 0.0# Then
                If Ki - khn.C__F(l) > 0.0# Then Ki = Ki - khn.C__F(l)
            End If

            Syk.jbp(n).Hr(i).Skr.Cjkg(1) = Ki

            If khn.S_Sekkei = 0 Then
                Xgs = 3.0# * (Syk.jbp(n).Hr(i).Skr.m_dSgse(k) / 1000.0# / (khn.Ess * 1000.0# / 1000000.0#) + khn.Epsf(l))
            Else
                Xgs = 1.0# * (Syk.jbp(n).Hr(i).Skr.m_dSgse(k) / 1000.0# / (khn.Ess * 1000.0# / 1000000.0#) + khn.Epsf(l))
            End If

            Xgs = rnd455(Xgs, 6)
            Syk.jbp(n).Hr(i).Skr.m_dwl = Xgs
            a1 = Syk.jbp(n).Hr(i).Skr.m_dwsg(k)
            a2 = Syk.jbp(n).Hr(i).Skr.wlim(k)
            ' A zero Dk or wlim gives Dd = 0 and avoids dividing by a2. Otherwise (m_dwsg/wlim)²
            ' weights Xgs·D0, e.g. 0.5 gives 0.25. S_Sekkei set uses 1.5 instead of the ratio, and
            ' sw_DDcl set takes Dd(l) directly.
            If khn.Dk(l) = 0.0# Or a2 = 0.0# Then
                Syk.jbp(n).Hr(i).Skr.Dd = 0.0#

            ElseIf khn.S_Sekkei = 0 Then
                If khn.sw_DDcl = 0 Then
                    Syk.jbp(n).Hr(i).Skr.Dd = rnd455(khn.Gm(0, 1) * khn.Dk(l) + Xgs * System.Math.Pow(a1 / a2, 2) * khn.D0(l), 6)
                Else
                    Syk.jbp(n).Hr(i).Skr.Dd = rnd455(khn.Dd(l), 6)
                End If
            Else
                If khn.sw_DDcl = 0 Then
                    Syk.jbp(n).Hr(i).Skr.Dd = rnd455(khn.Gm(0, 1) * khn.Dk(l) + Xgs * 1.5 * khn.D0(l), 6)
                Else
                    Syk.jbp(n).Hr(i).Skr.Dd = rnd455(khn.Dd(l), 6)
                End If
            End If

            Cijx4 = Syk.jbp(n).Hr(i).Skr.Dd

            ' With Dd = 0, Cijx5 is 0 and Cd becomes Gcl·C0(l) + Ci(l); otherwise (1 − Cijx5)
            ' scales the Gcl·C0 part.
            If Cijx4 <> 0.0# Then
                Cijx5 = erf(+0.1 / (2.0# * System.Math.Sqrt(khn.Taiyo_Nensu)) * (Ki / System.Math.Sqrt(Cijx4) + khn.C_ep(l) / System.Math.Sqrt(khn.Depd(l)) * (FcC(0)) + khn.C__F(l) / System.Math.Sqrt(khn.D_Fd(l)) * (FcC(1))))
            Else
                Cijx5 = 0.0#
            End If
            Syk.jbp(n).Hr(i).Skr.Cd = rnd455((khn.Gcl * khn.C0(l)) * (1.0# - Cijx5) + khn.Ci(l), 3)

            ' kou latches to 1 once either side's ratio exceeds 1 and is never reset in the loop.
            If Syk.jbp(n).Hr(i).Skr.Cd <> 0.0# Then
                Syk.jbp(n).Hr(i).Skr.CdClim = khn.Gi(1, 4) * Syk.jbp(n).Hr(i).Skr.Cd / khn.Clim(l)
            Else
                Syk.jbp(n).Hr(i).Skr.CdClim = 0.0#
            End If
            If Syk.jbp(n).Hr(i).Skr.CdClim > 1.0# Then
                kou = 1
            End If
        Next i
        Cal_Genk_Syk_Skr_kg = kou

    End Function

End Module

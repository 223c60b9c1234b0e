' Runs bending and shear fatigue checks for member n and face p, writing each result into
' FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng for both entries i = 0 and 1. For each i, the bending part
' derives the compressed-zone ratio and the concrete and bar stresses under level-1 and level-2
' moments. It then splits the level-2 stress into blocks whose cycle counts depend on the
' load-history switch, sums equivalent cycles and turns them into fatigue strengths and check
' ratios. The shear part does the same for concrete shear and, when stirrups exist, for stirrup
' stress. Scratch values such as St, Sc, e1, rrt and Ncy are shared, so each part sets them before
' use.
Option Strict Off
Option Explicit On
Imports System.Math

Partial Module Cal_Syk
    '---------------------------------------------------------------------------------------
    '   曲げ及びせん断に対する疲労照査
    '---------------------------------------------------------------------------------------
    Public Function Cal_Genk_Syk_Rnt_hg(ByVal n As Integer, ByVal p As Integer) As Integer

        ' rrt and aswc feed the bending strength ratios; aswt scales every check ratio, both
        ' bending and shear.
        Dim rrt, rrc, Sgrehg, Kp, aswc, aswt, ptk As Double
        Dim Sgs(1), Sgsp(1), Sgc(1) As Double
        Dim Stc, Sty, Vcd As Double
        Dim MTKmr, Mcr, Msep, Ncy As Double
        ' St and Sc hold the stress of each load block; the shear part reuses them, so their
        ' contents only hold for the part that last filled them.
        Dim St(100), Sc(100) As Double
        Dim i, nns, nnc As Integer
        Dim h, x, y, w As Double
        Dim e1, Cmx As Double
        Dim Bd, Bp, Bn As Double
        Dim Aws, Pich, jd, blb, aws_h, aws_s As Double
        ' Factor applied to the concrete stresses Sgc(0) and Sgc(1) in the concrete fatigue
        ' formulas.
        Dim Kcf As Double = 0.75

        '変数を設定する
        Kp = FILE_IO_RT.khn.m_dNe                       '鉄筋のヤング係数比

        rrc = FILE_IO_RT.khn.m_dFcd(0, 2)              'H15.11.10
        ptk = FILE_IO_RT.khn.m_dFud(2)                 'H15.11.10
        aswc = FILE_IO_RT.khn.Gm(1, 2)                 'H15.11.10
        aswt = FILE_IO_RT.khn.Gi(1, 5)
        rrt = FILE_IO_RT.khn.Gb(0, 3)                  'H15.11.10

        '設計変数の設定
        If FILE_IO_RT.khn.sw_TKhg = 0 Then
            ' With sw_TKhg = 0 the larger of the two Kmx values is taken, otherwise the smaller of
            ' the two Kmn values; Cmx only enters the bar strength exponent e1 = 0.81 - 0.003 *
            ' Cmx.
            If FILE_IO_Syk.Syk.jbp(n).Sk.Kmx(0) > FILE_IO_Syk.Syk.jbp(n).Sk.Kmx(1) Then _
            Cmx = FILE_IO_Syk.Syk.jbp(n).Sk.Kmx(0) Else Cmx = FILE_IO_Syk.Syk.jbp(n).Sk.Kmx(1)
        Else
            If FILE_IO_Syk.Syk.jbp(n).Sk.Kmn(0) < FILE_IO_Syk.Syk.jbp(n).Sk.Kmn(1) Then _
            Cmx = FILE_IO_Syk.Syk.jbp(n).Sk.Kmn(0) Else Cmx = FILE_IO_Syk.Syk.jbp(n).Sk.Kmn(1)
        End If


        For i = 0 To 1
            With FILE_IO_Syk.Syk.jbp(n).Sk
                Sgs(0) = .mdAs(0)  '有効引張鉄筋量
                y = .m_dy(p)
                ' Both bar ratios are divided by the same depth y and width m_db, so pwhg(p,0) and
                ' pwhg(p,1) stay comparable.
                .pwhg(p, 0) = Marume.rnd455(Sgs(0) / y / .m_db, 6) 'H17.05.16

                Sgs(1) = .mdAs(1)  '有効引張鉄筋量
                x = .mdy2(p)
                .pwhg(p, 1) = Marume.rnd455(Sgs(1) / y / .m_db, 6) 'H17.05.16

                Dim Sgs_w As Double, Sgc_w As Double
                ' p picks which bar ratio counts as tension and which as compression: for p = 1
                ' the two ratios swap roles.
                Select Case p
                    Case 0
                        Sgs_w = .pwhg(p, 0) '鉄筋比
                        Sgc_w = .pwhg(p, 1) '圧縮鉄筋比
                    Case 1
                        Sgs_w = .pwhg(p, 1) '鉄筋比
                        Sgc_w = .pwhg(p, 0) '圧縮鉄筋比
                End Select
                ' Solves for the compressed-zone depth ratio from Kp, both bar ratios and the
                ' depth ratio x/y; e.g. Kp = 15, tension ratio 0.01 and no compression bars gives
                ' -0.15 + Sqrt(0.3 + 0.0225) = 0.418.
                h = Marume.rnd455(-Kp * (Sgs_w + Sgc_w) + Sqrt(2 * Kp * (Sgs_w + x * Sgc_w / y) + Kp * Kp * (Sgs_w + Sgc_w) * (Sgs_w + Sgc_w)), 6) 'H17.05.16  '圧縮域比
                .kkhg(p) = h
                Dim Xcr As Double = h / 3.0 'H17.05.16

                ' Section coefficient used as the divisor when turning a moment into a concrete
                ' edge stress; its second term adds the compression bar contribution and is zero
                ' when Sgc_w is zero.
                .Cchg(p) = Marume.rnd455(h / 2.0 * (1 - h / 3.0) + Kp * Sgc_w / h * (h - x / y) * (1 - x / y), 6)

                'レベル1地震時
                'コンクリート応力度
                Sgrehg = System.Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(i).Rns.m_dMehg(p)) * 1000000.0  'H17.05.17
                ' Concrete stress = scaled moment / (m_db * y * y) / Cchg(p); h, Cchg and the
                ' stresses are rounded to 6 and 3 places, so later steps work on rounded values.
                FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgcehg(p) = Marume.rnd455(Sgrehg / (.m_db * y * y) / .Cchg(p), 3) 'H17.05.16

                '鉄筋応力度（圧縮側）（レベル1地震時）
                FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgsehg(p) = Marume.rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgcehg(p) * Kp * (1 - h) / h, 3)   'H17.05.17

                '鉄筋応力度（引張側）（レベル1地震時）
                FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgtehg(p) = Marume.rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgcehg(p) * Kp * (1 - x / h / y), 3)  'H17.05.17

                '最終応力度
                If FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgsehg(p) > FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgtehg(p) Then
                    FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgpehg(p) = FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgsehg(p)
                Else
                    FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgpehg(p) = FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgtehg(p)
                End If

                'ﾚﾍﾞﾙ2地震時
                'コンクリート応力度
                Sgrehg = System.Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(i).Rns.m_dMhhg(p)) * 1000000.0  'H17.05.17
                FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgchhg(p) = Marume.rnd455(Sgrehg / (.m_db * y * y) / .Cchg(p), 3) 'H17.05.16

                '鉄筋応力度（圧縮側）（レベル2地震時）
                FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgshhg(p) = Marume.rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgchhg(p) * Kp * (1 - h) / h, 3)    'H17.05.17

                '鉄筋応力度（引張側）（レベル2地震時）
                FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgthhg(p) = Marume.rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgchhg(p) * Kp * (1 - x / h / y), 3)

                '最終応力度
                If FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgshhg(p) > FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgthhg(p) Then
                    FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgphhg(p) = FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgshhg(p)
                Else
                    FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgphhg(p) = FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng.Sgthhg(p)
                End If

            End With

            '設計変数の設定
            With FILE_IO_Syk.Syk.jbp(n)
                MTKmr = .Hr(i).Rns.m_dSTTKm(p)    'H17.05.16
                rrt = FILE_IO_RT.khn.Gb(0, 3)

                Mcr = .Hr(i).Rns.m_dSRKjm(p)      'H17.05.16
                Msep = .Hr(i).Rns.m_dSmTKm(p)     'H17.05.16
                ' With MTKmr or Msep zero, this block runs only for the load histories that do
                ' not divide by them, as long as Sgrehg is nonzero; Sgrehg now holds the scaled level-2 moment.
                If (MTKmr <> 0.0 And Msep <> 0.0) Or (Sgrehg <> 0.0 And (.Hr(i).Rns.m_iSrsm(p) = 3 Or (.Hr(i).Rns.m_iSrsm(p) = 2 And MTKmr <> 0.0))) Then    'H17.05.16
                    Sgsp(0) = .Hr(i).Rng.Sgpehg(p)

                    Sgc(0) = .Hr(i).Rng.Sgcehg(p)  'コンクリート
                    Sgsp(1) = .Hr(i).Rng.Sgphhg(p)

                    Sgc(1) = .Hr(i).Rng.Sgchhg(p)      'コンクリート

                    ' Load-history switch: case 0 uses two blocks, case 1 five, case 2 one, case 3
                    ' one or two; e.g. in case 1 with m_dSum(0) = 1000 and MTKmr = 10, Ncy = 40
                    ' and the block counts are 40, 40, 40, 40 and 160.
                    Select Case .Hr(i).Rns.m_iSrsm(p)
                        Case 0
                            Ncy = Marume.rnd455((FILE_IO_RT.khn.m_dSum(0) / MTKmr) * 1.0#, 0) 'H15.05.09 整数に変更
                            .Hr(i).Rng.Num(p) = 2
                            St(0) = .Hr(i).Rng.Sgphhg(p)
                            ' The second block scales the level-2 stress by Mcr / Msep.
                            St(1) = .Hr(i).Rng.Sgphhg(p) * Mcr / Msep
                            Sc(0) = .Hr(i).Rng.Sgchhg(p)
                            Sc(1) = .Hr(i).Rng.Sgchhg(p) * Mcr / Msep
                            .Hr(i).Rng.Nsh(p, 0) = Ncy
                            .Hr(i).Rng.Nsh(p, 1) = Ncy    'H15.08.05
                        Case 1
                            Ncy = Marume.rnd455((FILE_IO_RT.khn.m_dSum(0) / MTKmr) * 0.4, 0) 'H15.05.09 整数に変更
                            .Hr(i).Rng.Num(p) = 5
                            St(0) = .Hr(i).Rng.Sgphhg(p) * 1.0
                            St(1) = .Hr(i).Rng.Sgphhg(p) * 0.9
                            St(2) = .Hr(i).Rng.Sgphhg(p) * 0.8
                            St(3) = .Hr(i).Rng.Sgphhg(p) * 0.7

                            St(4) = .Hr(i).Rng.Sgphhg(p) * Mcr / Msep
                            Sc(0) = .Hr(i).Rng.Sgchhg(p) * 1.0
                            Sc(1) = .Hr(i).Rng.Sgchhg(p) * 0.9
                            Sc(2) = .Hr(i).Rng.Sgchhg(p) * 0.8
                            Sc(3) = .Hr(i).Rng.Sgchhg(p) * 0.7

                            Sc(4) = .Hr(i).Rng.Sgchhg(p) * Mcr / Msep
                            .Hr(i).Rng.Nsh(p, 0) = Ncy
                            .Hr(i).Rng.Nsh(p, 1) = Ncy
                            .Hr(i).Rng.Nsh(p, 2) = Ncy
                            .Hr(i).Rng.Nsh(p, 3) = Ncy
                            .Hr(i).Rng.Nsh(p, 4) = Ncy * 4
                        Case 2
                            ' Case 2 halves m_dSum(0) and divides by 0.2 * MTKmr; e.g. 1000 and 10
                            ' give 500 / 2 = 250 cycles.
                            Ncy = Marume.rnd455((FILE_IO_RT.khn.m_dSum(0) * 0.5) / (MTKmr * 0.2), 0)
                            .Hr(i).Rng.Num(p) = 1
                            .Hr(i).Rng.Nsh(p, 0) = Ncy
                            St(0) = .Hr(i).Rng.Sgphhg(p)
                            Sc(0) = .Hr(i).Rng.Sgchhg(p)
                        Case 3
                            ' Case 3 takes the cycle count from m_dSum(1), or from Taiyo_Nensu *
                            ' 600 with two equal blocks when sw_Cmve(1) is nonzero.
                            If FILE_IO_RT.khn.sw_Cmve(1) = 0 Then
                                Ncy = FILE_IO_RT.khn.m_dSum(1)
                                .Hr(i).Rng.Num(p) = 1
                            Else    'H15.08.05
                                Ncy = FILE_IO_RT.khn.Taiyo_Nensu * 600.0
                                .Hr(i).Rng.Num(p) = 2
                            End If
                            .Hr(i).Rng.Nsh(p, 0) = Ncy
                            .Hr(i).Rng.Nsh(p, 1) = Ncy
                            St(0) = .Hr(i).Rng.Sgphhg(p)
                            St(1) = .Hr(i).Rng.Sgphhg(p)
                            Sc(0) = .Hr(i).Rng.Sgchhg(p)     'H15.08.05
                            Sc(1) = .Hr(i).Rng.Sgchhg(p)
                    End Select
                    ' Stores the last Ncy; in case 1 the fifth block carries four times this
                    ' value.
                    .Hr(i).Rng.nnsh(p) = Ncy               'H15.11.10

                    'ひび割れ照査   H15.11.10
                    w = 0.85
                    ' Bc is the slope of the concrete cycle formula; e.g. rrc = 20 and Sgc(0) = 4
                    ' give 1 - 3/20 = 0.85, so Bc = 17 / (0.85 * 20 * 0.85) = 1.176.
                    .Hr(i).Rng.Bc(p) = Marume.rnd455(17.0 / (w * rrc * (1.0 - Sgc(0) * Kcf / rrc)), 6)  'H15.08.05

                    ' When Sgc(0) * 0.75 exceeds rrc the denominator turns negative, and Bc is
                    ' clamped to 0, which makes each concrete block count equal its raw count.
                    If .Hr(i).Rng.Bc(p) < 0 Then .Hr(i).Rng.Bc(p) = 0
                    .Hr(i).Rng.Njc(p) = 0#
                    .Hr(i).Rng.Njs(p) = 0#

                    For nnc = 0 To .Hr(i).Rng.Num(p) - 1 'H15.05.09 -1追加

                        ' A zero reference stress would divide by zero, so every block then
                        ' contributes no bar cycles.
                        If Sgsp(1) = 0 Then
                            .Hr(i).Rng.nmis(p, nnc) = 0
                        Else
                            ' Equivalent cycles = block count * (block stress /
                            ' reference)^(1/0.12); block 0 always has ratio 1, and in case 1 with
                            ' 40 cycles the 0.9, 0.8 and 0.7 blocks add 17, 6 and 2.
                            .Hr(i).Rng.nmis(p, nnc) = Marume.rnd455(.Hr(i).Rng.Nsh(p, nnc) * (St(nnc) / Sgsp(1)) ^ 8.333333333333334, 0)
                        End If
                        .Hr(i).Rng.Njs(p) += .Hr(i).Rng.nmis(p, nnc)  'H15.05.09
                        ' Once the running total reaches 2,000,000 the loop stops and the
                        ' remaining blocks are marked -1, which keeps them out of Njs.
                        If .Hr(i).Rng.Njs(p) >= 2000000 Then
                            For nns = nnc + 1 To .Hr(i).Rng.Num(p) - 1 'H15.05.09 -1追加
                                .Hr(i).Rng.nmis(p, nns) = -1
                            Next nns
                            Exit For
                        End If

                    Next nnc
                    For nnc = 0 To .Hr(i).Rng.Num(p) - 1 'H15.05.09 -1追加
                        ' Concrete cycles = block count * 10^(Bc * (block stress - level-2
                        ' stress)); block 0 gives factor 1, lower stresses give fewer cycles and a
                        ' higher Mcr/Msep block gives more.
                        .Hr(i).Rng.nmic(p, nnc) = Marume.rnd455(.Hr(i).Rng.Nsh(p, nnc) * 10 ^ (.Hr(i).Rng.Bc(p) * (Sc(nnc) - Sgc(1))), 0)
                        .Hr(i).Rng.Njc(p) += .Hr(i).Rng.nmic(p, nnc)  'H15.05.09
                        If .Hr(i).Rng.Njc(p) >= 2000000 Then
                            For nns = nnc + 1 To .Hr(i).Rng.Num(p) - 1 'H15.05.09 -1 追加
                                .Hr(i).Rng.nmic(p, nns) = -1
                            Next nns
                            Exit For
                        End If
                    Next nnc

                    e1 = 1.0 * (0.81 - 0.003 * Cmx)
                    ' A zero cycle total would divide by zero inside the power term, so strength
                    ' and ratio are both reported as 0.
                    If .Hr(i).Rng.Njs(p) = 0 Then   'H15.11.10 '鉄筋の疲労　H15.05.09
                        .Hr(i).Rng.Fsrd(p) = 0
                        .Hr(i).Rng.hgSgFsrd(p) = 0

                    Else
                        ' Strength = 190 * 10^e1 / Njs^0.12 * (1 - level-1 stress / ptk) / aswc;
                        ' e.g. Cmx = 22 gives e1 = 0.744 and 190 * 10^e1 of about 1054 before the
                        ' other factors.
                        .Hr(i).Rng.Fsrd(p) = Marume.rnd455(190.0 * 10 ^ e1 / (.Hr(i).Rng.Njs(p)) ^ 0.12 * (1 - Sgsp(0) / ptk) / aswc, 3) 'H15.11.10
                        ' Check ratio = aswt * level-2 stress * rrt / Fsrd.
                        .Hr(i).Rng.hgSgFsrd(p) = Marume.rnd455(aswt * Sgsp(1) * 1 / (.Hr(i).Rng.Fsrd(p) / rrt), 3)
                    End If
                    If .Hr(i).Rng.Njc(p) = 0 Then
                        .Hr(i).Rng.Fcrd(p) = 0
                        .Hr(i).Rng.hgSgFcrd(p) = 0
                    Else
                        ' Concrete strength falls linearly with Log10 of the cycle total and
                        ' reaches zero at 10^17 cycles; the first factor is the same one whose
                        ' inverse times 17 gave Bc.
                        .Hr(i).Rng.Fcrd(p) = Marume.rnd455(w * rrc * (1.0 - Sgc(0) * Kcf / rrc) * (1.0 - Marume.Log10(.Hr(i).Rng.Njc(p)) / 17.0), 3)
                        ' Concrete ratio uses the level-2 stress times Kcf, matching how Kcf
                        ' enters the strength.
                        .Hr(i).Rng.hgSgFcrd(p) = Marume.rnd455(aswt * Sgc(1) * Kcf / (.Hr(i).Rng.Fcrd(p) / rrt), 3)
                    End If
                    CalTool.Set_PdKetaMarume(.Hr(i).Rng.hgSgFsrd(p), 1, 3) 'H17.05.16
                    CalTool.Set_PdKetaMarume(.Hr(i).Rng.hgSgFcrd(p), 1, 3) 'H17.05.16
                End If
            End With

            'せん断に対する照査
            With FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng
                ' Sty is the absolute level-1 shear and Stc the absolute level-2 shear; both are
                ' also kept as Vpdhg and Vrdhg.
                .Vpdhg(p) = System.Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(i).Rns.m_dSehg(p))
                Sty = .Vpdhg(p)
                .Vrdhg(p) = System.Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(i).Rns.m_dShhg(p))
                Stc = .Vrdhg(p)
                MTKmr = FILE_IO_Syk.Syk.jbp(n).Hr(i).Rns.m_dSTTKs(p)

                Mcr = FILE_IO_Syk.Syk.jbp(n).Hr(i).Rns.m_dSRKjs(p)
                Msep = FILE_IO_Syk.Syk.jbp(n).Hr(i).Rns.m_dSmTKs(p)
                ' Same grouping as the bending check: MTKmr and Msep both nonzero, or a nonzero
                ' level-2 shear Stc with a load history that does not divide by a zero value.
                If (MTKmr <> 0.0 And Msep <> 0.0) Or (Stc <> 0.0 And (FILE_IO_Syk.Syk.jbp(n).Hr(i).Rns.m_iSrss(p) = 3 Or (FILE_IO_Syk.Syk.jbp(n).Hr(i).Rns.m_iSrss(p) = 2 And MTKmr <> 0.0))) Then 'H17.05.16

                    ' Same block split and cycle rules as the bending check, but the shear block
                    ' values go into Sc, and case 3 reads sw_Cmve(p).
                    Select Case FILE_IO_Syk.Syk.jbp(n).Hr(i).Rns.m_iSrss(p)
                        Case 0
                            Ncy = Marume.rnd455(FILE_IO_RT.khn.m_dSum(0) / MTKmr, 0) 'H15.05.09 整数に変更
                            .Nns(p) = 2
                            Sc(0) = Stc
                            Sc(1) = Stc * Mcr / Msep
                            .Nss(p, 0) = Ncy										'H15.08.05
                            .Nss(p, 1) = Ncy										'H15.08.05

                        Case 1
                            Ncy = Marume.rnd455((FILE_IO_RT.khn.m_dSum(0) / MTKmr) * 0.4, 0) 'H15.05.09 整数に変更
                            .Nns(p) = 5             'H15.08.05

                            Sc(0) = Stc * 1.0
                            Sc(1) = Stc * 0.9
                            Sc(2) = Stc * 0.8
                            Sc(3) = Stc * 0.7

                            Sc(4) = Stc * Mcr / Msep

                            .Nss(p, 0) = Ncy
                            .Nss(p, 1) = Ncy
                            .Nss(p, 2) = Ncy
                            .Nss(p, 3) = Ncy
                            .Nss(p, 4) = Ncy * 4
                        Case 2
                            Ncy = Marume.rnd455((FILE_IO_RT.khn.m_dSum(0) * 0.5) / (MTKmr * 0.2), 0)
                            .Nns(p) = 1
                            .Nss(p, 0) = Ncy									    'H15.08.05

                            Sc(0) = Stc
                        Case 3
                            If FILE_IO_RT.khn.sw_Cmve(p) = 0 Then
                                Ncy = FILE_IO_RT.khn.m_dSum(1)
                                .Nns(p) = 1
                            Else    'H15.08.05
                                Ncy = FILE_IO_RT.khn.Taiyo_Nensu * 600.0
                                .Nns(p) = 2
                            End If
                            .Nss(p, 0) = Ncy
                            .Nss(p, 1) = Ncy
                            Sc(0) = Stc
                            Sc(1) = Stc
                    End Select
                    .nnss(p) = Ncy

                    Bd = .m_dBd(p)
                    Bp = .m_dBp(p)
                    Bn = .m_dBn(p)
                    ' rrt is overwritten here for the shear check; the bending check reads
                    ' Gb(0,3) again at the start of each pass.
                    rrt = FILE_IO_RT.khn.Gb(1, 3)
                    aswt = FILE_IO_RT.khn.Gi(1, 5)

                    ' Concrete shear capacity from the three factors Bd, Bp and Bn, the section
                    ' width and depth y, divided by rrt and 1000.
                    .Vcdhg(p) = Marume.rnd455(Bd * Bp * Bn * FILE_IO_RT.khn.m_dFvcd(0, 2) * FILE_IO_Syk.Syk.jbp(n).Sk.m_db * y / rrt / 1000.0, 3) 'H17.05.16

                    Vcd = .Vcdhg(p)
                    'ひび割れに対するせん断照査
                    .Nkc(p) = 0
                    For nnc = 0 To .Nns(p) - 1
                        ' When the exponent 11 * (1 - Sc / (Vcd - Sty)) exceeds 7 the block count
                        ' is set to 2,000,000 instead; e.g. ratio 0.5 gives 10^5.5 = 316228, while
                        ' ratio 0.3 gives 7.7 and takes the cap.
                        If 11.0 * (1.0 - Sc(nnc) / (Vcd - Sty)) > 7.0 Then   'H17.05.16
                            .nsic(p, nnc) = Marume.rnd455(2000000, 3)
                        Else
                            .nsic(p, nnc) = Marume.rnd455(10 ^ (11.0 * (1.0 - Sc(nnc) / (Vcd - Sty))), 3)
                        End If
                        .Nkc(p) += .nsic(p, nnc)
                        ' Reaching 2,000,000 stops the sum, and the remaining blocks are marked -1
                        ' as in the bending loops.
                        If .Nkc(p) >= 2000000 Then
                            For nns = nnc + 1 To .Nns(p) - 1
                                .nsic(p, nns) = -1
                            Next nns
                            Exit For
                        End If

                    Next nnc
                    ' A near-zero total is set to 1 so that Log10 returns 0 and the capacity below
                    ' becomes Vcd - Sty.
                    If Math.Abs(.Nkc(p)) < 0.00001 Then .Nkc(p) = 1 'H16.03.31

                    ' Capacity = (Vcd - Sty) * (1 - Log10(Nkc) / 11); with Nkc = 316228 this
                    ' halves Vcd - Sty.
                    .Vrcdhg(p) = Marume.rnd455(Vcd * (1.0 - Sty / Vcd) * (1.0 - Marume.Log10(.Nkc(p)) / 11.0), 3) 'H17.05.16

                    .hgVrdVrcd(p) = Marume.rnd455(aswt * Stc / .Vrcdhg(p), 3)
                    CalTool.Set_PdKetaMarume(.hgVrdVrcd(p), 1, 3) 'H17.05.16

                    'しま鉄筋に対するせん断照査
                    If FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Kei > 0.0 Then
                        Aws = FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Aws
                        Pich = FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Pich
                        ' e1 is pi/2 here, so Sin(e1) + Cos(e1) is 1 and the stirrup term reduces
                        ' to Pich / (Aws * jd).
                        jd = y / 1.15
                        e1 = 1.570796326794895

                        blb = FILE_IO_RT.khn.mdK2

                        ' Shear left after blb * Vcd is spread over the stirrups and split in
                        ' proportion: Stc / (Sty + Stc + Vcd) for this value and (Sty + Vcd) /
                        ' (Sty + Stc + Vcd) for the next, so the two parts add up to the whole.
                        .Sgwrdhg(p) = Marume.rnd455((Sty + Stc - blb * Vcd) * Pich / (Aws * jd * (Sin(e1) + Cos(e1))) * Stc / (Sty + Stc + Vcd) * 1000.0, 3)

                        .Sgwpdhg(p) = Marume.rnd455((Sty + Stc - blb * Vcd) * Pich / (Aws * jd * (Sin(e1) + Cos(e1))) * (Sty + Vcd) / (Sty + Stc + Vcd) * 1000.0, 3)
                        With FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng
                            aws_h = .Sgwpdhg(p)
                            aws_s = .Sgwrdhg(p)
                        End With

                        With FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng
                            .Nks(p) = 0

                            For nns = 0 To .Nns(p) - 1              'H15.08.05
                                ' Each block's stirrup stress uses the same formula as Sgwrdhg
                                ' with Sc(nns) in place of Stc, so block 0 equals aws_s before
                                ' rounding.
                                St(nns) = (Sty + Sc(nns) - blb * Vcd) * Pich / (Aws * jd * (Sin(e1) + Cos(e1))) * Sc(nns) / (Sty + Sc(nns) + Vcd) * 1000.0
                                St(nns) = Marume.rnd455(St(nns), 3)
                                ' A negative block stress or reference stress adds no cycles, and
                                ' a zero reference is excluded to avoid dividing by zero.
                                If St(nns) < 0 Or aws_s < 0 Then '負の値になることがあるので H11.05.31
                                    .nsis(p, nns) = 0

                                ElseIf aws_s = 0 Then
                                    .nsis(p, nns) = 0							'H15.08.05
                                Else
                                    ' The power uses 1/0.12 as in the bar check, and the result is
                                    ' capped at the block's own cycle count.
                                    .nsis(p, nns) = Marume.rnd455(.Nss(p, nns) * (St(nns) / aws_s) ^ 8.333333333333334, 0)

                                    If .nsis(p, nns) > .Nss(p, nns) Then
                                        .nsis(p, nns) = .Nss(p, nns)    'H18.10.17
                                    End If
                                End If
                                .Nks(p) += .nsis(p, nns)    'H15.08.05
                                If .Nks(p) >= 2000000 Then
                                    For nnc = nns + 1 To .Nns(p) - 1
                                        .nsis(p, nnc) = -1
                                    Next nnc
                                    Exit For
                                End If
                            Next nns

                        End With
                        ' e1 is reset from the stirrup value Kei, replacing the pi/2 used above.
                        e1 = 1.0 * (0.81 - 0.003 * FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Kei)
                        aswc = FILE_IO_RT.khn.Gm(1, 2)
                        With FILE_IO_Syk.Syk.jbp(n).Hr(i).Rng
                            If .Nks(p) <> 0.0 Then
                                ' Stirrup strength follows the bar formula, with the permanent
                                ' share aws_h in place of the level-1 bar stress.
                                .Fwsrd(p) = Marume.rnd455(190.0 * 10 ^ e1 / (.Nks(p)) ^ 0.12 * (1 - aws_h / FILE_IO_RT.khn.m_dFud(2)) / aswc, 3)
                                ' Gb(1,3) is the same value rrt holds here, so the ratio has the
                                ' same form as the shear concrete check.
                                .hgSgFwsrd(p) = Marume.rnd455(aswt * .Sgwrdhg(p) / (.Fwsrd(p) / FILE_IO_RT.khn.Gb(1, 3)), 3)
                            Else
                                .Fwsrd(p) = 0
                                .hgSgFwsrd(p) = 0
                            End If

                            CalTool.Set_PdKetaMarume(.hgSgFwsrd(p), 1, 3) 'H17.05.16
                        End With
                    End If
                End If
            End With
        Next i

        ' Always returns 0; all results are written into the shared member structures.
        Return 0
    End Function

End Module

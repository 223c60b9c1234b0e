' Works through each PC beam record in FILE_IO_Syk.Syk.jbp, computing capacities and
' demand-to-capacity ratios for the seismic check named in the Japanese headers. Cal_Genk_Syk_PC
' sets each side's tensile steel area from PCDN scaled by khn.K_Apk(0). It runs Cal_Genk_Syk_PC_eg
' for every side whose area is nonzero, then calls Cal_Genk_Syk_PC_sg, _kg and _hg for the beam in
' that order. Cal_Genk_Syk_PC_eg repeats its work for the two Hr(W) cases, reading material and
' factor tables from FILE_IO_RT.khn and writing capacities and the ratios egMdMu, egVdVyd and
' egVdVwd into Hr(W).Skg. All inputs and results pass through these shared module-level records,
' not through arguments or return values.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module Cal_Syk

#Region "PC造 梁の検定比"

    '-----------------------------
    '   コンクリート 計画供用期間中の極めてまれに発生する地震動に対する照査
    '       PC  Cal_Syk_PC
    '-----------------------------
    Public Sub Cal_Genk_Syk_PC()

        Dim I, J As Integer

        ' Beam count comes from np(2), so jbp must hold at least np(2) entries.
        For I = 0 To FILE_IO_Syk.Syk.np(2) - 1

            ' J is the side, 0 upper and 1 lower, and is passed as p to Cal_Genk_Syk_PC_eg.
            For J = 0 To 1
                ' kN-m 四捨五入
                FILE_IO_Syk.Syk.jbp(I).PC.m_dAs(J) = Marume.rnd455(FILE_IO_RT.khn.K_Apk(0) * FILE_IO_Syk.Syk.jbp(I).PC.PCDN(J), 1)
                ' The test uses the value after rounding, so a product that rounds to zero also
                ' skips the side, and that side's Skg results keep whatever they held before.
                If FILE_IO_Syk.Syk.jbp(I).PC.m_dAs(J) <> 0 Then
                    Cal_Genk_Syk_PC_eg(I, J)
                End If
            Next

            ' The per-beam routines follow once both sides are done: sg and kg run once per beam,
            ' and hg runs once per side, including sides skipped above.
            Cal_Genk_Syk_PC_sg(I)

            ' コンクリートのせん断応力度の計算

            Cal_Genk_Syk_PC_kg(I)

            '----------------------------------
            '   部材安全度の照査
            '----------------------------
            For J = 0 To 1
                ' 曲げ耐力 部材係数計算
                Cal_Genk_Syk_PC_hg(I, J)
            Next J

        Next I

    End Sub

    '-----------------------------
    '   Y軸に対するPC引張鋼材による抵抗モーメント     Cal_Genk_Syk_PC_eg()
    '
    '       機能        : Y軸に対するPC引張鋼材による抵抗モーメント 
    '       Arg         : n 桁No 
    '                     p 側 0:上側 1:下側 
    '       

    Public Sub Cal_Genk_Syk_PC_eg(ByVal n As Integer, ByVal p As Integer)

        ' Gi is the factor applied to each demand and Den the divisor applied to each capacity;
        ' the Select Case blocks set them, and they keep their values until reassigned.
        Dim Gi, Den As Double
        Dim B_Ask(1) As Double
        Dim A, W, iG As Integer
        Dim c, h, i, j, k, m, o, q, r, s As Double

        ' iG is fixed, so only row 1 of khn.Gi is read.
        iG = 1
        ' W picks the Hr(W) case; every result below is computed and stored once per case.
        For W = 0 To 1

            ' コンクリート係数を求める

            If n < FILE_IO_Syk.Syk.np(0) Then

                Select Case n Mod 6
                    Case 0, 5
                        If FILE_IO_RT.khn.sw_SykSgn(0) = 0 Then
                            A = W + 2
                        Else
                            A = W + 0
                        End If
                    Case 1, 4
                        If FILE_IO_RT.khn.sw_SykSgn(1) = 0 Then
                            A = W + 2
                        Else
                            A = W + 0
                        End If
                    Case 2, 3
                        If FILE_IO_RT.khn.sw_SykSgn(2) = 0 Then
                            A = W + 2
                        Else
                            A = W + 0
                        End If
                End Select

            Else
                A = W + 0
            End If

            ' This first Cal_Tps_PC call passes 0 where the second passes Hr(W).m_dSgped. Its
            ' outputs in Skg feed m_dMu before the second call overwrites the same fields.
            Call Cal_HR.Cal_Tps_PC(FILE_IO_RT.khn.m_dFcd(1, 0), FILE_IO_RT.khn.m_dFpud_A(0), FILE_IO_RT.khn.m_dEps0_A(0), FILE_IO_RT.khn.m_dFpud_B(0), _
                                       FILE_IO_RT.khn.m_dEps0_B, FILE_IO_RT.khn.Esps, _
                                       FILE_IO_Syk.Syk.jbp(n).Sk.m_db, FILE_IO_Syk.Syk.jbp(n).PC.m_dy(p), FILE_IO_Syk.Syk.jbp(n).PC.m_dAs(p), 0, FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dx(p), _
                                       FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dEps(p), FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_iEps(p), _
                                       FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dCx(p, 0), FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dCx(p, 1), FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dCx(p, 2), _
                                       FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dTps(p))

            '--------------------------------------
            ' 単位をkN-m に
            c = FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dTps(p) * 1000
            ' Tps is multiplied by 1000 and the result divided by 1000^2, so Mu =
            ' Tps*(y-0.4x)/1000; e.g. Tps 2000, y 1200, x 300 gives 2000*1080/1000 = 2160.000.
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dMu(p) = c * (FILE_IO_Syk.Syk.jbp(n).PC.m_dy(p) - 0.4 * FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dx(p))
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dMu(p) = Marume.rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dMu(p) / 1000 ^ 2, 3)

            ' From here on, m_dx and m_dTps hold this second call's results, which drive m_dkx and
            ' m_dMud.
            Call Cal_HR.Cal_Tps_PC(FILE_IO_RT.khn.m_dFcd(1, 0), FILE_IO_RT.khn.m_dFpud_A(0), FILE_IO_RT.khn.m_dEps0_A(0), FILE_IO_RT.khn.m_dFpud_B(0), _
                                           FILE_IO_RT.khn.m_dEps0_B, FILE_IO_RT.khn.Esps, _
                                           FILE_IO_Syk.Syk.jbp(n).Sk.m_db, FILE_IO_Syk.Syk.jbp(n).PC.m_dy(p), FILE_IO_Syk.Syk.jbp(n).PC.m_dAs(p), FILE_IO_Syk.Syk.jbp(n).Hr(W).m_dSgped, FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dx(p), _
                                           FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dEps(p), FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_iEps(p), _
                                           FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dCx(p, 0), FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dCx(p, 1), FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dCx(p, 2), _
                                           FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dTps(p))

            '--------------------------------------
            ' 単位をkN-m に
            c = FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dTps(p) * 1000
            ' m_dkx stores the 0.4x lever-arm term rounded to one place, while m_dMud below uses
            ' the unrounded 0.4x.
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dkx(p) = Marume.rnd455(0.4 * FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dx(p), 1)

            ' Mud
            Select Case FILE_IO_Syk.Syk.jbp(n).Hr(W).Sks.m_iMeg(p)
                ' m_iMeg selects Gi's column and Den: 0, 1 and 4 use column 0, 2 uses column 3, 3
                ' uses column 2, each with Gb(0,0); 5 and 6 use column 1 with Gb(0,1). Any other
                ' value matches no case and leaves Gi and Den as they were, which is zero on the
                ' first pass of W.
                Case 0
                    Gi = FILE_IO_RT.khn.Gi(iG, 0)
                    Den = FILE_IO_RT.khn.Gb(0, 0)
                Case 1
                    Gi = FILE_IO_RT.khn.Gi(iG, 0)
                    Den = FILE_IO_RT.khn.Gb(0, 0)
                Case 2
                    Gi = FILE_IO_RT.khn.Gi(iG, 3)
                    Den = FILE_IO_RT.khn.Gb(0, 0)
                Case 3
                    Gi = FILE_IO_RT.khn.Gi(iG, 2)
                    Den = FILE_IO_RT.khn.Gb(0, 0)
                Case 4
                    Gi = FILE_IO_RT.khn.Gi(iG, 0)
                    Den = FILE_IO_RT.khn.Gb(0, 0)
                Case 5
                    Gi = FILE_IO_RT.khn.Gi(iG, 1)
                    Den = FILE_IO_RT.khn.Gb(0, 1)
                Case 6
                    Gi = FILE_IO_RT.khn.Gi(iG, 1)
                    Den = FILE_IO_RT.khn.Gb(0, 1)
            End Select

            ' The design moment is the second call's resisting moment divided by Den, scaled the
            ' same way as m_dMu.
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dMud(p) = c * (FILE_IO_Syk.Syk.jbp(n).PC.m_dy(p) - 0.4 * FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dx(p)) / Den
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dMud(p) = Marume.rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dMud(p) / 1000 ^ 2, 3)

            ' egMdMu = Gi*m_dMdeg/m_dMud; e.g. Gi 1.0, Mdeg 1500 and Mud 2000 give 0.750.
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.egMdMu(p) = Marume.rnd455(Gi * FILE_IO_Syk.Syk.jbp(n).Hr(W).Sks.m_dMdeg(p) / FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dMud(p), 3)

            ' せん断
            Select Case FILE_IO_Syk.Syk.jbp(n).Hr(W).Sks.m_iSeg(p)
                ' This repeats the flexural mapping on m_iSeg but with Gb row 1. The Gi chosen
                ' here serves both shear ratios at the end, because later blocks reassign only
                ' Den.
                Case 0
                    Gi = FILE_IO_RT.khn.Gi(iG, 0)
                    Den = FILE_IO_RT.khn.Gb(1, 0)
                Case 1
                    Gi = FILE_IO_RT.khn.Gi(iG, 0)
                    Den = FILE_IO_RT.khn.Gb(1, 0)
                Case 2
                    Gi = FILE_IO_RT.khn.Gi(iG, 3)
                    Den = FILE_IO_RT.khn.Gb(1, 0)
                Case 3
                    Gi = FILE_IO_RT.khn.Gi(iG, 2)
                    Den = FILE_IO_RT.khn.Gb(1, 0)
                Case 4
                    Gi = FILE_IO_RT.khn.Gi(iG, 0)
                    Den = FILE_IO_RT.khn.Gb(1, 0)
                Case 5
                    Gi = FILE_IO_RT.khn.Gi(iG, 1)
                    Den = FILE_IO_RT.khn.Gb(1, 1)
                Case 6
                    Gi = FILE_IO_RT.khn.Gi(iG, 1)
                    Den = FILE_IO_RT.khn.Gb(1, 1)
            End Select

            ' Mo
            If FILE_IO_RT.khn.sw_HriSdn = 0 Then
                ' sw_SdnSyk chooses index 0 or 2 of the Hro arrays, and p chooses wu for the upper
                ' side or wl for the lower; M0 = |m_dPpedd*(w/Ah + ep)|, rounded to three places.
                If FILE_IO_RT.khn.sw_SdnSyk = 0 Then
                    If p = 0 Then
                        FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dM0(p) = Marume.rnd455(Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(W).m_dPpedd * ((FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).wu(0) / FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).Ah(0)) + FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).ep(0))), 3)
                    Else
                        FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dM0(p) = Marume.rnd455(Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(W).m_dPpedd * ((FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).wl(0) / FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).Ah(0)) + FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).ep(0))), 3)
                    End If

                Else
                    If p = 0 Then
                        FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dM0(p) = Marume.rnd455(Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(W).m_dPpedd * ((FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).wu(2) / FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).Ah(2)) + FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).ep(2))), 3)
                    Else
                        FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dM0(p) = Marume.rnd455(Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(W).m_dPpedd * ((FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).wl(2) / FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).Ah(2)) + FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).ep(2))), 3)
                    End If

                End If

            Else
                ' When sw_HriSdn is nonzero, wl is used whatever p is, so both sides get the same
                ' M0 for a given W.
                If FILE_IO_RT.khn.sw_SdnSyk = 0 Then
                    FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dM0(p) = Marume.rnd455(Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(W).m_dPpedd * ((FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).wl(0) / FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).Ah(0)) + FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).ep(0))), 3)

                Else
                    FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dM0(p) = Marume.rnd455(Math.Abs(FILE_IO_Syk.Syk.jbp(n).Hr(W).m_dPpedd * ((FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).wl(2) / FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).Ah(2)) + FILE_IO_Syk.Syk.jbp(n).PC.Hro(W).ep(2))), 3)

                End If
            End If

            '--------------------------------------
            ' Bd
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dBd(p) = Marume.rnd455(((1 / FILE_IO_Syk.Syk.jbp(n).PC.m_dy(p)) * 1000) ^ 0.25, 3)

            ' Bp
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dBp(p) = Marume.rnd455((Marume.rnd455(FILE_IO_Syk.Syk.jbp(n).PC.m_dAs(p) / FILE_IO_Syk.Syk.jbp(n).Sk.m_dbw / FILE_IO_Syk.Syk.jbp(n).PC.m_dy(p), 6) * 100) ^ (1 / 3), 3)

            ' Bn
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dBn(p) = 1 + 2 * FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dM0(p) / FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dMu(p)
            ' Max
            If FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dBd(p) > 1.5 Then
                ' Caps apply after rounding: Bd = (1000/y)^(1/4) is 1.189 for y 500, but 1.778 for
                ' y 100, which is cut to 1.5.
                FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dBd(p) = 1.5
            End If
            ' Bp is the cube root of 100*As/(bw*y): a ratio of 0.01 gives 1.000 and stays, while
            ' 0.05 gives 1.710 and is cut to 1.5.
            If FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dBp(p) > 1.5 Then
                FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dBp(p) = 1.5
            End If
            ' Bn = 1 + 2*M0/Mu is not rounded: M0 500 with Mu 2000 gives 1.5, and any M0 of half
            ' Mu or more reaches the 2.0 cap.
            If FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dBn(p) > 2.0 Then
                FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dBn(p) = 2.0
            End If

            ' コンクリートのせん断耐力
            h = FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dBd(p)
            i = FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dBp(p)
            j = FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dBn(p)
            ' Den is still the shear divisor Gb(1,0) or Gb(1,1) picked from m_iSeg.
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVcdeg(p) = h * i * j * FILE_IO_RT.khn.m_dFvcd(1, 0) * FILE_IO_Syk.Syk.jbp(n).Sk.m_dbw * FILE_IO_Syk.Syk.jbp(n).PC.m_dy(p) / Den

            ' The concrete share is Bd*Bp*Bn*fvcd*bw*y/Den, divided by 1000 and rounded to three
            ' places.
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVcdeg(p) = Marume.rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVcdeg(p) / 1000, 3)

            ' せん断補強鋼材のせん断耐力
            If FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Kei <> 0 Then
                ' Both branches set Gb(2,1), so the shear reinforcement divisor does not depend on
                ' m_iSeg.
                Select Case FILE_IO_Syk.Syk.jbp(n).Hr(W).Sks.m_iSeg(p)
                    Case 5, 6
                        Den = FILE_IO_RT.khn.Gb(2, 1)
                    Case Else
                        Den = FILE_IO_RT.khn.Gb(2, 1)
                End Select

                ' m uses side p's y when sw_HriSdn is 0; otherwise both sides use the upper-side
                ' y(0).
                k = FILE_IO_RT.khn.m_dFwyd
                If FILE_IO_RT.khn.sw_HriSdn = 0 Then
                    m = FILE_IO_Syk.Syk.jbp(n).PC.m_dy(p) / 1.15
                Else
                    m = FILE_IO_Syk.Syk.jbp(n).PC.m_dy(0) / 1.15
                End If

                ' 角度をラジアンに
                o = FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Angl * 3.14159265358979 / 180
                r = FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Pich
                q = FILE_IO_Syk.Syk.jbp(n).Sk.HTK.Aws
                ' Vs = Aws*fwyd*(sin+cos)/pitch*m/Den. The sin+cos term is about 1.0 at 90 degrees
                ' and 1.414 at 45.
                FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVsdeg(p) = q * k * (Math.Sin(o) + Math.Cos(o)) / r * m / Den

                FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVsdeg(p) = Marume.rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVsdeg(p) / 1000, 3)
            Else
                ' With Kei zero the steel share is zero, so Vydeg below is the concrete share
                ' alone.
                FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVsdeg(p) = 0
            End If

            '-------------------------------------------------
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVydeg(p) = Marume.rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVcdeg(p) + FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVsdeg(p), 3)

            ' Gi is still the factor from the m_iSeg selection, because the capacity steps only
            ' reassigned Den.
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.egVdVyd(p) = Marume.rnd455(Gi * FILE_IO_Syk.Syk.jbp(n).Hr(W).Sks.m_dSdeg(p) / FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVydeg(p), 3)

            ' 腹部コンクリートの斜め圧縮破壊耐力
            Select Case FILE_IO_Syk.Syk.jbp(n).Hr(W).Sks.m_iSeg(p)
                ' Both branches pick Gb(1,1), so the web crushing divisor does not depend on
                ' m_iSeg.
                Case 5, 6
                    Den = FILE_IO_RT.khn.Gb(1, 1)
                Case Else
                    Den = FILE_IO_RT.khn.Gb(1, 1)
            End Select

            s = FILE_IO_RT.khn.m_dFwcd(1, 0)
            ' Vwdeg = fwcd*bw*y/Den, then divided by 1000 and rounded to three places.
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVwdeg(p) = s * FILE_IO_Syk.Syk.jbp(n).Sk.m_dbw * FILE_IO_Syk.Syk.jbp(n).PC.m_dy(p) / Den

            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVwdeg(p) = Marume.rnd455(FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVwdeg(p) / 1000, 3)

            ' This compares the same Gi-scaled demand m_dSdeg with the web crushing capacity
            ' instead of Vydeg.
            FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.egVdVwd(p) = Marume.rnd455(Gi * FILE_IO_Syk.Syk.jbp(n).Hr(W).Sks.m_dSdeg(p) / FILE_IO_Syk.Syk.jbp(n).Hr(W).Skg.m_dVwdeg(p), 3)

        Next
    End Sub

#End Region

End Module

' Runs the strength checks for every evaluation point in Syk.jbp. It picks the tension-bar layout
' for each side of each section and then re-runs the bending and shear checks with that layout.
' Cal_Genk_Syk_Rn fills the bar arrays DKEI/DKED, rebuilds section data with Cal_Hr_Shgn_Data and
' calls the check functions, which write their ratios into the result records Hr(0) and Hr(1).
' When stage data are used (Syk.sw_TKK = 0), it then envelopes the layout over all points or over
' groups of three and checks again. Cal_Genk_Syk_Rn_TKEdt re-runs the checks for a chosen range of
' points without rebuilding section data. Cal_Genk_Syk_Skr_eg computes the skin-line resistances
' and returns how many ratios exceed 1.
Option Strict Off
Option Explicit On

Partial Module Cal_Syk

    ''' <summary>
    ''' Runs the bar selection and checks first, then Cal_Genk_Syk_PC, in that order.
    ''' </summary>
    Sub Cal_Genk_Sk()

        Cal_Genk_Syk_Rn()
        Cal_Genk_Syk_PC()

    End Sub

    ''' <summary>
    ''' For each point and side, tries the candidate bar stages in turn until the checks pass, then
    ''' optionally applies an envelope built from the largest steel area.
    ''' </summary>
    Sub Cal_Genk_Syk_Rn()

        Dim i, j, k, kk, kn, n, nn, dn, ng As Integer
        Dim max(1) As Double
        Dim tk(1, 3) As Double
        Dim sw(1) As Integer

        For k = 0 To Syk.np(0) - 1

            '作用断面計算
            '--------------
            Syk.jbp(k).Sk.SetCal_As()

            '検討軸（左＆右）
            '----------------
            For i = 0 To 1

                '梁段数
                '------
                If Syk.sw_TKK = 0 Then
                    ' With stage data, dn is the last stage index of JG(i), so a girder with 3
                    ' stages tries n = 0, 1 and 2. With table data only one pass runs.
                    dn = Syk.jbp(k).Sk.JG(i).np - 1
                Else
                    dn = 0
                End If

                For n = 0 To dn

                    ' kn totals the exceedance counts returned by the check functions for this
                    ' stage.
                    kn = 0

                    '引張鉄筋状態
                    '-------------
                    If Syk.sw_TKK = 0 Then
                        ' Stage n selects column tk3(n) for every layer j of side i. DKED is
                        ' derived from the chosen value through Set_KTK.
                        For j = 0 To Syk.jbp(k).Sk.TKDan(i) - 1
                            Syk.jbp(k).Sk.DKEI(i, j) = Syk.jbp(k).Sk.JG(i).dn(j).tk3(n)
                            Syk.jbp(k).Sk.DKED(i, j) = Set_KTK(Syk.jbp(k).Sk.DKEI(i, j))
                        Next
                    Else
                        ' Table data ignore n: each layer looks up its entry number TKKN in the
                        ' TKK and KTK tables.
                        For j = 0 To Syk.jbp(k).Sk.TKDan(i) - 1
                            Syk.jbp(k).Sk.DKEI(i, j) = TKK(Syk.jbp(k).Sk.TKKN(i, j))
                            Syk.jbp(k).Sk.DKED(i, j) = KTK(Syk.jbp(k).Sk.TKKN(i, j))
                        Next
                    End If

                    '評価点における断面情報
                    '-----------------------------
                    Syk.jbp(k).Sk.Cal_Hr_Shgn_Data(i)

                    '曲げモーメントに対する断面の照査
                    '---------------------------------
                    kn = kn + Cal_Genk_Syk_Skr_eg(k, i)                     'スキンラインの応力度
                    kn = kn + Cal_Genk_Syk_Skr_sg(k, i)                     'スキンラインのひずみ度
                    If i = 1 Then kn = kn + Cal_Genk_Syk_Skr_kg(k)          'スキンラインの幅比e厚比(腹板のみ)

                    ' With np(0) = 12, the extra stiffener checks run at points 0, 5, 6 and 11.
                    If k Mod 6 = 0 Or k Mod 6 = 5 Then                      'スキン要素の中立軸位置が補剛要素内にある位置にきたときのみ＝０かー５
                        kn = kn + Cal_Genk_Syk_Rnt_eg(k, i)                 '中立軸上の補剛要素の応力度照査
                        kn = kn + Cal_Genk_Syk_Rnt_sg(k, i)                 '中立軸上の補剛要素のひずみ度照査
                        If i = 1 Then kn = kn + Cal_Genk_Syk_Rnt_kg(k)      '中立軸上の補剛要素の幅比e厚比(腹板のみ)
                    End If

                    ' A zero total ends the stage search, so the first passing stage keeps its
                    ' bars in DKEI/DKED. If no stage passes, the bars of the last stage dn stay in
                    ' place.
                    If kn = 0 Then Exit For

                Next

            Next

            'スキンラインのせん断照査
            '-------------------------
            For i = 0 To 1
                ' The shear checks run once per side after the stage search, using whichever stage
                ' was left in place.
                Cal_Genk_Syk_Skr_hg(k, i)
            Next

            If k Mod 6 = 0 Or k Mod 6 = 5 Then
                For i = 0 To 1
                    Cal_Genk_Syk_Rnt_hg(k, i)
                Next
            End If

        Next

        '---------------------------------------------------------------------------------------------------
        'ここから修正
        '--------------------------
        If Syk.sw_TKK = 0 Then

            ' The envelope applies only to stage data. khn.sw_EDT_HR(1) = 0 gives one layout over
            ' all points, 1 gives a layout per group of three points, and any other value leaves
            ' the first-pass results.
            Select Case khn.sw_EDT_HR(1)
                Case 0
                    '------------
                    'ケース１（許容引張応力度（min)を使って包絡）
                    '-----------------------------------------------
                    max(0) = 0
                    max(1) = 0

                    ' Finds, per side, the point with the largest mdAs. The strict comparison
                    ' keeps the first point on ties, and if every area is zero, sw stays 0 so no
                    ' bars are copied below.
                    For i = 0 To Syk.np(0) - 1
                        For ng = 0 To 1
                            If max(ng) < Syk.jbp(i).sk.mdAs(ng) Then
                                max(ng) = Syk.jbp(i).sk.mdAs(ng)
                                sw(ng) = Syk.jbp(i).sk.TKDan(ng)
                                For kk = 0 To sw(ng) - 1
                                    tk(ng, kk) = Syk.jbp(i).sk.DKEI(ng, kk)
                                Next
                            End If
                        Next
                    Next

                    ' Every point then receives the recorded layout and is checked again. The
                    ' returned counts are ignored here, so no further stage search happens.
                    For i = 0 To Syk.np(0) - 1
                        For ng = 0 To 1
                            ' Copies min(own TKDan, sw) layers. For example, with 3 layers of its
                            ' own and a 2-layer envelope, layers 0 and 1 are replaced and layer 2
                            ' keeps its own bar.
                            If Syk.jbp(i).Sk.TKDan(ng) >= sw(ng) Then
                                nn = sw(ng)
                            Else
                                nn = Syk.jbp(i).Sk.TKDan(ng)
                            End If
                            For kk = 0 To nn - 1

                                Syk.jbp(i).sk.DKEI(ng, kk) = tk(ng, kk)
                                Syk.jbp(i).sk.DKED(ng, kk) = Set_KTK(tk(ng, kk))

                            Next
                            ' Section data are rebuilt after the bars change and before the
                            ' checks, the same order as in the first pass.
                            Syk.jbp(i).Sk.Cal_Hr_Shgn_Data(ng)                       '評価点における断面情報

                            '曲げモーメントに対する断面の照査
                            '---------------------------------
                            Cal_Genk_Syk_Skr_eg(i, ng)                               'スキンラインの応力度
                            Cal_Genk_Syk_Skr_sg(i, ng)                               'スキンラインのひずみ度
                            If ng = 1 Then Cal_Genk_Syk_Skr_kg(i)                    'スキンラインの幅比e厚比(腹板のみ)

                            If i Mod 6 = 0 Or i Mod 6 = 5 Then                       'スキン要素の中立軸位置が補剛要素内にある位置にきたときのみ＝０かー５
                                Cal_Genk_Syk_Rnt_eg(i, ng)                           '中立軸上の補剛要素の応力度照査
                                Cal_Genk_Syk_Rnt_sg(i, ng)                           '中立軸上の補剛要素のひずみ度照査
                                If ng = 1 Then Cal_Genk_Syk_Rnt_kg(i)                '中立軸上の補剛要素の幅比e厚比(腹板のみ)
                            End If

                        Next

                        'スキンラインのせん断照査
                        '-------------------------
                        Cal_Genk_Syk_Skr_hg(i, 0)
                        Cal_Genk_Syk_Skr_hg(i, 1)
                        If i Mod 6 = 0 Or i Mod 6 = 5 Then
                            Cal_Genk_Syk_Rnt_hg(i, 0)
                            Cal_Genk_Syk_Rnt_hg(i, 1)
                        End If
                    Next

                ' Points are taken in consecutive groups of three (0-2, 3-5, ...). The integer
                ' division leaves any remainder untouched, so with np(0) = 7, point 6 keeps its
                ' first-pass result.
                Case 1
                    '-----------
                    'ケース２（片側１点ずつ）
                    '-----------------------
                    For i = 0 To (Syk.np(0) \ 3) - 1

                        ' The maxima and layer counts restart for each group, so one group's
                        ' choice never carries into the next. tk is not cleared, but only layers
                        ' below sw are read from it.
                        max(0) = 0
                        max(1) = 0
                        sw(0) = 0
                        sw(1) = 0

                        For j = 0 To 2
                            For ng = 0 To 1
                                If max(ng) < Syk.jbp(i * 3 + j).sk.mdAs(ng) Then
                                    max(ng) = Syk.jbp(i * 3 + j).sk.mdAs(ng)
                                    sw(ng) = Syk.jbp(i * 3 + j).sk.TKDan(ng)
                                    For kk = 0 To sw(ng) - 1
                                        tk(ng, kk) = Syk.jbp(i * 3 + j).sk.DKEI(ng, kk)
                                    Next
                                End If
                            Next
                        Next

                        For j = 0 To 2
                            For ng = 0 To 1
                                If Syk.jbp(i * 3 + j).Sk.TKDan(ng) >= sw(ng) Then
                                    nn = sw(ng)
                                Else
                                    nn = Syk.jbp(i * 3 + j).Sk.TKDan(ng)
                                End If
                                For kk = 0 To nn - 1

                                    Syk.jbp(i * 3 + j).sk.DKEI(ng, kk) = tk(ng, kk)
                                    Syk.jbp(i * 3 + j).sk.DKED(ng, kk) = Set_KTK(tk(ng, kk))

                                Next

                                '評価点における断面情報
                                '-----------------------------
                                Syk.jbp(i * 3 + j).Sk.Cal_Hr_Shgn_Data(ng)

                                '曲げモーメントに対する断面の照査
                                '---------------------------------
                                Cal_Genk_Syk_Skr_eg(i * 3 + j, ng)                            'スキンラインの応力度
                                Cal_Genk_Syk_Skr_sg(i * 3 + j, ng)                            'スキンラインのひずみ度
                                If ng = 1 Then Cal_Genk_Syk_Skr_kg(i * 3 + j)                 'スキンラインの幅比e厚比(腹板のみ)

                                If (i * 3 + j) Mod 6 = 0 Or (i * 3 + j) Mod 6 = 5 Then        'スキン要素の中立軸位置が補剛要素内にある位置にきたときのみ＝０かー５
                                    Cal_Genk_Syk_Rnt_eg(i * 3 + j, ng)                        '中立軸上の補剛要素の応力度照査
                                    Cal_Genk_Syk_Rnt_sg(i * 3 + j, ng)                        '中立軸上の補剛要素のひずみ度照査
                                    If ng = 1 Then Cal_Genk_Syk_Rnt_kg(i * 3 + j)                 '中立軸上の補剛要素の幅比e厚比(腹板のみ)
                                End If

                            Next

                            'スキンラインのせん断照査
                            '-------------------------
                            Cal_Genk_Syk_Skr_hg(i * 3 + j, 0)
                            Cal_Genk_Syk_Skr_hg(i * 3 + j, 1)
                            If (i * 3 + j) Mod 6 = 0 Or (i * 3 + j) Mod 6 = 5 Then
                                Cal_Genk_Syk_Rnt_hg(i * 3 + j, 0)
                                Cal_Genk_Syk_Rnt_hg(i * 3 + j, 1)
                            End If

                        Next

                    Next

            End Select

        End If
        '--------------------------
        'ここまで修正
        '---------------------------------------------------------------------------------------------------


    End Sub

    ''' <summary>
    ''' Re-runs the checks on the existing section data for a range of points chosen by sw_EDT: 0
    ''' for all points, 1 for the range containing point n, 2 for point n alone. Any other value
    ''' leaves the range empty.
    ''' </summary>
    Sub Cal_Genk_Syk_Rn_TKEdt(ByVal sw_EDT As Integer, ByVal n As Integer)


        Dim kk, nn, n0 As Integer
        Dim sw As Integer

        Select Case sw_EDT
            Case 0
                kk = 0
                nn = Syk.np(0)
            Case 1
                kk = 0
                nn = 0
                n0 = Syk.np(0)
                ' Ranges are built as [previous end, sw + 3) for sw = 0, 6, 12, ..., capped at
                ' np(0). With np(0) = 12 and n = 4, the loop builds [0, 3), then [3, 9), and stops
                ' there.
                For sw = 0 To n0 Step 6
                    kk = nn
                    nn = sw + 3
                    If nn > Syk.np(0) Then nn = Syk.np(0)
                    ' If n lies in no range, the loop runs to its end and the last range built is
                    ' used.
                    If kk <= n And n < nn Then Exit For
                Next sw
            Case 2
                kk = n
                nn = n + 1
        End Select

        ' The For bounds are evaluated once on entry, so reusing kk below as the side index does
        ' not change this range.
        For sw = kk To nn - 1

            For kk = 0 To 1

                ' Cal_Genk_Syk_PC_eg runs before the skin-line checks for each side, which
                ' Cal_Genk_Syk_Rn does not do.
                Cal_Genk_Syk_PC_eg(sw, kk)     'PC鋼材追加

                Cal_Genk_Syk_Skr_eg(sw, kk)     'スキンラインの応力度
                Cal_Genk_Syk_Skr_sg(sw, kk)     'スキンラインのひずみ度
                If kk = 1 Then Cal_Genk_Syk_Skr_kg(sw)     'スキンラインの幅比e厚比(腹板のみ)
                If sw Mod 6 = 0 Or sw Mod 6 = 5 Then
                    Cal_Genk_Syk_Rnt_eg(sw, kk)   '中立軸上の補剛要素の応力度照査
                    Cal_Genk_Syk_Rnt_sg(sw, kk)   '中立軸上の補剛要素のひずみ度照査
                    If kk = 1 Then Cal_Genk_Syk_Rnt_kg(sw)   '中立軸上の補剛要素の幅比e厚比(腹板のみ)
                End If

            Next

            ' The shear checks run once per point, after both sides have had their bending checks.
            Cal_Genk_Syk_Skr_hg(sw, 0)
            Cal_Genk_Syk_Skr_hg(sw, 1)
            If sw Mod 6 = 0 Or sw Mod 6 = 5 Then
                Cal_Genk_Syk_Rnt_hg(sw, 0)
                Cal_Genk_Syk_Rnt_hg(sw, 1)
            End If

        Next

    End Sub

    ''' <summary>
    ''' For point n and side p, and for both records Hr(0) and Hr(1), computes the bending,
    ''' yield-shear and buckling-shear resistances and the ratio of each factored design value to
    ''' its resistance. Returns how many of the six ratios exceed 1, or 0 when the point is skipped.
    ''' </summary>
    Function Cal_Genk_Syk_Skr_eg(ByVal n As Integer, ByVal p As Integer) As Integer

        Dim egdeg As Double
        Dim Gamma_i, Gamma_b As Double
        Dim sw As Integer
        Dim Sc, Md, Vc As Double
        Dim ng As Integer


        ' The point's position within a group of six picks a switch row symmetrically (0 and 5, 1
        ' and 4, 2 and 3). A zero switch skips the point and leaves its earlier results as they
        ' were. Indexes at or past np(0) are never skipped.
        If n < Syk.np(0) Then
            Select Case n Mod 6
                Case 0, 5
                    If khn.sw_SykRnt(0, 1) = 0 Then Return 0
                Case 1, 4
                    If khn.sw_SykRnt(1, 1) = 0 Then Return 0
                Case 2, 3
                    If khn.sw_SykRnt(2, 1) = 0 Then Return 0
            End Select
        End If


        ' Without tension steel, all three ratios of both records are set to 0 and the point
        ' counts as passing. This also keeps a zero mdAs out of the resistance formulas below.
        If Syk.jbp(n).Sk.mdAs(p) = 0 Then
            For sw = 0 To 1


                Syk.jbp(n).Hr(sw).Skr.egMdMu(p) = 0                         '照査表用曲げモーメントに対する制限値に対する計算値の割合
                Syk.jbp(n).Hr(sw).Skr.egVdVyd(p) = 0                        '照査表用せん断力に対する制限値（降伏)に対する計算値の割合
                Syk.jbp(n).Hr(sw).Skr.egVdVwd(p) = 0                        '照査表用せん断力に対する制限値（座屈）に対する計算値の割合

            Next sw
            Return 0

        End If

        Dim kk As Integer

        kk = 1                                                        '1:実断面として（0はr1.2.0までの仮定)M1/6*As'*fsc*(h-2d)
        ' Cal_Tps_TK is called first in each pass because the moment and depth steps below read
        ' m_dTps and m_dx from this record.
        For sw = 0 To 1

            '縁引張ひずみ（降伏比、幅厚比で使用)
            '-----------------------------------
            Cal_HR.Cal_Tps_TK(khn.m_dFcd(1, 0), khn.m_dFyd(0), khn.m_dEsfy_0, Syk.jbp(n).Sk.m_db, Syk.jbp(n).Sk.m_dy(p), Syk.jbp(n).Sk.mdAs(p), Syk.jbp(n).Hr(sw).Skr.m_dx(p), Syk.jbp(n).Hr(sw).Skr.m_dEps(p), Syk.jbp(n).Hr(sw).Skr.m_iEps(p), Syk.jbp(n).Hr(sw).Skr.m_dCx(p, 0), Syk.jbp(n).Hr(sw).Skr.m_dCx(p, 1), Syk.jbp(n).Hr(sw).Skr.m_dCx(p, 2), Syk.jbp(n).Hr(sw).Skr.m_dTps(p))

            ' The edge tensile strain is scaled by 1000, so 0.0015 becomes 1.5.
            egdeg = Syk.jbp(n).Hr(sw).Skr.m_dTps(p) * 1000                        '引張縁ひずみを求める

            ' 0.4x is kept rounded to one decimal; x = 123.46 gives 49.4.
            Syk.jbp(n).Hr(sw).Skr.m_dkx(p) = Marume.rnd455(0.4 * Syk.jbp(n).Hr(sw).Skr.m_dx(p), 1)       '中立軸までの位置位置丸めし

            '許容引張応力度
            '--------------
            Select Case (Syk.jbp(n).Hr(sw).Sks.m_iMeg(p))
                ' The m_iMeg code picks the bending factor pair. Codes 0, 1 and 4 share Gi column
                ' 0, 2 uses column 3, 3 uses column 2, and 5 and 6 use column 1 together with Gb
                ' column 1. Any other code keeps the factors already held.
                Case 0
                    Gamma_i = khn.Gi(kk, 0)
                    Gamma_b = khn.Gb(0, 0)
                Case 1
                    Gamma_i = khn.Gi(kk, 0)
                    Gamma_b = khn.Gb(0, 0)
                Case 2
                    Gamma_i = khn.Gi(kk, 3)
                    Gamma_b = khn.Gb(0, 0)
                Case 3
                    Gamma_i = khn.Gi(kk, 2)
                    Gamma_b = khn.Gb(0, 0)
                Case 4
                    Gamma_i = khn.Gi(kk, 0)
                    Gamma_b = khn.Gb(0, 0)
                Case 5
                    Gamma_i = khn.Gi(kk, 1)
                    Gamma_b = khn.Gb(0, 1)
                Case 6
                    Gamma_i = khn.Gi(kk, 1)
                    Gamma_b = khn.Gb(0, 1)
            End Select

            '曲げモーメント算定
            '------------------
            'Mu = Msd = syt・k1・k2・Aws・(y-0.4x) =kN･m   「コンクリート標準」
            Syk.jbp(n).Hr(sw).Skr.m_dMud(p) = egdeg * (Syk.jbp(n).Sk.m_dy(p) - 0.4 * Syk.jbp(n).Hr(sw).Skr.m_dx(p)) / Gamma_b
            Syk.jbp(n).Hr(sw).Skr.m_dMud(p) = Marume.rnd455(Syk.jbp(n).Hr(sw).Skr.m_dMud(p) / 1000000, 3)         '単位変換
            ' The ratio is Gamma_i · Mdeg / Mud. With Gamma_i = 1.2, Mdeg = 50 and Mud = 60 it is
            ' 1.000, which is not counted below because the count uses a strict > 1.
            Syk.jbp(n).Hr(sw).Skr.egMdMu(p) = Marume.rnd455(Gamma_i * Syk.jbp(n).Hr(sw).Sks.m_dMdeg(p) / Syk.jbp(n).Hr(sw).Skr.m_dMud(p), 3)   '計算値 Msd

            Call CalTool.Set_PdKetaMarume(Syk.jbp(n).Hr(sw).Skr.egMdMu(p), 1, 3)

            ' The shear factor pair follows the same code pattern but uses row 1 of Gb. The
            ' Gamma_i chosen here serves both shear ratios.
            Select Case (Syk.jbp(n).Hr(sw).Sks.m_iSeg(p))
                Case 0
                    Gamma_i = khn.Gi(kk, 0)
                    Gamma_b = khn.Gb(1, 0)
                Case 1
                    Gamma_i = khn.Gi(kk, 0)
                    Gamma_b = khn.Gb(1, 0)
                Case 2
                    Gamma_i = khn.Gi(kk, 3)
                    Gamma_b = khn.Gb(1, 0)
                Case 3
                    Gamma_i = khn.Gi(kk, 2)
                    Gamma_b = khn.Gb(1, 0)
                Case 4
                    Gamma_i = khn.Gi(kk, 0)
                    Gamma_b = khn.Gb(1, 0)
                Case 5
                    Gamma_i = khn.Gi(kk, 1)
                    Gamma_b = khn.Gb(1, 1)
                Case 6
                    Gamma_i = khn.Gi(kk, 1)
                    Gamma_b = khn.Gb(1, 1)
            End Select



            '変数の準備
            Syk.jbp(n).Hr(sw).Skr.m_dBd(p) = Marume.rnd455((1 / Syk.jbp(n).Sk.m_dy(p) * 1000) ^ 0.25, 3)        '1000/断面高さのm
            ' Bd = (1000/y)^0.25, so y = 625 gives 1.125. Bp = (100·As/(bw·y))^(1/3), with the
            ' steel ratio first rounded to six decimals: As = 2000, bw = 400 and y = 625 give 0.8,
            ' then 0.928.
            Syk.jbp(n).Hr(sw).Skr.m_dBp(p) = Marume.rnd455(((Marume.rnd455(Syk.jbp(n).Sk.mdAs(p) / Syk.jbp(n).Sk.m_dbw / Syk.jbp(n).Sk.m_dy(p), 6)) * 100) ^ (1 / 3), 3)        '鉄筋量による割増係数
            Syk.jbp(n).Hr(sw).Skr.m_dBn(p) = 1.0

            ' Md, Sc and Vc here only hold Bd, Bp and Bn for the product below.
            Md = Syk.jbp(n).Hr(sw).Skr.m_dBd(p)
            Sc = Syk.jbp(n).Hr(sw).Skr.m_dBp(p)
            Vc = Syk.jbp(n).Hr(sw).Skr.m_dBn(p)


            'せん断照査
            '----------
            'ｶｰﾃﾝﾎﾞｱｰﾑ用コンクリートなので標準設計のコンクリート負担せん断力の定義は使われていない
            '標準設計の定義を参考にすること

            'Vcd = 0.20・fvcd・bw・jd / r/c / r/b ＼3
            'Vcd = Bd * Bp * Bn * fvcd * bw * d / r/c

            Syk.jbp(n).Hr(sw).Skr.m_dVcdeg(p) = Md * Sc * Vc * khn.m_dFvcd(1, 0) * Syk.jbp(n).Sk.m_dbw * Syk.jbp(n).Sk.m_dy(p) / Gamma_b
            Syk.jbp(n).Hr(sw).Skr.m_dVcdeg(p) = Marume.rnd455(Syk.jbp(n).Hr(sw).Skr.m_dVcdeg(p) / 1000, 3)      '戻し

            ' The reinforcement term is added only when HTK.Kei is nonzero. Otherwise Vsd is 0 and
            ' the yield resistance is the concrete part alone.
            If Syk.jbp(n).Sk.HTK.Kei <> 0 Then

                Select Case (Syk.jbp(n).Hr(sw).Sks.m_iSeg(p))
                    Case 5, 6
                        Gamma_b = khn.Gb(2, 1)       '補剛要素が上下フランジ
                    Case Else
                        Gamma_b = khn.Gb(2, 0)       '補剛要素が腹板（リブ）
                End Select

                Dim FydS, hj, ang_r, Pch, Aws As Double


                FydS = khn.m_dFwyd  'フランジ下縁はフランジの値なので 算定した値は記録しない
                'せん断断面時の一枚の断面高さを求める　hj（損傷疑似せん断応力発生時）
                If khn.sw_HriSdn = 0 Then
                    ' hj uses the depth for this side, or, when khn.sw_HriSdn is nonzero, the
                    ' side-0 depth for both sides.
                    hj = Syk.jbp(n).Sk.m_dy(p) / 1.15    'せん断抵抗分担幅の補正率
                Else
                    hj = Syk.jbp(n).Sk.m_dy(0) / 1.15
                End If
                ang_r = Syk.jbp(n).Sk.HTK.Angl * 3.14159265358979 / 180   'ラジアン
                Pch = Syk.jbp(n).Sk.HTK.Pich                 'ピッチ
                Aws = Syk.jbp(n).Sk.HTK.Aws                  '腹板面積

                ' The angle factor sin θ + cos θ is about 1 for θ = 90° and about 1.414 for θ =
                ' 45°.
                Syk.jbp(n).Hr(sw).Skr.m_dVsdeg(p) = Aws * FydS * (Math.Sin(ang_r) + Math.Cos(ang_r)) / Pch * hj / Gamma_b
                Syk.jbp(n).Hr(sw).Skr.m_dVsdeg(p) = Marume.rnd455(Syk.jbp(n).Hr(sw).Skr.m_dVsdeg(p) / 1000, 3)      '戻し

            Else
                Syk.jbp(n).Hr(sw).Skr.m_dVsdeg(p) = 0

            End If


            '(1-2)スキンラインの照査
            '=======================
            Syk.jbp(n).Hr(sw).Skr.m_dVydeg(p) = Marume.rnd455(Syk.jbp(n).Hr(sw).Skr.m_dVcdeg(p) + Syk.jbp(n).Hr(sw).Skr.m_dVsdeg(p), 3)
            ' Both shear ratios use the Gamma_i picked from m_iSeg; the reinforcement branch
            ' replaces only Gamma_b.
            Syk.jbp(n).Hr(sw).Skr.egVdVyd(p) = Marume.rnd455(Gamma_i * Syk.jbp(n).Hr(sw).Sks.m_dSdeg(p) / Syk.jbp(n).Hr(sw).Skr.m_dVydeg(p), 3)
            Call CalTool.Set_PdKetaMarume(Syk.jbp(n).Hr(sw).Skr.egVdVyd(p), 1, 3)
            '(1-3)スキンラインの照査
            '========================
            '座屈に対する耐力は 0 ⇒要素自身無し＝照査にてOKの表示
            '0及び座屈にて破壊しない事を照査する場合
            Select Case (Syk.jbp(n).Hr(sw).Sks.m_iSeg(p))
                ' Gamma_b is chosen again because the reinforcement branch may have set a row-2
                ' factor. For codes 0 to 6 this gives back the same Gb(1, ·) value used for Vcd.
                Case 5, 6                                           '補剛要素が上下フランジ
                    Gamma_b = khn.Gb(1, 1)
                Case Else
                    Gamma_b = khn.Gb(1, 0)

            End Select

            Dim fwed As Double
            fwed = khn.m_dFwcd(1, 0)
            ' Buckling resistance Vwd = fwcd·bw·y/Gamma_b, then scaled by 1000 and rounded like
            ' the other resistances.
            Syk.jbp(n).Hr(sw).Skr.m_dVwdeg(p) = fwed * Syk.jbp(n).Sk.m_dbw * Syk.jbp(n).Sk.m_dy(p) / Gamma_b
            Syk.jbp(n).Hr(sw).Skr.m_dVwdeg(p) = Marume.rnd455(Syk.jbp(n).Hr(sw).Skr.m_dVwdeg(p) / 1000, 3)      '戻し
            Syk.jbp(n).Hr(sw).Skr.egVdVwd(p) = Marume.rnd455(Gamma_i * Syk.jbp(n).Hr(sw).Sks.m_dSdeg(p) / Syk.jbp(n).Hr(sw).Skr.m_dVwdeg(p), 3)
            Call CalTool.Set_PdKetaMarume(Syk.jbp(n).Hr(sw).Skr.egVdVwd(p), 1, 3)

        Next

        'Cal_Genk_Syk_Skr_eg--------------------------------------
        If khn.sw_Cal_Gk(2, 0) = 0 Then Return 0

        ' When khn.sw_Cal_Gk(2, 0) is 0, the ratios stay stored but the function returns 0 above,
        ' so Cal_Genk_Syk_Rn accepts the first stage it tries.
        ng = 0
        For sw = 0 To 1

            ' Each record adds at most three, so the result ranges from 0 to 6.
            If (Syk.jbp(n).Hr(sw).Skr.egMdMu(p)) > 1 Then ng = ng + 1
            If (Syk.jbp(n).Hr(sw).Skr.egVdVyd(p)) > 1 Then ng = ng + 1
            If (Syk.jbp(n).Hr(sw).Skr.egVdVwd(p)) > 1 Then ng = ng + 1

        Next sw

        Return (ng)

    End Function


End Module

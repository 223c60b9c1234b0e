''' <summary>
''' Runs limit-state checks over every member set n in Uke.jbp and writes the results into each
''' set's Hr.UKG entries. Cal_Genk_Uk drives the work: for each set it prepares steel areas and
''' tries bar arrangements until the eg and sg checks count no exceedance. It then makes the side-1
''' bar data of index 0 and index 1 equal to the larger area and reruns all four checks; it can also
''' spread the heaviest arrangement over all sets or over each group. Cal_Genk_Uk_eg, _sg, _kg and
''' _hg share state through Uke and KHN, so call order matters: eg stores factors that sg and hg
''' read, and sg stores values that kg reads. The index-1 (column) results of sg and hg also reuse
''' values that the index-0 (beam) calls stored for the same set. eg and sg return the number of
''' exceeded checks, or 0 when their KHN switch turns counting off; kg and hg always return 0.
''' </summary>
Module Cal_Uke
    'ウェブ全体降伏時
    Public Sub Cal_Genk_Uk()
        ' Drives the checks for all sets in Uke.jbp. It first picks bar arrangements set by set,
        ' then, when Uke.sw_TKK is 0, may unify the heaviest arrangement across sets. Index n is
        ' the set, the first Uk index (i) is 0 for the beam and 1 for the column, and p is the bar
        ' side, 0 or 1.
        Dim i, n, p, q, j, k, jmax, kijyun, sw_nn As Integer
        ' Four slots indexed p + 2 * i: slots 0 and 1 hold the beam's sides 0 and 1, slots 2 and 3
        ' the column's. For each slot, Dkei_max keeps the largest mdAs found, ml_tmp the TKDan of
        ' that set, and Dkei2 its DKEI entries.
        Dim Dkei_max(3) As Double
        Dim Dkei2(3, 3) As Double
        Dim ml_tmp(3) As Integer
        '限界耐力計算
        For n = 0 To Uke.np(2) - 1
            For p = 0 To 1
                ' SetCal_As runs for both index 0 and index 1 before the trial loops below
                ' evaluate either of them.
                Uke.jbp(n).Uk(p).SetCal_As()
            Next
            ' With sw_TKK = 0, each column arrangement q (out of JG(p).np candidates) is paired
            ' with beam arrangements 0..q. A pair is accepted as soon as the column's eg and sg
            ' checks both count zero. With any other value, only arrangement 0 is loaded for each
            ' member and side.
            If Uke.sw_TKK = 0 Then
                i = 1
                For p = 0 To 1
                    For q = 0 To Uke.jbp(n).UK(i).JG(p).np - 1
                        Uke.jbp(n).UK(i).Set_DKE_Data(Uke.sw_TKK, p, q)
                        Uke.jbp(n).UK(i).Cal_Hr_Shgn_Data(p)
                        j = 0
                        jmax = q
                        ' Clamp the beam trial range to the beam's own candidate count. Example: q
                        ' = 3 while the beam has 2 candidates gives jmax = 1, so k tries 0 and 1.
                        If jmax > Uke.jbp(n).UK(j).JG(p).np - 1 Then
                            jmax = Uke.jbp(n).UK(j).JG(p).np - 1
                        End If
                        For k = 0 To jmax
                            sw_nn = 0
                            Uke.jbp(n).UK(j).Set_DKE_Data(Uke.sw_TKK, p, k)
                            Uke.jbp(n).UK(j).Cal_Hr_Shgn_Data(p)
                            ' The beam calls at index j run for what they store; only the column
                            ' results are added to sw_nn. The column sg call reads the beam's
                            ' stored kksg and jjsg, so the beam must be evaluated first.
                            Cal_Genk_Uk_eg(j, n, p)
                            sw_nn = sw_nn + Cal_Genk_Uk_eg(i, n, p)
                            Cal_Genk_Uk_sg(j, n, p)
                            sw_nn = sw_nn + Cal_Genk_Uk_sg(i, n, p)
                            ' Leaving both loops on the first zero count keeps that beam and
                            ' column pair loaded. If no pair reaches zero, the last one tried for
                            ' this p stays in place, and the p loop still goes on to the other
                            ' side.
                            If sw_nn = 0 Then
                                Exit For
                            End If
                        Next
                        If sw_nn = 0 Then
                            Exit For
                        End If
                    Next
                Next
            Else
                ' Here p is the member index and q the side, the reverse of the other branch, so
                ' the beam (p = 0) is evaluated before the column reads its values.
                For p = 0 To 1
                    For q = 0 To 1
                        For j = 0 To 0
                            sw_nn = 0
                            Uke.jbp(n).UK(p).Set_DKE_Data(Uke.sw_TKK, q, j)
                            Uke.jbp(n).UK(p).Cal_Hr_Shgn_Data(q)
                            sw_nn = sw_nn + Cal_Genk_Uk_eg(p, n, q)
                            sw_nn = sw_nn + Cal_Genk_Uk_sg(p, n, q)
                            If sw_nn = 0 Then
                                Exit For
                            End If
                        Next
                    Next
                Next
            End If
            '表筋と裏筋の多い方の鉄筋量を採用
            q = 1
            If Uke.jbp(n).Uk(0).mdAs(q) <= Uke.jbp(n).Uk(1).mdAs(q) Then
                For j = 0 To Uke.jbp(n).Uk(1).TKDan(q) - 1
                    Uke.jbp(n).Uk(0).DKEI(q, j) = Uke.jbp(n).Uk(1).DKEI(q, j)
                    Uke.jbp(n).Uk(0).DKED(q, j) = Uke.jbp(n).Uk(1).DKED(q, j)
                Next
            Else
                For j = 0 To Uke.jbp(n).Uk(1).TKDan(q) - 1
                    Uke.jbp(n).Uk(1).DKEI(q, j) = Uke.jbp(n).Uk(0).DKEI(q, j)
                    Uke.jbp(n).Uk(1).DKED(q, j) = Uke.jbp(n).Uk(0).DKED(q, j)
                Next
            End If
            ' Final evaluation of both members with the aligned data. The beam (i = 0) runs first
            ' because the column's sg and hg calls read values the beam calls have just stored. kg
            ' waits for p = 1 since it reads only side-1 results. hg follows eg and sg because it
            ' reads the eg factors m_dBd, m_dBp and m_dBn.
            For i = 0 To 1
                For p = 0 To 1
                    Uke.jbp(n).Uk(i).Cal_Hr_Shgn_Data(p)
                    Cal_Genk_Uk_eg(i, n, p)
                    Cal_Genk_Uk_sg(i, n, p)
                    If p = 1 Then
                        Cal_Genk_Uk_kg(i, n)
                    End If
                Next
                For p = 0 To 1
                    Cal_Genk_Uk_hg(i, n, p)
                Next
            Next
        Next

        ' Only when sw_TKK is 0. With sw_EDT_HR(0) = 0, arrangements are unified over all sets;
        ' with 1, over sets 0..np(0)-1 and the np(1) sets after them separately. Other values keep
        ' each set's own choice.
        If Uke.sw_TKK = 0 Then '個別検討
            Select Case FILE_IO_RT.khn.sw_EDT_HR(0)
                Case 0 'ユニット毎の最大耐力時のDKEで適用
                    For i = 0 To 3
                        Dkei_max(i) = 0
                        ml_tmp(i) = 0
                    Next
                    '鉄筋量と　DKEの最大値を求める
                    For n = 0 To Uke.np(2) - 1
                        For i = 0 To 1
                            For p = 0 To 1
                                ' The comparison is strict, so on equal mdAs the earlier set keeps
                                ' the slot. Dkei2 copies only DKEI; DKED is rebuilt from it with
                                ' Set_KTK when the data are written back.
                                If Dkei_max(p + 2 * i) < Uke.jbp(n).Uk(i).mdAs(p) Then
                                    Dkei_max(p + 2 * i) = Uke.jbp(n).Uk(i).mdAs(p)
                                    ml_tmp(p + 2 * i) = Uke.jbp(n).Uk(i).TKDan(p)
                                    For q = 0 To ml_tmp(p + 2 * i) - 1
                                        Dkei2(p + 2 * i, q) = Uke.jbp(n).Uk(i).DKEI(p, q)
                                    Next
                                End If
                            Next
                        Next
                    Next
                    '梁方向鉄筋、柱方向鉄筋の多い方を採用
                    If Dkei_max(1) > Dkei_max(3) Then
                        ' Side 1 of the beam (slot 1) and of the column (slot 3) must share one
                        ' arrangement, so the heavier slot overwrites the lighter. Example:
                        ' Dkei_max(1) = 1800 and Dkei_max(3) = 2200 give i = 1, p = 3, which
                        ' copies slot 3 into slot 1. Equal values also copy slot 3.
                        i = 3 : p = 1
                    Else
                        i = 1 : p = 3
                    End If
                    Dkei_max(i) = Dkei_max(p)
                    ml_tmp(i) = ml_tmp(p)
                    For q = 0 To ml_tmp(i) - 1
                        Dkei2(i, q) = Dkei2(p, q)
                    Next
                    'DKE設定
                    For n = 0 To Uke.np(2) - 1
                        For i = 0 To 1
                            For p = 0 To 1
                                ' A set receives no more entries than it has TKDan rows: jmax is
                                ' the smaller of its TKDan and the slot's stored count. Entries
                                ' beyond jmax keep their own values.
                                If Uke.jbp(n).Uk(i).TKDan(p) >= ml_tmp(p + 2 * i) Then
                                    jmax = ml_tmp(p + 2 * i)
                                Else
                                    jmax = Uke.jbp(n).Uk(i).TKDan(p)
                                End If
                                For q = 0 To jmax - 1
                                    Uke.jbp(n).Uk(i).DKEI(p, q) = Dkei2(p + 2 * i, q)
                                    Uke.jbp(n).Uk(i).DKED(p, q) = Set_KTK(Dkei2(p + 2 * i, q))
                                Next
                                '変数更新
                                Uke.jbp(n).Uk(i).Cal_Hr_Shgn_Data(p)
                                Cal_Genk_Uk_eg(i, n, p)
                                Cal_Genk_Uk_sg(i, n, p)
                                If p = 1 Then
                                    Cal_Genk_Uk_kg(i, n)
                                End If
                            Next
                            For p = 0 To 1
                                Cal_Genk_Uk_hg(i, n, p)
                            Next
                        Next
                    Next
                Case 1 '平均化
                    ' Same unification as case 0, done once per group: kijyun 0 covers sets
                    ' 0..np(0)-1 and kijyun 1 the np(1) sets after them. The slot buffers are
                    ' reset for each group, so groups do not mix.
                    For kijyun = 0 To 1
                        For i = 0 To 3
                            Dkei_max(i) = 0
                            ml_tmp(i) = 0
                        Next
                        For p = 0 To Uke.np(kijyun) - 1
                            If kijyun = 0 Then
                                n = p
                            Else
                                ' p counts within the group and n is the absolute set index.
                                ' Example: np(0) = 3 and p = 0 in group 1 give n = 3.
                                n = p + Uke.np(0)
                            End If
                            For i = 0 To 1
                                For q = 0 To 1
                                    If Dkei_max(q + 2 * i) < Uke.jbp(n).Uk(i).mdAs(q) Then
                                        Dkei_max(q + 2 * i) = Uke.jbp(n).Uk(i).mdAs(q)
                                        ml_tmp(q + 2 * i) = Uke.jbp(n).Uk(i).TKDan(q)
                                        For j = 0 To ml_tmp(q + 2 * i) - 1
                                            Dkei2(q + 2 * i, j) = Uke.jbp(n).Uk(i).DKEI(q, j)
                                        Next
                                    End If
                                Next
                            Next
                        Next
                        '柱方向鉄筋、梁方向鉄筋の多い方を採用
                        If Dkei_max(1) > Dkei_max(3) Then
                            i = 3 : q = 1
                        Else
                            i = 1 : q = 3
                        End If
                        Dkei_max(i) = Dkei_max(q)
                        ml_tmp(i) = ml_tmp(q)
                        For j = 0 To ml_tmp(i) - 1
                            Dkei2(i, j) = Dkei2(q, j)
                        Next
                        For p = 0 To Uke.np(kijyun) - 1
                            If kijyun = 0 Then
                                n = p
                            Else
                                n = p + Uke.np(0)
                            End If
                            For i = 0 To 1
                                For q = 0 To 1
                                    ' Here q is the side index and j the entry index, unlike case
                                    ' 0; the rule that limits how many entries are copied is the
                                    ' same.
                                    If Uke.jbp(n).Uk(i).TKDan(q) >= ml_tmp(q + 2 * i) Then
                                        jmax = ml_tmp(q + 2 * i)
                                    Else
                                        jmax = Uke.jbp(n).Uk(i).TKDan(q)
                                    End If
                                    For j = 0 To jmax - 1
                                        Uke.jbp(n).Uk(i).DKEI(q, j) = Dkei2(q + 2 * i, j)
                                        Uke.jbp(n).Uk(i).DKED(q, j) = Set_KTK(Dkei2(q + 2 * i, j))
                                    Next
                                    '変数更新
                                    Uke.jbp(n).Uk(i).Cal_Hr_Shgn_Data(q)
                                    Cal_Genk_Uk_eg(i, n, q)
                                    Cal_Genk_Uk_sg(i, n, q)
                                    If q = 1 Then
                                        Cal_Genk_Uk_kg(i, n)
                                    End If
                                Next
                                For q = 0 To 1
                                    Cal_Genk_Uk_hg(i, n, q)
                                Next
                            Next
                        Next
                    Next
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the checks without changing bar data. sw_EDT picks the set range: 0 covers sets
    ''' 0..np(0)-1; 1 covers the group holding n (below np(0), or np(0)..np(2)-1); 2 covers only set
    ''' n. Any other value leaves jst = jtm = 0, so nothing runs. The i loop is outermost, so every
    ''' beam in the range is computed before any column reads its values.
    ''' </summary>
    Public Sub Cal_Genk_Uke_Uk_TKEdt(ByVal sw_EDT As Integer, ByVal n As Integer)
        Dim i, j, k, jst, jtm As Integer
        Select Case sw_EDT '計算範囲
            Case 0 '全体
                jst = 0 : jtm = Uke.np(0)
            Case 1 '1部
                If n < Uke.np(0) Then
                    jst = 0 : jtm = Uke.np(0)
                Else
                    jst = Uke.np(0) : jtm = Uke.np(2)
                End If
            Case 2 '指定セットのみ
                jst = n : jtm = n + 1
        End Select
        For i = 0 To 1
            For j = jst To jtm - 1
                For k = 0 To 1
                    ' For each side, eg runs before sg and hg because both read the factors eg
                    ' stores. kg runs after both sides because it reads side-1 sg results.
                    Cal_Genk_Uk_eg(i, j, k)
                    Cal_Genk_Uk_sg(i, j, k)
                    Cal_Genk_Uk_hg(i, j, k)
                Next
                Cal_Genk_Uk_kg(i, j)
            Next
        Next
    End Sub

    '鉄筋歪 計算
    Public Function Cal_Genk_Uk_eg(ByVal i As Integer, ByVal n As Integer, ByVal p As Integer) As Integer
        ' For member i and side p, computes egMdMu = FC * m_dMdeg / m_dMud, egVdVyd = FC * m_dSdeg
        ' / m_dVydeg and egVdVwd = FC * m_dSdeg / m_dVwdeg, each rounded to 3 decimals. It returns
        ' how many of the three exceed 1.0, or 0 when KHN.sw_Cal_Gk(0, 0) is 0; the ratios are
        ' stored either way.
        Dim k, iUa, iTm As Integer
        Dim FC, Ma, Mu, Kes, Coef0, Coef1, Ey, Ly, Teta, Aw, Pc, Vcd As Double
        ' iUa selects the UKS row: 0 for the beam, 2 for the column.
        If i = 0 Then '梁
            iUa = 0
        Else
            iUa = 2 '柱
        End If
        iTm = 0
        'コンクリート強度
        Select Case Uke.jbp(n).Hr.Uks.m_iMeg(iUa, p)
            Case 0, 1 : FC = KHN.Gi(iTm, 0) : Ma = KHN.Gb(0, 0)
            Case 2 : FC = KHN.Gi(iTm, 3) : Ma = KHN.Gb(0, 0)
            Case 3 : FC = KHN.Gi(iTm, 2) : Ma = KHN.Gb(0, 0)
            Case 4 : FC = KHN.Gi(iTm, 0) : Ma = KHN.Gb(0, 0)
            Case 5 : FC = KHN.Gi(iTm, 1) : Ma = KHN.Gb(0, 1)
            Case 6 : FC = KHN.Gi(iTm, 1) : Ma = KHN.Gb(0, 1)
        End Select
        ' Cal_Tps_TK receives strengths, section sizes and the area of side p together with the
        ' UKG(i) entries; the code below reads m_dx(p) and m_dTps(p) after this call.
        Cal_Tps_TK(KHN.m_dFcd(0, 0), KHN.m_dFyd(0), KHN.m_dEsfy_0, _
                   Uke.jbp(n).UK(i).m_db, Uke.jbp(n).UK(i).m_dy(p), Uke.jbp(n).UK(i).mdAs(p), _
                   Uke.jbp(n).Hr.UKG(i).m_dx(p), Uke.jbp(n).Hr.UKG(i).m_dEps(p), Uke.jbp(n).Hr.UKG(i).m_iEps(p), _
                   Uke.jbp(n).Hr.UKG(i).m_dCx(p, 0), Uke.jbp(n).Hr.UKG(i).m_dCx(p, 1), Uke.jbp(n).Hr.UKG(i).m_dCx(p, 2), Uke.jbp(n).Hr.UKG(i).m_dTps(p))
        If Uke.jbp(n).UK(i).m_it <> 0 Then  'ターン数がゼロでない
            ' With a nonzero m_it, the work goes to Cal_revT_Mud, which receives m_dMud(p) among
            ' its arguments; with m_it = 0, the closed form below is used instead.
            Cal_revT_Mud(Uke.jbp(n).UK(i), p, Ma, Uke.jbp(n).Hr.UKG(i).m_dx(p), Uke.jbp(n).Hr.UKG(i).m_dMud(p), Uke.jbp(n).Hr.UKG(i).m_dTps(p))
        End If
        If Uke.jbp(n).UK(i).m_it = 0 Then 'ターン数がゼロ
            ' Closed form: m_dMud = m_dTps * 1000 * (m_dy - 0.4 * m_dx) / Ma / 10^6. Example:
            ' m_dTps = 500, m_dy = 400, m_dx = 100 and Ma = 1.1 give 500000 * 360 / 1.1 / 10^6 =
            ' 163.636, with m_dkx = 40.0.
            Mu = Uke.jbp(n).Hr.UKG(i).m_dTps(p) * 1000.0
            Uke.jbp(n).Hr.UKG(i).m_dkx(p) = rnd455(0.4 * Uke.jbp(n).Hr.UKG(i).m_dx(p), 1.0)
            Uke.jbp(n).Hr.UKG(i).m_dMud(p) = Mu * (Uke.jbp(n).UK(i).m_dy(p) - 0.4 * Uke.jbp(n).Hr.UKG(i).m_dx(p)) / Ma
            Uke.jbp(n).Hr.UKG(i).m_dMud(p) = rnd455(Uke.jbp(n).Hr.UKG(i).m_dMud(p) / 10 ^ 6, 3)
        End If
        Uke.jbp(n).Hr.UKG(i).egMdMu(p) = rnd455(FC * Uke.jbp(n).Hr.UKS.m_dMdeg(iUa, p) / Uke.jbp(n).Hr.UKG(i).m_dMud(p), 3)
        Select Case Uke.jbp(n).Hr.UKS.m_iSeg(iUa, p)
            ' Shear makes its own selection from m_iSeg, with Ma from KHN.Gb row 1. The FC chosen
            ' here is also used by both shear ratios.
            Case 0, 1 : FC = KHN.Gi(iTm, 0) : Ma = KHN.Gb(1, 0)
            Case 2 : FC = KHN.Gi(iTm, 3) : Ma = KHN.Gb(1, 0)
            Case 3 : FC = KHN.Gi(iTm, 2) : Ma = KHN.Gb(1, 0)
            Case 4 : FC = KHN.Gi(iTm, 0) : Ma = KHN.Gb(1, 0)
            Case 5 : FC = KHN.Gi(iTm, 1) : Ma = KHN.Gb(1, 1)
            Case 6 : FC = KHN.Gi(iTm, 1) : Ma = KHN.Gb(1, 1)
        End Select
        ' m_dBd = (1000 / m_dy)^0.25 and m_dBp = (100 * mdAs_s / (m_dbw * m_dy))^(1/3), each
        ' rounded and capped at 1.5; m_dBn is fixed at 1.0. Example: m_dy = 400 gives m_dBd =
        ' 1.257; mdAs_s = 2000 and m_dbw = 500 give a ratio of 0.01, so m_dBp = 1.0. sg and hg
        ' reuse these stored factors.
        Uke.jbp(n).Hr.UKG(i).m_dBd(p) = rnd455((1 / Uke.jbp(n).UK(i).m_dy(p) * 1000.0) ^ 0.25, 3)
        Uke.jbp(n).Hr.UKG(i).m_dBp(p) = rnd455(((rnd455(Uke.jbp(n).UK(i).mdAs_s(p) / Uke.jbp(n).UK(i).m_dbw / Uke.jbp(n).UK(i).m_dy(p), 6)) * 100) ^ (1 / 3), 3)
        Uke.jbp(n).Hr.UKG(i).m_dBn(p) = 1.0
        If Uke.jbp(n).Hr.UKG(i).m_dBd(p) > 1.5 Then Uke.jbp(n).Hr.UKG(i).m_dBd(p) = 1.5
        If Uke.jbp(n).Hr.UKG(i).m_dBp(p) > 1.5 Then Uke.jbp(n).Hr.UKG(i).m_dBp(p) = 1.5
        Kes = Uke.jbp(n).Hr.UKG(i).m_dBd(p)
        Coef0 = Uke.jbp(n).Hr.UKG(i).m_dBp(p)
        Coef1 = Uke.jbp(n).Hr.UKG(i).m_dBn(p)
        ' m_dVcdeg = m_dBd * m_dBp * m_dBn * m_dFvcd(0, 0) * m_dbw * m_dy / Ma, then divided by
        ' 1000 and rounded to 3 decimals.
        Uke.jbp(n).Hr.UKG(i).m_dVcdeg(p) = Kes * Coef0 * Coef1 * KHN.m_dFvcd(0, 0) * Uke.jbp(n).UK(i).m_dbw * Uke.jbp(n).UK(i).m_dy(p) / Ma
        Uke.jbp(n).Hr.UKG(i).m_dVcdeg(p) = rnd455(Uke.jbp(n).Hr.UKG(i).m_dVcdeg(p) / 10 ^ 3, 3)
        '剪断補強筋の負担せん断力
        If Uke.jbp(n).UK(i).HTK.Kei <> 0.0 Then
            ' A stirrup term exists only when HTK.Kei is nonzero; otherwise m_dVsdeg is 0 and
            ' m_dVydeg is the concrete term alone.
            Select Case Uke.jbp(n).Hr.UKS.m_iSeg(iUa, p)
                Case 5, 6 : Ma = KHN.Gb(2, 1)
                Case Else : Ma = KHN.Gb(2, 0)
            End Select
            ' Ly is m_dy / 1.15 of this side, or of side 0 for both sides when sw_HriSdn is
            ' nonzero; the angle is converted from degrees. Example: at 90 degrees, Sin + Cos is 1
            ' up to rounding, so m_dVsdeg = Aws * m_dFwyd / Pich * Ly / Ma / 1000.
            Ey = KHN.m_dFwyd : If KHN.sw_HriSdn = 0 Then Ly = Uke.jbp(n).UK(i).m_dy(p) / 1.15 Else Ly = Uke.jbp(n).UK(i).m_dy(0) / 1.15
            Teta = Uke.jbp(n).UK(i).HTK.Angl * 3.14159265358979 / 180
            Pc = Uke.jbp(n).UK(i).HTK.Pich
            Aw = Uke.jbp(n).UK(i).HTK.Aws
            Uke.jbp(n).Hr.UKG(i).m_dVsdeg(p) = Aw * Ey * (Math.Sin(Teta) + Math.Cos(Teta)) / Pc * Ly / Ma
            Uke.jbp(n).Hr.UKG(i).m_dVsdeg(p) = rnd455(Uke.jbp(n).Hr.UKG(i).m_dVsdeg(p) / 10 ^ 3, 3)
        Else
            Uke.jbp(n).Hr.UKG(i).m_dVsdeg(p) = 0
        End If
        Uke.jbp(n).Hr.UKG(i).m_dVydeg(p) = rnd455(Uke.jbp(n).Hr.UKG(i).m_dVcdeg(p) + Uke.jbp(n).Hr.UKG(i).m_dVsdeg(p), 3)
        Uke.jbp(n).Hr.UKG(i).egVdVyd(p) = rnd455(FC * Uke.jbp(n).Hr.UKS.m_dSdeg(iUa, p) / Uke.jbp(n).Hr.UKG(i).m_dVydeg(p), 3)
        Select Case Uke.jbp(n).Hr.UKS.m_iSeg(iUa, p)
            ' Ma is chosen again from Gb row 1, replacing the row-2 value used for the stirrup
            ' term.
            Case 5, 6 : Ma = KHN.Gb(1, 1)
            Case Else : Ma = KHN.Gb(1, 0)
        End Select
        Vcd = KHN.m_dFwcd(0, 0)
        Uke.jbp(n).Hr.UKG(i).m_dVwdeg(p) = Vcd * Uke.jbp(n).UK(i).m_dbw * Uke.jbp(n).UK(i).m_dy(p) / Ma
        Uke.jbp(n).Hr.UKG(i).m_dVwdeg(p) = rnd455(Uke.jbp(n).Hr.UKG(i).m_dVwdeg(p) / 10 ^ 3, 3)
        Uke.jbp(n).Hr.UKG(i).egVdVwd(p) = rnd455(FC * Uke.jbp(n).Hr.UKS.m_dSdeg(iUa, p) / Uke.jbp(n).Hr.UKG(i).m_dVwdeg(p), 3)
        If KHN.sw_Cal_Gk(0, 0) = 0 Then
            Cal_Genk_Uk_eg = 0
        Else
            k = 0
            If Uke.jbp(n).Hr.UKG(i).egMdMu(p) > 1.0 Then k = k + 1
            If Uke.jbp(n).Hr.UKG(i).egVdVyd(p) > 1.0 Then k = k + 1
            If Uke.jbp(n).Hr.UKG(i).egVdVwd(p) > 1.0 Then k = k + 1
            Cal_Genk_Uk_eg = k
        End If
    End Function
    '鉄筋応力度
    Public Function Cal_Genk_Uk_sg(ByVal i As Integer, ByVal n As Integer, ByVal p As Integer) As Integer
        ' For member i and side p, computes a crack width m_dwsg to compare with its limit wlim,
        ' and a stirrup stress m_dSgwds to compare with KHN.TKsg. It returns the count of
        ' exceedances, or 0 when KHN.sw_Cal_Gk(0, 1) is 0. eg must already have run for the same i
        ' and p, because its m_dBd, m_dBp and m_dBn are reused. A column (i = 1) also needs the
        ' beam's kksg and jjsg from an earlier call for the same set.
        Dim tmp(2) As Double
        Dim iq, eq, q, sw_WsgLim As Integer
        Dim Ss, W1, W2, W3, Mu, Vxa As Double
        Dim c(1), c1(1) As Double
        Dim [As], Lb2, Lb1, Ct, Dx, Dx2, B, d, ig_cl, wsys, Vp, Vr, tanT, Ly, Teta, Lw, Aw, k1, pw, Dw As Double

        ' k1 scales both the width and its limit, so it changes the stored values but not their
        ' comparison.
        If KHN.sw_HkyCl(0, 0) = 0 Then
            k1 = 1.0
        Else
            k1 = 1.1
        End If
        Ss = KHN.m_dNe
        ig_cl = KHN.Gb(1, 2)
        Select Case p
            ' eq is the other side: p = 0 gives 1 and p = 1 gives 0. It selects the m_dS shear
            ' when sw_CalSdn is 0.
            Case 0 : eq = 1
            Case 1 : eq = 0
        End Select
        'ひび割れ発生鉄筋応力度
        B = Uke.jbp(n).UK(i).m_db
        d = Uke.jbp(n).UK(i).m_dy(p)
        pw = Uke.jbp(n).UK(i).mdpw(p)
        [As] = Uke.jbp(n).UK(i).mdAs(p)

        W1 = 1.0
        ' W2 = 15 / (fcd + 20) + 0.7 and W3 = 5(n + 2) / (7n + 8), where n = TKDan(p). Example:
        ' fcd = 30 gives W2 = 1.0; one layer gives W3 = 15 / 15 = 1.0, and two layers give 20 / 22
        ' = 0.909091.
        W2 = rnd455(15 / (KHN.m_dFcd(0, 1) + 20) + 0.7, 6) 'コンクリート強度 係数
        W3 = rnd455((5 * (Uke.jbp(n).UK(i).TKDan(p) + 2) / (7 * Uke.jbp(n).UK(i).TKDan(p) + 8)), 6) '引張り鉄筋段数
        Uke.jbp(n).Hr.UKG(i).kkk1(p) = W1
        Uke.jbp(n).Hr.UKG(i).kkk2(p) = W2
        Uke.jbp(n).Hr.UKG(i).kkk3(p) = W3
        'ひび割れ幅制限値wlim
        If KHN.sw_Wlim = 0 Then
            If p = 0 Then
                If i = 0 Then
                    Uke.jbp(n).Hr.UKG(i).Cjsg(p) = 70
                Else
                    Uke.jbp(n).Hr.UKG(i).Cjsg(p) = 50
                End If
            Else
                Uke.jbp(n).Hr.UKG(i).Cjsg(p) = 70
            End If
        Else
            Select Case KHN.sw_TK_KBR
                Case 0
                    ' Three rounding rules for c. Example with DKEI(p, 0) = 25: rule 0 gives 10 +
                    ' Floor(1.25) * 10 = 20, rule 1 gives Ceiling(2.5) * 10 / 2 = 15, and rule 2
                    ' gives Ceiling(12.5) = 13. Other sw_TK_KBR values leave c at 0.
                    c(0) = 10 + Math.Floor(Uke.jbp(n).UK(i).DKEI(p, 0) / 20) * 10
                    c(1) = 10 + Math.Floor(Uke.jbp(n).UK(i).Kmx(p) / 20) * 10
                Case 1
                    c(0) = Math.Ceiling(Uke.jbp(n).UK(i).DKEI(p, 0) / 10) * 10 / 2
                    c(1) = Math.Ceiling(Uke.jbp(n).UK(i).Kmx(p) / 10) * 10 / 2
                Case 2
                    c(0) = Math.Ceiling(Uke.jbp(n).UK(i).DKEI(p, 0) / 2)
                    c(1) = Math.Ceiling(Uke.jbp(n).UK(i).Kmx(p) / 2)
            End Select
            c1(0) = Uke.jbp(n).UK(i).JKTK(p) - c(0)
            c1(1) = Uke.jbp(n).UK(i).JKBh(p) - c(1)
            If KHN.sw_KBR_mx <> 0 Then
                If c1(0) >= 100 Then
                    c1(0) = 100
                End If
                If c1(1) >= 100 Then
                    c1(1) = 100
                End If
            End If
            ' sw_SelKBR = 0 takes the smaller of the two candidates; otherwise only the JKTK-based
            ' one is used.
            If KHN.sw_SelKBR = 0 Then
                '最小値を採用
                If c1(0) < c1(1) Then
                    Uke.jbp(n).Hr.UKG(i).Cjsg(p) = c1(0)
                Else
                    Uke.jbp(n).Hr.UKG(i).Cjsg(p) = c1(1)
                End If
            Else
                Uke.jbp(n).Hr.UKG(i).Cjsg(p) = c1(0)
            End If
        End If
        q = p
        ' Beam side 0 uses WlimU(2), so WlimU needs three entries. The cap makes wlim equal
        ' WlimU(q) * Min(Cjsg, 100). Example: Cjsg = 120 with WlimU = 0.005 gives 0.5.
        If i = 0 AndAlso p = 0 Then q = 2 '梁天端の場合
        Uke.jbp(n).Hr.UKG(i).wlim(p) = Uke.jbp(n).Hr.UKG(i).Cjsg(p) * KHN.WlimU(q)
        If Uke.jbp(n).Hr.UKG(i).wlim(p) > 100 * KHN.WlimU(q) Then Uke.jbp(n).Hr.UKG(i).wlim(p) = 100 * KHN.WlimU(q)

        If i = 0 Then
            ' Beam: kksg is the root x = Ss * As / B * (Sqrt(1 + 2 * B * d / (Ss * As)) - 1), and
            ' jjsg = d - x / 3. Example: Ss = 10, As = 1000, B = 500 and d = 400 give x = 20 *
            ' (Sqrt(41) - 1) = 108.062 and jjsg = 363.979. The stresses are 2 * Mu / (B * x *
            ' jjsg), and Ss times that times (d - x) / x.
            Mu = Math.Abs(Uke.jbp(n).Hr.UKS.m_dMdsg(0, p)) * 10 ^ 6
            Uke.jbp(n).Hr.UKG(i).kksg(p) = -1 * rnd455(Ss * [As] / B * (1 - Math.Sqrt(1 + 2 * B * d / Ss / [As])), 6)
            Uke.jbp(n).Hr.UKG(i).jjsg(p) = rnd455(d - Uke.jbp(n).Hr.UKG(i).kksg(p) / 3, 6)
            Lb1 = Uke.jbp(n).Hr.UKG(i).kksg(p)
            Lb2 = Uke.jbp(n).Hr.UKG(i).jjsg(p)
            Uke.jbp(n).Hr.UKG(i).m_dSgck(p) = rnd455(2 * Mu / (B * Lb1 * Lb2), 3)
            Uke.jbp(n).Hr.UKG(i).m_dSgse(p) = rnd455(Ss * Uke.jbp(n).Hr.UKG(i).m_dSgck(p) * (d - Lb1) / Lb1, 3)
            wsys = Uke.jbp(n).Hr.UKG(i).m_dSgse(p)
        Else
            '柱の時
            iq = 0
            ' Column: the beam part is recomputed from the beam's geometry and its stored kksg and
            ' jjsg using moment row 0, and stored in UKG(0). Cal_revT_Sgs then handles the column
            ' part, from moment row 1, in UKG(1).
            Mu = Math.Abs(Uke.jbp(n).Hr.UKS.m_dMdsg(0, p)) * 10 ^ 6
            B = Uke.jbp(n).UK(iq).m_db
            d = Uke.jbp(n).UK(iq).m_dy(p)
            Lb1 = Uke.jbp(n).Hr.UKG(iq).kksg(p)
            Lb2 = Uke.jbp(n).Hr.UKG(iq).jjsg(p)
            Uke.jbp(n).Hr.UKG(iq).m_dSgc0(p) = rnd455(2 * Mu / (B * Lb1 * Lb2), 3)
            Uke.jbp(n).Hr.UKG(iq).m_dSgs0(p) = rnd455(Ss * Uke.jbp(n).Hr.UKG(iq).m_dSgc0(p) * (d - Lb1) / Lb1, 3)
            Mu = Math.Abs(Uke.jbp(n).Hr.UKS.m_dMdsg(1, p)) * 10 ^ 6
            Cal_revT_Sgs(Uke.jbp(n).UK(i), p, Mu, Uke.jbp(n).Hr.UKG(i).kksg(p), Uke.jbp(n).Hr.UKG(i).m_dSgc0(p), Uke.jbp(n).Hr.UKG(i).m_dSgs0(p))
            '各項の合計
            If p = 0 Then
                ' On side 0 the column's own stresses are used; on side 1 the beam and column
                ' parts are added.
                Uke.jbp(n).Hr.UKG(i).m_dSgck(p) = Uke.jbp(n).Hr.UKG(1).m_dSgc0(p)
                Uke.jbp(n).Hr.UKG(i).m_dSgse(p) = Uke.jbp(n).Hr.UKG(1).m_dSgs0(p)
            Else
                Uke.jbp(n).Hr.UKG(i).m_dSgck(p) = Uke.jbp(n).Hr.UKG(0).m_dSgc0(p) + Uke.jbp(n).Hr.UKG(1).m_dSgc0(p)
                Uke.jbp(n).Hr.UKG(i).m_dSgse(p) = Uke.jbp(n).Hr.UKG(0).m_dSgs0(p) + Uke.jbp(n).Hr.UKG(1).m_dSgs0(p)
            End If
            wsys = Uke.jbp(n).Hr.UKG(i).m_dSgse(p)
        End If
        Ct = Uke.jbp(n).Hr.UKG(i).Cjsg(p)
        Dx = Uke.jbp(n).UK(i).cfi(p)
        Dx2 = Uke.jbp(n).UK(i).Kmn(p)
        ' The strain term reduces to wsys / KHN.Ess + KHN.Epsf(0), because the division by 1000
        ' and the division by Ess * 1000 / 10^6 cancel. The width is 1.1 * W1 * W2 * W3 * (4 *
        ' Cjsg + 0.7 * (cfi - Kmn)) times that strain.
        Uke.jbp(n).Hr.UKG(i).m_dwsg(p) = 1.1 * W1 * W2 * W3 * (4 * Ct + 0.7 * (Dx - Dx2)) * (wsys / 1000 / (KHN.Ess * 1000 / 10 ^ 6) + KHN.Epsf(0))
        Uke.jbp(n).Hr.UKG(i).m_dwsg(p) *= k1
        Uke.jbp(n).Hr.UKG(i).wlim(p) *= k1

        ' kkk1 first held W1; it is overwritten with k1 here, so after this call it holds the k1
        ' factor.
        Uke.jbp(n).Hr.UKG(i).kkk1(p) = k1
        'マルメ
        Set_PdKetaMarume(Uke.jbp(n).Hr.UKG(i).m_dwsg(p), Uke.jbp(n).Hr.UKG(i).wlim(p), 3)
        ' The width comparison is made here and again in each member branch below, so an exceeded
        ' width adds 2 to the count; the callers in this module only test whether the total is
        ' zero.
        sw_WsgLim = 0
        If Uke.jbp(n).Hr.UKG(i).m_dwsg(p) > Uke.jbp(n).Hr.UKG(i).wlim(p) Then sw_WsgLim += 1

        'せん断歪
        B = Uke.jbp(n).UK(i).m_dbw
        d = Uke.jbp(n).UK(i).m_dy(p)
        Dw = Uke.jbp(n).UK(i).mdpw_s(p)
        [As] = Uke.jbp(n).UK(i).mdAs_s(p)
        Vp = Uke.jbp(n).Hr.UKG(i).m_dBd(p)
        Vr = Uke.jbp(n).Hr.UKG(i).m_dBp(p)
        tanT = Uke.jbp(n).Hr.UKG(i).m_dBn(p)
        ' m_dVcdsg repeats the eg concrete term with KHN.m_dFvcd(0, 1) and KHN.Gb(1, 2), reading
        ' the eg factors through the local names Vp, Vr and tanT.
        Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p) = rnd455(Vp * Vr * tanT * KHN.m_dFvcd(0, 1) * B * d / ig_cl / 10 ^ 3, 3)
        If i = 0 Then
            ' The stirrup stress is computed only when 0.7 * m_dVcdsg is below the shear;
            ' otherwise m_dSgwds keeps its previous value. The check further down ignores that
            ' value because it tests the same condition.
            If 0.7 * Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p) < Uke.jbp(n).Hr.UKS.m_dSdsg(0, p) Then
                If Uke.jbp(n).UK(i).HTK.Kei <> 0.0 Then
                    If KHN.sw_HriSdn = 0 Then
                        Ly = Uke.jbp(n).UK(i).m_dy(p) / 1.15
                    Else
                        Ly = Uke.jbp(n).UK(i).m_dy(0) / 1.15
                    End If
                    Teta = Uke.jbp(n).UK(i).HTK.Angl * 3.14159265358979 / 180
                    Lw = Uke.jbp(n).UK(i).HTK.Pich
                    Aw = Uke.jbp(n).UK(i).HTK.Aws
                    ' Vxa is the opposite side's shear when sw_CalSdn is 0; otherwise it is the
                    ' larger magnitude of the two sides.
                    If KHN.sw_CalSdn = 0 Then
                        Vxa = Math.Abs(Uke.jbp(n).Hr.UKS.m_dS(0, eq))
                    ElseIf Math.Abs(Uke.jbp(n).Hr.UKS.m_dS(0, 0)) > Math.Abs(Uke.jbp(n).Hr.UKS.m_dS(0, 1)) Then
                        Vxa = Math.Abs(Uke.jbp(n).Hr.UKS.m_dS(0, 0))
                    Else
                        Vxa = Math.Abs(Uke.jbp(n).Hr.UKS.m_dS(0, 1))
                    End If
                    ' Stirrup stress = (shear - mdK2 * m_dVcdsg) * 1000 * Pich / (Aws * Ly * (Sin
                    ' + Cos)), scaled by (Gf(0, 0, 2) * Vxa + m_dVcdsg) / (shear + m_dVcdsg). The
                    ' beam takes the shear from UKS row 0, the column from row 2.
                    Uke.jbp(n).Hr.UKG(i).m_dSgwds(p) = (Uke.jbp(n).Hr.UKS.m_dSdsg(0, p) - KHN.mdK2 * Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p)) * 10 ^ 3 * Lw / (Aw * Ly * (Math.Sin(Teta) + Math.Cos(Teta)))
                    Uke.jbp(n).Hr.UKG(i).m_dSgwds(p) *= (KHN.Gf(0, 0, 2) * Vxa + Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p)) / (Uke.jbp(n).Hr.UKS.m_dSdsg(0, p) + Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p))
                    Uke.jbp(n).Hr.UKG(i).m_dSgwds(p) = rnd455(Uke.jbp(n).Hr.UKG(i).m_dSgwds(p), 3)
                    Set_PdKetaMarume(Uke.jbp(n).Hr.UKG(i).m_dSgwds(p), KHN.TKsg, 3)
                Else
                    Uke.jbp(n).Hr.UKG(i).m_dSgwds(p) = 0
                End If
            End If
            If Uke.jbp(n).Hr.UKG(i).m_dwsg(p) > Uke.jbp(n).Hr.UKG(i).wlim(p) Then sw_WsgLim += 1
            ' Without stirrups (Kei = 0), a shear above the 0.7 * m_dVcdsg threshold counts as an
            ' exceedance; with stirrups, the stress is compared with KHN.TKsg.
            If 0.7 * Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p) < Uke.jbp(n).Hr.UKS.m_dSdsg(0, p) Then
                If Uke.jbp(n).UK(i).HTK.Kei = 0 Then
                    sw_WsgLim += 1
                ElseIf Uke.jbp(n).Hr.UKG(i).m_dSgwds(p) > KHN.TKsg Then
                    sw_WsgLim += 1
                End If
            End If
        Else
            '柱の場合で計算
            If 0.7 * Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p) < Uke.jbp(n).Hr.UKS.m_dSdsg(2, p) Then
                If Uke.jbp(n).UK(i).HTK.Kei <> 0.0 Then
                    If KHN.sw_HriSdn = 0 Then
                        Ly = Uke.jbp(n).UK(i).m_dy(p) / 1.15
                    Else
                        Ly = Uke.jbp(n).UK(i).m_dy(0) / 1.15
                    End If
                    Teta = Uke.jbp(n).UK(i).HTK.Angl * 3.14159265358979 / 180
                    Lw = Uke.jbp(n).UK(i).HTK.Pich
                    Aw = Uke.jbp(n).UK(i).HTK.Aws
                    If KHN.sw_CalSdn = 0 Then
                        Vxa = Math.Abs(Uke.jbp(n).Hr.UKS.m_dS(0, eq))
                    ElseIf Math.Abs(Uke.jbp(n).Hr.UKS.m_dS(0, 0)) > Math.Abs(Uke.jbp(n).Hr.UKS.m_dS(0, 1)) Then
                        Vxa = Math.Abs(Uke.jbp(n).Hr.UKS.m_dS(0, 0))
                    Else
                        Vxa = Math.Abs(Uke.jbp(n).Hr.UKS.m_dS(0, 1))
                    End If
                    ' When sw_SG_case is not 0, the column shear is split into m_dVpdsg and
                    ' m_dVrdsg, and the scaling uses m_dVpdsg in place of Gf(0, 0, 2) * Vxa.
                    If KHN.sw_SG_case = 0 Then
                        Uke.jbp(n).Hr.UKG(i).m_dSgwds(p) = (Uke.jbp(n).Hr.UKS.m_dSdsg(2, p) - KHN.mdK2 * Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p)) * 10 ^ 3 * Lw / (Aw * Ly * (Math.Sin(Teta) + Math.Cos(Teta)))
                        Uke.jbp(n).Hr.UKG(i).m_dSgwds(p) *= (KHN.Gf(0, 0, 2) * Vxa + Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p)) / (Uke.jbp(n).Hr.UKS.m_dSdsg(2, p) + Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p))
                    Else
                        Uke.jbp(n).Hr.UKG(i).m_dSgwds(p) = (Uke.jbp(n).Hr.UKS.m_dVpdsg(2, p) + Uke.jbp(n).Hr.UKS.m_dVrdsg(2, p) - KHN.mdK2 * Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p)) * 10 ^ 3 * Lw / (Aw * Ly * (Math.Sin(Teta) + Math.Cos(Teta)))
                        Uke.jbp(n).Hr.UKG(i).m_dSgwds(p) *= (Uke.jbp(n).Hr.UKS.m_dVpdsg(2, p) + Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p)) / (Uke.jbp(n).Hr.UKS.m_dVpdsg(2, p) + Uke.jbp(n).Hr.UKS.m_dVrdsg(2, p) + Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p))
                    End If 'sw_SG_case
                    Uke.jbp(n).Hr.UKG(i).m_dSgwds(p) = rnd455(Uke.jbp(n).Hr.UKG(i).m_dSgwds(p), 3)
                    Set_PdKetaMarume(Uke.jbp(n).Hr.UKG(i).m_dSgwds(p), KHN.TKsg, 3)
                Else
                    Uke.jbp(n).Hr.UKG(i).m_dSgwds(p) = 0
                End If
            End If
            If Uke.jbp(n).Hr.UKG(i).m_dwsg(p) > Uke.jbp(n).Hr.UKG(i).wlim(p) Then sw_WsgLim += 1
            If 0.7 * Uke.jbp(n).Hr.UKG(i).m_dVcdsg(p) < Uke.jbp(n).Hr.UKS.m_dSdsg(2, p) Then
                If Uke.jbp(n).UK(i).HTK.Kei = 0 Then
                    sw_WsgLim += 1
                ElseIf Uke.jbp(n).Hr.UKG(i).m_dSgwds(p) > KHN.TKsg Then
                    sw_WsgLim += 1
                End If
            End If
        End If
        If KHN.sw_Cal_Gk(0, 1) = 0 Then
            Cal_Genk_Uk_sg = 0
        Else
            Cal_Genk_Uk_sg = sw_WsgLim
        End If
    End Function

    ''' <summary>
    ''' Uses only side 1 (j = 1) and the first entry (m = 0) of the KHN arrays, for both members. It
    ''' reads the Cjsg, m_dSgse, m_dwsg and wlim that sg left for side 1, and stores m_dwl, Dd, Cd
    ''' and CdClim.
    ''' </summary>
    Public Function Cal_Genk_Uk_kg(ByVal i As Integer, ByVal n As Integer) As Integer
        Dim m, j As Integer
        Dim Ct, d, Df, Kk, zs, zsy As Double
        Dim Qr(1) As Double
        ' コンクリートの圧縮歪度・・・鉄筋降伏時
        j = 1
        m = 0 '梁側を採用
        Qr(0) = KHN.sw_HkyCl(m, 0)
        Qr(1) = KHN.sw_HkyCl(m, 1)
        Ct = Uke.jbp(n).Hr.UKG(i).Cjsg(1)
        ' Ct starts from Cjsg(1). It is reduced by Cb_sk when S_Sekkei is nonzero, and by C__F
        ' when sw_HkyCl(0, 1) is nonzero and the result stays positive.
        If KHN.S_Sekkei <> 0 Then Ct = Uke.jbp(n).Hr.UKG(i).Cjsg(1) - KHN.Cb_sk(m)
        If Qr(1) <> 0 AndAlso Ct - KHN.C__F(m) > 0 Then Ct = Ct - KHN.C__F(m)
        Uke.jbp(n).Hr.UKG(i).Cjkg(1) = Ct
        ' Kk is 3 times (or 1 times, when S_Sekkei is nonzero) the steel strain plus Epsf(0); as
        ' in sg, the strain term reduces to m_dSgse(1) / KHN.Ess.
        If KHN.S_Sekkei = 0 Then
            Kk = 3 * (Uke.jbp(n).Hr.UKG(i).m_dSgse(j) / 1000 / (KHN.Ess * 1000 / 10 ^ 6) + KHN.Epsf(m))
        Else
            Kk = 1 * (Uke.jbp(n).Hr.UKG(i).m_dSgse(j) / 1000 / (KHN.Ess * 1000 / 10 ^ 6) + KHN.Epsf(m))
        End If
        Kk = rnd455(Kk, 6)
        Uke.jbp(n).Hr.UKG(i).m_dwl = Kk
        ' かぶり部の剥落幅
        zs = Uke.jbp(n).Hr.UKG(i).m_dwsg(j)
        zsy = Uke.jbp(n).Hr.UKG(i).wlim(j)
        ' Dd is zero when Dk or wlim is zero, which also avoids dividing by wlim. Otherwise Dd =
        ' Gm(0, 1) * Dk + Kk * factor * D0, where factor is (m_dwsg / wlim)^2 when S_Sekkei is 0
        ' and 1.5 otherwise; when sw_DDcl is nonzero, KHN.Dd is used instead. Example: a width
        ' equal to its limit gives factor 1.
        If KHN.Dk(m) = 0 Or zsy = 0 Then
            Uke.jbp(n).Hr.UKG(i).Dd = 0
        ElseIf KHN.S_Sekkei = 0 Then
            If KHN.sw_DDcl = 0 Then
                Uke.jbp(n).Hr.UKG(i).Dd = rnd455(KHN.Gm(0, 1) * KHN.Dk(m) + Kk * (zs / zsy) ^ 2 * KHN.D0(m), 6)
            Else
                Uke.jbp(n).Hr.UKG(i).Dd = rnd455(KHN.Dd(m), 6)
            End If
        Else
            If KHN.sw_DDcl = 0 Then
                Uke.jbp(n).Hr.UKG(i).Dd = rnd455(KHN.Gm(0, 1) * KHN.Dk(m) + Kk * 1.5 * KHN.D0(m), 6)
            Else
                Uke.jbp(n).Hr.UKG(i).Dd = rnd455(KHN.Dd(m), 6)
            End If
        End If
        d = Uke.jbp(n).Hr.UKG(i).Dd
        ' Df is erf of 0.1 / (2 * Sqrt(Taiyo_Nensu)) times Ct / Sqrt(Dd) plus the C_ep and C__F
        ' terms, weighted by the switches Qr(0) and Qr(1). Dd = 0 skips erf and gives Df = 0, so
        ' Cd = Gcl * C0 + Ci.
        If d <> 0 Then _
            Df = erf(0.1 / (2 * Math.Sqrt(KHN.Taiyo_Nensu)) * (Ct / Math.Sqrt(d) + KHN.C_ep(m) / Math.Sqrt(KHN.Depd(m)) * Qr(0) + KHN.C__F(m) / Math.Sqrt(KHN.D_Fd(m)) * Qr(1))) Else Df = 0
        Uke.jbp(n).Hr.UKG(i).Cd = rnd455(KHN.Gcl * KHN.C0(m) * (1 - Df) + KHN.Ci(m), 3)
        ' CdClim = Gi(0, 4) * Cd / Clim(0), or 0 when Cd is 0.
        If Uke.jbp(n).Hr.UKG(i).Cd <> 0 Then Uke.jbp(n).Hr.UKG(i).CdClim = KHN.Gi(0, 4) * Uke.jbp(n).Hr.UKG(i).Cd / KHN.Clim(m) Else Uke.jbp(n).Hr.UKG(i).CdClim = 0
        Cal_Genk_Uk_kg = 0
    End Function

    '　ひびわれ幅
    Public Function Cal_Genk_Uk_hg(ByVal i As Integer, ByVal n As Integer, ByVal p As Integer) As Integer
        ' For member i and side p, compares stress amplitudes with strengths that fall as the
        ' summed cycle counts grow. It covers steel and concrete under moment, concrete under
        ' shear, and the stirrup stress when stirrups exist. A column call needs the beam call for
        ' the same set and side first, because it reads UK(0).kkhg and UK(0).Cchg.
        Dim k, l As Integer
        Dim tmp1(1) As Double
        Dim Dx, d_g2, PE, Pt, Lms, kms, Ss, Mu, Ste, Sru, Sgt, Nim As Double
        Dim Sgdn(100), WTK(100) As Double
        Dim Sgp(1), Sgc(1) As Double
        Dim c_cc, FC, Kmx, b_c, Fy, Rso, Gi05, Gb3 As Double
        Dim Vp, Vr, Vca, Bd, Bp, Bn, Aw, Pc, Ly, Teta, k2, Sgwpd, Sgwrd As Double

        Ss = KHN.m_dNe
        FC = KHN.m_dFcd(1, 2)
        Fy = KHN.m_dFud(2)
        Rso = KHN.Gm(1, 2)
        Gi05 = KHN.Gi(0, 5)
        Gb3 = KHN.Gb(0, 3)

        If KHN.sw_TKhg = 0 Then
            ' Kmx is the larger of Kmx(0) and Kmx(1) when sw_TKhg is 0; otherwise it is the
            ' smaller of Kmn(0) and Kmn(1). It only enters the exponent of Fsrd.
            If Uke.jbp(n).UK(i).Kmx(0) > Uke.jbp(n).UK(i).Kmx(1) Then _
                Kmx = Uke.jbp(n).UK(i).Kmx(0) Else Kmx = Uke.jbp(n).UK(i).Kmx(1)
        ElseIf Uke.jbp(n).UK(i).Kmn(0) < Uke.jbp(n).UK(i).Kmn(1) Then
            Kmx = Uke.jbp(n).UK(i).Kmn(0)
        Else
            Kmx = Uke.jbp(n).UK(i).Kmn(1)
        End If
        ' Both steel ratios divide by this side's depth m_dy(p) and by m_db. PE is the ratio of
        ' side p, and Pt that of the other side.
        tmp1(0) = Uke.jbp(n).UK(i).mdAs(0)
        Dx = Uke.jbp(n).UK(i).m_dy(p)
        Uke.jbp(n).UK(i).pwhg(p, 0) = rnd455(tmp1(0) / Dx / Uke.jbp(n).UK(i).m_db, 6)
        tmp1(1) = Uke.jbp(n).UK(i).mdAs(1)
        d_g2 = Uke.jbp(n).UK(i).mdy2(p)
        Uke.jbp(n).UK(i).pwhg(p, 1) = rnd455(tmp1(1) / Dx / Uke.jbp(n).UK(i).m_db, 6)

        Select Case p
            Case 0 : PE = Uke.jbp(n).UK(i).pwhg(p, 0) : Pt = Uke.jbp(n).UK(i).pwhg(p, 1)
            Case 1 : PE = Uke.jbp(n).UK(i).pwhg(p, 1) : Pt = Uke.jbp(n).UK(i).pwhg(p, 0)
        End Select
        ' With n = Ss, Lms is k = -n(PE + Pt) + Sqrt(2n(PE + Pt * d2 / d) + n^2 (PE + Pt)^2), and
        ' Cchg = k / 2 * (1 - k / 3) + n * Pt / k * (k - d2 / d) * (1 - d2 / d). Example: n = 10,
        ' PE = 0.01 and Pt = 0 give k = Sqrt(0.21) - 0.1 = 0.358258 and Cchg = 0.157738.
        Lms = rnd455(-Ss * (PE + Pt) + Math.Sqrt(2 * Ss * (PE + d_g2 * Pt / Dx) + Ss * Ss * (PE + Pt) * (PE + Pt)), 6)
        Uke.jbp(n).UK(i).kkhg(p) = Lms
        kms = Lms / 3
        Uke.jbp(n).UK(i).Cchg(p) = rnd455(Lms / 2 * (1 - Lms / 3) + Ss * Pt / Lms * (Lms - d_g2 / Dx) * (1 - d_g2 / Dx), 6)

        If i <> 0 Then
            ' Column: for k = 0, the beam part is rebuilt from the beam's geometry and its stored
            ' kkhg and Cchg using moment row 0; for k = 1, Cal_revT_Sgs2 handles the column part
            ' from row 1. The larger of the two steel stresses becomes Sgpeh0.
            For k = 0 To 1
                Dx = Uke.jbp(n).UK(k).m_dy(p)
                d_g2 = Uke.jbp(n).UK(k).mdy2(p)
                Lms = Uke.jbp(n).UK(k).kkhg(p)
                If k = 1 Then
                    Mu = Math.Abs(Uke.jbp(n).Hr.UKS.m_dMehg(1, p)) * 10 ^ 6
                    Cal_revT_Sgs2(Uke.jbp(n).UK(k), p, Mu, Uke.jbp(n).Hr.UKG(k).dxhg(p), Uke.jbp(n).Hr.UKG(k).Sgceh0(p), Uke.jbp(n).Hr.UKG(k).Sgseh0(p), Uke.jbp(n).Hr.UKG(k).Sgteh0(p))
                Else
                    Mu = Math.Abs(Uke.jbp(n).Hr.UKS.m_dMehg(0, p)) * 10 ^ 6
                    ' Concrete stress = M / (b * d^2 * Cchg). The steel stresses are Ss times it
                    ' times (1 - k) / k and times (1 - d2 / (k * d)).
                    Uke.jbp(n).Hr.UKG(k).Sgceh0(p) = rnd455(Mu / (Uke.jbp(n).UK(k).m_db * Dx * Dx) / Uke.jbp(n).UK(k).Cchg(p), 3)
                    Uke.jbp(n).Hr.UKG(k).Sgseh0(p) = rnd455(Uke.jbp(n).Hr.UKG(k).Sgceh0(p) * Ss * (1 - Lms) / Lms, 3)
                    Uke.jbp(n).Hr.UKG(k).Sgteh0(p) = rnd455(Uke.jbp(n).Hr.UKG(k).Sgceh0(p) * Ss * (1 - d_g2 / Lms / Dx), 3)
                End If
                If Uke.jbp(n).Hr.UKG(k).Sgseh0(p) > Uke.jbp(n).Hr.UKG(k).Sgteh0(p) Then
                    Uke.jbp(n).Hr.UKG(k).Sgpeh0(p) = Uke.jbp(n).Hr.UKG(k).Sgseh0(p)
                Else
                    Uke.jbp(n).Hr.UKG(k).Sgpeh0(p) = Uke.jbp(n).Hr.UKG(k).Sgteh0(p)
                End If
            Next
            '柱の場合合計いれる
            If p = 0 Then
                ' Side 0 adds the beam and column concrete stresses and takes the column's steel
                ' values alone; side 1 does the reverse.
                Uke.jbp(n).Hr.UKG(i).Sgcehg(p) = Uke.jbp(n).Hr.UKG(0).Sgceh0(p) + Uke.jbp(n).Hr.UKG(1).Sgceh0(p)
                Uke.jbp(n).Hr.UKG(i).Sgsehg(p) = Uke.jbp(n).Hr.UKG(1).Sgseh0(p)
                Uke.jbp(n).Hr.UKG(i).Sgtehg(p) = Uke.jbp(n).Hr.UKG(1).Sgteh0(p)
                Uke.jbp(n).Hr.UKG(i).Sgpehg(p) = Uke.jbp(n).Hr.UKG(1).Sgpeh0(p)
            Else
                Uke.jbp(n).Hr.UKG(i).Sgcehg(p) = Uke.jbp(n).Hr.UKG(1).Sgceh0(p)
                Uke.jbp(n).Hr.UKG(i).Sgsehg(p) = Uke.jbp(n).Hr.UKG(0).Sgseh0(p) + Uke.jbp(n).Hr.UKG(1).Sgseh0(p)
                Uke.jbp(n).Hr.UKG(i).Sgtehg(p) = Uke.jbp(n).Hr.UKG(0).Sgteh0(p) + Uke.jbp(n).Hr.UKG(1).Sgteh0(p)
                Uke.jbp(n).Hr.UKG(i).Sgpehg(p) = Uke.jbp(n).Hr.UKG(0).Sgpeh0(p) + Uke.jbp(n).Hr.UKG(1).Sgpeh0(p)
            End If
        Else
            '梁
            Mu = Math.Abs(Uke.jbp(n).Hr.UKS.m_dMehg(0, p)) * 10 ^ 6
            Uke.jbp(n).Hr.UKG(i).Sgcehg(p) = rnd455(Mu / (Uke.jbp(n).UK(i).m_db * Dx * Dx) / Uke.jbp(n).UK(i).Cchg(p), 3)
            Uke.jbp(n).Hr.UKG(i).Sgsehg(p) = rnd455(Uke.jbp(n).Hr.UKG(i).Sgcehg(p) * Ss * (1 - Lms) / Lms, 3)
            Uke.jbp(n).Hr.UKG(i).Sgtehg(p) = rnd455(Uke.jbp(n).Hr.UKG(i).Sgcehg(p) * Ss * (1 - d_g2 / Lms / Dx), 3)
            If Uke.jbp(n).Hr.UKG(i).Sgsehg(p) > Uke.jbp(n).Hr.UKG(i).Sgtehg(p) Then
                Uke.jbp(n).Hr.UKG(i).Sgpehg(p) = Uke.jbp(n).Hr.UKG(i).Sgsehg(p)
            Else
                Uke.jbp(n).Hr.UKG(i).Sgpehg(p) = Uke.jbp(n).Hr.UKG(i).Sgtehg(p)
            End If
        End If
        ' Depth, d2 and Lms are reset for member i, since the column branch leaves the values of
        ' the last k in them.
        Dx = Uke.jbp(n).UK(i).m_dy(p)
        d_g2 = Uke.jbp(n).UK(i).mdy2(p)
        Lms = Uke.jbp(n).UK(i).kkhg(p)
        ' The second stress set comes from Cal_revT_Sgs2, with Mu = 0 for the beam and m_dMhhg for
        ' the column; Sgphhg keeps the larger steel value.
        If i = 0 Then
            Mu = 0
        Else
            Mu = Math.Abs(Uke.jbp(n).Hr.UKS.m_dMhhg(p)) * 10 ^ 6
        End If
        Cal_revT_Sgs2(Uke.jbp(n).UK(i), p, Mu, Uke.jbp(n).Hr.UKG(i).dxhg(p), Uke.jbp(n).Hr.UKG(i).Sgchhg(p), Uke.jbp(n).Hr.UKG(i).Sgshhg(p), Uke.jbp(n).Hr.UKG(i).Sgthhg(p))
        If Uke.jbp(n).Hr.UKG(i).Sgshhg(p) > Uke.jbp(n).Hr.UKG(i).Sgthhg(p) Then
            Uke.jbp(n).Hr.UKG(i).Sgphhg(p) = Uke.jbp(n).Hr.UKG(i).Sgshhg(p)
        Else
            Uke.jbp(n).Hr.UKG(i).Sgphhg(p) = Uke.jbp(n).Hr.UKG(i).Sgthhg(p)
        End If
        'ひび割れ幅　繰り返し数
        Ste = Uke.jbp(n).Hr.UKS.m_dSTTKm(p)
        Sru = Uke.jbp(n).Hr.UKS.m_dSRKjm(p)
        Sgt = Uke.jbp(n).Hr.UKS.m_dSmTKm(p)
        ' With Ste or Sgt zero, a nonzero variable moment enters the fatigue check only for the
        ' load histories that do not divide by them; beams always have Mu = 0 here.
        If (Ste <> 0 And Sgt <> 0) Or (Mu <> 0 And (Uke.jbp(n).Hr.UKS.m_iSrsm(p) = 3 Or (Uke.jbp(n).Hr.UKS.m_iSrsm(p) = 2 And Ste <> 0))) Then
            Sgp(0) = Uke.jbp(n).Hr.UKG(i).Sgpehg(p)
            Sgc(0) = Uke.jbp(n).Hr.UKG(i).Sgcehg(p)
            Sgp(1) = Uke.jbp(n).Hr.UKG(i).Sgphhg(p)
            Sgc(1) = Uke.jbp(n).Hr.UKG(i).Sgchhg(p)
            ' Levels per m_iSrsm: 0 gives two levels, the peak and Sru / Sgt of it, each with
            ' Sum(0) / Ste cycles. 1 gives five levels at 1.0, 0.9, 0.8, 0.7 and Sru / Sgt, each
            ' with 0.4 * Sum(0) / Ste cycles, and the last with four times that. 2 gives one level
            ' with 2.5 * Sum(0) / Ste. 3 gives Sum(1) cycles, or two equal levels of Taiyo_Nensu *
            ' 600 when sw_Cmve(1) is nonzero. Example: Sum(0) = 2000000, Ste = 10 and case 0 give
            ' 200000 per level.
            Select Case Uke.jbp(n).Hr.UKS.m_iSrsm(p)
                Case 0
                    Nim = rnd455(KHN.m_dSum(0) / Ste * 1, 0)
                    Uke.jbp(n).Hr.UKG(i).Num(p) = 2
                    Sgdn(0) = Uke.jbp(n).Hr.UKG(i).Sgphhg(p)
                    Sgdn(1) = Uke.jbp(n).Hr.UKG(i).Sgphhg(p) * Sru / Sgt
                    WTK(0) = Uke.jbp(n).Hr.UKG(i).Sgchhg(p)
                    WTK(1) = Uke.jbp(n).Hr.UKG(i).Sgchhg(p) * Sru / Sgt
                    Uke.jbp(n).Hr.UKG(i).Nsh(p, 0) = Nim
                    Uke.jbp(n).Hr.UKG(i).Nsh(p, 1) = Nim
                Case 1
                    Nim = rnd455(KHN.m_dSum(0) / Ste * 0.4, 0)
                    Uke.jbp(n).Hr.UKG(i).Num(p) = 5
                    Sgdn(0) = Uke.jbp(n).Hr.UKG(i).Sgphhg(p) * 1.0
                    Sgdn(1) = Uke.jbp(n).Hr.UKG(i).Sgphhg(p) * 0.9
                    Sgdn(2) = Uke.jbp(n).Hr.UKG(i).Sgphhg(p) * 0.8
                    Sgdn(3) = Uke.jbp(n).Hr.UKG(i).Sgphhg(p) * 0.7
                    Sgdn(4) = Uke.jbp(n).Hr.UKG(i).Sgphhg(p) * Sru / Sgt
                    WTK(0) = Uke.jbp(n).Hr.UKG(i).Sgchhg(p) * 1.0
                    WTK(1) = Uke.jbp(n).Hr.UKG(i).Sgchhg(p) * 0.9
                    WTK(2) = Uke.jbp(n).Hr.UKG(i).Sgchhg(p) * 0.8
                    WTK(3) = Uke.jbp(n).Hr.UKG(i).Sgchhg(p) * 0.7
                    WTK(4) = Uke.jbp(n).Hr.UKG(i).Sgchhg(p) * Sru / Sgt
                    Uke.jbp(n).Hr.UKG(i).Nsh(p, 0) = Nim
                    Uke.jbp(n).Hr.UKG(i).Nsh(p, 1) = Nim
                    Uke.jbp(n).Hr.UKG(i).Nsh(p, 2) = Nim
                    Uke.jbp(n).Hr.UKG(i).Nsh(p, 3) = Nim
                    Uke.jbp(n).Hr.UKG(i).Nsh(p, 4) = Nim * 4
                Case 2
                    Nim = rnd455(KHN.m_dSum(0) * 0.5 / (Ste * 0.2), 0)
                    Uke.jbp(n).Hr.UKG(i).Num(p) = 1
                    Uke.jbp(n).Hr.UKG(i).Nsh(p, 0) = Nim
                    Sgdn(0) = Uke.jbp(n).Hr.UKG(i).Sgphhg(p)
                    WTK(0) = Uke.jbp(n).Hr.UKG(i).Sgchhg(p)
                Case 3
                    If KHN.sw_Cmve(1) = 0 Then
                        Nim = KHN.m_dSum(1)
                        Uke.jbp(n).Hr.UKG(i).Num(p) = 1
                    Else
                        Nim = KHN.Taiyo_Nensu * 600
                        Uke.jbp(n).Hr.UKG(i).Num(p) = 2
                    End If
                    Uke.jbp(n).Hr.UKG(i).Nsh(p, 0) = Nim
                    Uke.jbp(n).Hr.UKG(i).Nsh(p, 1) = Nim
                    Sgdn(0) = Uke.jbp(n).Hr.UKG(i).Sgphhg(p)
                    Sgdn(1) = Uke.jbp(n).Hr.UKG(i).Sgphhg(p)
                    WTK(0) = Uke.jbp(n).Hr.UKG(i).Sgchhg(p)
                    WTK(1) = Uke.jbp(n).Hr.UKG(i).Sgchhg(p)
            End Select
            Uke.jbp(n).Hr.UKG(i).nnsh(p) = Nim
            '-------データセット
            c_cc = 0.85
            ' Bc = 17 / (0.85 * FC * (1 - Sgc(0) / FC)), floored at 0; it sets the slope of the
            ' concrete counts below.
            Uke.jbp(n).Hr.UKG(i).Bc(p) = rnd455(17 / (c_cc * FC * (1 - Sgc(0) / FC)), 6)
            If Uke.jbp(n).Hr.UKG(i).Bc(p) < 0 Then Uke.jbp(n).Hr.UKG(i).Bc(p) = 0
            '累積ひずみ被害度
            Uke.jbp(n).Hr.UKG(i).Njc(p) = 0
            Uke.jbp(n).Hr.UKG(i).Njs(p) = 0
            ' Steel counts scale each level's cycles by (Sgdn / Sgp(1))^8.3333; the exponent is 1
            ' / 0.12, matching the 0.12 power in Fsrd. Once the sum reaches 2000000, the remaining
            ' levels are set to -1, meaning not computed, and the loop stops.
            For k = 0 To Uke.jbp(n).Hr.UKG(i).Num(p) - 1
                If Sgp(1) = 0 Then
                    Uke.jbp(n).Hr.UKG(i).nmis(p, k) = 0
                Else
                    Uke.jbp(n).Hr.UKG(i).nmis(p, k) = rnd455(Uke.jbp(n).Hr.UKG(i).Nsh(p, k) * (Sgdn(k) / Sgp(1)) ^ 8.333333333333334, 0)
                End If
                Uke.jbp(n).Hr.UKG(i).Njs(p) += Uke.jbp(n).Hr.UKG(i).nmis(p, k)
                If Uke.jbp(n).Hr.UKG(i).Njs(p) >= 2000000.0 Then
                    For l = k + 1 To Uke.jbp(n).Hr.UKG(i).Num(p) - 1
                        Uke.jbp(n).Hr.UKG(i).nmis(p, l) = -1
                    Next
                    Exit For
                End If
            Next
            For k = 0 To Uke.jbp(n).Hr.UKG(i).Num(p) - 1
                ' Concrete counts are N * 10^(Bc * (WTK - Sgc(1))). For level 0, WTK equals Sgc(1)
                ' in every case, so that level keeps its cycle count unchanged.
                Uke.jbp(n).Hr.UKG(i).nmic(p, k) = rnd455(Uke.jbp(n).Hr.UKG(i).Nsh(p, k) * 10 ^ (Uke.jbp(n).Hr.UKG(i).Bc(p) * (WTK(k) - Sgc(1))), 0)
                Uke.jbp(n).Hr.UKG(i).Njc(p) += Uke.jbp(n).Hr.UKG(i).nmic(p, k)
                If Uke.jbp(n).Hr.UKG(i).Njc(p) >= 2000000.0 Then
                    For l = k + 1 To Uke.jbp(n).Hr.UKG(i).Num(p) - 1
                        Uke.jbp(n).Hr.UKG(i).nmic(p, l) = -1
                    Next
                    Exit For
                End If
            Next
            b_c = 1 * (0.81 - 0.003 * Kmx)
            ' Fsrd = 190 * 10^(0.81 - 0.003 * Kmx) / Njs^0.12 * (1 - Sgp(0) / Fy) / Rso. Example:
            ' Kmx = 25, Njs = 2000000 and Sgp(0) = 0 give 190 * 5.433 / 5.704 / Rso, about 181 /
            ' Rso. Fcrd falls linearly with Log10(Njc) / 17.
            Uke.jbp(n).Hr.UKG(i).Fsrd(p) = rnd455(190 * 10 ^ b_c / Uke.jbp(n).Hr.UKG(i).Njs(p) ^ 0.12 * (1 - Sgp(0) / Fy) / Rso, 3)
            Uke.jbp(n).Hr.UKG(i).Fcrd(p) = rnd455(c_cc * FC * (1 - Sgc(0) / FC) * (1 - Log10(Uke.jbp(n).Hr.UKG(i).Njc(p)) / 17), 3)
            ' Each ratio is the variable stress times Gi(0, 5), divided by the strength over Gb(0,
            ' 3).
            Uke.jbp(n).Hr.UKG(i).hgSgFsrd(p) = rnd455(Gi05 * Sgp(1) / (Uke.jbp(n).Hr.UKG(i).Fsrd(p) / Gb3), 3)
            Uke.jbp(n).Hr.UKG(i).hgSgFcrd(p) = rnd455(Gi05 * Sgc(1) / (Uke.jbp(n).Hr.UKG(i).Fcrd(p) / Gb3), 3)
            Set_PdKetaMarume(Uke.jbp(n).Hr.UKG(i).hgSgFsrd(p), 1, 3)
            Set_PdKetaMarume(Uke.jbp(n).Hr.UKG(i).hgSgFcrd(p), 1, 3)
        End If

        If i = 0 Then   '梁の場合
            ' Beams take Vp from m_dSehg row 0 and have Vr = 0; columns take row 2 and m_dShhg.
            Uke.jbp(n).Hr.UKG(i).Vpdhg(p) = Math.Abs(Uke.jbp(n).Hr.UKS.m_dSehg(0, p))
            Vp = Uke.jbp(n).Hr.UKG(i).Vpdhg(p)
            Uke.jbp(n).Hr.UKG(i).Vrdhg(p) = Math.Abs(0.0)
            Vr = Uke.jbp(n).Hr.UKG(i).Vrdhg(p)
        Else                    '柱の場合
            Uke.jbp(n).Hr.UKG(i).Vpdhg(p) = Math.Abs(Uke.jbp(n).Hr.UKS.m_dSehg(2, p))
            Vp = Uke.jbp(n).Hr.UKG(i).Vpdhg(p)
            Uke.jbp(n).Hr.UKG(i).Vrdhg(p) = Math.Abs(Uke.jbp(n).Hr.UKS.m_dShhg(p))
            Vr = Uke.jbp(n).Hr.UKG(i).Vrdhg(p)
        End If
        Ste = Uke.jbp(n).Hr.UKS.m_dSTTKs(p)
        Sru = Uke.jbp(n).Hr.UKS.m_dSRKjs(p)
        Sgt = Uke.jbp(n).Hr.UKS.m_dSmTKs(p)
        ' The same condition as the flexural check, with Vr. Beams have Vr = 0.
        If (Ste <> 0 And Sgt <> 0) Or (Vr <> 0 And (Uke.jbp(n).Hr.UKS.m_iSrss(p) = 3 Or (Uke.jbp(n).Hr.UKS.m_iSrss(p) = 2 And Ste <> 0))) Then
            Select Case Uke.jbp(n).Hr.UKS.m_iSrss(p)
                Case 0
                    Nim = rnd455(KHN.m_dSum(0) / Ste, 0)
                    Uke.jbp(n).Hr.UKG(i).Nns(p) = 2
                    WTK(0) = Vr : WTK(1) = Vr * Sru / Sgt
                    Uke.jbp(n).Hr.UKG(i).Nss(p, 0) = Nim
                    Uke.jbp(n).Hr.UKG(i).Nss(p, 1) = Nim
                Case 1
                    Nim = rnd455(KHN.m_dSum(0) / Ste * 0.4, 0)
                    Uke.jbp(n).Hr.UKG(i).Nns(p) = 5
                    WTK(0) = Vr * 1.0 : WTK(1) = Vr * 0.9 : WTK(2) = Vr * 0.8 : WTK(3) = Vr * 0.7 : WTK(4) = Vr * Sru / Sgt
                    Uke.jbp(n).Hr.UKG(i).Nss(p, 0) = Nim
                    Uke.jbp(n).Hr.UKG(i).Nss(p, 1) = Nim
                    Uke.jbp(n).Hr.UKG(i).Nss(p, 2) = Nim
                    Uke.jbp(n).Hr.UKG(i).Nss(p, 3) = Nim
                    Uke.jbp(n).Hr.UKG(i).Nss(p, 4) = Nim * 4
                Case 2
                    Nim = rnd455(KHN.m_dSum(0) * 0.5 / (Ste * 0.2), 0)
                    Uke.jbp(n).Hr.UKG(i).Nns(p) = 1
                    Uke.jbp(n).Hr.UKG(i).Nss(p, 0) = Nim
                    WTK(0) = Vr
                Case 3
                    If KHN.sw_Cmve(p) = 0 Then
                        Nim = KHN.m_dSum(1)
                        Uke.jbp(n).Hr.UKG(i).Nns(p) = 1
                    Else
                        Nim = KHN.Taiyo_Nensu * 600
                        Uke.jbp(n).Hr.UKG(i).Nns(p) = 2
                    End If
                    Uke.jbp(n).Hr.UKG(i).Nss(p, 0) = Nim
                    Uke.jbp(n).Hr.UKG(i).Nss(p, 1) = Nim
                    WTK(0) = Vr : WTK(1) = Vr
            End Select
            Uke.jbp(n).Hr.UKG(i).nnss(p) = Nim
            '-------データセット
            Bd = Uke.jbp(n).Hr.UKG(i).m_dBd(p)
            Bp = Uke.jbp(n).Hr.UKG(i).m_dBp(p)
            Bn = Uke.jbp(n).Hr.UKG(i).m_dBn(p)
            Gb3 = KHN.Gb(1, 3)
            Gi05 = KHN.Gi(0, 5)
            ' Vcdhg uses the eg factors with m_dFvcd(0, 2), m_dbw and this side's depth, divided
            ' by Gb(1, 3) and by 1000.
            Uke.jbp(n).Hr.UKG(i).Vcdhg(p) = rnd455(Bd * Bp * Bn * KHN.m_dFvcd(0, 2) * Uke.jbp(n).UK(i).m_dbw * Dx / Gb3 / 10 ^ 3, 3)
            Vca = Uke.jbp(n).Hr.UKG(i).Vcdhg(p)
            Uke.jbp(n).Hr.UKG(i).Nkc(p) = 0
            For k = 0 To Uke.jbp(n).Hr.UKG(i).Nns(p) - 1
                ' Level cycles are 10^(11 * (1 - WTK / (Vca - Vp))), replaced by 2000000 once the
                ' exponent exceeds 7. Example: Vca = 300, Vp = 100 and Vr = 50 give an exponent of
                ' 8.25, hence 2000000; Vr = 100 gives 10^5.5 = 316227.766.
                If 11 * (1 - WTK(k) / (Vca - Vp)) > 7.0 Then
                    Uke.jbp(n).Hr.UKG(i).nsic(p, k) = rnd455(2000000.0, 3)
                Else
                    Uke.jbp(n).Hr.UKG(i).nsic(p, k) = rnd455(10 ^ (11 * (1 - WTK(k) / (Vca - Vp))), 3)
                End If
                Uke.jbp(n).Hr.UKG(i).Nkc(p) += Uke.jbp(n).Hr.UKG(i).nsic(p, k)
                If Uke.jbp(n).Hr.UKG(i).Nkc(p) >= 2000000.0 Then
                    For l = k + 1 To Uke.jbp(n).Hr.UKG(i).Nns(p) - 1
                        Uke.jbp(n).Hr.UKG(i).nsic(p, l) = -1
                    Next
                    Exit For
                End If
            Next
            If Math.Abs(Uke.jbp(n).Hr.UKG(i).Nkc(p)) < 0.00001 Then '分母になるため1とする
                Uke.jbp(n).Hr.UKG(i).Nkc(p) = 1
            End If
            ' Vrcdhg = (Vca - Vp) * (1 - Log10(Nkc) / 11); the guard above keeps Log10 finite when
            ' no cycles were summed.
            Uke.jbp(n).Hr.UKG(i).Vrcdhg(p) = rnd455((Vca * (1 - Vp / Vca)) * (1 - Log10(Uke.jbp(n).Hr.UKG(i).Nkc(p)) / 11), 3)
            Uke.jbp(n).Hr.UKG(i).hgVrdVrcd(p) = rnd455(Gi05 * Vr / Uke.jbp(n).Hr.UKG(i).Vrcdhg(p), 3)
            Set_PdKetaMarume(Uke.jbp(n).Hr.UKG(i).hgVrdVrcd(p), 1, 3)
            ' The stirrup part runs only when HTK.Kei is positive, with the angle fixed at 90
            ' degrees and Ly = depth / 1.15. The stress from (Vp + Vr - mdK2 * Vca) is split:
            ' Sgwrdhg takes the share Vr / (Vp + Vr + Vca), and Sgwpdhg takes (Vp + Vca) / (Vp +
            ' Vr + Vca).
            If Uke.jbp(n).UK(i).HTK.Kei > 0 Then
                Aw = Uke.jbp(n).UK(i).HTK.Aws
                Pc = Uke.jbp(n).UK(i).HTK.Pich
                Ly = Dx / 1.15
                Teta = 3.14159265358979 / 2
                k2 = KHN.mdK2
                Uke.jbp(n).Hr.UKG(i).Sgwrdhg(p) = rnd455(((Vp + Vr - k2 * Vca) * Pc / (Aw * Ly * (Math.Sin(Teta) + Math.Cos(Teta))) * Vr / (Vp + Vr + Vca)) * 10 ^ 3, 3)
                Uke.jbp(n).Hr.UKG(i).Sgwpdhg(p) = rnd455(((Vp + Vr - k2 * Vca) * Pc / (Aw * Ly * (Math.Sin(Teta) + Math.Cos(Teta))) * (Vp + Vca) / (Vp + Vr + Vca)) * 10 ^ 3, 3)
                Sgwpd = Uke.jbp(n).Hr.UKG(i).Sgwpdhg(p)
                Sgwrd = Uke.jbp(n).Hr.UKG(i).Sgwrdhg(p)
                Uke.jbp(n).Hr.UKG(i).Nks(p) = 0
                ' For each level, the stirrup stress is recomputed with WTK in place of Vr. Counts
                ' scale by (Sgdn / Sgwrdhg)^(1 / 0.12) and are capped at the level's own cycles;
                ' they are 0 when either stress is negative or the reference is 0. The 2000000 cut
                ' and the -1 marks work as in the moment part.
                For k = 0 To Uke.jbp(n).Hr.UKG(i).Nns(p) - 1
                    Sgdn(k) = ((Vp + WTK(k) - k2 * Vca) * Pc / (Aw * Ly * (Math.Sin(Teta) + Math.Cos(Teta))) * WTK(k) / (Vp + WTK(k) + Vca)) * 10 ^ 3
                    Sgdn(k) = rnd455(Sgdn(k), 3)
                    If Sgdn(k) < 0 Or Sgwrd < 0 Then
                        Uke.jbp(n).Hr.UKG(i).nsis(p, k) = 0
                    ElseIf Sgwrd = 0 Then
                        Uke.jbp(n).Hr.UKG(i).nsis(p, k) = 0
                    Else
                        Uke.jbp(n).Hr.UKG(i).nsis(p, k) = rnd455(Uke.jbp(n).Hr.UKG(i).Nss(p, k) * (Sgdn(k) / Sgwrd) ^ 8.333333333333334, 0)
                        If Uke.jbp(n).Hr.UKG(i).nsis(p, k) > Uke.jbp(n).Hr.UKG(i).Nss(p, k) Then
                            Uke.jbp(n).Hr.UKG(i).nsis(p, k) = Uke.jbp(n).Hr.UKG(i).Nss(p, k)
                        End If
                    End If
                    Uke.jbp(n).Hr.UKG(i).Nks(p) += Uke.jbp(n).Hr.UKG(i).nsis(p, k)
                    If Uke.jbp(n).Hr.UKG(i).Nks(p) >= 2000000.0 Then
                        For l = k + 1 To Uke.jbp(n).Hr.UKG(i).Nns(p) - 1
                            Uke.jbp(n).Hr.UKG(i).nsis(p, l) = -1.0
                        Next
                        Exit For
                    End If
                Next
                ' Fwsrd has the same form as Fsrd, with HTK.Kei in the exponent and Sgwpdhg in the
                ' reduction. When Nks = 0, both Fwsrd and its ratio are set to 0.
                b_c = 1 * (0.81 - 0.003 * Uke.jbp(n).UK(i).HTK.Kei)
                Rso = KHN.Gm(1, 2)
                If Uke.jbp(n).Hr.UKG(i).Nks(p) <> 0 Then
                    Uke.jbp(n).Hr.UKG(i).Fwsrd(p) = rnd455(190 * 10 ^ b_c / Uke.jbp(n).Hr.UKG(i).Nks(p) ^ 0.12 * (1 - Sgwpd / KHN.m_dFud(2)) / Rso, 3)
                    Uke.jbp(n).Hr.UKG(i).hgSgFwsrd(p) = rnd455(Gi05 * Uke.jbp(n).Hr.UKG(i).Sgwrdhg(p) / (Uke.jbp(n).Hr.UKG(i).Fwsrd(p) / KHN.Gb(1, 3)), 3)
                Else
                    Uke.jbp(n).Hr.UKG(i).Fwsrd(p) = 0 : Uke.jbp(n).Hr.UKG(i).hgSgFwsrd(p) = 0
                End If
                Set_PdKetaMarume(Uke.jbp(n).Hr.UKG(i).hgSgFwsrd(p), 1, 3)
            End If
        End If
        Cal_Genk_Uk_hg = 0
    End Function

End Module

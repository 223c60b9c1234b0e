''' <summary>
''' Runs two calculation passes over each of the Ykk.np entries of Ykk.skn, the E&amp;G pass first
''' and then the S&amp;G pass, and stores every result in fields of Ykk rather than returning it.
''' The E&amp;G pass takes the values Cal_Tps_PC leaves in each Yk(j) and derives m_dMud and egMdMu
''' for every combination of two positions, two modes and two directions. The S&amp;G pass packs the
''' nonzero step entries into numbered slots with a running total in slot 0. It then divides them by
''' Wua and Wla and adds the m_dSg_ej and m_dSg_pt terms.
''' </summary>
Module Cal_Ykk
    Public Sub Cal_Genk_Yk()

        'E&Gの時
        Call Cal_Genk_Yk_eg()

        'S&Gon及び水平時
        Call Cal_Genk_Yk_sg()

    End Sub

    Public Sub Cal_Genk_Yk_eg()

        Dim x(1), eg_Mu As Double
        Dim dGb, dGi As Double
        Dim iGC, isg, i, j, k As Integer
        iGC = 1

        '外力ベクトルの算定-------------------------------------------------
        '3)　E&Gの時の算定
        '   応力ﾍﾞｸﾄﾙ
        For o = 0 To Ykk.np - 1 Step 1
            ' 上
            For i = 0 To 1 Step 1
                ' モード
                For j = 0 To 1 Step 1
                    ' 方向
                    For k = 0 To 1 Step 1

                        'eg時　応力ベクトルの推定-------------------------------
                        Call Cal_Tps_PC(khn.m_dFcd(2, 0), khn.m_dFpud_A(1), khn.m_dEps0_A(1), khn.m_dFpud_B(1), khn.m_dEps0_B, khn.Espy, Ykk.skn(o).B1B(i, j), Ykk.skn(o).Ykt(i, j, k), khn.m_dAps(i + 1), Ykk.skn(o).Sgped(i), Ykk.skn(o).Yk(j).m_dx(i, k), Ykk.skn(o).Yk(j).m_dEps(i, k), Ykk.skn(o).Yk(j).m_iEps(i, k), Ykk.skn(o).Yk(j).m_dCx(i, k, 0), Ykk.skn(o).Yk(j).m_dCx(i, k, 1), Ykk.skn(o).Yk(j).m_dCx(i, k, 2), Ykk.skn(o).Yk(j).m_dTps(i, k))

                        ' m_dTps and m_dx are read right after being passed to Cal_Tps_PC, so this
                        ' step relies on that call having filled them. The scaling by 1000 here
                        ' and the division by 1000000 below net to a division by 1000. For
                        ' example, m_dTps 0.5, Ykt 600, m_dx 100 and dGb 1 give 500 × (600 − 40) =
                        ' 280000, which becomes 0.28.
                        eg_Mu = Ykk.skn(o).Yk(j).m_dTps(i, k) * 1000.0
                        Ykk.skn(o).Yk(j).m_dkx(i, k) = rnd455(0.4 * Ykk.skn(o).Yk(j).m_dx(i, k), 1)

                        dGb = khn.Gb(0, 0)
                        ' dGb and dGi stay the same in every iteration, and dGi always comes from
                        ' row iGC = 1 of khn.Gi.
                        dGi = khn.Gi(iGC, 0)

                        Ykk.skn(o).Yk(j).m_dMud(i, k) = eg_Mu * (Ykk.skn(o).Ykt(i, j, k) - 0.4 * Ykk.skn(o).Yk(j).m_dx(i, k)) / dGb
                        Ykk.skn(o).Yk(j).m_dMud(i, k) = rnd455(Ykk.skn(o).Yk(j).m_dMud(i, k) / 1000000.0, 3)

                        ' If m_dMud is zero, Double division gives Infinity or NaN instead of
                        ' raising an error.
                        Ykk.skn(o).Yk(j).egMdMu(i, k) = rnd455(dGi * Ykk.skn(o).m_dMdeg(i, k) / Ykk.skn(o).Yk(j).m_dMud(i, k), 3)

                    Next
                Next
            Next
        Next


    End Sub
    Public Sub Cal_Genk_Yk_sg()
        'S&Gon及び水平時
        Dim i, j, k, l, GC, ns As Integer
        Dim nSg(1) As Integer
        Dim Msg_2 As Double

        For o = 0 To Ykk.np - 1 Step 1
            '上
            For i = 0 To 1 Step 1
                '方向 i=0 検討軸直角軸
                For j = 0 To 1 Step 1
                    If j = 0 Then
                        ns = 0
                    Else
                        ns = 1
                    End If
                    '検討モードのGCのループ start j=0 曲 j=1 捩り
                    GC = 1
                    ' Column 7 of the nYs row chosen by m_iMsg(i, j) gives how many columns to
                    ' scan. Zero entries are skipped, so the nonzero ones fill slots 1, 2, … and
                    ' GC ends as their count plus one. For example, a count of 4 with entries 2,
                    ' 0, 5, 1 fills slots 1 to 3 and leaves GC = 4.
                    For k = 0 To Ykk.nYs(Ykk.skn(o).m_iMsg(i, j), 7) - 1
                        If Ykk.nYs(Ykk.skn(o).m_iMsg(i, j), k) <> 0 Then

                            Msg_2 = Ykk.skn(o).m_dGfmsg(i, Ykk.skn(o).m_iMsg(i, ns), k, j)
                            Ykk.skn(o).m_dMg_hk(i, GC, j) = Ykk.skn(o).m_dMsgex(i, Ykk.skn(o).m_iMsg(i, j), k, j)
                            ' Slot 0 is added to but never cleared here, so it ends as its earlier
                            ' value plus the packed entries.
                            Ykk.skn(o).m_dMg_hk(i, 0, j) += Ykk.skn(o).m_dMg_hk(i, GC, j)
                            GC += 1

                        End If

                    Next k

                    '軸方向力によってステップ数が異なる 例：曲 j=0 3ステップ 捩り j=1 2ステップ
                    Ykk.skn(o).m_iSg_hk = GC
                    ' m_iSg_hk is overwritten for each j, so it keeps the j = 1 count. nSg keeps
                    ' both counts for the current i, for use in the division loop below.
                    nSg(j) = GC


                Next j
                '上
                For j = 0 To 1 Step 1

                    'eg時以外の時に降伏せん断力を計算する。
                    Ykk.skn(o).Yk(j).m_dSg_ej(i, 0) = rnd455(Ykk.skn(o).m_dMe(i) / Ykk.skn(o).Wua(i, j) / 1000, 3) '曲
                    Ykk.skn(o).Yk(j).m_dSg_ej(i, 1) = rnd455(Ykk.skn(o).m_dMe(i) / Ykk.skn(o).Wla(i, j) / 1000, 3) '捩り
                    Ykk.skn(o).Yk(j).m_dSg_pt(i, 0) = rnd455((Ykk.skn(o).Pe(i) / Ykk.skn(o).Aca(i, j) / 1000) + (Ykk.skn(o).Mp(i, j) / Ykk.skn(o).Wua(i, j) / 1000), 3) '曲
                    Ykk.skn(o).Yk(j).m_dSg_pt(i, 1) = rnd455((Ykk.skn(o).Pe(i) / Ykk.skn(o).Aca(i, j) / 1000) + (Ykk.skn(o).Mp(i, j) / Ykk.skn(o).Wla(i, j) / 1000), 3) '捩り

                    'eg時以外の時に終局せん断力を計算する。
                    '曲
                    For k = 0 To 1 Step 1

                        ' Steps run from 1 to the step count of mode k minus 1 because slot 0 holds the sum.
                        For l = 1 To nSg(k) - 1
                            ' Here k is the mode from the first j loop, and the last index selects
                            ' Wua (0) or Wla (1). The slot 0 total is rebuilt from these divided
                            ' values rather than from slot 0 of m_dMg_hk, and it is likewise added
                            ' onto its earlier value.
                            Ykk.skn(o).Yk(j).m_dSg_hk(i, l, k, 0) = rnd455(Ykk.skn(o).m_dMg_hk(i, l, k) / Ykk.skn(o).Wua(i, j) / 1000, 3) '曲
                            Ykk.skn(o).Yk(j).m_dSg_hk(i, l, k, 1) = rnd455(Ykk.skn(o).m_dMg_hk(i, l, k) / Ykk.skn(o).Wla(i, j) / 1000, 3) '捩り
                            Ykk.skn(o).Yk(j).m_dSg_hk(i, 0, k, 0) += Ykk.skn(o).Yk(j).m_dSg_hk(i, l, k, 0)
                            Ykk.skn(o).Yk(j).m_dSg_hk(i, 0, k, 1) += Ykk.skn(o).Yk(j).m_dSg_hk(i, l, k, 1)
                        Next

                    Next

                    For k = 0 To 1 Step 1
                        Ykk.skn(o).Yk(j).m_dSGgej(i, k) = Ykk.skn(o).Yk(j).m_dSg_ej(i, k) + Ykk.skn(o).Yk(j).m_dSg_pt(i, k)
                        For l = 0 To 1 Step 1
                            ' The index order flips here: m_dSg_hk has the mode third and Wua/Wla
                            ' fourth, while m_dSGghk takes the mode l second and the Wua/Wla index
                            ' k last. This pairs each mode total with the m_dSGgej for the same
                            ' index.
                            Ykk.skn(o).Yk(j).m_dSGghk(i, l, k) = Ykk.skn(o).Yk(j).m_dSg_hk(i, 0, l, k) + Ykk.skn(o).Yk(j).m_dSGgej(i, k)
                        Next l
                    Next k
                Next j
            Next i
        Next o
    End Sub


End Module

' Compares the working building data Blgdata against the snapshot Chk_Blg, one Integer function
' per data group, and returns 0 when every checked field matches and -1 when any differs. Each
' function sets its result to 0 first and afterwards only ever assigns -1. So one mismatch fixes
' the outcome, while the remaining checks keep running unless a loop exits on the accumulated
' result. Many array comparisons first check a count or length field and walk the elements only
' when both sides agree, so a changed count alone counts as a change. The functions read both
' structures and assign nothing but their own result and loop counters.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region "データチェック"
    ''' <summary>
    ''' Checks the Jobuko.PC section data, the H-beam list, rib entry 1 and the prestress settings.
    ''' A mismatch sets the result to -1 without returning, so later checks still run; only the
    ''' loops with an Exit For stop early.
    ''' </summary>
    Private Function ChkTabData_Hri() As Integer

        '比較用戻り値    '-1:エラー '0:正常
        ChkTabData_Hri = 0

        Dim ii As Integer
        Dim jj As Integer

        '数量
        If Blgdata.HoroNum <> Chk_Blg.HoroNum Then
            ChkTabData_Hri = -1
        End If
        If Blgdata.Jobuko.PC.HoroCnt <> Chk_Blg.Jobuko.PC.HoroCnt Then
            ChkTabData_Hri = -1
        End If
        'ウエブ幅・ハリ厚
        If Blgdata.Jobuko.PC.WM_Hba <> Chk_Blg.Jobuko.PC.WM_Hba Then
            ChkTabData_Hri = -1
        End If
        'PCかね
        If Blgdata.Jobuko.PC.H_Gnma <> Chk_Blg.Jobuko.PC.H_Gnma Then
            ChkTabData_Hri = -1
        End If
        If Blgdata.Jobuko.PC.K_Gnma <> Chk_Blg.Jobuko.PC.K_Gnma Then
            ChkTabData_Hri = -1
        End If
        '配筋（既定値）
        If Blgdata.Jobuko.PC.HTK.TKei <> Chk_Blg.Jobuko.PC.HTK.TKei Then
            ChkTabData_Hri = -1
        End If
        If Blgdata.Jobuko.PC.HTK.Pich <> Chk_Blg.Jobuko.PC.HTK.Pich Then
            ChkTabData_Hri = -1
        End If
        If Blgdata.Jobuko.PC.HTK.Cple <> Chk_Blg.Jobuko.PC.HTK.Cple Then
            ChkTabData_Hri = -1
        End If
        '本数チェック
        If ChkHoroNumber <> HoroNumber + HoroCstmNm Then
            ' The snapshot's pattern count must equal the standard count plus the custom count,
            ' and only then are patterns compared pairwise; e.g. HoroNumber 3 and HoroCstmNm 2
            ' need ChkHoroNumber 5, and the loop then runs ii from 0 to 4.
            ChkTabData_Hri = -1
        Else


            'パターン
            For ii = 0 To ChkHoroNumber - 1
                '名称
                If Chk_Blg.Jobuko.PC.Horo(ii).Name <> Blgdata.Jobuko.PC.Horo(ii).Name Then ChkTabData_Hri = -1
                '鉄筋数
                If Chk_Blg.Jobuko.PC.Horo(ii).Np <> Blgdata.Jobuko.PC.Horo(ii).Np Then
                    ChkTabData_Hri = -1
                ElseIf Chk_Blg.Jobuko.PC.Horo.Length > ii Then
                    ' Coordinates and diameters are compared for the first Np bars only; Np
                    ' already matched on the branch above, so the same bound fits both patterns.
                    For jj = 0 To Chk_Blg.Jobuko.PC.Horo(ii).Np - 1
                        '鉄筋座標
                        If Chk_Blg.Jobuko.PC.Horo(ii).PCK(jj).X <> Blgdata.Jobuko.PC.Horo(ii).PCK(jj).X Then ChkTabData_Hri = -1
                        If Chk_Blg.Jobuko.PC.Horo(ii).PCK(jj).Y <> Blgdata.Jobuko.PC.Horo(ii).PCK(jj).Y Then ChkTabData_Hri = -1
                        '鉄筋径
                        If Chk_Blg.Jobuko.PC.Horo(ii).PCK(jj).Kei <> Blgdata.Jobuko.PC.Horo(ii).PCK(jj).Kei Then ChkTabData_Hri = -1
                        ' The test reads the accumulated result, so a mismatch found anywhere
                        ' earlier in the function, not just in this bar, ends the loop on its
                        ' first pass.
                        If ChkTabData_Hri = -1 Then Exit For
                    Next
                Else
                    ChkTabData_Hri = -1
                End If
                '配筋数
                If Chk_Blg.Jobuko.PC.Horo.Length > ii Then
                    If Chk_Blg.Jobuko.PC.Horo.Length = 0 Then
                        ChkTabData_Hri = -1
                    End If
                    ' Leaves the pattern loop before the layout arrays are read whenever this
                    ' pattern or any earlier check has already failed.
                    If ChkTabData_Hri = -1 Then Exit For
                    ' The layout arrays must be equal in length before their first 32 entries,
                    ' indices 0 to 31, are compared; a length difference alone marks a change.
                    If Blgdata.Jobuko.PC.Horo(ii).PC.Length = Chk_Blg.Jobuko.PC.Horo(ii).PC.Length Then
                        For jj = 0 To 31
                            If Chk_Blg.Jobuko.PC.Horo(ii).PC(jj) <> Blgdata.Jobuko.PC.Horo(ii).PC(jj) Then ChkTabData_Hri = -1
                            If ChkTabData_Hri = -1 Then Exit For
                        Next
                    Else
                        ChkTabData_Hri = -1
                    End If
                End If
                ' Stops at the first differing pattern; the spacer comparison below still runs
                ' because it sits after this loop.
                If ChkTabData_Hri = -1 Then Exit For
            Next
            '間隔材
            If Blgdata.Jobuko.PC.PCBnd.Length <> Chk_Blg.Jobuko.PC.PCBnd.Length Then
                ChkTabData_Hri = -1
            Else
                For ii = 0 To Blgdata.Jobuko.PC.PCBnd.Length - 1
                    If Blgdata.Jobuko.PC.PCBnd(ii) <> Chk_Blg.Jobuko.PC.PCBnd(ii) Then ChkTabData_Hri = -1
                Next
            End If
        End If
        '縦置き
        If Blgdata.Jobuko.PC.sw_Hro <> Chk_Blg.Jobuko.PC.sw_Hro Then
            '縦置き横置きが一致しない
            ChkTabData_Hri = -1
        Else
            ' A nonzero sw_Hro selects vertical placement, and only then is the Horo_T layout
            ' compared at indices 0 to 31; when both sides are 0 its contents are ignored.
            If Blgdata.Jobuko.PC.sw_Hro <> 0 Then
                '縦置き
                For jj = 0 To 31
                    If Chk_Blg.Jobuko.PC.Horo_T.PC(jj) <> Blgdata.Jobuko.PC.Horo_T.PC(jj) Then ChkTabData_Hri = -1
                    If ChkTabData_Hri = -1 Then Exit For
                Next
            End If
        End If
        'H形鋼
        ' Chk_Blg.Horo was sized to the H-beam count at the last copy, so a changed count is a change.
        If Blgdata.HNum <> Chk_Blg.Horo.Length - 1 Then ChkTabData_Hri = -1
        ' Min bounds the loop by the snapshot's array, so a changed count still compares the
        ' shared entries without indexing past Chk_Blg.Horo; e.g. HNum 5 with a snapshot Length of
        ' 4 compares ii 1 to 3. Index 0 is never compared.
        For ii = 1 To Math.Min(Blgdata.HNum, Chk_Blg.Horo.Length - 1)
            If Blgdata.Horo(ii).p1 <> Chk_Blg.Horo(ii).p1 Then ChkTabData_Hri = -1                      '頂辺
            If Blgdata.Horo(ii).p2 <> Chk_Blg.Horo(ii).p2 Then ChkTabData_Hri = -1                      '底辺
            If Blgdata.Horo(ii).Ny <> Chk_Blg.Horo(ii).Ny Then ChkTabData_Hri = -1                      '種類
            ' Each H-beam carries two placement values in P and two in Q, and both pairs are
            ' compared.
            For jj = 0 To 1
                If Blgdata.Horo(ii).P(jj) <> Chk_Blg.Horo(ii).P(jj) Then ChkTabData_Hri = -1             '配置１
                If Blgdata.Horo(ii).Q(jj) <> Chk_Blg.Horo(ii).Q(jj) Then ChkTabData_Hri = -1             '配置２
            Next
        Next
        'リブ
        ii = 1
        ' Only rib entry 1 of RC is compared; ii stays fixed at 1 for this whole block.
        If Blgdata.Jobuko.PC.RC(ii).sw_TKK <> Chk_Blg.Jobuko.PC.RC(ii).sw_TKK Then
            ChkTabData_Hri = -1
        End If
        ' The bar count np(0) must match first, then the Hr array lengths; only with both equal
        ' are the first np(0) Hr entries compared.
        If Blgdata.Jobuko.PC.RC(ii).np(0) <> Chk_Blg.Jobuko.PC.RC(ii).np(0) Then
            '鉄筋数
            ChkTabData_Hri = -1
        Else
            If Blgdata.Jobuko.PC.RC(ii).Hr.Length <> Chk_Blg.Jobuko.PC.RC(ii).Hr.Length Then
                ChkTabData_Hri = -1
            Else
                For jj = 0 To Blgdata.Jobuko.PC.RC(ii).np(0) - 1
                    Dim kk As Integer
                    Dim ll As Integer
                    For kk = 0 To 1
                        ' TKDan(kk) is the row count for side kk, and its TKDN and TKKN cells are
                        ' compared only when both sides give the same count; e.g. TKDan(0) = 2
                        ' compares TKDN(0,0) and TKDN(0,1) plus the matching TKKN cells.
                        If Blgdata.Jobuko.PC.RC(ii).Hr(jj).TKDan(kk) <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).TKDan(kk) Then
                            ChkTabData_Hri = -1
                        Else
                            '定着鉄筋
                            For ll = 0 To Blgdata.Jobuko.PC.RC(ii).Hr(jj).TKDan(kk) - 1
                                If Blgdata.Jobuko.PC.RC(ii).Hr(jj).TKDN(kk, ll) <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).TKDN(kk, ll) Then ChkTabData_Hri = -1
                                If Blgdata.Jobuko.PC.RC(ii).Hr(jj).TKKN(kk, ll) <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).TKKN(kk, ll) Then ChkTabData_Hri = -1
                            Next
                        End If
                        'ジベル筋
                        If Blgdata.Jobuko.PC.RC(ii).Hr(jj).jkBh(kk) <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).jkBh(kk) Then ChkTabData_Hri = -1
                        If Blgdata.Jobuko.PC.RC(ii).Hr(jj).ykBh(kk) <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).ykBh(kk) Then ChkTabData_Hri = -1
                        If Blgdata.Jobuko.PC.RC(ii).Hr(jj).jkTK(kk) <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).jkTK(kk) Then ChkTabData_Hri = -1
                    Next
                    '定着鉄筋（PC鋼棒）
                    kk = 0
                    ' Only HTK(0) is compared here; kk is reset to 0 because the loop above left
                    ' it at 2.
                    If Blgdata.Jobuko.PC.RC(ii).Hr(jj).HTK(kk).TKei <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).HTK(kk).TKei Then ChkTabData_Hri = -1
                    If Blgdata.Jobuko.PC.RC(ii).Hr(jj).HTK(kk).Pich <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).HTK(kk).Pich Then ChkTabData_Hri = -1
                    If Blgdata.Jobuko.PC.RC(ii).Hr(jj).HTK(kk).Angl <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).HTK(kk).Angl Then ChkTabData_Hri = -1
                    If Blgdata.Jobuko.PC.RC(ii).Hr(jj).HTK(kk).Cple <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).HTK(kk).Cple Then ChkTabData_Hri = -1

                    ' kk is reused for the two-element HKsm, HKss and PCkz arrays of the same Hr
                    ' entry.
                    For kk = 0 To 1
                        If Blgdata.Jobuko.PC.RC(ii).Hr(jj).HKsm(kk) <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).HKsm(kk) Then ChkTabData_Hri = -1
                        If Blgdata.Jobuko.PC.RC(ii).Hr(jj).HKss(kk) <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).HKss(kk) Then ChkTabData_Hri = -1
                        If Blgdata.Jobuko.PC.RC(ii).Hr(jj).PCkz(kk) <> Chk_Blg.Jobuko.PC.RC(ii).Hr(jj).PCkz(kk) Then ChkTabData_Hri = -1
                    Next
                Next
            End If
        End If

        'プレストレス力
        For ii = 0 To 2
            ' HHons is compared at three indices, 0 to 2, while every array in the next loop is
            ' compared at indices 0 and 1 only.
            If Blgdata.Jobuko.PC.PStress.HHons(ii) <> Chk_Blg.Jobuko.PC.PStress.HHons(ii) Then ChkTabData_Hri = -1
        Next
        ' The YkoKeta dimensions and the paired prestress arrays share one loop because each is
        ' compared at the same two indices.
        For ii = 0 To 1
            If Blgdata.Jobuko.PC.YkoKeta.B0(ii) <> Chk_Blg.Jobuko.PC.YkoKeta.B0(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.YkoKeta.B1(ii) <> Chk_Blg.Jobuko.PC.YkoKeta.B1(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.YkoKeta.H0(ii) <> Chk_Blg.Jobuko.PC.YkoKeta.H0(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.YkoKeta.H1(ii) <> Chk_Blg.Jobuko.PC.YkoKeta.H1(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.YkoKeta.H2(ii) <> Chk_Blg.Jobuko.PC.YkoKeta.H2(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.YkoKeta.H3(ii) <> Chk_Blg.Jobuko.PC.YkoKeta.H3(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.T_Kei(ii) <> Chk_Blg.Jobuko.PC.PStress.T_Kei(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.K_Kei(ii) <> Chk_Blg.Jobuko.PC.PStress.K_Kei(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.KOryk(ii) <> Chk_Blg.Jobuko.PC.PStress.KOryk(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.InKyd(ii) <> Chk_Blg.Jobuko.PC.PStress.InKyd(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.SKOyk(ii) <> Chk_Blg.Jobuko.PC.PStress.SKOyk(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.S_Oyk(ii) <> Chk_Blg.Jobuko.PC.PStress.S_Oyk(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.S_Kyd(ii) <> Chk_Blg.Jobuko.PC.PStress.S_Kyd(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.R_Rls(ii) <> Chk_Blg.Jobuko.PC.PStress.R_Rls(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.R_KEc(ii) <> Chk_Blg.Jobuko.PC.PStress.R_KEc(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.R_Crp(ii) <> Chk_Blg.Jobuko.PC.PStress.R_Crp(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.R_Eps(ii) <> Chk_Blg.Jobuko.PC.PStress.R_Eps(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.ykTks(ii) <> Chk_Blg.Jobuko.PC.PStress.ykTks(ii) Then ChkTabData_Hri = -1
            If Blgdata.Jobuko.PC.PStress.K_Apk(ii) <> Chk_Blg.Jobuko.PC.PStress.K_Apk(ii) Then ChkTabData_Hri = -1
        Next
        ' The scalar prestress settings and the Alph_p and Beta_p factors are compared one by one;
        ' each mismatch only sets -1, and the function runs to its end.
        If Blgdata.Jobuko.PC.PStress.D_Nsu <> Chk_Blg.Jobuko.PC.PStress.D_Nsu Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.PStress.P_Rls <> Chk_Blg.Jobuko.PC.PStress.P_Rls Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.PStress.P_KEc <> Chk_Blg.Jobuko.PC.PStress.P_KEc Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.PStress.K_Rls <> Chk_Blg.Jobuko.PC.PStress.K_Rls Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.PStress.PC_Mk <> Chk_Blg.Jobuko.PC.PStress.PC_Mk Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.PStress.PC_IK <> Chk_Blg.Jobuko.PC.PStress.PC_IK Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.PStress.T_SET <> Chk_Blg.Jobuko.PC.PStress.T_SET Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.PStress.swMss <> Chk_Blg.Jobuko.PC.PStress.swMss Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.PStress.T_Mss <> Chk_Blg.Jobuko.PC.PStress.T_Mss Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.PStress.Z_Crp <> Chk_Blg.Jobuko.PC.PStress.Z_Crp Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.PStress.Z_Eps <> Chk_Blg.Jobuko.PC.PStress.Z_Eps Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.Alph_p <> Chk_Blg.Jobuko.PC.Alph_p Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.Beta_p <> Chk_Blg.Jobuko.PC.Beta_p Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.PStress.YkkTnb <> Chk_Blg.Jobuko.PC.PStress.YkkTnb Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.YkoKeta.sw_Ktkn <> Chk_Blg.Jobuko.PC.YkoKeta.sw_Ktkn Then ChkTabData_Hri = -1
        If Blgdata.Jobuko.PC.PStress.sw_K_Apk <> Chk_Blg.Jobuko.PC.PStress.sw_K_Apk Then ChkTabData_Hri = -1

    End Function
    ''' <summary>
    ''' Returns 0 unconditionally and compares no fields, so callers always see no difference for
    ''' this group.
    ''' </summary>
    Private Function ChkTabData_Jsn() As Integer
        ChkTabData_Jsn = 0
    End Function
    ''' <summary>
    ''' Compares the GPw general conditions, the TK member list and the top and bottom bar tables
    ''' DUk and DSk; none of its loops exit early, so every reachable field is compared even after a
    ''' mismatch.
    ''' </summary>
    Private Function ChkTabData_Gyk() As Integer

        '梁小耐震要素チェック

        ChkTabData_Gyk = 0


        Dim ii As Integer
        Dim jj As Integer
        Dim kk As Integer
        Dim mm As Integer


        '共通条件
        '仮定する条件
        For ii = 0 To 1
            If Blgdata.GPw.Jo_Kju(ii) <> Chk_Blg.GPw.Jo_Kju(ii) Then ChkTabData_Gyk = -1
        Next
        '梁せい・巾の照査
        '--yat
        If Blgdata.GPw.sw_yat <> Chk_Blg.GPw.sw_yat Then ChkTabData_Gyk = -1
        '--ycl
        If Blgdata.GPw.sw_ycl <> Chk_Blg.GPw.sw_ycl Then ChkTabData_Gyk = -1

        '断面係数の算定方法
        If Blgdata.GPw.Setgn <> Chk_Blg.GPw.Setgn Then ChkTabData_Gyk = -1

        '解析長さ
        If Blgdata.GPw.Kenin <> Chk_Blg.GPw.Kenin Then ChkTabData_Gyk = -1
        '付加軸応力の考慮方法
        If Blgdata.GPw.FKaju <> Chk_Blg.GPw.FKaju Then ChkTabData_Gyk = -1

        '柱、壁設定
        For ii = 0 To 1
            ' KT_Name and F_Kju are 2 by 4 tables and are compared cell by cell, eight cells each.
            For jj = 0 To 3
                '梁材種名
                If Blgdata.GPw.KT_Name(ii, jj) <> Chk_Blg.GPw.KT_Name(ii, jj) Then ChkTabData_Gyk = -1
                '付加軸応力
                If Blgdata.GPw.F_Kju(ii, jj) <> Chk_Blg.GPw.F_Kju(ii, jj) Then ChkTabData_Gyk = -1
            Next
        Next

        '鉄筋降伏強度（主筋およびあばら筋）
        '-->主筋
        If Blgdata.GPw.yHH <> Chk_Blg.GPw.yHH Then
            ChkTabData_Gyk = -1
        Else
            ' yHH is the count of PYhh entries and is read only after both counts match; e.g. yHH
            ' = 3 compares PYhh(0) to PYhh(2).
            For ii = 0 To Blgdata.GPw.yHH - 1
                If Blgdata.GPw.PYhh(ii) <> Chk_Blg.GPw.PYhh(ii) Then ChkTabData_Gyk = -1
            Next
        End If
        '-->スラブ筋
        If Blgdata.GPw.yHT <> Chk_Blg.GPw.yHT Then
            ChkTabData_Gyk = -1
        Else
            For ii = 0 To Blgdata.GPw.yHT - 1
                If Blgdata.GPw.PYht(ii) <> Chk_Blg.GPw.PYht(ii) Then ChkTabData_Gyk = -1
            Next
        End If

        '部材リスト
        If Blgdata.TKNum <> Chk_Blg.TKNum Then
            ChkTabData_Gyk = -1
        Else
            ' Member entries are 1-based and run from 1 to TKNum; index 0 is not compared.
            For ii = 1 To Blgdata.TKNum
                '#'名称
                If Blgdata.TK(ii).Name <> Chk_Blg.TK(ii).Name Then ChkTabData_Gyk = -1
                ''寸法種類数
                If Blgdata.TK(ii).KntJ <> Chk_Blg.TK(ii).KntJ Then ChkTabData_Gyk = -1
                If Blgdata.TK(ii).Sers <> Chk_Blg.TK(ii).Sers Then ChkTabData_Gyk = -1
                If Blgdata.TK(ii).STTK <> Chk_Blg.TK(ii).STTK Then ChkTabData_Gyk = -1
                ''材端条件
                For jj = 0 To Blgdata.TK(ii).sw_h.Length - 1
                    If Blgdata.TK(ii).sw_h(jj) <> Chk_Blg.TK(ii).sw_h(jj) Then ChkTabData_Gyk = -1
                Next
                ''主筋入力形式
                If Blgdata.TK(ii).sw_TKptnB <> Chk_Blg.TK(ii).sw_TKptnB Then ChkTabData_Gyk = -1
                ''梁せい入力形式
                If Blgdata.TK(ii).sw_EKptnB <> Chk_Blg.TK(ii).sw_EKptnB Then ChkTabData_Gyk = -1
                ''梁スパン
                For jj = 0 To Blgdata.TK(ii).TK_leng.Length - 1
                    If Blgdata.TK(ii).TK_leng(jj) <> Chk_Blg.TK(ii).TK_leng(jj) Then ChkTabData_Gyk = -1
                Next
                ''梁寸法
                For jj = 0 To Blgdata.TK(ii).Sk_Ds_Ek.Length - 1
                    If Blgdata.TK(ii).Sk_Ds_Ek(jj) <> Chk_Blg.TK(ii).Sk_Ds_Ek(jj) Then ChkTabData_Gyk = -1
                Next
                For jj = 0 To Blgdata.TK(ii).Sk_Ds_Et.Length - 1
                    If Blgdata.TK(ii).Sk_Ds_Et(jj) <> Chk_Blg.TK(ii).Sk_Ds_Et(jj) Then ChkTabData_Gyk = -1
                Next

                ' jj 0 and 1 select the two bar groups in each of TKh and TKp; each group's Ns
                ' count gates the comparison of its DDx and Dpp entries.
                For jj = 0 To 1
                    ''主筋本数
                    If Blgdata.TK(ii).TKh(jj).Ns <> Chk_Blg.TK(ii).TKh(jj).Ns Then
                        ChkTabData_Gyk = -1
                    Else
                        For kk = 0 To Blgdata.TK(ii).TKh(jj).Ns - 1
                            ''主筋径
                            If Blgdata.TK(ii).TKh(jj).DDx(kk) <> Chk_Blg.TK(ii).TKh(jj).DDx(kk) Then ChkTabData_Gyk = -1
                            ''中央からの離れ
                            If Blgdata.TK(ii).TKh(jj).Dpp(kk) <> Chk_Blg.TK(ii).TKh(jj).Dpp(kk) Then ChkTabData_Gyk = -1
                        Next
                    End If
                    ''主筋本数
                    If Blgdata.TK(ii).TKp(jj).Ns <> Chk_Blg.TK(ii).TKp(jj).Ns Then
                        ChkTabData_Gyk = -1
                    Else
                        For kk = 0 To Blgdata.TK(ii).TKp(jj).Ns - 1
                            ''主筋径
                            If Blgdata.TK(ii).TKp(jj).DDx(kk) <> Chk_Blg.TK(ii).TKp(jj).DDx(kk) Then ChkTabData_Gyk = -1
                            ''中央からの離れ
                            If Blgdata.TK(ii).TKp(jj).Dpp(kk) <> Chk_Blg.TK(ii).TKp(jj).Dpp(kk) Then ChkTabData_Gyk = -1
                        Next
                    End If
                Next ' For jj = 0 To 1
            Next ' For ii = 1 To Blgdata.TKNum
        End If ' If Blgdata.TKNum <> Chk_Blg.TKNum Then

        '--上端筋

        For ii = 0 To 1
            ' For each of the two KP entries, np counts the Dmn rows, and each row holds 4 by 2 M
            ' and S tables; e.g. np = 2 gives 2 x 8 x 2 = 32 comparisons.
            If Blgdata.DUk.KP(ii).np <> Chk_Blg.DUk.KP(ii).np Then
                ChkTabData_Gyk = -1
            Else
                For jj = 0 To Blgdata.DUk.KP(ii).np - 1
                    For kk = 0 To 3
                        For mm = 0 To 1
                            If Blgdata.DUk.KP(ii).Dmn(jj).M(kk, mm) <> Chk_Blg.DUk.KP(ii).Dmn(jj).M(kk, mm) Then ChkTabData_Gyk = -1
                            If Blgdata.DUk.KP(ii).Dmn(jj).S(kk, mm) <> Chk_Blg.DUk.KP(ii).Dmn(jj).S(kk, mm) Then ChkTabData_Gyk = -1
                        Next
                    Next
                Next
            End If
        Next
        '--下端筋

        For ii = 0 To 1
            ' Same comparison as the top-bar block above, applied to DSk.
            If Blgdata.DSk.KP(ii).np <> Chk_Blg.DSk.KP(ii).np Then
                ChkTabData_Gyk = -1
            Else
                For jj = 0 To Blgdata.DSk.KP(ii).np - 1
                    For kk = 0 To 3
                        For mm = 0 To 1
                            If Blgdata.DSk.KP(ii).Dmn(jj).M(kk, mm) <> Chk_Blg.DSk.KP(ii).Dmn(jj).M(kk, mm) Then ChkTabData_Gyk = -1
                            If Blgdata.DSk.KP(ii).Dmn(jj).S(kk, mm) <> Chk_Blg.DSk.KP(ii).Dmn(jj).S(kk, mm) Then ChkTabData_Gyk = -1
                        Next
                    Next
                Next
            End If
        Next

    End Function
    ''' <summary>
    ''' Compares fixed-size stress tables: for each of the two KpHK entries a 7 by 16 Kke table and
    ''' a 6 by 16 Kss table, which is 208 cells. Then come the 3 by 4 Kke and Kss tables under
    ''' Cal.KYT, which add 24 cells, for 440 comparisons with no early exit.
    ''' </summary>
    Private Function ChkTabData_KMS() As Integer
        '共通条件


        '短期応力
        Dim kp2 As Integer
        Dim kk As Integer
        Dim ll As Integer
        Dim mm As Integer
        Dim nn As Integer

        ChkTabData_KMS = 0

        For kp2 = 0 To 1
            '曲げモーメント
            For kk = 0 To 6
                For ll = 0 To 15
                    If Blgdata.KpHK(kp2).Kke(kk, ll) <> Chk_Blg.KpHK(kp2).Kke(kk, ll) Then ChkTabData_KMS = -1
                Next
            Next
            'せん断力
            For mm = 0 To 5
                For nn = 0 To 15
                    If Blgdata.KpHK(kp2).Kss(mm, nn) <> Chk_Blg.KpHK(kp2).Kss(mm, nn) Then ChkTabData_KMS = -1
                Next
            Next
        Next

        'シート6
        '曲げモーメント
        For kk = 0 To 2
            For ll = 0 To 3
                If Blgdata.Cal.KYT.Kke(kk, ll) <> Chk_Blg.Cal.KYT.Kke(kk, ll) Then ChkTabData_KMS = -1
                If Blgdata.Cal.KYT.Kss(kk, ll) <> Chk_Blg.Cal.KYT.Kss(kk, ll) Then ChkTabData_KMS = -1
            Next
        Next


    End Function
    ''' <summary>
    ''' Compares the two pattern switches sw_TK_Ptn and sw_EK_Ptn under Ekn at indices 0 and 1,
    ''' setting -1 on any difference.
    ''' </summary>
    Private Function ChkTabData_Ekn() As Integer
        '-1:エラー '0:正常
        ChkTabData_Ekn = 0
        '一貫計算解析条件
        For ii As Integer = 0 To 1
            '部材形
            If Blgdata.Ekn.sw_TK_Ptn(ii) <> Chk_Blg.Ekn.sw_TK_Ptn(ii) Then ChkTabData_Ekn = -1
            '配筋パターン
            If Blgdata.Ekn.sw_EK_Ptn(ii) <> Chk_Blg.Ekn.sw_EK_Ptn(ii) Then ChkTabData_Ekn = -1
        Next ii


    End Function

#End Region

End Class

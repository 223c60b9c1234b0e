' Computes reinforcement stresses for member n and each of its two rows iy, then a cover value and
' a Cd quantity, all from stored section moments and forces. Cal_Genk_Syk_PC_sg reads moments from
' Skp, Sks and the Hr row and divides them by section values held in jbp(n).PC. It totals the
' components into index-0 slots and writes the results into Hr(iy).Skg, so Sks, Skp and the PC
' section values must be filled before it runs. Cal_Genk_Syk_PC_kg derives jbp(n).PC.Cjsg and
' Cjkg, then feeds the adjusted cover into an erf expression for each row. Both routines work on
' the shared module state jbp, khn, np and nKs, and khn switches choose between formulas
' throughout.
Imports TALLALOR.FILE_IO_RT
Imports TALLALOR.FILE_IO_Syk
Imports AS_MSGBOX

Partial Public Module Cal_Syk
    ''' <summary>-------------------
    ''' SG設計用剛性配力変数（応力）算定
    ''' </summary>
    ''' <param name="n">計算書_構造計算用部材方向配列</param>
    Public Sub Cal_Genk_Syk_PC_sg(ByVal n As Integer)
        Dim m_id As Integer ' 0:主鉄筋方向、主鉄筋、せん断補強鉄筋方向
        '                    ' 1:副鉄筋方向、圧縮筋
        Dim m As Integer    ' 付着応力（引張り）に関する配筋区分番号
        Dim j As Integer
        Dim nu As Integer
        Dim i_Ref As Integer

        ' skg carries the factor from m_dGfmsg that belongs to the chosen moment and weights that
        ' moment's stress in the slot-0 total.
        Dim skg As Double
        ' skm holds the largest-magnitude moment found when the maximum-value mode is active.
        Dim skm As Double

        Dim yp As Integer
        Dim ym As Integer

        ' 配筋（主鉄筋）
        For iy = 0 To 1

            If n < np(0) Then
                ym = 1
                Select Case n Mod 6
                    Case 0, 5
                        If khn.sw_SykSgn(0) = 0 Then
                            yp = 2 + iy
                        Else
                            yp = 0 + iy
                        End If
                    Case 1, 4
                        If khn.sw_SykSgn(1) = 0 Then
                            yp = 2 + iy
                        Else
                            yp = 0 + iy
                        End If

                    Case 2, 3
                        If khn.sw_SykSgn(2) = 0 Then

                            yp = 2 + iy
                        Else
                            yp = 0 + iy
                        End If

                    Case Else

                End Select
            Else
                yp = 0 + iy
                ' ym is 1 on both branches, so the later first-moment lookup Ay(ym, …) always uses
                ' row 1.
                ym = 1
            End If

            '----------------------------------
            ' 変数の初期化
            '----------------------------------
            For m_id = 0 To 6
                ' Slot 0 of m_dSg_ej and m_dSg_hk is later built with +=, so every slot is cleared
                ' for each row first; without this, a second call would add onto the old totals.
                jbp(n).Hr(iy).Skg.m_dDSgej(m_id) = 0.0
                For m = 0 To 1
                    jbp(n).Hr(iy).Skg.m_dSg_ej(m_id, m) = 0.0
                Next

                For m = 0 To 1
                    For m_kind = 0 To 1
                        jbp(n).Hr(iy).Skg.m_dSg_hk(m_id, m, m_kind) = 0.0
                    Next
                Next
            Next

            '-------------------------
            '* SG設計用鉄筋応力計算
            '-------------------------
            jbp(n).Hr(iy).Skg.m_dSg_ej(1, 0) = rnd455(jbp(n).Hr(iy).Skp.m_dMesk(1) / jbp(n).PC.Hro(iy).wu(1) / 1000.0, 1)
            ' Each component stress is a moment divided by the upper (wu) or lower (wl) section
            ' value and by 1000, then run through rnd455 with 1; second index 0 is the upper edge
            ' and 1 the lower. Components 1–2 use section index 1 and components 3–5 use index 2,
            ' e.g. 1500 / 0.5 / 1000 = 3.0.
            jbp(n).Hr(iy).Skg.m_dSg_ej(1, 1) = rnd455(jbp(n).Hr(iy).Skp.m_dMesk(1) / jbp(n).PC.Hro(iy).wl(1) / 1000.0, 1)

            jbp(n).Hr(iy).Skg.m_dSg_ej(2, 0) = rnd455(jbp(n).Hr(iy).Skp.m_dMesk(2) / jbp(n).PC.Hro(iy).wu(1) / 1000.0, 1)
            jbp(n).Hr(iy).Skg.m_dSg_ej(2, 1) = rnd455(jbp(n).Hr(iy).Skp.m_dMesk(2) / jbp(n).PC.Hro(iy).wl(1) / 1000.0, 1)

            jbp(n).Hr(iy).Skg.m_dSg_ej(3, 0) = rnd455(jbp(n).Hr(iy).Skp.m_dMesk(3) / jbp(n).PC.Hro(iy).wu(2) / 1000.0, 1)
            jbp(n).Hr(iy).Skg.m_dSg_ej(3, 1) = rnd455(jbp(n).Hr(iy).Skp.m_dMesk(3) / jbp(n).PC.Hro(iy).wl(2) / 1000.0, 1)

            jbp(n).Hr(iy).Skg.m_dSg_ej(4, 0) = rnd455(jbp(n).Hr(iy).Skp.m_dMesk(4) / jbp(n).PC.Hro(iy).wu(2) / 1000.0, 1)
            jbp(n).Hr(iy).Skg.m_dSg_ej(4, 1) = rnd455(jbp(n).Hr(iy).Skp.m_dMesk(4) / jbp(n).PC.Hro(iy).wl(2) / 1000.0, 1)

            jbp(n).Hr(iy).Skg.m_dSg_ej(5, 0) = rnd455(jbp(n).Hr(iy).Sks.m_dMe(6) / jbp(n).PC.Hro(iy).wu(2) / 1000.0, 1)
            jbp(n).Hr(iy).Skg.m_dSg_ej(5, 1) = rnd455(jbp(n).Hr(iy).Sks.m_dMe(6) / jbp(n).PC.Hro(iy).wl(2) / 1000.0, 1)

            ' Component 6 adds an axial term, m_dPpedd over area Ah(1), to a bending term from
            ' m_dMpedd.
            jbp(n).Hr(iy).Skg.m_dSg_ej(6, 0) = rnd455(jbp(n).Hr(iy).m_dPpedd / jbp(n).PC.Hro(iy).Ah(1) / 1000.0 + jbp(n).Hr(iy).m_dMpedd / jbp(n).PC.Hro(iy).wu(1) / 1000.0, 1)
            jbp(n).Hr(iy).Skg.m_dSg_ej(6, 1) = rnd455(jbp(n).Hr(iy).m_dPpedd / jbp(n).PC.Hro(iy).Ah(1) / 1000.0 + jbp(n).Hr(iy).m_dMpedd / jbp(n).PC.Hro(iy).wl(1) / 1000.0, 1)

            ' Slot 0 sums components 1 through 6 separately for each edge and relies on the
            ' clearing above.
            For m_id = 1 To 6
                For m = 0 To 1
                    jbp(n).Hr(iy).Skg.m_dSg_ej(0, m) += jbp(n).Hr(iy).Skg.m_dSg_ej(m_id, m)
                Next
            Next

            '-----------------------------------------------
            '-- せん断補強筋方向鉄筋応力（せん断補強筋）
            '-----------------------------------------------
            m_id = 1

            ' i_Ref picks the nKs row and the first index into the Sks shear-reinforcement arrays;
            ' nKs(i_Ref, 7) is the number of interval entries scanned.
            i_Ref = jbp(n).Hr(iy).Sks.m_iMsg(1)

            ' nu sets the force sets ii processed: set 0 only when sw_SykMsg is 0, otherwise sets
            ' 0 and 1.
            If khn.sw_SykMsg = 0 Then
                nu = 0
            Else
                nu = 1
            End If

            If khn.sw_Syk_sg = 0 Then
                '-- 断面力の選択：sw_Syk_sg=0;値の大きい区間、=1;最大値
                For j = 0 To nKs(i_Ref, 7) - 1
                    ' Intervals coded 0 or 6 are skipped; each remaining interval gets its own
                    ' slot m_id starting at 1.
                    If nKs(i_Ref, j) <> 0 And nKs(i_Ref, j) <> 6 Then

                        For ii = 0 To nu

                            skg = jbp(n).Hr(iy).Sks.m_dGfmsg(i_Ref, j, ii)

                            jbp(n).Hr(iy).Skg.m_dGm_hk(m_id, ii) = skg
                            jbp(n).Hr(iy).Skg.m_dMg_hk(m_id, ii) = jbp(n).Hr(iy).Sks.m_dMsgex(i_Ref, j, ii)

                            jbp(n).Hr(iy).Skg.m_dSg_hk(m_id, 0, ii) = rnd455(jbp(n).Hr(iy).Skg.m_dMg_hk(m_id, ii) / jbp(n).PC.Hro(iy).wu(2) / 1000.0, 1)
                            jbp(n).Hr(iy).Skg.m_dSg_hk(m_id, 1, ii) = rnd455(jbp(n).Hr(iy).Skg.m_dMg_hk(m_id, ii) / jbp(n).PC.Hro(iy).wl(2) / 1000.0, 1)

                            ' Each interval's stress enters the slot-0 total weighted by skg, e.g.
                            ' a moment of 2000 over wu(2)=0.5 gives 4.0, and with skg 1.2 it adds
                            ' 4.8.
                            jbp(n).Hr(iy).Skg.m_dSg_hk(0, 0, ii) += jbp(n).Hr(iy).Skg.m_dSg_hk(m_id, 0, ii) * skg 'せん断補強筋の応力が合算される
                            jbp(n).Hr(iy).Skg.m_dSg_hk(0, 1, ii) += jbp(n).Hr(iy).Skg.m_dSg_hk(m_id, 1, ii) * skg 'せん断補強筋の応力が合算される
                        Next

                        ' m_id advances once per qualifying interval, after both force sets, so
                        ' both ii values share one slot.
                        m_id += 1

                    End If
                Next
                '----------------------
            Else

                For ii = 0 To nu
                    ' skm restarts at zero for each force set. The strict comparison keeps the
                    ' first of equal magnitudes, and if no qualifying moment is nonzero, skm stays
                    ' 0.0 and the stresses written are zero.
                    skm = 0.0

                    For j = 0 To nKs(i_Ref, 7) - 1
                        If nKs(i_Ref, j) <> 0 And nKs(i_Ref, j) <> 6 Then

                            If Math.Abs(skm) < Math.Abs(jbp(n).Hr(iy).Sks.m_dMsgex(i_Ref, j, ii)) Then
                                skm = jbp(n).Hr(iy).Sks.m_dMsgex(i_Ref, j, ii)
                                skg = jbp(n).Hr(iy).Sks.m_dGfmsg(i_Ref, j, ii)
                            End If

                        End If

                    Next

                    jbp(n).Hr(iy).Skg.m_dGm_hk(m_id, ii) = skg
                    jbp(n).Hr(iy).Skg.m_dMg_hk(m_id, ii) = skm

                    jbp(n).Hr(iy).Skg.m_dSg_hk(m_id, 0, ii) = rnd455(jbp(n).Hr(iy).Skg.m_dMg_hk(m_id, ii) / jbp(n).PC.Hro(iy).wu(2) / 1000.0, 1)
                    jbp(n).Hr(iy).Skg.m_dSg_hk(m_id, 1, ii) = rnd455(jbp(n).Hr(iy).Skg.m_dMg_hk(m_id, ii) / jbp(n).PC.Hro(iy).wl(2) / 1000.0, 1)

                    jbp(n).Hr(iy).Skg.m_dSg_hk(0, 0, ii) += jbp(n).Hr(iy).Skg.m_dSg_hk(m_id, 0, ii) * skg 'せん断補強筋の応力が合算される
                    jbp(n).Hr(iy).Skg.m_dSg_hk(0, 1, ii) += jbp(n).Hr(iy).Skg.m_dSg_hk(m_id, 1, ii) * skg 'せん断補強筋の応力が合算される
                Next

                ' In this mode only slot 1 is filled, so m_iSg_hk ends as 2.
                m_id += 1

            End If


            ' m_iSg_hk is one past the last filled slot, e.g. three qualifying intervals in
            ' per-interval mode give 4.
            jbp(n).Hr(iy).Skg.m_iSg_hk = m_id


            '------------------------------------------------------------------
            ' 鉄筋応力度
            ' m_id=  0,1
            '------------------------------------------------------------------
            For m_id = 0 To 1

                For m = 0 To nu

                    ' The combined stress for each edge (m_id 0 upper, 1 lower) and force set m is
                    ' the bending total scaled by khn.Gf(1, 0, 2) plus that set's weighted
                    ' shear-reinforcement total.
                    jbp(n).Hr(iy).Skg.m_dSg_c(m_id, m) = jbp(n).Hr(iy).Skg.m_dSg_ej(0, m_id) * khn.Gf(1, 0, 2) _
                        + jbp(n).Hr(iy).Skg.m_dSg_hk(0, m_id, m)

                Next

            Next

            '------------------------------------------------------------------
            ' SG設計用 配力鉄筋引張応力
            '------------------------------------------------------------------
            jbp(n).Hr(iy).Skg.m_dDSgej(1) = jbp(n).Hr(iy).m_dSgped
            ' Distribution stresses reuse the component moments but scale them by khn.m_dNp and
            ' divide by wg(iy, k); slot 1 above is copied from m_dSgped without that scaling.
            jbp(n).Hr(iy).Skg.m_dDSgej(2) = rnd455(khn.m_dNp * jbp(n).Hr(iy).Skp.m_dMesk(2) / jbp(n).PC.wg(iy, 1) / 1000.0, 1)
            jbp(n).Hr(iy).Skg.m_dDSgej(3) = rnd455(khn.m_dNp * jbp(n).Hr(iy).Skp.m_dMesk(3) / jbp(n).PC.wg(iy, 2) / 1000.0, 1)
            jbp(n).Hr(iy).Skg.m_dDSgej(4) = rnd455(khn.m_dNp * jbp(n).Hr(iy).Skp.m_dMesk(4) / jbp(n).PC.wg(iy, 2) / 1000.0, 1)
            jbp(n).Hr(iy).Skg.m_dDSgej(5) = rnd455(khn.m_dNp * jbp(n).Hr(iy).Sks.m_dMe(6) / jbp(n).PC.wg(iy, 2) / 1000.0, 1)

            ' Slot 0 totals slots 2–5 only; slot 1 is added separately into m_dDSgmax.
            jbp(n).Hr(iy).Skg.m_dDSgej(0) = 0.0
            For m_id = 2 To 5
                jbp(n).Hr(iy).Skg.m_dDSgej(0) = jbp(n).Hr(iy).Skg.m_dDSgej(0) + jbp(n).Hr(iy).Skg.m_dDSgej(m_id)
            Next


            m = 0
            jbp(n).Hr(iy).Skg.m_dDSghk(0) = 0.0

            ' This loop walks the filtered intervals in the same order as the per-interval branch,
            ' so m_id matches the slots written there, and it uses force set 0 only.
            m_id = 1

            For nK = 0 To nKs(i_Ref, 7) - 1
                If nKs(i_Ref, nK) <> 0 And nKs(i_Ref, nK) <> 6 Then

                    jbp(n).Hr(iy).Skg.m_dDSghk(m_id) = rnd455(khn.m_dNp * jbp(n).Hr(iy).Skg.m_dMg_hk(m_id, m) / jbp(n).PC.wg(iy, 2) / 1000.0, 1)
                    jbp(n).Hr(iy).Skg.m_dDSghk(0) = jbp(n).Hr(iy).Skg.m_dDSghk(0) + jbp(n).Hr(iy).Skg.m_dDSghk(m_id)
                    m_id += 1
                End If
            Next


            ' Magnitudes are added, so signs never cancel: -3.0, 2.0 and 1.5 give 6.5.
            jbp(n).Hr(iy).Skg.m_dDSgmax = Math.Abs(jbp(n).Hr(iy).Skg.m_dDSgej(0)) + Math.Abs(jbp(n).Hr(iy).Skg.m_dDSgej(1)) + Math.Abs(jbp(n).Hr(iy).Skg.m_dDSghk(0))

            ' m picks the larger of the two signed Sdsg values; a tie picks 1.
            If jbp(n).Hr(iy).Sks.m_dSdsg(0) > jbp(n).Hr(iy).Sks.m_dSdsg(1) Then m = 0 Else m = 1

            ' sw_SdnSyk selects index 0 or 2 of Ah, Ay and Ih for the axial stress and for the
            ' shear stress Sdsg·Ay/(bw/1000)/Ih/1000.
            If khn.sw_SdnSyk = 0 Then
                jbp(n).Hr(iy).Skg.m_dSgxp = rnd455(jbp(n).Hr(iy).m_dPpedd / jbp(n).PC.Hro(iy).Ah(0) / 1000.0, 1)
                jbp(n).Hr(iy).Skg.m_dTaud = rnd455(jbp(n).Hr(iy).Sks.m_dSdsg(m) * jbp(n).PC.Hro(iy).Ay(ym, 0) _
                                               / (jbp(n).Sk.m_dbw / 1000.0) / jbp(n).PC.Hro(iy).Ih(0) / 1000.0, 1)
            Else
                jbp(n).Hr(iy).Skg.m_dSgxp = rnd455(jbp(n).Hr(iy).m_dPpedd / jbp(n).PC.Hro(iy).Ah(2) / 1000.0, 1)
                jbp(n).Hr(iy).Skg.m_dTaud = rnd455(jbp(n).Hr(iy).Sks.m_dSdsg(m) * jbp(n).PC.Hro(iy).Ay(ym, 2) _
                                               / (jbp(n).Sk.m_dbw / 1000.0) / jbp(n).PC.Hro(iy).Ih(2) / 1000.0, 1)
            End If


            ' This is the smaller principal stress from normal stress Sgxp, a second normal stress
            ' of zero and shear Taud, so it is never positive. E.g. Sgxp 3.0 and Taud 2.0 give 1.5
            ' − 0.5·√(9+16) = −1.0.
            jbp(n).Hr(iy).Skg.m_dSG_I = rnd455((jbp(n).Hr(iy).Skg.m_dSgxp + 0.0) / 2.0 _
                    - 0.5 * Math.Sqrt((jbp(n).Hr(iy).Skg.m_dSgxp - 0.0) ^ 2.0 _
                    + 4 * jbp(n).Hr(iy).Skg.m_dTaud ^ 2.0), 1)


        Next

    End Sub

    ''' <summary>
    ''' 設計かぶり、使用かぶりの算定
    ''' </summary>
    ''' <param name="n">計算書_構造計算用部材方向配列</param>
    Public Sub Cal_Genk_Syk_PC_kg(ByVal n As Integer)

        Dim iy As Integer
        Dim jk As Integer
        Dim CL As Double
        Dim erfC_ep As Double
        Dim cpl(1) As Double

        Dim CjkgC As Double

        ' jk is fixed at 1 and selects the entry read from every indexed khn array here.
        jk = 1

        Dim Cjhr As Double = 0.0

        ' コンクリート標準示方書[設計編]：2007制定 13.3.3 かぶり
        If n < np(0) Then

            ' A candidate cover is computed only for n below np(0); sw_Wlim 0 fixes it at 70.0.
            If khn.sw_Wlim = 0 Then

                Cjhr = 70.0

            Else

                '施工基面から下面
                Dim Cj As Double() = New Double() {0.0, 0.0}
                Dim Cj_hr = New Double() {0.0, 0.0}	 '主鉄筋中心から上面または下面までの距離（鉛直方向）

                Select Case khn.sw_TK_KBR
                    ' With K_DKe(0)=45, case 0 gives 10 + Floor(2.25)·10 = 30, case 1 gives
                    ' Ceiling(4.5)·10/2 = 25 and case 2 gives Ceiling(22.5) = 23; any other switch
                    ' value leaves Cj at 0.0.
                    Case 0

                        Cj(0) = 10 + Math.Floor(khn.K_DKe(0) / 20) * 10
                        Cj(1) = 10 + Math.Floor(khn.K_DKe(0) / 20) * 10

                    Case 1
                        Cj(0) = Math.Ceiling(khn.K_DKe(0) / 10) * 10 / 2
                        Cj(1) = Math.Ceiling(khn.K_DKe(0) / 10) * 10 / 2

                    Case 2

                        Cj(0) = Math.Ceiling(khn.K_DKe(0) / 2)
                        Cj(1) = Math.Ceiling(khn.K_DKe(0) / 2)

                End Select

                ' The candidate is m_dhr minus PCkty(1) minus Cj, e.g. 300 − 50 − 30 = 220. Both
                ' entries use identical inputs, so the minimum taken next equals either one.
                Cj_hr(0) = jbp(n).Sk.m_dhr - jbp(n).PC.PCkty(1) - Cj(0) '主鉄筋中心から下面までの距離（鉛直方向）-　PCkty(1)：下段鉄筋から下面までの距離
                Cj_hr(1) = jbp(n).Sk.m_dhr - jbp(n).PC.PCkty(1) - Cj(1) '主鉄筋中心から下面までの距離（鉛直方向）-　PCkty(1)：下段鉄筋から下面までの距離

                If Cj_hr(0) < Cj_hr(1) Then
                    Cjhr = Cj_hr(0)
                Else
                    Cjhr = Cj_hr(1)
                End If

            End If

            ' Cjsg is only lowered and is stored back in jbp(n).PC, so repeated calls keep the
            ' smallest value.
            If Cjhr < jbp(n).PC.Cjsg Then
                jbp(n).PC.Cjsg = Cjhr
            End If

        End If

        CjkgC = jbp(n).PC.Cjsg

        If khn.S_Sekkei <> 0 Then
            CjkgC = jbp(n).PC.Cjsg - khn.Cb_sk(jk)
        End If

        cpl(0) = khn.sw_HkyCl(jk, 0) '腐食設計法と感度分析本文　式(4.1.3.1)
        cpl(1) = khn.sw_HkyCl(jk, 1) '腐食設計法と感度分析本文　式(4.1.3.5)

        ' With cpl(1) nonzero, C__F is subtracted only if the result stays positive: 40 with C__F
        ' 10 becomes 30, but with C__F 50 it stays 40.
        If cpl(1) <> 0.0 Then
            If CjkgC - khn.C__F(jk) > 0.0 Then
                CjkgC = CjkgC - khn.C__F(jk)

            End If
        End If

        jbp(n).PC.Cjkg = CjkgC

        For iy = 0 To 1

            ' Dd is 0.0 when Dk(jk) is 0; otherwise sw_DDcl chooses Gm(0,1)·Dk(jk) or Dd(jk).
            ' Nothing in this loop depends on iy, so both rows get identical Dd, Cd and CdClim.
            If khn.Dk(jk) = 0.0 Then
                jbp(n).Hr(iy).Skg.Dd = 0.0
            Else

                If khn.sw_DDcl = 0 Then

                    jbp(n).Hr(iy).Skg.Dd = rnd455(khn.Gm(0, 1) * khn.Dk(jk), 6.0)
                Else
                    jbp(n).Hr(iy).Skg.Dd = rnd455(khn.Dd(jk), 6.0)
                End If
            End If

            CL = jbp(n).Hr(iy).Skg.Dd

            If CL <> 0.0 Then

                ' cpl(0) and cpl(1) multiply the second and third terms, so a zero entry drops
                ' that term from the erf argument.
                erfC_ep = erf(0.1 / (2 * Math.Sqrt(khn.Taiyo_Nensu)) * (CjkgC / Math.Sqrt(CL) + khn.C_ep(jk) / Math.Sqrt(khn.Depd(jk)) * cpl(0) + khn.C__F(jk) / Math.Sqrt(khn.D_Fd(jk)) * cpl(1)))

            Else
                ' With CL zero the erf term is 0, so Cd becomes Gcl·C0(jk) + Ci(jk).
                erfC_ep = 0.0

            End If
            ' E.g. an erf value of 0.6 with Gcl 1.3, C0 2.0 and Ci 0 gives 1.3·2.0·0.4 = 1.04
            ' before rnd455.
            jbp(n).Hr(iy).Skg.Cd = rnd455(khn.Gcl * khn.C0(jk) * (1.0 - erfC_ep) + khn.Ci(jk), 3.0)

            ' CdClim is Gi(1,4)·Cd over Clim(jk), and it is left at 0.0 when Cd is zero.
            If jbp(n).Hr(iy).Skg.Cd <> 0.0 Then
                jbp(n).Hr(iy).Skg.CdClim = khn.Gi(1, 4) * jbp(n).Hr(iy).Skg.Cd / khn.Clim(jk)
            Else
                jbp(n).Hr(iy).Skg.CdClim = 0.0
            End If


        Next


    End Sub


End Module

Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.Math
Imports System.IO
Imports AS_MSGBOX.MsgBox
Imports System.Text
Imports System.Object
Imports System.IO.Compression

Partial Module FILE_IO
    ''' <summary>
    ''' Writes the whole project to FileName as one text file in a fixed line order. Nothing in a
    ''' line says which value it is except its position, so adding, removing or reordering any
    ''' WriteLine shifts every line after it. Blocks of varying length are preceded by the count or
    ''' switch that fixes how many lines follow. Some Blgdata values are recomputed or overwritten
    ''' during the save, and those changes stay in memory afterwards. SW = 0 is a normal save that
    ''' marks the project clean; any other SW writes the file and leaves the unsaved-changes flags
    ''' alone.
    ''' </summary>
    Public Sub SaveFileAs(ByVal FileName As String, ByVal SW As Integer)
        Dim I As Integer
        Try
            ' J, K, P and IL are reused counters. K serves in turn as the load-factor part, the
            ' corrosion state, the catalog index, the fill-row index, the soil-layer index and the
            ' rebar group limit. Code added between blocks must not rely on whatever value K was
            ' left holding.
            Dim J, K, P, IL As Integer
            ' buffer holds exactly one output line. Every write below first reassigns it, or
            ' clears it and then appends, so no text carries over from one line into the next.
            Dim buffer As String
            ' False makes StreamWriter replace any existing file instead of appending to it.
            ' Shift-JIS is used so the Japanese labels and names are kept; characters outside that
            ' code page are replaced when written.
            Using pStreamWriter As New System.IO.StreamWriter(FileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                'ﾊﾞｰｼﾞｮﾝ書き込み
                buffer = SysVer.SYS_VER_NUM
                ' The version string comes first, so the layout version is known before anything
                ' else is parsed.
                pStreamWriter.WriteLine(buffer)
                'ﾀｲﾄﾙ書き込み
                buffer = Blgdata.Kihon.G_Name
                ' The title is written raw, with no label and no formatting. WriteLine ends the
                ' line after it, so a title that contains a line break would add a line and shift
                ' every later position.
                pStreamWriter.WriteLine(buffer)
                '設計施工基準及び配置寸法
                buffer = ValToStr(Blgdata.Kihon.S_Syurui, "0", 11) +
                        ValToStr(Blgdata.Kihon.S_Sekkei, "0", 11) + "     $桟橋の種類＆設計基準"
                ' The values come first, each produced by ValToStr from a format and a width, and
                ' the $ label follows after five spaces. Most lines below follow this layout, so
                ' the label always comes after every value field on its line.
                pStreamWriter.WriteLine(buffer)
                ' Cleared because the loop below appends both direction switches to this same
                ' buffer.
                buffer = ""
                For I = 0 To 1
                    buffer = buffer + ValToStr(Blgdata.Kihon.S_Hoko(I), "0", 11)
                Next
                buffer = buffer + "     $検討方向  法線平行方向・法線直角方向"
                ' Both directions share one line: S_Hoko(0) first, then S_Hoko(1), then the label.
                pStreamWriter.WriteLine(buffer)
                'ｺﾝｸﾘｰﾄの設計基準
                buffer = ValToStr(Blgdata.Kihon.Fck_u, "##0.0", 11) +
                        ValToStr(Blgdata.Kihon.Fck_s, "##0.0", 11) +
                        ValToStr(Blgdata.Kihon.Fck_y, "##0.0", 11) +
                        ValToStr(Blgdata.Kihon.Ddmax, "##0.0", 11) + "     $コンクリートの設計基準強度及び粗骨材の最大寸法"
                ' Three strengths and the maximum aggregate size share this line in the order
                ' Fck_u, Fck_s, Fck_y, Ddmax, each with one decimal.
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.UDanse, "##0.000", 11) + "     $コンクリートのヤング係数"
                ' UDanse is the only value on its line and keeps three decimals.
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.Ess, "##0.000", 11) +
                        ValToStr(Blgdata.Kihon.Esps, "##0.000", 11) +
                        ValToStr(Blgdata.Kihon.Espy, "##0.000", 11) + "     $鋼管・鋼材のヤング係数"
                ' Three moduli, Ess, Esps and Espy, in that order with three decimals each. Esps
                ' is passed again to both Cal_HoroShgn calls later in this save.
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.Fyk, "##0.0", 11) + "     $コンクリートの降伏応力度"
                ' Fyk and Fuk each take their own line with one decimal, Fyk first.
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.Fuk, "##0.0", 11) + "     $コンクリートの引張強度"
                pStreamWriter.WriteLine(buffer)
                ' GanmaM is written as 2 lines of 3 factors: the first index chooses the line, the
                ' second runs across it.
                For J = 0 To 1
                    ' Cleared for each line, so the three factors of one row never join the row
                    ' before.
                    buffer = ""
                    For I = 0 To 2
                        buffer = buffer + ValToStr(Blgdata.Gnk.GanmaM(J, I), "0.00", 11)
                    Next
                    buffer = buffer + "     $材料係数"
                    pStreamWriter.WriteLine(buffer)
                Next
                '荷重係数
                For K = 0 To 1
                    ' K = 0 heads the first fifteen rows with the cross-beam label and K = 1 heads
                    ' the next fifteen with the main-girder label. The heading line is the only
                    ' thing that separates the two halves.
                    If K = 0 Then
                        buffer = "$荷重係数－受梁"
                    Else
                        buffer = "$荷重係数－主桁"
                    End If
                    pStreamWriter.WriteLine(buffer)
                    For J = 0 To 14
                        buffer = ""
                        For I = 0 To 3
                            buffer = buffer + ValToStr(Blgdata.Gnk.GanmaF(K, J, I), "0.00", 11)
                        Next
                        ' The label depends only on J. Every J from 0 to 14 has its own case, so
                        ' each row ends with a label.
                        Select Case J
                            Case 0
                                buffer = buffer + "     $永続状態"
                            Case 1
                                buffer = buffer + "     $永続　積載"
                            Case 2
                                buffer = buffer + "     $変動　積載"
                            Case 3
                                buffer = buffer + "     $地震力"
                            Case 4
                                buffer = buffer + "     $永続　クレーン"
                            Case 5
                                buffer = buffer + "     $変動　クレーン"
                            Case 6
                                buffer = buffer + "     $接岸力"
                            Case 7
                                buffer = buffer + "     $揚圧力"
                            Case 8
                                buffer = buffer + "     $作用力１"
                            Case 9
                                buffer = buffer + "     $作用力２"
                            Case 10
                                buffer = buffer + "     $作用力３"
                            Case 11
                                buffer = buffer + "     $作用力４"
                            Case 12
                                buffer = buffer + "     $二次力"
                            Case 13
                                buffer = buffer + "     $牽引力"
                            Case 14
                                buffer = buffer + "     $風荷重"
                        End Select
                        pStreamWriter.WriteLine(buffer)
                    Next
                Next
                '構造物係数
                For J = 0 To 1
                    buffer = ""
                    For I = 0 To 5
                        buffer = buffer + ValToStr(Blgdata.Gnk.GanmaI(J, I), "0.00", 11)
                    Next
                    buffer = buffer + "     $構造物係数"
                    pStreamWriter.WriteLine(buffer)
                Next
                ' GanmaB is written as 3 lines of 4 factors.
                For J = 0 To 2
                    buffer = ""
                    For I = 0 To 3
                        buffer = buffer + ValToStr(Blgdata.Gnk.GanmaB(J, I), "0.00", 11)
                    Next
                    buffer = buffer + "     $部材係数"
                    pStreamWriter.WriteLine(buffer)
                Next
                '桟橋諸元------------------------------------------------------
                buffer = "$桟橋諸元"
                ' A heading line carries no value but still takes one position in the fixed order.
                pStreamWriter.WriteLine(buffer)
                ' Plan length and plan width, each alone on its line with three decimals.
                buffer = ValToStr(Blgdata.Kihon.B_Length, "##0.000", 11) + "     $平面形状　延長"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.B_Width, "##0.000", 11) + "     $平面形状　幅"
                pStreamWriter.WriteLine(buffer)
                ' Top level and then bottom level of the superstructure, three decimals each.
                buffer = ValToStr(Blgdata.Kihon.Jobu_Up, "##0.000", 11) + "     $上部工天端高"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.Jobu_Dw, "##0.000", 11) + "     $上部工下端高"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.W_Width, "##0.000", 11) + "     $渡版　幅"
                pStreamWriter.WriteLine(buffer)
                ' W_Cnd is an integer switch. W_JA(0), the sea side, follows on its own line, then
                ' W_JA(1), the land side.
                buffer = ValToStr(Blgdata.Kihon.W_Cnd, "0", 11) + "     $渡版の考え方"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.W_JA(0), "#0", 11) + "     $渡版の結合条件（海側）"
                pStreamWriter.WriteLine(buffer)
                ' The land-side line also carries Suishin_HK as a second field, even though the
                ' sea-side line has only one.
                buffer = ValToStr(Blgdata.Kihon.W_JA(1), "#0", 11) +
                         ValToStr(Blgdata.Kihon.Suishin_HK, "##0.000", 11) + "     $渡版の結合条件（陸側）"
                pStreamWriter.WriteLine(buffer)
                ' Four lines in this order: front design depth, back design depth, then the start
                ' and end positions of the slope.
                buffer = ValToStr(Blgdata.Kihon.F_Suishin, "##0.000", 11) + "     $設計水深　前面"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.B_Suishin, "##0.000", 11) + "     $設計水深　背面"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.KobaiPos(0), "##0.000", 11) + "     $法勾配始点位置"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.KobaiPos(1), "##0.000", 11) + "     $法勾配終点位置"
                pStreamWriter.WriteLine(buffer)
                ' The column counts are written before the spacing lists below. Each list has
                ' KuiCount + 1 unlabelled lines, and this count is the only thing that gives its
                ' length.
                buffer = ValToStr(Blgdata.Kihon.KuiCount(0), "0", 11) + "     $法線平行方向の杭の列数"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.KuiCount(1), "0", 11) + "     $法線直角方向の杭の列数"
                pStreamWriter.WriteLine(buffer)
                ' ReDim without Preserve discards whatever T_Kui and Y_Kui held and gives them
                ' indices 0..KuiCount + 1. The loops below refill only 1..KuiCount + 1, so index 0
                ' keeps its default. Example: KuiCount(0) = 3 gives T_Kui indices 0..4, and four
                ' spacing lines are written. T_Pos and Y_Pos must have an entry at index KuiCount
                ' + 1.
                ReDim Blgdata.Kihon.T_Kui(Blgdata.Kihon.KuiCount(0) + 1)
                ReDim Blgdata.Kihon.Y_Kui(Blgdata.Kihon.KuiCount(1) + 1)
                ' This heading comes before the KuiCount(0) + 1 spacing lines, which carry no
                ' labels of their own.
                buffer = "$法線平行方向の杭間隔"
                pStreamWriter.WriteLine(buffer)
                For I = 1 To Blgdata.Kihon.KuiCount(0) + 1
                    ' Each spacing is copied into T_Kui as it is written. After the save, T_Kui(1)
                    ' through T_Kui(KuiCount(0) + 1) match the written list; T_Pos is only read.
                    Blgdata.Kihon.T_Kui(I) = T_Pos(I)
                    buffer = ValToStr(T_Pos(I), "##0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next I
                ' The perpendicular direction has the same layout: Y_Pos is copied into Y_Kui, and
                ' the loop is bounded by KuiCount(1) + 1.
                buffer = "$法線直角方向の杭間隔"
                pStreamWriter.WriteLine(buffer)
                For I = 1 To Blgdata.Kihon.KuiCount(1) + 1
                    Blgdata.Kihon.Y_Kui(I) = Y_Pos(I)
                    buffer = ValToStr(Y_Pos(I), "##0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next I
                '丸め方法------------------------------------------------------
                buffer = ValToStr(Blgdata.Cal.Keta, "0", 11) +
                        ValToStr(Blgdata.KuiSun.KuiHky, "0", 11) +
                        ValToStr(Blgdata.Cal.SykKeta, "0", 11) +
                        ValToStr(Blgdata.Cal.sw_Cal_As, "0", 11) + "     $桁丸めの方法＆杭の補強方法"
                ' This one line mixes sources: Keta and SykKeta from Cal, KuiHky from KuiSun and
                ' sw_Cal_As from Cal, all as integers. SykKeta is also an input to Cal_HoroShgn
                ' further down.
                pStreamWriter.WriteLine(buffer)
                '受梁の設置位置-----------------------------------------------
                buffer = ValToStr(Blgdata.Kihon.UkehariPos, "0", 11) + "     $受梁の設置位置"
                ' UkehariPos is an integer switch on a line of its own.
                pStreamWriter.WriteLine(buffer)
                '腐食
                buffer = "$腐食"
                ' The corrosion heading is followed by two complete state blocks, and each block
                ' starts with its own label.
                pStreamWriter.WriteLine(buffer)
                ' Corrosion is written twice. K = 0 is the current state and K = 1 the design
                ' service period, each with its own protection rate and year values, followed by
                ' one block per pile.
                For K = 0 To 1
                    If K = 0 Then
                        buffer = "$現況"
                    Else
                        buffer = "$耐用期間"
                    End If
                    pStreamWriter.WriteLine(buffer)
                    ' Denki_Ritsu keeps two decimals, while Taiyo_Nensu and Denki_Nensu below are
                    ' written as whole numbers. All three are indexed by K, so each state has its
                    ' own set.
                    buffer = ValToStr(Blgdata.KuiSun.Denki_Ritsu(K), "0.00", 11) + "     $電気防食率"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.KuiSun.Taiyo_Nensu(K), "###0", 11) + "     $耐用年数"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.KuiSun.Denki_Nensu(K), "###0", 11) + "     $電気防食有効年数"
                    pStreamWriter.WriteLine(buffer)
                    For I = 1 To Blgdata.Kihon.KuiCount(0)
                        For J = 1 To Blgdata.Kihon.KuiCount(1)
                            buffer = "$杭　平" + ValToStr(I + 1, "#0", 3) + "　直" + ValToStr(J + 1, "#0", 3)
                            pStreamWriter.WriteLine(buffer)
                            ' Np is written before its rows; Np = 0 writes the count line and no
                            ' rows. Each row holds a level, a value and two switches for one
                            ' corrosion setting.
                            buffer = ValToStr(Pile(I).KRow(J).Fsk(K).Np, "#0", 11) + "     $杭の腐食設定数"
                            pStreamWriter.WriteLine(buffer)
                            For IL = 0 To Pile(I).KRow(J).Fsk(K).Np - 1
                                ' The level and value keep three decimals, and Bosk and LvSW are
                                ' written as whole numbers. The four arrays of state K must each
                                ' hold at least Np entries.
                                buffer = ValToStr(Pile(I).KRow(J).Fsk(K).LvHe(IL), "#0.000", 11) +
                                         ValToStr(Pile(I).KRow(J).Fsk(K).DVal(IL), "#0.000", 11) +
                                         ValToStr(Pile(I).KRow(J).Fsk(K).Bosk(IL), "0", 11) +
                                         ValToStr(Pile(I).KRow(J).Fsk(K).LvSW(IL), "0", 11)

                                pStreamWriter.WriteLine(buffer)
                            Next
                        Next
                    Next
                Next
                '杭寸法・補修・土質条件------------------------------------------------------
                buffer = "$杭寸法・補修・土質条件"
                ' Starts the second pass over the piles; by this point the corrosion blocks for
                ' both states are finished.
                pStreamWriter.WriteLine(buffer)
                ' A second pass over the same piles in the same I, J order. It writes dimensions,
                ' repair and soil data for each pile.
                For I = 1 To Blgdata.Kihon.KuiCount(0)
                    For J = 1 To Blgdata.Kihon.KuiCount(1)
                        buffer = "$杭　平" + ValToStr(I, "#0", 3) + "　直" + ValToStr(J, "#0", 3)
                        pStreamWriter.WriteLine(buffer)
                        buffer = "$寸法"
                        pStreamWriter.WriteLine(buffer)
                        ' Index 0 is the part above the joint and index 1 the part below it. The
                        ' same split applies to Atsusa further on.
                        buffer = ValToStr(Pile(I).KRow(J).Kui.kui(0), "0", 11) + "     $杭種類（接合より上）"
                        pStreamWriter.WriteLine(buffer)
                        buffer = ValToStr(Pile(I).KRow(J).Kui.kui(1), "0", 11) + "     $杭種類（接合より下）"
                        pStreamWriter.WriteLine(buffer)
                        ' Length, inclination and diameter follow in that order. Kuikei, the
                        ' diameter, is the value used later to search the catalog.
                        buffer = ValToStr(Pile(I).KRow(J).Kui.length, "##0.000", 11) + "     $杭全長"
                        pStreamWriter.WriteLine(buffer)
                        buffer = ValToStr(Pile(I).KRow(J).Kui.Keisya, "##0.000", 11) + "     $傾斜角"
                        pStreamWriter.WriteLine(buffer)
                        buffer = ValToStr(Pile(I).KRow(J).Kui.Kuikei, "###0.000", 11) + "     $杭径"
                        pStreamWriter.WriteLine(buffer)
                        buffer = ValToStr(Pile(I).KRow(J).Kui.Atsusa(0), "##0.000", 11) + "     $肉厚（接合より上）"
                        pStreamWriter.WriteLine(buffer)
                        buffer = ValToStr(Pile(I).KRow(J).Kui.Atsusa(1), "##0.000", 11) + "     $肉厚（接合より下）"
                        pStreamWriter.WriteLine(buffer)
                        buffer = ValToStr(Pile(I).KRow(J).Kui.HenkaPos, "##0.000", 11) + "     $断面変化位置"
                        pStreamWriter.WriteLine(buffer)
                        ' Ktlog decides whether two catalog lines follow, so anything reading the
                        ' file has to test this value before going on.
                        buffer = ValToStr(Pile(I).KRow(J).Kui.Ktlog, "0", 11) + "     $カタログ値"
                        pStreamWriter.WriteLine(buffer)
                        ' Written only when Ktlog > 0. The first line is for the section above the
                        ' joint (matched on Atsusa(0)), the second for below the joint
                        ' (Atsusa(1)). Both come from the first catalog entry whose Kuikei equals
                        ' this pile's diameter.
                        If Pile(I).KRow(J).Kui.Ktlog > 0 Then
                            'カタログ値
                            buffer = "$杭諸元 - カタログ値"
                            ' This heading and the two catalog rows after it appear only when
                            ' Ktlog > 0.
                            pStreamWriter.WriteLine(buffer)
                            ' Linear search for the first catalog entry whose Kuikei exactly
                            ' equals this pile's Kuikei. A matching entry must exist: if none
                            ' matches, the loop leaves K at Kt_Kui.Length, one past the last
                            ' index. Reading Kt_Kui(K) then raises an exception, which the Catch
                            ' rethrows.
                            For K = 0 To Blgdata.Kt_Kui.Length - 1
                                If Blgdata.Kt_Kui(K).Kuikei = Pile(I).KRow(J).Kui.Kuikei Then
                                    Exit For
                                End If
                            Next
                            ' The same kind of search runs over the Ns thicknesses of that entry
                            ' and stops at the first Atsu equal to Atsusa(0). The row at P
                            ' supplies a, Im, z and r, each written with one decimal.
                            For P = 0 To Blgdata.Kt_Kui(K).Ns - 1
                                If Blgdata.Kt_Kui(K).Atsu(P) = Pile(I).KRow(J).Kui.Atsusa(0) Then
                                    Exit For
                                End If
                            Next
                            buffer = ValToStr(Blgdata.Kt_Kui(K).a(P), "#0.0", 11) +
                                     ValToStr(Blgdata.Kt_Kui(K).Im(P), "#0.0", 11) +
                                     ValToStr(Blgdata.Kt_Kui(K).z(P), "#0.0", 11) +
                                     ValToStr(Blgdata.Kt_Kui(K).r(P), "#0.0", 11)
                            pStreamWriter.WriteLine(buffer)
                            ' The second search starts again from 0 and reuses P. When Atsusa(0)
                            ' equals Atsusa(1), both catalog lines come from the same row.
                            For P = 0 To Blgdata.Kt_Kui(K).Ns - 1
                                If Blgdata.Kt_Kui(K).Atsu(P) = Pile(I).KRow(J).Kui.Atsusa(1) Then
                                    Exit For
                                End If
                            Next
                            buffer = ValToStr(Blgdata.Kt_Kui(K).a(P), "#0.0", 11) +
                                     ValToStr(Blgdata.Kt_Kui(K).Im(P), "#0.0", 11) +
                                     ValToStr(Blgdata.Kt_Kui(K).z(P), "#0.0", 11) +
                                     ValToStr(Blgdata.Kt_Kui(K).r(P), "#0.0", 11)
                            pStreamWriter.WriteLine(buffer)
                        End If
                        ' The two moduli, steel pipe first and then fill, keep three decimals
                        ' each. They are written whether or not catalog lines came before them.
                        buffer = ValToStr(Pile(I).KRow(J).Kui.m_dEss, "##0.000", 11) + "     $鋼管杭のヤング係数"
                        pStreamWriter.WriteLine(buffer)
                        buffer = ValToStr(Pile(I).KRow(J).Kui.m_dEjt, "##0.000", 11) + "     $充填材のヤング係数"
                        pStreamWriter.WriteLine(buffer)
                        ' Jtn_N is the number of fill rows that follow; 0 writes none.
                        buffer = ValToStr(Pile(I).KRow(J).Kui.Jtn_N, "0", 11) + "     $充填材の設定"
                        pStreamWriter.WriteLine(buffer)
                        ' K is free again here and serves as the fill-row index, from 0 to Jtn_N −
                        ' 1. Example: Jtn_N = 2 writes the count line and two rows.
                        For K = 0 To Pile(I).KRow(J).Kui.Jtn_N - 1
                            ' Each fill row holds a level with three decimals and an integer
                            ' switch.
                            buffer = ValToStr(Pile(I).KRow(J).Kui.JtnHyoko(K), "##0.000", 11) +
                                     ValToStr(Pile(I).KRow(J).Kui.Jtn_Hnti(K), "0", 11)
                            pStreamWriter.WriteLine(buffer)
                        Next
                        ' sw_JCl is an integer switch. This label, and the labels of the repair
                        ' lines below, are preceded by four spaces rather than five.
                        buffer = ValToStr(Pile(I).KRow(J).Kui.sw_JCl, "0", 11) + "    $杭自重の算定方法"
                        pStreamWriter.WriteLine(buffer)
                        ' Four weights share one line. Three come from Kui, and H_Jiju comes from
                        ' Hky, placed third between J_Jiju and W_Jiju.
                        buffer = ValToStr(Pile(I).KRow(J).Kui.P_Jiju, "##0.000", 11) +
                                 ValToStr(Pile(I).KRow(J).Kui.J_Jiju, "##0.000", 11) +
                                 ValToStr(Pile(I).KRow(J).Hky.H_Jiju, "##0.000", 11) +
                                 ValToStr(Pile(I).KRow(J).Kui.W_Jiju, "##0.000", 11) +
                                 "    $杭自重＆充填材自重＆補強材自重"
                        pStreamWriter.WriteLine(buffer)
                        ' The repair heading is followed by six lines in a fixed order, from
                        ' sw_Hokyo to the m_dEss of Hky.
                        buffer = "$補修"
                        pStreamWriter.WriteLine(buffer)
                        buffer = ValToStr(Pile(I).KRow(J).Hky.sw_Hokyo, "0", 11) + "    $補修の有無"
                        pStreamWriter.WriteLine(buffer)
                        ' Upper repair level first, Hyoko(0), then the lower one, Hyoko(1), three
                        ' decimals each.
                        buffer = ValToStr(Pile(I).KRow(J).Hky.Hyoko(0), "##0.000", 11) + "    $補修位置　上限"
                        pStreamWriter.WriteLine(buffer)
                        buffer = ValToStr(Pile(I).KRow(J).Hky.Hyoko(1), "##0.000", 11) + "    $補修位置　下限"
                        pStreamWriter.WriteLine(buffer)
                        ' Atsu_C is written as a whole number. The plate line after it puts
                        ' Atsu_S, sw_Kei_S and KuiKei_S together on one line.
                        buffer = ValToStr(Pile(I).KRow(J).Hky.Atsu_C, "##0", 11) + "    $版厚　コンクリート"
                        pStreamWriter.WriteLine(buffer)
                        buffer = ValToStr(Pile(I).KRow(J).Hky.Atsu_S, "##0", 11) +
                                 ValToStr(Pile(I).KRow(J).Hky.sw_Kei_S, "0", 11) +
                                 ValToStr(Pile(I).KRow(J).Hky.KuiKei_S, "###0.000", 11) + "    $版厚　鉄板"
                        pStreamWriter.WriteLine(buffer)
                        ' Hky has its own m_dEss, separate from the pile's Kui.m_dEss written
                        ' earlier in this block.
                        buffer = ValToStr(Pile(I).KRow(J).Hky.m_dEss, "##0.000", 11) + "    $補強材のヤング係数"
                        pStreamWriter.WriteLine(buffer)
                        '==============================================================================================
                        buffer = "$打設条件"
                        pStreamWriter.WriteLine(buffer)
                        ' Only Seko.s(0) is written.
                        buffer = ValToStr(Pile(I).KRow(J).Seko.s(0), "#0.000", 11) + "     $中堀工法(平成29年道路橋示方書)"
                        pStreamWriter.WriteLine(buffer)
                        '==============================================================================================
                        buffer = "$土質条件"
                        ' The soil data closes each pile block; the next pile header follows
                        ' directly after the last layer.
                        pStreamWriter.WriteLine(buffer)
                        ' The layer count is written without a label. The loop is 1-based over
                        ' 1..Np, so the Doso arrays need an entry at index Np. Each layer writes
                        ' nine lines, in the order below.
                        buffer = ValToStr(Pile(I).KRow(J).Doso.Np, "#0", 11)
                        pStreamWriter.WriteLine(buffer)
                        ' Layers are read 1-based. With Np = 3 the soil part takes 1 + 3 × 9 = 28
                        ' lines; with Np = 0 only the count line is written.
                        For K = 1 To Pile(I).KRow(J).Doso.Np
                            ' The level, cohesion, cohesion gradient and cohesion reference level
                            ' keep three decimals. SijiSW and khCal are integers, and N0 has one
                            ' decimal.
                            buffer = ValToStr(Pile(I).KRow(J).Doso.Hyoko(K), "#0.000", 11) + "     $土層標高"
                            pStreamWriter.WriteLine(buffer)
                            buffer = ValToStr(Pile(I).KRow(J).Doso.C0(K), "#0.000", 11) + "     $粘着力"
                            pStreamWriter.WriteLine(buffer)
                            buffer = ValToStr(Pile(I).KRow(J).Doso.kz(K), "#0.000", 11) + "     $粘着勾配"
                            pStreamWriter.WriteLine(buffer)
                            buffer = ValToStr(Pile(I).KRow(J).Doso.CKjun(K), "#0.000", 11) + "     $粘着力基準高"
                            pStreamWriter.WriteLine(buffer)
                            buffer = ValToStr(Pile(I).KRow(J).Doso.SijiSW(K), "0", 11) + "     $地盤の判定"
                            pStreamWriter.WriteLine(buffer)
                            buffer = ValToStr(Pile(I).KRow(J).Doso.khCal(K), "0", 11) + "     $Kh値の計算方法"
                            pStreamWriter.WriteLine(buffer)
                            buffer = ValToStr(Pile(I).KRow(J).Doso.N0(K), "#0.0", 11) + "     $N値"
                            pStreamWriter.WriteLine(buffer)
                            ' KH and E0 use width 21 instead of 11, so these two lines do not
                            ' follow the 11-character field width used elsewhere.
                            buffer = ValToStr(Pile(I).KRow(J).Doso.KH(K), "#####0.0", 21) + "     $地盤反力係数"
                            pStreamWriter.WriteLine(buffer)
                            buffer = ValToStr(Pile(I).KRow(J).Doso.E0(K), "#####0.0", 21) + "     $弾性係数"
                            pStreamWriter.WriteLine(buffer)
                        Next
                        '==============================================================================================
                    Next
                Next
                '==============================================================================================
                buffer = ValToStr(Blgdata.KuiSun.KuiUme, "0", 11) + "     $杭長の設定方法"
                ' After both pile passes, the pile-length and pile-head setting methods follow as
                ' integer switches, one per line.
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.KuiSun.KuiTob, "0", 11) + "     $杭頭部の設定方法"
                pStreamWriter.WriteLine(buffer)
                '==================================================================================================
                buffer = ValToStr(Blgdata.Cal.KuiTop, "0", 11) + "     $杭先端条件"
                ' The tip condition, the self-weight switch and the axial spring coefficient
                ' switch each take a line.
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Cal.JijuSW, "0", 11) + "     $杭の自重の考慮"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Cal.KuiBne, "0", 11) + "     $杭軸方向のバネ定数に作用する係数ａの設定"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Cal.Seko_H, "0", 11) + ValToStr(Blgdata.Cal.Naka_H, "0", 11) + ValToStr(Blgdata.Cal.sw_smsl, "0", 11) + "     $打設工法"
                ' Three integer switches, Seko_H, Naka_H and sw_smsl, share one line under a
                ' single label.
                pStreamWriter.WriteLine(buffer)
                ''=================================================================================================================
                buffer = ValToStr(Blgdata.Kihon.Bunbo, "#0.00", 11) + ValToStr(Blgdata.Kihon.alf(0), "#0.0", 11) + ValToStr(Blgdata.Kihon.alf(1), "#0.0", 11) + "     $粘性土C→N値計算時に使用する式の分母の値"
                ' Bunbo keeps two decimals, while alf(0) and alf(1) keep one each.
                pStreamWriter.WriteLine(buffer)
                '検討位置----------------------------------------
                buffer = "$検討箇所"
                ' This heading is written before the If, so the section starts with it whichever
                ' branch runs.
                pStreamWriter.WriteLine(buffer)
                ' Both branches write exactly three lines per direction, so every later line keeps
                ' its position. When either column count is 0 there is no pile grid to pick a
                ' position from. In that case a label-only line and a "$dmy" line fill the
                ' position and name slots, and the seismic coefficient is still written.
                If Blgdata.Kihon.KuiCount(0) > 0 And Blgdata.Kihon.KuiCount(1) > 0 Then
                    '法線平行方向=========================================================================
                    buffer = ValToStr(Blgdata.Kihon.HoH, "#0", 11) +
                    ValToStr(HoTP(Blgdata.Kihon.HoH + 1).Num - 1, "#0", 11) +
                    ValToStr(HoTP(Blgdata.Kihon.HoH + 1).Jufuku, "#0", 11) +
                    ValToStr(Blgdata.Num(1), "#0", 11) + "     $法線平行方向の検討位置"
                    ' HoTP is indexed one above HoH, and its Num is written minus one. Example:
                    ' HoH = 2 with HoTP(3).Num = 5 writes 2, then 4, then HoTP(3).Jufuku and
                    ' Num(1). This parallel-direction line reads HoTP and Num(1).
                    pStreamWriter.WriteLine(buffer)
                    buffer = Blgdata.Kihon.HoH_Moji
                    ' The position name is written raw. Like the title, it has to fit on one line
                    ' to keep the later positions in place.
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Kihon.Jishin(0), "0.000", 11) + "     $法線平行方向の設計震度"
                    pStreamWriter.WriteLine(buffer)
                    '法線直角方向=========================================================================
                    buffer = ValToStr(Blgdata.Kihon.HoT, "#0", 11) +
                    ValToStr(HoHP(Blgdata.Kihon.HoT + 1).Num - 1, "#0", 11) +
                    ValToStr(HoHP(Blgdata.Kihon.HoT + 1).Jufuku, "#0", 11) +
                    ValToStr(Blgdata.Num(0), "#0", 11) + "     $法線直角方向の検討位置"
                    ' Mirrors the parallel line using HoT, HoHP(HoT + 1) and Num(0). Example: HoT
                    ' = 0 reads HoHP(1) and writes its Num minus one.
                    pStreamWriter.WriteLine(buffer)
                    buffer = Blgdata.Kihon.HoT_Moji
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Kihon.Jishin(1), "0.000", 11) + "     $法線直角方向の設計震度"
                    pStreamWriter.WriteLine(buffer)
                Else
                    '法線平行方向=========================================================================
                    buffer = "     " + "$法線平行方向の検討位置"
                    ' These filler lines start with five spaces and carry no value. They take the
                    ' places of the position line and the name line.
                    pStreamWriter.WriteLine(buffer)
                    buffer = "     " + "$dmy"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Kihon.Jishin(0), "0.000", 11) + "     $法線平行方向の設計震度"
                    pStreamWriter.WriteLine(buffer)
                    '法線直角方向=========================================================================
                    buffer = "     " + "$法線直角方向の検討位置"
                    pStreamWriter.WriteLine(buffer)
                    buffer = "     " + "$dmy"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Kihon.Jishin(1), "0.000", 11) + "     $法線直角方向の設計震度"
                    pStreamWriter.WriteLine(buffer)
                End If
                '================================================================================================
                '上部工-----------------------------------------------------------------------
                buffer = "$上部工"
                ' The superstructure heading is followed directly by the cross-beam heading, with
                ' no value between them.
                pStreamWriter.WriteLine(buffer)
                buffer = "$受梁"
                pStreamWriter.WriteLine(buffer)
                ' sw_Uke is followed by seven values, a(0)..a(6), one per line with no labels.
                buffer = ValToStr(Blgdata.Jobuko.PC.sw_Uke, "0", 11)
                ' sw_Uke takes a line of its own, with no label, ahead of the seven a() values.
                pStreamWriter.WriteLine(buffer)
                For I = 0 To 6
                    buffer = ValToStr(Blgdata.Jobuko.PC.Ukehari.a(I), "#0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next
                ' Hr.np rows of L and H follow this count.
                buffer = ValToStr(Blgdata.Jobuko.PC.Hr.np, "#0", 11)
                ' Hr.np comes before its rows; np = 0 writes only the count.
                pStreamWriter.WriteLine(buffer)
                For I = 0 To Blgdata.Jobuko.PC.Hr.np - 1
                    ' Each row holds L and then H, with three decimals each.
                    buffer = ValToStr(Blgdata.Jobuko.PC.Hr.L(I), "##0.000", 11) + ValToStr(Blgdata.Jobuko.PC.Hr.H(I), "##0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next I
                ' Ukehari.Np comes first on this line. It fixes how many Dn lines follow and how
                ' many SKj lines appear in the 受梁作用荷重 block. Dn is 1-based, 1..Np.
                buffer = ValToStr(Blgdata.Jobuko.PC.Ukehari.Np, "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.UkeDan, "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Ukehari.tsw(0), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Ukehari.tsw(1), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Ukehari.d(0), "#0.000", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Ukehari.d(1), "#0.000", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Ukehari.e(0), "#0.000", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Ukehari.e(1), "#0.000", 11)
                ' Eight fields: Np, UkeDan, tsw(0) and tsw(1) as integers, then d(0), d(1), e(0)
                ' and e(1) with three decimals.
                pStreamWriter.WriteLine(buffer)
                ' Dn is read from 1 to Np, and each row holds a, b and c with three decimals. With
                ' Np = 0 no Dn rows follow, and the 受梁作用荷重 block further down is empty as well.
                For I = 1 To Blgdata.Jobuko.PC.Ukehari.Np
                    buffer = ValToStr(Blgdata.Jobuko.PC.Ukehari.Dn(I).a, "#0.000", 11) +
                           ValToStr(Blgdata.Jobuko.PC.Ukehari.Dn(I).b, "#0.000", 11) +
                           ValToStr(Blgdata.Jobuko.PC.Ukehari.Dn(I).c, "#0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next
                ' U_Gnma is the last cross-beam value before the hollow girder section begins.
                buffer = ValToStr(Blgdata.Jobuko.PC.U_Gnma, "#0.000", 11) + "     $受梁の単位体積重量"
                pStreamWriter.WriteLine(buffer)
                ' Runs before any Horo(HoroNum) value is written, using the current Esps, HDanse,
                ' SykKeta and prestress-area settings. Whatever it sets on Horo(HoroNum) is
                ' therefore what the section lines below contain.
                Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).Cal_HoroShgn(Blgdata.Kihon.Esps, Blgdata.Kihon.HDanse, Blgdata.Cal.SykKeta, Blgdata.Jobuko.PC.PStress.sw_K_Apk, Blgdata.Jobuko.PC.PStress.K_Apk(0))
                ' The hollow girder heading is written after Cal_HoroShgn has run, so every value
                ' in this block is already recomputed.
                buffer = "$ホロー桁"
                pStreamWriter.WriteLine(buffer)
                ' HoroNum picks the Horo entry that supplies every section value in this block.
                ' sw_Hro and sw_Hrs follow as integer switches.
                buffer = ValToStr(Blgdata.HoroNum, "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.sw_Hro, "0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.sw_Hrs, "0", 11) + "     $ホロー桁の使用断面形状"
                pStreamWriter.WriteLine(buffer)
                ' PC is written in a fixed, non-sequential index order: 0, 4, 5, 7, 12, 14, 15,
                ' 17, 11, 16, 18, 20, 10. Indices not listed are not saved. The Horo_T line uses
                ' the same order, so the two must change together.
                buffer = ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(0), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(4), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(5), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(7), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(12), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(14), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(15), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(17), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(11), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(16), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(18), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(20), "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(10), "#0", 11)
                ' Thirteen integer fields in the fixed order; the Horo_T line reuses the same
                ' order.
                pStreamWriter.WriteLine(buffer)
                ' Two lines, for I = 0 and 1, each with eight section values. The first four use
                ' two decimals and the last four one.
                For I = 0 To 1
                    ' I = 0 and I = 1 each give one line. Aa, yu, yl and ep keep two decimals; Ii,
                    ' wu, wl and wp keep one.
                    buffer = ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).Aa(I), "##0.00", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).yu(I), "##0.00", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).yl(I), "##0.00", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).ep(I), "##0.00", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).Ii(I), "##0.0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).wu(I), "##0.0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).wl(I), "##0.0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).wp(I), "##0.0", 11)
                    pStreamWriter.WriteLine(buffer)
                Next I
                ' The Horo_T block is written only when sw_Hrs is nonzero. It holds a name line, a
                ' PC line and two section lines. Whether it is present depends on the sw_Hrs value
                ' already written in the line above.
                If Blgdata.Jobuko.PC.sw_Hrs <> 0 Then
                    '複合桁部
                    If Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(18) <> Blgdata.Jobuko.PC.Horo_T.PC(18) _
                    Or Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(20) <> Blgdata.Jobuko.PC.Horo_T.PC(20) Then
                        I = 1
                    End If
                    ' Horo_T is recomputed from the same five inputs used for Horo(HoroNum), so
                    ' both sections reflect the current moduli and prestress settings.
                    Blgdata.Jobuko.PC.Horo_T.Cal_HoroShgn(Blgdata.Kihon.Esps, Blgdata.Kihon.HDanse, Blgdata.Cal.SykKeta, Blgdata.Jobuko.PC.PStress.sw_K_Apk, Blgdata.Jobuko.PC.PStress.K_Apk(0))
                    ' PC(14) is set to PC(7) minus the sum of PC(11), PC(12), PC(15) and PC(16).
                    ' This happens after the Cal_HoroShgn call and before the write. Example: 700
                    ' − (100 + 150 + 150 + 100) = 200. The new value stays in Horo_T after the
                    ' save.
                    Blgdata.Jobuko.PC.Horo_T.PC(14) = Blgdata.Jobuko.PC.Horo_T.PC(7) - _
                                                  (Blgdata.Jobuko.PC.Horo_T.PC(11) + Blgdata.Jobuko.PC.Horo_T.PC(12) + _
                                                   Blgdata.Jobuko.PC.Horo_T.PC(15) + Blgdata.Jobuko.PC.Horo_T.PC(16))
                    ' The Horo_T name is written raw as the first line of the composite block.
                    buffer = Blgdata.Jobuko.PC.Horo_T.Name
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(0), "#0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(4), "#0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(5), "#0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(7), "#0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(12), "#0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(14), "#0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(15), "#0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(17), "#0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(11), "#0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(16), "#0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(18), "#0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(20), "#0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo_T.PC(10), "#0", 11)
                    ' Same thirteen indices in the same order as the Horo(HoroNum) line, with
                    ' PC(14) now holding the value set just above.
                    pStreamWriter.WriteLine(buffer)
                    For I = 0 To 1
                        buffer = ValToStr(Blgdata.Jobuko.PC.Horo_T.Aa(I), "##0.00", 11) +
                                 ValToStr(Blgdata.Jobuko.PC.Horo_T.yu(I), "##0.00", 11) +
                                 ValToStr(Blgdata.Jobuko.PC.Horo_T.yl(I), "##0.00", 11) +
                                 ValToStr(Blgdata.Jobuko.PC.Horo_T.ep(I), "##0.00", 11) +
                                 ValToStr(Blgdata.Jobuko.PC.Horo_T.Ii(I), "##0.0", 11) +
                                 ValToStr(Blgdata.Jobuko.PC.Horo_T.wu(I), "##0.0", 11) +
                                 ValToStr(Blgdata.Jobuko.PC.Horo_T.wl(I), "##0.0", 11) +
                                 ValToStr(Blgdata.Jobuko.PC.Horo_T.wp(I), "##0.0", 11)
                        pStreamWriter.WriteLine(buffer)
                    Next
                End If
                ' H_Gnma and WM_Hba share a line, three decimals each. This line is written
                ' whether or not the Horo_T block was.
                buffer = ValToStr(Blgdata.Jobuko.PC.H_Gnma, "#0.000", 11) +
                         ValToStr(Blgdata.Jobuko.PC.WM_Hba, "#0.000", 11) + "     $ホロー桁の単位体積重量・ホロー桁の割増厚・ホロー桁長の考え方"
                pStreamWriter.WriteLine(buffer)
                ' HDanse and YDanse share a line. HDanse has already been passed to both
                ' Cal_HoroShgn calls above.
                buffer = ValToStr(Blgdata.Kihon.HDanse, "#0.000", 11) +
                         ValToStr(Blgdata.Kihon.YDanse, "#0.000", 11) + "     $ホロー桁・横桁の弾性係数"
                pStreamWriter.WriteLine(buffer)
                ' HoroCnt and HNum each take a line with no other value on it.
                buffer = ValToStr(Blgdata.Jobuko.PC.HoroCnt, "#0", 11) + "     $ホロー桁　一桁当たりの桁数"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.HNum, "#0", 11) + "     $ホロー桁　桁数"
                pStreamWriter.WriteLine(buffer)
                ' HNum girder blocks, 1-based. Each is a header line plus nine value lines; P and
                ' Q are written without labels.
                For I = 1 To Blgdata.HNum
                    buffer = "$桁" + ValToStr(I, "#0", 3)
                    pStreamWriter.WriteLine(buffer)
                    ' GL keeps three decimals, while Ny, p1 and p2 are written as integers.
                    buffer = ValToStr(Blgdata.Horo(I).GL, "#0.000", 11) +
                             ValToStr(Blgdata.Horo(I).Ny, "#0", 11) +
                             ValToStr(Blgdata.Horo(I).p1, "#0", 11) +
                             ValToStr(Blgdata.Horo(I).p2, "#0", 11) + "     $桟橋支間長＆横桁数＆ホロー桁結合条件1＆結合条件2"
                    pStreamWriter.WriteLine(buffer)
                    ' SL, KS, L(0) and L(1) each take a labelled line, three decimals each.
                    buffer = ValToStr(Blgdata.Horo(I).SL, "#0.000", 11) + "     $桁長"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Horo(I).KS, "#0.000", 11) + "     $計算支間長"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Horo(I).L(0), "#0.000", 11) + "     $横行間隔長L1"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Horo(I).L(1), "#0.000", 11) + "     $横行間隔長L2"
                    pStreamWriter.WriteLine(buffer)
                    ' P(0), P(1), Q(0) and Q(1) follow as four single-value lines in that order.
                    buffer = ValToStr(Blgdata.Horo(I).P(0), "#0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Horo(I).P(1), "#0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Horo(I).Q(0), "#0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Horo(I).Q(1), "#0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next
                '桁間コンクリート
                buffer = ValToStr(Blgdata.Jobuko.PC.K_Gnma, "#0.000", 11) + "     $桁間コンクリートの単位体積重量"
                ' K_Gnma and KDanse close the hollow girder data, just before the 地覆 section.
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Kihon.KDanse, "#0.000", 11) + "     $桁間コンクリートの弾性係数"
                pStreamWriter.WriteLine(buffer)
                '地覆
                buffer = "$地覆"
                pStreamWriter.WriteLine(buffer)
                '地覆対象位置書き込み(№81)　2018-06-19
                buffer = ValToStr(Blgdata.Jobuko.PC.Pos, "0", 11)
                ' Pos is an integer with no label, placed between the heading and the two side
                ' blocks.
                pStreamWriter.WriteLine(buffer)
                ' I = 0 is the sea side and I = 1 the land side. Each writes a label, a line with
                ' the two widths, and a pattern line.
                For I = 0 To 1
                    If I = 0 Then
                        buffer = "$海側地覆"
                    Else
                        buffer = "$岸側地覆"
                    End If
                    pStreamWriter.WriteLine(buffer)
                    ' Haba_d first, then Haba_u, three decimals each.
                    buffer = ValToStr(Blgdata.Jobuko.PC.Tifuku(I).Haba_d, "#0.000", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Tifuku(I).Haba_u, "#0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                    ' Pattern is an integer. Each side block is three lines, so the two sides give
                    ' six.
                    buffer = ValToStr(Blgdata.Jobuko.PC.Tifuku(I).Pattern, "#0", 11)
                    pStreamWriter.WriteLine(buffer)
                Next
                ' Pavement thickness first, then the curb and pavement unit weights, three
                ' decimals each.
                buffer = ValToStr(Blgdata.Jobuko.PC.HosoAtsu, "#0.000", 11) + "     $舗装厚"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Jobuko.PC.T_Gnma, "#0.000", 11) + "     $地覆コンクリートの単位体積重量"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Jobuko.PC.Hoso_Gnma, "#0.000", 11) + "     $舗装の単位体積重量"
                pStreamWriter.WriteLine(buffer)
                '車止め-------------------------------------------------------------------------
                buffer = "$車止め"
                pStreamWriter.WriteLine(buffer)
                ' Unit weight, width and height of the car stop, three decimals each, one per
                ' line.
                buffer = ValToStr(Blgdata.Jobuko.PC.CS_Gnma, "#0.000", 11) + "     $車止めの単位体積重量"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Jobuko.PC.CS_b, "#0.000", 11) + "     $車止めの幅"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Jobuko.PC.CS_h, "#0.000", 11) + "     $車止めの高さ"
                pStreamWriter.WriteLine(buffer)
                ' Four car-stop rows, each a switch and a position.
                For I = 0 To 3
                    buffer = ValToStr(Blgdata.Jobuko.PC.CS_sw(I), "0", 11) +
                             ValToStr(Blgdata.Jobuko.PC.CS_Ps(I), "#0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next
                'せん断補強筋
                buffer = ValToStr(Blgdata.Jobuko.PC.HTK.TKei, "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.HTK.Angl, "#0.0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.HTK.Cple, "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.HTK.Pich, "#0.000", 11) + "     $せん断補強筋"
                ' This global HTK line is written once here. TKei and Cple are integers, Angl has
                ' one decimal and Pich three. The main-girder span sections further down write
                ' these same four values again.
                pStreamWriter.WriteLine(buffer)
                '受梁部・主桁部-------------------------------------------------------------------------
                buffer = "$受梁部・主桁部"
                pStreamWriter.WriteLine(buffer)
                ' RC(0) is the cross-beam part and RC(1) the main-girder part. Of the np(2)
                ' sections, the first np(0) are support sections and the rest are span sections.
                For I = 0 To 1
                    ' sw_TKK is an integer switch written alone, before the section counts.
                    buffer = ValToStr(Blgdata.Jobuko.PC.RC(I).sw_TKK, "0", 11)
                    pStreamWriter.WriteLine(buffer)
                    buffer = ""
                    ' np(0), np(1) and np(2) share one line. Below, only np(0) and np(2) drive the
                    ' loop: np(2) sets how many sections follow, and np(0) sets where the supports
                    ' end.
                    For J = 0 To 2
                        buffer = buffer + ValToStr(Blgdata.Jobuko.PC.RC(I).np(J), "#0", 11)
                    Next
                    buffer = buffer + "     $支点部数・支間部数・支点部数＋支間部数"
                    pStreamWriter.WriteLine(buffer)
                    ' K sets how many rebar groups (K + 1) and shear rows (K) each section writes.
                    ' The cross beam gets three groups and two rows; the main girder gets two
                    ' groups and one row.
                    If I = 0 Then
                        K = 2
                    Else
                        K = 1
                    End If
                    ' Example: np(0) = 4 and np(2) = 6 give supports for J = 0 to 3 and the spans
                    ' 支間部1 and 支間部2 for J = 4 and 5. np(2) = 0 writes no sections.
                    For J = 0 To Blgdata.Jobuko.PC.RC(I).np(2) - 1
                        If J < Blgdata.Jobuko.PC.RC(I).np(0) Then
                            Select Case I
                                Case 0
                                    ' Supports are labelled in left/right pairs using Int(J / 2) +
                                    ' 1 and J Mod 2. J = 0 and 1 give support 1 left and right; J
                                    ' = 2 and 3 give support 2.
                                    buffer = "$支点部" + CStr(Int(J / 2) + 1)
                                    If J Mod 2 = 0 Then
                                        buffer = buffer + " - 左側"
                                    Else
                                        buffer = buffer + " - 右側"
                                    End If
                                Case 1
                                    ' For the main girder the label uses J + 3. J = 0, 1 and 2
                                    ' give 支点部1 with 右側1, 右側2 and 右側3.
                                    buffer = "$支点部" + CStr(Int((J + 1 + 2) / 6) + 1)
                                    Select Case J + 1 + 2
                                        Case 0
                                            buffer = buffer + " - 左側3"
                                        Case 1
                                            buffer = buffer + " - 左側2"
                                        Case 2
                                            buffer = buffer + " - 左側1"
                                        Case 3
                                            buffer = buffer + " - 右側1"
                                        Case 4
                                            buffer = buffer + " - 右側2"
                                        Case 5
                                            buffer = buffer + " - 右側3"
                                    End Select
                            End Select
                        Else
                            ' Span sections are numbered from 1, counting after the supports. With
                            ' np(0) = 4, J = 4 gives 支間部1.
                            buffer = "$支間部" + CStr(J - Blgdata.Jobuko.PC.RC(I).np(0) + 1)
                        End If
                        ' The section label line comes before all of that section's rebar groups.
                        pStreamWriter.WriteLine(buffer)
                        ' J1 runs from 0 to K inclusive. Each group writes its TKDan count, that
                        ' many bar rows, and then one line of three values.
                        For J1 = 0 To K
                            ' Example for the cross beam (K = 2) with TKDan = 2, 1, 0: the three
                            ' groups write 4, 3 and 2 lines, nine in all, before the HKsm line.
                            buffer = ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).TKDan(J1), "#0", 11)
                            pStreamWriter.WriteLine(buffer)
                            For J2 = 0 To Blgdata.Jobuko.PC.RC(I).Hr(J).TKDan(J1) - 1
                                ' TKDN and TKKN are written as integers, with J2 running from 0 to
                                ' TKDan(J1) − 1.
                                buffer = ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).TKDN(J1, J2), "#0", 11) +
                                         ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).TKKN(J1, J2), "#0", 11)
                                pStreamWriter.WriteLine(buffer)
                            Next
                            ' jkBh, ykBh and jkTK are written as whole numbers and close each
                            ' group.
                            buffer = ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).jkBh(J1), "###0", 11) +
                                     ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).ykBh(J1), "###0", 11) +
                                     ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).jkTK(J1), "###0", 11)
                            pStreamWriter.WriteLine(buffer)
                        Next
                        ' HKsm(0), HKsm(1), HKss(0) and HKss(1), three decimals each, on one line
                        ' per section after all its groups.
                        buffer = ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).HKsm(0), "###0.000", 11) +
                                 ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).HKsm(1), "###0.000", 11) +
                                 ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).HKss(0), "###0.000", 11) +
                                 ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).HKss(1), "###0.000", 11)
                        pStreamWriter.WriteLine(buffer)
                        ' PCkz(0) and PCkz(1) as whole numbers. This is the last line before the
                        ' shear rows.
                        buffer = ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).PCkz(0), "###0", 11) +
                                 ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).PCkz(1), "###0", 11)
                        pStreamWriter.WriteLine(buffer)
                        ' Main-girder span sections do not write their own shear data. They repeat
                        ' the global HTK values written above the 受梁部・主桁部 header, so per-section
                        ' HTK values for a span never reach the file.
                        If I = 0 Then
                            '受梁部
                            For J1 = 0 To K - 1
                                ' The cross beam writes K = 2 shear rows for every section,
                                ' support or span alike, each taken from that section's own
                                ' HTK(J1).
                                buffer = ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).HTK(J1).TKei, "#0", 11) +
                                         ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).HTK(J1).Angl, "#0.0", 11) +
                                         ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).HTK(J1).Cple, "#0", 11) +
                                         ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).HTK(J1).Pich, "#0.000", 11) + "     $せん断補強筋"
                                pStreamWriter.WriteLine(buffer)
                            Next
                        ElseIf J < Blgdata.Jobuko.PC.RC(I).np(0) Then
                            '主桁部支点部
                            For J1 = 0 To K - 1
                                ' Main-girder support sections write K = 1 shear row, taken from
                                ' their own HTK(0).
                                buffer = ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).HTK(J1).TKei, "#0", 11) +
                                         ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).HTK(J1).Angl, "#0.0", 11) +
                                         ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).HTK(J1).Cple, "#0", 11) +
                                         ValToStr(Blgdata.Jobuko.PC.RC(I).Hr(J).HTK(J1).Pich, "#0.000", 11) + "     $せん断補強筋"
                                pStreamWriter.WriteLine(buffer)
                            Next
                        Else
                            '主桁部支間部
                            buffer = ValToStr(Blgdata.Jobuko.PC.HTK.TKei, "#0", 11) +
                                     ValToStr(Blgdata.Jobuko.PC.HTK.Angl, "#0.0", 11) +
                                     ValToStr(Blgdata.Jobuko.PC.HTK.Cple, "#0", 11) +
                                     ValToStr(Blgdata.Jobuko.PC.HTK.Pich, "#0.000", 11) + "     $せん断補強筋"
                            ' A main-girder span writes one row, the same count as a support
                            ' section, so every main-girder section has the same number of lines.
                            pStreamWriter.WriteLine(buffer)
                        End If
                    Next
                Next
                '横桁-------------------------------------------------------------------------
                buffer = "$横桁"
                ' The cross-girder heading starts a block of 2 × 7 = 14 lines: for each part, a
                ' part heading and six dimensions.
                pStreamWriter.WriteLine(buffer)
                For I = 0 To 1
                    If I = 0 Then
                        buffer = "$主桁部"
                    Else
                        buffer = "$桁間部"
                    End If
                    pStreamWriter.WriteLine(buffer)
                    ' B0, B1 and H0 to H3 are indexed by I, so I = 0 gives the main-girder values
                    ' and I = 1 the between-girder values.
                    buffer = ValToStr(Blgdata.Jobuko.PC.YkoKeta.B0(I), "##0.000", 11) + "     $B"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.YkoKeta.B1(I), "##0.000", 11) + "     $B1"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.YkoKeta.H0(I), "##0.000", 11) + "     $H"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.YkoKeta.H1(I), "##0.000", 11) + "     $H1"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.YkoKeta.H2(I), "##0.000", 11) + "     $H2"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.YkoKeta.H3(I), "##0.000", 11) + "     $H3"
                    pStreamWriter.WriteLine(buffer)
                Next
                'プレストレス-------------------------------------------------------------------------
                buffer = "$プレストレス"
                pStreamWriter.WriteLine(buffer)
                ' I = 0 is the main girder and I = 1 the cross girder. Each writes eleven lines in
                ' the order below.
                For I = 0 To 1
                    If I = 0 Then
                        buffer = "$主桁部"
                    Else
                        buffer = "$横桁部"
                    End If
                    pStreamWriter.WriteLine(buffer)
                    ' T_Kei and K_Kei are integers, and K_Apk(I) has three decimals. K_Apk(0),
                    ' written in the main-girder block, is the same value passed to Cal_HoroShgn
                    ' and used as the strand area override later in this save.
                    buffer = ValToStr(Blgdata.Jobuko.PC.PStress.T_Kei(I), "##0", 11) + ValToStr(Blgdata.Jobuko.PC.PStress.K_Kei(I), "##0", 11) + ValToStr(Blgdata.Jobuko.PC.PStress.K_Apk(I), "##0.000", 11) + "     $鋼材種類及び鋼材径"
                    pStreamWriter.WriteLine(buffer)
                    ' HHons(I) is a whole number. Yield strength, tensile strength and initial
                    ' stress follow, one decimal each.
                    buffer = ValToStr(Blgdata.Jobuko.PC.PStress.HHons(I), "##0", 11) + "     $鋼材本数"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.PStress.KOryk(I), "##0.0", 11) + "     $降伏応力度"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.PStress.InKyd(I), "##0.0", 11) + "     $引張強度"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.PStress.SKOyk(I), "##0.0", 11) + "     $初期緊張応力度"
                    pStreamWriter.WriteLine(buffer)
                    ' The S_Oyk and S_Kyd lines carry no label.
                    buffer = ValToStr(Blgdata.Jobuko.PC.PStress.S_Oyk(I), "##0.00", 11)
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.PStress.S_Kyd(I), "##0.00", 11)
                    pStreamWriter.WriteLine(buffer)
                    ' R_Rls and R_KEc keep three decimals, R_Crp one and R_Eps five, all indexed
                    ' by I.
                    buffer = ValToStr(Blgdata.Jobuko.PC.PStress.R_Rls(I), "##0.000", 11) + "     $連結時のレラクセーション率"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.PStress.R_KEc(I), "##0.000", 11) + "     $連結時のコンクリートのヤング係数"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.PStress.R_Crp(I), "##0.0", 11) + "     $連結時のクリープ係数"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.Jobuko.PC.PStress.R_Eps(I), "##0.00000", 11) + "     $連結時の乾燥収縮度"
                    pStreamWriter.WriteLine(buffer)
                Next
                ' HHons(2) is written here because the loop above covers only indices 0 and 1.
                buffer = ValToStr(Blgdata.Jobuko.PC.PStress.ykTks(0), "##0", 11) + ValToStr(Blgdata.Jobuko.PC.PStress.ykTks(1), "##0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.PStress.HHons(2), "##0", 11) + ValToStr(Blgdata.Jobuko.PC.PStress.YkkTnb, "##0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.YkoKeta.sw_Ktkn, "0", 11) + ValToStr(Blgdata.Jobuko.PC.PStress.sw_K_Apk, "0", 11) + "     $偏心量＆鉄筋本数（横桁－端部）＆支点部の検討"
                ' Six integer fields: ykTks(0), ykTks(1), HHons(2), YkkTnb, sw_Ktkn and sw_K_Apk.
                ' sw_K_Apk decides, later in this save, whether strand areas come from the lookup
                ' or from K_Apk(0).
                pStreamWriter.WriteLine(buffer)
                ' D_Nsu is written as a whole number.
                buffer = ValToStr(Blgdata.Jobuko.PC.PStress.D_Nsu, "##0", 11) + "     $打設経過年数"
                pStreamWriter.WriteLine(buffer)
                ' P_Rls and K_Rls use "0.000", P_KEc uses "##0.000" and PC_IK "#0.000". K_Rls,
                ' PC_Mk and PC_IK have no label.
                buffer = ValToStr(Blgdata.Jobuko.PC.PStress.P_Rls, "0.000", 11) + "     $プレストレス導入後のレラクセーション率"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Jobuko.PC.PStress.P_KEc, "##0.000", 11) + "     $プレストレス導入後のコンクリートのヤング係数"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Jobuko.PC.PStress.K_Rls, "0.000", 11)
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Jobuko.PC.PStress.PC_Mk, "0.000", 11)
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Jobuko.PC.PStress.PC_IK, "#0.000", 11)
                pStreamWriter.WriteLine(buffer)
                ' T_SET and swMss are integers and T_Mss has three decimals, all on one unlabelled
                ' line.
                buffer = ValToStr(Blgdata.Jobuko.PC.PStress.T_SET, "0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.PStress.swMss, "0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.PStress.T_Mss, "0.000", 11)
                pStreamWriter.WriteLine(buffer)
                ' The final creep coefficient keeps one decimal and the final shrinkage five.
                buffer = ValToStr(Blgdata.Jobuko.PC.PStress.Z_Crp, "#0.0", 11) + "     $クリープ係数の最終値"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Jobuko.PC.PStress.Z_Eps, "#0.00000", 11) + "     $乾燥収縮度の最終値"
                pStreamWriter.WriteLine(buffer)
                ' Alph_p and Beta_p, two decimals each; this label is preceded by seven spaces.
                buffer = ValToStr(Blgdata.Jobuko.PC.Alph_p, "#0.00", 11) + ValToStr(Blgdata.Jobuko.PC.Beta_p, "#0.00", 11) + "       $PC鋼材の応力－ひずみ曲線で使用する係数"
                pStreamWriter.WriteLine(buffer)
                ' Two lines of two switches each, sw_EK_Ptn on the first and sw_TK_Ptn on the
                ' second.
                buffer = ValToStr(Blgdata.Ekn.sw_EK_Ptn(0), "0", 11) + ValToStr(Blgdata.Ekn.sw_EK_Ptn(1), "0", 11) + "     $影響線－影響線の使用方法"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Ekn.sw_TK_Ptn(0), "0", 11) + ValToStr(Blgdata.Ekn.sw_TK_Ptn(1), "0", 11) + "     $影響線－移動荷重の載荷方法"
                pStreamWriter.WriteLine(buffer)
                ' Nine Cal switches on one line in the order shown, from sw_GShgn to sw_CalSdn.
                buffer = ValToStr(Blgdata.Cal.sw_GShgn, "0", 11) + ValToStr(Blgdata.Cal.sw_GRptn, "0", 11) +
                         ValToStr(Blgdata.Cal.sw_Etptn, "0", 11) + ValToStr(Blgdata.Cal.sw_SelSyk, "0", 11) +
                         ValToStr(Blgdata.Cal.sw_EktPos, "0", 11) + ValToStr(Blgdata.Cal.sw_HriSdn, "0", 11) +
                         ValToStr(Blgdata.Cal.sw_Ykt_dx, "0", 11) + ValToStr(Blgdata.Cal.sw_SelEKT, "0", 11) +
                         ValToStr(Blgdata.Cal.sw_CalSdn, "0", 11) + "     $剛性係数に関する設定"
                pStreamWriter.WriteLine(buffer)
                '--   その他外力
                buffer = "$その他外力"
                pStreamWriter.WriteLine(buffer)
                ' Wm has one decimal. Hm follows unlabelled with three decimals, then Kenin and
                ' Setgn.
                buffer = ValToStr(Blgdata.GPw.Wm, "#0.0", 11) + "     $単位体積重量"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.GPw.Hm, "#0.000", 11)
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.GPw.Kenin, "#0.000", 11) + "     $牽引力"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.GPw.Setgn, "#0.000", 11) + "     $接岸力"
                pStreamWriter.WriteLine(buffer)
                ' FKaju starts the line, followed by F_Kju in row order from (0,0) to (0,3) and
                ' then (1,0) to (1,3). That makes nine fields before the label.
                buffer = ValToStr(Blgdata.GPw.FKaju, "#0.000", 11)
                For J = 0 To 1
                    For I = 0 To 3
                        buffer = buffer + ValToStr(Blgdata.GPw.F_Kju(J, I), "#0.000", 11)
                    Next
                Next
                buffer = buffer + "     $風荷重"
                pStreamWriter.WriteLine(buffer)
                ' The eight KT_Name strings follow raw, one per line, in the same row order as
                ' F_Kju.
                For J = 0 To 1
                    For I = 0 To 3
                        pStreamWriter.WriteLine(Blgdata.GPw.KT_Name(J, I))
                    Next
                Next
                '影響線
                buffer = "$影響線"
                pStreamWriter.WriteLine(buffer)
                ' Jo_Kju(0) and Jo_Kju(1) with three decimals. The two switches on the next line
                ' carry no label.
                buffer = ValToStr(Blgdata.GPw.Jo_Kju(0), "#0.000", 11) + ValToStr(Blgdata.GPw.Jo_Kju(1), "#0.000", 11) + "     $上載荷重"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.GPw.sw_yat, "0", 11) + ValToStr(Blgdata.GPw.sw_ycl, "0", 11)
                pStreamWriter.WriteLine(buffer)
                '揚圧力（任意指定）
                buffer = "$揚圧力（任意指定）"
                pStreamWriter.WriteLine(buffer)
                ' The yHH count is followed by that many rows, and yHT works the same way below. A
                ' count of 0 writes only the count line.
                buffer = ValToStr(Blgdata.GPw.yHH, "#0", 11)
                ' Example: yHH = 2 writes the count, then PYhh(0) and PYhh(1), three lines in all.
                pStreamWriter.WriteLine(buffer)
                For I = 0 To Blgdata.GPw.yHH - 1
                    buffer = ValToStr(Blgdata.GPw.PYhh(I), "#0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next I
                buffer = ValToStr(Blgdata.GPw.yHT, "#0", 11)
                pStreamWriter.WriteLine(buffer)
                For I = 0 To Blgdata.GPw.yHT - 1
                    buffer = ValToStr(Blgdata.GPw.PYht(I), "#0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next I
                '移動荷重
                buffer = "$移動荷重"
                pStreamWriter.WriteLine(buffer)
                ' TKNum = 0 writes only this count line and no moving-load blocks.
                buffer = ValToStr(Blgdata.TKNum, "#0", 11) + "     $移動荷重数"
                pStreamWriter.WriteLine(buffer)
                ' TK is 1-based, 1..TKNum, and each moving load starts with its name line.
                For I = 1 To Blgdata.TKNum
                    ' Each name is written raw as the first line of its block.
                    pStreamWriter.WriteLine(Blgdata.TK(I).Name)
                    '---------------------------------------------------------------
                    '-- 2016/04/14 道示Ｖ対応
                    buffer = ValToStr(Blgdata.TK(I).sw_h(0), "0", 11) + ValToStr(Blgdata.TK(I).sw_h(1), "0", 11) + "     $梁の検討"
                    ' sw_h(0) and sw_h(1) are written as integer switches.
                    pStreamWriter.WriteLine(buffer)
                    '---------------------------------------------------------------
                    buffer = ValToStr(Blgdata.TK(I).Sers, "0", 11) +
                     ValToStr(Blgdata.TK(I).STTK, "##0.000", 11) +
                     ValToStr(Blgdata.TK(I).ALTK, "##0.000", 11) + "     $移動荷重種類＆定格荷重＆全荷重"
                    ' Sers is an integer; STTK and ALTK have three decimals.
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.TK(I).TK_leng(0), "#0.000", 11) +
                             ValToStr(Blgdata.TK(I).TK_leng(1), "#0.000", 11) + "     $全幅＆全長"
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.TK(I).Sk_Ds_Et(0), "#0", 11) +
                             ValToStr(Blgdata.TK(I).Sk_Ds_Et(1), "#0", 11) +
                             ValToStr(Blgdata.TK(I).Sk_Ds_Ek(0), "#0", 11) +
                             ValToStr(Blgdata.TK(I).Sk_Ds_Ek(1), "#0", 11) + "     $載荷数　全幅方向＆全長方向"
                    ' Four integers: Sk_Ds_Et(0), Sk_Ds_Et(1), Sk_Ds_Ek(0) and Sk_Ds_Ek(1).
                    pStreamWriter.WriteLine(buffer)
                    buffer = ValToStr(Blgdata.TK(I).KntJ, "0", 11) +
                             ValToStr(Blgdata.TK(I).sw_CalB, "0", 11) +
                             ValToStr(Blgdata.TK(I).sw_TKptnB, "0", 11) +
                             ValToStr(Blgdata.TK(I).sw_EKptnB, "0", 11) +
                             ValToStr(Blgdata.TK(I).sw_CalBkj, "0", 11)
                    ' Five integer switches on one unlabelled line, from KntJ to sw_CalBkj.
                    pStreamWriter.WriteLine(buffer)
                    ' Each TKh set writes its Ns count and then Ns rows of position and load.
                    For J = 0 To 1
                        ' TKh(0) first, then TKh(1). Ns = 0 writes only the count; Ns = 3 writes
                        ' four lines.
                        buffer = ValToStr(Blgdata.TK(I).TKh(J).Ns, "#0", 11) + "     $作用荷重数　梁"
                        pStreamWriter.WriteLine(buffer)
                        For P = 0 To Blgdata.TK(I).TKh(J).Ns - 1
                            ' DDx and Dpp keep three decimals each.
                            buffer = ValToStr(Blgdata.TK(I).TKh(J).DDx(P), "##0.000", 11) +
                                     ValToStr(Blgdata.TK(I).TKh(J).Dpp(P), "##0.000", 11)
                            pStreamWriter.WriteLine(buffer)
                        Next
                    Next
                    For J = 0 To 1
                        ' TKp has the same layout as TKh: a count line, then count rows of DDx and
                        ' Dpp.
                        buffer = ValToStr(Blgdata.TK(I).TKp(J).Ns, "#0", 11) + "     $作用荷重数　梁－計算用"
                        pStreamWriter.WriteLine(buffer)
                        For P = 0 To Blgdata.TK(I).TKp(J).Ns - 1
                            ' Before each TKp(0) row is written, its Dpp is set to 0. The file and
                            ' the in-memory data therefore both hold 0 for that set, whatever was
                            ' entered earlier. TKp(1) is written unchanged.
                            If J = 0 Then
                                Blgdata.TK(I).TKp(J).Dpp(P) = 0
                            End If
                            buffer = ValToStr(Blgdata.TK(I).TKp(J).DDx(P), "##0.000", 11) +
                                     ValToStr(Blgdata.TK(I).TKp(J).Dpp(P), "##0.000", 11)
                            pStreamWriter.WriteLine(buffer)
                        Next
                    Next
                Next
                ' The section-force heading is followed by four blocks: DUk KP(0), DUk KP(1), DSk
                ' KP(0) and DSk KP(1).
                buffer = "$支点部・支間部に作用する断面力"
                pStreamWriter.WriteLine(buffer)
                For I = 0 To 1
                    ' np comes first in each block. In DUk, KP(0) holds support sections labelled
                    ' in left/right pairs, as in the RC block; KP(1) holds span sections numbered
                    ' from 1.
                    buffer = ValToStr(Blgdata.DUk.KP(I).np, "#0", 11)
                    pStreamWriter.WriteLine(buffer)
                    For J = 0 To Blgdata.DUk.KP(I).np - 1
                        Select Case I
                            Case 0
                                ' Example: J = 3 gives Int(1.5) + 1 = 2 with an odd J, so the
                                ' label is $受梁部－支点部2 - 右側.
                                buffer = "$受梁部－支点部" + CStr(Int(J / 2) + 1)
                                If J Mod 2 = 0 Then
                                    buffer = buffer + " - 左側"
                                Else
                                    buffer = buffer + " - 右側"
                                End If
                            Case 1
                                ' Spans are numbered J + 1, so J = 0 gives 支間部1.
                                buffer = "$受梁部－支間部" + CStr(J + 1)
                        End Select
                        pStreamWriter.WriteLine(buffer)
                        ' Each section writes one M line and one S line of eight fields each. The
                        ' (P,0) and (P,1) pairs are interleaved, giving M(0,0), M(0,1), M(1,0), …,
                        ' M(3,1).
                        buffer = ""
                        ' P runs from 0 to 3 and writes both second indices for each P, giving
                        ' eight fields of three decimals.
                        For P = 0 To 3
                            buffer = buffer + ValToStr(Blgdata.DUk.KP(I).Dmn(J).M(P, 0), "##0.000", 11)
                            buffer = buffer + ValToStr(Blgdata.DUk.KP(I).Dmn(J).M(P, 1), "##0.000", 11)
                        Next
                        pStreamWriter.WriteLine(buffer)
                        buffer = ""
                        For P = 0 To 3
                            ' The S line is built in the same interleaved order as the M line.
                            buffer = buffer + ValToStr(Blgdata.DUk.KP(I).Dmn(J).S(P, 0), "##0.000", 11)
                            buffer = buffer + ValToStr(Blgdata.DUk.KP(I).Dmn(J).S(P, 1), "##0.000", 11)
                        Next
                        pStreamWriter.WriteLine(buffer)
                    Next
                Next
                ' The DSk blocks follow the DUk blocks directly, with no heading between them.
                For I = 0 To 1
                    ' Same layout as DUk. Here KP(0) holds the main-girder support sections and
                    ' KP(1) the span sections.
                    buffer = ValToStr(Blgdata.DSk.KP(I).np, "#0", 11)
                    pStreamWriter.WriteLine(buffer)
                    For J = 0 To Blgdata.DSk.KP(I).np - 1
                        Select Case I
                            Case 0
                                ' Uses J + 3, as the main-girder RC labels do: J = 0, 1 and 2 give
                                ' 支点部1 with 右側1, 右側2 and 右側3.
                                buffer = "$主桁部－支点部" + CStr(Int((J + 3) / 6) + 1)
                                Select Case J + 3
                                    Case 0
                                        buffer = buffer + " - 左側3"
                                    Case 1
                                        buffer = buffer + " - 左側2"
                                    Case 2
                                        buffer = buffer + " - 左側1"
                                    Case 3
                                        buffer = buffer + " - 右側1"
                                    Case 4
                                        buffer = buffer + " - 右側2"
                                    Case 5
                                        buffer = buffer + " - 右側3"
                                End Select
                            Case 1
                                ' Span sections are numbered from 1, as in DUk.
                                buffer = "$主桁部－支間部" + CStr(J + 1)
                        End Select
                        pStreamWriter.WriteLine(buffer)
                        buffer = ""
                        For P = 0 To 3
                            buffer = buffer + ValToStr(Blgdata.DSk.KP(I).Dmn(J).M(P, 0), "##0.000", 11)
                            buffer = buffer + ValToStr(Blgdata.DSk.KP(I).Dmn(J).M(P, 1), "##0.000", 11)
                        Next
                        pStreamWriter.WriteLine(buffer)
                        buffer = ""
                        For P = 0 To 3
                            buffer = buffer + ValToStr(Blgdata.DSk.KP(I).Dmn(J).S(P, 0), "##0.000", 11)
                            buffer = buffer + ValToStr(Blgdata.DSk.KP(I).Dmn(J).S(P, 1), "##0.000", 11)
                        Next
                        pStreamWriter.WriteLine(buffer)
                    Next
                Next
                '計算条件
                buffer = "$計算条件"
                ' 計算条件 is followed by four short lines and then two long switch lines.
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Cal.sw_EK_Jkj, "0", 11) + "     $梁－上載荷重の計算方法＆影響線の考え方"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Cal.sw_EK_Ykj, "0", 11) + "     $梁－揚圧力　の計算方法＆影響線の考え方"
                pStreamWriter.WriteLine(buffer)
                ' sw_Cal_TK is written with no label.
                buffer = ValToStr(Blgdata.Cal.sw_Cal_TK, "0", 11)
                pStreamWriter.WriteLine(buffer)
                ' sw_max_TK and sw_min_TK share one line.
                buffer = ValToStr(Blgdata.Cal.sw_max_TK, "0", 11) + ValToStr(Blgdata.Cal.sw_min_TK, "0", 11) + "     $鉄筋の上限値＆下限値"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Cal.sw_EDT_HR(0), "0", 11) +
                         ValToStr(Blgdata.Cal.sw_EDT_HR(1), "0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.sw_UkeHri(0), "0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.sw_UkeHri(1), "0", 11) +
                         ValToStr(Blgdata.Cal.sw_SykSgn(0), "0", 11) +
                         ValToStr(Blgdata.Cal.sw_SykSgn(1), "0", 11) +
                         ValToStr(Blgdata.Cal.sw_SykSgn(2), "0", 11) +
                         ValToStr(Blgdata.Cal.sw_Prn_Hr(0), "0", 11) +
                         ValToStr(Blgdata.Cal.sw_Prn_Hr(1), "0", 11) +
                         ValToStr(Blgdata.Cal.sw_Prn_Hr(2), "0", 11) +
                         ValToStr(Blgdata.Cal.sw_SykWmb(0), "0", 11) +
                         ValToStr(Blgdata.Cal.sw_SykWmb(1), "0", 11) +
                         ValToStr(Blgdata.Cal.sw_SykWmb(2), "0", 11)
                ' Thirteen switches on one line, mixing Cal and Jobuko.PC fields: two sw_EDT_HR,
                ' two sw_UkeHri, three sw_SykSgn, three sw_Prn_Hr and three sw_SykWmb.
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Cal.sw_Kt_TKK, "0", 11) +
                        ValToStr(Blgdata.Cal.Sw_SetPVl, "0", 11) +
                        ValToStr(Blgdata.Cal.sw_SktKju, "0", 11) +
                        ValToStr(Blgdata.Cal.sw_TK_KBR, "0", 11) +
                        ValToStr(Blgdata.Cal.sw_KBR_mx, "0", 11) +
                        ValToStr(Blgdata.Gnk.sw_CalSgh(0), "0", 11) +
                        ValToStr(Blgdata.Gnk.sw_CalSgh(1), "0", 11) +
                        ValToStr(Blgdata.Gnk.sw_CalSgh(2), "0", 11) +
                        ValToStr(Blgdata.Gnk.sw_CalSgh(3), "0", 11) +
                        ValToStr(Blgdata.Cal.sw_SykCkb(0), "0", 11) +
                        ValToStr(Blgdata.Cal.sw_SykCkb(1), "0", 11) +
                        ValToStr(Blgdata.Cal.sw_SykCkb(2), "0", 11) +
                        ValToStr(Blgdata.Cal.sw_HoroH, "0", 11)
                ' Thirteen more switches from Cal and Gnk in the order shown, with no label.
                pStreamWriter.WriteLine(buffer)
                '荷重名称
                buffer = "$荷重名称"
                pStreamWriter.WriteLine(buffer)
                ' Cross-beam names come first, then main-girder names; each part writes five
                ' CaseName lines raw.
                For J = 0 To 1
                    If J = 0 Then
                        buffer = "$受梁部"
                    Else
                        buffer = "$主桁部"
                    End If
                    pStreamWriter.WriteLine(buffer)
                    For I = 0 To 4
                        ' CaseName(J, I) is written without formatting, so each name has to stay
                        ' on one line.
                        buffer = Blgdata.Cal.CaseName(J, I)
                        pStreamWriter.WriteLine(buffer)
                    Next
                Next
                '荷重組合せ
                buffer = "$荷重の組合せ"
                pStreamWriter.WriteLine(buffer)
                For J = 0 To 1
                    If J = 0 Then
                        buffer = "$受梁部"
                    Else
                        buffer = "$主桁部"
                    End If
                    pStreamWriter.WriteLine(buffer)
                    buffer = "$終局限界状態"
                    pStreamWriter.WriteLine(buffer)
                    ' Seven ultimate rows, then six serviceability rows. Each part takes 1 + 1 + 7
                    ' + 1 + 6 = 16 lines, 32 for both parts.
                    For I = 0 To 6
                        buffer = ""
                        ' Kke uses width 5, not 11, with 16 columns per row. Each part writes
                        ' seven ultimate-state rows here and six serviceability rows (Kss) below.
                        For K = 0 To 15
                            buffer = buffer + ValToStr(Blgdata.KpHK(J).Kke(I, K), "0", 5)
                        Next
                        pStreamWriter.WriteLine(buffer)
                    Next
                    buffer = "$使用限界状態"
                    pStreamWriter.WriteLine(buffer)
                    For I = 0 To 5
                        buffer = ""
                        For K = 0 To 15
                            buffer = buffer + ValToStr(Blgdata.KpHK(J).Kss(I, K), "0", 5)
                        Next
                        pStreamWriter.WriteLine(buffer)
                    Next
                Next
                buffer = "$荷重の組合せ－横桁"
                pStreamWriter.WriteLine(buffer)
                buffer = "$終局限界状態"
                pStreamWriter.WriteLine(buffer)
                ' The cross-girder combinations go back to width 11, with four columns and three
                ' rows for each limit state.
                For I = 0 To 2
                    ' Kke(I, 0) to Kke(I, 3) go on one line for each of the three rows.
                    buffer = ValToStr(Blgdata.Cal.KYT.Kke(I, 0), "0", 11) + ValToStr(Blgdata.Cal.KYT.Kke(I, 1), "0", 11) +
                    ValToStr(Blgdata.Cal.KYT.Kke(I, 2), "0", 11) + ValToStr(Blgdata.Cal.KYT.Kke(I, 3), "0", 11)
                    pStreamWriter.WriteLine(buffer)
                Next
                buffer = "$使用限界状態"
                pStreamWriter.WriteLine(buffer)
                For I = 0 To 2
                    buffer = ValToStr(Blgdata.Cal.KYT.Kss(I, 0), "0", 11) +
                             ValToStr(Blgdata.Cal.KYT.Kss(I, 1), "0", 11) +
                             ValToStr(Blgdata.Cal.KYT.Kss(I, 2), "0", 11) +
                             ValToStr(Blgdata.Cal.KYT.Kss(I, 3), "0", 11)
                    pStreamWriter.WriteLine(buffer)
                Next
                '杭の状態(主桁部)
                buffer = "$杭の状態(主桁部)"
                pStreamWriter.WriteLine(buffer)
                ' pHH and pHT are read from Jobuko, while PJhh and PJht are read from Jobuko.PC.
                buffer = ValToStr(Blgdata.Jobuko.pHH, "#0", 11) + "     $法線平行方向"
                pStreamWriter.WriteLine(buffer)
                ' pHH lines follow its count, so PJhh must hold that many entries. pHT and PJht
                ' below follow the same rule.
                For I = 0 To Blgdata.Jobuko.pHH - 1
                    ' Each pile state is an integer switch on its own line.
                    buffer = ValToStr(Blgdata.Jobuko.PC.PJhh(I), "0", 11)
                    pStreamWriter.WriteLine(buffer)
                Next
                buffer = ValToStr(Blgdata.Jobuko.pHT, "#0", 11) + "     $法線直角方向"
                pStreamWriter.WriteLine(buffer)
                For I = 0 To Blgdata.Jobuko.pHT - 1
                    buffer = ValToStr(Blgdata.Jobuko.PC.PJht(I), "0", 11)
                    pStreamWriter.WriteLine(buffer)
                Next
                '隣径間反力
                buffer = "$隣径間反力"
                pStreamWriter.WriteLine(buffer)
                For I = 0 To 1
                    ' Rin(0) and Rin(1) each write seven values with three decimals on one line.
                    buffer = ValToStr(Blgdata.Jobuko.PC.Rin(I).Sykt, "##0.000", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Rin(I).KTkn, "##0.000", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Rin(I).Tfk1, "##0.000", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Rin(I).Tfk2, "##0.000", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Rin(I).Hoso, "##0.000", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Rin(I).CSt1, "##0.000", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Rin(I).CSt2, "##0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next
                '受梁作用荷重
                buffer = "$受梁作用荷重"
                pStreamWriter.WriteLine(buffer)
                ' Uses the same Ukehari.Np as the Dn block, so these lines pair with Dn(1)..Dn(Np)
                ' in the same order.
                For I = 1 To Blgdata.Jobuko.PC.Ukehari.Np
                    ' Dn(I).SKj(0) to SKj(2) go on one line. With Np = 0 this heading has no rows
                    ' after it.
                    buffer = ValToStr(Blgdata.Jobuko.PC.Ukehari.Dn(I).SKj(0), "##0.000", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Ukehari.Dn(I).SKj(1), "##0.000", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Ukehari.Dn(I).SKj(2), "##0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next
                '限界状態2016
                buffer = "$限界状態2016"
                pStreamWriter.WriteLine(buffer)
                ' Cal_Gk is written as 4 rows of 5 switches; the label only names the row.
                For J = 0 To 3
                    ' Four rows for J = 0 to 3, each holding five switches.
                    buffer = ""
                    For I = 0 To 4
                        buffer = buffer + ValToStr(Blgdata.Gnk.Cal_Gk(J, I), "0", 11)
                    Next
                    Select Case J
                        Case 0
                            buffer = buffer + "     $受梁部"
                        Case 1
                            buffer = buffer + "     $主桁部(PC)"
                        Case 2
                            buffer = buffer + "     $主桁部(鉄筋)"
                        Case 3
                            buffer = buffer + "     $主桁部(連結部)"
                    End Select
                    pStreamWriter.WriteLine(buffer)
                Next
                ' Three WlimU values on one line and two WlimS values on the next, four decimals
                ' each, with no label.
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.WlimU(I), "#0.0000", 11)
                Next
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 1
                    buffer = buffer + ValToStr(Blgdata.Gnk.WlimS(I), "#0.0000", 11)
                Next
                pStreamWriter.WriteLine(buffer)
                '新しい耐久性評価
                buffer = ""
                ' EpF(0) to EpF(2), then sw_SykRnt in row order (0,0), (0,1), (1,0) and so on.
                ' That gives nine fields with seven decimals and no label.
                For J = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.EpF(J), "0.0000000", 11)
                Next
                For J = 0 To 2
                    For I = 0 To 1
                        buffer = buffer + ValToStr(Blgdata.Gnk.sw_SykRnt(J, I), "0.0000000", 11)
                    Next
                Next
                pStreamWriter.WriteLine(buffer)
                ' Eleven fields: sw_Wlim, TKsg with three decimals, mdK2, Ks_PC, Ks_NC and Ks_MC
                ' with two, then five switches that include Cal.sw_SykPst.
                buffer = ValToStr(Blgdata.Gnk.sw_Wlim, "0", 11) +
                        ValToStr(Blgdata.Gnk.TKsg, "##0.000", 11) +
                        ValToStr(Blgdata.Gnk.mdK2, "0.00", 11) +
                        ValToStr(Blgdata.Gnk.Ks_PC, "0.00", 11) +
                        ValToStr(Blgdata.Gnk.Ks_NC, "0.00", 11) +
                        ValToStr(Blgdata.Gnk.Ks_MC, "0.00", 11) +
                        ValToStr(Blgdata.Gnk.sw_SelKBR, "0", 11) +
                        ValToStr(Blgdata.Gnk.sw_Syk_sg, "0", 11) +
                        ValToStr(Blgdata.Cal.sw_SykPst, "0", 11) +
                        ValToStr(Blgdata.Gnk.sw_RntNjp, "0", 11) +
                        ValToStr(Blgdata.Gnk.sw_SykMsg, "0", 11)
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                ' W_C(0) to W_C(2), then W_B(0) to W_B(2): six whole numbers before the label.
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.W_C(I), "##0", 11)
                Next
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.W_B(I), "##0", 11)
                Next
                buffer = buffer + "     $水セメント比＆有効水結合材比"
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                ' Ganmacb, Betae and Ganmae each take a line of three values with two decimals.
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.Ganmacb(I), "0.00", 11)
                Next
                buffer = buffer + "     $中性化深さの設計用値のばらつきを考慮した部分係数γcb"
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.Betae(I), "0.00", 11)
                Next
                buffer = buffer + "     $環境作用の程度を表す係数βe"
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.Ganmae(I), "0.00", 11)
                Next
                buffer = buffer + "     $コンクリートの中性化速度係数の予測値の精度に関する安全係数γe"
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                ' Cb_C is three whole numbers. The next line holds Cb_Ck and then Cb_Sk, six
                ' fields.
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.Cb_C(I), "##0", 11)
                Next
                buffer = buffer + "     $かぶりの設計値"
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.Cb_Ck(I), "##0", 11)
                Next
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.Cb_Sk(I), "##0", 11)
                Next
                buffer = buffer + "     $中性化残り＆かぶりの施工誤差"
                pStreamWriter.WriteLine(buffer)
                ' SW_NaCl, SW_DDCAL, SW_Ckval and SW_DKCAL are switches; SW_Ckval fills three
                ' fields on one line.
                buffer = ValToStr(Blgdata.Gnk.SW_NaCl, "0", 11) + "     $塩化物イオン濃度の照査方法"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Gnk.SW_DDCAL, "0", 11) + "     $塩化物イオン濃度の設計拡散係数"
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.SW_Ckval(I), "0", 11)
                Next
                buffer = buffer + "     $使用するコンクリート"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Gnk.SW_DKCAL, "0", 11) + "     $コンクリートの塩化物イオンに対する拡散係数の特性値"
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                ' Clim has three decimals. The next line holds C0 and then Ci, six fields.
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.Clim(I), "#0.000", 11)
                Next
                buffer = buffer + "     $鋼材腐食発生限界濃度"
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.C0(I), "#0.000", 11)
                Next
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.Ci(I), "#0.000", 11)
                Next
                buffer = buffer + "     $コンクリート表面における塩化物イオン濃度"
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 2
                    ' D0 has one decimal, Dk three, and Kk_a and Ganmasp two.
                    buffer = buffer + ValToStr(Blgdata.Gnk.D0(I), "##0.0", 11)
                Next
                buffer = buffer + "     $コンクリート中の塩化物イオンの移動に及ぼすひび割れの影響を表す定数"
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.Dk(I), "#0.000", 11)
                Next
                buffer = buffer + "     $コンクリート中の塩化物イオンに対する拡散係数の特性値"
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.Kk_a(I), "#0.00", 11)
                Next
                buffer = buffer + "     $換算係数"
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.Ganmasp(I), "#0.00", 11)
                Next
                buffer = buffer + "     $コンクリートの拡散係数の予測値の精度に関する安全係数"
                pStreamWriter.WriteLine(buffer)
                ' sw_HkyCl is written as three lines of two switches, with no label.
                For J = 0 To 2
                    buffer = ""
                    For I = 0 To 1
                        buffer = buffer + ValToStr(Blgdata.Gnk.sw_HkyCl(J, I), "0", 11)
                    Next
                    pStreamWriter.WriteLine(buffer)
                Next
                ' C_ep, Depd, C__F and D_Fd each take a line of three unlabelled values. Depd and
                ' D_Fd keep seven decimals.
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.C_ep(I), "##0.000", 11)
                Next
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.Depd(I), "0.0000000", 11)
                Next

                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.C__F(I), "##0.000", 11)
                Next
                pStreamWriter.WriteLine(buffer)
                buffer = ""
                For I = 0 To 2
                    buffer = buffer + ValToStr(Blgdata.Gnk.D_Fd(I), "0.0000000", 11)
                Next

                pStreamWriter.WriteLine(buffer)
                ' Ganmacl is a single value with two decimals.
                buffer = ValToStr(Blgdata.Gnk.Ganmacl, "#0.00", 11) + "     $塩化物イオン濃度の検討に用いる安全係数"
                pStreamWriter.WriteLine(buffer)
                '鉄筋径の組合せについての検討フラグ
                buffer = ValToStr(Blgdata.Gnk.sw_TKhg, "0", 11) + ValToStr(Blgdata.Gnk.sw_SG_case, "0", 11) + ValToStr(Blgdata.Gnk.sw_SdnSyk, "0", 11)
                ' After three switches of width 11, the 13 Sgsw values use width 5.
                For I = 0 To 12
                    ' Sgsw(0) to Sgsw(12) follow the three switches, so the line holds 16 fields
                    ' before its label.
                    buffer = buffer + ValToStr(Blgdata.Gnk.Sgsw(I), "0", 5)
                Next
                buffer = buffer + "     $鉄筋径の採用方法　0:最大鉄筋径を使用　1:最小鉄筋径を使用"
                pStreamWriter.WriteLine(buffer)
                ' sw_Cmve(0) and sw_Cmve(1) share a line.
                buffer = ValToStr(Blgdata.Gnk.sw_Cmve(0), "0", 11) + ValToStr(Blgdata.Gnk.sw_Cmve(1), "0", 11) + "     $ガントリークレーンの移動方法制限値  0:横行  1:走行"
                pStreamWriter.WriteLine(buffer)
                ' Both SumKm values use width 20. Cargo volume keeps one decimal; the container
                ' count is written as an integer.
                buffer = ValToStr(Blgdata.Gnk.SumKm(0), "######0.0", 20) + "     $取扱総貨物量"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.Gnk.SumKm(1), "########0", 20) + "     $総取扱コンテナ数"
                pStreamWriter.WriteLine(buffer)
                ' Seven copy-setting lines follow. Each pairs a sw_cpy_ value with the Nm_cpy_
                ' value at the same index, both as integers.
                buffer = ValToStr(Blgdata.sw_cpy_Kui(0), "0", 11) + ValToStr(Blgdata.Nm_cpy_Kui(0), "0", 11) + "     $杭寸法"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.sw_cpy_Kui(1), "0", 11) + ValToStr(Blgdata.Nm_cpy_Kui(1), "0", 11) + "     $杭補強・補修"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.sw_cpy_Fsk(0), "0", 11) + ValToStr(Blgdata.Nm_cpy_Fsk(0), "0", 11) + "     $腐食（耐用）－法線平行方向"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.sw_cpy_Fsk(1), "0", 11) + ValToStr(Blgdata.Nm_cpy_Fsk(1), "0", 11) + "     $腐食（耐用）－法線直角方向"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.sw_cpy_Dos(0), "0", 11) + ValToStr(Blgdata.Nm_cpy_Dos(0), "0", 11) + "     $土質条件－法線平行方向"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.sw_cpy_Dos(1), "0", 11) + ValToStr(Blgdata.Nm_cpy_Dos(1), "0", 11) + "     $土質条件－法線直角方向"
                pStreamWriter.WriteLine(buffer)
                buffer = ValToStr(Blgdata.sw_cpy_Cal(0), "0", 11) + ValToStr(Blgdata.Nm_cpy_Cal(0), "0", 11) + "     $支持力"
                pStreamWriter.WriteLine(buffer)
                ' Strand block heading; HoroNum chooses the Horo entry here too, as in the section
                ' block above.
                buffer = "$ホロー桁(PC鋼材)"
                pStreamWriter.WriteLine(buffer)
                ' When no strand diameter is set (PCKed = 0), the largest PCK(I).Kei among the Np
                ' strands is taken, and PCKzi is looked up from that diameter. Example: diameters
                ' 12.7, 15.2 and 12.7 give PCKed = 15.2. If Np is 0 or every Kei is 0, PCKed stays
                ' 0.
                If Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCKed = 0 Then
                    For I = 0 To Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).Np - 1
                        ' PCKed rises only when a larger Kei is found. PCKzi is looked up again at
                        ' each rise, so it ends up matching the final PCKed.
                        If Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCKed < Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCK(I).Kei Then
                            Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCKed = Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCK(I).Kei
                            Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCKzi = Gaibu_Input.Set_Horo_PCK_Kzi_Data(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCKed)
                        End If
                    Next
                End If
                ' Np and PCKzi as integers, PCKed with two decimals, including any values set by
                ' the search just above.
                buffer = ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).Np, "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCKzi, "#0", 11) +
                         ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCKed, "#0.00", 11)
                pStreamWriter.WriteLine(buffer)
                ' Sizes PCBnd to Np entries (0..Np − 1) so that PCBnd(I) in the loop below is in
                ' range. Preserve keeps the existing values. With Np = 0 the upper bound is −1 and
                ' the array is empty.
                ReDim Preserve Blgdata.Jobuko.PC.PCBnd(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).Np - 1)
                ' Np strand lines follow; with Np = 0 there are none.
                For I = 0 To Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).Np - 1
                    ' Every strand is given the single PCKed diameter before it is written. After
                    ' a save, all strands of Horo(HoroNum) share that diameter both in memory and
                    ' in the file.
                    Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCK(I).Kei = Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCKed
                    ' Aps comes from the Gaibu_Input lookup by diameter, unless sw_K_Apk is on and
                    ' K_Apk(0) is nonzero. In that case K_Apk(0) is used for every strand.
                    If Blgdata.Jobuko.PC.PStress.sw_K_Apk = 0 Or Blgdata.Jobuko.PC.PStress.K_Apk(0) = 0 Then
                        ' The lookup uses Kei, which has just been set to PCKed, so every strand
                        ' receives the same looked-up area.
                        Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCK(I).Aps = Gaibu_Input.Set_Horo_PCK_Aps_Data(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCK(I).Kei)
                    Else
                        ' K_Apk(0) is the main-girder value written in the prestress block.
                        Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCK(I).Aps = Blgdata.Jobuko.PC.PStress.K_Apk(0)
                    End If
                    ' Kei, Aps, X and Y keep two decimals, and PCBnd(I) keeps one.
                    buffer = ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCK(I).Kei, "##0.00", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCK(I).Aps, "##0.00", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCK(I).X, "##0.00", 11) +
                             ValToStr(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PCK(I).Y, "##0.00", 11) +
                             ValToStr(Blgdata.Jobuko.PC.PCBnd(I), "##0.0", 11)

                    pStreamWriter.WriteLine(buffer)
                Next I
                ' KNHH and KNHT set how many lines the two lists below contain.
                buffer = ValToStr(Blgdata.Cal.sw_KuiNm, "0", 11) + ValToStr(Blgdata.Cal.KNHH, "0", 11) + ValToStr(Blgdata.Cal.KNHT, "0", 11)
                ' Three integers: sw_KuiNm, KNHH and KNHT.
                pStreamWriter.WriteLine(buffer)
                '法線平行方向
                buffer = "$法線平行方向"
                pStreamWriter.WriteLine(buffer)
                For I = 0 To Blgdata.Cal.KNHH - 1
                    ' KSHH(0) to KSHH(KNHH − 1) with three decimals. KSHT works the same way under
                    ' the next heading.
                    buffer = ValToStr(Blgdata.Cal.KSHH(I), "#0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next I
                '法線直角方向
                buffer = "$法線直角方向"
                pStreamWriter.WriteLine(buffer)
                For I = 0 To Blgdata.Cal.KNHT - 1
                    buffer = ValToStr(Blgdata.Cal.KSHT(I), "#0.000", 11)
                    pStreamWriter.WriteLine(buffer)
                Next I
                ' Drops the last four characters of PCJ_FTitle, so "bridge.pcj" is written as
                ' "bridge". PCJ_FTitle must be at least four characters long, because Left rejects
                ' a negative length.
                buffer = Left(PCJ_FTitle, Len(PCJ_FTitle) - 4)
                pStreamWriter.WriteLine(buffer)
                ' The folder path is the last line of the file.
                buffer = PCJ_FPath
                pStreamWriter.WriteLine(buffer)
                ' Closing here flushes the file before the copy and flag steps. The project is
                ' marked clean only after every line has been written. The Dispose at the end of
                ' the Using block then has nothing left to flush.
                pStreamWriter.Close()
                '複製済-----2018.2.18
                Copy_KuiData()
                ' The copy is taken after all the writes, so it includes the values changed during
                ' this save: T_Kui, Y_Kui, Horo_T.PC(14), TKp(0).Dpp, and the strand diameters and
                ' areas.
                Copy_Blgdata(Blgdata, Chk_Blg)
                ' Only SW = 0 clears both flags. Any other SW value leaves the unsaved-changes
                ' state as it was, even though the file is written.
                If SW = 0 Then
                    FState.Dirty = 0
                    Dirty_state = 0
                End If
            End Using
        Catch ex As Exception
            ' Any exception, such as one from a failed lookup or index above, is rethrown by Throw
            ' with its stack trace kept. The Using block has already disposed the writer, and the
            ' dirty flags stay as they were, so the project is not marked clean. The file was
            ' opened to replace its contents, so it may hold only the lines written before the
            ' failure.
            I = 0
            Throw
        End Try

    End Sub

End Module

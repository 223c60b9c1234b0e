' Loads a fixed-layout, comma-separated Shift-JIS file into the shared Syk structures: three
' counts in np, then a pair of record blocks per beam for each index of jbp, then a 6-by-8 table
' nKs. Nothing is looked up by key, so every field's meaning comes from its position and from how
' many lines the loops before it have consumed. The order of steps is fixed: Syk.Init, then np is
' read, then Syk.Init_jbp, and only then do the per-index loops fill jbp. Any parse or I/O failure
' ends the read early and shows only in the return code, and the values loaded so far stay in
' place.
Partial Module FILE_IO_Syk

    ''' <summary>
    ''' Returns 0 when every expected line was read and 1 on any exception. Exceptions include a
    ''' missing file, a line with too few fields, or the file ending early, because ReadLine then
    ''' yields Nothing and the Split call throws. There is no rollback: on 1, Syk holds every value
    ''' stored before the failure on top of what Init set.
    ''' </summary>
    Public Function Read_HRpData_Sk() As Integer

        Dim i As Integer, j As Integer, k As Integer, m As Integer
        Dim line_s() As String

        ' The reset happens before the file is opened, so a missing file still leaves Syk in its
        ' initialised state.
        Syk.Init()

        Try
            ' The path is relative, so it resolves against the process's current directory. The
            ' encoding must match how the file was saved, or any non-ASCII text in it is misread.
            Using reader As New System.IO.StreamReader("HRp_Data_Syk.csv", System.Text.Encoding.GetEncoding("Shift-JIS"))

                ' This line is read only to move past it; its contents are overwritten by the next
                ' read and never stored.
                line_s = reader.ReadLine().Split(",")   '機種名・諸元設定
                ' Only the first three fields are used and extra fields are ignored, while fewer
                ' than three make the read fail. Val returns 0 for blank or non-numeric text, so a
                ' malformed count silently becomes 0 instead of raising.
                line_s = reader.ReadLine().Split(",")
                For i = 0 To 2
                    Syk.np(i) = Val(line_s(i))
                Next

                'リアクションパスインスタンス作成
                Syk.Init_jbp()

                ' jbp was rebuilt by Syk.Init_jbp just above, after np was loaded, and this loop
                ' indexes it from 0 to np(2)-1, so jbp must hold at least np(2) entries. If np(2)
                ' is 0, the body never runs and the reader goes straight to the nKs table.
                For i = 0 To Syk.np(2) - 1              '架台間
                    For j = 0 To 1                          '梁
                        ' Only indices below np(0) carry the Rnp/Rns block in the file; higher
                        ' indices carry just the Skp/Sks block. Per beam j the first block is 241
                        ' lines and the second 242. With np(0)=2 and np(2)=3 the file needs 2 +
                        ' 2×483 + 2×483 + 2×242 + 6 = 2424 lines.
                        If (i < Syk.np(0)) Then

                            ' Five lines of six fields each. Columns 0 and 3 go to the
                            ' one-dimensional arrays, and columns 1-2 and 4-5 go to the two
                            ' columns of the paired arrays.
                            For k = 0 To 4                          '	左端部はりせん断力
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rnp.m_dSesk(k) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rnp.m_dSes(k, 0) = Val(line_s(1))
                                Syk.jbp(i).Hr(j).Rnp.m_dSes(k, 1) = Val(line_s(2))
                                Syk.jbp(i).Hr(j).Rnp.m_dMesk(k) = Val(line_s(3))
                                Syk.jbp(i).Hr(j).Rnp.m_dMes(k, 0) = Val(line_s(4))
                                Syk.jbp(i).Hr(j).Rnp.m_dMes(k, 1) = Val(line_s(5))
                            Next
                            ' Seven lines of two fields, giving one value per k to each of the two
                            ' arrays.
                            For k = 0 To 6                          'スパンNo.
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_dSe(k) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_dMe(k) = Val(line_s(1))
                            Next
                            ' Sixteen lines of four fields, filling both columns of m_dS and m_dM.
                            For k = 0 To 15                         'ハンチ
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_dS(k, 0) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_dS(k, 1) = Val(line_s(1))
                                Syk.jbp(i).Hr(j).Rns.m_dM(k, 0) = Val(line_s(2))
                                Syk.jbp(i).Hr(j).Rns.m_dM(k, 1) = Val(line_s(3))
                            Next

                            ' Each k consumes two lines: the first line's pair goes to
                            ' m_iSeg/m_iMeg and the second line's pair to m_dSdeg/m_dMdeg, four
                            ' lines in total.
                            For k = 0 To 1                      'スパン情報 
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_iSeg(k) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_iMeg(k) = Val(line_s(1))
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_dSdeg(k) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_dMdeg(k) = Val(line_s(1))
                            Next
                            ' For each of 7 k values, one header line of four fields is followed
                            ' by 7 pairs of lines for m. That makes 15 lines per k and 105 in all,
                            ' and the nesting order, k outside and m inside, must match the file
                            ' exactly.
                            For k = 0 To 6
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_dmaxSddeg(k, 0) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_dmaxSddeg(k, 1) = Val(line_s(1))
                                Syk.jbp(i).Hr(j).Rns.m_dmaxMddeg(k, 0) = Val(line_s(2))
                                Syk.jbp(i).Hr(j).Rns.m_dmaxMddeg(k, 1) = Val(line_s(3))
                                ' Within each m, the first line fills the ex arrays and the second
                                ' the Gf arrays, each split over index 0 and 1 of the last
                                ' dimension.
                                For m = 0 To 6                  '柱間スパン数
                                    line_s = reader.ReadLine().Split(",")
                                    Syk.jbp(i).Hr(j).Rns.m_dSegex(k, m, 0) = Val(line_s(0))
                                    Syk.jbp(i).Hr(j).Rns.m_dSegex(k, m, 1) = Val(line_s(1))
                                    Syk.jbp(i).Hr(j).Rns.m_dMegex(k, m, 0) = Val(line_s(2))
                                    Syk.jbp(i).Hr(j).Rns.m_dMegex(k, m, 1) = Val(line_s(3))
                                    line_s = reader.ReadLine().Split(",")
                                    Syk.jbp(i).Hr(j).Rns.m_dGfseg(k, m, 0) = Val(line_s(0))
                                    Syk.jbp(i).Hr(j).Rns.m_dGfseg(k, m, 1) = Val(line_s(1))
                                    Syk.jbp(i).Hr(j).Rns.m_dGfmeg(k, m, 0) = Val(line_s(2))
                                    Syk.jbp(i).Hr(j).Rns.m_dGfmeg(k, m, 1) = Val(line_s(3))
                                Next
                            Next

                            ' Same two-lines-per-k shape as the span-info block above, four lines
                            ' in total.
                            For k = 0 To 1                              'アンボス時スパン情報 
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_iSsg(k) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_iMsg(k) = Val(line_s(1))
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_dSdsg(k) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_dMdsg(k) = Val(line_s(1))
                                ' The second line may carry two extra fields, and when it does,
                                ' columns 2 and 3 are written to both Rns and Sks. Sks gets them
                                ' here, before its own block is read, and the Sks section below
                                ' never assigns m_dVpdsg or m_dVrdsg, so these values survive. For
                                ' indices at or above np(0) this branch never runs, and those two
                                ' Sks fields are not set by this reader.
                                If line_s.Length > 2 Then
                                    Syk.jbp(i).Hr(j).Rns.m_dVpdsg(k) = Val(line_s(2))
                                    Syk.jbp(i).Hr(j).Rns.m_dVrdsg(k) = Val(line_s(3))
                                    Syk.jbp(i).Hr(j).Sks.m_dVpdsg(k) = Val(line_s(2))
                                    Syk.jbp(i).Hr(j).Sks.m_dVrdsg(k) = Val(line_s(3))

                                End If

                            Next
                            ' Six k values here, not seven as in the earlier table, so this block
                            ' is 6×15 = 90 lines.
                            For k = 0 To 5
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_dmaxSddsg(k, 0) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_dmaxSddsg(k, 1) = Val(line_s(1))
                                Syk.jbp(i).Hr(j).Rns.m_dmaxMddsg(k, 0) = Val(line_s(2))
                                Syk.jbp(i).Hr(j).Rns.m_dmaxMddsg(k, 1) = Val(line_s(3))
                                For m = 0 To 6                  '柱間スパン数
                                    line_s = reader.ReadLine().Split(",")
                                    Syk.jbp(i).Hr(j).Rns.m_dSsgex(k, m, 0) = Val(line_s(0))
                                    Syk.jbp(i).Hr(j).Rns.m_dSsgex(k, m, 1) = Val(line_s(1))
                                    Syk.jbp(i).Hr(j).Rns.m_dMsgex(k, m, 0) = Val(line_s(2))
                                    Syk.jbp(i).Hr(j).Rns.m_dMsgex(k, m, 1) = Val(line_s(3))
                                    line_s = reader.ReadLine().Split(",")
                                    Syk.jbp(i).Hr(j).Rns.m_dGfssg(k, m, 0) = Val(line_s(0))
                                    Syk.jbp(i).Hr(j).Rns.m_dGfssg(k, m, 1) = Val(line_s(1))
                                    Syk.jbp(i).Hr(j).Rns.m_dGfmsg(k, m, 0) = Val(line_s(2))
                                    Syk.jbp(i).Hr(j).Rns.m_dGfmsg(k, m, 1) = Val(line_s(3))
                                Next
                            Next
                            ' Five lines per k carrying two, two, two, three and three fields, ten
                            ' lines in total, closing the Rns block.
                            For k = 0 To 1
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_iSrsm(k) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_iSrss(k) = Val(line_s(1))
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_dMehg(k) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_dSehg(k) = Val(line_s(1))
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_dMhhg(k) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_dShhg(k) = Val(line_s(1))

                                ' Index 2 is read unconditionally, so this line and the next must
                                ' each have at least three fields or the whole read returns 1.
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_dSTTKm(k) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_dSRKjm(k) = Val(line_s(1))
                                Syk.jbp(i).Hr(j).Rns.m_dSmTKm(k) = Val(line_s(2))

                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Rns.m_dSTTKs(k) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Rns.m_dSRKjs(k) = Val(line_s(1))
                                Syk.jbp(i).Hr(j).Rns.m_dSmTKs(k) = Val(line_s(2))
                            Next

                        End If

                        ' Read for every index, whether or not the first block was present, in the
                        ' same six-field layout as the Rnp lines.
                        For k = 0 To 4                          '	スパン
                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Skp.m_dSesk(k) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Skp.m_dSes(k, 0) = Val(line_s(1))
                            Syk.jbp(i).Hr(j).Skp.m_dSes(k, 1) = Val(line_s(2))
                            Syk.jbp(i).Hr(j).Skp.m_dMesk(k) = Val(line_s(3))
                            Syk.jbp(i).Hr(j).Skp.m_dMes(k, 0) = Val(line_s(4))
                            Syk.jbp(i).Hr(j).Skp.m_dMes(k, 1) = Val(line_s(5))
                        Next
                        For k = 0 To 6                          'スパンNo.
                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_dSe(k) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_dMe(k) = Val(line_s(1))
                        Next
                        For k = 0 To 15                         'ハンチ
                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_dS(k, 0) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_dS(k, 1) = Val(line_s(1))
                            Syk.jbp(i).Hr(j).Sks.m_dM(k, 0) = Val(line_s(2))
                            Syk.jbp(i).Hr(j).Sks.m_dM(k, 1) = Val(line_s(3))
                        Next

                        ' One line of three values stored directly on Hr(j), placed between the
                        ' hunch table and the span info. It is the one line the second block has
                        ' beyond the first block's layout, giving 242 lines against 241.
                        line_s = reader.ReadLine().Split(",")
                        Syk.jbp(i).Hr(j).m_dSgped = Val(line_s(0))
                        Syk.jbp(i).Hr(j).m_dPpedd = Val(line_s(1))
                        Syk.jbp(i).Hr(j).m_dMpedd = Val(line_s(2))

                        ' From here the Sks reads mirror the Rns section line for line, with the
                        ' same counts of 4, 105, 4, 90 and 10 lines.
                        For k = 0 To 1                      'スパン情報
                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_iSeg(k) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_iMeg(k) = Val(line_s(1))
                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_dSdeg(k) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_dMdeg(k) = Val(line_s(1))
                        Next
                        For k = 0 To 6
                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_dmaxSddeg(k, 0) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_dmaxSddeg(k, 1) = Val(line_s(1))
                            Syk.jbp(i).Hr(j).Sks.m_dmaxMddeg(k, 0) = Val(line_s(2))
                            Syk.jbp(i).Hr(j).Sks.m_dmaxMddeg(k, 1) = Val(line_s(3))
                            For m = 0 To 6                  '柱間スパン数
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Sks.m_dSegex(k, m, 0) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Sks.m_dSegex(k, m, 1) = Val(line_s(1))
                                Syk.jbp(i).Hr(j).Sks.m_dMegex(k, m, 0) = Val(line_s(2))
                                Syk.jbp(i).Hr(j).Sks.m_dMegex(k, m, 1) = Val(line_s(3))
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Sks.m_dGfseg(k, m, 0) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Sks.m_dGfseg(k, m, 1) = Val(line_s(1))
                                Syk.jbp(i).Hr(j).Sks.m_dGfmeg(k, m, 0) = Val(line_s(2))
                                Syk.jbp(i).Hr(j).Sks.m_dGfmeg(k, m, 1) = Val(line_s(3))
                            Next
                        Next

                        ' Unlike the Rns counterpart, any fields past the second on this block's
                        ' second line are ignored.
                        For k = 0 To 1                              'アンボス時スパン情報 
                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_iSsg(k) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_iMsg(k) = Val(line_s(1))
                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_dSdsg(k) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_dMdsg(k) = Val(line_s(1))
                        Next
                        ' Six k values, matching the Rns side, so 90 lines.
                        For k = 0 To 5
                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_dmaxSddsg(k, 0) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_dmaxSddsg(k, 1) = Val(line_s(1))
                            Syk.jbp(i).Hr(j).Sks.m_dmaxMddsg(k, 0) = Val(line_s(2))
                            Syk.jbp(i).Hr(j).Sks.m_dmaxMddsg(k, 1) = Val(line_s(3))
                            For m = 0 To 6                  '柱間スパン数
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Sks.m_dSsgex(k, m, 0) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Sks.m_dSsgex(k, m, 1) = Val(line_s(1))
                                Syk.jbp(i).Hr(j).Sks.m_dMsgex(k, m, 0) = Val(line_s(2))
                                Syk.jbp(i).Hr(j).Sks.m_dMsgex(k, m, 1) = Val(line_s(3))
                                line_s = reader.ReadLine().Split(",")
                                Syk.jbp(i).Hr(j).Sks.m_dGfssg(k, m, 0) = Val(line_s(0))
                                Syk.jbp(i).Hr(j).Sks.m_dGfssg(k, m, 1) = Val(line_s(1))
                                Syk.jbp(i).Hr(j).Sks.m_dGfmsg(k, m, 0) = Val(line_s(2))
                                Syk.jbp(i).Hr(j).Sks.m_dGfmsg(k, m, 1) = Val(line_s(3))
                            Next
                        Next
                        For k = 0 To 1
                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_iSrsm(k) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_iSrss(k) = Val(line_s(1))
                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_dMehg(k) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_dSehg(k) = Val(line_s(1))
                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_dMhhg(k) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_dShhg(k) = Val(line_s(1))

                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_dSTTKm(k) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_dSRKjm(k) = Val(line_s(1))
                            Syk.jbp(i).Hr(j).Sks.m_dSmTKm(k) = Val(line_s(2))

                            line_s = reader.ReadLine().Split(",")
                            Syk.jbp(i).Hr(j).Sks.m_dSTTKs(k) = Val(line_s(0))
                            Syk.jbp(i).Hr(j).Sks.m_dSRKjs(k) = Val(line_s(1))
                            Syk.jbp(i).Hr(j).Sks.m_dSmTKs(k) = Val(line_s(2))
                        Next
                    Next
                Next

                ' Six closing lines of eight fields each, with line i, field j going to nKs(i, j).
                ' These rows are reached only after every jbp block, so any miscount above shifts
                ' them onto the wrong data.
                For i = 0 To 5
                    line_s = reader.ReadLine().Split(",")                           '基礎接合部重量設定
                    For j = 0 To 7
                        Syk.nKs(i, j) = Val(line_s(j))
                    Next
                Next

                ' Using disposes the reader on both the normal and the exception path.
                reader.Close()
            End Using

        Catch ex As Exception
            ' The exception is discarded, so callers can tell success from failure but not which
            ' line failed or why.
            Return 1
        End Try

        Return 0
    End Function

End Module

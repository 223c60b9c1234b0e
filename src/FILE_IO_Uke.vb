''' <summary>
''' Holds the receiving-beam data in the module-wide Uke: it loads it from CSV files, spreads bar
''' and stirrup edits over ranges of points, counts failed checks, and saves and reloads results.
''' Read_HRpData_Uk must run first, because it resets Uke, reads the point counts and sizes jbp.
''' Read_HriShgn_Uk and Read_Rslt_Uk only index the points that already exist. Print_Rslt_Uk and
''' Read_Rslt_Uk, with their helpers Print_Rslt_Gk and Read_Rslt_Gk, mirror each other line for
''' line, so a change to one writer needs the same change in its reader. The check counters read the
''' switch table khn.sw_Cal_Gk, and the stirrup reader looks up TKK.
''' </summary>
Module FILE_IO_Uke

    ''' <summary>
    ''' Shared by every routine in this module. np is Nothing until Init runs, and Read_HRpData_Uk
    ''' calls Init before it indexes np.
    ''' </summary>
    Public Uke As Kihon_Uke_Data

    Structure Kihon_Uke_Data
        Dim sw_TKK As Integer                           '0: bar layouts chosen by Cal_Genk_Uk
        Dim np() As Integer                             '0: support points, 2: all points

        Dim jbp() As Uke_Shgn_Data

        Sub Init()
            ' Gives np three zero elements, indices 0 to 2. Without it, the count assignments in
            ' the readers would throw.
            ReDim np(2)
        End Sub
        Sub Init_jbp()
            ' With a count of zero or less, jbp keeps whatever it held before, which is Nothing on
            ' a first read. Every loop bounded by np(2) - 1 then runs zero times, so nothing
            ' indexes it.
            If np(2) <= 0 Then Exit Sub
            ' No Preserve, so the points of an earlier read are discarded.
            ReDim jbp(np(2) - 1)
            For i As Integer = 0 To np(2) - 1
                ' Each point's Init allocates Uk(0..1) and Hr before any reader writes into them.
                jbp(i).Init()
            Next
        End Sub

        ''' <summary>
        ''' Re-derives the section data after a bar edit on side Ret of point n, for both members
        ''' (Gyo the edited grid row; sw_Row 0 depth, 1 bar count, 2 bar size; Repeat_flg 1 when
        ''' the number of layers changed). The edit is spread over the points that sw_EDT makes
        ''' share one arrangement, the range that Cal_Genk_Uke_Uk_TKEdt then checks again.
        ''' </summary>
        Sub Set_Cal_Shgn_TKK(ByVal sw_EDT As Integer, ByVal n As Integer, ByVal Gyo As Integer, ByVal Ret As Integer, ByVal sw_Row As Integer, ByVal Repeat_flg As Integer)
            Dim i, k, u, kk, nn As Integer
            ' The range comes back half-open, from kk up to but not including nn, and it always
            ' contains n.
            Get_EDT_Range(sw_EDT, n, kk, nn)
            ' Example: np(0)=3, np(2)=5, sw_EDT=1 and n=4 give kk=3 and nn=5, so points 3 and 4
            ' are updated.
            For k = kk To nn - 1
                For u = 0 To 1
                    ' Point n is the source and is never overwritten, but it still gets the
                    ' recomputation below.
                    If k <> n Then
                        ' A changed layer count copies the whole arrangement of side Ret: TKDan,
                        ' then layers 0 to 2 of TKDN, DKEI and DKED, whatever the layer count is.
                        If Repeat_flg <> 0 Then
                            jbp(k).Uk(u).TKDan(Ret) = jbp(n).Uk(u).TKDan(Ret)
                            For i = 0 To 2
                                jbp(k).Uk(u).TKDN(Ret, i) = jbp(n).Uk(u).TKDN(Ret, i)
                                jbp(k).Uk(u).DKEI(Ret, i) = jbp(n).Uk(u).DKEI(Ret, i)
                                jbp(k).Uk(u).DKED(Ret, i) = jbp(n).Uk(u).DKED(Ret, i)
                            Next
                        ElseIf sw_Row = 1 Then
                            ' Maps the grid row to a layer by integer division. Gyo 2 or 3 gives
                            ' layer 0, 4 or 5 gives 1, 6 or 7 gives 2.
                            i = (Gyo - 2) \ 2
                            jbp(k).Uk(u).TKDN(Ret, i) = jbp(n).Uk(u).TKDN(Ret, i)
                        ElseIf sw_Row = 2 Then
                            ' Gyo 1 or 2 gives layer 0, 3 or 4 gives 1, 5 or 6 gives 2. sw_Row 0,
                            ' and any other value, copies nothing and only recomputes.
                            i = (Gyo - 1) \ 2
                            jbp(k).Uk(u).DKEI(Ret, i) = jbp(n).Uk(u).DKEI(Ret, i)
                            jbp(k).Uk(u).DKED(Ret, i) = jbp(n).Uk(u).DKED(Ret, i)
                        End If
                    End If
                    ' Runs for every point in the range and for both arguments 0 and 1, whatever
                    ' Ret is, so values derived from the copied bars are refreshed everywhere.
                    jbp(k).Uk(u).Cal_Hr_Shgn_Data(0)
                    jbp(k).Uk(u).Cal_Hr_Shgn_Data(1)
                Next
            Next
        End Sub

        ''' <summary>
        ''' Spreads the stirrup sizes of point n over the same range and recomputes their areas.
        ''' </summary>
        Sub Set_Cal_Shgn_HTK(ByVal sw_EDT As Integer, ByVal n As Integer)
            Dim k, u, kk, nn As Integer
            ' Uses the same range rule as the bar edit above, so bars and stirrups spread over the
            ' same points.
            Get_EDT_Range(sw_EDT, n, kk, nn)
            For k = kk To nn - 1
                For u = 0 To 1
                    ' Only Kei is copied. TKei, Pich, Angl and Cple stay as each point's own.
                    If k <> n Then jbp(k).Uk(u).HTK.Kei = jbp(n).Uk(u).HTK.Kei
                    ' Cal_As also runs for point n, so its area is refreshed along with the
                    ' copies.
                    jbp(k).Uk(u).HTK.Cal_As()
                Next
            Next
        End Sub

        ''' <summary>
        ''' The ranges of Cal_Genk_Uke_Uk_TKEdt: 0 points below np(0), 1 the group holding n, 2 n
        ''' alone. Point n is always inside the range.
        ''' </summary>
        Private Sub Get_EDT_Range(ByVal sw_EDT As Integer, ByVal n As Integer, ByRef kk As Integer, ByRef nn As Integer)
            ' The default is n alone. sw_EDT 2, and any value other than 0 or 1, keeps it.
            kk = n : nn = n + 1
            Select Case sw_EDT
                Case 0
                    ' Case 0 always takes points 0 to np(0) - 1, whatever n is. The guard at the
                    ' end handles an n outside that span.
                    kk = 0 : nn = np(0)
                Case 1
                    ' The points split at np(0). The lower group is 0 to np(0) - 1 and the upper
                    ' group is np(0) to np(2) - 1.
                    If n < np(0) Then
                        kk = 0 : nn = np(0)
                    Else
                        kk = np(0) : nn = np(2)
                    End If
            End Select
            ' Falls back to n alone when n lies outside the chosen range. Example: sw_EDT=0,
            ' np(0)=3 and n=4 give 0 to 3, which leaves out 4, so the range becomes 4 to 5. An
            ' np(0) of 0 makes an empty range and is caught the same way.
            If n < kk Or n >= nn Then kk = n : nn = n + 1
        End Sub
    End Structure

    ''' <summary>
    ''' One point of the receiving beam: Uk(0) the beam and Uk(1) the column member, with their
    ''' section forces and results in Hr.
    ''' </summary>
    Structure Uke_Shgn_Data
        ''' <summary>
        ''' Two members after Init. Index 0 goes with row 0 and index 1 with row 2 of Hr.Uks in the
        ''' checks.
        ''' </summary>
        Dim Uk() As FILE_IO_RT.Hri_Shgn_Data
        Dim Hr As Uke_Hari_Data

        Sub Init()
            ' Uk and Hr must both be sized here, because the readers index Uk(u) and Hr.Ukg(u)
            ' with no checks of their own.
            ReDim Uk(1)
            For i As Integer = 0 To 1
                Uk(i).Init()
            Next
            Hr.Init()
        End Sub

        ''' <summary>
        ''' The checks of Chk_Genk_Rslt_Sr for member m (Hr.Ukg(m)) and side n: 0 to 3 bending,
        ''' shear, web shear, crack width, 4 shear in service (sub-check sw), 5 chloride, 6 fatigue
        ''' (sub-check sw), 7 shear fatigue. 0 passed, above 0 failed, -1 not checked.
        ''' </summary>
        Function Chk_Genk_Rslt(ByVal Index As Integer, ByVal m As Integer, ByVal n As Integer, Optional ByVal sw As Integer = 0) As Integer
            ' A zero mdAs on side n marks that side as not checked, so the check routine is never
            ' called for it.
            If Uk(m).mdAs(n) = 0 Then Return -1
            ' Row of Hr.Uks that the result grids show: 0 for the beam, 2 for the column.
            Dim j As Integer = 0
            ' Row 1 of Hr.Uks is never passed here. Member 0 uses row 0 and any other member uses
            ' row 2.
            If m <> 0 Then j = 2
            Return Chk_Genk_Rslt_Gk(Hr.Ukg(m), Hr.Uks.m_dSdsg(j, n), Uk(m).HTK.Kei, Index, n, sw)
        End Function

        ''' <summary>
        ''' Number of failures of check Index over both members and sides (frmRTList).
        ''' </summary>
        Function Chk_Genk_Rslt(ByVal Index As Integer) As Integer
            ' Only results above zero are summed. A -1 (not checked) adds nothing, so a fully
            ' unchecked point and a fully passed one both give 0.
            Dim rtn As Integer, ia As Integer = 0
            For m As Integer = 0 To 1
                For n As Integer = 0 To 1
                    ' Example: beam side 0 returns 1, column side 1 returns 2 and the rest return
                    ' 0 or -1, so the total is 3.
                    rtn = Chk_Genk_Rslt(Index, m, n)
                    If rtn > 0 Then ia += rtn
                Next
            Next
            Return ia
        End Function

        ''' <summary>
        ''' Number of failed checks for member m and side n, counting only the checks switched on in
        ''' row 0 of khn.sw_Cal_Gk.
        ''' </summary>
        Function Chk_Genk_Rslt_All(ByVal m As Integer, ByVal n As Integer) As Integer
            ' Index to column of khn.sw_Cal_Gk: 0 to 2 go to 0, 3 and 4 to 1, 5 to 4, 6 and 7 to
            ' 2. This count reads row 0 of the table.
            Dim idx_tmp() As Integer = {0, 0, 0, 1, 1, 4, 2, 2}
            Dim rtn As Integer, ia As Integer = 0
            For Index As Integer = 0 To 7
                If khn.sw_Cal_Gk(0, idx_tmp(Index)) <> 0 Then
                    ' sw is left at its default of 0, so Index 4 and 6 run their sub-check 0.
                    rtn = Chk_Genk_Rslt(Index, m, n)
                    If rtn > 0 Then ia += rtn
                End If
            Next
            Return ia
        End Function

        ''' <summary>
        ''' As Chk_Genk_Rslt_All over the checks that depend on the shear reinforcement: shear
        ''' capacity, shear in service and shear fatigue.
        ''' </summary>
        Function Chk_Genk_Rslt_Hky_All(ByVal m As Integer, ByVal n As Integer) As Integer
            ' The full eight-entry map is kept so it can be indexed by Index directly. Index 1
            ' reads column 0, Index 4 column 1 and Index 7 column 2.
            Dim idx_tmp() As Integer = {0, 0, 0, 1, 1, 4, 2, 2}
            Dim rtn As Integer, ia As Integer = 0
            ' Only these three checks are counted. A failure in any other check does not change
            ' this total.
            For Each Index As Integer In {1, 4, 7}
                If khn.sw_Cal_Gk(0, idx_tmp(Index)) <> 0 Then
                    rtn = Chk_Genk_Rslt(Index, m, n)
                    If rtn > 0 Then ia += rtn
                End If
            Next
            Return ia
        End Function
    End Structure

    Structure Uke_Hari_Data
        Dim Uks As Uke_PVal_Data
        Dim Ukg() As FILE_IO_RT.Selnovo_Genk_Data

        Sub Init()
            Uks.Init()
            ReDim Ukg(1)
            For i As Integer = 0 To 1
                Ukg(i).Init()
            Next
        End Sub
    End Structure

    ''' <summary>
    ''' Section forces of one point from HRp_Data_Uke.csv. Rows of the (3, 2) arrays: 0 the beam,
    ''' 1 the beam part acting on the column, 2 the column; columns are the sides.
    ''' </summary>
    Structure Uke_PVal_Data
        Dim m_iMeg(,) As Integer
        Dim m_iSeg(,) As Integer
        Dim m_dMdeg(,) As Double
        Dim m_dSdeg(,) As Double
        Dim m_dMdsg(,) As Double
        Dim m_dSdsg(,) As Double
        Dim m_dVpdsg(,) As Double
        Dim m_dVrdsg(,) As Double
        Dim m_dMehg(,) As Double
        Dim m_dSehg(,) As Double
        Dim m_dS(,) As Double
        Dim m_dMhhg() As Double
        Dim m_dShhg() As Double
        Dim m_iSrsm() As Integer
        Dim m_iSrss() As Integer
        Dim m_dSTTKm() As Double
        Dim m_dSRKjm() As Double
        Dim m_dSmTKm() As Double
        Dim m_dSTTKs() As Double
        Dim m_dSRKjs() As Double
        Dim m_dSmTKs() As Double

        Sub Init()
            ReDim m_iMeg(2, 1), m_iSeg(2, 1), m_dMdeg(2, 1), m_dSdeg(2, 1), m_dMdsg(2, 1), m_dSdsg(2, 1)
            ReDim m_dVpdsg(2, 1), m_dVrdsg(2, 1), m_dMehg(2, 1), m_dSehg(2, 1), m_dS(15, 1)
            ReDim m_dMhhg(1), m_dShhg(1), m_iSrsm(1), m_iSrss(1)
            ReDim m_dSTTKm(1), m_dSRKjm(1), m_dSmTKm(1), m_dSTTKs(1), m_dSRKjs(1), m_dSmTKs(1)
        End Sub
    End Structure

    ''' <summary>
    ''' Reads HRp_Data_Uke.csv into Uke, laid out as HRp_Data_Syk.csv: a skipped line, the counts
    ''' np(0), np(1), np(2), then per point for rows 0 to 2 and sides 0 and 1: m_iSeg, m_iMeg /
    ''' m_dSdeg, m_dMdeg / m_dSdsg, m_dMdsg, m_dVpdsg, m_dVrdsg / m_dSehg, m_dMehg; then 16 lines
    ''' of m_dS; then per side: m_iSrsm, m_iSrss / m_dMhhg, m_dShhg / m_dSTTKm, m_dSRKjm, m_dSmTKm
    ''' / m_dSTTKs, m_dSRKjs, m_dSmTKs. Returns 1 on any failure.
    ''' </summary>
    Public Function Read_HRpData_Uk() As Integer
        Dim i, j, k As Integer
        Dim line_s() As String

        ' Resets np before anything is read. jbp is only replaced later, by Init_jbp.
        Uke.Init()
        Try
            Using reader As New System.IO.StreamReader("HRp_Data_Uke.csv", System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' The first line is read and thrown away. At end of file ReadLine gives Nothing,
                ' Split then throws, and the Catch turns that into a return of 1.
                line_s = reader.ReadLine().Split(",")
                line_s = reader.ReadLine().Split(",")
                For i = 0 To 2
                    ' Val reads the leading number of the field and gives 0 for text. A short line
                    ' throws when it is indexed and ends the read with 1.
                    Uke.np(i) = Val(line_s(i))
                Next
                ' Must follow the count line, because it sizes jbp from np(2).
                Uke.Init_jbp()

                ' Each point takes 24 lines of rows and sides, then 16 lines of m_dS, then 8 lines
                ' per side pair, 48 lines in all. np(2)=2 therefore needs 2 + 96 lines.
                For i = 0 To Uke.np(2) - 1
                    For j = 0 To 2
                        For k = 0 To 1
                            line_s = reader.ReadLine().Split(",")
                            ' The first field goes to m_iSeg and the second to m_iMeg, and each
                            ' later line is also read by position.
                            Uke.jbp(i).Hr.Uks.m_iSeg(j, k) = Val(line_s(0))
                            Uke.jbp(i).Hr.Uks.m_iMeg(j, k) = Val(line_s(1))
                            line_s = reader.ReadLine().Split(",")
                            Uke.jbp(i).Hr.Uks.m_dSdeg(j, k) = Val(line_s(0))
                            Uke.jbp(i).Hr.Uks.m_dMdeg(j, k) = Val(line_s(1))
                            line_s = reader.ReadLine().Split(",")
                            Uke.jbp(i).Hr.Uks.m_dSdsg(j, k) = Val(line_s(0))
                            Uke.jbp(i).Hr.Uks.m_dMdsg(j, k) = Val(line_s(1))
                            Uke.jbp(i).Hr.Uks.m_dVpdsg(j, k) = Val(line_s(2))
                            Uke.jbp(i).Hr.Uks.m_dVrdsg(j, k) = Val(line_s(3))
                            line_s = reader.ReadLine().Split(",")
                            Uke.jbp(i).Hr.Uks.m_dSehg(j, k) = Val(line_s(0))
                            Uke.jbp(i).Hr.Uks.m_dMehg(j, k) = Val(line_s(1))
                        Next
                    Next
                    ' Row k of m_dS, 0 to 15, takes its two sides from the first two fields.
                    For k = 0 To 15
                        line_s = reader.ReadLine().Split(",")
                        Uke.jbp(i).Hr.Uks.m_dS(k, 0) = Val(line_s(0))
                        Uke.jbp(i).Hr.Uks.m_dS(k, 1) = Val(line_s(1))
                    Next
                    For k = 0 To 1
                        line_s = reader.ReadLine().Split(",")
                        Uke.jbp(i).Hr.Uks.m_iSrsm(k) = Val(line_s(0))
                        Uke.jbp(i).Hr.Uks.m_iSrss(k) = Val(line_s(1))
                        line_s = reader.ReadLine().Split(",")
                        Uke.jbp(i).Hr.Uks.m_dMhhg(k) = Val(line_s(0))
                        Uke.jbp(i).Hr.Uks.m_dShhg(k) = Val(line_s(1))
                        line_s = reader.ReadLine().Split(",")
                        Uke.jbp(i).Hr.Uks.m_dSTTKm(k) = Val(line_s(0))
                        Uke.jbp(i).Hr.Uks.m_dSRKjm(k) = Val(line_s(1))
                        Uke.jbp(i).Hr.Uks.m_dSmTKm(k) = Val(line_s(2))
                        line_s = reader.ReadLine().Split(",")
                        Uke.jbp(i).Hr.Uks.m_dSTTKs(k) = Val(line_s(0))
                        Uke.jbp(i).Hr.Uks.m_dSRKjs(k) = Val(line_s(1))
                        Uke.jbp(i).Hr.Uks.m_dSmTKs(k) = Val(line_s(2))
                    Next
                Next
                ' The Using block closes the reader on the exception path too.
                reader.Close()
            End Using
        Catch ex As Exception
            ' Any failure returns 1, including a missing file, a short line or an early end of
            ' file. Uke keeps whatever it had filled before the failure.
            Return 1
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Reads Uke_shgn.csv, laid out as Syk_shgn.csv without the PC fields: sw_TKK, a skipped
    ''' line, then per point and member: m_it, m_db, m_dh, m_dbr, m_dhr, m_dbw, m_dht / per side
    ''' TKDan and TKDan lines of TKDN, TKKN / YKBh(0), YKBh(1) / JKBh / JKTK / HTK TKei, Pich,
    ''' Angl, Cple. Uke.jbp must already hold np(2) points (Read_HRpData_Uk).
    ''' </summary>
    Public Function Read_HriShgn_Uk() As Integer
        Dim n, u, ix, sb As Integer
        Dim c_line() As String
        Try
            ' Does not reset Uke. It writes into the points sized by Read_HRpData_Uk.
            Using objReader As New System.IO.StreamReader("Uke_shgn.csv", System.Text.Encoding.GetEncoding("Shift-JIS"))
                c_line = objReader.ReadLine().Split(",")
                Uke.sw_TKK = Val(c_line(0))
                ' The second line is read and skipped.
                c_line = objReader.ReadLine().Split(",")

                For n = 0 To Uke.np(2) - 1
                    For u = 0 To 1
                        c_line = objReader.ReadLine().Split(",")
                        Uke.jbp(n).Uk(u).m_it = Val(c_line(0))
                        Uke.jbp(n).Uk(u).m_db = Val(c_line(1))
                        Uke.jbp(n).Uk(u).m_dh = Val(c_line(2))
                        Uke.jbp(n).Uk(u).m_dbr = Val(c_line(3))
                        Uke.jbp(n).Uk(u).m_dhr = Val(c_line(4))
                        Uke.jbp(n).Uk(u).m_dbw = Val(c_line(5))
                        Uke.jbp(n).Uk(u).m_dht = Val(c_line(6))
                        For ix = 0 To 1
                            c_line = objReader.ReadLine().Split(",")
                            Uke.jbp(n).Uk(u).TKDan(ix) = Val(c_line(0))
                            ' The layer count just read sets how many bar lines follow. A count of
                            ' 0 or less reads none, and the next line is the YKBh line.
                            For sb = 0 To Uke.jbp(n).Uk(u).TKDan(ix) - 1
                                c_line = objReader.ReadLine().Split(",")
                                Uke.jbp(n).Uk(u).TKDN(ix, sb) = Val(c_line(0))
                                Uke.jbp(n).Uk(u).TKKN(ix, sb) = Val(c_line(1))
                            Next
                        Next
                        c_line = objReader.ReadLine().Split(",")
                        Uke.jbp(n).Uk(u).YKBh(0) = Val(c_line(0))
                        Uke.jbp(n).Uk(u).YKBh(1) = Val(c_line(1))
                        c_line = objReader.ReadLine().Split(",")
                        Uke.jbp(n).Uk(u).JKBh(0) = Val(c_line(0))
                        Uke.jbp(n).Uk(u).JKBh(1) = Val(c_line(1))
                        c_line = objReader.ReadLine().Split(",")
                        Uke.jbp(n).Uk(u).JKTK(0) = Val(c_line(0))
                        Uke.jbp(n).Uk(u).JKTK(1) = Val(c_line(1))
                        ' Runs only after the layer lines, YKBh, JKBh and JKTK of this member have
                        ' been read, and before its stirrup line.
                        Uke.jbp(n).Uk(u).Cal_dy(Uke.jbp(n).Uk(u).m_dhr)

                        c_line = objReader.ReadLine().Split(",")
                        Uke.jbp(n).Uk(u).HTK.TKei = Val(c_line(0))
                        Uke.jbp(n).Uk(u).HTK.Pich = Val(c_line(1))
                        Uke.jbp(n).Uk(u).HTK.Angl = Val(c_line(2))
                        Uke.jbp(n).Uk(u).HTK.Cple = Val(c_line(3))
                        ' A negative TKei skips the TKK lookup and sets Kei to 0. Example: TKei =
                        ' -1 gives Kei = 0.
                        If Uke.jbp(n).Uk(u).HTK.TKei >= 0 Then
                            Uke.jbp(n).Uk(u).HTK.Kei = TKK(Uke.jbp(n).Uk(u).HTK.TKei)
                        Else
                            Uke.jbp(n).Uk(u).HTK.Kei = 0.0#
                        End If
                        ' Needs Kei already set, so it stays after the lookup.
                        Uke.jbp(n).Uk(u).HTK.Cal_As()
                    Next
                Next
                objReader.Close()
            End Using
        Catch ex As Exception
            Return 1
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Reads Rslt_Data_Uke.csv, the file Print_Rslt_Uk writes; the line order must match it.
    ''' Uke.jbp must already hold np(2) points.
    ''' </summary>
    Public Function Read_Rslt_Uk() As Integer
        Dim j, u, i, k As Integer
        Dim s() As String
        Try
            Using sr As New System.IO.StreamReader("Rslt_Data_Uke.csv", System.Text.Encoding.GetEncoding("Shift-JIS"))
                s = sr.ReadLine().Split(","c)
                ' Unlike Read_HriShgn_Uk, the first line is kept as sw_TKK.
                Uke.sw_TKK = Val(s(0))
                s = sr.ReadLine().Split(","c)
                For i = 0 To 2
                    ' Overwrites the counts but does not resize jbp. A file with more points than
                    ' were allocated throws on indexing and returns 1.
                    Uke.np(i) = Val(s(i))
                Next
                For j = 0 To Uke.np(2) - 1
                    For u = 0 To 1
                        With Uke.jbp(j)
                            s = sr.ReadLine().Split(","c)
                            ' The With targets the array element itself, so these assignments land
                            ' in Uke.
                            .Uk(u).m_it = Val(s(0)) : .Uk(u).m_db = Val(s(1)) : .Uk(u).m_dh = Val(s(2)) : .Uk(u).m_dbr = Val(s(3))
                            .Uk(u).m_dhr = Val(s(4)) : .Uk(u).m_dbw = Val(s(5)) : .Uk(u).m_dht = Val(s(6))
                            For i = 0 To 1
                                s = sr.ReadLine().Split(","c)
                                .Uk(u).TKDan(i) = Val(s(0)) : .Uk(u).YKBh(i) = Val(s(1)) : .Uk(u).JKBh(i) = Val(s(2)) : .Uk(u).JKTK(i) = Val(s(3))
                                ' This second part of the side line carries derived values: m_dy,
                                ' mdy2, mdAs, mdpw, kkhg, Cchg and pwhg. They are stored as read
                                ' and are not recomputed here.
                                .Uk(u).m_dy(i) = Val(s(4)) : .Uk(u).mdy2(i) = Val(s(5)) : .Uk(u).mdAs(i) = Val(s(6)) : .Uk(u).mdpw(i) = Val(s(7))
                                .Uk(u).kkhg(i) = Val(s(8)) : .Uk(u).Cchg(i) = Val(s(9)) : .Uk(u).pwhg(i, 0) = Val(s(10)) : .Uk(u).pwhg(i, 1) = Val(s(11))
                                ' The TKDan read at the start of this same line sets the number of
                                ' bar lines. It must match the count Print_Rslt_Uk wrote.
                                For k = 0 To .Uk(u).TKDan(i) - 1
                                    s = sr.ReadLine().Split(","c)
                                    .Uk(u).TKDN(i, k) = Val(s(0)) : .Uk(u).TKKN(i, k) = Val(s(1)) : .Uk(u).DKEI(i, k) = Val(s(2)) : .Uk(u).DKED(i, k) = Val(s(3))
                                Next
                                s = sr.ReadLine().Split(","c)
                                .Uk(u).cfi(i) = Val(s(0)) : .Uk(u).Kmn(i) = Val(s(1)) : .Uk(u).Kmx(i) = Val(s(2))
                            Next
                            s = sr.ReadLine().Split(","c)
                            .Uk(u).HTK.TKei = Val(s(0)) : .Uk(u).HTK.Pich = Val(s(1)) : .Uk(u).HTK.Angl = Val(s(2)) : .Uk(u).HTK.Cple = Val(s(3))
                            ' Kei is taken from the file as written, with no TKK lookup. Ked and
                            ' Aws are restored as well.
                            .Uk(u).HTK.Kei = Val(s(4)) : .Uk(u).HTK.Ked = Val(s(5)) : .Uk(u).HTK.Aws = Val(s(6))
                            ' Ukg(u) is an array element passed ByRef, so the reader fills the
                            ' stored results in Uke directly.
                            Read_Rslt_Gk(sr, .Hr.Ukg(u))
                        End With
                    Next
                Next
                sr.Close()
            End Using
        Catch ex As Exception
            Return 1
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Writes Rslt_Data_Uke.csv: sw_TKK / np(0), np(1), np(2) / per point and member the Uk
    ''' section lines (as Print_Rslt_Sk writes Sk) and then the Ukg result lines (as it writes
    ''' Rng). The file is replaced; returns 1 when writing fails.
    ''' </summary>
    Public Function Print_Rslt_Uk() As Integer
        Dim j, u, i, k As Integer
        Dim buf As String
        Try
            ' False replaces any existing file. If writing fails, the file holds only the lines
            ' written before the failure.
            Using sw As New System.IO.StreamWriter("Rslt_Data_Uke.csv", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                sw.WriteLine(StrTool.ValToStr(Uke.sw_TKK, "0"))
                ' The counts line has three fields, and Read_Rslt_Uk reads three.
                sw.WriteLine(StrTool.ValToStr(Uke.np(0), "#0") & "," & StrTool.ValToStr(Uke.np(1), "#0") & "," & StrTool.ValToStr(Uke.np(2), "#0"))
                For j = 0 To Uke.np(2) - 1
                    For u = 0 To 1
                        With Uke.jbp(j).Uk(u)
                            buf = StrTool.ValToStr(.m_it, "#0") & "," & StrTool.ValToStr(.m_db, "###0.000") & "," & StrTool.ValToStr(.m_dh, "###0.000") & "," &
                                  StrTool.ValToStr(.m_dbr, "###0.000") & "," & StrTool.ValToStr(.m_dhr, "###0.000") & "," &
                                  StrTool.ValToStr(.m_dbw, "###0.000") & "," & StrTool.ValToStr(.m_dht, "###0.000")
                            sw.WriteLine(buf)
                            For i = 0 To 1
                                ' The twelve fields must stay in this order, because Read_Rslt_Uk
                                ' reads them by position 0 to 11.
                                buf = StrTool.ValToStr(.TKDan(i), "#0") & "," & StrTool.ValToStr(.YKBh(i), "#0.000") & "," & StrTool.ValToStr(.JKBh(i), "#0.000") & "," &
                                      StrTool.ValToStr(.JKTK(i), "#0.000") & "," & StrTool.ValToStr(.m_dy(i), "#0.000") & "," & StrTool.ValToStr(.mdy2(i), "#0.000") & "," &
                                      StrTool.ValToStr(.mdAs(i), "#0.000") & "," & StrTool.ValToStr(.mdpw(i), "#0.00000000") & "," &
                                      StrTool.ValToStr(.kkhg(i), "#0.00000000") & "," & StrTool.ValToStr(.Cchg(i), "#0.00000000") & "," &
                                      StrTool.ValToStr(.pwhg(i, 0), "#0.00000000") & "," & StrTool.ValToStr(.pwhg(i, 1), "#0.00000000")
                                sw.WriteLine(buf)
                                ' Writes exactly TKDan(i) bar lines, which the reader uses as its
                                ' loop bound.
                                For k = 0 To .TKDan(i) - 1
                                    buf = StrTool.ValToStr(.TKDN(i, k), "#0") & "," & StrTool.ValToStr(.TKKN(i, k), "#0") & "," &
                                          StrTool.ValToStr(.DKEI(i, k), "#0") & "," & StrTool.ValToStr(.DKED(i, k), "#0.00")
                                    sw.WriteLine(buf)
                                Next
                                ' Follows the bar lines of side i, matching the cfi line in the
                                ' reader.
                                sw.WriteLine(StrTool.ValToStr(.cfi(i), "#0.000") & "," & StrTool.ValToStr(.Kmn(i), "#0.000") & "," & StrTool.ValToStr(.Kmx(i), "#0.000"))
                            Next
                            buf = StrTool.ValToStr(.HTK.TKei, "#0") & "," & StrTool.ValToStr(.HTK.Pich, "#0.000") & "," & StrTool.ValToStr(.HTK.Angl, "#0.000") & "," &
                                  StrTool.ValToStr(.HTK.Cple, "#0.000") & "," & StrTool.ValToStr(.HTK.Kei, "#0.000") & "," &
                                  StrTool.ValToStr(.HTK.Ked, "#0.000") & "," & StrTool.ValToStr(.HTK.Aws, "#0.000")
                            sw.WriteLine(buf)
                        End With
                        ' Written straight after this member's stirrup line, the same place
                        ' Read_Rslt_Uk calls Read_Rslt_Gk.
                        Print_Rslt_Gk(sw, Uke.jbp(j).Hr.Ukg(u))
                    Next
                Next
                sw.Close()
            End Using
        Catch ex As Exception
            Return 1
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' The result lines of one Selnovo_Genk_Data in the order Print_Rslt_Sk writes Rng: per side
    ''' bending, shear, crack and service-shear lines; the chloride line; per side the fatigue
    ''' lines with their counted Nsh and Nss blocks.
    ''' </summary>
    Private Sub Print_Rslt_Gk(ByVal sw As System.IO.StreamWriter, ByVal g As FILE_IO_RT.Selnovo_Genk_Data)
        ' Writes 8 side lines, 1 chloride line, then 7 fixed lines per side plus Num(ic) and
        ' Nns(ic) counted lines. Example: Num=(2,0) and Nns=(1,1) give 23 + 4 = 27 lines.
        Dim ic, i As Integer
        For ic = 0 To 1
            ' Ten fields, read back by position 0 to 9 in Read_Rslt_Gk.
            sw.WriteLine(StrTool.ValToStr(g.m_dx(ic), "##0.000") & "," & StrTool.ValToStr(g.m_dkx(ic), "##0.000") & "," & StrTool.ValToStr(g.m_iEps(ic), "0") & "," &
                         StrTool.ValToStr(g.m_dEps(ic), "##0.000000") & "," & StrTool.ValToStr(g.m_dCx(ic, 0), "##0.000") & "," & StrTool.ValToStr(g.m_dCx(ic, 1), "##0.000") & "," &
                         StrTool.ValToStr(g.m_dCx(ic, 2), "##0.000") & "," & StrTool.ValToStr(g.m_dTps(ic), "##0.000") & "," & StrTool.ValToStr(g.m_dMud(ic), "##0.000") & "," &
                         StrTool.ValToStr(g.egMdMu(ic), "##0.000"))
            sw.WriteLine(StrTool.ValToStr(g.m_dM0(ic), "##0.000") & "," & StrTool.ValToStr(g.m_dBd(ic), "##0.000") & "," & StrTool.ValToStr(g.m_dBp(ic), "##0.000") & "," &
                         StrTool.ValToStr(g.m_dBn(ic), "##0.000") & "," & StrTool.ValToStr(g.m_dVcdeg(ic), "##0.000") & "," & StrTool.ValToStr(g.m_dVsdeg(ic), "##0.000") & "," &
                         StrTool.ValToStr(g.m_dVydeg(ic), "##0.000") & "," & StrTool.ValToStr(g.m_dVwdeg(ic), "##0.000") & "," & StrTool.ValToStr(g.egVdVyd(ic), "##0.000") & "," &
                         StrTool.ValToStr(g.egVdVwd(ic), "##0.000"))
            sw.WriteLine(StrTool.ValToStr(g.kksg(ic), "##0.000000") & "," & StrTool.ValToStr(g.jjsg(ic), "##0.000000") & "," & StrTool.ValToStr(g.Cjsg(ic), "##0.000") & "," &
                         StrTool.ValToStr(g.kkk1(ic), "##0.000") & "," & StrTool.ValToStr(g.kkk2(ic), "##0.000") & "," & StrTool.ValToStr(g.kkk3(ic), "##0.000") & "," &
                         StrTool.ValToStr(g.wlim(ic), "##0.000") & "," & StrTool.ValToStr(g.m_dSgck(ic), "##0.000") & "," & StrTool.ValToStr(g.m_dSgse(ic), "##0.000") & "," &
                         StrTool.ValToStr(g.m_dwsg(ic), "##0.000") & "," & StrTool.ValToStr(g.Cjkg(ic), "##0.000"))
            ' Two fields per side. This closes the four lines of each side.
            sw.WriteLine(StrTool.ValToStr(g.m_dVcdsg(ic), "##0.000") & "," & StrTool.ValToStr(g.m_dSgwds(ic), "##0.000"))
        Next
        ' A single line with no side index, written between the two side loops.
        sw.WriteLine(StrTool.ValToStr(g.m_dwl, "##0.000000") & "," & StrTool.ValToStr(g.Dd, "##0.000") & "," & StrTool.ValToStr(g.Cd, "##0.000") & "," & StrTool.ValToStr(g.CdClim, "##0.000"))
        For ic = 0 To 1
            sw.WriteLine(StrTool.ValToStr(g.Sgpehg(ic), "##0.000") & "," & StrTool.ValToStr(g.Sgcehg(ic), "##0.000") & "," & StrTool.ValToStr(g.Sgphhg(ic), "##0.000") & "," &
                         StrTool.ValToStr(g.Sgchhg(ic), "##0.000") & "," & StrTool.ValToStr(g.nnsh(ic), "####0.000") & "," & StrTool.ValToStr(g.nnss(ic), "####0.000"))
            ' The count goes on its own line so the reader knows how many Nsh lines follow. Zero
            ' writes none.
            sw.WriteLine(StrTool.ValToStr(g.Num(ic), "#0"))
            For i = 0 To g.Num(ic) - 1
                sw.WriteLine(StrTool.ValToStr(g.Nsh(ic, i), "#####0") & "," & StrTool.ValToStr(g.nmic(ic, i), "#####0") & "," & StrTool.ValToStr(g.nmis(ic, i), "#####0"))
            Next
            sw.WriteLine(StrTool.ValToStr(g.Bc(ic), "##0.000") & "," & StrTool.ValToStr(g.Njc(ic), "##0.000") & "," & StrTool.ValToStr(g.Njs(ic), "##0.000"))
            sw.WriteLine(StrTool.ValToStr(g.Fcrd(ic), "##0.000") & "," & StrTool.ValToStr(g.hgSgFcrd(ic), "##0.000") & "," & StrTool.ValToStr(g.Fsrd(ic), "##0.000") & "," &
                         StrTool.ValToStr(g.hgSgFsrd(ic), "##0.000"))
            sw.WriteLine(StrTool.ValToStr(g.Vpdhg(ic), "##0.000") & "," & StrTool.ValToStr(g.Vrdhg(ic), "##0.000") & "," & StrTool.ValToStr(g.Vcdhg(ic), "##0.000") & "," &
                         StrTool.ValToStr(g.Sgwpdhg(ic), "##0.000") & "," & StrTool.ValToStr(g.Sgwrdhg(ic), "##0.000"))
            ' Same scheme for the Nss lines. The reader uses this value as its loop bound.
            sw.WriteLine(StrTool.ValToStr(g.Nns(ic), "#0"))
            For i = 0 To g.Nns(ic) - 1
                sw.WriteLine(StrTool.ValToStr(g.Nss(ic, i), "#####0") & "," & StrTool.ValToStr(g.nsic(ic, i), "#####0") & "," & StrTool.ValToStr(g.nsis(ic, i), "#####0"))
            Next
            sw.WriteLine(StrTool.ValToStr(g.Nkc(ic), "##0.000") & "," & StrTool.ValToStr(g.Nks(ic), "##0.000") & "," & StrTool.ValToStr(g.Vrcdhg(ic), "##0.000") & "," &
                         StrTool.ValToStr(g.hgVrdVrcd(ic), "##0.000") & "," & StrTool.ValToStr(g.Fwsrd(ic), "##0.000") & "," & StrTool.ValToStr(g.hgSgFwsrd(ic), "##0.000"))
        Next
    End Sub

    ''' <summary>
    ''' Reads back the lines Print_Rslt_Gk writes.
    ''' </summary>
    Private Sub Read_Rslt_Gk(ByVal sr As System.IO.StreamReader, ByRef g As FILE_IO_RT.Selnovo_Genk_Data)
        ' g is filled in place. Its arrays are indexed directly and are not resized here.
        Dim ic, i As Integer
        Dim s() As String
        For ic = 0 To 1
            s = sr.ReadLine().Split(","c)
            ' m_iEps is written with format "0" and is read back through Val like the decimal
            ' fields.
            g.m_dx(ic) = Val(s(0)) : g.m_dkx(ic) = Val(s(1)) : g.m_iEps(ic) = Val(s(2)) : g.m_dEps(ic) = Val(s(3))
            g.m_dCx(ic, 0) = Val(s(4)) : g.m_dCx(ic, 1) = Val(s(5)) : g.m_dCx(ic, 2) = Val(s(6))
            g.m_dTps(ic) = Val(s(7)) : g.m_dMud(ic) = Val(s(8)) : g.egMdMu(ic) = Val(s(9))
            s = sr.ReadLine().Split(","c)
            g.m_dM0(ic) = Val(s(0)) : g.m_dBd(ic) = Val(s(1)) : g.m_dBp(ic) = Val(s(2)) : g.m_dBn(ic) = Val(s(3))
            g.m_dVcdeg(ic) = Val(s(4)) : g.m_dVsdeg(ic) = Val(s(5)) : g.m_dVydeg(ic) = Val(s(6)) : g.m_dVwdeg(ic) = Val(s(7))
            g.egVdVyd(ic) = Val(s(8)) : g.egVdVwd(ic) = Val(s(9))
            s = sr.ReadLine().Split(","c)
            g.kksg(ic) = Val(s(0)) : g.jjsg(ic) = Val(s(1)) : g.Cjsg(ic) = Val(s(2)) : g.kkk1(ic) = Val(s(3)) : g.kkk2(ic) = Val(s(4)) : g.kkk3(ic) = Val(s(5))
            g.wlim(ic) = Val(s(6)) : g.m_dSgck(ic) = Val(s(7)) : g.m_dSgse(ic) = Val(s(8)) : g.m_dwsg(ic) = Val(s(9)) : g.Cjkg(ic) = Val(s(10))
            s = sr.ReadLine().Split(","c)
            g.m_dVcdsg(ic) = Val(s(0)) : g.m_dSgwds(ic) = Val(s(1))
        Next
        s = sr.ReadLine().Split(","c)
        g.m_dwl = Val(s(0)) : g.Dd = Val(s(1)) : g.Cd = Val(s(2)) : g.CdClim = Val(s(3))
        For ic = 0 To 1
            s = sr.ReadLine().Split(","c)
            g.Sgpehg(ic) = Val(s(0)) : g.Sgcehg(ic) = Val(s(1)) : g.Sgphhg(ic) = Val(s(2)) : g.Sgchhg(ic) = Val(s(3)) : g.nnsh(ic) = Val(s(4)) : g.nnss(ic) = Val(s(5))
            s = sr.ReadLine().Split(","c)
            ' This count sets how many lines are consumed. A value that differs from the written
            ' one shifts every later field of this point and of the points after it.
            g.Num(ic) = Val(s(0))
            For i = 0 To g.Num(ic) - 1
                s = sr.ReadLine().Split(","c)
                g.Nsh(ic, i) = Val(s(0)) : g.nmic(ic, i) = Val(s(1)) : g.nmis(ic, i) = Val(s(2))
            Next
            s = sr.ReadLine().Split(","c)
            g.Bc(ic) = Val(s(0)) : g.Njc(ic) = Val(s(1)) : g.Njs(ic) = Val(s(2))
            s = sr.ReadLine().Split(","c)
            g.Fcrd(ic) = Val(s(0)) : g.hgSgFcrd(ic) = Val(s(1)) : g.Fsrd(ic) = Val(s(2)) : g.hgSgFsrd(ic) = Val(s(3))
            s = sr.ReadLine().Split(","c)
            g.Vpdhg(ic) = Val(s(0)) : g.Vrdhg(ic) = Val(s(1)) : g.Vcdhg(ic) = Val(s(2)) : g.Sgwpdhg(ic) = Val(s(3)) : g.Sgwrdhg(ic) = Val(s(4))
            s = sr.ReadLine().Split(","c)
            ' The same rule applies to the Nss block: the count must equal the number of lines
            ' that Print_Rslt_Gk wrote after it.
            g.Nns(ic) = Val(s(0))
            For i = 0 To g.Nns(ic) - 1
                s = sr.ReadLine().Split(","c)
                g.Nss(ic, i) = Val(s(0)) : g.nsic(ic, i) = Val(s(1)) : g.nsis(ic, i) = Val(s(2))
            Next
            s = sr.ReadLine().Split(","c)
            ' The last line of each side. After side 1, the stream is positioned at the next
            ' member's section line.
            g.Nkc(ic) = Val(s(0)) : g.Nks(ic) = Val(s(1)) : g.Vrcdhg(ic) = Val(s(2)) : g.hgVrdVrcd(ic) = Val(s(3)) : g.Fwsrd(ic) = Val(s(4)) : g.hgSgFwsrd(ic) = Val(s(5))
        Next
    End Sub

End Module

' Loads a section-data CSV into the shared Syk structure and returns 0 on success or 1 on any
' failure. Syk.np(2) and the jbp entries must already be set up before the call, because the file
' itself does not carry the member count. The first pass reads each member's geometry and bar rows
' and runs its Cal_ routines as soon as their inputs are present. After a skipped separator line,
' a second pass fills the per-side Hro section tables and derives wg from them.
Partial Module FILE_IO_Syk
    ''' <summary>
    ''' Shared module state that other modules read after this loader fills it.
    ''' </summary>
    Public Syk As Kihon_Syk_Data


    Public Function Read_HriShgn_Sk() As Integer


        Try

            ' The file name is relative, so it resolves against the current working directory.
            Using objReader As New System.IO.StreamReader("Syk_shgn.csv", System.Text.Encoding.GetEncoding("Shift-JIS"))
                Dim c_line() As String

                Dim sb, sh, ls, n, ix As Integer

                ' The first record holds only the switch value. Val turns any non-numeric text
                ' into 0 instead of throwing.
                c_line = objReader.ReadLine().Split(",")
                Syk.sw_TKK = Val(c_line(0))

                ' The second record is read only to move past it, and none of its fields are
                ' stored.
                c_line = objReader.ReadLine().Split(",")
                sh = Syk.np(0)

                ' Rows are read in a fixed order and located by position alone, so each extra or
                ' missing line shifts every later field.
                For n = 0 To Syk.np(2) - 1

                    c_line = objReader.ReadLine().Split(",")
                    Syk.jbp(n).Sk.m_it = Val(c_line(0))
                    Syk.jbp(n).Sk.m_db = Val(c_line(1))
                    Syk.jbp(n).Sk.m_dh = Val(c_line(2))
                    Syk.jbp(n).Sk.m_dbr = Val(c_line(3))
                    Syk.jbp(n).Sk.m_dhr = Val(c_line(4))
                    Syk.jbp(n).Sk.m_dbw = Val(c_line(5))
                    Syk.jbp(n).Sk.m_dht = Val(c_line(6))

                    ' Index 0 and 1 are the two sides. Each side has a header row, and TKDan in
                    ' that header says how many bar rows follow it.
                    For ix = 0 To 1

                        c_line = objReader.ReadLine().Split(",")
                        Syk.jbp(n).Sk.TKDan(ix) = Val(c_line(0))
                        Syk.jbp(n).PC.PCDN(ix) = Val(c_line(1))

                        Syk.jbp(n).PC.YKBh(ix) = Val(c_line(2))
                        Syk.jbp(n).PC.PCkty(ix) = Val(c_line(3))

                        ' If TKDan is 0 or negative, the loop does not run and no bar rows are
                        ' read for that side.
                        For sb = 0 To Syk.jbp(n).Sk.TKDan(ix) - 1
                            c_line = objReader.ReadLine().Split(",")
                            Syk.jbp(n).Sk.TKDN(ix, sb) = Val(c_line(0))
                            Syk.jbp(n).Sk.TKKN(ix, sb) = Val(c_line(1))
                        Next sb

                    Next ix


                    '***** (2018/07/03)
                    Syk.jbp(n).PC.Cal_Cjsg(Syk.jbp(n).Sk.m_dhr, khn.sw_TK_KBR)


                    ' Cal_Cjsg has already run by this point, so the values on the next three rows
                    ' cannot affect its result.
                    c_line = objReader.ReadLine().Split(",")
                    Syk.jbp(n).Sk.YKBh(0) = Val(c_line(0))
                    Syk.jbp(n).Sk.YKBh(1) = Val(c_line(1))


                    c_line = objReader.ReadLine().Split(",")
                    Syk.jbp(n).Sk.JKBh(0) = Val(c_line(0))
                    Syk.jbp(n).Sk.JKBh(1) = Val(c_line(1))

                    c_line = objReader.ReadLine().Split(",")
                    Syk.jbp(n).Sk.JKTK(0) = Val(c_line(0))
                    Syk.jbp(n).Sk.JKTK(1) = Val(c_line(1))

                    ' Both Cal_dy calls depend on the JKTK values from the previous row, so they
                    ' must stay after it.
                    Syk.jbp(n).Sk.Cal_dy((Syk.jbp(n).Sk.m_dhr))
                    Syk.jbp(n).PC.Cal_dy((Syk.jbp(n).Sk.m_dhr))

                    c_line = objReader.ReadLine().Split(",")
                    Syk.jbp(n).Sk.HTK.TKei = Val(c_line(0))
                    Syk.jbp(n).Sk.HTK.Pich = Val(c_line(1))
                    Syk.jbp(n).Sk.HTK.Angl = Val(c_line(2))
                    Syk.jbp(n).Sk.HTK.Cple = Val(c_line(3))

                    ' A negative TKei means no table lookup is done, and Kei is set to zero.
                    If (Syk.jbp(n).Sk.HTK.TKei >= 0) Then
                        Syk.jbp(n).Sk.HTK.Kei = TKK(Syk.jbp(n).Sk.HTK.TKei)
                    Else
                        Syk.jbp(n).Sk.HTK.Kei = 0.0#
                    End If

                    Syk.jbp(n).Sk.HTK.Cal_As()


                Next n

                '************************************************************************
                objReader.ReadLine()

                ' The second section lists members in the same order as the first, with nine rows
                ' for each side.
                For n = 0 To Syk.np(2) - 1

                    For ix = 0 To 1


                        c_line = objReader.ReadLine().Split(",")
                        For sb = 0 To 2
                            Syk.jbp(n).PC.Hro(ix).Ah(sb) = Val(c_line(sb))
                        Next sb

                        c_line = objReader.ReadLine().Split(",")
                        For sb = 0 To 2
                            Syk.jbp(n).PC.Hro(ix).yu(sb) = Val(c_line(sb))
                        Next sb

                        c_line = objReader.ReadLine().Split(",")
                        For sb = 0 To 2
                            Syk.jbp(n).PC.Hro(ix).yl(sb) = Val(c_line(sb))
                        Next sb

                        c_line = objReader.ReadLine().Split(",")
                        For sb = 0 To 2
                            Syk.jbp(n).PC.Hro(ix).ep(sb) = Val(c_line(sb))
                        Next sb

                        c_line = objReader.ReadLine().Split(",")
                        For sb = 0 To 2
                            Syk.jbp(n).PC.Hro(ix).Ih(sb) = Val(c_line(sb))
                        Next sb

                        c_line = objReader.ReadLine().Split(",")
                        For sb = 0 To 2
                            Syk.jbp(n).PC.Hro(ix).wu(sb) = Val(c_line(sb))
                        Next sb

                        c_line = objReader.ReadLine().Split(",")
                        For sb = 0 To 2
                            Syk.jbp(n).PC.Hro(ix).wl(sb) = Val(c_line(sb))
                        Next sb

                        c_line = objReader.ReadLine().Split(",")
                        For sb = 0 To 2
                            Syk.jbp(n).PC.Hro(ix).wp(sb) = Val(c_line(sb))
                        Next sb


                        c_line = objReader.ReadLine().Split(",")
                        For sb = 0 To 1
                            For ls = 0 To 2
                                ' The six values on this row map to Ay through index sb*3+ls. For
                                ' example, sb=1 and ls=2 takes column 5.
                                Syk.jbp(n).PC.Hro(ix).Ay(sb, ls) = Val(c_line(sb * 3 + ls))
                                ' PCkty(1) is divided by 1000 before it is subtracted. For
                                ' example, Ih=0.002, yu=0.5 and PCkty(1)=100 give 0.002/0.4=0.005.
                                Syk.jbp(n).PC.wg(ix, ls) = Syk.jbp(n).PC.Hro(ix).Ih(ls) / (Syk.jbp(n).PC.Hro(ix).yu(ls) - Syk.jbp(n).PC.PCkty(1) / 1000.0#)
                                ' Scaling by 1e9, rounding to a whole number and dividing back
                                ' keeps nine decimal places.
                                Syk.jbp(n).PC.wg(ix, ls) = Marume.rnd455(Syk.jbp(n).PC.wg(ix, ls) * 1000000000.0#, 0)
                                Syk.jbp(n).PC.wg(ix, ls) /= 1000000000.0#
                            Next ls
                        Next sb

                    Next ix

                Next n

                objReader.Close()
            End Using
            Return (0)

        Catch ex As Exception
            ' A short file or missing line makes ReadLine return Nothing, and a short row leaves
            ' Split with too few fields. Both throw and end up here, so Syk may be left partly
            ' filled.
            Return (1)
        End Try

    End Function


End Module

' Writes the stored calculation results to the comma-separated file Rslt_Data_Syk.csv in
' Shift-JIS, as one long stream of rows that a reader must take in exactly this order.
' Print_Rslt_Sk only reads module-level data (sw_TKK, np and the jbp array), so it has to run
' after that data is filled. Some loops have a fixed length. Others run for a count that is
' written on an earlier row, so a reader gets each count first and then reads that many rows.
' Blocks nest by j, then by side i or by ite and ic, and the 連結部 blocks are written only for j
' below np(0).
Imports System.IO

Partial Module FILE_IO_Syk

    ''' <summary>
    ''' Returns 0 once the file has been written and closed, and 1 if anything in the Try throws,
    ''' such as the file failing to open, the encoding lookup failing, or an array index out of
    ''' range in jbp. The exception is caught and not rethrown, so the return value is the caller's
    ''' only sign of failure. If it fails partway, Using still disposes the writer, which flushes
    ''' the rows already written, so a shortened file can be left on disk.
    ''' </summary>
    Function Print_Rslt_Sk() As Integer
        Try
            Dim buf As String
            ' The path is relative, so the file goes to the process's current directory. The
            ' second argument False replaces any existing file instead of appending to it.
            ' Shift-JIS is needed because many rows end with Japanese label text. On runtimes
            ' where that code page is not registered, GetEncoding throws, control goes to the
            ' Catch and the function returns 1.
            Using sw As StreamWriter = New StreamWriter("Rslt_Data_Syk.csv", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' The first row holds sw_TKK alone. Rows up to the PC row pass a third argument of
                ' 11 or 15 to ValToStr, and the rows from the HTK row onward call it with only a
                ' value and a format.
                buf = StrTool.ValToStr(sw_TKK, "0", 11)
                sw.WriteLine(buf)
                ' The second row holds the three np counts. np(2) bounds the j loop below and
                ' np(0) decides which j also get the 連結部 blocks, so a reader needs both values
                ' from this row before it can parse the rest.
                buf = StrTool.ValToStr(np(0), "#0", 11) & "," & StrTool.ValToStr(np(1), "#0", 11) & "," & StrTool.ValToStr(np(2), "#0", 11)
                sw.WriteLine(buf)
                '主桁部
                For j = 0 To np(2) - 1
                    ' Each j block starts with one row of seven Sk values: m_it as an integer and
                    ' the other six to three decimals.
                    buf = StrTool.ValToStr(jbp(j).Sk.m_it, "#0", 11) & "," & _
                    StrTool.ValToStr(jbp(j).Sk.m_db, "###0.000", 11) & "," & _
                    StrTool.ValToStr(jbp(j).Sk.m_dh, "###0.000", 11) & "," & _
                    StrTool.ValToStr(jbp(j).Sk.m_dbr, "###0.000", 11) & "," & _
                    StrTool.ValToStr(jbp(j).Sk.m_dhr, "###0.000", 11) & "," & _
                    StrTool.ValToStr(jbp(j).Sk.m_dbw, "###0.000", 11) & "," & _
                    StrTool.ValToStr(jbp(j).Sk.m_dht, "###0.000", 11)
                    sw.WriteLine(buf)
                    ' Two passes, i = 0 then 1. Each writes a 16-field row, then a run of rows
                    ' whose length depends on the data, then two fixed rows.
                    For i = 0 To 1
                        ' TKDan(i) is the first field here and is also the row count for the loop
                        ' just below, so a reader takes it from this row to know how many 4-field
                        ' rows follow. Fields 8 to 16 use eight decimals. The last four fields
                        ' come from Sr, not Sk, with pwhg written as column 0 then column 1.
                        buf = StrTool.ValToStr(jbp(j).Sk.TKDan(i), "#0", 11) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.YKBh(i), "#0.000", 11) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.JKBh(i), "#0.000", 11) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.JKTK(i), "#0.000", 11) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.m_dy(i), "#0.000", 11) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.mdy2(i), "#0.000", 11) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.mdAs(i), "#0.000", 11) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.mdpw(i), "#0.00000000", 15) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.kkhg(i), "#0.00000000", 15) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.Cchg(i), "#0.00000000", 15) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.pwhg(i, 0), "#0.00000000", 15) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.pwhg(i, 1), "#0.00000000", 15) & "," & _
                        StrTool.ValToStr(jbp(j).Sr.kkhg(i), "#0.00000000", 15) & "," & _
                        StrTool.ValToStr(jbp(j).Sr.Cchg(i), "#0.00000000", 15) & "," & _
                        StrTool.ValToStr(jbp(j).Sr.pwhg(i, 0), "#0.00000000", 15) & "," & _
                        StrTool.ValToStr(jbp(j).Sr.pwhg(i, 1), "#0.00000000", 15)
                        sw.WriteLine(buf)
                        ' Writes TKDan(i) rows. A count of zero or less writes none. Example:
                        ' TKDan(0)=3 and TKDan(1)=0 gives, for i=0, the 16-field row, three
                        ' 4-field rows, the cfi row and the PC row. For i=1 it gives the 16-field
                        ' row followed straight away by the cfi and PC rows.
                        For k = 0 To jbp(j).Sk.TKDan(i) - 1
                            buf = StrTool.ValToStr(jbp(j).Sk.TKDN(i, k), "#0", 11) & "," & _
                            StrTool.ValToStr(jbp(j).Sk.TKKN(i, k), "#0", 11) & "," & _
                            StrTool.ValToStr(jbp(j).Sk.DKEI(i, k), "#0", 11) & "," & _
                            StrTool.ValToStr(jbp(j).Sk.DKED(i, k), "#0.00", 11)
                            sw.WriteLine(buf)
                        Next
                        ' This fixed row of cfi, Kmn and Kmx follows the variable TKDN run and
                        ' closes it.
                        buf = StrTool.ValToStr(jbp(j).Sk.cfi(i), "#0.000", 11) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.Kmn(i), "#0.000", 11) & "," & _
                        StrTool.ValToStr(jbp(j).Sk.Kmx(i), "#0.000", 11)
                        sw.WriteLine(buf)
                        ' PC values for the same side i. PCDN and YKBh are written with "#0" as
                        ' integers and the other five to three decimals.
                        buf = StrTool.ValToStr(jbp(j).PC.PCDN(i), "#0", 11) & "," & _
                        StrTool.ValToStr(jbp(j).PC.YKBh(i), "#0", 11) & "," & _
                        StrTool.ValToStr(jbp(j).PC.m_dy(i), "#0.000", 11) & "," & _
                        StrTool.ValToStr(jbp(j).PC.mdy2(i), "#0.000", 11) & "," & _
                        StrTool.ValToStr(jbp(j).PC.m_dAs(i), "#0.000", 11) & "," & _
                        StrTool.ValToStr(jbp(j).PC.PCkty(i), "#0.000", 11) & "," & _
                        StrTool.ValToStr(jbp(j).PC.PC_dy(i), "#0.000", 11)
                        sw.WriteLine(buf)
                    Next
                    ' Written once per j, after both sides: seven HTK values followed by PC.Cjsg
                    ' and PC.Cjkg.
                    buf = StrTool.ValToStr(jbp(j).Sk.HTK.TKei, "#0") & "," & _
                    StrTool.ValToStr(jbp(j).Sk.HTK.Pich, "#0.000") & "," & _
                    StrTool.ValToStr(jbp(j).Sk.HTK.Angl, "#0.000") & "," & _
                    StrTool.ValToStr(jbp(j).Sk.HTK.Cple, "#0.000") & "," & _
                    StrTool.ValToStr(jbp(j).Sk.HTK.Kei, "#0.000") & "," & _
                    StrTool.ValToStr(jbp(j).Sk.HTK.Ked, "#0.000") & "," & _
                    StrTool.ValToStr(jbp(j).Sk.HTK.Aws, "#0.000") & "," & _
                    StrTool.ValToStr(jbp(j).PC.Cjsg, "#0.000") & "," & _
                    StrTool.ValToStr(jbp(j).PC.Cjkg, "#0.000")
                    sw.WriteLine(buf)
                    ' Two rows, k = 0 then 1, each with the three wg values of that k to six
                    ' decimals.
                    For k = 0 To 1
                        buf = StrTool.ValToStr(jbp(j).PC.wg(k, 0), "#####0.000000") & "," & _
                        StrTool.ValToStr(jbp(j).PC.wg(k, 1), "#####0.000000") & "," & _
                        StrTool.ValToStr(jbp(j).PC.wg(k, 2), "#####0.000000")
                        sw.WriteLine(buf)
                    Next
                    '主桁部
                    For ite = 0 To 1
                        ' Skg rows go out in pairs for ic = 0 then 1, with the bending row and
                        ' shear row interleaved: bending ic0, shear ic0, bending ic1, shear ic1.
                        ' The constant Japanese text in the last column labels each row.
                        For ic = 0 To 1
                            ' The bending row has eleven values before its label. m_iEps is
                            ' written with format "0" as an integer between the m_dkx and m_dEps
                            ' fields, and m_dEps has six decimals.
                            buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dx(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dkx(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_iEps(ic), "0") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dEps(ic), "##0.000000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dCx(ic, 0), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dCx(ic, 1), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dCx(ic, 2), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dTps(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dMud(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.egMdMu(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dMu(ic), "##0.000") & "," & _
                            "主桁部(ＰＣ)-終局-曲げ"
                            sw.WriteLine(buf)
                            ' The shear row has ten values before its label, ending with the two
                            ' eg ratios.
                            buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dM0(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dBd(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dBp(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dBn(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dVcdeg(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dVsdeg(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dVydeg(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dVwdeg(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.egVdVyd(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.egVdVwd(ic), "##0.000") & "," & _
                            "主桁部(ＰＣ)-終局-せん断"
                            sw.WriteLine(buf)
                        Next

                        ' Seven fixed rows, ic 0 to 6, each holding the pair m_dSg_ej(ic,0) and
                        ' m_dSg_ej(ic,1).
                        For ic = 0 To 6
                            buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dSg_ej(ic, 0), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dSg_ej(ic, 1), "##0.000")
                            sw.WriteLine(buf)
                        Next
                        ' m_iSg_hk is written alone on its row and then used as the row count of
                        ' the loop below.
                        buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_iSg_hk, "#0")
                        sw.WriteLine(buf)
                        ' Each row has nine fields. For ic = 0 then 1 it appends m_dGm_hk,
                        ' m_dMg_hk, m_dSg_hk(i,0,ic) and m_dSg_hk(i,1,ic), and m_dDSghk(i) comes
                        ' last. buf is reset to an empty string first because += builds on
                        ' whatever it holds.
                        For i = 0 To jbp(j).Hr(ite).Skg.m_iSg_hk - 1
                            buf = ""
                            For ic = 0 To 1
                                ' The trailing comma separates this group from the next, including
                                ' from m_dDSghk, which is appended after the loop. Without it, two
                                ' numbers would run together in one field.
                                buf += StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dGm_hk(i, ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dMg_hk(i, ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dSg_hk(i, 0, ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dSg_hk(i, 1, ic), "##0.000") & ","
                            Next
                            buf += StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dDSghk(i), "##0.000")
                            sw.WriteLine(buf)
                        Next
                        ' The order is (0,0), (1,0), (0,1), (1,1), so the first index changes
                        ' fastest. A reader has to use the same order.
                        buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dSg_c(0, 0), "##0.000") & "," & _
                        StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dSg_c(1, 0), "##0.000") & "," & _
                        StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dSg_c(0, 1), "##0.000") & "," & _
                        StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dSg_c(1, 1), "##0.000")
                        sw.WriteLine(buf)
                        ' Six fixed rows with one value each, m_dDSgej(0) to m_dDSgej(5).
                        For i = 0 To 5
                            buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dDSgej(i), "##0.000")
                            sw.WriteLine(buf)
                        Next
                        buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dDSgmax, "##0.000") & "," & _
                        StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dSgxp, "##0.000") & "," & _
                        StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dTaud, "##0.000") & "," & _
                        StrTool.ValToStr(jbp(j).Hr(ite).Skg.m_dSG_I, "##0.000")
                        sw.WriteLine(buf)
                        ' Skg chloride row: Dd, Cd and CdClim followed by the label.
                        buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.Dd, "##0.000") & "," & _
                        StrTool.ValToStr(jbp(j).Hr(ite).Skg.Cd, "##0.000") & "," & _
                        StrTool.ValToStr(jbp(j).Hr(ite).Skg.CdClim, "##0.000") & "," & _
                        "主桁部(ＰＣ)-塩化物イオン濃度"
                        sw.WriteLine(buf)
                        ' For ic = 0 then 1: a fatigue-bending row, then a count row and its rows
                        ' for each ic2, then the Bc and Fcrd rows. Here nnsh is written as an
                        ' integer with "########0", while the Rng and Skr nnsh values below keep
                        ' three decimals.
                        For ic = 0 To 1
                            buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.Sgcehg(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.Sgchhg(ic, 0), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.Sgchhg(ic, 1), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.nnsh(ic, 0), "########0") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.nnsh(ic, 1), "########0") & "," & _
                            "主桁部(ＰＣ)-疲労-曲げ"
                            sw.WriteLine(buf)
                            For ic2 = 0 To 1
                                ' This count row ends with a ",主桁部" label column. The Rng and Skr
                                ' count rows below hold the number alone.
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.Num(ic, ic2), "#0") & ",主桁部"
                                sw.WriteLine(buf)
                                ' Nsh is indexed by ic and i but not by ic2, so for the same i
                                ' both ic2 passes repeat the first column while nmic changes with
                                ' ic2. Example: Num(0,0)=2 and Num(0,1)=1 writes count 2 and two
                                ' rows, then count 1 and one row.
                                For i = 0 To jbp(j).Hr(ite).Skg.Num(ic, ic2) - 1
                                    buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.Nsh(ic, i), "#####0") & "," & _
                                    StrTool.ValToStr(jbp(j).Hr(ite).Skg.nmic(ic, i, ic2), "#####0")
                                    sw.WriteLine(buf)
                                Next
                            Next

                            ' Bc followed by Njc for columns 0 and 1.
                            buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.Bc(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.Njc(ic, 0), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.Njc(ic, 1), "##0.000")
                            sw.WriteLine(buf)
                            ' Fcrd for columns 0 and 1, then hgSgFcrd for columns 0 and 1.
                            buf = StrTool.ValToStr(jbp(j).Hr(ite).Skg.Fcrd(ic, 0), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.Fcrd(ic, 1), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.hgSgFcrd(ic, 0), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skg.hgSgFcrd(ic, 1), "##0.000")
                            sw.WriteLine(buf)
                        Next
                        ' Skr ultimate rows use the same interleaved ic order as Skg. The Skr
                        ' bending row does not write m_dMu, so it has ten values before the label,
                        ' one column fewer than the Skg bending row.
                        For ic = 0 To 1
                            buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dx(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dkx(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_iEps(ic), "0") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dEps(ic), "##0.000000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dCx(ic, 0), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dCx(ic, 1), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dCx(ic, 2), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dTps(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dMud(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.egMdMu(ic), "##0.000") & "," & _
                            "主桁部(鉄筋)-終局-曲げ"
                            sw.WriteLine(buf)
                            ' Same ten fields and formats as the Skg shear row, taken from Skr.
                            buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dM0(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dBd(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dBp(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dBn(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dVcdeg(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dVsdeg(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dVydeg(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dVwdeg(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.egVdVyd(ic), "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.egVdVwd(ic), "##0.000") & "," & _
                            "主桁部(鉄筋)-終局-せん断"
                            sw.WriteLine(buf)
                        Next

                        '連結部
                        If j < np(0) Then
                            ' For each ic, six rows in this order: Rng ultimate bending, Rng
                            ' ultimate shear, Rng crack, Rng serviceability shear, then the Skr
                            ' crack row and the Skr serviceability shear row for the same ic.
                            For ic = 0 To 1
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dx(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dkx(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_iEps(ic), "0") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dEps(ic), "##0.000000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dCx(ic, 0), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dCx(ic, 1), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dCx(ic, 2), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dTps(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dMud(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.egMdMu(ic), "##0.000") & "," & _
                                "連結部-終局-曲げ"
                                sw.WriteLine(buf)
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dM0(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dBd(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dBp(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dBn(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dVcdeg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dVsdeg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dVydeg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dVwdeg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.egVdVyd(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.egVdVwd(ic), "##0.000") & "," & _
                                "連結部-終局-せん断"
                                sw.WriteLine(buf)
                                ' kksg and jjsg have six decimals and the other nine values three,
                                ' followed by the label.
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.kksg(ic), "##0.000000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.jjsg(ic), "##0.000000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Cjsg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.kkk1(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.kkk2(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.kkk3(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.wlim(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dSgck(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dSgse(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dwsg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Cjkg(ic), "##0.000") & "," & _
                                "連結部-使用-曲げひび割れ"
                                sw.WriteLine(buf)
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dVcdsg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dSgwds(ic), "##0.000") & "," & _
                                "連結部-使用-せん断"
                                ' After the two Rng serviceability rows, the matching Skr rows for
                                ' the same ic come before ic moves on.
                                sw.WriteLine(buf)
                                '主桁部
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.kksg(ic), "##0.000000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.jjsg(ic), "##0.000000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Cjsg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.kkk1(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.kkk2(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.kkk3(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.wlim(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dSgck(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dSgse(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dwsg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Cjkg(ic), "##0.000") & "," & _
                                "主桁部(鉄筋)-使用-曲げひび割れ"
                                ' The Skr crack row uses the same eleven fields and formats as the
                                ' Rng crack row.
                                sw.WriteLine(buf)
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dVcdsg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dSgwds(ic), "##0.000") & "," & _
                                "主桁部(鉄筋)-使用-せん断"
                                sw.WriteLine(buf)

                            Next
                            ' After the ic loop, one Rng row: m_dwl to six decimals and the
                            ' chloride values Dd, Cd and CdClim.
                            buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.m_dwl, "##0.000000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Rng.Dd, "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Rng.Cd, "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Rng.CdClim, "##0.000") & "," & _
                            "連結部-塩化物イオン濃度"
                            sw.WriteLine(buf)
                            ' For ic = 0 then 1, two variable runs in turn: the fatigue-bending
                            ' row, the Num(ic) count and its rows, the Bc and Fcrd rows, the
                            ' fatigue-shear row, the Nns(ic) count and its rows, and a closing
                            ' row.
                            For ic = 0 To 1
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.Sgpehg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Sgcehg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Sgphhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Sgchhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.nnsh(ic), "####0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.nnss(ic), "####0.000") & "," & _
                                "連結部-疲労-曲げ"
                                sw.WriteLine(buf)
                                ' Num(ic) is written alone on its row and then used as the row
                                ' count of the loop below.
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.Num(ic), "#0")
                                sw.WriteLine(buf)
                                ' Three integer columns per row: Nsh, nmic and nmis. A count of
                                ' zero or less writes no rows.
                                For i = 0 To jbp(j).Hr(ite).Rng.Num(ic) - 1
                                    buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.Nsh(ic, i), "#####0") & "," & _
                                    StrTool.ValToStr(jbp(j).Hr(ite).Rng.nmic(ic, i), "#####0") & "," & _
                                    StrTool.ValToStr(jbp(j).Hr(ite).Rng.nmis(ic, i), "#####0")
                                    sw.WriteLine(buf)
                                Next
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.Bc(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Njc(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Njs(ic), "##0.000")
                                sw.WriteLine(buf)
                                ' Fcrd with hgSgFcrd, followed by Fsrd with hgSgFsrd.
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.Fcrd(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.hgSgFcrd(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Fsrd(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.hgSgFsrd(ic), "##0.000")
                                sw.WriteLine(buf)
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.Vpdhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Vrdhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Vcdhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Sgwpdhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Sgwrdhg(ic), "##0.000") & _
                                ",連結部-疲労-せん断"
                                sw.WriteLine(buf)
                                ' The second variable run starts with Nns(ic) alone on its row,
                                ' and Nns(ic) rows follow.
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.Nns(ic), "#0")
                                sw.WriteLine(buf)
                                For i = 0 To jbp(j).Hr(ite).Rng.Nns(ic) - 1
                                    buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.Nss(ic, i), "#####0") & "," & _
                                    StrTool.ValToStr(jbp(j).Hr(ite).Rng.nsic(ic, i), "#####0") & "," & _
                                           StrTool.ValToStr(jbp(j).Hr(ite).Rng.nsis(ic, i), "#####0")
                                    sw.WriteLine(buf)
                                Next
                                ' Six values close this ic. The next row belongs to ic+1 or, after
                                ' ic=1, to the Skr chloride row.
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Rng.Nkc(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Nks(ic), "##0.000") & "," & _
                                        StrTool.ValToStr(jbp(j).Hr(ite).Rng.Vrcdhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.hgVrdVrcd(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.Fwsrd(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Rng.hgSgFwsrd(ic), "##0.000")
                                sw.WriteLine(buf)
                            Next
                            ' From here the Skr block follows the Rng layout written after the ic
                            ' loop: the same row kinds, in the same order, with Skr's own Num and
                            ' Nns counts.
                            buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.m_dwl, "##0.000000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.Dd, "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.Cd, "##0.000") & "," & _
                            StrTool.ValToStr(jbp(j).Hr(ite).Skr.CdClim, "##0.000") & "," & _
                            "主桁部(鉄筋)-塩化物イオン濃度"
                            sw.WriteLine(buf)
                            For ic = 0 To 1
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.Sgpehg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Sgcehg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Sgphhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Sgchhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.nnsh(ic), "####0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.nnss(ic), "####0.000") & "," & _
                                    "主桁部(鉄筋)-疲労-曲げ"
                                sw.WriteLine(buf)
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.Num(ic), "#0")
                                sw.WriteLine(buf)
                                For i = 0 To jbp(j).Hr(ite).Skr.Num(ic) - 1
                                    buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.Nsh(ic, i), "#####0") & "," & _
                                    StrTool.ValToStr(jbp(j).Hr(ite).Skr.nmic(ic, i), "#####0") & "," & _
                                           StrTool.ValToStr(jbp(j).Hr(ite).Skr.nmis(ic, i), "#####0")
                                    sw.WriteLine(buf)
                                Next
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.Bc(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Njc(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Njs(ic), "##0.000")
                                sw.WriteLine(buf)
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.Fcrd(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.hgSgFcrd(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Fsrd(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.hgSgFsrd(ic), "##0.000")
                                sw.WriteLine(buf)
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.Vpdhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Vrdhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Vcdhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Sgwpdhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Sgwrdhg(ic), "##0.000") & _
                                    ",主桁部(鉄筋)-疲労-せん断"
                                sw.WriteLine(buf)
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.Nns(ic), "#0")
                                sw.WriteLine(buf)
                                For i = 0 To jbp(j).Hr(ite).Skr.Nns(ic) - 1
                                    buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.Nss(ic, i), "#####0") & "," & _
                                    StrTool.ValToStr(jbp(j).Hr(ite).Skr.nsic(ic, i), "#####0") & "," & _
                                           StrTool.ValToStr(jbp(j).Hr(ite).Skr.nsis(ic, i), "#####0")
                                    sw.WriteLine(buf)
                                Next
                                buf = StrTool.ValToStr(jbp(j).Hr(ite).Skr.Nkc(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Nks(ic), "##0.000") & "," & _
                                        StrTool.ValToStr(jbp(j).Hr(ite).Skr.Vrcdhg(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.hgVrdVrcd(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.Fwsrd(ic), "##0.000") & "," & _
                                StrTool.ValToStr(jbp(j).Hr(ite).Skr.hgSgFwsrd(ic), "##0.000")
                                sw.WriteLine(buf)
                            Next
                        End If
                    Next
                Next

                ' Close flushes the writer and closes the file. End Using then disposes it. On an
                ' exception path the Using still disposes the writer even though Close is never
                ' reached.
                sw.Close()
            End Using
        Catch ex As Exception
            ' Any failure inside the Try ends here, including the file failing to open.
            Return 1
        End Try
        ' Reached only when the Using block finished without an exception.
        Return 0
    End Function

End Module

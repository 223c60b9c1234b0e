' Loads a saved design file into the shared Blgdata structure and the Pile array. It reads a
' Shift-JIS text stream strictly line by line and parses mostly fixed-width numeric fields of 11
' characters with Mid and Val. Many lines are headings that are read and thrown away, and counts
' read early (pile grid size, point counts, record counts) decide how many lines later loops
' consume, so the read order must match the file exactly. The leading version number and two
' marker lines select older or optional layouts. After a full read, or after any exception,
' Copy_KuiData and Copy_Blgdata(Blgdata, Chk_Blg) run.
Option Strict Off
Option Explicit On

Imports AS_MSGBOX
Imports System.IO

Partial Module FILE_IO

    '=======================================================================
    '	名前	：	SELNOVO_GPW
    '	機能	：	ファイルの読込	(587)<port>
    '	引数	：	none
    '	戻り値	：	
    '	備考	：	587	昭和59年版	SELNOVO_GPW.BAS
    '=======================================================================
    Public Function OpenFileAs_pc2(ByVal FileName As String) As Object
        ' The function returns 0 only when every section below has been read. It returns 1 after
        ' the version refusal, after the single-pile refusal, or after any exception. The result
        ' is typed Object, but the only values it ever returns are the integers 0 and 1.
        Dim i As Integer                                    'I/Form_Initial
        Dim j As Integer                                    'I/Form_Initial
        Dim k As Integer                                    'I/Form_Initial
        Dim l As Integer                                    'I/Form_Initial
        Dim JCnt As Integer                                 'I/Form_Initial
        Dim INum As Integer                                 'I/Form_Initial
        Dim strbuf As String                                'I/Form_Initial
        Dim DtSek As Single                                 'I/Form_Initial

        ' Num is used twice: first as the index over the two Fsk data sets of each pile, then near
        ' the end as the count of PCBnd entries read from the file.
        Dim Num As Integer                                  'I/OpenFileAs_OpenKui
        Dim a As Integer                                    'I/OpenFileAs_OpenKui
        Dim b As Integer                                    'I/OpenFileAs_OpenKui

        ' m holds the highest level index read for each RC block, 2 for RC(0) and 1 for RC(1), and
        ' m - 1 is the highest HTK index read per Hr entry.
        Dim m As Integer                                    'I/OpenFileAs_Open_K2008
        ' The Catch block uses this flag to pick the error message. It is raised only for
        ' exceptions other than a missing file or a missing directory.
        Dim OpenErrorFlag As Integer = 0

        Try
            ' Using disposes the reader on every way out of the block, including the early Returns
            ' and any exception. Decoding as Shift-JIS is what lets the raw text lines (names,
            ' case names and the two marker lines) compare and store correctly.
            Using inFile As New StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))


                '******************************************************************************************
                'システムバージョンの読込
                '******************************************************************************************
                strbuf = inFile.ReadLine   'i  As String                 'I/OpenFileAs
                ' Val reads the leading number of the line and stops at the first character that
                ' cannot belong to a number, so "45100" gives 45100 and a line with no leading
                ' digits gives 0. DtSek is kept and tested again later to choose between older and
                ' newer layouts.
                DtSek = Val(strbuf)
                ' A file stamped with a higher number than the running system is refused. For
                ' example, a file stamped 46000 opened by a system whose SYS_VER_NUM is 45500
                ' shows the critical message and returns 1.
                If SYS_VER_NUM < DtSek Then
                    AS_MSG("開こうとしているファイルは" _
                            & vbCr & "現在使用しているシステムのバージョンよりも新しいバージョンで作成されたものです。" _
                            & vbCr & "本システムを最新版にしてから開いて下さい", MsgBoxStyle.Critical, "ファイルエラー", Nothing)
                    inFile.Close()
                    ' This return comes before any field of Blgdata is assigned, so Blgdata keeps
                    ' its previous contents, and neither copy routine nor the dirty-flag reset
                    ' runs.
                    Return 1
                End If

                '******************************************************************************************
                '基本データの読込
                '******************************************************************************************
                strbuf = inFile.ReadLine
                ' The name line is stored whole, with no fixed-width parsing, so it may hold any
                ' text the Shift-JIS decoder returns.
                Blgdata.Kihon.G_Name = strbuf

                strbuf = inFile.ReadLine
                ' Each numeric field is 11 characters wide. For a line such as "          2",
                ' Mid(strbuf, 1, 11) returns the whole field and Val turns it into 2, because
                ' leading blanks are ignored.
                Blgdata.Kihon.S_Syurui = Val(Mid(strbuf, 1, 11))
                ' S_Sekkei has no line in this layout and is always reset to 0 on load.
                Blgdata.Kihon.S_Sekkei = 0

                strbuf = inFile. _
                         ReadLine
                For j = 0 To 1
                    ' The two direction values share one line: j = 0 reads columns 1 to 11 and j =
                    ' 1 reads columns 12 to 22.
                    Blgdata.Kihon.S_Hoko(j) = Val(Mid(strbuf, 1 + (j * 11), 11))
                Next j

                strbuf = inFile.ReadLine
                Blgdata.Kihon.Fck_u = Val(Mid(strbuf, 1, 11))
                ' Mid returns an empty string when its start column lies past the end of the line,
                ' and Val of an empty string is 0, so any trailing field missing from a short line
                ' loads as 0.
                Blgdata.Kihon.Fck_s = Val(Mid(strbuf, 12, 11))
                ' The line length picks the layout. A line shorter than 70 characters is read as
                ' the three-field form: Fck_y copies Fck_u and Ddmax comes from column 23. A
                ' longer line carries Fck_y at column 23, which pushes Ddmax to column 34.
                If Len(strbuf) < 70 Then
                    Blgdata.Kihon.Fck_y = Blgdata.Kihon.Fck_u
                    Blgdata.Kihon.Ddmax = Val(Mid(strbuf, 23, 11))
                Else
                    Blgdata.Kihon.Fck_y = Val(Mid(strbuf, 23, 11))
                    Blgdata.Kihon.Ddmax = Val(Mid(strbuf, 34, 11))
                End If

                strbuf = inFile.ReadLine
                Blgdata.Kihon.UDanse = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.Ess = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.Fyk = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.Fuk = Val(Mid(strbuf, 1, 11))

                ' Esps and Espy have no lines of their own and always take the Ess value read just
                ' above.
                Blgdata.Kihon.Esps = Blgdata.Kihon.Ess
                Blgdata.Kihon.Espy = Blgdata.Kihon.Ess

                '******************************************************************************************
                '鋼材データの読込
                '******************************************************************************************

                For j = 0 To 1
                    strbuf = inFile.ReadLine
                    ' GanmaM is filled as two rows of three values, one line per row, using
                    ' columns 1, 12 and 23.
                    Blgdata.Gnk.GanmaM(j, 0) = Val(Mid(strbuf, 1, 11))
                    Blgdata.Gnk.GanmaM(j, 1) = Val(Mid(strbuf, 12, 11))
                    Blgdata.Gnk.GanmaM(j, 2) = Val(Mid(strbuf, 23, 11))
                Next j

                For j = 0 To 1
                    ' Each of the two GanmaF groups starts with a heading line that is read and
                    ' discarded before its data rows.
                    strbuf = inFile.ReadLine
                    ' Files stamped 45000 or higher carry 13 rows (k = 0 to 12) of four values per
                    ' group. Older files carry only 12 rows.
                    If DtSek >= 45000 Then
                        For k = 0 To 12
                            strbuf = inFile.ReadLine
                            Blgdata.Gnk.GanmaF(j, k, 0) = Val(Mid(strbuf, 1, 11))
                            Blgdata.Gnk.GanmaF(j, k, 1) = Val(Mid(strbuf, 12, 11))
                            Blgdata.Gnk.GanmaF(j, k, 2) = Val(Mid(strbuf, 23, 11))
                            Blgdata.Gnk.GanmaF(j, k, 3) = Val(Mid(strbuf, 34, 11))
                        Next k
                    Else
                        For k = 0 To 11
                            strbuf = inFile.ReadLine
                            Blgdata.Gnk.GanmaF(j, k, 0) = Val(Mid(strbuf, 1, 11))
                            Blgdata.Gnk.GanmaF(j, k, 1) = Val(Mid(strbuf, 12, 11))
                            Blgdata.Gnk.GanmaF(j, k, 2) = Val(Mid(strbuf, 23, 11))
                            Blgdata.Gnk.GanmaF(j, k, 3) = Val(Mid(strbuf, 34, 11))
                        Next k
                        ' After For k = 0 To 11 ends, k holds 12, so these four lines set row 12,
                        ' which older files do not contain, to 1.
                        Blgdata.Gnk.GanmaF(j, k, 0) = 1
                        Blgdata.Gnk.GanmaF(j, k, 1) = 1
                        Blgdata.Gnk.GanmaF(j, k, 2) = 1
                        Blgdata.Gnk.GanmaF(j, k, 3) = 1
                    End If
                    ' Rows 13 and 14 are never read from the file. In both layouts they are copies
                    ' of row 6 of the same group.
                    For k = 13 To 14
                        Blgdata.Gnk.GanmaF(j, k, 0) = Blgdata.Gnk.GanmaF(j, 6, 0)
                        Blgdata.Gnk.GanmaF(j, k, 1) = Blgdata.Gnk.GanmaF(j, 6, 1)
                        Blgdata.Gnk.GanmaF(j, k, 2) = Blgdata.Gnk.GanmaF(j, 6, 2)
                        Blgdata.Gnk.GanmaF(j, k, 3) = Blgdata.Gnk.GanmaF(j, 6, 3)
                    Next k
                Next j

                For j = 0 To 1
                    strbuf = inFile.ReadLine
                    For k = 0 To 5
                        ' The six GanmaI values of each group sit side by side on one line, at
                        ' columns 1, 12, 23, 34, 45 and 56.
                        Blgdata.Gnk.GanmaI(j, k) = Val(Mid(strbuf, 1 + k * 11, 11))
                    Next k
                Next j

                For j = 0 To 2
                    strbuf = inFile.ReadLine
                    ' GanmaB is three lines of four values each, at columns 1, 12, 23 and 34.
                    Blgdata.Gnk.GanmaB(j, 0) = Val(Mid(strbuf, 1, 11))
                    Blgdata.Gnk.GanmaB(j, 1) = Val(Mid(strbuf, 12, 11))
                    Blgdata.Gnk.GanmaB(j, 2) = Val(Mid(strbuf, 23, 11))
                    Blgdata.Gnk.GanmaB(j, 3) = Val(Mid(strbuf, 34, 11))
                Next j

                '******************************************************************************************
                '条件為部材データの読込
                '******************************************************************************************

                strbuf = inFile.ReadLine
                ' The read just above drops the section heading, and this line carries B_Length.
                strbuf = inFile.ReadLine
                Blgdata.Kihon.B_Length = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.B_Width = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.Jobu_Up = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.Jobu_Dw = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.W_Width = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.W_Cnd = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.W_JA(0) = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.W_JA(1) = Val(Mid(strbuf, 1, 11))

                ' Suishin_HK has no line in this layout and is always reset to 0 before the two
                ' Suishin values are read.
                Blgdata.Kihon.Suishin_HK = 0

                strbuf = inFile.ReadLine
                Blgdata.Kihon.F_Suishin = Val(Mid(strbuf, 1, 11))


                strbuf = inFile.ReadLine
                Blgdata.Kihon.B_Suishin = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.KobaiPos(0) = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.KobaiPos(1) = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                ' KuiCount(0) and KuiCount(1) are the two sizes of the pile grid. Every pile loop
                ' below runs from 1 to these counts, so they set how many lines the pile sections
                ' consume.
                Blgdata.Kihon.KuiCount(0) = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.KuiCount(1) = Val(Mid(strbuf, 1, 11))

                ' When this refusal fires, Blgdata is set back from Chk_Blg over the basic data and
                ' the Gnk factor arrays read above. The early return skips the copy calls and the
                ' dirty-flag reset at the end.
                If (Blgdata.Kihon.KuiCount(0) = 1) Or (Blgdata.Kihon.KuiCount(1) = 1) Then
                    AS_MSG("本システムは杭が１本のデータには対応していません", MsgBoxStyle.Critical, "データエラー", Nothing)
                    Copy_Blgdata(Chk_Blg, Blgdata)
                    inFile.Close()
                    Return 1
                End If

                ' The open reader is passed in, so whatever lines OpenFileAs_KuiPos consumes are
                ' skipped here, and the reads below resume where it stops. It only runs when
                ' neither grid count is 1.
                OpenFileAs_KuiPos(inFile, 0)

                strbuf = inFile.ReadLine
                ' One line carries four fields, and they land in two structures: Keta and SykKeta
                ' in Cal, and KuiHky in KuiSun.
                Blgdata.Cal.Keta = Val(Mid(strbuf, 1, 11))
                Blgdata.KuiSun.KuiHky = Val(Mid(strbuf, 12, 11))
                Blgdata.Cal.SykKeta = Val(Mid(strbuf, 23, 11))
                Blgdata.Cal.sw_Cal_As = Val(Mid(strbuf, 34, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.UkehariPos = Val(Mid(strbuf, 1, 11))

                ' A heading line precedes the two Fsk data sets. Within each set, the first of the
                ' next two reads is also a heading and only the second is parsed.
                strbuf = inFile.ReadLine
                For Num = 0 To 1
                    strbuf = inFile.ReadLine
                    strbuf = inFile.ReadLine
                    Blgdata.KuiSun.Denki_Ritsu(Num) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.KuiSun.Taiyo_Nensu(Num) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.KuiSun.Denki_Nensu(Num) = Val(Mid(strbuf, 1, 11))

                    ' The pile grid is walked with i as the outer index and j as the inner one,
                    ' both starting at 1. With KuiCount = 2 and 3, each Num pass reads six pile
                    ' blocks, so the two passes read twelve in all.
                    For i = 1 To Blgdata.Kihon.KuiCount(0)
                        For j = 1 To Blgdata.Kihon.KuiCount(1)
                            strbuf = inFile.ReadLine                            'I/OpenFileAs
                            strbuf = inFile.ReadLine                            'I/OpenFileAs
                            ' Of the two lines read for each pile, only the second is used. Its
                            ' first field is the point count Np.
                            Pile(i).KRow(j).Fsk(Num).Np = Val(Mid(strbuf, 1, 11))

                            ' Np lines follow, one per point, each holding four fields stored at
                            ' indexes 0 to Np - 1. An Np of 0 consumes no point lines.
                            For k = 0 To Pile(i).KRow(j).Fsk(Num).Np - 1
                                strbuf = inFile.ReadLine                        'I/OpenFileAs
                                Pile(i).KRow(j).Fsk(Num).LvHe(k) = Val(Mid(strbuf, 1, 11))
                                Pile(i).KRow(j).Fsk(Num).DVal(k) = Val(Mid(strbuf, 12, 11))
                                Pile(i).KRow(j).Fsk(Num).Bosk(k) = Val(Mid(strbuf, 23, 11))
                                Pile(i).KRow(j).Fsk(Num).LvSW(k) = Val(Mid(strbuf, 34, 11))

                            Next k
                        Next j
                    Next i
                Next Num

                strbuf = inFile.ReadLine                                'I/OpenFileAs
                ' The second pile pass reads the member data of each grid position in the same
                ' i-then-j order as the Fsk pass above.
                For i = 1 To Blgdata.Kihon.KuiCount(0)
                    For j = 1 To Blgdata.Kihon.KuiCount(1)
                        ' Three lines are read for each pile, and only the third, which carries
                        ' kui(0), is parsed. The first two are headings.
                        strbuf = inFile.ReadLine                            'I/OpenFileAs
                        strbuf = inFile.ReadLine                            'I/OpenFileAs
                        strbuf = inFile.ReadLine                            'I/OpenFileAs

                        Pile(i).KRow(j).Kui.kui(0) = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile. _
                                 ReadLine
                        Pile(i).KRow(j).Kui.kui(1) = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile. _
                                 ReadLine
                        Pile(i).KRow(j).Kui.length = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile. _
                                 ReadLine
                        Pile(i).KRow(j).Kui.Keisya = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile. _
                                 ReadLine
                        Pile(i).KRow(j).Kui.Kuikei = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile. _
                                 ReadLine
                        Pile(i).KRow(j).Kui.Atsusa(0) = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile. _
                                 ReadLine
                        Pile(i).KRow(j).Kui.Atsusa(1) = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile. _
                                 ReadLine
                        Pile(i).KRow(j).Kui.HenkaPos = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile.ReadLine

                        ' When Ktlog is greater than 0, three more lines follow and are skipped
                        ' without being stored. When it is 0 or negative, no extra lines are read.
                        Pile(i).KRow(j).Kui.Ktlog = Val(Mid(strbuf, 1, 11))
                        If Pile(i).KRow(j).Kui.Ktlog > 0 Then
                            strbuf = inFile.ReadLine
                            strbuf = inFile.ReadLine
                            strbuf = inFile.ReadLine
                        End If

                        strbuf = inFile.ReadLine
                        Pile(i).KRow(j).Kui.m_dEss = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile.ReadLine
                        Pile(i).KRow(j).Kui.m_dEjt = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile.ReadLine
                        ' Jtn_N is the count of lines that follow, each holding JtnHyoko and
                        ' Jtn_Hnti at columns 1 and 12, stored at indexes 0 to Jtn_N - 1.
                        Pile(i).KRow(j).Kui.Jtn_N = Val(Mid(strbuf, 1, 11))

                        For k = 0 To Pile(i).KRow(j).Kui.Jtn_N - 1
                            strbuf = inFile.ReadLine
                            Pile(i).KRow(j).Kui.JtnHyoko(k) = Val(Mid(strbuf, 1, 11))
                            Pile(i).KRow(j).Kui.Jtn_Hnti(k) = Val(Mid(strbuf, 12, 11))
                        Next k

                        strbuf = inFile.ReadLine
                        Pile(i).KRow(j).Kui.sw_JCl = Val(Mid(strbuf, 1, 11))


                        strbuf = inFile.ReadLine
                        ' This one line feeds two parts of the same pile entry: P_Jiju, J_Jiju and
                        ' W_Jiju go to Kui, and H_Jiju at column 23 goes to Hky.
                        Pile(i).KRow(j).Kui.P_Jiju = Val(Mid(strbuf, 1, 11))
                        Pile(i).KRow(j).Kui.J_Jiju = Val(Mid(strbuf, 12, 11))
                        Pile(i).KRow(j).Hky.H_Jiju = Val(Mid(strbuf, 23, 11))
                        Pile(i).KRow(j).Kui.W_Jiju = Val(Mid(strbuf, 34, 11))


                        ' A heading is skipped, and the line after it carries sw_Hokyo.
                        strbuf = inFile.ReadLine
                        strbuf = inFile.ReadLine

                        Pile(i).KRow(j).Hky.sw_Hokyo = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile.ReadLine

                        Pile(i).KRow(j).Hky.Hyoko(0) = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile.ReadLine

                        Pile(i).KRow(j).Hky.Hyoko(1) = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile.ReadLine

                        Pile(i).KRow(j).Hky.Atsu_C = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile.ReadLine
                        ' Three Hky fields share this line, at columns 1, 12 and 23.
                        Pile(i).KRow(j).Hky.Atsu_S = Val(Mid(strbuf, 1, 11))
                        Pile(i).KRow(j).Hky.sw_Kei_S = Val(Mid(strbuf, 12, 11))
                        Pile(i).KRow(j).Hky.KuiKei_S = Val(Mid(strbuf, 23, 11))

                        strbuf = inFile.ReadLine
                        Pile(i).KRow(j).Hky.m_dEss = Val(Mid(strbuf, 1, 11))

                        strbuf = inFile.ReadLine
                        ' A heading is skipped, and the next line gives Doso.Np, the number of
                        ' layers of this pile.
                        strbuf = inFile.ReadLine

                        Pile(i).KRow(j).Doso.Np = Val(Mid(strbuf, 1, 11))

                        ' Doso arrays are filled from index 1, and each layer takes eight lines,
                        ' one value per line. With Np = 3, this loop consumes 24 lines for that
                        ' pile.
                        For k = 1 To Pile(i).KRow(j).Doso.Np
                            strbuf = inFile.ReadLine
                            Pile(i).KRow(j).Doso.Hyoko(k) = Val(Mid(strbuf, 1, 11))

                            strbuf = inFile.ReadLine
                            Pile(i).KRow(j).Doso.C0(k) = Val(Mid(strbuf, 1, 11))

                            strbuf = inFile.ReadLine
                            Pile(i).KRow(j).Doso.kz(k) = Val(Mid(strbuf, 1, 11))

                            strbuf = inFile.ReadLine
                            Pile(i).KRow(j).Doso.CKjun(k) = Val(Mid(strbuf, 1, 11))

                            strbuf = inFile.ReadLine
                            Pile(i).KRow(j).Doso.khCal(k) = Val(Mid(strbuf, 1, 11))

                            strbuf = inFile.ReadLine
                            Pile(i).KRow(j).Doso.N0(k) = Val(Mid(strbuf, 1, 11))

                            strbuf = inFile.ReadLine
                            ' KH and E0 are read from fields 21 characters wide rather than the
                            ' usual 11.
                            Pile(i).KRow(j).Doso.KH(k) = Val(Mid(strbuf, 1, 21))

                            strbuf = inFile.ReadLine
                            Pile(i).KRow(j).Doso.E0(k) = Val(Mid(strbuf, 1, 21))

                        Next k
                    Next j
                Next i

                '********************************************************************
                '条件	S63.06.22

                strbuf = inFile.ReadLine
                ' From here on the fields belong to Blgdata as a whole rather than to individual
                ' piles.
                Blgdata.KuiSun.KuiUme = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.KuiSun.KuiTob = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Cal.KuiTop = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Cal.JijuSW = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Cal.KuiBne = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Cal.Seko_H = Val(Mid(strbuf, 1, 11))

                strbuf = inFile. _
                         ReadLine
                ' Bunbo and the two alf values share one line, at columns 1, 12 and 23.
                Blgdata.Kihon.Bunbo = Val(Mid(strbuf, 1, 11))
                Blgdata.Kihon.alf(0) = Val(Mid(strbuf, 12, 11))
                Blgdata.Kihon.alf(1) = Val(Mid(strbuf, 23, 11))

                strbuf = inFile. _
                         ReadLine
                strbuf = inFile.ReadLine
                ' The line after the skipped heading carries HoH, and its fourth field, at column
                ' 34, is stored in Num(1).
                Blgdata.Kihon.HoH = Val(Mid(strbuf, 1, 11))
                JCnt = Val(Mid(strbuf, 12, 11))
                INum = Val(Mid(strbuf, 23, 11))
                Blgdata.Num(1) = Val(Mid(strbuf, 34, 11))

                strbuf = inFile. _
                         ReadLine
                strbuf = inFile. _
                         ReadLine
                ' Two lines are read, and only the second, which carries Jishin(0), is parsed.
                Blgdata.Kihon.Jishin(0) = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.HoT = Val(Mid(strbuf, 1, 11))
                JCnt = Val(Mid(strbuf, 12, 11))
                INum = Val(Mid(strbuf, 23, 11))
                ' This line mirrors the HoH line above: HoT comes from column 1, and the fourth
                ' field fills Num(0).
                Blgdata.Num(0) = Val(Mid(strbuf, 34, 11))

                strbuf = inFile.ReadLine
                strbuf = inFile.ReadLine
                Blgdata.Kihon.Jishin(1) = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                strbuf = inFile.ReadLine
                strbuf = inFile.ReadLine
                ' Of three consecutive reads, only the third is parsed, and it carries sw_Uke.
                Blgdata.Jobuko.PC.sw_Uke = Val(Mid(strbuf, 1, 11))

                For j = 0 To 6
                    strbuf = inFile.ReadLine
                    ' The seven Ukehari.a values come one per line, indexes 0 to 6.
                    Blgdata.Jobuko.PC.Ukehari.a(j) = Val(Mid(strbuf, 1, 11))
                Next j

                strbuf = inFile.ReadLine
                ' Hr.np is the count of lines that follow. Each holds an L and an H value, stored
                ' at indexes 0 to np - 1.
                Blgdata.Jobuko.PC.Hr.np = Val(Mid(strbuf, 1, 11))

                For j = 0 To Blgdata.Jobuko.PC.Hr.np - 1
                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.Hr.L(j) = Val(Mid(strbuf, 1, 11))
                    Blgdata.Jobuko.PC.Hr.H(j) = Val(Mid(strbuf, 12, 11))
                Next j

                strbuf = inFile.ReadLine
                ' Eight fields fill this line, ending at column 78. Np, the first field, sets both
                ' the size of Dn and the number of Dn lines read here and in the SKj section much
                ' later.
                Blgdata.Jobuko.PC.Ukehari.Np = Val(Mid(strbuf, 1, 11))
                Blgdata.Jobuko.PC.UkeDan = Val(Mid(strbuf, 12, 11))
                Blgdata.Jobuko.PC.Ukehari.tsw(0) = Val(Mid(strbuf, 23, 11))
                Blgdata.Jobuko.PC.Ukehari.tsw(1) = Val(Mid(strbuf, 34, 11))
                Blgdata.Jobuko.PC.Ukehari.d(0) = Val(Mid(strbuf, 45, 11))
                Blgdata.Jobuko.PC.Ukehari.d(1) = Val(Mid(strbuf, 56, 11))
                Blgdata.Jobuko.PC.Ukehari.e(0) = Val(Mid(strbuf, 67, 11))
                Blgdata.Jobuko.PC.Ukehari.e(1) = Val(Mid(strbuf, 78, 11))
                ' ReDim Preserve gives Dn the indexes 0 to Np and keeps any existing elements. The
                ' loops use only indexes 1 to Np, so for Np = 4 there are five slots and slot 0 is
                ' never filled by this function.
                ReDim Preserve Blgdata.Jobuko.PC.Ukehari.Dn(Blgdata.Jobuko.PC.Ukehari.Np)


                For j = 1 To Blgdata.Jobuko.PC.Ukehari.Np
                    strbuf = inFile.ReadLine
                    ' Each entry is reset with Init(0) before its three values are assigned, so
                    ' fields not read here start from whatever Init sets.
                    Blgdata.Jobuko.PC.Ukehari.Dn(j).Init(0)

                    Blgdata.Jobuko.PC.Ukehari.Dn(j).a = Val(Mid(strbuf, 1, 11))
                    Blgdata.Jobuko.PC.Ukehari.Dn(j).b = Val(Mid(strbuf, 12, 11))
                    Blgdata.Jobuko.PC.Ukehari.Dn(j).c = Val(Mid(strbuf, 23, 11))

                Next j

                strbuf = inFile.ReadLine                            'I/OpenFileAs
                Blgdata.Jobuko.PC.U_Gnma = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                strbuf = inFile.ReadLine
                ' HoroNum, sw_Hro and sw_Hrs share one line. HoroNum also selects the Horo entry
                ' passed to PCK_Copy further down.
                Blgdata.HoroNum = Val(Mid(strbuf, 1, 11))
                Blgdata.Jobuko.PC.sw_Hro = Val(Mid(strbuf, 12, 11))
                Blgdata.Jobuko.PC.sw_Hrs = Val(Mid(strbuf, 23, 11))

                ' A nonzero sw_Hro forces sw_Hrs to 1, which makes the Horo_T block below
                ' mandatory regardless of the value stored for sw_Hrs.
                If Blgdata.Jobuko.PC.sw_Hro <> 0 Then
                    Blgdata.Jobuko.PC.sw_Hrs = 1
                End If

                strbuf = inFile.ReadLine
                strbuf = inFile.ReadLine
                strbuf = inFile.ReadLine

                ' The Horo_T block is present in the file only when sw_Hrs is nonzero. When it is
                ' 0, no lines are consumed here and Horo_T keeps its previous values.
                If (Blgdata.Jobuko.PC.sw_Hrs <> 0) Then
                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.Horo_T.Name = strbuf

                    strbuf = inFile.ReadLine

                    ' Thirteen values sit on one line at columns 1, 12 and so on up to 133, but
                    ' they go to PC slots out of order: 0, 4, 5, 7, 12, 14, 15, 17, 11, 16, 18, 20
                    ' and 10.
                    Blgdata.Jobuko.PC.Horo_T.PC(0) = Val(Mid(strbuf, 1, 11))
                    Blgdata.Jobuko.PC.Horo_T.PC(4) = Val(Mid(strbuf, 12, 11))
                    Blgdata.Jobuko.PC.Horo_T.PC(5) = Val(Mid(strbuf, 23, 11))
                    Blgdata.Jobuko.PC.Horo_T.PC(7) = Val(Mid(strbuf, 34, 11))
                    Blgdata.Jobuko.PC.Horo_T.PC(12) = Val(Mid(strbuf, 45, 11))
                    Blgdata.Jobuko.PC.Horo_T.PC(14) = Val(Mid(strbuf, 56, 11))
                    Blgdata.Jobuko.PC.Horo_T.PC(15) = Val(Mid(strbuf, 67, 11))
                    Blgdata.Jobuko.PC.Horo_T.PC(17) = Val(Mid(strbuf, 78, 11))
                    Blgdata.Jobuko.PC.Horo_T.PC(11) = Val(Mid(strbuf, 89, 11))
                    Blgdata.Jobuko.PC.Horo_T.PC(16) = Val(Mid(strbuf, 100, 11))
                    Blgdata.Jobuko.PC.Horo_T.PC(18) = Val(Mid(strbuf, 111, 11))
                    Blgdata.Jobuko.PC.Horo_T.PC(20) = Val(Mid(strbuf, 122, 11))
                    Blgdata.Jobuko.PC.Horo_T.PC(10) = Val(Mid(strbuf, 133, 11))

                    ' PC(3) and PC(13) are derived rather than read. For example, PC(7) = 100,
                    ' PC(4) = 20 and PC(5) = 30 give PC(3) = 50, and PC(0) = 120 with PC(17) = 80
                    ' gives PC(13) = 20.
                    Blgdata.Jobuko.PC.Horo_T.PC(3) = Blgdata.Jobuko.PC.Horo_T.PC(7) - Blgdata.Jobuko.PC.Horo_T.PC(4) - Blgdata.Jobuko.PC.Horo_T.PC(5)
                    Blgdata.Jobuko.PC.Horo_T.PC(13) = (Blgdata.Jobuko.PC.Horo_T.PC(0) - Blgdata.Jobuko.PC.Horo_T.PC(17)) / 2

                    '*********************************************************************************************
                    '標準ホロー作成
                    '*********************************************************************************************
                    Blgdata.Jobuko.PC.Horo_T.PCK_Copy(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum))

                    ' These two rows of eight values are assigned to Horo_T only after PCK_Copy
                    ' has been called, so the call sees the values from before this loop.
                    For j = 0 To 1
                        strbuf = inFile.ReadLine                        'I/OpenFileAs
                        Blgdata.Jobuko.PC.Horo_T.Aa(j) = Val(Mid(strbuf, 1, 11))
                        Blgdata.Jobuko.PC.Horo_T.yu(j) = Val(Mid(strbuf, 12, 11))
                        Blgdata.Jobuko.PC.Horo_T.yl(j) = Val(Mid(strbuf, 23, 11))
                        Blgdata.Jobuko.PC.Horo_T.ep(j) = Val(Mid(strbuf, 34, 11))
                        Blgdata.Jobuko.PC.Horo_T.Ii(j) = Val(Mid(strbuf, 45, 11))
                        Blgdata.Jobuko.PC.Horo_T.wu(j) = Val(Mid(strbuf, 56, 11))
                        Blgdata.Jobuko.PC.Horo_T.wl(j) = Val(Mid(strbuf, 67, 11))
                        Blgdata.Jobuko.PC.Horo_T.wp(j) = Val(Mid(strbuf, 78, 11))

                    Next j
                End If

                strbuf = inFile.ReadLine                            'I/OpenFileAs
                ' H_Gnma and WM_Hba share one line, at columns 1 and 12.
                Blgdata.Jobuko.PC.H_Gnma = Val(Mid(strbuf, 1, 11))
                Blgdata.Jobuko.PC.WM_Hba = Val(Mid(strbuf, 12, 11))

                strbuf = inFile.ReadLine
                ' HDanse and YDanse share one line, at columns 1 and 12.
                Blgdata.Kihon.HDanse = Val(Mid(strbuf, 1, 11))
                Blgdata.Kihon.YDanse = Val(Mid(strbuf, 12, 11))

                strbuf = inFile.ReadLine
                Blgdata.Jobuko.PC.HoroCnt = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                ' HNum sets both the upper bound of Horo and the number of Horo records read.
                ' ReDim Preserve keeps existing entries, and each record 1 to HNum is then reset
                ' with Init(0).
                Blgdata.HNum = Val(Mid(strbuf, 1, 11))
                ReDim Preserve Blgdata.Horo(Blgdata.HNum)

                For i = 1 To Blgdata.HNum
                    Blgdata.Horo(i).Init(0)


                    strbuf = inFile.ReadLine
                    ' Each Horo record begins with a heading line, and the next line carries GL,
                    ' Ny, p1 and p2.
                    strbuf = inFile.ReadLine
                    Blgdata.Horo(i).GL = Val(Mid(strbuf, 1, 11))
                    Blgdata.Horo(i).Ny = Val(Mid(strbuf, 12, 11))
                    Blgdata.Horo(i).p1 = Val(Mid(strbuf, 23, 11))
                    Blgdata.Horo(i).p2 = Val(Mid(strbuf, 34, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Horo(i).SL = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Horo(i).KS = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Horo(i).L(0) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Horo(i).L(1) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Horo(i).P(0) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Horo(i).P(1) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Horo(i).Q(0) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Horo(i).Q(1) = Val(Mid(strbuf, 1, 11))

                    ' A Ny of 0 is replaced by a default chosen from SL. For example, SL = 12
                    ' gives 3, SL = 8 gives 2, and SL = 10.0 exactly gives 3.
                    If Blgdata.Horo(i).Ny = 0 Then
                        If Blgdata.Horo(i).SL >= 10.0 Then
                            Blgdata.Horo(i).Ny = 3
                        Else
                            Blgdata.Horo(i).Ny = 2

                        End If
                    End If
                Next i

                strbuf = inFile.ReadLine
                Blgdata.Jobuko.PC.K_Gnma = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Kihon.KDanse = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                strbuf = inFile.ReadLine
                ' A heading is skipped, and the next line carries Pos.
                Blgdata.Jobuko.PC.Pos = Val(Mid(strbuf, 1, 11))

                ' Each of the two Tifuku blocks takes three lines: a heading, a line with Haba_d
                ' and Haba_u, and a line with Pattern.
                For j = 0 To 1
                    strbuf = inFile.ReadLine
                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.Tifuku(j).Haba_d = Val(Mid(strbuf, 1, 11))
                    Blgdata.Jobuko.PC.Tifuku(j).Haba_u = Val(Mid(strbuf, 12, 11))

                    strbuf = inFile.ReadLine

                    Blgdata.Jobuko.PC.Tifuku(j).Pattern = Val(Mid(strbuf, 1, 11))

                Next j

                strbuf = inFile.ReadLine

                ' HosoAtsu is taken from column 1 of the line read just above.
                Blgdata.Jobuko.PC.HosoAtsu = Val(Mid(strbuf, 1, 11))

                '/*********************************************************************************/
                strbuf = inFile.ReadLine
                Blgdata.Jobuko.PC.T_Gnma = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Jobuko.PC.Hoso_Gnma = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                ' The marker line is optional. When it is present, the CS section and then the HTK
                ' line follow. When it is absent, the line just read is already the HTK line, and
                ' CS_Gnma takes the default 24.
                If strbuf = "$車止め" Then
                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.CS_Gnma = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.CS_b = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.CS_h = Val(Mid(strbuf, 1, 11))

                    ' Four lines follow, one per CS entry, each holding CS_sw and CS_Ps at columns
                    ' 1 and 12.
                    For j = 0 To 3
                        strbuf = inFile.ReadLine
                        Blgdata.Jobuko.PC.CS_sw(j) = Val(Mid(strbuf, 1, 11))
                        Blgdata.Jobuko.PC.CS_Ps(j) = Val(Mid(strbuf, 12, 11))

                    Next j
                    '	/*********************************************************************************/

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.HTK.TKei = Val(Mid(strbuf, 1, 11))
                    Blgdata.Jobuko.PC.HTK.Angl = Val(Mid(strbuf, 12, 11))
                    Blgdata.Jobuko.PC.HTK.Cple = Val(Mid(strbuf, 23, 11))
                    Blgdata.Jobuko.PC.HTK.Pich = Val(Mid(strbuf, 34, 11))
                    ' An Angl of 0 is stored as 90.0. The same rule is applied in the other branch
                    ' and in both RC HTK loops below.
                    If Blgdata.Jobuko.PC.HTK.Angl = 0 Then
                        Blgdata.Jobuko.PC.HTK.Angl = 90.0
                    End If
                Else
                    Blgdata.Jobuko.PC.CS_Gnma = 24
                    ' In this branch no marker was found, so the HTK fields are parsed from the
                    ' same line that was compared with the marker.
                    Blgdata.Jobuko.PC.HTK.TKei = Val(Mid(strbuf, 1, 11))
                    Blgdata.Jobuko.PC.HTK.Angl = Val(Mid(strbuf, 12, 11))
                    Blgdata.Jobuko.PC.HTK.Cple = Val(Mid(strbuf, 23, 11))
                    Blgdata.Jobuko.PC.HTK.Pich = Val(Mid(strbuf, 34, 11))
                    If Blgdata.Jobuko.PC.HTK.Angl = 0 Then
                        Blgdata.Jobuko.PC.HTK.Angl = 90.0
                    End If
                End If
                '/*********************************************************************************/

                strbuf = inFile.ReadLine
                ' Set_PC_Init_Hr runs before the RC blocks are read, so any RC field it sets that
                ' is also read below ends up with the value from the file.
                Blgdata.Set_PC_Init_Hr()
                For j = 0 To 1
                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.RC(j).sw_TKK = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    For k = 0 To 2
                        ' The three RC counts come from columns 1, 12 and 23. np(2) is the number
                        ' of Hr entries read, and np(0) decides in RC(1) which entries carry real
                        ' HTK lines.
                        Blgdata.Jobuko.PC.RC(j).np(k) = Val(Mid(strbuf, 1 + (k * 11), 11))
                    Next k

                    ' RC(0) reads levels 0 to 2 per Hr entry and two HTK lines. RC(1) reads levels
                    ' 0 to 1 and one HTK line.
                    If j = 0 Then
                        m = 2
                    Else
                        m = 1
                    End If

                    For k = 0 To Blgdata.Jobuko.PC.RC(j).np(2) - 1
                        ' Each Hr entry starts with a heading, and each level starts with a count
                        ' line read just below.
                        strbuf = inFile.ReadLine
                        For l = 0 To m
                            strbuf = inFile.ReadLine
                            ' TKDan(l) is the count of lines that follow for level l, each giving
                            ' TKDN and TKKN at columns 1 and 12. A closing line then carries jkBh,
                            ' ykBh and jkTK.
                            Blgdata.Jobuko.PC.RC(j).Hr(k).TKDan(l) = Val(Mid(strbuf, 1, 11))

                            For i = 0 To Blgdata.Jobuko.PC.RC(j).Hr(k).TKDan(l) - 1
                                strbuf = inFile.ReadLine
                                Blgdata.Jobuko.PC.RC(j).Hr(k).TKDN(l, i) = Val(Mid(strbuf, 1, 11))
                                Blgdata.Jobuko.PC.RC(j).Hr(k).TKKN(l, i) = Val(Mid(strbuf, 12, 11))
                            Next i

                            strbuf = inFile.ReadLine
                            Blgdata.Jobuko.PC.RC(j).Hr(k).jkBh(l) = Val(Mid(strbuf, 1, 11))
                            Blgdata.Jobuko.PC.RC(j).Hr(k).ykBh(l) = Val(Mid(strbuf, 12, 11))
                            Blgdata.Jobuko.PC.RC(j).Hr(k).jkTK(l) = Val(Mid(strbuf, 23, 11))

                        Next l

                        strbuf = inFile.ReadLine
                        ' Four values share this line: the two HKsm values at columns 1 and 12,
                        ' then the two HKss values at columns 23 and 34.
                        Blgdata.Jobuko.PC.RC(j).Hr(k).HKsm(0) = Val(Mid(strbuf, 1, 11))
                        Blgdata.Jobuko.PC.RC(j).Hr(k).HKsm(1) = Val(Mid(strbuf, 12, 11))
                        Blgdata.Jobuko.PC.RC(j).Hr(k).HKss(0) = Val(Mid(strbuf, 23, 11))
                        Blgdata.Jobuko.PC.RC(j).Hr(k).HKss(1) = Val(Mid(strbuf, 34, 11))

                        strbuf = inFile.ReadLine                    'I/OpenFileAs
                        Blgdata.Jobuko.PC.RC(j).Hr(k).PCkz(0) = Val(Mid(strbuf, 1, 11))
                        Blgdata.Jobuko.PC.RC(j).Hr(k).PCkz(1) = Val(Mid(strbuf, 12, 11))

                        If j = 0 Then
                            ' For RC(0), m is 2, so this reads two HTK lines per Hr entry, indexes
                            ' 0 and 1.
                            For l = 0 To m - 1
                                strbuf = inFile.ReadLine
                                Blgdata.Jobuko.PC.RC(j).Hr(k).HTK(l).TKei = Val(Mid(strbuf, 1, 11))
                                Blgdata.Jobuko.PC.RC(j).Hr(k).HTK(l).Angl = Val(Mid(strbuf, 12, 11))
                                Blgdata.Jobuko.PC.RC(j).Hr(k).HTK(l).Cple = Val(Mid(strbuf, 23, 11))
                                Blgdata.Jobuko.PC.RC(j).Hr(k).HTK(l).Pich = Val(Mid(strbuf, 34, 11))
                                If Blgdata.Jobuko.PC.RC(j).Hr(k).HTK(l).Angl = 0 Then
                                    Blgdata.Jobuko.PC.RC(j).Hr(k).HTK(l).Angl = 90.0
                                End If
                            Next l

                        ElseIf k < Blgdata.Jobuko.PC.RC(j).np(0) Then
                            ' For RC(1), m is 1, so this reads a single HTK line, index 0, but
                            ' only for entries whose k is below np(0).
                            For l = 0 To m - 1
                                strbuf = inFile.ReadLine
                                Blgdata.Jobuko.PC.RC(j).Hr(k).HTK(l).TKei = Val(Mid(strbuf, 1, 11))
                                Blgdata.Jobuko.PC.RC(j).Hr(k).HTK(l).Angl = Val(Mid(strbuf, 12, 11))
                                Blgdata.Jobuko.PC.RC(j).Hr(k).HTK(l).Cple = Val(Mid(strbuf, 23, 11))
                                Blgdata.Jobuko.PC.RC(j).Hr(k).HTK(l).Pich = Val(Mid(strbuf, 34, 11))
                                If Blgdata.Jobuko.PC.RC(j).Hr(k).HTK(l).Angl = 0 Then
                                    Blgdata.Jobuko.PC.RC(j).Hr(k).HTK(l).Angl = 90.0
                                End If
                            Next l

                        Else
                            ' Entries of RC(1) at or beyond np(0) still have one line in the file.
                            ' It is read and discarded, so each RC(1) entry consumes the same
                            ' number of lines in both branches.
                            strbuf = inFile.ReadLine

                        End If

                    Next k
                Next j

                ' A heading precedes the two YkoKeta blocks. Each block then has its own heading
                ' followed by six lines, one value each.
                strbuf = inFile.ReadLine

                For k = 0 To 1
                    strbuf = inFile.ReadLine
                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.YkoKeta.B0(k) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.YkoKeta.B1(k) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.YkoKeta.H0(k) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.YkoKeta.H1(k) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.YkoKeta.H2(k) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.YkoKeta.H3(k) = Val(Mid(strbuf, 1, 11))
                Next k

                strbuf = inFile.ReadLine
                ' After a skipped heading, each of the two PStress blocks reads a heading and then
                ' eleven lines. The first of these carries both T_Kei and K_Kei.
                For i = 0 To 1
                    strbuf = inFile.ReadLine
                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.PStress.T_Kei(i) = Val(Mid(strbuf, 1, 11))
                    Blgdata.Jobuko.PC.PStress.K_Kei(i) = Val(Mid(strbuf, 12, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.PStress.HHons(i) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.PStress.KOryk(i) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.PStress.InKyd(i) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.PStress.SKOyk(i) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.PStress.S_Oyk(i) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.PStress.S_Kyd(i) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.PStress.R_Rls(i) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.PStress.R_KEc(i) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.PStress.R_Crp(i) = Val(Mid(strbuf, 1, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.Jobuko.PC.PStress.R_Eps(i) = Val(Mid(strbuf, 1, 11))

                Next i

                strbuf = inFile.ReadLine

                i = Len(strbuf)

                ' The width of this line decides the column layout. When StrTool.LenB reports more
                ' than 120, HHons(2), YkkTnb and sw_Ktkn are read at columns 56, 67 and 78,
                ' skipping columns 23 to 55. Otherwise they are read at 23, 34 and 45.
                If StrTool.LenB(strbuf) > 120 Then
                    Blgdata.Jobuko.PC.PStress.ykTks(0) = Val(Mid(strbuf, 1, 11))
                    Blgdata.Jobuko.PC.PStress.ykTks(1) = Val(Mid(strbuf, 12, 11))
                    Blgdata.Jobuko.PC.PStress.HHons(2) = Val(Mid(strbuf, 56, 11))
                    Blgdata.Jobuko.PC.PStress.YkkTnb = Val(Mid(strbuf, 67, 11))
                    Blgdata.Jobuko.PC.YkoKeta.sw_Ktkn = Val(Mid(strbuf, 78, 11))
                Else
                    Blgdata.Jobuko.PC.PStress.ykTks(0) = Val(Mid(strbuf, 1, 11))
                    Blgdata.Jobuko.PC.PStress.ykTks(1) = Val(Mid(strbuf, 12, 11))
                    Blgdata.Jobuko.PC.PStress.HHons(2) = Val(Mid(strbuf, 23, 11))
                    Blgdata.Jobuko.PC.PStress.YkkTnb = Val(Mid(strbuf, 34, 11))
                    Blgdata.Jobuko.PC.YkoKeta.sw_Ktkn = Val(Mid(strbuf, 45, 11))

                End If
                strbuf = inFile.ReadLine
                ' The D_Nsu value read here does not survive the load, because it is replaced by
                ' 90 a few lines further down.
                Blgdata.Jobuko.PC.PStress.D_Nsu = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Jobuko.PC.PStress.P_Rls = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Jobuko.PC.PStress.P_KEc = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Jobuko.PC.PStress.K_Rls = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Jobuko.PC.PStress.PC_Mk = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Jobuko.PC.PStress.PC_IK = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                ' T_SET, swMss and T_Mss share one line. swMss is also replaced later, by 1.
                Blgdata.Jobuko.PC.PStress.T_SET = Val(Mid(strbuf, 1, 11))
                Blgdata.Jobuko.PC.PStress.swMss = Val(Mid(strbuf, 12, 11))
                Blgdata.Jobuko.PC.PStress.T_Mss = Val(Mid(strbuf, 23, 11))

                strbuf = inFile.ReadLine
                Blgdata.Jobuko.PC.PStress.Z_Crp = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Jobuko.PC.PStress.Z_Eps = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Jobuko.PC.Alph_p = Val(Mid(strbuf, 1, 11))
                Blgdata.Jobuko.PC.Beta_p = Val(Mid(strbuf, 12, 11))

                ' These two assignments override the file values read above, so after a load swMss
                ' is always 1 and D_Nsu is always 90.
                Blgdata.Jobuko.PC.PStress.swMss = 1
                Blgdata.Jobuko.PC.PStress.D_Nsu = 90

                strbuf = inFile.ReadLine
                ' The two sw_EK_Ptn values come from columns 1 and 12 of this line.
                Blgdata.Ekn.sw_EK_Ptn(0) = Val(Mid(strbuf, 1, 11))
                Blgdata.Ekn.sw_EK_Ptn(1) = Val(Mid(strbuf, 12, 11))

                strbuf = inFile.ReadLine
                Blgdata.Ekn.sw_TK_Ptn(0) = Val(Mid(strbuf, 1, 11))
                Blgdata.Ekn.sw_TK_Ptn(1) = Val(Mid(strbuf, 12, 11))

                strbuf = inFile.ReadLine
                ' Nine switch fields fill this line, ending with sw_CalSdn at column 89.
                Blgdata.Cal.sw_GShgn = Val(Mid(strbuf, 1, 11))
                Blgdata.Cal.sw_GRptn = Val(Mid(strbuf, 12, 11))
                Blgdata.Cal.sw_Etptn = Val(Mid(strbuf, 23, 11))
                Blgdata.Cal.sw_SelSyk = Val(Mid(strbuf, 34, 11))
                Blgdata.Cal.sw_EktPos = Val(Mid(strbuf, 45, 11))
                Blgdata.Cal.sw_HriSdn = Val(Mid(strbuf, 56, 11))
                Blgdata.Cal.sw_Ykt_dx = Val(Mid(strbuf, 67, 11))
                Blgdata.Cal.sw_SelEKT = Val(Mid(strbuf, 78, 11))
                Blgdata.Cal.sw_CalSdn = Val(Mid(strbuf, 89, 11))

                strbuf = inFile.ReadLine

                strbuf = inFile.ReadLine
                ' A heading line is skipped, and the next five lines carry one GPw value each.
                Blgdata.GPw.Wm = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.GPw.Hm = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.GPw.Kenin = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.GPw.Setgn = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.GPw.FKaju = Val(Mid(strbuf, 1, 11))

                ' F_Kju is not stored in the file. All eight entries are cleared to 0 on every
                ' load.
                For j = 0 To 1
                    For k = 0 To 3
                        Blgdata.GPw.F_Kju(j, k) = 0
                    Next k
                Next j

                ' Eight raw text lines are stored whole as KT_Name, with j as the outer index and
                ' k as the inner one.
                For j = 0 To 1
                    For k = 0 To 3
                        strbuf = inFile.ReadLine
                        Blgdata.GPw.KT_Name(j, k) = strbuf
                    Next k
                Next j

                strbuf = inFile.ReadLine
                strbuf = inFile.ReadLine
                ' A heading is skipped before the Jo_Kju line. The next line gives sw_yat and
                ' sw_ycl, and the line after that is another heading.
                Blgdata.GPw.Jo_Kju(0) = Val(Mid(strbuf, 1, 11))
                Blgdata.GPw.Jo_Kju(1) = Val(Mid(strbuf, 12, 11))
                strbuf = inFile.ReadLine
                Blgdata.GPw.sw_yat = Val(Mid(strbuf, 1, 11))
                Blgdata.GPw.sw_ycl = Val(Mid(strbuf, 12, 11))
                strbuf = inFile.ReadLine

                strbuf = inFile.ReadLine
                ' yHH and yHT each give the number of single-value lines that follow. Zero or a
                ' negative count reads no lines.
                Blgdata.GPw.yHH = Val(Mid(strbuf, 1, 11))
                For j = 0 To Blgdata.GPw.yHH - 1
                    strbuf = inFile.ReadLine
                    Blgdata.GPw.PYhh(j) = Val(Mid(strbuf, 1, 11))
                Next j
                strbuf = inFile.ReadLine
                Blgdata.GPw.yHT = Val(Mid(strbuf, 1, 11))
                For j = 0 To Blgdata.GPw.yHT - 1
                    strbuf = inFile.ReadLine
                    Blgdata.GPw.PYht(j) = Val(Mid(strbuf, 1, 11))

                Next j

                '/*********************************************************************/
                strbuf = inFile.ReadLine
                strbuf = inFile.ReadLine
                ' A heading is skipped, and the next line gives TKNum, the number of TK records.
                Blgdata.TKNum = Val(Mid(strbuf, 1, 11))

                ' ReDim Preserve sizes TK to indexes 0 to TKNum and keeps existing entries.
                ' Records 1 to TKNum are then reset with Init before being filled.
                ReDim Preserve Blgdata.TK(Blgdata.TKNum)

                For i = 1 To Blgdata.TKNum

                    Blgdata.TK(i).Init()

                    strbuf = inFile.ReadLine                    'I/OpenFileAs            'I/OpenFileAs
                    Blgdata.TK(i).Name = strbuf                 'I/OpenFileAs
                    ' VB treats Nothing as equal to an empty string, so a blank name line, or one
                    ' that ReadLine returns as Nothing, gets a default name built from the fixed
                    ' prefix and the record index. For example, record 3 gets the prefix followed
                    ' by "3".
                    If Blgdata.TK(i).Name = "" Then
                        Blgdata.TK(i).Name = "無題" & i
                    End If

                    strbuf = inFile.ReadLine

                    For j = 0 To 1
                        ' sw_h(0) and sw_h(1) come from columns 1 and 12 of one line.
                        Blgdata.TK(i).sw_h(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                    Next j

                    strbuf = inFile.ReadLine
                    Blgdata.TK(i).Sers = Val(Mid(strbuf, 1, 11))
                    Blgdata.TK(i).STTK = Val(Mid(strbuf, 12, 11))
                    Blgdata.TK(i).ALTK = Val(Mid(strbuf, 23, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.TK(i).TK_leng(0) = Val(Mid(strbuf, 1, 11))
                    Blgdata.TK(i).TK_leng(1) = Val(Mid(strbuf, 12, 11))

                    strbuf = inFile.ReadLine
                    ' Four values share this line: the two Sk_Ds_Et values at columns 1 and 12,
                    ' and the two Sk_Ds_Ek values at columns 23 and 34.
                    Blgdata.TK(i).Sk_Ds_Et(0) = Val(Mid(strbuf, 1, 11))
                    Blgdata.TK(i).Sk_Ds_Et(1) = Val(Mid(strbuf, 12, 11))

                    Blgdata.TK(i).Sk_Ds_Ek(0) = Val(Mid(strbuf, 23, 11))
                    Blgdata.TK(i).Sk_Ds_Ek(1) = Val(Mid(strbuf, 34, 11))

                    strbuf = inFile.ReadLine
                    Blgdata.TK(i).KntJ = Val(Mid(strbuf, 1, 11))
                    Blgdata.TK(i).sw_CalB = Val(Mid(strbuf, 12, 11))
                    Blgdata.TK(i).sw_TKptnB = Val(Mid(strbuf, 23, 11))
                    Blgdata.TK(i).sw_EKptnB = Val(Mid(strbuf, 34, 11))
                    Blgdata.TK(i).sw_CalBkj = Val(Mid(strbuf, 45, 11))

                    For j = 0 To 1
                        strbuf = inFile.ReadLine                            'I/OpenFileAs
                        ' Each of the two TKh tables, and then each of the two TKp tables, starts
                        ' with a count line Ns. Ns lines follow, each holding DDx and Dpp at
                        ' columns 1 and 12.
                        Blgdata.TK(i).TKh(j).Ns = Val(Mid(strbuf, 1, 11))

                        For k = 0 To Blgdata.TK(i).TKh(j).Ns - 1
                            strbuf = inFile.ReadLine                        'I/OpenFileAs
                            Blgdata.TK(i).TKh(j).DDx(k) = Val(Mid(strbuf, 1, 11))
                            Blgdata.TK(i).TKh(j).Dpp(k) = Val(Mid(strbuf, 12, 11))
                        Next k
                    Next j

                    For j = 0 To 1
                        strbuf = inFile.ReadLine                            'I/OpenFileAs
                        Blgdata.TK(i).TKp(j).Ns = Val(Mid(strbuf, 1, 11))

                        For k = 0 To Blgdata.TK(i).TKp(j).Ns - 1
                            strbuf = inFile.ReadLine                        'I/OpenFileAs
                            Blgdata.TK(i).TKp(j).DDx(k) = Val(Mid(strbuf, 1, 11))
                            Blgdata.TK(i).TKp(j).Dpp(k) = Val(Mid(strbuf, 12, 11))
                        Next k
                    Next j
                Next i


                ' A section heading is skipped. Each of the two KP groups then starts with its own
                ' heading.
                strbuf = inFile.ReadLine
                'データ点を読み込む
                For i = 0 To 1
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    ' KP(i).np is not read in this function. The count already held in Blgdata
                    ' when this point is reached decides how many data blocks are consumed, so it
                    ' has to agree with the file.
                    For j = 0 To Blgdata.DUk.KP(i).np - 1
                        strbuf = inFile.ReadLine                        'I/OpenFileAs
                        strbuf = inFile.ReadLine                        'I/OpenFileAs
                        For a = 0 To 3
                            For b = 0 To 1
                                ' Each M and S line holds eight values. Column 1 + 11 * b + 22 * a
                                ' places the pair for a side by side: a = 0, b = 1 reads column
                                ' 12, a = 1, b = 0 reads column 23, and a = 3, b = 1 reads column
                                ' 78.
                                Blgdata.DUk.KP(i).Dmn(j).M(a, b) = Val(Mid(strbuf, 1 + 11 * b + a * 22, 11))
                            Next b
                        Next a

                        strbuf = inFile.ReadLine                        'I/OpenFileAs
                        For a = 0 To 3
                            For b = 0 To 1
                                Blgdata.DUk.KP(i).Dmn(j).S(a, b) = Val(Mid(strbuf, 1 + 11 * b + a * 22, 11))
                            Next b
                        Next a
                    Next j
                Next i

                For i = 0 To 1
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    ' The DSk groups repeat the DUk layout exactly. Their block counts likewise
                    ' come from the np values already held in Blgdata.
                    For j = 0 To Blgdata.DSk.KP(i).np - 1
                        strbuf = inFile.ReadLine                        'I/OpenFileAs
                        strbuf = inFile.ReadLine                        'I/OpenFileAs
                        For a = 0 To 3
                            For b = 0 To 1
                                Blgdata.DSk.KP(i).Dmn(j).M(a, b) = Val(Mid(strbuf, 1 + 11 * b + a * 22, 11))
                            Next b
                        Next a
                        strbuf = inFile.ReadLine
                        For a = 0 To 3
                            For b = 0 To 1
                                Blgdata.DSk.KP(i).Dmn(j).S(a, b) = Val(Mid(strbuf, 1 + 11 * b + a * 22, 11))
                            Next b
                        Next a
                    Next j
                Next i


                '/************************************************************************************/
                strbuf = inFile.ReadLine
                strbuf = inFile.ReadLine
                Blgdata.Cal.sw_EK_Jkj = Val(Mid(strbuf, 1, 11))
                ' The file value of sw_EK_Jkj is read and then replaced, so after a load it is
                ' always 1.
                Blgdata.Cal.sw_EK_Jkj = 1

                strbuf = inFile.ReadLine
                Blgdata.Cal.sw_EK_Ykj = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Cal.sw_Cal_TK = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Cal.sw_max_TK = Val(Mid(strbuf, 1, 11))
                Blgdata.Cal.sw_min_TK = Val(Mid(strbuf, 12, 11))

                ' i is reused here as a column cursor that advances 11 per field. The thirteen
                ' fields on this line start at columns 1, 12 and so on up to 133.
                i = 1
                strbuf = inFile.ReadLine

                Blgdata.Cal.sw_EDT_HR(0) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_EDT_HR(1) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Jobuko.PC.sw_UkeHri(0) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Jobuko.PC.sw_UkeHri(1) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_SykSgn(0) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_SykSgn(1) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_SykSgn(2) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_Prn_Hr(0) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_Prn_Hr(1) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_Prn_Hr(2) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_SykWmb(0) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_SykWmb(1) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_SykWmb(2) = Val(Mid(strbuf, i, 11))
                i = i + 11

                ' The cursor restarts at column 1 for the next line, which holds another thirteen
                ' fields in the order written below.
                i = 1
                strbuf = inFile.ReadLine
                Blgdata.Cal.sw_Kt_TKK = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.Sw_SetPVl = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_SktKju = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_TK_KBR = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_KBR_mx = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Gnk.sw_CalSgh(0) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Gnk.sw_CalSgh(1) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Gnk.sw_CalSgh(2) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Gnk.sw_CalSgh(3) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_SykCkb(0) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_SykCkb(1) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_SykCkb(2) = Val(Mid(strbuf, i, 11))
                i = i + 11
                Blgdata.Cal.sw_HoroH = Val(Mid(strbuf, i, 11))
                i = i + 11

                ' A heading is skipped. Each of the two case groups then has its own heading and
                ' five raw text lines stored whole as CaseName.
                strbuf = inFile.ReadLine
                For j = 0 To 1
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    For k = 0 To 4
                        strbuf = inFile.ReadLine                        'I/OpenFileAs
                        Blgdata.Cal.CaseName(j, k) = strbuf
                    Next k
                Next j

                strbuf = inFile.ReadLine
                ' After a heading, each KpHK group skips two lines, then reads seven Kke rows, a
                ' heading, and six Kss rows.
                For j = 0 To 1
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    strbuf = inFile.ReadLine                            'I/OpenFileAs

                    For k = 0 To 6
                        strbuf = inFile.ReadLine                        'I/OpenFileAs
                        For l = 0 To 15
                            ' The KpHK tables use fields 5 characters wide. Sixteen values per
                            ' line start at columns 1, 6 and so on up to 76.
                            Blgdata.KpHK(j).Kke(k, l) = Val(Mid(strbuf, l * 5 + 1, 5))
                        Next l
                    Next k
                    strbuf = inFile.ReadLine
                    For k = 0 To 5
                        strbuf = inFile.ReadLine
                        For l = 0 To 15
                            Blgdata.KpHK(j).Kss(k, l) = Val(Mid(strbuf, l * 5 + 1, 5))
                        Next l
                    Next k
                Next j

                strbuf = inFile.ReadLine

                strbuf = inFile.ReadLine
                ' KYT stores three rows of four 11-character values, first for Kke and then, after
                ' a heading, for Kss.
                For j = 0 To 2
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    For k = 0 To 3
                        Blgdata.Cal.KYT.Kke(j, k) = Val(Mid(strbuf, 1 + k * 11, 11))
                    Next k
                Next j

                strbuf = inFile.ReadLine
                For j = 0 To 2
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    For k = 0 To 3
                        Blgdata.Cal.KYT.Kss(j, k) = Val(Mid(strbuf, 1 + k * 11, 11))
                    Next k
                Next j

                strbuf = inFile.ReadLine
                strbuf = inFile.ReadLine
                ' pHH and pHT are count lines. ReDim without Preserve discards the previous PJhh
                ' and PJht contents and allocates indexes 0 to the count, and the loops fill
                ' indexes 0 to count - 1.
                Blgdata.Jobuko.pHH = Val(Mid(strbuf, 1, 11))
                ReDim Blgdata.Jobuko.PC.PJhh(Blgdata.Jobuko.pHH)
                For j = 0 To Blgdata.Jobuko.pHH - 1
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    Blgdata.Jobuko.PC.PJhh(j) = Val(Mid(strbuf, 1, 11))
                Next j

                strbuf = inFile.ReadLine
                Blgdata.Jobuko.pHT = Val(Mid(strbuf, 1, 11))
                ReDim Blgdata.Jobuko.PC.PJht(Blgdata.Jobuko.pHT)
                For j = 0 To Blgdata.Jobuko.pHT - 1
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    Blgdata.Jobuko.PC.PJht(j) = Val(Mid(strbuf, 1, 11))
                Next j

                strbuf = inFile.ReadLine
                ' Each of the two Rin lines holds seven values at columns 1 to 67.
                For j = 0 To 1
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    Blgdata.Jobuko.PC.Rin(j).Sykt = Val(Mid(strbuf, 1, 11))
                    Blgdata.Jobuko.PC.Rin(j).KTkn = Val(Mid(strbuf, 12, 11))
                    Blgdata.Jobuko.PC.Rin(j).Tfk1 = Val(Mid(strbuf, 23, 11))
                    Blgdata.Jobuko.PC.Rin(j).Tfk2 = Val(Mid(strbuf, 34, 11))
                    Blgdata.Jobuko.PC.Rin(j).Hoso = Val(Mid(strbuf, 45, 11))
                    Blgdata.Jobuko.PC.Rin(j).CSt1 = Val(Mid(strbuf, 56, 11))
                    Blgdata.Jobuko.PC.Rin(j).CSt2 = Val(Mid(strbuf, 67, 11))
                Next j

                strbuf = inFile.ReadLine
                ' This loop reuses Ukehari.Np from much earlier, so it reads one SKj line for each
                ' Dn entry allocated then and fills the same indexes 1 to Np.
                For j = 1 To Blgdata.Jobuko.PC.Ukehari.Np
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    Blgdata.Jobuko.PC.Ukehari.Dn(j).SKj(0) = Val(Mid(strbuf, 1, 11))
                    Blgdata.Jobuko.PC.Ukehari.Dn(j).SKj(1) = Val(Mid(strbuf, 12, 11))
                    Blgdata.Jobuko.PC.Ukehari.Dn(j).SKj(2) = Val(Mid(strbuf, 23, 11))
                Next j

                strbuf = inFile.ReadLine
                ' The second marker line selects the layout of Cal_Gk. With the marker, four rows
                ' of five values follow.
                If strbuf = "$限界状態2016" Then

                    For j = 0 To 3
                        strbuf = inFile.ReadLine
                        For k = 0 To 4
                            Blgdata.Gnk.Cal_Gk(j, k) = Val(Mid(strbuf, 1 + (k * 11), 11))
                        Next k
                    Next j

                Else
                    ' Without the marker, the line just compared is only skipped, and two rows of
                    ' five values are read.
                    For j = 0 To 1
                        strbuf = inFile.ReadLine
                        For k = 0 To 4
                            Blgdata.Gnk.Cal_Gk(j, k) = Val(Mid(strbuf, 1 + (k * 11), 11))
                        Next k
                    Next j
                    ' No further line is read here, so strbuf still holds the row 1 line, and rows
                    ' 2 and 3 receive the same five values as row 1.
                    For j = 2 To 3
                        For k = 0 To 4
                            Blgdata.Gnk.Cal_Gk(j, k) = Val(Mid(strbuf, 1 + (k * 11), 11))
                        Next k
                    Next j
                End If

                ' Files stamped 45000 or higher give three WlimU values on one line and two WlimS
                ' values on the next.
                If DtSek >= 45000 Then
                    strbuf = inFile.ReadLine
                    For j = 0 To 2
                        Blgdata.Gnk.WlimU(j) = Val(Mid(strbuf, 1 + j * 11, 11))
                    Next j

                    strbuf = inFile.ReadLine
                    For j = 0 To 1
                        Blgdata.Gnk.WlimS(j) = Val(Mid(strbuf, 1 + j * 11, 11))
                    Next j
                Else
                    ' Older files give two lines. Each line yields WlimU(j) from column 1 and,
                    ' with k = 2, WlimS(j) from column 23, so column 12 is never used.
                    For j = 0 To 1
                        strbuf = inFile.ReadLine
                        k = 0
                        Blgdata.Gnk.WlimU(j) = Val(Mid(strbuf, 1 + k * 11, 11))
                        k = 2
                        Blgdata.Gnk.WlimS(j) = Val(Mid(strbuf, 1 + k * 11, 11))
                    Next j
                    ' Older files have no third WlimU value, so WlimU(2) copies WlimU(0).
                    Blgdata.Gnk.WlimU(2) = Blgdata.Gnk.WlimU(0)
                End If

                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.EpF(j) = Val(Mid(strbuf, 1 + j * 11, 11))
                Next j

                ' The sw_SykRnt pairs are read only when this line is longer than 40 characters,
                ' and otherwise keep their previous values. Column 34 + 22 * j + 11 * k places
                ' them after the three EpF fields: j = 0 reads columns 34 and 45, and j = 2 reads
                ' columns 78 and 89.
                If strbuf.Length > 40 Then
                    For j = 0 To 2
                        For k = 0 To 1
                            Blgdata.Gnk.sw_SykRnt(j, k) = Val(Mid(strbuf, 34 + 22 * j + 11 * k, 11))
                        Next k
                    Next j
                End If

                strbuf = inFile.ReadLine
                ' j is reused as a column cursor, as i was above. The eleven fields on this line
                ' start at columns 1, 12 and so on up to 111.
                j = 1
                Blgdata.Gnk.sw_Wlim = Val(Mid(strbuf, j, 11))
                j = j + 11
                Blgdata.Gnk.TKsg = Val(Mid(strbuf, j, 11))
                j = j + 11
                Blgdata.Gnk.mdK2 = Val(Mid(strbuf, j, 11))
                j = j + 11
                Blgdata.Gnk.Ks_PC = Val(Mid(strbuf, j, 11))
                j = j + 11
                Blgdata.Gnk.Ks_NC = Val(Mid(strbuf, j, 11))
                j = j + 11
                Blgdata.Gnk.Ks_MC = Val(Mid(strbuf, j, 11))
                j = j + 11
                Blgdata.Gnk.sw_SelKBR = Val(Mid(strbuf, j, 11))
                j = j + 11
                Blgdata.Gnk.sw_Syk_sg = Val(Mid(strbuf, j, 11))
                j = j + 11
                Blgdata.Cal.sw_SykPst = Val(Mid(strbuf, j, 11))
                j = j + 11
                Blgdata.Gnk.sw_RntNjp = Val(Mid(strbuf, j, 11))
                j = j + 11
                Blgdata.Gnk.sw_SykMsg = Val(Mid(strbuf, j, 11))
                j = j + 11

                strbuf = inFile.ReadLine
                For j = 0 To 2
                    ' Six values share this line: the three W_C values at columns 1, 12 and 23,
                    ' then the three W_B values at columns 34, 45 and 56.
                    Blgdata.Gnk.W_C(j) = Val(Mid(strbuf, 1 + (11 * (j + 0)), 11))
                Next j
                For j = 0 To 2
                    Blgdata.Gnk.W_B(j) = Val(Mid(strbuf, 1 + (11 * (j + 3)), 11))
                Next j

                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.Ganmacb(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j

                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.Betae(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j
                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.Ganmae(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j

                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.Cb_C(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j
                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.Cb_Ck(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                    ' Cb_Sk has no line in the file, so all three entries are cleared while Cb_Ck
                    ' is read.
                    Blgdata.Gnk.Cb_Sk(j) = 0
                Next j

                strbuf = inFile.ReadLine
                Blgdata.Gnk.SW_NaCl = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Gnk.SW_DDCAL = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.SW_Ckval(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j

                strbuf = inFile.ReadLine
                Blgdata.Gnk.SW_DKCAL = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.Clim(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j
                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.C0(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j
                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.D0(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j
                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.Dk(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j
                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.Kk_a(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j
                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.Ganmasp(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j

                ' Three lines follow, one per j, each holding two sw_HkyCl values at columns 1 and
                ' 12.
                For j = 0 To 2
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    For k = 0 To 1
                        Blgdata.Gnk.sw_HkyCl(j, k) = Val(Mid(strbuf, 1 + 11 * k, 11))
                    Next k
                Next j

                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.C_ep(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j

                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.Depd(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j

                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.C__F(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j

                strbuf = inFile.ReadLine
                For j = 0 To 2
                    Blgdata.Gnk.D_Fd(j) = Val(Mid(strbuf, 1 + (11 * j), 11))
                Next j

                strbuf = inFile.ReadLine
                Blgdata.Gnk.Ganmacl = Val(Mid(strbuf, 1, 11))

                strbuf = inFile.ReadLine
                Blgdata.Gnk.sw_TKhg = Val(Mid(strbuf, 1, 11))
                Blgdata.Gnk.sw_SG_case = Val(Mid(strbuf, 12, 11))
                Blgdata.Gnk.sw_SdnSyk = Val(Mid(strbuf, 23, 11))
                ' The file value of sw_SdnSyk is read and then replaced, so after a load it is
                ' always 0.
                Blgdata.Gnk.sw_SdnSyk = 0

                For j = 0 To 12
                    ' Thirteen Sgsw values follow on the same line in fields 5 characters wide,
                    ' starting at column 34 + 5 * j, which gives columns 34 to 94.
                    Blgdata.Gnk.Sgsw(j) = Val(Mid(strbuf, 34 + (j * 5), 5))
                Next j

                ' Only the first nine Sgsw entries are defaulted: an entry 0 to 8 that reads as 0
                ' becomes 1, while entries 9 to 12 keep the value read.
                For j = 0 To 8
                    If Blgdata.Gnk.Sgsw(j) = 0 Then
                        Blgdata.Gnk.Sgsw(j) = 1
                    End If
                Next j


                strbuf = inFile.ReadLine
                Blgdata.Gnk.sw_Cmve(0) = Val(Mid(strbuf, 1, 11))
                Blgdata.Gnk.sw_Cmve(1) = Val(Mid(strbuf, 12, 11))

                strbuf = inFile.ReadLine
                ' The two SumKm values are read from fields 20 characters wide.
                Blgdata.Gnk.SumKm(0) = Val(Mid(strbuf, 1, 20))

                strbuf = inFile.ReadLine
                Blgdata.Gnk.SumKm(1) = Val(Mid(strbuf, 1, 20))

                strbuf = inFile.ReadLine
                ' Six lines each give a switch and a number as a pair, at columns 1 and 12, for
                ' the Kui, Fsk and Dos copy settings.
                Blgdata.sw_cpy_Kui(0) = Val(Mid(strbuf, 1, 11))
                Blgdata.Nm_cpy_Kui(0) = Val(Mid(strbuf, 12, 11))

                strbuf = inFile.ReadLine
                Blgdata.sw_cpy_Kui(1) = Val(Mid(strbuf, 1, 11))
                Blgdata.Nm_cpy_Kui(1) = Val(Mid(strbuf, 12, 11))

                strbuf = inFile.ReadLine
                Blgdata.sw_cpy_Fsk(0) = Val(Mid(strbuf, 1, 11))
                Blgdata.Nm_cpy_Fsk(0) = Val(Mid(strbuf, 12, 11))

                strbuf = inFile.ReadLine
                Blgdata.sw_cpy_Fsk(1) = Val(Mid(strbuf, 1, 11))
                Blgdata.Nm_cpy_Fsk(1) = Val(Mid(strbuf, 12, 11))

                strbuf = inFile.ReadLine
                Blgdata.sw_cpy_Dos(0) = Val(Mid(strbuf, 1, 11))
                Blgdata.Nm_cpy_Dos(0) = Val(Mid(strbuf, 12, 11))

                strbuf = inFile.ReadLine
                Blgdata.sw_cpy_Dos(1) = Val(Mid(strbuf, 1, 11))
                Blgdata.Nm_cpy_Dos(1) = Val(Mid(strbuf, 12, 11))

                strbuf = inFile.ReadLine
                strbuf = inFile.ReadLine
                ' After a skipped heading, Num gives the number of PCBnd entries. ReDim Preserve
                ' to Num - 1 allocates indexes 0 to Num - 1. A count of 0 gives an empty array and
                ' reads no entry lines.
                Num = Val(Mid(strbuf, 1, 11))
                ReDim Preserve Blgdata.Jobuko.PC.PCBnd(Num - 1)

                For j = 0 To Num - 1
                    strbuf = inFile.ReadLine
                    ' Only the fifth field of each line, at column 45, is kept. The first four
                    ' fields on the line are not stored.
                    Blgdata.Jobuko.PC.PCBnd(j) = Val(Mid(strbuf, 45, 11))
                Next j
                strbuf = inFile.ReadLine
                ' KNHH and KNHT are the line counts of the two lists below. A heading line
                ' precedes each list.
                Blgdata.Cal.sw_KuiNm = Val(Mid(strbuf, 1, 11))
                Blgdata.Cal.KNHH = Val(Mid(strbuf, 12, 11))
                Blgdata.Cal.KNHT = Val(Mid(strbuf, 23, 11))

                strbuf = inFile.ReadLine

                For j = 0 To Blgdata.Cal.KNHH - 1
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    Blgdata.Cal.KSHH(j) = Val(Mid(strbuf, 1, 11))
                Next j

                strbuf = inFile.ReadLine

                For j = 0 To Blgdata.Cal.KNHT - 1
                    strbuf = inFile.ReadLine                            'I/OpenFileAs
                    Blgdata.Cal.KSHT(j) = Val(Mid(strbuf, 1, 11))
                Next j

                ' The stream is closed here, inside the Using block, before the data is copied out
                ' and the dirty flags are cleared.
                inFile.Close()

                ' Copy_KuiData runs first, then Blgdata is copied into Chk_Blg. This is the
                ' opposite direction from the single-pile refusal above.
                Copy_KuiData()
                Copy_Blgdata(Blgdata, Chk_Blg)

                ' Both dirty flags are cleared, so the freshly loaded data counts as unchanged.
                FState.Dirty = 0
                Dirty_state = 0
            End Using

        Catch ex As Exception
            ' The same two copies run after an exception. Blgdata may then hold the values read
            ' before the failure, and those values are what reach Chk_Blg.
            Copy_KuiData()
            Copy_Blgdata(Blgdata, Chk_Blg)
            ' Only FileNotFoundException and DirectoryNotFoundException leave the flag at 0. Any
            ' other exception, including a parse or read failure part way through, raises it.
            If Not (TypeOf ex Is FileNotFoundException OrElse TypeOf ex Is DirectoryNotFoundException) Then OpenErrorFlag = 1

            ' OpenErrorFlag stays 0 only for a missing file; other exceptions show their cause.
            If OpenErrorFlag = 0 Then
                AS_MSG("ファイルが見つかりません", MsgBoxStyle.OkOnly, "エラー", Nothing)
            Else
                AS_MSG("ファイルの読込に失敗しました" & vbCr & ex.Message, MsgBoxStyle.OkOnly, "エラー", Nothing)
            End If
            ' Every exception path returns 1 after its message, the same code used by the two
            ' refusals.
            Return 1
        End Try

        ' This line is reached only when the Using block finishes without an exception or an early
        ' return.
        Return 0

    End Function

End Module

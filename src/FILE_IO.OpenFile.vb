' Loads a saved design file into the shared Blgdata structure and the Pile array by reading a
' Shift-JIS text file line by line in one fixed order. Nearly every value sits in an 11-character
' field parsed with Val, so field n starts at column 1 + 11 × n, and many lines are read and
' discarded only to keep the position in step. The version number on the first line, counts read
' earlier in the file and two marker lines decide how many lines later sections occupy, so no read
' can be moved or dropped without changing the format. On success the loaded data is passed to
' Copy_KuiData and Copy_Blgdata and the dirty flags are cleared. The function returns 0 on success
' and 1 on each failing path, after calling AS_MSG with a message.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Strings
Imports System.IO

Partial Module FILE_IO
    ''' <summary>
    ''' ファイルを開く
    ''' </summary>
    Public Function OpenFileAs(ByVal FileName As String)
        ' fl decides which message the Catch block passes to AS_MSG: it starts at 0 and becomes 1
        ' for any exception other than a missing file or folder. i, j, k and L are loop counters
        ' shared by the whole function; further down, L and i also serve as running column
        ' positions, and j holds values such as the PCBnd count.
        Dim fl As Integer = 0, i As Integer, j As Integer, k As Integer, L As Integer
        ' d only ever holds the line most recently returned by ReadLine; each value is cut out of
        ' it with Mid$ before the next ReadLine replaces it.
        Dim d As String
        ' Ver_Num is the file's format version. Later it is compared with 45000, 47004, 47100 and
        ' 48005 to decide whether optional lines exist, so an older file is read with fewer lines
        ' in those sections.
        Dim Ver_Num As Single
        Try
            ' The Using block disposes the reader on every way out, including the early Return
            ' statements. Text lines and the marker lines compared below are matched after
            ' Shift-JIS decoding.
            Using reader As New StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                d = reader.ReadLine
                ' Val reads only the leading number of the line and ignores anything after it. A
                ' line with no leading number gives 0, which passes the version check and selects
                ' every oldest-format branch below.
                Ver_Num = Val(d)
                'INPUTしたファイルのバージョンが、現在のシステムのバージョンより新しい場合は処理中止
                If SYS_VER_NUM < Ver_Num Then
                    Call AS_MSG("開こうとしているファイルは" & vbCr &
                                              "現在使用しているシステムのバージョンよりも新しいバージョンで作成されたものです。" & vbCr &
                                              "本システムを最新版にしてから開いて下さい", MsgBoxStyle.Critical, "ファイルエラー", Nothing)
                    reader.Close()
                    Return 1 'ファイル読み込み失敗
                End If
                ' The second line is taken whole as the project name, not cut into fields.
                d = reader.ReadLine
                With Blgdata
                    With .Kihon
                        .G_Name = d
                        d = reader.ReadLine
                        ' S_Syurui comes from columns 1 to 11 and S_Sekkei from columns 12 to 22.
                        ' A field that is missing from a short line reads as zero.
                        .S_Syurui = Val(Mid$(d, 1, 11))
                        .S_Sekkei = Val(Mid$(d, 12, 11))
                        d = reader.ReadLine
                        ' S_Hoko(0) and S_Hoko(1) are consecutive fields on one line, so i = 1
                        ' starts at column 12.
                        For i = 0 To 1
                            .S_Hoko(i) = Val(Mid$(d, 1 + i * 11, 11))
                        Next i
                        d = reader.ReadLine
                        ' Fck_u and Fck_s are always the first two fields. Only the third and
                        ' fourth fields depend on the line-length test that follows.
                        .Fck_u = Val(Mid$(d, 1, 11))
                        .Fck_s = Val(Mid$(d, 1 + 11, 11))
                        ' The line length selects the layout. A line under 70 characters is the
                        ' three-field form: Fck_y is not in the file and copies Fck_u, and Ddmax
                        ' is the third field at column 23. A longer line has four fields, with
                        ' Fck_y third and Ddmax fourth at column 34.
                        If Len(d) < 70 Then
                            .Fck_y = .Fck_u
                            .Ddmax = Val(Mid$(d, 23, 11))
                        Else
                            .Fck_y = Val(Mid$(d, 23, 11))
                            .Ddmax = Val(Mid$(d, 3 * 11 + 1, 11))
                        End If
                        d = reader.ReadLine
                        .UDanse = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        ' Ess, Esps and Espy share one line. If either of the last two reads as
                        ' zero, the checks after Fuk replace it with Ess.
                        .Ess = Val(Mid$(d, 1, 11))
                        .Esps = Val(Mid$(d, 1 + 11, 11))
                        .Espy = Val(Mid$(d, 1 + 2 * 11, 11))
                        d = reader.ReadLine
                        ' Fyk and Fuk each sit alone on their own line. Both are read before the
                        ' Esps and Espy defaults are applied, and those defaults depend only on
                        ' Ess.
                        .Fyk = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .Fuk = Val(Mid$(d, 1, 11))
                        ' A zero Esps or Espy falls back to Ess, including one from a line that
                        ' lacks those fields. For example, Ess = 200000 with empty second and
                        ' third fields gives Esps = Espy = 200000.
                        If .Esps = 0 Then .Esps = .Ess
                        If .Espy = 0 Then .Espy = .Ess
                    End With
                    ' GanmaM holds three factors per case, case A at i = 0 and case B at i = 1,
                    ' with one line per case.
                    For i = 0 To 1              'CaseA,B
                        d = reader.ReadLine
                        .Gnk.GanmaM(i, 0) = Val(Mid$(d, 1, 11))
                        .Gnk.GanmaM(i, 1) = Val(Mid$(d, 1 + 11, 11))
                        .Gnk.GanmaM(i, 2) = Val(Mid$(d, 1 + 2 * 11, 11))
                    Next i
                    ' Each case starts with a line that is read and discarded. The number of
                    ' load-case rows that follow depends on the version: 15 rows (0 to 14) from
                    ' 47100, 13 rows (0 to 12) from 45000, and 12 rows (0 to 11) before that. Each
                    ' row carries four 11-character factors.
                    For i = 0 To 1              'CaseA,B
                        d = reader.ReadLine
                        ' Only files below 47100 reach the inner branches. So the copies of case 6
                        ' into cases 13 and 14 never overwrite rows read from a 47100 or later
                        ' file.
                        If Ver_Num >= 47100 Then
                            For j = 0 To 14         '荷重ケース
                                d = reader.ReadLine
                                .Gnk.GanmaF(i, j, 0) = Val(Mid$(d, 1, 11))      '杭
                                .Gnk.GanmaF(i, j, 1) = Val(Mid$(d, 1 + 11, 11))
                                .Gnk.GanmaF(i, j, 2) = Val(Mid$(d, 1 + 2 * 11, 11)) '上部構造
                                .Gnk.GanmaF(i, j, 3) = Val(Mid$(d, 1 + 3 * 11, 11))
                            Next j
                        Else
                            ' Files from 45000 up to 47099 carry load cases 0 to 12. Cases 13 and
                            ' 14 are filled afterwards from case 6.
                            If Ver_Num >= 45000 Then
                                For j = 0 To 12         '荷重ケース
                                    d = reader.ReadLine
                                    .Gnk.GanmaF(i, j, 0) = Val(Mid$(d, 1, 11))      '杭
                                    .Gnk.GanmaF(i, j, 1) = Val(Mid$(d, 1 + 11, 11))
                                    .Gnk.GanmaF(i, j, 2) = Val(Mid$(d, 1 + 2 * 11, 11)) '上部構造
                                    .Gnk.GanmaF(i, j, 3) = Val(Mid$(d, 1 + 3 * 11, 11))
                                Next j
                            Else
                                For j = 0 To 11         '荷重ケース
                                    d = reader.ReadLine
                                    .Gnk.GanmaF(i, j, 0) = Val(Mid$(d, 1, 11))      '杭
                                    .Gnk.GanmaF(i, j, 1) = Val(Mid$(d, 1 + 11, 11))
                                    .Gnk.GanmaF(i, j, 2) = Val(Mid$(d, 1 + 2 * 11, 11)) '上部構造
                                    .Gnk.GanmaF(i, j, 3) = Val(Mid$(d, 1 + 3 * 11, 11))
                                Next j
                                ' When the For loop ends, j is 12. These lines therefore set all
                                ' four factors of load case 12 to 1 for files older than 45000,
                                ' which carry no row for that case.
                                .Gnk.GanmaF(i, j, 0) = 1
                                .Gnk.GanmaF(i, j, 1) = 1
                                .Gnk.GanmaF(i, j, 2) = 1
                                .Gnk.GanmaF(i, j, 3) = 1
                            End If
                            ' Cases 13 and 14 do not exist in files older than 47100, so they
                            ' receive copies of the four case-6 factors. For example, GanmaF(0, 6,
                            ' 2) = 1.1 gives GanmaF(0, 13, 2) = GanmaF(0, 14, 2) = 1.1.
                            For j = 13 To 14
                                .Gnk.GanmaF(i, j, 0) = .Gnk.GanmaF(i, 6, 0)
                                .Gnk.GanmaF(i, j, 1) = .Gnk.GanmaF(i, 6, 1)
                                .Gnk.GanmaF(i, j, 2) = .Gnk.GanmaF(i, 6, 2)
                                .Gnk.GanmaF(i, j, 3) = .Gnk.GanmaF(i, 6, 3)
                            Next j
                        End If
                    Next i
                    ' GanmaI has one line per case with six factors, read at columns 1, 12, 23,
                    ' 34, 45 and 56.
                    For i = 0 To 1
                        d = reader.ReadLine
                        For j = 0 To 5
                            .Gnk.GanmaI(i, j) = Val(Mid$(d, 1 + j * 11, 11))
                        Next j
                    Next i
                    ' GanmaB has three rows of four factors, and row i is the i-th of these lines.
                    For i = 0 To 2      '座屈に関する荷重係数
                        d = reader.ReadLine
                        .Gnk.GanmaB(i, 0) = Val(Mid$(d, 1, 11))
                        .Gnk.GanmaB(i, 1) = Val(Mid$(d, 1 + 11, 11))
                        .Gnk.GanmaB(i, 2) = Val(Mid$(d, 1 + 2 * 11, 11))
                        .Gnk.GanmaB(i, 3) = Val(Mid$(d, 1 + 3 * 11, 11))
                    Next i
                    ' One line is read and discarded before the geometry values. Most of those
                    ' values sit alone at the start of their own line.
                    d = reader.ReadLine
                    d = reader.ReadLine
                    .Kihon.B_Length = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Kihon.B_Width = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Kihon.Jobu_Up = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Kihon.Jobu_Dw = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Kihon.W_Width = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Kihon.W_Cnd = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Kihon.W_JA(0) = Val(Mid$(d, 1, 11))
                    ' W_JA(1) and Suishin_HK share one line, unlike the single-value lines around
                    ' them.
                    d = reader.ReadLine
                    .Kihon.W_JA(1) = Val(Mid$(d, 1, 11))
                    .Kihon.Suishin_HK = Val(Mid$(d, 1 + 11, 11))
                    d = reader.ReadLine
                    .Kihon.F_Suishin = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Kihon.B_Suishin = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Kihon.KobaiPos(0) = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Kihon.KobaiPos(1) = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    ' The two pile counts size every per-pile loop that follows. The grid is
                    ' KuiCount(0) by KuiCount(1), indexed from 1 in both Pile and KRow, and the
                    ' file must hold one block per pile in the same order.
                    .Kihon.KuiCount(0) = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Kihon.KuiCount(1) = Val(Mid$(d, 1, 11))
                    ' A pile count of 1 in either direction ends the load with 1. Blgdata is set
                    ' back from Chk_Blg, and the Copy calls and dirty-flag reset at the
                    ' end are not reached. A count of 0 passes this check, and the per-pile loops
                    ' below then read nothing.
                    If Blgdata.Kihon.KuiCount(0) = 1 Or Blgdata.Kihon.KuiCount(1) = 1 Then
                        Call AS_MSG("本システムは杭が１本のデータには対応していません", MsgBoxStyle.Critical, "データエラー", Nothing)
                        Call Copy_Blgdata(Chk_Blg, Blgdata)
                        reader.Close()
                        Return 1
                    End If

                    ' The same reader is passed to OpenFileAs_KuiPos. The next ReadLine here
                    ' continues from wherever that call leaves the stream.
                    OpenFileAs_KuiPos(reader, 0)   '各杭位置の設定
                    ' Keta, KuiHky, SykKeta and sw_Cal_As share one line. The second field goes to
                    ' KuiSun, while the others go to Cal.
                    d = reader.ReadLine
                    .Cal.Keta = Val(Mid$(d, 1, 11))
                    .KuiSun.KuiHky = Val(Mid$(d, 1 + 11, 11))
                    .Cal.SykKeta = Val(Mid$(d, 1 + 2 * 11, 11))
                    .Cal.sw_Cal_As = Val(Mid$(d, 1 + 3 * 11, 11))
                    d = reader.ReadLine
                    .Kihon.UkehariPos = Val(Mid$(d, 1, 11))
                    ' One line is read and discarded before the two passes below.
                    d = reader.ReadLine
                    ' Each pass, i = 0 and i = 1, reads one discarded line and three single-value
                    ' lines, then one block per pile. Each pile block is two lines plus Np rows.
                    ' For a 2 by 3 grid where every pile has Np = 4, one pass reads 4 + 6 × (2 +
                    ' 4) = 40 lines.
                    For i = 0 To 1              'Minimam,Maximam
                        d = reader.ReadLine
                        d = reader.ReadLine
                        .KuiSun.Denki_Ritsu(i) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .KuiSun.Taiyo_Nensu(i) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .KuiSun.Denki_Nensu(i) = Val(Mid$(d, 1, 11))
                        For j = 1 To Blgdata.Kihon.KuiCount(0)
                            For k = 1 To Blgdata.Kihon.KuiCount(1)
                                d = reader.ReadLine
                                d = reader.ReadLine
                                ' Np comes from the second of the pile block's two lines and is
                                ' the number of rows that follow. A value of zero or less reads no
                                ' rows.
                                Pile(j).KRow(k).Fsk(i).Np = Val(Mid$(d, 1, 11))        'LvHe()のカウンター
                                ' Each row stores its four fields at the same index L in the LvHe,
                                ' DVal, Bosk and LvSW arrays of that pile and pass.
                                For L = 0 To Pile(j).KRow(k).Fsk(i).Np - 1
                                    d = reader.ReadLine
                                    Pile(j).KRow(k).Fsk(i).LvHe(L) = Val(Mid$(d, 1, 11))
                                    Pile(j).KRow(k).Fsk(i).DVal(L) = Val(Mid$(d, 1 + 11, 11))
                                    Pile(j).KRow(k).Fsk(i).Bosk(L) = Val(Mid$(d, 1 + 2 * 11, 11))
                                    Pile(j).KRow(k).Fsk(i).LvSW(L) = Val(Mid$(d, 1 + 3 * 11, 11))
                                Next L
                            Next k
                        Next j
                    Next i
                    ' One line is read and discarded. Then each pile, with j as the outer loop and
                    ' k as the inner loop, has its own block of lines.
                    d = reader.ReadLine
                    For j = 1 To Blgdata.Kihon.KuiCount(0)
                        For k = 1 To Blgdata.Kihon.KuiCount(1)
                            ' Three lines open each pile block, and only the third carries data
                            ' (kui(0)).
                            d = reader.ReadLine
                            d = reader.ReadLine
                            d = reader.ReadLine
                            ' The block continues with kui(1), Length, Keisya, Kuikei, two Atsusa
                            ' values, HenkaPos and Ktlog, each on its own line.
                            Pile(j).KRow(k).Kui.kui(0) = Val(Mid$(d, 1, 11))
                            d = reader.ReadLine
                            Pile(j).KRow(k).Kui.kui(1) = Val(Mid$(d, 1, 11))
                            d = reader.ReadLine
                            Pile(j).KRow(k).Kui.Length = Val(Mid$(d, 1, 11))            '杭長
                            d = reader.ReadLine
                            Pile(j).KRow(k).Kui.Keisya = Val(Mid$(d, 1, 11))
                            d = reader.ReadLine
                            Pile(j).KRow(k).Kui.Kuikei = Val(Mid$(d, 1, 11))             '杭径
                            d = reader.ReadLine
                            Pile(j).KRow(k).Kui.Atsusa(0) = Val(Mid$(d, 1, 11))
                            d = reader.ReadLine
                            Pile(j).KRow(k).Kui.Atsusa(1) = Val(Mid$(d, 1, 11))
                            d = reader.ReadLine
                            Pile(j).KRow(k).Kui.HenkaPos = Val(Mid$(d, 1, 11))
                            d = reader.ReadLine
                            Pile(j).KRow(k).Kui.Ktlog = Val(Mid$(d, 1, 11))
                            ' A positive Ktlog means three extra lines follow, which are read
                            ' without storing anything. For zero or a negative value, those lines
                            ' are absent.
                            If Pile(j).KRow(k).Kui.Ktlog > 0 Then
                                d = reader.ReadLine
                                d = reader.ReadLine
                                d = reader.ReadLine
                            End If
                            d = reader.ReadLine
                            ' m_dEss, m_dEjt and Jtn_N follow on three lines. Jtn_N then sets how
                            ' many elevation and value rows are read, filled from index 0.
                            Pile(j).KRow(k).Kui.m_dEss = Val(Mid$(d, 1, 11))
                            d = reader.ReadLine
                            Pile(j).KRow(k).Kui.m_dEjt = Val(Mid$(d, 1, 11))
                            d = reader.ReadLine
                            Pile(j).KRow(k).Kui.Jtn_N = Val(Mid$(d, 1, 11))
                            For i = 0 To Pile(j).KRow(k).Kui.Jtn_N - 1
                                d = reader.ReadLine
                                Pile(j).KRow(k).Kui.JtnHyoko(i) = Val(Mid$(d, 1, 11))
                                Pile(j).KRow(k).Kui.Jtn_Hnti(i) = Val(Mid$(d, 1 + 11, 11))
                            Next i
                            d = reader.ReadLine
                            Pile(j).KRow(k).Kui.sw_JCl = Val(Mid$(d, 1, 11))
                            ' The four fields on this line go to two sub-records: P_Jiju, J_Jiju
                            ' and W_Jiju go to Kui, while the third field, H_Jiju, goes to Hky.
                            d = reader.ReadLine
                            Pile(j).KRow(k).Kui.P_Jiju = Val(Mid$(d, 1, 11))
                            Pile(j).KRow(k).Kui.J_Jiju = Val(Mid$(d, 1 + 11, 11))
                            Pile(j).KRow(k).Hky.H_Jiju = Val(Mid$(d, 1 + 2 * 11, 11))
                            Pile(j).KRow(k).Kui.W_Jiju = Val(Mid$(d, 1 + 3 * 11, 11))
                            ' One line is read and discarded before the Hky values.
                            d = reader.ReadLine
                            d = reader.ReadLine
                            Pile(j).KRow(k).Hky.sw_Hokyo = Val(Mid$(d, 1, 11))
                            d = reader.ReadLine
                            Pile(j).KRow(k).Hky.Hyoko(0) = Val(Mid$(d, 1, 11))
                            d = reader.ReadLine
                            Pile(j).KRow(k).Hky.Hyoko(1) = Val(Mid$(d, 1, 11))
                            d = reader.ReadLine
                            Pile(j).KRow(k).Hky.Atsu_C = Val(Mid$(d, 1, 11))
                            ' Atsu_S, sw_Kei_S and KuiKei_S share one line.
                            d = reader.ReadLine
                            Pile(j).KRow(k).Hky.Atsu_S = Val(Mid$(d, 1, 11))
                            Pile(j).KRow(k).Hky.sw_Kei_S = Val(Mid$(d, 1 + 11, 11))
                            Pile(j).KRow(k).Hky.KuiKei_S = Val(Mid$(d, 1 + 2 * 11, 11))
                            ' Hky.m_dEss is a separate value from the Kui.m_dEss read earlier in
                            ' the same pile block.
                            d = reader.ReadLine
                            Pile(j).KRow(k).Hky.m_dEss = Val(Mid$(d, 1, 11))
                            If Ver_Num >= 47004 Then   '2013.12.17 変更-模型に付加る杭頭部の吊りピース長さを追加
                                ' From version 47004 there are two lines: one read and discarded,
                                ' then the line holding Seko.s(0). Older files have neither line,
                                ' so Seko.s(0) keeps whatever value it already had.
                                d = reader.ReadLine
                                d = reader.ReadLine
                                Pile(j).KRow(k).Seko.s(0) = Val(Mid$(d, 1, 11))   '模型に付加る杭頭部の吊りピース長さ。
                            End If

                            ' Two lines open the soil-layer section. Doso.Np, from the second
                            ' line, is the number of layers, which are filled from index 1 up to
                            ' Np.
                            d = reader.ReadLine
                            d = reader.ReadLine
                            Pile(j).KRow(k).Doso.Np = Val(Mid$(d, 1, 11))
                            ' Each layer takes nine lines in files from 47004, because of the
                            ' SijiSW line, and eight lines in older files.
                            For i = 1 To Pile(j).KRow(k).Doso.Np
                                d = reader.ReadLine
                                Pile(j).KRow(k).Doso.Hyoko(i) = Val(Mid$(d, 1, 11))
                                d = reader.ReadLine
                                Pile(j).KRow(k).Doso.C0(i) = Val(Mid$(d, 1, 11))
                                d = reader.ReadLine
                                Pile(j).KRow(k).Doso.kz(i) = Val(Mid$(d, 1, 11))
                                d = reader.ReadLine
                                Pile(j).KRow(k).Doso.CKjun(i) = Val(Mid$(d, 1, 11))
                                If Ver_Num >= 47004 Then
                                    d = reader.ReadLine
                                    Pile(j).KRow(k).Doso.SijiSW(i) = Val(Mid$(d, 1, 11))
                                End If
                                d = reader.ReadLine
                                Pile(j).KRow(k).Doso.khCal(i) = Val(Mid$(d, 1, 11))
                                d = reader.ReadLine
                                Pile(j).KRow(k).Doso.N0(i) = Val(Mid$(d, 1, 11))
                                d = reader.ReadLine
                                ' KH and E0 are read from a 21-character field (11 × 2 − 1)
                                ' starting at column 1, not from the usual 11-character field.
                                Pile(j).KRow(k).Doso.KH(i) = Val(Mid$(d, 1, 11 * 2 - 1))
                                d = reader.ReadLine
                                Pile(j).KRow(k).Doso.E0(i) = Val(Mid$(d, 1, 11 * 2 - 1))
                            Next i
                        Next k
                    Next j
                    ' Back at the Blgdata level, a run of lines follows for KuiSun and Cal, mostly
                    ' one value per line.
                    d = reader.ReadLine
                    .KuiSun.KuiUme = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .KuiSun.KuiTob = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Cal.KuiTop = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Cal.JijuSW = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Cal.KuiBne = Val(Mid$(d, 1, 11))
                    ' Seko_H, Naka_H and sw_smsl share one line.
                    d = reader.ReadLine
                    .Cal.Seko_H = Val(Mid$(d, 1, 11))
                    .Cal.Naka_H = Val(Mid$(d, 1 + 11, 11))
                    .Cal.sw_smsl = Val(Mid$(d, 1 + 2 * 11, 11))
                    ' Bunbo and both alf values share one line.
                    d = reader.ReadLine
                    .Kihon.Bunbo = Val(Mid$(d, 1, 11))
                    .Kihon.alf(0) = Val(Mid$(d, 1 + 11, 11))
                    .Kihon.alf(1) = Val(Mid$(d, 1 + 2 * 11, 11))
                    ' One line is read and discarded. On the next line, the first field is HoH and
                    ' the fourth field, at column 34, is Num(1).
                    d = reader.ReadLine
                    d = reader.ReadLine
                    .Kihon.HoH = Val(Mid$(d, 1, 11))
                    j = Val(Mid$(d, 1 + 11, 11))
                    k = Val(Mid$(d, 1 + 2 * 11, 11))
                    .Num(1) = Val(Mid$(d, 1 + 3 * 11, 11))
                    ' One line is read and discarded, then a line holds Jishin(0). The HoT line
                    ' after it has the same four-field layout, with Num(0) in the fourth field.
                    d = reader.ReadLine
                    d = reader.ReadLine
                    .Kihon.Jishin(0) = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Kihon.HoT = Val(Mid$(d, 1, 11))
                    j = Val(Mid$(d, 1 + 11, 11))
                    k = Val(Mid$(d, 1 + 2 * 11, 11))
                    .Num(0) = Val(Mid$(d, 1 + 3 * 11, 11))
                    ' One more line is read and discarded before the line holding Jishin(1).
                    d = reader.ReadLine
                    d = reader.ReadLine
                    .Kihon.Jishin(1) = Val(Mid$(d, 1, 11))
                End With

                ' The PC block opens with three lines, and only the third carries data.
                With Blgdata.Jobuko.PC
                    d = reader.ReadLine
                    d = reader.ReadLine
                    d = reader.ReadLine
                    .sw_Uke = Val(Mid$(d, 1, 11))       '受け金物の形状
                    ' Seven lines, one value each, fill Ukehari.a(0) to a(6).
                    For j = 0 To 6              '受け金物の寸法
                        d = reader.ReadLine
                        .Ukehari.a(j) = Val(Mid$(d, 1, 11))
                    Next j
                    ' Hr.np is the number of L and H pairs that follow, stored from index 0.
                    d = reader.ReadLine
                    .Hr.np = Val(Mid$(d, 1, 11))
                    For j = 0 To .Hr.np - 1
                        d = reader.ReadLine
                        .Hr.L(j) = Val(Mid$(d, 1, 11))
                        .Hr.H(j) = Val(Mid$(d, 1 + 11, 11))
                    Next j
                    ' This is one line of eight fields. Ukehari.Np here sets both the size of Dn
                    ' and the number of SKj lines read much later in the file.
                    d = reader.ReadLine
                    .Ukehari.Np = Val(Mid$(d, 1, 11))
                    .UkeDan = Val(Mid$(d, 1 + 11, 11))
                    .Ukehari.tsw(0) = Val(Mid$(d, 1 + 2 * 11, 11))
                    .Ukehari.tsw(1) = Val(Mid$(d, 1 + 3 * 11, 11))
                    .Ukehari.d(0) = Val(Mid$(d, 1 + 4 * 11, 11))
                    .Ukehari.d(1) = Val(Mid$(d, 1 + 5 * 11, 11))
                    .Ukehari.e(0) = Val(Mid$(d, 1 + 6 * 11, 11))
                    .Ukehari.e(1) = Val(Mid$(d, 1 + 7 * 11, 11))
                    ' ReDim Preserve gives Dn indices 0 to Np and keeps existing elements. The
                    ' loop fills indices 1 to Np, calling Init(0) on each element before setting
                    ' a, b and c.
                    ReDim Preserve .Ukehari.Dn(.Ukehari.Np)
                    For j = 1 To .Ukehari.Np
                        d = reader.ReadLine
                        .Ukehari.Dn(j).Init(0)
                        .Ukehari.Dn(j).a = Val(Mid$(d, 1, 11))
                        .Ukehari.Dn(j).b = Val(Mid$(d, 1 + 11, 11))
                        .Ukehari.Dn(j).c = Val(Mid$(d, 1 + 2 * 11, 11))
                    Next j
                    ' U_Gnma is followed by one discarded line. The next line gives HoroNum,
                    ' sw_Hro and sw_Hrs. HoroNum is written with Blgdata in front because the With
                    ' block here refers to Jobuko.PC.
                    d = reader.ReadLine
                    .U_Gnma = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    d = reader.ReadLine
                    Blgdata.HoroNum = Val(Mid$(d, 1, 11))
                    .sw_Hro = Val(Mid$(d, 1 + 11, 11))
                    .sw_Hrs = Val(Mid$(d, 1 + 2 * 11, 11))
                    ' A non-zero sw_Hro forces sw_Hrs to 1. As a result, the Horo_T section below
                    ' is read whenever either switch is set in the file.
                    If .sw_Hro <> 0 Then .sw_Hrs = 1
                    ' Three lines are read without storing anything, whether or not the Horo_T
                    ' section follows.
                    d = reader.ReadLine
                    d = reader.ReadLine
                    d = reader.ReadLine      'Horo
                    If .sw_Hrs <> 0 Then
                        ' Horo_T starts with a name line taken whole. It is followed by one line
                        ' of 13 fields that go to PC indices in this order: 0, 4, 5, 7, 12, 14,
                        ' 15, 17, 11, 16, 18, 20, 10.
                        d = reader.ReadLine
                        .Horo_T.Name = d
                        d = reader.ReadLine
                        .Horo_T.PC(0) = Val(Mid$(d, 1, 11))
                        .Horo_T.PC(4) = Val(Mid$(d, 1 + 11, 11))
                        .Horo_T.PC(5) = Val(Mid$(d, 1 + 2 * 11, 11))
                        .Horo_T.PC(7) = Val(Mid$(d, 1 + 3 * 11, 11))
                        .Horo_T.PC(12) = Val(Mid$(d, 1 + 4 * 11, 11))
                        .Horo_T.PC(14) = Val(Mid$(d, 1 + 5 * 11, 11))
                        .Horo_T.PC(15) = Val(Mid$(d, 1 + 6 * 11, 11))
                        .Horo_T.PC(17) = Val(Mid$(d, 1 + 7 * 11, 11))
                        .Horo_T.PC(11) = Val(Mid$(d, 1 + 8 * 11, 11))
                        .Horo_T.PC(16) = Val(Mid$(d, 1 + 9 * 11, 11))
                        .Horo_T.PC(18) = Val(Mid$(d, 1 + 10 * 11, 11))
                        .Horo_T.PC(20) = Val(Mid$(d, 1 + 11 * 11, 11))
                        .Horo_T.PC(10) = Val(Mid$(d, 1 + 12 * 11, 11))
                        ' Two PC entries are calculated rather than read: PC(3) = PC(7) − PC(4) −
                        ' PC(5) and PC(13) = (PC(0) − PC(17)) / 2. For example, PC(7) = 1000,
                        ' PC(4) = 200 and PC(5) = 150 give PC(3) = 650, and PC(0) = 800 with
                        ' PC(17) = 200 gives PC(13) = 300.
                        .Horo_T.PC(3) = .Horo_T.PC(7) - .Horo_T.PC(4) - .Horo_T.PC(5)
                        .Horo_T.PC(13) = (.Horo_T.PC(0) - .Horo_T.PC(17)) / 2#
                        ' PCK_Copy runs after both calculated entries are set, with its target
                        ' chosen by the HoroNum read a few lines earlier. It runs before the Aa to
                        ' wp rows below are read.
                        Call .Horo_T.PCK_Copy(.Horo(Blgdata.HoroNum))
                        ' Two rows of eight fields follow, one row per index j.
                        For j = 0 To 1
                            d = reader.ReadLine
                            .Horo_T.Aa(j) = Val(Mid$(d, 1, 11))
                            .Horo_T.yu(j) = Val(Mid$(d, 1 + 11, 11))
                            .Horo_T.yl(j) = Val(Mid$(d, 1 + 2 * 11, 11))
                            .Horo_T.ep(j) = Val(Mid$(d, 1 + 3 * 11, 11))
                            .Horo_T.Ii(j) = Val(Mid$(d, 1 + 4 * 11, 11))
                            .Horo_T.wu(j) = Val(Mid$(d, 1 + 5 * 11, 11))
                            .Horo_T.wl(j) = Val(Mid$(d, 1 + 6 * 11, 11))
                            .Horo_T.wp(j) = Val(Mid$(d, 1 + 7 * 11, 11))
                        Next j
                    End If
                    ' H_Gnma and WM_Hba share one line. The next line holds HDanse and YDanse,
                    ' which go to Blgdata.Kihon.
                    d = reader.ReadLine
                    .H_Gnma = Val(Mid$(d, 1, 11))
                    .WM_Hba = Val(Mid$(d, 1 + 11, 11))
                    d = reader.ReadLine
                    Blgdata.Kihon.HDanse = Val(Mid$(d, 1, 11))
                    Blgdata.Kihon.YDanse = Val(Mid$(d, 1 + 11, 11))
                    d = reader.ReadLine
                    .HoroCnt = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    ' HNum sizes Blgdata.Horo, which is a different array from the Jobuko.PC.Horo
                    ' written by PCK_Copy. Elements 1 to HNum are each reset with Init(0) and
                    ' filled from nine lines, the first of which is discarded.
                    Blgdata.HNum = Val(Mid$(d, 1, 11))
                    ReDim Preserve Blgdata.Horo(Blgdata.HNum)
                    For j = 1 To Blgdata.HNum
                        Blgdata.Horo(j).Init(0)
                        d = reader.ReadLine
                        d = reader.ReadLine
                        Blgdata.Horo(j).GL = Val(Mid$(d, 1, 11))
                        Blgdata.Horo(j).Ny = Val(Mid$(d, 1 + 11, 11))
                        Blgdata.Horo(j).p1 = Val(Mid$(d, 1 + 2 * 11, 11))
                        Blgdata.Horo(j).p2 = Val(Mid$(d, 1 + 3 * 11, 11))
                        d = reader.ReadLine
                        Blgdata.Horo(j).SL = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        Blgdata.Horo(j).KS = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        Blgdata.Horo(j).L(0) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        Blgdata.Horo(j).L(1) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        Blgdata.Horo(j).P(0) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        Blgdata.Horo(j).P(1) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        Blgdata.Horo(j).Q(0) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        Blgdata.Horo(j).Q(1) = Val(Mid$(d, 1, 11))
                        ' A Ny of zero is replaced by a default based on SL: 3 when SL is 10 or
                        ' more, otherwise 2. For example, SL = 12 gives Ny = 3, and SL = 9.5 gives
                        ' Ny = 2.
                        If Blgdata.Horo(j).Ny = 0 Then
                            If Blgdata.Horo(j).SL >= 10 Then Blgdata.Horo(j).Ny = 3 Else Blgdata.Horo(j).Ny = 2
                        End If
                    Next j
                    d = reader.ReadLine
                    .K_Gnma = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    Blgdata.Kihon.KDanse = Val(Mid$(d, 1, 11))
                    ' Two lines follow: the first is read and discarded, and the second gives Pos.
                    d = reader.ReadLine    'PC
                    d = reader.ReadLine    'PC Position
                    .Pos = Val(Mid$(d, 1, 11))
                    ' Tifuku(0) and Tifuku(1) each take three lines: one discarded, one with the
                    ' two widths, and one with Pattern.
                    For j = 0 To 1
                        d = reader.ReadLine
                        d = reader.ReadLine
                        .Tifuku(j).Haba_d = Val(Mid$(d, 1, 11))
                        .Tifuku(j).Haba_u = Val(Mid$(d, 1 + 11, 11))
                        d = reader.ReadLine
                        .Tifuku(j).Pattern = Val(Mid$(d, 1, 11))
                    Next j
                    ' HosoAtsu, T_Gnma and Hoso_Gnma each sit on their own line. The line after
                    ' them is tested as a marker.
                    d = reader.ReadLine
                    .HosoAtsu = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .T_Gnma = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .Hoso_Gnma = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    ' The marker line decides the layout. When "$車止め" is present, CS_Gnma, CS_b,
                    ' CS_h and four CS_sw/CS_Ps pairs come before the HTK line. When it is absent,
                    ' the line just read is itself the HTK line, CS_Gnma is set to 24, and the
                    ' other CS values are not changed.
                    If d = "$車止め" Then
                        d = reader.ReadLine
                        .CS_Gnma = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .CS_b = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .CS_h = Val(Mid$(d, 1, 11))
                        For j = 0 To 3
                            d = reader.ReadLine
                            .CS_sw(j) = Val(Mid$(d, 1, 11))
                            .CS_Ps(j) = Val(Mid$(d, 1 + 11, 11))
                        Next j
                        d = reader.ReadLine
                        .HTK.TKei = Val(Mid$(d, 1, 11))
                        .HTK.Angl = Val(Mid$(d, 1 + 11, 11))
                        .HTK.Cple = Val(Mid$(d, 1 + 2 * 11, 11))
                        .HTK.Pich = Val(Mid$(d, 1 + 3 * 11, 11))
                        ' An angle of zero is stored as 90. The same default is applied in the
                        ' branch without the marker and in the per-record HTK rows further down.
                        If .HTK.Angl = 0 Then .HTK.Angl = 90
                    Else
                        .CS_Gnma = 24
                        ' In this branch, the HTK fields come from the line already held in d,
                        ' which was read as the possible marker.
                        .HTK.TKei = Val(Mid$(d, 1, 11))
                        .HTK.Angl = Val(Mid$(d, 1 + 11, 11))
                        .HTK.Cple = Val(Mid$(d, 1 + 2 * 11, 11))
                        .HTK.Pich = Val(Mid$(d, 1 + 3 * 11, 11))
                        If .HTK.Angl = 0 Then .HTK.Angl = 90
                    End If

                    ' One line is read and discarded. Then Set_PC_Init_Hr runs before any RC
                    ' record is read, so the values read below are assigned after whatever that
                    ' call sets.
                    d = reader.ReadLine      'Rcawase
                    Call Blgdata.Set_PC_Init_Hr()
                    ' There are two RC groups. Each starts with sw_TKK, followed by a line of
                    ' three counts, np(0) to np(2). np(2) is the number of Hr records in the
                    ' group, and zero means none.
                    For j = 0 To 1
                        d = reader.ReadLine
                        .RC(j).sw_TKK = Val(Mid$(d, 1, 11))        '鉄筋の種類
                        d = reader.ReadLine
                        For k = 0 To 2
                            .RC(j).np(k) = Val(Mid$(d, 1 + k * 11, 11))
                        Next k
                        ' PcHT sets the shape of each record. For j = 0 it is 2, giving three
                        ' TKDan blocks (i = 0 to 2) and two HTK rows. For j = 1 it is 1, giving
                        ' two blocks and one HTK row.
                        Dim PcHT As Integer
                        If j = 0 Then
                            PcHT = 2
                        Else
                            PcHT = 1
                        End If
                        For k = 0 To .RC(j).np(2) - 1
                            ' Each Hr record opens with a discarded line. In each block, TKDan(i)
                            ' is the number of TKDN/TKKN pairs that follow, and then one line
                            ' carries jkBh, ykBh and jkTK.
                            d = reader.ReadLine
                            For i = 0 To PcHT
                                d = reader.ReadLine
                                .RC(j).Hr(k).TKDan(i) = Val(Mid$(d, 1, 11))
                                For L = 0 To .RC(j).Hr(k).TKDan(i) - 1
                                    d = reader.ReadLine
                                    .RC(j).Hr(k).TKDN(i, L) = Val(Mid$(d, 1, 11))
                                    .RC(j).Hr(k).TKKN(i, L) = Val(Mid$(d, 1 + 11, 11))
                                Next L
                                d = reader.ReadLine
                                .RC(j).Hr(k).jkBh(i) = Val(Mid$(d, 1, 11))
                                .RC(j).Hr(k).ykBh(i) = Val(Mid$(d, 1 + 11, 11))
                                .RC(j).Hr(k).jkTK(i) = Val(Mid$(d, 1 + 11 * 2, 11))
                            Next i
                            ' Two fixed lines follow the blocks: HKsm and HKss share the first
                            ' line, and the two PCkz values are on the second.
                            d = reader.ReadLine        'HKss
                            .RC(j).Hr(k).HKsm(0) = Val(Mid$(d, 1, 11))
                            .RC(j).Hr(k).HKsm(1) = Val(Mid$(d, 1 + 11, 11))
                            .RC(j).Hr(k).HKss(0) = Val(Mid$(d, 1 + 2 * 11, 11))
                            .RC(j).Hr(k).HKss(1) = Val(Mid$(d, 1 + 3 * 11, 11))

                            d = reader.ReadLine 'PCkz
                            .RC(j).Hr(k).PCkz(0) = Val(Mid$(d, 1, 11))
                            .RC(j).Hr(k).PCkz(1) = Val(Mid$(d, 1 + 11, 11))
                            'HTK
                            If j = 0 Then
                                ' Group 0 reads its HTK rows for every record.
                                For i = 0 To PcHT - 1
                                    d = reader.ReadLine
                                    .RC(j).Hr(k).HTK(i).TKei = Val(Mid$(d, 1, 11))
                                    .RC(j).Hr(k).HTK(i).Angl = Val(Mid$(d, 1 + 11, 11))
                                    .RC(j).Hr(k).HTK(i).Cple = Val(Mid$(d, 1 + 2 * 11, 11))
                                    .RC(j).Hr(k).HTK(i).Pich = Val(Mid$(d, 1 + 3 * 11, 11))
                                    If .RC(j).Hr(k).HTK(i).Angl = 0 Then .RC(j).Hr(k).HTK(i).Angl = 90
                                Next i
                            ElseIf k < .RC(j).np(0) Then     '2014.08.27
                                '中詰め範囲のみ。
                                For i = 0 To PcHT - 1
                                    d = reader.ReadLine
                                    .RC(j).Hr(k).HTK(i).TKei = Val(Mid$(d, 1, 11))
                                    .RC(j).Hr(k).HTK(i).Angl = Val(Mid$(d, 1 + 11, 11))
                                    .RC(j).Hr(k).HTK(i).Cple = Val(Mid$(d, 1 + 2 * 11, 11))
                                    .RC(j).Hr(k).HTK(i).Pich = Val(Mid$(d, 1 + 3 * 11, 11))
                                    If .RC(j).Hr(k).HTK(i).Angl = 0 Then .RC(j).Hr(k).HTK(i).Angl = 90
                                Next i
                            Else
                                ' In group 1, a record at index np(0) or beyond holds a single
                                ' line here, which is read without storing anything. For example,
                                ' with np(0) = 3 and np(2) = 5, records 0 to 2 read their HTK row
                                ' and records 3 and 4 each skip one line.
                                d = reader.ReadLine
                            End If
                        Next k
                    Next j

                    ' YkoKeta starts with one discarded line. Then, for each of two indices, there
                    ' is another discarded line followed by six single-value lines.
                    d = reader.ReadLine      'YkoKeta
                    For j = 0 To 1
                        d = reader.ReadLine
                        d = reader.ReadLine
                        .YkoKeta.B0(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .YkoKeta.B1(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .YkoKeta.H0(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .YkoKeta.H1(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .YkoKeta.H2(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .YkoKeta.H3(j) = Val(Mid$(d, 1, 11))
                    Next j
                    ' PStress starts with one discarded line. Then, for each of two indices, there
                    ' are twelve lines: the first is discarded and the second holds T_Kei, K_Kei
                    ' and K_Apk.
                    d = reader.ReadLine     'PStress
                    For j = 0 To 1
                        d = reader.ReadLine
                        d = reader.ReadLine
                        .PStress.T_Kei(j) = Val(Mid$(d, 1, 11))
                        .PStress.K_Kei(j) = Val(Mid$(d, 1 + 11, 11))
                        .PStress.K_Apk(j) = Val(Mid$(d, 1 + 2 * 11, 11))
                        d = reader.ReadLine
                        .PStress.HHons(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .PStress.KOryk(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .PStress.InKyd(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .PStress.SKOyk(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .PStress.S_Oyk(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .PStress.S_Kyd(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .PStress.R_Rls(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .PStress.R_KEc(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .PStress.R_Crp(j) = Val(Mid$(d, 1, 11))
                        d = reader.ReadLine
                        .PStress.R_Eps(j) = Val(Mid$(d, 1, 11))
                    Next j
                    d = reader.ReadLine
                    j = Len(d)
                    ' This line has two layouts. When LenB of the line is over 120, the six values
                    ' sit in fields 0, 1, 5, 6, 7 and 8, and fields 2 to 4 are not read. Otherwise
                    ' they are packed into fields 0 to 5. For example, YkkTnb is at column 67 in
                    ' the long form and at column 34 in the short form.
                    If LenB(d) > 120 Then
                        .PStress.ykTks(0) = Val(Mid$(d, 1, 11))           '//100926
                        .PStress.ykTks(1) = Val(Mid$(d, 1 + 11, 11))           '//100926
                        .PStress.HHons(2) = Val(Mid$(d, 1 + 5 * 11, 11))       '//100926
                        .PStress.YkkTnb = Val(Mid$(d, 1 + 6 * 11, 11))       '//100926
                        .YkoKeta.sw_Ktkn = Val(Mid$(d, 1 + 7 * 11, 11))       '//100926
                        .PStress.sw_K_Apk = Val(Mid$(d, 1 + 8 * 11, 11))       '//100926
                    Else
                        .PStress.ykTks(0) = Val(Mid$(d, 1, 11))           '//100926
                        .PStress.ykTks(1) = Val(Mid$(d, 1 + 11, 11))           '//100926
                        .PStress.HHons(2) = Val(Mid$(d, 1 + 2 * 11, 11))       '//100926
                        .PStress.YkkTnb = Val(Mid$(d, 1 + 3 * 11, 11))       '//100926
                        .YkoKeta.sw_Ktkn = Val(Mid$(d, 1 + 4 * 11, 11))       '//100926
                        .PStress.sw_K_Apk = Val(Mid$(d, 1 + 5 * 11, 11))       '//100926
                    End If
                    d = reader.ReadLine
                    ' D_Nsu is read here but replaced with 90 at the end of the PC block.
                    .PStress.D_Nsu = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .PStress.P_Rls = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .PStress.P_KEc = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .PStress.K_Rls = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .PStress.PC_Mk = Val(Mid$(d, 1, 11))   'PC_mk
                    d = reader.ReadLine
                    .PStress.PC_IK = Val(Mid$(d, 1, 11))
                    ' T_SET, swMss and T_Mss share one line. swMss is set again after Beta_p.
                    d = reader.ReadLine      'T_SET, swMss, T_Mss
                    .PStress.T_SET = Val(Mid$(d, 1, 11))      '10/08/10
                    .PStress.swMss = Val(Mid$(d, 1 + 11, 11))      '10/08/10
                    .PStress.T_Mss = Val(Mid$(d, 1 + 2 * 11, 11))      '10/08/10
                    d = reader.ReadLine 'z-crp
                    .PStress.Z_Crp = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine 'z-eps
                    .PStress.Z_Eps = Val(Mid$(d, 1, 11))
                    ' Alph_p and Beta_p share one line.
                    d = reader.ReadLine 'Alph_p
                    .Alph_p = Val(Mid$(d, 1, 11))
                    .Beta_p = Val(Mid$(d, 1 + 11, 11))

                    ' These two assignments replace the swMss and D_Nsu values read from the file.
                    ' Every load therefore ends with swMss = 1 and D_Nsu = 90, whatever the file
                    ' holds.
                    .PStress.swMss = 1
                    .PStress.D_Nsu = 90

                End With

                With Blgdata
                    ' Each of the two Ekn lines holds a pair of pattern switches.
                    d = reader.ReadLine      'Ekn_ptn
                    .Ekn.sw_EK_Ptn(0) = Val(Mid$(d, 1, 11))
                    .Ekn.sw_EK_Ptn(1) = Val(Mid$(d, 1 + 11, 11))

                    d = reader.ReadLine
                    .Ekn.sw_TK_Ptn(0) = Val(Mid$(d, 1, 11))
                    .Ekn.sw_TK_Ptn(1) = Val(Mid$(d, 1 + 11, 11))

                    ' Nine calculation switches are on one line, in fields 0 to 8.
                    d = reader.ReadLine      'CAL
                    .Cal.sw_GShgn = Val(Mid$(d, 1, 11))
                    .Cal.sw_GRptn = Val(Mid$(d, 1 + 11, 11))
                    .Cal.sw_Etptn = Val(Mid$(d, 1 + 2 * 11, 11))
                    .Cal.sw_SelSyk = Val(Mid$(d, 1 + 3 * 11, 11))
                    .Cal.sw_EktPos = Val(Mid$(d, 1 + 4 * 11, 11))
                    .Cal.sw_HriSdn = Val(Mid$(d, 1 + 5 * 11, 11))
                    .Cal.sw_Ykt_dx = Val(Mid$(d, 1 + 6 * 11, 11))
                    .Cal.sw_SelEKT = Val(Mid$(d, 1 + 7 * 11, 11))
                    .Cal.sw_CalSdn = Val(Mid$(d, 1 + 8 * 11, 11))

                    ' GPw starts with one discarded line, then four single-value lines, then the
                    ' FKaju line.
                    d = reader.ReadLine     'GPw
                    d = reader.ReadLine
                    .GPw.Wm = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .GPw.Hm = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .GPw.Kenin = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine
                    .GPw.Setgn = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine  'fkaju
                    .GPw.FKaju = Val(Mid$(d, 1, 11))

                    ' The FKaju line also carries eight F_Kju values after its first field. Case i
                    ' takes four fields starting at column 12 + 44 × i, so F_Kju(1, 2) is read
                    ' from column 1 + 44 + 33 = 78.
                    For i = 0 To 1
                        For k = 0 To 3
                            .GPw.F_Kju(i, k) = Val(Mid$(d, 1 + i * 4 * 11 + (k + 1) * 11, 11))
                        Next k
                    Next
                    ' Files older than 48005 do not use those fields. For both cases, F_Kju(i, 0)
                    ' and F_Kju(i, 3) take FKaju, and F_Kju(i, 1) and F_Kju(i, 2) become 0. For
                    ' example, FKaju = 5 gives 5, 0, 0, 5 in each row.
                    If Ver_Num < 48005 Then
                        For i = 0 To 1
                            For k = 0 To 3
                                Select Case k
                                    Case 0, 3
                                        .GPw.F_Kju(i, k) = .GPw.FKaju
                                    Case 1, 2
                                        .GPw.F_Kju(i, k) = 0
                                End Select
                            Next k
                        Next
                    End If

                    ' Eight name lines are taken whole, in the order (0,0) to (0,3), then (1,0) to
                    ' (1,3).
                    For i = 0 To 1
                        For k = 0 To 3
                            d = reader.ReadLine  'GPw_tname
                            .GPw.KT_Name(i, k) = d
                        Next k
                    Next i

                    ' One line is read and discarded before the two Jo_Kju values. sw_yat and
                    ' sw_ycl then share the next line.
                    d = reader.ReadLine
                    d = reader.ReadLine   'jo kaju
                    .GPw.Jo_Kju(0) = Val(Mid$(d, 1, 11))
                    .GPw.Jo_Kju(1) = Val(Mid$(d, 1 + 11, 11))
                    d = reader.ReadLine   'sw_yat
                    .GPw.sw_yat = Val(Mid$(d, 1, 11))
                    .GPw.sw_ycl = Val(Mid$(d, 1 + 11, 11))     '2013.12.03 add
                    ' One line is read and discarded. Then yHH gives the number of PYhh lines that
                    ' follow. yHT and its PYht lines come next in the same way.
                    d = reader.ReadLine
                    d = reader.ReadLine
                    .GPw.yHH = Val(Mid$(d, 1, 11))
                    For i = 0 To .GPw.yHH - 1
                        d = reader.ReadLine
                        .GPw.PYhh(i) = Val(Mid$(d, 1, 11))
                    Next
                    d = reader.ReadLine    'yht
                    .GPw.yHT = Val(Mid$(d, 1, 11))
                    For i = 0 To .GPw.yHT - 1
                        d = reader.ReadLine
                        .GPw.PYht(i) = Val(Mid$(d, 1, 11))
                    Next
                    ' One line is read and discarded before TKNum. ReDim Preserve gives TK indices
                    ' 0 to TKNum and keeps existing elements. Entries 1 to TKNum are each reset
                    ' with Init before being filled.
                    d = reader.ReadLine    'TKc
                    d = reader.ReadLine   'tknum
                    .TKNum = Val(Mid$(d, 1, 11))
                    ReDim Preserve .TK(.TKNum)
                    For j = 1 To .TKNum
                        .TK(j).Init()
                        d = reader.ReadLine  'tk(j)のタイトル
                        .TK(j).Name = d
                        ' A blank name is replaced by 無題 followed by the index, so entry 3 with no
                        ' name becomes 無題3.
                        If .TK(j).Name = "" Then
                            .TK(j).Name = "無題" & j
                        End If

                        d = reader.ReadLine   'H,V
                        For i = 0 To 1
                            .TK(j).sw_h(i) = Val(Mid$(d, 1 + 11 * i, 11))
                        Next i
                        ' Sers, STTK and ALTK share one line. The next lines hold the two TK_leng
                        ' values, then the Sk_Ds_Et and Sk_Ds_Ek pairs, then KntJ with four
                        ' switches.
                        d = reader.ReadLine
                        .TK(j).Sers = Val(Mid$(d, 1, 11))
                        .TK(j).STTK = Val(Mid$(d, 1 + 11, 11))     'sttk
                        .TK(j).ALTK = Val(Mid$(d, 1 + 2 * 11, 11))     'altk
                        d = reader.ReadLine ' TKleng
                        .TK(j).TK_leng(0) = Val(Mid$(d, 1, 11))
                        .TK(j).TK_leng(1) = Val(Mid$(d, 1 + 11, 11))
                        d = reader.ReadLine
                        .TK(j).Sk_Ds_Et(0) = Val(Mid$(d, 1, 11))
                        .TK(j).Sk_Ds_Et(1) = Val(Mid$(d, 1 + 11, 11))
                        .TK(j).Sk_Ds_Ek(0) = Val(Mid$(d, 1 + 2 * 11, 11))
                        .TK(j).Sk_Ds_Ek(1) = Val(Mid$(d, 1 + 3 * 11, 11))
                        d = reader.ReadLine
                        .TK(j).KntJ = Val(Mid$(d, 1, 11))
                        .TK(j).sw_CalB = Val(Mid$(d, 1 + 11, 11))            'sw_calb
                        .TK(j).sw_TKptnB = Val(Mid$(d, 1 + 2 * 11, 11))           'sw_TKptnB
                        .TK(j).sw_EKptnB = Val(Mid$(d, 1 + 3 * 11, 11))           'sw_EKptnB
                        .TK(j).sw_CalBkj = Val(Mid$(d, 1 + 4 * 11, 11))           'sw_CalBkj
                        ' TKh and TKp each have two parts. Each part is a count line Ns followed
                        ' by Ns lines of DDx and Dpp pairs, filled from index 0.
                        For i = 0 To 1
                            d = reader.ReadLine ' TKh
                            .TK(j).TKh(i).Ns = Val(Mid$(d, 1, 11))       'ns
                            For k = 0 To .TK(j).TKh(i).Ns - 1
                                d = reader.ReadLine ' TKh
                                .TK(j).TKh(i).DDx(k) = Val(Mid$(d, 1, 11))
                                .TK(j).TKh(i).Dpp(k) = Val(Mid$(d, 1 + 11, 11))
                            Next k
                        Next i
                        For i = 0 To 1
                            d = reader.ReadLine 'TKp()
                            .TK(j).TKp(i).Ns = Val(Mid$(d, 1, 11))       'ns
                            For k = 0 To .TK(j).TKp(i).Ns - 1
                                d = reader.ReadLine 'TKp()
                                .TK(j).TKp(i).DDx(k) = Val(Mid$(d, 1, 11))
                                .TK(j).TKp(i).Dpp(k) = Val(Mid$(d, 1 + 11, 11))
                            Next k
                        Next i
                    Next j

                    ' DUk starts with one discarded line. Neither DUk.KP(j).np nor DSk.KP(j).np is
                    ' read in this function, so the counts already held in Blgdata decide how many
                    ' record lines are read here, and the file must match them.
                    d = reader.ReadLine      'DUk
                    For j = 0 To 1
                        d = reader.ReadLine
                        ' Each record is a discarded line, an M line and an S line, and each of
                        ' those lines has four pairs of fields. Pair L uses columns 1 + 22 × L and
                        ' 12 + 22 × L, so M(2, 1) is read from column 56.
                        For k = 0 To .DUk.KP(j).np - 1
                            d = reader.ReadLine
                            d = reader.ReadLine
                            For L = 0 To 3
                                For i = 0 To 1
                                    .DUk.KP(j).Dmn(k).M(L, i) = Val(Mid$(d, 1 + 11 * i + L * 2 * 11, 11))
                                Next i
                            Next L

                            d = reader.ReadLine
                            For L = 0 To 3
                                For i = 0 To 1
                                    .DUk.KP(j).Dmn(k).S(L, i) = Val(Mid$(d, 1 + 11 * i + L * 2 * 11, 11))
                                Next i
                            Next L
                        Next k
                    Next j
                    ' DSk uses the same record layout as DUk but has no extra discarded line
                    ' before its first part.
                    For j = 0 To 1          'DSk
                        d = reader.ReadLine   'kp
                        For k = 0 To .DSk.KP(j).np - 1
                            d = reader.ReadLine
                            d = reader.ReadLine
                            For L = 0 To 3
                                For i = 0 To 1
                                    .DSk.KP(j).Dmn(k).M(L, i) = Val(Mid$(d, 1 + 11 * i + L * 2 * 11, 11))
                                Next i
                            Next L
                            d = reader.ReadLine
                            For L = 0 To 3
                                For i = 0 To 1
                                    .DSk.KP(j).Dmn(k).S(L, i) = Val(Mid$(d, 1 + 11 * i + L * 2 * 11, 11))
                                Next i
                            Next L
                        Next k
                    Next j
                    ' One line is read and discarded. Then sw_EK_Jkj is read and at once set to 1,
                    ' whatever the file holds.
                    d = reader.ReadLine
                    d = reader.ReadLine    'jkj
                    .Cal.sw_EK_Jkj = Val(Mid$(d, 1, 11))
                    .Cal.sw_EK_Jkj = 1
                    d = reader.ReadLine    'ykj
                    ' sw_EK_Ykj and sw_Cal_TK each sit alone on their own line. sw_max_TK and
                    ' sw_min_TK share the next line.
                    .Cal.sw_EK_Ykj = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine    'sw_cal_tk
                    .Cal.sw_Cal_TK = Val(Mid$(d, 1, 11))
                    d = reader.ReadLine    'sw_max_tk,sw_min_tk
                    .Cal.sw_max_TK = Val(Mid$(d, 1, 11))
                    .Cal.sw_min_TK = Val(Mid$(d, 1 + 11, 11))
                    ' From here, L is a running column position. It starts at 1 and moves 11
                    ' columns after each field, giving 13 fields on this line from column 1 to
                    ' column 133.
                    L = 1
                    d = reader.ReadLine
                    .Cal.sw_EDT_HR(0) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_EDT_HR(1) = Val(Mid$(d, L, 11))
                    L = L + 11
                    ' The two sw_UkeHri switches in the middle of this line go to Jobuko.PC rather
                    ' than to Cal.
                    .Jobuko.PC.sw_UkeHri(0) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Jobuko.PC.sw_UkeHri(1) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_SykSgn(0) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_SykSgn(1) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_SykSgn(2) = Val(Mid$(d, L, 11))
                    L = L + 11

                    .Cal.sw_Prn_Hr(0) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_Prn_Hr(1) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_Prn_Hr(2) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_SykWmb(0) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_SykWmb(1) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_SykWmb(2) = Val(Mid$(d, L, 11))
                    L = L + 11

                    ' L is set back to 1 for the next line, which also carries 13 fields read in
                    ' the same way.
                    L = 1
                    d = reader.ReadLine
                    .Cal.sw_Kt_TKK = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.Sw_SetPVl = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_SktKju = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_TK_KBR = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_KBR_mx = Val(Mid$(d, L, 11))
                    L = L + 11
                    ' sw_CalSgh(0) to (3) take fields 5 to 8 and go to Gnk, between the Cal
                    ' switches.
                    .Gnk.sw_CalSgh(0) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Gnk.sw_CalSgh(1) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Gnk.sw_CalSgh(2) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Gnk.sw_CalSgh(3) = Val(Mid$(d, L, 11))
                    L = L + 11

                    .Cal.sw_SykCkb(0) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_SykCkb(1) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_SykCkb(2) = Val(Mid$(d, L, 11))
                    L = L + 11
                    .Cal.sw_HoroH = Val(Mid$(d, L, 11))
                    L = L + 11

                    ' CaseName starts with one discarded line. Then, for each of two groups, there
                    ' is a discarded line followed by five name lines taken whole.
                    d = reader.ReadLine
                    For i = 0 To 1
                        d = reader.ReadLine
                        For j = 0 To 4
                            d = reader.ReadLine
                            .Cal.CaseName(i, j) = d
                        Next j
                    Next i

                    ' KpHK starts with one discarded line, followed by two sets. Each set has two
                    ' discarded lines, seven Kke lines, one discarded line and six Kss lines.
                    d = reader.ReadLine
                    For L = 0 To 1
                        d = reader.ReadLine
                        d = reader.ReadLine
                        For j = 0 To 6  '杭径
                            d = reader.ReadLine
                            For k = 0 To 15
                                ' These rows use 5-character fields, sixteen to a line, so k = 15
                                ' reads columns 76 to 80.
                                .KpHK(L).Kke(j, k) = Val(Mid$(d, k * 5 + 1, 5))
                            Next k
                        Next j
                        d = reader.ReadLine  'kss
                        For j = 0 To 5  '杭径
                            d = reader.ReadLine
                            For k = 0 To 15
                                .KpHK(L).Kss(j, k) = Val(Mid$(d, k * 5 + 1, 5))
                            Next k
                        Next j
                    Next
                    ' Two lines are read and discarded, then three rows of four Kke values follow.
                    ' One more discarded line comes before the three rows of Kss values.
                    d = reader.ReadLine    'kye ,kys
                    d = reader.ReadLine    'kye
                    For L = 0 To 2        '荷重ケース
                        d = reader.ReadLine
                        For j = 0 To 3
                            .Cal.KYT.Kke(L, j) = Val(Mid$(d, 1 + j * 11, 11))
                        Next j
                    Next L
                    d = reader.ReadLine   'kys
                    For L = 0 To 2
                        d = reader.ReadLine
                        For j = 0 To 3
                            .Cal.KYT.Kss(L, j) = Val(Mid$(d, 1 + j * 11, 11))
                        Next j
                    Next L
                    ' One line is read and discarded before pHH. ReDim without Preserve clears
                    ' PJhh and sizes it to indices 0 to pHH, and the loop fills 0 to pHH − 1. PJht
                    ' is handled the same way with pHT.
                    d = reader.ReadLine
                    d = reader.ReadLine    'phh
                    .Jobuko.pHH = Val(Mid$(d, 1, 11))
                    ReDim .Jobuko.PC.PJhh(.Jobuko.pHH)
                    For L = 0 To .Jobuko.pHH - 1
                        d = reader.ReadLine
                        .Jobuko.PC.PJhh(L) = Val(Mid$(d, 1, 11))
                    Next L
                    d = reader.ReadLine    'pht
                    .Jobuko.pHT = Val(Mid$(d, 1, 11))
                    ReDim .Jobuko.PC.PJht(.Jobuko.pHT)
                    For L = 0 To .Jobuko.pHT - 1
                        d = reader.ReadLine
                        .Jobuko.PC.PJht(L) = Val(Mid$(d, 1, 11))
                    Next L
                    ' One line is read and discarded, then two Rin lines of seven fields each
                    ' follow.
                    d = reader.ReadLine
                    For i = 0 To 1
                        d = reader.ReadLine
                        .Jobuko.PC.Rin(i).Sykt = Val(Mid$(d, 1, 11))
                        .Jobuko.PC.Rin(i).KTkn = Val(Mid$(d, 1 + 11, 11))
                        .Jobuko.PC.Rin(i).Tfk1 = Val(Mid$(d, 1 + 2 * 11, 11))
                        .Jobuko.PC.Rin(i).Tfk2 = Val(Mid$(d, 1 + 3 * 11, 11))

                        .Jobuko.PC.Rin(i).Hoso = Val(Mid$(d, 1 + 4 * 11, 11))
                        .Jobuko.PC.Rin(i).CSt1 = Val(Mid$(d, 1 + 5 * 11, 11))
                        .Jobuko.PC.Rin(i).CSt2 = Val(Mid$(d, 1 + 6 * 11, 11))
                    Next i

                    ' There is one SKj line per Dn entry, 1 to Ukehari.Np, using the Np read in
                    ' the PC block. Dn was already sized to that count there.
                    d = reader.ReadLine  'sktkj
                    For i = 1 To .Jobuko.PC.Ukehari.Np
                        d = reader.ReadLine
                        .Jobuko.PC.Ukehari.Dn(i).SKj(0) = Val(Mid$(d, 1, 11))
                        .Jobuko.PC.Ukehari.Dn(i).SKj(1) = Val(Mid$(d, 1 + 11, 11))
                        .Jobuko.PC.Ukehari.Dn(i).SKj(2) = Val(Mid$(d, 1 + 2 * 11, 11))
                    Next i

                    d = reader.ReadLine
                    ' The marker selects the layout. With "$限界状態2016", four lines supply cases 0
                    ' to 3. Without it, the line just read holds no values, and two lines supply
                    ' cases 0 and 1. Cases 2 and 3 are then filled from the case-1 line still held
                    ' in d, so they copy case 1.
                    If d = "$限界状態2016" Then
                        For i = 0 To 3     'ケース
                            d = reader.ReadLine
                            For k = 0 To 4
                                .Gnk.Cal_Gk(i, k) = Val(Mid$(d, 1 + k * 11, 11))
                            Next k
                        Next i
                    Else
                        For i = 0 To 1     'ケース
                            d = reader.ReadLine
                            For k = 0 To 4
                                .Gnk.Cal_Gk(i, k) = Val(Mid$(d, 1 + k * 11, 11))
                            Next k
                        Next i
                        For i = 2 To 3     'ケース
                            For k = 0 To 4
                                .Gnk.Cal_Gk(i, k) = Val(Mid$(d, 1 + k * 11, 11))
                            Next k
                        Next i
                    End If

                    ' From version 45000, there is one line of three WlimU values and one line of
                    ' two WlimS values. Older files have one line per case, with WlimU(i) in field
                    ' 0 and WlimS(i) in field 2 at column 23, and WlimU(2) then copies WlimU(0).
                    If Ver_Num >= 45000 Then
                        d = reader.ReadLine 'wlimu,wlims
                        For i = 0 To 2
                            .Gnk.WlimU(i) = Val(Mid$(d, 1 + i * 11, 11))
                        Next i
                        d = reader.ReadLine
                        For i = 0 To 1
                            .Gnk.WlimS(i) = Val(Mid$(d, 1 + i * 11, 11))
                        Next i
                    Else
                        For i = 0 To 1     'ケース
                            d = reader.ReadLine 'wlimu,wlims
                            k = 0
                            .Gnk.WlimU(i) = Val(Mid$(d, 1 + k * 11, 11))
                            k = 2
                            .Gnk.WlimS(i) = Val(Mid$(d, 1 + k * 11, 11))
                        Next i
                        .Gnk.WlimU(2) = .Gnk.WlimU(0)
                    End If
                    ' EpF takes the first three fields of this line.
                    d = reader.ReadLine    'Eps
                    For i = 0 To 2
                        .Gnk.EpF(i) = Val(Mid$(d, 1 + i * 11, 11))
                    Next i

                    ' A line longer than 40 characters also holds sw_SykRnt after the EpF fields.
                    ' Entry (i, k) starts at column 34 + 22 × i + 11 × k, so entry (2, 1) starts
                    ' at column 89. A shorter line leaves sw_SykRnt unchanged.
                    If d.Length > 40 Then
                        For i = 0 To 2
                            For k = 0 To 1
                                .Gnk.sw_SykRnt(i, k) = Val(Mid$(d, 3 * 11 + 1 + i * 2 * 11 + k * 11, 11))
                            Next k
                        Next i
                    End If

                    ' From here, i is the running column position for eleven fields on this line.
                    ' It starts at column 1 and moves 11 columns each time.
                    d = reader.ReadLine
                    i = 1
                    .Gnk.sw_Wlim = Val(Mid$(d, i, 11))
                    i = i + 11
                    .Gnk.TKsg = Val(Mid$(d, i, 11))
                    i = i + 11
                    .Gnk.mdK2 = Val(Mid$(d, i, 11))
                    i = i + 11
                    .Gnk.Ks_PC = Val(Mid$(d, i, 11))
                    i = i + 11
                    .Gnk.Ks_NC = Val(Mid$(d, i, 11))
                    i = i + 11
                    .Gnk.Ks_MC = Val(Mid$(d, i, 11))
                    i = i + 11
                    .Gnk.sw_SelKBR = Val(Mid$(d, i, 11))
                    i = i + 11
                    .Gnk.sw_Syk_sg = Val(Mid$(d, i, 11))
                    i = i + 11
                    ' sw_SykPst, the ninth field, goes to Cal, while the fields around it go to
                    ' Gnk.
                    .Cal.sw_SykPst = Val(Mid$(d, i, 11))
                    i = i + 11
                    .Gnk.sw_RntNjp = Val(Mid$(d, i, 11))
                    i = i + 11
                    .Gnk.sw_SykMsg = Val(Mid$(d, i, 11))
                    i = i + 11
                    ' W_C takes fields 0 to 2. W_B takes fields 3 to 5, starting at column 34.
                    d = reader.ReadLine
                    For L = 0 To 2
                        .Gnk.W_C(L) = Val(Mid$(d, 1 + 11 * (L + 0), 11))
                    Next L
                    For L = 0 To 2
                        .Gnk.W_B(L) = Val(Mid$(d, 1 + 11 * (L + 3), 11))
                    Next L

                    ' Ganmacb, Betae and Ganmae are each three fields on their own line.
                    d = reader.ReadLine    'Ganmacb
                    For L = 0 To 2
                        .Gnk.Ganmacb(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L
                    d = reader.ReadLine    'Betae
                    For L = 0 To 2
                        .Gnk.Betae(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L
                    d = reader.ReadLine    'Ganmae
                    For L = 0 To 2
                        .Gnk.Ganmae(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L
                    d = reader.ReadLine    'Cb_c
                    For L = 0 To 2
                        .Gnk.Cb_C(L) = Val(Mid$(d, 1 + 11 * (L + 0), 11))
                    Next L
                    ' Cb_Ck takes the first three fields and Cb_Sk the next three. The c0 line
                    ' splits between C0 and Ci in the same way.
                    d = reader.ReadLine    'cb_ck,cb_sk
                    For L = 0 To 2
                        .Gnk.Cb_Ck(L) = Val(Mid$(d, 1 + 11 * (L + 0), 11))
                    Next L
                    For L = 0 To 2
                        .Gnk.Cb_Sk(L) = Val(Mid$(d, 1 + 11 * (L + 3), 11))
                    Next L
                    ' SW_NaCl, SW_DDCAL, the three SW_Ckval values and SW_DKCAL take four lines,
                    ' in that order.
                    d = reader.ReadLine    'sw_NaCl
                    .Gnk.SW_NaCl = Val(Mid$(d, 1, 11))

                    d = reader.ReadLine    'sw_DDcal
                    .Gnk.SW_DDCAL = Val(Mid$(d, 1, 11))

                    d = reader.ReadLine    'Sw_Ckval()
                    For L = 0 To 2
                        .Gnk.SW_Ckval(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L

                    d = reader.ReadLine    'sw_DKCAL
                    .Gnk.SW_DKCAL = Val(Mid$(d, 1, 11))

                    d = reader.ReadLine    'Clim
                    For L = 0 To 2
                        .Gnk.Clim(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L
                    d = reader.ReadLine    'c0
                    For L = 0 To 2
                        .Gnk.C0(L) = Val(Mid$(d, 1 + 11 * (L + 0), 11))
                    Next L
                    For L = 0 To 2
                        .Gnk.Ci(L) = Val(Mid$(d, 1 + 11 * (L + 3), 11))
                    Next L

                    d = reader.ReadLine    'd0
                    For L = 0 To 2
                        .Gnk.D0(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L

                    d = reader.ReadLine    'dk
                    For L = 0 To 2
                        .Gnk.Dk(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L

                    d = reader.ReadLine    'kk_a
                    For L = 0 To 2
                        .Gnk.Kk_a(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L
                    d = reader.ReadLine    'Ganmasp
                    For L = 0 To 2
                        .Gnk.Ganmasp(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L

                    ' There are three lines, one per i, each with two sw_HkyCl switches.
                    For i = 0 To 2
                        d = reader.ReadLine    'sw_hkycl(i,j)
                        For j = 0 To 1
                            .Gnk.sw_HkyCl(i, j) = Val(Mid$(d, 1 + 11 * j, 11))
                        Next j
                    Next

                    ' C_ep, Depd, C__F and D_Fd each fill three entries from their own line.
                    d = reader.ReadLine    'C_ep
                    For L = 0 To 2
                        .Gnk.C_ep(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L
                    d = reader.ReadLine    'Depd
                    For L = 0 To 2
                        .Gnk.Depd(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L
                    d = reader.ReadLine    'C__F()
                    For L = 0 To 2
                        .Gnk.C__F(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L
                    d = reader.ReadLine    'D_Fd()
                    For L = 0 To 2
                        .Gnk.D_Fd(L) = Val(Mid$(d, 1 + 11 * L, 11))
                    Next L

                    d = reader.ReadLine    'Ganmacl
                    .Gnk.Ganmacl = Val(Mid$(d, 1, 11))
                    ' This line holds three 11-character fields, followed by thirteen 5-character
                    ' Sgsw fields from column 34. Sgsw(12) therefore starts at column 34 + 60 =
                    ' 94.
                    d = reader.ReadLine  'sw_tkhg
                    .Gnk.sw_TKhg = Val(Mid$(d, 1, 11))
                    .Gnk.sw_SG_case = Val(Mid$(d, 1 + 11, 11))

                    .Gnk.sw_SdnSyk = Val(Mid$(d, 1 + 2 * 11, 11))
                    ' sw_SdnSyk is set to 0 right after being read, so the file value is not kept.
                    .Gnk.sw_SdnSyk = 0
                    For i = 0 To 12
                        .Gnk.Sgsw(i) = Val(Mid$(d, 1 + 3 * 11 + i * 5, 5))
                    Next i
                    ' Only Sgsw(0) to Sgsw(8) have a zero replaced by 1. Sgsw(9) to Sgsw(12) keep
                    ' a zero from the file.
                    For i = 0 To 8
                        If .Gnk.Sgsw(i) = 0 Then .Gnk.Sgsw(i) = 1
                    Next i
                    d = reader.ReadLine   'sw_Cmve
                    .Gnk.sw_Cmve(0) = Val(Mid$(d, 1, 11))
                    .Gnk.sw_Cmve(1) = Val(Mid$(d, 1 + 11, 11))

                    ' SumKm uses a 20-character field, with one value per line.
                    d = reader.ReadLine
                    .Gnk.SumKm(0) = Val(Mid$(d, 1, 20))
                    d = reader.ReadLine
                    .Gnk.SumKm(1) = Val(Mid$(d, 1, 20))

                    ' Three pairs of lines follow, for Kui, Fsk and Dos. Each line holds a switch
                    ' and a number for index 0 or index 1.
                    d = reader.ReadLine  'sw_cpy_Kui(i), Nm_cpy_Kui(i)
                    .sw_cpy_Kui(0) = Val(Mid$(d, 1, 11))
                    .Nm_cpy_Kui(0) = Val(Mid$(d, 1 + 11, 11))
                    d = reader.ReadLine
                    .sw_cpy_Kui(1) = Val(Mid$(d, 1, 11))
                    .Nm_cpy_Kui(1) = Val(Mid$(d, 1 + 11, 11))

                    d = reader.ReadLine  'sw_cpy_Fsk(), Nm_cpy_Fsk()
                    .sw_cpy_Fsk(0) = Val(Mid$(d, 1, 11))
                    .Nm_cpy_Fsk(0) = Val(Mid$(d, 1 + 11, 11))
                    d = reader.ReadLine
                    .sw_cpy_Fsk(1) = Val(Mid$(d, 1, 11))
                    .Nm_cpy_Fsk(1) = Val(Mid$(d, 1 + 11, 11))

                    d = reader.ReadLine  'sw_cpy_Dos(), Nm_cpy_Dos()
                    .sw_cpy_Dos(0) = Val(Mid$(d, 1, 11))
                    .Nm_cpy_Dos(0) = Val(Mid$(d, 1 + 11, 11))
                    d = reader.ReadLine
                    .sw_cpy_Dos(1) = Val(Mid$(d, 1, 11))
                    .Nm_cpy_Dos(1) = Val(Mid$(d, 1 + 11, 11))

                    ' Only files from version 47004 carry the Cal copy line, and only for index 0.
                    If Ver_Num >= 47004 Then
                        d = reader.ReadLine  'sw_cpy_Cal(), Nm_cpy_Cal()
                        .sw_cpy_Cal(0) = Val(Mid$(d, 1, 11))
                        .Nm_cpy_Cal(0) = Val(Mid$(d, 1 + 11, 11))
                    End If
                    ' One line is read and discarded. The next line's first field is j, the number
                    ' of boundary-condition lines.
                    d = reader.ReadLine
                    d = reader.ReadLine
                    j = Val(Mid$(d, 1, 11))

                    ' ReDim Preserve sizes PCBnd to indices 0 to j − 1. With j = 0 the upper bound
                    ' is −1, which gives an empty array, and the loop reads nothing. Each value is
                    ' the fifth field, at column 45.
                    ReDim Preserve .Jobuko.PC.PCBnd(j - 1)
                    For L = 0 To j - 1
                        d = reader.ReadLine
                        .Jobuko.PC.PCBnd(L) = Val(Mid$(d, 1 + 44, 11))   '境界条件
                    Next L
                    ' sw_KuiNm, KNHH and KNHT share one line. KNHH and KNHT are the numbers of
                    ' KSHH and KSHT lines, each group coming after its own discarded line.
                    d = reader.ReadLine
                    .Cal.sw_KuiNm = Val(Mid$(d, 1, 11))
                    .Cal.KNHH = Val(Mid$(d, 1 + 11, 11))
                    .Cal.KNHT = Val(Mid$(d, 1 + 2 * 11, 11))
                    d = reader.ReadLine
                    For L = 0 To .Cal.KNHH - 1
                        d = reader.ReadLine
                        .Cal.KSHH(L) = Val(Mid$(d, 1, 11))
                    Next L
                    d = reader.ReadLine
                    For L = 0 To .Cal.KNHT - 1
                        d = reader.ReadLine
                        .Cal.KSHT(L) = Val(Mid$(d, 1, 11))
                    Next L
                End With

                ' This point is reached only when every read above has finished. Copy_Blgdata is
                ' called with Blgdata first and Chk_Blg second, the reverse of the call in the
                ' pile-count check. Clearing both dirty flags marks the loaded data as unchanged.
                reader.Close()
                Call Copy_KuiData()
                Call Copy_Blgdata(Blgdata, Chk_Blg)
                FState.Dirty = 0
                Dirty_state = 0
            End Using
        Catch ex As Exception
            ' The same two copy calls also run when a read throws, after whatever fields were
            ' assigned before the exception. The dirty flags are not cleared on this path.
            Copy_KuiData()
            Call Copy_Blgdata(Blgdata, Chk_Blg)
            ' Every exception from the read lands here. fl stays 0 only for a missing file; other
            ' exceptions show their cause.
            If Not (TypeOf ex Is FileNotFoundException OrElse TypeOf ex Is DirectoryNotFoundException) Then fl = 1
            If fl = 0 Then
                Call AS_MSG("ファイルが見つかりません", MsgBoxStyle.OkOnly, "エラー", Nothing)
            Else
                Call AS_MSG("ファイルの読込に失敗しました" & vbCr & ex.Message, MsgBoxStyle.OkOnly, "エラー", Nothing)
            End If
            ' Every failing path returns 1, and only a complete read reaches the return of 0.
            ' Because the function declares no return type, the value comes back as an Object
            ' holding that integer.
            Return 1
        End Try
        Return 0 'ファイル読み込み成功
    End Function
End Module

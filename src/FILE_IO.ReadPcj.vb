' Reads a Shift-JIS project file line by line into the shared Blgdata and Pile structures, fills
' in the settings the file does not carry, and then snapshots the result into Chk_Blg. Control
' runs straight down one Try block. It starts with a version check and a refusal of single-pile
' rows, then reads a fixed run of records. Counts read early (pile rows, layers, sections, Horo,
' TK, Num) decide how many lines each later loop consumes, so one wrong count shifts every record
' after it. A trailing block is read only when Peek shows more data. After a full read,
' Set_Gnk_Data, Copy_KuiData and the Chk_Blg copy run in that order and the dirty flags are
' cleared; failure paths show a message and return 1 instead.
Imports System.Text
Imports System.IO
Partial Module FILE_IO
    ''' <summary>
    ''' Loads a project file into Blgdata, Pile and the module's working state. The file is a fixed
    ''' sequence of text lines, and each ReadLine below consumes exactly one, so adding, removing or
    ''' reordering a read shifts every later field. Most numbers sit in 11-character slots read with
    ''' Mid$ and Val: slot k starts at column 11*k+1, e.g. columns 1, 12, 23, 34. Returns 1 when the
    ''' file is refused, cannot be opened or cannot be read to the end, otherwise 0.
    ''' </summary>
    Public Function OpenFileAs_pcj(ByVal FileName As String)
        ' Each value below is parsed from this string before the next ReadLine replaces it, which
        ' is why fields that share one record are all taken from the same Line.
        Dim Line As String
        ' Single, so the version comparison below is a floating-point one on whatever number Val
        ' finds at the start of the first line.
        Dim ver As Single
        Dim i As Integer
        Dim iLen As Integer
        ' Reused as the outer counter of several loops: the empty 有効高さ loop, the 補強区間 groups, the
        ' PC bolt blocks and the KYT slot index.
        Dim n As Integer
        ' Stays 0 until the reader is open, and the Catch uses it to tell an open failure from a
        ' later one. Once it is 1, an exception ends the load with a message and a return of 1,
        ' and Blgdata keeps whatever fields were read up to that point.
        Dim err_pos As Integer = 0
        ' Maps each Hr layer of a reinforcing section to the Bm_o layer it copies from: {0, 0, 1}
        ' for group 0 and {0, 1, 1} for group 1.
        Dim dan_cnt(2) As Integer
        ' Highest Hr layer index filled per group: 2 for group 0, which gives three layers, and 1
        ' for group 1, which gives two.
        Dim JDM As Integer
        ' kui_ku keeps the raw 高欄設計方向 value so it can be compared with UkehariPos when choosing
        ' which KpHK slot each part table lands in. The other variables serve as loop indices and
        ' scratch counts throughout.
        Dim kui_ku, kuiNo, iDN, iSN, jDN, dan As Integer
        Dim Bsk(1, 1) As Integer
        ' GnH and Hcrp are indexed (i, dan, entry) with upper bounds 1, 1 and 2, so each dan entry
        ' of the PC bolt layout holds at most three values.
        Dim GnH(1, 1, 2) As Integer
        Dim Hcrp(1, 1, 2) As Double

        Try
            ' The reader decodes Shift-JIS, which the Japanese name strings stored in the file
            ' need. Using disposes the reader on every way out of the block, the early returns
            ' included.
            Using srd As New StreamReader(FileName, Encoding.GetEncoding("Shift-JIS"))
                err_pos = 1
                Line = srd.ReadLine()
                ' Val reads only the leading number of the line and yields 0 when the line does
                ' not start with one, so such a line passes the version check below.
                ver = Val(Line)
                ' A file is refused only when its version is strictly greater than SYS_VER_NUM.
                ' For example, with SYS_VER_NUM = 3, a file whose first line is 3.1 is refused,
                ' while 3 or 2.5 loads.
                If SYS_VER_NUM < ver Then
                    AS_MSG("開こうとしているファイルは" & vbCr & _
                           "現在使用しているシステムのバージョンよりも新しいバージョンで作成されたものです。" & vbCr &
                            "本システムを最新版にしてから開いて下さい", MsgBoxStyle.Critical, "ファイルエラー", Nothing)
                    srd.Close()
                    ' Nothing has been stored in Blgdata yet on this path, so unlike the
                    ' single-pile refusal there is no restore from Chk_Blg.
                    OpenFileAs_pcj = 1
                    Exit Function
                End If
                ' 基本情報１入力データ読み込み

                ' 工事名
                Line = srd.ReadLine()
                ' The construction name is the whole line, not an 11-character slot, so spaces in
                ' it are kept.
                Blgdata.Kihon.G_Name = Line

                ' 震度,設計体系
                Line = srd.ReadLine()
                Blgdata.Kihon.S_Syurui = Val(Mid$(Line, 1, 11))
                Blgdata.Kihon.S_Syurui = 0
                Blgdata.Kihon.S_Sekkei = 0
                ' 高欄設計方向
                Line = srd.ReadLine()
                ' The raw value also goes into kui_ku for the part-table choice near the end. A 0
                ' sets S_Hoko(1) and anything else sets S_Hoko(0); the other element keeps
                ' whatever it held before the load.
                iLen = Val(Mid$(Line, 1, 11))
                kui_ku = iLen
                If iLen = 0 Then
                    Blgdata.Kihon.S_Hoko(1) = 1
                Else
                    Blgdata.Kihon.S_Hoko(0) = 1
                End If
                ' 材料
                Line = srd.ReadLine()
                ' Three slots on one line: columns 1-11, 12-22 and 23-33.
                Blgdata.Kihon.Fck_u = Val(Mid$(Line, 1, 11))
                Blgdata.Kihon.Fck_s = Val(Mid$(Line, 12, 11))
                Blgdata.Kihon.Ddmax = Val(Mid$(Line, 23, 11))
                ' Fck_y has no slot of its own and is taken from Fck_u.
                Blgdata.Kihon.Fck_y = Blgdata.Kihon.Fck_u
                Line = srd.ReadLine()
                Blgdata.Kihon.UDanse = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                Blgdata.Kihon.Ess = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                Blgdata.Kihon.Fyk = Val(Mid$(Line, 1, 11))
                Line = srd.ReadLine()
                Blgdata.Kihon.Fuk = Val(Mid$(Line, 1, 11))
                ' Esps and Espy have no slots of their own; both take the value just read into
                ' Ess.
                Blgdata.Kihon.Esps = Blgdata.Kihon.Ess
                Blgdata.Kihon.Espy = Blgdata.Kihon.Ess

                '・・・　ガンマー設定値　・・・
                for1: For i = 0 To 1

                    Line = srd.ReadLine()
                    ' Two lines of three slots each fill GanmaM rows 0 and 1.
                    Blgdata.Gnk.GanmaM(i, 0) = Val(Mid$(Line, 1, 11))
                    Blgdata.Gnk.GanmaM(i, 1) = Val(Mid$(Line, 12, 11))
                    Blgdata.Gnk.GanmaM(i, 2) = Val(Mid$(Line, 23, 11))

                Next i

                for2: For i = 0 To 9

                    ' Ten lines, one per row i. The inner loop writes the same four slots to both
                    ' jDN halves, so GanmaF(0, i, k) equals GanmaF(1, i, k) after loading.
                    Line = srd.ReadLine()
                    for3: For jDN = 0 To 1
                        Blgdata.Gnk.GanmaF(jDN, i, 0) = Val(Mid$(Line, 1, 11))
                        Blgdata.Gnk.GanmaF(jDN, i, 1) = Val(Mid$(Line, 12, 11))
                        Blgdata.Gnk.GanmaF(jDN, i, 2) = Val(Mid$(Line, 23, 11))
                        Blgdata.Gnk.GanmaF(jDN, i, 3) = Val(Mid$(Line, 34, 11))
                    Next jDN 'for3

                Next i 'for2


                for4: For i = 0 To 1
                    Line = srd.ReadLine()
                    for5: For jDN = 0 To 1
                        Blgdata.Gnk.GanmaI(jDN, i * 3 + 0) = Val(Mid$(Line, 1, 11))
                        Blgdata.Gnk.GanmaI(jDN, i * 3 + 1) = Val(Mid$(Line, 12, 11))
                        Blgdata.Gnk.GanmaI(jDN, i * 3 + 2) = Val(Mid$(Line, 23, 11))
                    Next jDN 'for5

                Next i 'for4

                for6: For i = 0 To 2
                    ' Three lines of four slots fill GanmaB rows 0 to 2.
                    Line = srd.ReadLine()
                    Blgdata.Gnk.GanmaB(i, 0) = Val(Mid$(Line, 1, 11))
                    Blgdata.Gnk.GanmaB(i, 1) = Val(Mid$(Line, 12, 11))
                    Blgdata.Gnk.GanmaB(i, 2) = Val(Mid$(Line, 23, 11))
                    Blgdata.Gnk.GanmaB(i, 3) = Val(Mid$(Line, 34, 11))

                Next i 'for6


                ' 地覆情報入力データ読み込み
                Line = srd.ReadLine()
                ' 床版縦断勾配

                Line = srd.ReadLine()
                ' The line read just before this one is consumed without being stored, so the
                ' 床版縦断勾配 record advances the reader only.
                Blgdata.Kihon.B_Length = Val(Mid$(Line, 1, 11))
                ' 床版幅員

                Line = srd.ReadLine()
                Blgdata.Kihon.B_Width = Val(Mid$(Line, 1, 11))
                ' 上部工出幅(地覆前)

                Line = srd.ReadLine()
                Blgdata.Kihon.Jobu_Up = Val(Mid$(Line, 1, 11))
                ' 上部工出幅(高欄前)

                Line = srd.ReadLine()
                Blgdata.Kihon.Jobu_Dw = Val(Mid$(Line, 1, 11))
                ' 外側幅員

                Line = srd.ReadLine()
                Blgdata.Kihon.W_Width = Val(Mid$(Line, 1, 11))
                ' 外側区間　　　　(  1:歩道なし 2:歩道あり)

                Line = srd.ReadLine()
                Blgdata.Kihon.W_Cnd = Val(Mid$(Line, 1, 11))
                ' 外側路肩幅２種　(     EX.外側区間  0:1.75m 1:2.60m)

                Line = srd.ReadLine()
                Blgdata.Kihon.W_JA(0) = Val(Mid$(Line, 1, 11))
                ' 外側路肩幅２種

                Line = srd.ReadLine()
                Blgdata.Kihon.W_JA(1) = Val(Mid$(Line, 1, 11))
                ' 車道部….　水平震度  0:kh=0.3  1:震度計算

                Blgdata.Kihon.Suishin_HK = 0 '震度=0.3

                ' Suishin_HK is set without reading, so this read is the F_Suishin record.
                Line = srd.ReadLine()
                Blgdata.Kihon.F_Suishin = Val(Mid$(Line, 1, 11))
                ' 内側  …. 水平震度  0:kh=0.3  1:震度計算

                Line = srd.ReadLine()
                Blgdata.Kihon.B_Suishin = Val(Mid$(Line, 1, 11))

                ' 交差条件設定するしない (0=no、1=yes)
                Line = srd.ReadLine()
                ' KobaiPos(0) and KobaiPos(1) come from the first slots of two consecutive lines.
                Blgdata.Kihon.KobaiPos(0) = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                Blgdata.Kihon.KobaiPos(1) = Val(Mid$(Line, 1, 11))
                '杭本数
                Line = srd.ReadLine()
                ' The two pile counts size most later loops: KuiCount(0) runs over Pile(1..) and
                ' KuiCount(1) runs over KRow(1..). A count of 0 makes those loops read nothing, so
                ' the file must then carry no lines for them either.
                Blgdata.Kihon.KuiCount(0) = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                Blgdata.Kihon.KuiCount(1) = Val(Mid$(Line, 1, 11))
                ' A row with exactly one pile is refused. The Kihon and Gnk fields read above are
                ' set back from Chk_Blg, and on this path Chk_Blg and the dirty flags are not
                ' updated.
                If Blgdata.Kihon.KuiCount(0) = 1 Or Blgdata.Kihon.KuiCount(1) = 1 Then
                    AS_MSG("本システムは杭が１本のデータには対応しておりません", MsgBoxStyle.Critical, "データエラー", Nothing)
                    Call Copy_Blgdata(Chk_Blg, Blgdata)
                    srd.Close()
                    Return 1
                End If
                ' OpenFileAs_KuiPos is handed the same reader, so whatever lines it consumes sit
                ' between the pile counts and the 受桁位置 record read next.
                Call OpenFileAs_KuiPos(srd, 0)
                ' 受桁位置
                Line = srd.ReadLine()
                ' UkehariPos is compared with kui_ku near the end to decide which KpHK slot
                ' receives each of the two part tables.
                Blgdata.Kihon.UkehariPos = Val(Mid$(Line, 1, 11))
                ' 剛結点位置計算高さ
                Line = srd.ReadLine()
                Blgdata.Cal.Keta = Val(Mid$(Line, 1, 11))

                ' 横断方向剛づけ 0=No 1=Yes
                Line = srd.ReadLine()
                ' Four slots are on this line: HoH, two scratch values parsed into iSN and jDN,
                ' and Num(1) in slot 3 (columns 34-44). Num(1) later sets the number of DHH groups
                ' and the number of KP entries in each DHT group.
                Blgdata.Kihon.HoH = Val(Mid$(Line, 1, 11))
                iSN = Val(Mid$(Line, 12, 11))
                jDN = Val(Mid$(Line, 23, 11))
                Blgdata.Num(1) = Val(Mid$(Line, 34, 11))   'Hor_Num=2

                ' 縦断方向剛づけ 0=No 1=Yes
                Line = srd.ReadLine()
                Line = srd.ReadLine()
                Blgdata.Kihon.HoT = Val(Mid$(Line, 1, 11))
                iSN = Val(Mid$(Line, 12, 11))
                jDN = Val(Mid$(Line, 23, 11))
                ' Num(0) pairs with Num(1): it sets the number of DHT groups and the number of KP
                ' entries in each DHH group.
                Blgdata.Num(0) = Val(Mid$(Line, 34, 11))   'Hor_Num=2

                '電気防食
                Line = srd.ReadLine()
                ' The line before this one is skipped. This read and the next two fill only index
                ' 1 of Denki_Ritsu, Taiyo_Nensu and Denki_Nensu.
                Line = srd.ReadLine()
                Blgdata.KuiSun.Denki_Ritsu(1) = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                Blgdata.KuiSun.Taiyo_Nensu(1) = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                Blgdata.KuiSun.Denki_Nensu(1) = Val(Mid$(Line, 1, 11))


                '杭情報　　地盤定数　　　　受桁方向
                Line = srd.ReadLine()
                ' Ground layers are read once, into the template Pile(0), for each pile row
                ' 1..KuiCount(1), after one skipped line. Each row block is a skipped line, a
                ' count line giving Np, then Np layer lines of four slots.
                for7: For jDN = 1 To Blgdata.Kihon.KuiCount(1)

                    Line = srd.ReadLine()
                    Line = srd.ReadLine()
                    Pile(0).KRow(jDN).Fsk(1).Np = Val(Mid$(Line, 1, 11))
                    ' Np from the file decides how many layer lines follow; an Np of 0 reads none
                    ' for that row.
                    for8: For iDN = 1 To Pile(0).KRow(jDN).Fsk(1).Np
                        Line = srd.ReadLine()
                        Pile(0).KRow(jDN).Fsk(1).LvHe(iDN) = Val(Mid$(Line, 1, 11))
                        Pile(0).KRow(jDN).Fsk(1).DVal(iDN) = Val(Mid$(Line, 12, 11))
                        Pile(0).KRow(jDN).Fsk(1).Bosk(iDN) = Val(Mid$(Line, 23, 11))
                        Pile(0).KRow(jDN).Fsk(1).LvSW(iDN) = Val(Mid$(Line, 34, 11))
                        ' A LvHe of exactly 99909 is rewritten as LvSW = 1 and LvHe = 0, replacing
                        ' whatever slot 3 had given LvSW.
                        If Pile(0).KRow(jDN).Fsk(1).LvHe(iDN) = 99909 Then
                            Pile(0).KRow(jDN).Fsk(1).LvSW(iDN) = 1
                            Pile(0).KRow(jDN).Fsk(1).LvHe(iDN) = 0
                        End If
                    Next iDN 'for8

                Next jDN 'for7

                ' 地盤定数　　　　車道方向データーコピー
                for9: For kuiNo = 1 To Blgdata.Kihon.KuiCount(0)
                    ' Each pile 1..KuiCount(0) receives a copy of the template layers, matched by
                    ' row index, so piles in the same row end up with identical Fsk(1) data. With
                    ' KuiCount(0) = 0 nothing is copied.
                    for10: For jDN = 1 To Blgdata.Kihon.KuiCount(1)
                        Pile(kuiNo).KRow(jDN).Fsk(1).Np = Pile(0).KRow(jDN).Fsk(1).Np
                        for11: For iDN = 1 To Pile(0).KRow(jDN).Fsk(1).Np
                            Pile(kuiNo).KRow(jDN).Fsk(1).LvHe(iDN) = Pile(0).KRow(jDN).Fsk(1).LvHe(iDN)
                            Pile(kuiNo).KRow(jDN).Fsk(1).DVal(iDN) = Pile(0).KRow(jDN).Fsk(1).DVal(iDN)
                            Pile(kuiNo).KRow(jDN).Fsk(1).Bosk(iDN) = Pile(0).KRow(jDN).Fsk(1).Bosk(iDN)
                            Pile(kuiNo).KRow(jDN).Fsk(1).LvSW(iDN) = Pile(0).KRow(jDN).Fsk(1).LvSW(iDN)
                        Next iDN 'for11

                    Next jDN 'for10

                Next kuiNo 'for9 

                '柱脚有効幅
                Line = srd.ReadLine()
                Blgdata.Kihon.Bunbo = Val(Mid$(Line, 1, 11))
                '杭伏角
                Line = srd.ReadLine()
                ' Both Jishin entries take the same first slot, so the two directions start with
                ' one shared value.
                Blgdata.Kihon.Jishin(0) = Val(Mid$(Line, 1, 11))
                Blgdata.Kihon.Jishin(1) = Val(Mid$(Line, 1, 11))

                ' 歩道ありの場合の杭天端計算高さ
                '杭天端高さ
                Line = srd.ReadLine()
                ' The line before this one is skipped; this one carries KuiTop in slot 0 and
                ' KuiUme in slot 1.
                Line = srd.ReadLine()
                Blgdata.Cal.KuiTop = Val(Mid$(Line, 1, 11))
                Blgdata.KuiSun.KuiUme = Val(Mid$(Line, 12, 11))
                Line = srd.ReadLine()
                Blgdata.Cal.JijuSW = Val(Mid$(Line, 1, 11))
                Line = srd.ReadLine()
                Blgdata.Cal.KuiBne = Val(Mid$(Line, 1, 11))
                Blgdata.Cal.Seko_H = Val(Mid$(Line, 12, 11))

                '杭データ入力
                for12: For jDN = 1 To Blgdata.Kihon.KuiCount(0)
                    ' Pile records are nested with KuiCount(0) outside and KuiCount(1) inside, the
                    ' same order the Doso block uses later. Each record is one skipped line and
                    ' nine value lines, plus three more when Ktlog is positive. For 2 by 3 piles,
                    ' all with Ktlog 0, that is 6 x 10 = 60 lines.
                    for13: For iDN = 1 To Blgdata.Kihon.KuiCount(1)

                        Line = srd.ReadLine()
                        Line = srd.ReadLine()
                        Pile(jDN).KRow(iDN).Kui.kui(0) = Val(Mid$(Line, 1, 11))
                        Line = srd.ReadLine()
                        Pile(jDN).KRow(iDN).Kui.kui(1) = Val(Mid$(Line, 1, 11))
                        Line = srd.ReadLine()
                        Pile(jDN).KRow(iDN).Kui.length = Val(Mid$(Line, 1, 11))
                        Line = srd.ReadLine()
                        Pile(jDN).KRow(iDN).Kui.Keisya = Val(Mid$(Line, 1, 11))
                        Line = srd.ReadLine()
                        Pile(jDN).KRow(iDN).Kui.Kuikei = Val(Mid$(Line, 1, 11))
                        Line = srd.ReadLine()
                        Pile(jDN).KRow(iDN).Kui.Atsusa(0) = Val(Mid$(Line, 1, 11))
                        Line = srd.ReadLine()
                        Pile(jDN).KRow(iDN).Kui.Atsusa(1) = Val(Mid$(Line, 1, 11))
                        Line = srd.ReadLine()
                        Pile(jDN).KRow(iDN).Kui.HenkaPos = Val(Mid$(Line, 1, 11))
                        Line = srd.ReadLine()
                        Pile(jDN).KRow(iDN).Kui.Ktlog = Val(Mid$(Line, 1, 11))
                        If Pile(jDN).KRow(iDN).Kui.Ktlog > 0 Then
                            ' These three lines are consumed without storing anything, so the next
                            ' pile record starts on its own first line.
                            Line = srd.ReadLine()
                            Line = srd.ReadLine()
                            Line = srd.ReadLine()
                        End If

                    Next iDN 'for13

                Next jDN 'for12
                '杭天端補強設定　　受桁幅
                Line = srd.ReadLine()
                ' After one skipped line, seven lines fill Ukehari.a(0) to a(6).
                for14: For i = 0 To 6
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.Ukehari.a(i) = Val(Mid$(Line, 1, 11))

                Next i

                Line = srd.ReadLine()
                ' Np is the number of Ukehari division lines that follow; UkeDan shares the same
                ' line in slot 1.
                Blgdata.Jobuko.PC.Ukehari.Np = Val(Mid$(Line, 1, 11))
                Blgdata.Jobuko.PC.UkeDan = Val(Mid$(Line, 12, 11))

                ' ReDim Preserve with upper bound Np gives indices 0..Np, and the loop fills
                ' 1..Np, so element 0 receives nothing here. With Np = 0 one element remains and
                ' no lines are read.
                ReDim Preserve Blgdata.Jobuko.PC.Ukehari.Dn(Blgdata.Jobuko.PC.Ukehari.Np)
                for15: For iDN = 1 To Blgdata.Jobuko.PC.Ukehari.Np
                    Line = srd.ReadLine()
                    ' Each division is initialised with Init(0) before a and b are set. SKj is
                    ' assigned only in the optional block at the end of the file.
                    Blgdata.Jobuko.PC.Ukehari.Dn(iDN).Init(0)
                    Blgdata.Jobuko.PC.Ukehari.Dn(iDN).a = Val(Mid$(Line, 1, 11))
                    Blgdata.Jobuko.PC.Ukehari.Dn(iDN).b = Val(Mid$(Line, 12, 11))
                Next iDN

                'ガンマ-M
                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.U_Gnma = Val(Mid$(Line, 1, 11))
                '天端断面構成ピッチ
                Line = srd.ReadLine()
                ' TKDan(0) and TKDan(1) count the pitch lines that follow for each layer, read one
                ' layer after the other. For example, 3 and 2 give five lines: TKDN(0, 0..2), then
                ' TKDN(1, 0..1). A count of 0 reads no line for that layer.
                Blgdata.Jobuko.PC.Bm_o(0).TKDan(0) = Val(Mid$(Line, 1, 11))
                Blgdata.Jobuko.PC.Bm_o(0).TKDan(1) = Val(Mid$(Line, 12, 11))
                for16: For dan = 0 To 1
                    for17: For i = 0 To Blgdata.Jobuko.PC.Bm_o(0).TKDan(dan) - 1
                        Line = srd.ReadLine()
                        Blgdata.Jobuko.PC.Bm_o(0).TKDN(dan, i) = Val(Mid$(Line, 1, 11))
                    Next i
                Next dan
                ' This line is skipped; the ykBh pair is on the line after it.
                Line = srd.ReadLine()
                '全体のピッチ

                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.Bm_o(0).ykBh(0) = Val(Mid$(Line, 1, 11))
                Blgdata.Jobuko.PC.Bm_o(0).ykBh(1) = Val(Mid$(Line, 12, 11))

                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.Bm_o(0).jkBh(0) = Val(Mid$(Line, 1, 11))
                Blgdata.Jobuko.PC.Bm_o(0).jkBh(1) = Val(Mid$(Line, 12, 11))
                '補強鉄筋
                for18: For i = 0 To 1
                    ' Two lines fill HTK_o(0) and HTK_o(1), the bars the 補強区間 loop later assigns
                    ' to group 0 sections.
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.HTK_o(i).TKei = Val(Mid$(Line, 1, 11))
                    Blgdata.Jobuko.PC.HTK_o(i).Pich = Val(Mid$(Line, 12, 11))
                    Blgdata.Jobuko.PC.HTK_o(i).Angl = Val(Mid$(Line, 23, 11))
                    Blgdata.Jobuko.PC.HTK_o(i).Cple = Val(Mid$(Line, 34, 11))
                    ' An angle of 0 is replaced with 90.
                    If Blgdata.Jobuko.PC.HTK_o(i).Angl = 0 Then Blgdata.Jobuko.PC.HTK_o(i).Angl = 90 ' 補強鉄筋の設置角度=90°

                Next i


                '埋め込み補強鉄筋
                Line = srd.ReadLine()

                ' The line before this one is skipped. HoroNum comes from this line, and three
                ' more skipped lines follow it.
                Line = srd.ReadLine()
                Blgdata.HoroNum = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                Line = srd.ReadLine()
                Line = srd.ReadLine()

                'ガンマ-M　　
                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.H_Gnma = Val(Mid$(Line, 1, 11))
                '横断方向継手密度
                Line = srd.ReadLine()
                ' HDanse and YDanse share one line in slots 0 and 1.
                Blgdata.Kihon.HDanse = Val(Mid$(Line, 1, 11))
                Blgdata.Kihon.YDanse = Val(Mid$(Line, 12, 11))
                Line = srd.ReadLine()

                ' One line carries four values in slots 0 to 3: HoroCnt, the two dw_yk entries and
                ' bw_yk.
                Blgdata.Jobuko.PC.HoroCnt = Val(Mid$(Line, 1, 11))
                Blgdata.Jobuko.PC.dw_yk(0) = Val(Mid$(Line, 12, 11))
                Blgdata.Jobuko.PC.dw_yk(1) = Val(Mid$(Line, 23, 11))
                Blgdata.Jobuko.PC.bw_yk = Val(Mid$(Line, 34, 11))

                'PCﾎﾞｰﾄﾞ取付け点中心高

                Line = srd.ReadLine()

                '勾配
                Blgdata.Jobuko.PC.WM_Hba = Val(Mid$(Line, 1, 11))
                '断面位置
                Blgdata.Jobuko.PC.C_KTKn = Val(Mid$(Line, 12, 11))
                ' HNum sizes Horo and the loop below. Each Horo record is ten lines, and the first
                ' of them is skipped.
                Line = srd.ReadLine()
                ' pc_kui

                Blgdata.HNum = Val(Mid$(Line, 1, 11))
                ' ReDim Preserve to HNum keeps indices 0..HNum. Records fill 1..HNum, and each is
                ' reset with Init(0) before its fields are set.
                ReDim Preserve Blgdata.Horo(Blgdata.HNum)
                for19: For i = 1 To Blgdata.HNum
                    Blgdata.Horo(i).Init(0)
                    Line = srd.ReadLine()
                    Line = srd.ReadLine()
                    ' GL, Ny, p1 and p2 share one line; each remaining Horo field sits alone on
                    ' its own line.
                    Blgdata.Horo(i).GL = Val(Mid$(Line, 1, 11))
                    Blgdata.Horo(i).Ny = Val(Mid$(Line, 12, 11))
                    Blgdata.Horo(i).p1 = Val(Mid$(Line, 23, 11))
                    Blgdata.Horo(i).p2 = Val(Mid$(Line, 34, 11))

                    Line = srd.ReadLine()
                    Blgdata.Horo(i).SL = Val(Mid$(Line, 1, 11))

                    Line = srd.ReadLine()
                    Blgdata.Horo(i).KS = Val(Mid$(Line, 1, 11))

                    Line = srd.ReadLine()
                    Blgdata.Horo(i).L(0) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Horo(i).L(1) = Val(Mid$(Line, 1, 11))

                    Line = srd.ReadLine()
                    Blgdata.Horo(i).P(0) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Horo(i).P(1) = Val(Mid$(Line, 1, 11))

                    Line = srd.ReadLine()
                    Blgdata.Horo(i).Q(0) = Val(Mid$(Line, 1, 11))

                    Line = srd.ReadLine()
                    Blgdata.Horo(i).Q(1) = Val(Mid$(Line, 1, 11))
                    ' An Ny of 0 gets a default from SL: 3 when SL is at least 10, otherwise 2. So
                    ' SL = 12 gives 3 and SL = 9.5 gives 2. A nonzero Ny from the file is kept.
                    If Blgdata.Horo(i).Ny = 0 Then
                        If Blgdata.Horo(i).SL >= 10 Then
                            Blgdata.Horo(i).Ny = 3
                        Else
                            Blgdata.Horo(i).Ny = 2
                        End If
                    End If
                Next i

                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.K_Gnma = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                Blgdata.Kihon.KDanse = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                ' The second Bm_o entry has the same layout as the first: two layer counts, the
                ' pitch lines for each layer, a skipped line, then the ykBh and jkBh pairs.
                Blgdata.Jobuko.PC.Bm_o(1).TKDan(0) = Val(Mid$(Line, 1, 11))
                Blgdata.Jobuko.PC.Bm_o(1).TKDan(1) = Val(Mid$(Line, 12, 11))
                for20: For dan = 0 To 1
                    for21: For i = 0 To Blgdata.Jobuko.PC.Bm_o(1).TKDan(dan) - 1
                        Line = srd.ReadLine()
                        Blgdata.Jobuko.PC.Bm_o(1).TKDN(dan, i) = Val(Mid$(Line, 1, 11))
                    Next i
                Next dan

                ' This line is skipped; the ykBh pair is read from the one after it.
                Line = srd.ReadLine()
                '全体のピッチ

                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.Bm_o(1).ykBh(0) = Val(Mid$(Line, 1, 11))
                Blgdata.Jobuko.PC.Bm_o(1).ykBh(1) = Val(Mid$(Line, 12, 11))

                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.Bm_o(1).jkBh(0) = Val(Mid$(Line, 1, 11))

                Blgdata.Jobuko.PC.Bm_o(1).jkBh(1) = Val(Mid$(Line, 12, 11))


                '補強鉄筋
                for22: For i = 0 To 1
                    ' These two lines fill HTK_o(2) and HTK_o(3). HTK_o(3) also seeds
                    ' Jobuko.PC.HTK after the reads.
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.HTK_o(i + 2).TKei = Val(Mid$(Line, 1, 11))
                    Blgdata.Jobuko.PC.HTK_o(i + 2).Pich = Val(Mid$(Line, 12, 11))
                    Blgdata.Jobuko.PC.HTK_o(i + 2).Angl = Val(Mid$(Line, 23, 11))
                    Blgdata.Jobuko.PC.HTK_o(i + 2).Cple = Val(Mid$(Line, 34, 11))
                    If Blgdata.Jobuko.PC.HTK_o(i + 2).Angl = 0 Then Blgdata.Jobuko.PC.HTK_o(i + 2).Angl = 90 ' 補強鉄筋の設置角度=90°
                Next i
                'しめ筋計算高さ
                Line = srd.ReadLine()

                ' After one skipped line come two groups, one per index i. Each is a skipped line
                ' followed by six lines for B0, B1, H0, H1, H2 and H3.
                For i = 0 To 1
                    Line = srd.ReadLine()
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.YkoKeta.B0(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.YkoKeta.B1(i) = Val(Mid$(Line, 1, 11))

                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.YkoKeta.H0(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.YkoKeta.H1(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.YkoKeta.H2(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.YkoKeta.H3(i) = Val(Mid$(Line, 1, 11))
                Next i

                'PC鋼材断面
                Line = srd.ReadLine()
                ' After one skipped line come two groups of twelve lines each: a skipped line, a
                ' line with T_Kei and K_Kei, then ten single-value lines.
                For i = 0 To 1
                    Line = srd.ReadLine()
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PStress.T_Kei(i) = Val(Mid$(Line, 1, 11))
                    Blgdata.Jobuko.PC.PStress.K_Kei(i) = Val(Mid$(Line, 12, 11))

                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PStress.HHons(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PStress.KOryk(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PStress.InKyd(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PStress.SKOyk(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PStress.S_Oyk(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PStress.S_Kyd(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PStress.R_Rls(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PStress.R_KEc(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PStress.R_Crp(i) = Val(Mid$(Line, 1, 11))
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PStress.R_Eps(i) = Val(Mid$(Line, 1, 11))
                Next i

                Line = srd.ReadLine()
                '有効高さ-床版及び杭

                For i = 0 To 1
                    Blgdata.Jobuko.PC.PStress.ykTks(i) = 0
                    For n = 0 To 1
                    Next n
                Next i

                ' HHons(2) is not in the file; it repeats HHons(1).
                Blgdata.Jobuko.PC.PStress.HHons(2) = Blgdata.Jobuko.PC.PStress.HHons(1)

                '杭天端でしめ筋を含む端数は切り上げる
                Blgdata.Jobuko.PC.PStress.YkkTnb = 0
                ' YkkTnb and sw_Ktkn are assigned 0 rather than read.
                Blgdata.Jobuko.PC.YkoKeta.sw_Ktkn = 0
                '横桁のPC鋼材に作用する引張応力度―断面

                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.PStress.D_Nsu = Val(Mid$(Line, 1, 11))   '直線と曲線の要素数

                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.PStress.P_Rls = Val(Mid$(Line, 1, 11))
                '横桁のPC鋼材に作用する引張応力度―断面

                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.PStress.P_KEc = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.PStress.T_Mss = Val(Mid$(Line, 1, 11))

                ' PCボルト軸径
                Line = srd.ReadLine()
                ' PC_Mk and PC_IK sit on separate lines, each in slot 0.
                Blgdata.Jobuko.PC.PStress.PC_Mk = Val(Mid$(Line, 1, 11))
                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.PStress.PC_IK = Val(Mid$(Line, 1, 11))
                ' Ｚ点本数
                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.PStress.T_SET = Val(Mid$(Line, 1, 11))
                ' Ｚ点クリープ・乾燥収縮
                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.PStress.Z_Crp = Val(Mid$(Line, 1, 11))
                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.PStress.Z_Eps = Val(Mid$(Line, 1, 11))

                ' pc_alph_beta

                Line = srd.ReadLine()
                ' Alph_p and Beta_p share one line in slots 0 and 1.
                Blgdata.Jobuko.PC.Alph_p = Val(Mid$(Line, 1, 11))
                Blgdata.Jobuko.PC.Beta_p = Val(Mid$(Line, 12, 11))

                ' swMss is set to 1 and D_Nsu to 90 here without consuming a line.
                Blgdata.Jobuko.PC.PStress.swMss = 1
                Blgdata.Jobuko.PC.PStress.D_Nsu = 90

                ' This line is skipped; Pos comes from the next one.
                Line = srd.ReadLine()
                Line = srd.ReadLine()
                Blgdata.Jobuko.PC.Pos = Val(Mid$(Line, 1, 11))

                For i = 0 To 1
                    Line = srd.ReadLine()
                    ' One line per Tifuku entry: Pattern comes from slot 0 and both width fields
                    ' from slot 1.
                    Blgdata.Jobuko.PC.Tifuku(i).Pattern = Val(Mid$(Line, 1, 11))
                    Blgdata.Jobuko.PC.Tifuku(i).Haba_d = Val(Mid$(Line, 12, 11))
                    Blgdata.Jobuko.PC.Tifuku(i).Haba_u = Val(Mid$(Line, 12, 11))
                Next i
                Line = srd.ReadLine()
                '天端鉄筋間隔値　補強区間
                Blgdata.Jobuko.PC.T_Gnma = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                '天端埋め込み鉄筋間隔値　本体
                Blgdata.Jobuko.PC.Hoso_Gnma = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()

                Blgdata.Jobuko.PC.HosoAtsu = Val(Mid$(Line, 1, 11))

                ' The first line of this pair is skipped. Both sw_EK_Ptn entries then take slot 0
                ' of the second.
                Line = srd.ReadLine()
                Line = srd.ReadLine()
                Blgdata.Ekn.sw_EK_Ptn(0) = Val(Mid$(Line, 1, 11))

                Blgdata.Ekn.sw_EK_Ptn(1) = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                ' Both sw_TK_Ptn entries take slot 0 of this line.
                Blgdata.Ekn.sw_TK_Ptn(0) = Val(Mid$(Line, 1, 11))
                Blgdata.Ekn.sw_TK_Ptn(1) = Val(Mid$(Line, 1, 11))
                Line = srd.ReadLine()
                Blgdata.Cal.sw_EK_Jkj = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()
                ' sw_GShgn and sw_GRptn share one line in slots 0 and 1.
                Blgdata.Cal.sw_GShgn = Val(Mid$(Line, 1, 11))
                Blgdata.Cal.sw_GRptn = Val(Mid$(Line, 12, 11))

                ' The Cal switches from here on are assigned fixed values; none of them consumes a
                ' line.
                Blgdata.Cal.sw_Etptn = 0
                Blgdata.Cal.sw_SelSyk = 0
                Blgdata.Cal.sw_EktPos = 0
                Blgdata.Cal.sw_EK_Jkj = 1
                Blgdata.Cal.sw_EK_Ykj = 1
                Blgdata.Cal.sw_HriSdn = 0
                Blgdata.Cal.sw_Ykt_dx = 0


                Blgdata.Cal.sw_SelEKT = 0
                Blgdata.Cal.sw_CalSdn = 0

                ' 補強鉄筋
                Blgdata.Jobuko.PC.HTK.TKei = Blgdata.Jobuko.PC.HTK_o(3).TKei
                ' Jobuko.PC.HTK takes all four fields from HTK_o(3), the second bar line of the
                ' Bm_o(1) block.
                Blgdata.Jobuko.PC.HTK.Angl = Blgdata.Jobuko.PC.HTK_o(3).Angl
                Blgdata.Jobuko.PC.HTK.Cple = Blgdata.Jobuko.PC.HTK_o(3).Cple
                Blgdata.Jobuko.PC.HTK.Pich = Blgdata.Jobuko.PC.HTK_o(3).Pich
                ' Set_PC_Init_Hr runs before the 補強区間 loop below. That loop reads RC(n).np and
                ' writes RC(n).Hr, and this function sets neither beforehand.
                Blgdata.Set_PC_Init_Hr()


                ' 補強区間

                for23: For n = 0 To 1

                    ' Group 0 fills three Hr layers (JDM = 2) from Bm_o(0) layers 0, 0 and 1.
                    ' Group 1 fills two layers (JDM = 1) from Bm_o(1) layers 0 and 1.
                    If n = 0 Then
                        JDM = 2
                        dan_cnt(0) = 0
                        dan_cnt(1) = 0
                        dan_cnt(2) = 1
                    Else
                        JDM = 1
                        dan_cnt(0) = 0
                        dan_cnt(1) = 1
                        dan_cnt(2) = 1
                    End If

                    ' np(2) is the number of sections in the group, and each section receives the
                    ' same layer copy. With np(2) = 0 the group is left as it was.
                    for24: For iDN = 0 To Blgdata.Jobuko.PC.RC(n).np(2) - 1

                        for25: For dan = 0 To JDM
                            ' TKDan, the pitch list, jkBh and ykBh of each Hr layer come from its
                            ' mapped Bm_o layer. The TKDN copy runs to the copied TKDan count.
                            Blgdata.Jobuko.PC.RC(n).Hr(iDN).TKDan(dan) = Blgdata.Jobuko.PC.Bm_o(n).TKDan(dan_cnt(dan))
                            for26: For i = 0 To Blgdata.Jobuko.PC.RC(n).Hr(iDN).TKDan(dan) - 1
                                Blgdata.Jobuko.PC.RC(n).Hr(iDN).TKDN(dan, i) = Blgdata.Jobuko.PC.Bm_o(n).TKDN(dan_cnt(dan), i)
                            Next i
                            Blgdata.Jobuko.PC.RC(n).Hr(iDN).jkBh(dan) = Blgdata.Jobuko.PC.Bm_o(n).jkBh(dan_cnt(dan))
                            Blgdata.Jobuko.PC.RC(n).Hr(iDN).ykBh(dan) = Blgdata.Jobuko.PC.Bm_o(n).ykBh(dan_cnt(dan))
                            Blgdata.Jobuko.PC.RC(n).Hr(iDN).jkTK(dan) = Blgdata.Jobuko.PC.Bm_o(n).ykBh(dan_cnt(dan))
                        Next dan
                        ' In group 0, bar assignment splits at np(0): sections below it get
                        ' HTK_o(0) and later ones HTK_o(1), on layers 0 and 1. With np(2) = 5 and
                        ' np(0) = 2, sections 0-1 get HTK_o(0) and sections 2-4 get HTK_o(1).
                        If n = 0 Then
                            If iDN < Blgdata.Jobuko.PC.RC(n).np(0) Then
                                for27: For dan = 0 To JDM - 1
                                    Blgdata.Jobuko.PC.RC(n).Hr(iDN).HTK(dan).TKei = Blgdata.Jobuko.PC.HTK_o(0).TKei
                                    Blgdata.Jobuko.PC.RC(n).Hr(iDN).HTK(dan).Angl = Blgdata.Jobuko.PC.HTK_o(0).Angl
                                    Blgdata.Jobuko.PC.RC(n).Hr(iDN).HTK(dan).Cple = Blgdata.Jobuko.PC.HTK_o(0).Cple
                                    Blgdata.Jobuko.PC.RC(n).Hr(iDN).HTK(dan).Pich = Blgdata.Jobuko.PC.HTK_o(0).Pich
                                Next dan
                            Else
                                for28: For dan = 0 To JDM - 1
                                    Blgdata.Jobuko.PC.RC(n).Hr(iDN).HTK(dan).TKei = Blgdata.Jobuko.PC.HTK_o(1).TKei
                                    Blgdata.Jobuko.PC.RC(n).Hr(iDN).HTK(dan).Angl = Blgdata.Jobuko.PC.HTK_o(1).Angl
                                    Blgdata.Jobuko.PC.RC(n).Hr(iDN).HTK(dan).Cple = Blgdata.Jobuko.PC.HTK_o(1).Cple
                                    Blgdata.Jobuko.PC.RC(n).Hr(iDN).HTK(dan).Pich = Blgdata.Jobuko.PC.HTK_o(1).Pich
                                Next dan
                            End If
                        Else
                            ' In group 1, only sections below np(0) get bars, taken from HTK_o(2)
                            ' on layer 0; later sections keep the bars they already had.
                            If iDN < Blgdata.Jobuko.PC.RC(n).np(0) Then
                                for29: For dan = 0 To JDM - 1
                                    Blgdata.Jobuko.PC.RC(n).Hr(iDN).HTK(dan).TKei = Blgdata.Jobuko.PC.HTK_o(2).TKei
                                    Blgdata.Jobuko.PC.RC(n).Hr(iDN).HTK(dan).Angl = Blgdata.Jobuko.PC.HTK_o(2).Angl
                                    Blgdata.Jobuko.PC.RC(n).Hr(iDN).HTK(dan).Cple = Blgdata.Jobuko.PC.HTK_o(2).Cple
                                    Blgdata.Jobuko.PC.RC(n).Hr(iDN).HTK(dan).Pich = Blgdata.Jobuko.PC.HTK_o(2).Pich
                                Next dan
                            End If
                        End If
                    Next iDN

                Next n

                'PCボルトの配置条件
                Line = srd.ReadLine()
                ' One skipped line, then six blocks. Each block is a skipped line and two i
                ' groups; each group is a skipped line and two dan entries; each entry is a
                ' skipped line, a count line and that many value lines. With all counts 0, a block
                ' is 11 lines and the six blocks are 66.
                for30: For n = 0 To 5
                    Line = srd.ReadLine()
                    for31: For i = 0 To 1
                        Line = srd.ReadLine()
                        for32: For dan = 0 To 1
                            Line = srd.ReadLine()
                            Line = srd.ReadLine()
                            ' Here iDN is the entry count, not an index. Because n does not index
                            ' GnH or Hcrp, each of the six blocks overwrites the values left by
                            ' the one before. A count above 3 passes the arrays' last index and
                            ' ends the load in the Catch.
                            iDN = Val(Mid$(Line, 1, 11))


                            for33: For jDN = 0 To iDN - 1
                                Line = srd.ReadLine()
                                GnH(i, dan, jDN) = Val(Mid$(Line, 1, 11))
                                Hcrp(i, dan, jDN) = Val(Mid$(Line, 12, 11))
                            Next jDN 'for33

                        Next dan 'for32

                    Next i 'for31

                Next n 'for30



                '杭継手数量
                Line = srd.ReadLine()
                ' Soil records are read per pile, nested KuiCount(0) outside and KuiCount(1)
                ' inside. Each pile has a skipped line, a count line giving Np, then eight lines
                ' per layer.
                for34: For jDN = 1 To Blgdata.Kihon.KuiCount(0)
                    for35: For kuiNo = 1 To Blgdata.Kihon.KuiCount(1)
                        Line = srd.ReadLine()
                        Line = srd.ReadLine()
                        Pile(jDN).KRow(kuiNo).Doso.Np = Val(Mid$(Line, 1, 11))
                        for36: For iDN = 1 To Pile(jDN).KRow(kuiNo).Doso.Np
                            Line = srd.ReadLine()
                            Pile(jDN).KRow(kuiNo).Doso.Hyoko(iDN) = Val(Mid$(Line, 1, 11))
                            Line = srd.ReadLine()
                            Pile(jDN).KRow(kuiNo).Doso.C0(iDN) = Val(Mid$(Line, 1, 11))

                            Line = srd.ReadLine()
                            Pile(jDN).KRow(kuiNo).Doso.kz(iDN) = Val(Mid$(Line, 1, 11))

                            Line = srd.ReadLine()
                            Pile(jDN).KRow(kuiNo).Doso.CKjun(iDN) = Val(Mid$(Line, 1, 11))
                            Line = srd.ReadLine()
                            Pile(jDN).KRow(kuiNo).Doso.khCal(iDN) = Val(Mid$(Line, 1, 11))
                            Line = srd.ReadLine()
                            Pile(jDN).KRow(kuiNo).Doso.N0(iDN) = Val(Mid$(Line, 1, 11))
                            Line = srd.ReadLine()
                            ' KH and E0 are read from a 21-character field, columns 1-21, unlike
                            ' the 11-character slots used elsewhere.
                            Pile(jDN).KRow(kuiNo).Doso.KH(iDN) = Val(Mid$(Line, 1, 21))
                            Line = srd.ReadLine()
                            Pile(jDN).KRow(kuiNo).Doso.E0(iDN) = Val(Mid$(Line, 1, 21))
                        Next iDN 'for36


                        ' 下部工
                    Next kuiNo 'for35

                Next jDN 'for34
                ' This line is skipped before the GPw records.
                Line = srd.ReadLine()
                ' 埋め込みアンカー 地覆
                Line = srd.ReadLine()
                Blgdata.GPw.Wm = Val(Mid$(Line, 1, 11))

                ' 埋め込みアンカー 高欄
                Line = srd.ReadLine()
                Blgdata.GPw.Hm = Val(Mid$(Line, 1, 11))

                ' 地覆現場打ちコンクリート体積幅員－建込 m3/m
                Line = srd.ReadLine()
                Blgdata.GPw.Kenin = Val(Mid$(Line, 1, 11))

                ' 地覆現場打ちコンクリート体積幅員－施工後 m3/m
                Line = srd.ReadLine()
                ' Setgn and FKaju share this line in slots 0 and 1.
                Blgdata.GPw.Setgn = Val(Mid$(Line, 1, 11))

                ' 伏角注意喚起
                Blgdata.GPw.FKaju = Val(Mid$(Line, 12, 11))

                ' 伏角警告
                For i = 0 To 1

                    For jDN = 0 To 3
                        ' F_Kju is cleared for all 2 x 4 entries rather than read.
                        Blgdata.GPw.F_Kju(i, jDN) = 0
                    Next jDN
                Next i

                For i = 0 To 3
                    ' Four lines, each stored whole as a name in both KT_Name rows.
                    Line = srd.ReadLine()
                    Blgdata.GPw.KT_Name(0, i) = Line
                    Blgdata.GPw.KT_Name(1, i) = Line
                Next i

                ' This line is skipped; the Jo_Kju pair is on the next one.
                Line = srd.ReadLine()
                Line = srd.ReadLine()
                Blgdata.GPw.Jo_Kju(0) = Val(Mid$(Line, 1, 11))
                Blgdata.GPw.Jo_Kju(1) = Val(Mid$(Line, 12, 11))


                Line = srd.ReadLine()
                Blgdata.GPw.sw_yat = Val(Mid$(Line, 1, 11))
                Blgdata.GPw.sw_ycl = Val(Mid$(Line, 12, 11))

                ' ****************************
                ' 安全照査データ
                ' ****************************

                Line = srd.ReadLine()
                ' After one skipped line, yHH counts the PYhh lines that follow; a count of 0
                ' reads none.
                Line = srd.ReadLine()
                Blgdata.GPw.yHH = Val(Mid$(Line, 1, 11))
                For i = 0 To Blgdata.GPw.yHH - 1
                    Line = srd.ReadLine()
                    Blgdata.GPw.PYhh(i) = Val(Mid$(Line, 1, 11))
                Next i

                ' 端数縦桁数　抵抗モーメント検討時
                Line = srd.ReadLine()
                ' 腹鈑高欄
                Blgdata.GPw.yHT = Val(Mid$(Line, 1, 11))
                ' yHT follows the same pattern: its count line, then yHT PYht lines.
                For i = 0 To Blgdata.GPw.yHT - 1
                    Line = srd.ReadLine()
                    Blgdata.GPw.PYht(i) = Val(Mid$(Line, 1, 11))
                Next i

                ' ****************************
                ' 添接板データ
                ' ****************************

                ' 添接板数
                Line = srd.ReadLine()
                ' After one skipped line, TKNum sizes TK with ReDim Preserve (indices 0..TKNum).
                ' Records fill 1..TKNum, and each is reset with Init before use.
                Line = srd.ReadLine()
                Blgdata.TKNum = Val(Mid$(Line, 1, 11))
                ReDim Preserve Blgdata.TK(Blgdata.TKNum)
                for37: For jDN = 1 To Blgdata.TKNum
                    Blgdata.TK(jDN).Init()
                    Line = srd.ReadLine()
                    ' 形状寸法
                    Blgdata.TK(jDN).Name = Line

                    ' Both sw_h entries take slot 0 of this line.
                    Line = srd.ReadLine()
                    ' 補強

                    Blgdata.TK(jDN).sw_h(0) = Val(Mid$(Line, 1, 11))

                    Blgdata.TK(jDN).sw_h(1) = Val(Mid$(Line, 1, 11))

                    Line = srd.ReadLine()
                    Blgdata.TK(jDN).Sers = Val(Mid$(Line, 1, 11))
                    ' 長さ
                    Line = srd.ReadLine()

                    ' This line carries ten slots out to column 110: the TK_leng pair, KntJ,
                    ' sw_CalB, sw_TKptnB, sw_EKptnB and the four Sk_Ds values. Slot k starts at
                    ' column 11k+1, so slot 9 starts at column 100.
                    Blgdata.TK(jDN).TK_leng(0) = Val(Mid$(Line, 1, 11))
                    Blgdata.TK(jDN).TK_leng(1) = Val(Mid$(Line, 12, 11))

                    Blgdata.TK(jDN).KntJ = Val(Mid$(Line, 23, 11))
                    ' 杭本数
                    Blgdata.TK(jDN).sw_CalB = Val(Mid$(Line, 34, 11))
                    'i%号桁数
                    Blgdata.TK(jDN).sw_TKptnB = Val(Mid$(Line, 45, 11))
                    Blgdata.TK(jDN).sw_EKptnB = Val(Mid$(Line, 56, 11))

                    Blgdata.TK(jDN).Sk_Ds_Et(0) = Val(Mid$(Line, 67, 11))
                    Blgdata.TK(jDN).Sk_Ds_Et(1) = Val(Mid$(Line, 78, 11))
                    Blgdata.TK(jDN).Sk_Ds_Ek(0) = Val(Mid$(Line, 89, 11))
                    Blgdata.TK(jDN).Sk_Ds_Ek(1) = Val(Mid$(Line, 100, 11))
                    ' sw_CalBkj is assigned 0, not read.
                    Blgdata.TK(jDN).sw_CalBkj = 0

                    '↓Read Ns
                    For iDN = 0 To 1
                        ' Two TKh groups, then two TKp groups, each a count line followed by that
                        ' many lines of DDx and Dpp. kuiNo serves only as the entry index here.
                        Line = srd.ReadLine()
                        Blgdata.TK(jDN).TKh(iDN).Ns = Val(Mid$(Line, 1, 11))
                        For kuiNo = 0 To Blgdata.TK(jDN).TKh(iDN).Ns - 1
                            Line = srd.ReadLine()
                            Blgdata.TK(jDN).TKh(iDN).DDx(kuiNo) = Val(Mid$(Line, 1, 11))
                            Blgdata.TK(jDN).TKh(iDN).Dpp(kuiNo) = Val(Mid$(Line, 12, 11))
                        Next kuiNo
                    Next iDN

                    for39: For iDN = 0 To 1
                        Line = srd.ReadLine()
                        Blgdata.TK(jDN).TKp(iDN).Ns = Val(Mid$(Line, 1, 11))
                        For kuiNo = 0 To Blgdata.TK(jDN).TKp(iDN).Ns - 1
                            Line = srd.ReadLine()
                            Blgdata.TK(jDN).TKp(iDN).DDx(kuiNo) = Val(Mid$(Line, 1, 11))
                            Blgdata.TK(jDN).TKp(iDN).Dpp(kuiNo) = Val(Mid$(Line, 12, 11))
                        Next kuiNo
                    Next iDN
                Next jDN

                ' This line is skipped after the last TK record.
                Line = srd.ReadLine()
                ' ****************************
                ' デフォルトホールデータ
                ' ****************************

                ' 縦断/横断
                Line = srd.ReadLine()
                ' One skipped line, then Num(1) DHH groups. Each group is a skipped line, Num(0)
                ' KP(0) entries and Num(0) - 1 KP(1) entries, and each entry is a skipped line
                ' plus an M line and an S line. With Num(0) = 3 a group is 1 + 3*3 + 2*3 = 16
                ' lines.
                for40: For jDN = 0 To Blgdata.Num(1) - 1

                    Line = srd.ReadLine()
                    for41: For kuiNo = 1 To Blgdata.Num(0)

                        Line = srd.ReadLine()
                        Line = srd.ReadLine()
                        ' 外縁下フランジ
                        for42: For iDN = 0 To 3
                            ' Each M or S line holds four pairs in eight 11-character slots: pair
                            ' k starts at columns 22k+1 and 22k+12, so pair 3 is at columns 67 and
                            ' 78.
                            Blgdata.DHH(jDN).KP(0).Dmn(kuiNo).M(iDN, 0) = Val(Mid$(Line, (22 * iDN) + 1, 11))
                            Blgdata.DHH(jDN).KP(0).Dmn(kuiNo).M(iDN, 1) = Val(Mid$(Line, (22 * iDN) + 12, 11))
                        Next iDN 'for42

                        ' 外縁腹板
                        Line = srd.ReadLine()
                        for43: For iDN = 0 To 3
                            Blgdata.DHH(jDN).KP(0).Dmn(kuiNo).S(iDN, 0) = Val(Mid$(Line, (22 * iDN) + 1, 11))
                            Blgdata.DHH(jDN).KP(0).Dmn(kuiNo).S(iDN, 1) = Val(Mid$(Line, (22 * iDN) + 12, 11))
                        Next iDN 'for43


                    Next kuiNo 'for41
                    ' KP(1) has one entry fewer than KP(0); with Num(0) = 1 it reads nothing.
                    for44: For kuiNo = 1 To Blgdata.Num(0) - 1

                        Line = srd.ReadLine()
                        Line = srd.ReadLine()
                        ' (中鈑)外縁下フランジ
                        for45: For iDN = 0 To 3
                            Blgdata.DHH(jDN).KP(1).Dmn(kuiNo).M(iDN, 0) = Val(Mid$(Line, (22 * iDN) + 1, 11))
                            Blgdata.DHH(jDN).KP(1).Dmn(kuiNo).M(iDN, 1) = Val(Mid$(Line, (22 * iDN) + 12, 11))
                        Next iDN 'for45

                        ' (中鈑)外縁腹板
                        Line = srd.ReadLine()
                        for46: For iDN = 0 To 3
                            Blgdata.DHH(jDN).KP(1).Dmn(kuiNo).S(iDN, 0) = Val(Mid$(Line, (22 * iDN) + 1, 11))
                            Blgdata.DHH(jDN).KP(1).Dmn(kuiNo).S(iDN, 1) = Val(Mid$(Line, (22 * iDN) + 12, 11))
                        Next iDN 'for46


                    Next kuiNo 'for44

                Next jDN 'for40

                ' This line is skipped before the DHT groups.
                Line = srd.ReadLine()
                ' 縦断/横断
                for47: For jDN = 0 To Blgdata.Num(0) - 1

                    ' DHT mirrors DHH with the counts swapped: Num(0) groups, each with Num(1)
                    ' KP(0) entries and Num(1) - 1 KP(1) entries.
                    Line = srd.ReadLine()
                    for48: For kuiNo = 1 To Blgdata.Num(1)

                        Line = srd.ReadLine()
                        Line = srd.ReadLine()
                        ' 外縁下フランジ
                        for49: For iDN = 0 To 3
                            Blgdata.DHT(jDN).KP(0).Dmn(kuiNo).M(iDN, 0) = Val(Mid$(Line, (22 * iDN) + 1, 11))
                            Blgdata.DHT(jDN).KP(0).Dmn(kuiNo).M(iDN, 1) = Val(Mid$(Line, (22 * iDN) + 12, 11))
                        Next iDN 'for49


                        ' 外縁腹板
                        Line = srd.ReadLine()
                        for50: For iDN = 0 To 3
                            Blgdata.DHT(jDN).KP(0).Dmn(kuiNo).S(iDN, 0) = Val(Mid$(Line, (22 * iDN) + 1, 11))
                            Blgdata.DHT(jDN).KP(0).Dmn(kuiNo).S(iDN, 1) = Val(Mid$(Line, (22 * iDN) + 12, 11))
                        Next iDN 'for50


                    Next kuiNo 'for48
                    ' 添接板数は最後の解析点を除いて　Blgdata.Num(1) - 1  - (Blgdata.Num(1) - 2)=1
                    for51: For kuiNo = 1 To Blgdata.Num(1) - 1

                        Line = srd.ReadLine()
                        Line = srd.ReadLine()
                        ' (中鈑)外縁下フランジ
                        for52: For iDN = 0 To 3
                            Blgdata.DHT(jDN).KP(1).Dmn(kuiNo).M(iDN, 0) = Val(Mid$(Line, (22 * iDN) + 1, 11))
                            Blgdata.DHT(jDN).KP(1).Dmn(kuiNo).M(iDN, 1) = Val(Mid$(Line, (22 * iDN) + 12, 11))
                        Next iDN 'for52

                        ' (中鈑)外縁腹板
                        Line = srd.ReadLine()
                        for53: For iDN = 0 To 3
                            Blgdata.DHT(jDN).KP(1).Dmn(kuiNo).S(iDN, 0) = Val(Mid$(Line, (22 * iDN) + 1, 11))
                            Blgdata.DHT(jDN).KP(1).Dmn(kuiNo).S(iDN, 1) = Val(Mid$(Line, (22 * iDN) + 12, 11))
                        Next iDN 'for53
                    Next kuiNo

                Next jDN 'for47


                ' Two skipped lines precede the part tables.
                Line = srd.ReadLine()
                Line = srd.ReadLine()

                ' 鋼材データー
                ' 付属部材サイズデーター

                If kui_ku <> Blgdata.Kihon.UkehariPos Then
                    ' jDN chooses the KpHK slot: 1 when kui_ku differs from UkehariPos, otherwise
                    ' 0. The 添接板 tables below use the opposite slot, so one load fills both slots.
                    jDN = 1
                Else
                    jDN = 0
                End If
                ' 受桁位置が上段の場合 全部材データはJDN=1(下段データ）
                ' 受桁位置が下段の場合 全部材データはJDN=0(上段データ）
                Line = srd.ReadLine()
                ' After one skipped line, seven lines of 16 five-character fields fill Kke rows
                ' 0-6, and fields 9 to 11 are then set to 0. Field k starts at column 5k+1, so
                ' field 15 starts at column 76.
                for54: For kuiNo = 0 To 6
                    Line = srd.ReadLine()
                    for55: For iDN = 0 To 15

                        ' 通常部材
                        Blgdata.KpHK(jDN).Kke(kuiNo, iDN) = Val(Mid$(Line, (iDN * 5) + 1, 5))

                    Next iDN 'for55
                    ' 特殊部材　-　 杭打設のその他
                    Blgdata.KpHK(jDN).Kke(kuiNo, 9) = 0
                    Blgdata.KpHK(jDN).Kke(kuiNo, 10) = 0
                    Blgdata.KpHK(jDN).Kke(kuiNo, 11) = 0 '0と分かった。

                Next kuiNo 'for54


                ' PC鋼棒データ
                Line = srd.ReadLine()
                ' After one skipped line, four lines of 16 five-character fields fill Kss rows
                ' 0-3, and fields 9 and 10 are then set to 0.
                for56: For kuiNo = 0 To 3
                    Line = srd.ReadLine()
                    for57: For iDN = 0 To 15
                        ' 通常部材
                        Blgdata.KpHK(jDN).Kss(kuiNo, iDN) = Val(Mid$(Line, (iDN * 5) + 1, 5))
                    Next iDN 'for57
                    ' 特殊部材　-　 端部せん断補強筋

                    Blgdata.KpHK(jDN).Kss(kuiNo, 9) = 0
                    ' 0と分かった。

                    Blgdata.KpHK(jDN).Kss(kuiNo, 10) = 0


                Next kuiNo 'for56

                '添接板データー
                Line = srd.ReadLine()
                ' The choice is the reverse of the first part table. With kui_ku = 0 and
                ' UkehariPos = 1, the first tables went to KpHK(1) and these go to KpHK(0).
                If kui_ku <> Blgdata.Kihon.UkehariPos Then
                    jDN = 0
                Else
                    jDN = 1
                End If
                ' 受桁位置が上段の場合 全添接板データはJDN=0(上段データ）
                ' 受桁位置が下段の場合 全添接板データはJDN=1(下段データ）

                Line = srd.ReadLine()
                ' After one skipped line, the Kke rows follow the same layout as the first table
                ' but go to the other slot.
                for58: For kuiNo = 0 To 6

                    Line = srd.ReadLine()

                    for59: For iDN = 0 To 15

                        Blgdata.KpHK(jDN).Kke(kuiNo, iDN) = Val(Mid$(Line, (iDN * 5) + 1, 5))

                    Next iDN 'for59
                    ' 特殊部材　-　 杭打設のその他
                    Blgdata.KpHK(jDN).Kke(kuiNo, 9) = 0
                    Blgdata.KpHK(jDN).Kke(kuiNo, 10) = 0
                    Blgdata.KpHK(jDN).Kke(kuiNo, 11) = 0

                Next kuiNo 'for58

                ' One skipped line, then four Kss rows into the same slot as the Kke rows just
                ' read.
                Line = srd.ReadLine()
                for60: For kuiNo = 0 To 3
                    Line = srd.ReadLine()
                    for61: For iDN = 0 To 15
                        ' 通常部材
                        Blgdata.KpHK(jDN).Kss(kuiNo, iDN) = Val(Mid$(Line, (iDN * 5) + 1, 5))
                    Next iDN
                    Blgdata.KpHK(jDN).Kss(kuiNo, 9) = 0
                    Blgdata.KpHK(jDN).Kss(kuiNo, 10) = 0

                Next kuiNo 'for60

                '係数データー
                Line = srd.ReadLine()
                ' alf(0) and alf(1) come from two consecutive lines.
                Blgdata.Kihon.alf(0) = Val(Mid$(Line, 1, 11))
                Line = srd.ReadLine()
                Blgdata.Kihon.alf(1) = Val(Mid$(Line, 1, 11))

                ' ****************************
                ' 検討表計算条件
                ' ****************************

                ' 主桁断面力計算する

                Line = srd.ReadLine()
                ' sw_Cal_TK and sw_min_TK come from slots 0 and 1; sw_max_TK is fixed at 11, and
                ' both sw_EDT_HR entries take slot 2.
                Blgdata.Cal.sw_Cal_TK = Val(Mid$(Line, 1, 11))

                Blgdata.Cal.sw_min_TK = Val(Mid$(Line, 12, 11))
                Blgdata.Cal.sw_max_TK = 11
                Blgdata.Cal.sw_EDT_HR(0) = Val(Mid$(Line, 23, 11))
                Blgdata.Cal.sw_EDT_HR(1) = Val(Mid$(Line, 23, 11))

                'PC鋼棒検討
                for62: For kuiNo = 0 To 3
                    ' Cal_Gk is set to 1 for all 4 x 2 entries without reading a line.
                    Blgdata.Gnk.Cal_Gk(kuiNo, 0) = 1
                    Blgdata.Gnk.Cal_Gk(kuiNo, 1) = 1
                Next kuiNo 'for62

                Line = srd.ReadLine()
                Blgdata.Gnk.sw_Wlim = Val(Mid$(Line, 1, 11))


                Line = srd.ReadLine()
                ' The first two WlimU and WlimS pairs come from slots 0 to 3 of one line.
                Blgdata.Gnk.WlimU(0) = Val(Mid$(Line, 1, 11))
                Blgdata.Gnk.WlimS(0) = Val(Mid$(Line, 12, 11))
                Blgdata.Gnk.WlimU(1) = Val(Mid$(Line, 23, 11))
                Blgdata.Gnk.WlimS(1) = Val(Mid$(Line, 34, 11))
                Blgdata.Gnk.WlimU(2) = Val(Mid$(Line, 1, 11))

                Line = srd.ReadLine()

                Blgdata.Gnk.EpF(0) = Val(Mid$(Line, 1, 11))
                Blgdata.Gnk.EpF(1) = Val(Mid$(Line, 12, 11))
                Blgdata.Gnk.EpF(2) = Val(Mid$(Line, 1, 11))


                Line = srd.ReadLine()
                ' Four constants share one line in slots 0 to 3.
                Blgdata.Gnk.TKsg = Val(Mid$(Line, 1, 11))
                Blgdata.Gnk.Ks_PC = Val(Mid$(Line, 12, 11))
                Blgdata.Gnk.Ks_NC = Val(Mid$(Line, 23, 11))
                Blgdata.Gnk.Ks_MC = Val(Mid$(Line, 34, 11))

                ' 構造解析
                Line = srd.ReadLine()
                ' This line and the one before it are skipped. Three lines of three slots then
                ' fill KYT.Kke; slot n starts at column 11n+1.
                Line = srd.ReadLine()

                '横桁戻り 作成時参照、計算時は設定

                for63: For kuiNo = 0 To 2
                    Line = srd.ReadLine()
                    for64: For n = 0 To 2
                        Blgdata.Cal.KYT.Kke(kuiNo, n) = Val(Mid$(Line, 1 + (n * 11), 11))
                    Next n 'for64

                Next kuiNo 'for63

                ' One skipped line, then three lines of three slots fill KYT.Kss.
                Line = srd.ReadLine()

                for65: For kuiNo = 0 To 2
                    Line = srd.ReadLine()
                    for66: For n = 0 To 2
                        Blgdata.Cal.KYT.Kss(kuiNo, n) = Val(Mid$(Line, 1 + (n * 11), 11))
                    Next n 'for66

                Next kuiNo 'for65

                ' 処理形態
                Line = srd.ReadLine()

                ' 高欄柱番号指定処理
                ' 剛結部地覆耐震計算書
                Line = srd.ReadLine()
                ' ReDim without Preserve replaces PJhh with pHH + 1 fresh elements, and the loop
                ' fills 0..pHH-1. With pHH = 0 the array has one element and no line is read.
                Blgdata.Jobuko.pHH = Val(Mid$(Line, 1, 11))
                ReDim Blgdata.Jobuko.PC.PJhh(Blgdata.Jobuko.pHH)
                for67: For i = 0 To Blgdata.Jobuko.pHH - 1
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PJhh(i) = Val(Mid$(Line, 1, 11))
                Next i

                ' 剛結部総括表（杭天端）

                Line = srd.ReadLine()
                ' PJht follows the same scheme, sized by pHT.
                Blgdata.Jobuko.pHT = Val(Mid$(Line, 1, 11))
                ReDim Blgdata.Jobuko.PC.PJht(Blgdata.Jobuko.pHT)
                for68: For i = 0 To Blgdata.Jobuko.pHT - 1
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.PJht(i) = Val(Mid$(Line, 1, 11))
                Next i

                ' 剛結部縦桁端部補強板断面力

                Line = srd.ReadLine()
                ' After one skipped line, two Rin lines of five slots each follow; CSt1 and CSt2
                ' are set to 0, not read.
                for69: For i = 0 To 1
                    Line = srd.ReadLine()
                    Blgdata.Jobuko.PC.Rin(i).Sykt = Val(Mid$(Line, 1, 11))
                    Blgdata.Jobuko.PC.Rin(i).KTkn = Val(Mid$(Line, 12, 11))
                    Blgdata.Jobuko.PC.Rin(i).Tfk1 = Val(Mid$(Line, 23, 11))
                    Blgdata.Jobuko.PC.Rin(i).Tfk2 = Val(Mid$(Line, 34, 11))
                    Blgdata.Jobuko.PC.Rin(i).Hoso = Val(Mid$(Line, 45, 11))
                    Blgdata.Jobuko.PC.Rin(i).CSt1 = 0
                    Blgdata.Jobuko.PC.Rin(i).CSt2 = 0
                Next i
                Line = srd.ReadLine()

                ' 剛結部主鉄筋量計算書

                ' 主鉄筋量計算の下部工寸法
                Line = srd.ReadLine()
                ' iDN lines of 下部工寸法 are consumed without storing anything, so the optional block
                ' after them starts on the right line.
                iDN = Val(Mid$(Line, 1, 11))
                for70: For i = 0 To iDN - 1

                    Line = srd.ReadLine()

                Next i


                Line = srd.ReadLine()
                ' The SKj block is optional. If the reader is at the end of the stream after the
                ' preceding line, nothing more is read and SKj is not assigned in this load.
                ' Otherwise one line of three slots is read per Ukehari division 1..Np.
                If srd.Peek > -1 Then
                    for71: For iDN = 1 To Blgdata.Jobuko.PC.Ukehari.Np
                        Line = srd.ReadLine()
                        Blgdata.Jobuko.PC.Ukehari.Dn(iDN).SKj(0) = Val(Mid$(Line, 1, 11))
                        Blgdata.Jobuko.PC.Ukehari.Dn(iDN).SKj(1) = Val(Mid$(Line, 12, 11))
                        Blgdata.Jobuko.PC.Ukehari.Dn(iDN).SKj(2) = Val(Mid$(Line, 23, 11))
                    Next iDN
                End If
                srd.Close()

                ' Set_Gnk_Data and Copy_KuiData run before the Chk_Blg snapshot, so the snapshot
                ' is taken after both. Only this path clears FState.Dirty and Dirty_state.
                Call Set_Gnk_Data()         ' ガンマー値を全てにＳＥＴする。
                Call Copy_KuiData()
                ' Copy_Blgdata copies from its first argument to its second; the single-pile
                ' refusal calls it the other way round to restore Blgdata. Here the loaded data
                ' becomes the Chk_Blg reference.
                Call Copy_Blgdata(Blgdata, Chk_Blg)
                FState.Dirty = 0  '入力データチェック済みリセット
                Dirty_state = 0
            End Using

        Catch
            ' err_pos is still 0 only when the StreamReader constructor threw, so every open
            ' failure is reported as a missing file. On that path this call has not touched
            ' Blgdata, so the Chk_Blg copy repeats the data already in memory.
            If err_pos = 0 Then
                Call Copy_KuiData()
                Call Copy_Blgdata(Blgdata, Chk_Blg)
                AS_MSG("ファイルが見つかりません", MsgBoxStyle.OkOnly, "エラー", Nothing)
                Return 1
            End If
            ' Any exception after opening lands here, including an index past an array bound
            ' caused by a count read from the file. The partly loaded Blgdata becomes the Chk_Blg
            ' snapshot as well, and FState.Dirty and Dirty_state keep their values.
            Call Copy_KuiData()
            Call Copy_Blgdata(Blgdata, Chk_Blg)
            AS_MSG("ファイルの読み込みに失敗しました", MsgBoxStyle.Critical, "ファイルエラー", Nothing)
            Return 1


        End Try
        ' Reached only on success.
        Return 0
    End Function
End Module

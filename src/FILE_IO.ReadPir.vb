' Loads a pile-structure design file into the shared Blgdata and Pile structures by reading a
' Shift-JIS text file strictly line by line, with each value in a fixed 11-character column parsed
' by Val. The first line is a format number that picks the layout: from 11303 up, pile records are
' stored for every pile, while older files hold one template row or column that is copied across
' all piles once the file has been read. Many lines are read only to keep the position in step
' with the file's layout, so adding or dropping a single ReadLine shifts every field after it.
' Success returns 1; a rejected file or any exception returns 0 and leaves whatever fields were
' already assigned.
Imports AS_MSGBOX

Partial Module FILE_IO


    ''' <summary>
    ''' The return type is Integer, so each Return False reaches the caller as 0, and only a
    ''' complete read reaches Return 1.
    ''' </summary>
    Public Function OpenFileAs_pir(ByVal FileName As String) As Integer
        ' j is set from the direction line and must keep that value until the trailing block near
        ' the end, where it chooses which pile count sizes the skipped lines; i, k, l and iii are
        ' plain loop counters and are reused freely.
        Dim i As Integer, iii As Integer, j As Integer, k As Integer, l As Integer
        Dim buf As String
        Dim Tmp As String
        Dim Tdata(2) As Double
        Try
            ' Fno is the format number from the first line; it is compared against 11303 for the
            ' pile-record layout and against 11000 for the trailing block.
            Dim Fno As Single

            ' Shift-JIS is needed to decode the Japanese name line correctly; Using disposes the
            ' reader on every exit, including the early Return and any exception.
            Using Fh As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                buf = Fh.ReadLine()
                Fno = Val(buf)

                '杭工法名
                buf = Fh.ReadLine()
                ' The name is held in Tmp and stored only after the type check passes, so a
                ' rejected file leaves G_Name unchanged.
                Tmp = buf
                buf = Fh.ReadLine()

                ' Fields are fixed columns: chars 1-11, 12-22, 23-33 and 34-44. Val reads the
                ' leading number and stops at the first non-numeric character, and CInt rounds
                ' half to even, so a field of "2.5" becomes 2.
                Blgdata.Kihon.S_Syurui = CInt(Val(Mid(buf, 1, 11)))
                ' S_Syurui is already written into Blgdata when a nonzero value is rejected, so a
                ' failed load still changes this one field.
                If Blgdata.Kihon.S_Syurui <> 0 Then
                    AS_MSG_BOX.AS_MSG("RC桟橋には対応しておりません", MsgBoxStyle.Critical, "データエラー", Nothing)
                    Fh.Close()
                    Return False
                End If
                Blgdata.Kihon.G_Name = Tmp
                '設計手法
                Blgdata.Kihon.S_Sekkei = 0
                ' S_Sekkei is forced to 0 rather than read, and the next four lines are consumed
                ' without storing anything.
                buf = Fh.ReadLine()
                '施工手法
                buf = Fh.ReadLine()
                '杭打ち方
                buf = Fh.ReadLine()
                '杭打方向スプレッドシート
                buf = Fh.ReadLine()
                ' j is used here as an index into S_Hoko, and later in the trailing block, where a
                ' nonzero value sizes that block by KuiCount(0) instead of KuiCount(1).
                j = CInt(Val(Mid(buf, 1, 11)))
                ' Only the entry at j is set; other S_Hoko entries are not cleared here, so they
                ' keep any earlier values.
                Blgdata.Kihon.S_Hoko(j) = 1
                buf = Fh.ReadLine()
                'コンクリートの設計基準強度    Fck0
                Blgdata.Kihon.Fck_u = Val(Mid(buf, 1, 11))
                ' One strength value feeds Fck_u, Fck_s and Fck_y, so all three stay equal after a
                ' load.
                Blgdata.Kihon.Fck_s = Blgdata.Kihon.Fck_u


                '初期液状化検討
                Blgdata.Kihon.Ddmax = 0.0#

                Blgdata.Kihon.Fck_y = Blgdata.Kihon.Fck_u

                '杭仕上げル－トスプレッドシート
                buf = Fh.ReadLine()

                '埋込み杭
                buf = Fh.ReadLine()

                'ザ・コーンペネトロメー形式
                For i = 0 To 7
                    ' The four blocks that follow are skipped whole: 8 lines, then a header plus
                    ' 4, then a header plus 6, then one more line, none of them stored.
                    buf = Fh.ReadLine()
                Next
                'スウェーデンサウンディング試験形式
                buf = Fh.ReadLine()
                For i = 0 To 3
                    buf = Fh.ReadLine()
                Next
                '動的コーン貫入試験形式
                buf = Fh.ReadLine()
                For i = 0 To 5
                    buf = Fh.ReadLine()
                Next
                '地盤関係の表形式
                buf = Fh.ReadLine()
                '桟橋堤の桁幅→土留め壁幅
                buf = Fh.ReadLine()
                ' B_Length and B_Width each come from their own line, with the line between them
                ' skipped.
                Blgdata.Kihon.B_Length = Val(Mid(buf, 1, 11))
                '桟橋堤の桁高→不動点→Ｌ２

                buf = Fh.ReadLine()
                Blgdata.Kihon.B_Width = Val(Mid(buf, 1, 11))
                buf = Fh.ReadLine()
                '   上部工機種
                Blgdata.Kihon.Jobu_Up = Val(Mid(buf, 1, 11))
                buf = Fh.ReadLine()
                '　　　　　下部工機種
                Blgdata.Kihon.Jobu_Dw = Val(Mid(buf, 1, 11))
                buf = Fh.ReadLine()
                ' W_Width is reset to 0 instead of being read; the line before it is consumed
                ' unparsed.
                Blgdata.Kihon.W_Width = 0
                buf = Fh.ReadLine()
                '   En
                '   εn
                buf = Fh.ReadLine()
                ' The two W_JA entries sit on consecutive lines and are rounded to integers.
                Blgdata.Kihon.W_JA(0) = CInt(Val(Mid(buf, 1, 11)))
                buf = Fh.ReadLine()
                Blgdata.Kihon.W_JA(1) = CInt(Val(Mid(buf, 1, 11)))

                '有効水深
                Blgdata.Kihon.Suishin_HK = 0
                '岸壁の深さ（土留上部天端の高さ）
                buf = Fh.ReadLine()
                ' F_Suishin and B_Suishin are read from consecutive lines after Suishin_HK is
                ' reset to 0.
                Blgdata.Kihon.F_Suishin = Val(Mid(buf, 1, 11))
                buf = Fh.ReadLine()
                Blgdata.Kihon.B_Suishin = Val(Mid(buf, 1, 11))
                '桟橋部天端の標高設定
                'Hw
                buf = Fh.ReadLine()
                Blgdata.Kihon.KobaiPos(0) = Val(Mid(buf, 1, 11))
                buf = Fh.ReadLine()
                Blgdata.Kihon.KobaiPos(1) = Val(Mid(buf, 1, 11))
                '航路前面地盤高
                buf = Fh.ReadLine()

                '杭数   Nx
                buf = Fh.ReadLine()
                ' KuiCount(0) and KuiCount(1) size every per-pile loop that follows, all of which
                ' run from 1; a count of 0 makes those loops read no lines.
                Blgdata.Kihon.KuiCount(0) = CInt(Val(Mid(buf, 1, 11)))
                '杭数   Ny
                buf = Fh.ReadLine()
                ' Once both counts are known, OpenFileAs_KuiPos receives the open reader, so
                ' whatever lines it consumes are skipped here and reading resumes after them.
                Blgdata.Kihon.KuiCount(1) = CInt(Val(Mid(buf, 1, 11)))

                '杭間隔
                OpenFileAs_KuiPos(Fh, 0)
                'Ｘ座標
                'Ｙ座標
                '杭基礎上部工
                buf = Fh.ReadLine()
                ' UkehariPos later chooses how an older-format file lays out its pile records: 1
                ' means one record per row, 0 means one per pile along X.
                Blgdata.Kihon.UkehariPos = CInt(Val(Mid(buf, 1, 11)))
                '     受桁位置設定
                '     Ｘ1方向前・後交互配置
                '     Ｘ1方向全杭打ち
                buf = Fh.ReadLine()
                ' Keta is read, while SykKeta and sw_Cal_As are reset to 0 instead of being taken
                ' from the file.
                Blgdata.Cal.Keta = CInt(Val(Mid(buf, 1, 11)))
                Blgdata.Cal.SykKeta = 0

                Blgdata.Cal.sw_Cal_As = 0
                ' This line holds four columns: HoH from the first and Num(1) from the fourth.
                buf = Fh.ReadLine()
                Dim HiH As Integer
                '  前出桁本数
                Blgdata.Kihon.HoH = CInt(Val(Mid(buf, 1, 11)))
                HiH = CInt(Val(Mid(buf, 12, 11)))
                '第1相対受材（葛型鋼）
                HiH = CInt(Val(Mid(buf, 23 * 1, 11)))
                '第2相対受材（葛型鋼）
                Blgdata.Num(1) = CInt(Val(Mid(buf, 34, 11)))
                buf = Fh.ReadLine()

                '   後うら込材位置   無
                buf = Fh.ReadLine()
                '  杭桁組立て解体用吊り孔の有無
                Blgdata.Kihon.HoT = CInt(Val(Mid(buf, 1, 11)))
                ' Same four-column layout as the line above: HoT comes from the first column and
                ' Num(0) from the fourth.
                HiH = CInt(Val(Mid(buf, 12, 11)))
                '掘削対象原地盤の盤面形状
                HiH = CInt(Val(Mid(buf, 23 * 1, 11)))
                '掘削前出込み
                Blgdata.Num(0) = CInt(Val(Mid(buf, 34, 11)))

                '再掲拡張記録ベースカウント
                buf = Fh.ReadLine()

                '前列数
                '   再掲拡張記録ベースカウント
                buf = Fh.ReadLine()

                ' The three KuiSun values are stored at index 1 only, each from its own line.
                Blgdata.KuiSun.Denki_Ritsu(1) = Val(Mid(buf, 1, 11))
                buf = Fh.ReadLine()
                Blgdata.KuiSun.Taiyo_Nensu(1) = Val(Mid(buf, 1, 11))
                buf = Fh.ReadLine()
                Blgdata.KuiSun.Denki_Nensu(1) = Val(Mid(buf, 1, 11))

                ' One line is skipped before the per-row layer blocks.
                buf = Fh.ReadLine()

                ' For each row, two lines are read and the second gives the layer count; then that
                ' many layer lines follow, and each one applies to every pile in the row.
                For i = 1 To Blgdata.Kihon.KuiCount(1)
                    buf = Fh.ReadLine()
                    buf = Fh.ReadLine()
                    For k = 1 To Blgdata.Kihon.KuiCount(0)
                        ' The same count goes to every pile in the row, and Fsk(0) is emptied so
                        ' only Fsk(1) carries layers from this file.
                        Pile(k).KRow(i).Fsk(1).Np = CInt(Val(Mid(buf, 1, 11)))
                        Pile(k).KRow(i).Fsk(0).Np = 0
                    Next
                    ' The layer count is taken from pile 1, which holds the same value as every
                    ' other pile in the row after the loop above.
                    For k = 0 To Pile(1).KRow(i).Fsk(1).Np - 1
                        buf = Fh.ReadLine()
                        '*** Valで読み込むとオーバーフローする可能性がある. 2023.10.26
                        For l = 1 To Blgdata.Kihon.KuiCount(0)
                            ' Each layer line is copied into all piles of row i, so piles in one
                            ' row share identical layer data.
                            Pile(l).KRow(i).Fsk(1).LvHe(k) = Val(Mid(buf, 1, 11))
                            Pile(l).KRow(i).Fsk(1).DVal(k) = Val(Mid(buf, 12, 11))
                            Pile(l).KRow(i).Fsk(1).Bosk(k) = CInt(Val(Mid(buf, 23, 11)))
                            Pile(l).KRow(i).Fsk(1).LvSW(k) = CInt(Val(Mid(buf, 34, 11)))
                            ' A height of exactly 99909 is stored as 0 with LvSW forced to 1,
                            ' overriding the fourth column; a line with height 99909 and LvSW 0
                            ' therefore ends up as LvHe 0, LvSW 1.
                            If Pile(l).KRow(i).Fsk(1).LvHe(k) = 99909.0# Then
                                Pile(l).KRow(i).Fsk(1).LvSW(k) = 1
                                Pile(l).KRow(i).Fsk(1).LvHe(k) = 0.0#
                            End If
                        Next l
                    Next k
                Next i

                buf = Fh.ReadLine()
                ' Bunbo is followed by a line whose first column picks how the first Jishin value
                ' is set.
                Blgdata.Kihon.Bunbo = Val(Mid(buf, 1, 11))
                buf = Fh.ReadLine()
                Dim Selec_ration As Integer
                '設定方法


                Selec_ration = CInt(Val(Mid(buf, 1, 11)))

                ' With mode 0, Jishin(0) is read directly from one line; any other mode reads
                ' three factors from three lines and stores their product, so 0.2, 1.0 and 1.5
                ' give 0.3.
                If Selec_ration = 0 Then
                    buf = Fh.ReadLine()
                    '*** Valで読み込むとオーバーフローする可能性がある. 2023.10.26
                    Blgdata.Kihon.Jishin(0) = Val(Mid(buf, 1, 11))
                Else
                    buf = Fh.ReadLine()
                    '*** Valで読み込むとオーバーフローする可能性がある. 2023.10.26
                    Tdata(0) = Val(Mid(buf, 1, 11))
                    buf = Fh.ReadLine()
                    '*** Valで読み込むとオーバーフローする可能性がある. 2023.10.26
                    Tdata(1) = Val(Mid(buf, 1, 11))
                    buf = Fh.ReadLine()
                    '*** Valで読み込むとオーバーフローする可能性がある. 2023.10.26
                    Tdata(2) = Val(Mid(buf, 1, 11))
                    Blgdata.Kihon.Jishin(0) = Tdata(0) * Tdata(1) * Tdata(2)
                End If


                ' Set_PC_Init_Hr is called before the PC fields below are read, so values loaded
                ' afterwards override anything it sets for the same fields.
                Blgdata.Set_PC_Init_Hr()


                buf = Fh.ReadLine()

                ' Seven coefficients, one per line, fill a(0) through a(6).
                For i = 0 To 6
                    buf = Fh.ReadLine()
                    Blgdata.Jobuko.PC.Ukehari.a(i) = Val(Mid(buf, 1, 11))

                Next
                buf = Fh.ReadLine()
                ' The count and UkeDan share one line, in the first and second columns.
                Blgdata.Jobuko.PC.Ukehari.Np = CInt(Val(Mid(buf, 1, 11)))
                Blgdata.Jobuko.PC.UkeDan = CInt(Val(Mid(buf, 12, 11)))


                ' ReDim Preserve sets the upper bound to Np and keeps existing elements; entries 1
                ' to Np are filled and index 0 is not touched by this loop.
                ReDim Preserve Blgdata.Jobuko.PC.Ukehari.Dn(Blgdata.Jobuko.PC.Ukehari.Np)
                For i = 1 To Blgdata.Jobuko.PC.Ukehari.Np
                    buf = Fh.ReadLine()
                    ' Each entry is initialised before a and b are assigned, so fields not in the
                    ' file start from the Init state.
                    Blgdata.Jobuko.PC.Ukehari.Dn(i).Init(0)
                    Blgdata.Jobuko.PC.Ukehari.Dn(i).a = Val(Mid(buf, 1, 11))
                    Blgdata.Jobuko.PC.Ukehari.Dn(i).b = Val(Mid(buf, 12, 11))
                Next
                buf = Fh.ReadLine()
                Blgdata.Jobuko.PC.U_Gnma = Val(Mid(buf, 1, 11))

                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                ' HoroNum comes from the second of these two lines, and the next three lines are
                ' skipped.
                Blgdata.HoroNum = CInt(Val(Mid(buf, 1, 11)))

                '[4]腹起し端部の端城
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()


                buf = Fh.ReadLine()
                ' H_Gnma and WM_Hba share one line; HDanse follows on the next.
                Blgdata.Jobuko.PC.H_Gnma = Val(Mid(buf, 1, 11))
                Blgdata.Jobuko.PC.WM_Hba = Val(Mid(buf, 12, 11))
                buf = Fh.ReadLine()
                Blgdata.Kihon.HDanse = Val(Mid(buf, 1, 11))

                '火打ち梁の段設定
                buf = Fh.ReadLine()
                '             火打梁配置調べ
                Blgdata.Jobuko.PC.HoroCnt = CInt(Val(Mid(buf, 1, 11)))
                '     比例間隔←→最大間隔
                buf = Fh.ReadLine()
                ' HNum sets how many Horo entries follow; the array is resized to that bound, and
                ' each entry takes nine lines, the first of them skipped.
                Blgdata.HNum = CInt(Val(Mid(buf, 1, 11)))

                ReDim Preserve Blgdata.Horo(Blgdata.HNum)
                For i = 1 To Blgdata.HNum
                    Blgdata.Horo(i).Init(0)
                    buf = Fh.ReadLine()
                    buf = Fh.ReadLine()
                    ' Inside each entry the order is fixed: GL, SL, KS, L(0), L(1), P(0), P(1),
                    ' then one line holding both Q values.
                    Blgdata.Horo(i).GL = Val(Mid(buf, 1, 11))
                    buf = Fh.ReadLine() '   Ld
                    Blgdata.Horo(i).SL = Val(Mid(buf, 1, 11))
                    buf = Fh.ReadLine() '   当杭にある横梁高さ
                    Blgdata.Horo(i).KS = Val(Mid(buf, 1, 11))

                    buf = Fh.ReadLine()
                    Blgdata.Horo(i).L(0) = Val(Mid(buf, 1, 11))
                    buf = Fh.ReadLine()
                    Blgdata.Horo(i).L(1) = Val(Mid(buf, 1, 11))

                    buf = Fh.ReadLine()
                    Blgdata.Horo(i).P(0) = Val(Mid(buf, 1, 11))
                    buf = Fh.ReadLine()
                    Blgdata.Horo(i).P(1) = Val(Mid(buf, 1, 11))

                    buf = Fh.ReadLine()
                    Blgdata.Horo(i).Q(0) = Val(Mid(buf, 1, 11))
                    Blgdata.Horo(i).Q(1) = Val(Mid(buf, 12, 11))


                    '本数
                    If Blgdata.Horo(i).SL >= 10.0# Then
                        ' Ny is derived here, not read: SL of 10 or more gives 3, anything less
                        ' gives 2, so SL 12.5 gives 3 and SL 9.8 gives 2.
                        Blgdata.Horo(i).Ny = 3
                    Else
                        Blgdata.Horo(i).Ny = 2
                    End If


                    ' p1 and p2 are reset for each entry because the file carries no values for
                    ' them.
                    Blgdata.Horo(i).p1 = 0
                    Blgdata.Horo(i).p2 = 0
                Next
                '[6]腹起し残存設定の入力
                buf = Fh.ReadLine()
                ' K_Gnma and KDanse come from consecutive single-value lines.
                Blgdata.Jobuko.PC.K_Gnma = Val(Mid(buf, 1, 11))

                '[7] 腹起し段の設定（削除）
                buf = Fh.ReadLine()
                Blgdata.Kihon.KDanse = Val(Mid(buf, 1, 11))


                '腹起しと受桁の位置

                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                ' Pos comes from the second of two lines; the first is skipped.
                Blgdata.Jobuko.PC.Pos = CInt(Val(Mid(buf, 1, 11)))
                '     腹起し段の設定（追加）枚数


                '腹起し二段（H鋼)用１
                For i = 0 To 1

                    ' Each of the two Tifuku entries takes three lines: one skipped, one whose
                    ' first column fills both Haba_d and Haba_u, and one for Pattern.
                    buf = Fh.ReadLine()
                    buf = Fh.ReadLine()
                    Blgdata.Jobuko.PC.Tifuku(i).Haba_d = Val(Mid(buf, 1, 11))
                    Blgdata.Jobuko.PC.Tifuku(i).Haba_u = Val(Mid(buf, 1, 11))
                    buf = Fh.ReadLine()
                    Blgdata.Jobuko.PC.Tifuku(i).Pattern = CInt(Val(Mid(buf, 1, 11)))
                Next
                buf = Fh.ReadLine()
                ' HosoAtsu, T_Gnma and Hoso_Gnma each take one line, in that order.
                Blgdata.Jobuko.PC.HosoAtsu = Val(Mid(buf, 1, 11))
                buf = Fh.ReadLine()
                Blgdata.Jobuko.PC.T_Gnma = Val(Mid(buf, 1, 11))


                buf = Fh.ReadLine()
                Blgdata.Jobuko.PC.Hoso_Gnma = Val(Mid(buf, 1, 11))
                '17.占用型格子の形状画面
                buf = Fh.ReadLine()


                buf = Fh.ReadLine()

                buf = Fh.ReadLine()
                buf = Fh.ReadLine()

                buf = Fh.ReadLine()
                buf = Fh.ReadLine()

                buf = Fh.ReadLine()

                ' This is the seventh line after Hoso_Gnma; KuiTop and KuiUme sit in its first two
                ' columns, and the six lines before it are skipped.
                Blgdata.Cal.KuiTop = CInt(Val(Mid(buf, 1, 11)))
                Blgdata.KuiSun.KuiUme = CInt(Val(Mid(buf, 12, 11)))

                buf = Fh.ReadLine()
                ' 19.  占用型格子の断面形状  x

                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                ' JijuSW comes from the fourth of these four lines.
                buf = Fh.ReadLine()
                '20.  占用型格子断面力図及び変形図の表示は、
                Blgdata.Cal.JijuSW = CInt(Val(Mid(buf, 1, 11)))
                ' In newer files every pile in every row has its own record, piles outer and rows
                ' inner: 18 lines, or 21 when Ktlog is positive.
                If Fno >= 11303 Then
                    For k = 1 To Blgdata.Kihon.KuiCount(0)
                        For i = 1 To Blgdata.Kihon.KuiCount(1)
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            ' Within a record, kui(0) is on the second line; the first line of
                            ' each record is skipped.
                            Pile(k).KRow(i).Kui.kui(0) = CInt(Val(Mid(buf, 1, 11)))

                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.kui(1) = CInt(Val(Mid(buf, 1, 11)))

                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.length = Val(Mid(buf, 1, 11))


                            'Keihin
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.Keisya = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.Kuikei = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.Atsusa(0) = Val(Mid(buf, 1, 11))
                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.Atsusa(1) = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.HenkaPos = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()

                            ' A positive Ktlog means three more lines belong to this record, and
                            ' they are consumed without being stored.
                            Pile(k).KRow(i).Kui.Ktlog = CInt(Val(Mid(buf, 1, 11)))
                            If Pile(k).KRow(i).Kui.Ktlog > 0 Then
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()
                            End If


                            ' W_Jiju is set to a fixed 77 in this branch instead of being read.
                            Pile(k).KRow(i).Kui.W_Jiju = 77
                        Next i
                    Next k
                Else
                    ' S_Syurui is 0 here in every case, because nonzero values returned earlier,
                    ' so only UkehariPos picks the branch; for UkehariPos other than 0 or 1, an
                    ' older file has no pile records read here.
                    If Blgdata.Kihon.S_Syurui = 0 And Blgdata.Kihon.UkehariPos = 1 Then
                        ' With k fixed at 0, each row's record fills the template Pile(0), which
                        ' is copied to the real piles after the file is read.
                        k = 0
                        For i = 1 To Blgdata.Kihon.KuiCount(1)
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.kui(0) = CInt(Val(Mid(buf, 1, 11)))

                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.kui(1) = CInt(Val(Mid(buf, 1, 11)))

                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.length = Val(Mid(buf, 1, 11))


                            'Keihin
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.Keisya = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.Kuikei = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.Atsusa(0) = Val(Mid(buf, 1, 11))
                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.Atsusa(1) = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.HenkaPos = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()

                            Pile(k).KRow(i).Kui.Ktlog = CInt(Val(Mid(buf, 1, 11)))
                            If Pile(k).KRow(i).Kui.Ktlog > 0 Then
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()
                            End If

                        Next i
                    ElseIf Blgdata.Kihon.S_Syurui = 0 And Blgdata.Kihon.UkehariPos = 0 Then
                        ' With i fixed at 0, each pile's record fills its row 0, which is later
                        ' copied to that pile's other rows.
                        i = 0
                        For k = 1 To Blgdata.Kihon.KuiCount(0)
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.kui(0) = CInt(Val(Mid(buf, 1, 11)))

                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.kui(1) = CInt(Val(Mid(buf, 1, 11)))

                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.length = Val(Mid(buf, 1, 11))


                            'Keihin
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.Keisya = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.Kuikei = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.Atsusa(0) = Val(Mid(buf, 1, 11))
                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.Atsusa(1) = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            Pile(k).KRow(i).Kui.HenkaPos = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()

                            Pile(k).KRow(i).Kui.Ktlog = CInt(Val(Mid(buf, 1, 11)))
                            If Pile(k).KRow(i).Kui.Ktlog > 0 Then
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()
                            End If

                        Next k
                    End If
                End If

                '[22]土圧計算方法の設定
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()

                buf = Fh.ReadLine()
                ' Seko_H sets how many lines each pile contributes to the following block; KuiBne
                ' shares the line.
                Blgdata.Cal.Seko_H = CInt(Val(Mid(buf, 1, 11)))
                Blgdata.Cal.KuiBne = CInt(Val(Mid(buf, 12, 11)))

                buf = Fh.ReadLine()
                buf = Fh.ReadLine()

                ' Each pile has one header line, then 3 more for Seko_H 0 or 3, 5 for 1, 2 for 2,
                ' and none for other values; in a newer file with 2 by 3 piles and Seko_H 1 that
                ' is 6 × 6 = 36 lines.
                If Fno >= 11303 Then
                    For i = 1 To Blgdata.Kihon.KuiCount(0)
                        For k = 1 To Blgdata.Kihon.KuiCount(1)
                            buf = Fh.ReadLine()
                            If Blgdata.Cal.Seko_H = 0 Or Blgdata.Cal.Seko_H = 3 Then
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()
                            ElseIf Blgdata.Cal.Seko_H = 1 Then
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()
                            ElseIf Blgdata.Cal.Seko_H = 2 Then
                                buf = Fh.ReadLine()
                                buf = Fh.ReadLine()

                            End If
                        Next k
                    Next i
                ElseIf Blgdata.Kihon.S_Syurui = 0 And Blgdata.Kihon.UkehariPos = 1 Then
                    For k = 1 To Blgdata.Kihon.KuiCount(1)
                        buf = Fh.ReadLine()
                        If Blgdata.Cal.Seko_H = 0 Or Blgdata.Cal.Seko_H = 3 Then
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                        ElseIf Blgdata.Cal.Seko_H = 1 Then
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                        ElseIf Blgdata.Cal.Seko_H = 2 Then
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                        End If
                    Next k
                ElseIf Blgdata.Kihon.S_Syurui = 0 And Blgdata.Kihon.UkehariPos = 0 Then
                    For i = 1 To Blgdata.Kihon.KuiCount(0)
                        buf = Fh.ReadLine()
                        If Blgdata.Cal.Seko_H = 0 Or Blgdata.Cal.Seko_H = 3 Then
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                        ElseIf Blgdata.Cal.Seko_H = 1 Then
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                        ElseIf Blgdata.Cal.Seko_H = 2 Then
                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                        End If
                    Next i
                End If
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()

                buf = Fh.ReadLine()
                ' alf(0) and alf(1) come from consecutive lines after two skipped lines.
                Blgdata.Kihon.alf(0) = Val(Mid(buf, 1, 11))
                buf = Fh.ReadLine()
                Blgdata.Kihon.alf(1) = Val(Mid(buf, 1, 11))
                '背面市
                For i = 1 To Blgdata.Kihon.KuiCount(0)
                    ' Soil layer data is read for every pile in every row, whatever the format
                    ' number: two lines, the second holding the layer count, then one skipped
                    ' line.
                    For k = 1 To Blgdata.Kihon.KuiCount(1)
                        buf = Fh.ReadLine()
                        buf = Fh.ReadLine()
                        Pile(i).KRow(k).Doso.Np = CInt(Val(Mid(buf, 1, 11)))

                        buf = Fh.ReadLine()
                        ' Each layer takes ten lines, filling arrays from index 1: Hyoko, C0, kz,
                        ' CKjun, khCal after one skipped line, N0, KH and E0.
                        For iii = 1 To Pile(i).KRow(k).Doso.Np

                            buf = Fh.ReadLine()
                            Pile(i).KRow(k).Doso.Hyoko(iii) = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            Pile(i).KRow(k).Doso.C0(iii) = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            Pile(i).KRow(k).Doso.kz(iii) = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            Pile(i).KRow(k).Doso.CKjun(iii) = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            buf = Fh.ReadLine()
                            Pile(i).KRow(k).Doso.khCal(iii) = CInt(Val(Mid(buf, 1, 11)))

                            buf = Fh.ReadLine()
                            Pile(i).KRow(k).Doso.N0(iii) = Val(Mid(buf, 1, 11))

                            buf = Fh.ReadLine()
                            ' KH and E0 are parsed from a 15-character field rather than the usual
                            ' 11.
                            Pile(i).KRow(k).Doso.KH(iii) = Val(Mid(buf, 1, 15))
                            buf = Fh.ReadLine()
                            Pile(i).KRow(k).Doso.E0(iii) = Val(Mid(buf, 1, 15))
                        Next
                    Next k
                Next i

                '地震時水平力
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                ' The GPw values are spread across lines with skips: two skipped, Wm, Hm, one
                ' skipped, Kenin, then Setgn.
                Blgdata.GPw.Wm = Val(Mid(buf, 1, 11))
                buf = Fh.ReadLine()
                Blgdata.GPw.Hm = Val(Mid(buf, 1, 11))
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                Blgdata.GPw.Kenin = Val(Mid(buf, 1, 11))
                '設計水平震度
                buf = Fh.ReadLine()
                Blgdata.GPw.Setgn = Val(Mid(buf, 1, 11))

                '鋼矢板または鋼管矢板用控え杭と中間杭の間隔
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                ' After six skipped lines, six groups follow: each has five lines, the last
                ' holding a count, and then that many more lines, so a count of 3 makes a group of
                ' 8 lines.
                For i = 0 To 5
                    buf = Fh.ReadLine()
                    buf = Fh.ReadLine()
                    buf = Fh.ReadLine()
                    buf = Fh.ReadLine()
                    buf = Fh.ReadLine()
                    ' The loop bound is evaluated once on entry, so overwriting buf inside the
                    ' loop does not change how many lines are skipped.
                    For k = 1 To CInt(Val(Mid(buf, 1, 11)))
                        buf = Fh.ReadLine()
                    Next k
                Next i
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                buf = Fh.ReadLine()
                ' Seven more skipped lines, then four further groups with the same count-driven
                ' layout.
                For i = 6 To 9
                    buf = Fh.ReadLine()
                    buf = Fh.ReadLine()
                    buf = Fh.ReadLine()
                    buf = Fh.ReadLine()
                    buf = Fh.ReadLine()
                    For k = 1 To CInt(Val(Mid(buf, 1, 11)))
                        buf = Fh.ReadLine()
                    Next k
                Next i

                ' Files from format 11000 on carry one header line plus one line per pile, sized
                ' by KuiCount(0) when j is nonzero and by KuiCount(1) otherwise.
                If Fno >= 11000 Then
                    buf = Fh.ReadLine()
                    If j <> 0 Then
                        For i = 1 To Blgdata.Kihon.KuiCount(0)
                            buf = Fh.ReadLine()
                        Next i
                    Else
                        For i = 1 To Blgdata.Kihon.KuiCount(1)
                            buf = Fh.ReadLine()
                        Next i
                    End If
                End If

                buf = Fh.ReadLine()


                buf = Fh.ReadLine()
                ' yHH gives how many PYhh values follow, one per line, stored from index 0; yHT
                ' and PYht repeat the same pattern.
                Blgdata.GPw.yHH = CInt(Val(Mid(buf, 1, 11)))

                For i = 0 To Blgdata.GPw.yHH - 1
                    buf = Fh.ReadLine()
                    Blgdata.GPw.PYhh(i) = Val(Mid(buf, 1, 11))
                Next

                buf = Fh.ReadLine()
                Blgdata.GPw.yHT = CInt(Val(Mid(buf, 1, 11)))

                For i = 0 To Blgdata.GPw.yHT - 1
                    buf = Fh.ReadLine()
                    Blgdata.GPw.PYht(i) = Val(Mid(buf, 1, 11))
                Next

                ' Every remaining step works on memory only and reads nothing more from the file.
                Fh.Close()


                ' Older files stored one template per row or per pile; this spreads it across the
                ' full grid. With 3 piles, 2 rows and UkehariPos 1, the two row records fill all
                ' six cells.
                If Fno < 11303 Then
                    If Blgdata.Kihon.S_Syurui = 0 And Blgdata.Kihon.UkehariPos = 1 Then
                        For k = 1 To Blgdata.Kihon.KuiCount(0)
                            For iii = 1 To Blgdata.Kihon.KuiCount(1)
                                ' Row iii of each pile takes every field from Pile(0)'s row iii,
                                ' so piles in one row end up identical.
                                Pile(k).KRow(iii).Kui.kui(0) = Pile(0).KRow(iii).Kui.kui(0)
                                Pile(k).KRow(iii).Kui.kui(1) = Pile(0).KRow(iii).Kui.kui(1)
                                Pile(k).KRow(iii).Kui.length = Pile(0).KRow(iii).Kui.length


                                'Keihin
                                Pile(k).KRow(iii).Kui.Keisya = Pile(0).KRow(iii).Kui.Keisya
                                Pile(k).KRow(iii).Kui.Kuikei = Pile(0).KRow(iii).Kui.Kuikei


                                Pile(k).KRow(iii).Kui.Atsusa(0) = Pile(0).KRow(iii).Kui.Atsusa(0)
                                Pile(k).KRow(iii).Kui.Atsusa(1) = Pile(0).KRow(iii).Kui.Atsusa(1)

                                Pile(k).KRow(iii).Kui.HenkaPos = Pile(0).KRow(iii).Kui.HenkaPos

                                Pile(k).KRow(iii).Kui.Ktlog = Pile(0).KRow(iii).Kui.Ktlog
                            Next iii
                        Next k
                    ElseIf Blgdata.Kihon.S_Syurui = 0 And Blgdata.Kihon.UkehariPos = 0 Then
                        For k = 1 To Blgdata.Kihon.KuiCount(0)
                            For iii = 1 To Blgdata.Kihon.KuiCount(1)
                                ' Each row of pile k takes every field from that pile's row 0, so
                                ' all rows of one pile end up identical.
                                Pile(k).KRow(iii).Kui.kui(0) = Pile(k).KRow(0).Kui.kui(0)
                                Pile(k).KRow(iii).Kui.kui(1) = Pile(k).KRow(0).Kui.kui(1)
                                Pile(k).KRow(iii).Kui.length = Pile(k).KRow(0).Kui.length


                                'Keihin
                                Pile(k).KRow(iii).Kui.Keisya = Pile(k).KRow(0).Kui.Keisya
                                Pile(k).KRow(iii).Kui.Kuikei = Pile(k).KRow(0).Kui.Kuikei


                                Pile(k).KRow(iii).Kui.Atsusa(0) = Pile(k).KRow(0).Kui.Atsusa(0)
                                Pile(k).KRow(iii).Kui.Atsusa(1) = Pile(k).KRow(0).Kui.Atsusa(1)

                                Pile(k).KRow(iii).Kui.HenkaPos = Pile(k).KRow(0).Kui.HenkaPos

                                Pile(k).KRow(iii).Kui.Ktlog = Pile(k).KRow(0).Kui.Ktlog
                            Next iii
                        Next k
                    End If
                End If

                ' The dirty flags are cleared only after every field has been read, so a load that
                ' fails part-way leaves them as they were.
                FState.Dirty = 0
                Dirty_state = 0
                ' Reset_PIR_Data, Copy_KuiData and Copy_Blgdata run in this order, after the pile
                ' grid is complete, and Copy_Blgdata is given Blgdata and Chk_Blg.
                Call Reset_PIR_Data()

                Call Copy_KuiData()
                Call Copy_Blgdata(Blgdata, Chk_Blg)

            End Using

        Catch ex As Exception
            ' Any failure, such as a missing file, a CInt overflow or an index outside an array,
            ' returns 0 without a message, and fields assigned before the failure stay changed.
            Return False
        End Try
        ' 1 is reached only when the whole file has been read and the copy calls have run.
        Return 1

    End Function

End Module

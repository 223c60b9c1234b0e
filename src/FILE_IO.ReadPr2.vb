' Reads a Shift-JIS text data file line by line into the shared Blgdata and Pile structures,
' returning 1 on success and 0 when the file is rejected or reading throws. Lines are consumed in
' a fixed order. Most values sit in 11-character columns starting at positions 1, 12, 23 and 34
' and are parsed with Val, while many lines are read only to move the reader forward. Counts read
' early, such as the two pile counts, section counts and per-group line counts, decide how many
' lines later loops consume, so adding or removing one read shifts every field after it. A version
' number on the first line gates two optional blocks, and after the last field the dirty flags are
' cleared and the reset and copy routines run.
Option Strict Off
Option Explicit On
Imports System.IO
Imports System.Text
Partial Module FILE_IO
#Region "JVB-Format開き兼用"
    '-----------------------------------------------------------------------------
    '   Jw_win Ver8  PC_Jw_win Ver1 データファイル開く
    '
    '   引　数： FileName       : データファイル名
    '   戻り値： 0          : 読込異常
    '           1          : 読込正常
    '   機　能：　PC杭データファイルの読込を行う
    '-----------------------------------------------------------------------------
#End Region
    ''' <summary>
    ''' Fields are written into Blgdata and Pile as soon as each line is parsed, not staged. A
    ''' return of 0 partway through therefore leaves every field read up to that point already
    ''' changed. Any exception, including an out-of-range array index caused by a bad count or
    ''' direction value, ends in the Catch and returns 0.
    ''' </summary>
    Public Function OpenFileAs_pr2(ByVal FileName As String) As Integer
        Try
            Dim i1, i2, i3, i4 As Integer
            Dim wrk As String
            Dim pr1_name As String
            Dim neji As Integer
            Dim dummy As Integer
            Dim ver As Single

            ' The Using block disposes the reader on every exit path, including the early Return 0
            ' and the exception path, so the explicit Close calls are not what releases the file.
            Using sr As StreamReader = New StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))

                ' Val parses the leading number of the whole first line and stops at the first
                ' character it cannot read. A line such as "12400 xyz" gives 12400, and an empty
                ' line gives 0, which fails both version checks further down.
                wrk = sr.ReadLine()
                ver = CSng(Val(wrk))

                ' The first name line is held in a local and only copied to G_Name after the
                ' pile-type check passes, so a rejected file leaves G_Name unchanged. S_Syurui
                ' itself is still overwritten before the rejection.
                wrk = sr.ReadLine()
                pr1_name = wrk

                wrk = sr.ReadLine()              '現場名2
                For i1 = 0 To 6                                     '工事登録番号,修正設計回数,最終修正年月日,当初年月日,当初年次,修正年月日,修正年次
                    wrk = sr.ReadLine()
                Next i1

                '平成16年データ対応
                If ver >= 12400 Then
                    For i1 = 0 To 2                                     '会社名,事務所名,当初作成者名
                        wrk = sr.ReadLine()
                    Next i1

                End If

                wrk = sr.ReadLine()              '杭種類(0:Cs1種,1:Sc,2:Cs5種,3:IC3,4:IC1中堀,5:大口径中堀)'*****
                Blgdata.Kihon.S_Syurui = Val(Mid(wrk, 1, 11))
                ' Only type 0 is accepted. Any other value shows the error box and returns 0
                ' before the rest of the file is read.
                If Blgdata.Kihon.S_Syurui <> 0 Then
                    AS_MSG("RC桟橋には対応しておりません", MsgBoxStyle.Critical, "データエラー", Nothing)
                    sr.Close()
                    Return 0
                End If

                Blgdata.Kihon.G_Name = pr1_name                   '現場名
                Blgdata.Kihon.S_Sekkei = 0                        '設計条件
                wrk = sr.ReadLine()              '工種区分

                wrk = sr.ReadLine()              '設計地域区分
                wrk = sr.ReadLine()              '保存空白
                wrk = sr.ReadLine()              '栈橋方向 (0:縦  1:横)'*****
                ' neji is used directly as an array index and again near the end to choose which
                ' pile count sizes the trailing block. Only the element it selects is set to 1;
                ' the other element of S_Hoko is not cleared here. A value outside the array's
                ' bounds throws and the function returns 0.
                neji = CInt(Val(Mid(wrk, 1, 11)))
                Blgdata.Kihon.S_Hoko(neji) = 1

                wrk = sr.ReadLine()              '杭軸方向許容応力度(帯筋を含むコンクリートの場合に使用)
                Blgdata.Kihon.Fck_u = Val(Mid(wrk, 1, 11))
                ' One value read from the file seeds Fck_u, Fck_s and Fck_y alike, so the three
                ' start out equal after loading.
                Blgdata.Kihon.Fck_s = Blgdata.Kihon.Fck_u

                '横方向地盤反力係数計算に用いる杭の変位量
                Blgdata.Kihon.Ddmax = 0

                Blgdata.Kihon.Fck_y = Blgdata.Kihon.Fck_u
                wrk = sr.ReadLine()              '杭軸方向許容応力度の先端部分
                wrk = sr.ReadLine()              '杭鋼材材質

                For i1 = 0 To 8                                     '荷役機械施設等の種類,その他の荷重
                    wrk = sr.ReadLine()
                Next i1

                ' The first line of each of these groups is skipped before the counted loop, so
                ' each group consumes one line more than its loop count: 5 lines here and 8 in the
                ' next group.
                wrk = sr.ReadLine()
                For i1 = 0 To 3
                    wrk = sr.ReadLine()          '杭先端形状区分　施工区分　杭先端処理区分　杭施工仕様区分
                Next i1

                '掘削時地下水位　鋼管付着　根固め球根施工可能　杭中心間距離c1 杭中心間距離c2　使用鋼材　ハンマー起動力−−
                wrk = sr.ReadLine()
                For i1 = 0 To 6
                    wrk = sr.ReadLine()
                Next i1

                wrk = sr.ReadLine()
                wrk = sr.ReadLine()              '桟橋の奥行き長ｂ１
                Blgdata.Kihon.B_Length = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()              '桟橋の間口長ｂ２
                Blgdata.Kihon.B_Width = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()              '上部工長さＬ1　長さＬ2
                Blgdata.Kihon.Jobu_Up = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()              'Ｌ3
                Blgdata.Kihon.Jobu_Dw = Val(Mid(wrk, 1, 11))

                ' This line is consumed but not used; W_Width is always reset to 0 regardless of
                ' its content.
                wrk = sr.ReadLine()              'ウエル継6(回転機固定時　単位長さ当り影響幅)
                Blgdata.Kihon.W_Width = 0


                wrk = sr.ReadLine()              '載道及び浮き桟橋の区分
                wrk = sr.ReadLine()              '杭施工方法
                Blgdata.Kihon.W_JA(0) = CInt(Val(Mid(wrk, 1, 11)))
                wrk = sr.ReadLine()
                Blgdata.Kihon.W_JA(1) = CInt(Val(Mid(wrk, 1, 11)))

                Blgdata.Kihon.Suishin_HK = 0                      '水深保存

                wrk = sr.ReadLine()              '水深 HF潮上部
                Blgdata.Kihon.F_Suishin = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()              '杭先端高　HB
                Blgdata.Kihon.B_Suishin = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()              '桟橋中心間距離Ｂ1-1
                Blgdata.Kihon.KobaiPos(0) = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()              '桟橋中心間距離Ｂ1-2
                Blgdata.Kihon.KobaiPos(1) = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()              '保存空白
                wrk = sr.ReadLine()              '間口方向杭本数N1
                ' The two pile counts must be set before OpenFileAs_KuiPos and before every
                ' per-pile loop below, since those loops use them as bounds.
                Blgdata.Kihon.KuiCount(0) = CInt(Val(Mid(wrk, 1, 11)))

                wrk = sr.ReadLine()              '奥行方向杭本数N2
                Blgdata.Kihon.KuiCount(1) = CInt(Val(Mid(wrk, 1, 11)))

                ' 群杭ピッチデータ読込み
                OpenFileAs_KuiPos(sr, 0)


                wrk = sr.ReadLine()              'ウケハリ位置
                Blgdata.Kihon.UkehariPos = CInt(Val(Mid(wrk, 1, 11)))

                wrk = sr.ReadLine()              '計算根入れ位置選択(0:自動，1:入力)
                Blgdata.Cal.Keta = CInt(Val(Mid(wrk, 1, 11)))
                Blgdata.Cal.SykKeta = 0              '計算根入れ位置選択(0:自動，1:入力)
                Blgdata.Cal.sw_Cal_As = 0

                wrk = sr.ReadLine()              '支点位置数(0:Ⅰ、Ⅰ  1:Ⅱ)【奥行方向】, '支点位置フラグ　横送回転機　縦送回転機　支点位置数　（奥行き方向保存）
                Blgdata.Kihon.HoH = CInt(Val(Mid(wrk, 1, 11)))
                ' Only the first and fourth columns of this line are kept. The second and third
                ' are parsed into dummy and discarded, and the fourth goes to Num(1). The next
                ' pair of lines follows the same layout, with the fourth column going to Num(0).
                dummy = CInt(Val(Mid(wrk, 12, 11)))              '支点位置フラグ
                dummy = CInt(Val(Mid(wrk, 23, 11)))              '横送回転機保存
                Blgdata.Num(1) = CInt(Val(Mid(wrk, 34, 11)))              '縦送回転機保存

                wrk = sr.ReadLine()
                wrk = sr.ReadLine()              '杭打機タワー支点数 (0:Ⅰ、Ⅰ  1:Ⅱ)【間口方向】'******
                Blgdata.Kihon.HoT = CInt(Val(Mid(wrk, 1, 11)))              '杭打機タワー支点フラグ
                dummy = CInt(Val(Mid(wrk, 12, 11)))              '横送回転機保存
                dummy = CInt(Val(Mid(wrk, 23, 11)))              '縦送回転機保存
                Blgdata.Num(0) = CInt(Val(Mid(wrk, 34, 11)))              '杭打機タワー保存

                ' The first of the two lines is read and ignored, and only the second line's first
                ' column is stored.
                wrk = sr.ReadLine()              '部材計算用奥行き方向電気溶接杭の効果率(1/2)
                wrk = sr.ReadLine()              '部材計算用奥行き方向電気溶接杭の効果率(2/2)
                Blgdata.KuiSun.Denki_Ritsu(1) = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()              '部材計算用奥行太陽溶接杭に有効れる係数(1/2)
                Blgdata.KuiSun.Taiyo_Nensu(1) = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()              '部材計算用奥行太陽溶接杭に有効れる係数(1/2)
                Blgdata.KuiSun.Denki_Nensu(1) = Val(Mid(wrk, 1, 11))

                '奥行－－－
                ' 保存１
                wrk = sr.ReadLine()              '杭長さ(L1)底部固定時上記長さに加える長さ(1/2)

                ' This section loops over rows (KuiCount(1)) on the outside and columns
                ' (KuiCount(0)) on the inside. Later per-pile sections use the opposite nesting.
                ' Pile's first index always runs over KuiCount(0), and KRow always runs over
                ' KuiCount(1).
                For i2 = 1 To Blgdata.Kihon.KuiCount(1)
                    ' 奥行き方向杭１本毎のループ(間口杭本数)

                    wrk = sr.ReadLine()          '奥行杭後続データ(1/2)
                    wrk = sr.ReadLine()          '奥行杭後続データ(2/2)
                    ' Each column in the row receives the same section count from one line, and
                    ' the upper section count is forced to 0.
                    For i1 = 1 To Blgdata.Kihon.KuiCount(0)
                        ' 間口方向杭本数分の列番号１本毎のループより
                        Pile(i1).KRow(i2).Fsk(1).Np = CInt(Val(Mid(wrk, 1, 11)))              '杭仮想断面数(材質)(1/2)
                        Pile(i1).KRow(i2).Fsk(0).Np = 0              '杭仮想断面数上部(1/2)
                    Next i1

                    ' The loop bound is taken from column 1 only. Because every column was just
                    ' given the same value this is consistent, and each data line is copied into
                    ' all columns. For example, with 3 columns and a count of 2, two lines are
                    ' read and each is stored in Pile(1) through Pile(3).
                    For i3 = 0 To Pile(1).KRow(i2).Fsk(1).Np - 1
                        wrk = sr.ReadLine()      ' 1個ずつデータを読込み
                        For i1 = 1 To Blgdata.Kihon.KuiCount(0)
                            ' 間口方向杭本数分の列番号１本毎のループより
                            Pile(i1).KRow(i2).Fsk(1).LvHe(i3) = Val(Mid(wrk, 1, 11))              '地表面からの長さ
                            Pile(i1).KRow(i2).Fsk(1).DVal(i3) = Val(Mid(wrk, 12, 11))              '位置変化量
                            Pile(i1).KRow(i2).Fsk(1).Bosk(i3) = CInt(Val(Mid(wrk, 23, 11)))              '　断面位置番号
                            Pile(i1).KRow(i2).Fsk(1).LvSW(i3) = CInt(Val(Mid(wrk, 34, 11)))              '地表面起点フラグ
                            ' A length of exactly 99909 read from the file is stored as a length
                            ' of 0 with the LvSW flag forced to 1, overriding the flag read from
                            ' the fourth column.
                            If Pile(i1).KRow(i2).Fsk(1).LvHe(i3) = 99909.0# Then
                                Pile(i1).KRow(i2).Fsk(1).LvSW(i3) = 1
                                Pile(i1).KRow(i2).Fsk(1).LvHe(i3) = 0.0#
                            End If
                        Next i1
                    Next i3
                Next i2

                wrk = sr.ReadLine()              '分母　'孔地間隙]上部(m)
                Blgdata.Kihon.Bunbo = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()              ' 地震時の荷役機械の自重
                wrk = sr.ReadLine()              '波浪時波力の荷重[kN]
                ' Both Jishin entries are taken from the same first column. Set_PC_Init_Hr is then
                ' called only after both have been assigned.
                Blgdata.Kihon.Jishin(0) = Val(Mid(wrk, 1, 11))
                Blgdata.Kihon.Jishin(1) = Val(Mid(wrk, 1, 11))     ' ：作業者から水深に変更
                Blgdata.Set_PC_Init_Hr()

                wrk = sr.ReadLine()              '上部工自重
                ' Seven consecutive lines fill a(0) through a(6), one value per line.
                For i1 = 0 To 6
                    wrk = sr.ReadLine()          'p=140KN/m2の時のウケハリ反力のモーメント(A〜G)
                    Blgdata.Jobuko.PC.Ukehari.a(i1) = Val(Mid(wrk, 1, 11))
                Next i1

                wrk = sr.ReadLine()              'ウケハリ単位幅中の桁数d 桁段数
                Blgdata.Jobuko.PC.Ukehari.Np = CInt(Val(Mid(wrk, 1, 11)))
                Blgdata.Jobuko.PC.UkeDan = CInt(Val(Mid(wrk, 12, 11)))
                ' The Dn array is resized to upper bound Np and filled from index 1, so index 0 is
                ' left unused. With Np = 0 the array keeps a single element and no lines are read.
                ' Each entry is reset with Init(0) before its two columns are stored.
                ReDim Preserve Blgdata.Jobuko.PC.Ukehari.Dn(Blgdata.Jobuko.PC.Ukehari.Np)
                For i1 = 1 To Blgdata.Jobuko.PC.Ukehari.Np
                    '各桁段数のウケハリの影響線値
                    wrk = sr.ReadLine()
                    Blgdata.Jobuko.PC.Ukehari.Dn(i1).Init(0)
                    Blgdata.Jobuko.PC.Ukehari.Dn(i1).a = Val(Mid(wrk, 1, 11))   '奥行方向のデータ位置
                    Blgdata.Jobuko.PC.Ukehari.Dn(i1).b = Val(Mid(wrk, 12, 11))   '間口方向のデータ位置
                Next i1

                wrk = sr.ReadLine()              '受け梁自重
                Blgdata.Jobuko.PC.U_Gnma = Val(Mid(wrk, 1, 11))

                '保存　保存
                wrk = sr.ReadLine()
                wrk = sr.ReadLine()
                Blgdata.HoroNum = CInt(Val(Mid(wrk, 1, 11)))

                wrk = sr.ReadLine()              '使用有無
                wrk = sr.ReadLine()              '水理床掘り
                wrk = sr.ReadLine()              '水理設計荷重
                wrk = sr.ReadLine()              '水理潮幅　偏揺れ直線補正（浸水）－－－
                Blgdata.Jobuko.PC.H_Gnma = Val(Mid(wrk, 1, 11))
                ' Two values come from one line: H_Gnma from the first column and WM_Hba from the
                ' second.
                Blgdata.Jobuko.PC.WM_Hba = Val(Mid(wrk, 12, 11))   ' 波浪時波圧荷重低減数

                wrk = sr.ReadLine()              '地震時自重低減率
                Blgdata.Kihon.HDanse = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()
                Blgdata.Jobuko.PC.HoroCnt = CInt(Val(Mid(wrk, 1, 11)))

                wrk = sr.ReadLine()              '水平梁部材数
                Blgdata.HNum = CInt(Val(Mid(wrk, 1, 11)))

                ' Horo is resized to HNum and filled from index 1. Each member consumes exactly
                ' ten lines, the first of which is skipped, before the derived fields are set.
                ReDim Preserve Blgdata.Horo(Blgdata.HNum)
                For i2 = 1 To Blgdata.HNum
                    Blgdata.Horo(i2).Init(0)
                    wrk = sr.ReadLine()              '水平梁部材No
                    wrk = sr.ReadLine()              '杭段数
                    Blgdata.Horo(i2).GL = Val(Mid(wrk, 1, 11))

                    wrk = sr.ReadLine()              ' スパン長さ
                    Blgdata.Horo(i2).SL = Val(Mid(wrk, 1, 11))

                    wrk = sr.ReadLine()              '桁種類
                    Blgdata.Horo(i2).KS = Val(Mid(wrk, 1, 11))

                    wrk = sr.ReadLine()              ' 桁長さ
                    Blgdata.Horo(i2).L(0) = Val(Mid(wrk, 1, 11))
                    wrk = sr.ReadLine()              ' 桁長さ
                    Blgdata.Horo(i2).L(1) = Val(Mid(wrk, 1, 11))

                    wrk = sr.ReadLine()              '桁位置
                    Blgdata.Horo(i2).P(0) = Val(Mid(wrk, 1, 11))
                    wrk = sr.ReadLine()              ' 桁長さ
                    Blgdata.Horo(i2).P(1) = Val(Mid(wrk, 1, 11))

                    wrk = sr.ReadLine()              ' 位置桁内方法
                    Blgdata.Horo(i2).Q(0) = Val(Mid(wrk, 1, 11))     ' 角度x0を0にする
                    Blgdata.Horo(i2).Q(1) = Val(Mid(wrk, 12, 11))

                    ' Ny is not read from the file but derived from SL. For example, SL = 12 gives
                    ' 3 and SL = 9.5 gives 2, with exactly 10 falling on the 3 side. p1 and p2 are
                    ' always reset to 0.
                    If Blgdata.Horo(i2).SL >= 10 Then
                        Blgdata.Horo(i2).Ny = 3
                    Else
                        Blgdata.Horo(i2).Ny = 2
                    End If
                    Blgdata.Horo(i2).p1 = 0
                    Blgdata.Horo(i2).p2 = 0

                Next i2

                wrk = sr.ReadLine()              '桁自重
                Blgdata.Jobuko.PC.K_Gnma = Val(Mid(wrk, 1, 11))

                '保存
                wrk = sr.ReadLine()
                Blgdata.Kihon.KDanse = Val(Mid(wrk, 1, 11))       '桁自重低減率

                wrk = sr.ReadLine()              '高欄幅
                wrk = sr.ReadLine()              'コンクリートPCaの位置

                ' Pos is parsed from the second of the two preceding lines; the first is skipped.
                Blgdata.Jobuko.PC.Pos = CInt(Val(Mid(wrk, 1, 11)))

                ' Two entries are filled, each from three lines. The first line is skipped, both
                ' widths take the same first column of the second line, and the pattern comes from
                ' the third line.
                For i1 = 0 To 1
                    wrk = sr.ReadLine()
                    wrk = sr.ReadLine()              '端部－張間（高欄部及びPCa板受のある場合）　床版幅  '桁上端幅
                    Blgdata.Jobuko.PC.Tifuku(i1).Haba_d = Val(Mid(wrk, 1, 11))
                    Blgdata.Jobuko.PC.Tifuku(i1).Haba_u = Val(Mid(wrk, 1, 11))
                    wrk = sr.ReadLine()              '保存 パターン
                    Blgdata.Jobuko.PC.Tifuku(i1).Pattern = CInt(Val(Mid(wrk, 1, 11)))

                Next i1

                wrk = sr.ReadLine()              '保存
                Blgdata.Jobuko.PC.HosoAtsu = Val(Mid(wrk, 1, 11))


                wrk = sr.ReadLine()              '床版開口部重量Ｔ－自重
                Blgdata.Jobuko.PC.T_Gnma = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()              '上部工中置荷重
                Blgdata.Jobuko.PC.Hoso_Gnma = Val(Mid(wrk, 1, 11))

                '保存　保存　保存　保存　保存　保存
                wrk = sr.ReadLine()
                wrk = sr.ReadLine()
                wrk = sr.ReadLine()
                wrk = sr.ReadLine()
                wrk = sr.ReadLine()
                wrk = sr.ReadLine()

                wrk = sr.ReadLine()              '杭頭部（クイノウメ）の条件(0:固定，1:自由)
                ' KuiTop and KuiUme come from the first and second columns of the same line.
                Blgdata.Cal.KuiTop = CInt(Val(Mid(wrk, 1, 11)))              '杭頭部（桁内）の条件　クイノウメ
                Blgdata.KuiSun.KuiUme = CInt(Val(Mid(wrk, 12, 11)))              'クイノウメ

                '保存　保存　保存
                wrk = sr.ReadLine()
                wrk = sr.ReadLine()
                wrk = sr.ReadLine()

                wrk = sr.ReadLine()              '次条によるかいなし(1:要 0:必要ない)
                Blgdata.Cal.JijuSW = CInt(Val(Mid(wrk, 1, 11)))

                ' Each pile reads a fixed block of 20 lines, plus 3 more when Ktlog is positive.
                ' For example, Ktlog = 2 makes that pile consume 23 lines. W_Jiju is then set to
                ' the constant 77 whatever the file holds.
                For i2 = 1 To Blgdata.Kihon.KuiCount(0)
                    For i3 = 1 To Blgdata.Kihon.KuiCount(1)
                        wrk = sr.ReadLine()          ' 杭段毎データ(1)----------

                        wrk = sr.ReadLine()
                        Pile(i2).KRow(i3).Kui.kui(0) = CInt(Val(Mid(wrk, 1, 11)))              '杭段=保存
                        wrk = sr.ReadLine()
                        Pile(i2).KRow(i3).Kui.kui(1) = CInt(Val(Mid(wrk, 1, 11)))              '杭段   負担状況及び杭頭条件　(1:固定，2:自由)

                        wrk = sr.ReadLine()
                        Pile(i2).KRow(i3).Kui.length = Val(Mid(wrk, 1, 11))              '杭長さ

                        wrk = sr.ReadLine()          ' '保存
                        wrk = sr.ReadLine()
                        Pile(i2).KRow(i3).Kui.Keisya = Val(Mid(wrk, 1, 11))              '杭径

                        wrk = sr.ReadLine()
                        Pile(i2).KRow(i3).Kui.Kuikei = Val(Mid(wrk, 1, 11))              '杭段形状
                        wrk = sr.ReadLine()
                        Pile(i2).KRow(i3).Kui.Atsusa(0) = Val(Mid(wrk, 1, 11))              '上部板厚
                        wrk = sr.ReadLine()
                        Pile(i2).KRow(i3).Kui.Atsusa(1) = Val(Mid(wrk, 1, 11))              '下部板厚
                        wrk = sr.ReadLine()
                        wrk = sr.ReadLine()
                        wrk = sr.ReadLine()
                        Pile(i2).KRow(i3).Kui.HenkaPos = Val(Mid(wrk, 1, 11))              '杭板厚変化点地表面起算スパン

                        '保存　保存　保存　保存　保存　保存　保存　保存
                        wrk = sr.ReadLine()          ' 改行コード印字位置（長さ）'******
                        wrk = sr.ReadLine()          ' 改行コード印字位置(長さ2)'******
                        wrk = sr.ReadLine()
                        wrk = sr.ReadLine()
                        wrk = sr.ReadLine()
                        wrk = sr.ReadLine()
                        wrk = sr.ReadLine()          ' ＊＊貫通桁数 ****** 貫通杭段数#1**★４
                        wrk = sr.ReadLine()          '  ＊＊貫通桁数 ****** 貫通杭段数#1**★4
                        Pile(i2).KRow(i3).Kui.Ktlog = CInt(Val(Mid(wrk, 1, 11)))              ' ＊貫通杭段数 ****** 貫通杭段数#2
                        If Pile(i2).KRow(i3).Kui.Ktlog > 0 Then
                            wrk = sr.ReadLine()
                            wrk = sr.ReadLine()
                            wrk = sr.ReadLine()
                        End If
                        '保存
                        Pile(i2).KRow(i3).Kui.W_Jiju = 77

                    Next i3
                Next i2

                wrk = sr.ReadLine()              '根入れ計算杭段
                wrk = sr.ReadLine()              '保存
                wrk = sr.ReadLine()
                wrk = sr.ReadLine()              '52
                ' Seko_H, read here, decides how many lines each pile consumes in the next loop,
                ' so it must be parsed before that loop.
                Blgdata.Cal.Seko_H = CInt(Val(Mid(wrk, 1, 11)))              '施工高設定(0:地震時有効長を求める根入れ位置まで行った時の位置)
                Blgdata.Cal.KuiBne = CInt(Val(Mid(wrk, 12, 11)))              '施工指定位置の杭
                wrk = sr.ReadLine()              '施工高(0 の時)
                wrk = sr.ReadLine()              '78

                For i2 = 1 To Blgdata.Kihon.KuiCount(0)
                    For i3 = 1 To Blgdata.Kihon.KuiCount(1)
                        wrk = sr.ReadLine()
                        ' Every pile first consumes one line, then 3 more for modes 0 and 3, 5
                        ' more for mode 1, 2 more for mode 2, and none for any other value. For
                        ' example, 2 by 2 piles in mode 1 consume 4 × 6 = 24 lines.
                        If Blgdata.Cal.Seko_H = 0 Or Blgdata.Cal.Seko_H = 3 Then
                            wrk = sr.ReadLine()
                            wrk = sr.ReadLine()
                            wrk = sr.ReadLine()

                        ElseIf Blgdata.Cal.Seko_H = 1 Then
                            wrk = sr.ReadLine()
                            wrk = sr.ReadLine()
                            wrk = sr.ReadLine()
                            wrk = sr.ReadLine()
                            wrk = sr.ReadLine()

                        ElseIf Blgdata.Cal.Seko_H = 2 Then
                            wrk = sr.ReadLine()
                            wrk = sr.ReadLine()

                        End If
                    Next i3
                Next i2

                ' ********************************* 施工高設定終わり
                wrk = sr.ReadLine()              '106
                wrk = sr.ReadLine()              '保存
                wrk = sr.ReadLine()
                Blgdata.Kihon.alf(0) = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()              ' 関数計算　　A1
                ' alf(1) is parsed from the line read just above it, the one commented A1.
                Blgdata.Kihon.alf(1) = Val(Mid(wrk, 1, 11))              ' 関数計算　　A2
                ' Each pile reads three header lines, the second holding the layer count Np, then
                ' nine lines per layer. Layers are stored from index 1. KH and E0 are parsed from
                ' 15 characters instead of the usual 11.
                For i2 = 1 To Blgdata.Kihon.KuiCount(0)
                    For i3 = 1 To Blgdata.Kihon.KuiCount(1)
                        wrk = sr.ReadLine()

                        wrk = sr.ReadLine()              '保存
                        Pile(i2).KRow(i3).Doso.Np = CInt(Val(Mid(wrk, 1, 11)))

                        wrk = sr.ReadLine()
                        For i4 = 1 To Pile(i2).KRow(i3).Doso.Np
                            wrk = sr.ReadLine()
                            Pile(i2).KRow(i3).Doso.Hyoko(i4) = Val(Mid(wrk, 1, 11))              '深さ
                            wrk = sr.ReadLine()
                            Pile(i2).KRow(i3).Doso.C0(i4) = Val(Mid(wrk, 1, 11))              '土のせん断抵抗力
                            wrk = sr.ReadLine()
                            Pile(i2).KRow(i3).Doso.kz(i4) = Val(Mid(wrk, 1, 11))              '平均速度
                            wrk = sr.ReadLine()
                            Pile(i2).KRow(i3).Doso.CKjun(i4) = Val(Mid(wrk, 1, 11))              '地盤条件コード
                            wrk = sr.ReadLine()
                            wrk = sr.ReadLine()
                            Pile(i2).KRow(i3).Doso.khCal(i4) = CInt(Val(Mid(wrk, 1, 11)))              '深さ　⇒　材質番号　['*****
                            wrk = sr.ReadLine()
                            Pile(i2).KRow(i3).Doso.N0(i4) = Val(Mid(wrk, 1, 11))              '平均N値
                            wrk = sr.ReadLine()
                            Pile(i2).KRow(i3).Doso.KH(i4) = Val(Mid(wrk, 1, 15))              '地盤反力係数
                            wrk = sr.ReadLine()
                            Pile(i2).KRow(i3).Doso.E0(i4) = Val(Mid(wrk, 1, 15))              '杭の弾性係数
                        Next i4
                    Next i3

                Next i2

                'ｗｊｗｉｎＰＣ用
                wrk = sr.ReadLine()
                wrk = sr.ReadLine()
                wrk = sr.ReadLine()        ' 鉛直方向方向合計荷重*
                Blgdata.GPw.Wm = Val(Mid(wrk, 1, 11))        '単位長さ当り鉛直荷重☆

                wrk = sr.ReadLine()        ' 水平方向方向合計荷重*
                Blgdata.GPw.Hm = Val(Mid(wrk, 1, 11))        '単位長さ当り水平荷重☆ 107

                wrk = sr.ReadLine()
                wrk = sr.ReadLine()        ' 計算根入れ長さ
                Blgdata.GPw.Kenin = Val(Mid(wrk, 1, 11))

                wrk = sr.ReadLine()        ' 設置高さデータ
                Blgdata.GPw.Setgn = Val(Mid(wrk, 1, 11))


                'utm-----------------------------------数値対応　配置する
                For i1 = 0 To 5

                    wrk = sr.ReadLine()              'uts
                    wrk = sr.ReadLine()              'utsm
                    wrk = sr.ReadLine()              'Psi
                    wrk = sr.ReadLine()              'LiZ
                    wrk = sr.ReadLine()              'kk 数

                    For i2 = 1 To CInt(Val(Mid(wrk, 1, 11)))

                        '  121   PtoP データ
                        wrk = sr.ReadLine()
                    Next i2
                Next i1
                ' ------------------------------------------------------------------'工事種類で変化
                wrk = sr.ReadLine()
                For i1 = 6 To 9                                     'utm

                    wrk = sr.ReadLine()              'uts
                    wrk = sr.ReadLine()              'utsm
                    wrk = sr.ReadLine()              'Psi
                    wrk = sr.ReadLine()              'LiZ
                    wrk = sr.ReadLine()              'n
                    For i2 = 1 To CInt(Val(Mid(wrk, 1, 11)))
                        wrk = sr.ReadLine()
                    Next i2
                Next i1
                ' ------------------------------------------------------------------
                For i1 = 10 To 11                                   'Utm

                    wrk = sr.ReadLine()          'uts
                    wrk = sr.ReadLine()          'utsm
                    wrk = sr.ReadLine()          'Psi
                    wrk = sr.ReadLine()          'LiZ
                    wrk = sr.ReadLine()          'n
                    For i2 = 1 To CInt(Val(Mid(wrk, 1, 11)))
                        wrk = sr.ReadLine()
                    Next i2

                Next i1

                ' Files at version 11000 or higher carry one line, then one line per pile along
                ' the direction chosen by neji: KuiCount(0) lines when neji is non-zero, otherwise
                ' KuiCount(1) lines. Older files end the skipped section before this.
                If ver >= 11000 Then
                    wrk = sr.ReadLine()
                    If neji <> 0 Then
                        For i1 = 1 To Blgdata.Kihon.KuiCount(0)
                            wrk = sr.ReadLine()      '根入れレベルー根入れ長さ---------------------
                        Next i1
                    Else
                        For i1 = 1 To Blgdata.Kihon.KuiCount(1)
                            wrk = sr.ReadLine()      '根入れレベルー根入れ長さ---------------------
                        Next i1
                    End If
                End If

                '如何数データ
                wrk = sr.ReadLine()              '94
                wrk = sr.ReadLine()              '95
                ' The count is stored first, then that many values fill PYhh(0) up to PYhh(yHH −
                ' 1). A count of 0 or less reads no values.
                Blgdata.GPw.yHH = CInt(Val(Mid(wrk, 1, 11)))              '鉛直如何数データ数

                For i1 = 0 To Blgdata.GPw.yHH - 1
                    wrk = sr.ReadLine()          '水平如何数データ
                    Blgdata.GPw.PYhh(i1) = Val(Mid(wrk, 1, 11))
                Next i1

                wrk = sr.ReadLine()
                ' The same count-then-values layout fills PYht from index 0. This is the last data
                ' the function reads from the file.
                Blgdata.GPw.yHT = CInt(Val(Mid(wrk, 1, 11)))
                For i1 = 0 To Blgdata.GPw.yHT - 1
                    wrk = sr.ReadLine()
                    ' 如何数データ
                    Blgdata.GPw.PYht(i1) = Val(Mid(wrk, 1, 11))


                Next i1

                sr.Close()

                ' Both dirty flags are cleared only after every line has been parsed, so a failed
                ' load does not reset them.
                FState.Dirty = 0
                Dirty_state = 0                 ' 図面の再表示要フラグ

                ' These three calls run only after a complete read, in this order, with Blgdata
                ' and Chk_Blg passed to Copy_Blgdata last. An exception from any of them is caught
                ' like a read error and returns 0.
                Reset_PIR_Data()
                Copy_KuiData()
                Copy_Blgdata(Blgdata, Chk_Blg)
            End Using

        Catch e As Exception        '何らかの例外が発生した
            Return 0
        End Try

        ' This point is reached only when the whole read and the follow-up calls finished without
        ' an exception.
        Return 1


    End Function

End Module

' Reloads a previously saved calculation result so it can be shown again. Read_Rslt_Sk reads the
' Shift-JIS text file Rslt_Data_Syk.csv one line at a time, splits each line on commas and
' converts each field with Val into the module-level variables sw_TKK, np and the jbp array. The
' file carries no field names, so its layout is fixed purely by the order of the ReadLine calls
' and by counts read earlier in the same file: np(2) bounds the outer loop, and values such as
' TKDan, m_iSg_hk, Num and Nns decide how many following lines belong to each block. Only entries
' whose index is below np(0) have the Rng and extended Skr blocks. The function returns 0 when
' every expected line was parsed and 1 if any exception occurred, and in that case the values
' already assigned stay in jbp.
Option Strict Off
Option Explicit On

Imports System
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Text

Partial Module FILE_IO_Syk

    '------------------------<< 計算結果再表示 >>-----------------------------------------------------------

    Public Function Read_Rslt_Sk() As Integer

        ' Holds the fields of the current line only; every ReadLine overwrites it, so each field
        ' is copied into jbp before the next line is read.
        Dim strWork() As String
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer
        Dim m As Integer
        Dim n As Integer
        ' The loop counters are reused in separate sections (k for the 桁 loop and later for the
        ' 補剛形式 loop, j for the np loop and later for row loops), which works only because those
        ' loops never nest inside one another.
        Dim kDn As Integer

        ' Declared outside the Try so the Finally block can see it; it stays Nothing if the
        ' constructor throws, for example when the file is absent, and the Finally check then
        ' skips Close.
        Dim sr As IO.StreamReader = Nothing

        ' Any exception in here becomes return value 1. This includes a missing file, ReadLine
        ' returning Nothing at end of file (the following .Split then throws) or a line with fewer
        ' fields than an index used. Assignments made before the failure are not undone.
        Try
            'データファイルオープン
            sr = New IO.StreamReader("Rslt_Data_Syk.csv", System.Text.Encoding.GetEncoding("Shift-JIS"))

            'データ上部
            'データ・ファイルバージョン番号 読み込み
            strWork = sr.ReadLine.Split(",")
            ' Val reads the leading numeric part of a field and returns 0 for empty or non-numeric
            ' text, so a blank field silently becomes 0 instead of raising an error; for example
            ' Val("12abc") gives 12. Its Double result is narrowed implicitly because Option
            ' Strict is Off.
            sw_TKK = Val(strWork(0))

            ' The second line needs at least three fields. np(2) then bounds the loop below and
            ' np(0) decides which entries carry the extra blocks, so a wrong value here shifts
            ' every later read.
            strWork = sr.ReadLine.Split(",")
            For j = 0 To 2 Step 1
                np(j) = Val(strWork(j))
            Next

            ' 標準ケース
            For l = 0 To np(2) - 1 'kn

                ' Each entry of the l loop starts with a line of at least seven fields. If np(2)
                ' is 0 or negative the loop body never runs and only the two header lines are
                ' consumed.
                strWork = sr.ReadLine.Split(",")
                jbp(l).Sk.m_it = Val(strWork(0))
                jbp(l).Sk.m_db = Val(strWork(1))
                jbp(l).Sk.m_dh = Val(strWork(2))
                jbp(l).Sk.m_dbr = Val(strWork(3))
                jbp(l).Sk.m_dhr = Val(strWork(4))
                jbp(l).Sk.m_dbw = Val(strWork(5))
                jbp(l).Sk.m_dht = Val(strWork(6))

                ' 桁
                For k = 0 To 1
                    ' For each k (0 and 1) the file holds this 16-field line, then TKDan(k) layer
                    ' lines, then one coefficient line and one PC line. For example TKDan(0)=2 and
                    ' TKDan(1)=1 give 5 + 4 = 9 lines before the 配力方向 line. Quoted fields are not
                    ' interpreted, so a comma inside a value would shift every later index.
                    strWork = sr.ReadLine.Split(",")

                    '○照査個数
                    jbp(l).Sk.TKDan(k) = Val(strWork(0))

                    '○鉄筋比
                    jbp(l).Sk.YKBh(k) = Val(strWork(1))      '引張側
                    jbp(l).Sk.JKBh(k) = Val(strWork(2))      '圧縮側 '2007/11/5追加

                    '○鉄筋の条件
                    jbp(l).Sk.JKTK(k) = Val(strWork(3))      '鉄筋径(mm)

                    '○鉄筋間隔
                    jbp(l).Sk.m_dy(k) = Val(strWork(4))     ' 鉄筋上側かぶり 引張側
                    jbp(l).Sk.mdy2(k) = Val(strWork(5))     ' 鉄筋下側かぶり 引張側
                    jbp(l).Sk.mdAs(k) = Val(strWork(6))     ' 圧縮側重心位置

                    jbp(l).Sk.mdpw(k) = Val(strWork(7))      'ウエブ鉄筋間隔

                    '○鉄筋降伏強度
                    jbp(l).Sk.kkhg(k) = Val(strWork(8))
                    '○コンクリート強度
                    jbp(l).Sk.Cchg(k) = Val(strWork(9))
                    '○ウェブ鉄筋強度
                    jbp(l).Sk.pwhg(k, 0) = Val(strWork(10))
                    ' Fields 8 to 11 of the same line go to Sk and fields 12 to 15 go to Sr, so
                    ' each of these lines must have at least 16 fields.
                    jbp(l).Sk.pwhg(k, 1) = Val(strWork(11))

                    '○鉄筋降伏強度
                    jbp(l).Sr.kkhg(k) = Val(strWork(12))
                    '○コンクリート強度
                    jbp(l).Sr.Cchg(k) = Val(strWork(13))
                    '○ウェブ鉄筋強度
                    jbp(l).Sr.pwhg(k, 0) = Val(strWork(14))
                    jbp(l).Sr.pwhg(k, 1) = Val(strWork(15))

                    ' 主鉄筋段数 kk=0:上段 kk = 1:下段
                    For kDn = 0 To jbp(l).Sk.TKDan(k) - 1
                        ' Runs TKDan(k) times, using the value just taken from field 0 of the line
                        ' above. A value of 0 reads no layer lines and the next line is taken as
                        ' the coefficient line.
                        strWork = sr.ReadLine.Split(",")
                        '○鉄筋段数
                        jbp(l).Sk.TKDN(k, kDn) = Val(strWork(0))
                        '○主鉄筋本数
                        jbp(l).Sk.TKKN(k, kDn) = Val(strWork(1))
                        '○鉄筋間の距離
                        jbp(l).Sk.DKEI(k, kDn) = Val(strWork(2))
                        '○鉄筋間のかぶり（上面より）
                        jbp(l).Sk.DKED(k, kDn) = Val(strWork(3))
                    Next

                    '○コンクリートの係数 
                    strWork = sr.ReadLine.Split(",")
                    ' Exactly one coefficient line follows the layer lines, whatever the layer
                    ' count.
                    jbp(l).Sk.cfi(k) = Val(strWork(0))
                    jbp(l).Sk.Kmn(k) = Val(strWork(1))
                    jbp(l).Sk.Kmx(k) = Val(strWork(2))


                    'PCのデータ 160614
                    strWork = sr.ReadLine.Split(",")
                    ' This line is read for both k values unconditionally, so the file must
                    ' contain it twice per entry even when no PC data is meaningful.
                    jbp(l).PC.PCDN(k) = Val(strWork(0))
                    jbp(l).PC.YKBh(k) = Val(strWork(1))
                    jbp(l).PC.m_dy(k) = Val(strWork(2))
                    jbp(l).PC.mdy2(k) = Val(strWork(3))
                    jbp(l).PC.m_dAs(k) = Val(strWork(4))
                    jbp(l).PC.PCkty(k) = Val(strWork(5))
                    jbp(l).PC.PC_dy(k) = Val(strWork(6))

                Next k '桁loop

                ' Read once per entry after both k passes. It needs at least eight fields, and a
                ' ninth is optional.
                strWork = sr.ReadLine.Split(",")
                '○配力方向鉄筋
                jbp(l).Sk.HTK.TKei = Val(strWork(0))       '配筋状態
                jbp(l).Sk.HTK.Pich = Val(strWork(1))       '鉄筋間隔
                jbp(l).Sk.HTK.Angl = Val(strWork(2))       '鉄筋とのなす角  2007/11/5変更
                jbp(l).Sk.HTK.Cple = Val(strWork(3))       '鉄筋とのなす角  2007/11/5変更
                jbp(l).Sk.HTK.Kei = Val(strWork(4))       '鉄筋軸方向長さ  2007/11/5変更
                jbp(l).Sk.HTK.Ked = Val(strWork(5))       '接線方向長さ  2007/11/5変更
                jbp(l).Sk.HTK.Aws = Val(strWork(6))       '配筋面積2枚分を加味する
                jbp(l).PC.Cjsg = Val(strWork(7))       '上縁のかぶり　PC定着用 2016/06/15
                ' With only eight fields there is no separate value for Cjkg, so it copies field 7
                ' and both covers get the same number. For example, a line ending in ",35" with
                ' eight fields gives Cjsg = Cjkg = 35.
                If strWork.Length > 8 Then
                    jbp(l).PC.Cjkg = Val(strWork(8))       '下縁のかぶり　PC定着用 2016/11/25
                Else
                    jbp(l).PC.Cjkg = Val(strWork(7))       '下縁のかぶり　PC定着用 2016/11/25
                End If

                ' PCのデータ　160614
                For Lr = 0 To 1
                    ' Two lines of at least three fields each fill wg(0..1, 0..2) row by row.
                    strWork = sr.ReadLine.Split(",")
                    For Lc = 0 To 2
                        jbp(l).PC.wg(Lr, Lc) = Val(strWork(Lc))
                    Next Lc
                Next Lr

                ' 荷重 loop
                For m = 0 To 1

                    ' For each m the Skg results come as two lines per n (four lines), followed by
                    ' the fixed blocks below. Every read is unconditional up to the np(0) test, so
                    ' these blocks exist for every entry.
                    For n = 0 To 1
                        ' 圧縮側プレートガーダー
                        strWork = sr.ReadLine.Split(",")
                        ' 曲げモーメントによる主桁たわみ角に対する影響値の向き(-d/dx)
                        jbp(l).Hr(m).Skg.m_dx(n) = Val(strWork(0))
                        jbp(l).Hr(m).Skg.m_dkx(n) = Val(strWork(1))
                        jbp(l).Hr(m).Skg.m_iEps(n) = Val(strWork(2))
                        jbp(l).Hr(m).Skg.m_dEps(n) = Val(strWork(3))
                        ' コンクリート(φc)とかぶり(丸鋼ココスバー等)
                        jbp(l).Hr(m).Skg.m_dCx(n, 0) = Val(strWork(4))  'Ｓ側上のかぶり : バーとかぶり
                        jbp(l).Hr(m).Skg.m_dCx(n, 1) = Val(strWork(5))  'Ｒ側上のかぶり : バー芯と丸鋼下のかぶり
                        jbp(l).Hr(m).Skg.m_dCx(n, 2) = Val(strWork(6))  '丸鋼の軸径
                        jbp(l).Hr(m).Skg.m_dTps(n) = Val(strWork(7))
                        jbp(l).Hr(m).Skg.m_dMud(n) = Val(strWork(8))
                        jbp(l).Hr(m).Skg.egMdMu(n) = Val(strWork(9))

                        ' Lines with only ten fields have no separate m_dMu, so it takes the
                        ' m_dMud value read from field 8 of the same line.
                        If strWork.Length > 10 Then
                            jbp(l).Hr(m).Skg.m_dMu(n) = Val(strWork(10))
                        Else
                            jbp(l).Hr(m).Skg.m_dMu(n) = jbp(l).Hr(m).Skg.m_dMud(n)
                        End If

                        ' スチフナ2
                        strWork = sr.ReadLine.Split(",")
                        ' 垂直補剛材の個数による 補剛材耐力
                        jbp(l).Hr(m).Skg.m_dM0(n) = Val(strWork(0))
                        ' 補剛材間のウェブパネルの鉛直断面に作用する曲げモーメント
                        jbp(l).Hr(m).Skg.m_dBd(n) = Val(strWork(1))
                        jbp(l).Hr(m).Skg.m_dBp(n) = Val(strWork(2))
                        jbp(l).Hr(m).Skg.m_dBn(n) = Val(strWork(3))
                        ' ウェブに作用するせん断力に対する感度係数
                        jbp(l).Hr(m).Skg.m_dVcdeg(n) = Val(strWork(4))
                        jbp(l).Hr(m).Skg.m_dVsdeg(n) = Val(strWork(5))
                        jbp(l).Hr(m).Skg.m_dVydeg(n) = Val(strWork(6))
                        jbp(l).Hr(m).Skg.m_dVwdeg(n) = Val(strWork(7))
                        ' とせん断照査に対する感度係数
                        jbp(l).Hr(m).Skg.egVdVyd(n) = Val(strWork(8))
                        jbp(l).Hr(m).Skg.egVdVwd(n) = Val(strWork(9))
                    Next n

                    ' (1) 垂直補剛材に作用する力学的境界条件
                    For ii = 0 To 6
                        ' Exactly seven lines follow, each needing two fields for the two columns
                        ' of m_dSg_ej.
                        strWork = sr.ReadLine.Split(",")
                        ' 補剛材に作用する力学的境界条件 [ i , j ]
                        ' [j=0]：横断面に作用する力
                        ' [j=1]：ウェブに作用する面外支圧力
                        jbp(l).Hr(m).Skg.m_dSg_ej(ii, 0) = Val(strWork(0))
                        jbp(l).Hr(m).Skg.m_dSg_ej(ii, 1) = Val(strWork(1))
                    Next

                    ' Field 0 of this line is a row count, and the loop below consumes that many
                    ' nine-field lines.
                    strWork = sr.ReadLine.Split(",")
                    ' 検討する補剛材の隣接パネルの曲げモーメントとウエブ応力度による軸方向力 
                    jbp(l).Hr(m).Skg.m_iSg_hk = Val(strWork(0))
                    ' The bound is taken from Syk.jbp(l) at loop entry. A count of 0 or less reads
                    ' no rows, and the next line is then taken as the m_dSg_c line.
                    For ii = 0 To (Syk.jbp(l).Hr(m).Skg.m_iSg_hk - 1)
                        ' 対象補剛材の隣接パネルの曲げモーメントによる主桁フランジ応力度 [ i , j ]
                        ' [j=0]：補剛材の左側
                        ' [j=1]：補剛材の右側
                        strWork = sr.ReadLine.Split(",")
                        jbp(l).Hr(m).Skg.m_dGm_hk(ii, 0) = Val(strWork(0))
                        jbp(l).Hr(m).Skg.m_dMg_hk(ii, 0) = Val(strWork(1))
                        ' 対象補剛材の隣接パネルのウェブ応力度による鉛直補剛材に加わる軸方向力 [ i , j ]
                        ' [j=0]：補剛材の左側
                        ' [j=1]：補剛材の右側
                        jbp(l).Hr(m).Skg.m_dSg_hk(ii, 0, 0) = Val(strWork(2))
                        jbp(l).Hr(m).Skg.m_dSg_hk(ii, 1, 0) = Val(strWork(3))
                        ' 対象補剛材の隣接パネルの曲げモーメントによる主桁フランジ応力度 [ i , j ]
                        ' [j=0]：補剛材の左側
                        ' [j=1]：補剛材の右側
                        jbp(l).Hr(m).Skg.m_dGm_hk(ii, 1) = Val(strWork(4))
                        jbp(l).Hr(m).Skg.m_dMg_hk(ii, 1) = Val(strWork(5))
                        ' 対象補剛材の隣接パネルのウェブ応力度による鉛直補剛材に加わる軸方向力 [ i , j ]
                        ' [j=0]：補剛材の左側
                        ' [j=1]：補剛材の右側
                        jbp(l).Hr(m).Skg.m_dSg_hk(ii, 0, 1) = Val(strWork(6))
                        jbp(l).Hr(m).Skg.m_dSg_hk(ii, 1, 1) = Val(strWork(7))
                        ' 応力度の組み合わせから求められる補剛材に生じる圧縮力 [ i ]
                        jbp(l).Hr(m).Skg.m_dDSghk(ii) = Val(strWork(8))
                    Next

                    ' One four-field line fills the 2x2 m_dSg_c: fields 0 and 1 go to column 0,
                    ' and fields 2 and 3 go to column 1.
                    strWork = sr.ReadLine.Split(",")
                    ' 応力度の組み合わせから求められる補剛材に生じる 横断面に作用する圧縮力
                    ' 支間中央に近い側 : [0]
                    ' 支点寄り側       : [1]
                    jbp(l).Hr(m).Skg.m_dSg_c(0, 0) = Val(strWork(0))
                    jbp(l).Hr(m).Skg.m_dSg_c(1, 0) = Val(strWork(1))
                    ' 検討する補剛材の間のウエブパネルに作用するせん断力Ｖ
                    ' 支間中央に近い側
                    jbp(l).Hr(m).Skg.m_dSg_c(0, 1) = Val(strWork(2))
                    ' 支点寄り側
                    jbp(l).Hr(m).Skg.m_dSg_c(1, 1) = Val(strWork(3))

                    ' Six lines follow. Only field 0 of each is used, so any extra fields are
                    ' ignored.
                    For ii = 0 To 5
                        strWork = sr.ReadLine.Split(",")
                        '  (3) 応力度の組み合わせから求められる補剛材に生じる軸方向力  [i]
                        jbp(l).Hr(m).Skg.m_dDSgej(ii) = Val(strWork(0))
                    Next
                    '  (3) 応力度の組み合わせから求められる補剛材に生じる軸方向力の最大値  
                    '  (3) ２軸対称Ｉ型断面の断面二次半径
                    '  (3) １段目の補剛材のデータ
                    strWork = sr.ReadLine.Split(",")
                    ' One line of four fields. m_dSgxp sits between the maximum and m_dTaud in
                    ' field order.
                    jbp(l).Hr(m).Skg.m_dDSgmax = Val(strWork(0))
                    '２段目の補剛材のときに用いる,
                    '設計上有効とみなすことのできる平行な２枚の補剛材間の距離
                    jbp(l).Hr(m).Skg.m_dSgxp = Val(strWork(1))
                    jbp(l).Hr(m).Skg.m_dTaud = Val(strWork(2))
                    jbp(l).Hr(m).Skg.m_dSG_I = Val(strWork(3))

                    ' 補剛材
                    strWork = sr.ReadLine.Split(",")
                    ' Three fields, read before the two 補剛材 hs passes.
                    jbp(l).Hr(m).Skg.Dd = Val(strWork(0))
                    jbp(l).Hr(m).Skg.Cd = Val(strWork(1))
                    jbp(l).Hr(m).Skg.CdClim = Val(strWork(2))

                    ' 補剛材 hs
                    For i = 0 To 1

                        ' For each i the file holds this line, then for each k a count line plus
                        ' Num(i,k) rows, then two more lines: 5 + Num(i,0) + Num(i,1) lines. For
                        ' example Num values 3 and 2 give 10 lines.
                        strWork = sr.ReadLine.Split(",")

                        ' 補剛材耐力 R 
                        jbp(l).Hr(m).Skg.Sgcehg(i) = Val(strWork(0))
                        ' 妻側
                        jbp(l).Hr(m).Skg.Sgchhg(i, 0) = Val(strWork(1))
                        ' 中間補剛材
                        jbp(l).Hr(m).Skg.Sgchhg(i, 1) = Val(strWork(2))
                        ' Both columns of nnsh(i, ·) take the same field 3, so this line needs
                        ' only four fields.
                        jbp(l).Hr(m).Skg.nnsh(i, 0) = Val(strWork(3))
                        jbp(l).Hr(m).Skg.nnsh(i, 1) = Val(strWork(3))

                        For k = 0 To 1
                            ' 補剛形式によって計算結果の１つの鋼板の断面二次モーメント(mm4)
                            'k=0 連続鋼板
                            'k=1 それ以外
                            ' 板の数による補剛材の鋼板１枚の幅
                            strWork = sr.ReadLine.Split(",")
                            ' The count read here decides how many two-field rows follow for this
                            ' k. A value of 0 means the next line is the next k's count line, or
                            ' the 幅厚比 line after k = 1.
                            jbp(l).Hr(m).Skg.Num(i, k) = Val(strWork(0))
                            For j = 0 To jbp(l).Hr(m).Skg.Num(i, k) - 1
                                ' Nsh(i, j) has no k index, so rows from the k = 1 pass replace
                                ' the k = 0 values for the same j, while nmic keeps both through
                                ' its k index.
                                strWork = sr.ReadLine.Split(",")
                                '  bs(j) 
                                jbp(l).Hr(m).Skg.Nsh(i, j) = Val(strWork(0))
                                '  (1) 連続補剛の場合に必要な断面二次モーメント(mm4)
                                '  (2) ２つのパネルの補剛材
                                jbp(l).Hr(m).Skg.nmic(i, j, k) = Val(strWork(1))
                            Next j
                        Next k ' 横補剛 k 

                        ' 補剛材の幅厚比による定数
                        strWork = sr.ReadLine.Split(",")
                        ' Exactly two fixed lines close each i pass: this three-field line and the
                        ' four-field line below.
                        jbp(l).Hr(m).Skg.Bc(i) = Val(strWork(0))
                        jbp(l).Hr(m).Skg.Njc(i, 0) = Val(strWork(1))
                        jbp(l).Hr(m).Skg.Njc(i, 1) = Val(strWork(2))

                        ' 補剛材間のウェブパネルに作用する縦方向力
                        'i=0 Tate
                        'i=1 Yoko
                        strWork = sr.ReadLine.Split(",")
                        ' Columns 0 and 1 of Fcrd and hgSgFcrd come from fields 0–1 and 2–3
                        ' respectively.
                        jbp(l).Hr(m).Skg.Fcrd(i, 0) = Val(strWork(0))
                        jbp(l).Hr(m).Skg.Fcrd(i, 1) = Val(strWork(1))
                        jbp(l).Hr(m).Skg.hgSgFcrd(i, 0) = Val(strWork(2))
                        jbp(l).Hr(m).Skg.hgSgFcrd(i, 1) = Val(strWork(3))
                    Next i  ' hs i 0-1

                    ' 量産
                    ' 引張側プレートガーダー
                    For n = 0 To 1
                        ' Skr uses the same two-line layout per n as Skg, but there is no optional
                        ' eleventh field, so m_dMu is not set for Skr here.
                        strWork = sr.ReadLine.Split(",")
                        ' 曲げモーメントによる主桁たわみ角に対する影響値の向き(-d/dx)
                        jbp(l).Hr(m).Skr.m_dx(n) = Val(strWork(0))
                        jbp(l).Hr(m).Skr.m_dkx(n) = Val(strWork(1))
                        jbp(l).Hr(m).Skr.m_iEps(n) = Val(strWork(2))
                        jbp(l).Hr(m).Skr.m_dEps(n) = Val(strWork(3))
                        ' コンクリート(φc)とかぶり(丸鋼ココスバー等)
                        jbp(l).Hr(m).Skr.m_dCx(n, 0) = Val(strWork(4))  'Ｓ側上のかぶり : バーとかぶり
                        jbp(l).Hr(m).Skr.m_dCx(n, 1) = Val(strWork(5))  'Ｒ側上のかぶり : バー芯と丸鋼下のかぶり
                        jbp(l).Hr(m).Skr.m_dCx(n, 2) = Val(strWork(6))  '丸鋼の軸径
                        jbp(l).Hr(m).Skr.m_dTps(n) = Val(strWork(7))
                        jbp(l).Hr(m).Skr.m_dMud(n) = Val(strWork(8))
                        jbp(l).Hr(m).Skr.egMdMu(n) = Val(strWork(9))
                        ' 降伏モーメント
                        strWork = sr.ReadLine.Split(",")
                        ' 垂直補剛材の個数による 補剛材耐力
                        jbp(l).Hr(m).Skr.m_dM0(n) = Val(strWork(0))
                        ' 補剛材間のウェブパネルの鉛直断面に作用する曲げモーメント
                        jbp(l).Hr(m).Skr.m_dBd(n) = Val(strWork(1))
                        jbp(l).Hr(m).Skr.m_dBp(n) = Val(strWork(2))
                        jbp(l).Hr(m).Skr.m_dBn(n) = Val(strWork(3))
                        ' ウェブに作用するせん断力に対する感度係数
                        jbp(l).Hr(m).Skr.m_dVcdeg(n) = Val(strWork(4))
                        jbp(l).Hr(m).Skr.m_dVsdeg(n) = Val(strWork(5))
                        jbp(l).Hr(m).Skr.m_dVydeg(n) = Val(strWork(6))
                        jbp(l).Hr(m).Skr.m_dVwdeg(n) = Val(strWork(7))
                        ' とせん断照査に対する感度係数
                        jbp(l).Hr(m).Skr.egVdVyd(n) = Val(strWork(8))
                        jbp(l).Hr(m).Skr.egVdVwd(n) = Val(strWork(9))
                    Next


                    ' Only entries with index below np(0) have the blocks that follow. For any
                    ' other entry the next line read belongs to the next m or the next l. If the
                    ' file's blocks do not match np(0), every later read lands on the wrong line,
                    ' typically failing with a missing field and returning 1.
                    If l < Syk.np(0) Then

                        ' 引張側縦リブ
                        For n = 0 To 1
                            ' For each n, six lines are read in a fixed order: two Rng result
                            ' lines, an eleven-field Rng line, a two-field Rng line, and then the
                            ' matching pair for Skr. That makes twelve lines for both n.
                            strWork = sr.ReadLine.Split(",")
                            ' 曲げモーメントによる主桁たわみ角に対する影響値の向き(-d/dx)
                            jbp(l).Hr(m).Rng.m_dx(n) = Val(strWork(0))
                            jbp(l).Hr(m).Rng.m_dkx(n) = Val(strWork(1))
                            jbp(l).Hr(m).Rng.m_iEps(n) = Val(strWork(2))
                            jbp(l).Hr(m).Rng.m_dEps(n) = Val(strWork(3))
                            ' コンクリート(φc)とかぶり(丸鋼ココスバー等)
                            jbp(l).Hr(m).Rng.m_dCx(n, 0) = Val(strWork(4))  'Ｓ側上のかぶり : バーとかぶり
                            jbp(l).Hr(m).Rng.m_dCx(n, 1) = Val(strWork(5))  'Ｒ側上のかぶり : バー芯と丸鋼下のかぶり
                            jbp(l).Hr(m).Rng.m_dCx(n, 2) = Val(strWork(6))  '丸鋼の軸径
                            jbp(l).Hr(m).Rng.m_dTps(n) = Val(strWork(7))
                            jbp(l).Hr(m).Rng.m_dMud(n) = Val(strWork(8))
                            jbp(l).Hr(m).Rng.egMdMu(n) = Val(strWork(9))

                            ' Same field order as the Skg stiffener line, giving Rng the same set
                            ' of values.
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Rng.m_dM0(n) = Val(strWork(0))
                            jbp(l).Hr(m).Rng.m_dBd(n) = Val(strWork(1))
                            jbp(l).Hr(m).Rng.m_dBp(n) = Val(strWork(2))
                            jbp(l).Hr(m).Rng.m_dBn(n) = Val(strWork(3))

                            jbp(l).Hr(m).Rng.m_dVcdeg(n) = Val(strWork(4))
                            jbp(l).Hr(m).Rng.m_dVsdeg(n) = Val(strWork(5))
                            jbp(l).Hr(m).Rng.m_dVydeg(n) = Val(strWork(6))
                            jbp(l).Hr(m).Rng.m_dVwdeg(n) = Val(strWork(7))

                            jbp(l).Hr(m).Rng.egVdVyd(n) = Val(strWork(8))
                            jbp(l).Hr(m).Rng.egVdVwd(n) = Val(strWork(9))

                            ' Ten fields are required and an eleventh is optional.
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Rng.kksg(n) = Val(strWork(0))
                            jbp(l).Hr(m).Rng.jjsg(n) = Val(strWork(1))
                            jbp(l).Hr(m).Rng.Cjsg(n) = Val(strWork(2))
                            jbp(l).Hr(m).Rng.kkk1(n) = Val(strWork(3))
                            jbp(l).Hr(m).Rng.kkk2(n) = Val(strWork(4))
                            jbp(l).Hr(m).Rng.kkk3(n) = Val(strWork(5))
                            jbp(l).Hr(m).Rng.wlim(n) = Val(strWork(6))
                            jbp(l).Hr(m).Rng.m_dSgck(n) = Val(strWork(7))
                            jbp(l).Hr(m).Rng.m_dSgse(n) = Val(strWork(8))
                            jbp(l).Hr(m).Rng.m_dwsg(n) = Val(strWork(9))
                            ' Without an eleventh field Cjkg copies field 2, the value also stored
                            ' in Cjsg.
                            If strWork.Length > 10 Then
                                jbp(l).Hr(m).Rng.Cjkg(n) = Val(strWork(10))
                            Else
                                jbp(l).Hr(m).Rng.Cjkg(n) = Val(strWork(2))
                            End If

                            ' Two fields; anything after the second is ignored.
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Rng.m_dVcdsg(n) = Val(strWork(0))
                            jbp(l).Hr(m).Rng.m_dSgwds(n) = Val(strWork(1))

                            ' The Skr counterpart of the two Rng lines above uses the same field
                            ' positions and the same fallback for Cjkg.
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Skr.kksg(n) = Val(strWork(0))
                            jbp(l).Hr(m).Skr.jjsg(n) = Val(strWork(1))
                            jbp(l).Hr(m).Skr.Cjsg(n) = Val(strWork(2))
                            jbp(l).Hr(m).Skr.kkk1(n) = Val(strWork(3))
                            jbp(l).Hr(m).Skr.kkk2(n) = Val(strWork(4))
                            jbp(l).Hr(m).Skr.kkk3(n) = Val(strWork(5))
                            jbp(l).Hr(m).Skr.wlim(n) = Val(strWork(6))
                            jbp(l).Hr(m).Skr.m_dSgck(n) = Val(strWork(7))
                            jbp(l).Hr(m).Skr.m_dSgse(n) = Val(strWork(8))
                            jbp(l).Hr(m).Skr.m_dwsg(n) = Val(strWork(9))
                            If strWork.Length > 10 Then
                                jbp(l).Hr(m).Skr.Cjkg(n) = Val(strWork(10))
                            Else
                                jbp(l).Hr(m).Skr.Cjkg(n) = Val(strWork(2))
                            End If

                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Skr.m_dVcdsg(n) = Val(strWork(0))
                            jbp(l).Hr(m).Skr.m_dSgwds(n) = Val(strWork(1))

                        Next

                        ' One four-field line is read per m, after both n passes.
                        strWork = sr.ReadLine.Split(",")
                        jbp(l).Hr(m).Rng.m_dwl = Val(strWork(0))
                        jbp(l).Hr(m).Rng.Dd = Val(strWork(1))
                        jbp(l).Hr(m).Rng.Cd = Val(strWork(2))
                        jbp(l).Hr(m).Rng.CdClim = Val(strWork(3))

                        ' For each i the Rng block spans 7 + Num(i) + Nns(i) lines. For example
                        ' Num(i) = 2 and Nns(i) = 1 give 10 lines, so both counts must match the
                        ' rows actually written.
                        For i = 0 To 1
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Rng.Sgpehg(i) = Val(strWork(0))
                            jbp(l).Hr(m).Rng.Sgcehg(i) = Val(strWork(1))
                            jbp(l).Hr(m).Rng.Sgphhg(i) = Val(strWork(2))
                            jbp(l).Hr(m).Rng.Sgchhg(i) = Val(strWork(3))
                            ' nnsh and nnss take separate fields here, unlike the Skg block where
                            ' both columns share one field.
                            jbp(l).Hr(m).Rng.nnsh(i) = Val(strWork(4))
                            jbp(l).Hr(m).Rng.nnss(i) = Val(strWork(5))
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Rng.Num(i) = Val(strWork(0))
                            ' Loops over the count read on the previous line; each row needs three
                            ' fields.
                            For j = 0 To jbp(l).Hr(m).Rng.Num(i) - 1
                                strWork = sr.ReadLine.Split(",")
                                jbp(l).Hr(m).Rng.Nsh(i, j) = Val(strWork(0))
                                jbp(l).Hr(m).Rng.nmic(i, j) = Val(strWork(1))
                                jbp(l).Hr(m).Rng.nmis(i, j) = Val(strWork(2))
                            Next j
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Rng.Bc(i) = Val(strWork(0))
                            jbp(l).Hr(m).Rng.Njc(i) = Val(strWork(1))
                            jbp(l).Hr(m).Rng.Njs(i) = Val(strWork(2))

                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Rng.Fcrd(i) = Val(strWork(0))
                            jbp(l).Hr(m).Rng.hgSgFcrd(i) = Val(strWork(1))
                            jbp(l).Hr(m).Rng.Fsrd(i) = Val(strWork(2))
                            jbp(l).Hr(m).Rng.hgSgFsrd(i) = Val(strWork(3))
                            ' Five fields fill the Vpdhg through Sgwrdhg group for this i.
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Rng.Vpdhg(i) = Val(strWork(0))
                            jbp(l).Hr(m).Rng.Vrdhg(i) = Val(strWork(1))
                            jbp(l).Hr(m).Rng.Vcdhg(i) = Val(strWork(2))
                            jbp(l).Hr(m).Rng.Sgwpdhg(i) = Val(strWork(3))
                            jbp(l).Hr(m).Rng.Sgwrdhg(i) = Val(strWork(4))
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Rng.Nns(i) = Val(strWork(0))
                            ' Nns(i) comes from the line just read. A value of 0 skips straight to
                            ' the six-field closing line of this i pass.
                            For j = 0 To jbp(l).Hr(m).Rng.Nns(i) - 1
                                strWork = sr.ReadLine.Split(",")
                                jbp(l).Hr(m).Rng.Nss(i, j) = Val(strWork(0))
                                jbp(l).Hr(m).Rng.nsic(i, j) = Val(strWork(1))
                                jbp(l).Hr(m).Rng.nsis(i, j) = Val(strWork(2))
                            Next j
                            ' The closing line of each i pass needs six fields.
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Rng.Nkc(i) = Val(strWork(0))
                            jbp(l).Hr(m).Rng.Nks(i) = Val(strWork(1))
                            jbp(l).Hr(m).Rng.Vrcdhg(i) = Val(strWork(2))
                            jbp(l).Hr(m).Rng.hgVrdVrcd(i) = Val(strWork(3))
                            jbp(l).Hr(m).Rng.Fwsrd(i) = Val(strWork(4))
                            jbp(l).Hr(m).Rng.hgSgFwsrd(i) = Val(strWork(5))
                        Next i

                        ' 量産
                        strWork = sr.ReadLine.Split(",")
                        ' The Skr block repeats the Rng block field for field, including its
                        ' count-driven row loops, so it has the same line count rule.
                        jbp(l).Hr(m).Skr.m_dwl = Val(strWork(0))
                        jbp(l).Hr(m).Skr.Dd = Val(strWork(1))
                        jbp(l).Hr(m).Skr.Cd = Val(strWork(2))
                        jbp(l).Hr(m).Skr.CdClim = Val(strWork(3))

                        For i = 0 To 1
                            ' 量産
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Skr.Sgpehg(i) = Val(strWork(0))
                            jbp(l).Hr(m).Skr.Sgcehg(i) = Val(strWork(1))
                            jbp(l).Hr(m).Skr.Sgphhg(i) = Val(strWork(2))
                            jbp(l).Hr(m).Skr.Sgchhg(i) = Val(strWork(3))
                            jbp(l).Hr(m).Skr.nnsh(i) = Val(strWork(4))
                            jbp(l).Hr(m).Skr.nnss(i) = Val(strWork(5))
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Skr.Num(i) = Val(strWork(0))
                            ' Bound by Skr.Num(i), which is read from the line just before it.
                            For j = 0 To jbp(l).Hr(m).Skr.Num(i) - 1
                                strWork = sr.ReadLine.Split(",")
                                jbp(l).Hr(m).Skr.Nsh(i, j) = Val(strWork(0))
                                jbp(l).Hr(m).Skr.nmic(i, j) = Val(strWork(1))
                                jbp(l).Hr(m).Skr.nmis(i, j) = Val(strWork(2))
                            Next j
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Skr.Bc(i) = Val(strWork(0))
                            jbp(l).Hr(m).Skr.Njc(i) = Val(strWork(1))
                            jbp(l).Hr(m).Skr.Njs(i) = Val(strWork(2))

                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Skr.Fcrd(i) = Val(strWork(0))
                            jbp(l).Hr(m).Skr.hgSgFcrd(i) = Val(strWork(1))
                            jbp(l).Hr(m).Skr.Fsrd(i) = Val(strWork(2))
                            jbp(l).Hr(m).Skr.hgSgFsrd(i) = Val(strWork(3))
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Skr.Vpdhg(i) = Val(strWork(0))
                            jbp(l).Hr(m).Skr.Vrdhg(i) = Val(strWork(1))
                            jbp(l).Hr(m).Skr.Vcdhg(i) = Val(strWork(2))
                            jbp(l).Hr(m).Skr.Sgwpdhg(i) = Val(strWork(3))
                            jbp(l).Hr(m).Skr.Sgwrdhg(i) = Val(strWork(4))
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Skr.Nns(i) = Val(strWork(0))
                            ' Bound by Skr.Nns(i). A count of 0 goes straight to the closing
                            ' six-field line.
                            For j = 0 To jbp(l).Hr(m).Skr.Nns(i) - 1
                                strWork = sr.ReadLine.Split(",")
                                jbp(l).Hr(m).Skr.Nss(i, j) = Val(strWork(0))
                                jbp(l).Hr(m).Skr.nsic(i, j) = Val(strWork(1))
                                jbp(l).Hr(m).Skr.nsis(i, j) = Val(strWork(2))
                            Next j
                            ' This is the last read for the i pass. After both passes control
                            ' returns to the next m, and then to the next l.
                            strWork = sr.ReadLine.Split(",")
                            jbp(l).Hr(m).Skr.Nkc(i) = Val(strWork(0))
                            jbp(l).Hr(m).Skr.Nks(i) = Val(strWork(1))
                            jbp(l).Hr(m).Skr.Vrcdhg(i) = Val(strWork(2))
                            jbp(l).Hr(m).Skr.hgVrdVrcd(i) = Val(strWork(3))
                            jbp(l).Hr(m).Skr.Fwsrd(i) = Val(strWork(4))
                            jbp(l).Hr(m).Skr.hgSgFwsrd(i) = Val(strWork(5))
                        Next i
                    End If

                Next m

            Next l

            'すべて閉じる
            sr.Close()

        Catch
            '[処理失敗]
            Return (1)
        Finally
            'StreamReaderを閉じる
            If Not sr Is Nothing Then
                ' On success the Close inside the Try has already run, and closing a StreamReader
                ' again has no effect. This call therefore matters on failure paths, where it runs
                ' before the Catch's return value of 1 is delivered.
                sr.Close()
            End If
        End Try

        '[処理成功]
        Return (0)

    End Function

End Module

' Holds section data and computed results for a set of steel types in one module-level value, and
' moves it to and from Shift-JIS CSV files in the working directory. Read_HRpData_Yk must run
' first: it resets the value, reads the count np, sizes the skn array through Init_skn and fills
' the capacity and moment tables. Read_HriShgn_Yk and Read_Rslt_Yk then write section properties
' and results into entries that must already exist. Print_Rslt_Yk writes Rslt_Data_Ykk.csv in the
' same line order that Read_Rslt_Yk reads it back. Each routine returns 0 on success and 1 on any
' exception, and whatever was loaded before the failure stays in place.
Option Strict Off
Option Explicit On

Module FILE_IO_Ykk

    ''' <summary>
    ''' Shared by every routine here. Each reader overwrites np from its file's count line, so np
    ''' holds the count from the most recently read file, even when skn was sized by an earlier
    ''' read.
    ''' </summary>
    Public Ykk As Kihon_Ykk_Data

    ''' <summary>
    ''' Top-level container: np entries in skn, plus a 3-by-8 integer table nYs filled from the last
    ''' three lines of HRp_Data_Ykk.csv.
    ''' </summary>
    Structure Kihon_Ykk_Data
        Dim np As Integer                               '鋼材種類

        Dim skn() As Ykk_Shgn_Data
        ''' <summary>
        ''' Sized by Init. ReDim bounds are inclusive upper bounds, so (2, 7) gives indices 0..2 by
        ''' 0..7.
        ''' </summary>
        Dim nYs(,) As Integer

        Sub Init()
            ReDim nYs(2, 7)
        End Sub
        ''' <summary>
        ''' Allocates skn with exactly np entries (0 to np - 1), sizes each entry's arrays and
        ''' discards any earlier contents. When np is zero or negative it returns without touching
        ''' skn, so a previous array, or Nothing, survives.
        ''' </summary>
        Sub Init_skn()
            If np <= 0 Then Exit Sub
            ReDim skn(np - 1)
            '-----ユーザー定義型を確保できない！！！！！
            For i = 0 To np - 1
                ' Array fields of a structure element start as Nothing, so each entry's Init must
                ' run before any reader writes into it.
                skn(i).Init()
            Next
        End Sub

    End Structure
    ''' <summary>
    ''' Data for one steel type. Most arrays have two slots per dimension, indexed by the (j, i)
    ''' loop pair in the readers. Yk holds two result sets, selected by i or jj.
    ''' </summary>
    Structure Ykk_Shgn_Data
        Dim Lg(,) As Double                             '梁長さ
        Dim Lt(,) As Double                             '梁2次勾配
        Dim B1B(,) As Double                            '幅
        Dim Aca(,) As Double                            '断面積
        Dim Yla(,) As Double
        Dim Yua(,) As Double
        Dim Ica(,) As Double                            '弱軸断面2次モーメント
        Dim Wla(,) As Double
        Dim Wua(,) As Double
        Dim Ykt(,,) As Double                           'ヤング係数、ポアソン比

        Dim m_dMe() As Double                           '弾性限界耐力
        Dim m_dMs() As Double                           '塑性モーメント
        Dim m_dMt(,) As Double                          '2次勾配後のMp

        Dim m_dM(,,) As Double                          '初降伏モーメントならび反曲点モーメント

        Dim Pe() As Double                              '初降伏耐力
        Dim Mpe() As Double                             '初降伏点　E1
        Dim Sgped() As Double                           '初降伏点　E2
        Dim Mp(,) As Double                             '降伏耐力 (FC),  Spe=Spy

        Dim m_dmaxMddeg(,,) As Double                   'エネルギーから最大変形を算定した場合の最大変形
        Dim m_dmaxMddsg(,,) As Double                   'エネルギーから最大変形を算定した場合の最大変形
        Dim m_dMegex(,,,) As Double                     'エネルギーから求めた梁の反曲点
        Dim m_dMsgex(,,,) As Double                     'エネルギーから求めた梁の反曲点
        Dim m_dGfmeg(,,,) As Double                     'ｴﾈﾙｷﾞｰ関数から求めた梁の最大強度　G1
        Dim m_dGfmsg(,,,) As Double                     'ｴﾈﾙｷﾞｰ関数から求めた梁の最大強度　G2
        Dim m_iMeg(,) As Integer                        'エネルギーの反曲点(0:最大-> 1:降伏)
        Dim m_dMdeg(,) As Double                        '最大での反曲点位置
        Dim m_iMsg(,) As Integer                        'エネルギーの反曲点(1:降伏-> 2:最大)
        Dim m_dMdsg(,) As Double                        '降伏から最大で反曲点

        Dim Yk() As Ykk_Genk_Data

        Dim m_iSg_hk As Integer                         '方向数
        Dim m_dMg_hk(,,) As Double                      'Δ１とΔ２のＸ位置
        Dim m_dGm_hk(,,) As Double

        ''' <summary>
        ''' Every bound here is fixed: two-slot dimensions, 4 rows in m_dM's second index, 3 by 7
        ''' for the energy tables and 7 direction slots for m_dMg_hk and m_dGm_hk. File data that
        ''' needs more slots makes a reader throw and return 1.
        ''' </summary>
        Sub Init()
            ReDim Lg(1, 1), Lt(1, 1), B1B(1, 1), Ykt(1, 1, 1)
            ReDim Aca(1, 1), Yla(1, 1), Yua(1, 1), Ica(1, 1), Wla(1, 1), Wua(1, 1)
            ' m_dM(1, 3, 1) gives 2 x 4 x 2, matching the four lines per k that Read_HRpData_Yk
            ' reads into it.
            ReDim Mp(1, 1), m_dMe(1), m_dMs(1), Pe(1), Mpe(1), Sgped(1), m_dMt(1, 1), m_dM(1, 3, 1)
            ReDim m_iMeg(1, 1), m_dMdeg(1, 1), m_dmaxMddeg(1, 2, 1)
            ReDim m_dMegex(1, 2, 6, 1), m_dGfmeg(1, 2, 6, 1)
            ReDim m_iMsg(1, 1), m_dMdsg(1, 1), m_dmaxMddsg(1, 2, 1)
            ReDim m_dMsgex(1, 2, 6, 1), m_dGfmsg(1, 2, 6, 1)
            ' A second bound of 6 allows at most seven directions, so m_iSg_hk read from the
            ' results file must not exceed 7.
            ReDim m_dMg_hk(1, 6, 1)
            ReDim m_dGm_hk(1, 6, 1)
            ' Two result sets, each sized by its own Init.
            ReDim Yk(1)
            For i As Integer = 0 To 1
                Yk(i).Init()
            Next
        End Sub

        ''' <summary>
        ''' Per-set result arrays. Read_Rslt_Yk fills them with j as the first index and k or i as
        ''' the second.
        ''' </summary>
        Structure Ykk_Genk_Data
            Dim m_dx(,) As Double
            Dim m_dkx(,) As Double
            Dim m_dEps(,) As Double
            Dim m_iEps(,) As Integer
            Dim m_dTps(,) As Double
            Dim m_dCx(,,) As Double
            Dim m_dMud(,) As Double

            Dim egMdMu(,) As Double
            Dim m_dSg_ej(,) As Double               '材端ヒンジε
            Dim m_dSg_pt(,) As Double               '初降伏時ε
            Dim m_dSg_hk(,,,) As Double           '方向別ε、第1添字->時刻　第2添字->方向、第3添字->Max,,got,utr,first

            Dim m_dSGgej(,) As Double           '第1添字->時刻　第2添字->方向、第３添字->Max,,got,utr,first
            Dim m_dSGghk(,,) As Double           '方向別強度hon

            ''' <summary>
            ''' Sizes every field to two slots per dimension, except that m_dCx takes three values
            ''' in its last dimension and m_dSg_hk has seven direction slots.
            ''' </summary>
            Sub Init()
                ReDim m_dx(1, 1), m_dkx(1, 1), m_dEps(1, 1), m_iEps(1, 1)
                ReDim m_dTps(1, 1), m_dCx(1, 1, 2), m_dMud(1, 1)

                ReDim egMdMu(1, 1)
                ReDim m_dSg_ej(1, 1), m_dSg_pt(1, 1)
                ReDim m_dSg_hk(1, 6, 1, 1)
                ReDim m_dSGgej(1, 1)
                ReDim m_dSGghk(1, 1, 1)
            End Sub

            ''' <summary>
            ''' Returns 1 when a stored result is out of range and 0 otherwise. Index 0 flags
            ''' egMdMu(m, n) above 1. Index 1 checks m_dSGgej when p = 0, or m_dSGghk with direction
            ''' p - 1 when p is 1 or 2, and flags values below 0 or above khn.m_dFcd_sy; values
            ''' equal to either bound pass. Any other Index or p returns 0. Example: Index 1, p 2, m
            ''' 0, n 1 tests m_dSGghk(0, 1, 1).
            ''' </summary>
            Function Chk_Genk_Rslt(Index As Integer, m As Integer, n As Integer, p As Integer) As Integer
                Chk_Genk_Rslt = 0
                Select Case Index
                    Case 0 : If egMdMu(m, n) > 1 Then Chk_Genk_Rslt = 1    '終局歪み角の計算
                    Case 1
                        Select Case p
                            Case 0
                                If m_dSGgej(m, n) > khn.m_dFcd_sy Then Chk_Genk_Rslt = 1
                                If m_dSGgej(m, n) < 0 Then Chk_Genk_Rslt = 1
                            Case 1 To 2
                                If m_dSGghk(m, p - 1, n) > khn.m_dFcd_sy Then Chk_Genk_Rslt = 1
                                If m_dSGghk(m, p - 1, n) < 0 Then Chk_Genk_Rslt = 1
                        End Select
                End Select
            End Function

        End Structure
    End Structure
    ''' <summary>
    ''' Reads section geometry and properties into the skn entries that Read_HRpData_Yk already
    ''' allocated; this routine does not allocate. If the count in Ykk_shgn.csv is larger than the
    ''' existing skn, indexing throws and the function returns 1 with the earlier entries already
    ''' filled.
    ''' </summary>
    Public Function Read_HriShgn_Yk() As Integer
        Try
            Dim sLine() As String
            Dim i, j, k As Integer

            ' The file name is relative, so it is resolved against the current working directory.
            Using sr As New System.IO.StreamReader("Ykk_shgn.csv", System.Text.Encoding.GetEncoding("Shift-JIS"))

                ' Only the first field is used. Val reads a leading number and gives 0 for text
                ' that does not start with one, in which case the loop below runs zero times.
                sLine = sr.ReadLine().Split(","c)                   '鋼材種類数　形状ＮＯ.
                Ykk.np = Val(sLine(0))

                ' Each steel type has 2 x 2 (j, i) pairs of two lines each, so the file needs 1 +
                ' 8 * np lines. A missing line makes ReadLine return Nothing, and Split then
                ' throws.
                For k = 0 To Ykk.np - 1
                    For j = 0 To 1
                        For i = 0 To 1
                            sLine = sr.ReadLine().Split(","c)              'L_G,	L_t		B1,
                            ' The first five fields are scaled by 1000 on read, so a file value of
                            ' 2.5 is stored as 2500. Read_Rslt_Yk does no such scaling.
                            Ykk.skn(k).Lg(j, i) = Val(sLine(0)) * 1000      '柱材長さ結果

                            Ykk.skn(k).Lt(j, i) = Val(sLine(1)) * 1000      '柱材長さ結果
                            Ykk.skn(k).B1B(j, i) = Val(sLine(2)) * 1000     '幅
                            Ykk.skn(k).Ykt(j, i, 0) = Val(sLine(3)) * 1000  '鋼材のヤング係数
                            Ykk.skn(k).Ykt(j, i, 1) = Val(sLine(4)) * 1000
                            ' This second line needs six fields; with fewer, sLine(5) throws an
                            ' IndexOutOfRangeException, which the Catch below handles.
                            sLine = sr.ReadLine().Split(","c)               'A0	yG_0	yt_0
                            Ykk.skn(k).Aca(j, i) = Val(sLine(0))            '断面積
                            Ykk.skn(k).Yla(j, i) = Val(sLine(1))            '材髄から上フランジまでの距離
                            Ykk.skn(k).Yua(j, i) = Val(sLine(2))
                            Ykk.skn(k).Ica(j, i) = Val(sLine(3))            '弱軸回り断面2次
                            Ykk.skn(k).Wla(j, i) = Val(sLine(4))            '弱軸回り断面2次
                            Ykk.skn(k).Wua(j, i) = Val(sLine(5))
                        Next
                    Next
                Next
                sr.Close()
            End Using
        Catch ex As Exception
            ' Every failure ends here, including a missing file, a short line or an undersized
            ' skn. Entries filled before the failure keep their new values.
            Return 1
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Loads the capacity and moment tables and is the only routine that sizes Ykk, so it must run
    ''' before the other readers. The file has a skipped first line, a count line, 100 lines per k
    ''' with two k per steel type, then three nYs lines; np = 2 therefore needs 2 + 400 + 3 = 405
    ''' lines.
    ''' </summary>
    Public Function Read_HRpData_Yk() As Integer
        ' Init reallocates nYs, so it is all zeros before the read.
        Ykk.Init()
        Try
            Dim sLine() As String
            Dim i, j, k, l As Integer

            Using sr As New System.IO.StreamReader("HRp_Data_Ykk.csv", System.Text.Encoding.GetEncoding("Shift-JIS"))

                sLine = sr.ReadLine().Split(","c)                   '鋼材種類数　形状ＮＯ.
                ' The first line is read and discarded; np comes from the first field of this
                ' second line.
                sLine = sr.ReadLine().Split(","c)                   '鋼材種類数　形状ＮＯ.
                Ykk.np = Val(sLine(0))
                ' Reallocates skn to np fresh entries, so all data loaded by earlier reads is
                ' lost.
                Ykk.Init_skn()

                For l = 0 To Ykk.np - 1

                    For k = 0 To 1
                        sLine = sr.ReadLine().Split(","c)                   '降伏以前の梁の層せん断力
                        Ykk.skn(l).m_dMe(k) = Val(sLine(0))
                        Ykk.skn(l).m_dMs(k) = Val(sLine(1))
                        ' Both columns of m_dMt receive the same third field.
                        Ykk.skn(l).m_dMt(k, 0) = Val(sLine(2))
                        Ykk.skn(l).m_dMt(k, 1) = Val(sLine(2))

                        ' Four lines fill m_dM(k, 0..3, 0..1) from their first two fields.
                        For i = 0 To 3
                            sLine = sr.ReadLine().Split(","c)                   '降伏以前の梁の層せん断力
                            Ykk.skn(l).m_dM(k, i, 0) = Val(sLine(0))
                            Ykk.skn(l).m_dM(k, i, 1) = Val(sLine(1))
                        Next

                        ' Five fields: Pe, Mpe, Sgped, then the two Mp columns.
                        sLine = sr.ReadLine().Split(","c)                   '降伏以前の梁の層せん断力
                        Ykk.skn(l).Pe(k) = Val(sLine(0))
                        Ykk.skn(l).Mpe(k) = Val(sLine(1))
                        Ykk.skn(l).Sgped(k) = Val(sLine(2))
                        Ykk.skn(l).Mp(k, 0) = Val(sLine(3))
                        Ykk.skn(l).Mp(k, 1) = Val(sLine(4))

                        For i = 0 To 1
                            sLine = sr.ReadLine().Split(","c)                   '降伏以前の梁の層せん断力
                            ' m_iMeg is Integer and Option Strict is Off, so Val's Double result
                            ' is converted implicitly and a fractional field is rounded to a whole
                            ' number.
                            Ykk.skn(l).m_iMeg(k, i) = Val(sLine(0))
                            Ykk.skn(l).m_dMdeg(k, i) = Val(sLine(1))
                        Next
                        ' Three blocks, each one m_dmaxMddeg line followed by seven pairs of lines
                        ' (m_dMegex, then m_dGfmeg), for 3 x 15 = 45 lines.
                        For i = 0 To 2
                            sLine = sr.ReadLine().Split(","c)                   '降伏以前の梁の層せん断力
                            Ykk.skn(l).m_dmaxMddeg(k, i, 0) = Val(sLine(0))
                            Ykk.skn(l).m_dmaxMddeg(k, i, 1) = Val(sLine(1))
                            For j = 0 To 6
                                sLine = sr.ReadLine().Split(","c)                   '降伏以前の梁の層せん断力
                                Ykk.skn(l).m_dMegex(k, i, j, 0) = Val(sLine(0))
                                Ykk.skn(l).m_dMegex(k, i, j, 1) = Val(sLine(1))
                                sLine = sr.ReadLine().Split(","c)                   '降伏以前の梁の層せん断力
                                Ykk.skn(l).m_dGfmeg(k, i, j, 0) = Val(sLine(0))
                                Ykk.skn(l).m_dGfmeg(k, i, j, 1) = Val(sLine(1))
                            Next
                        Next

                        ' Same layout as the eg block above, now for the sg arrays: two lines,
                        ' then three 15-line blocks. With the 8 lines before the eg block, this
                        ' makes 100 lines per k.
                        For i = 0 To 1
                            sLine = sr.ReadLine().Split(","c)                   '降伏以前の梁の層せん断力
                            Ykk.skn(l).m_iMsg(k, i) = Val(sLine(0))
                            Ykk.skn(l).m_dMdsg(k, i) = Val(sLine(1))
                        Next
                        For i = 0 To 2
                            sLine = sr.ReadLine().Split(","c)                   '降伏以前の梁の層せん断力
                            Ykk.skn(l).m_dmaxMddsg(k, i, 0) = Val(sLine(0))
                            Ykk.skn(l).m_dmaxMddsg(k, i, 1) = Val(sLine(1))
                            For j = 0 To 6
                                sLine = sr.ReadLine().Split(","c)                   '降伏以前の梁の層せん断力
                                Ykk.skn(l).m_dMsgex(k, i, j, 0) = Val(sLine(0))
                                Ykk.skn(l).m_dMsgex(k, i, j, 1) = Val(sLine(1))
                                sLine = sr.ReadLine().Split(","c)                   '降伏以前の梁の層せん断力
                                Ykk.skn(l).m_dGfmsg(k, i, j, 0) = Val(sLine(0))
                                Ykk.skn(l).m_dGfmsg(k, i, j, 1) = Val(sLine(1))
                            Next
                        Next
                    Next
                Next

                ' After all steel types, three lines of at least eight fields each fill nYs. These
                ' lines are read even when np is 0.
                For l = 0 To 2
                    sLine = sr.ReadLine().Split(","c)
                    For i = 0 To 7
                        Ykk.nYs(l, i) = Val(sLine(i))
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
    ''' Reads the file written by Print_Rslt_Yk back into the existing skn entries, field for field
    ''' in the written order and without scaling. Like Read_HriShgn_Yk, it needs skn sized for at
    ''' least the count in the file.
    ''' </summary>
    Public Function Read_Rslt_Yk() As Integer
        Try
            Dim sLine() As String
            Dim i, j, k, l As Integer

            Using sr As New System.IO.StreamReader("Rslt_Data_Ykk.csv", System.Text.Encoding.GetEncoding("Shift-JIS"))

                sLine = sr.ReadLine().Split(","c)                   '鋼材種類数　形状ＮＯ.
                Ykk.np = Val(sLine(0))
                ' Per steel type the file has 16 lines for the 2 x 2 (j, i) pairs (two property
                ' lines and two Yk lines each), then one line giving m_iSg_hk = n. For each j
                ' there follow 2n m_dMg_hk lines and 4(1 + n) strain lines, 25 + 12n lines in all;
                ' n = 2 gives 49.
                For l = 0 To Ykk.np - 1                 '鋼材ループ
                    For j = 0 To 1
                        For i = 0 To 1
                            sLine = sr.ReadLine().Split(","c)              'L_G,	L_t		B1,
                            Ykk.skn(l).Lg(j, i) = Val(sLine(0))      '柱材長さ結果
                            Ykk.skn(l).Lt(j, i) = Val(sLine(1))      '柱材長さ結果
                            Ykk.skn(l).B1B(j, i) = Val(sLine(2))     '幅
                            Ykk.skn(l).Ykt(j, i, 0) = Val(sLine(3))  '鋼材のヤング係数
                            Ykk.skn(l).Ykt(j, i, 1) = Val(sLine(4))
                            sLine = sr.ReadLine().Split(","c)               'A0	yG_0	yt_0
                            Ykk.skn(l).Aca(j, i) = Val(sLine(0))            '断面積
                            Ykk.skn(l).Yla(j, i) = Val(sLine(1))            '材髄から上フランジまでの距離
                            Ykk.skn(l).Yua(j, i) = Val(sLine(2))
                            Ykk.skn(l).Ica(j, i) = Val(sLine(3))            '弱軸回り断面2次
                            Ykk.skn(l).Wla(j, i) = Val(sLine(4))            '弱軸回り断面2次
                            Ykk.skn(l).Wua(j, i) = Val(sLine(5))
                            For k = 0 To 1
                                sLine = sr.ReadLine().Split(","c)
                                ' Here i selects the Yk result set while j and k index within it,
                                ' so Yk(0) and Yk(1) each receive two k rows for each j.
                                Ykk.skn(l).Yk(i).m_dx(j, k) = Val(sLine(0))
                                Ykk.skn(l).Yk(i).m_dkx(j, k) = Val(sLine(1))
                                ' Field 2 goes to the Integer m_iEps and field 3 to m_dEps. This
                                ' differs from the declaration order but matches the order
                                ' Print_Rslt_Yk writes.
                                Ykk.skn(l).Yk(i).m_iEps(j, k) = Val(sLine(2))
                                Ykk.skn(l).Yk(i).m_dEps(j, k) = Val(sLine(3))
                                Ykk.skn(l).Yk(i).m_dCx(j, k, 0) = Val(sLine(4))
                                Ykk.skn(l).Yk(i).m_dCx(j, k, 1) = Val(sLine(5))
                                Ykk.skn(l).Yk(i).m_dCx(j, k, 2) = Val(sLine(6))

                                Ykk.skn(l).Yk(i).m_dTps(j, k) = Val(sLine(7))
                                Ykk.skn(l).Yk(i).m_dMud(j, k) = Val(sLine(8))
                                Ykk.skn(l).Yk(i).egMdMu(j, k) = Val(sLine(9))
                            Next
                        Next
                    Next

                    sLine = sr.ReadLine().Split(","c)
                    ' Direction count for this steel type. It sets the length of the loops below
                    ' and must be 0 to 7 to fit the arrays sized in Init.
                    Ykk.skn(l).m_iSg_hk = Val(sLine(0))
                    For j = 0 To 1
                        For k = 0 To Ykk.skn(l).m_iSg_hk - 1
                            For i = 0 To 1          '第１添字ー＞プラスマイナス、第２添字->方向、第3添字->時刻
                                sLine = sr.ReadLine().Split(","c)
                                Ykk.skn(l).m_dMg_hk(j, k, i) = Val(sLine(0))
                            Next
                        Next

                        ' For each result set jj and each i, one line of five values is followed
                        ' by n lines of paired direction values.
                        For jj As Integer = 0 To 1
                            For i = 0 To 1
                                sLine = sr.ReadLine().Split(","c)              'L_G,	L_t		B1,
                                Ykk.skn(l).Yk(jj).m_dSg_ej(j, i) = Val(sLine(0))
                                Ykk.skn(l).Yk(jj).m_dSg_pt(j, i) = Val(sLine(1))
                                Ykk.skn(l).Yk(jj).m_dSGgej(j, i) = Val(sLine(2))
                                Ykk.skn(l).Yk(jj).m_dSGghk(j, i, 0) = Val(sLine(3))
                                Ykk.skn(l).Yk(jj).m_dSGghk(j, i, 1) = Val(sLine(4))
                                ' ii is the direction. Fields 0 and 1 go to the third index of
                                ' m_dSg_hk, and i goes to its last index.
                                For ii As Integer = 0 To Ykk.skn(l).m_iSg_hk - 1
                                    sLine = sr.ReadLine().Split(","c)
                                    Ykk.skn(l).Yk(jj).m_dSg_hk(j, ii, 0, i) = Val(sLine(0))
                                    Ykk.skn(l).Yk(jj).m_dSg_hk(j, ii, 1, i) = Val(sLine(1))
                                Next
                            Next
                        Next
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
    ''' Writes Rslt_Data_Ykk.csv, replacing any existing file since append is False, in exactly the
    ''' line and field order that Read_Rslt_Yk expects; any change to one loop must be mirrored in
    ''' the other. It writes Ykk.np entries, so skn must hold at least that many.
    ''' </summary>
    Public Function Print_Rslt_Yk() As Integer
        Try
            Dim sLine As String
            Dim i, j, k, l, ii As Integer

            Using swFile As New IO.StreamWriter("Rslt_Data_Ykk.csv", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' Each field's text comes from StrTool.ValToStr with the pattern passed in that
                ' call.
                sLine = StrTool.ValToStr(Ykk.np, "#0")
                swFile.WriteLine(sLine)
                For l = 0 To Ykk.np - 1                 '鋼材ループ
                    For j = 0 To 1
                        For i = 0 To 1
                            sLine = StrTool.ValToStr(Ykk.skn(l).Lg(j, i), "###0.000") & "," & StrTool.ValToStr(Ykk.skn(l).Lt(j, i), "###0.000") & "," & _
                                    StrTool.ValToStr(Ykk.skn(l).B1B(j, i), "###0.000") & "," & _
                                    StrTool.ValToStr(Ykk.skn(l).Ykt(j, i, 0), "####0.000") & "," & StrTool.ValToStr(Ykk.skn(l).Ykt(j, i, 1), "####0.000")
                            swFile.WriteLine(sLine)
                            sLine = StrTool.ValToStr(Ykk.skn(l).Aca(j, i), "####0.000") & "," & StrTool.ValToStr(Ykk.skn(l).Yla(j, i), "####0.000") & "," & _
                                    StrTool.ValToStr(Ykk.skn(l).Yua(j, i), "####0.000") & "," & _
                                    StrTool.ValToStr(Ykk.skn(l).Ica(j, i), "####0.000") & "," & StrTool.ValToStr(Ykk.skn(l).Wla(j, i), "####0.000") & "," & StrTool.ValToStr(Ykk.skn(l).Wua(j, i), "####0.000")
                            swFile.WriteLine(sLine)
                            For k = 0 To 1
                                ' m_iEps is written with pattern "0" and then m_dEps with a
                                ' six-decimal pattern, matching fields 2 and 3 as they are read
                                ' back.
                                sLine = StrTool.ValToStr(Ykk.skn(l).Yk(i).m_dx(j, k), "###0.000") & "," & StrTool.ValToStr(Ykk.skn(l).Yk(i).m_dkx(j, k), "##0.000") & "," & _
                                        StrTool.ValToStr(Ykk.skn(l).Yk(i).m_iEps(j, k), "0") & "," & StrTool.ValToStr(Ykk.skn(l).Yk(i).m_dEps(j, k), "##0.000000") & "," & _
                                        StrTool.ValToStr(Ykk.skn(l).Yk(i).m_dCx(j, k, 0), "##0.000") & "," & _
                                        StrTool.ValToStr(Ykk.skn(l).Yk(i).m_dCx(j, k, 1), "##0.000") & "," & StrTool.ValToStr(Ykk.skn(l).Yk(i).m_dCx(j, k, 2), "##0.000") & "," & _
                                        StrTool.ValToStr(Ykk.skn(l).Yk(i).m_dTps(j, k), "##0.000") & "," & _
                                        StrTool.ValToStr(Ykk.skn(l).Yk(i).m_dMud(j, k), "##0.000") & "," & _
                                        StrTool.ValToStr(Ykk.skn(l).Yk(i).egMdMu(j, k), "##0.000")
                                swFile.WriteLine(sLine)
                            Next
                        Next
                    Next
                    ' The m_iSg_hk line comes before the direction data so the reader knows how
                    ' many direction lines follow.
                    sLine = StrTool.ValToStr(Ykk.skn(l).m_iSg_hk, "##0")
                    swFile.WriteLine(sLine)
                    For j = 0 To 1
                        For k = 0 To Ykk.skn(l).m_iSg_hk - 1
                            For i = 0 To 1
                                sLine = StrTool.ValToStr(Ykk.skn(l).m_dMg_hk(j, k, i), "###0.000")
                                swFile.WriteLine(sLine)
                            Next
                        Next

                        For jj As Integer = 0 To 1
                            For i = 0 To 1
                                sLine = StrTool.ValToStr(Ykk.skn(l).Yk(jj).m_dSg_ej(j, i), "###0.000") & "," & StrTool.ValToStr(Ykk.skn(l).Yk(jj).m_dSg_pt(j, i), "###0.000") & "," & _
                                        StrTool.ValToStr(Ykk.skn(l).Yk(jj).m_dSGgej(j, i), "###0.000") & "," & StrTool.ValToStr(Ykk.skn(l).Yk(jj).m_dSGghk(j, i, 0), "###0.000") & "," & StrTool.ValToStr(Ykk.skn(l).Yk(jj).m_dSGghk(j, i, 1), "###0.000")
                                swFile.WriteLine(sLine)
                                For ii = 0 To Ykk.skn(l).m_iSg_hk - 1
                                    sLine = StrTool.ValToStr(Ykk.skn(l).Yk(jj).m_dSg_hk(j, ii, 0, i), "###0.000") & "," & StrTool.ValToStr(Ykk.skn(l).Yk(jj).m_dSg_hk(j, ii, 1, i), "###0.000")
                                    swFile.WriteLine(sLine)
                                Next
                            Next
                        Next
                    Next
                Next
                swFile.Close()
            End Using
        Catch ex As Exception
            ' Any exception returns 1. The file was already truncated when the writer opened it,
            ' so it keeps only the lines written before the failure.
            Return 1
        End Try
        Return 0
    End Function
End Module

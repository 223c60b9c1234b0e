' Loads a Shift-JIS fixed-width text project file into the shared Blgdata structure, the Pile
' array and several module-level variables. The path overload opens the reader and turns any
' failure into 0. The reader overload walks the file strictly line by line, so where each section
' sits depends on every count read before it. Most numeric fields are 11 characters wide and
' parsed with Val, and many lines are read only to keep the position in step. The version on the
' first line picks between older and newer layouts in several places, and after a full read three
' helper calls reset and copy the data before 1 is returned.
Imports TALLALOR.FILE_IO
Partial Module FILE_IO

    ''' <summary>
    ''' Opens a .pr3 file and reads it through the reader form below. Returns 0 when the file can't
    ''' be read, like OpenFileAs_pr2 and OpenFileAs_pir.
    ''' </summary>
    Public Function OpenFileAs_pr3(ByVal FileName As String) As Integer
        ' Any exception, whether from opening the file or rethrown by the reader overload, lands
        ' in the Catch below and becomes 0, so callers get 0 for both rejected and unreadable
        ' files.
        Try
            ' Using disposes the reader on every exit, including when the inner overload has
            ' already closed it before returning 0.
            Using Sr As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' The reader overload's own 0 or 1 is passed straight through; the reader is
                ' disposed after the value is produced.
                Return OpenFileAs_pr3(Sr)
            End Using
        Catch ex As Exception
            ' The exception object is dropped here; only the 0 result reaches the caller.
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Reads from the current position of Sr, which must be the version line, through the whole
    ''' layout. Returns 1 on success or 0 when the file is refused; unlike the path overload, read
    ''' and parse errors are rethrown to the caller.
    ''' </summary>
    Public Function OpenFileAs_pr3(ByVal Sr As System.IO.StreamReader) As Integer
        'プロジェクトを開く（J2Kの形状データ対応） 2012/10/23
        Dim b, c, i, j As Integer
        Dim K, MtX As String
        ' Structure indices filled from three lines; only row 0 feeds the seismic coefficient, and
        ' only when Num is 0 or 1.
        Dim ja(3, 2) As Double
        ' Four flags from the I_Hou line; they decide both S_Hoko and which Ms entry becomes each
        ' Jishin value.
        Dim UkeTJ, Jun, JunoTansou, HJunoTansou As Integer
        Dim A, e As Integer
        Dim Num As Integer
        ' For Num 0 or 1, Dsgn_Hou chooses between MaxLevel(0) and the product of ja row 0.
        Dim Dsgn_Hou As Integer
        Dim Ms(3) As Double
        Dim MaxLevel(3) As Double
        Dim n(3) As Double
        Dim k1, k2, k3 As Integer

        Try
            ' CHK_SYS_VER is not local: it keeps the file's version for the layout branches
            ' further down. Val takes the leading number, so a first line with no leading digits
            ' gives 0.
            K = Sr.ReadLine   'Ver	
            CHK_SYS_VER = CInt(Val(K))

            ' Files from a newer system version are refused before any Blgdata field is written;
            ' equal or older versions go on.
            If SysVer.SYS_VER_NUM < CHK_SYS_VER Then
                AS_MSG_BOX.AS_MSG("開こうとしているファイルは" & vbCr &
                       "現在使用しているシステムのバージョンよりも新しいバージョンで作成されたものです。" & vbCr &
                       "本システムを最新版にしてから開いて下さい", MsgBoxStyle.Critical, "ファイルエラー", Nothing)
                ' The reader is closed here and 0 is returned without throwing, so the path
                ' overload passes this 0 on unchanged.
                Sr.Close()
                Return 0
            End If

            K = Sr.ReadLine   'NAME	'タイトル
            ' The title is held in MtX and goes into G_Name only after the structure type check
            ' below passes.
            MtX = K
            ' This line, the 4 × 8 lines of the loop and the three lines after it are read and
            ' discarded, so that the Cond line ends up in K.
            K = Sr.ReadLine   '　　　   	
            '   ＩＲ     	
            For A = 0 To 3
                K = Sr.ReadLine   '　　　	
                For c = 0 To 6
                    K = Sr.ReadLine   'IR
                Next c
            Next A
            For A = 0 To 2
                K = Sr.ReadLine   '　　　	
            Next A
            K = Sr.ReadLine   'Cond
            ' Columns 1–11 of the Cond line hold the structure type. Any value other than 0 stops
            ' the load with a message and returns 0, but by then S_Syurui has already been
            ' overwritten.
            Blgdata.Kihon.S_Syurui = CInt(Val(Mid(K, 1, 11)))
            If Blgdata.Kihon.S_Syurui <> 0 Then
                AS_MSG_BOX.AS_MSG("RC桟橋には対応しておりません", MsgBoxStyle.Critical, "データエラー", Nothing)
                Sr.Close()
                Return 0
            End If
            Blgdata.Kihon.G_Name = MtX
            Blgdata.Kihon.UkehariPos = CInt(Val(Mid(K, 12, 11))) '受梁位置
            K = Sr.ReadLine   '　　　	
            K = Sr.ReadLine   '　　　	
            K = Sr.ReadLine   '　　　	
            ' Only the third of these three lines is parsed. Num is kept for the seismic
            ' coefficient choice below, and only the value 3 sets S_Sekkei.
            Num = CInt(Val(Mid(K, 1, 11)))
            If Num = 3 Then    'RESPONE設計
                Blgdata.Kihon.S_Sekkei = 1
            Else
                Blgdata.Kihon.S_Sekkei = 0
            End If

            K = Sr.ReadLine   'I_Hou()
            UkeTJ = CInt(Val(Mid(K, 1, 11)))
            Jun = CInt(Val(Mid(K, 12, 11)))
            JunoTansou = CInt(Val(Mid(K, 23, 11)))
            HJunoTansou = CInt(Val(Mid(K, 34, 11)))

            ' CInt of a Boolean gives -1 for True, so a nonzero value in either flag of a pair
            ' marks that direction. For example, UkeTJ = 0 and JunoTansou = 2 still give S_Hoko(0)
            ' = -1.
            Blgdata.Kihon.S_Hoko(0) = CInt(UkeTJ <> 0 Or JunoTansou <> 0)   '-1:方向がある  0:方向がない
            Blgdata.Kihon.S_Hoko(1) = CInt(Jun <> 0 Or HJunoTansou <> 0)


            K = Sr.ReadLine   'fsk
            ' The first field alone sets all three concrete strengths, so Fck_s and Fck_y always
            ' equal Fck_u after loading. Ddmax is not in the file and is reset to 0.
            Blgdata.Kihon.Fck_u = Val(Mid(K, 1, 11))
            Blgdata.Kihon.Fck_s = Blgdata.Kihon.Fck_u
            Blgdata.Kihon.Ddmax = 0.0#
            Blgdata.Kihon.Fck_y = Blgdata.Kihon.Fck_u
            Blgdata.Kihon.Fyk = Val(Mid(K, 12, 11))
            Blgdata.Kihon.Fuk = Val(Mid(K, 23, 11))
            ' These two lines carry no values that this reader keeps.
            K = Sr.ReadLine   'Fsa,fsb
            For A = 0 To 3
            Next A
            K = Sr.ReadLine   'Fsa,fsb
            For A = 0 To 3
            Next A
            K = Sr.ReadLine   'JISIN
            ' UDanse is field 1. The following assignments copy field 2 into both EpF entries and
            ' field 3 into all five WlimU/WlimS entries, so each group starts out equal.
            Blgdata.Kihon.UDanse = Val(Mid(K, 1, 11))
            '            ue
            Blgdata.Gnk.EpF(0) = Val(Mid(K, 12, 11)) '終局ひずみ度
            '            shita
            Blgdata.Gnk.EpF(1) = Val(Mid(K, 12, 11))
            '            x
            Blgdata.Gnk.WlimU(0) = Val(Mid(K, 23, 11))
            '            y
            Blgdata.Gnk.WlimU(1) = Val(Mid(K, 23, 11))
            '             MAX
            Blgdata.Gnk.WlimU(2) = Val(Mid(K, 23, 11))
            Blgdata.Gnk.WlimS(0) = Val(Mid(K, 23, 11))
            '             地震時
            Blgdata.Gnk.WlimS(1) = Val(Mid(K, 23, 11))
            '    gamma
            For A = 0 To 1
                ' Two lines, one per row A; field c starts at column 1 + c × 11, so c = 1 starts
                ' at column 12. Column 2 of GanmaM is not read but copied from column 0.
                K = Sr.ReadLine
                For c = 0 To 1
                    Blgdata.Gnk.GanmaM(A, c) = Val(Mid(K, 1 + c * 11, 11))
                Next
                Blgdata.Gnk.GanmaM(A, 2) = Blgdata.Gnk.GanmaM(A, 0)
            Next A
            For A = 0 To 8
                ' Nine lines of three fields for GanmaF(0, A, *). The third field is read and then
                ' replaced by the first, so index 2 always equals index 0 after loading.
                K = Sr.ReadLine
                For c = 0 To 2
                    Blgdata.Gnk.GanmaF(0, A, c) = Val(Mid(K, 1 + c * 11, 11))
                Next c
                Blgdata.Gnk.GanmaF(0, A, 2) = Blgdata.Gnk.GanmaF(0, A, 0)
            Next A
            K = Sr.ReadLine   'I_y
            For c = 0 To 4
                For A = 0 To 1
                    ' One line supplies five fields, and each is written to both rows A = 0 and 1,
                    ' so the two rows are identical. Index 5 then copies index 0.
                    Blgdata.Gnk.GanmaI(A, c) = Val(Mid(K, 1 + c * 11, 11))
                Next A
            Next c
            For A = 0 To 1
                Blgdata.Gnk.GanmaI(A, 5) = Blgdata.Gnk.GanmaI(A, 0)
            Next A
            For A = 0 To 1
                K = Sr.ReadLine   'b
                For c = 0 To 2
                    Blgdata.Gnk.GanmaB(A, c) = Val(Mid(K, 1 + c * 11, 11))
                Next c
            Next A
            ' The LoH block (1 + 4 lines), the wp block (1 + 7 lines) and one more line are
            ' skipped.
            K = Sr.ReadLine   'LoH 
            For A = 0 To 3
                K = Sr.ReadLine   'l
            Next A
            K = Sr.ReadLine   'wp 
            For A = 0 To 6
                K = Sr.ReadLine   'wp0
                For c = 0 To 3
                Next c
            Next A
            K = Sr.ReadLine  '　　　	
            K = Sr.ReadLine   'L_Length
            ' From here on, each line holds a single value in its first 11 columns.
            Blgdata.Kihon.B_Length = Val(Mid(K, 1, 11))
            K = Sr.ReadLine   'W_Width
            Blgdata.Kihon.B_Width = Val(Mid(K, 1, 11))
            K = Sr.ReadLine   'Jobu_Up 
            Blgdata.Kihon.Jobu_Up = Val(Mid(K, 1, 11))
            K = Sr.ReadLine   'Jobu_Dw 
            Blgdata.Kihon.Jobu_Dw = Val(Mid(K, 1, 11))
            K = Sr.ReadLine   'W_Width
            Blgdata.Kihon.W_Width = Val(Mid(K, 1, 11))
            K = Sr.ReadLine   'W_Cnd 
            Blgdata.Kihon.W_Cnd = CInt(Val(Mid(K, 1, 11)))
            K = Sr.ReadLine   'W_JA()
            Blgdata.Kihon.W_JA(0) = CInt(Val(Mid(K, 1, 11)))
            K = Sr.ReadLine   'W_JA()
            Blgdata.Kihon.W_JA(1) = CInt(Val(Mid(K, 1, 11)))
            ' Suishin_HK is not stored in this format and is always set to 0.
            Blgdata.Kihon.Suishin_HK = 0
            K = Sr.ReadLine   'F_Suishin
            Blgdata.Kihon.F_Suishin = Val(Mid(K, 1, 11))
            K = Sr.ReadLine   'B_Suishin
            Blgdata.Kihon.B_Suishin = Val(Mid(K, 1, 11))
            K = Sr.ReadLine   'KobaiPos(I_Mx)
            Blgdata.Kihon.KobaiPos(0) = Val(Mid(K, 1, 11))
            K = Sr.ReadLine   'KobaiPos(II_My)
            Blgdata.Kihon.KobaiPos(1) = Val(Mid(K, 1, 11))
            K = Sr.ReadLine   'KuiCount(I_Mx) 
            ' KuiCount(0) and KuiCount(1) bound every per-pile loop below, including the helper
            ' call. A count of 0 skips those blocks entirely.
            Blgdata.Kihon.KuiCount(0) = CInt(Val(Mid(K, 1, 11)))
            K = Sr.ReadLine   'KuiCount( II_My) 
            Blgdata.Kihon.KuiCount(1) = CInt(Val(Mid(K, 1, 11)))
            ' OpenFileAs_KuiPos reads from the same reader, so the lines it consumes decide where
            ' the Keta line is found.
            OpenFileAs_KuiPos(Sr, 0)

            K = Sr.ReadLine   'Keta 
            Blgdata.Cal.Keta = CInt(Val(Mid(K, 1, 11)))
            ' SykKeta and sw_Cal_As are not in this format and are reset to 0.
            Blgdata.Cal.SykKeta = 0  '2019/04/09
            Blgdata.Cal.sw_Cal_As = 0  '2019/04/09


            ' The Gyousu line and the line after it are consumed without storing values.
            K = Sr.ReadLine   'Gyousu
            For A = 0 To 3
            Next A
            K = Sr.ReadLine

            'Kui 2020/05/26 差し込み
            For A = 0 To 1          '0=常時,短期   
                ' A = 0 and A = 1 make two full passes over this block. Each pass reads three
                ' KuiSun values, then every pile's Fsk(A) table.
                K = Sr.ReadLine       ' _____________ d1 d2 Ny
                K = Sr.ReadLine       '   N   Ss  Sk  Sa  Ra  Ae  BL
                Blgdata.KuiSun.Denki_Ritsu(A) = Val(Mid(K, 1, 11))
                K = Sr.ReadLine       '   N   Ss  Sk  Sa  Ra  Ae  BL
                Blgdata.KuiSun.Taiyo_Nensu(A) = Val(Mid(K, 1, 11))
                K = Sr.ReadLine       '   N   Ss  Sk  Sa  Ra  Ae  BL
                Blgdata.KuiSun.Denki_Nensu(A) = Val(Mid(K, 1, 11))

                ' Piles are addressed as Pile(b).KRow(c) with b and c starting at 1, so Pile and
                ' each KRow must already have room up to KuiCount(0) and KuiCount(1).
                For b = 1 To Blgdata.Kihon.KuiCount(0)
                    For c = 1 To Blgdata.Kihon.KuiCount(1)
                        K = Sr.ReadLine   'No=1
                        K = Sr.ReadLine   'NP=1
                        ' Np is the number of level lines that follow for this pile; 0 means none
                        ' are read.
                        Pile(b).KRow(c).Fsk(A).Np = CInt(Val(Mid(K, 1, 11)))

                        For i = 0 To Pile(b).KRow(c).Fsk(A).Np - 1
                            K = Sr.ReadLine    'LvHE，Val
                            ' Each level line has four fields: two Doubles in columns 1–22, then
                            ' two integers starting at columns 23 and 34.
                            Pile(b).KRow(c).Fsk(A).LvHe(i) = Val(Mid(K, 1, 11))       'LvHE
                            Pile(b).KRow(c).Fsk(A).DVal(i) = Val(Mid(K, 12, 11))      'Val ''2018/10/09

                            Pile(b).KRow(c).Fsk(A).Bosk(i) = CInt(Val(Mid(K, 23, 11)))    'bosk
                            Pile(b).KRow(c).Fsk(A).LvSW(i) = CInt(Val(Mid(K, 34, 11)))    'LvSW

                        Next i
                    Next c
                Next b
            Next A

            ' Design results per pile. Each block has fixed lines plus variable parts whose counts
            ' are read inline, so the fields must be consumed in exactly this order.
            K = Sr.ReadLine    '杭の設計結果

            For b = 1 To Blgdata.Kihon.KuiCount(0)
                For c = 1 To Blgdata.Kihon.KuiCount(1)
                    ' The first two lines of each pile's block are skipped; the third holds
                    ' kui(0).
                    K = Sr.ReadLine
                    K = Sr.ReadLine
                    K = Sr.ReadLine   '
                    Pile(b).KRow(c).Kui.kui(0) = CInt(Val(Mid(K, 1, 11)))    '上  
                    K = Sr.ReadLine   '
                    Pile(b).KRow(c).Kui.kui(1) = CInt(Val(Mid(K, 1, 11)))    '下
                    K = Sr.ReadLine   '(L)
                    Pile(b).KRow(c).Kui.length = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   '
                    Pile(b).KRow(c).Kui.Ume_Len = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   '
                    Pile(b).KRow(c).Kui.Keisya = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   ' 
                    Pile(b).KRow(c).Kui.Kuikei = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   '
                    Pile(b).KRow(c).Kui.Atsusa(0) = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   '
                    Pile(b).KRow(c).Kui.Atsusa(1) = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   '
                    K = Sr.ReadLine   '
                    K = Sr.ReadLine   '
                    Pile(b).KRow(c).Kui.HenkaPos = Val(Mid(K, 1, 11))       '変化位置
                    ' Tgt_N, from the third field, sets how many target lines are read next.
                    Pile(b).KRow(c).Kui.Tgtsw = CInt(Val(Mid(K, 12, 11)))   'Tgtsw
                    Pile(b).KRow(c).Kui.Tgt_N = CInt(Val(Mid(K, 23, 11)))   'NO

                    ' Each target line has five fields, starting at columns 1, 12, 23, 34 and 45.
                    For A = 0 To Pile(b).KRow(c).Kui.Tgt_N - 1
                        K = Sr.ReadLine
                        Pile(b).KRow(c).Kui.Tgt_Hyok(A) = Val(Mid(K, 1, 11))
                        Pile(b).KRow(c).Kui.Tgt_Kuik(A) = Val(Mid(K, 12, 11))
                        Pile(b).KRow(c).Kui.Tgt_Atsu(A) = Val(Mid(K, 23, 11))        'Tgt_Atsu(A)
                        Pile(b).KRow(c).Kui.Tgt_Tegn(A) = Val(Mid(K, 34, 11))        'Tgt_Tegn(A)
                        Pile(b).KRow(c).Kui.Tgt_Kuis(A) = CInt(Val(Mid(K, 45, 11)))  'Tgt_Kuis(A)
                    Next A

                    K = Sr.ReadLine   '
                    ' Left(K, 11) takes the same columns as Mid(K, 1, 11). A stored 0, or a blank
                    ' field, is read as 100.
                    Pile(b).KRow(c).Kui.Teigen = Val(Left(K, 11))      '　低減率
                    '2017/08/14
                    If Pile(b).KRow(c).Kui.Teigen = 0.0# Then Pile(b).KRow(c).Kui.Teigen = 100
                    ' Eight lines follow the Teigen line; only the last is parsed, and it gives
                    ' Ktlog.
                    K = Sr.ReadLine   '　　　	
                    K = Sr.ReadLine   '　　　	
                    K = Sr.ReadLine   '　　　	
                    K = Sr.ReadLine   '　　　	

                    K = Sr.ReadLine   '　　　	
                    K = Sr.ReadLine   '　　　	
                    K = Sr.ReadLine   '　　　	
                    K = Sr.ReadLine   '　　　	
                    Pile(b).KRow(c).Kui.Ktlog = CInt(Val(Mid(K, 1, 11)))
                    ' A positive Ktlog means three more lines follow; zero or negative means none.
                    If Pile(b).KRow(c).Kui.Ktlog > 0 Then
                        K = Sr.ReadLine   '　　　	
                        K = Sr.ReadLine   '　　　	
                        K = Sr.ReadLine   '　　　	
                    End If
                    K = Sr.ReadLine   'ESS(T)
                    Pile(b).KRow(c).Kui.m_dEss = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   'EJT
                    Pile(b).KRow(c).Kui.m_dEjt = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine  'Jtn_N
                    ' Jtn_N lines follow, each with an elevation in field 1 and an integer in
                    ' field 2.
                    Pile(b).KRow(c).Kui.Jtn_N = CInt(Val(Mid(K, 1, 11)))
                    For A = 0 To Pile(b).KRow(c).Kui.Jtn_N - 1
                        K = Sr.ReadLine
                        Pile(b).KRow(c).Kui.JtnHyoko(A) = Val(Mid(K, 1, 11))               'JtnHyoko(A)
                        Pile(b).KRow(c).Kui.Jtn_Hnti(A) = CInt(Val(Mid(K, 12, 11)))
                    Next

                    K = Sr.ReadLine   '　　　	
                    Pile(b).KRow(c).Kui.sw_JCl = CInt(Val(Mid(K, 1, 11)))
                    K = Sr.ReadLine   '　　　	
                    ' One line supplies four weights; the third goes into the Hky part rather than
                    ' Kui.
                    Pile(b).KRow(c).Kui.P_Jiju = Val(Mid(K, 1, 11))
                    Pile(b).KRow(c).Kui.J_Jiju = Val(Mid(K, 12, 11))
                    Pile(b).KRow(c).Hky.H_Jiju = Val(Mid(K, 23, 11))
                    Pile(b).KRow(c).Kui.W_Jiju = Val(Mid(K, 34, 11))
                    K = Sr.ReadLine   '　　　	
                    K = Sr.ReadLine   '　　　	
                    Pile(b).KRow(c).Hky.sw_Hokyo = CInt(Val(Mid(K, 1, 11)))
                    K = Sr.ReadLine   '　　　	
                    Pile(b).KRow(c).Hky.Hyoko(0) = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   '　　　	
                    Pile(b).KRow(c).Hky.Hyoko(1) = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   '　　　	
                    Pile(b).KRow(c).Hky.Atsu_C = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   '　　　	
                    Pile(b).KRow(c).Hky.Atsu_S = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   'EssA (Ess)
                    Pile(b).KRow(c).Hky.m_dEss = Val(Mid(K, 1, 11))
                    ' Five lines, then two more, are skipped before the line whose second and
                    ' third fields give sw_Kei_S and KuiKei_S; its first field is ignored.
                    K = Sr.ReadLine   '　　　	
                    K = Sr.ReadLine   '　　　	
                    K = Sr.ReadLine   '　　　	
                    K = Sr.ReadLine   '　　　	
                    K = Sr.ReadLine   '　　　	
                    For A = 0 To 1
                        K = Sr.ReadLine   '　　　	
                    Next A
                    K = Sr.ReadLine   '　　　	
                    Pile(b).KRow(c).Hky.sw_Kei_S = CInt(Val(Mid(K, 12, 11)))
                    Pile(b).KRow(c).Hky.KuiKei_S = Val(Mid(K, 23, 11))

                    K = Sr.ReadLine   '　　　
                    K = Sr.ReadLine   '　　　	

                    For A = 0 To 1
                        K = Sr.ReadLine   '　　　	
                    Next A
                    K = Sr.ReadLine   '　　　	
                    ' The Seko values come from three consecutive lines holding 3, 5 and 2 fields.
                    K = Sr.ReadLine   '　　　	
                    For A = 0 To 2
                        Pile(b).KRow(c).Seko.p(A) = Val(Mid(K, 1 + A * 11, 11))
                    Next A
                    K = Sr.ReadLine   '　　　	
                    For A = 0 To 4
                        Pile(b).KRow(c).Seko.q(A) = Val(Mid(K, 1 + A * 11, 11))
                    Next A
                    K = Sr.ReadLine   '　　　	
                    For A = 0 To 1
                        Pile(b).KRow(c).Seko.r(A) = Val(Mid(K, 1 + A * 11, 11))
                    Next A
                    ' Only files from versions above 17005 contain the Seko.s line. For older
                    ' files no line is read and s(0) is set to 0, so the Doso block that follows
                    ' stays aligned.
                    If CHK_SYS_VER > 17005 Then
                        K = Sr.ReadLine   '　　　	
                        For A = 0 To 0
                            Pile(b).KRow(c).Seko.s(A) = Val(Mid(K, 1 + A * 11, 11))
                        Next A
                    Else
                        A = 0
                        Pile(b).KRow(c).Seko.s(A) = 0.0#
                    End If

                    K = Sr.ReadLine   '　　　	
                    K = Sr.ReadLine   '　　　	
                    ' Doso entries are stored at indexes 1 to Np, unlike the zero-based Fsk and
                    ' Tgt arrays. Each soil layer takes nine lines.
                    Pile(b).KRow(c).Doso.Np = CInt(Val(Mid(K, 1, 11)))         'Np
                    For A = 1 To Pile(b).KRow(c).Doso.Np

                        K = Sr.ReadLine   'hyoko(A)
                        Pile(b).KRow(c).Doso.Hyoko(A) = Val(Mid(K, 1, 11))
                        K = Sr.ReadLine   'C0(A)
                        Pile(b).KRow(c).Doso.C0(A) = Val(Mid(K, 1, 11))
                        K = Sr.ReadLine   'Kz(A) 
                        Pile(b).KRow(c).Doso.kz(A) = Val(Mid(K, 1, 11))
                        K = Sr.ReadLine   'CKjun(A) 
                        Pile(b).KRow(c).Doso.CKjun(A) = Val(Mid(K, 1, 11))
                        K = Sr.ReadLine   'SijiSW(A)
                        Pile(b).KRow(c).Doso.SijiSW(A) = CInt(Val(Mid(K, 1, 11)))
                        K = Sr.ReadLine   'khCal(A)
                        Pile(b).KRow(c).Doso.khCal(A) = CInt(Val(Mid(K, 1, 11)))
                        K = Sr.ReadLine   'N0(A)
                        Pile(b).KRow(c).Doso.N0(A) = Val(Mid(K, 1, 11))
                        K = Sr.ReadLine   'KH(A)
                        ' KH and E0 use a 21-character field, wider than the usual 11.
                        Pile(b).KRow(c).Doso.KH(A) = Val(Mid(K, 1, 21))
                        K = Sr.ReadLine   'E0(A)
                        Pile(b).KRow(c).Doso.E0(A) = Val(Mid(K, 1, 21))
                    Next A
                Next c
            Next b

            K = Sr.ReadLine    'KuiUme
            ' Project-wide data resumes after the last pile block.
            Blgdata.KuiSun.KuiUme = CInt(Val(Mid(K, 1, 11)))  '常時、短期
            K = Sr.ReadLine    'KuiTop
            ' KuiTop is taken from the second field (columns 12–22); the first field is ignored.
            Blgdata.Cal.KuiTop = CInt(Val(Mid(K, 12, 11)))    '杭天端
            K = Sr.ReadLine    'KuiCut()
            Blgdata.KuiSun.KuiCut = CInt(Val(Mid(K, 1, 11)))
            K = Sr.ReadLine    'KuiBne()
            Blgdata.Cal.KuiBne = CInt(Val(Mid(K, 1, 11)))
            K = Sr.ReadLine   '　　　	
            K = Sr.ReadLine   '　　　	
            K = Sr.ReadLine   'Bunbo,Alf
            Blgdata.Kihon.Bunbo = Val(Mid(K, 1, 11))
            Blgdata.Kihon.alf(0) = Val(Mid(K, 12, 11))
            Blgdata.Kihon.alf(1) = Val(Mid(K, 23, 11))
            K = Sr.ReadLine
            ' Dsgn_Hou comes from the fifth field, columns 45–55.
            Dsgn_Hou = CInt(Val(Mid(K, 45, 11)))
            K = Sr.ReadLine   'Ms(1),Ms(2),MI,MII
            '            ue=m(0),shita=m(1),gai=m(2),naka=m(3)
            Ms(0) = Val(Mid(K, 1, 11))
            Ms(1) = Val(Mid(K, 12, 11))
            Ms(2) = Val(Mid(K, 23, 11))
            Ms(3) = Val(Mid(K, 34, 11))
            K = Sr.ReadLine    'ml地震
            ' Only MaxLevel(0) is filled; the other three entries stay 0.
            MaxLevel(0) = Val(Mid(K, 1, 11))

            For A = 0 To 2
                K = Sr.ReadLine    '構造指標
                ' Line A supplies column A of all four ja rows.
                ja(0, A) = Val(Mid(K, 1, 11))   'JA(0,A)
                ja(1, A) = Val(Mid(K, 12, 11))  'JA(1,A)
                ja(2, A) = Val(Mid(K, 23, 11))  'JA(2,A)
                ja(3, A) = Val(Mid(K, 34, 11))  'JA(3,A)
            Next A
            ' Num = 1 with Dsgn_Hou = 0 puts MaxLevel(0) into both Jishin entries. With Dsgn_Hou =
            ' 1 and ja row 0 = 0.2, 1.0, 1.5, both become 0.2 × 1.0 × 1.5 = 0.3. Any other Num,
            ' including 2 and 3, uses Ms instead.
            If Num = 0 Or Num = 1 Then
                If Dsgn_Hou = 0 Then
                    Blgdata.Kihon.Jishin(0) = MaxLevel(0)
                    Blgdata.Kihon.Jishin(1) = MaxLevel(0)
                Else
                    Blgdata.Kihon.Jishin(0) = ja(0, 0) * ja(0, 1) * ja(0, 2)
                    Blgdata.Kihon.Jishin(1) = ja(0, 0) * ja(0, 1) * ja(0, 2)
                End If
            Else
                ' Jishin(0) takes Ms(3) only when Jun is 0 and HJunoTansou is nonzero, otherwise
                ' Ms(1). Jishin(1) takes Ms(2) only when UkeTJ is 0 and JunoTansou is nonzero,
                ' otherwise Ms(0). For example, Jun = 0 and HJunoTansou = 1 give Jishin(0) =
                ' Ms(3).
                If Jun = 0 And HJunoTansou <> 0 Then
                    Blgdata.Kihon.Jishin(0) = Ms(3)
                Else
                    Blgdata.Kihon.Jishin(0) = Ms(1)        '
                End If
                If UkeTJ = 0 And JunoTansou <> 0 Then
                    Blgdata.Kihon.Jishin(1) = Ms(2)
                Else
                    Blgdata.Kihon.Jishin(1) = Ms(0)            '
                End If


            End If

            ' Two passes of four lines each; only the A = 0 pass stores values, and the A = 1 pass
            ' just consumes its lines.
            For A = 0 To 1
                K = Sr.ReadLine  '  Hou(A)
                If A = 0 Then
                    Blgdata.Kihon.HoH = CInt(Val(Mid(K, 1, 11)))
                    Dsgn_Hou = CInt(Val(Mid(K, 12, 11)))
                    Dsgn_Hou = CInt(Val(Mid(K, 23, 11)))
                    ' Num(1) comes from the fourth field of this line and Num(0) from the fourth
                    ' field two lines later. They size the PJht and PJhh arrays below.
                    Blgdata.Num(1) = CInt(Val(Mid(K, 34, 11)))
                End If
                K = Sr.ReadLine  '  _______
                K = Sr.ReadLine
                If A = 0 Then
                    Blgdata.Kihon.HoT = CInt(Val(Mid(K, 1, 11)))            '段数	
                    Dsgn_Hou = CInt(Val(Mid(K, 12, 11)))
                    Dsgn_Hou = CInt(Val(Mid(K, 23, 11)))
                    Blgdata.Num(0) = CInt(Val(Mid(K, 34, 11)))      '荷重ケース数
                End If

                K = Sr.ReadLine  '  _______
            Next A
            '---------------------------------
            '杭頭 荷重分担
            If Blgdata.Kihon.S_Syurui = 0 Then
                ' Any nonzero S_Syurui returned early above, so this block runs for every accepted
                ' file.
                K = Sr.ReadLine
                ' This line's first field sets sw_Uke; fields 2 to 5 are parsed below according to
                ' the file version.
                K = Sr.ReadLine
                Blgdata.Jobuko.PC.sw_Uke = (CInt(Val(Mid(K, 1, 11))))
                ' PC矢板　列ごと 増設 2012/10/23
                Blgdata.Jobuko.pHH = Blgdata.Num(0)    '2012/10/26
                ' ReDim without Preserve drops earlier contents. PJhh(pHH) gives indexes 0 to pHH,
                ' so Num(0) = 4 gives five entries, and the last one written below is index 3.
                ReDim Blgdata.Jobuko.PC.PJhh(Blgdata.Jobuko.pHH)    '2012/10/26
                Blgdata.Jobuko.pHT = Blgdata.Num(1)
                ReDim Blgdata.Jobuko.PC.PJht(Blgdata.Jobuko.pHT)
                ' Called after both arrays are resized and before their first and last entries are
                ' filled from the file.
                Blgdata.Set_PC_Init_Hr()

                ' From version 15204, fields 2 and 3 give the first and last entry and fields 4
                ' and 5 give two switches; UkehariPos chooses between PJht and PJhh. If the chosen
                ' count is 0, the index count − 1 is −1 and the assignment throws.
                If CHK_SYS_VER >= 15204 Then

                    If Blgdata.Kihon.UkehariPos <> 0 Then  '2012/09/05
                        '天端分配　第1段
                        A = 0
                        Blgdata.Jobuko.PC.PJht(A) = CInt(Val(Mid(K, 12, 11)))
                        A = Blgdata.Jobuko.pHT - 1
                        Blgdata.Jobuko.PC.PJht(A) = CInt(Val(Mid(K, 23, 11)))
                    Else
                        '天端分配　第1段
                        A = 0
                        Blgdata.Jobuko.PC.PJhh(A) = CInt(Val(Mid(K, 12, 11)))
                        A = Blgdata.Jobuko.pHH - 1
                        Blgdata.Jobuko.PC.PJhh(A) = CInt(Val(Mid(K, 23, 11)))
                    End If
                    Blgdata.Jobuko.PC.sw_UkeHri(0) = CInt(Val(Mid(K, 34, 11)))    '杭ごと:0, 列ごと:1 
                    Blgdata.Jobuko.PC.sw_UkeHri(1) = CInt(Val(Mid(K, 45, 11)))    '中詰共用しない:0, する:1

                Else
                    ' Older files hold one value in field 2 and a selector in field 3. Selector 0
                    ' puts the value in the first entry and zeroes the last; any other selector
                    ' does the reverse. Example: UkehariPos = 0, pHH = 4, fields 50 and 1 give
                    ' PJhh(3) = 50 and PJhh(0) = 0.
                    A = CInt(Val(Mid(K, 23, 11)))
                    If Blgdata.Kihon.UkehariPos <> 0 Then  '2012/09/05
                        If A = 0 Then
                            '天端分配　第1段
                            A = 0
                            Blgdata.Jobuko.PC.PJht(A) = CInt(Val(Mid(K, 12, 11)))
                            A = Blgdata.Jobuko.pHT - 1
                            Blgdata.Jobuko.PC.PJht(A) = 0
                        Else
                            A = Blgdata.Jobuko.pHT - 1
                            Blgdata.Jobuko.PC.PJht(A) = CInt(Val(Mid(K, 12, 11)))
                            A = 0
                            Blgdata.Jobuko.PC.PJht(A) = 0
                        End If
                    Else
                        If A = 0 Then
                            '天端分配　第1段
                            A = 0
                            Blgdata.Jobuko.PC.PJhh(A) = CInt(Val(Mid(K, 12, 11)))
                            A = Blgdata.Jobuko.pHH - 1
                            Blgdata.Jobuko.PC.PJhh(A) = 0
                        Else
                            A = Blgdata.Jobuko.pHH - 1
                            Blgdata.Jobuko.PC.PJhh(A) = CInt(Val(Mid(K, 12, 11)))
                            A = 0
                            Blgdata.Jobuko.PC.PJhh(A) = 0
                        End If
                    End If
                End If


                ' Seven lines, one Ukehari.a value each.
                For A = 0 To 6
                    K = Sr.ReadLine
                    Blgdata.Jobuko.PC.Ukehari.a(A) = Val(Mid(K, 1, 11))
                Next A
                K = Sr.ReadLine
                ' Hr.np shape rows follow, each holding an L value and an H value.
                Blgdata.Jobuko.PC.Hr.np = (CInt(Val(Mid(K, 1, 11))))            '形状データ数
                For A = 0 To Blgdata.Jobuko.PC.Hr.np - 1
                    K = Sr.ReadLine
                    Blgdata.Jobuko.PC.Hr.L(A) = Val(Mid(K, 1, 11))
                    Blgdata.Jobuko.PC.Hr.H(A) = Val(Mid(K, 12, 11))
                Next A
                K = Sr.ReadLine
                Blgdata.Jobuko.PC.Ukehari.Np = (CInt(Val(Mid(K, 1, 11))))
                Blgdata.Jobuko.PC.UkeDan = (CInt(Val(Mid(K, 12, 11))))
                Blgdata.Jobuko.PC.Ukehari.tsw(0) = (CInt(Val(Mid(K, 23, 11))))
                Blgdata.Jobuko.PC.Ukehari.tsw(1) = (CInt(Val(Mid(K, 34, 11))))
                Blgdata.Jobuko.PC.Ukehari.d(0) = Val(Mid(K, 45, 11))
                Blgdata.Jobuko.PC.Ukehari.d(1) = Val(Mid(K, 56, 11))
                Blgdata.Jobuko.PC.Ukehari.e(0) = Val(Mid(K, 67, 11))
                Blgdata.Jobuko.PC.Ukehari.e(1) = Val(Mid(K, 78, 11))
                ' ReDim Preserve keeps existing Dn entries, but each index from 1 to Np is reset
                ' with Init(0) before its fields are set; index 0 is left as it was.
                ReDim Preserve Blgdata.Jobuko.PC.Ukehari.Dn(Blgdata.Jobuko.PC.Ukehari.Np)
                For A = 1 To Blgdata.Jobuko.PC.Ukehari.Np
                    K = Sr.ReadLine
                    Blgdata.Jobuko.PC.Ukehari.Dn(A).Init(0)
                    Blgdata.Jobuko.PC.Ukehari.Dn(A).a = Val(Mid(K, 1, 11))
                    Blgdata.Jobuko.PC.Ukehari.Dn(A).b = Val(Mid(K, 12, 11))
                    ' Version 15204 and later store c in the third field. Older files derive it as
                    ' half of a, so a = 1.2 gives c = 0.6.
                    If CHK_SYS_VER >= 15204 Then
                        Blgdata.Jobuko.PC.Ukehari.Dn(A).c = Val(Mid(K, 23, 11))
                    Else
                        Blgdata.Jobuko.PC.Ukehari.Dn(A).c = Blgdata.Jobuko.PC.Ukehari.Dn(A).a / 2
                    End If
                Next A
                K = Sr.ReadLine   'U_Gnma
                Blgdata.Jobuko.PC.U_Gnma = Val(Mid(K, 1, 11))
                K = Sr.ReadLine
                K = Sr.ReadLine
                Blgdata.HoroNum = CInt(Val(Mid(K, 1, 11)))
                Blgdata.Jobuko.PC.sw_Hro = CInt(Val(Mid(K, 12, 11)))  'ホロー
                Blgdata.Jobuko.PC.sw_Hrs = CInt(Val(Mid(K, 23, 11)))  '寸法
                ' A nonzero hollow switch forces the dimension switch on, so the section block
                ' below is read whenever either switch is set.
                If Blgdata.Jobuko.PC.sw_Hro <> 0 Then Blgdata.Jobuko.PC.sw_Hrs = 1

                K = Sr.ReadLine
                K = Sr.ReadLine
                K = Sr.ReadLine


                ' The reader expects this name line and its property lines only when sw_Hrs is
                ' nonzero.
                If Blgdata.Jobuko.PC.sw_Hrs <> 0 Then
                    K = Sr.ReadLine
                    Blgdata.Jobuko.PC.Horo_T.Name = K

                    ' Thirteen 11-column fields, spanning columns 1 to 143, go to non-consecutive
                    ' PC indexes as labelled; PC(3) and PC(13) are then derived from them.
                    K = Sr.ReadLine
                    'BP
                    Blgdata.Jobuko.PC.Horo_T.PC(0) = Val(Mid(K, 1, 11))
                    'bp
                    Blgdata.Jobuko.PC.Horo_T.PC(4) = Val(Mid(K, 12, 11))
                    'bt
                    Blgdata.Jobuko.PC.Horo_T.PC(5) = Val(Mid(K, 23, 11))
                    'bw
                    Blgdata.Jobuko.PC.Horo_T.PC(7) = Val(Mid(K, 34, 11))
                    'ht
                    Blgdata.Jobuko.PC.Horo_T.PC(12) = Val(Mid(K, 45, 11))
                    'hw
                    Blgdata.Jobuko.PC.Horo_T.PC(14) = Val(Mid(K, 56, 11))
                    'h1
                    Blgdata.Jobuko.PC.Horo_T.PC(15) = Val(Mid(K, 67, 11))
                    'bp1
                    Blgdata.Jobuko.PC.Horo_T.PC(17) = Val(Mid(K, 78, 11))
                    'pac
                    Blgdata.Jobuko.PC.Horo_T.PC(11) = Val(Mid(K, 89, 11))
                    'paw
                    Blgdata.Jobuko.PC.Horo_T.PC(16) = Val(Mid(K, 100, 11))
                    'bp2
                    Blgdata.Jobuko.PC.Horo_T.PC(18) = Val(Mid(K, 111, 11))
                    'pb
                    Blgdata.Jobuko.PC.Horo_T.PC(20) = Val(Mid(K, 122, 11))
                    'pt
                    Blgdata.Jobuko.PC.Horo_T.PC(10) = Val(Mid(K, 133, 11))
                    ' Example: bw = 1.0, bp = 0.4 and bt = 0.2 give PC(3) = 0.4; PC(0) = 1.0 and
                    ' PC(17) = 0.6 give PC(13) = 0.2.
                    Blgdata.Jobuko.PC.Horo_T.PC(3) = Blgdata.Jobuko.PC.Horo_T.PC(7) - Blgdata.Jobuko.PC.Horo_T.PC(4) - Blgdata.Jobuko.PC.Horo_T.PC(5)     'bw-bp-bt
                    Blgdata.Jobuko.PC.Horo_T.PC(13) = (Blgdata.Jobuko.PC.Horo_T.PC(0) - Blgdata.Jobuko.PC.Horo_T.PC(17)) / 2     'pc=(bh-bp1)/2

                    ' Two lines of eight section properties, one line per index A.
                    For A = 0 To 1
                        K = Sr.ReadLine   'i=1 to 2
                        Blgdata.Jobuko.PC.Horo_T.Aa(A) = Val(Mid(K, 1, 11))
                        Blgdata.Jobuko.PC.Horo_T.yu(A) = Val(Mid(K, 12, 11))
                        Blgdata.Jobuko.PC.Horo_T.yl(A) = Val(Mid(K, 23, 11))
                        Blgdata.Jobuko.PC.Horo_T.ep(A) = Val(Mid(K, 34, 11))
                        Blgdata.Jobuko.PC.Horo_T.Ii(A) = Val(Mid(K, 45, 11))       'I(i)
                        Blgdata.Jobuko.PC.Horo_T.wu(A) = Val(Mid(K, 56, 11))
                        Blgdata.Jobuko.PC.Horo_T.wl(A) = Val(Mid(K, 67, 11))
                        Blgdata.Jobuko.PC.Horo_T.wp(A) = Val(Mid(K, 78, 11))
                    Next A
                End If

                K = Sr.ReadLine
                Blgdata.Jobuko.PC.H_Gnma = Val(Mid(K, 1, 11))
                Blgdata.Jobuko.PC.WM_Hba = Val(Mid(K, 12, 11))
                K = Sr.ReadLine    'HDANSE
                Blgdata.Kihon.HDanse = Val(Mid(K, 1, 11))
                K = Sr.ReadLine   'HoroCnt
                Blgdata.Jobuko.PC.HoroCnt = CInt(Val(Mid(K, 1, 11)))
                K = Sr.ReadLine   'Horo.np
                Blgdata.HNum = CInt(Val(Mid(K, 1, 11)))             '形状セットの数
                ' Horo is indexed from 1 to HNum. ReDim Preserve keeps earlier entries, but each
                ' entry used is reset with Init(0) before reading. Each set spans ten lines, and
                ' the first is skipped.
                ReDim Preserve Blgdata.Horo(Blgdata.HNum)
                For A = 1 To Blgdata.HNum
                    Blgdata.Horo(A).Init(0)
                    K = Sr.ReadLine
                    K = Sr.ReadLine
                    Blgdata.Horo(A).GL = Val(Mid(K, 1, 11))
                    Blgdata.Horo(A).Ny = CInt(Val(Mid(K, 12, 11)))     '
                    Blgdata.Horo(A).p1 = CInt(Val(Mid(K, 23, 11)))
                    Blgdata.Horo(A).p2 = CInt(Val(Mid(K, 34, 11)))
                    K = Sr.ReadLine
                    Blgdata.Horo(A).SL = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine
                    Blgdata.Horo(A).KS = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine
                    Blgdata.Horo(A).L(0) = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine
                    Blgdata.Horo(A).L(1) = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine
                    Blgdata.Horo(A).P(0) = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine
                    Blgdata.Horo(A).P(1) = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine
                    Blgdata.Horo(A).Q(0) = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine
                    Blgdata.Horo(A).Q(1) = Val(Mid(K, 1, 11))
                    ' A stored Ny of 0 becomes 3 when SL is 10 or more and 2 otherwise; SL = 12.5
                    ' gives 3, and SL = 9.99 gives 2.
                    If Blgdata.Horo(A).Ny = 0 Then  '2017/06/12
                        If Blgdata.Horo(A).SL >= 10.0# Then
                            Blgdata.Horo(A).Ny = 3
                        Else
                            Blgdata.Horo(A).Ny = 2
                        End If
                    End If
                Next A
                K = Sr.ReadLine   'KHU
                Blgdata.Jobuko.PC.K_Gnma = Val(Mid(K, 1, 11))

                K = Sr.ReadLine                               'KDANSE
                Blgdata.Kihon.KDanse = Val(Mid(K, 1, 11))
                K = Sr.ReadLine
                ' 2012/05/09 追加
                K = Sr.ReadLine
                Blgdata.Jobuko.PC.Pos = CInt(Val(Mid(K, 1, 11)))

                ' Two Tifuku entries, three lines each, with the first line skipped.
                For A = 0 To 1
                    K = Sr.ReadLine
                    K = Sr.ReadLine
                    Blgdata.Jobuko.PC.Tifuku(A).Haba_d = Val(Mid(K, 1, 11))
                    Blgdata.Jobuko.PC.Tifuku(A).Haba_u = Val(Mid(K, 12, 11))
                    K = Sr.ReadLine
                    Blgdata.Jobuko.PC.Tifuku(A).Pattern = CInt(Val(Mid(K, 1, 11)))
                Next A

                K = Sr.ReadLine   'HosoAtsu
                Blgdata.Jobuko.PC.HosoAtsu = Val(Mid(K, 1, 11))
                K = Sr.ReadLine   'T_Gnma
                Blgdata.Jobuko.PC.T_Gnma = Val(Mid(K, 1, 11))
                K = Sr.ReadLine    'Hoso_Gnma
                Blgdata.Jobuko.PC.Hoso_Gnma = Val(Mid(K, 1, 11))
                ' From version 15204, a header line and six CS lines follow, four of them holding
                ' a switch and a value. Older files have none, and CS_Gnma defaults to 24.
                If CHK_SYS_VER >= 15204 Then
                    K = Sr.ReadLine   'CS_Gnma
                    K = Sr.ReadLine   'CS
                    Blgdata.Jobuko.PC.CS_Gnma = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   'CS
                    Blgdata.Jobuko.PC.CS_b = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine   'CS
                    Blgdata.Jobuko.PC.CS_h = Val(Mid(K, 1, 11))
                    For A = 0 To 3
                        K = Sr.ReadLine   'CS
                        Blgdata.Jobuko.PC.CS_sw(A) = CInt(Val(Mid(K, 1, 11)))
                        Blgdata.Jobuko.PC.CS_Ps(A) = Val(Mid(K, 12, 11))
                    Next A
                Else
                    Blgdata.Jobuko.PC.CS_Gnma = 24.0#
                End If
            End If
            ' These module-level copies are set after the S_Syurui block, from values loaded
            ' earlier in this method.
            length = Blgdata.Kihon.B_Length      '2011/06/09
            BWidth = Blgdata.Kihon.B_Width

            W_Wide = Blgdata.Kihon.W_Width   '2011/06/09 2019/12/10
            '------------------------------------------------------------------
            K = Sr.ReadLine   'Gnt_Hd
            K = Sr.ReadLine   '　　　		
            K = Sr.ReadLine   '　　　		
            K = Sr.ReadLine   '　　　		
            K = Sr.ReadLine   '　　　		
            K = Sr.ReadLine   '　　　		
            K = Sr.ReadLine   '　　　		
            K = Sr.ReadLine   'Wm　　　		
            Blgdata.GPw.Wm = Val(Mid(K, 1, 11))    'DHW

            K = Sr.ReadLine   'hm dw
            ' Each pass overwrites the same scalar, so only the fourth field (columns 34–44)
            ' remains in Hm; sw_ycl below works the same way.
            For A = 0 To 3                            'DHW dh
                Blgdata.GPw.Hm = Val(Mid(K, 1 + A * 11, 11))
            Next A
            K = Sr.ReadLine   'Ycl dw
            For A = 0 To 3                            'DHW dh
                Blgdata.GPw.sw_ycl = CInt(Val(Mid(K, 1 + A * 11, 11)))
            Next A
            K = Sr.ReadLine   'Hon_Dan.ArF dw
            For A = 0 To 3                            'ArF(A)
            Next A
            K = Sr.ReadLine   'Hon_Dan.ArF dw
            K = Sr.ReadLine   'Kenin                          'kenin
            Blgdata.GPw.Kenin = Val(Mid(K, 1, 11))
            K = Sr.ReadLine    'setgn  　　　　　           'SETGN
            Blgdata.GPw.Setgn = Val(Mid(K, 1, 11))
            ' Four groups of 11 records are skipped. Each record has five fixed lines and a count
            ' i of BCP entries, each with an optional header and j extra lines (j from columns
            ' 67–77). Two lines follow, the second giving the number of TCP lines.
            For A = 0 To 3                            '上部工	
                K = Sr.ReadLine   '　　　	
                For B = 0 To 10                           'HBTr：左　右	
                    K = Sr.ReadLine   'HB1[GPw.i]
                    K = Sr.ReadLine   'HB2[GPw.i],
                    K = Sr.ReadLine   'TB1[GPw.i],
                    K = Sr.ReadLine   'TB2[GPw.i],
                    K = Sr.ReadLine   'FXP[GPw.i];
                    i = CInt(Val(Mid(K, 1, 11)))
                    For c = 0 To i - 1
                        K = Sr.ReadLine   'BCP  ・・・・　　　			
                        j = CInt(Val(Mid(K, 67, 11)))
                        If j > 0 Then
                            K = Sr.ReadLine   'BCP  ・・・・　　　					
                            For e = 0 To j - 1
                                K = Sr.ReadLine
                            Next e
                        End If
                    Next c
                    K = Sr.ReadLine    'GnP[GPw.i],
                    K = Sr.ReadLine   'PCP[GPw.i], 　　　　										
                    i = CInt(Val(Mid(K, 1, 11)))
                    For c = 0 To i - 1
                        K = Sr.ReadLine   'TCP1[GPw.i][c], TCP2[GPw.i][c];			
                    Next c
                Next B

            Next A
            K = Sr.ReadLine   '　　　		
            For A = 0 To 1                            'HBH:上 下　		
                K = Sr.ReadLine   'HBHr(A* 11, 11),
                i = CInt(Val(Mid(K, 1, 11)))
                ' The number of lines skipped here comes from Blgdata.Cal.KNHT and KNHH, which
                ' this method does not set, so they must already fit the file's layout.
                For B = 0 To Blgdata.Cal.KNHT - 1
                    K = Sr.ReadLine   'HBH[I_F][B], (23, 11),
                Next B

                K = Sr.ReadLine   'HBHr(A* 11, 11),
                i = CInt(Val(Mid(K, 1, 11)))
                For B = 0 To Blgdata.Cal.KNHH - 1
                    K = Sr.ReadLine   'HBH[I_F][B], (23, 11),
                Next B
            Next A
            K = Sr.ReadLine   '　　　		
            K = Sr.ReadLine   'yHH 	= Val(Mid$(k,  1, 11)
            Blgdata.GPw.yHH = (CInt(Val(Mid(K, 1, 11))))
            ReDim Blgdata.GPw.PYhh(Blgdata.GPw.yHH)
            ' ReDim sizes PYhh to indexes 0..yHH. Both passes write indexes 0..yHH−1, so the
            ' second pass's values are the ones kept; PYht below works the same way.
            For A = 0 To 1                            'PYhh[I][i]
                K = Sr.ReadLine   '　　　		
                For B = 0 To Blgdata.GPw.yHH - 1
                    K = Sr.ReadLine   'PYhh[GPw.i][I]); 	
                    Blgdata.GPw.PYhh(B) = Val(Mid(K, 1, 11))
                Next B
            Next A
            K = Sr.ReadLine   'yHT:杭本数   	K = L
            Blgdata.GPw.yHT = (CInt(Val(Mid(K, 1, 11))))
            ReDim Blgdata.GPw.PYht(Blgdata.GPw.yHT)
            For A = 0 To 1                            'PYht[I][i]
                K = Sr.ReadLine   '　　　		
                For B = 0 To Blgdata.GPw.yHT - 1
                    K = Sr.ReadLine   'PYht[GPw.i][I]); 	
                    Blgdata.GPw.PYht(B) = Val(Mid(K, 1, 11))
                Next B
            Next A

            ' 3 × 2 × 3 records of 13 lines each, 234 lines in all, are skipped.
            For A = 0 To 2                            '下部工	
                For c = 0 To 1                            'H:hh ht	
                    For i = 0 To 2                            'HBHr:前中後	
                        K = Sr.ReadLine   'GLL[I][H][i], GLH[I][H][i], HB1[I][H][i], HB2[I][H][i], TB1[I][H][i], TB2[I][H][i], FXP[I][H][i]
                        K = Sr.ReadLine   'GLL[I][H][i], GLH[I][H][i], HB1[I][H][i], HB2[I][H][i], TB1[I][H][i], TB2[I][H][i], FXP[I][H][i]
                        K = Sr.ReadLine   'BCP[GPw.i][c]
                        K = Sr.ReadLine   'BCP[GPw.i][c]
                        K = Sr.ReadLine   'BCP[GPw.i][c]
                        K = Sr.ReadLine   'BCP[GPw.i][c]
                        K = Sr.ReadLine   '『					
                        K = Sr.ReadLine    'GnP[I][H][i], PCP[I][H][i];
                        K = Sr.ReadLine   'PHC[GPw.i][c]　				PHT[GPw.i][c];
                        K = Sr.ReadLine    'A
                        K = Sr.ReadLine   'A	
                        K = Sr.ReadLine
                        K = Sr.ReadLine
                    Next i
                Next c
            Next A
            ' Leveling members: 3 × 3 × 5 lines, then 3 × 2 lines, all skipped.
            For A = 0 To 2                            '均し部材
                For c = 0 To 2
                    K = Sr.ReadLine
                    K = Sr.ReadLine   'HBHm[ 0][I][A],
                    K = Sr.ReadLine
                    K = Sr.ReadLine   'HBHm[ 1][I][A], 		
                    K = Sr.ReadLine
                Next c
            Next A
            For A = 0 To 2                            '均し部材
                K = Sr.ReadLine
                K = Sr.ReadLine   'HBH[I_N][I_bw] 				
            Next A
            K = Sr.ReadLine
            ' Four branch blocks; k1 and k2 from each block's first line decide which optional
            ' parts follow.
            For A = 0 To 3                           'BchNum
                K = Sr.ReadLine
                k1 = CInt(Val(Mid(K, 1, 11)))
                k2 = CInt(Val(Mid(K, 12, 11)))
                ' Files from version 14000 hold one 13-line sub-block in the k2 part; every other
                ' version holds four.
                If CHK_SYS_VER = 14000 Then k3 = 1 Else k3 = 4
                K = Sr.ReadLine    'sw.doso
                K = Sr.ReadLine
                K = Sr.ReadLine   'BchSW[I_N])
                If k1 <> 0 Then
                    'HBchSW
                    K = Sr.ReadLine   'BhcBc, hcInd[0], hcInd[1]);
                    i = CInt(Val(Mid(K, 1, 11)))
                    For c = 0 To i - 1                        'KozoH[I_T]	
                        K = Sr.ReadLine
                    Next c

                End If
                ' k2 is reused as the loop counter, so the value read from the file only decides
                ' whether this part is present.
                If k2 <> 0 Then                           'BchNumCo	'2011/09/21
                    For k2 = 0 To k3 - 1          '修正141202
                        K = Sr.ReadLine
                        For c = 0 To 5                            'CFCR[CB][0]); 	
                            K = Sr.ReadLine
                            K = Sr.ReadLine   'CFCR[CB][0]); 	
                        Next c
                    Next k2
                    K = Sr.ReadLine
                    K = Sr.ReadLine   'Db[0], Db[1]);
                    n(0) = Val(Mid(K, 1, 11))
                    K = Sr.ReadLine
                    n(1) = Val(Mid(K, 1, 11))
                    If n(0) = 0.0# Or n(1) = 0.0# Then k2 = 0
                End If
                '
            Next A
            ' For each pile, 11 entries of two counted groups: a count line followed by that many
            ' lines, twice.
            For b = 1 To Blgdata.Kihon.KuiCount(0)
                For c = 1 To Blgdata.Kihon.KuiCount(1)
                    For e = 0 To 10                            'Fsk[CB]
                        K = Sr.ReadLine
                        k1 = CInt(Val(Mid(K, 1, 11)))
                        For A = 0 To k1 - 1 'FskNum; A++	
                            K = Sr.ReadLine
                        Next A
                        K = Sr.ReadLine   'KuiNum); A++	
                        k1 = CInt(Val(Mid(K, 1, 11)))
                        For A = 0 To k1 - 1 'FskNum; A++	
                            K = Sr.ReadLine
                        Next A
                    Next e
                Next c
            Next b
            K = Sr.ReadLine
            ' Copy settings come as switch/number pairs in fields 1 and 2 of each line.
            Blgdata.sw_cpy_Kui(0) = (CInt(Val(Mid(K, 1, 11))))
            Blgdata.Nm_cpy_Kui(0) = (CInt(Val(Mid(K, 12, 11))))
            K = Sr.ReadLine
            Blgdata.sw_cpy_Kui(1) = (CInt(Val(Mid(K, 1, 11))))
            Blgdata.Nm_cpy_Kui(1) = (CInt(Val(Mid(K, 12, 11))))

            K = Sr.ReadLine
            Blgdata.sw_cpy_Fsk(0) = (CInt(Val(Mid(K, 1, 11))))
            Blgdata.Nm_cpy_Fsk(0) = (CInt(Val(Mid(K, 12, 11))))
            K = Sr.ReadLine
            Blgdata.sw_cpy_Fsk(1) = (CInt(Val(Mid(K, 1, 11))))
            Blgdata.Nm_cpy_Fsk(1) = (CInt(Val(Mid(K, 12, 11))))

            ' Two lines are skipped before the Dos pair.
            K = Sr.ReadLine
            K = Sr.ReadLine
            K = Sr.ReadLine
            Blgdata.sw_cpy_Dos(0) = (CInt(Val(Mid(K, 1, 11))))
            Blgdata.Nm_cpy_Dos(0) = (CInt(Val(Mid(K, 12, 11))))
            K = Sr.ReadLine
            Blgdata.sw_cpy_Dos(1) = (CInt(Val(Mid(K, 1, 11))))
            Blgdata.Nm_cpy_Dos(1) = (CInt(Val(Mid(K, 12, 11))))

            K = Sr.ReadLine
            ' Only index 3 of the Gyk copy settings is filled from the file.
            Blgdata.sw_cpy_Gyk(3) = (CInt(Val(Mid(K, 1, 11))))
            Blgdata.Nm_cpy_Gyk(3) = (CInt(Val(Mid(K, 12, 11))))

            K = Sr.ReadLine
            Blgdata.sw_cpy_Cal(0) = (CInt(Val(Mid(K, 1, 11))))
            Blgdata.Nm_cpy_Cal(0) = (CInt(Val(Mid(K, 12, 11))))
            K = Sr.ReadLine
            Blgdata.sw_cpy_Cal(1) = (CInt(Val(Mid(K, 1, 11))))
            Blgdata.Nm_cpy_Cal(1) = (CInt(Val(Mid(K, 12, 11))))

            ' These three calls run only when every read above succeeded, since any exception
            ' skips them. Copy_Blgdata receives Blgdata and Chk_Blg after Reset_PIR_Data and
            ' Copy_KuiData have run.
            Reset_PIR_Data()            '2020/06/4 リセット
            '-------------------
            Copy_KuiData()          '2010/08/02 杭データをコピー
            Copy_Blgdata(Blgdata, Chk_Blg)            '2010/08/02　上記以外をコピー
            '


        Catch ex As Exception     'ファイルエラー
            ' The exception is passed on to the caller; through the path overload it becomes a
            ' return value of 0.
            Throw ex

        End Try

        ' 1 is returned only after the whole layout has been read.
        Return 1
    End Function
End Module

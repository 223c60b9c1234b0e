' Holds the program's shared state and data layouts: module-level variables, a tree of structures
' rooted at Sanbashi_Data, and Win32 declarations for process and shell calls. Every structure
' that holds arrays has an Init routine, and that routine must run before its arrays are indexed.
' Sanbashi_Data.Init calls down through the child structures, so one call prepares a whole tree
' such as Blgdata or Chk_Blg, and Init_Include_Data starts that for both trees while resetting the
' globals. Inside HoroData, Set_Horo_PCK_Sunpo_Data derives dimensions in PC from the PCK point
' list. Cal_HoroShgn then turns PC and PCK into area, centroid, inertia and modulus values.
' Assigning one structure to another copies its scalar fields, but its arrays stay shared until a
' Copy, Clone or element-wise copy replaces them.
Imports TALLALOR.Moduls, System.ComponentModel, AS_MSGBOX
Imports System.Runtime.InteropServices
Imports System.IO.Compression

Module Include

    '判定用API定数
    Public Const PROCESS_QUERY_INFORMATION As Integer = &H400

    Public g_VerCheckFlag As Boolean

    ''' <summary>
    ''' HoroNumber and HoroCstmNm set the range that PCData.Set_Horo_Name scans: indices HoroNumber
    ''' through HoroNumber + HoroCstmNm − 1 of the Horo array. Both must keep that range inside the
    ''' array.
    ''' </summary>
    Public HoroNumber As Integer
    Public HoroCstmNm As Integer
    Public Blgdata As Sanbashi_Data
    Public Chk_Blg As Sanbashi_Data
    Public Horo_C As HoroData
    Public Horo_Index As Integer
    Public length As Double
    Public BWidth As Double
    Public cLength As Double
    Public cWidth As Double
    Public W_Wide As Double
    Public Uk_Pos As Integer
    Public PrevT As Integer
    Public PrevY As Integer
    Public T_Pos() As Double
    Public Y_Pos() As Double
    Public T_Prev() As Double
    Public Y_Prev() As Double
    Public T_RealP As Integer
    Public Y_RealP As Integer
    Public T_PrevP As Integer
    Public Y_PrevP As Integer
    Public B_Prev As Boolean
    ''' <summary>
    ''' Moji is shared scratch text; Set_Horo_Name overwrites it, so a caller must not rely on it
    ''' keeping its value across that call.
    ''' </summary>
    Public Moji As String
    Public PCJ_PATH As String
    Public PCJ_FPath As String
    Public PCJ_FTitle As String
    Public PCJ_TKDT As String
    Public PCJ_CALT As String
    Public PCJ_CALP As String
    Public PCJ_CPATH As String
    Public PCJ_FI_Pth As String
    Public PCJ_FI_Ttl As String
    Public PCJ_PrvTL As String
    Public PCJ_PrvFD As String
    Public SelPtnB As Integer
    Public File_Moshiki_Flg As Boolean
    Public UKEPOS As Boolean
    Public sw_KntPos As Integer
    Public FHN As Integer
    Public MD_TXT_SEL_FLG As Boolean
    Public ChkHoroNumber As Integer
    Public SelHoro As Integer
    Public HGyo As Integer
    Public HRet As Integer
    Public TKN As Integer
    Public TKD As TKData
    Public TKC As TKData
    Public TKI As TKData
    Public Const MAXTK As Integer = 50
    Public TKMoji As String         '土留一覧で表示中の方向
    Public TKLsTop As Integer       '土留一覧の座標保持
    Public TKLsLft As Integer
    Public Enum enumDan
        Up_Jobuko = 0
        Dw_Jobuko = 1
    End Enum
    Public sw_FILE_PJ3 As Integer
    Public Msg As String
    Public Title As String
    Public Errs As Integer
    Public ErrIndex As Integer
    Public ErNumber As Integer
    Public ErMsgMoji As String
    Public ErMsgMjDt As String
    Public ErMsgTitl As String
    Public ErMsgPath As String
    Public frmBKDsp_Flg As Integer
    Public frmMSK_Flg As Integer
    Public MainMSK_Flg As Integer
    Public frmErr_Flg As Integer
    Public pcj_newName As String     'PJ3ファイル名
    Public frmMainName As String
    Public System_Name As String
    Public Err_Dsp_Flg As Integer
    Public FER As Error_Frm_Data
    Public SER() As Error_Frm_Data
    ''' <summary>
    ''' Er_fg grows by one entry on each Set_Er_fg call and is Nothing after Er_fg_Clear.
    ''' </summary>
    Public Er_fg() As Error_Event_Custom
    Public moFnt As Font

    Public Kui_P(1) As Integer
    Public SAVEDATA As Boolean = False
    Public SAVEDATA_Pil As Boolean = False
    Public SAVEDATA_Hro As Boolean = False
    Public PCJ_FI_FLG As Boolean = False
    Public FLG_DrawHoroLngth As Integer = 0

    '判定用API関数
    Public Declare Function GetExitCodeProcess _
    Lib "kernel32" _
        (ByVal hProcess As Long, _
         ByRef lpExitCode As Long) As Long

    Public Declare Function OpenProcess _
    Lib "kernel32" _
        (ByVal dwDesiredAccess As Long, _
         ByVal bInheritHandle As Long, _
         ByVal dwProcessId As Long) As Long

    '構造体

    Public Structure KihonData
        Dim G_Name As String
        Dim S_Syurui As Integer
        Dim S_Sekkei As Integer
        Dim S_Hoko() As Integer     '7:桟橋走行方向 0:上下 1:左右
        Dim B_Length As Double
        Dim B_Width As Double
        Dim W_JA() As Integer       '0:用地 1:海面
        Dim Jobu_Up As Double
        Dim Jobu_Dw As Double
        Dim W_Width As Double
        Dim W_Cnd As Integer
        Dim F_Suishin As Double
        Dim B_Suishin As Double
        Dim KobaiPos() As Double
        Dim KuiCount() As Integer
        Dim T_Kui() As Double
        Dim Y_Kui() As Double
        Dim UkehariPos As Integer
        Dim HoH As Integer      '0:上下 1:左右
        Dim HoH_Moji As String
        Dim HoT As Integer
        Dim HoT_Moji As String
        Dim Suishin_HK As Integer
        Dim Bunbo As Double
        Dim alf() As Double
        Dim Jishin() As Double

        Dim Fck_u As Double
        Dim Fck_s As Double
        Dim Fck_y As Double
        Dim UDanse As Double
        Dim HDanse As Double
        Dim KDanse As Double
        Dim YDanse As Double
        Dim Ddmax As Double

        Dim Ess As Double
        Dim Fyk As Double
        Dim Fuk As Double
        Dim Esk As Double
        Dim Esps As Double
        Dim Espy As Double

        ''' <summary>
        ''' ReDim without Preserve discards earlier contents. Each array here gets two entries
        ''' (indices 0 and 1). T_Kui and Y_Kui are not sized here and need sizing before they are
        ''' indexed.
        ''' </summary>
        Sub Init()
            ReDim W_JA(1)
            ReDim KobaiPos(1)
            ReDim KuiCount(1)
            ReDim S_Hoko(1)
            ReDim Jishin(1)
            ReDim alf(1)
            G_Name = ""
            S_Syurui = 0

            Fck_u = 0.0#
            Fck_s = 0.0#
            Fck_y = 0.0#
            Ddmax = 0.0#
            UDanse = 0.0#
        End Sub
    End Structure

    Public Structure KuiSunpo
        Dim KuiCut As Integer
        Dim KuiUme As Integer
        Dim KuiTob As Integer
        Dim KuiHky As Integer
        Dim Taiyo_Nensu() As Double
        Dim Denki_Nensu() As Double
        Dim Denki_Ritsu() As Double
        ''' <summary>
        ''' Gives the three arrays two entries each and clears three of the four integer fields;
        ''' KuiCut keeps its value.
        ''' </summary>
        Sub Init()
            ReDim Taiyo_Nensu(1)
            ReDim Denki_Nensu(1)
            ReDim Denki_Ritsu(1)
            KuiUme = 0
            KuiTob = 0
            KuiHky = 0
        End Sub
    End Structure

    ''' <summary>
    ''' Copy transfers Angl, Pich, Cple and TKei from the argument; Ashk keeps this instance's
    ''' value. Init resets only Angl.
    ''' </summary>
    Public Structure HokyoData
        Dim TKei As Integer
        Dim Pich As Double
        Dim Angl As Double
        Dim Cple As Integer
        Dim Ashk As Double
        Sub Init()
            Angl = 90.0#
        End Sub
        Sub Copy(mHTK As HokyoData)
            Angl = mHTK.Angl
            Pich = mHTK.Pich
            Cple = mHTK.Cple
            TKei = mHTK.TKei
        End Sub
    End Structure

    Public Structure HariData
        Dim TKDan() As Integer      '段数
        Dim TKDN(,) As Integer      '構造種別
        Dim TKKN(,) As Integer      '構造記号
        Dim jkTK() As Double
        Dim jkBh() As Double
        Dim ykBh() As Double
        Dim PCkz() As Integer
        Dim HTK() As HokyoData
        Dim HKsm() As Double
        Dim HKss() As Double
        Dim psw As Integer

        ''' <summary>
        ''' Sizes the arrays from sw and keeps existing contents. With sw = 1, TKDan gets 3 entries,
        ''' TKDN and TKKN 3×3, and HTK 2. With sw = 0 they get 2, 2×3 and 1. ReDim Preserve may
        ''' change only the last dimension, so once TKDN or TKKN exist, calling again with a
        ''' different sw raises an error. The psw flag makes the HTK defaults apply only on the
        ''' first call, so a later re-sizing keeps values the user entered.
        ''' </summary>
        Sub Init(sw As Integer)
            ReDim Preserve TKDan(sw + 1)
            ReDim Preserve TKDN(sw + 1, 2)
            ReDim Preserve TKKN(sw + 1, 2)

            ReDim Preserve jkTK(sw + 1)
            ReDim Preserve ykBh(sw + 1)
            ReDim Preserve jkBh(sw + 1)
            ReDim Preserve PCkz(sw + 1)
            ReDim Preserve HTK(sw)

            ReDim Preserve HKsm(1)
            ReDim Preserve HKss(1)

            If psw = 0 Then
                For i As Integer = 0 To sw
                    HTK(i).Angl = 90.0#
                    HTK(i).Pich = 0.0#
                    HTK(i).Cple = 0.0#
                    HTK(i).TKei = 0.0#
                Next
                psw = 1
            End If
        End Sub
        ''' <summary>
        ''' Clones six arrays so this copy no longer shares them with mHr. The remaining array
        ''' fields keep whatever this instance already held.
        ''' </summary>
        Sub Copy_Hr(mHr As HariData)
            TKDan = CType(mHr.TKDan.Clone(), Integer())
            TKDN = CType(mHr.TKDN.Clone(), Integer(,))
            TKKN = CType(mHr.TKKN.Clone(), Integer(,))
            jkTK = CType(mHr.jkTK.Clone(), Double())
            jkBh = CType(mHr.jkBh.Clone(), Double())
            ykBh = CType(mHr.ykBh.Clone(), Double())

        End Sub
    End Structure

    Public Structure HoroData
        Dim Name As String
        Dim Aa() As Double
        Dim yu() As Double
        Dim yl() As Double
        Dim ep() As Double
        Dim Ii() As Double
        Dim wu() As Double
        Dim wl() As Double
        Dim wp() As Double
        Dim PC() As Double
        Dim Np As Integer
        Dim PCK() As PCKozai_Data
        Dim sw_Edt As Integer
        Dim PCKzi As Integer
        Dim PCKei As Integer
        Dim PCKed As Double

        ''' <summary>
        ''' sw = 0 allocates fresh arrays. Any other value keeps current contents and only ensures
        ''' the sizes: two entries per property array and 33 for PC (indices 0 to 32). PCK is sized
        ''' separately by Set_PCK.
        ''' </summary>
        Sub Init(sw As Integer)
            If sw = 0 Then
                ReDim Aa(1)
                ReDim yu(1)
                ReDim yl(1)
                ReDim ep(1)
                ReDim Ii(1)
                ReDim wu(1)
                ReDim wl(1)
                ReDim wp(1)
                ReDim PC(32)
            Else
                ReDim Preserve Aa(1)
                ReDim Preserve yu(1)
                ReDim Preserve yl(1)
                ReDim Preserve ep(1)
                ReDim Preserve Ii(1)

                ReDim Preserve wu(1)
                ReDim Preserve wl(1)
                ReDim Preserve wp(1)
                ReDim Preserve PC(32)
            End If


        End Sub
        ''' <summary>
        ''' Stores n in Np and resizes PCK to n + 1 entries, keeping existing points. Every loop
        ''' over PCK runs 0 to Np − 1, so the top slot is not read by them.
        ''' </summary>
        Sub Set_PCK(n As Integer)
            Np = n
            ReDim Preserve PCK(n)
        End Sub
        ''' <summary>
        ''' Derives entries of PC from the PCK points and from PC(0), PC(4) and PC(7), which must
        ''' already hold input values. Example: PC(0) = 600, PC(7) = 800, points (0,100), (150,100),
        ''' (200,700). This gives PC(1) = 400, PC(2) = 100, PC(8) = 0, PC(9) = 300, PC(18) = 100,
        ''' PC(20) = 100, PC(19) = 600.
        ''' </summary>
        Sub Set_Horo_PCK_Sunpo_Data()
            Dim X As Double, Y As Double
            Dim maxy As Double
            Dim Mostplussx As Double

            ' First pass finds the largest Y. X starts at the Double default of 0 and changes only
            ' when a point raises the running maximum and has a larger X. So it is the widest X
            ' among the points that set a new maximum, not among every point at that height.
            Y = 0.0#
            maxy = 0.0#
            'X方向の設定 
            For p As Integer = 0 To Np - 1
                If PCK(p).Y > maxy Then
                    maxy = PCK(p).Y
                    If PCK(p).X > X Then
                        X = PCK(p).X
                    End If
                End If
            Next
            ' PC(1) is the full width spanned by the mirrored top points, and PC(2) is half of
            ' what remains of PC(0) on each side. Example: X = 200, PC(0) = 600 gives 400 and 100.
            PC(1) = X * 2.0#
            PC(2) = (PC(0) - PC(1)) / 2.0#

            ' Second pass finds the smallest Y. Starting at 1000 means a point counts only if its
            ' Y is below 1000; if none is, Y stays 1000.
            X = 0.0#
            Y = 1000.0#
            Mostplussx = 1000.0#

            For p As Integer = 0 To Np - 1
                If PCK(p).Y < Y Then
                    Y = PCK(p).Y
                    If PCK(p).X > X Then
                        X = PCK(p).X
                    End If
                    If (PCK(p).X < Mostplussx) And (PCK(p).X <> 0.0#) Then
                        Mostplussx = PCK(p).X
                    End If
                End If
            Next

            ' Third pass looks only at points lying exactly at that smallest Y. It takes their
            ' largest X and their smallest nonzero X. If every such point has X = 0, Mostplussx
            ' stays at 1000.
            X = 0.0#
            Mostplussx = 1000.0#
            For p As Integer = 0 To Np - 1
                If PCK(p).Y = Y Then
                    Y = PCK(p).Y
                    If PCK(p).X > X Then
                        X = PCK(p).X
                    End If
                    If (PCK(p).X < Mostplussx) And (PCK(p).X <> 0.0#) Then
                        Mostplussx = PCK(p).X
                    End If
                End If
            Next
            ' PC(8) is the gap between the outermost and innermost nonzero bottom points, and
            ' PC(9) doubles the innermost one to span both mirrored sides.
            PC(6) = (PC(0) - X * 2.0#) / 2.0# + PC(4)
            PC(8) = X - Mostplussx
            PC(9) = Mostplussx * 2.0#

            ' PC(19) reduces to maxy − Y, the vertical spread between the lowest and highest
            ' points, because PC(18) = PC(7) − maxy and PC(20) = Y.
            PC(18) = PC(7) - maxy
            PC(20) = Y
            PC(19) = PC(7) - PC(18) - PC(20)
            PC(21) = 0
        End Sub
        ''' <summary>
        ''' Copies the name, counts and point settings from Horo into this instance. With sw = 0 it
        ''' also replaces every property array and PC with clones. With psw ≠ 0 it keeps five of
        ''' this instance's earlier PC entries and returns 1 if Horo's values for them differed,
        ''' otherwise 0.
        ''' </summary>
        Function HCopy(Horo As HoroData, sw As Integer, psw As Integer) As Integer
            Dim PC_sv(32) As Double
            Dim rtn As Integer

            Name = Horo.Name
            Np = Horo.Np

            '入力された端横梁PC断面の最大巾を保存
            PC_sv = PC.Clone
            ' Horo is a structure copy, but its PC array is still the caller's array. The
            ' recomputed PC entries therefore land there, and the sw = 0 branch below clones them.
            Horo.Set_Horo_PCK_Sunpo_Data()
            '要素を代入したので、再計算しても良い結果となる

            PCKzi = Horo.PCKzi
            PCKei = Horo.PCKei
            PCKed = Horo.PCKed

            ' When sw ≠ 0, PC is not replaced, so the comparison below checks PC against its own
            ' saved copy and rtn stays 0.
            If sw = 0 Then
                Aa = CType(Horo.Aa.Clone(), Double())
                yu = CType(Horo.yu.Clone(), Double())
                yl = CType(Horo.yl.Clone(), Double())
                ep = CType(Horo.ep.Clone(), Double())
                Ii = CType(Horo.Ii.Clone(), Double())

                wu = CType(Horo.wu.Clone(), Double())
                wl = CType(Horo.wl.Clone(), Double())
                wp = CType(Horo.wp.Clone(), Double())

                PC = CType(Horo.PC.Clone(), Double())

            End If
            rtn = 0

            ' Restores the five saved PC entries and rebuilds PC(14) as what remains of PC(7),
            ' floored at zero. Example: PC(7) = 1000 with saved entries 100, 150, 200 and 250
            ' gives PC(14) = 300.
            If psw <> 0 Then
                If PC(11) <> PC_sv(11) Then rtn = 1
                If PC(12) <> PC_sv(12) Then rtn = 1
                If PC(15) <> PC_sv(15) Then rtn = 1
                If PC(16) <> PC_sv(16) Then rtn = 1
                If PC(17) <> PC_sv(17) Then rtn = 1
                PC(11) = PC_sv(11)      '端横梁PC-左
                PC(12) = PC_sv(12)      '端横梁PC-右
                PC(15) = PC_sv(15)      '連結-横梁PC-左
                PC(16) = PC_sv(16)      '連結-横梁PC-右
                PC(17) = PC_sv(17)      '中詰
                PC(14) = PC(7) - (PC(11) + PC(12) + PC(15) + PC(16))
                If PC(14) < 0.0# Then PC(14) = 0.0#
            End If

            PCK_Copy(Horo)

            Return rtn
        End Function

        ''' <summary>
        ''' Resizes PCK to Horo.Np + 1 and copies each point field by field. PCKozai_Data holds only
        ''' value fields, so the copied points share nothing with Horo.
        ''' </summary>
        Sub PCK_Copy(Horo As HoroData)
            Me.PCKzi = Horo.PCKzi
            Me.PCKei = Horo.PCKei
            Me.PCKed = Horo.PCKed

            Call Me.Set_PCK(Horo.Np)

            For p As Integer = 0 To Horo.Np - 1
                Me.PCK(p).X = Horo.PCK(p).X
                Me.PCK(p).Y = Horo.PCK(p).Y
                Me.PCK(p).Kei = Horo.PCK(p).Kei
                Me.PCK(p).Aps = Horo.PCK(p).Aps
            Next
        End Sub
        ''' <summary>
        ''' Points with X = 0 count once and every other point counts twice, as a mirrored pair.
        ''' Example: X values 0, 50 and 80 give 1 + 2 + 2 = 5.
        ''' </summary>
        Function PCKzi_Count() As Integer
            Dim n As Integer = 0

            For p As Integer = 0 To Np - 1
                If PCK(p).X = 0.0# Then
                    n = n + 1
                Else
                    n = n + 2
                End If
            Next
            Return n
        End Function

        ''' <summary>
        ''' Computes area, centroid distances, inertia and section moduli in two forms. Index 0 uses
        ''' the concrete pieces alone. Index 1 also adds each PCK point's Aps scaled by Esps =
        ''' Esp/Ess − 1. sw ≠ 0 rounds intermediate values with rnd455, while sw = 0 rounds only the
        ''' final figures. Aa, yu, yl, ep, Ii, wu, wl and wp must already have two entries, from
        ''' Init.
        ''' </summary>
        Sub Cal_HoroShgn(Esp As Double, Ess As Double, sw As Integer, psw As Integer, Aps As Double)
            Dim si As Integer
            Dim abc(32) As Double
            Dim SEN(8) As Double
            Dim MENSEKI(8) As Double, ZZ1(8) As Double, YY(8) As Double
            Dim ZZ2(8) As Double

            Dim ZNA As Double, ZNB As Double, ZNC As Double, KuiA As Double
            Dim ZIKU As Double, ZI As Double, Esps As Double, YO As Double, TENB As Double
            Dim ZZ3 As Double, bu2 As Double, bu3 As Double, GO As Double
            Dim ZIKU2 As Double
            Dim ZI2 As Double, YO2 As Double, TENB2 As Double, ZN22 As Double
            Dim bu12 As Double, bu32 As Double
            Dim bu4(3) As Double


            ' Refreshes PC from PCK first, then works on the local copy abc. The adjustments to
            ' abc(16), abc(23) and abc(24) below never reach PC.
            Call Set_Horo_PCK_Sunpo_Data()
            '要素を代入したので、再計算しても良い結果となる

            For si = 0 To 31
                abc(si) = PC(si)
            Next

            '鋼管位置の入力があれば優先する
            If psw = 0 Or (psw <> 0 And Aps = 0.0#) Then
                ' Each point's Aps comes from Set_Horo_PCK_Aps_Data(PCKed) when psw = 0 or the
                ' passed Aps is zero. Otherwise every point gets the passed Aps.
                For p As Integer = 0 To Np - 1
                    PCK(p).Aps = Set_Horo_PCK_Aps_Data(Me.PCKed)
                Next
            Else
                For p As Integer = 0 To Np - 1
                    PCK(p).Aps = Aps
                Next
            End If
            '---（全セル面積の計算）---

            abc(23) = abc(12) + abc(14) + abc(15)				'ﾚﾝｶｸｷ(ｻﾝﾌﾟｲ)+ﾁｭｳﾂﾒ
            ' abc(23) sums three heights. A total within 0.0001 of abc(7) counts as zero, and
            ' abc(24) gets a nonzero remainder only when abc(23) stays positive.
            If System.Math.Abs(abc(7) - abc(23)) < 0.0001 Then abc(23) = 0.0#
            If abc(23) > 0.0# Then
                abc(24) = abc(7) - abc(16) - abc(4) - abc(5) - abc(23)	'予備ﾀﾝｸｸｷ
            Else
                abc(24) = 0.0#
            End If

            ' A zero abc(16) defaults to what remains of abc(7) after abc(4) and abc(5).
            If abc(16) = 0 Then abc(16) = abc(7) - abc(4) - abc(5)

            ' Each of the eight pieces gets an area (SEN), a lever arm from the reference face
            ' (MENSEKI) and its own inertia (ZZ1). Rectangles use b·h³/12, and the mirrored
            ' triangle pairs use 2·b·h³/36. Example, piece 1 with abc(0) = 600 and abc(16) = 300:
            ' area 180000, arm 150, own inertia 1.35e9.
            SEN(1) = abc(0) * abc(16)
            MENSEKI(1) = abc(16) / 2.0#
            ZZ1(1) = abc(0) * abc(16) ^ 3 / 12.0#

            SEN(2) = abc(15) * abc(15)
            MENSEKI(2) = abc(16) + abc(15) / 3.0#
            ZZ1(2) = 2.0# * abc(15) * abc(15) ^ 3 / 36.0#

            SEN(3) = (abc(0) - abc(17)) * abc(23)
            MENSEKI(3) = abc(16) + abc(23) / 2.0#
            ZZ1(3) = (abc(0) - abc(17)) * abc(23) ^ 3 / 12.0#

            SEN(4) = abc(12) * abc(17) / 2.0#
            MENSEKI(4) = abc(23) + abc(16) - abc(12) / 3.0#
            ZZ1(4) = abc(17) * abc(12) ^ 3 / 36.0#

            SEN(5) = abc(0) * abc(4)
            MENSEKI(5) = abc(23) + abc(16) + abc(24) + abc(4) / 2.0#
            ZZ1(5) = abc(0) * abc(4) ^ 3 / 12.0#

            SEN(6) = abc(4) * abc(4)
            MENSEKI(6) = abc(23) + abc(16) + abc(24) + abc(4) * 2.0# / 3.0#
            ZZ1(6) = 2.0# * abc(4) * abc(4) ^ 3 / 36.0#

            SEN(7) = abc(5) * (abc(0) + 2.0# * abc(4))
            MENSEKI(7) = abc(7) - abc(5) / 2.0#
            ZZ1(7) = (abc(0) + 2.0# * abc(4)) * abc(5) ^ 3 / 12.0#

            SEN(8) = abc(0) * abc(24)
            MENSEKI(8) = abc(16) + abc(23) + abc(24) / 2.0#
            ZZ1(8) = abc(0) * abc(24) ^ 3 / 12.0#

            SEN(0) = 0.0#
            MENSEKI(0) = 0.0#
            ZZ1(0) = 0.0#
            YY(0) = 0.0#
            ZZ2(0) = 0.0#

            ' Areas are divided by 100, arms by 10 and inertias by 10000, one length factor of 10
            ' applied consistently. YY is area × arm and ZZ2 is area × arm². Piece 1 from the
            ' example becomes 1800, 15 and 135000, with YY = 27000 and ZZ2 = 405000. Index 0
            ' accumulates the totals.
            For si = 1 To 8
                SEN(si) = SEN(si) / 100.0#
                MENSEKI(si) = MENSEKI(si) / 10.0#
                ZZ1(si) = ZZ1(si) / 10000.0#
                If sw <> 0 Then
                    SEN(si) = rnd455(SEN(si), 1.0#)
                    MENSEKI(si) = rnd455(MENSEKI(si), 1.0#)
                    ZZ1(si) = rnd455(ZZ1(si), 1.0#)
                End If
                YY(si) = SEN(si) * MENSEKI(si)
                ZZ2(si) = YY(si) * MENSEKI(si)
                If sw <> 0 Then
                    YY(si) = rnd455(YY(si), 1.0#)
                    ZZ2(si) = rnd455(ZZ2(si), 1.0#)
                End If
                SEN(0) = SEN(0) + SEN(si)
                ZZ1(0) = ZZ1(0) + ZZ1(si)
                YY(0) = YY(0) + YY(si)
                ZZ2(0) = ZZ2(0) + ZZ2(si)
            Next

            If sw <> 0 Then SEN(0) = rnd455(SEN(0) / 10000.0#, 4.0#) * 10000.0#
            ' The centroid is ΣA·y / ΣA. With piece 1 alone: 27000 / 1800 = 15.
            MENSEKI(0) = YY(0) / SEN(0)
            If sw <> 0 Then MENSEKI(0) = rnd455(MENSEKI(0) / 100.0#, 3.0#) * 100.0#
            ' Parallel-axis theorem: ΣA·y² + ΣI₀ − A·ȳ². With piece 1 alone: 405000 + 135000 −
            ' 1800·15² = 135000, the rectangle's own inertia, as expected.
            ZZ3 = ZZ2(0) + ZZ1(0) - (SEN(0)) * (rnd455(MENSEKI(0), 3.0#) ^ 2)

            ZNA = MENSEKI(0)
            ' ZNB is the distance from the centroid to the opposite face, on the same scale as
            ' ZNA. It is negative, so the modulus derived from it is negative too.
            ZNB = ZNA - abc(7) / 10.0#


            ' ZNC is the area-weighted mean position of the points relative to the centroid. A
            ' point with X ≠ 0 counts twice, as in PCKzi_Count. If the total Aps is zero, the
            ' Double division 0/0 yields NaN.
            KuiA = 0.0#
            ZIKU2 = 0.0#
            For si = 0 To Np - 1
                ZIKU = abc(7) - PCK(si).Y
                ZIKU = ZNA - ZIKU / 10.0#
                If PCK(si).X = 0.0# Then
                    KuiA = KuiA + PCK(si).Aps / 100.0#
                    ZIKU2 = ZIKU2 + PCK(si).Aps / 100.0# * ZIKU
                Else
                    KuiA = KuiA + 2.0# * PCK(si).Aps / 100.0#
                    ZIKU2 = ZIKU2 + 2.0# * PCK(si).Aps / 100.0# * ZIKU
                End If
            Next
            ZNC = ZIKU2 / KuiA

            ' Moduli are inertia divided by each distance. With sw ≠ 0, the inertia is first
            ' reduced by 1e8, passed through KetaMarume with 3, then scaled back, and the
            ' distances are rounded only afterwards.
            If sw = 0 Then
                ZI = rnd455(SEN(0), 0.0#)
                TENB = rnd455(ZZ3 / ZNA, 0.0#)
                YO = rnd455(ZZ3 / ZNB, 0.0#)
                TENB2 = rnd455(ZZ3 / ZNC, 0.0#)
                ZZ3 = rnd455(ZZ3, 0.0#)
                ZNA = rnd455(ZNA, 1.0#)
                ZNB = ZNA - abc(7) / 10.0#
                ZNB = rnd455(ZNB, 1.0#)
                ZNC = rnd455(ZNC, 1.0#)
            Else
                ZI = SEN(0)
                ZZ3 = KetaMarume((ZZ3 / (100.0# * 1000.0# * 1000.0#)), 3) * (100.0# * 1000.0# * 1000.0#)
                TENB = rnd455(ZZ3 / ZNA, 0.0#)
                YO = rnd455(ZZ3 / ZNB, 0.0#)
                TENB2 = rnd455(ZZ3 / ZNC, 0.0#)
                ZNA = rnd455(ZNA, 1.0#)
                ZNB = rnd455(ZNB, 1.0#)
                ZNC = rnd455(ZNC, 1.0#)
            End If
            ' Esp and Ess are passed by value, so these defaults stay local. With the defaults,
            ' Esps is 200/33 − 1 ≈ 5.06 before rnd455.
            If Esp = 0.0# Then Esp = 200.0#
            If Ess = 0.0# Then Ess = 33.0#

            Esps = Esp / Ess - 1.0#
            Esps = rnd455(Esps, 3.0#)

            ' Adds the transformed point areas onto SEN(0), YY(0) and ZZ2(0), which still hold the
            ' concrete totals. Arms here are measured from the reference face, (abc(7) − Y)/10,
            ' the same origin as the pieces' MENSEKI values.
            For si = 0 To Np - 1
                ZIKU = abc(7) - PCK(si).Y
                ZIKU = ZIKU / 10.0#
                If PCK(si).X = 0.0# Then

                    bu4(0) = bu4(0) + Esps * PCK(si).Aps / 100.0#
                    bu4(1) = bu4(1) + Esps * PCK(si).Aps / 100.0# * ZIKU
                    bu4(2) = bu4(2) + Esps * PCK(si).Aps / 100.0# * ZIKU * ZIKU

                    SEN(0) = SEN(0) + Esps * PCK(si).Aps / 100.0#
                    YY(0) = YY(0) + Esps * PCK(si).Aps / 100.0# * ZIKU
                    ZZ2(0) = ZZ2(0) + Esps * PCK(si).Aps / 100.0# * ZIKU * ZIKU

                Else

                    bu4(0) = bu4(0) + 2.0# * Esps * PCK(si).Aps / 100.0#
                    bu4(1) = bu4(1) + 2.0# * Esps * PCK(si).Aps / 100.0# * ZIKU
                    bu4(2) = bu4(2) + 2.0# * Esps * PCK(si).Aps / 100.0# * ZIKU * ZIKU

                    SEN(0) = SEN(0) + 2.0# * Esps * PCK(si).Aps / 100.0#
                    YY(0) = YY(0) + 2.0# * Esps * PCK(si).Aps / 100.0# * ZIKU
                    ZZ2(0) = ZZ2(0) + 2.0# * Esps * PCK(si).Aps / 100.0# * ZIKU * ZIKU

                End If
            Next
            ' The points contribute only area × arm² and no own inertia, so ZZ1(0) still carries
            ' the concrete pieces' own inertia alone.
            MENSEKI(0) = YY(0) / SEN(0)
            ZN22 = ZZ2(0) + ZZ1(0) - (SEN(0)) * (rnd455(MENSEKI(0), 3.0#) ^ 2)
            bu2 = MENSEKI(0)
            bu3 = bu2 - abc(7) / 10.0#

            ' Same weighted point position as ZNC, but measured from the new centroid bu2.
            KuiA = 0.0#
            ZIKU2 = 0.0#
            For si = 0 To Np - 1
                ZIKU = abc(7) - PCK(si).Y
                ZIKU = bu2 - ZIKU / 10.0#
                If PCK(si).X = 0.0# Then
                    KuiA = KuiA + PCK(si).Aps / 100.0#
                    ZIKU2 = ZIKU2 + PCK(si).Aps / 100.0# * ZIKU
                Else
                    KuiA = KuiA + 2.0# * PCK(si).Aps / 100.0#
                    ZIKU2 = ZIKU2 + 2.0# * PCK(si).Aps / 100.0# * ZIKU
                End If
            Next
            bu12 = ZIKU2 / KuiA

            ZI2 = rnd455(SEN(0), 0.0#)

            ' Same rounding split as before: sw ≠ 0 passes the inertia through KetaMarume at the
            ' 1e8 scale.
            If sw = 0 Then
                ZN22 = rnd455(ZN22, 0.0#)
            Else
                ZN22 = KetaMarume((ZN22 / (100.0# * 1000.0# * 1000.0#)), 3) * (100.0# * 1000.0# * 1000.0#)
            End If
            YO2 = rnd455(ZN22 / bu2, 0.0#)
            bu32 = rnd455(ZN22 / bu3, 0.0#)
            GO = rnd455(ZN22 / bu12, 0.0#)

            ' bu3 is rebuilt from the rounded bu2, so yu(1) − yl(1) stays exactly abc(7)/10.
            bu2 = rnd455(bu2, 1.0#)
            bu3 = bu2 - abc(7) / 10.0#
            bu3 = rnd455(bu3, 1.0#)
            bu12 = rnd455(bu12, 1.0#)

            ' Index 0 receives the concrete-only results and index 1 the results including the
            ' transformed points.
            Me.Aa(0) = ZI
            Me.yu(0) = ZNA
            Me.yl(0) = ZNB
            Me.ep(0) = ZNC
            Me.Ii(0) = ZZ3

            Me.wu(0) = TENB
            Me.wl(0) = YO
            Me.wp(0) = TENB2

            Me.Aa(1) = ZI2
            Me.yu(1) = bu2
            Me.yl(1) = bu3
            Me.ep(1) = bu12
            Me.Ii(1) = ZN22
            Me.wu(1) = YO2
            Me.wl(1) = bu32
            Me.wp(1) = GO

        End Sub

    End Structure

    Public Structure GridofHoroLen
        Dim SL As Double
        Dim GL As Double
        Dim KS As Double
        Dim Ny As Integer
        Dim p1 As Integer
        Dim p2 As Integer
        Dim L() As Double
        Dim P() As Double
        Dim Q() As Double
        Dim R() As Double
        Dim YHnsn() As Double
        ''' <summary>
        ''' sw = 0 clears p1 and p2 and allocates fresh two-entry arrays. Any other value keeps the
        ''' current contents and only ensures those sizes.
        ''' </summary>
        Sub Init(sw As Integer)
            If sw = 0 Then
                p1 = 0
                p2 = 0
                ReDim L(1)
                ReDim P(1)
                ReDim Q(1)
                ReDim R(1)
                ReDim YHnsn(1)
            Else
                ReDim Preserve L(1)
                ReDim Preserve P(1)
                ReDim Preserve Q(1)
                ReDim Preserve R(1)
                ReDim Preserve YHnsn(1)
            End If

        End Sub
    End Structure

    Public Structure UkeLenData
        Dim a As Double
        Dim b As Double
        Dim c As Double
        Dim SKj() As Double
        ''' <summary>
        ''' SKj gets three entries; sw = 0 discards old values, any other value keeps them.
        ''' </summary>
        Sub Init(sw As Integer)
            If sw = 0 Then
                ReDim SKj(2)
            Else
                ReDim Preserve SKj(2)
            End If
        End Sub
    End Structure

    Public Structure UkehariData
        Dim Np As Integer
        Dim Dn() As UkeLenData
        Dim tsw() As Integer
        Dim d() As Double
        Dim e() As Double
        Dim a() As Double

        ''' <summary>
        ''' Sizes tsw, d and e to two entries. PCData.Init sizes a to nine, and Dn is not sized
        ''' here.
        ''' </summary>
        Sub Init()
            ReDim tsw(1)
            ReDim d(1)
            ReDim e(1)
        End Sub
    End Structure

    Public Structure YokohariData
        Dim B0() As Double
        Dim B1() As Double
        Dim H0() As Double
        Dim H1() As Double
        Dim H2() As Double
        Dim H3() As Double
        Dim sw_Ktkn As Integer
        Sub Init()
            ReDim B0(1)
            ReDim B1(1)
            ReDim H0(1)
            ReDim H1(1)
            ReDim H2(1)
            ReDim H3(1)
            sw_Ktkn = 0
        End Sub
    End Structure

    Public Structure PreStressData
        Dim T_Kei() As Integer
        Dim K_Kei() As Integer
        Dim K_Apk() As Double
        Dim HHons() As Integer
        Dim KOryk() As Double  'テンドンハリ位置での緊張力	
        Dim InKyd() As Double
        Dim SKOyk() As Double
        Dim S_Oyk() As Double          'ＳＳテンドンハリ位置での緊張力
        Dim S_Kyd() As Double         'ＳＳテンドンハリ位置での緊張直後応力(縁)
        Dim ykTks() As Double         'ＳＳ曲げモーメントに対するコンクリート断面積

        Dim R_Rls() As Double     'リラクセーションによる損失
        Dim R_KEc() As Double     '弾性変形 
        Dim R_Crp() As Double     'クリープによる損失
        Dim R_Eps() As Double     '乾燥による損失

        Dim D_Nsu As Integer
        Dim P_Rls As Double       'リラクセーションによる損失			
        Dim K_Rls As Double       'リラクセーション係数  
        Dim P_KEc As Double       '弾性変形による損失
        Dim T_Mss As Double
        Dim swMss As Integer
        Dim PC_Mk As Double
        Dim PC_IK As Double
        Dim T_SET As Double
        Dim Z_Crp As Double       'クリープ係数 φ	
        Dim Z_Eps As Double       '乾燥収縮（ひずみ）	

        Dim YkkTnb As Integer     'ＳＳ用	
        Dim sw_K_Apk As Integer
        ''' <summary>
        ''' HHons gets three entries and the other arrays two. swMss is set to 1 and D_Nsu to 90; no
        ''' other scalar is reset.
        ''' </summary>
        Sub Init()
            ReDim T_Kei(1)
            ReDim K_Kei(1)
            ReDim K_Apk(1)
            ReDim HHons(2)
            ReDim KOryk(1)     'テンドンハリ位置での緊張力	
            ReDim InKyd(1)
            ReDim SKOyk(1)
            ReDim S_Oyk(1)          'ＳＳテンドンハリ位置での緊張力
            ReDim S_Kyd(1)         'ＳＳテンドンハリ位置での緊張直後応力(縁)
            ReDim R_Rls(1)     'リラクセーションによる損失
            ReDim R_KEc(1)     '弾性変形 
            ReDim R_Crp(1)     'クリープによる損失
            ReDim R_Eps(1)     '乾燥による損失
            ReDim ykTks(1)         'ＳＳ曲げモーメントに対するコンクリート断面積
            swMss = 1
            D_Nsu = 90
        End Sub

    End Structure


    Public Structure KurumaDomeData
        Dim Haba As Double
        Dim Tksa As Double
        Dim sw() As Integer
        Dim Pos() As Double

        Sub Init()
            ReDim sw(3)
            ReDim Pos(3)
        End Sub
    End Structure

    Public Structure KozaiData
        Dim PCKz() As Integer
        Dim TKKn(,) As Integer
        ''' <summary>
        ''' Fills both entries of PCKz and all 2×3 entries of TKKn with 1, so a fresh instance
        ''' starts with every flag set.
        ''' </summary>
        Sub Init()
            Dim Somo As Integer

            ReDim PCKz(1)
            ReDim TKKn(1, 2)
            For Somo = 0 To 1
                PCKz(Somo) = 1
                For somo1 As Integer = 0 To 2
                    TKKn(Somo, somo1) = 1
                Next
            Next

        End Sub
    End Structure

    Public Structure UkeHari_Data
        Dim np As Integer
        Dim L() As Double
        Dim B() As Double
        Dim H() As Double
        Dim B_Atsu As Double
        Dim HosoAtsu As Double
        ''' <summary>
        ''' Gives B, L and H 201 entries each; np is left unchanged.
        ''' </summary>
        Sub Init()
            ReDim B(200)
            ReDim L(200)
            ReDim H(200)
        End Sub
    End Structure

    Public Structure Hari_Sgn_Data
        Dim np() As Integer
        Dim Hr() As HariData
        Dim sw_TKK As Integer
        ''' <summary>
        ''' Resizes Hr to n + 1 entries and passes sw on to each HariData.Init. Only indices 0 to n
        ''' − 1 are initialized; index n is sized but not passed through Init.
        ''' </summary>
        Sub Init_Hr(n As Integer, sw As Integer)
            ReDim Preserve Hr(n)
            For i As Integer = 0 To n - 1
                Hr(i).Init(sw)
            Next
        End Sub
    End Structure

    Public Structure PCData
        Dim Hr As UkeHari_Data
        Dim Horo() As HoroData
        Dim Horo_T As HoroData
        Dim sw_Uke As Integer
        Dim sw_Hro As Integer
        Dim sw_Hrs As Integer
        Dim Ukehari As UkehariData
        Dim YkoKeta As YokohariData
        Dim Tifuku() As TifukuData
        Dim PStress As PreStressData
        Dim HosoAtsu As Double

        Dim HoroName As String
        Dim HoroCnt As Integer
        Dim UkeDan As Integer

        Dim WM_Hba As Double
        Dim C_KTKn As Integer
        Dim U_Gnma As Double
        Dim H_Gnma As Double
        Dim K_Gnma As Double
        Dim T_Gnma As Double
        Dim Hoso_Gnma As Double
        Dim CS_Gnma As Double
        Dim CS_sw() As Integer
        Dim CS_Ps() As Double
        Dim CS_b As Double
        Dim CS_h As Double
        Dim Pos As Integer
        Dim dw_yk() As Double
        Dim bw_yk As Double

        Dim Bm_o() As HariData
        Dim RC() As Hari_Sgn_Data
        Dim HTK_o() As HokyoData
        Dim HTK As HokyoData
        Dim PCBnd() As Double

        Dim Alph_p As Double
        Dim Beta_p As Double
        Dim sw_UkeHri() As Integer

        Dim PJhh() As Integer
        Dim PJht() As Integer

        Dim Rin() As TKju_PC_Data

        ''' <summary>
        ''' Builds a unique name for entry n from entry m's name. It strips a trailing "(number)"
        ''' and takes one more than the highest number found on matching names in the scanned range.
        ''' Example: base "AB(2)" with "AB(3)" in range gives "AB(4)"; a base without parentheses
        ''' gets "(1)" if no match carries a number.
        ''' </summary>
        Sub Set_Horo_Name(m As Integer, n As Integer)

            Dim m1 As Integer
            Dim instr As Integer
            Dim bnum As Integer

            Moji = Me.Horo(m).Name

            '末尾の「(番号)」を除いた名称を取り出す
            If Mid$(Moji, Len(Moji), 1) = ")" Then
                ' Scans back from the character before the closing parenthesis to the nearest "(",
                ' leaving bnum as the length of the text before it.
                instr = 0
                For m1 = Len(Moji) - 1 To 1 Step -1
                    If Mid$(Moji, m1, 1) = "(" Then
                        bnum = m1 - 1
                        Exit For
                    End If
                    instr = instr + 1
                Next
                Moji = Mid$(Moji, 1, bnum)

            Else
                bnum = Len(Moji)

            End If
            Dim nm As Integer = 0

            instr = instr + 1

            ' Compares only the first bnum characters, so any name starting with the same text and
            ' ending in ")" takes part.
            For m1 = HoroNumber To (HoroNumber + HoroCstmNm) - 1

                If (Moji = Mid$(Me.Horo(m1).Name, 1, bnum)) Then
                    If (Mid$(Me.Horo(m1).Name, Len(Me.Horo(m1).Name), 1) = ")") Then

                        ' Reads the characters between "(" and the final ")". For "AB(3)": start
                        ' 4, length 5 − 1 − 3 = 1, giving "3". Val returns 0 for non-numeric text,
                        ' which never raises nm.
                        Dim k2 As Integer = Val(Mid$(Me.Horo(m1).Name, bnum + 2, Len(Me.Horo(m1).Name) - 1 - (bnum + 1)))
                        If k2 > nm Then
                            nm = k2
                        End If
                    End If
                End If

            Next
            Me.Horo(n).Name = Moji & "(" & nm + 1 & ")"
        End Sub
        ''' <summary>
        ''' Copies entry m into entry n element by element, so n keeps its own arrays instead of
        ''' sharing m's. n's property arrays need at least two entries and its PC array 33
        ''' beforehand. sw_Edt is set to 1 on the copy.
        ''' </summary>
        Sub Copy_HoroData(m As Integer, n As Integer)
            Me.Horo(n).Name = Me.Horo(m).Name
            Me.Horo(n).sw_Edt = 1
            Me.Horo(n).PCKzi = Me.Horo(m).PCKzi
            Me.Horo(n).PCKei = Me.Horo(m).PCKei
            Me.Horo(n).PCKed = Me.Horo(m).PCKed

            For k As Integer = 0 To 1

                Me.Horo(n).Aa(k) = Me.Horo(m).Aa(k)
                Me.Horo(n).yu(k) = Me.Horo(m).yu(k)
                Me.Horo(n).yl(k) = Me.Horo(m).yl(k)
                Me.Horo(n).ep(k) = Me.Horo(m).ep(k)
                Me.Horo(n).Ii(k) = Me.Horo(m).Ii(k)

                Me.Horo(n).wu(k) = Me.Horo(m).wu(k)
                Me.Horo(n).wl(k) = Me.Horo(m).wl(k)
                Me.Horo(n).wp(k) = Me.Horo(m).wp(k)

            Next

            For k As Integer = 0 To 32
                Me.Horo(n).PC(k) = Me.Horo(m).PC(k)
            Next

            Me.Horo(n).Np = Me.Horo(m).Np
            ' Set_PCK resizes n's point array to fit before the point-by-point copy.
            Me.Horo(n).Set_PCK(Me.Horo(m).Np)
            For k As Integer = 0 To Me.Horo(n).Np - 1
                Me.Horo(n).PCK(k).X = Me.Horo(m).PCK(k).X
                Me.Horo(n).PCK(k).Y = Me.Horo(m).PCK(k).Y
                Me.Horo(n).PCK(k).Kei = Me.Horo(m).PCK(k).Kei
                Me.Horo(n).PCK(k).Aps = Me.Horo(m).PCK(k).Aps
            Next
        End Sub

        ''' <summary>
        ''' Sizes the arrays and initializes child structures. RC gets two entries, but their np and
        ''' Hr arrays are set later by Sanbashi_Data.Set_PC_Init_Hr. Both Bm_o entries use Init(0),
        ''' giving two-entry arrays and one HTK entry.
        ''' </summary>
        Sub Init()
            ReDim Tifuku(1)
            ReDim dw_yk(1)
            ReDim Ukehari.a(8)
            ReDim Rin(1)
            Call Hr.Init()
            Call Ukehari.Init()
            Call YkoKeta.Init()
            Call PStress.Init()

            ReDim Bm_o(1)
            ReDim RC(1)
            ReDim HTK_o(3)
            Call HTK.Init()
            Dim Sm As Integer
            For Sm = 0 To 1
                Call Bm_o(Sm).Init(0)
            Next
            ReDim PCBnd(0)

            sw_Hro = 0
            Call Horo_T.Init(0)


            ReDim CS_sw(3)
            ReDim CS_Ps(3)
            ReDim sw_UkeHri(1)
        End Sub

    End Structure

    Public Structure JobukoData
        Dim PC As PCData
        Dim pHH As Integer
        Dim pHT As Integer

        Sub Init()
            ' Delegates to PCData.Init.
            Call PC.Init()
        End Sub
    End Structure

    Public Structure GairyokuData
        Dim yHH As Integer
        Dim yHT As Integer
        Dim PYhh() As Double
        Dim PYht() As Double

        Dim Setgn As Double
        Dim Kenin As Double
        Dim FKaju As Double
        Dim F_Kju(,) As Double
        Dim Wm As Double
        Dim Hm As Double

        Dim KT_Name(,) As String
        Dim Qu As Double
        Dim Jo_Kju() As Double

        Dim sw_yat As Integer
        Dim sw_ycl As Integer
        ''' <summary>
        ''' KT_Name and F_Kju become 2×4, Jo_Kju gets two entries, and PYhh and PYht get 22 each.
        ''' Three scalars are cleared.
        ''' </summary>
        Sub Init()
            ReDim KT_Name(1, 3)
            ReDim F_Kju(1, 3)
            ReDim Jo_Kju(1)
            ReDim PYhh(21)
            ReDim PYht(21)
            Setgn = 0.0#
            Kenin = 0.0#
            FKaju = 0.0#
        End Sub
    End Structure

    Public Structure TK_HariData
        Dim Ns As Integer
        Dim DDx() As Double
        Dim Dpp() As Double
        ''' <summary>
        ''' Allocates n + 1 entries each for DDx and Dpp, all zero.
        ''' </summary>
        Sub Init(n As Integer)
            ReDim DDx(n)
            ReDim Dpp(n)

            For Somo As Integer = 0 To n
                DDx(Somo) = 0.0#
                Dpp(Somo) = 0.0#
            Next

        End Sub

    End Structure


    Public TKMAX As Integer = 100
    Public Structure TKData
        Dim sw_h() As Integer
        Dim Sers As Integer
        Dim KntJ As Integer
        Dim ALTK As Double
        Dim STTK As Double
        Dim sw_CalB As Integer
        Dim sw_CalBkj As Integer
        Dim sw_EKptnB As Integer
        Dim sw_TKptnB As Integer

        Dim Name As String
        Dim TK_leng() As Double
        Dim Sk_Ds_Et() As Integer
        Dim Sk_Ds_Ek() As Integer
        Dim TKh() As TK_HariData
        Dim TKp() As TK_HariData
        ''' <summary>
        ''' Sizes the small arrays to two entries. TKh and TKp each get two TK_HariData entries, and
        ''' each of those holds 101-entry DDx and Dpp arrays.
        ''' </summary>
        Sub Init()
            ReDim sw_h(1)
            ReDim TK_leng(1)
            ReDim Sk_Ds_Ek(1)
            ReDim Sk_Ds_Et(1)
            ReDim TKh(1)
            ReDim TKp(1)
            For i As Integer = 0 To 1
                TKh(i).Init(100)
                TKp(i).Init(100)
            Next
        End Sub
        ''' <summary>
        ''' Clones every array so the copy does not share storage with TKm. Writes go into Me.TKh(0
        ''' to 1) and Me.TKp(0 to 1), so Init (or an equal sizing) must have run on this instance
        ''' first.
        ''' </summary>
        Sub Copy(TKm As TKData)
            Me.sw_h = CType(TKm.sw_h.Clone(), Integer())
            Me.Sers = TKm.Sers
            Me.KntJ = TKm.KntJ
            Me.sw_CalB = TKm.sw_CalB
            Me.sw_CalBkj = TKm.sw_CalBkj
            Me.sw_EKptnB = TKm.sw_EKptnB
            Me.sw_TKptnB = TKm.sw_TKptnB
            Me.ALTK = TKm.ALTK
            Me.STTK = TKm.STTK
            Me.Name = TKm.Name
            Me.TK_leng = CType(TKm.TK_leng.Clone(), Double())
            Me.Sk_Ds_Et = CType(TKm.Sk_Ds_Et.Clone(), Integer())
            Me.Sk_Ds_Ek = CType(TKm.Sk_Ds_Ek.Clone(), Integer())
            For si As Integer = 0 To 1
                Me.TKh(si).Ns = TKm.TKh(si).Ns
                Me.TKh(si).DDx = CType(TKm.TKh(si).DDx.Clone(), Double())
                Me.TKh(si).Dpp = CType(TKm.TKh(si).Dpp.Clone(), Double())
                Me.TKp(si).Ns = TKm.TKp(si).Ns
                Me.TKp(si).DDx = CType(TKm.TKp(si).DDx.Clone(), Double())
                Me.TKp(si).Dpp = CType(TKm.TKp(si).Dpp.Clone(), Double())
            Next
        End Sub
    End Structure


    Public Structure KMAWS_Data
        Dim Kke(,) As Integer
        Dim Kss(,) As Integer
        Sub Init()
            ' Kke becomes 7×16 and Kss 6×16, all zero.
            ReDim Kke(6, 15)
            ReDim Kss(5, 15)
        End Sub
    End Structure

    Public Structure KMAWS_YKKT_Data
        Dim Kke(,) As Integer
        Dim Kss(,) As Integer
        Sub Init()
            ' Both tables become 3×4, all zero.
            ReDim Kke(2, 3)
            ReDim Kss(2, 3)
        End Sub
    End Structure
    Public Structure KTDMN_Data
        Dim M(,) As Double
        Dim S(,) As Double
        ''' <summary>
        ''' The parameterless form always allocates fresh 4×2 tables of zeros.
        ''' </summary>
        Sub Init()
            ReDim M(3, 1)
            ReDim S(3, 1)
        End Sub
        ''' <summary>
        ''' Keeps existing values unless sw ≠ 0, in which case every cell of both 4×2 tables is set
        ''' to zero.
        ''' </summary>
        Sub Init(sw As Integer)
            ReDim Preserve M(3, 1)
            ReDim Preserve S(3, 1)
            If sw <> 0 Then
                For i1 As Integer = 0 To 3
                    For i2 As Integer = 0 To 1
                        M(i1, i2) = 0.0#
                        S(i1, i2) = 0.0#
                    Next
                Next
            End If

        End Sub

    End Structure

    Public Structure Cal_Joken_Data
        Dim KuiTop As Integer
        Dim JijuSW As Integer
        Dim KuiBne As Integer
        Dim Seko_H As Integer

        Dim Naka_H As Integer
        Dim sw_smsl As Integer

        '杭名称追加
        Dim sw_KuiNm As Integer
        Dim KNHH As Integer
        Dim KSHH() As Double

        Dim KNHT As Integer
        Dim KSHT() As Double

        Dim sw_EK_Jkj As Integer
        Dim sw_EK_Ykj As Integer

        Dim sw_Etptn As Integer
        Dim sw_HoroH As Integer

        Dim sw_GShgn As Integer
        Dim sw_GRptn As Integer

        Dim sw_Cal_TK As Integer
        Dim Sw_SetPVl As Integer
        Dim sw_TK_KBR As Integer
        Dim sw_KBR_mx As Integer

        Dim sw_min_TK As Integer
        Dim sw_max_TK As Integer
        'sw_SykSgn = 0  照査なし
        'sw_SykSgn = 1  照査あり
        Dim sw_SykSgn() As Integer
        Dim sw_SykWmb() As Integer
        Dim sw_SykCkb() As Integer
        Dim sw_EDT_HR() As Integer

        Dim sw_Kt_TKK As Integer
        Dim sw_SktKju As Integer

        Dim sw_SelSyk As Integer
        Dim sw_SelEKT As Integer
        Dim sw_EktPos As Integer
        Dim sw_HriSdn As Integer
        Dim sw_CalSdn As Integer
        Dim CaseName(,) As String

        Dim sw_SykPst As Integer

        Dim sw_Ykt_dx As Integer

        Dim KYT As KMAWS_YKKT_Data
        Dim Keta As Integer
        Dim SykKeta As Integer
        Dim sw_Cal_As As Integer
        Dim sw_Prn_Hr() As Integer

        ''' <summary>
        ''' Clears the listed scalars, sizes the flag arrays (two entries for sw_EDT_HR, three for
        ''' the sw_Syk and sw_Prn_Hr arrays) and makes CaseName 2×5. KYT is sized through its own
        ''' Init.
        ''' </summary>
        Sub Init()
            KuiTop = 0
            JijuSW = 0
            KuiBne = 0
            Seko_H = 0

            sw_KuiNm = 0

            ReDim sw_EDT_HR(1)
            ReDim Me.CaseName(1, 4)

            Keta = 0
            sw_Cal_As = 0


            KYT.Init()
            sw_KBR_mx = 0

            sw_SykPst = 0

            ReDim sw_SykSgn(2)
            ReDim sw_SykWmb(2)
            ReDim sw_SykCkb(2)

            ReDim sw_Prn_Hr(2)

            sw_HoroH = 0


        End Sub
    End Structure

    Public Structure EikyoSen_Data
        Dim sw_EK_Ptn() As Integer
        Dim sw_TK_Ptn() As Integer

        ''' <summary>
        ''' Gives both arrays two entries, each set to 0.
        ''' </summary>
        Sub Init()
            ReDim sw_EK_Ptn(1)
            ReDim sw_TK_Ptn(1)
            For ii As Integer = 0 To 1
                sw_EK_Ptn(ii) = 0
                sw_TK_Ptn(ii) = 0
            Next
        End Sub

    End Structure

    Public Structure Genk_Data
        Dim GanmaF(,,) As Double
        Dim GanmaM(,) As Double
        Dim GanmaI(,) As Double    '設計部材5種＋フーチング
        Dim GanmaB(,) As Double    '水平力の種類FS=１ RS=2 PS=3
        Dim sw_SykRnt(,) As Integer
        Dim sw_Wlim As Integer
        Dim sw_SelKBR As Integer
        Dim sw_Syk_sg As Integer
        Dim sw_SykMsg As Integer

        Dim WlimS() As Double
        Dim WlimU() As Double
        Dim EpF() As Double

        Dim TKsg As Double
        Dim Ks_PC As Double
        Dim Ks_NC As Double
        Dim Ks_MC As Double
        Dim mdK2 As Double

        Dim Cal_Gk(,) As Integer

        Dim SW_NaCl As Integer

        Dim W_B() As Double
        Dim W_C() As Double
        Dim Ganmacb() As Double '部分係数
        Dim Betae() As Double
        Dim Ganmae() As Double
        Dim Cb_C() As Double
        Dim Cb_Ck() As Double
        Dim Cb_Sk() As Double
        Dim Clim() As Double
        Dim C0() As Double
        Dim Ci() As Double
        Dim D0() As Double
        Dim SW_DKCAL As Integer
        Dim SW_DDCAL As Integer
        Dim Dk() As Double
        Dim Kk_a() As Double
        Dim Ganmasp() As Double
        Dim SW_Ckval() As Integer
        Dim Ganmacl As Double
        Dim sw_HkyCl(,) As Integer
        Dim Depd() As Double
        Dim C_ep() As Double
        Dim D_Fd() As Double
        Dim C__F() As Double
        Dim sw_TKhg As Integer


        Dim SumKm() As Double
        Dim sw_Cmve() As Integer
        Dim sw_SG_case As Integer
        Dim sw_RntNjp As Integer        '計算要否制御スイッチ
        Dim sw_SdnSyk As Integer


        Dim sw_CalSgh() As Integer

        Dim Sgsw() As Integer

        ''' <summary>
        ''' Sizes the factor tables and per-case arrays. All 13 Sgsw entries and all 3×2 sw_SykRnt
        ''' entries start at 1, so checks default to enabled; sw_RntNjp starts at 0.
        ''' </summary>
        Sub Init()
            ReDim GanmaF(1, 14, 3)
            ReDim GanmaM(1, 2)
            ReDim GanmaB(2, 3)

            ReDim GanmaI(1, 5)

            ReDim Cal_Gk(3, 4)

            ReDim sw_CalSgh(3)


            ReDim WlimS(1)
            ReDim WlimU(2)
            ReDim EpF(2)

            ReDim W_B(2)

            ReDim W_C(2)
            ReDim Ganmacb(2) '部分係数
            ReDim Betae(2)
            ReDim Ganmae(2)
            ReDim Cb_C(2)
            ReDim Cb_Ck(2)
            ReDim Cb_Sk(2)
            ReDim Clim(2)
            ReDim C0(2)
            ReDim D0(2)
            ReDim Dk(2)
            ReDim Kk_a(2)
            ReDim Ganmasp(2)
            ReDim SW_Ckval(2)
            ReDim Ci(2)

            ReDim sw_HkyCl(2, 1)

            ReDim Depd(2)
            ReDim C_ep(2)
            ReDim D_Fd(2)
            ReDim C__F(2)

            ReDim SumKm(1)
            ReDim sw_Cmve(1)

            sw_SelKBR = 0
            sw_Syk_sg = 0
            sw_SykMsg = 0

            ' Sgsw has entries 0 to 12, and the loop below sets every one of them.
            ReDim Sgsw(12)

            For i As Integer = 0 To 12
                Sgsw(i) = 1
            Next
            ReDim sw_SykRnt(2, 1)

            For i As Integer = 0 To 2
                For ii As Integer = 0 To 1
                    sw_SykRnt(i, ii) = 1
                Next
            Next

            sw_RntNjp = 0


        End Sub
    End Structure

    Public Structure Sanbashi_Data
        Dim Kihon As KihonData
        Dim Num() As Integer
        Dim KuiSun As KuiSunpo
        Dim Jobuko As JobukoData
        Dim Horo() As GridofHoroLen
        Dim HoroNum As Integer
        Dim HNum As Integer
        Dim GPw As GairyokuData
        Dim TK() As TKData
        Dim TKNum As Integer

        Dim KpHK() As KMAWS_Data

        Dim DSk As KTDMN_Data_SSKT
        Dim DUk As KTDMN_Data_SSKT
        Dim DHT() As KTDMN_Data_SSKT
        Dim DHH() As KTDMN_Data_SSKT

        Dim Cal As Cal_Joken_Data
        Dim Ekn As EikyoSen_Data
        Dim Gnk As Genk_Data
        Dim Kt_Num As Integer
        Dim Kt_Kui() As KtlogKuiSunData
        Dim PC_Num As Integer
        Dim PC_Kzi() As KtlogPCkozaiData
        Dim sw_cpy_Kui() As Integer
        Dim sw_cpy_Fsk() As Integer
        Dim sw_cpy_Dos() As Integer
        Dim sw_cpy_Gyk() As Integer
        Dim sw_cpy_Cal() As Integer

        Dim Nm_cpy_Kui() As Integer
        Dim Nm_cpy_Fsk() As Integer
        Dim Nm_cpy_Dos() As Integer
        Dim Nm_cpy_Gyk() As Integer
        Dim Nm_cpy_Cal() As Integer
        ''' <summary>
        ''' Clears the copy-flag arrays, then initializes every child structure. Jobuko.Init runs
        ''' before Set_PC_Init_Hr can use Jobuko.PC.RC, and Redim_KT_DMN_Hr_Data runs before DUk.KP
        ''' and DSk.KP are read there. TKNum returns to 0.
        ''' </summary>
        Sub Init()
            ReDim sw_cpy_Kui(1)
            ReDim Nm_cpy_Kui(1)
            ReDim sw_cpy_Dos(1)
            ReDim Nm_cpy_Dos(1)
            ReDim sw_cpy_Fsk(3)
            ReDim Nm_cpy_Fsk(3)
            ReDim sw_cpy_Gyk(3)
            ReDim Nm_cpy_Gyk(3)
            ReDim sw_cpy_Cal(1)
            ReDim Nm_cpy_Cal(1)

            sw_cpy_Kui(0) = 0
            sw_cpy_Kui(1) = 0
            sw_cpy_Fsk(0) = 0
            sw_cpy_Fsk(1) = 0
            sw_cpy_Fsk(2) = 0
            sw_cpy_Fsk(3) = 0
            sw_cpy_Dos(0) = 0
            sw_cpy_Dos(1) = 0
            sw_cpy_Gyk(0) = 0
            sw_cpy_Gyk(1) = 0
            sw_cpy_Gyk(2) = 0
            sw_cpy_Gyk(3) = 0
            sw_cpy_Cal(0) = 0
            sw_cpy_Cal(1) = 0


            ReDim Num(1)

            Kihon.Init()      '基本形状
            KuiSun.Init()    '杭寸法
            Jobuko.Init()
            GPw.Init()
            Cal.Init()

            Ekn.Init()
            Gnk.Init()
            ReDim KpHK(1)
            For ii As Integer = 0 To 1
                KpHK(ii).Init()
            Next
            ' Builds 21 × 2 × 151 KTDMN_Data entries for each of DHH and DHT, plus 2 × 151 for
            ' each of DUk and DSk. Every entry holds two 4×2 tables.
            Redim_KT_DMN_Hr_Data()
            TKNum = 0

        End Sub
        ''' <summary>
        ''' Resizes Jobuko.PC.Horo to n + 1 entries, keeping existing ones. Init(1) on each entry
        ''' ensures the array sizes without clearing values.
        ''' </summary>
        Sub Set_Horo_Array(n As Integer)
            ReDim Preserve Jobuko.PC.Horo(n)
            For i As Integer = 0 To n
                Jobuko.PC.Horo(i).Init(1)
            Next
        End Sub
        ''' <summary>
        ''' Every call reallocates all of these arrays, discarding earlier contents.
        ''' </summary>
        Sub Redim_KT_DMN_Hr_Data()
            ReDim DHH(20)
            ReDim DHT(20)
            For kk As Integer = 0 To 20
                ReDim DHH(kk).KP(1)
                ReDim DHT(kk).KP(1)
                For kp As Integer = 0 To 1
                    ReDim DHH(kk).KP(kp).Dmn(150)
                    ReDim DHT(kk).KP(kp).Dmn(150)
                    For dmn As Integer = 0 To 150
                        DHH(kk).KP(kp).Dmn(dmn).Init()
                        DHT(kk).KP(kp).Dmn(dmn).Init()
                    Next
                Next
            Next

            ReDim DUk.KP(1)
            ReDim DSk.KP(1)
            For kp As Integer = 0 To 1
                ReDim DUk.KP(kp).Dmn(150)
                ReDim DSk.KP(kp).Dmn(150)
                For dmn As Integer = 0 To 150
                    DUk.KP(kp).Dmn(dmn).Init()
                    DSk.KP(kp).Dmn(dmn).Init()
                Next
            Next

        End Sub
        ''' <summary>
        ''' Sizes the two RC groups and the HRNm position lists from Num, swapped when
        ''' Kihon.UkehariPos = 0. Example: Num = {4, 3} with UkehariPos = 0 gives np = {3, 4}. Then
        ''' RC(0).np = {6, 2, 8} with Init_Hr(8, 1), and RC(1).np = {18, 3, 21} with Init_Hr(21, 0).
        ''' </summary>
        Sub Set_PC_Init_Hr()
            Dim Ak As Integer
            Dim np(1) As Integer

            ' Both counts must be positive. Otherwise the else branch zeroes the np counts and
            ' leaves Hr as it was.
            If Me.Num(0) > 0 And Me.Num(1) > 0 Then

                If Me.Kihon.UkehariPos = 0 Then

                    np(0) = Me.Num(1)
                    np(1) = Me.Num(0)
                Else

                    np(0) = Me.Num(0)
                    np(1) = Me.Num(1)

                End If
                For Ak = 0 To 1
                    ReDim Me.Jobuko.PC.RC(Ak).np(2)
                    If Ak = 0 Then
                        Me.Jobuko.PC.RC(Ak).np(0) = np(Ak) * 2
                        Me.Jobuko.PC.RC(Ak).np(1) = np(Ak) * 1 - 1

                        Me.Jobuko.PC.RC(Ak).np(2) = np(Ak) * 3 - 1
                        Me.Jobuko.PC.RC(Ak).Init_Hr(np(Ak) * 3 - 1, 1)


                    Else

                        Me.Jobuko.PC.RC(Ak).np(0) = (np(Ak) - 1) * 6
                        Me.Jobuko.PC.RC(Ak).np(1) = np(Ak) - 1
                        Me.Jobuko.PC.RC(Ak).np(2) = (np(Ak) - 1) * 6 + np(Ak) - 1

                        Me.Jobuko.PC.RC(Ak).Init_Hr((np(Ak) - 1) * 6 + np(Ak) - 1, 0)

                    End If
                    ' Also updates the module-level HRNm entry for this group.
                    Call HRNm(Ak).Set_p_Num(np(Ak), Ak)

                Next
                ' Copies the counts into DUk and DSk, whose KP arrays exist only after
                ' Redim_KT_DMN_Hr_Data.
                Me.DUk.KP(0).np = Me.Jobuko.PC.RC(0).np(0)
                Me.DUk.KP(1).np = Me.Jobuko.PC.RC(0).np(1)
                Me.DSk.KP(0).np = Me.Jobuko.PC.RC(1).np(0)
                Me.DSk.KP(1).np = Me.Jobuko.PC.RC(1).np(1)

            Else
                For Ak = 0 To 1
                    ReDim Me.Jobuko.PC.RC(Ak).np(2)
                    For j As Integer = 0 To 2
                        Me.Jobuko.PC.RC(Ak).np(j) = 0
                    Next
                Next
            End If

        End Sub

    End Structure

    ''' <summary>
    ''' Filled by Set_PC_Init_Hr through Hr_Nm_Data.Set_p_Num.
    ''' </summary>
    Public HRNm(1) As Hr_Nm_Data       '横梁位置名称コンボボックス値



    Public Structure Hr_Nm_Data
        Dim nU As Integer
        Dim nS As Integer
        Dim p() As Integer
        ''' <summary>
        ''' Fills p with the identity sequence 0, 1, 2 and so on. For sw = 0, n = 3 gives nU = 7 and
        ''' p = 0 to 7. For sw = 1, n = 4 gives nS = 17 and p = 0 to 17.
        ''' </summary>
        Sub Set_p_Num(n As Integer, sw As Integer)
            If sw = 0 Then
                nU = (n * 3) - 2
                ReDim p(nU)
                For j As Integer = 0 To p.Length - 1
                    p(j) = j
                Next

            Else
                nS = (n - 1) * 6 - 1
                ReDim p(nS)
                For j As Integer = 0 To p.Length - 1
                    p(j) = j
                Next
            End If
        End Sub
    End Structure

    Public Structure Error_Frm_Data
        Dim Ecd As Dictionary_Event_Custom
        Dim Egd As Dictionary_Event_CGrid
        Dim Er_Col As Integer
        Dim Er_Row As Integer
        Dim Er_Flg As Integer
        ''' <summary>
        ''' Creates both dictionary objects. Both Get_ methods below write Err_Ocr_Flg into these
        ''' objects, so Init must come first.
        ''' </summary>
        Sub Init()
            Ecd = New Dictionary_Event_Custom
            Egd = New Dictionary_Event_CGrid
        End Sub
        Sub Get_Dictionary_Event_Custom_Flg(n As Integer)
            Me.Ecd.Err_Ocr_Flg = n
        End Sub
        Sub Get_Dictionary_Event_CGrid_Flg(n As Integer)
            Me.Egd.Err_Ocr_Flg = n
        End Sub
    End Structure

    Public Structure Error_Event_Custom
        Dim ErTabIdx As Integer
        Dim ErPsName As String
    End Structure
    Public Structure KTDMN_Data_SS
        Dim np As Integer
        Dim Dmn() As KTDMN_Data
    End Structure

    ''' <summary>
    ''' Sized by Sanbashi_Data.Redim_KT_DMN_Hr_Data to two KP entries, each with 151 Dmn tables.
    ''' </summary>
    Public Structure KTDMN_Data_SSKT
        Dim KP() As KTDMN_Data_SS
    End Structure

    Public Structure KtlogKuiSunData
        Dim Ns As Integer
        Dim Kuikei As Double
        Dim Atsu() As Double
        Dim a() As Double
        Dim Im() As Double
        Dim z() As Double
        Dim r() As Double
    End Structure

    Public Structure KtlogPCkozaiData
        Dim Ns As Integer
        Dim Name As String
        Dim Kei() As Double
        Dim Aps() As Double
    End Structure

    ''' <summary>
    ''' One point of a HoroData section. A point with X = 0 is counted once; any other X stands for
    ''' a mirrored pair and is counted twice in PCKzi_Count and Cal_HoroShgn.
    ''' </summary>
    Public Structure PCKozai_Data


        Dim Kei As Double
        Dim Aps As Double
        Dim X As Double
        Dim Y As Double
    End Structure

    Public Structure TKju_PC_Data
        Dim Sykt As Double
        Dim KTkn As Double
        Dim Tfk1 As Double
        Dim Tfk2 As Double
        Dim CSt1 As Double
        Dim CSt2 As Double
        Dim Hoso As Double
    End Structure
    Public Structure TifukuData
        Dim Hantei As Integer
        Dim Haba_u As Double
        Dim Haba_d As Double
        Dim HosoAtsu As Double
        Dim Pattern As Integer
    End Structure

    ''' <summary>
    ''' After this, the next Set_Er_fg starts again at index 0.
    ''' </summary>
    Public Sub Er_fg_Clear()
        Er_fg = Nothing
    End Sub

    Public PC_SW_SPn As Integer
    ''' <summary>
    ''' Appends one entry to Er_fg. It uses index 0 when the array is Nothing and the current length
    ''' otherwise, so each call adds one slot with ReDim Preserve.
    ''' </summary>
    Public Sub Set_Er_fg(p As Integer, mj As String)
        Dim i As Integer = 0

        If IsNothing(Er_fg) Then
            i = 0
        Else
            i = Er_fg.Length
        End If
        ReDim Preserve Include.Er_fg(i)
        Er_fg(i).ErTabIdx = p
        Er_fg(i).ErPsName = mj
    End Sub
    ''' <summary>
    ''' Resets the selection globals and index arrays to their starting values, then reinitializes
    ''' both Blgdata and Chk_Blg. The loop is bounded by kuiNum's length and indexes Kui_Mj, KuH_Mj
    ''' and KuHNum with the same index, so those arrays must be at least that long.
    ''' </summary>
    Public Sub Init_Include_Data()

        sw_KntPos = 0
        File_Moshiki_Flg = False
        Kui_P(0) = 0
        Kui_P(1) = 0
        cmb_HR_Jsn = -1
        For m As Integer = 0 To kuiNum.Length - 1
            Kui_Mj(m) = "" 'クイのモジ
            KuH_Mj(m) = ""
            kuiNum(m) = -1
            KuHNum(m) = -1
        Next
        TKN = 0
        SelPtnB = -1
        length = 0.0#
        BWidth = 0.0#
        T_RealP = 1
        Y_RealP = 1
        T_PrevP = 1
        Y_PrevP = 1
        Blgdata.Init()
        Chk_Blg.Init()

        chk_UKe_Flg(0) = 0
        chk_UKe_Flg(1) = 0
        cmb_HR_Nm(0) = -1
        cmb_HR_Nm(1) = -1

    End Sub

    Public cmb_HR_Nm(1) As Integer       '横梁位置名称コンボボックス値

    Public cmb_HR_Jsn As Integer = -1
    Public chk_UKe_Flg(1) As Integer

    Public ZIP_SW As Integer = 0        '1は参照 0は非操作
    ''' <summary>
    ''' Win32 show command passed as nShowCmd to ShellExecute.
    ''' </summary>
    Public Const SW_SHOW As Integer = 5
    Public Declare Function GetDesktopWindow Lib "user32" () As Integer
    ''' <summary>
    ''' ANSI entry point of ShellExecute; the LPStr marshalling sends every string argument as
    ''' single-byte text.
    ''' </summary>
    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hWnd As Integer, <MarshalAs(UnmanagedType.LPStr)> ByVal lpOperation As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpFile As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpParameters As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
End Module

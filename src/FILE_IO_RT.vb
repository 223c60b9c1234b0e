''' <summary>
''' Holds the design data shared across the program, plus the code that loads it, derives values
''' from it and saves the results. Read_CalShgn fills the module-wide khn structure from
''' Cal_Shgn.csv, reading lines in a fixed order. Partway through, it calls Set_TKK so that the
''' TKK/KTK/tkA lookup tables exist before any bar sizing runs. The Kihon_List Cal_ methods then
''' derive working values, and Print_Rslt_Khn and Read_Rslt_Khn save and restore those values
''' through Rslt_Data_khn.csv. Hri_Shgn_Data uses the same tables to enumerate key candidates per
''' side and tier, combine them, sort them by total area and compute ratios and spacings.
''' Read_HRpData, Read_RsltData and Print_RsltData choose per-side routines from khn.psw, which
''' Read_CalShgn sets.
''' </summary>
Module FILE_IO_RT

    ''' <summary>
    ''' TKK, KTK and tkA are parallel 13-entry tables (indices 0 to 12) filled by Set_TKK: TKK holds
    ''' the integer keys callers search by, KTK the matching decimal value and tkA the circle area
    ''' of that value, so an index found in one is valid in the other two.
    ''' </summary>
    Public TKK(12) As Double
    Public KTK(12) As Double
    Public tkA(12) As Double

    ''' <summary>
    ''' Rebuilds all three tables. sw picks the rounding routine for tkA: 0 uses rnd455 with
    ''' argument 3, any other value uses KetaMarume with 4. Read_CalShgn passes khn.sw_Cal_As here,
    ''' so the same switch governs areas in Hri_Shgn_Data.Cal_As. The key/value pairs are fixed, so
    ''' calling this again changes only tkA, and only when sw differs.
    ''' </summary>
    Public Sub Set_TKK(ByVal sw As Integer)
        Dim i As Integer
        i = 0
        TKK(i) = 6 : KTK(i) = 6.35 : i += 1
        TKK(i) = 10 : KTK(i) = 9.53 : i += 1
        TKK(i) = 13 : KTK(i) = 12.7 : i += 1
        TKK(i) = 16 : KTK(i) = 15.9 : i += 1
        TKK(i) = 19 : KTK(i) = 19.1 : i += 1
        TKK(i) = 22 : KTK(i) = 22.2 : i += 1
        TKK(i) = 25 : KTK(i) = 25.4 : i += 1
        TKK(i) = 29 : KTK(i) = 28.6 : i += 1
        TKK(i) = 32 : KTK(i) = 31.8 : i += 1
        TKK(i) = 35 : KTK(i) = 34.9 : i += 1
        TKK(i) = 38 : KTK(i) = 38.1 : i += 1
        TKK(i) = 41 : KTK(i) = 41.3 : i += 1
        TKK(i) = 51 : KTK(i) = 50.8 : i += 1
        ' Area is pi times the value squared over four; for entry 0, 6.35 × 6.35 / 4 × pi ≈ 31.669
        ' before rounding. The bound comes from tkA, which has the same 13 entries as KTK.
        For i = 0 To tkA.Length - 1
            If sw = 0 Then
                tkA(i) = rnd455(KTK(i) * KTK(i) / 4.0# * 3.14159265358979, 3)
            Else
                tkA(i) = KetaMarume(KTK(i) * KTK(i) / 4.0# * 3.14159265358979, 4)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Maps a key to its KTK value by scanning TKK with a 0.0001 tolerance, so 19 and 19.00005 both
    ''' return 19.1. Zero returns 0 at once, and a key not in the table, such as 20, also returns 0,
    ''' which callers treat as no value.
    ''' </summary>
    Public Function Set_KTK(ByVal Kei As Double) As Double
        If Kei = 0 Then
            Set_KTK = 0
        Else
            Dim i As Integer
            For i = 0 To TKK.Length - 1
                If Math.Abs(Kei - TKK(i)) < 0.0001 Then Exit For
            Next
            ' After Exit For, i is the matching index; if the loop completes without a match, i
            ' equals TKK.Length and the not-found branch runs.
            If i < TKK.Length Then
                Set_KTK = KTK(i)
            Else
                Set_KTK = 0
            End If
        End If
    End Function

    ''' <summary>
    ''' Loads every input value from Cal_Shgn.csv in the working directory, so the file's line order
    ''' must match this code exactly. Returns 0 on success and 1 on any exception: a missing file, a
    ''' line with too few fields, or too few lines (ReadLine then returns Nothing and Split throws).
    ''' Values assigned before a failure stay in khn. khn.Init must run first, because the arrays
    ''' written here are allocated there.
    ''' </summary>
    Public Function Read_CalShgn() As Integer
        Try
            Dim i As Integer, j As Integer, k As Integer
            Dim strs As String()
            ' Text is decoded as Shift-JIS and each field is converted with Val, so an empty or
            ' non-numeric field becomes 0 rather than raising an error.
            Using sr As New System.IO.StreamReader("Cal_Shgn.csv", System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' On the first line, fields 0 to 2 and field 6 are not used; field 7 is optional,
                ' and S_Sekkei defaults to 0 when the line has seven or fewer fields.
                strs = sr.ReadLine().Split(","c)
                khn.HoroCnt = CInt(Val(strs(3)))
                khn.S_Hoko(0) = CInt(Val(strs(4)))
                khn.S_Hoko(1) = CInt(Val(strs(5)))
                If strs.Length > 7 Then
                    khn.S_Sekkei = CInt(Val(strs(7)))
                Else
                    khn.S_Sekkei = 0
                End If

                strs = sr.ReadLine().Split(","c)
                khn.KuiCount(0) = CInt(Val(strs(0)))
                khn.KuiCount(1) = CInt(Val(strs(1)))
                khn.KuiPos(0) = CInt(Val(strs(2)))
                khn.KuiPos(1) = CInt(Val(strs(3)))
                khn.UkehariPos = CInt(Val(strs(4)))
                ' psw is set as a complementary pair. With UkehariPos 0, psw is (1, 0), so
                ' Read_HRpData(1) takes the Uk routines and Read_HRpData(0) takes the Sk plus Yk
                ' routines; any nonzero UkehariPos reverses this.
                If khn.UkehariPos = 0 Then
                    khn.psw(0) = 1
                    khn.psw(1) = 0
                Else
                    khn.psw(0) = 0
                    khn.psw(1) = 1
                End If

                strs = sr.ReadLine().Split(","c)
                khn.Fck(0) = Val(strs(0))
                khn.Fck(1) = Val(strs(1))
                khn.Fck(2) = Val(strs(2))
                khn.Eck = Val(strs(3))
                khn.Ess = Val(strs(4))
                khn.Esk = Val(strs(5))
                khn.Fyk = Val(strs(6))
                khn.Fuk = Val(strs(7))
                khn.Fpuk(0) = Val(strs(8))
                khn.Fpuk(1) = Val(strs(9))
                khn.Dmx = Val(strs(10))
                ' Fields 12 and 13 are read only when the line has at least 14 fields. Otherwise
                ' Esps and Espy take the Ess value just read, before scaling, so the
                ' multiplications below keep all three consistent.
                If strs.Length >= 14 Then
                    khn.Esps = Val(strs(12))
                    khn.Espy = Val(strs(13))
                Else
                    khn.Esps = khn.Ess
                    khn.Espy = khn.Ess
                End If
                ' Eck, Ess, Esps and Espy are stored as file value × 1000, so 200 becomes 200000;
                ' later ratios in Cal_Kjn_F depend on this scaling having been applied once.
                khn.Eck *= 1000
                khn.Ess *= 1000
                khn.Esps *= 1000
                khn.Espy *= 1000
                khn.sw_Cal_As = 0
                ' sw_Cal_As comes from field 11 if present, else 0, and it must be set before
                ' Set_TKK so the tables use the matching rounding.
                If strs.Length > 11 Then
                    khn.sw_Cal_As = CInt(Val(strs(11)))
                End If
                Set_TKK(khn.sw_Cal_As)

                ' On the fourth line, fields 5, 6, 8, 9 and 18 are not read, while fields 0 to 4,
                ' 7 and 10 to 13 are required.
                strs = sr.ReadLine().Split(","c)
                khn.sw_Cal_TKK = CInt(Val(strs(0)))
                khn.sw_min_TKK = CInt(Val(strs(1)))
                khn.sw_max_TKK = CInt(Val(strs(2)))
                khn.sw_EDT_HR(0) = CInt(Val(strs(3)))
                khn.sw_EDT_HR(1) = CInt(Val(strs(4)))
                khn.sw_Kt_TKK = CInt(Val(strs(7)))
                khn.sw_TK_KBR = CInt(Val(strs(10)))
                khn.sw_KBR_mx = CInt(Val(strs(11)))
                khn.sw_SelKBR = CInt(Val(strs(12)))
                khn.sw_Syk_sg = CInt(Val(strs(13)))
                ' The later fields are optional. Each branch reads what the field count allows and
                ' zeroes the rest: a 17-field line sets sw_SykPst, sw_HriSdn and sw_SykMsg from
                ' fields 14 to 16 and zeroes sw_SdnSyk and sw_CalSdn. Field 19 is read only when
                ' there are at least 20 fields.
                If strs.Length > 19 Then
                    khn.sw_SykPst = CInt(Val(strs(14)))
                    khn.sw_HriSdn = CInt(Val(strs(15)))
                    khn.sw_SykMsg = CInt(Val(strs(16)))
                    khn.sw_SdnSyk = CInt(Val(strs(17)))
                    khn.sw_CalSdn = CInt(Val(strs(19)))
                ElseIf strs.Length > 17 Then
                    khn.sw_SykPst = CInt(Val(strs(14)))
                    khn.sw_HriSdn = CInt(Val(strs(15)))
                    khn.sw_SykMsg = CInt(Val(strs(16)))
                    khn.sw_SdnSyk = CInt(Val(strs(17)))
                    khn.sw_CalSdn = 0
                ElseIf strs.Length > 16 Then
                    khn.sw_SykPst = CInt(Val(strs(14)))
                    khn.sw_HriSdn = CInt(Val(strs(15)))
                    khn.sw_SykMsg = CInt(Val(strs(16)))
                    khn.sw_SdnSyk = 0
                    khn.sw_CalSdn = 0
                ElseIf strs.Length > 14 Then
                    khn.sw_SykPst = CInt(Val(strs(14)))
                    khn.sw_HriSdn = If(strs.Length > 15, CInt(Val(strs(15))), 0)
                    khn.sw_SykMsg = 0
                    khn.sw_SdnSyk = 0
                    khn.sw_CalSdn = 0
                Else
                    khn.sw_SykPst = 0
                    khn.sw_HriSdn = 0
                    khn.sw_SykMsg = 0
                    khn.sw_SdnSyk = 0
                    khn.sw_CalSdn = 0
                End If

                ' A block of fixed-size tables follows: Gm takes 2 lines of 3 values, Gf 2 × 15
                ' lines of 4, Gi 2 lines of 6, Gb 3 lines of 4 and sw_Cal_Gk 4 lines of 5. That is
                ' 41 lines in all, matching the bounds set in Kihon_List.Init.
                For i = 0 To 1
                    strs = sr.ReadLine().Split(","c)
                    For j = 0 To 2
                        khn.Gm(i, j) = Val(strs(j))
                    Next
                Next
                For k = 0 To 1
                    For i = 0 To 14
                        strs = sr.ReadLine().Split(","c)
                        For j = 0 To 3
                            khn.Gf(k, i, j) = Val(strs(j))
                        Next
                    Next
                Next
                For i = 0 To 1
                    strs = sr.ReadLine().Split(","c)
                    For j = 0 To 5
                        khn.Gi(i, j) = Val(strs(j))
                    Next
                Next
                For i = 0 To 2
                    strs = sr.ReadLine().Split(","c)
                    For j = 0 To 3
                        khn.Gb(i, j) = Val(strs(j))
                    Next
                Next
                For i = 0 To 3
                    strs = sr.ReadLine().Split(","c)
                    For j = 0 To 4
                        khn.sw_Cal_Gk(i, j) = CInt(Val(strs(j)))
                    Next
                Next

                strs = sr.ReadLine().Split(","c)
                khn.sw_Wlim = CInt(Val(strs(0)))
                khn.TKsg = Val(strs(1))
                khn.KsPK = Val(strs(2))
                khn.KsNP = Val(strs(3))
                khn.KsMC = Val(strs(4))

                strs = sr.ReadLine().Split(","c)
                For i = 0 To 2
                    khn.WlimU(i) = Val(strs(i))
                Next

                ' Fields 0 and 1 fill WlimS; fields 2 to 10 are optional extensions handled below.
                strs = sr.ReadLine().Split(","c)
                For i = 0 To 1
                    khn.WlimS(i) = Val(strs(i))
                Next
                ' sw_SykSgn takes fields 8 to 10 only when the line has more than eight fields;
                ' otherwise it keeps the zeros from Init.
                If strs.Length > 8 Then
                    For i = 0 To 2
                        khn.sw_SykSgn(i) = CInt(Val(strs(i + 8)))
                    Next
                End If
                ' Once more than two fields are present, fields 2 to 7 must all exist. They fill
                ' sw_SykRnt row by row: field 2 is (0,0), field 3 is (0,1) and field 7 is (2,1).
                ' With only two fields, the Init default of 1 stays in every cell.
                If strs.Length > 2 Then
                    For i = 0 To 2
                        For j = 0 To 1
                            khn.sw_SykRnt(i, j) = CInt(Val(strs(i * 2 + j + 2)))
                        Next
                    Next
                End If

                strs = sr.ReadLine().Split(","c)
                For i = 0 To 2
                    khn.Epsf(i) = Val(strs(i))
                Next
                khn.mdK2 = Val(strs(3))
                ' A line of exactly four fields gives sw_SG_case 0; any longer line must carry
                ' field 4.
                If strs.Length = 4 Then
                    khn.sw_SG_case = 0
                Else
                    khn.sw_SG_case = CInt(Val(strs(4)))
                End If

                strs = sr.ReadLine().Split(","c)
                For i = 0 To 2
                    khn.sw_Ckvl(i) = CInt(Val(strs(i)))
                Next
                ' Each of these two lines fills one column of sw_HkyCl, so line i's three values
                ' land at (0,i), (1,i) and (2,i).
                For i = 0 To 1
                    strs = sr.ReadLine().Split(","c)
                    For j = 0 To 2
                        khn.sw_HkyCl(j, i) = CInt(Val(strs(j)))
                    Next
                Next

                ' Seventeen lines follow, each carrying three per-case values, one array per line
                ' in the order below; only the Cb_ck and C0 lines may carry extra trailing fields.
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.W_B(j) = Val(strs(j + 0))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.W_C(j) = Val(strs(j + 0))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.Gcb(j) = Val(strs(j))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.Bet_e(j) = Val(strs(j))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.Gp(j) = Val(strs(j))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.Cb_c(j) = Val(strs(j))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.Cb_ck(j) = Val(strs(j))
                Next
                ' Cb_sk comes from fields 3 to 5 of the Cb_ck line when present, else 0.
                For j = 0 To 2
                    If strs.Length > 3 Then
                        khn.Cb_sk(j) = Val(strs(j + 3))
                    Else
                        khn.Cb_sk(j) = 0
                    End If
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.Clim(j) = Val(strs(j))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.C0(j) = Val(strs(j))
                Next
                ' Ci likewise comes from fields 3 to 5 of the C0 line, defaulting to 0.
                For j = 0 To 2
                    If strs.Length > 3 Then
                        khn.Ci(j) = Val(strs(j + 3))
                    Else
                        khn.Ci(j) = 0
                    End If
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.D0(j) = Val(strs(j))
                Next
                ' The Dk read here is replaced by Cal_Dkd when sw_DKcl is nonzero, and by
                ' Read_Rslt_Khn when that runs.
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.Dk(j) = Val(strs(j))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.Kk_a(j) = Val(strs(j))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.Gsp(j) = Val(strs(j))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.C_ep(j) = Val(strs(j))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.Depd(j) = Val(strs(j))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.C__F(j) = Val(strs(j))
                Next
                strs = sr.ReadLine().Split(","c)
                For j = 0 To 2
                    khn.D_Fd(j) = Val(strs(j))
                Next

                strs = sr.ReadLine().Split(","c)
                khn.sw_NCal = CInt(Val(strs(0)))
                khn.sw_DDcl = CInt(Val(strs(1)))
                khn.sw_DKcl = CInt(Val(strs(2)))

                strs = sr.ReadLine().Split(","c)
                khn.Gcl = Val(strs(0))
                khn.sw_TKhg = CInt(Val(strs(1)))
                khn.Taiyo_Nensu = Val(strs(2))

                For i = 0 To 1
                    strs = sr.ReadLine().Split(","c)
                    khn.sw_Cmve(i) = CInt(Val(strs(0)))
                    khn.m_dSum(i) = Val(strs(1))
                Next

                strs = sr.ReadLine().Split(","c)
                For i = 0 To 1
                    khn.R_Crp(i) = Val(strs(i))
                Next

                ' Echr and Echy are divided by 1000, the opposite direction from Eck and Ess;
                ' Cal_Kjn_F uses Echr with this scaling in m_dNp and m_dlch.
                strs = sr.ReadLine().Split(","c)
                khn.Echr = Val(strs(0)) / 1000
                khn.Echy = Val(strs(1)) / 1000
                khn.m_dHkt = Val(strs(2))

                ' Each Hrk entry takes nine lines: eight lines of three values (Ah, yu, yl, ep,
                ' Ih, wu, wl, wp) and one line of six that fills Ay row by row. With the five
                ' entries Init allocates, this is 45 lines.
                For k = 0 To khn.Hrk.Length - 1
                    strs = sr.ReadLine().Split(","c)
                    For i = 0 To 2
                        khn.Hrk(k).Ah(i) = Val(strs(i))
                    Next
                    strs = sr.ReadLine().Split(","c)
                    For i = 0 To 2
                        khn.Hrk(k).yu(i) = Val(strs(i))
                    Next
                    strs = sr.ReadLine().Split(","c)
                    For i = 0 To 2
                        khn.Hrk(k).yl(i) = Val(strs(i))
                    Next
                    strs = sr.ReadLine().Split(","c)
                    For i = 0 To 2
                        khn.Hrk(k).ep(i) = Val(strs(i))
                    Next
                    strs = sr.ReadLine().Split(","c)
                    For i = 0 To 2
                        khn.Hrk(k).Ih(i) = Val(strs(i))
                    Next
                    strs = sr.ReadLine().Split(","c)
                    For i = 0 To 2
                        khn.Hrk(k).wu(i) = Val(strs(i))
                    Next
                    strs = sr.ReadLine().Split(","c)
                    For i = 0 To 2
                        khn.Hrk(k).wl(i) = Val(strs(i))
                    Next
                    strs = sr.ReadLine().Split(","c)
                    For i = 0 To 2
                        khn.Hrk(k).wp(i) = Val(strs(i))
                    Next
                    strs = sr.ReadLine().Split(","c)
                    For i = 0 To 1
                        For j = 0 To 2
                            khn.Hrk(k).Ay(i, j) = Val(strs(i * 3 + j))
                        Next
                    Next
                Next

                ' Two lines of five values follow, for indices 0 and 1; the next line then adds
                ' Alph_p, Beta_p and the third HHons entry.
                For i = 0 To 1
                    strs = sr.ReadLine().Split(","c)
                    khn.T_Kei(i) = CInt(Val(strs(0)))
                    khn.K_Kei(i) = CInt(Val(strs(1)))
                    khn.K_DKe(i) = Val(strs(2))
                    khn.K_Apk(i) = Val(strs(3))
                    khn.HHons(i) = Val(strs(4))
                Next

                strs = sr.ReadLine().Split(","c)
                khn.Alph_p = Val(strs(0))
                khn.Beta_p = Val(strs(1))
                khn.HHons(2) = Val(strs(2))
                ' YkkTnb is optional on that line and defaults to 0.
                If strs.Length > 3 Then
                    khn.YkkTnb = CInt(Val(strs(3)))
                Else
                    khn.YkkTnb = 0
                End If

                ' The last block is a count line followed by that many point lines. Init(np - 1)
                ' sizes the four arrays to np entries, and a count of 0 gives empty arrays, with
                ' no point lines read.
                strs = sr.ReadLine().Split(","c)
                khn.PCK.np = CInt(Val(strs(0)))
                khn.PCK.Init(khn.PCK.np - 1)
                For i = 0 To khn.PCK.np - 1
                    strs = sr.ReadLine().Split(","c)
                    khn.PCK.Kei(i) = Val(strs(0))
                    khn.PCK.Aps(i) = Val(strs(1))
                    khn.PCK.X(i) = Val(strs(2))
                    khn.PCK.Y(i) = Val(strs(3))
                Next

                sr.Close()
            End Using
        Catch ex As Exception
            ' Any failure, including a short line or a missing file, ends here with 1; the caller
            ' gets no detail of which line failed.
            Return 1
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Dispatches reading for side n by khn.psw(n): 0 runs the Uk routines, and anything else runs
    ''' the Sk routines followed by the Yk routines. With sw 0, each data read is followed by the
    ''' matching Shgn read; any other sw skips those reads. Returns 0 in every case.
    ''' </summary>
    Public Function Read_HRpData(ByVal n As Integer, ByVal sw As Integer) As Integer
        If khn.psw(n) = 0 Then
            Read_HRpData_Uk()
            If sw = 0 Then
                Read_HriShgn_Uk()
            End If
        Else
            Read_HRpData_Sk()
            If sw = 0 Then
                Read_HriShgn_Sk()
            End If
            Read_HRpData_Yk()
            If sw = 0 Then
                Read_HriShgn_Yk()
            End If
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Uses the same psw(n) dispatch as Read_HRpData, for reading results; returns 0 in every case.
    ''' </summary>
    Public Function Read_RsltData(ByVal n As Integer) As Integer
        If khn.psw(n) = 0 Then
            Read_Rslt_Uk()
        Else
            Read_Rslt_Sk()
            Read_Rslt_Yk()
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Uses the same psw(n) dispatch to print results, running Sk before Yk on the two-routine
    ''' path; returns 0 in every case.
    ''' </summary>
    Public Function Print_RsltData(ByVal n As Integer) As Integer
        If khn.psw(n) = 0 Then
            Print_Rslt_Uk()
        Else
            Print_Rslt_Sk()
            Print_Rslt_Yk()
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Restores the derived values written by Print_Rslt_Khn, reading the same lines in the same
    ''' order. Exceptions are caught and ignored and 0 is returned regardless, so after a failure
    ''' khn holds a mix of restored and earlier values.
    ''' </summary>
    Public Function Read_Rslt_Khn() As Integer
        Try
            Dim i As Integer, j As Integer
            Dim strs As String()
            ' Opens the same file Print_Rslt_Khn writes, in the working directory, decoded as
            ' Shift-JIS.
            Using sr As New System.IO.StreamReader("Rslt_Data_khn.csv", System.Text.Encoding.GetEncoding("Shift-JIS"))
                strs = sr.ReadLine().Split(","c)
                khn.sw_EDT_HR(0) = CInt(Val(strs(0)))
                khn.sw_EDT_HR(1) = CInt(Val(strs(1)))
                For i = 0 To 2
                    strs = sr.ReadLine().Split(","c)
                    khn.Dp(i) = Val(strs(0))
                    khn.Dk(i) = Val(strs(1))
                    khn.Dd(i) = Val(strs(2))
                Next
                For i = 0 To 2
                    strs = sr.ReadLine().Split(","c)
                    khn.Alfd(i) = Val(strs(0))
                    khn.Alfk(i) = Val(strs(1))
                    khn.Alfp(i) = Val(strs(2))
                    khn.mdYd(i) = Val(strs(3))
                    khn.Ylim(i) = Val(strs(4))
                Next
                ' The outer loop is the first index of m_dFcd, so the nine lines go (0,0), (0,1),
                ' (0,2), (1,0) and so on, the same order the printer writes.
                For j = 0 To 2
                    For i = 0 To 2
                        strs = sr.ReadLine().Split(","c)
                        khn.m_dFcd(j, i) = Val(strs(0))
                        khn.m_dFpcd(j, i) = Val(strs(1))
                        khn.m_dFvcd(j, i) = Val(strs(2))
                        khn.m_dFwcd(j, i) = Val(strs(3))
                    Next
                Next
                strs = sr.ReadLine().Split(","c)
                khn.m_dFtk(0) = Val(strs(0))
                khn.m_dFtk(1) = Val(strs(1))
                khn.m_dFtk(2) = Val(strs(2))
                khn.m_dFwyd = Val(strs(3))
                khn.m_dNe = Val(strs(4))
                khn.m_dNp = Val(strs(5))
                For i = 0 To 2
                    strs = sr.ReadLine().Split(","c)
                    khn.m_dFyd(i) = Val(strs(0))
                    khn.m_dFud(i) = Val(strs(1))
                Next
                For i = 0 To 1
                    strs = sr.ReadLine().Split(","c)
                    khn.m_dFpud_A(i) = Val(strs(0))
                    khn.m_dFpud_B(i) = Val(strs(1))
                    khn.m_dEps0_A(i) = Val(strs(2))
                    khn.m_dAps(i) = Val(strs(3))
                Next
                strs = sr.ReadLine().Split(","c)
                khn.m_dEps0_B = Val(strs(0))
                khn.m_dEsfy_0 = Val(strs(1))
                khn.m_dFpud_s = Val(strs(2))
                khn.m_dFcd_sg = Val(strs(3))
                khn.m_dFcd_sy = Val(strs(4))
                khn.m_dFcd_In = Val(strs(5))
                khn.m_dGFe = Val(strs(6))
                khn.m_dlch = Val(strs(7))
                khn.m_dk1b = Val(strs(8))
                khn.m_dk0b = Val(strs(9))
                khn.m_dFbck = Val(strs(10))
                khn.m_dAps(2) = Val(strs(11))
                sr.Close()
            End Using
        Catch ex As Exception
        End Try
        ' Reached both after success and after a caught exception.
        Return 0
    End Function

    ''' <summary>
    ''' Writes the derived khn values to Rslt_Data_khn.csv in the exact layout Read_Rslt_Khn
    ''' expects, so any field added here must also be added to the reader at the same position. Each
    ''' value passes through ValToStr with the pattern shown, which governs what precision a later
    ''' read can restore. Returns 1 on any exception and 0 otherwise.
    ''' </summary>
    Public Function Print_Rslt_Khn() As Integer
        Try
            Dim buf As String
            ' False as the second argument replaces any existing file rather than appending;
            ' output is Shift-JIS to match the reader.
            Using wr As New System.IO.StreamWriter("Rslt_Data_khn.csv", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                buf = ValToStr(khn.sw_EDT_HR(0), "0") & "," & ValToStr(khn.sw_EDT_HR(1), "0")
                wr.WriteLine(buf)
                For i As Integer = 0 To 2
                    buf = ValToStr(khn.Dp(i), "##0.000") & "," & ValToStr(khn.Dk(i), "##0.000") & "," & ValToStr(khn.Dd(i), "##0.000000")
                    wr.WriteLine(buf)
                Next
                For i As Integer = 0 To 2
                    buf = ValToStr(khn.Alfd(i), "##0.000000") & "," & ValToStr(khn.Alfk(i), "##0.000000") & "," & ValToStr(khn.Alfp(i), "##0.000000") & "," & ValToStr(khn.mdYd(i), "##0.000000") & "," & ValToStr(khn.Ylim(i), "##0.000000")
                    wr.WriteLine(buf)
                Next
                For j As Integer = 0 To 2
                    For i As Integer = 0 To 2
                        buf = ValToStr(khn.m_dFcd(j, i), "##0.0") & "," & ValToStr(khn.m_dFpcd(j, i), "##0.000") & "," & ValToStr(khn.m_dFvcd(j, i), "##0.000") & "," & ValToStr(khn.m_dFwcd(j, i), "##0.000")
                        wr.WriteLine(buf)
                    Next
                Next
                buf = ValToStr(khn.m_dFtk(0), "##0.000") & "," & ValToStr(khn.m_dFtk(1), "##0.000") & "," & ValToStr(khn.m_dFtk(2), "##0.000") & "," & ValToStr(khn.m_dFwyd, "##0.000") & "," & ValToStr(khn.m_dNe, "##0.000") & "," & ValToStr(khn.m_dNp, "##0.000")
                wr.WriteLine(buf)
                For i As Integer = 0 To 2
                    buf = ValToStr(khn.m_dFyd(i), "##0.000") & "," & ValToStr(khn.m_dFud(i), "##0.000")
                    wr.WriteLine(buf)
                Next
                For i As Integer = 0 To 1
                    buf = ValToStr(khn.m_dFpud_A(i), "##0.0") & "," & ValToStr(khn.m_dFpud_B(i), "##0.0") & "," & ValToStr(khn.m_dEps0_A(i), "##0.000000") & "," & ValToStr(khn.m_dAps(i), "##0.0")
                    wr.WriteLine(buf)
                Next
                buf = ValToStr(khn.m_dEps0_B, "##0.000") & "," & ValToStr(khn.m_dEsfy_0, "##0.000000") & "," & ValToStr(khn.m_dFpud_s, "##0.0") & "," & ValToStr(khn.m_dFcd_sg, "##0.0") & "," & ValToStr(khn.m_dFcd_sy, "##0.0") & "," & ValToStr(khn.m_dFcd_In, "##0.0") & "," & ValToStr(khn.m_dGFe, "##0.000") & "," & ValToStr(khn.m_dlch, "##0.000") & "," & ValToStr(khn.m_dk1b, "##0.000") & "," & ValToStr(khn.m_dk0b, "##0.000") & "," & ValToStr(khn.m_dFbck, "##0.0") & "," & ValToStr(khn.m_dAps(2), "##0.0")
                wr.WriteLine(buf)
                wr.Close()
            End Using
        Catch ex As Exception
            Return 1
        End Try
        Return 0
    End Function

    '基本仕様
    Public khn As Kihon_List

    ''' <summary>
    ''' One entry keyed by Kei: TKei is Kei's index in TKK, Ked the matching KTK value, Cple a
    ''' multiplier and Aws the resulting area total; Pich, Angl and SGw are only stored here.
    ''' </summary>
    Structure HTK_Data
        Public TKei As Integer
        Public Cple As Integer
        Public Pich As Double
        Public Angl As Double
        Public Kei As Double
        Public Ked As Double
        Public Aws As Double
        Public SGw As Double

        ''' <summary>
        ''' Resolves Kei against TKK by exact equality and, on a match, sets TKei, Ked and Aws =
        ''' tkA(TKei) × 2 × Cple, passed through rnd455 with 1. For Kei 13, TKei is 2, Ked is 12.7
        ''' and tkA(2) is about 126.68, so Cple 3 gives about 760.1. Set_TKK must have run first. As
        ''' a structure method, calling it on a copy leaves the stored entry unchanged.
        ''' </summary>
        Public Sub Cal_As()
            Aws = 0
            If Kei > 0 Then
                Dim i As Integer
                For i = 0 To TKK.Length - 1
                    If (Kei = TKK(i)) Then Exit For
                Next
                If i < TKK.Length Then
                    TKei = i
                Else
                    TKei = -1
                    Kei = 0
                    Aws = 0
                    Exit Sub
                End If
                ' Kei is reassigned from the table; since the match was exact, the value does not
                ' change.
                Kei = TKK(TKei)
                Ked = Set_KTK(Kei)
                Aws = rnd455(tkA(TKei) * 2 * Cple, 1)
            Else
                ' A zero or negative Kei ends in the same cleared state as an unlisted one: TKei
                ' is -1, and Kei and Aws are 0.
                TKei = -1
                Kei = 0
                Aws = 0
            End If
        End Sub

    End Structure

    'スパイラル／フープ筋
    Structure Hri_Shgn_Data
        ''' <summary>
        ''' A nonzero m_it makes side 0 use m_dbr in place of m_db, and makes side 1 use the
        ''' in-width count in Cal_Hr_Shgn_Data.
        ''' </summary>
        Public m_it As Integer
        Public m_db As Double
        Public m_dh As Double
        Public m_dbr As Double
        Public m_dhr As Double
        Public m_dbw As Double      'かぶりを除く幅
        Public m_dht As Double      '帯鉄筋のセンター間距離
        ''' <summary>
        ''' Per-side arrays use index 0 or 1 for the side and, where two-dimensional, 0 to 2 for the
        ''' tier. TKDan holds the tier count, TKDN the count per tier, TKKN an index into TKK, DKEI
        ''' and DKED the key and its KTK value, and CFAI the spacing; all are sized by Init.
        ''' </summary>
        Public TKDan As Integer()
        Public TKDN As Integer(,)
        Public TKKN As Integer(,)
        Public YKBh As Double()
        Public JKBh As Double()
        Public JKTK As Double()
        Public DKEI As Double(,)
        Public DKED As Double(,)
        Public CFAI As Double(,)
        Public HTK As HTK_Data
        Public mdAs As Double()
        Public mdpw As Double()
        Public mdAs_s As Double()
        Public mdpw_s As Double()
        Public m_dy As Double()
        Public mdy2 As Double()
        Public Kmx As Double()
        Public Kmn As Double()
        Public cfi As Double()
        Public kkhg As Double()
        Public Cchg As Double()
        Public pwhg As Double(,)

        '条数調査用 Val = As
        Structure TKK_List1

            ''' <summary>
            ''' Candidate list for one tier. tkC, tkK and tkA run in parallel over np entries built
            ''' by SetCal_As, one per allowed key. tk3 and tC3 hold this tier's key and spacing for
            ''' each combination, aligned index for index with the parent's tkAsum. This tkA is
            ''' separate from the module's tkA table.
            ''' </summary>
            Structure TKK_List2

                Public np As Integer
                Public tkC As Double()
                Public tkK As Double()
                Public tkA As Double()        '筋のAs
                Public tk3 As Double()
                Public tC3 As Double()
            End Structure

            ''' <summary>
            ''' np counts the combinations and tkAsum holds each combination's total area; dn has
            ''' one entry per tier.
            ''' </summary>
            Public np As Integer
            Public tkAsum As Double()
            Public dn As TKK_List2()
        End Structure

        ''' <summary>
        ''' One TKK_List1 per side, built by SetCal_As and read by Set_DKE_Data.
        ''' </summary>
        Public JG As TKK_List1()


        ''' <summary>
        ''' Allocates every per-side array with two entries and every tier array with three, and
        ''' gives each JG side three tier entries. Existing contents are discarded, so Init must run
        ''' before any setter or SetCal_As.
        ''' </summary>
        Public Sub Init()
            ReDim JKBh(1), JKTK(1), YKBh(1)
            ReDim TKDan(1), TKDN(1, 2), TKKN(1, 2)
            ReDim DKEI(1, 2), DKED(1, 2), CFAI(1, 2)
            ReDim mdAs(1), mdpw(1), m_dy(1), mdy2(1), kkhg(1), Cchg(1), pwhg(1, 1)
            ReDim mdAs_s(1), mdpw_s(1), Kmx(1), Kmn(1), cfi(1)

            '計算条数用
            ReDim JG(1)
            For i As Integer = 0 To JG.Length - 1
                ReDim JG(i).dn(2)
            Next
        End Sub

        ''' <summary>
        ''' Derives distances for both sides from a total depth h: m_dy(n) = h − YKBh(n), while mdy2
        ''' holds the opposite side's YKBh. With h 1000 and YKBh (100, 120), m_dy is (900, 880) and
        ''' mdy2 is (120, 100). Must run before Cal_Hr_Shgn_Data, which divides by m_dy.
        ''' </summary>
        Public Sub Cal_dy(ByVal h As Double)
            m_dy(0) = h - YKBh(0)
            m_dy(1) = h - YKBh(1)
            mdy2(0) = YKBh(1)
            mdy2(1) = YKBh(0)
        End Sub


        ''' <summary>
        ''' Builds, for each side, a list of key combinations across up to three tiers, sorted by
        ''' ascending total area. Step one lists candidate keys per tier, step two combines them
        ''' into tkAsum with tk3 and tC3, and step three sorts. It reads TKDan, TKDN, JKBh, m_db and
        ''' khn's key limits, so those and Set_TKK must be set first. Lists grow with ReDim
        ''' Preserve, which keeps earlier entries.
        ''' </summary>
        Public Sub SetCal_As()
            Dim i As Integer, j As Integer, k As Integer, nnp As Integer
            Dim WKAs As Double, WK2 As Double, WK3 As Double, x As Double

            For nn As Integer = 0 To 1
                For i = 0 To TKDan(nn) - 1
                    nnp = 0
                    ' Keys from sw_min_TKK to sw_max_TKK (indices into TKK) are tried in order.
                    ' The spacing x does not depend on k, so keys are appended until the first key
                    ' at least as large as x. With m_db 1000, JKBh 100 and 41 in the tier, x = 800
                    ' / 40 = 20, so keys 6, 10, 13, 16 and 19 are appended and 22 stops the loop.
                    For k = khn.sw_min_TKK To khn.sw_max_TKK
                        x = m_db - 2 * JKBh(nn)
                        x = x / (TKDN(nn, i) - 1)
                        If x <= TKK(k) Then Exit For
                        WK2 = rnd455(x, 0)
                        ReDim Preserve JG(nn).dn(i).tkC(nnp)
                        ReDim Preserve JG(nn).dn(i).tkK(nnp)
                        ReDim Preserve JG(nn).dn(i).tkA(nnp)
                        JG(nn).dn(i).tkC(nnp) = WK2
                        JG(nn).dn(i).tkK(nnp) = TKK(k)
                        ' The stored area is the tier's count times the table area for that key,
                        ' so each candidate holds the whole tier's area.
                        JG(nn).dn(i).tkA(nnp) = TKDN(nn, i) * tkA(k)
                        nnp += 1
                        JG(nn).dn(i).np = nnp
                    Next
                Next
            Next

            ' Step two: for each side, nnp is reset to 0 and the combination list is refilled from
            ' index 0 by the writes below.
            For nn As Integer = 0 To 1
                nnp = 0
                ' A nonzero sw_Cal_TKK forms every combination, and a tier with no candidates
                ' contributes a zero key and spacing. Tiers with 2, 3 and 0 candidates give 6
                ' combinations, while an empty first tier gives none.
                If khn.sw_Cal_TKK <> 0 Then

                    For i = 0 To JG(nn).dn(0).np - 1

                        If JG(nn).dn(1).np > 0 Then
                            For j = 0 To JG(nn).dn(1).np - 1

                                If JG(nn).dn(2).np > 0 Then

                                    For k = 0 To JG(nn).dn(2).np - 1
                                        WKAs = JG(nn).dn(0).tkA(i) + JG(nn).dn(1).tkA(j) + JG(nn).dn(2).tkA(k)
                                        ReDim Preserve JG(nn).tkAsum(nnp)
                                        ReDim Preserve JG(nn).dn(0).tk3(nnp)
                                        ReDim Preserve JG(nn).dn(1).tk3(nnp)
                                        ReDim Preserve JG(nn).dn(2).tk3(nnp)
                                        ReDim Preserve JG(nn).dn(0).tC3(nnp)
                                        ReDim Preserve JG(nn).dn(1).tC3(nnp)
                                        ReDim Preserve JG(nn).dn(2).tC3(nnp)
                                        JG(nn).tkAsum(nnp) = WKAs
                                        JG(nn).dn(0).tk3(nnp) = JG(nn).dn(0).tkK(i)
                                        JG(nn).dn(1).tk3(nnp) = JG(nn).dn(1).tkK(j)
                                        JG(nn).dn(2).tk3(nnp) = JG(nn).dn(2).tkK(k)

                                        JG(nn).dn(0).tC3(nnp) = JG(nn).dn(0).tkC(i)
                                        JG(nn).dn(1).tC3(nnp) = JG(nn).dn(1).tkC(j)
                                        JG(nn).dn(2).tC3(nnp) = JG(nn).dn(2).tkC(k)
                                        nnp += 1
                                        JG(nn).np = nnp

                                    Next
                                Else
                                    WKAs = JG(nn).dn(0).tkA(i) + JG(nn).dn(1).tkA(j)
                                    ReDim Preserve JG(nn).tkAsum(nnp)
                                    ReDim Preserve JG(nn).dn(0).tk3(nnp)
                                    ReDim Preserve JG(nn).dn(1).tk3(nnp)
                                    ReDim Preserve JG(nn).dn(2).tk3(nnp)
                                    ReDim Preserve JG(nn).dn(0).tC3(nnp)
                                    ReDim Preserve JG(nn).dn(1).tC3(nnp)
                                    ReDim Preserve JG(nn).dn(2).tC3(nnp)
                                    JG(nn).tkAsum(nnp) = WKAs
                                    JG(nn).dn(0).tk3(nnp) = JG(nn).dn(0).tkK(i)
                                    JG(nn).dn(1).tk3(nnp) = JG(nn).dn(1).tkK(j)
                                    JG(nn).dn(2).tk3(nnp) = 0
                                    JG(nn).dn(0).tC3(nnp) = JG(nn).dn(0).tkC(i)
                                    JG(nn).dn(1).tC3(nnp) = JG(nn).dn(1).tkC(j)
                                    JG(nn).dn(2).tC3(nnp) = 0
                                    nnp += 1
                                    JG(nn).np = nnp

                                End If

                            Next
                        Else
                            WKAs = JG(nn).dn(0).tkA(i)
                            ReDim Preserve JG(nn).tkAsum(nnp)
                            ReDim Preserve JG(nn).dn(0).tk3(nnp)
                            ReDim Preserve JG(nn).dn(1).tk3(nnp)
                            ReDim Preserve JG(nn).dn(2).tk3(nnp)
                            ReDim Preserve JG(nn).dn(0).tC3(nnp)
                            ReDim Preserve JG(nn).dn(1).tC3(nnp)
                            ReDim Preserve JG(nn).dn(2).tC3(nnp)
                            JG(nn).tkAsum(nnp) = WKAs
                            JG(nn).dn(0).tk3(nnp) = JG(nn).dn(0).tkK(i)
                            JG(nn).dn(1).tk3(nnp) = 0
                            JG(nn).dn(2).tk3(nnp) = 0
                            JG(nn).dn(0).tC3(nnp) = JG(nn).dn(0).tkC(i)
                            JG(nn).dn(1).tC3(nnp) = 0
                            JG(nn).dn(2).tC3(nnp) = 0
                            nnp += 1
                            JG(nn).np = nnp
                        End If

                    Next
                Else
                    ' Otherwise candidates are paired by position: combination i uses entry i from
                    ' each non-empty tier. The loop stops at the first i past the end of a later
                    ' tier, so candidate counts 4, 2 and 3 give two combinations.
                    For i = 0 To JG(nn).dn(0).np - 1
                        WKAs = JG(nn).dn(0).tkA(i)
                        If JG(nn).dn(1).np > 0 Then
                            If i >= JG(nn).dn(1).np Then Exit For
                            WKAs += JG(nn).dn(1).tkA(i)
                            If JG(nn).dn(2).np > 0 Then
                                If i >= JG(nn).dn(2).np Then Exit For
                                WKAs += JG(nn).dn(2).tkA(i)
                                ReDim Preserve JG(nn).tkAsum(nnp)
                                ReDim Preserve JG(nn).dn(0).tk3(nnp)
                                ReDim Preserve JG(nn).dn(1).tk3(nnp)
                                ReDim Preserve JG(nn).dn(2).tk3(nnp)
                                ReDim Preserve JG(nn).dn(0).tC3(nnp)
                                ReDim Preserve JG(nn).dn(1).tC3(nnp)
                                ReDim Preserve JG(nn).dn(2).tC3(nnp)
                                JG(nn).tkAsum(nnp) = WKAs
                                JG(nn).dn(0).tk3(nnp) = JG(nn).dn(0).tkK(i)
                                JG(nn).dn(1).tk3(nnp) = JG(nn).dn(1).tkK(i)
                                JG(nn).dn(2).tk3(nnp) = JG(nn).dn(2).tkK(i)

                                JG(nn).dn(0).tC3(nnp) = JG(nn).dn(0).tkC(i)
                                JG(nn).dn(1).tC3(nnp) = JG(nn).dn(1).tkC(i)
                                JG(nn).dn(2).tC3(nnp) = JG(nn).dn(2).tkC(i)
                                nnp += 1
                                JG(nn).np = nnp
                            Else
                                ReDim Preserve JG(nn).tkAsum(nnp)
                                ReDim Preserve JG(nn).dn(0).tk3(nnp)
                                ReDim Preserve JG(nn).dn(1).tk3(nnp)
                                ReDim Preserve JG(nn).dn(2).tk3(nnp)
                                ReDim Preserve JG(nn).dn(0).tC3(nnp)
                                ReDim Preserve JG(nn).dn(1).tC3(nnp)
                                ReDim Preserve JG(nn).dn(2).tC3(nnp)
                                JG(nn).tkAsum(nnp) = WKAs
                                JG(nn).dn(0).tk3(nnp) = JG(nn).dn(0).tkK(i)
                                JG(nn).dn(1).tk3(nnp) = JG(nn).dn(1).tkK(i)
                                JG(nn).dn(2).tk3(nnp) = 0
                                JG(nn).dn(0).tC3(nnp) = JG(nn).dn(0).tkC(i)
                                JG(nn).dn(1).tC3(nnp) = JG(nn).dn(1).tkC(i)
                                JG(nn).dn(2).tC3(nnp) = 0
                                nnp += 1
                                JG(nn).np = nnp
                            End If
                        Else
                            ReDim Preserve JG(nn).tkAsum(nnp)
                            ReDim Preserve JG(nn).dn(0).tk3(nnp)
                            ReDim Preserve JG(nn).dn(1).tk3(nnp)
                            ReDim Preserve JG(nn).dn(2).tk3(nnp)
                            ReDim Preserve JG(nn).dn(0).tC3(nnp)
                            ReDim Preserve JG(nn).dn(1).tC3(nnp)
                            ReDim Preserve JG(nn).dn(2).tC3(nnp)
                            JG(nn).tkAsum(nnp) = WKAs
                            JG(nn).dn(0).tk3(nnp) = JG(nn).dn(0).tkK(i)
                            JG(nn).dn(1).tk3(nnp) = 0
                            JG(nn).dn(2).tk3(nnp) = 0
                            JG(nn).dn(0).tC3(nnp) = JG(nn).dn(0).tkC(i)
                            JG(nn).dn(1).tC3(nnp) = 0
                            JG(nn).dn(2).tC3(nnp) = 0
                            nnp += 1
                            JG(nn).np = nnp
                        End If
                    Next
                End If
            Next

            ' Step three is a bubble sort, ascending on tkAsum. Each swap also moves tk3 and tC3
            ' for all three tiers, keeping each combination's keys, spacings and total together,
            ' so index 0 ends up holding the smallest total area.
            For nn As Integer = 0 To 1
                For k = JG(nn).np - 1 To 1 Step -1
                    For i = 1 To k
                        If (JG(nn).tkAsum(i - 1) > JG(nn).tkAsum(i)) Then
                            WK3 = JG(nn).tkAsum(i - 1)
                            JG(nn).tkAsum(i - 1) = JG(nn).tkAsum(i)
                            JG(nn).tkAsum(i) = WK3

                            For j = 0 To 2
                                WK3 = JG(nn).dn(j).tk3(i - 1)
                                JG(nn).dn(j).tk3(i - 1) = JG(nn).dn(j).tk3(i)
                                JG(nn).dn(j).tk3(i) = WK3

                                WK3 = JG(nn).dn(j).tC3(i - 1)
                                JG(nn).dn(j).tC3(i - 1) = JG(nn).dn(j).tC3(i)
                                JG(nn).dn(j).tC3(i) = WK3
                            Next

                        End If
                    Next
                Next
            Next

        End Sub

        ''' <summary>
        ''' Sums count × area over the side's tiers, using the DKED values from Set_DKE_Data and the
        ''' same rounding switch as Set_TKK. Tiers of 4 × 12.7 and 2 × 15.9 give about 4 × 126.68 +
        ''' 2 × 198.56.
        ''' </summary>
        Public Function Cal_As(ByVal n As Integer) As Double
            Dim Aswk As Double
            Aswk = 0
            For i As Integer = 0 To TKDan(n) - 1
                If khn.sw_Cal_As = 0 Then
                    Aswk += TKDN(n, i) * rnd455(3.14159265358979 * DKED(n, i) ^ 2 / 4.0#, 3)
                Else
                    Aswk += TKDN(n, i) * KetaMarume(3.14159265358979 * DKED(n, i) ^ 2 / 4.0#, 4)
                End If
            Next
            Return (Aswk)
        End Function


        ''' <summary>
        ''' Counts only the items that fall within width bw. For tiers with more than one item,
        ''' spacing dy = (b − 2 × KBR) / (count − 1), and the count used is Int(bw / dy), at least
        ''' 1. With b 1000, KBR 100 and 5 items, dy is 200, so bw 500 counts 2. Single-item tiers
        ''' count fully.
        ''' </summary>
        Public Function Cal_As(ByVal n As Integer, ByVal b As Double, ByVal bw As Double, ByVal KBR As Double) As Double
            Dim Aswk As Double, dy As Double, Tkn As Integer
            Aswk = 0
            For i As Integer = 0 To TKDan(n) - 1
                If TKDN(n, i) = 1 Then
                    If khn.sw_Cal_As = 0 Then
                        Aswk += TKDN(n, i) * rnd455(3.14159265358979 * DKED(n, i) ^ 2 / 4.0#, 3)
                    Else
                        Aswk += TKDN(n, i) * KetaMarume(3.14159265358979 * DKED(n, i) ^ 2 / 4.0#, 4)
                    End If
                Else
                    dy = (b - KBR * 2) / (TKDN(n, i) - 1)
                    Tkn = CInt(Int(bw / dy))
                    If Tkn = 0 Then
                        Tkn = 1
                    End If
                    If khn.sw_Cal_As = 0 Then
                        Aswk += Tkn * rnd455(3.14159265358979 * DKED(n, i) ^ 2 / 4.0#, 3)
                    Else
                        Aswk += Tkn * KetaMarume(3.14159265358979 * DKED(n, i) ^ 2 / 4.0#, 4)
                    End If
                End If
            Next
            Return (Aswk)
        End Function

        ''' <summary>
        ''' Computes side n's area, ratio, spacing and key extremes for the combination already
        ''' placed in DKEI and DKED by Set_DKE_Data, after Cal_dy has set m_dy. mdpw is area over
        ''' width × m_dy: 760 / 1000 / 900 ≈ 0.000844, passed through rnd455 with 8.
        ''' </summary>
        Public Sub Cal_Hr_Shgn_Data(ByVal n As Integer)
            Dim wKmx As Double, wKmn As Double, wcfi As Double

            mdAs(n) = Cal_As(n)
            mdpw(n) = rnd455(mdAs(n) / m_db / m_dy(n), 8)
            ' With m_it nonzero, side 0 divides by m_dbr in place of m_db.
            If m_it <> 0 And n = 0 Then
                mdpw(n) = rnd455(mdAs(n) / m_dbr / m_dy(n), 8)
            End If
            Dim p1 As Double
            p1 = m_dy(n)
            Dim pw1 As Double
            pw1 = mdpw(n)

            '座屈用

            mdAs_s(n) = Cal_As(n)
            ' The _s pair starts equal to the main pair and differs only where the next branch
            ' applies.
            mdpw_s(n) = rnd455(mdAs_s(n) / m_db / m_dy(n), 8)
            If m_it <> 0 And n = 0 Then
                mdpw_s(n) = rnd455(mdAs_s(n) / m_dbr / m_dy(n), 8)
            End If

            ' With m_it nonzero, side 1 recounts only the items lying within m_dbw, using JKBh(1)
            ' as the edge distance, and divides by m_dbw.
            If (m_it <> 0) AndAlso (n <> 0) Then
                mdAs_s(n) = Cal_As(n, m_db, m_dbw, JKBh(1))
                mdpw_s(n) = rnd455(mdAs_s(n) / m_dbw / m_dy(n), 8)
            End If

            ' Sentinel starting values: with no tiers, Kmx stays −999, Kmn 999 and cfi 999.
            wKmx = -999 : wKmn = 999 : wcfi = 999

            For i As Integer = 0 To TKDan(n) - 1

                ' Spacing between centres is the width less both edge distances, divided by count
                ' − 1; with m_db 1000, JKBh 100 and a count of 5, it is 200.
                CFAI(n, i) = rnd455((m_db - 2 * JKBh(n)) / (TKDN(n, i) - 1), 0)

                If m_it <> 0 And n = 0 Then
                    CFAI(n, i) = rnd455((m_dbr - 2 * JKBh(n)) / (TKDN(n, i) - 1), 0)
                End If

                ' A spacing no larger than the key is recorded as 0, and cfi then reports 0 as the
                ' minimum.
                If (CFAI(n, i) <= DKEI(n, i)) Then
                    CFAI(n, i) = 0
                End If

                If wKmx < DKEI(n, i) Then wKmx = DKEI(n, i)
                If wKmn > DKEI(n, i) Then wKmn = DKEI(n, i)
                If wcfi > CFAI(n, i) Then wcfi = CFAI(n, i)
            Next

            Kmx(n) = wKmx
            Kmn(n) = wKmn
            cfi(n) = wcfi

        End Sub


        ''' <summary>
        ''' Loads side k's keys and KTK values. With sw 0, they come from sorted combination m of
        ''' JG(k), where an empty tier's key of 0 yields the value 0 through Set_KTK, and SetCal_As
        ''' must have run first. Any other sw looks them up through the TKKN table indices.
        ''' </summary>
        Public Sub Set_DKE_Data(ByVal sw As Integer, ByVal k As Integer, ByVal m As Integer)
            If sw = 0 Then
                For i As Integer = 0 To TKDan(k) - 1
                    DKEI(k, i) = JG(k).dn(i).tk3(m)
                    DKED(k, i) = Set_KTK(DKEI(k, i))
                Next
            Else
                For i As Integer = 0 To TKDan(k) - 1
                    DKEI(k, i) = TKK(TKKN(k, i))
                    DKED(k, i) = KTK(TKKN(k, i))
                Next
            End If
        End Sub
    End Structure

    ''' <summary>
    ''' Container for two-column moment and shear tables. Init(n) recreates all four arrays with n
    ''' as the upper row bound, discarding earlier values; n is declared Object and converted when
    ''' used as a bound.
    ''' </summary>
    Structure Hrg_PVal_Data
        Public m_dMes As Double(,)
        Public m_dSes As Double(,)
        Public m_dMesk As Double()
        Public m_dSesk As Double()

        Public Sub Init(ByVal n As Object)
            ReDim m_dMes(n, 1)
            ReDim m_dMesk(n)
            ReDim m_dSes(n, 1)
            ReDim m_dSesk(n)
        End Sub

    End Structure

    ''' <summary>
    ''' Container of moment and shear results. Init fixes every bound (16 rows for m_dS and m_dM, 7
    ''' for the moment groups, 6 for the shear groups, 2 for the per-side arrays) and discards
    ''' earlier values.
    ''' </summary>
    Structure Hri_PVal_Data
        Public m_dS As Double(,)
        Public m_dM As Double(,)
        Public m_dSe As Double()
        Public m_dMe As Double()
        '曲げ Var = Rsn(Ct)    Key = As
        Public m_iSeg As Integer()
        Public m_dSdeg As Double()
        Public m_iMeg As Integer()
        Public m_dMdeg As Double()

        '曲げ    UBD  Var = Val(vbs)          Key = m_dMes
        '       MAX  Var = Rsn(i)/0.9         Key = m_dSdeg
        '       Data Var = SGN(i)      Key = m_dSegex(,,0)

        Public m_dmaxSddeg As Double(,)
        Public m_dSegex As Double(,,)
        Public m_dGfseg As Double(,,)
        Public m_dmaxMddeg As Double(,)
        Public m_dMegex As Double(,,)
        Public m_dGfmeg As Double(,,)

        '剪断    UBD  Var = Val(SGN(i))        Key = m_dMes
        '       MAX  Var = Rsn(Ct)            Key = m_dSdeg
        '       Data Var = Vsn(i)      Key = m_dSsgex(,,0)
        Public m_iSsg As Integer()
        Public m_dSdsg As Double()
        Public m_iMsg As Integer()
        Public m_dMdsg As Double()
        Public m_dmaxSddsg As Double(,)
        Public m_dSsgex As Double(,,)
        Public m_dGfssg As Double(,,)
        Public m_dmaxMddsg As Double(,)
        Public m_dMsgex As Double(,,)
        Public m_dGfmsg As Double(,,)

        '       Key = m_dSdsg
        Public m_dVpdsg As Double()
        Public m_dVrdsg As Double()

        Public m_iSrsm As Integer()                 '選定Sのインデックス(m_dMesより)
        Public m_iSrss As Integer()                 '選定Sのインデックス
        '曲げ
        Public m_dMehg As Double()
        Public m_dSehg As Double()
        Public m_dMhhg As Double()
        Public m_dShhg As Double()
        '剪断
        Public m_dSTTKm As Double()
        Public m_dSRKjm As Double()
        Public m_dSmTKm As Double()
        Public m_dSTTKs As Double()
        Public m_dSRKjs As Double()
        Public m_dSmTKs As Double()

        Public Sub Init()
            ReDim m_dS(15, 1), m_dM(15, 1), m_dSe(6), m_dMe(6), m_iSeg(1), m_dSdeg(1), m_iMeg(1), m_dMdeg(1)
            ReDim m_dmaxSddeg(6, 1), m_dSegex(6, 6, 1), m_dGfseg(6, 6, 1)
            ReDim m_dmaxMddeg(6, 1), m_dMegex(6, 6, 1), m_dGfmeg(6, 6, 1)
            ReDim m_iSsg(1), m_dSdsg(1), m_iMsg(1), m_dMdsg(1)
            ReDim m_dmaxSddsg(5, 1), m_dSsgex(5, 6, 1), m_dGfssg(5, 6, 1)
            ReDim m_dmaxMddsg(5, 1), m_dMsgex(5, 6, 1), m_dGfmsg(5, 6, 1)
            ReDim m_dVpdsg(1), m_dVrdsg(1)
            ReDim m_iSrsm(1), m_iSrss(1)
            ReDim m_dMehg(1), m_dMhhg(1), m_dSehg(1), m_dShhg(1)
            ReDim m_dSTTKm(1), m_dSTTKs(1), m_dSRKjm(1), m_dSRKjs(1), m_dSmTKm(1), m_dSmTKs(1)
        End Sub

    End Structure

    ''' <summary>
    ''' Per-side (index 0 and 1) results of the check calculations. Init gives most arrays two
    ''' entries, and gives Nsh, nmis, nmic, Nss, nsis and nsic 101 columns per side.
    ''' </summary>
    Structure Selnovo_Genk_Data
        Public m_dx As Double()
        Public m_dkx As Double()
        Public m_dEps As Double()
        Public m_iEps As Integer()
        Public m_dTps As Double()
        Public m_dCx As Double(,)
        Public m_dMud As Double()
        Public egMdMu As Double()
        Public m_dM0 As Double()
        Public m_dBd As Double()
        Public m_dBp As Double()
        Public m_dBn As Double()
        Public m_dVcdeg As Double()
        Public m_dVsdeg As Double()
        Public m_dVydeg As Double()
        Public egVdVyd As Double()
        Public m_dVwdeg As Double()
        Public egVdVwd As Double()
        Public m_dSgck As Double()
        Public m_dSgse As Double()
        Public m_dSgc0 As Double()
        Public m_dSgs0 As Double()
        Public m_dwsg As Double()
        Public jjsg As Double()
        Public kksg As Double()
        Public Cjsg As Double()
        Public kkk1 As Double()
        Public kkk2 As Double()
        Public kkk3 As Double()
        Public wlim As Double()
        Public m_dVcdsg As Double()
        Public m_dSgwds As Double()
        Public Cjkg As Double()
        Public m_dwl As Double
        Public Dd As Double
        Public Cd As Double
        Public CdClim As Double
        Public nnsh As Double()
        Public nnss As Double()
        Public Sgcehg As Double()
        Public Sgsehg As Double()
        Public Sgtehg As Double()
        Public Sgpehg As Double()
        Public dxhg As Double()
        Public Sgceh0 As Double()
        Public Sgseh0 As Double()
        Public Sgteh0 As Double()
        Public Sgpeh0 As Double()
        Public Sgchhg As Double()
        Public Sgshhg As Double()
        Public Sgthhg As Double()
        Public Sgphhg As Double()
        Public Num As Integer()
        Public Nsh As Double(,)
        Public nmis As Double(,)
        Public nmic As Double(,)
        Public Bc As Double()
        Public Njc As Double()
        Public Njs As Double()
        Public Fsrd As Double()
        Public Fcrd As Double()
        Public hgSgFsrd As Double()
        Public hgSgFcrd As Double()
        Public Vpdhg As Double()
        Public Vrdhg As Double()
        Public Vcdhg As Double()
        Public Nns As Integer()
        Public Nss As Double(,)
        Public nsis As Double(,)
        Public nsic As Double(,)
        Public Nks As Double()
        Public Nkc As Double()
        Public Vrcdhg As Double()
        Public hgVrdVrcd As Double()

        Public Sgwpdhg As Double()
        Public Sgwrdhg As Double()
        Public Fwsrd As Double()
        Public hgSgFwsrd As Double()

        Public Sub Init()
            ReDim m_dx(1), m_dkx(1), m_dEps(1), m_iEps(1), m_dTps(1), m_dCx(1, 2), m_dMud(1)
            ReDim egMdMu(1), m_dM0(1), m_dBd(1), m_dBp(1), m_dBn(1), m_dVcdeg(1), m_dVsdeg(1)
            ReDim m_dVydeg(1), egVdVyd(1), m_dVwdeg(1), egVdVwd(1)
            ReDim jjsg(1), kksg(1), Cjsg(1), kkk1(1), kkk2(1), kkk3(1), wlim(1)
            ReDim m_dSgck(1), m_dSgse(1), m_dwsg(1), m_dSgwds(1)
            ReDim m_dVcdsg(1), m_dSgc0(1), m_dSgs0(1)
            ReDim Cjkg(1), dxhg(1), nnsh(1), nnss(1)
            ReDim Sgcehg(1), Sgsehg(1), Sgtehg(1), Sgpehg(1)
            ReDim Sgceh0(1), Sgseh0(1), Sgteh0(1), Sgpeh0(1)
            ReDim Sgchhg(1), Sgshhg(1), Sgthhg(1), Sgphhg(1)

            ReDim Bc(1), Njc(1), Njs(1)
            ReDim Num(1), Nsh(1, 100), nmis(1, 100), nmic(1, 100)
            ReDim Fsrd(1), Fcrd(1), hgSgFcrd(1), hgSgFsrd(1)
            ReDim Vpdhg(1), Vrdhg(1), Vcdhg(1)
            ReDim Nns(1), Nkc(1), Nks(1)
            ReDim Nss(1, 100), nsis(1, 100), nsic(1, 100)
            ReDim Vrcdhg(1), hgVrdVrcd(1)

            ReDim Sgwpdhg(1), Sgwrdhg(1), Fwsrd(1), hgSgFwsrd(1)

        End Sub


        ''' <summary>
        ''' Returns 1 when the chosen value for side p exceeds its limit and 0 otherwise. Cases 0–2
        ''' and 6–9 compare a ratio with 1, case 3 compares m_dwsg with wlim, case 4 compares
        ''' m_dSgwds with khn.TKsg, and case 5 compares CdClim with 1 whatever p is. Indices outside
        ''' 0–9 return 0. No return type is declared, so the value comes back as Object.
        ''' </summary>
        Public Function Genk_Rslt_Chk(ByVal Index As Integer, ByVal p As Integer)
            '関数の戻り値初期
            Dim sw_Ok As Integer
            sw_Ok = 0

            Select Case Index

                Case 0
                    If (egMdMu(p) > 1) Then
                        sw_Ok = 1
                    End If
                Case 1
                    If (egVdVyd(p) > 1) Then
                        sw_Ok = 1
                    End If
                Case 2
                    If (egVdVwd(p) > 1) Then
                        sw_Ok = 1
                    End If
                Case 3
                    If (m_dwsg(p) > wlim(p)) Then
                        sw_Ok = 1
                    End If
                Case 4
                    If m_dSgwds(p) > khn.TKsg Then
                        sw_Ok = 1
                    End If
                Case 5
                    If (CdClim > 1) Then
                        sw_Ok = 1
                    End If
                Case 6
                    If (hgSgFsrd(p) > 1) Then
                        sw_Ok = 1
                    End If
                Case 7
                    If (hgSgFcrd(p) > 1) Then
                        sw_Ok = 1
                    End If
                Case 8
                    If (hgSgFwsrd(p) > 1) Then
                        sw_Ok = 1
                    End If
                Case 9
                    If (hgVrdVrcd(p) > 1) Then
                        sw_Ok = 1
                    End If
            End Select
            Genk_Rslt_Chk = sw_Ok

        End Function

    End Structure


    ''' <summary>
    ''' Section value container. Init gives eight three-entry arrays and a 2 × 3 Ay, which
    ''' Read_CalShgn fills nine lines per entry.
    ''' </summary>
    Structure Horo_Data
        Public Ah As Double()
        Public yu As Double()
        Public yl As Double()
        Public ep As Double()
        Public Ih As Double()
        Public wu As Double()
        Public wl As Double()
        Public wp As Double()
        Public Ay As Double(,)
        Public Ayw As Double()

        Public Sub Init()
            ReDim Ah(2), yu(2), yl(2), ep(2), Ih(2), wu(2), wl(2), wp(2), Ay(1, 2)
        End Sub

    End Structure

    ''' <summary>
    ''' All input and derived values, shared through the module variable khn. Init must run before
    ''' Read_CalShgn, and the Cal_ methods then derive values from what it read.
    ''' </summary>
    Structure Kihon_List

        Public S_Sekkei As Integer
        Public HoroCnt As Integer
        Public KuiCount As Integer()
        Public KuiPos As Integer()
        Public UkehariPos As Integer
        Public S_Hoko As Integer()
        ''' <summary>
        ''' psw(0) and psw(1) are set as a complementary pair by Read_CalShgn and steer the per-side
        ''' dispatch functions.
        ''' </summary>
        Public psw As Integer()
        Public Fck As Double()
        Public Eck As Double
        Public Ess As Double
        Public Esk As Double
        Public Esps As Double
        Public Espy As Double
        Public Fyk As Double
        Public Fuk As Double
        Public Fpuk As Double()
        Public Dmx As Double
        Public m_dFcd As Double(,)
        Public m_dFyd As Double()
        Public m_dFud As Double()
        Public m_dFpcd As Double(,)
        Public m_dFvcd As Double(,)
        Public m_dFwyd As Double
        Public m_dFwcd As Double(,)
        Public m_dNe As Double
        Public m_dNp As Double
        Public m_dFpud_A As Double()
        Public m_dFpud_B As Double()
        Public m_dEps0_A As Double()
        Public m_dEps0_B As Double
        Public m_dEsfy_0 As Double
        Public m_dFpud_s As Double
        Public m_dFcd_sg As Double
        Public m_dFcd_sy As Double
        Public m_dFcd_In As Double
        Public m_dFbck As Double
        Public m_dFtk As Double()
        Public m_dGFe As Double
        Public m_dlch As Double
        Public m_dHkt As Double
        Public m_dk0b As Double
        Public m_dk1b As Double

        Public m_dAps As Double()
        Public sw_Cal_TKK As Integer
        Public sw_min_TKK As Integer
        Public sw_max_TKK As Integer
        Public sw_EDT_HR As Integer()
        Public sw_Kt_TKK As Integer
        Public sw_TK_KBR As Integer
        Public sw_KBR_mx As Integer
        Public sw_SelKBR As Integer  '帯鉄筋の径を中段を加味して選定する
        Public sw_Syk_sg As Integer
        Public sw_SykMsg As Integer
        Public sw_SykPst As Integer
        Public sw_HriSdn As Integer
        Public sw_SdnSyk As Integer
        Public sw_CalSdn As Integer

        ''' <summary>
        ''' 0 selects rnd455 with argument 3 for areas, and any other value selects KetaMarume with
        ''' 4, both in Set_TKK and in Hri_Shgn_Data.Cal_As.
        ''' </summary>
        Public sw_Cal_As As Integer

        Public Gm As Double(,)
        Public Gf As Double(,,)
        Public Gi As Double(,)
        Public Gb As Double(,)
        Public sw_Wlim As Integer
        Public TKsg As Double
        Public KsPK As Double
        Public KsNP As Double
        Public KsMC As Double
        Public WlimU As Double()
        Public WlimS As Double()
        Public Epsf As Double()
        Public m_dEpsu As Double
        Public mdK2 As Double
        Public sw_SG_case As Integer
        Public R_Crp As Double()
        Public Echr As Double
        Public Echy As Double

        Public sw_Cal_Gk As Integer(,)
        Public sw_SykRnt As Integer(,)
        Public sw_SykSgn As Integer()
        Public sw_Ckvl As Integer()
        Public sw_HkyCl As Integer(,)

        Public W_B As Double()
        Public W_C As Double()
        Public Gcb As Double()
        Public Bet_e As Double()
        Public Gp As Double()
        Public Cb_c As Double()
        Public Cb_ck As Double()
        Public Cb_sk As Double()
        Public Clim As Double()
        Public C0 As Double()
        Public Ci As Double()
        Public D0 As Double()
        Public Dk As Double()
        Public Dp As Double()
        Public Kk_a As Double()
        Public Gsp As Double()
        Public C_ep As Double()
        Public Depd As Double()
        Public C__F As Double()
        Public D_Fd As Double()
        Public sw_NCal As Integer
        Public sw_DDcl As Integer
        Public sw_DKcl As Integer
        Public Gcl As Double

        Public Dd As Double()
        Public Alfd As Double()
        Public Alfk As Double()
        Public Alfp As Double()
        Public Ylim As Double()
        Public mdYd As Double()
        Public sw_TKhg As Integer
        Public Taiyo_Nensu As Double
        Public sw_Cmve As Integer()
        Public m_dSum As Double()

        Public Hrk As Horo_Data()
        Public T_Kei As Integer()
        Public K_Kei As Integer()
        Public K_DKe As Double()
        Public K_Apk As Double()
        Public HHons As Double()

        Public YkkTnb As Integer

        ''' <summary>
        ''' Point list of np points with parallel Kei, Aps, X and Y arrays; Init(n) gives each array
        ''' n + 1 entries.
        ''' </summary>
        Structure PCK_Data
            Public np As Integer
            Public Kei As Double()
            Public Aps As Double()
            Public X As Double()
            Public Y As Double()


            Public Sub Init(ByVal n As Integer)
                ReDim Kei(n), Aps(n), X(n), Y(n)
            End Sub
        End Structure

        Public Alph_p As Double
        Public Beta_p As Double
        Public PCK As PCK_Data


        ''' <summary>
        ''' Allocates every array at the size Read_CalShgn and the Cal_ methods index, discarding
        ''' old contents. Three-entry arrays are indexed by case 0–2 and two-entry ones by side.
        ''' </summary>
        Public Sub Init()
            Dim i As Integer

            ReDim psw(1)                    '上下バンドの有無
            ReDim S_Hoko(1)
            ReDim KuiCount(1), KuiPos(1), sw_EDT_HR(1)
            ReDim Gm(1, 2), Gf(1, 14, 3), Gi(1, 5), Gb(2, 3), sw_Cal_Gk(3, 4)
            ReDim Fck(2), Fpuk(1)
            ReDim m_dFcd(2, 2), m_dFpcd(2, 2), m_dFvcd(2, 2), m_dFwcd(2, 2), m_dFyd(2), m_dFud(2), m_dFpud_A(1), m_dFpud_B(1), m_dEps0_A(1), m_dFtk(2), m_dAps(2)
            ReDim sw_Ckvl(2), WlimU(2), WlimS(1), Epsf(2), sw_HkyCl(2, 1)
            ReDim W_B(2), W_C(2), Gcb(2), Bet_e(2), Gp(2), Cb_c(2), Cb_ck(2), Cb_sk(2), Clim(2), C0(2), D0(2)
            ReDim Dd(2), Dk(2), Kk_a(2), Gsp(2), Dp(2), Ci(2), C_ep(2), Depd(2), C__F(2), D_Fd(2)
            ReDim sw_Cmve(1), m_dSum(1), R_Crp(1)

            ' Five Hrk entries, each allocated by its own Init; Read_CalShgn reads all five.
            ReDim Hrk(4)
            For i = 0 To Hrk.Length - 1
                Hrk(i).Init()
            Next

            ' Every sw_SykRnt cell starts at 1, so a file line without those fields leaves them at
            ' 1.
            ReDim sw_SykRnt(2, 1)
            For i = 0 To 2
                For x As Integer = 0 To 1
                    sw_SykRnt(i, x) = 1
                Next
            Next

            ReDim sw_SykSgn(2)

            ReDim T_Kei(1), K_Kei(1), K_DKe(1), K_Apk(1), HHons(2)
            ReDim Alfd(2), Alfk(2), Alfp(2), Ylim(2), mdYd(2)

            m_dEpsu = 0.0035                    '終局ひずみ度の規定値
            sw_SdnSyk = 0                      '中段せん断補強筋は選定済みの中央筋の本数とする　ｲ 本数

        End Sub

        ''' <summary>
        ''' For each case i from 0 to 2, optionally recomputes Dp and Dk, then computes Dd, each as
        ''' 10 raised to a formula in W_C / 100 whose coefficients depend on sw_Ckvl(i) and
        ''' S_Sekkei. With sw_DKcl 0, Dp and Dk keep their file values. Returns 0 in every case.
        ''' </summary>
        Public Function Cal_Dkd() As Integer
            Dim i As Integer, WL As Double
            For i = 0 To 2
                If sw_DKcl <> 0 Then

                    If S_Sekkei = 0 Then
                        If sw_Ckvl(i) = 0 Then
                            ' With W_C 50 and sw_Ckvl 0, the exponent is −3.9 × 0.25 + 7.2 × 0.5 −
                            ' 2.5 = 0.125, so Dp ≈ 1.334.
                            WL = (-3.9 * (W_C(i) / 100) ^ 2 + 7.2 * W_C(i) / 100 - 2.5)
                        Else
                            WL = (-3 * (W_C(i) / 100) ^ 2 + 5.4 * W_C(i) / 100 - 2.2)
                        End If

                        Dp(i) = rnd455((10 ^ WL), 3)

                        ' Dk scales Dp by Gsp and Kk_a of the same case.
                        Dk(i) = rnd455(Gsp(i) * Kk_a(i) * Dp(i), 3)
                    Else
                        If sw_Ckvl(i) = 0 Then
                            WL = (3.4 * W_C(i) / 100 - 1.9)
                        Else
                            WL = (2.5 * W_C(i) / 100 - 1.8)
                        End If
                        Dk(i) = rnd455((10 ^ WL), 3)
                        ' With S_Sekkei nonzero, Dp is set equal to Dk.
                        Dp(i) = Dk(i)
                    End If
                End If

                ' The same W_C 50 and sw_Ckvl 0 give 1.125 + 0.07 − 8.47 + log10(3.15 × 10^7) ≈
                ' 0.223, so Dd ≈ 1.67 when S_Sekkei is 0.
                If sw_Ckvl(i) = 0 Then
                    WL = (4.5 * (W_C(i) / 100) ^ 2 + 0.14 * W_C(i) / 100 - 8.47) + Log10(3.15 * 10 ^ 7)
                Else
                    WL = (19.5 * (W_C(i) / 100) ^ 2 - 13.8 * W_C(i) / 100 - 5.74) + Log10(3.15 * 10 ^ 7)
                End If
                If S_Sekkei = 0 Then
                    Dd(i) = rnd455(10 ^ WL, 6)
                Else
                    ' With S_Sekkei nonzero, Dd ignores the exponent and uses Gm(0, 1) × Dk × 1.5,
                    ' so Dk must already be current.
                    Dd(i) = rnd455(Gm(0, 1) * Dk(i) * 1.5, 3)
                End If
            Next
            Return (0)
        End Function

        ''' <summary>
        ''' Derives per-case coefficients from B = W_B / 100. Alfp = −3.57 + 9B, so W_B 50 gives
        ''' 0.93. Alfk scales Alfp by Gp, Alfd scales Alfk by Bet_e and Gm(0, 1), and mdYd scales
        ''' Alfd by Gcb and the square root of Taiyo_Nensu. Ylim is independent of these and
        ''' subtracts Cb_sk and Cb_ck from Cb_c. None of these results is rounded.
        ''' </summary>
        Public Sub Cal_Neutral()
            Dim i As Integer, B As Double
            For i = 0 To 2

                B = W_B(i) / 100
                Alfp(i) = -3.57 + 9 * B
                Alfk(i) = Gp(i) * Alfp(i)
                Alfd(i) = Alfk(i) * Bet_e(i) * Gm(0, 1)
                mdYd(i) = Gcb(i) * Alfd(i) * Taiyo_Nensu ^ 0.5

                Ylim(i) = Cb_c(i) - Cb_sk(i) - Cb_ck(i)

            Next
        End Sub

        ''' <summary>
        ''' Turns characteristic values into design values by dividing by the Gm factors and
        ''' applying fixed power laws, storing each result through rnd455. Read_CalShgn must run
        ''' first, for Fck, Fyk, Fuk, Fpuk, Gm, Ess, Eck, Echr, K_Apk, HHons and the Ks factors.
        ''' </summary>
        Public Sub Cal_Kjn_F()
            Dim i As Integer, j As Integer
            For i = 0 To 2
                For j = 0 To 2
                    ' Row i is the Fck entry and column j the Gm(0, j) factor. Fck 30 with a
                    ' factor of 1.3 gives about 23.1, and then 0.2 × √23.1 ≈ 0.961 for m_dFpcd.
                    m_dFcd(i, j) = rnd455(Fck(i) / Gm(0, j), 1)

                    m_dFpcd(i, j) = rnd455(0.2 * m_dFcd(i, j) ^ 0.5, 3)
                    m_dFvcd(i, j) = rnd455(0.2 * m_dFcd(i, j) ^ (1 / 3), 3)
                    m_dFwcd(i, j) = rnd455(1.25 * m_dFcd(i, j) ^ (1 / 2), 3)
                Next
                ' m_dFtk uses Fck directly, without a Gm factor: 0.23 × 30^(2/3) ≈ 2.221.
                m_dFtk(i) = rnd455(0.23 * Fck(i) ^ (2 / 3), 3)
            Next

            ' m_dFwyd uses only the first steel factor, while m_dFyd and m_dFud take one factor
            ' per case.
            m_dFwyd = rnd455(Fyk / Gm(1, 0), 3)
            For i = 0 To 2
                m_dFyd(i) = rnd455(Fyk / Gm(1, i), 3)
                m_dFud(i) = rnd455(Fuk / Gm(1, i), 3)
            Next
            ' m_dNe and m_dNp are ratios of Ess to the stored moduli, so they carry the ×1000 and
            ' ÷1000 scalings applied when reading.
            m_dNe = rnd455(Ess / Eck, 3)
            m_dNp = rnd455(Ess / Echr, 3)

            For i = 0 To 1
                m_dFpud_A(i) = rnd455(Alph_p * Fpuk(i) / Gm(1, 0), 1)
                m_dFpud_B(i) = rnd455(Beta_p * Fpuk(i) / Gm(1, 0), 1)
                m_dEps0_A(i) = rnd455(m_dFpud_A(i) / Ess, 6)
            Next

            ' Case 2 reuses K_Apk(1), since K_Apk has two entries; HHons has three, one per case.
            For i = 0 To 2
                j = i
                If j = 2 Then j = 1
                m_dAps(i) = rnd455(K_Apk(j) * HHons(i), 1)
            Next
            m_dEps0_B = 0.015
            m_dEsfy_0 = rnd455(m_dFyd(0) / Ess, 6)
            m_dFpud_s = rnd455(KsPK * Fpuk(0) / Gm(1, 1), 1)
            m_dFcd_sg = rnd455(KsMC * Fck(1) / Gm(0, 1), 1)
            m_dFcd_sy = rnd455(KsMC * Fck(2) / Gm(0, 1), 1)
            ' m_dFcd_In is stored as a negative value because of the final × −1.
            m_dFcd_In = rnd455(KsNP * 0.23 * Fck(1) ^ (2 / 3) / Gm(0, 1) * -1, 1)

            ' With Dmx zero or negative, only m_dFbck is reset; m_dGFe, m_dlch, m_dk1b and m_dk0b
            ' keep whatever they held.
            If Dmx <= 0 Then
                m_dFbck = 0
            Else
                m_dGFe = rnd455(10 * Dmx ^ (1 / 3) * Fck(1) ^ (1 / 3), 1)
                m_dlch = rnd455(m_dGFe * Echr / m_dFtk(1) / m_dFtk(1) / 1000000.0#, 3)
                m_dk1b = rnd455(0.55 / (m_dHkt ^ (1 / 4)), 3)
                ' m_dk1b has a floor of 0.4: with m_dHkt 1000, 0.55 / 1000^(1/4) ≈ 0.098, so 0.4
                ' is used.
                If m_dk1b < 0.4 Then m_dk1b = 0.4
                m_dk0b = rnd455(1 + 1 / (0.85 + 4.5 * (m_dHkt / m_dlch)), 3)
                ' m_dFbck is stored as a negative value, the product of m_dk0b, m_dk1b and
                ' m_dFtk(1) times −1.
                m_dFbck = rnd455(m_dk0b * m_dk1b * m_dFtk(1) * -1, 1)
            End If

        End Sub

    End Structure

End Module

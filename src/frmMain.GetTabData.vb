' Copies the basic-data tab's controls into Blgdata.Kihon and detects edits by comparing Blgdata
' with the Chk_Blg structure. GetTabData_Khn turns text boxes into numbers with Val, option
' buttons and check boxes into 0/1 codes, and combo boxes into selected indices. Partway through,
' it calls Chk_PC_Data and then frmM_SelnovoUke.Get_GLength_Dn_AB. ChkTabData_Khn and
' ChkTabData_Uke each return 0 when every compared field matches Chk_Blg and -1 otherwise. The
' change checks therefore give a meaningful answer only after Blgdata has been filled and Chk_Blg
' holds the values to compare against.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '----<< タブコントロール 共通 >>----
    '===== C000:基本データ ===================

    '----------------------------------------------------
    '   タブ「基本データ」：フォームデータ
    '----------------------------------------------------
    Private Sub GetTabData_Khn()
        Dim i               As Integer
        Dim np              As Integer

        '----------<< タブ共通 >>----------------------------
        Tab_C000.SelectedTab.Focus()
        '-----------------------------------------------------

        '------------------------------------------
        '   Name
        '------------------------------------------
        Blgdata.Kihon.G_Name = Txt_gm00(0).Text

        '------------------------------------------
        '   受梁の方向
        '------------------------------------------
        If Opt_gm0000.Checked = True Then
            ' A checked Opt_gm0000 stores 0 and any other state stores 1. The same 0/1 coding is
            ' used for S_Sekkei and Suishin_HK, and ChkTabData_Khn compares these codes directly.
            Blgdata.Kihon.UkehariPos = 0
        Else
            Blgdata.Kihon.UkehariPos = 1
        End If

        '------------------------------------------
        '   施工性の優先
        '------------------------------------------
        If Me.Opt_gm0010.Checked = True Then
            Blgdata.Kihon.S_Sekkei = 0
        Else
            Blgdata.Kihon.S_Sekkei = 1
        End If

        '------------------------------------------
        '   建物配置位置
        '------------------------------------------
        Blgdata.Kihon.B_Length = Val(Txt_gm00(1).Text)
        ' Val reads the leading numeric part of the text and returns 0 for empty or non-numeric
        ' text, so a blank box stores 0 instead of raising an error.
        Blgdata.Kihon.B_Width = Val(Txt_gm00(2).Text)

        '--------------------
        '   上部構造
        '--------------------
        Blgdata.Kihon.Jobu_Up = Val(Txt_gm00(3).Text)
        Blgdata.Kihon.Jobu_Dw = Val(Txt_gm00(4).Text)       '上部構造下端レベル
        Blgdata.Kihon.W_Width = Val(Txt_gm00(5).Text)       'ウイング幅
        Blgdata.Kihon.F_Suishin = Val(Txt_gm00(6).Text)     '正面水深
        Blgdata.Kihon.B_Suishin = Val(Txt_gm00(7).Text)     '背面水深

        Blgdata.Kihon.KobaiPos(0) = Val(Txt_gm00(8).Text)       'Ｘ方向
        Blgdata.Kihon.KobaiPos(1) = Val(Txt_gm00(9).Text)       'Ｙ方向

        If Me.Opt_gm0024.Checked = True Then
            ' Suishin_HK is 0 when Opt_gm0024 is checked and 1 otherwise.
            Blgdata.Kihon.Suishin_HK = 0
        Else
            Blgdata.Kihon.Suishin_HK = 1
        End If
        '--------------------
        '   杭配置
        '--------------------
        Blgdata.Kihon.KuiCount(0) = Val(Txt_Pil(0).Text)
        ' Chk_PC_Data runs only after both pile counts are updated, and those counts then size the
        ' T_Kui and Y_Kui arrays below.
        Blgdata.Kihon.KuiCount(1) = Val(Txt_Pil(1).Text)

        'パイル変更によるデータ整理
        Chk_PC_Data()

        ' ReDim Preserve keeps existing elements and sets the upper bound to KuiCount(0)+1.
        ' Element 0 is left as it was, and elements 1..KuiCount(0)+1 are copied from T_Pos. For
        ' example, KuiCount(0)=3 gives T_Kui(0..4) and copies T_Pos(1..4). T_Pos must reach that
        ' index or an IndexOutOfRangeException is thrown.
        ReDim Preserve Blgdata.Kihon.T_Kui(Blgdata.Kihon.KuiCount(0) + 1)
        For i = 1 To Blgdata.Kihon.KuiCount(0) + 1
            Blgdata.Kihon.T_Kui(i) = T_Pos(i)
        Next
        ' Same scheme for the Y direction. With KuiCount(1)=2, Y_Kui gets upper bound 3 and
        ' receives Y_Pos(1..3).
        ReDim Preserve Blgdata.Kihon.Y_Kui(Blgdata.Kihon.KuiCount(1) + 1)
        For i = 1 To Blgdata.Kihon.KuiCount(1) + 1
            Blgdata.Kihon.Y_Kui(i) = Y_Pos(i)
        Next

        ' Runs after the pile position arrays are refreshed and before the combo values are read,
        ' so it sees the new T_Kui and Y_Kui.
        Call frmM_SelnovoUke.Get_GLength_Dn_AB()
        ' The combos are read only when both pile counts are positive. Otherwise HoH, HoT,
        ' HoH_Moji and HoT_Moji keep their earlier values. And evaluates both comparisons.
        If Blgdata.Kihon.KuiCount(0) > 0 And Blgdata.Kihon.KuiCount(1) > 0 Then
            Blgdata.Kihon.HoH_Moji = Cmb_gm00(0).Text
            Blgdata.Kihon.HoH = Cmb_gm00(0).SelectedIndex
            ' SelectedIndex is -1 when nothing is selected, so it is clamped to 0. HoH_Moji still
            ' keeps the raw combo text, even when that text is empty.
            If Blgdata.Kihon.HoH < 0 Then
                Blgdata.Kihon.HoH = 0
            End If

            Blgdata.Kihon.HoT_Moji = Cmb_gm00(1).Text
            Blgdata.Kihon.HoT = Cmb_gm00(1).SelectedIndex
            ' Same clamp for HoT: a -1 index becomes 0, and HoT_Moji stores the raw text.
            If Blgdata.Kihon.HoT < 0 Then
                Blgdata.Kihon.HoT = 0
            End If
        End If

        For i = 0 To 1
            ' Check boxes 0 and 1 map to S_Hoko(0) and S_Hoko(1): 0 when unchecked, 1 when
            ' checked.
            If Chk_gm00(i).Checked = False Then
                Blgdata.Kihon.S_Hoko(i) = 0
            Else
                Blgdata.Kihon.S_Hoko(i) = 1
            End If
        Next

        For i = 0 To 1
            ' Jishin(0) and Jishin(1) come from boxes 12 and 13.
            Blgdata.Kihon.Jishin(i) = Val(Txt_gm00(12 + i).Text)
        Next
        '--------------------------------------------
        '   コンクリートの設計基準強度
        '--------------------------------------------
        Blgdata.Kihon.Fck_u = Val(Txt_gm00(14).Text)
        ' The box indices do not follow field order; Fck_y comes from box 24. Check this mapping
        ' when adding or moving boxes.
        Blgdata.Kihon.Fck_s = Val(Txt_gm00(15).Text)
        Blgdata.Kihon.Fck_y = Val(Txt_gm00(24).Text)

        Blgdata.Kihon.UDanse = Val(Txt_gm00(16).Text)
        Blgdata.Kihon.Ddmax = Val(Txt_gm00(17).Text)

        ' Ess, Fyk and Fuk come from boxes 18 to 20. Esps and Espy below use boxes 25 and 26.
        Blgdata.Kihon.Ess = Val(Txt_gm00(18).Text)
        Blgdata.Kihon.Fyk = Val(Txt_gm00(19).Text)
        Blgdata.Kihon.Fuk = Val(Txt_gm00(20).Text)
        ''追加 Ver.2.13 20170921 
        Blgdata.Kihon.Esps = Val(Txt_gm00(25).Text)
        ''変更 Ver.2.13 20170921 
        Blgdata.Kihon.Espy = Val(Txt_gm00(26).Text)

        ' HDanse, KDanse and YDanse come from boxes 21 to 23.
        Blgdata.Kihon.HDanse = Val(Txt_gm00(21).Text)
        Blgdata.Kihon.KDanse = Val(Txt_gm00(22).Text)       '追加 Ver.2.13 20170921 
        Blgdata.Kihon.YDanse = Val(Txt_gm00(23).Text)
        '--------------------------------------------
        '   部材の仕様　
        '--------------------------------------------
        For i = 0 To 0
            ' The loop runs only for i = 0, so W_JA(0) is the only element written here, while
            ' ChkTabData_Khn compares indices 0 and 1. A SelectedIndex of -1 is stored as is, with
            ' no clamp as for HoH and HoT.
            Blgdata.Kihon.W_JA(i) = Cmb_gmWK(i).SelectedIndex
        Next

    End Sub

    ''' <summary>
    ''' Has no statements, so calling it changes nothing.
    ''' </summary>
    Private Sub GetTabData_Jsn()

    End Sub
    '-------------------------------------------------------
    '   基本データの変更チェック
    '-------------------------------------------------------
    Private Function ChkTabData_Khn() As Integer

        Dim i               As Integer
        Dim j               As Integer
        ' Muki becomes 1 when a pile count or pile position differs.
        Dim Muki            As Integer

        ' Starts at 0 and is only ever set to -1. Every comparison still runs after a difference
        ' is found, so the chk_UKe_Flg side effect below happens whenever UkehariPos differs.
        ChkTabData_Khn = 0

        If Blgdata.Kihon.G_Name <> Chk_Blg.Kihon.G_Name Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.S_Sekkei <> Chk_Blg.Kihon.S_Sekkei Then
            ChkTabData_Khn = -1
        End If

        If Blgdata.Kihon.UkehariPos <> Chk_Blg.Kihon.UkehariPos Then
            ChkTabData_Khn = -1
            ' A change of beam direction sets both chk_UKe_Flg entries to 1. This function never
            ' clears them, so they stay set until other code resets them.
            chk_UKe_Flg(0) = 1 : chk_UKe_Flg(1) = 1
        End If
        If Blgdata.Kihon.B_Length <> Chk_Blg.Kihon.B_Length Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.B_Width <> Chk_Blg.Kihon.B_Width Then
            ChkTabData_Khn = -1
        End If

        If Blgdata.Kihon.Jobu_Up <> Chk_Blg.Kihon.Jobu_Up Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.Jobu_Dw <> Chk_Blg.Kihon.Jobu_Dw Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.W_Width <> Chk_Blg.Kihon.W_Width Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.F_Suishin <> Chk_Blg.Kihon.F_Suishin Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.B_Suishin <> Chk_Blg.Kihon.B_Suishin Then
            ChkTabData_Khn = -1
        End If

        If Blgdata.Kihon.KobaiPos(0) <> Chk_Blg.Kihon.KobaiPos(0) Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.KobaiPos(1) <> Chk_Blg.Kihon.KobaiPos(1) Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.Suishin_HK <> Chk_Blg.Kihon.Suishin_HK Then
            ChkTabData_Khn = -1
        End If

        Muki = 0
        ' When the counts differ, the arrays are not compared element by element, which avoids
        ' indexing past the shorter array. When the counts match, only indices 1..KuiCount(0) are
        ' compared. For example, KuiCount(0)=3 compares T_Kui(1..3), although GetTabData_Khn fills
        ' T_Kui up to index 4.
        If Blgdata.Kihon.KuiCount(0) <> Chk_Blg.Kihon.KuiCount(0) Then
            ChkTabData_Khn = -1 : Muki = 1
        Else
            For i = 1 To Blgdata.Kihon.KuiCount(0)
                If Blgdata.Kihon.T_Kui(i) <> Chk_Blg.Kihon.T_Kui(i) Then
                    ChkTabData_Khn = -1 : Muki = 1
                End If
            Next
        End If
        ' Same count-then-elements rule for the Y direction, comparing Y_Kui(1..KuiCount(1)).
        If Blgdata.Kihon.KuiCount(1) <> Chk_Blg.Kihon.KuiCount(1) Then
            ChkTabData_Khn = -1 : Muki = 1
        Else
            For i = 1 To Blgdata.Kihon.KuiCount(1)
                If Blgdata.Kihon.Y_Kui(i) <> Chk_Blg.Kihon.Y_Kui(i) Then
                    ChkTabData_Khn = -1 : Muki = 1
                End If
            Next
        End If
        ' S_Hoko, Jishin and W_JA are compared at indices 0 and 1, so both structures need arrays
        ' with an upper bound of at least 1.
        For i = 0 To 1
            If Blgdata.Kihon.S_Hoko(i) <> Chk_Blg.Kihon.S_Hoko(i) Then
                ChkTabData_Khn = -1
            End If
            If Blgdata.Kihon.Jishin(i) <> Chk_Blg.Kihon.Jishin(i) Then
                ChkTabData_Khn = -1
            End If
            If Blgdata.Kihon.W_JA(i) <> Chk_Blg.Kihon.W_JA(i) Then
                ChkTabData_Khn = -1
            End If
        Next
        ' Values parsed with Val are compared exactly, so any numeric difference, however small,
        ' counts as a change.
        If Blgdata.Kihon.Fck_u <> Chk_Blg.Kihon.Fck_u Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.Fck_s <> Chk_Blg.Kihon.Fck_s Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.Fck_y <> Chk_Blg.Kihon.Fck_y Then
            ChkTabData_Khn = -1
        End If

        If Blgdata.Kihon.UDanse <> Chk_Blg.Kihon.UDanse Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.HDanse <> Chk_Blg.Kihon.HDanse Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.KDanse <> Chk_Blg.Kihon.KDanse Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.YDanse <> Chk_Blg.Kihon.YDanse Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.Ess <> Chk_Blg.Kihon.Ess Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.Fyk <> Chk_Blg.Kihon.Fyk Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.Fuk <> Chk_Blg.Kihon.Fuk Then
            ChkTabData_Khn = -1
        End If
        If Blgdata.Kihon.Ddmax <> Chk_Blg.Kihon.Ddmax Then
            ChkTabData_Khn = -1
        End If
        '追加 Ver.2.13 20170921 
        If Blgdata.Kihon.Esps <> Chk_Blg.Kihon.Esps Then
            ChkTabData_Khn = -1
        End If

        If Blgdata.Kihon.Espy <> Chk_Blg.Kihon.Espy Then
            ChkTabData_Khn = -1
        End If

    End Function
    '-------------------------------------------------------
    '   受梁データの変更チェック
    '-------------------------------------------------------
    Private Function ChkTabData_Uke() As Integer

        Dim i               As Integer
        Dim j               As Integer
        Dim k               As Integer
        Dim m               As Integer

        ' Uses the same scheme as ChkTabData_Khn: 0 when nothing differs, -1 as soon as any field
        ' differs, and every check still runs.
        ChkTabData_Uke = 0

        '*************************
        '   受梁の方向
        '*************************
        '-------------------
        '   受梁のあり、なし
        '-------------------
        If Blgdata.Jobuko.PC.sw_Uke <> Chk_Blg.Jobuko.PC.sw_Uke Then
            ChkTabData_Uke = -1
        End If

        ' The per-point lengths and heights are compared only when the point counts match. They
        ' use a tolerance: a change counts only when the absolute difference is at least 0.001.
        ' For example, 2.5 against 2.5004 is equal, but 2.5 against 2.502 is a change.
        If Blgdata.Jobuko.PC.Hr.np <> Chk_Blg.Jobuko.PC.Hr.np Then
            ChkTabData_Uke = -1
        Else
            For i = 0 To Blgdata.Jobuko.PC.Hr.np - 1
                If Math.Abs(Blgdata.Jobuko.PC.Hr.L(i) - Chk_Blg.Jobuko.PC.Hr.L(i)) >= 0.001 Then
                    ChkTabData_Uke = -1
                End If
                If Math.Abs(Blgdata.Jobuko.PC.Hr.H(i) - Chk_Blg.Jobuko.PC.Hr.H(i)) >= 0.001 Then
                    ChkTabData_Uke = -1
                End If
            Next
        End If

        ' Ukehari.a(0..6) is always compared with the same 0.001 tolerance, whatever the value of
        ' Np.
        For i = 0 To 6
            If Math.Abs(Blgdata.Jobuko.PC.Ukehari.a(i) - Chk_Blg.Jobuko.PC.Ukehari.a(i)) >= 0.001 Then
                ChkTabData_Uke = -1
            End If
        Next
        ' When Np matches, a and b of Dn(0..Np-1) are compared with the tolerance, while SKj is
        ' compared exactly over Dn(1..Np). Dn therefore needs indices 0 through Np in both
        ' structures.
        If Blgdata.Jobuko.PC.Ukehari.Np = Chk_Blg.Jobuko.PC.Ukehari.Np Then

            For i = 0 To Blgdata.Jobuko.PC.Ukehari.Np - 1
                If Math.Abs(Blgdata.Jobuko.PC.Ukehari.Dn(i).a - Chk_Blg.Jobuko.PC.Ukehari.Dn(i).a) >= 0.001 Then
                    ChkTabData_Uke = -1
                End If
                If Math.Abs(Blgdata.Jobuko.PC.Ukehari.Dn(i).b - Chk_Blg.Jobuko.PC.Ukehari.Dn(i).b) >= 0.001 Then
                    ChkTabData_Uke = -1
                End If
            Next

            For i = 1 To Blgdata.Jobuko.PC.Ukehari.Np
                For j = 0 To 2
                    If Blgdata.Jobuko.PC.Ukehari.Dn(i).SKj(j) <> Chk_Blg.Jobuko.PC.Ukehari.Dn(i).SKj(j) Then
                        ChkTabData_Uke = -1
                    End If
                Next
            Next
        Else
            ' A different Np counts as a change without any element comparison.
            ChkTabData_Uke = -1

        End If

        ' tsw, d and e at indices 0 and 1 are compared exactly, with no tolerance.
        For i = 0 To 1
            If Blgdata.Jobuko.PC.Ukehari.tsw(i) <> Chk_Blg.Jobuko.PC.Ukehari.tsw(i) Then
                ChkTabData_Uke = -1
            End If
            If Blgdata.Jobuko.PC.Ukehari.d(i) <> Chk_Blg.Jobuko.PC.Ukehari.d(i) Then
                ChkTabData_Uke = -1
            End If
            If Blgdata.Jobuko.PC.Ukehari.e(i) <> Chk_Blg.Jobuko.PC.Ukehari.e(i) Then
                ChkTabData_Uke = -1
            End If
        Next

        For i = 0 To 1
            If Blgdata.Jobuko.PC.sw_UkeHri(i) <> Chk_Blg.Jobuko.PC.sw_UkeHri(i) Then
                ChkTabData_Uke = -1
            End If
        Next

        ' Compares by array length, so PJhh and PJht must be non-Nothing in both structures or
        ' .Length throws a NullReferenceException. Elements are compared exactly only when the
        ' lengths match.
        If Blgdata.Jobuko.PC.PJhh.Length <> Chk_Blg.Jobuko.PC.PJhh.Length Then
            ChkTabData_Uke = -1
        Else
            For i = 0 To Blgdata.Jobuko.PC.PJhh.Length - 1
                If Blgdata.Jobuko.PC.PJhh(i) <> Chk_Blg.Jobuko.PC.PJhh(i) Then
                    ChkTabData_Uke = -1
                End If
            Next
        End If
        If Blgdata.Jobuko.PC.PJht.Length <> Chk_Blg.Jobuko.PC.PJht.Length Then
            ChkTabData_Uke = -1
        Else
            For i = 0 To Blgdata.Jobuko.PC.PJht.Length - 1
                If Blgdata.Jobuko.PC.PJht(i) <> Chk_Blg.Jobuko.PC.PJht(i) Then
                    ChkTabData_Uke = -1
                End If
            Next
        End If

        If Blgdata.Jobuko.PC.UkeDan <> Chk_Blg.Jobuko.PC.UkeDan Then
            ChkTabData_Uke = -1
        End If

        If Blgdata.Jobuko.PC.U_Gnma <> Chk_Blg.Jobuko.PC.U_Gnma Then
            ChkTabData_Uke = -1
        End If

        ' i is fixed at 0, so RC(0) is the only RC entry compared.
        i = 0
        If Blgdata.Jobuko.PC.RC(i).sw_TKK <> Chk_Blg.Jobuko.PC.RC(i).sw_TKK Then
            ChkTabData_Uke = -1
        End If
        ' Per-entry checks run only when both np(2) and the Hr array length match. np(2) then sets
        ' how many Hr entries are compared.
        If Blgdata.Jobuko.PC.RC(i).np(2) <> Chk_Blg.Jobuko.PC.RC(i).np(2) Then
            ChkTabData_Uke = -1
        ElseIf Blgdata.Jobuko.PC.RC(i).Hr.Length <> Chk_Blg.Jobuko.PC.RC(i).Hr.Length Then
            ChkTabData_Uke = -1
        Else
            For j = 0 To Blgdata.Jobuko.PC.RC(i).np(2) - 1
                For k = 0 To 2
                    ' TKDan(k) acts as the element count for TKDN(k, m) and TKKN(k, m). Those
                    ' elements are compared only when the counts agree, whereas jkBh, ykBh and
                    ' jkTK are compared in every case.
                    If Blgdata.Jobuko.PC.RC(i).Hr(j).TKDan(k) <> Chk_Blg.Jobuko.PC.RC(i).Hr(j).TKDan(k) Then
                        ChkTabData_Uke = -1
                    Else
                        For m = 0 To Blgdata.Jobuko.PC.RC(i).Hr(j).TKDan(k) - 1
                            If Blgdata.Jobuko.PC.RC(i).Hr(j).TKDN(k, m) <> Chk_Blg.Jobuko.PC.RC(i).Hr(j).TKDN(k, m) Then
                                ChkTabData_Uke = -1
                            End If
                            If Blgdata.Jobuko.PC.RC(i).Hr(j).TKKN(k, m) <> Chk_Blg.Jobuko.PC.RC(i).Hr(j).TKKN(k, m) Then
                                ChkTabData_Uke = -1
                            End If
                        Next
                    End If
                    If Blgdata.Jobuko.PC.RC(i).Hr(j).jkBh(k) <> Chk_Blg.Jobuko.PC.RC(i).Hr(j).jkBh(k) Then
                        ChkTabData_Uke = -1
                    End If
                    If Blgdata.Jobuko.PC.RC(i).Hr(j).ykBh(k) <> Chk_Blg.Jobuko.PC.RC(i).Hr(j).ykBh(k) Then
                        ChkTabData_Uke = -1
                    End If
                    If Blgdata.Jobuko.PC.RC(i).Hr(j).jkTK(k) <> Chk_Blg.Jobuko.PC.RC(i).Hr(j).jkTK(k) Then
                        ChkTabData_Uke = -1
                    End If
                Next
                ' HKsm, HKss and the TKei, Pich and Cple fields of HTK are compared exactly at
                ' indices 0 and 1 for each Hr entry.
                For k = 0 To 1
                    If Blgdata.Jobuko.PC.RC(i).Hr(j).HKsm(k) <> Chk_Blg.Jobuko.PC.RC(i).Hr(j).HKsm(k) Then
                        ChkTabData_Uke = -1
                    End If
                    If Blgdata.Jobuko.PC.RC(i).Hr(j).HKss(k) <> Chk_Blg.Jobuko.PC.RC(i).Hr(j).HKss(k) Then
                        ChkTabData_Uke = -1
                    End If
                    If Blgdata.Jobuko.PC.RC(i).Hr(j).HTK(k).TKei <> Chk_Blg.Jobuko.PC.RC(i).Hr(j).HTK(k).TKei Then
                        ChkTabData_Uke = -1
                    End If
                    If Blgdata.Jobuko.PC.RC(i).Hr(j).HTK(k).Pich <> Chk_Blg.Jobuko.PC.RC(i).Hr(j).HTK(k).Pich Then
                        ChkTabData_Uke = -1
                    End If
                    If Blgdata.Jobuko.PC.RC(i).Hr(j).HTK(k).Cple <> Chk_Blg.Jobuko.PC.RC(i).Hr(j).HTK(k).Cple Then
                        ChkTabData_Uke = -1
                    End If
                Next
            Next
        End If

        ' The remaining pavement, Tifuku and CS values are compared exactly, with no tolerance.
        If Blgdata.Jobuko.PC.HosoAtsu <> Chk_Blg.Jobuko.PC.HosoAtsu Then
            ChkTabData_Uke = -1
        End If
        For i = 0 To 1
            If Blgdata.Jobuko.PC.Tifuku(i).Haba_d <> Chk_Blg.Jobuko.PC.Tifuku(i).Haba_d Then
                ChkTabData_Uke = -1
            End If
            If Blgdata.Jobuko.PC.Tifuku(i).Haba_u <> Chk_Blg.Jobuko.PC.Tifuku(i).Haba_u Then
                ChkTabData_Uke = -1
            End If
            If Blgdata.Jobuko.PC.Tifuku(i).Pattern <> Chk_Blg.Jobuko.PC.Tifuku(i).Pattern Then
                ChkTabData_Uke = -1
            End If
        Next

        If Blgdata.Jobuko.PC.T_Gnma <> Chk_Blg.Jobuko.PC.T_Gnma Then
            ChkTabData_Uke = -1
        End If
        If Blgdata.Jobuko.PC.Hoso_Gnma <> Chk_Blg.Jobuko.PC.Hoso_Gnma Then
            ChkTabData_Uke = -1
        End If
        '=====================================
        If Blgdata.Jobuko.PC.CS_Gnma <> Chk_Blg.Jobuko.PC.CS_Gnma Then
            ChkTabData_Uke = -1
        End If
        If Blgdata.Jobuko.PC.CS_b <> Chk_Blg.Jobuko.PC.CS_b Then
            ChkTabData_Uke = -1
        End If
        If Blgdata.Jobuko.PC.CS_h <> Chk_Blg.Jobuko.PC.CS_h Then
            ChkTabData_Uke = -1
        End If
        ' CS_sw and CS_Ps are compared at indices 0 through 3, so both arrays need an upper bound
        ' of at least 3.
        For k = 0 To 3
            If Blgdata.Jobuko.PC.CS_sw(k) <> Chk_Blg.Jobuko.PC.CS_sw(k) Then
                ChkTabData_Uke = -1
            End If
            If Blgdata.Jobuko.PC.CS_Ps(k) <> Chk_Blg.Jobuko.PC.CS_Ps(k) Then
                ChkTabData_Uke = -1
            End If
        Next

    End Function


End Class

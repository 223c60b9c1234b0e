' Moves the limit-state settings in Blgdata.Gnk between that data structure and this form's
' controls, in both directions. SetTabData_Gnk fills text boxes, check boxes and option buttons
' from the stored values and swaps captions according to Blgdata.Kihon.S_Sekkei. GetTabData_Gnk
' reads the same controls back with Val, using identical index offsets, so any layout change must
' be made in both methods. Set_Grid_Gnk_Lst builds the four-row check grid, and
' Get_Grid_Gnk_Lst_Data copies its cells into Cal_Gk. Numbers pass through Format on the way out,
' so a round trip keeps only the digits each pattern displays.
Option Strict Off
Option Explicit On
Imports System.math
Imports VB = Microsoft.VisualBasic
Partial Public Class FrmM_GnkJkn
    Inherits System.Windows.Forms.Form

    '----- mdfrmGenkaJiken -----
    Sub SetTabData_Gnk()
        ' Fills every control on the tab from Blgdata.Gnk. Captions are set first, then the
        ' tables, then the switches.
        Dim i As Integer
        Dim j As Integer
        Dim K As Integer

        ' An S_Sekkei of 0 selects the first caption set and any nonzero value selects the second.
        ' Only label and group texts change here; the stored values load the same way in both
        ' cases.
        If Blgdata.Kihon.S_Sekkei = 0 Then
            Opt_gm1005.Text = "水セメント比のみで算定"
            Opt_gm1013.Text = "係数により計算"
            Gpb_gm1102.Text = "終局限界"
            Gpb_gm1139.Text = "終局限界"
            Lbl_gm1104.Text = "使用限界"
            Lbl_gm1105.Text = "疲労限界"
            Lbl_gm1110.Text = "使用限界"
            Lbl_gm1111.Text = "疲労限界"
            Lbl_gm1114.Text = "使用限界"
            Lbl_gm1115.Text = "疲労限界"
            Lbl_gm1116.Text = "終局限界"
            Lbl_gm1117.Text = "使用限界"
            Lbl_gm1118.Text = "疲労限界"
            Lbl_gm1119.Text = "終局限界"
            Lbl_gm1120.Text = "使用限界"
            Lbl_gm1121.Text = "疲労限界"
            Lbl_gm1122.Text = "終局限界"
            Lbl_gm1123.Text = "使用限界"
            Lbl_gm1124.Text = "疲労限界"
            Gpb_gm1129.Text = "疲労限界の検討"
            Tab_P112.Text = "使用限界・中性化"
            Tab_P114.Text = "疲労限界"
            Gpb_gm1112.Text = "性能の経時変化"
        Else
            Opt_gm1005.Text = "Dd=Dk・γc・βcl"
            Opt_gm1013.Text = "水セメント比のみで算定"
            Gpb_gm1102.Text = "断面破壊"
            Gpb_gm1139.Text = "断面破壊"
            Lbl_gm1104.Text = "使用性"
            Lbl_gm1105.Text = "疲労破壊"
            Lbl_gm1110.Text = "使用性"
            Lbl_gm1111.Text = "疲労破壊"
            Lbl_gm1114.Text = "使用性"
            Lbl_gm1115.Text = "疲労破壊"
            Lbl_gm1116.Text = "断面破壊"
            Lbl_gm1117.Text = "使用性"
            Lbl_gm1118.Text = "疲労破壊"
            Lbl_gm1119.Text = "断面破壊"
            Lbl_gm1120.Text = "使用性"
            Lbl_gm1121.Text = "疲労破壊"
            Lbl_gm1122.Text = "断面破壊"
            Lbl_gm1123.Text = "使用性"
            Lbl_gm1124.Text = "疲労破壊"
            Gpb_gm1129.Text = "疲労破壊の検討"
            Tab_P112.Text = "使用性・耐久性"
            Tab_P114.Text = "疲労破壊"
            Gpb_gm1112.Text = "耐久性"
        End If

        ' The same test enables these two labels and three text boxes only when S_Sekkei is
        ' nonzero.
        Label537.Enabled = Blgdata.Kihon.S_Sekkei <> 0
        Label588.Enabled = Blgdata.Kihon.S_Sekkei <> 0
        Txt_gm1057.Enabled = Blgdata.Kihon.S_Sekkei <> 0
        Txt_gm1058.Enabled = Blgdata.Kihon.S_Sekkei <> 0
        Txt_gm1059.Enabled = Blgdata.Kihon.S_Sekkei <> 0

        'P11-2
        K = 0
        ' Txt_gm13 is one flat control array holding several tables at fixed offsets K: GanmaI
        ' (2×6) at 0–11, GanmaB (3×4) at 12–23 and GanmaM (2×3) at 24–29. Each table is row-major,
        ' so element (i, j) sits at K + i*columns + j. For example, GanmaB(2, 1) goes to 12 + 2*4
        ' + 1 = 21.
        For i = 0 To 1
            For j = 0 To 5
                Txt_gm13(i * 6 + j + K).Text = Format(Blgdata.Gnk.GanmaI(i, j), "#0.00")
            Next
        Next

        K = 12
        For i = 0 To 2
            For j = 0 To 3
                Txt_gm13(i * 4 + j + K).Text = Format(Blgdata.Gnk.GanmaB(i, j), "#0.00")
            Next
        Next

        K = 24
        For i = 0 To 1
            For j = 0 To 2
                Txt_gm13(i * 3 + j + K).Text = Format(Blgdata.Gnk.GanmaM(i, j), "#0.00")
            Next
        Next

        ' Rows 3–5 of Chk_gm10 hold sw_SykRnt; rows 0–2 are used for sw_HkyCl in the second
        ' Txt_gm10 loop below.
        Call Set_Grid_Gnk_Lst_Data(GridofGnk0)
        For i = 0 To 2
            For j = 0 To 1
                ' Only 0 and 1 are handled. Any other stored value leaves the check box in its
                ' previous state.
                Select Case Blgdata.Gnk.sw_SykRnt(i, j)
                    Case 0
                        Chk_gm10(i + 3, j).Checked = False
                    Case 1
                        Chk_gm10(i + 3, j).Checked = True
                End Select
            Next
        Next


        K = 0
        ' GanmaF is indexed (table, row, column). Its first index picks the control array
        ' (Txt_gm11 for 0, Txt_gm12 for 1), and (i, j) maps to i*4 + j, so the last cell (14, 3)
        ' lands at 59.
        For i = 0 To 14
            For j = 0 To 3
                Txt_gm11(i * 4 + j + K).Text = Format(Blgdata.Gnk.GanmaF(0, i, j), "#0.00")
                Txt_gm12(i * 4 + j + K).Text = Format(Blgdata.Gnk.GanmaF(1, i, j), "#0.00")
            Next
        Next

        ' Here and for sw_SelKBR, any nonzero value selects the second option. GetTabData_Gnk then
        ' writes 1 back.
        Select Case Blgdata.Gnk.sw_Wlim
            Case 0
                Opt_gm1000.Checked = True
            Case Else
                Opt_gm1001.Checked = True
        End Select

        Select Case Blgdata.Gnk.sw_SelKBR
            Case 0
                Opt_gm1014.Checked = True
            Case Else
                Opt_gm1015.Checked = True
        End Select

        ' These two switches accept only 0 or 1. Any other value checks neither option, and
        ' GetTabData_Gnk will then store 1 unless the first option was already checked.
        Select Case Blgdata.Gnk.sw_Syk_sg
            Case 0
                Opt_gm1016.Checked = True
            Case 1
                Opt_gm1017.Checked = True
        End Select

        Select Case Blgdata.Gnk.sw_SykMsg
            Case 0
                Opt_gm1028.Checked = True
            Case 1
                Opt_gm1029.Checked = True
        End Select

        ' These are hidden every time the tab is filled. Index 35 of Txt_gm13 is not written by
        ' this method.
        Txt_gm1335.Visible = False
        Label483.Visible = False
        K = 30
        For i = 0 To 1
            ' WlimS and WlimU are shown with four decimals and EpF with seven. Extra digits are
            ' rounded away in the text box and are lost when GetTabData_Gnk reads the text back.
            Txt_gm13(i + K).Text = Format(Blgdata.Gnk.WlimS(i), "#0.0000")
        Next

        K = 32
        For i = 0 To 2
            Txt_gm13(i + K).Text = Format(Blgdata.Gnk.WlimU(i), "#0.0000")
        Next

        K = 36
        For i = 0 To 2
            Txt_gm13(i + K).Text = Format(Blgdata.Gnk.EpF(i), "#0.0000000")
        Next

        Txt_gm13(39).Text = Format(Blgdata.Gnk.TKsg, "##0.0")
        Txt_gm13(40).Text = Format(Blgdata.Gnk.Ks_PC, "#0.00")
        Txt_gm13(41).Text = Format(Blgdata.Gnk.Ks_NC, "#0.00")
        Txt_gm13(42).Text = Format(Blgdata.Gnk.Ks_MC, "#0.00")
        Txt_gm13(43).Text = Format(Blgdata.Gnk.mdK2, "#0.00")

        ' Txt_gm10 is laid out in blocks of three, one slot per index i: W_B at 0–2, Ganmacb 3–5,
        ' Betae 6–8, Ganmae 9–11, Cb_C 12–14 and Cb_Ck 15–17. K restarts at 0 on each pass, so for
        ' i = 2 Ganmae goes to 9 + 2 = 11.
        For i = 0 To 2
            K = 0
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.W_B(i), "#0")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.Ganmacb(i), "#0.00")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.Betae(i), "#0.00")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.Ganmae(i), "#0.00")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.Cb_C(i), "#0")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.Cb_Ck(i), "#0")
            ' This jumps past 18–53, which the second loop and the single assignments after it
            ' fill, to put Cb_Sk at 54–56.
            K = 54
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.Cb_Sk(i), "#0")
        Next

        Select Case Blgdata.Gnk.sw_SG_case
            Case 0
                Opt_gm1018.Checked = True
            Case 1
                Opt_gm1019.Checked = True
        End Select

        Call Set_Grid_Sdn_SHK_Data(GridofSdn_SHK)
        ' This group is hidden regardless of the loaded data.
        Gpb_gm1116.Visible = False

        Select Case Blgdata.Gnk.SW_NaCl
            Case 0
                Opt_gm1002.Checked = True
            Case 1
                Opt_gm1003.Checked = True
        End Select

        Select Case Blgdata.Gnk.SW_DDCAL
            Case 0
                Opt_gm1004.Checked = True
            Case 1
                Opt_gm1005.Checked = True
        End Select

        Select Case Blgdata.Gnk.SW_DKCAL
            Case 0
                Opt_gm1012.Checked = True
            Case 1
                Opt_gm1013.Checked = True
        End Select

        ' This runs only after the SW_NaCl, SW_DDCAL and SW_DKCAL options above are set from the
        ' data, so the control state at that moment already reflects the loaded choices.
        Call Enabled_Dk_Cal()

        For i = 0 To 2
            ' The second set of Txt_gm10 blocks also starts at 18, three slots per field: Clim,
            ' C0, D0, Dk, Kk_a, Ganmasp, C_ep, Depd, C__F and D_Fd fill 18–47, W_C fills 51–53 and
            ' Ci fills 57–59. For example, Depd(1) goes to 39 + 1 = 40. Slots 48–50 are filled
            ' singly after the loop.
            K = 18
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.Clim(i), "#0.000")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.C0(i), "#0.000")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.D0(i), "#0.0")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.Dk(i), "#0.000")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.Kk_a(i), "#0.00")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.Ganmasp(i), "#0.00")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.C_ep(i), "#0.000")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.Depd(i), "#0.0000000")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.C__F(i), "#0")
            K = K + 3
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.D_Fd(i), "#0.000")
            K = 51
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.W_C(i), "#0")
            K = 57
            Txt_gm10(i + K).Text = Format(Blgdata.Gnk.Ci(i), "#0.000")

            For j = 0 To 1
                Select Case Blgdata.Gnk.sw_HkyCl(i, j)
                    Case 0
                        Chk_gm10(i, j).Checked = False
                    Case 1
                        Chk_gm10(i, j).Checked = True
                End Select
            Next

            ' A value of 0 checks Opt_gm10(i, 0); any other value checks Opt_gm10(i, 1).
            Select Case Blgdata.Gnk.SW_Ckval(i)
                Case 0
                    Opt_gm10(i, 0).Checked = True
                Case Else
                    Opt_gm10(i, 1).Checked = True
            End Select
        Next

        Txt_gm10(48).Text = Format(Blgdata.Gnk.Ganmacl, "#0.00")

        Select Case Blgdata.Gnk.sw_TKhg
            Case 0
                Opt_gm1020.Checked = True
            Case 1
                Opt_gm1021.Checked = True
        End Select

        ' SumKm(0) keeps one decimal and SumKm(1) none. The trailing 0 in each pattern makes a
        ' zero display as a digit instead of empty text.
        Txt_gm10(49).Text = Format(Blgdata.Gnk.SumKm(0), "######0.0")
        Txt_gm10(50).Text = Format(Blgdata.Gnk.SumKm(1), "######0")

        Select Case Blgdata.Gnk.sw_Cmve(0)
            Case 0
                Opt_gm1022.Checked = True
            Case 1
                Opt_gm1023.Checked = True
        End Select

        Select Case Blgdata.Gnk.sw_Cmve(1)
            Case 0
                Opt_gm1024.Checked = True
            Case 1
                Opt_gm1025.Checked = True
        End Select

        Select Case Blgdata.Gnk.sw_RntNjp
            Case 0
                Opt_gm1026.Checked = True
            Case 1
                Opt_gm1027.Checked = True
        End Select

        Select Case Blgdata.Gnk.sw_SdnSyk
            Case 0
                Opt_gm1030.Checked = True
            Case 1
                Opt_gm1031.Checked = True
        End Select
    End Sub

    Sub GetTabData_Gnk()
        ' Mirror of SetTabData_Gnk: every offset and table shape must match it exactly, or values
        ' land in the wrong fields. Val returns 0 for empty text and stops at the first character
        ' it cannot read, so "1.5x" stores 1.5.
        Dim i As Integer
        Dim j As Integer
        Dim K As Integer

        'P11-2
        K = 0
        For i = 0 To 1
            For j = 0 To 5
                Blgdata.Gnk.GanmaI(i, j) = Val(Txt_gm13(i * 6 + j + K).Text)
            Next
        Next

        K = 12
        For i = 0 To 2
            For j = 0 To 3
                Blgdata.Gnk.GanmaB(i, j) = Val(Txt_gm13(i * 4 + j + K).Text)
            Next
        Next

        K = 24
        For i = 0 To 1
            For j = 0 To 2
                Blgdata.Gnk.GanmaM(i, j) = Val(Txt_gm13(i * 3 + j + K).Text)
            Next
        Next

        ' Cal_Gk is refreshed from the grid by the method at the end of this class.
        Call Get_Grid_Gnk_Lst_Data(GridofGnk0)
        For i = 0 To 2
            For j = 0 To 1
                ' An unchecked box stores 0 and a checked one stores 1, the inverse of the mapping
                ' in SetTabData_Gnk.
                If Chk_gm10(i + 3, j).Checked = False Then
                    Blgdata.Gnk.sw_SykRnt(i, j) = 0
                Else
                    Blgdata.Gnk.sw_SykRnt(i, j) = 1
                End If
            Next
        Next


        K = 0
        For i = 0 To 14
            For j = 0 To 3
                Blgdata.Gnk.GanmaF(0, i, j) = Val(Txt_gm11(i * 4 + j + K).Text)
                Blgdata.Gnk.GanmaF(1, i, j) = Val(Txt_gm12(i * 4 + j + K).Text)
            Next
        Next

        ' Each pair stores 0 only when its first option is checked and 1 otherwise. It also stores
        ' 1 when neither button is checked.
        If Opt_gm1000.Checked = True Then Blgdata.Gnk.sw_Wlim = 0 Else Blgdata.Gnk.sw_Wlim = 1
        If Opt_gm1014.Checked = True Then Blgdata.Gnk.sw_SelKBR = 0 Else Blgdata.Gnk.sw_SelKBR = 1
        If Opt_gm1016.Checked = True Then Blgdata.Gnk.sw_Syk_sg = 0 Else Blgdata.Gnk.sw_Syk_sg = 1
        If Opt_gm1028.Checked = True Then Blgdata.Gnk.sw_SykMsg = 0 Else Blgdata.Gnk.sw_SykMsg = 1

        K = 30
        For i = 0 To 1
            Blgdata.Gnk.WlimS(i) = Val(Txt_gm13(i + K).Text)
        Next

        K = 32
        For i = 0 To 2
            Blgdata.Gnk.WlimU(i) = Val(Txt_gm13(i + K).Text)
        Next

        K = 36
        For i = 0 To 2
            Blgdata.Gnk.EpF(i) = Val(Txt_gm13(i + K).Text)
        Next

        Blgdata.Gnk.TKsg = Val(Txt_gm13(39).Text)
        Blgdata.Gnk.Ks_PC = Val(Txt_gm13(40).Text)
        Blgdata.Gnk.Ks_NC = Val(Txt_gm13(41).Text)
        Blgdata.Gnk.Ks_MC = Val(Txt_gm13(42).Text)
        Blgdata.Gnk.mdK2 = Val(Txt_gm13(43).Text)


        For i = 0 To 2
            K = 0
            Blgdata.Gnk.W_B(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.Ganmacb(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.Betae(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.Ganmae(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.Cb_C(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.Cb_Ck(i) = Val(Txt_gm10(i + K).Text)
            K = 54
            Blgdata.Gnk.Cb_Sk(i) = Val(Txt_gm10(i + K).Text)
        Next

        ' Select Case True takes the first Case whose expression is True. This has the same effect
        ' as the If/Else form used for the other option pairs.
        Select Case True
            Case Opt_gm1018.Checked
                Blgdata.Gnk.sw_SG_case = 0
            Case Else
                Blgdata.Gnk.sw_SG_case = 1
        End Select

        Call Get_Grid_Sdn_SHK_Data(GridofSdn_SHK)

        If Opt_gm1002.Checked = True Then Blgdata.Gnk.SW_NaCl = 0 Else Blgdata.Gnk.SW_NaCl = 1
        If Opt_gm1004.Checked = True Then Blgdata.Gnk.SW_DDCAL = 0 Else Blgdata.Gnk.SW_DDCAL = 1
        If Opt_gm1012.Checked = True Then Blgdata.Gnk.SW_DKCAL = 0 Else Blgdata.Gnk.SW_DKCAL = 1


        ' These offsets match the second Txt_gm10 loop of SetTabData_Gnk slot for slot.
        For i = 0 To 2
            K = 18
            Blgdata.Gnk.Clim(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.C0(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.D0(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.Dk(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.Kk_a(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.Ganmasp(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.C_ep(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.Depd(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.C__F(i) = Val(Txt_gm10(i + K).Text)
            K = K + 3
            Blgdata.Gnk.D_Fd(i) = Val(Txt_gm10(i + K).Text)
            K = 51
            Blgdata.Gnk.W_C(i) = Val(Txt_gm10(i + K).Text)
            K = 57
            Blgdata.Gnk.Ci(i) = Val(Txt_gm10(i + K).Text)


            For j = 0 To 1
                If Chk_gm10(i, j).Checked = False Then
                    Blgdata.Gnk.sw_HkyCl(i, j) = 0
                Else
                    Blgdata.Gnk.sw_HkyCl(i, j) = 1
                End If
            Next

            ' Any state other than the first button checked stores 1, matching the Case Else used
            ' when loading.
            If Opt_gm10(i, 0).Checked = True Then
                Blgdata.Gnk.SW_Ckval(i) = 0
            Else
                Blgdata.Gnk.SW_Ckval(i) = 1
            End If

        Next

        Blgdata.Gnk.Ganmacl = Val(Txt_gm10(48).Text)

        If Opt_gm1020.Checked = True Then
            Blgdata.Gnk.sw_TKhg = 0
        Else
            Blgdata.Gnk.sw_TKhg = 1
        End If
        Blgdata.Gnk.SumKm(0) = Val(Txt_gm10(49).Text)
        Blgdata.Gnk.SumKm(1) = Val(Txt_gm10(50).Text)

        If Opt_gm1022.Checked = True Then
            Blgdata.Gnk.sw_Cmve(0) = 0
        Else
            Blgdata.Gnk.sw_Cmve(0) = 1
        End If
        If Opt_gm1024.Checked = True Then
            Blgdata.Gnk.sw_Cmve(1) = 0
        Else
            Blgdata.Gnk.sw_Cmve(1) = 1
        End If

        Select Case True
            Case Opt_gm1026.Checked
                Blgdata.Gnk.sw_RntNjp = 0
            Case Else
                Blgdata.Gnk.sw_RntNjp = 1
        End Select

        If Opt_gm1030.Checked = True Then
            Blgdata.Gnk.sw_SdnSyk = 0
        Else
            Blgdata.Gnk.sw_SdnSyk = 1
        End If

    End Sub
    ''' <summary>
    ''' Configures the check grid of calculation targets with fixed header sizes, four rows of 21
    ''' px, 75 px columns, captions and help text. It then sizes the control to fit its headers,
    ''' rows and columns. With five columns the width is 145 + 5*75 = 520 and the height is 58 +
    ''' 4*21 = 142.
    ''' </summary>
    Private Sub Set_Grid_Gnk_Lst(ByVal Grid As AEC_GRID)
        Dim Ci, Ri As Integer
        Dim wsum, hsum As Single

        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Grid.ColumnHeadersHeight = 58
        Grid.RowHeadersWidth = 145

        Grid.StandardTab = True
        Grid.BorderStyle = System.Windows.Forms.BorderStyle.None

        ' wsum and hsum start from the header sizes and grow as each row and column is sized. With
        ' BorderStyle None, they give the grid's full outer size.
        wsum = Grid.RowHeadersWidth
        hsum = Grid.ColumnHeadersHeight

        ' ****** カレント項目が変わった時の設定 *********
        Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect '  .SelectionModeがCellSelect 以外は動作未確認

        ' ****** イメージ設定 *********
        Call Grid.Set_GridofRowCount_ImgAll(5, GcImg(0))
        ' For each column, GcImg(0), (1) and (2) are assigned to the grid's false, true and
        ' disabled-false image properties.
        For Ci = 0 To Grid.ColumnCount - 1
            Grid.Img_Val_False(Ci) = GcImg(0)
            Grid.Img_Val_True(Ci) = GcImg(1)
            Grid.Img_Enb_False(Ci) = GcImg(2)

        Next

        ' Four rows match the four row captions below and the rows 0–3 read by
        ' Get_Grid_Gnk_Lst_Data.
        Grid.RowCount = 4  '最低行
        For Ri = 0 To Grid.RowCount - 1
            Grid.Rows(Ri).Height = 21
            hsum = hsum + Grid.Rows(Ri).Height
        Next

        For Ci = 0 To Grid.Columns.Count - 1
            Grid.Columns(Ci).Width = 75
            wsum = wsum + Grid.Columns(Ci).Width
            Grid.Columns(Ci).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Next

        ' **** Gridサイズ設定
        Grid.Width = CInt(wsum)
        Grid.Height = CInt(hsum)

        Grid.Rows(0).HeaderCell.Value = "受梁      "
        Grid.Rows(1).HeaderCell.Value = "主桁(PC)  "
        Grid.Rows(2).HeaderCell.Value = "主桁(鉄筋)"
        Grid.Rows(3).HeaderCell.Value = "連結部    "

        Grid.Columns(0).HeaderText = "終局限界"
        Grid.Columns(1).HeaderText = "使用限界"
        Grid.Columns(2).HeaderText = "疲労限界"
        Grid.Columns(3).HeaderText = "中性化"
        ' vbCr breaks this caption onto separate lines within the header.
        Grid.Columns(4).HeaderText = "塩化物" & vbCr & "イオン" & vbCr & "濃度"

        '   ****** ヘルプ設定用
        Grid.AEC_HelpMsgTxt(0, 0) = "終局限界状態に対する検討を行うかどうかを選択します"
        ' AEC_HelpMsgTxt is indexed by column first, and each column has its message in slot 0.
        Grid.AEC_HelpMsgTxt(1, 0) = "使用限界状態に対する検討を行うかどうかを選択します"
        Grid.AEC_HelpMsgTxt(2, 0) = "疲労限界状態に対する検討を行うかどうかを選択します"
        Grid.AEC_HelpMsgTxt(3, 0) = "中性化に対する検討を行うかどうかを選択します"
        Grid.AEC_HelpMsgTxt(4, 0) = "塩化物イオン濃度に対する検討を行うかどうかを選択します"


        ' ****** ヘルプメッセージを表示する場合 *********
        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        ' Help messages are shown in ToolStripStatusLabel1.
        Grid.AEC_HelpMsgFlag = True
        ' ****** セルに色ツケル場合 *********
        Grid.AEC_Gyo_CFlg = True
        Grid.AEC_SelectCellColor_Flg = True
        ' ****** カレントセル設定 *********
        Grid.CurrentCell = Grid(0, 0)
        ' Cell (0, 0) is made current and then unselected, so the grid opens with no cell or row
        ' highlighted.
        Grid.CurrentCell.Selected = False
        Grid.CurrentRow.Selected = False

    End Sub

    ''' <summary>
    ''' Copies the 4×5 check grid into Cal_Gk as 0 or 1. The grid indexer takes (column, row) while
    ''' Cal_Gk takes (row, column), so column 3 of row 1 goes to Cal_Gk(1, 3). The loop bounds are
    ''' fixed rather than taken from RowCount or ColumnCount.
    ''' </summary>
    Private Sub Get_Grid_Gnk_Lst_Data(ByVal Grid As AEC_GRID)
        Dim Ri, Ci As Integer
        For Ri = 0 To 3
            For Ci = 0 To 4
                ' With Option Strict Off, Value is compared late-bound to False, and any value
                ' that compares unequal stores 1.
                If Grid(Ci, Ri).Value = False Then
                    Blgdata.Gnk.Cal_Gk(Ri, Ci) = 0
                Else
                    Blgdata.Gnk.Cal_Gk(Ri, Ci) = 1
                End If
            Next Ci
        Next Ri

    End Sub
End Class

' Binds the form's designer-created controls into indexed arrays, prepares drawing surfaces, and
' then fills those controls from the shared Blgdata model. Set_Control_Hri must run first, because
' it fills Txt_gm030/031/032, Cmb_gm03, Pic_gm/Pic_bm, GridofHoro, Pnl_gm03 and Lbl_gm03, and
' SetTabData_Hri indexes these directly. Calling SetTabData_Hri before them fails on the
' unassigned arrays. Several labels and panels are stacked over other controls by copying
' Location, and SetTabData_Hri hides the controls underneath so the overlays show. SetTabData_Hri
' also writes back to Blgdata: it clamps HoroNum and seeds Horo_T before recalculating and
' drawing.
Imports TALLALOR.Include
Partial Public Class FrmM_SelnovoHri
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each ReDim bound is the last index, not the count, so Txt_gm031(26) holds 27 boxes. Adding a
    ''' control means changing both the ReDim bound and the assignment list.
    ''' </summary>
    Public Sub Set_Control_Hri()

        ImgLst = ImageList4
        ' Slot 2 reuses image 0, so ImageList4 only needs images 0 and 1.
        ReDim GcImg(2)
        GcImg(0) = ImgLst.Images.Item(0)
        GcImg(1) = ImgLst.Images.Item(1)
        GcImg(2) = ImgLst.Images.Item(0)

        ' Cmb_TKK and Cmb_HTK are parallel arrays: index 0 pairs Cmb_TK0300 with Cmb_TK0302, and
        ' index 1 pairs Cmb_TK0301 with Cmb_TK0303.
        ReDim Cmb_TKK(1)
        ReDim Cmb_HTK(1)
        Dim I = 0
        Cmb_TKK(I) = Cmb_TK0300
        Cmb_HTK(I) = Cmb_TK0302
        I += 1
        Cmb_TKK(I) = Cmb_TK0301
        Cmb_HTK(I) = Cmb_TK0303

        ReDim Pic_bm(4), Pic_gm(4)
        '-------横断面図------------------------------
        Pic_gm(0) = Pic_gm0300
        Pic_gm(1) = Pic_gm0301
        Pic_gm(2) = Pic_gm0302
        Pic_gm(3) = Pic_gm0303
        Pic_gm(4) = Pic_gm0304
        For I = 0 To Pic_gm.Length - 1
            ' Each picture box gets its own bitmap, sized to its client area at this moment, and
            ' Pic_bm(I) draws into that bitmap. Resizing the box later does not resize the bitmap.
            Pic_gm(I).Image = New System.Drawing.Bitmap(Pic_gm(I).ClientRectangle.Width, Pic_gm(I).ClientRectangle.Height)
            Pic_bm(I) = System.Drawing.Graphics.FromImage(Pic_gm(I).Image)
        Next
        ReDim GridofTKNm_Syk(1), GridofSdnHky_S(1)
        GridofTKNm_Syk(0) = GridofTKNum10
        GridofTKNm_Syk(1) = GridofTKNum11
        GridofSdnHky_S(0) = GridofSdn_Hky10
        GridofSdnHky_S(1) = GridofSdn_Hky11


        '左
        Cmb_Hr = Cmb_gm0301
        Chk_Hr = Chk_gm0301
        '------PC柱-------
        ReDim Txt_gm030(5), Txt_gm031(26), Txt_gm032(25)
        ' Txt_gm031(k) is Txt_gm03(10+k) and Txt_gm032(k) is Txt_gm03(40+k). For example,
        ' Txt_gm031(13) is Txt_gm0323 and Txt_gm032(9) is Txt_gm0349, and later code refers to
        ' both by name and by index.
        I = -1
        I += 1 : Txt_gm030(I) = Txt_gm0300
        I += 1 : Txt_gm030(I) = Txt_gm0301
        I += 1 : Txt_gm030(I) = Txt_gm0302
        I += 1 : Txt_gm030(I) = Txt_gm0303
        I += 1 : Txt_gm030(I) = Txt_gm0304
        I += 1 : Txt_gm030(I) = Txt_gm0305
        I = -1
        I += 1 : Txt_gm031(I) = Txt_gm0310
        I += 1 : Txt_gm031(I) = Txt_gm0311
        I += 1 : Txt_gm031(I) = Txt_gm0312
        I += 1 : Txt_gm031(I) = Txt_gm0313
        I += 1 : Txt_gm031(I) = Txt_gm0314
        I += 1 : Txt_gm031(I) = Txt_gm0315
        I += 1 : Txt_gm031(I) = Txt_gm0316
        I += 1 : Txt_gm031(I) = Txt_gm0317
        I += 1 : Txt_gm031(I) = Txt_gm0318
        I += 1 : Txt_gm031(I) = Txt_gm0319
        I += 1 : Txt_gm031(I) = Txt_gm0320
        I += 1 : Txt_gm031(I) = Txt_gm0321
        I += 1 : Txt_gm031(I) = Txt_gm0322
        I += 1 : Txt_gm031(I) = Txt_gm0323
        I += 1 : Txt_gm031(I) = Txt_gm0324
        I += 1 : Txt_gm031(I) = Txt_gm0325
        I += 1 : Txt_gm031(I) = Txt_gm0326
        I += 1 : Txt_gm031(I) = Txt_gm0327
        I += 1 : Txt_gm031(I) = Txt_gm0328
        I += 1 : Txt_gm031(I) = Txt_gm0329
        I += 1 : Txt_gm031(I) = Txt_gm0330
        I += 1 : Txt_gm031(I) = Txt_gm0331
        I += 1 : Txt_gm031(I) = Txt_gm0332
        I += 1 : Txt_gm031(I) = Txt_gm0333
        I += 1 : Txt_gm031(I) = Txt_gm0334
        I += 1 : Txt_gm031(I) = Txt_gm0335
        I += 1 : Txt_gm031(I) = Txt_gm0336
        I = -1
        I += 1 : Txt_gm032(I) = Txt_gm0340
        I += 1 : Txt_gm032(I) = Txt_gm0341
        I += 1 : Txt_gm032(I) = Txt_gm0342
        I += 1 : Txt_gm032(I) = Txt_gm0343
        I += 1 : Txt_gm032(I) = Txt_gm0344
        I += 1 : Txt_gm032(I) = Txt_gm0345
        I += 1 : Txt_gm032(I) = Txt_gm0346
        I += 1 : Txt_gm032(I) = Txt_gm0347
        I += 1 : Txt_gm032(I) = Txt_gm0348
        I += 1 : Txt_gm032(I) = Txt_gm0349
        I += 1 : Txt_gm032(I) = Txt_gm0350
        I += 1 : Txt_gm032(I) = Txt_gm0351
        I += 1 : Txt_gm032(I) = Txt_gm0352
        I += 1 : Txt_gm032(I) = Txt_gm0353
        I += 1 : Txt_gm032(I) = Txt_gm0354
        I += 1 : Txt_gm032(I) = Txt_gm0355
        I += 1 : Txt_gm032(I) = Txt_gm0356
        I += 1 : Txt_gm032(I) = Txt_gm0357
        I += 1 : Txt_gm032(I) = Txt_gm0358
        I += 1 : Txt_gm032(I) = Txt_gm0359
        I += 1 : Txt_gm032(I) = Txt_gm0360
        I += 1 : Txt_gm032(I) = Txt_gm0361
        I += 1 : Txt_gm032(I) = Txt_gm0362
        I += 1 : Txt_gm032(I) = Txt_gm0363
        I += 1 : Txt_gm032(I) = Txt_gm0364
        I += 1 : Txt_gm032(I) = Txt_gm0365
        I += 1

        For I = 0 To Txt_gm030.Length - 1
            Txt_gm030(I).TextAlign = HorizontalAlignment.Right
            Txt_gm030(I).Font = moFnt
        Next
        For I = 0 To Txt_gm031.Length - 1
            Txt_gm031(I).TextAlign = HorizontalAlignment.Right
            Txt_gm031(I).Font = moFnt
        Next
        For I = 0 To Txt_gm032.Length - 1
            Txt_gm032(I).TextAlign = HorizontalAlignment.Right
            Txt_gm032(I).Font = moFnt
        Next

        ReDim Cmb_gm03(5)
        I = -1
        I += 1 : Cmb_gm03(I) = Cmb_gm0300
        I += 1 : Cmb_gm03(I) = Cmb_gm0301
        I += 1 : Cmb_gm03(I) = Cmb_gm0302
        I += 1 : Cmb_gm03(I) = Cmb_gm0303
        I += 1 : Cmb_gm03(I) = Cmb_gm0304
        I += 1 : Cmb_gm03(I) = Cmb_gm0305
        For I = 0 To Cmb_gm03.Length - 1
            Cmb_gm03(I).Font = moFnt
        Next
        ' Pnl_gm0303 takes Pnl_gm0302's position and starts hidden, so the two panels occupy the
        ' same spot.
        Pnl_gm0303.Location = Pnl_gm0302.Location
        Pnl_gm0303.Visible = False

        ReDim GridofHoro(3)
        I = 0
        GridofHoro(I) = GridofHoro0
        I += 1
        GridofHoro(I) = GridofHoro1
        I += 1
        GridofHoro(I) = GridofHoro2
        I += 1
        GridofHoro(I) = GridofHoro3

        ' Set_Grid_Horo receives each grid's position 0–3 as its second argument.
        For I = 0 To 3
            Set_Grid_Horo(GridofHoro(I), I)
        Next I

        Set_Grid_HoroLen(GridofHoroLen) '変位

        ' Pnl_gm03 and Lbl_gm03 at indexes 0 and 1 are pairs that SetTabData_Hri shows or hides
        ' together by SelHoro. Lbl_gm0310 lies beyond the bound of 9 and is used only by name.
        ReDim Pnl_gm03(1), Lbl_gm03(9)
        Lbl_gm03(0) = Lbl_gm0300
        Pnl_gm03(0) = Pnl_gm0300
        Lbl_gm03(1) = Lbl_gm0301
        Pnl_gm03(1) = Pnl_gm0301

        Lbl_gm03(2) = Lbl_gm0302
        Lbl_gm03(3) = Lbl_gm0303
        Lbl_gm03(4) = Lbl_gm0304
        Lbl_gm03(5) = Lbl_gm0305
        Lbl_gm03(6) = Lbl_gm0306
        Lbl_gm03(7) = Lbl_gm0307
        Lbl_gm03(8) = Lbl_gm0308
        Lbl_gm03(9) = Lbl_gm0309

        Pnl_gm0301.Location = Pnl_gm0300.Location
        Lbl_gm0301.Location = Lbl_gm0300.Location
        ' Labels 0302–0306 sit over Txt_gm031(4), (5), (6), (8) and (10). SetTabData_Hri disables
        ' and hides those boxes, so the labels appear in their place.
        Lbl_gm0302.Location = Txt_gm0314.Location
        Lbl_gm0303.Location = Txt_gm0315.Location
        Lbl_gm0304.Location = Txt_gm0316.Location
        Lbl_gm0305.Location = Txt_gm0318.Location
        Lbl_gm0306.Location = Txt_gm0320.Location
        For I = 2 To 6
            Lbl_gm03(I).Font = moFnt
        Next
        I = 0
        ' With I = 0, these labels cover Cmb_gm0302, Cmb_gm0304 and Txt_gm0323, the three controls
        ' SetTabData_Hri hides for index 0. Lbl_gm0310 covers Txt_gm0349, whose text it later
        ' copies.
        Lbl_gm0307.Location = Cmb_gm03(I + 2).Location
        Lbl_gm0308.Location = Cmb_gm03(I + 4).Location
        Lbl_gm0309.Location = Txt_gm031(I + 13).Location
        Lbl_gm0310.Location = Txt_gm0349.Location
        '-------------
        Pnl_gm0305.Location = Pnl_gm0304.Location
        ' Setting True and then False changes the value at least once, whatever the designer
        ' default was. Any attached CheckedChanged handler therefore runs, and the box ends
        ' unchecked.
        Chk_gm0305.Checked = True
        Chk_gm0305.Checked = False


        Set_Cmb_PCkzi()
        Set_Cmb_Horo(0)

        ' The Cmb_TKK pair gets 1 as the second argument and the Cmb_HTK pair gets 0. All four
        ' combos start hidden.
        Gaibu_Control.Set_Cmb_TKK(Cmb_TK0300, 1, 0)
        Cmb_TK0300.Visible = False
        Cmb_TK0300.Font = moFnt
        Gaibu_Control.Set_Cmb_TKK(Cmb_TK0301, 1, 0)
        Cmb_TK0301.Visible = False
        Cmb_TK0301.Font = moFnt
        Gaibu_Control.Set_Cmb_TKK(Cmb_TK0302, 0, 0)
        Cmb_TK0302.Visible = False
        Cmb_TK0302.Font = moFnt
        Gaibu_Control.Set_Cmb_TKK(Cmb_TK0303, 0, 0)
        Cmb_TK0303.Visible = False
        Cmb_TK0303.Font = moFnt
        Set_Grid_Syk_PC(GridofSykPC)
        GridofSykPC.Visible = False
        GridofSykPC.Enabled = False

        ' Both grid pairs report through the same status label.
        For I = 0 To 1
            Gaibu_Control.Set_Grid_TKNum_Hr(GridofTKNm_Syk(I), ToolStripStatusLabel1)
            Gaibu_Control.Set_Grid_Sdn_Hky(GridofSdnHky_S(I), ToolStripStatusLabel1)
        Next
        Set_Grid_Rn_Sgn(GridofHrSgn10)
        Gpb_gm0331.Visible = False
        Gpb_gm0331.Enabled = False

        Chk_gm0303.Checked = True
        ' Same True-then-False toggle as Chk_gm0305, leaving the box unchecked after at least one
        ' change.
        Chk_gm0303.Checked = False
    End Sub
    ''' <summary>
    ''' Copies model values into the controls bound by Set_Control_Hri and hides the boxes that
    ''' overlay labels replace. Several assignments here can raise control change events.
    ''' </summary>
    Public Sub SetTabData_Hri()
        Dim I As Integer

        Chk_gm0302.Checked = Blgdata.Jobuko.PC.sw_Hro
        Btn_gm0324.Enabled = Chk_gm0302.Checked
        Draw_PCData.sw_Hrs_FLG = Blgdata.Jobuko.PC.sw_Hro
        ' Clamps the stored selection to the combo's last index; for example, with 3 items a
        ' HoroNum of 5 becomes 2. The clamped value is written back to Blgdata, and it keeps the
        ' SelectedIndex assignment below in range.
        If Blgdata.HoroNum >= Cmb_gm0300.Items.Count Then
            Blgdata.HoroNum = Cmb_gm0300.Items.Count - 1
        End If
        ' sw_Hrs works as a flag. While it is 0, the selected Horo is copied into Horo_T, and
        ' setting it to 1 stops later calls from copying again.
        If Blgdata.Jobuko.PC.sw_Hrs = 0 Then
            Blgdata.Jobuko.PC.Horo_T.HCopy(Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum), 0, Blgdata.Jobuko.PC.sw_Hrs)
            Blgdata.Jobuko.PC.sw_Hrs = 1
        End If
        ' SelHoro is fixed at 0, so the loop shows Pnl_gm0300 and Lbl_gm0300 and hides index 1.
        SelHoro = 0

        For I = 0 To 1
            If SelHoro = I Then
                Pnl_gm03(I).Visible = True
                Lbl_gm03(I).Visible = True
            Else
                Pnl_gm03(I).Visible = False
                Lbl_gm03(I).Visible = False
            End If
        Next I

        ' Both the selected Horo and Horo_T are recalculated with identical inputs before the
        ' grids and drawings below are filled. Only K_Apk(0) is passed.
        Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum). _
                Cal_HoroShgn(Blgdata.Kihon.Esps, Blgdata.Kihon.HDanse, Blgdata.Cal.SykKeta, Blgdata.Jobuko.PC.PStress.sw_K_Apk, Blgdata.Jobuko.PC.PStress.K_Apk(0))
        Blgdata.Jobuko.PC.Horo_T. _
                Cal_HoroShgn(Blgdata.Kihon.Esps, Blgdata.Kihon.HDanse, Blgdata.Cal.SykKeta, Blgdata.Jobuko.PC.PStress.sw_K_Apk, Blgdata.Jobuko.PC.PStress.K_Apk(0))

        ' Setting SelectedIndex can raise SelectedIndexChanged. KeyInx is read back afterwards and
        ' equals the clamped HoroNum.
        Cmb_gm0300.SelectedIndex = Blgdata.HoroNum

        Dim KeyInx = Cmb_gm0300.SelectedIndex
        ' The last two arguments run through every combination of 0 and 1 across the four grids.
        Set_Grid_Horo_Data(GridofHoro(0), KeyInx, 0, 0)
        Set_Grid_Horo_Data(GridofHoro(1), KeyInx, 1, 0)
        Set_Grid_Horo_Data(GridofHoro(2), KeyInx, 0, 1)
        Set_Grid_Horo_Data(GridofHoro(3), KeyInx, 1, 1)

        ' "##0" rounds to a whole number, so 3.6 shows as "4", while "#0.000" pads, so 0.5 shows
        ' as "0.500". Txt_gm030(3) and (5) are not filled here.
        Txt_gm030(0).Text = Format(Blgdata.Jobuko.PC.HoroCnt, "##0")  '列数
        Txt_gm030(1).Text = Format(Blgdata.Jobuko.PC.WM_Hba, "#0.000") '枕幅
        Txt_gm030(2).Text = Format(Blgdata.Jobuko.PC.H_Gnma, "#0.0")
        Txt_gm030(4).Text = Format(Blgdata.Jobuko.PC.K_Gnma, "#0.0")

        Draw_PCData.DrawHoro(KeyInx, Pic_bm(0), Pic_gm(0), Cmb_gm0300, 0)       'Draw横断面図
        Set_Grid_Sdn_Hky_Data(GridofSdnHky_S(1), 2, 0)
        Chk_gm0300.Checked = True
        SetChk_Grid_HoroLen_Data(GridofHoroLen)

        ' A UkehariPos of 0 picks Num(0); any other value picks Num(1).
        If Blgdata.Kihon.UkehariPos = 0 Then
            Gaibu_Control.Set_Cmb_Hr(Cmb_gm0301, Blgdata.Num(0), 1, False)
        Else
            Gaibu_Control.Set_Cmb_Hr(Cmb_gm0301, Blgdata.Num(1), 1, False)
        End If

        Set_Grid_Rn_TKKSgn_Data()

        If Blgdata.Jobuko.PC.RC(1).sw_TKK = 0 Then
            Chk_Hr.Checked = False
        Else
            Chk_Hr.Checked = True
        End If

        ' Txt_gm0313 is Txt_gm031(3), which still receives B1(1) below while hidden. Txt_gm0317,
        ' 0319 and 0321 are indexes 7, 9 and 11, which the loop hides again.
        Txt_gm0313.Visible = False
        Txt_gm0317.Visible = False
        Txt_gm0319.Visible = False
        Txt_gm0321.Visible = False
        For I = 0 To 1
            ' Slots fill in pairs by I: slots 0–1 get B0 and slots 2–3 get B1. Slots 4–11 are
            ' disabled and hidden, and the overlay labels placed in Set_Control_Hri show instead.
            Txt_gm031(I + 0).Text = Format(Blgdata.Jobuko.PC.YkoKeta.B0(I), "##0.000") '余幅上
            Txt_gm031(I + 2).Text = Format(Blgdata.Jobuko.PC.YkoKeta.B1(I), "##0.000") '余幅下
            Txt_gm031(I + 4).Enabled = False
            Txt_gm031(I + 6).Enabled = False
            Txt_gm031(I + 8).Enabled = False
            Txt_gm031(I + 10).Enabled = False
            Txt_gm031(I + 4).Visible = False
            Txt_gm031(I + 6).Visible = False
            Txt_gm031(I + 8).Visible = False
            Txt_gm031(I + 10).Visible = False
        Next
        ' Any nonzero sw_Ktkn checks the box, and that state is then passed to DrawYokoKeta.
        Select Case Blgdata.Jobuko.PC.YkoKeta.sw_Ktkn
            Case 0
                Chk_gm0304.Checked = False
            Case Else
                Chk_gm0304.Checked = True
        End Select

        Draw_PCData.DrawYokoKeta(Pic_bm(4), Pic_gm(4), Chk_gm0304.Checked)
        For I = 0 To 1
            ' SelectedIndex throws ArgumentOutOfRangeException when T_Kei or K_Kei is outside -1
            ' to Items.Count-1, so these values must match the combo lists. Txt_gm031 slots 13–24
            ' hold six values, two per pair.
            Cmb_gm03(I + 2).SelectedIndex = Blgdata.Jobuko.PC.PStress.T_Kei(I)
            Cmb_gm03(I + 4).SelectedIndex = Blgdata.Jobuko.PC.PStress.K_Kei(I)
            Txt_gm031(I + 13).Text = Format(Blgdata.Jobuko.PC.PStress.HHons(I), "#0") '補正ﾄﾗｯｸ載荷高さ(上面からの距離)
            Txt_gm031(I + 15).Text = Format(Blgdata.Jobuko.PC.PStress.KOryk(I), "##0.0") 'コンクリート応力度
            Txt_gm031(I + 17).Text = Format(Blgdata.Jobuko.PC.PStress.InKyd(I), "##0.0") 'インバー許容引張応力度
            Txt_gm031(I + 19).Text = Format(Blgdata.Jobuko.PC.PStress.SKOyk(I), "##0.0") '鋼材許容応力度
            Txt_gm031(I + 21).Text = Format(Blgdata.Jobuko.PC.PStress.S_Oyk(I), "##0.00") '鋼材の応力度
            Txt_gm031(I + 23).Text = Format(Blgdata.Jobuko.PC.PStress.S_Kyd(I), "##0.00") 'ｲﾝﾊﾞｰの応力度

            Txt_gm032(I + 0).Text = Format(Blgdata.Jobuko.PC.PStress.R_Rls(I), "##0.000") '上軌条応力度
            Txt_gm032(I + 2).Text = Format(Blgdata.Jobuko.PC.PStress.R_KEc(I), "##0.000") 'コンクリート上縁応力度
            Txt_gm032(I + 4).Text = Format(Blgdata.Jobuko.PC.PStress.R_Crp(I), "##0.0") 'クリープ
            Txt_gm032(I + 6).Text = Format(Blgdata.Jobuko.PC.PStress.R_Eps(I), "##0.00000") 'ε/ε0

            Txt_gm032(I + 24).Text = Format(Blgdata.Jobuko.PC.PStress.K_Apk(I), "##0.000") 'k
            ' For index 0, the two combos and Txt_gm0323 are disabled and hidden, and Lbl_gm0307,
            ' 0308 and 0309 sit in their place.
            If I = 0 Then
                Cmb_gm03(I + 2).Enabled = False
                Cmb_gm03(I + 4).Enabled = False
                Txt_gm031(I + 13).Enabled = False
                Cmb_gm03(I + 2).Visible = False
                Cmb_gm03(I + 4).Visible = False
                Txt_gm031(I + 13).Visible = False
            End If
        Next
        If Blgdata.Jobuko.PC.PStress.sw_K_Apk = 0 Then
            Chk_gm0305.Checked = False
        Else
            Chk_gm0305.Checked = True
        End If
        '上部の補正トラック載荷高さ
        Txt_gm032(21).Text = Format(Blgdata.Jobuko.PC.PStress.HHons(2), "#0")
        Txt_gm031(25).Visible = False
        Txt_gm032(22).Visible = False

        ' Txt_gm031(26) is Txt_gm0336 and Txt_gm032(23) is Txt_gm0363.
        Txt_gm031(26).Text = Format(Blgdata.Jobuko.PC.PStress.ykTks(0), "##0")
        Txt_gm032(23).Text = Format(Blgdata.Jobuko.PC.PStress.ykTks(1), "##0")
        Txt_gm032(9).Text = Format(Blgdata.Jobuko.PC.PStress.D_Nsu, "##0")

        Txt_gm032(10).Text = Format(Blgdata.Jobuko.PC.PStress.P_Rls, "##0.000") 'P/A上
        Txt_gm032(11).Text = Format(Blgdata.Jobuko.PC.PStress.K_Rls, "##0.000") 'k/A上
        Txt_gm032(12).Text = Format(Blgdata.Jobuko.PC.PStress.P_KEc, "##0.000") 'P/A下
        Txt_gm032(13).Text = Format(Blgdata.Jobuko.PC.PStress.PC_Mk, "##0.000") 'Mk
        Txt_gm032(14).Text = Format(Blgdata.Jobuko.PC.PStress.PC_IK, "##0.000") 'Ik
        Txt_gm032(15).Text = Format(Blgdata.Jobuko.PC.PStress.T_SET, "##0")
        Txt_gm032(20).Text = Format(Blgdata.Jobuko.PC.PStress.T_Mss, "##0.000") 'Mss

        ' Txt_gm0349 is Txt_gm032(9), filled with D_Nsu above, so a D_Nsu of 12 shows "12" on the
        ' label while the box is hidden. This copy must come after that assignment.
        Lbl_gm0310.Text = Txt_gm0349.Text
        Txt_gm0349.Visible = False
        Txt_gm0349.Enabled = False
        ' Only the values 0 and 1 select a radio button; any other value leaves both as they were.
        Select Case Blgdata.Jobuko.PC.PStress.swMss
            Case 0
                Opt_gm0302.Checked = True
            Case 1
                Opt_gm0303.Checked = True
        End Select

        Txt_gm032(16).Text = Format(Blgdata.Jobuko.PC.Alph_p, "#0.00") 'α(clac)
        Txt_gm032(17).Text = Format(Blgdata.Jobuko.PC.Beta_p, "#0.00") 'β(clac)
        Txt_gm032(18).Text = Format(Blgdata.Jobuko.PC.PStress.Z_Crp, "##0.0") 'ZCrp
        Txt_gm032(19).Text = Format(Blgdata.Jobuko.PC.PStress.Z_Eps, "##0.00000") 'ZEps
        ' Any nonzero YkkTnb checks the box. This assignment may run the handler that
        ' Set_Control_Hri's toggle already ran once.
        If Blgdata.Jobuko.PC.PStress.YkkTnb = 0 Then
            Chk_gm0303.Checked = False
        Else
            Chk_gm0303.Checked = True
        End If
        Gpb_gm0316.Visible = False
        Gpb_gm0317.Visible = False
        Txt_gm0349.Enabled = False
    End Sub
End Class

' Prepares the main form at startup. Set_Control sizes and centres the window and initialises the
' shared data held in Include. It gathers designer controls into arrays where slot i belongs to
' input screen i, adds the tab controls owned by the FrmM_ helper objects to this form, and runs
' each screen's setup routine in screen order. It then hides and disables all twelve screens.
' RegisterBindings runs last: it maps property names to controls and grids, and only then
' registers the input handlers. Set_Control_Khn builds the control arrays for screen 0, which also
' holds the pile grids.
Imports AS_MSGBOX
Imports System.Drawing.Printing
Imports AECLicense2
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub Set_Control()
        Szt = New Size(960, 720)
        ' The Y value is the bottom edge of ToolStrip2, so every tab control placed at Pnt in the
        ' loop further down sits directly under that toolbar.
        Pnt = New Point(1, ToolStrip2.Bottom)

        Size = Szt
        ' Centres the 960x720 window on its screen. For a screen at Left 0 with a width of 1920,
        ' the result is 0 + 960 - 480 = 480. Top is worked out the same way from the screen's
        ' height.
        Left = Screen.GetBounds(Me).Left + Screen.GetBounds(Me).Width / 2 - Szt.Width / 2
        Top = Screen.GetBounds(Me).Top + Screen.GetBounds(Me).Height / 2 - Szt.Height / 2

        ' All four arrays run from 0 to 11, one slot per input screen. The same index must refer
        ' to the same screen in Tab_gm, ToolBt, ToolBL and ToolSt, because the loop near the end
        ' walks them together.
        ReDim Tab_gm(11)
        ReDim ToolBt(11)
        ReDim ToolBL(11)
        ReDim ToolSt(11)

        Include.Init_Include_Data()

        Include.TKC.Init()
        Include.TKD.Init()
        Include.TKI.Init()
        Include.sw_KntPos = 0

        Draw_BK.ax = 2
        Draw_BK.ay = 5

        ToolStripStatusLabel1.Text = ""
        ReDim Pic_bm(1)
        ReDim Pic_gm(1)

        ' Pic_gm must be filled before the loop below, which gives each of these picture boxes a
        ' bitmap.
        Pic_gm(0) = Pic_gm0002
        Pic_gm(1) = Pic_gm0003


        Include.FER.Init()


        ' ReDim without Preserve replaces SER with three fresh elements, so each one is
        ' initialised here before use.
        ReDim Include.SER(2)
        Dim i As Integer, j As Integer
        For i = 0 To Include.SER.Length - 1
            Include.SER(i).Init()
        Next

        ' Each picture box gets a bitmap the size of its client area, and Pic_bm(i) is a Graphics
        ' object that draws onto that bitmap. Drawing for picture box i therefore goes through
        ' Pic_bm(i).
        For i = 0 To Pic_gm.Length - 1
            Pic_gm(i).Image = New Bitmap(Pic_gm(i).ClientRectangle.Width, Pic_gm(i).ClientRectangle.Height)
            Pic_bm(i) = Graphics.FromImage(Pic_gm(i).Image)
        Next

        ' The result is stored before the setup calls for screens 6, 9 and 11, which receive it as
        ' an argument.
        OS_Check.SW_OS = OS_Check.WindowsOS_Check()

        ReDim FILE_IO.RecentFile(4)
        FILE_IO.RecentFile(0) = MenuItem_RecentFile00
        FILE_IO.RecentFile(1) = MenuItem_RecentFile01
        FILE_IO.RecentFile(2) = MenuItem_RecentFile02
        FILE_IO.RecentFile(3) = MenuItem_RecentFile03
        FILE_IO.RecentFile(4) = MenuItem_RecentFile04

        ReDim FILE_IO.RecentImpFile(4)
        FILE_IO.RecentImpFile(0) = MenuItem_ImportRecentFile00
        FILE_IO.RecentImpFile(1) = MenuItem_ImportRecentFile01
        FILE_IO.RecentImpFile(2) = MenuItem_ImportRecentFile02
        FILE_IO.RecentImpFile(3) = MenuItem_ImportRecentFile03
        FILE_IO.RecentImpFile(4) = MenuItem_ImportRecentFile04


        ' The loop takes its bound from RecentFile but also indexes RecentImpFile, so both arrays
        ' must keep the same length (five each here). All recent-file entries start hidden and
        ' blank.
        For i = 0 To FILE_IO.RecentFile.Length - 1
            FILE_IO.RecentFile(i).Visible = False
            FILE_IO.RecentFile(i).Text = ""
            FILE_IO.RecentImpFile(i).Visible = False
            FILE_IO.RecentImpFile(i).Text = ""
        Next

        ReDim Dsp_KuiPos_Dt(3)
        Dsp_KuiPos_Dt(0) = MenuItem_Dsp_KuiPos_00
        Dsp_KuiPos_Dt(1) = MenuItem_Dsp_KuiPos_01
        Dsp_KuiPos_Dt(2) = MenuItem_Dsp_KuiPos_02
        Dsp_KuiPos_Dt(3) = MenuItem_Dsp_KuiPos_03

        ReDim Dsp_Mosiki_Dt(3)
        Dsp_Mosiki_Dt(0) = MenuItem_Dsp_Moshiki_00
        Dsp_Mosiki_Dt(1) = MenuItem_Dsp_Moshiki_01
        Dsp_Mosiki_Dt(2) = MenuItem_Dsp_Moshiki_02
        Dsp_Mosiki_Dt(3) = MenuItem_Dsp_Moshiki_03

        ' Only the screens owned by helper objects are added here. Screens 0, 4 and 7 use tab
        ' controls that already belong to this form.
        Controls.Add(FrmM_KuiSun.Tab_C001)
        Controls.Add(FrmM_SelnovoUke.Tab_C002)
        Controls.Add(FrmM_SelnovoHri.Tab_C003)
        Controls.Add(FrmM_KuiDos.Tab_C005)
        Controls.Add(FrmM_OthGyk.Tab_C006)
        Controls.Add(FrmM_CalJkn.Tab_C008)
        Controls.Add(FrmM_KMSkju.Tab_C009)
        Controls.Add(FrmM_EksJkn.Tab_C010)
        Controls.Add(FrmM_GnkJkn.Tab_C011)

        ' Every helper writes to the main form's single status label, so messages from any screen
        ' appear in the same place.
        FrmM_KuiSun.ToolStripStatusLabel1 = ToolStripStatusLabel1
        FrmM_SelnovoUke.ToolStripStatusLabel1 = ToolStripStatusLabel1
        FrmM_SelnovoHri.ToolStripStatusLabel1 = ToolStripStatusLabel1
        FrmM_KuiDos.ToolStripStatusLabel1 = ToolStripStatusLabel1
        FrmM_OthGyk.ToolStripStatusLabel1 = ToolStripStatusLabel1
        FrmM_CalJkn.ToolStripStatusLabel1 = ToolStripStatusLabel1
        FrmM_KMSkju.ToolStripStatusLabel1 = ToolStripStatusLabel1
        FrmM_EksJkn.ToolStripStatusLabel1 = ToolStripStatusLabel1
        FrmM_GnkJkn.ToolStripStatusLabel1 = ToolStripStatusLabel1

        Tab_gm(0) = Tab_C000
        Tab_gm(1) = FrmM_KuiSun.Tab_C001
        Tab_gm(2) = FrmM_SelnovoUke.Tab_C002
        Tab_gm(3) = FrmM_SelnovoHri.Tab_C003
        Tab_gm(4) = Tab_C004
        Tab_gm(5) = FrmM_KuiDos.Tab_C005
        Tab_gm(6) = FrmM_OthGyk.Tab_C006
        Tab_gm(7) = Tab_C007
        Tab_gm(8) = FrmM_CalJkn.Tab_C008
        Tab_gm(9) = FrmM_KMSkju.Tab_C009
        Tab_gm(10) = FrmM_EksJkn.Tab_C010
        Tab_gm(11) = FrmM_GnkJkn.Tab_C011

        ToolBt(0) = Tool_Bt00
        ToolBt(1) = Tool_Bt01
        ToolBt(2) = Tool_Bt02
        ToolBt(3) = Tool_Bt03
        ToolBt(4) = Tool_Bt04
        ToolBt(5) = Tool_Bt05
        ToolBt(6) = Tool_Bt06
        ToolBt(7) = Tool_Bt07
        ToolBt(8) = Tool_Bt08
        ToolBt(9) = Tool_Bt09
        ToolBt(10) = Tool_Bt10
        ToolBt(11) = Tool_Bt11

        ToolSt(0) = MenuItem_Input000
        ToolSt(1) = MenuItem_Input001
        ToolSt(2) = MenuItem_Input002
        ToolSt(3) = MenuItem_Input003
        ToolSt(4) = MenuItem_Input004
        ToolSt(5) = MenuItem_Input005
        ToolSt(6) = MenuItem_Input006
        ToolSt(7) = MenuItem_Input007
        ToolSt(8) = MenuItem_Input008
        ToolSt(9) = MenuItem_Input009
        ToolSt(10) = MenuItem_Input010
        ToolSt(11) = MenuItem_Input011

        ' The captions carry the access keys &A to &L in screen order, so Alt+A opens screen 0 and
        ' Alt+L opens screen 11.
        ToolSt(0).Text = "基本条件(&A)"
        ToolSt(1).Text = "杭寸法(&B)"
        ToolSt(2).Text = "受梁(&C)"
        ToolSt(3).Text = "桁(&D)"
        ToolSt(4).Text = "耐震照査(&E)"
        ToolSt(5).Text = "土質条件(&F)"
        ToolSt(6).Text = "他外力(&G)"
        ToolSt(7).Text = "模式図(&H)"
        ToolSt(8).Text = "計算条件(&I)"
        ToolSt(9).Text = "組合せ(&J)"
        ToolSt(10).Text = "影響線(&K)"
        ToolSt(11).Text = "限界状態(&L)"

        Label10.Visible = False
        Label11.Visible = False
        Txt_gm0005.Visible = False

        ' The font has to exist before Set_Control_Khn runs, because that routine applies moFnt to
        ' the text boxes of screen 0.
        moFnt = New Font("ＭＳ ゴシック", 11)

        ' The setup routines are called in screen index order, 0 to 11. The routines for screens 4
        ' and 7 live on this form; the rest live on their helpers.
        Set_Control_Khn()
        FrmM_KuiSun.Set_Control_Kui()
        FrmM_SelnovoUke.Set_Control_Uke()
        FrmM_SelnovoHri.Set_Control_Hri()
        Set_Control_Jsn()
        FrmM_KuiDos.Set_Control_Dos()
        FrmM_OthGyk.Set_Control_Gyk(OS_Check.SW_OS, Color.SkyBlue)
        Set_Control_MSK()
        FrmM_CalJkn.Set_Control_Cal()
        FrmM_KMSkju.Set_Control_KMS(OS_Check.SW_OS, Color.SkyBlue)
        FrmM_EksJkn.Set_Control_Ekn()

        FrmM_GnkJkn.Set_Control_Gnk(OS_Check.SW_OS, Color.SkyBlue)


        ' Set_TKK(0) runs before the loop below, which leaves every tab control disabled and
        ' hidden and clears every ToolBL flag.
        Set_TKK(0)

        For i = 0 To Tab_gm.Length - 1
            Tab_gm(i).Location = Pnt
            Tab_gm(i).Enabled = False
            Tab_gm(i).Visible = False
            ToolBt(i).CheckOnClick = True
            ToolBL(i) = False
            For j = 0 To Tab_gm(i).TabCount - 1
                ' Visual-style back colour is switched off so that the page's BackColor setting
                ' takes effect and matches the form.
                Tab_gm(i).TabPages(j).UseVisualStyleBackColor = False
                Tab_gm(i).TabPages(j).BackColor = BackColor
            Next
        Next

        ' Screen 4 keeps its slot in every array, but its toolbar button is hidden and disabled
        ' here, along with the MenuItem_Chinka menu item.
        Tool_Bt04.Visible = False
        Tool_Bt04.Enabled = False
        MenuItem_Chinka.Visible = False

        frmRslt.Rslt_Num = 1
        frmRTList.Dlg_FLG = 1

        Msg_Lst.Set_HelpName()
        ' The path found for index.html is stored in Msg_Lst.HlpEXE and then passed to
        ' Save_HTML_EXEPATH_FILE.
        Msg_Lst.HlpEXE = Msg_Lst.FindExecutableFile("index.html")
        Save_HTML_EXEPATH_FILE(Msg_Lst.HlpEXE)

        ' This call comes after all the screen setup routines, because the bindings refer to
        ' controls and control arrays on the helper objects.
        RegisterBindings()

    End Sub
    ''' <summary>
    ''' Each call pairs a property name with a control through Ecd, or with a grid through Egd.
    ''' RegisterInputHandlers is called only after every pair is in place.
    ''' </summary>
    Private Sub RegisterBindings()
        Include.FER.Ecd.Set_PropertyControlMap("上部工形状", Gpb_gm0003)
        Include.FER.Ecd.Set_PropertyControlMap("法線平行方向杭本数", Txt_gm0010)
        Include.FER.Ecd.Set_PropertyControlMap("法線直角方向杭本数", Txt_gm0011)
        Include.FER.Ecd.Set_PropertyControlMap("計算検討箇所", Gpb_gm0006)
        Include.FER.Egd.Set_Property_Grid_Map("法線平行方向杭配置", GridofPile0)
        Include.FER.Egd.Set_Property_Grid_Map("法線直角方向杭配置", GridofPile1)
        Include.FER.Ecd.Set_PropertyControlMap("設計基準強度－受梁", Txt_gm0014)
        Include.FER.Ecd.Set_PropertyControlMap("設計基準強度－主桁", Txt_gm0015)
        Include.FER.Ecd.Set_PropertyControlMap("設計基準強度－横桁", Txt_gm0024)
        Include.FER.Ecd.Set_PropertyControlMap("ヤング係数－受梁", Txt_gm0016)
        Include.FER.Ecd.Set_PropertyControlMap("ヤング係数－鉄筋", Txt_gm0018)
        Include.FER.Ecd.Set_PropertyControlMap("ヤング係数－主桁", Txt_gm0021)
        Include.FER.Ecd.Set_PropertyControlMap("ヤング係数－桁間", Txt_gm0022)
        Include.FER.Ecd.Set_PropertyControlMap("ヤング係数－横桁", Txt_gm0023)
        Include.FER.Ecd.Set_PropertyControlMap("引張降伏強度", Txt_gm0019)
        Include.FER.Ecd.Set_PropertyControlMap("引張強度", Txt_gm0020)
        Include.FER.Egd.Set_Property_Grid_Map("杭寸法", FrmM_KuiSun.GridofKuiSun)
        Include.FER.Egd.Set_Property_Grid_Map("杭補強", FrmM_KuiSun.GridofKuiHky)
        Include.FER.Egd.Set_Property_Grid_Map("腐食－現況", FrmM_KuiSun.GridofKuiFsk0)
        Include.FER.Egd.Set_Property_Grid_Map("腐食－耐用", FrmM_KuiSun.GridofKuiFsk1)
        Include.FER.Ecd.Set_PropertyControlMap("耐用年数1", FrmM_KuiSun.Txt_gm0105)
        Include.FER.Ecd.Set_PropertyControlMap("受梁形状１", FrmM_SelnovoUke.Pnl_gm0200)
        Include.FER.Egd.Set_Property_Grid_Map("受梁形状２", FrmM_SelnovoUke.GridofPCJBK_Uke)
        Include.FER.Egd.Set_Property_Grid_Map("受梁配筋諸元１", FrmM_SelnovoUke.GridofTKNum00)
        Include.FER.Egd.Set_Property_Grid_Map("受梁配筋諸元２", FrmM_SelnovoUke.GridofTKNum01)
        Include.FER.Egd.Set_Property_Grid_Map("受梁配筋諸元３", FrmM_SelnovoUke.GridofTKNum02)
        Include.FER.Egd.Set_Property_Grid_Map("受梁配筋諸元", FrmM_SelnovoUke.GridofHrSgn00)
        Include.FER.Ecd.Set_PropertyControlMap("舗装厚", FrmM_SelnovoUke.Txt_gm0210)
        Include.FER.Ecd.Set_PropertyControlMap("地覆１下幅", FrmM_SelnovoUke.Txt_gm0211)
        Include.FER.Ecd.Set_PropertyControlMap("地覆２下幅", FrmM_SelnovoUke.Txt_gm0212)
        Include.FER.Ecd.Set_PropertyControlMap("ホロー桁本数", FrmM_SelnovoHri.Txt_gm0300)
        Include.FER.Ecd.Set_PropertyControlMap("単位体積重量－主桁", FrmM_SelnovoHri.Txt_gm0302)
        Include.FER.Ecd.Set_PropertyControlMap("単位体積重量－桁間", FrmM_SelnovoHri.Txt_gm0304)
        Include.FER.Ecd.Set_PropertyControlMap("ホロー桁編集", FrmM_SelnovoHri.Btn_gm0321)
        Include.FER.Ecd.Set_PropertyControlMap("支点中空部編集", FrmM_SelnovoHri.Btn_gm0324)
        Include.FER.Ecd.Set_PropertyControlMap("桁長", FrmM_SelnovoHri.Gpb_gm0303)
        Include.FER.Egd.Set_Property_Grid_Map("連結部配筋諸元１", FrmM_SelnovoHri.GridofTKNum10)
        Include.FER.Egd.Set_Property_Grid_Map("連結部配筋諸元２", FrmM_SelnovoHri.GridofTKNum11)
        Include.FER.Egd.Set_Property_Grid_Map("連結部配筋諸元", FrmM_SelnovoHri.GridofHrSgn10)
        Include.FER.Egd.Set_Property_Grid_Map("土質条件", FrmM_KuiDos.GridofDoso)
        Include.FER.Egd.Set_Property_Grid_Map("移動荷重", FrmM_OthGyk.GridofTKList)
        Include.FER.Ecd.Set_PropertyControlMap("連結桁－結合条件", FrmM_CalJkn.Gpb_gm0810)
        Include.FER.Ecd.Set_PropertyControlMap("使用鉄筋径", FrmM_CalJkn.Gpb_gm0812)
        Include.FER.Ecd.Set_PropertyControlMap("杭の支持力諸元", FrmM_CalJkn.Pnl_gm0801)
        Include.FER.Ecd.Set_PropertyControlMap("受梁－終局組合せ", FrmM_KMSkju.Gpb_gm0900)
        Include.FER.Ecd.Set_PropertyControlMap("受梁－使用組合せ", FrmM_KMSkju.Gpb_gm0901)
        Include.FER.Ecd.Set_PropertyControlMap("主桁－終局組合せ", FrmM_KMSkju.Gpb_gm0903)
        Include.FER.Ecd.Set_PropertyControlMap("主桁－使用組合せ", FrmM_KMSkju.Gpb_gm0904)
        Include.FER.Ecd.Set_PropertyControlMap("限界状態の検討", FrmM_GnkJkn.Gpb_gm1100)
        Include.FER.Ecd.Set_PropertyControlMap("材料係数", FrmM_GnkJkn.Gpb_gm1103)
        Include.FER.Ecd.Set_PropertyControlMap("部材係数", FrmM_GnkJkn.Gpb_gm1104)
        Include.FER.Ecd.Set_PropertyControlMap("荷重係数－受梁", FrmM_GnkJkn.Gpb_gm1105)
        Include.FER.Ecd.Set_PropertyControlMap("荷重係数－主桁", FrmM_GnkJkn.Gpb_gm1106)
        Include.FER.Ecd.Set_PropertyControlMap("構造物係数", FrmM_GnkJkn.Gpb_gm1138)
        Include.FER.Ecd.Set_PropertyControlMap("許容ひび割れ幅－受梁", FrmM_GnkJkn.Gpb_gm1148)
        Include.FER.Ecd.Set_PropertyControlMap("許容ひび割れ幅－主桁", FrmM_GnkJkn.Gpb_gm1147)
        Include.FER.Ecd.Set_PropertyControlMap("使用性鉄筋諸元", FrmM_GnkJkn.Gpb_gm1149)
        Include.FER.Ecd.Set_PropertyControlMap("塩化物イオン", FrmM_GnkJkn.Tab_P113)
        Include.FER.Ecd.Set_PropertyControlMap("取扱総貨物量", FrmM_GnkJkn.Txt_gm1049)
        Include.FER.Ecd.Set_PropertyControlMap("総取扱コンテナ数", FrmM_GnkJkn.Txt_gm1050)
        ' Indexed names add the number to the base name. For example, i = 7 maps 荷重係数－受梁7 to
        ' Txt_gm11(7). These names are distinct keys from the unnumbered 荷重係数－受梁, which is mapped
        ' to a group box above.
        For i As Integer = 0 To 59
            Include.FER.Ecd.Set_PropertyControlMap("荷重係数－受梁" & i.ToString, FrmM_GnkJkn.Txt_gm11(i))
            Include.FER.Ecd.Set_PropertyControlMap("荷重係数－主桁" & i.ToString, FrmM_GnkJkn.Txt_gm12(i))
        Next
        ' Txt_gm13 is one flat array split by offset n: slots 0–11 hold the structure factors,
        ' 12–23 the member factors and 24–29 the material factors. For example, 部材係数3 maps to
        ' Txt_gm13(3 + 12) = Txt_gm13(15).
        Dim n As Integer = 0
        For i As Integer = 0 To 11
            Include.FER.Ecd.Set_PropertyControlMap("構造物係数" & i.ToString, FrmM_GnkJkn.Txt_gm13(i + n))
        Next
        n = 12
        For i As Integer = 0 To 11
            Include.FER.Ecd.Set_PropertyControlMap("部材係数" & i.ToString, FrmM_GnkJkn.Txt_gm13(i + n))
        Next
        n = 24
        For i As Integer = 0 To 5
            Include.FER.Ecd.Set_PropertyControlMap("材料係数" & i.ToString, FrmM_GnkJkn.Txt_gm13(i + n))
        Next
        ' n is reset before every call, so each name family takes three consecutive slots of
        ' Txt_gm10 starting at its own offset: 3, 6, 9, 12, 18, 21, 30, 33 or 51. For example, i =
        ' 2 maps かぶり2 to Txt_gm10(14). Slots outside these ranges are not mapped in this loop.
        For i As Integer = 0 To 2
            n = 3
            Include.FER.Ecd.Set_PropertyControlMap("中性化ばらつき部分係数" & i.ToString, FrmM_GnkJkn.Txt_gm10(i + n))
            n = 6
            Include.FER.Ecd.Set_PropertyControlMap("環境作用係数" & i.ToString, FrmM_GnkJkn.Txt_gm10(i + n))
            n = 9
            Include.FER.Ecd.Set_PropertyControlMap("中性化安全係数" & i.ToString, FrmM_GnkJkn.Txt_gm10(i + n))
            n = 12
            Include.FER.Ecd.Set_PropertyControlMap("かぶり" & i.ToString, FrmM_GnkJkn.Txt_gm10(i + n))
            n = 18
            Include.FER.Ecd.Set_PropertyControlMap("鋼材腐食発生限界濃度" & i.ToString, FrmM_GnkJkn.Txt_gm10(i + n))
            n = 21
            Include.FER.Ecd.Set_PropertyControlMap("塩化物イオン濃度" & i.ToString, FrmM_GnkJkn.Txt_gm10(i + n))
            n = 30
            Include.FER.Ecd.Set_PropertyControlMap("換算係数" & i.ToString, FrmM_GnkJkn.Txt_gm10(i + n))
            n = 33
            Include.FER.Ecd.Set_PropertyControlMap("中性化進行係数" & i.ToString, FrmM_GnkJkn.Txt_gm10(i + n))
            n = 51
            Include.FER.Ecd.Set_PropertyControlMap("水セメント比" & i.ToString, FrmM_GnkJkn.Txt_gm10(i + n))
        Next
        ' Slot 48 is mapped on its own, under a name with no index suffix.
        n = 48
        Include.FER.Ecd.Set_PropertyControlMap("塩化物イオン濃度安全係数", FrmM_GnkJkn.Txt_gm10(n))

        Include.FER.Ecd.RegisterInputHandlers()
    End Sub


    ''' <summary>
    ''' Collects the controls of screen 0 into arrays so other code can reach them by index.
    ''' </summary>
    Private Sub Set_Control_Khn()
        Dim i As Integer

        ' The array has 27 slots, and each slot number equals the numeric suffix of the text box
        ' it holds, so Txt_gm00(10) is Txt_gm0010.
        ReDim Txt_gm00(26)
        i = 0
        Txt_gm00(i) = Txt_gm0000
        i = i + 1
        Txt_gm00(i) = Txt_gm0001
        i = i + 1
        Txt_gm00(i) = Txt_gm0002
        i = i + 1
        Txt_gm00(i) = Txt_gm0003
        i = i + 1
        Txt_gm00(i) = Txt_gm0004
        i = i + 1
        Txt_gm00(i) = Txt_gm0005
        i = i + 1
        Txt_gm00(i) = Txt_gm0006
        i = i + 1
        Txt_gm00(i) = Txt_gm0007
        i = i + 1
        Txt_gm00(i) = Txt_gm0008
        i = i + 1
        Txt_gm00(i) = Txt_gm0009
        i = i + 1
        Txt_gm00(i) = Txt_gm0010
        i = i + 1
        Txt_gm00(i) = Txt_gm0011
        i = i + 1
        Txt_gm00(i) = Txt_gm0012
        i = i + 1
        Txt_gm00(i) = Txt_gm0013
        i = i + 1
        Txt_gm00(i) = Txt_gm0014
        i = i + 1
        Txt_gm00(i) = Txt_gm0015
        i = i + 1
        Txt_gm00(i) = Txt_gm0016
        i = i + 1
        Txt_gm00(i) = Txt_gm0017
        i = i + 1
        Txt_gm00(i) = Txt_gm0018
        i = i + 1
        Txt_gm00(i) = Txt_gm0019
        i = i + 1
        Txt_gm00(i) = Txt_gm0020
        i = i + 1
        Txt_gm00(i) = Txt_gm0021
        i = i + 1
        Txt_gm00(i) = Txt_gm0022
        i = i + 1
        Txt_gm00(i) = Txt_gm0023
        i = i + 1
        Txt_gm00(i) = Txt_gm0024
        i = i + 1
        Txt_gm00(i) = Txt_gm0025
        i = i + 1
        Txt_gm00(i) = Txt_gm0026

        ' The loop starts at 1, so Txt_gm00(0) keeps its designer alignment and font. Every other
        ' box is right-aligned and uses moFnt.
        For i = 1 To Txt_gm00.Length - 1
            Txt_gm00(i).TextAlign = HorizontalAlignment.Right
            Txt_gm00(i).Font = moFnt
        Next

        ' i is left at 4 after this block and is reset to 0 before the next group.
        ReDim Opt_gm00(3)
        i = 0
        Opt_gm00(i) = Opt_gm0000
        i = i + 1
        Opt_gm00(i) = Opt_gm0001
        i = i + 1
        Opt_gm00(i) = Opt_gm0002
        i = i + 1
        Opt_gm00(i) = Opt_gm0003
        i = i + 1

        ' These arrays run in parallel over two directions. Slot 0 holds the controls bound to the
        ' pile count and layout parallel to the normal line (Txt_gm0010, GridofPile0). Slot 1
        ' holds the perpendicular ones (Txt_gm0011, GridofPile1).
        ReDim Chk_gm00(1)
        ReDim Cmb_gm00(1)
        ReDim Txt_Pil(1)
        ReDim GridofPile(1)
        i = 0
        Chk_gm00(i) = Chk_gm0000
        Cmb_gm00(i) = Cmb_gm0000
        Txt_Pil(i) = Txt_gm0010
        GridofPile(i) = GridofPile0
        i = i + 1
        Chk_gm00(i) = Chk_gm0001
        Cmb_gm00(i) = Cmb_gm0001
        Txt_Pil(i) = Txt_gm0011
        GridofPile(i) = GridofPile1
        i = i + 1

        ' Both combo boxes are placed in Cmb_gmWK before Set_Cmb_WKetsugo is called.
        ReDim Cmb_gmWK(1)
        Cmb_gmWK(0) = Cmb_gm0010
        Cmb_gmWK(1) = Cmb_gm0011

        GroupBox11.Visible = False
        GroupBox11.Enabled = False

        Set_Cmb_WKetsugo()

        ' ReDim discards the array filled above, so both grids are stored again before the loop
        ' below uses them.
        ReDim GridofPile(1)

        GridofPile(0) = GridofPile0
        GridofPile(1) = GridofPile1

        ' Set_Grid_Pile receives each grid together with its direction index, 0 for parallel and 1
        ' for perpendicular.
        For i = 0 To 1
            Set_Grid_Pile(GridofPile(i), i)
        Next

        Gpb_gm0002.Visible = False
    End Sub

    ''' <summary>
    ''' Called from Set_Control in the slot for screen 4. Its body is empty, so Tab_C004 gets no
    ''' setup from this routine.
    ''' </summary>
    Private Sub Set_Control_Jsn()

    End Sub

    ''' <summary>
    ''' Called from Set_Control in the slot for screen 7. Its body is empty, so Tab_C007 gets no
    ''' setup from this routine.
    ''' </summary>
    Private Sub Set_Control_MSK()

    End Sub


End Class

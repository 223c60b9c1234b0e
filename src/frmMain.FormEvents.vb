' Runs the main window's lifecycle and switches between its input panels. The constructor loads
' shared block data and reference files from PCJ_PATH. Load reads registry values, runs the
' protection check and opens a new untitled file. The closing handlers offer to save and then log
' out of the license. Toolbar buttons pick one panel in Tab_gm: the shown panel's values are read
' back with GetTabData and checked with ChkTabData, then the new panel is shown and filled with
' SetTabData. SelPtnB holds the shown panel index and is -1 until a panel is chosen.
Imports AS_MSGBOX
Imports VB = Microsoft.VisualBasic
Imports TALLALOR.basOpeReg
Imports TALLALOR.basNetKey
Imports TALLALOR.basHaspCheck

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Raver_DispSW As Boolean = False
    ''' <summary>
    ''' When True, FormClosing skips the data check and the save prompt and lets the window close.
    ''' </summary>
    Private AUTO_SW As Boolean = False

    ''' <summary>
    ''' Two elements, indexes 0 and 1.
    ''' </summary>
    Public Jufuku(1) As Integer

    '**********************************************
    '   フォーム処理
    '**********************************************
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ' ブロック情報を初期化する
        Blgdata.Init()

        'チェックブロックを初期化する
        Chk_Blg.Init()

        Horo_C.Init(0)

        khn.Init()

        ' The reference tables are read from fixed file names under PCJ_PATH, so they are in
        ' memory before Load runs and before any panel is filled.
        Read_KokanKui_Data(PCJ_PATH & "\Kt_s_jpn.kui")
        Read_PCKozai_Data(PCJ_PATH & "\PCK_z_jpn.pcz")

        ' ************* Ver4.00
        'ホロデータ
        Read_Horo_Data_PCK(PCJ_PATH & "\HoroData.hro3")

        'システム動作モード
        Read_PC_SW()

        ' SelPtnB = -1 means no panel is shown yet. ChkTabData returns at once for a negative
        ' index and GetTabData has no case for it, so ChkPCJData does nothing until a panel is
        ' chosen.
        Set_Control()
        SelPtnB = -1
        Mouse_sw = -1

        ' These license objects must exist before the window closes, because FormClosed calls
        ' logout, lock and hms on g_WebLicense.
        g_WebLicense = New AECLicense2.Class1
        oSuperPro = New Superpro
    End Sub

    '-------------------------------------------------------------------------------
    '　　　　最前面表示する物をTOP表示にする
    '-------------------------------------------------------------------------------
    Private Sub frmMain_CursorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.CursorChanged
        ' Each auxiliary window is raised only when its flag shows it is open. Deactivate and
        ' Leave undo this by clearing TopMost.
        If frmBKDsp_Flg Then
            frmBKDsp.TopMost = True
        End If
        If frmMSK_Flg Then
            frmMSK.TopMost = True
        End If
        If Dlg_RT_Flg Then
            frmRTList.TopMost = True
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '   フォーカスが他の画面に移る時に呼ばれます
    '　　　　最前面表示する物をTOPMOSTをOFF(解除)にする
    '-------------------------------------------------------------------------------
    Private Sub frmMain_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate

        ' Clearing TopMost stops the auxiliary windows from covering other applications while the
        ' main window is inactive. Enter and CursorChanged set it back.
        If frmBKDsp_Flg Then
            frmBKDsp.TopMost = False
        End If
        If frmMSK_Flg Then
            frmMSK.TopMost = False
        End If
        If Dlg_RT_Flg Then
            frmRTList.TopMost = False
        End If

    End Sub

    ''' <summary>
    ''' Mirrors CursorChanged, bringing the open auxiliary windows back to the top when the main
    ''' form gains focus.
    ''' </summary>
    Private Sub frmMain_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter

        If frmBKDsp_Flg Then
            frmBKDsp.TopMost = True
        End If
        If frmMSK_Flg Then
            frmMSK.TopMost = True
        End If
        If Dlg_RT_Flg Then
            frmRTList.TopMost = True
        End If
    End Sub


    ''' <summary>
    ''' The VerCheckFlag value saved here is read back into g_VerCheckFlag for the menu check in
    ''' Load.
    ''' </summary>
    Private Sub frmMain_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        '起動モードを保存
        SaveSetting("PCJ_SI3X", "Settings", "VerCheckFlag", g_VerCheckFlag)

        '************************************
        '*     各子フォームの処理は
        '*
        '*      frmMain_QueryUnload
        '*      上に記述してください！
        '************************************

        'ファイルのパスを保持
        GetRecentFile()

        'ドライブの変更
        ChDrive(PCJ_PATH)

        'カレントディレクトリの変更
        ChDir(PCJ_PATH)

        'HaspとChkを解除
        Dim blnKekkaF As Boolean
        ' lngTimerF and strHmsDataF are passed into hms, and lngTimerF is compared against 600
        ' afterwards.
        Dim lngTimerF As Long
        Dim strHmsDataF As String = ""

        ' The NetKey.DAT checks below use a bare file name, so Dir and Kill resolve it against the
        ' current directory, which was just set to PCJ_PATH.
        If NetMode = 1 Then        'HASP
            'オーナーをログアウトする
            SP_MODE = funLogout()

        ElseIf (NetMode = 2) Or (NetMode = 99) Then         'Chk又はスタンドアロン(クライアント)
            ' In modes 2 and 99, logout and key handling happen only when SP_MODE is positive. A
            ' zero or negative SP_MODE leaves any NetKey.DAT as it is.
            If SP_MODE > 0 Then
                ' SP_MODE takes the logout result. If lock succeeds and hms returns True with a
                ' timer below 600, a key is written with "0" (599 writes it, 600 does not). If
                ' lock fails and SP_MODE is now 1, an existing NetKey.DAT is deleted.
                If NetMode = 2 Then
                    'オーナー認証をログアウト
                    SP_MODE = g_WebLicense.logout(213, "WPCP3", Srial_No, g_UserID, g_UserPass, g_UserName)
                    If g_WebLicense.lock(213, "WPCP3", Srial_No, g_UserID, g_UserPass, g_UserName) = True Then
                        blnKekkaF = g_WebLicense.hms(213, "WPCP3", Srial_No, g_UserID, g_UserPass, g_UserName, lngTimerF, strHmsDataF, g_ModeFlag)
                        If blnKekkaF = True And lngTimerF < 600 Then
                            NetKey_Create("0")
                        End If
                    ElseIf (SP_MODE = 1) And (Dir("NetKey.DAT", vbNormal) <> "") Then
                        Kill("NetKey.DAT")
                    End If
                Else
                    'スタンドアロンモードのときネットキーを作成する
                    NetKey_Create(NetKey_Limit(blnKekkaF))
                End If
            End If
        End If

        ' Modes 0 and 1 never keep a NetKey.DAT across runs, so any file left in PCJ_PATH is
        ' removed.
        If NetMode = 0 And Dir("NetKey.DAT", vbNormal) <> "" Then
            Kill("NetKey.DAT")
        End If
        If NetMode = 1 And Dir("NetKey.DAT", vbNormal) <> "" Then
            Kill("NetKey.DAT")
        End If

        ' Dispose is the last step, after the registry, recent-file and license work above has
        ' used the form's state.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' frmRslt is disposed first, before the save decision below, so this happens whether or not
    ''' the close is later cancelled.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Call frmRslt.Dispose()

        If frmBKDsp_Flg Then
            frmBKDsp.TopMost = False
        End If

        If frmMSK_Flg Then
            frmMSK.TopMost = False
        End If

        ' An empty length grid is given one row, with FLG_DrawHoroLngth raised while that happens.
        ' The flag is reset to 0 only on the cancel path below.
        If FrmM_SelnovoHri.GridofHoroLen.RowCount = 0 Then
            FLG_DrawHoroLngth = 1
            FrmM_SelnovoHri.GridofHoroLen.RowCount = 1
        End If

        If Not AUTO_SW Then

            ' SP_MODE = -1 skips both the data check and the save prompt.
            If SP_MODE <> -1 Then

                ' ************** Ver4.00
                Call ChkPCJData()

                '保存ダイアログを開く為に閉じるのを中止
                If CInt(SaveCheck()) = 2 Then
                    ' A SaveCheck result of 2 keeps the window open so the save dialog can be
                    ' used. Any other result lets the close go ahead.
                    e.Cancel = True
                    FLG_DrawHoroLngth = 0
                    Exit Sub
                End If

                e.Cancel = False

            End If
        End If


    End Sub


    ''' <summary>
    ''' Same as Deactivate: TopMost is cleared on each open auxiliary window when focus leaves the
    ''' form.
    ''' </summary>
    Private Sub frmMain_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave

        If frmBKDsp_Flg Then
            frmBKDsp.TopMost = False
        End If

        If frmMSK_Flg Then
            frmMSK.TopMost = False
        End If

        If Dlg_RT_Flg Then
            frmRTList.TopMost = False
        End If

    End Sub

    ''' <summary>
    ''' Runs after the constructor, so the reference data and Set_Control are already in place.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ii As Integer
        ' Ver2.0対応
        Dim Err_Title As String = ""

        'ラジオボタンのCheckedChangedイベントを追加
        Custom_Opt.AddHandlerToRadioButtons(Me)
        '全てのコントロールのドラッグイベントを追加
        Custom_DragEvent.AddHandlerToDragEvent(Me)

        ' Ver3.0対応 2002.11.08
        SAVEDATA = False

        'フォーム初めの状態は入力確定とする
        FState.CAL = 0
        ' Dirty and CAL at 0 mark the starting data as confirmed. ChkTabData later writes -1 into
        ' both.
        FState.Dirty = 0
        Dirty_state = 0

        '基本パスへ
        Call ChDrive(PCJ_PATH)
        ' File_Exist_Chk runs with PCJ_PATH as the current drive and directory.
        Call ChDir(PCJ_PATH)
        Call File_Exist_Chk()

        'ユーザー名取得
        g_UserName = GetRegValue("Software\AEC Applications\AECLicense2", "NAME")
        'PCJApli規制の為現場代理人名をユーザーID　としてレジストリーから取得　Ver4.02
        g_UserID = GetRegValue("Software\AEC Applications\AECLicense2\PCJ_SI", "UID")

        ' These registry values fill g_UserID, g_UserPass and g_UserName, which FormClosed passes
        ' to every license call.
        g_PDC = GetRegWORD("Software\AEC Applications\AECLicense2\PCJ_SI", "PDC")
        g_UserPass = GetRegValue("Software\AEC Applications\AECLicense2\PCJ_SI", "PKEY")
        g_UserPcno = GetRegValue("Software\AEC Applications\AECLicense2", "PCNO")

        'ライセンスチェック
        Call Chk_Protect_Attest(Me)

        ' ********************* Ver3.0
        System_Name = "PC横桟橋上部工3"
        ' frmMainName is the title prefix, and pcj_newName appends the untitled label for a new
        ' file.
        frmMainName = System_Name & " Ver" & SysVer.SYSTEM_VER & " - "
        pcj_newName = frmMainName & "無題"

        MenuItem_NewVer.Checked = g_VerCheckFlag

        GetRecentFile()
        GetRecentFile_Imp()

        '新規作成
        Call File_Open_New()
        ' FILE_NEW_FLG is set after File_Open_New has run.
        FILE_NEW_FLG = 1

        '最新のファイルを開く
        If RecentFile(1).Text <> "" Then
            ' RecentFile(1) is the first recent entry. Its text goes to GetFilePath together with
            ' PCJ_FPath only when it is non-empty; the import list is handled the same way with
            ' PCJ_FI_Pth.
            GetFilePath(RecentFile(1).Text, PCJ_FPath, Err_Title)
        End If

        If RecentImpFile(1).Text <> "" Then
            GetFilePath(RecentImpFile(1).Text, PCJ_FI_Pth, Err_Title)
        End If

        ' Reset after File_Open_New so that no panel counts as shown until a toolbar button is
        ' chosen.
        SelPtnB = -1
        Mouse_sw = -1

        'サブフォームに表示ハンドル割り当てる前にツールバーの表示・非表示を行う。
        MainMSK_Flg = 1
        ' Button 7 and its menu item are hidden before the sub-forms get their display handles.
        Tool_Bt07.Visible = False

        MenuItem_Input007.Visible = False

        MenuItem_Dsp_KuiPos_02.Checked = True
        MenuItem_Dsp_Moshiki_01.Checked = True

        '2010.10.18 start

        For ii = 1 To ToolBt.Length - 1
            ' The loop starts at 1, so every button except index 0 is disabled and only the
            ' basic-conditions panel can be picked at start.
            ToolBt(ii).Enabled = False
            ToolSt(ii).Enabled = False
        Next

        '基本条件のツールバーチェック
        ToolBt(0).Checked = True
        '2010.10.18 end

        '強制的に画面の位置を画面中央に
        Me.StartPosition = FormStartPosition.CenterScreen

    End Sub

    '**********************************************
    '*  Ver.12.0　2023/02
    '**********************************************
    Private Sub Tool_Bt00_CheckedChanged(sender As Object, e As EventArgs) Handles Tool_Bt00.CheckedChanged, _
                    Tool_Bt01.CheckedChanged, Tool_Bt02.CheckedChanged, _
                    Tool_Bt03.CheckedChanged, Tool_Bt04.CheckedChanged, _
                    Tool_Bt05.CheckedChanged, Tool_Bt06.CheckedChanged, _
                    Tool_Bt07.CheckedChanged, Tool_Bt08.CheckedChanged, _
                    Tool_Bt09.CheckedChanged, Tool_Bt10.CheckedChanged, _
                    Tool_Bt11.CheckedChanged

        ' The panel index comes from the button name: "Tool_Bt" is seven characters, so Mid from
        ' position 8 on "Tool_Bt05" gives "05" and Val gives 5.
        Dim Sel_Bt As ToolStripButton
        Sel_Bt = sender
        Dim ii As Integer = Val(Mid(Sel_Bt.Name, 8))
        ToolStripStatusLabel1.Text = ""
        ' Only a button becoming checked does anything. The unchecked event fired when another
        ' button is selected is ignored.
        If Sel_Bt.Checked = True Then
            Disp_mode = -1
            Mouse_sw = -1
            ' If Chk_Sanbashi_Tab_Data reports a problem, any panel other than 0 is refused. Its
            ' button is disabled and unchecked, and the basic-conditions button is enabled and
            ' checked instead.
            If Chk_Sanbashi_Tab_Data() <> 0 And ii <> 0 Then
                ToolBt(ii).Enabled = False
                ToolSt(ii).Enabled = False
                ToolBt(ii).Checked = False

                ToolBt(0).Enabled = True
                ToolSt(0).Enabled = True
                ToolBt(0).Checked = True
                Exit Sub
            End If
            ' The shown panel (SelPtnB) is read back and checked before the switch, so its edits
            ' are not lost.
            ChkPCJData()
            ' ToolBL(ii) True marks the panel that is already active.
            If ToolBt(ii).Checked = True OrElse ToolBL(ii) = True Then
                If ii = 7 Then
                    File_Moshiki_Flg = True
                Else
                    File_Moshiki_Flg = False
                End If
                Call Set_Tool_Bt_Click(ii)
            End If
        End If

    End Sub

    '**********************************************
    '*  Ver.12.0　2023/02
    '**********************************************
    Private Sub Set_Tool_Bt_Click(ByVal Index As Integer)

        File_Moshiki_Flg = False
        Dim ii As Integer

        ' Checked = Not ToolBL is True here only when ToolBL(Index) is False, so the panel is
        ' rebuilt only for a newly chosen button, not for one that is already active.
        If ToolBt(Index).Checked = True And ToolBt(Index).Checked = (Not ToolBL(Index)) Then
            ToolBL(Index) = True
            ' Every panel is hidden, and every other button is unchecked with its active flag
            ' cleared, so exactly one panel stays active.
            For ii = 0 To Tab_gm.Length - 1
                Tab_gm(ii).Enabled = False
                Tab_gm(ii).Visible = False
                If Index <> ii Then
                    ToolBL(ii) = False
                    ToolBt(ii).Checked = False
                End If
            Next
            Tab_gm(Index).Enabled = True
            Tab_gm(Index).Visible = True
            Tab_gm(Index).Focus()

            ' Fills the panel from the data after it is made visible. Enabled and Visible are set
            ' again afterwards.
            SetTabData(Index)

            Tab_gm(Index).Enabled = True
            Tab_gm(Index).Visible = True
            ' Recording the index here makes the next ChkPCJData read this panel.
            SelPtnB = Index

        ElseIf ToolBt(Index).Checked = False And ToolBL(Index) = True Then
            ' Clicking the active button off turns it straight back on, so the shown panel always
            ' has a checked button.
            ToolBt(Index).Checked = True
        End If

    End Sub

    '********************************************************
    '*　PCJデータ保存チェック処理
    '*
    '*　2006/08/20
    '********************************************************
    Public Sub ChkPCJData()
        'データを変更した時にこの処理を通らす
        GetTabData(SelPtnB)
        ' GetTabData runs first so the check sees the values now in the controls.
        ChkTabData(SelPtnB)
    End Sub

    Private Sub ChkTabData(ByVal Index As Integer)
        Dim II As Integer = 0
        Dim Chk_State As Integer = 0
        If Index < 0 Then Exit Sub

        ' The loop body runs exactly once, because II is set to 1 at its end. Index 7 has no case,
        ' so Chk_State stays 0 for it.
        Do While Chk_State = 0 And II = 0
            Select Case Index
                Case 0
                    Chk_State = ChkTabData_Khn()
                Case 1
                    Chk_State = FrmM_KuiSun.ChkTabData_Kui()
                Case 2
                    Chk_State = ChkTabData_Uke()
                Case 3
                    Chk_State = ChkTabData_Hri()
                Case 4
                    Chk_State = ChkTabData_Jsn()
                Case 5
                    Chk_State = FrmM_KuiDos.ChkTabData_Dos()
                Case 6
                    Chk_State = ChkTabData_Gyk()
                Case 8
                    Chk_State = FrmM_CalJkn.ChkTabData_Cal()
                Case 9
                    Chk_State = ChkTabData_KMS()
                Case 10
                    Chk_State = ChkTabData_Ekn()
                Case 11
                    Chk_State = ChkTabData_Gnk()
            End Select
            II = 1
        Loop

        ' Only a result of -1 is written, into both Dirty and CAL. Other results leave FState
        ' unchanged.
        If Chk_State = -1 Then
            FState.Dirty = Chk_State
            FState.CAL = Chk_State
        End If
    End Sub

    Private Sub GetTabData(ByVal Index As Integer)

        ' Index 7 and the starting -1 match no case, so nothing is read back for them.
        Select Case Index
            Case 0
                GetTabData_Khn()
            Case 1
                FrmM_KuiSun.GetTabData_Kui()
            Case 2
                FrmM_SelnovoUke.GetTabData_Uke()
            Case 3
                FrmM_SelnovoHri.GetTabData_Hri()
            Case 4
                GetTabData_Jsn()
            Case 5
                FrmM_KuiDos.GetTabData_Dos()
            Case 6
                FrmM_OthGyk.GetTabData_Gyk()
            Case 8
                FrmM_CalJkn.GetTabData_Cal()
            Case 9
                FrmM_KMSkju.GetTabData_KMS()
            Case 10
                FrmM_EksJkn.GetTabData_Ekn()
            Case 11
                FrmM_GnkJkn.GetTabData_Gnk()

        End Select

    End Sub
    '**********************************************
    '*   パネル選択処理
    '**********************************************
    Private Sub SetTabData(ByVal Index As Integer)

        ' Each index loads its panel controls from the current data. Index 7 goes to
        ' SetTabData_Msk.
        Select Case Index
            Case 0
                '基本条件
                SetTabData_Khn()
            Case 1
                '杭諸元データTAB
                FrmM_KuiSun.SetTabData_Kui()
            Case 2
                '受桁条件TAB
                FrmM_SelnovoUke.SetTabData_Uke()
            Case 3
                '繋梁長TAB
                FrmM_SelnovoHri.SetTabData_Hri()
            Case 4
                '上部工条件TAB
                SetTabData_Jsn()
            Case 5
                '杭荷重・底板設定TAB
                FrmM_KuiDos.SetTabData_Dos()
            Case 6
                '岸壁諸元データTAB
                FrmM_OthGyk.SetTabData_Gyk()
            Case 7
                SetTabData_Msk()
            Case 8
                '使用鋼材TAB
                FrmM_CalJkn.SetTabData_Cal()
            Case 9
                '着岸緩衝工
                FrmM_KMSkju.SetTabData_KMS()
            Case 10
                '荷重条件
                FrmM_EksJkn.SetTabData_Ekn()
            Case 11
                '杭反力値計算
                FrmM_GnkJkn.SetTabData_Gnk()
        End Select

        ' SelectedTab is read only when the tab control has pages.
        If Tab_gm(Index).TabPages.Count > 0 Then
            Get_Tab_Index_Data(Tab_gm(Index).Name, Tab_gm(Index).SelectedTab.Name)
        End If

        '現在開いているBKと杭位置のBKとを表示して欲しい：2003.10.01
        If MenuItem_Dsp_KuiPos.Checked And Sel_TabC_Index >= 0 Then

            ' With a position count (sw_KntPos) the block display loads the pile positions for the
            ' selected tab and page; with zero it is cleared.
            frmDsp_Show(True, True)
            If sw_KntPos <> 0 Then
                frmBKDsp.Get_KuiPos_Data(Sel_TabC_Index, Sel_TabP_Index)
            Else
                frmBKDsp.Dsp_Clear()
            End If

        End If

        If MenuItem_Dsp_Moshiki.Checked Then
            frmDsp_Show(True, True)
            ' The layout window is refreshed only when sw_KntPos is non-zero. Otherwise it is
            ' shown with its previous contents.
            If sw_KntPos <> 0 Then frmMSK.Get_Sanbashi_Data(Sel_TabC_Index, Sel_TabP_Index)

        End If

    End Sub

    Private Sub Set_Chk_gm00_Enabled(ByVal Chk As CheckBox, ByVal Index As Integer)

        ' The combo at the same index is usable only while its check box is ticked. The block
        ' picture is then redrawn from the current combos, check boxes and option buttons.
        Cmb_gm00(Index).Enabled = Chk.Checked

        Call DrawBlock_Knt_Pos(Pic_bm(0), Pic_gm(0), Cmb_gm00, Chk_gm00, Opt_gm0001.Checked, Opt_gm0002.Checked, 1, 1, 33.0F, 7.0F)

        '現在開いているBKと杭位置のBKとを表示して欲しい：2003.10.01
        If MenuItem_Dsp_KuiPos.Checked And Sel_TabC_Index >= 0 Then
            ' Shows the display windows again after the redraw when the pile-position view is on
            ' and a tab is selected.
            frmDsp_Show(True, True)

        End If

    End Sub

    Private Sub SetTabData_Khn()
        Dim ii As Integer

        ' Copies Blgdata.Kihon into the basic-conditions controls. Fixed formats such as "##0.000"
        ' show 12.5 as "12.500".
        Txt_gm00(0).Text = Blgdata.Kihon.G_Name
        ' 0 selects the first option button and any other value selects the second. The same
        ' pattern is used for UkehariPos and Suishin_HK.
        If Blgdata.Kihon.S_Sekkei = 0 Then
            Opt_gm0010.Checked = True

        Else
            Opt_gm0011.Checked = True
        End If

        If Blgdata.Kihon.UkehariPos = 0 Then
            Opt_gm0000.Checked = True
            ' UKeP_Flg mirrors the selected beam position as 0 or 1.
            UKeP_Flg = 0

        Else
            Opt_gm0001.Checked = True
            UKeP_Flg = 1
        End If

        Txt_gm00(1).Text = Format$(Blgdata.Kihon.B_Length, "##0.000")
        Txt_gm00(2).Text = Format$(Blgdata.Kihon.B_Width, "##0.000")
        Txt_gm00(3).Text = Format$(Blgdata.Kihon.Jobu_Up, "##0.000")
        Txt_gm00(4).Text = Format$(Blgdata.Kihon.Jobu_Dw, "##0.000")
        Txt_gm00(5).Text = Format$(Blgdata.Kihon.W_Width, "##0.000")
        Txt_gm00(6).Text = Format$(Blgdata.Kihon.F_Suishin, "##0.000")
        Txt_gm00(7).Text = Format$(Blgdata.Kihon.B_Suishin, "##0.000")

        Txt_gm00(8).Text = Format$(Blgdata.Kihon.KobaiPos(0), "##0.000")
        Txt_gm00(9).Text = Format$(Blgdata.Kihon.KobaiPos(1), "##0.000")

        If Blgdata.Kihon.Suishin_HK = 0 Then
            Opt_gm0024.Checked = True
        Else
            Opt_gm0025.Checked = True
        End If

        For ii = 0 To 1
            ' "#0" shows the two pile counts as whole numbers.
            Txt_Pil(ii).Text = Format$(Blgdata.Kihon.KuiCount(ii), "#0")
        Next

        '  ERR!!    NO.74  2007/01/11 start --
        If SAVEDATA = True Then
            ' Runs only when SAVEDATA is True, and clears it, so the pile-count data is rebuilt
            ' once. Load sets SAVEDATA False, so this is skipped at start.
            UKEPOS = False
            Call Set_KuiCount_Data(0)
            Call Set_KuiCount_Data(1)
            SAVEDATA = False
        End If
        '  ERR!!    NO.74  2007/01/11 end --


        If Blgdata.Kihon.KuiCount(0) > 0 And Blgdata.Kihon.KuiCount(1) > 0 Then
            ' Set_Knt_Pos runs only when both directions have at least one pile.
            Set_Knt_Pos(0)
        End If

        If Blgdata.Kihon.KuiCount(0) > 0 Then
            If Cmb_gm00(0).Items.Count > 0 And _
            Blgdata.Kihon.KuiCount(1) > 0 Then
                ' A stored index past the end of the list falls back to 0. With 3 items, HoH = 3
                ' selects index 0.
                If Blgdata.Kihon.HoH >= Cmb_gm00(0).Items.Count Then
                    Cmb_gm00(0).SelectedIndex = 0

                Else
                    Cmb_gm00(0).SelectedIndex = Blgdata.Kihon.HoH
                End If
            End If
            If Cmb_gm00(1).Items.Count > 0 Then
                If Blgdata.Kihon.HoT >= Cmb_gm00(1).Items.Count Then
                    Cmb_gm00(1).SelectedIndex = 0

                Else
                    Cmb_gm00(1).SelectedIndex = Blgdata.Kihon.HoT
                End If
            End If
        End If

        For ii = 0 To 1
            If Blgdata.Kihon.S_Hoko(ii) = 0 Then
                Chk_gm00(ii).Checked = False

            Else
                Chk_gm00(ii).Checked = True
            End If
            ' Called for each direction so the combo's enabled state and the block drawing follow
            ' the restored check box.
            Set_Chk_gm00_Enabled(Chk_gm00(ii), ii)
        Next

        For ii = 0 To 1
            ' Jishin(0) and Jishin(1) go to boxes 12 and 13.
            Txt_gm00(ii + 12).Text = Format$(Blgdata.Kihon.Jishin(ii), "#0.000")
        Next

        Txt_gm00(14).Text = Format$(Blgdata.Kihon.Fck_u, "#0.0")
        Txt_gm00(15).Text = Format$(Blgdata.Kihon.Fck_s, "#0.0")
        Txt_gm00(24).Text = Format$(Blgdata.Kihon.Fck_y, "#0.0")

        Txt_gm00(16).Text = Format$(Blgdata.Kihon.UDanse, "#0.000")
        Txt_gm00(17).Text = Format$(Blgdata.Kihon.Ddmax, "##0")
        Txt_gm00(18).Text = Format$(Blgdata.Kihon.Ess, "#0.000")
        Txt_gm00(19).Text = Format$(Blgdata.Kihon.Fyk, "##0.0")
        Txt_gm00(20).Text = Format$(Blgdata.Kihon.Fuk, "##0.0")

        Txt_gm00(25).Text = Format$(Blgdata.Kihon.Esps, "#0.000")
        Txt_gm00(26).Text = Format$(Blgdata.Kihon.Espy, "#0.000")

        Txt_gm00(21).Text = Format$(Blgdata.Kihon.HDanse, "#0.000")
        Txt_gm00(22).Text = Format$(Blgdata.Kihon.KDanse, "#0.000")
        Txt_gm00(23).Text = Format$(Blgdata.Kihon.YDanse, "#0.000")


        ' Setting 1 before 3 makes the final assignment a real change whenever the index was not
        ' already 1, so the combo's selection-change handling runs even if 3 was already selected.
        Cmb_gmWK(0).SelectedIndex = 1
        Cmb_gmWK(0).SelectedIndex = 3

    End Sub


    '----------------------------------------------------------------------------------------------
    'Name:SetTabData_Jsn
    '----------------------------------------------------------------------------------------------
    Private Sub SetTabData_Jsn()

    End Sub


    ''' <summary>
    ''' SetTabData routes panel 7 here. The body is empty, so selecting that panel fills no
    ''' controls.
    ''' </summary>
    Private Sub SetTabData_Msk()

    End Sub


End Class

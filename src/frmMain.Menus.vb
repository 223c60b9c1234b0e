' Menu and toolbar handlers of the main form for creating, opening, importing, saving, printing
' and calculating a project, plus help, update and version-check options. Opening paths share a
' sequence: they clear ToolBL and sw_KntPos, call ChkPCJData, delete the leftover .csv, CEK_FLG
' and CAL_FLG files, and, on a zero result from the loader, end in Set_FileOpen_Form. Calculation
' and printing write Save_CAL_DATA for each direction whose S_Hoko entry is nonzero, run external
' executables one after another from PCJ_PATH, and read flag files they leave behind. Most
' handlers call ChDrive/ChDir first so that relative names resolve in PCJ_PATH.
Option Strict Off
Option Explicit On

Imports AS_MSG_BOX
Imports System.ComponentModel
Imports System.IO.Compression

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "入力UC NO"

    ''' <summary>
    ''' Compacts the grid by removing rows whose column 0 is zero, blank or negative, moving later
    ''' rows up, then renumbers the row headers. Example: column 0 holding 5, 0, 3, "", "" gives Lim
    ''' 3 and De_Sw {1}; rows 3 and 4 are blanked, row 1 takes 3 from row 2 and row 2 takes the
    ''' blank row 3, leaving 5, 3, "", "", "".
    ''' </summary>
    Public Sub Set_Grid_TKNum_Hr_Data_Sort(ByVal Grid As AEC_GRID)

        Dim K As Integer
        Dim I As Integer
        Dim L As Integer
        ' Indices of rows to remove inside the filled range; De_Sw_Num counts them, and the array
        ' grows one slot at a time with ReDim Preserve.
        Dim De_Sw(0) As Integer
        Dim De_Sw_Num As Integer
        Dim Lim As Integer

        De_Sw_Num = 0

        ' Lim ends as the count of rows up to the last row whose column 0 is nonzero, so trailing
        ' zero or blank rows fall outside it; an all-empty grid gives 0.
        Lim = Grid.Rows.Count
        For K = Grid.Rows.Count - 1 To 0 Step -1
            If Val(Grid.Rows(K).Cells(0).Value) <> 0 Then
                Exit For
            End If
            Lim = Lim - 1
        Next K

        For K = 0 To Lim - 1
            If Val(Grid.Rows(K).Cells(0).Value) <= 0 Then
                ReDim Preserve De_Sw(De_Sw_Num)
                De_Sw(De_Sw_Num) = K
                De_Sw_Num = De_Sw_Num + 1
            End If
        Next K

        ' Rows from Lim on all have Val 0 in column 0, so they are blanked, which gives the shifts
        ' below blank rows to pull up.
        For K = Lim To Grid.RowCount - 1
            If Val(Grid.Rows(K).Cells(0).Value) <= 0 Then
                Grid.Rows(K).Cells(0).Value = ""
                Grid.Rows(K).Cells(1).Value = ""
            End If
        Next K

        If De_Sw_Num <= 0 Then
            Exit Sub
        Else
            ' Indices are handled from last to first so that shifting one row up does not move a
            ' later recorded index that has not yet been processed.
            For K = De_Sw_Num - 1 To 0 Step -1
                For L = De_Sw(K) To (Lim - 1)
                    ' The last grid row has no row below to copy from, so it is blanked instead.
                    If L <> Grid.Rows.Count - 1 Then
                        Grid.Rows(L).Cells(0).Value = Grid.Rows(L + 1).Cells(0).Value
                        Grid.Rows(L).Cells(1).Value = Grid.Rows(L + 1).Cells(1).Value
                    Else
                        Grid.Rows(L).Cells(0).Value = ""
                        Grid.Rows(L).Cells(1).Value = ""
                    End If
                Next L
            Next K
        End If


        For K = 0 To Grid.Rows.Count - 1
            ' Only filled rows get a 1-based header number; blank rows get an empty header.
            If Grid.Rows(K).Cells(0).Value <> "" Then
                Grid.Rows(K).HeaderCell.Value = CStr(K + 1)
            Else
                Grid.Rows(K).HeaderCell.Value = ""
            End If
        Next K

        For I = 0 To Grid.Rows.Count - 1
            ' Column 1 is made read-only on every row, filled or not.
            Grid.Rows(I).Cells(1).ReadOnly = True
        Next



    End Sub

#End Region

#Region "入力UC NO"

    Private Sub Txt_gm0001_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_gm0001.TextChanged, Txt_gm0002.TextChanged, Txt_gm0005.TextChanged

        ' The second tab page opens only when both the first and second boxes parse as positive;
        ' Val reads the leading number, so non-numeric text counts as 0 and keeps the page
        ' disabled.
        If Val(Txt_gm0001.Text) > 0# And Val(Txt_gm0002.Text) > 0# Then
            Tab_gm(0).TabPages(1).Enabled = True
        Else
            Tab_gm(0).TabPages(1).Enabled = False
        End If
        ' The three values are stored on every change of any of the three boxes, including zero
        ' values.
        cLength = Val(Txt_gm0001.Text)
        cWidth = Val(Txt_gm0002.Text)
        W_Wide = Val(Txt_gm0005.Text)

    End Sub

#End Region


#Region "FILE"

    '新規作成
    Private Sub MenuItem_New_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_New.Click, ToolStripButton1.Click
        Dim STATUS As Integer
        ChkPCJData()
        Call ChkZIPData(PCJ_PATH, PCJ_CPATH)
        If frmError.Visible = True Then frmError.Close()
        ' Dir and Kill use the current directory here, as no ChDir to PCJ_PATH comes before them
        ' in this handler.
        If Dir("*.csv") <> "" Then Kill("*.csv")
        If Dir("CEK_FLG") <> "" Then Kill("CEK_FLG")
        If Dir("CAL_FLG") <> "" Then Kill("CAL_FLG")

        'ファイルを開くサブルーチンに移る(File_Open(10)なら新規作成)
        STATUS = File_Open_New()

        ' Every result other than Cancel resets the form to an empty project: the ZIP copy is
        ' removed, FILE_NEW_FLG marks the project as new, and the Horo data is reloaded from
        ' HoroData.hro3.
        If STATUS <> MsgBoxResult.Cancel Then
            Call Zip_Process.Delete_File(PCJ_PATH + "\ZIPData.zip")
            FILE_NEW_FLG = 1
            For I As Integer = 0 To ToolBL.Length - 1
                ToolBL(I) = False
            Next I
            sw_KntPos = 0

            '時刻暦波形の読み込み
            Call Read_Horo_Data_PCK(PCJ_PATH + "\HoroData.hro3")
            Call Set_frmMain_Cmb_gm_Horo()

            '11/16を押していると、12/16を押した時にこの処理が実行される
            For I As Integer = 1 To ToolBt.Length - 1
                ToolBt(I).Enabled = False
                ToolSt(I).Enabled = False
            Next I

            Tab_gm(0).TabPages(1).Enabled = False

            Cmb_gm00(0).Items.Clear()
            Cmb_gm00(1).Items.Clear()

            GridofPile(0).RowCount = 0
            GridofPile(1).RowCount = 0

            Text = pcj_newName

            ' Setting Checked to the value it already has would not change the button, so an
            ' already checked button 0 is handled by calling Set_Tool_Bt_Click(0) directly.
            If ToolBt(0).Checked = True Then
                Call Set_Tool_Bt_Click(0)
            Else
                ToolBt(0).Checked = True
            End If
        End If

    End Sub

    'ファイルOPEN
    Private Sub MenuItem_Open_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_Open.Click, ToolStripButton2.Click

        FILE_NEW_FLG = 0

        If frmError.Visible = True Then frmError.Close()

        ChkPCJData()
        'ZIPの解凍 2022/03/22
        Call ChkZIPData(PCJ_PATH, PCJ_CPATH)

        ' The working directory is switched before the wildcard deletes so that they act on
        ' PCJ_PATH.
        ChDrive(PCJ_PATH)
        ChDir(PCJ_PATH)
        If Dir("*.csv") <> "" Then Kill("*.csv")
        If Dir("CEK_FLG") <> "" Then Kill("CEK_FLG")
        If Dir("CAL_FLG") <> "" Then Kill("CAL_FLG")

        'ファイルを開くサブルーチンに移る(File_Open(0)ならファイルオープン) フォーマットをCSVに変えた 20131105
        If CInt(File_Open(0, "")) = 0 Then

            Call Set_FileOpen_Form(0)


        End If

    End Sub
    ''' <summary>
    ''' Shared end of open, recent-file open and import: it resets the tool states and pile grids,
    ''' clears the pile selection (TKN 0, SelPtnB -1), reselects input step 0 and clears the
    ''' background colours of FER.Ecd and FER.Egd.
    ''' </summary>
    Public Sub Set_FileOpen_Form(ByVal sw As Integer)

        'ファイルから読み込んだ場合
        If sw = 0 Then

            ' Only sw 0 (a file opened as a project) runs Run_PCFileCreate(1); imports pass 1 and
            ' skip it.
            Call Run_PCFileCreate(1)

        End If

        For I As Integer = 0 To ToolBL.Length - 1
            ToolBL(I) = False
        Next I

        GridofPile(0).RowCount = 0
        GridofPile(1).RowCount = 0

        TKN = 0
        SelPtnB = -1

        If ToolBt(0).Checked = True Then
            Call Set_Tool_Bt_Click(0)
        Else
            ToolBt(0).Checked = True
        End If

        FER.Ecd.Register_ClearBackColor() 'Call Registerを置き換えた 20131112
        FER.Egd.Register_ClearBackColor()

    End Sub

    '上書き保存
    Private Sub MenuItem_Save_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_Save.Click, ToolStripButton3.Click
        ChkPCJData()
        Call File_Save()

    End Sub

    '名前を付けて保存
    Private Sub MenuItem_SaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_SaveAs.Click
        Call ChkPCJData()
        Call File_SaveAs()
    End Sub

    '取り込み
    Private Sub MenuItem_Import_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_Import.Click

        Dim I As Integer
        ' The tool states are cleared before the import dialog, so they stay cleared even when the
        ' import is cancelled.
        For I = 0 To ToolBL.Length - 1
            ToolBL(I) = False
        Next I

        sw_KntPos = 0

        Call ChkPCJData()

        'ファイルを開くサブルーチンに移る(File_Open_Import(0)ならファイルオープン) フォーマットをCSVに変えた 20131105
        If CInt(File_Open_Import(0, "")) = 0 Then
            ' Passing 1 makes Set_FileOpen_Form skip Run_PCFileCreate.
            Call Set_FileOpen_Form(1)


        End If

    End Sub

    '印刷
    Private Sub MenuItem_Print_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_Print.Click, ToolStripButton5.Click

        Call Chk_Protect_Attest()
        ' Chk_Protect_Attest is read through SP_MODE; a negative value stops printing before any
        ' file is touched.
        If SP_MODE < 0 Then Exit Sub

        ChDrive(PCJ_PATH)
        ChDir(PCJ_PATH)

        'プリンターリングは、常に最終計算を印字する（業務連絡支持）
        Run_PCFileCreate(1)
        SaveFileAs("PCJ_WIN.CAL", 1)
        Save_TIME_AND_CAL_DATA()


        ' Output files of earlier print runs are removed so the viewer opened later cannot show
        ' stale results.
        If Dir("*.pfm") <> "" Then Kill("*.pfm")
        If Dir("*.pdt") <> "" Then Kill("*.pdt")
        If Dir("*.pzk") <> "" Then Kill("*.pzk")

        Dim ChkRes As Integer
        ' Compares the file just saved with PCJ_WIN_SI.CAL, the copy saved by the last
        ' calculation. Results 1 and 2 mean a version difference, 3 a data difference, and 4 no
        ' calculation; with any other result printing goes on without asking.
        ChkRes = OpenFileAs_CHK(PCJ_PATH + "\" & "PCJ_WIN.CAL", PCJ_PATH + "\" & "PCJ_WIN_SI.CAL")

        If ChkRes = 1 Or ChkRes = 2 Then
            Dim msg As String = "計算を行ったバージョンと現在使用しているバージョンが異なります" & vbCr & ""
            msg = msg & vbCr & "計算結果を表示しますか？"
            Dim style As MsgBoxStyle = MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2
            Dim title As String = "確認"

            Select Case AS_MSG(msg, style, title, Nothing)

                ' Yes falls through to printing; only No stops here.
                Case MsgBoxResult.Yes
                Case MsgBoxResult.No
                    Exit Sub

            End Select
        ElseIf ChkRes = 3 Then
            Dim msg As String = "計算を行ったデータと現在のデータが異なります" & vbCr & ""
            msg = msg & vbCr & "計算結果を表示しますか？"
            Dim style As MsgBoxStyle = MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2
            Dim title As String = "確認"

            Select Case AS_MSG(msg, style, title, Nothing)

                Case MsgBoxResult.Yes
                Case MsgBoxResult.No
                    Exit Sub

            End Select
        ElseIf ChkRes = 4 Then
            ' Without a calculation there is nothing to print, so this case stops without asking.
            AS_MSG("計算が実行されておりません" + vbCr + "計算を行ってから帳票印刷を行って下さい", MsgBoxStyle.Critical, "注意", Nothing)
            Exit Sub
        End If

        '継続して確認処理を追加
        Dim EndCheck As New ProgressDialog(System_Name, AddressOf ProgressDialog_DoWork, 100)
        EndCheck.ShowDialog(Me)
        EndCheck.Dispose()

        Dim eax As Process = Process.Start("VIEWAEC2007.exe", "/NotEdit /PDTOPEN")
        ' Polls every 10 ms until the viewer exits, so this handler does not return while the
        ' viewer is open.
        Do While (True)
            If eax.HasExited = True Then
                eax.Close()
                eax.Dispose()
                Exit Do
            End If
            System.Threading.Thread.Sleep(10)
        Loop

    End Sub

    ''' <summary>
    ''' Runs on the BackgroundWorker behind the progress dialog. PCChkList.exe runs first, then for
    ''' each active direction the calculation data is written and PCPrint_pcj.exe prints it, each
    ''' process awaited before the next starts.
    ''' </summary>
    Private Sub ProgressDialog_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs)

        Dim worker As BackgroundWorker
        worker = CType(sender, BackgroundWorker)

        ' 進捗状況を更新する
        worker.ReportProgress(0, "帳票作成中")

        Dim App As Process
        Dim Nx As Integer

        '最初にフラグファイルを作れれる
        App = Process.Start("PCChkList.exe")
        App.WaitForExit()
        App.Close()
        App.Dispose()

        Nx = 0

        ' Nx counts the directions written so far, not the direction index. Example: S_Hoko = (0,
        ' 5) skips i 0 and writes i 1 with Nx 0.
        For i = 0 To 1

            If Blgdata.Kihon.S_Hoko(i) <> 0 Then
                Call Save_CAL_DATA(i, Nx)
                Nx = Nx + 1
                Dim NP As Process = Process.Start("PCPrint_pcj.exe")
                NP.WaitForExit()
                NP.Close()
                NP.Dispose()

            End If


            ' 進捗状況を更新する
            worker.ReportProgress(i + 1, "帳票作成中")

        Next
    End Sub

    '最近使ったファイル
    Private Sub MenuItem_RecentFile00_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_RecentFile00.Click, MenuItem_RecentFile01.Click, MenuItem_RecentFile02.Click, MenuItem_RecentFile03.Click, MenuItem_RecentFile04.Click
        Dim list_no As Integer

        Dim I As Integer
        For I = 0 To ToolBL.Length - 1
            ToolBL(I) = False
        Next I

        sw_KntPos = 0

        ' Menu item names end in a two-digit slot number starting at character 20, so
        ' "…RecentFile03" gives slot 3.
        list_no = Val(Mid$(eventSender.name, 20))

        '前データの消去
        ChkPCJData()

        'ZIPの解凍 2022/03/22
        Call ChkZIPData(PCJ_PATH, PCJ_CPATH)

        ChDrive(PCJ_PATH)
        ChDir(PCJ_PATH)
        If frmError.Visible = True Then frmError.Close()
        ' The existence check comes after ChkPCJData and the ZIP check, so those have already run
        ' when a missing file is reported.
        If System.IO.File.Exists(RecentFile(list_no).Text) = False Then
            AS_MSG(RecentFile(list_no).Text + "を開けません。移動または削除されている可能性があります", MsgBoxStyle.Critical, "読み込みエラー", Nothing)
            ' Removes the missing entry and moves each later non-empty slot down by one. Example:
            ' with slot 1 missing and slots 2 and 3 filled, slot 2 becomes 1, slot 3 becomes 2,
            ' and slot 3 is deleted. An empty later slot is skipped and left unmoved.
            DeleteSetting("PCJ_SI3X", "Recent Files", "RecentFile" & CStr(list_no))
            For I = list_no + 1 To 4
                Dim Nrecent As String = GetSetting("PCJ_SI3X", "Recent Files", "RecentFile" & CStr(I), "")
                If Nrecent <> "" Then
                    SaveSetting("PCJ_SI3X", "Recent Files", "RecentFile" & CStr(I - 1), Nrecent)
                    DeleteSetting("PCJ_SI3X", "Recent Files", "RecentFile" & CStr(I))
                End If
            Next
            ' Rebuilds the menu from the settings just changed.
            Call GetRecentFile()

            Exit Sub
        End If
        If Dir("*.csv") <> "" Then Kill("*.csv")
        If Dir("CEK_FLG") <> "" Then Kill("CEK_FLG")
        If Dir("CAL_FLG") <> "" Then Kill("CAL_FLG")

        'ファイルを開くサブルーチンに移る(File_Open(10)なら新規作成)
        If CInt(File_Open(1, RecentFile(list_no).Text)) = 0 Then
            ' Set only after a zero result, so a failed open leaves FILE_NEW_FLG as it was.
            FILE_NEW_FLG = 0
            Call Set_FileOpen_Form(0)
        End If


    End Sub

    '取り込み 最近使ったファイル
    Private Sub MenuItem_ImportRecentFile00_Click(ByVal eventSender As Object, ByVal e As System.EventArgs) Handles MenuItem_ImportRecentFile00.Click, MenuItem_ImportRecentFile01.Click, MenuItem_ImportRecentFile02.Click, MenuItem_ImportRecentFile03.Click, MenuItem_ImportRecentFile04.Click
        ChDrive(PCJ_PATH)
        ChDir(PCJ_PATH)
        Dim list_no As Integer

        Dim I As Integer
        For I = 0 To ToolBL.Length - 1
            ToolBL(I) = False
        Next I

        sw_KntPos = 0

        ' Import menu names carry the slot digit at character 27, so "…ImportRecentFile04" gives
        ' slot 4; only one digit is read.
        list_no = Val(Mid$(eventSender.name, 27, 1))

        '前データの消去
        Call ChkPCJData()

        ChDrive(PCJ_PATH)
        ChDir(PCJ_PATH)

        If System.IO.File.Exists(RecentImpFile(list_no).Text) = False Then
            AS_MSG(RecentImpFile(list_no).Text + "を開けません。移動または削除されている可能性があります", MsgBoxStyle.Critical, "読み込みエラー", Nothing)
            ' Same slot shifting as for the recent-file list, under the "Recent ImpFiles" section.
            DeleteSetting("PCJ_SI3X", "Recent ImpFiles", "RecentImpFile" & CStr(list_no))
            For I = list_no + 1 To 4
                Dim Nrecent As String = GetSetting("PCJ_SI3X", "Recent ImpFiles", "RecentImpFile" & CStr(I), "")
                If Nrecent <> "" Then
                    SaveSetting("PCJ_SI3X", "Recent ImpFiles", "RecentImpFile" & CStr(I - 1), Nrecent)
                    DeleteSetting("PCJ_SI3X", "Recent ImpFiles", "RecentImpFile" & CStr(I))
                End If
            Next
            Call GetRecentFile_Imp()

            Exit Sub
        End If

        'ファイルを開くサブルーチンに移る(File_Open_Import(10)なら新規作成) フォーマットをCSVに変えた 20131105
        If CInt(File_Open_Import(1, RecentImpFile(list_no).Text)) = 0 Then
            Call Set_FileOpen_Form(1)
        End If


    End Sub

    '終了
    Private Sub MenuItem_End_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_End.Click
        Me.Close()

    End Sub

#End Region

#Region "入力ナビ"

    Private Sub MenuItem_Input000_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_Input000.Click, MenuItem_Input001.Click, MenuItem_Input002.Click, _
                                                         MenuItem_Input003.Click, MenuItem_Input004.Click, MenuItem_Input005.Click, MenuItem_Input006.Click, MenuItem_Input007.Click, _
                                                         MenuItem_Input008.Click, MenuItem_Input009.Click, MenuItem_Input010.Click, MenuItem_Input011.Click
        Dim Nx As Integer
        ' The name ends in a three-digit step number from character 15; reading from 16 gives "00"
        ' to "11", so menu items 000 to 011 check tool buttons 0 to 11.
        Nx = Val(Mid$(eventSender.name, 16))
        ToolBt(Nx).Checked = True
    End Sub

    Private Sub MenuItem_RunCal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_RunCal.Click, ToolStripButton4.Click

        If frmError.Visible = True Then frmError.Close()

        ChDrive(PCJ_PATH)
        ChDir(PCJ_PATH)

        Dim I As Integer
        Dim Nx_Gpd As Integer
        Dim Err_Res As Integer

        Err_Res = 0

        Call Chk_Protect_Attest()
        ' A negative SP_MODE after Chk_Protect_Attest stops the run before any data is checked or
        ' saved.
        If SP_MODE < 0 Then Exit Sub
        Call ChkPCJData()

        ' A Chk_Data result of 1 shows the error list and stops before any file is written.
        If Chk_Data() = 1 Then
            frmError.Show_Dsp(1)
            Exit Sub
        End If

        If CInt(SaveCheck()) = MsgBoxResult.Cancel Then Exit Sub

        If Dir("*.csv") <> "" Then Kill("*.csv")

        ' The same data is saved twice; PCJ_WIN_SI.CAL is the copy the print handler compares
        ' against to detect later edits.
        SaveFileAs("PCJ_WIN.CAL", 1)
        SaveFileAs("PCJ_WIN_SI.CAL", 1)

        Call Save_Horo_Data_PCK(PCJ_PATH + "\HoroDataPC.hro")

        Call Save_TIME_AND_CAL_DATA()

        FState.CAL = 0

        Call Save_MF_POS(Me)
        ' The form stays disabled while the external programs run, and is enabled again when the
        ' run ends, whatever its outcome.
        Me.Enabled = False
        Nx_Gpd = 0

        ' Each active direction runs three programs in order. A nonzero Chk_Data_Kui result after
        ' PCCreateData.exe leaves Err_Res at 0, so the error list is shown; a nonzero CEK_FLG or
        ' CAL_FLG flag sets Err_Res to 1, and the error list is not shown.
        For i = 0 To 1

            If Blgdata.Kihon.S_Hoko(i) <> 0 Then
                Call Save_CAL_DATA(i, Nx_Gpd)
                Nx_Gpd = Nx_Gpd + 1
                Dim eax As Process = Process.Start("PCCreateData.exe")
                eax.WaitForExit()
                eax.Close()
                eax.Dispose()
                If Chk_Data_Kui(i) <> 0 Then
                    GoTo Err_Exit
                End If

                Dim NP As Process = Process.Start("PCEffect.exe")
                NP.WaitForExit()
                NP.Close()
                NP.Dispose()

                If Read_Cal_FLG("CEK_FLG") <> 0 Then
                    Err_Res = 1
                    GoTo Err_Exit
                End If

                Dim NX As Process = Process.Start("PCExamine.exe")
                NX.WaitForExit()
                NX.Close()
                NX.Dispose()

                If Read_Cal_FLG("CAL_FLG") <> 0 Then
                    Err_Res = 1
                    GoTo Err_Exit
                End If
            End If
        Next



        ' Results are read and printed only when Read_CalShgn returns 0; otherwise the form is
        ' enabled again with no results displayed.
        If Read_CalShgn() = 0 Then
            Call khn.Cal_Dkd()
            Call khn.Cal_Kjn_F()
            Call khn.Cal_Neutral()

            ' khn.S_Hoko picks the directions here, while the loop above used
            ' Blgdata.Kihon.S_Hoko.
            For I = 0 To 1
                If khn.S_Hoko(I) <> 0 Then
                    Call Read_HRpData(I, 0)
                    Call Cal_Genk(I)
                    Call Print_RsltData(I)
                End If
            Next I

            Call Print_Rslt_Khn()

            ' Run_PCFileCreate(0) runs after the results are printed and before they are
            ' displayed.
            Call Run_PCFileCreate(0)

            Call Disp_Rslt()

            Me.Enabled = True
            Me.Focus()
            Exit Sub

' Reached only by GoTo from the direction loop; the normal path exits just above.
Err_Exit:
            Me.Enabled = True
            Me.Focus()

            If Err_Res = 0 Then
                frmError.Show_Dsp(1)
            End If

        Else
            Me.Enabled = True
            Me.Focus()
        End If

    End Sub

    Private Sub MenuItem_RunDsp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_RunDsp.Click
        Call Disp_Rslt()

    End Sub

#End Region

#Region "ヘルプ"
    Private Sub MenuItem_HelpM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_HelpM.Click, ToolStripButton6.Click

        ChDrive(PCJ_PATH)
        ChDir(PCJ_PATH)

        Dim exefilename As String = "操作説明.pdf"
        Dim hnd As Integer = GetDesktopWindow()
        Dim c_stpfn As String = "open"
        Dim c_stppm As String = Nothing
        Dim c_stpdr As String = Nothing
        Dim ieExec As Long


        '操作マニュアル 業務連絡2019年4月 対応
        ieExec = ShellExecute(hnd, c_stpfn, exefilename, c_stppm, c_stpdr, SW_SHOW)

        ' ShellExecute returns a small value on failure, and 31 or less is taken as no application
        ' for PDFs.
        If ieExec <= 31 Then
            AS_MSG("pdfファイルに関連づけられたアプリケーションが見つかりません", MsgBoxStyle.Exclamation, "メッセージ", Nothing)
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Same as the manual handler, for the product overview PDF; the name has no folder, so the
    ''' ChDir above makes it resolve in PCJ_PATH.
    ''' </summary>
    Private Sub MenuItem_HelpN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_HelpN.Click

        ChDrive(PCJ_PATH)
        ChDir(PCJ_PATH)

        Dim exefilename As String = "商品概説.pdf"

        Dim hnd As Integer = GetDesktopWindow()
        Dim c_stpfn As String = "open"
        Dim c_stppm As String = Nothing
        Dim c_stpdr As String = Nothing
        Dim ieExec As Long

        ieExec = ShellExecute(hnd, c_stpfn, exefilename, c_stppm, c_stpdr, SW_SHOW)

        If ieExec <= 31 Then
            AS_MSG("pdfファイルに関連づけられたアプリケーションが見つかりません", MsgBoxStyle.Exclamation, "メッセージ", Nothing)
            Exit Sub
        End If

    End Sub

    Private Sub MenuItem_HelpV_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_HelpV.Click
        frmAbout.ShowDialog()


    End Sub

#End Region


#Region "ﾘﾋﾞｼﾞｮﾝ"
    Private Sub MenuItem_RevRec_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_RevRec.Click

        Dim hnd As Integer
        Dim c_stpfn As String = "open"
        Dim c_stppm As String = Nothing
        Dim c_stpdr As String = Nothing
        Dim strLine As String


        ChDrive(PCJ_PATH)
        ChDir(PCJ_PATH)
        ' Only the seventh line of AutoVerUp.inf is kept; the first six are read and dropped, and
        ' the seventh is passed to ShellExecute to be opened.
        Call FileOpen(1, "AutoVerUp.inf", OpenMode.Input)

        strLine = LineInput(1)
        strLine = LineInput(1)
        strLine = LineInput(1)
        strLine = LineInput(1)
        strLine = LineInput(1)
        strLine = LineInput(1)
        strLine = LineInput(1)

        Call FileClose(1)

        hnd = GetDesktopWindow()




        ShellExecute(hnd, c_stpfn, strLine, c_stppm, c_stpdr, SW_SHOW)


    End Sub

#End Region


#Region "手動 アップデート"

    Private Sub MenuItem_Update_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_Update.Click

        Dim pHandle As Process

        ChDrive(PCJ_PATH)
        ChDir(PCJ_PATH)

        ' Unless SP_MODE is -1, the current data is checked and the user is offered a save before
        ' the updater starts; the SaveCheck answer is not used.
        If SP_MODE <> -1 Then

            Call ChkPCJData()
            Call SaveCheck()

        End If

        ' The handler waits for AutoVerUp.exe and acts on its exit code. Exit code 3 sets AUTO_SW
        ' and ends the application. For 0 and other codes the process object is released and work
        ' goes on. For 259 nothing is done.
        pHandle = Process.Start("AutoVerUp.exe", "/update")
        '　終了するまで待機する
        pHandle.WaitForExit()

        ' 対象のディスポーズ
        If pHandle.ExitCode = 0 Then
            pHandle.Close() '開放漏れにご注意ください
            pHandle.Dispose()
        ElseIf pHandle.ExitCode = 259 Then


        ElseIf pHandle.ExitCode = 3 Then
            pHandle.Close()
            pHandle.Dispose()
            AUTO_SW = True
            System.Windows.Forms.Application.Exit()
            End
        Else
            pHandle.Close()
            pHandle.Dispose()
        End If

    End Sub


#End Region

    Private Sub MenuItem_NewVer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem_NewVer.Click
        ' Toggles the version-check flag and mirrors it in the menu check mark.
        If g_VerCheckFlag Then
            g_VerCheckFlag = False
        Else
            g_VerCheckFlag = True
        End If

        MenuItem_NewVer.Checked = g_VerCheckFlag
    End Sub

End Class

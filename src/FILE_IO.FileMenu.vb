' Opens, imports and saves design data files, and keeps a list of the four most recent files.
' File_Open and File_Open_Import check for unsaved changes through SaveCheck and take a path from
' a dialog or from the caller. They pass it to File_Open_SetFMenu or File_Import_SetFMenu, which
' pick a reader by the last three characters of the name. Saving writes PC3_Data.txt and
' Hor_Data.txt into PCJ_CPATH and zips that folder into a .pcz file, and the .pcz open path reads
' the same two names back after unzipping. The window title also holds state: pcj_newName marks an
' unsaved new file, and otherwise frmMainName plus the base name is what File_Save parses to know
' where to write.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.FileIO
Imports System.IO
Imports System.IO.Compression

Partial Module FILE_IO

    ''' <summary>
    ''' Returns 0 after a reset and 1 when the user declined to save but the reset still ran.
    ''' Returns 2 when SaveCheck was cancelled, in which case nothing is reset; with SP_MODE at -1
    ''' the check is skipped and 0 is returned.
    ''' </summary>
    Function File_Open_New() As Object

        Dim nReturn As Object

        nReturn = 0
        If SP_MODE <> -1 Then
            nReturn = SaveCheck()
            If nReturn = 2 Then GoTo File_Open_New_Err '状態が保存してない時キャンセルされた時は変更しない

        End If

        Call Init_Include_Data()
        ' The template NewFile.pcw is loaded as the starting data, and the title is then set to
        ' pcj_newName, which File_Save and File_SaveAs test to send the first save through the
        ' Save As dialog.
        PCJ_FTitle = "無題.pc2"
        '2015/10/20追加ここから------------------------------------------------------------------------------------
        Call OpenFileAs_pcj(PCJ_PATH & "\NewFile.pcw")
        '2015/10/20追加ここまで------------------------------------------------------------------------------------
        frmMain.Text = pcj_newName

        ' These defaults are assigned after the template load, so they hold whatever the template
        ' set.
        Blgdata.Kihon.S_Hoko(enumDan.Up_Jobuko) = 1
        Blgdata.Kihon.S_Hoko(enumDan.Dw_Jobuko) = 1

        Blgdata.KuiSun.Taiyo_Nensu(enumDan.Dw_Jobuko) = 50.0

        ' Chk_Blg is copied from Blgdata only after every default above has been applied, so the
        ' two start out equal.
        Call Reset_PIR_Data()
        Call Copy_Blgdata(Blgdata, Chk_Blg)

        PCJ_FPath = PCJ_PATH & "\DATA\"
        PCJ_FTitle = "UNTITLED.CDT"
        Left(PCJ_FTitle, Len(PCJ_FTitle) - 4)

        ' With ZIP_SW at 1, the next plain save passes 1 to File_SaveData and so adds the file to
        ' the recent list.
        ZIP_SW = 1
File_Open_New_Err:

        File_Open_New = nReturn
    End Function

    '******************************************************************************
    '機能      :ファイルを開くメインプログラム
    '返り値    :なし
    '機能説明  :
    '備考      :
    '******************************************************************************
    Function File_Open(ByVal SW As Integer, ByVal FileName As String) As Object
        Dim StrFileName As String

        StrFileName = ""

        ' Unlike File_Open_New and File_Open_Import, this runs SaveCheck whatever SP_MODE is; a
        ' result of -1 means the user cancelled, either here or in the dialog.
        If CInt(SaveCheck()) = 2 Then File_Open = -1 : Exit Function     '状態が保存してない時キャンセルされた時は変更しない

        If SW = 0 Then    'ダイアログ使用時
            With frmMain.OpenFileDialog1
                .FileName = ""
                .Filter = "PC横桟橋上部工3(*.pcz)|*.pcz|PC横桟橋上部工3(*.pc3)|*.pc3|PC横桟橋上部工2(*.pc2)|*.pc2|PC横桟橋上部工設計計算(*.pcj)|*.pcj"
                .InitialDirectory = PCJ_FPath
            End With

            If frmMain.OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                StrFileName = frmMain.OpenFileDialog1.FileName
            Else
                StrFileName = ""
                File_Open = -1
                Exit Function ' キャンセル時
            End If
        Else
            ' With SW nonzero the caller's path is used as given, and no dialog is shown.
            StrFileName = FileName
        End If

        ' The result is 0 on success, or 1 when the .pcz or .pc3 reader returns nonzero.
        File_Open = File_Open_SetFMenu(StrFileName)

    End Function

    '******************************************************************************
    '機能      :File_Open_用子プログラム　（ファイル種別の確認と解凍
    '返り値    :なし
    '機能説明  :
    '備考      :
    '******************************************************************************
    Function File_Open_Check(ByVal StrOpenFileName As String) As Object
        ' Returns 0 when the last three characters, lowered, are pcz, pc3, pc2 or pcj, and -1
        ' otherwise; only those characters are compared, so no dot is needed before them.
        Dim sw As Integer

        sw = 0
        If StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pcz" Then : sw = 1
        ElseIf StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pc3" Then : sw = 1
        ElseIf StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pc2" Then : sw = 1
        ElseIf StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pcj" Then : sw = 1

        End If
        If sw = 0 Then : File_Open_Check = -1
        Else : File_Open_Check = 0
        End If

    End Function

    '******************************************************************************
    '機能      :File_Open_用子プログラム　（ファイル種別の解析
    '返り値    :なし
    '機能説明  :
    '備考      :
    '******************************************************************************
    Function File_Open_SetFMenu(ByVal StrOpenFileName As String) As Object
        Dim StrTemp As String
        Dim VerChange As Integer = 5
        Call Init_Include_Data()
        Call Er_fg_Clear()

        ' HoroCstmNm starts at 0 on every open, and the Copy_Hro step below runs only if it is
        ' nonzero by then.
        HoroCstmNm = 0

        ' Example: "C:\DATA\a.pc3" sets PCJ_FPath to "C:\DATA\" and PCJ_FTitle to "a.pc3", and
        ' StrTemp drops the last four characters to give "a".
        GetFilePath(StrOpenFileName, PCJ_FPath, PCJ_FTitle)
        StrTemp = Left(PCJ_FTitle, Len(PCJ_FTitle) - 4)

        '横材データ読み込み
        Call Read_Horo_Data_PCK(PCJ_PATH & "\HoroData.hro3")

        ' sw_FILE_PJ3 stays 0 for pcz and pc3 and becomes 1 for pc2 and pcj.
        sw_FILE_PJ3 = 0

        If StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pcz" Then      'ファイルがZIPされている場合

            ' The work folder is emptied before unzipping, so files left from an earlier archive
            ' are not read as part of this one.
            Call DeleteFolder(PCJ_CPATH)
            Call Zip_to_File(PCJ_PATH, PCJ_CPATH, StrOpenFileName)

            Call Read_Horo_Data_PCK_Cstm(PCJ_CPATH & "Hor_Data.txt")
            ' A nonzero OpenFileAs result returns 1 at once and skips the title, horo checks and
            ' recent-list update. Otherwise ZIP_SW is set to 0, so the next plain save leaves the
            ' recent list alone.
            If CInt(OpenFileAs(PCJ_CPATH & "PC3_Data.txt")) Then : File_Open_SetFMenu = 1 : Exit Function
            Else : ZIP_SW = 0
            End If

        Else
            ' Outside a .pcz, the custom horo data is read from a .hor file beside the opened file
            ' with the same base name, e.g. C:\DATA\a.hor.
            Call DeleteFolder(PCJ_CPATH)


            '2017/07/05タイプ名を可変入力に対応------------------------------------------
            Call Read_Horo_Data_PCK_Cstm(PCJ_FPath & "\" & StrTemp & ".hor")

            If StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pc3" Then
                If CInt(OpenFileAs(StrOpenFileName)) Then : File_Open_SetFMenu = 1 : Exit Function

                End If
            ElseIf StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pc2" Then
                sw_FILE_PJ3 = 1
                OpenFileAs_pc2(StrOpenFileName)
            ElseIf StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pcj" Then
                sw_FILE_PJ3 = 1
                OpenFileAs_pcj(StrOpenFileName)
            End If

            ' ZIP_SW 1 means the next plain save, which writes a .pcz of the same base name in
            ' PCJ_FPath, also adds that file to the recent list.
            ZIP_SW = 1

        End If
        frmMain.Text = frmMainName & StrTemp


        If HoroCstmNm Then : Call Copy_Hro(Blgdata.Jobuko, Chk_Blg.Jobuko, Blgdata, Chk_Blg)    'ホロー桁による鋼桁ケース数の取得
        End If

        ' When HoroNum is at or above ChkHoroNumber, the user is told and HoroNum is reset to 0;
        ' ErNumber is 56 + VerChange = 61, which also picks the help page.
        If Blgdata.HoroNum >= ChkHoroNumber Then
            ErrIndex = 0
            ErNumber = 56 + VerChange
            ErMsgMoji = "ホロー桁を作成したファイルが見つかりません"
            ErMsgMjDt = "　　H5- 8-350に変更します"
            ErMsgTitl = "入力エラー"
            ErMsgPath = HlpPathE & "#page=" & ErNumber.ToString

            Blgdata.HoroNum = 0

            frmError.Show_Dsp(0)
        End If

        ' After that reset the value is 0, so with a positive ChkHoroNumber this block runs in
        ' both cases and leaves Horo_C and Chk_Blg's Horo_T copied from Blgdata's.
        If Blgdata.HoroNum < ChkHoroNumber Then
            Call Horo_C.HCopy(Blgdata.Jobuko.PC.Horo_T, 0, 0)
            Call Chk_Blg.Jobuko.PC.Horo_T.Init(0)
            Call Chk_Blg.Jobuko.PC.Horo_T.HCopy(Blgdata.Jobuko.PC.Horo_T, 0, 0)
        End If

        ' SAVEDATA_Hro is True only for the duration of the combo refill.
        SAVEDATA_Hro = True
        FrmM_SelnovoHri.Set_Cmb_Horo(0)
        SAVEDATA_Hro = False

        ' Reached only on success, so only files that opened without an early return enter the
        ' recent list.
        Call UpdateFileMenu(StrOpenFileName)

        File_Open_SetFMenu = 0

    End Function

    '******************************************************************************
    '機能      :ファイルインポートメインプログラム
    '返り値    :なし
    '機能説明  :
    '備考      :
    '******************************************************************************
    Function File_Open_Import(ByVal SW As Integer, ByVal FileName As String) As Object
        Dim StrFileName As String
        Dim res As Integer

        ' res is set only here; it stays 0 when SP_MODE is -1 and is passed on to
        ' File_Import_SetFMenu.
        If SP_MODE <> -1 Then
            res = SaveCheck()
            If res = 2 Then File_Open_Import = -1 : Exit Function     '状態が保存してない時キャンセルされた時は変更しない

        End If

        StrFileName = ""

        If SW = 0 Then    'ダイアログ使用時
            With frmMain.OpenFileDialog1
                .FileName = ""
                .Filter = "横桟橋3(*.prz)|*.prz|横桟橋3,横桟橋2007 Ver2(*.pr3)|*.pr3|横桟橋2007(*.pr2)|*.pr2|横桟橋設計計算(*.pir)|*.pir"
                ' The import dialog starts in PCJ_FI_Pth, which is kept apart from the PCJ_FPath
                ' used by File_Open.
                .InitialDirectory = PCJ_FI_Pth
            End With

            If frmMain.OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                StrFileName = frmMain.OpenFileDialog1.FileName
            Else
                StrFileName = ""
                File_Open_Import = -1
                Exit Function ' キャンセル時
            End If
        Else
            StrFileName = FileName
        End If

        File_Open_Import = File_Import_SetFMenu(StrFileName, res)

    End Function

    '******************************************************************************
    '機能      :File_Open_用子プログラム　（ファイル種別の確認と解凍
    '返り値    :なし
    '機能説明  :
    '備考      :
    '******************************************************************************
    Function File_Import_Check(ByVal StrOpenFileName As String) As Object
        ' Same test as File_Open_Check, for prz, pr3, pr2 and pir: 0 when accepted, -1 otherwise.
        Dim sw As Integer

        sw = 0
        If StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "prz" Then : sw = 1
        ElseIf StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pr3" Then : sw = 1
        ElseIf StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pr2" Then : sw = 1
        ElseIf StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pir" Then : sw = 1

        End If
        If sw = 0 Then : File_Import_Check = -1
        Else : File_Import_Check = 0
        End If

    End Function

    '******************************************************************************
    '機能      :File_Open_用子プログラム　（ファイル種別の解析
    '返り値    :なし
    '機能説明  :
    '備考      :
    '******************************************************************************
    Function File_Import_SetFMenu(ByVal StrOpenFileName As String, res As Integer) As Object
        Dim StrTemp As String

        Call Init_Include_Data()

        ' Path and name go to PCJ_FI_Pth and PCJ_FI_Ttl, so the import folder is remembered
        ' without changing PCJ_FPath.
        GetFilePath(StrOpenFileName, PCJ_FI_Pth, PCJ_FI_Ttl)

        StrTemp = Left(PCJ_FI_Ttl, Len(PCJ_FI_Ttl) - 4)

        '自動的に３として扱う
        sw_FILE_PJ3 = 1
        ' sw_FILE_PJ3 starts at 1, but each matched branch overwrites it with the reader's result.
        If StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "prz" Then      'ファイルがZIPされている場合

            ' A .prz is read in two passes of Zip_OpenFile, with argument 0 and then 1, and the
            ' standard horo table is loaded between them; only the first pass sets sw_FILE_PJ3.
            sw_FILE_PJ3 = Zip_OpenFile(StrOpenFileName, 0)

            Call Read_Horo_Data_PCK(PCJ_PATH & "\HoroData.hro3")
            Call Zip_OpenFile(StrOpenFileName, 1)

        Else

            If StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pr3" Then
                sw_FILE_PJ3 = OpenFileAs_pr3(StrOpenFileName)

            ElseIf StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pr2" Then
                sw_FILE_PJ3 = OpenFileAs_pr2(StrOpenFileName)

            ElseIf StrConv(Right(StrOpenFileName, 3), vbLowerCase) = "pir" Then
                sw_FILE_PJ3 = OpenFileAs_pir(StrOpenFileName)
            End If

            '横材データ読み込み
            Call Read_Horo_Data_PCK(PCJ_PATH & "\HoroData.hro3")
            ' res can only be 1 here, meaning the user declined to save, since 2 ends
            ' File_Open_Import earlier. The custom .hor is then looked up under PCJ_FPath with the
            ' imported base name.
            If res Then
                Call Read_Horo_Data_PCK_Cstm(PCJ_FPath & "\" & StrTemp & ".hor")
            End If


        End If
        ' A zero reader result falls back to File_Open_New, which asks about saving again when
        ' SP_MODE is not -1.
        If sw_FILE_PJ3 Then
            frmMain.Text = frmMainName & StrTemp

            Call UpdateFileMenu_Imp(StrOpenFileName)
        Else
            Call File_Open_New()
        End If

        SAVEDATA_Hro = True
        FrmM_SelnovoHri.Set_Cmb_Horo(0)
        SAVEDATA_Hro = False

        Call Set_frmMain_Cmb_gm_Horo()

        ' Returns 0 whether the import succeeded or fell back to a new file.
        File_Import_SetFMenu = 0

        Exit Function

    End Function


    '******************************************************************************
    '機能      :旧データチェックプログラム
    '返り値    :変更あり　-1
    '機能説明  :
    '備考      :
    '******************************************************************************
    Function SaveCheck() As Object

        Dim ResInt As Integer


        ' Returns 0 when there are no changes or after saving, 1 when the user answers No, and 2 on
        ' Cancel or when the save did not happen. Callers stop only on 2.
        If FState.Dirty = True Then    '元データが旧データの時
            ' Any answer other than Yes or No, such as Cancel, gives 2.
            ResInt = AS_MSG("現在開いているデータは更新されています。" & Chr(13) & "保存しますか？", MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel, "保存確認", Nothing)

            If ResInt = vbYes Then
                ' A Save As cancelled inside File_Save makes it return 0, which becomes 2, so the
                ' caller keeps the current data.
                If File_Save() = False Then
                    SaveCheck = 2
                Else
                    SaveCheck = 0

                End If
            ElseIf ResInt = vbNo Then
                SaveCheck = 1
            Else
                SaveCheck = 2
            End If
        Else
            SaveCheck = 0
        End If

    End Function
    '******************************************************************************
    '機能      :[開く]ダイアログ表示
    '引数      :String FileName ファイル名
    '返り値    :String 取得したファイル名  取得キャンセル時空白
    '機能説明  :前回までのフォルダとFileName名でダイアログの表示。
    '           正常に選択した場合は取得したファイル名をファイル場所は
    '           前回のフォルダをグローバル変数に退避
    '備考      :canselError発生
    '******************************************************************************
    Function GetFileName(ByVal FileName As String) As Object

        ' OverwritePrompt is off because File_SaveAs asks about overwriting itself; the result is
        ' the chosen path, or "" on cancel.
        With frmMain.SaveFileDialog1
            .AddExtension = True
            .FileName = FileName
            .Filter = "PC横桟橋上部工3(*.pcz)|*.pcz"
            .InitialDirectory = PCJ_FPath
            .OverwritePrompt = False

        End With
        If frmMain.SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            GetFileName = frmMain.SaveFileDialog1.FileName
        Else
            GetFileName = ""
        End If

    End Function
    '******************************************************************************
    '機能      :ファイルパスとファイル名に分離する
    '引数      :String Moji　対象メッセージ
    '          :String FPath ファイルパス
    '          :String FName ファイル名
    '返り値    :String 取得したファイル名  取得キャンセル時空白
    '機能説明  :
    '
    '備考      :
    '******************************************************************************
    Sub GetFilePath(ByVal Moji As String, ByRef FPath As String, ByRef FName As String)
        Dim Pos As Integer


        ' Empty input clears both outputs.
        If Len(Moji) <= 0 Then
            FPath = ""
            FName = ""
            Exit Sub
        End If


        ' The loop scans back to the last backslash, or the system's own separator where that is
        ' another. "C:\DATA\a.pcz" gives FPath "C:\DATA\" (with the trailing backslash) and FName
        ' "a.pcz". With no separator, Pos ends at 0, FPath is "" and FName is the whole string.
        Pos = Len(Moji)

        Do While Pos >= 1

            If Mid(Moji, Pos, 1) = "\" Or Mid(Moji, Pos, 1) = Path.DirectorySeparatorChar Then Exit Do

            Pos = Pos - 1

        Loop

        FPath = Mid(Moji, 1, Pos)
        FName = Mid(Moji, Pos + 1)

    End Sub


    '******************************************************************************
    '機能      :ファイルを保存
    '返り値    :int （1:成功）
    '機能説明  :
    '備考      :
    '******************************************************************************
    Function File_Save() As Integer
        Dim FTitle As String
        Dim sw As Integer

        File_Save = 0
        ' A new file has no path yet, so Save As is used, and the result is 1 only when that save
        ' happened.
        If frmMain.Text = pcj_newName Then
            If File_SaveAs() Then File_Save = 1
            Exit Function
        End If

        ' The title minus the frmMainName prefix is the base name: frmMainName & "a" gives "a",
        ' which File_SaveData turns into PCJ_FPath & "a.pcz" because sw is 0.
        FTitle = Microsoft.VisualBasic.Right(frmMain.Text, Microsoft.VisualBasic.Len(frmMain.Text) - Len(frmMainName))
        sw = 0
        If FTitle = "" Then
            File_Save = 0
            Exit Function
        End If

        ' ZIP_SW is passed as the recent-list flag and then cleared, so later saves of the same
        ' file leave the list alone.
        Call File_SaveData(FTitle, sw, ZIP_SW)
        ZIP_SW = 0
        File_Save = 1

    End Function

    '******************************************************************************
    '機能      :名前を付けて保存サブプログラム
    '返り値    　:なし
    '機能説明  :
    '備考      :AutoCADランタイムも
    '******************************************************************************
    Function File_SaveAs() As Object
        Dim flg As Integer
        Dim FTitle As String

        ' Returns True when saved, and False on cancel at the dialog or at the overwrite prompt.
        File_SaveAs = True

        If frmMain.Text = pcj_newName Then
            FTitle = "Untitled.pcz"
        Else
            FTitle = Microsoft.VisualBasic.Right(frmMain.Text, Microsoft.VisualBasic.Len(frmMain.Text) - Len(frmMainName))
        End If

        ' The loop repeats while flg is 0. Yes sets 1 and ends it, No strips the last four
        ' characters of the chosen name and reopens the dialog with it, and Cancel leaves.
        Do Until flg
            FTitle = GetFileName(FTitle)

            If FTitle = "" Then File_SaveAs = False : Exit Function

            ' Dir returns "" when no file exists at that path, so a new name needs no prompt.
            If Dir(FTitle) <> "" Then
                flg = AS_MSG("既存の［" & Microsoft.VisualBasic.Left(frmMain.SaveFileDialog1.FileName, Microsoft.VisualBasic.Len(frmMain.SaveFileDialog1.FileName) - 4) & "］に上書きしますか？", _
                       vbYesNoCancel Or vbCritical Or vbQuestion, "CHECK", Nothing)

                If flg = vbYes Then
                    flg = 1
                ElseIf flg = vbNo Then
                    FTitle = Microsoft.VisualBasic.Left(frmMain.SaveFileDialog1.FileName, Microsoft.VisualBasic.Len(frmMain.SaveFileDialog1.FileName) - 4)
                    flg = 0
                Else
                    File_SaveAs = False
                    Exit Function
                End If

            Else
                flg = 1

            End If
        Loop
        If FTitle <> "" Then
            ' FSW is 1 because FTitle is a full path from the dialog, and sw 1 adds it to the
            ' recent list.
            Call File_SaveData(FTitle, 1, 1)
        Else
            File_SaveAs = False

        End If

    End Function


    '******************************************************************************
    '機能      :ファイルを保存
    '引数      :StrFileName　保存ファイル名
    '         :FSW　　FILENAMEにパスがある時：1,ない時：0
    '         :SW=0 no update file menu
    '         :SW=1 update file menu
    '返り値    :int （1:成功）
    '機能説明  :
    '備考      :
    '******************************************************************************
    Sub File_SaveData(ByVal StrFileName As String, ByVal FSW As Integer, ByVal sw As Integer)
        ' Both text files are written into PCJ_CPATH first and then zipped, under the same names
        ' the .pcz branch of File_Open_SetFMenu reads after unzipping.
        Dim TempFn As String

        '鋼桁タイプ：PC上部工のcsvデータを作成

        Call SaveFileAs(PCJ_CPATH & "PC3_Data.txt", 0)

        Call Save_Horo_Data_PCK_Cstm(PCJ_CPATH & "Hor_Data.txt")
        ' With FSW 0 only a base name was given, so it is placed under PCJ_FPath with .pcz
        ' appended.
        If FSW = 0 Then StrFileName = PCJ_FPath & StrFileName & ".pcz"

        Call File_to_Zip(PCJ_PATH, PCJ_CPATH, StrFileName)
        If sw Then Call UpdateFileMenu(StrFileName)

        ' PCJ_FPath and PCJ_FTitle follow the saved file, and the title is rebuilt from the base
        ' name, which File_Save parses on the next save.
        Call GetFilePath(StrFileName, PCJ_FPath, PCJ_FTitle)

        TempFn = Left(PCJ_FTitle, Len(PCJ_FTitle) - 4)
        frmMain.Text = frmMainName & TempFn

    End Sub
    '******************************************************************************
    '機能      :メニュー後のファイルリストアップ列の変更
    '引数      :なし
    '返り値    :なし
    '機能説明  :
    '備考      :
    '******************************************************************************
    Sub UpdateFileMenu(ByVal FileName As String)
        ' OnRecentFileList finds the slot, WriteRecentFile rewrites the stored list, and
        ' GetRecentFile reloads the menu items from it.
        Dim nPos As Integer

        OnRecentFileList(FileName, nPos)

        WriteRecentFile(FileName, nPos)

        GetRecentFile()

    End Sub
    ''' <summary>
    ''' Searches menu items 1 to 4 for an exact text match. A hit returns True (-1 as Integer) with
    ''' its slot, and a miss returns False with slot 4, so the last entry is the one overwritten.
    ''' </summary>
    Function OnRecentFileList(ByVal FileName As String, ByRef nPos As Integer) As Integer
        'FileName ファイル名
        'nPos     番号
        Dim i As Integer

        For i = 1 To 4
            If RecentFile(i).Text = FileName Then
                OnRecentFileList = True
                nPos = i
                Exit Function
            End If
        Next i
        OnRecentFileList = False
        nPos = 4
    End Function

    Sub WriteRecentFile(ByVal FileName As String, ByVal nPos As Integer)
        'FileName ファイル名
        'nPos     番号
        Dim nNum As Integer
        Dim strNum As String
        Dim strData As String

        ' Entries above nPos move down one slot, starting from the bottom, so none is overwritten
        ' before it is copied. With nPos 3, slot 2 goes to 3, then 1 to 2, and FileName goes into
        ' 1, leaving 4 untouched.
        For nNum = nPos - 1 To 1 Step -1
            strNum = "RecentFile" & nNum
            strData = GetSetting(ThisApp, ThisKey, strNum, "")
            If strData <> "" Then
                strNum = "RecentFile" & nNum + 1
                SaveSetting(ThisApp, ThisKey, strNum, strData)
            End If
        Next
        SaveSetting(ThisApp, ThisKey, "RecentFile1", FileName)
    End Sub
    Sub GetRecentFile()

        Dim i As Integer

        ' All four items are cleared and hidden first, so slots with no stored entry stay hidden.
        For i = 0 To 3
            RecentFile(i + 1).Text = ""
            RecentFile(i + 1).Visible = False
        Next

        ' An empty RecentFile1 setting means nothing is stored, and GetAllSettings is not called.
        If GetSetting(ThisApp, ThisKey, "RecentFile1", "") <> Nothing Then
            Dim FilePath As Object = GetAllSettings(ThisApp, ThisKey)
            ' FilePath が 0 から始まるとは限らない
            Dim endIndex As Integer = UBound(FilePath, 1)

            ' Mid from position 11 skips the ten characters of "RecentFile", so "RecentFile3"
            ' gives slot 3.
            For i = 0 To endIndex
                ' Column 1 of the GetAllSettings result holds the stored path, and column 0 holds
                ' the key name, whose number is the slot (the keys need not come in order).
                RecentFile(Val(Mid(FilePath(i, 0), 11))).Text = FilePath(i, 1)
                RecentFile(Val(Mid(FilePath(i, 0), 11))).Visible = True
            Next i
        End If

    End Sub
End Module

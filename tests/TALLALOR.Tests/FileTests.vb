' ジョブ2 新規作成、3 開く（ドラッグ＆ドロップ）、4 保存・名前を付けて保存、5 桟橋データの取り込み、6 最近使ったファイル。
' ファイルの選択画面は操作できないので、選んだ後の手順（File_Open・File_SaveData・File_Open_Import にファイル名を渡す）から試す。
Public Class FileTests

    ' 業務名称、延長 30 m・幅 20 m、杭は法線平行・直角とも二列
    Private Shared Sub TwoPileRows()
        Type(Main, Main.Txt_gm0000, "二列の桟橋")
        Type(Main, Main.Txt_gm0001, "30")
        Type(Main, Main.Txt_gm0002, "20")
        ' The pile-count boxes are set only after switching to tab 1, where they are placed.
        Main.Tab_C000.SelectedIndex = 1
        Type(Main, Main.Txt_gm0010, "2")
        Type(Main, Main.Txt_gm0011, "2")
        ' ChkPCJData is run after typing. New_LoadsTemplateOnPanel0WithoutFileNotFound relies on
        ' this when it expects the save prompt on New.
        Main.ChkPCJData()
    End Sub

    ' 横桟橋の .pr3（L(i) は OpenFileAs_pr3 が読む i+1 行目、空行は 0）：版、名称、種類、検討方向、強度、延長 25 m・幅 12 m、
    ' 杭二列ずつとその位置、杭の根入れ、荷重ケース数。rows = 1 なら法線直角方向は一列（位置一行と杭二本分の 57 行ずつが減る）
    Friend Shared Sub WritePr3(ByVal file As String, ByVal name As String, ByVal syurui As Integer, Optional ByVal rows As Integer = 2)
        ' 353 lines, indices 0 to 352, are prepared. Only the listed indices get content.
        Dim L(352) As String
        ' Every element starts as an empty string, so any line not set below is written as a blank
        ' line.
        For i As Integer = 0 To L.Length - 1 : L(i) = "" : Next
        L(0) = "20000"
        L(1) = name
        L(38) = String.Format("{0,11}{1,11}", syurui, 0)
        L(42) = String.Format("{0,11}{1,11}{2,11}{3,11}", 1, 1, 0, 0)
        L(43) = String.Format("{0,11}{1,11}{2,11}", "30.0", "345.0", "490.0")
        L(75) = "25.0" : L(76) = "12.0"
        L(87) = "2" : L(88) = "2"
        L(90) = "1.0" : L(91) = "24.0" : L(92) = "25.0"
        L(94) = "1.0" : L(95) = "11.0" : L(96) = "12.0"
        L(337) = "7"
        L(350) = String.Format("{0,44}", 1)
        L(352) = String.Format("{0,44}", 1)
        ' The single-line If applies all three statements only when rows = 1. Take(96) keeps
        ' indices 0 to 95 and Skip(211) resumes at 211, so 115 lines (1 + 2 × 57) are dropped and
        ' 238 remain. Indices 88 and 95 are set before the cut, and both survive it.
        If rows = 1 Then L(88) = "1" : L(95) = "12.0" : L = L.Take(96).Concat(L.Skip(211)).ToArray()
        IO.File.WriteAllLines(file, L, Text.Encoding.GetEncoding("Shift-JIS"))
    End Sub

    Private Shared Function DropArgs(ByVal file As String) As DragEventArgs
        ' The data carries a FileDrop list, Copy is the only effect allowed, and Effect starts at
        ' None. Whatever Effect holds after OnDragEnter was therefore set by the handler.
        Return New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {file}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
    End Function

    <Fact>
    Public Sub New_LoadsTemplateOnPanel0WithoutFileNotFound()
        Run(Sub()
                NewProject()
                TwoPileRows()
                ' No is queued for the save prompt that the edited layout triggers, so New goes
                ' ahead without saving.
                Answers.Enqueue(DialogResult.No)
                Click(Main, "MenuItem_New_Click")
                Pump()

                Assert.Equal({"保存確認:現在開いているデータは更新されています。" & vbCr & "保存しますか？"}, Messages)
                Assert.Equal(pcj_newName, Main.Text)
                Assert.True(Main.Tool_Bt00.Checked)
                Assert.False(Main.Tool_Bt01.Enabled)
                Assert.Equal("", Main.Txt_gm0000.Text)
                Assert.Equal(0, Blgdata.Kihon.KuiCount(0))
                Assert.Equal("24.0", Main.Txt_gm0014.Text)        ' NewFile.pcw のコンクリート強度
                Assert.Equal({1, 1}, Blgdata.Kihon.S_Hoko)
            End Sub)
    End Sub

    <Fact>
    Public Sub Open_DroppedProjectFillsPanelsAndOtherFilesAreRefused()
        Dim pc3 As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TestData", "TwoRows.pc3")
        Dim txt As String = Path.Combine(WorkDir("FileDrop"), "note.txt")
        IO.File.WriteAllText(txt, "x")
        Run(Sub()
                NewProject()
                ' 延長の欄にドラッグ（Load で Custom_DragEvent が全コントロールにつないだイベント）
                Dim raise = Sub(n As String, e As DragEventArgs) GetType(Control).GetMethod(n, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Main.Txt_gm0001, {e})
                Dim enter As DragEventArgs = DropArgs(txt)
                raise("OnDragEnter", enter)
                ' The .txt file is refused at DragEnter, and dropping it anyway leaves the new
                ' document in place.
                Assert.Equal(DragDropEffects.None, enter.Effect)
                raise("OnDragDrop", enter)
                Assert.Equal(pcj_newName, Main.Text)

                enter = DropArgs(pc3)
                raise("OnDragEnter", enter)
                Assert.Equal(DragDropEffects.Copy, enter.Effect)
                raise("OnDragDrop", enter)
                Pump()

                Assert.EndsWith(" - TwoRows", Main.Text)
                Assert.Equal("杭二列・荷重ケース二つの桟橋", Main.Txt_gm0000.Text)
                Assert.Equal({2, 2}, Blgdata.Kihon.KuiCount)
                Assert.Equal("2", Main.Txt_gm0010.Text)
                Assert.Equal(2, Main.GridofPile0.RowCount)
                Assert.True(Main.Tool_Bt01.Enabled)
                Assert.Empty(Messages)

                ' ZIP でない .pcz（同梱の PC 鋼材一覧）は断られ、その後も新規作成できる
                raise("OnDragDrop", DropArgs(Path.Combine(PCJ_PATH, "PCK_z_jpn.pcz")))
                ' Contains is used because the refused drop may add messages besides this one.
                Assert.Contains("エラー:ファイルが見つかりません", Messages)
                NewProject()
                Assert.Equal(pcj_newName, Main.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsThenSave_WritesPczThatOpensWithTheSameValues()
        Dim file As String = Path.Combine(WorkDir("FileSave"), "proj.pcz")
        Run(Sub()
                NewProject()
                TwoPileRows()
                File_SaveData(file, 1, 1)                  ' 名前を付けて保存（選んだ名前で）
                Assert.EndsWith(" - proj", Main.Text)
                Type(Main, Main.Txt_gm0001, "35")
                Click(Main, "MenuItem_Save_Click")         ' 上書き保存
                ' ToArray copies both arrays, so clearing the data on New cannot change the
                ' expected values.
                Dim t() As Double = Blgdata.Kihon.T_Kui.ToArray(), y() As Double = Blgdata.Kihon.Y_Kui.ToArray()

                Click(Main, "MenuItem_New_Click")          ' 保存済みなので確認なし
                Assert.Empty(Messages)
                Assert.Equal(0, Blgdata.Kihon.KuiCount(0))
                File_Open(1, file)
                Main.Set_FileOpen_Form(0)
                Pump()

                Assert.EndsWith(" - proj", Main.Text)
                Assert.Equal("二列の桟橋", Blgdata.Kihon.G_Name)
                ' 35 can only come from the overwrite save made after the first save, so this
                ' shows the second save wrote to the file.
                Assert.Equal(35.0, Blgdata.Kihon.B_Length)
                Assert.Equal(20.0, Blgdata.Kihon.B_Width)
                Assert.Equal({2, 2}, Blgdata.Kihon.KuiCount)
                Assert.Equal(t, Blgdata.Kihon.T_Kui)
                Assert.Equal(y, Blgdata.Kihon.Y_Kui)
                ' The text box shows the reloaded length with three decimals.
                Assert.Equal("35.000", Main.Txt_gm0001.Text)
                Assert.Equal("2", Main.Txt_gm0011.Text)
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub Save_AfterNewAndImportWritesIntoTheDataFolder()
        Dim file As String = Path.Combine(WorkDir("FileSaveImport"), "imported.pr3")
        ' Deleting the target first means its existence afterwards can only come from this save.
        Dim saved As String = Path.Combine(PCJ_PATH, "DATA", "imported.pcz")
        WritePr3(file, "取り込んで保存", 0)
        Run(Sub()
                IO.File.Delete(saved)
                NewProject()
                File_Open_Import(1, file)
                Click(Main, "MenuItem_Save_Click")         ' 上書き保存（取り込んだ名前で DATA フォルダーへ）
                Assert.True(IO.File.Exists(saved))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAs_IntoAMissingFolderFailsAndKeepsTheTitle()
        ' The "gone" folder is never created, so writing into it fails.
        Dim file As String = Path.Combine(WorkDir("FileSaveFail"), "gone", "proj.pcz")
        Run(Sub()
                NewProject()
                TwoPileRows()
                ' ThrowsAny also accepts derived types such as DirectoryNotFoundException.
                Assert.ThrowsAny(Of IOException)(Sub() File_SaveData(file, 1, 1))   ' 書けなかった保存は呼び出し元に伝わる
                Assert.Equal(pcj_newName, Main.Text)
                ' A failed save adds nothing to the recent-file menu.
                Assert.DoesNotContain(file, RecentFile.Select(Function(m) m.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveCheck_CancelKeepsTheDataAndYesSavesBeforeNew()
        Dim file As String = Path.Combine(WorkDir("FileSaveCheck"), "check.pcz")
        Run(Sub()
                NewProject()
                TwoPileRows()
                File_SaveData(file, 1, 1)
                Type(Main, Main.Txt_gm0002, "22")
                ' ChkPCJData after editing makes the width change count as unsaved, so New asks
                ' first.
                Main.ChkPCJData()

                ' Cancel keeps the prompt's answer from discarding anything: the title still names
                ' check and the edited width stays at 22.000.
                Answers.Enqueue(DialogResult.Cancel)
                Click(Main, "MenuItem_New_Click")
                Assert.Equal({"保存確認:現在開いているデータは更新されています。" & vbCr & "保存しますか？"}, Messages)
                Assert.EndsWith(" - check", Main.Text)
                Assert.Equal("22.000", Main.Txt_gm0002.Text)

                ' Yes saves into the already named check.pcz without another dialog. Reopening
                ' that file shows 22.000, proving the save happened.
                Answers.Enqueue(DialogResult.Yes)
                Click(Main, "MenuItem_New_Click")
                Assert.Equal(pcj_newName, Main.Text)
                File_Open(1, file)
                Main.Set_FileOpen_Form(0)
                Assert.Equal("22.000", Main.Txt_gm0002.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveCheck_YesThenCancelledSaveAsKeepsTheNewDocument()
        Dim pc3 As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TestData", "TwoRows.pc3")
        Run(Sub()
                NewProject()
                TwoPileRows()

                Answers.Enqueue(DialogResult.Yes)
                ' The Save As window that the Yes answer opens is closed at once, which counts as
                ' cancelling it.
                Dialog = Sub(f) f.Close()                  ' 名前を付けて保存を閉じる（キャンセル）
                Try
                    Assert.Equal(-1, CInt(File_Open(1, pc3)))
                Finally
                    ' Dialog is reset in Finally so later steps in this test do not have their
                    ' forms closed automatically.
                    Dialog = Nothing
                End Try
                Assert.Equal(pcj_newName, Main.Text)
                Assert.Equal("二列の桟橋", Main.Txt_gm0000.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Import_PrzFillsPanelsAndRcPierIsRefused()
        Dim dir As String = WorkDir("FileImport")
        Dim prz As String = Path.Combine(dir, "pier.prz"), rc As String = Path.Combine(dir, "rc.prz"), junk As String = Path.Combine(dir, "junk.pr3")
        Run(Sub()
                ' Two archives are built, one per second tuple value: 0 goes to pier.prz and 1 to
                ' rc.prz.
                For Each f In {Tuple.Create(prz, 0), Tuple.Create(rc, 1)}
                    ' The staging folder is created fresh and deleted after each zip, so each
                    ' archive holds only its own PR3_Data.txt.
                    Dim d As String = Path.Combine(dir, "in")
                    IO.Directory.CreateDirectory(d)
                    WritePr3(Path.Combine(d, "PR3_Data.txt"), "横桟橋から", f.Item2)
                    File_to_Zip(PCJ_PATH, d & Path.DirectorySeparatorChar, f.Item1)   ' .prz は PR3_Data.txt の ZIP
                    IO.Directory.Delete(d, True)
                Next
                NewProject()

                Assert.Equal(0, CInt(File_Open_Import(1, prz)))   ' 取り込み（選んだファイルで）
                Main.Set_FileOpen_Form(1)
                Pump()
                Assert.EndsWith(" - pier", Main.Text)
                Assert.Equal("横桟橋から", Main.Txt_gm0000.Text)
                Assert.Equal("25.000", Main.Txt_gm0001.Text)
                Assert.Equal("12.000", Main.Txt_gm0002.Text)
                Assert.Equal("2", Main.Txt_gm0010.Text)
                ' The pile positions 1.0, 24.0 and 25.0 from the .pr3 follow a leading 0.0, giving
                ' four entries.
                Assert.Equal({0.0, 1.0, 24.0, 25.0}, Blgdata.Kihon.T_Kui)
                ' KuiUme is read from the "7" that WritePr3 puts at index 337.
                Assert.Equal(7, Blgdata.KuiSun.KuiUme)
                ' RecentImpFile(1) is the first entry, and it now names the file just imported.
                Assert.Equal(prz, RecentImpFile(1).Text)
                Assert.Empty(Messages)

                File_Open_Import(1, rc)
                Main.Set_FileOpen_Form(1)
                ' The RC archive is rejected, and the document falls back to an empty new project.
                Assert.Equal({"データエラー:RC桟橋には対応しておりません"}, Messages)
                Assert.Equal(pcj_newName, Main.Text)
                Assert.Equal("", Main.Txt_gm0000.Text)

                ' pier.prz is imported first so that a named document is open. The reset to the
                ' new-project title after the junk file is then visible.
                File_Open_Import(1, prz)
                ' The junk file holds only the version and name lines.
                IO.File.WriteAllLines(junk, {"20000", "読めない"})
                File_Open_Import(1, junk)                          ' 読めない .pr3 は新規作成に
                Assert.Equal(pcj_newName, Main.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RecentFile_ReopensAndDropsAMissingFile()
        Dim file As String = Path.Combine(WorkDir("FileRecent"), "recent.pcz")
        Run(Sub()
                NewProject()
                TwoPileRows()
                File_SaveData(file, 1, 1)
                Assert.Equal(file, RecentFile(1).Text)
                NewProject()

                ' One shared handler serves every recent entry, and the sender passed here,
                ' MenuItem_RecentFile01, selects which entry is opened.
                Click(Main, "MenuItem_RecentFile00_Click", Main.MenuItem_RecentFile01)
                Pump()
                Assert.EndsWith(" - recent", Main.Text)
                Assert.Equal("二列の桟橋", Main.Txt_gm0000.Text)
                Assert.Equal({2, 2}, Blgdata.Kihon.KuiCount)
                Assert.Equal(file, RecentFile(1).Text)

                NewProject()
                IO.File.Delete(file)
                ' With the file deleted, the click reports the error and removes the path from
                ' both the menu and the stored setting RecentFile1.
                Click(Main, "MenuItem_RecentFile00_Click", Main.MenuItem_RecentFile01)
                Assert.Equal({"読み込みエラー:" & file & "を開けません。移動または削除されている可能性があります"}, Messages)
                Assert.DoesNotContain(file, RecentFile.Select(Function(m) m.Text))
                Assert.DoesNotContain(file, New String() {GetSetting("PCJ_SI3X", "Recent Files", "RecentFile1", "")})
                Assert.Equal(pcj_newName, Main.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RecentImport_ReimportsAndDropsAMissingFile()
        Dim dir As String = WorkDir("FileRecentImport")
        Dim file As String = Path.Combine(dir, "pier.pr3"), other As String = Path.Combine(dir, "other.pr3")
        WritePr3(file, "最近の取り込み", 0)
        WritePr3(other, "前の取り込み", 0)
        Run(Sub()
                NewProject()
                File_Open_Import(1, other)                  ' 消えたファイルの後に残る二つ目の項目
                Main.Set_FileOpen_Form(1)
                NewProject()
                File_Open_Import(1, file)
                Main.Set_FileOpen_Form(1)
                Assert.Equal(file, RecentImpFile(1).Text)
                NewProject()

                Click(Main, "MenuItem_ImportRecentFile00_Click", Main.MenuItem_ImportRecentFile01)
                Pump()
                Assert.EndsWith(" - pier", Main.Text)
                Assert.Equal("最近の取り込み", Main.Txt_gm0000.Text)
                Assert.Equal("2", Main.Txt_gm0011.Text)

                NewProject()
                IO.File.Delete(file)
                Click(Main, "MenuItem_ImportRecentFile00_Click", Main.MenuItem_ImportRecentFile01)
                Assert.Equal({"読み込みエラー:" & file & "を開けません。移動または削除されている可能性があります"}, Messages)
                Assert.DoesNotContain(file, RecentImpFile.Select(Function(m) m.Text))
                ' Once the missing path is removed, the earlier import moves up to become entry 1.
                Assert.Equal(other, RecentImpFile(1).Text)
                Assert.Equal(pcj_newName, Main.Text)
            End Sub)
    End Sub

End Class

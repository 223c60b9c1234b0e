Imports System.Reflection

' ジョブ20-25 杭位置・検討模式図・沈下・ヘルプ・バージョン・終了
Public Class WindowTests

    ''' <summary>
    ''' Goes through My.Forms, so each access returns the same default form instance that the main
    ''' form opens and draws into, and the tests can read its controls and pictures.
    ''' </summary>
    Private ReadOnly Property F As Global.TALLALOR.My.MyProject.MyForms
        Get
            Return Global.TALLALOR.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>新規作成のあと基本条件を入れる：延長20 幅10 天端3.5 下端2.0 水深-10/-8 法勾配2～8、杭 3列×2列（全長25m）。</summary>
    Private Sub NewPier()
        NewProject()
        ' Index 0 is a placeholder so that v(i) fills Txt_gm000i. Empty entries (0 and 5) are
        ' skipped and keep their defaults; for example, i = 3 puts "3.5" into Txt_gm0003.
        Dim v() As String = {"", "20", "10", "3.5", "2.0", "", "-10", "-8", "2", "8"}
        For i = 1 To 9
            If v(i) = "" Then Continue For
            ' Controls.Find with True searches nested containers, and (0) takes the first match;
            ' if no such control exists, indexing the empty result throws.
            Dim t = CType(Main.Controls.Find("Txt_gm000" & i, True)(0), TextBox)
            ' Setting Text in code raises no focus events, so the Leave handler is called by hand
            ' to commit the value the way leaving the field would.
            t.Text = v(i) : Click(Main, "Txt_gm_Leave", t)
        Next
        ' The pile-count fields Txt_gm0010 and Txt_gm0011 are entered with tab index 1 selected.
        Main.Tab_C000.SelectedIndex = 1
        Main.Txt_gm0010.Text = "3" : Click(Main, "Txt_gm_Leave", Main.Txt_gm0010)
        Main.Txt_gm0011.Text = "2" : Click(Main, "Txt_gm_Leave", Main.Txt_gm0011)
        Main.ChkPCJData()
        ' The loops cover the 3 × 2 piles just declared and write length and Kuikei straight into
        ' the data, without the input forms.
        For j = 1 To 3
            For k = 1 To 2
                Pile(j).KRow(k).Kui.Length = 25.0
                Pile(j).KRow(k).Kui.Kuikei = 800.0
            Next
        Next
        Pump()
    End Sub

    ''' <summary>杭位置画面の絵で、選ばれた杭（LimeGreen）の画素の Y 座標。</summary>
    Private Function GreenY() As List(Of Integer)
        ' Scans row by row and adds one Y for every LimeGreen pixel, so Count is a pixel count and
        ' the same Y repeats across a row.
        Dim bm = CType(F.frmBKDsp.Pic_gm.Image, Bitmap)
        Dim ys As New List(Of Integer)
        For y = 0 To bm.Height - 1
            For x = 0 To bm.Width - 1
                If bm.GetPixel(x, y).ToArgb() = Color.LimeGreen.ToArgb() Then ys.Add(y)
            Next
        Next
        Return ys
    End Function

    ''' <summary>検討模式図で構造座標 (x, 標高 y) にある画素の色。</summary>
    Private Function MskColor(ByVal x As Double, ByVal y As Double) As Integer
        Dim gx, gy As Integer
        ' KzToGz is given gx and gy to fill with the picture pixel for the structure point, which
        ' is then read from the drawn bitmap.
        F.frmMSK.KzToGz(x, y, gx, gy)
        Dim bm = CType(F.frmMSK.Pic_gm.Image, Bitmap)
        Return bm.GetPixel(gx, gy).ToArgb()
    End Function

    ''' <summary>検討模式図の画面中央の高さで、杭（白）の画素の並びそれぞれの中央の X（左から）。</summary>
    Private Function PileX() As List(Of Integer)
        Dim bm = CType(F.frmMSK.Pic_gm.Image, Bitmap)
        Dim xs As New List(Of Integer), run As New List(Of Integer)
        ' The loop runs one step past the last column so that a white run touching the right edge
        ' is still closed and recorded; the x < Width test keeps GetPixel in range.
        For x = 0 To bm.Width
            If x < bm.Width AndAlso bm.GetPixel(x, bm.Height \ 2).ToArgb() = Color.White.ToArgb() Then
                run.Add(x)
            ElseIf run.Count > 0 Then
                ' The run's mean X is rounded by CInt, so a run at 10..13 averages 11.5 and is
                ' recorded as 12.
                xs.Add(CInt(run.Average())) : run.Clear()
            End If
        Next
        Return xs
    End Function

    ''' <summary>
    ''' The tests rely on unchecking these menu items to hide the two windows, as the Visible checks
    ''' after each Finally show.
    ''' </summary>
    Private Sub CloseViews()
        Main.MenuItem_Dsp_KuiPos.Checked = False
        Main.MenuItem_Dsp_Moshiki.Checked = False
        Pump()
    End Sub

    ' ジョブ20：ツールボタンで杭位置画面が主画面の左に開き、杭寸法で入力中の杭列を緑で示す
    <Fact>
    Public Sub PilePositionWindowShowsTheRowBeingEntered()
        Run(Sub()
                NewPier()
                Try
                    Click(Main, "Tool_Ds00_Click")
                    Pump()
                    Assert.True(Main.MenuItem_Dsp_KuiPos.Checked)
                    Assert.True(F.frmBKDsp.Visible)
                    ' The window's right edge meets the main form's left edge; with the main form
                    ' at X = 500 and a width of 300, it sits at X = 200.
                    Assert.Equal(Main.Location.X - F.frmBKDsp.Width, F.frmBKDsp.Location.X)
                    ' MenuItem_Input001 is passed as the sender so that the shared input handler
                    ' opens the pile-dimension form.
                    Click(Main, "MenuItem_Input000_Click", Main.MenuItem_Input001)
                    Pump()
                    Dim all = GreenY()
                    ' These settings are read after each step without an explicit redraw, so the
                    ' picture must be redrawn by the form's own change handlers.
                    F.FrmM_KuiSun.Chk_gm0100.Checked = True
                    Dim row1 = GreenY()
                    F.FrmM_KuiSun.Cmb_gm0100.SelectedIndex = 1
                    Dim row2 = GreenY()
                    ' With three equal rows, "all" should hold about three times the pixels of one
                    ' row; the range (2 × row1 + 1 to 4 × row1) allows for drawing differences.
                    Assert.InRange(all.Count, row1.Count * 2 + 1, row1.Count * 4)
                    ' Row 2 is drawn wholly below row 1, because larger Y is lower in the bitmap.
                    Assert.True(row1.Max() < row2.Min())
                Finally
                    ' The forms are shared by every test, so they are closed even when an
                    ' assertion fails.
                    CloseViews()
                End Try
                Assert.False(F.frmBKDsp.Visible)
            End Sub)
    End Sub

    ' ジョブ21：模式図ボタンで主画面の下に杭列の断面を描き、拡大・移動・杭列の切替で描き直す
    <Fact>
    Public Sub ModelDiagramDrawsZoomsPansAndFollowsThePileRow()
        Run(Sub()
                NewPier()
                ' Row 3 is shortened to 15 m so that switching to it visibly changes the drawing.
                For k = 1 To 2
                    Pile(3).KRow(k).Kui.Length = 15.0
                Next
                Try
                    Click(Main, "Tool_Ds01_Click")
                    Pump()
                    Dim m = F.frmMSK
                    Assert.True(m.Visible)
                    ' The diagram window is placed directly under the main form: its top equals
                    ' the main form's top plus its height.
                    Assert.Equal(Main.Location.Y + Main.Height, m.Location.Y)
                    ' Three entries, one for each of the three parallel-direction rows entered in
                    ' NewPier.
                    Assert.Equal(3, m.Cmb_gm0600.Items.Count)
                    Assert.StartsWith("法線平行方向", m.Cmb_gm0600.Text)
                    ' 1列目：杭（白）は上部工下端 2.0 から 25m 下まで
                    Assert.Equal(Color.White.ToArgb(), MskColor(Y_Pos(1), -14.0))
                    ' 拡大：画面中央の半分の矩形をドラッグ → 2倍：二本の杭の中点は画面中央のまま、間隔が倍
                    Dim w = m.Pic_gm.ClientRectangle.Width, h = m.Pic_gm.ClientRectangle.Height
                    ' Baseline pile centres at full view; the zoom, pan and reset steps below are
                    ' all measured against them.
                    Dim x = PileX()
                    Assert.Equal(2, x.Count)
                    ' Opt_gm0602 is set before the mouse events so that the two presses are taken
                    ' as rectangle corners; with w = 400 and h = 300, these are (100, 75) and
                    ' (300, 225).
                    m.Opt_gm0602.Checked = True
                    For Each p In {New Point(w \ 4, h \ 4), New Point(w * 3 \ 4, h * 3 \ 4)}
                        Click2(m, "Pic_gm_MouseDown", New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0))
                    Next
                    Dim z = PileX()
                    Assert.Equal(2, z.Count)
                    ' The sum of the two centres is twice their midpoint, so an unchanged sum
                    ' means the midpoint stayed put; ±2 pixels allows for PileX rounding.
                    Assert.InRange(z(0) + z(1), x(0) + x(1) - 2, x(0) + x(1) + 2)
                    Assert.InRange(z(1) - z(0), 2 * (x(1) - x(0)) - 2, 2 * (x(1) - x(0)) + 2)
                    ' 移動：横スクロールで図が画面幅の1割左へ
                    m.Sb_H_gm.Value = 1
                    Assert.InRange(PileX()(0), z(0) - w \ 10 - 1, z(0) - w \ 10 + 1)
                    ' 表示：全体表示に戻る
                    Click(m, "Btn_gm000_Click")
                    ' The full view must restore exactly the baseline centres, not merely nearby
                    ' ones.
                    Assert.Equal(x, PileX())
                    ' 杭列の切替（>>）：3列目の杭は 15m（標高 -13 まで）
                    Click(m, "Btn_gm0600_Click", m.Btn_gm0603)
                    Assert.Equal(2, m.Cmb_gm0600.SelectedIndex)
                    ' A 15 m pile from the lower face at 2.0 ends at -13, so -12 is still white
                    ' and -14 is not.
                    Assert.Equal(Color.White.ToArgb(), MskColor(Y_Pos(1), -12.0))
                    Assert.NotEqual(Color.White.ToArgb(), MskColor(Y_Pos(1), -14.0))
                    ' 向きの切替：法線直角方向の杭列（2列）
                    m.Opt_gm0601.Checked = True
                    Assert.Equal(2, m.Cmb_gm0600.Items.Count)
                    Assert.StartsWith("法線直角方向", m.Cmb_gm0600.Text)
                Finally
                    CloseViews()
                End Try
                Assert.False(F.frmMSK.Visible)
            End Sub)
    End Sub

    ' 杭がなければ杭位置は黒のまま、模式図は操作できない
    <Fact>
    Public Sub WithoutPilesBothViewsStayBlank()
        Run(Sub()
                ' NewProject alone enters no piles, so both views have nothing to draw.
                NewProject()
                Try
                    Click(Main, "Tool_Ds00_Click")
                    Click(Main, "Tool_Ds01_Click")
                    Pump()
                    Dim bm = CType(F.frmBKDsp.Pic_gm.Image, Bitmap)
                    ' Only the centre pixel is sampled to show that the position view stays blank.
                    Assert.Equal(Color.Black.ToArgb(), bm.GetPixel(bm.Width \ 2, bm.Height \ 2).ToArgb())
                    Assert.False(F.frmMSK.Pnl_gm.Enabled)
                Finally
                    CloseViews()
                End Try
            End Sub)
    End Sub

    ' ジョブ22：沈下量 0.3m で上部工・水深・土層・腐食・補強の標高が下がり、計算結果は未計算に戻る
    <Fact>
    Public Sub SettlementLowersEveryLevel()
        Run(Sub()
                NewPier()
                With Pile(2).KRow(1)
                    ' One soil layer, two corrosion levels with LvSW(1) = 1 on the second, and
                    ' reinforcement switched on, so every kind of level is present to be lowered.
                    .Doso.Np = 1 : .Doso.Hyoko(1) = -12.0
                    .Fsk(0).Np = 2 : .Fsk(0).LvHe(0) = 1.0 : .Fsk(0).LvHe(1) = -5.0 : .Fsk(0).LvSW(1) = 1
                    .Hky.sw_Hokyo = 1 : .Hky.Hyoko(0) = 0.5 : .Hky.Hyoko(1) = -3.0
                End With
                ' CAL is cleared first so that the -1 checked at the end can only come from the
                ' settlement step.
                FState.CAL = 0
                ' メニューは Set_Control で隠されたまま：ハンドラーをメニューと同じに呼ぶ
                Assert.False(Main.MenuItem_Chinka.Visible)
                ' Leaving the field formats the entry to three decimals, so "0.3" comes back as
                ' "0.300".
                Assert.Equal("0.300", Settle("0.3"))
                ' Each level drops by 0.3: 3.5 → 3.2, 2.0 → 1.7, -10 → -10.3 and -8 → -8.3,
                ' compared to 6 decimal places.
                Assert.Equal(3.2, Blgdata.Kihon.Jobu_Up, 6)
                Assert.Equal(1.7, Blgdata.Kihon.Jobu_Dw, 6)
                Assert.Equal(-10.3, Blgdata.Kihon.F_Suishin, 6)
                Assert.Equal(-8.3, Blgdata.Kihon.B_Suishin, 6)
                With Pile(2).KRow(1)
                    ' -12.0 - 0.3 = -12.3, 1.0 - 0.3 = 0.7 and 0.5 - 0.3 = 0.2.
                    Assert.Equal(-12.3, .Doso.Hyoko(1), 6)
                    Assert.Equal(0.7, .Fsk(0).LvHe(0), 6)
                    Assert.Equal(-5.0, .Fsk(0).LvHe(1), 6)      ' 地表面基準の標高は動かない
                    Assert.Equal(0.2, .Hky.Hyoko(0), 6)
                End With
                Assert.Equal("3.200", Main.Txt_gm0003.Text)
                Assert.Equal(-1, FState.CAL)
            End Sub)
    End Sub

    ' 取り込んだ桟橋（.pr3）は法線直角方向一列でも入り、その杭の土層も沈下で下がる
    <Fact>
    Public Sub SettlementLowersPileLevelsOfOneRowImport()
        ' The .pr3 file is written before Run starts, so the import inside reads a finished file.
        Dim file As String = Path.Combine(WorkDir("SettleOneRow"), "onerow.pr3")
        FileTests.WritePr3(file, "一列の桟橋", 0, 1)
        Run(Sub()
                NewProject()
                ' A return of 0 from the import is taken as success; Set_FileOpen_Form(1) then
                ' loads the data into the main form, whose title ends with the file name without
                ' extension.
                Assert.Equal(0, CInt(File_Open_Import(1, file)))
                Main.Set_FileOpen_Form(1)
                Pump()
                Assert.EndsWith(" - onerow", Main.Text)
                ' The imported pier has two piles in one direction and one in the other, which is
                ' the one-row case this test covers.
                Assert.Equal({2, 1}, Blgdata.Kihon.KuiCount)
                Assert.Equal(1, Kui_P(1))
                Assert.Equal(7, Blgdata.KuiSun.KuiUme)      ' 杭の行を読み終えて揃っている
                ' The soil level is set after the import so that the import's own values cannot
                ' overwrite it before settlement.
                Pile(2).KRow(1).Doso.Np = 1 : Pile(2).KRow(1).Doso.Hyoko(1) = -12.0
                Settle("0.3")
                Assert.Equal(-12.3, Pile(2).KRow(1).Doso.Hyoko(1), 6)
            End Sub)
    End Sub

    ''' <summary>沈下量の画面に値を入れ、入力欄を離れて（整えられた値を返す）OK を押す。</summary>
    Private Function Settle(ByVal value As String) As String
        Dim shown As String = Nothing, entered As String = Nothing
        ' The Dialog hook receives the settlement form once it is shown; it fills the field, runs
        ' Leave to get the formatted text, and presses OK.
        Dialog = Sub(f)
                     Dim c = CType(f, frmChinka)
                     shown = c.Text
                     c.Txt_gm0000.Text = value
                     Click(c, "Txt_gm0000_Leave")
                     entered = c.Txt_gm0000.Text
                     c.Bt_OK.PerformClick()
                 End Sub
        Try
            Click(Main, "MenuItem_Chinka_Click")
        Finally
            ' The hook is cleared in every case so that a later dialog in another test is not
            ' driven by it.
            Dialog = Nothing
        End Try
        Assert.Equal("沈下量の設定", shown)
        Return entered
    End Function

    ''' <summary>
    ''' この試験のデスクトップ：xdg-mime は文書にもページにも viewer.desktop を答え（viewer でなければ何も答えない）、
    ''' その xdg-open は開いたものを opened に一行ずつ書く。シェルの代わり（stubs/shell32）はこれを使う。
    ''' </summary>
    Private Sub OnDesktop(ByVal viewer As Boolean, ByVal body As Action(Of String))
        ' Makes a scratch desktop: a .desktop entry plus two shell scripts that take the place of
        ' xdg-mime and xdg-open.
        Dim d = WorkDir("desktop")
        Directory.CreateDirectory(d & "/applications")
        File.WriteAllText(d & "/applications/viewer.desktop", "[Desktop Entry]" & vbLf & "Exec=xdg-open %u" & vbLf)
        File.WriteAllText(d & "/xdg-mime", "#!/bin/sh" & vbLf & If(viewer, "echo viewer.desktop", "exit 1") & vbLf)
        File.WriteAllText(d & "/xdg-open", "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & d & "/opened""" & vbLf)
        ' WriteAllText creates files that cannot be run, so both scripts are made executable
        ' before PATH points at them.
        Process.Start("chmod", "+x """ & d & "/xdg-mime"" """ & d & "/xdg-open""").WaitForExit()
        Dim path0 = Environment.GetEnvironmentVariable("PATH"), data0 = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        ' Putting d first in PATH makes these scripts shadow any real ones, and XDG_DATA_HOME lets
        ' the applications folder be found; both are restored afterwards.
        Environment.SetEnvironmentVariable("PATH", d & ":" & path0)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", d)
        Try
            body(d & "/opened")
        Finally
            Environment.SetEnvironmentVariable("PATH", path0)
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", data0)
        End Try
    End Sub

    ''' <summary>opened に n 行書かれるのを待つ（開くプログラムはシェルから切り離されて走る）。</summary>
    Private Function WaitOpened(ByVal file As String, ByVal n As Integer) As String()
        ' Polls for up to 30 seconds and pumps messages between checks; it returns whatever lines
        ' exist, or an empty array, so a shortfall shows up in the caller's asserts.
        Dim t As Date = Now.AddSeconds(30)
        Do While Now < t AndAlso Not (IO.File.Exists(file) AndAlso IO.File.ReadAllLines(file).Length >= n)
            Pump(100)
        Loop
        Return If(IO.File.Exists(file), IO.File.ReadAllLines(file), New String() {})
    End Function

    ' ジョブ23：操作説明・商品概説は PDF を、画面のヘルプボタンはブラウザで操作説明のそのページを、
    ' FAQ・ユーザーページはそのアドレスを開く。バージョン情報は名前と版を示す
    <Fact>
    Public Sub HelpOpensManualsPagesAndTheAboutBox()
        Run(Sub()
                ' The help program path and the user ID and password are global, so they are saved
                ' here and restored in the Finally below.
                Dim exe0 = Msg_Lst.HlpEXE, id0 = g_UserID, pw0 = g_UserPass
                OnDesktop(True, Sub(opened)
                                    Try
                                        ' index.html resolves through the scratch desktop, so
                                        ' whatever opens it also goes through the recording
                                        ' xdg-open.
                                        Msg_Lst.HlpEXE = Msg_Lst.FindExecutableFile("index.html")
                                        ' The space in the ID and the & in the password check how
                                        ' each value is encoded in the login link.
                                        g_UserID = "u 1" : g_UserPass = "p&w"
                                        Click(Main, "MenuItem_HelpM_Click")
                                        Click(Main, "MenuItem_HelpN_Click")
                                        Click(Main, "Bt_Help0000_Click", Main.Bt_Help0001)
                                        Click(Main, "MenuItem_FAQ_Click")
                                        Click(Main, "MenuItem_User_Page_Click")
                                        ' Waits for five lines, one for each of the five clicks
                                        ' above.
                                        Dim got = WaitOpened(opened, 5)
                                        Assert.Contains("操作説明.pdf", got)
                                        Assert.Contains("商品概説.pdf", got)
                                        ' The page link is a file URI whose local path must be the
                                        ' manual in PCJ_PATH, with #page=28 appended.
                                        Assert.Contains(got, Function(l) l.EndsWith("#page=28") AndAlso New Uri(l).LocalPath = Path.Combine(PCJ_PATH, "操作説明.pdf"))
                                        Assert.Contains("https://www.vendor.example/products/k20/faq.htm", got)
                                        ' The ID appears percent-encoded ("u 1" → "u%201"); the
                                        ' next assertion checks that neither the encoded password
                                        ' nor a PassWord parameter is sent.
                                        Assert.Contains("https://license.vendor.example/user/login.jsp?imp_Login_ID=u%201", got)
                                        Assert.DoesNotContain(got, Function(l) l.Contains("p%26w") OrElse l.Contains("PassWord"))
                                        Assert.True(IO.File.Exists(Path.Combine(PCJ_PATH, "操作説明.pdf")))
                                        Assert.True(IO.File.Exists(Path.Combine(PCJ_PATH, "商品概説.pdf")))
                                    Finally
                                        Msg_Lst.HlpEXE = exe0 : g_UserID = id0 : g_UserPass = pw0
                                    End Try
                                End Sub)
                Dim about As String = Nothing
                Dialog = Sub(f)
                             Dim a = CType(f, frmAbout)
                             ' Name and version are joined with "/" so that one assertion checks
                             ' both labels.
                             about = a.Lbl_Name.Text & "/" & a.Lbl_Ver.Text
                             a.Bt_OK.PerformClick()
                         End Sub
                Try
                    Click(Main, "MenuItem_HelpV_Click")
                Finally
                    Dialog = Nothing
                End Try
                Assert.Equal("PC横桟橋上部工3/Ver 4.0.2", about)
            End Sub)
    End Sub

    ' PDF を開くプログラムがなければ、プログラム自身の「アプリケーションが見つかりません」
    <Fact>
    Public Sub HelpWithoutAViewerSaysSo()
        Run(Sub()
                Messages.Clear()
                ' With viewer False the xdg-mime script exits 1, so no program is found and the
                ' application reports this itself.
                OnDesktop(False, Sub(opened) Click(Main, "MenuItem_HelpM_Click"))
                Pump()
                Assert.Equal({"メッセージ:pdfファイルに関連づけられたアプリケーションが見つかりません"}, Messages)
            End Sub)
    End Sub

    ' ジョブ24：更新履歴は AutoVerUp.inf の7行目のページを開き、最新バージョンの確認は保存を尋ねてから
    ' 更新プログラムを待つ。起動時チェックの印を入れると、起動（主画面の表示）でも同じ確認を行う
    <Fact>
    Public Sub VersionMenusOpenHistoryRunTheUpdaterAndCheckAtStart()
        Run(Sub()
                OnDesktop(True, Sub(opened)
                                    Click(Main, "MenuItem_RevRec_Click")
                                    ' The history page is opened with exactly one argument,
                                    ' index.html.
                                    Assert.Equal({"index.html"}, WaitOpened(opened, 1))
                                End Sub)
                ' The same handler toggles the start-up check, so it is clicked once here and once
                ' more in the Finally to switch it back off.
                Click(Main, "MenuItem_NewVer_Click")
                Assert.True(Main.MenuItem_NewVer.Checked)
                Messages.Clear()
                ' Marking the data as changed makes both the update menu and the Shown event ask
                ' about saving first.
                FState.Dirty = -1
                Dialog = Sub(f) f.Close()      ' 「はい」なら名前を付けて保存を取り消す
                Try
                    Click(Main, "MenuItem_Update_Click")
                    Click(Main, "frmMain_Shown")
                Finally
                    Dialog = Nothing
                    FState.Dirty = 0
                    Click(Main, "MenuItem_NewVer_Click")
                End Try
                Dim ask = "保存確認:現在開いているデータは更新されています。" & vbCr & "保存しますか？"
                ' Two identical prompts: one from the update menu and one from frmMain_Shown,
                ' because the start-up check is on.
                Assert.Equal({ask, ask}, Messages)
                Assert.True(Main.Visible)
            End Sub)
    End Sub

    ''' <summary>主画面の FormClosing を閉じる操作と同じ引数で呼ぶ（主画面は試験全体で一つなので Close は呼ばない）。</summary>
    Private Function Closing() As Boolean
        ' Cancel starts as False; the handler sets it to True to keep the form open, and Closing
        ' returns it.
        Dim e As New FormClosingEventArgs(CloseReason.UserClosing, False)
        Dialog = Sub(f) f.Close()
        Try
            Click2(Main, "frmMain_FormClosing", e)
        Finally
            Dialog = Nothing
        End Try
        Return e.Cancel
    End Function

    ' ジョブ25：変更のあるデータを閉じると保存を尋ね、キャンセルなら閉じない
    <Fact>
    Public Sub ClosingChangedDataAsksAndCancelKeepsItOpen()
        Run(Sub()
                Messages.Clear()
                FState.Dirty = -1
                ' Queues the reply to the save prompt, so the dialog answers Cancel and closing is
                ' stopped.
                Answers.Enqueue(DialogResult.Cancel)
                Try
                    Assert.True(Closing())
                Finally
                    FState.Dirty = 0
                End Try
                Assert.Equal({"保存確認:現在開いているデータは更新されています。" & vbCr & "保存しますか？"}, Messages)
                ' FLG_DrawHoroLngth must stay 0 when closing is cancelled.
                Assert.Equal(0, FLG_DrawHoroLngth)
            End Sub)
    End Sub

    ' 変更がなければ（またはライセンスの状態が -1 なら）尋ねずに閉じる
    <Fact>
    Public Sub ClosingAsksNothingWhenUnchangedOrOutsideTheLicence()
        Run(Sub()
                NewProject()
                Messages.Clear()
                FState.Dirty = 0
                ' Unchanged data closes without a prompt; then changed data with SP_MODE = -1 also
                ' closes without one, and both values are restored in the Finally.
                Assert.False(Closing())
                Dim sp0 = SP_MODE
                Try
                    FState.Dirty = -1 : SP_MODE = -1
                    Assert.False(Closing())
                Finally
                    SP_MODE = sp0 : FState.Dirty = 0
                End Try
                Assert.Empty(Messages)
            End Sub)
    End Sub

    Private Sub Click2(ByVal target As Object, ByVal handler As String, ByVal e As EventArgs)
        ' Finds a non-public instance handler by name and calls it with the target as sender and
        ' the given arguments, for handlers that need typed arguments such as MouseEventArgs or
        ' FormClosingEventArgs; a wrong name makes GetMethod return Nothing and the call throw.
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {target, e})
    End Sub

End Class

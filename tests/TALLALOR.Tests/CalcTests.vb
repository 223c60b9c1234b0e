Imports System.Reflection

' ジョブ17 計算、18 結果表示、19 印刷。計算と印刷はライセンスチェックの先から試す（テストが SP_MODE = 1 にする）。
' 入力は Data/TwoRows.pc3：杭は法線平行・直角とも二列、荷重ケース（組合せ）は終局・使用とも二つ。プログラムが保存したもの。
Public Class CalcTests

    Private Shared ReadOnly Project As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TestData", "TwoRows.pc3")

    ''' <summary>プロジェクトを開いて .pcz に保存し、開き直す（保存は「名前を付けて保存」、開くのは最近使ったファイルと同じ手順）。</summary>
    Private Shared Function OpenSaved(ByVal name As String) As String
        Dim pcz As String = Path.Combine(WorkDir(name), "TwoRows.pcz")
        Answers.Clear()
        Dialog = Sub(f) If Not TypeOf f Is ProgressDialog Then f.Close() ' 保存の確認に「はい」が押されたら、名前を付けて保存を取り消す
        Click(Main, "MenuItem_New_Click")
        File_Open(1, Project)
        Main.Set_FileOpen_Form(0)
        File_SaveData(pcz, 1, 0)
        File_Open(1, pcz)
        Main.Set_FileOpen_Form(0)
        Return pcz
    End Function

    ''' <summary>ライセンスチェックが通した所から body を実行する。</summary>
    Private Shared Sub Licensed(ByVal body As Action)
        ' The previous SP_MODE is restored in Finally, even if body throws. A test that never
        ' calls Licensed therefore sees whatever value the program itself set, which
        ' CalculateAndPrintStopAtTheLicenceCheck relies on when it expects a negative value.
        Dim was As Integer = SP_MODE
        SP_MODE = 1
        Try
            body()
        Finally
            SP_MODE = was
        End Try
    End Sub

    ''' <summary>計算を実行し、開いた結果画面（frmRslt）は閉じる。</summary>
    Private Shared Sub Calculate()
        ' Every form except ProgressDialog is closed as soon as it is shown. The frmRslt that
        ' follows a successful calculation therefore closes at once and the click can return,
        ' while the progress dialog is left alone.
        Dialog = Sub(f) If Not TypeOf f Is ProgressDialog Then f.Close()
        Licensed(Sub() Click(Main, "MenuItem_RunCal_Click"))
    End Sub

    ''' <summary>
    ''' GetField returns Nothing for a name that is missing or not a non-public instance field. The
    ''' chained GetValue then throws NullReferenceException, so a renamed field makes the test fail
    ''' rather than pass silently.
    ''' </summary>
    Private Shared Function Member(ByVal o As Object, ByVal name As String) As Object
        Return o.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(o)
    End Function

    ''' <summary>
    ''' The private method is invoked with exactly (sender, e), the way the form's own event wiring
    ''' would call it. It only fits handlers with that two-parameter shape.
    ''' </summary>
    Private Shared Sub Handler(ByVal o As Object, ByVal name As String, ByVal sender As Object, ByVal e As EventArgs)
        o.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(o, {sender, e})
    End Sub

    ''' <summary>
    ''' Flattens the grid row by row, left to right, into one comma-joined string, so whole grid
    ''' contents can be compared before and after an edit. A cell whose value is Nothing adds only
    ''' an empty slot between commas.
    ''' </summary>
    Private Shared Function Cells(ByVal g As DataGridView) As String
        Return String.Join(",", g.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).Select(Function(c) CStr(c.Value)))
    End Function

    <Fact>
    Public Sub CalculateRunsTheEnginesOnASavedProjectAndShowsTheirResults()
        Run(Sub()
                OpenSaved("calc")
                ' Take(2) limits the check to the first two entries, the parallel and
                ' perpendicular counts, which must both be 2 for the loaded file.
                Assert.Equal({2, 2}, Blgdata.Kihon.KuiCount.Take(2))
                Dim shown As String = Nothing
                Dim list As Boolean
                ' Both the title and the visibility of frmRTList are captured at the moment
                ' frmRslt appears. The form is then closed so the calculation click can return.
                Dialog = Sub(f)
                             If TypeOf f Is frmRslt Then
                                 shown = f.Text
                                 list = Global.TALLALOR.My.MyProject.Forms.frmRTList.Visible
                                 f.Close()
                             End If
                         End Sub
                Licensed(Sub() Click(Main, "MenuItem_RunCal_Click"))

                Assert.Equal("計算結果", shown)
                Assert.True(list)
                Assert.True(Main.Enabled)
                ' エンジン（PCCreateData・PCEffect・PCExamine）の出力をプログラムが読んでいる
                Assert.Equal(0, Read_Cal_FLG("CEK_FLG"))
                Assert.Equal(0, Read_Cal_FLG("CAL_FLG"))
                Assert.Equal(0, Read_CalShgn())
                ' In both arrays the third entry is the sum of the first two: 6 + 1 = 7 here and 4
                ' + 1 = 5 on the next line.
                Assert.Equal({6, 1, 7}, Syk.np)         ' 主桁：支点部 2 支点 × 3、支間部 1
                Assert.Equal({4, 1, 5}, Uke.np)         ' 受梁：支点部 2 杭 × 左右、支間部 1
                Assert.True(Syk.jbp(0).Hr(0).Skg.m_dMud(1) > 0)
                Assert.True(File.Exists(Path.Combine(PCJ_PATH, "Rslt_Data_Syk.csv")))   ' Print_RsltData
                Assert.True(File.Exists(Path.Combine(PCJ_PATH, "Rslt_Data_khn.csv")))   ' Print_Rslt_Khn
            End Sub)
    End Sub

    <Fact>
    Public Sub CalculateChecksConcreteFatigueOfTheGirderUnderANegativeMoment()
        Run(Sub()
                OpenSaved("fatigue")
                Calculate()
                Assert.True(Syk.jbp(0).Hr(0).Sks.m_dMhhg(0) < 0)         ' 支点部の変動モーメントは負
                Assert.True(Syk.jbp(0).Hr(0).Skg.hgSgFcrd(0, 0) > 0)     ' 疲労の照査値は 0 にならない
            End Sub)
    End Sub

    <Fact>
    Public Sub CalculateListsAMissingDimensionInTheErrorWindow()
        Run(Sub()
                Dialog = Sub(f) f.Close()
                Click(Main, "MenuItem_New_Click")       ' 上部工の延長・幅が 0 のまま
                ' CAL_DATA is deleted first, so its absence after the run (checked below) shows
                ' that nothing recreated it.
                File.Delete(Path.Combine(PCJ_PATH, "CAL_DATA"))
                Licensed(Sub() Click(Main, "MenuItem_RunCal_Click"))

                Dim er As frmError = Global.TALLALOR.My.MyProject.Forms.frmError
                Assert.True(er.Visible)
                Assert.Equal("横桟橋の上部工の寸法が入力されていません", er.Lbl_ErMsg.Text)
                Assert.Equal("基本条件　－　条件その１", er.Lst_ErPos.Items(0))
                Assert.False(File.Exists(Path.Combine(PCJ_PATH, "CAL_DATA")))            ' エンジンは起動されない
                ' The error window is left visible by the failed run, so it is closed here.
                er.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub CalculateAndPrintStopAtTheLicenceCheck()
        Run(Sub()
                Dialog = Sub(f) f.Close()
                Click(Main, "MenuItem_New_Click")
                ' PCJ_WIN.CAL is deleted before the clicks, so any write by either menu handler
                ' would show up as the file reappearing.
                Dim cal As String = Path.Combine(PCJ_PATH, "PCJ_WIN.CAL")
                File.Delete(cal)
                ' Messages is cleared after New, so only messages raised by the two clicks are
                ' counted.
                Messages.Clear()
                ' These clicks are not wrapped in Licensed, so SP_MODE keeps the program's own
                ' value, which the assert below expects to be negative.
                Click(Main, "MenuItem_RunCal_Click")
                Click(Main, "MenuItem_Print_Click")
                Assert.True(SP_MODE < 0)
                Assert.False(File.Exists(cal))          ' どちらもチェックで戻り、何も書かない
                Assert.Empty(Messages)                  ' 断りは起動時の一度だけ
            End Sub)
    End Sub

    <Fact>
    Public Sub ShowResultsReopensASavedCalculationAndTheMainGirderEditRecomputes()
        Run(Sub()
                Dim pcz As String = OpenSaved("show")
                Calculate()
                ' The calculation is written back into the same .pcz and then reopened after New.
                ' The results shown afterwards therefore come from the file and not from the state
                ' left in memory.
                File_SaveData(pcz, 1, 0)                 ' 計算結果ごと保存
                Click(Main, "MenuItem_New_Click")
                File_Open(1, pcz)
                Main.Set_FileOpen_Form(0)

                Dim before, after, count As String
                Dim grids As New List(Of String)
                Dim done, listOn, front As Boolean
                Dim list As frmRTList = Global.TALLALOR.My.MyProject.Forms.frmRTList
                Dialog = Sub(f)
                             ' The handler acts only once, guarded by done, and only when
                             ' frmResult is shown while frmRTList is already visible. Any other
                             ' form that passes through here is ignored.
                             If done OrElse Not TypeOf f Is frmRslt OrElse Not list.Visible Then Exit Sub
                             done = True
                             ' 検討結果一覧は結果画面のモーダルループに無効にされていない（Mono の XplatUI が窓の状態を持つ）
                             listOn = CBool(GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("IsEnabled", BindingFlags.Static Or BindingFlags.NonPublic).Invoke(Nothing, {list.Handle}))
                             ' 主桁の画面で、GridofTK_Sk00 の下側の PC 鋼材本数を 10 本から 13 本に変える
                             CType(Member(f, "ToolBt"), ToolStripButton())(2).Checked = True
                             ' Index 0 of the girder grid array and element (0, 0) of the
                             ' two-dimensional result-grid array are the ones inspected.
                             Dim sk = CType(Member(f, "GridofTK_Sk"), AEC_GRID())(0)
                             Dim gnk = CType(Member(f, "GridofGnk_Sk"), AEC_GRID(,))
                             before = Cells(gnk(0, 0))
                             ' The DataGridView indexer is (column, row), so sk(1, 1) is column 1
                             ' of row 1. CurrentCell is set first so the double-click handler
                             ' works on that cell.
                             sk.CurrentCell = sk(1, 1)
                             Handler(f, "GridofTK_Sk_CellDoubleClick", sk, New DataGridViewCellEventArgs(1, 1))
                             Dim cmb = CType(Member(f, "Cmb_EdtSk"), AEC_ComboBox(,))(0, 0)
                             ' If the edit combo never appears, front stays False and the count
                             ' keeps its old value. The asserts for front and count then fail
                             ' instead of the handler throwing.
                             If cmb.Visible Then
                                 ' GetChildAtPoint returns the topmost child at a point 2 px
                                 ' inside the combo's corner. If the grid covered the combo, the
                                 ' grid would be returned instead.
                                 front = cmb.Parent.GetChildAtPoint(cmb.Location + New Size(2, 2)) Is cmb    ' グリッドの上に出ている
                                 cmb.SelectedItem = ValToStr(13, "##0", 4)
                                 ' Leave is raised directly because no real focus change happens,
                                 ' and it is this handler that commits the chosen count.
                                 Handler(f, "Edt_Sk_Leave", cmb, EventArgs.Empty)
                             End If
                             count = CStr(sk(1, 1).Value)
                             after = Cells(gnk(0, 0))
                             ' All ten result grids gnk(0, 0) to gnk(0, 9) are captured, so the
                             ' NaN and Infinity check covers every one of them.
                             For j As Integer = 0 To 9
                                 grids.Add(Cells(gnk(0, j)))
                             Next
                             f.Close()
                         End Sub
                Click(Main, "MenuItem_RunDsp_Click")

                Assert.True(done)
                Assert.True(listOn)
                Assert.True(front)
                Assert.Equal("13", count)
                ' Assert.Equal on Double is exact, so the expected area is rounded with the same
                ' Marume.rnd455(…, 1) call applied to K_Apk(0) × 13.
                Assert.Equal(Marume.rnd455(khn.K_Apk(0) * 13, 1), Syk.jbp(0).PC.m_dAs(1))
                Assert.NotEqual(before, after)          ' 曲げ耐力が計算し直されている
                Assert.DoesNotContain(grids, Function(g) g.Contains("NaN") OrElse g.Contains("Infinity"))
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintWritesTheCalFileRunsThePrintProgramsAndOpensTheViewer()
        Run(Sub()
                OpenSaved("print")
                Calculate()
                Dim cal As String = Path.Combine(PCJ_PATH, "PCJ_WIN.CAL")
                File.Delete(cal)
                Dim progress As Boolean = False
                ' Or keeps progress True once any ProgressDialog has been seen, whatever forms
                ' appear after it.
                Dialog = Sub(f) progress = progress Or TypeOf f Is ProgressDialog
                ' 帳票ビューアー（別プロセス）が開いたら、その引数を控えて閉じる
                Dim viewer As String = Nothing
                Dim printed As Boolean = False
                ' The watcher polls until printed turns True. printed is set only after the print
                ' click returns, so the watcher cannot wait forever when no viewer starts. Join
                ' then makes the viewer value written by that thread safe to read.
                Dim watch As New Threading.Thread(Sub() viewer = CloseViewer(Function() printed))
                watch.Start()
                Licensed(Sub() Click(Main, "MenuItem_Print_Click"))
                printed = True
                watch.Join()

                Assert.True(File.Exists(cal))
                Assert.True(progress)
                ' EndsWith is used because the recorded command line begins with the viewer's full
                ' executable path.
                Assert.EndsWith("VIEWAEC2007.exe /NotEdit /PDTOPEN", viewer)
            End Sub)
    End Sub

    <Fact>
    Public Sub ShowResultsAndPrintSayNothingIsCalculatedYet()
        Run(Sub()
                Dialog = Sub(f) If Not TypeOf f Is ProgressDialog Then f.Close()
                Click(Main, "MenuItem_New_Click")
                Messages.Clear()
                ' The results menu is clicked without Licensed and Print with it. Each shows the
                ' same notice once, hence one distinct text and a count of 2.
                Click(Main, "MenuItem_RunDsp_Click")
                Licensed(Sub() Click(Main, "MenuItem_Print_Click"))
                Assert.Equal({"注意:計算が実行されておりません" & vbCr & "計算を行ってから帳票印刷を行って下さい"}, Messages.Distinct())
                Assert.Equal(2, Messages.Count)
                Assert.False(Global.TALLALOR.My.MyProject.Forms.frmRslt.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub UltimateMomentOfAHeavilyReinforcedBeamTakesTheSteelStressFromItsStrain()
        Run(Sub()
                ' 幅 1000、有効高さ 1000、鉄筋 30000 mm² の受梁（Fcd 20、Fyd 345、Es 200000）。鉄筋を降伏させた釣合いでは
                ' 鉄筋のひずみが降伏ひずみに届かないので、鉄筋の力は Es·εcu·(d − x)/x から求め直す
                Dim fyd As Double = khn.m_dFyd(0), fcd As Double = khn.m_dFcd(0, 0), es As Double = khn.Ess
                Try
                    khn.m_dFyd(0) = 345 : khn.m_dFcd(0, 0) = 20 : khn.Ess = 200000
                    Dim uk As New Hri_Shgn_Data
                    uk.Init()
                    ' m_dy(0) = 1000 is the effective depth d that reappears as the 1000 in (1000
                    ' − x) on the check below.
                    uk.m_db = 1000 : uk.m_dbr = 1000 : uk.m_dh = 1100 : uk.m_dy(0) = 1000 : uk.mdAs(0) = 30000
                    Dim x, mu, tps As Double
                    Cal_HR.Cal_revT_Mud(uk, 0, 1.0, x, mu, tps)

                    ' The yield force is 30000 × 345 / 1000 = 10350. tps must come out below that.
                    Assert.True(tps < 30000 * 345 / 1000.0)  ' 降伏した時の力より小さい
                    ' The expected force is As·Es·(d − x)/x·εcu / 1000, with x taken from the
                    ' call. The program's result must be within ±1 % of it.
                    Dim t As Double = 30000 * 200000.0 * (1000 - x) / x * khn.m_dEpsu / 1000.0
                    Assert.InRange(tps, t * 0.99, t * 1.01)
                Finally
                    khn.m_dFyd(0) = fyd : khn.m_dFcd(0, 0) = fcd : khn.Ess = es
                End Try
            End Sub)
    End Sub

    ''' <summary>
    ''' この試験プロセスが起動した帳票ビューアーを待ち、そのコマンド行を返して終わらせる（印刷が先に戻れば Nothing）。
    ''' </summary>
    Private Shared Function CloseViewer(ByVal printed As Func(Of Boolean)) As String
        ' The current process id is used to pick out only viewers started by this test process.
        Dim self As Integer = Process.GetCurrentProcess().Id
        Do Until printed()
            ' Every /proc entry whose name is all digits is a process id. This scan only works
            ' where /proc exists.
            For Each d In Directory.GetDirectories("/proc").Where(Function(p) Path.GetFileName(p).All(AddressOf Char.IsDigit))
                Try
                    ' cmdline separates arguments with NUL characters, so they are joined with
                    ' spaces to give a readable command line.
                    Dim cmd As String = File.ReadAllText(Path.Combine(d, "cmdline")).Replace(ChrW(0), " ").Trim()
                    Dim stat As String = File.ReadAllText(Path.Combine(d, "stat"))
                    ' stat reads "pid (comm) state ppid …". Cutting two characters past the last
                    ' ")" also copes with a comm that itself contains ")", and field 1 after the
                    ' split is the parent id.
                    Dim parent As Integer = CInt(stat.Substring(stat.LastIndexOf(")"c) + 2).Split(" "c)(1))
                    If parent = self AndAlso cmd.Contains("VIEWAEC2007") Then
                        Process.GetProcessById(CInt(Path.GetFileName(d))).Kill()
                        Return cmd
                    End If
                Catch ex As Exception
                End Try
            Next
            Threading.Thread.Sleep(100)
        Loop
        ' Nothing is returned when printing finished before a matching viewer was found.
        Return Nothing
    End Function

End Class

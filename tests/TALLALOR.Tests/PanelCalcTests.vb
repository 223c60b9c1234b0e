' ジョブ13〜16：計算条件（パネル8）、組合せ（9）、影響線（10）、限界状態（11）
' どのテストも新規作成から、延長・幅と杭の列数（法線平行 2、法線直角 3）を基本条件に入れて始める。
Public Class PanelCalcTests

    ''' <summary>
    ''' Shortcut to the My.Forms default instances, so every test reads and drives the same panel
    ''' form objects from one test to the next.
    ''' </summary>
    Private Shared ReadOnly Property Frm As Global.TALLALOR.My.MyProject.MyForms
        Get
            Return Global.TALLALOR.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Each test starts from a fresh project through the New menu handler. The later checks rely on
    ''' the counts typed here: 2 in Txt_gm0010 and 3 in Txt_gm0011 show up as two entries in
    ''' Cmb_gm0800 and three visible columns in the pile driving grid.
    ''' </summary>
    Private Shared Sub NewProjectWithPiles()
        Click(Main, "MenuItem_New_Click")
        Type(Main, Main.Txt_gm0001, "20")
        Type(Main, Main.Txt_gm0002, "10")
        Type(Main, Main.Txt_gm0010, "2")
        Type(Main, Main.Txt_gm0011, "3")
    End Sub

    ' ツールバーのボタンを押す（パネルを離れるとき、前のパネルの入力が読まれる）
    Private Shared Sub ShowPanel(ByVal n As Integer)
        ' Checking the toolbar button is what switches panels. Pump(100) is called before
        ' returning, so the switch has been processed before the caller asserts anything.
        Main.ToolBt(n).Checked = True
        Pump(100)
    End Sub

    ' セルを編集して確定する
    Private Shared Sub Edit(ByVal g As DataGridView, ByVal c As Integer, ByVal r As Integer, ByVal s As String)
        ' BeginEdit works on the current cell, so that cell is set first. EndEdit commits through
        ' the grid's own end-of-edit handling, which is what rejects the "abc" entry in the copy
        ' test.
        g.CurrentCell = g(c, r)
        g.BeginEdit(True)
        g.EditingControl.Text = s
        g.EndEdit()
    End Sub

    ' チェック欄をクリックする
    Private Shared Sub ClickCell(ByVal g As DataGridView, ByVal c As Integer, ByVal r As Integer)
        ' Calls AEC_GRID's non-public OnCellClick by reflection with the column and row, so the
        ' grid's own tick handling runs without a real mouse click. The grid passed in must be an
        ' AEC_GRID, or Invoke throws.
        GetType(AEC_GRID).GetMethod("OnCellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(g, New Object() {New DataGridViewCellEventArgs(c, r)})
    End Sub

    ' ファイルの画面にファイル名を入れて確定する
    Private Shared Sub FileDialog(ByVal handler As String, ByVal file As String)
        ' The hook fills the first combo box that is not a drop-down list and presses the dialog's
        ' accept button. First throws if no such box exists. The hook is cleared after Click
        ' returns, so a later dialog is not answered the same way.
        Dialog = Sub(d)
                     d.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = file
                     CType(d.AcceptButton, Button).PerformClick()
                 End Sub
        Click(Main, handler)
        Dialog = Nothing
    End Sub

    ' 図の中で、赤・緑・青がそれぞれ強い(1)・弱い(0)・中ほど(2)の画素の数。例 "101" はマゼンタ系
    Private Shared Function Pixels(ByVal pic As PictureBox, ByVal rgb As String) As Integer
        ' Each channel falls into one of three bands: above 200 is "1", below 50 is "0", and 50 to
        ' 200 is "2". For example, a pixel (230, 20, 240) gives "101". pic.Image must be a Bitmap,
        ' or CType throws.
        Dim bmp = CType(pic.Image, Bitmap)
        Dim lv = Function(v As Integer) If(v > 200, "1"c, If(v < 50, "0"c, "2"c))
        Dim n As Integer
        For x = 0 To bmp.Width - 1
            For y = 0 To bmp.Height - 1
                Dim c = bmp.GetPixel(x, y)
                If New String({lv(c.R), lv(c.G), lv(c.B)}) = rgb Then n += 1
            Next
        Next
        Return n
    End Function

    ' ジョブ13：選択肢、杭列ごとの打設条件、杭本数の直接入力（frmKuiNum）がパネルを離れると Blgdata に入り、戻ると表示される
    <Fact>
    Public Sub CalcConditionsKeepOptionsPileDrivingDataAndPileCounts()
        Run(Sub()
                NewProjectWithPiles()
                ShowPanel(8)
                Dim f = Frm.FrmM_CalJkn
                Dim g = f.GridofKuiSeko
                f.Opt_gm0801.Checked = True
                f.Opt_gm0881.Checked = True
                Assert.True(f.Pnl_gm0801.Enabled)
                f.Chk_gm0805.Checked = True
                Assert.Equal(2, f.Cmb_gm0800.Items.Count)
                Assert.Equal(3, g.Columns.Cast(Of DataGridViewColumn)().Count(Function(c) c.Visible))
                ' Row 10 in columns 0 and 2 later reads back as Pile(1).KRow(1).Seko.s(0) = 12.5
                ' and KRow(3).Seko.s(0) = 30. Here grid column c lands in KRow(c+1), and row 10
                ' lands in s(0).
                Edit(g, 0, 10, "12.5")
                Edit(g, 2, 10, "30")
                ' Switching Cmb_gm0800 to index 1 reloads the grid for the second pile row, which
                ' still shows 0.0. The "7" typed next therefore ends up in Pile(2).KRow(1), while
                ' the 12.5 stays with Pile(1).
                f.Cmb_gm0800.SelectedIndex = 1
                Assert.Equal("0.0", g(0, 10).Value)
                Edit(g, 0, 10, "7")

                f.Opt_gm0819.Checked = True
                Assert.True(f.Btn_gm0800.Enabled)
                Dim shown As String = ""
                ' The hook records the visible first-column values of frmKuiNum before overwriting
                ' rows 0 and 1 with 2.5 and 3. The test can then check both the defaults shown and
                ' the values stored as the first two KSHH entries.
                Dialog = Sub(d)
                             Dim k = CType(d, frmKuiNum).GridofKuiNum
                             shown = String.Join(",", k.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).Select(Function(r) r.Cells(0).Value))
                             k(0, 0).Value = "2.5"
                             k(0, 1).Value = "3"
                             CType(d, frmKuiNum).Bt_OK.PerformClick()
                         End Sub
                Click(f, "Btn_gm0800_Click")
                Dialog = Nothing
                Assert.Equal("1.000,1.000", shown)
                ' After the modal dialog closes, the main window must be enabled again.
                Assert.True(Main.Enabled)

                ' The Blgdata assertions come only after this switch, because panel 8's input is
                ' stored on leaving it.
                ShowPanel(9)
                Assert.Equal(1, Blgdata.Cal.KuiTop)
                Assert.Equal(2, Blgdata.Cal.KuiBne)
                Assert.Equal(1, Blgdata.Cal.sw_KuiNm)
                Assert.Equal({2.5, 3.0}, Blgdata.Cal.KSHH.Take(2))
                Assert.Equal(12.5, Pile(1).KRow(1).Seko.s(0))
                Assert.Equal(30.0, Pile(1).KRow(3).Seko.s(0))
                Assert.Equal(7.0, Pile(2).KRow(1).Seko.s(0))

                ' Returning to the panel redisplays the stored data. Cmb_gm0800 is back at index
                ' 1, so the grid shows the second pile row's 7, formatted to one decimal.
                ShowPanel(8)
                Assert.True(f.Opt_gm0801.Checked)
                Assert.Equal(1, f.Cmb_gm0800.SelectedIndex)
                Assert.Equal("7.0", g(0, 10).Value)
            End Sub)
    End Sub

    ' 打設条件のコピーは確認してから（「いいえ」なら他の杭列はそのまま）。数値でない値は受け付けない
    <Fact>
    Public Sub PileDrivingCopyAsksFirstAndGridRefusesLetters()
        Run(Sub()
                NewProjectWithPiles()
                ShowPanel(8)
                Dim f = Frm.FrmM_CalJkn
                Dim g = f.GridofKuiSeko
                f.Opt_gm0881.Checked = True
                f.Chk_gm0805.Checked = True
                ' The rejected edit leaves Err_Flg set and puts 0.0 back in the cell. The valid
                ' 8.5 typed next is the value the copy spreads.
                Edit(g, 1, 10, "abc")
                Assert.True(g.Err_Flg)
                Assert.Equal("0.0", g(1, 10).Value)
                Edit(g, 1, 10, "8.5")

                ' The value before the copy is captured so the "No" answer can be checked against
                ' it.
                Dim before As Double = Pile(2).KRow(2).Seko.s(0)
                Messages.Clear()
                ' Answers supplies the reply to the next message box. Messages records its text,
                ' and Single fails unless exactly one box appeared.
                Answers.Enqueue(DialogResult.No)
                Click(f, "Btn_gm0808_Click")
                Assert.StartsWith("データのコピー:選択している杭列での打設条件データを", Messages.Single())
                Assert.Equal(before, Pile(2).KRow(2).Seko.s(0))
                Answers.Enqueue(DialogResult.Yes)
                Click(f, "Btn_gm0808_Click")
                ' After "Yes", column 1 of the first pile row reaches Pile(2).KRow(2).Seko.s(0).
                ' This matches the column c to KRow(c+1) mapping seen in the first test.
                Assert.Equal(8.5, Pile(2).KRow(2).Seko.s(0))
            End Sub)
    End Sub

    ' ジョブ14：削除ボタンで行のチェックが消え、保存したファイルを開き直すとその行は空のまま
    <Fact>
    Public Sub DeleteButtonClearsItsRowAndTheSavedFileHoldsTheClearedRow()
        Run(Sub()
                NewProjectWithPiles()
                ShowPanel(9)
                Dim k = Frm.FrmM_KMSkju
                Dim g = k.GridofCombi00
                ' Row 1 gets ticks in columns 0 and 3, and row 2 in columns 0 and 2. Only row 1
                ' belongs to Btn_gm0001, which is passed as the sender.
                ClickCell(g, 0, 1) : ClickCell(g, 3, 1)
                ClickCell(g, 0, 2) : ClickCell(g, 2, 2)
                Click(k, "Btn_gmH000_Click", k.Btn_gmH001)
                ' Value is compared as a Boolean False, so a cell left as Nothing would fail this
                ' check.
                Assert.All(Enumerable.Range(0, g.ColumnCount), Sub(c) Assert.Equal(False, g(c, 1).Value))
                Assert.Equal(True, g(0, 2).Value)

                ' The project is saved, replaced with a new one, then reopened. The checks below
                ' therefore read data that came back from the file.
                Dim file = Path.Combine(WorkDir("panel9"), "combi.pcz")
                FileDialog("MenuItem_SaveAs_Click", file)
                Assert.True(IO.File.Exists(file))
                Click(Main, "MenuItem_New_Click")
                FileDialog("MenuItem_Open_Click", file)

                ' Joins Kke(r, 0) to Kke(r, 15) of the first KpHK entry into one string. Row 2's
                ' "1010…" matches the ticks in columns 0 and 2, so grid column c is Kke column c
                ' here.
                Dim row = Function(r As Integer) String.Join("", Enumerable.Range(0, 16).Select(Function(c) Blgdata.KpHK(0).Kke(r, c)))
                Assert.Equal("0000000000000000", row(1))
                Assert.Equal("1010000000000000", row(2))
                ShowPanel(9)
                Assert.Equal(False, g(0, 1).Value)
                Assert.Equal(True, g(2, 2).Value)
            End Sub)
    End Sub

    ' 組で選べない荷重（列 1 と 2）は、片方にチェックがある間もう片方を選べない
    <Fact>
    Public Sub CombinationRefusesTheLoadPairedWithATickedOne()
        Run(Sub()
                NewProjectWithPiles()
                ShowPanel(9)
                Dim g = Frm.FrmM_KMSkju.GridofCombi10
                ' ClickCell toggles, so the second click on (2, 3) removes that tick. After that,
                ' the same click on column 1 is accepted.
                ClickCell(g, 2, 3)
                ClickCell(g, 1, 3)
                Assert.Equal(True, g(2, 3).Value)
                Assert.Equal(False, g(1, 3).Value)
                ClickCell(g, 2, 3)
                ClickCell(g, 1, 3)
                Assert.Equal(False, g(2, 3).Value)
                Assert.Equal(True, g(1, 3).Value)
            End Sub)
    End Sub

    ' ジョブ15：開いたパネルの図は杭配置の上に描かれ、パターンの選択で影響線の図（Draw_EK）が描き直され、選択はパネルを離れると Blgdata に入る
    <Fact>
    Public Sub InfluenceLinePatternsRedrawThePreviewAndAreKept()
        Run(Sub()
                NewProjectWithPiles()
                Frm.FrmM_EksJkn.Pic_bm.Clear(Color.Black)       ' 前のテストの図を消しておく
                ShowPanel(10)
                Dim e = Frm.FrmM_EksJkn
                Dim pic = e.Pic_gm0900
                ' Counts pixels with low red and high green and blue. The redraw after stepping
                ' forward and back must give the same count.
                Dim opened = Pixels(pic, "011")         ' 開いたときの図（主桁 パターン１）は選び直した図と同じ
                ' Btn_gm1012 steps back and Btn_gm1013 steps forward, as the wrap test shows.
                ' Pressing both returns to the starting pattern.
                Click(e, "Btn_gmEkn_Click", e.Btn_gm1013)
                Click(e, "Btn_gmEkn_Click", e.Btn_gm1012)
                Assert.Equal(opened, Pixels(pic, "011"))
                ' One handler serves every pattern button and tells them apart by the sender.
                ' Btn_gm1003 sets Cmb_gm1001 to 1 and switches the drawing colours, and Btn_gm1002
                ' switches them back.
                Click(e, "Btn_gmEkn_Click", e.Btn_gm1003)
                Assert.Equal(1, e.Cmb_gm1001.SelectedIndex)
                Assert.True(Pixels(pic, "101") > 0)
                Assert.Equal(0, Pixels(pic, "011"))
                Click(e, "Btn_gmEkn_Click", e.Btn_gm1002)
                Assert.True(Pixels(pic, "011") > 0)
                Assert.Equal(0, Pixels(pic, "101"))
                Click(e, "Btn_gmEkn_Click", e.Btn_gm1011)
                ' "120" is strong red, middling green and weak blue.
                Assert.True(Pixels(pic, "120") > 0)
                Click(e, "Btn_gmEkn_Click", e.Btn_gm1013)

                ShowPanel(11)
                ' Take(2) compares only the first two entries of each pattern array.
                Assert.Equal({0, 1}, Blgdata.Ekn.sw_TK_Ptn.Take(2))
                Assert.Equal({0, 1}, Blgdata.Ekn.sw_EK_Ptn.Take(2))
                ShowPanel(10)
                Assert.Equal(1, e.Cmb_gm1010.SelectedIndex)
            End Sub)
    End Sub

    ' 矢印ボタンは端で反対の端へ回る
    <Fact>
    Public Sub InfluenceLineArrowsWrapAtTheEnds()
        Run(Sub()
                NewProjectWithPiles()
                ShowPanel(10)
                Dim e = Frm.FrmM_EksJkn
                ' From index 0, stepping back lands on 3 and stepping forward from 3 lands on 0,
                ' so the combo's last index is 3.
                e.Cmb_gm1011.SelectedIndex = 0
                Click(e, "Btn_gmEkn_Click", e.Btn_gm1012)
                Assert.Equal(3, e.Cmb_gm1011.SelectedIndex)
                Click(e, "Btn_gmEkn_Click", e.Btn_gm1013)
                Assert.Equal(0, e.Cmb_gm1011.SelectedIndex)
            End Sub)
    End Sub

    ' ジョブ16：検討項目のチェック、係数、ひび割れ幅、塩化物イオン、荷重区分がパネルを離れると Blgdata に入り、戻ると表示される
    <Fact>
    Public Sub LimitStatesKeepChecksFactorsCrackWidthAndChloride()
        Run(Sub()
                NewProjectWithPiles()
                ShowPanel(11)
                Dim k = Frm.FrmM_GnkJkn
                ' The tick at column 4, row 0 is stored as Cal_Gk(0, 4) = 1.
                ClickCell(k.GridofGnk0, 4, 0)
                ' Each box formats on entry: 1.234 becomes "1.23", 0.005 becomes "0.0050", and 1.2
                ' becomes "1.200". Blgdata then holds the rounded 1.23, so rounding happens before
                ' the value is stored.
                Type(k, k.Txt_gm1300, "1.234")
                Type(k, k.Txt_gm1330, "0.005")
                Type(k, k.Txt_gm1018, "1.2")
                Assert.Equal("1.23", k.Txt_gm1300.Text)
                Assert.Equal("0.0050", k.Txt_gm1330.Text)
                Assert.Equal("1.200", k.Txt_gm1018.Text)
                ' The cell value is set directly rather than edited, yet leaving the panel still
                ' reads it and stores Sgsw(9) = 0.
                k.GridofSdn_SHK(0, 9).Value = "永久"

                ShowPanel(8)
                Assert.Equal(1, Blgdata.Gnk.Cal_Gk(0, 4))
                Assert.Equal(1.23, Blgdata.Gnk.GanmaI(0, 0))
                Assert.Equal(0.005, Blgdata.Gnk.WlimS(0))
                Assert.Equal(1.2, Blgdata.Gnk.Clim(0))
                Assert.Equal(0, Blgdata.Gnk.Sgsw(9))

                ShowPanel(11)
                Assert.Equal(True, k.GridofGnk0(4, 0).Value)
                Assert.Equal("0.0050", k.Txt_gm1330.Text)
                Assert.Equal("永久", k.GridofSdn_SHK(0, 9).Value)
            End Sub)
    End Sub

    ' 数値でない係数は 0 として表示し、そのまま 0 で保持する
    <Fact>
    Public Sub LimitStateFactorThatIsNotANumberBecomesZero()
        Run(Sub()
                NewProjectWithPiles()
                ShowPanel(11)
                Dim k = Frm.FrmM_GnkJkn
                Type(k, k.Txt_gm1100, "abc")
                ' The box uses the same two-decimal format as Txt_gm1300.
                Assert.Equal("0.00", k.Txt_gm1100.Text)
                ShowPanel(8)
                Assert.Equal(0.0, Blgdata.Gnk.GanmaF(0, 0, 0))
            End Sub)
    End Sub

End Class

' ジョブ7〜9 基本条件・杭寸法・受梁パネル：ツールバーから開き、杭の列数・グリッド・ボタンを画面の入口から操作する
Public Class PanelBasicTests

    Private Shared ReadOnly Property Kui As FrmM_KuiSun
        Get
            ' The My.Forms default instance is used, so the test works on the same form object
            ' that the toolbar opens.
            Return Global.TALLALOR.My.MyProject.Forms.FrmM_KuiSun
        End Get
    End Property

    Private Shared ReadOnly Property Uke As FrmM_SelnovoUke
        Get
            Return Global.TALLALOR.My.MyProject.Forms.FrmM_SelnovoUke
        End Get
    End Property

    ' 延長 30 m・幅 20 m、法線平行方向 3 列・法線直角方向 2 列の杭配置
    Private Shared Sub LayOutPiles()
        Type(Main, Main.Txt_gm0001, "30")
        Type(Main, Main.Txt_gm0002, "20")
        Main.Tab_C000.SelectedIndex = 1
        Type(Main, Main.Txt_gm0010, "3")
        Type(Main, Main.Txt_gm0011, "2")
    End Sub

    ''' <summary>
    ''' Returns column c of every row as text, in row order.
    ''' </summary>
    Private Shared Function Column(ByVal g As DataGridView, ByVal c As Integer) As String()
        Return g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(c).Value)).ToArray()
    End Function

    ''' <summary>
    ''' The image is compared through the MD5 of its BMP bytes, encoded as Base64, so two pictures
    ''' can be tested for equality as strings. p.Image must not be Nothing.
    ''' </summary>
    Private Shared Function Picture(ByVal p As PictureBox) As String
        Using ms As New MemoryStream()
            p.Image.Save(ms, Imaging.ImageFormat.Bmp)
            Return Convert.ToBase64String(Security.Cryptography.MD5.Create().ComputeHash(ms.ToArray()))
        End Using
    End Function

    <Fact>
    Public Sub Panel0_PileRowsFillGridsDrawPlanAndEndConditionAndAreStoredOnLeave()
        Run(Sub()
                NewProject()
                Main.ChkPCJData()
                ' Dirty reads 0 here on a freshly checked new project and -1 once panel 0 has been
                ' left (see the final assert).
                Assert.Equal(0, FState.Dirty)
                Assert.False(Main.Tool_Bt01.Enabled)
                ' This snapshot of the empty plan is taken before any piles exist, to compare
                ' against once they are laid out.
                Dim blank As String = Picture(Main.Pic_gm0002)

                LayOutPiles()
                ' Three rows over the 30 m length: a first position of 0, then spacings 15 and 15
                ' that add up to 30.
                Assert.Equal({"0.000", "15.000", "15.000"}, Column(Main.GridofPile0, 0))
                Assert.Equal({"0.500", "19.000"}, Column(Main.GridofPile1, 0))
                Assert.Equal(2, Main.Cmb_gm0000.Items.Count)
                Assert.Equal(3, Main.Cmb_gm0001.Items.Count)
                Assert.True(Main.Tool_Bt01.Enabled AndAlso Main.Tool_Bt11.Enabled)
                Assert.NotEqual(blank, Picture(Main.Pic_gm0002))

                ' 杭間隔を変えると次の間隔が残りの長さになる
                EditCell(Main.GridofPile0, 0, 1, "10", 0, 2)
                ' After row 1 is set to 10, the last spacing becomes the remaining 30 − 10 = 20.
                Assert.Equal({"0.000", "10.000", "20.000"}, Column(Main.GridofPile0, 0))

                Main.Tab_C000.SelectedIndex = 2
                Assert.Equal({"固定", "ピン", "水平ローラー", "剛結(自由)", "鉛直ローラー"}, Main.Cmb_gm0010.Items.Cast(Of String)().ToArray())
                Dim fixedEnd As String = Picture(Main.Pic_gm0003)
                Main.Cmb_gm0010.SelectedIndex = 1
                Assert.NotEqual(fixedEnd, Picture(Main.Pic_gm0003))

                ' Leaving panel 0 through the toolbar stores the grid, so T_Kui(2) then holds the
                ' edited 10.
                Main.Tool_Bt01.PerformClick()
                Pump()
                Assert.Equal({3, 2}, Blgdata.Kihon.KuiCount)
                Assert.Equal(10.0, Blgdata.Kihon.T_Kui(2))
                Assert.Equal(-1, FState.Dirty)
            End Sub)
    End Sub

    <Fact>
    Public Sub Panel0_RefusesPileCountsAndSpacingsPastTheirLimits()
        Run(Sub()
                NewProject()
                LayOutPiles()

                ' n is the message count before the typing, so Skip(n) sees only the messages it
                ' raises.
                Dim n As Integer = Messages.Count
                Type(Main, Main.Txt_gm0010, "25")
                ' 25 is above the limit and is replaced by 20. The 1 typed next is refused and 20
                ' stays.
                Assert.Equal("20", Main.Txt_gm0010.Text)
                Type(Main, Main.Txt_gm0010, "1")
                Assert.Equal("20", Main.Txt_gm0010.Text)
                Assert.Equal({"注意:杭の最大本数は２０本までです", "注意:杭本数は２本以上設定して下さい"}, Messages.Skip(n))
                Type(Main, Main.Txt_gm0010, "3")

                ' 2 列目は 1 列目から 30 m まで
                n = Messages.Count
                ' 40 is outside 0 to 30, so the cell is refused and the column keeps its earlier
                ' values.
                EditCell(Main.GridofPile0, 0, 1, "40", 0, 2)
                Assert.Equal({"メッセージ:0～30の範囲で入力して下さい"}, Messages.Skip(n))
                Assert.Equal({"0.000", "15.000", "15.000"}, Column(Main.GridofPile0, 0))

                ' 杭がなくなると他のパネルは選べない
                Type(Main, Main.Txt_gm0011, "0")
                Assert.False(Main.Tool_Bt02.Enabled OrElse Main.MenuItem_Input002.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Panel1_ShowsPilesOfOpenedProjectAndKeepsTypedValueAcrossPanels()
        Dim file As String = Path.Combine(WorkDir("PanelBasic"), "piles.pcz")
        Run(Sub()
                NewProject()
                LayOutPiles()
                Main.Tool_Bt01.PerformClick()
                Pump()
                ' 杭全長 (行 2) の 2 列目
                EditCell(Kui.GridofKuiSun, 1, 2, "25", 1, 3)
                Assert.Equal(25.0, Pile(1).KRow(2).Kui.length)
                Main.ChkPCJData()
                File_SaveData(file, 1, 1)       ' 名前を付けて保存（ファイル名を選んだ後）

                NewProject()
                Assert.Equal(file, RecentFile(1).Text)
                ' The file is reopened through the recent-file entry, not by direct path, so that
                ' path is covered too.
                Click(Main, "MenuItem_RecentFile00_Click", Main.MenuItem_RecentFile01)
                Pump()
                Main.Tool_Bt01.PerformClick()
                Pump()
                Assert.True(Kui.Tab_C001.Visible)
                Assert.Equal({"1列目", "2列目"}, Kui.GridofKuiSun.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText))
                Assert.Equal("25.000", CStr(Kui.GridofKuiSun(1, 2).Value))

                EditCell(Kui.GridofKuiSun, 0, 4, "800", 0, 5)
                ' Switching to panel 0 and back shows that the 800 typed before was kept, and is
                ' redisplayed with one decimal.
                Main.Tool_Bt00.PerformClick()
                Pump()
                Main.Tool_Bt01.PerformClick()
                Pump()
                Assert.Equal(800.0, Pile(1).KRow(1).Kui.Kuikei)
                Assert.Equal("800.0", CStr(Kui.GridofKuiSun(0, 4).Value))
            End Sub)
    End Sub

    <Fact>
    Public Sub Panel1_KeepsEachParallelRowApart()
        Run(Sub()
                NewProject()
                LayOutPiles()
                Main.Tool_Bt01.PerformClick()
                Pump()
                ' After editing with index 1 selected and switching back to index 0, the grid
                ' shows 0. The 18 lives only in Pile(2), and Pile(1) stays 0.
                Kui.Chk_gm0100.Checked = True
                Kui.Cmb_gm0100.SelectedIndex = 1
                EditCell(Kui.GridofKuiSun, 0, 2, "18", 0, 3)
                Kui.Cmb_gm0100.SelectedIndex = 0
                Assert.Equal("0.000", CStr(Kui.GridofKuiSun(0, 2).Value))
                Assert.Equal(18.0, Pile(2).KRow(1).Kui.length)
                Assert.Equal(0.0, Pile(1).KRow(1).Kui.length)
            End Sub)
    End Sub

    <Fact>
    Public Sub Panel2_BeamLengthSectionBarsNavigationAndCopyToAll()
        Run(Sub()
                NewProject()
                LayOutPiles()
                Main.Tool_Bt02.PerformClick()
                Pump()
                Assert.True(Uke.Tab_C002.Visible)
                ' Txt_gm0207 shows the 20 m width. Lbl_gm0200 turns blue when its total matches
                ' 20.000, and red when it shows 2.000 in the next test.
                Assert.Equal("20.000", Uke.Txt_gm0207.Text)
                Type(Uke, Uke.Txt_gm0201, "1")
                Type(Uke, Uke.Txt_gm0202, "1")
                Type(Uke, Uke.Txt_gm0203, "16")
                Assert.Equal("20.000", Uke.Lbl_gm0200.Text)
                Assert.Equal(Color.Blue, Uke.Lbl_gm0200.ForeColor)

                ' 支点部 1－左側・右側、支点部 2－左側・右側、支間部 1
                Assert.Equal(5, Uke.Cmb_gm0200.Items.Count)
                Uke.Tab_C002.SelectedIndex = 1
                ' This snapshot is taken before any bar count is entered, so the drawing change
                ' after the edit can be seen.
                Dim empty As String = Picture(Uke.Pic_gm0201)
                EditCell(Uke.GridofTKNum00, 0, 0, "5", 0, 1)
                Assert.NotEqual(empty, Picture(Uke.Pic_gm0201))
                ' Btn_gm0202 moves to item 1, which has no entry yet. Btn_gm0200 returns to item
                ' 0, where the 5 is still there.
                Uke.Btn_gm0202.PerformClick()
                Assert.Equal(1, Uke.Cmb_gm0200.SelectedIndex)
                Assert.Equal("", CStr(Uke.GridofTKNum00(0, 0).Value))
                Uke.Btn_gm0200.PerformClick()
                Assert.Equal("5", CStr(Uke.GridofTKNum00(0, 0).Value))

                ' Yes is queued for the copy prompt, so the copy goes ahead.
                Answers.Enqueue(DialogResult.Yes)
                Uke.Btn_gm0204.PerformClick()
                Assert.Equal("データのコピー:現在表示している受梁諸元データを全ての受梁諸元データにコピーします。" & vbCr & "よろしいですか？", Messages.Last())
                ' Btn_gm0203 jumps to the last of the five items (index 4), which now shows the
                ' copied 5.
                Uke.Btn_gm0203.PerformClick()
                Assert.Equal(4, Uke.Cmb_gm0200.SelectedIndex)
                Assert.Equal("5", CStr(Uke.GridofTKNum00(0, 0).Value))

                Main.Tool_Bt00.PerformClick()
                Pump()
                ' The 16 typed into Txt_gm0203 is stored at index 3, and every one of the five Hr
                ' entries holds the copied 5.
                Assert.Equal(16.0, Blgdata.Jobuko.PC.Ukehari.a(3))
                Assert.True(Enumerable.Range(0, 5).All(Function(h) Blgdata.Jobuko.PC.RC(0).Hr(h).TKDN(0, 0) = 5))
            End Sub)
    End Sub

    <Fact>
    Public Sub Panel2_BeamLengthThatDoesNotAddUpShowsRed()
        Run(Sub()
                NewProject()
                LayOutPiles()
                Main.Tool_Bt02.PerformClick()
                Pump()
                Type(Uke, Uke.Txt_gm0201, "1")
                ' Typing only the first length leaves the total at 2.000, which does not match the
                ' 20 m width, so the label turns red.
                Assert.Equal("2.000", Uke.Lbl_gm0200.Text)
                Assert.Equal(Color.Red, Uke.Lbl_gm0200.ForeColor)
            End Sub)
    End Sub

End Class

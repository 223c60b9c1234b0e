Imports System.Reflection

' ジョブ10〜12 桁・土質条件・他外力パネル：ツールバーから開き、ボタン・グリッド・ダイアログを画面の入口から操作する
Public Class PanelLoadTests

    ''' <summary>
    ''' Shortcuts to the default instances of the girder, soil and other-load panel forms that these
    ''' tests drive.
    ''' </summary>
    Private Shared ReadOnly Property Hri As FrmM_SelnovoHri
        Get
            Return Global.TALLALOR.My.MyProject.Forms.FrmM_SelnovoHri
        End Get
    End Property

    Private Shared ReadOnly Property Dos As FrmM_KuiDos
        Get
            Return Global.TALLALOR.My.MyProject.Forms.FrmM_KuiDos
        End Get
    End Property

    Private Shared ReadOnly Property Gyk As FrmM_OthGyk
        Get
            Return Global.TALLALOR.My.MyProject.Forms.FrmM_OthGyk
        End Get
    End Property

    ' 延長 20 m・幅 10 m、杭 2 列 × 2 列（支間 1）
    Private Shared Sub NewProjectWithPiles()
        ' Unlike the calc tests, this uses NewProject and selects Tab_C000's second tab before
        ' typing the pile counts 2 and 2.
        NewProject()
        Type(Main, Main.Txt_gm0001, "20")
        Type(Main, Main.Txt_gm0002, "10")
        Main.Tab_C000.SelectedIndex = 1
        Type(Main, Main.Txt_gm0010, "2")
        Type(Main, Main.Txt_gm0011, "2")
    End Sub

    ' 次に開くモーダル画面 T を act で操作する（一度だけ）。act が出すメッセージボックスも閉じられるよう、
    ' 画面を見つけたタイマーの処理を終えてから act を動かす
    Private Shared Sub OnDialog(Of T As Form)(ByVal act As Action(Of T))
        ' Forms of other types return early and leave the hook waiting. The hook clears itself
        ' before act runs, so it fires once. Act can also set its own hook, as the ChooseFile
        ' calls inside the moving-load dialogs do.
        Dialog = Sub(f)
                     If Not TypeOf f Is T Then Exit Sub
                     Dialog = Nothing
                     f.BeginInvoke(New MethodInvoker(Sub() act(CType(f, T))))
                 End Sub
    End Sub

    ' 次に開くファイル選択画面で、ファイル名欄に path を入れて「開く／保存」を押す
    Private Shared Sub ChooseFile(ByVal path As String)
        ' Only a form whose type name is "DialogForm" is handled. Through non-public fields, it
        ' reaches the owning FileDialog, writes the path into its file name combo box and clicks
        ' its open/save button. If any of these fields is absent, GetField returns Nothing and the
        ' hook throws.
        Const flg As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        Dialog = Sub(f)
                     If f.GetType().Name <> "DialogForm" Then Exit Sub
                     Dialog = Nothing
                     Dim fd = CType(f.GetType().GetField("owner", flg).GetValue(f), FileDialog)
                     CType(GetType(FileDialog).GetField("fileNameComboBox", flg).GetValue(fd), ComboBox).Text = path
                     CType(GetType(FileDialog).GetField("openSaveButton", flg).GetValue(fd), Button).PerformClick()
                 End Sub
    End Sub

    ' ジョブ10：桁パネルは開いたプロジェクトの値で埋まり、入力した値は他のパネルへ移って戻っても Blgdata に残る
    <Fact>
    Public Sub GirderPanelShowsOpenedProjectAndKeepsTypedValues()
        Run(Sub()
                NewProjectWithPiles()
                Main.Tool_Bt03.Checked = True
                Assert.True(Hri.Tab_C003.Visible)
                ' These are the values a new project shows before anything is typed.
                Assert.Equal("H5- 8-350", Hri.Cmb_gm0300.Text)
                Assert.Equal("1,809.0", CStr(Hri.GridofHoro(0)(0, 0).Value))     ' 支間部 Ac
                Type(Hri, Hri.Txt_gm0300, "4")                                      ' ホロー桁本数
                ' Btn_gm0302 is passed as the sender to the shared handler. The next
                ' specification's Ac later reappears as "2,138.0" after the reopen.
                Click(Hri, "Btn_gm_Horo_Click", Hri.Btn_gm0302)                     ' 規格を次へ
                Assert.Equal("H5-10-450", Hri.Cmb_gm0300.Text)

                ' Leaving the girder panel and coming back stores the typed count, so HoroCnt
                ' reads 4 and the box still shows "4".
                Main.Tool_Bt00.Checked = True
                Main.Tool_Bt03.Checked = True
                Assert.Equal(4, Blgdata.Jobuko.PC.HoroCnt)
                Assert.Equal(1, Blgdata.HoroNum)
                Assert.Equal("4", Hri.Txt_gm0300.Text)

                Dim path As String = IO.Path.Combine(WorkDir("PanelLoadGirder"), "girder.pcz")
                ChooseFile(path)
                Click(Main, "MenuItem_SaveAs_Click")
                Assert.True(IO.File.Exists(path))
                ' NewProject resets HoroCnt to 0, so the values checked after Open must come from
                ' the saved file.
                NewProject()
                Assert.Equal(0, Blgdata.Jobuko.PC.HoroCnt)
                ChooseFile(path)
                Click(Main, "MenuItem_Open_Click")
                ' The panel is opened again after Open so it shows the loaded data.
                Main.Tool_Bt03.Checked = True
                Assert.Equal("4", Hri.Txt_gm0300.Text)
                Assert.Equal("H5-10-450", Hri.Cmb_gm0300.Text)
                Assert.Equal("2,138.0", CStr(Hri.GridofHoro(0)(0, 0).Value))     ' 開いた規格の Ac
                ' An empty Messages means no message box appeared anywhere in the flow.
                Assert.Empty(Messages)
            End Sub)
    End Sub

    ' ジョブ10：ホロー桁の追加（frmHoroList）・.hor の読込・ボンドレス区間（frmHoroBond）・隣径間反力（frmKTkju）・
    ' 端部本数（frmYHnsn）はそれぞれのボタンで開き、OK で Blgdata とパネルに書き戻す
    <Fact>
    Public Sub GirderDialogsOpenFromTheirButtonsAndWriteBack()
        Run(Sub()
                NewProjectWithPiles()
                Main.Tool_Bt03.Checked = True
                ' The starting item count n lets each addition be checked as n + 1, then n + 2.
                Dim n As Integer = Hri.Cmb_gm0300.Items.Count

                ' The hook must be set before the button click, since Click returns only once the
                ' modal dialog has closed.
                OnDialog(Of frmHoroList)(Sub(f)
                                             f.TextBox1.Text = "MY-G"
                                             Click(f, "Bt_OK_Click")
                                         End Sub)
                Click(Hri, "Btn_gm0320_Click")                                      ' 追加
                Assert.Equal(n + 1, Hri.Cmb_gm0300.Items.Count)
                Assert.Equal("MY-G", Hri.Cmb_gm0300.Text)
                Assert.True(Hri.Btn_gm0321.Enabled)                                 ' 作った桁は編集・削除できる

                ' The file is written in Shift-JIS. Its second line, "MY-HOR", becomes the combo
                ' item at index n + 1.
                Dim hor As String = IO.Path.Combine(WorkDir("PanelLoadHor"), "my.hor")
                IO.File.WriteAllLines(hor, {"          1     $ホロー桁数", "MY-HOR",
                    "        640         30        100        350         20         90         20        420        150         70         50         50        700",
                    "          2          0          3      12.70     $PC鋼材数＆材料＆径",
                    "      12.70      98.71      60.00      50.00", "      12.70      98.71     180.00      50.00"},
                    Text.Encoding.GetEncoding("Shift-JIS"))
                ' The load button opens a file dialog, so ChooseFile arms the hook before the
                ' click.
                ChooseFile(hor)
                Click(Hri, "Btn_gm0323_Click")                                      ' 読込
                Assert.Equal(n + 2, Hri.Cmb_gm0300.Items.Count)
                Assert.Equal("MY-HOR", Hri.Cmb_gm0300.Items(n + 1))

                OnDialog(Of frmHoroBond)(Sub(f)
                                             ' Column 2, row 0 of this grid is stored as PCBnd(0).
                                             f.GridofPCKList(2, 0).Value = "1500.0"
                                             Click(f, "Bt_OK_Click")
                                         End Sub)
                Click(Hri, "Btn_gm0325_Click")                                      ' ボンドレス区間
                Assert.Equal(1500.0, Blgdata.Jobuko.PC.PCBnd(0))

                OnDialog(Of frmKTkju)(Sub(f)
                                          ' Row 1 of GridofKSel is stored as Rin(1).Sykt.
                                          f.GridofKSel(0, 1).Value = "12.5"
                                          Click(f, "OK_Button_Click")
                                      End Sub)
                Click(Hri, "Btn_gm0304_Click")                                      ' 隣径間反力の設定
                Assert.Equal(12.5, Blgdata.Jobuko.PC.Rin(1).Sykt)
                Dim shown As String = ""
                OnDialog(Of frmKTkju)(Sub(f)
                                          ' Reopening shows the stored value with three decimals,
                                          ' "12.500". Cancel closes the dialog so the outer Click
                                          ' returns.
                                          shown = CStr(f.GridofKSel(0, 1).Value)
                                          Click(f, "Cancel_Button_Click")
                                      End Sub)
                Click(Hri, "Btn_gm0304_Click")                                      ' 開き直すと入れた値を示す
                Assert.Equal("12.500", shown)

                Dim whole As Boolean
                OnDialog(Of frmYHnsn)(Sub(f)
                                          ' The width check is done inside the hook because the
                                          ' grid is only reachable while the dialog is open. The
                                          ' row header plus both column widths must fit within the
                                          ' grid's width.
                                          whole = f.GridofHnsn.RowHeadersWidth + f.GridofHnsn.Columns(0).Width + f.GridofHnsn.Columns(1).Width <= f.GridofHnsn.Width
                                          f.GridofHnsn(0, 0).Value = "6"
                                          Click(f, "Bt_OK_Click")
                                      End Sub)
                Click(Hri, "Btn_gm0305_Click")                                      ' 端部本数
                Assert.True(whole)                                                  ' 両方の列がグリッドの幅に収まる
                ' The "6" in cell (0, 0) reaches YHnsn(0) of the first girder.
                Assert.Equal(6.0, Blgdata.Horo(1).YHnsn(0))
                Assert.Empty(Messages)
            End Sub)
    End Sub

    ' ジョブ10：保存した桁のホロー桁の種類を変えると、パネルを移るときにデータの変更として扱う
    <Fact>
    Public Sub GirderKindChangeMarksTheDataChanged()
        Run(Sub()
                NewProjectWithPiles()
                Main.Tool_Bt03.Checked = True
                ' The girder panel is visited before saving, and visited again after saving, so
                ' Dirty reads 0 when nothing was edited. A plain visit must not mark a change.
                Main.Tool_Bt00.Checked = True
                ChooseFile(IO.Path.Combine(WorkDir("PanelLoadKind"), "kind.pcz"))
                Click(Main, "MenuItem_SaveAs_Click")
                Main.Tool_Bt03.Checked = True
                Main.Tool_Bt00.Checked = True
                Assert.Equal(0, FState.Dirty)
                Main.Tool_Bt03.Checked = True
                ' Ny + 1 guarantees column 5, row 0 differs from the saved value. Leaving the
                ' panel then sets Dirty to -1.
                Hri.GridofHoroLen(5, 0).Value = CStr(Blgdata.Horo(1).Ny + 1)
                Main.Tool_Bt00.Checked = True
                Assert.Equal(-1, FState.Dirty)
            End Sub)
    End Sub

    ' ジョブ10：ホロー桁の形状で上幅＋両側のハンチが下幅と合わないと、OK は断って桁を作らない
    <Fact>
    Public Sub GirderShapeWhoseWidthsDisagreeIsRefused()
        Run(Sub()
                NewProjectWithPiles()
                Main.Tool_Bt03.Checked = True
                Dim n As Integer = Hri.Cmb_gm0300.Items.Count
                Dim stillOpen As Boolean
                OnDialog(Of frmHoroList)(Sub(f)
                                             f.GridofHoroSunpo(0, 0).Value = "600"          ' 上幅 640 → 600（下幅 700、ハンチ 30）
                                             Click(f, "Bt_OK_Click")
                                             ' Visible is read right after the refused OK. Cancel
                                             ' then closes the dialog, without which the outer
                                             ' Click would not return.
                                             stillOpen = f.Visible
                                             Click(f, "Bt_Cancel_Click")
                                         End Sub)
                Click(Hri, "Btn_gm0320_Click")
                Assert.True(stillOpen)
                Assert.Equal({"入力エラー:上幅と両側のハンチを足し合わせた値が下幅と一致するように入力して下さい"}, Messages)
                ' The combo count staying at n shows no girder was created.
                Assert.Equal(n, Hri.Cmb_gm0300.Items.Count)
            End Sub)
    End Sub

    ' ジョブ11：土質条件パネル。地表面計算のあと杭列ごとに土層を入れ、＜＞で杭列を移ると各列の土層を示し、
    ' 法線平行方向一括コピーで他の杭列へ写す。パネルを移って戻っても残る
    <Fact>
    Public Sub SoilPanelKeepsLayersPerPileRowAndCopiesThem()
        Run(Sub()
                NewProjectWithPiles()
                Main.Tool_Bt05.Checked = True
                Assert.True(Dos.Tab_C005.Visible)
                ' For a new project, Pnl_gm0502 stays disabled until the ground surface is
                ' calculated. The calculation gives the first pile row one layer.
                Assert.False(Dos.Pnl_gm0502.Enabled)                                ' 新規は地表面計算まで入れられない
                Click(Dos, "Btn_gm0520_Click", Dos.Btn_gm0520)                      ' 地表面計算
                Assert.True(Dos.Pnl_gm0502.Enabled)
                Assert.Equal(1, Pile(1).KRow(1).Doso.Np)
                Dos.Chk_gm0500.Checked = True                                       ' 法線平行方向毎に設定
                Assert.True(Dos.Pnl_gm0500.Enabled)

                ' Row 1 is the second layer: column 0 holds its top elevation and column 7 its Kh.
                ' After the copy, that Kh reads back as KH(2), so grid row r maps to index r + 1.
                EditCell(Dos.GridofDoso, 0, 1, "-15", 6, 1)                         ' 2層目の上限標高
                EditCell(Dos.GridofDoso, 7, 1, "15000", 0, 0)                       ' 2層目の Kh
                Assert.Equal(2, Pile(1).KRow(1).Doso.Np)
                ' One handler serves every navigation button, chosen by the sender. The second
                ' pile row still has one layer, so its row 1 is empty.
                Click(Dos, "Btn_gm0100_Click", Dos.Btn_gm0502)                      ' ＞：2 列目
                Assert.Equal(1, Dos.Cmb_gm0500.SelectedIndex)
                Assert.Equal("", CStr(Dos.GridofDoso(0, 1).Value))                  ' 2 列目は 1 層
                Click(Dos, "Btn_gm0100_Click", Dos.Btn_gm0500)                      ' ＜＜：1 列目
                Assert.Equal("-15.000", CStr(Dos.GridofDoso(0, 1).Value))

                ' The copy asks first, so a "Yes" answer is queued before the click.
                Answers.Enqueue(DialogResult.Yes)
                Click(Dos, "Btn_gmKuiDos_Copy", Dos.Btn_gm0521)                     ' 法線平行方向一括コピー
                Assert.Equal(2, Pile(2).KRow(1).Doso.Np)
                Assert.Equal(15000.0, Pile(2).KRow(1).Doso.KH(2))

                ' After leaving and returning, the checkbox is kept. The last pile row shows the
                ' copied layer in the grid's formats, "-15.000" and "15000.0".
                Main.Tool_Bt00.Checked = True
                Main.Tool_Bt05.Checked = True
                Assert.True(Dos.Chk_gm0500.Checked)
                Click(Dos, "Btn_gm0100_Click", Dos.Btn_gm0503)                      ' ＞＞：最後の列
                Assert.Equal("-15.000", CStr(Dos.GridofDoso(0, 1).Value))
                Assert.Equal("15000.0", CStr(Dos.GridofDoso(7, 1).Value))
            End Sub)
    End Sub

    ' ジョブ11：一括コピーは確かめてから行い、「いいえ」なら他の杭列はそのまま
    <Fact>
    Public Sub SoilCopyDeclinedLeavesOtherRows()
        Run(Sub()
                NewProjectWithPiles()
                Main.Tool_Bt05.Checked = True
                Click(Dos, "Btn_gm0520_Click", Dos.Btn_gm0520)
                EditCell(Dos.GridofDoso, 0, 1, "-15", 0, 0)
                Answers.Enqueue(DialogResult.No)
                Click(Dos, "Btn_gmKuiDos_Copy", Dos.Btn_gm0521)
                ' The whole message text, including its vbCr breaks, must match exactly.
                Assert.Equal({"データのコピー:選択している杭列での土層データを" & vbCr & "各法線平行方向杭列の土層データにコピーします" & vbCr & "よろしいですか？"}, Messages)
                Assert.Equal(2, Pile(1).KRow(1).Doso.Np)
                Assert.Equal(1, Pile(2).KRow(1).Doso.Np)
            End Sub)
    End Sub

    ' ジョブ11：地表面計算。背面水深が正面水深より低いと、法勾配の中の鉛直杭の地表面は正面水深から下がる
    <Fact>
    Public Sub GroundSurfaceFallsTowardLowerBackDepth()
        Run(Sub()
                NewProjectWithPiles()
                ' The depths and slope ends are typed before panel 5 opens, so the ground-surface
                ' calculation uses them.
                Type(Main, Main.Txt_gm0006, "-5")                                   ' 正面水深
                Type(Main, Main.Txt_gm0007, "-9")                                   ' 背面水深
                Type(Main, Main.Txt_gm0008, "-100")                                 ' 法勾配の始点
                Type(Main, Main.Txt_gm0009, "100")                                  ' 法勾配の終点
                Main.Tool_Bt05.Checked = True
                Click(Dos, "Btn_gm0520_Click", Dos.Btn_gm0520)                      ' 地表面計算
                ' The third argument tells xUnit to compare to 9 decimal places.
                Assert.Equal(-6.005, Pile(1).KRow(1).Doso.Hyoko(1), 9)              ' 杭位置 0.5：-5 + (-9 + 5) × 100.5 / 200 / 2
            End Sub)
    End Sub

    ' ジョブ12：他外力パネル。移動荷重追加登録で frmTKList を開き、荷重を入れて .TKH に書き込み、OK で一覧に載せる。
    ' 次の追加では受梁の頁から .TKH（受梁は自動計算）を読み込んで登録する。揚圧力の任意指定では設定ボタンで frmPYat を開き係数を書き戻す
    <Fact>
    Public Sub OtherLoadsPanelRegistersMovingLoadsAndUpliftFactors()
        Run(Sub()
                NewProjectWithPiles()
                Main.Tool_Bt06.Checked = True
                Assert.True(Gyk.Tab_C006.Visible)
                Dim tkh As String = IO.Path.Combine(WorkDir("PanelLoadTK"), "T25.TKH")
                ' The hook fills two rows of GridofTKLpc01 and one row of GridofTKLst. It arms
                ' ChooseFile inside the dialog because Bt_Save opens a file dialog, which works
                ' because OnDialog has already cleared its own hook.
                OnDialog(Of frmTKList)(Sub(f)
                                           f.Txt_gm000.Text = "T25"
                                           f.GridofTKLpc01(0, 0).Value = "0.000" : f.GridofTKLpc01(1, 0).Value = "100.000"
                                           f.GridofTKLpc01(0, 1).Value = "3.000" : f.GridofTKLpc01(1, 1).Value = "100.000"
                                           f.GridofTKLst(0, 0).Value = "1.500" : f.GridofTKLst(1, 0).Value = "200.000"
                                           f.Opt_gm006.Checked = True          ' 受梁は自動計算
                                           ChooseFile(tkh)
                                           Click(f, "Bt_Save_Click")           ' 荷重データ書込
                                           Click(f, "Bt_OK_Click")
                                       End Sub)
                Click(Gyk, "Menu_TK_Add_Click", Gyk.Btn_gm0610)                     ' 移動荷重追加登録
                Assert.True(IO.File.Exists(tkh))
                Assert.Equal(1, Blgdata.TKNum)
                ' The first registered load appears in row 0 of the list under the typed name.
                Assert.Equal("T25", CStr(Gyk.GridofTKList(0, 0).Value))

                OnDialog(Of frmTKList)(Sub(f)
                                           ' The read button sits on the Tab_P001 page, which is
                                           ' selected and focused before the handler is called
                                           ' with Bt_Read1 as the sender.
                                           f.Tab_C001.SelectedTab = f.Tab_P001
                                           f.Bt_Read1.Focus()
                                           ChooseFile(tkh)
                                           Click(f, "Bt_Read_Click", f.Bt_Read1) ' 受梁の頁の荷重データ読込
                                           ' The name is changed before OK, so the two registered
                                           ' loads differ.
                                           f.Txt_gm000.Text = "T25-2"
                                           Click(f, "Bt_OK_Click")
                                       End Sub)
                Click(Gyk, "Menu_TK_Add_Click", Gyk.Btn_gm0610)
                Assert.Equal(2, Blgdata.TKNum)
                Assert.Equal("T25-2", CStr(Gyk.GridofTKList(0, 1).Value))
                ' The loaded values match the first dialog's input: Ns = 2 for the two rows typed,
                ' DDx(1) = 3.0 from row 1, column 0, Dpp(0) = 200 from GridofTKLst(1, 0), and
                ' sw_CalB = 1 from Opt_gm006.
                Assert.Equal(2, Blgdata.TK(2).TKp(1).Ns)
                Assert.Equal(3.0, Blgdata.TK(2).TKp(1).DDx(1))
                Assert.Equal(200.0, Blgdata.TK(2).TKh(0).Dpp(0))
                Assert.Equal(1, Blgdata.TK(2).sw_CalB)

                Gyk.Opt_gm0604.Checked = True                                       ' 揚圧力：任意指定
                Assert.True(Gyk.Btn_gm0600.Enabled)
                Blgdata.GPw.yHH = 2                                                 ' 係数の径間数（ファイルから読む値）
                OnDialog(Of frmPYat)(Sub(f)
                                         ' Cell (0, 1) of GridofPYat0 is stored as PYhh(1).
                                         f.GridofPYat0(0, 1).Value = "1.200"
                                         Click(f, "Bt_OK_Click")
                                     End Sub)
                Click(Gyk, "Btn_gm0600_Click")                                      ' 設定
                Assert.Equal(1.2, Blgdata.GPw.PYhh(1))
                ' Leaving and returning keeps the uplift choice, which reads back as sw_ycl = 2
                ' for Opt_gm0604.
                Main.Tool_Bt00.Checked = True
                Main.Tool_Bt06.Checked = True
                Assert.Equal(2, Blgdata.GPw.sw_ycl)
                Assert.Empty(Messages)
            End Sub)
    End Sub

    ' ジョブ12：名称のない移動荷重は OK で断り、取り消すと荷重は増えない
    <Fact>
    Public Sub MovingLoadWithoutNameIsRefused()
        Run(Sub()
                NewProjectWithPiles()
                Main.Tool_Bt06.Checked = True
                Dim stillOpen As Boolean
                OnDialog(Of frmTKList)(Sub(f)
                                           ' With the name box left empty, OK is refused and the
                                           ' dialog stays open. Cancel then closes it.
                                           Click(f, "Bt_OK_Click")
                                           stillOpen = f.Visible
                                           Click(f, "Bt_Cancel_Click")
                                       End Sub)
                Click(Gyk, "Menu_TK_Add_Click", Gyk.Btn_gm0610)
                Assert.True(stillOpen)
                Assert.Equal({"注意:名称を入力して下さい"}, Messages)
                Assert.Equal(0, Blgdata.TKNum)
                ' UBound 0 shows the load array still holds only index 0.
                Assert.Equal(0, UBound(Blgdata.TK))
            End Sub)
    End Sub

    ' ジョブ12：荷重一覧で別の行を右クリックして削除すると、右クリックした行の荷重が消える
    <Fact>
    Public Sub MovingLoadDeletedIsTheRightClickedRow()
        Run(Sub()
                NewProjectWithPiles()
                Main.Tool_Bt06.Checked = True
                ' Two loads named "T1" and "T2" are built directly in Blgdata and TKN, then
                ' Set_Grid_TKList_Data fills the list from them.
                TKN = 2
                Blgdata.TKNum = 2
                ReDim Blgdata.TK(2)
                For i As Integer = 1 To 2
                    Blgdata.TK(i).Init()
                    Blgdata.TK(i).Name = "T" & i
                Next
                Gyk.Set_Grid_TKList_Data(Gyk.GridofTKList)
                ' The current cell stays on row 0, while the mouse-down below is a right click at
                ' column 0, row 1. The test thus shows deletion follows the right-clicked row, not
                ' the current cell.
                Gyk.GridofTKList.CurrentCell = Gyk.GridofTKList(0, 0)
                Gyk.GetType().GetMethod("GridofTKList_CellMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Gyk,
                    New Object() {Gyk.GridofTKList, New DataGridViewCellMouseEventArgs(0, 1, 5, 5, New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))})
                ' The context menu the right click opened is closed, and Menu_TK_Del_Click is then
                ' called directly, with an OK answer queued for its message box.
                Gyk.GridofTKList.ContextMenuStrip.Close()
                Answers.Enqueue(DialogResult.OK)
                Click(Gyk, "Menu_TK_Del_Click")                                     ' 減らす
                Assert.Equal(1, Blgdata.TKNum)
                Assert.Equal("T1", Blgdata.TK(1).Name)
            End Sub)
    End Sub

    ' ジョブ12：割増パターン４を選んで OK した荷重は開き直してもパターン４、データチェックが荷重の基本（梁作用計算2）に
    ' 記録した誤りは開くたびに同じグリッドを黄色にする
    <Fact>
    Public Sub MovingLoadReopensWithItsPatternAndRecordedError()
        Run(Sub()
                NewProjectWithPiles()
                Main.Tool_Bt06.Checked = True
                OnDialog(Of frmTKList)(Sub(f)
                                           f.Txt_gm000.Text = "T1"
                                           f.GridofTKLpc01(0, 0).Value = "0.000" : f.GridofTKLpc01(1, 0).Value = "100.000"
                                           f.Opt_gm006.Checked = True          ' 受梁は自動計算
                                           ' Opt_gm005 (pattern 4) is stored as sw_EKptnB = 3.
                                           f.Opt_gm005.Checked = True          ' パターン４
                                           Click(f, "Bt_OK_Click")
                                       End Sub)
                Click(Gyk, "Menu_TK_Add_Click", Gyk.Btn_gm0610)
                Assert.Equal(3, Blgdata.TK(1).sw_EKptnB)
                Assert.Equal(1, Chk_Data_TK(Blgdata.TK(1), 0, 1))                  ' 作用位置が１つだけ：Er_Flg 101
                Dim lit As New List(Of Boolean), four As New List(Of Boolean)
                ' The dialog is reopened twice through the Edit menu, with a fresh hook each pass.
                ' This shows both the yellow cell and the pattern 4 choice are restored every
                ' time, not just once.
                For k As Integer = 1 To 2
                    OnDialog(Of frmTKList)(Sub(f)
                                               lit.Add(f.GridofTKLpc01(0, 0).Style.BackColor = Color.Yellow)
                                               four.Add(f.Opt_gm005.Checked)
                                               Click(f, "Bt_Cancel_Click")
                                           End Sub)
                    Gyk.GridofTKList.CurrentCell = Gyk.GridofTKList(0, 0)
                    Click(Gyk, "Menu_TK_Edt_Click")                                 ' 編集
                Next
                SER(2).Get_Dictionary_Event_CGrid_Flg(0)
                Assert.Equal({True, True}, lit)
                Assert.Equal({True, True}, four)
                Assert.Equal(101, SER(2).Er_Flg)
            End Sub)
    End Sub

End Class

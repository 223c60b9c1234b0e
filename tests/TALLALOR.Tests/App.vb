Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' テストの土台：プログラム自身の起動（Set_SystemPath、frmMain の作成と Load）を一つの UI スレッドで
''' 行い、テスト本体もそのスレッドで実行する。開いたメッセージボックスは文面を Messages に記録して、
''' Answers（空なら「いいえ」、なければ OK）で閉じる。それ以外のモーダル画面は Dialog に渡す。
''' </summary>
Public Module App
    ''' <summary>
    ''' Hidden form made on the UI thread in Start; its handle is created there so that BeginInvoke
    ''' can send test bodies to that thread. It stays Nothing until the first Run.
    ''' </summary>
    Private host As Form
    ''' <summary>
    ''' CloseDialogs adds one "title:text" entry per message box it closes; NewProject clears the
    ''' list.
    ''' </summary>
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly StartMessages As New List(Of String)
    Public StartTitle As String
    ''' <summary>
    ''' One answer is taken per message box, in the order the boxes appear; an empty queue answers
    ''' No.
    ''' </summary>
    Public ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>
    ''' Called on each timer tick for every open modal form that is not a message box; while it is
    ''' Nothing, such forms stay open until Run times out.
    ''' </summary>
    Public Dialog As Action(Of Form)

    Public ReadOnly Property Main As frmMain
        Get
            Return Global.TALLALOR.My.MyProject.Forms.frmMain
        End Get
    End Property

    ''' <summary>
    ''' Queues body on the UI thread and blocks the calling thread for up to 120 s. An exception
    ''' from body is caught there and thrown again here, wrapped, with its full text as the message.
    ''' </summary>
    Public Sub Run(ByVal body As Action)
        If host Is Nothing Then Start()
        Dim err As Exception = Nothing
        Dim done = host.BeginInvoke(New MethodInvoker(Sub()
                                                          Try
                                                              body()
                                                          Catch ex As Exception
                                                              err = ex
                                                          End Try
                                                      End Sub))
        ' Open form names are taken before anything is closed. Then every second each modal form
        ' is given Cancel until body returns, so the next test gets a free UI thread.
        If Not done.AsyncWaitHandle.WaitOne(120000) Then
            ' 止まったモーダル画面を閉じて UI を次のテストに返す
            Dim names As String = String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType().Name))
            Do Until done.AsyncWaitHandle.WaitOne(1000)
                host.BeginInvoke(New MethodInvoker(Sub()
                                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                                           f.DialogResult = DialogResult.Cancel
                                                       Next
                                                   End Sub))
            Loop
            Throw New TimeoutException("UI がモーダル画面で止まっていました: " & names)
        End If
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub

    ''' <summary>保留中のイベントを処理する（タイマー・描画・フォーカス移動）。</summary>
    Public Sub Pump(Optional ByVal ms As Integer = 300)
        ' Runs on the UI thread inside Run; DoEvents lets the timer tick, so message boxes opened
        ' in the meantime still get answered.
        Dim t As Date = Now.AddMilliseconds(ms)
        Do While Now < t
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>handler 名の Private イベントハンドラーを呼ぶ（メニュー・ボタンのクリックと同じ入口）。</summary>
    Public Sub Click(ByVal target As Object, ByVal handler As String, Optional ByVal sender As Object = Nothing)
        ' The handler is always called with (sender, EventArgs.Empty), and sender defaults to
        ' target, so it must take exactly these two parameters.
        Dim m = target.GetType().GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
        m.Invoke(target, New Object() {If(sender, target), EventArgs.Empty})
    End Sub

    ''' <summary>新規作成。前のテストの変更は保存しない（確認には「いいえ」、名前を付けて保存が開けば閉じる）。</summary>
    Public Sub NewProject()
        Main.ChkPCJData()
        ' No is queued only when Dirty is nonzero; a queued answer with no box to take it would be
        ' used by a later message box.
        If FState.Dirty <> 0 Then Answers.Enqueue(DialogResult.No)
        ' Reset in Finally so that a click that throws doesn't leave later tests closing their
        ' modal forms.
        Dialog = Sub(f) f.Close()
        Try
            Click(Main, "MenuItem_New_Click")
        Finally
            Dialog = Nothing
        End Try
        ' Pending ticks answer the remaining boxes first, so that clearing Messages leaves the
        ' next test only its own messages.
        Pump()
        Messages.Clear()
    End Sub

    ''' <summary>テキストボックスに入力してフォーカスを移す（フォームの Txt_gm_Leave の処理）。</summary>
    Public Sub Type(ByVal form As Form, ByVal box As TextBox, ByVal text As String)
        ' Setting Text alone raises no Leave, so the handler is called directly, with box as
        ' sender.
        box.Text = text
        Click(form, "Txt_gm_Leave", box)
    End Sub

    ''' <summary>グリッドのセル (c, r) を編集して (c2, r2) へ移る。</summary>
    Public Sub EditCell(ByVal g As DataGridView, ByVal c As Integer, ByVal r As Integer, ByVal text As String, ByVal c2 As Integer, ByVal r2 As Integer)
        g.Focus()
        g.CurrentCell = g(c, r)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        ' Moving the current cell ends the edit and commits the text. For example, EditCell(g, 1,
        ' 0, "5", 1, 1) types 5 in column 1 of row 0 and then moves down one row.
        g.CurrentCell = g(c2, r2)
        Pump(100)
    End Sub

    ''' <summary>テスト用の作業フォルダー（毎回空）。</summary>
    Public Function WorkDir(ByVal name As String) As String
        Dim d As String = Path.Combine(Path.GetTempPath(), "TALLALOR.Tests", name)
        ' Deleted and created again, so each call starts empty.
        If Directory.Exists(d) Then Directory.Delete(d, True)
        Directory.CreateDirectory(d)
        Return d
    End Function

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        ' The thread is STA, as WinForms needs. ready is signalled only after host's handle
        ' exists. Application.Run() without a form keeps the message loop alive, and IsBackground
        ' lets the test process end regardless.
        Dim t As New Thread(Sub()
                                host = New Form()
                                Dim h As IntPtr = host.Handle
                                Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
                                AddHandler tm.Tick, AddressOf CloseDialogs
                                tm.Start()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
        Run(Sub()
                Global.TALLALOR.My.MyApplication.Set_SystemPath()
                Main.Show()
                Pump()
                ' Boxes shown while the program starts are kept apart in StartMessages, together
                ' with the main window's title.
                StartMessages.AddRange(Messages)
                StartTitle = Main.Text
            End Sub)
    End Sub

    ''' <summary>
    ''' Results in the order the buttons are laid out; any other button set is taken as OK alone.
    ''' </summary>
    Private Function ButtonOrder(ByVal kinds As MessageBoxButtons) As DialogResult()
        Select Case kinds
            Case MessageBoxButtons.OKCancel : Return {DialogResult.OK, DialogResult.Cancel}
            Case MessageBoxButtons.AbortRetryIgnore : Return {DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore}
            Case MessageBoxButtons.YesNoCancel : Return {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
            Case MessageBoxButtons.YesNo : Return {DialogResult.Yes, DialogResult.No}
            Case MessageBoxButtons.RetryCancel : Return {DialogResult.Retry, DialogResult.Cancel}
        End Select
        Return {DialogResult.OK}
    End Function

    Private Sub CloseDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                Messages.Add(f.Text & ":" & CStr(fi.GetValue(f)))
                Dim want As DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.No)
                ' Mono のボタンは DialogResult を持たないので、ボタンの並び（MessageBoxButtons の順）で選ぶ
                Dim kinds As DialogResult() = ButtonOrder(CType(f.GetType().GetField("msgbox_buttons", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), MessageBoxButtons))
                ' Nothing entries are dropped so that each index lines up with ButtonOrder.
                Dim buttons = CType(f.GetType().GetField("buttons", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), Button()).Where(Function(x) x IsNot Nothing).ToList()
                Dim i As Integer = Array.IndexOf(kinds, want)
                ' For example, with YesNo and a wanted Cancel, the index is -1 and OK is not in
                ' the list either, so Max(0, -1) = 0 clicks Yes.
                If i < 0 Then i = Math.Max(0, Array.IndexOf(kinds, DialogResult.OK))
                buttons(i).PerformClick()
            ElseIf f.Modal AndAlso Dialog IsNot Nothing Then
                Dialog(f)
            End If
        Next
    End Sub

End Module

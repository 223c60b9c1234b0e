Imports System.ComponentModel

''' <summary>
''' Runs the given DoWork handler on a BackgroundWorker while showing its ReportProgress
''' value and message. Result is the handler's e.Result, or 999 when it throws.
''' </summary>
Public Class ProgressDialog

    Public Result As Integer
    Private Wrk_End As Boolean = False

    Public Sub New(ByVal Title As String, ByVal DoWork As DoWorkEventHandler, ByVal Max As Integer)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        Me.Text = Title
        Prg_gm.Maximum = Max
        AddHandler BackgroundWorker1.DoWork, DoWork

    End Sub

    '表示されたら処理を開始
    Private Sub ProgressDialog_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    '進捗状況の表示
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        Prg_gm.Value = e.ProgressPercentage
        Lbl_Msg.Text = CStr(e.UserState)
    End Sub

    '処理の終了
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If Not IsNothing(e.Error) Then
            Result = 999
        ElseIf Not IsNothing(e.Result) Then
            Result = CInt(e.Result)
        End If
        Wrk_End = True
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    '処理中は閉じない
    Private Sub ProgressDialog_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Wrk_End Then
            e.Cancel = True
        End If
    End Sub

End Class

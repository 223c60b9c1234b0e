''' <summary>
''' The error window. Show_Dsp copies the message globals into the labels, optionally lists each
''' entry of Er_fg, then marks the window open through frmErr_Flg and asks frmMain to place it.
''' Clicking an entry switches frmMain to that entry's tool button and tab page, and the link opens
''' the message help file. Closing resets frmErr_Flg to 0, which frmMain checks before moving the
''' window.
''' </summary>
Public Class frmError

    '-------------------------------------------------
    ' エラーの表示
    '   n = 0 : メッセージのみ（起動時・ファイル読込時）
    '   n = 1 : Chk_Data が集めたエラー箇所（Er_fg）も一覧表示する
    '-------------------------------------------------
    Public Sub Show_Dsp(ByVal n As Integer)
        Dim i As Integer

        Me.Text = ErMsgTitl
        Lbl_ErMsg.Text = ErMsgMoji
        Lbl_ErDtl.Text = ErMsgMjDt

        Lst_ErPos.Items.Clear()
        ' When Er_fg is Nothing, the list stays empty and is hidden below.
        If n <> 0 And Not IsNothing(Er_fg) Then
            For i = 0 To Er_fg.Length - 1
                ' List index i matches Er_fg index i, which the click handler relies on.
                Lst_ErPos.Items.Add(frmMain.ToolBt(Er_fg(i).ErTabIdx).Text & "　－　" & Er_fg(i).ErPsName)
            Next
        End If
        Lst_ErPos.Visible = (Lst_ErPos.Items.Count > 0)

        ' The flag must be 1 before frmErr_Show runs, because that routine leaves the window
        ' unplaced when the flag is 0.
        frmErr_Flg = 1
        Me.TopMost = True
        Me.Show()
        Call frmMain.frmErr_Show()

    End Sub

    '-------------------------------------------------
    ' エラー箇所の入力画面（パネル・タブページ）へ移動
    '-------------------------------------------------
    Private Sub Lst_ErPos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lst_ErPos.Click
        Dim i As Integer = Lst_ErPos.SelectedIndex
        Dim p As Integer

        ' SelectedIndex is -1 when nothing is selected.
        If i < 0 Then Exit Sub
        p = Er_fg(i).ErTabIdx
        frmMain.ToolBt(p).Checked = True
        For Each pg As TabPage In frmMain.Tab_gm(p).TabPages
            ' Pages are matched by caption. If none matches, only the tool button changes.
            If pg.Text = Er_fg(i).ErPsName Then
                frmMain.Tab_gm(p).SelectedTab = pg
                Exit For
            End If
        Next
    End Sub

    '-------------------------------------------------
    ' エラーメッセージ説明（ErMsgPath）を開く
    '-------------------------------------------------
    Private Sub Lnk_ErHlp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lnk_ErHlp.LinkClicked
        System.Diagnostics.Process.Start(HlpEXE, ErMsgPath)
    End Sub

    Private Sub Bt_Close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bt_Close.Click
        Me.Close()
    End Sub

    '-------------------------------------------------
    ' 終了処理
    '-------------------------------------------------
    Private Sub frmError_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmErr_Flg = 0
    End Sub

End Class

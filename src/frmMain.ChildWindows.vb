' Keeps the child forms frmBKDsp, frmMSK and frmError placed against the main form's edges, and
' handles the menu, help and link commands around them. frmDsp_Show places frmBKDsp, then frmMSK,
' and ends by calling frmErr_Show, which puts frmError on the first edge that neither of the other
' two uses. The position menu handler and the form's Move event both call back into frmDsp_Show.
' The layout is therefore worked out again from the current menu check states each time, not
' stored between calls.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '描画モード・表示位置Subルーチン(共通)
    Public Sub frmDsp_Show(Optional ByVal showBKDsp As Boolean = True, Optional ByVal showMSK As Boolean = True)
        Dim BK_DspHi(3) As Integer
        ' Each entry holds frmBKDsp's width (top or bottom) or height (left or right) for the edge
        ' it was placed on, and stays 0 for the others. frmMSK is shifted along that edge by this
        ' amount, so the two forms sit side by side instead of overlapping.
        Dim BK_DspWi(3) As Integer

        '掲示クラスフォームの表示、位置設定
        If showBKDsp = True Then
            If MenuItem_Dsp_KuiPos.Checked = True Then
                frmBKDsp.Show()
                ' At most one of the four edge items is acted on. If none is checked, frmBKDsp is
                ' shown but not moved, and every offset stays 0.
                If Dsp_KuiPos_Dt(0).Checked = True Then
                    '上=0
                    frmBKDsp.SetDesktopLocation(Me.Location.X, Me.Location.Y - frmBKDsp.Height)
                    BK_DspWi(0) = frmBKDsp.Width
                ElseIf Dsp_KuiPos_Dt(1).Checked = True Then
                    '下=1
                    frmBKDsp.SetDesktopLocation(Me.Location.X, Me.Location.Y + Me.Height)
                    BK_DspWi(1) = frmBKDsp.Width
                ElseIf Dsp_KuiPos_Dt(2).Checked = True Then
                    '左=2
                    frmBKDsp.SetDesktopLocation(Me.Location.X - frmBKDsp.Width, Me.Location.Y)
                    BK_DspWi(2) = frmBKDsp.Height
                ElseIf Dsp_KuiPos_Dt(3).Checked = True Then
                    '右=3
                    frmBKDsp.SetDesktopLocation(Me.Location.X + Me.Width, Me.Location.Y)
                    BK_DspWi(3) = frmBKDsp.Height
                End If
            End If
        End If

        '模式画面の表示、位置設定
        If showMSK = True Then
            If MenuItem_Dsp_Moshiki.Checked = True Then
                frmMSK.Show()
                ' frmMSK's combo and panel are filled and enabled only when both Kui_P entries are
                ' positive. Otherwise its picture is cleared to black and the panel is disabled.
                If Kui_P(0) > 0 And Kui_P(1) > 0 Then
                    File_Moshiki_Flg = True             '模式データあり
                    frmMSK.Set_Cmb_Msk_Data()           'コンボボックスに機器模式を表示
                    frmMSK.Pnl_gm.Enabled = True
                Else
                    Call frmMSK.Pic_bm.Clear(Color.Black)
                    frmMSK.Pnl_gm.Enabled = False
                End If
                If Dsp_Mosiki_Dt(0).Checked = True Then
                    '模式上
                    frmMSK.SetDesktopLocation(Me.Location.X + BK_DspWi(0), Me.Location.Y - frmMSK.Height)
                    BK_DspHi(0) = frmMSK.Width
                ElseIf Dsp_Mosiki_Dt(1).Checked = True Then
                    '模式下
                    frmMSK.SetDesktopLocation(Me.Location.X + BK_DspWi(1), Me.Location.Y + Me.Height)
                    BK_DspHi(1) = frmMSK.Width
                ElseIf Dsp_Mosiki_Dt(2).Checked = True Then
                    '模式左
                    frmMSK.SetDesktopLocation(Me.Location.X - frmMSK.Width, Me.Location.Y + BK_DspWi(2))
                    BK_DspHi(2) = frmMSK.Height
                ElseIf Dsp_Mosiki_Dt(3).Checked = True Then
                    '模式右
                    frmMSK.SetDesktopLocation(Me.Location.X + Me.Width, Me.Location.Y + BK_DspWi(3))
                    BK_DspHi(3) = frmMSK.Height
                End If
            End If
        End If

        Call frmErr_Show()
        ' Returns focus to the main form after the child forms have been shown.
        Me.Focus()
    End Sub

    '２重(模式用)エラーフォームの表示
    Public Sub frmErr_Show()
        Dim Kntr As Integer
        Dim Item As Integer
        ' Set to 1 for each edge taken by frmBKDsp or frmMSK. Each If chain sets at most one flag,
        ' so at least two of the four edges stay free.
        Dim Pos_Flg(3) As Integer

        For Kntr = 0 To 3
            Pos_Flg(Kntr) = 0
        Next

        If Dsp_KuiPos_Dt(0).Checked = True Then : Pos_Flg(0) = 1 '上 = 0
        ElseIf Dsp_KuiPos_Dt(1).Checked = True Then : Pos_Flg(1) = 1 '下 = 1
        ElseIf Dsp_KuiPos_Dt(2).Checked = True Then : Pos_Flg(2) = 1 '左 = 2
        ElseIf Dsp_KuiPos_Dt(3).Checked = True Then : Pos_Flg(3) = 1 '右 = 3
        End If
        If Dsp_Mosiki_Dt(0).Checked = True Then : Pos_Flg(0) = 1 '上 = 0
        ElseIf Dsp_Mosiki_Dt(1).Checked = True Then : Pos_Flg(1) = 1 '下 = 1
        ElseIf Dsp_Mosiki_Dt(2).Checked = True Then : Pos_Flg(2) = 1 '左 = 2
        ElseIf Dsp_Mosiki_Dt(3).Checked = True Then : Pos_Flg(3) = 1 '右 = 3
        End If

        ' Picks the lowest-numbered free edge, in the order top, bottom, left, right.
        For Kntr = 0 To 3
            If Pos_Flg(Kntr) = 0 Then
                Item = Kntr
                Exit For
            End If
        Next
        ' The edge is still chosen, but frmError is only moved when frmErr_Flg is nonzero.
        If frmErr_Flg = 0 Then Exit Sub
        Select Case Item
            Case 0  '上
                frmError.SetDesktopLocation(Me.Location.X, Me.Location.Y - frmError.Height)

            Case 1  '下
                frmError.SetDesktopLocation(Me.Location.X, Me.Location.Y + Me.Height)

            Case 2  '左
                frmError.SetDesktopLocation(Me.Location.X - frmError.Width, Me.Location.Y)

            Case 3  '右
                frmError.SetDesktopLocation(Me.Location.X + Me.Width, Me.Location.Y)
        End Select
    End Sub

    Private Sub MenuItem_Dsp_Moshiki_00_Click(sender As Object, e As EventArgs) Handles MenuItem_Dsp_Moshiki_00.Click, MenuItem_Dsp_Moshiki_01.Click, MenuItem_Dsp_Moshiki_02.Click, MenuItem_Dsp_Moshiki_03.Click
        'ラジオボタンの処理
        Dim sIdx As Integer
        Dim Ptn As String
        Dim Item As Integer
        Dim LupCnt As Integer

        Ptn = CType(sender, ToolStripMenuItem).Name         'ユニークIDを取り出し
        ' The name's two characters from position 22 give the index, so MenuItem_Dsp_Moshiki_02
        ' yields 2.
        Item = Val(Mid(Ptn, 22, 2))                         'ユニークIDをインデックスへ変換

        For LupCnt = 0 To 3
            If LupCnt <> Item Then
                Me.Dsp_Mosiki_Dt(LupCnt).Checked = False
            Else
                ' The clicked item toggles and all others are cleared. Clicking the already
                ' checked item therefore leaves no edge selected.
                Me.Dsp_Mosiki_Dt(LupCnt).Checked = Not (Me.Dsp_Mosiki_Dt(LupCnt).Checked)
            End If
        Next

        ' frmMSK is only repositioned when that display is enabled and Sel_TabC_Index is not
        ' negative.
        If MenuItem_Dsp_Moshiki.Checked = True And Sel_TabC_Index >= 0 Then
            Call frmDsp_Show()
        End If
    End Sub

    '表示されているフォームがハイパーリンクを押した以外の時動かされたら掲示・模式・２重エラーを再配置(rbf)
    Private Sub frmMain_Move(sender As Object, e As EventArgs) Handles MyBase.Move
        '押したフォームに掲示板を追従
        If MenuItem_Dsp_KuiPos.Checked = True And Sel_TabC_Index >= 0 Then
            Call frmDsp_Show()
        End If
        If MenuItem_Dsp_Moshiki.Checked = True Then
            Call frmDsp_Show()
        End If
        If frmErr_Flg <> 0 Then
            ' Also runs when neither side display is on, so frmError still follows the main form.
            Call frmErr_Show()
        End If
    End Sub

    'ヘルプボタン(rbf)
    Private Sub Bt_Help0000_Click(sender As Object, e As EventArgs) Handles Bt_Help0000.Click, Bt_Help0001.Click, Bt_Help0002.Click
        Dim Btn As Button = DirectCast(sender, Button)
        ' Characters 8–9 and 10–11 of the button name form the two indexes of HlpNm. For example,
        ' Bt_Help0002 gives i = 0 and j = 2.
        Dim i As Integer = Val(Mid(Btn.Name, 8, 2))
        Dim j As Integer = Val(Mid(Btn.Name, 10, 2))
        System.Diagnostics.Process.Start(HlpEXE, HlpNm(i, j))
    End Sub

    '利用者画面開く(OK)
    Private Sub MenuItem_User_Page_Click(sender As Object, e As EventArgs) Handles MenuItem_User_Page.Click
        'カレントディレクトリを設定
        ChDrive(PCJ_PATH)
        ' Makes PCJ_PATH the current drive and directory before the browser is launched.
        ChDir(PCJ_PATH)

        Dim url As String
        Dim p_str As String
        Dim Login_ID As String
        Dim Login_PW As String

        Login_ID = g_UserID
        Login_PW = g_UserPass

        'URL
        p_str = "?imp_Login_ID=" & Uri.EscapeDataString(If(Login_ID, ""))
        ' The login ID is added, escaped, only when both the ID and the password are non-empty.
        ' Otherwise the page opens without a query. The password itself is never put in the
        ' address.
        If Login_ID = "" Or Login_PW = "" Then
            p_str = ""
        End If
        url = "https://license.vendor.example/user/login.jsp" & p_str
        'URLを開く.
        ShellExecute(GetDesktopWindow(), "open", url, vbNullString, vbNullString, SW_SHOW)
    End Sub

    'FAQを開く(OK)
    Private Sub MenuItem_FAQ_Click(sender As Object, e As EventArgs) Handles MenuItem_FAQ.Click
        Dim url As String
        'URL
        url = "https://www.vendor.example/products/k20/faq.htm"
        'URLを開く.
        ShellExecute(GetDesktopWindow(), "open", url, vbNullString, vbNullString, SW_SHOW)
    End Sub

    '操作元位置表示メニュー(0)(0)
    Private Sub Tool_Ds00_Click(sender As Object, e As EventArgs) Handles Tool_Ds00.Click
        ' Only flips the menu check. The child forms are not moved here.
        MenuItem_Dsp_KuiPos.Checked = Not (MenuItem_Dsp_KuiPos.Checked)
    End Sub

    '機器模式メニュー(0)(1)
    Private Sub Tool_Ds01_Click(sender As Object, e As EventArgs) Handles Tool_Ds01.Click
        MenuItem_Dsp_Moshiki.Checked = Not (MenuItem_Dsp_Moshiki.Checked)
    End Sub

    'スプラッシュフォームの消去
    Private Sub frmMain_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The splash form is released once the main form is first shown.
        frmSplash.Dispose()
        '起動時に最新バージョンをチェック（最新バージョンの確認と同じ処理）
        If g_VerCheckFlag Then MenuItem_Update_Click(MenuItem_Update, e)

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                ' Releases the designer-created components. The Finally block makes sure the base
                ' form is disposed even if this throws.
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

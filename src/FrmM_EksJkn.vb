''' <summary>
''' Sets up a settings form of eight drop-down lists arranged as two rows of four (one row per item
''' number, 0 and 1), draws a preview into a picture box through Draw_EK, and copies two values per
''' row to and from Blgdata.Ekn. The Load handler does nothing, so Set_Control_Ekn must be called
''' first. It creates the drawing surface and fills Cmb_gm10, which SetTabData_Ekn, GetTabData_Ekn
''' and the arrow-button handler all index. Changing a selection in the first two columns, by mouse
''' or by the arrow buttons, raises the handlers that redraw the preview for that row.
''' </summary>
Public Class FrmM_EksJkn
    Private Cmb_gm10(,) As System.Windows.Forms.ComboBox
    Private Lbl_gm10() As System.Windows.Forms.Label
    Public Pic_bm As System.Drawing.Graphics
    Public Pic_gm As System.Windows.Forms.PictureBox
    Public ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel

    '-----------------------------------------------------------------------
    ' フォームロード
    '-----------------------------------------------------------------------
    Private Sub FrmM_EksJkn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    '-----------------------------------------------------------------------
    ' コントロールの初期値設定
    '-----------------------------------------------------------------------
    Public Sub Set_Control_Ekn()
        ' 描画PictureBoxのGraphicsオブジェクト作成(Pic_gm0900に対する作成)
        Pic_gm = Pic_gm0900
        ' The bitmap is sized to the current client area, so later resizing of the picture box
        ' does not resize it. A zero width or height makes the Bitmap constructor throw.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        ' The surface is created before the lists are filled, because selecting each list's first
        ' item below can already raise the redraw handlers that draw on Pic_bm.
        Pic_bm = Graphics.FromImage(Pic_gm.Image)

        ' The bounds are inclusive upper bounds, so this gives rows 0 to 1 and columns 0 to 3,
        ' which is eight boxes.
        ReDim Cmb_gm10(1, 3)            ' コンボボックス配列サイズ設定
        ReDim Lbl_gm10(1)               ' ラベル配列サイズ設定

        ' コンボボックス配列設定
        Dim n, i As Integer
        ' The row is the third digit of the control name and the column is the fourth (Cmb_gm1012
        ' is row 1, column 2). The handlers below rely on this when they read the digits back out
        ' of the name.
        n = 0 : i = 0
        Cmb_gm10(n, i) = Cmb_gm1000 : i = i + 1
        Cmb_gm10(n, i) = Cmb_gm1001 : i = i + 1
        Cmb_gm10(n, i) = Cmb_gm1002 : i = i + 1
        Cmb_gm10(n, i) = Cmb_gm1003 : i = i + 1
        Lbl_gm10(n) = Lbl_gm1000
        n = n + 1 : i = 0
        Cmb_gm10(n, i) = Cmb_gm1010 : i = i + 1
        Cmb_gm10(n, i) = Cmb_gm1011 : i = i + 1
        Cmb_gm10(n, i) = Cmb_gm1012 : i = i + 1
        Cmb_gm10(n, i) = Cmb_gm1013 : i = i + 1
        Lbl_gm10(n) = Lbl_gm1010

        For n = 0 To 1
            ' コンボボックスのドロップダウンスタイルの設定
            For i = 0 To 3
                ' With DropDownList the user can only pick an existing item, so SelectedIndex
                ' stays within the item count once an item is chosen.
                Cmb_gm10(n, i).DropDownStyle = ComboBoxStyle.DropDownList
            Next

            ' コンボボックスのアイテムの設定
            Set_Cmb_TK_Ptn(Cmb_gm10(n, 0))              ' 桁列パターン
            Set_Cmb_EK_Ptn(Cmb_gm10(n, 1))              ' 影響線パターン
            Set_Cmb_EK_Cal(Cmb_gm10(n, 2))              ' 影響線の計算　固定
            Set_Cmb_TK_Crn(Cmb_gm10(n, 3))              ' 載荷クレーン
        Next

        ' 非表示にするコントロールの設定
        Gpb_gm0992.Visible = False : Gpb_gm0992.Enabled = False
        Gpb_gm0993.Visible = False : Gpb_gm0993.Enabled = False

        ' 計算結果のタブを消去する
        Tab_C010.TabPages.RemoveAt(1)
    End Sub
    '-----------------------------------------------------------------------
    ' タブデータの設定
    '-----------------------------------------------------------------------
    Public Sub SetTabData_Ekn()
        Dim n As Integer
        For n = 0 To 1
            ' Stored values must be 0 to 1 for the column pattern and 0 to 3 for the
            ' influence-line pattern, or the assignment throws. An assignment redraws the preview
            ' only when it changes the index.
            Cmb_gm10(n, 0).SelectedIndex = Blgdata.Ekn.sw_TK_Ptn(n)       ' 桁列パターン
            Cmb_gm10(n, 1).SelectedIndex = Blgdata.Ekn.sw_EK_Ptn(n)       ' 影響線パターン
        Next
        ' Draws row 1's influence-line pattern even when no index changed, so the final preview
        ' always shows row 1 regardless of what earlier change events drew.
        Call Draw_EK.Draw_EK_SPtn(Pic_bm, Pic_gm, 1, Cmb_gm10(1, 1).SelectedIndex)    ' 主桁の影響線パターンを杭配置で表示
    End Sub

    '-----------------------------------------------------------------------
    ' タブデータの取得
    '-----------------------------------------------------------------------
    Public Sub GetTabData_Ekn()
        Dim n As Integer
        For n = 0 To 1
            ' Only columns 0 and 1 are stored; columns 2 and 3 return to their first item whenever
            ' Set_Control_Ekn fills them again.
            Blgdata.Ekn.sw_TK_Ptn(n) = Cmb_gm10(n, 0).SelectedIndex       ' 桁列パターン
            Blgdata.Ekn.sw_EK_Ptn(n) = Cmb_gm10(n, 1).SelectedIndex       ' 影響線パターン
        Next
    End Sub

    '-----------------------------------------------------------------------
    ' コンボボックスに桁列の表現パターンのアイテムを設定する
    ' Cmb : 対象となるコンボボックス
    '-----------------------------------------------------------------------
    Private Sub Set_Cmb_TK_Ptn(ByVal Cmb As System.Windows.Forms.ComboBox)
        Cmb.Items.Clear()
        Cmb.Items.Add("パターン１")
        Cmb.Items.Add("パターン２")
        ' On a DropDownList box, setting Text to an existing item selects it, so this leaves
        ' SelectedIndex at 0.
        Cmb.Text = Cmb.Items.Item(0)
    End Sub

    '-----------------------------------------------------------------------
    ' コンボボックスに影響線パターンのアイテムを設定する
    ' Cmb : 対象となるコンボボックス
    '-----------------------------------------------------------------------
    Private Sub Set_Cmb_EK_Ptn(ByVal Cmb As System.Windows.Forms.ComboBox)
        Cmb.Items.Clear()
        Cmb.Items.Add("パターン１")
        Cmb.Items.Add("パターン２")
        Cmb.Items.Add("パターン３")
        Cmb.Items.Add("パターン４")
        ' Four items, so valid indexes here are 0 to 3, against 0 to 1 for the other lists.
        Cmb.Text = Cmb.Items.Item(0)
    End Sub

    '-----------------------------------------------------------------------
    ' コンボボックスに影響線の計算方法のアイテムを設定する
    ' Cmb : 対象となるコンボボックス
    '-----------------------------------------------------------------------
    Private Sub Set_Cmb_EK_Cal(ByVal Cmb As System.Windows.Forms.ComboBox)
        Cmb.Items.Clear()
        Cmb.Items.Add("沈下を考慮しない")
        Cmb.Items.Add("沈下を考慮する")
        Cmb.Text = Cmb.Items.Item(0)
    End Sub

    '-----------------------------------------------------------------------
    ' コンボボックスにクレーンの選択のアイテムを設定する
    ' Cmb : 対象となるコンボボックス
    '-----------------------------------------------------------------------
    Private Sub Set_Cmb_TK_Crn(ByVal Cmb As System.Windows.Forms.ComboBox)
        Cmb.Items.Clear()
        Cmb.Items.Add("沈下を考慮する")
        Cmb.Items.Add("沈下を考慮しない")
        Cmb.Text = Cmb.Items.Item(0)
    End Sub

    '-----------------------------------------------------------------------
    ' 桁列、影響線の断面力、着目点、方向の種類選択
    '-----------------------------------------------------------------------
    Private Sub Cmb_gmEkn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_gm1000.SelectedIndexChanged, _
                                                                                                Cmb_gm1010.SelectedIndexChanged
        Dim Cmb As ComboBox = sender
        Dim Ckpos As Integer

        ' The third digit of the name gives the row, so Cmb_gm1010 yields 1. Val returns 0 for a
        ' non-digit.
        Ckpos = Val(Mid(Cmb.Name, 9, 1))                                       ' 桁列と影響線の配列
        Call Draw_EK.Draw_ETK_Ptn(Pic_bm, Pic_gm, Ckpos, Cmb.SelectedIndex)         ' 桁列パターン表示 

    End Sub

    '-----------------------------------------------------------------------
    ' 影響線の使用方法の断面力、着目点、方向の種類選択
    '-----------------------------------------------------------------------
    Private Sub Cmb_gm0911_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_gm1011.SelectedIndexChanged, _
                                                                                                    Cmb_gm1001.SelectedIndexChanged
        Dim Cmb As ComboBox = sender
        Dim Ckpos As Integer

        ' Cmb_gm1001 gives row 0 and Cmb_gm1011 gives row 1. The selected index (0 to 3) picks the
        ' pattern drawn.
        Ckpos = Val(Mid(Cmb.Name, 9, 1))        ' 桁列と影響線のＮｏ

        Call Draw_EK.Draw_EK_SPtn(Pic_bm, Pic_gm, Ckpos, Cmb.SelectedIndex)         ' 影響線パターン表示

    End Sub

    '-----------------------------------------------------------------------
    ' 上下ボタンによるコンボボックス選択制御
    '-----------------------------------------------------------------------
    Private Sub Btn_gmEkn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_gm1000.Click, Btn_gm1001.Click, Btn_gm1002.Click, Btn_gm1003.Click, _
                                                                                        Btn_gm1010.Click, Btn_gm1011.Click, Btn_gm1012.Click, Btn_gm1013.Click

        Dim Btn As Button = sender
        Dim n, i, j, Col As Integer

        ' The third digit of the button name is the row, and the fourth (0 to 3) identifies which
        ' arrow was pressed.
        n = Val(Mid(Btn.Name, 9, 1))            ' 桁列と影響線のＮｏ
        i = Val(Mid(Btn.Name, 10, 1))           ' 矢印ボタン上、下の選択

        ' Buttons 0 and 1 step column 0, and buttons 2 and 3 step column 1. For example,
        ' Btn_gm1013 gives n=1, i=3, Col=Int(1.5)=1, a down step on Cmb_gm1011.
        Col = Int(i / 2)                        ' １スピン上下で２ボタンクリック→コンボインデックス
        j = Cmb_gm10(n, Col).SelectedIndex      ' 現在のコンボボックス選択インデックス

        Select Case i
            Case 0, 2       ' 上ボタン
                j = j - 1
                ' Stepping up from the first item wraps to the last: with four items, index 0
                ' becomes 3. An unselected box (-1) also lands on the last item.
                If j < 0 Then
                    j = Cmb_gm10(n, Col).Items.Count - 1
                End If
            Case 1, 3       ' 下ボタン
                j = j + 1
                ' Stepping down past the last item wraps to 0, so 3 becomes 0 with four items.
                If j >= Cmb_gm10(n, Col).Items.Count Then
                    j = 0
                End If
        End Select

        ' Assigning a new index raises that box's change handler, which redraws the preview just
        ' as a mouse selection would.
        Cmb_gm10(n, Col).SelectedIndex = j

    End Sub

    '-----------------------------------------------------------------------
    ' ヘルプボタン押下処理
    ' <引数> sender       : イベントの発生源を表すオブジェクト
    '        e            : イベントデータ
    ' <変数> Btn          : イベントの発生源オブジェクト
    '        Idx,ChkNo    : コントロール名から分離した番号
    ' <作成日付>  2005/06/29
    '-----------------------------------------------------------------------
    Private Sub Bt_Help0000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bt_Help1000.Click
        Dim Btn As Button, Idx, ChkNo As Integer

        Btn = sender
        ' Characters 8–9 and 10–11 of the name are read as two-digit numbers: Bt_Help1000 gives
        ' Idx=10 and ChkNo=0, which index HlpNm.
        Idx = Val(Mid(Btn.Name, 8, 2))
        ChkNo = Val(Mid(Btn.Name, 10, 2))

        ' Starts the program in HlpEXE as a separate process, with the HlpNm entry as its
        ' command-line argument.
        Call System.Diagnostics.Process.Start(HlpEXE, HlpNm(Idx, ChkNo))

    End Sub
End Class

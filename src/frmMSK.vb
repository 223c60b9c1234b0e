' Shows a pile-row drawing in a picture box and lets the user pick the row, scroll the view and
' drag a rectangle to zoom in or out. A Graphics object made in the constructor draws into the
' box's own bitmap; the drawing routines and the Paint handler all write through it, and
' Refresh/Invalidate put the result on screen. The shared counts Kui_P(0) and Kui_P(1) and the
' switch sw_Pile_KRow decide whether anything is drawn. Mouse_sw and Disp_mode form a small state
' machine: clicks are ignored until a zoom option is chosen, then two left clicks give the corners
' that go to Big_Disp or Small_Disp.
Option Strict Off
Option Explicit On
Public Class frmMSK

    ''' <summary>
    ''' Drag state: -1 after load or cancel (clicks ignored until a zoom mode is set), 0 waiting for
    ''' the first corner, 1 first corner fixed and second corner following the mouse.
    ''' </summary>
    Public Mouse_sw As Integer
    ''' <summary>
    ''' Mouse_xa/Mouse_ya hold the first clicked corner in picture-box pixels, and Mouse_xb/Mouse_yb
    ''' hold the second.
    ''' </summary>
    Public Mouse_xa As Integer
    Public Mouse_ya As Integer
    Public Mouse_xb As Integer
    Public Mouse_yb As Integer
    ''' <summary>
    ''' Hold the first corner converted by GzToKz while a scroll moves the view, so KzToGz can
    ''' recover its pixel position afterwards.
    ''' </summary>
    Public Mouse_kx As Double
    Public Mouse_ky As Double
    ''' <summary>
    ''' -1 means no zoom option is chosen yet, and the mouse handler stays idle until the zoom-in or
    ''' zoom-out option sets 0 or 1.
    ''' </summary>
    Public Disp_mode As Integer       '0:Big 1 Small

    ''' <summary>
    ''' While True, the Paint handler draws the yellow drag rectangle from the two stored corners.
    ''' </summary>
    Public Raver_DispSW As Boolean = False   '追加 断面図作成のドラッグによる矩形表示
    ''' <summary>
    ''' Draws into Pic_gm.Image, so everything drawn through it appears only after the picture box
    ''' repaints.
    ''' </summary>
    Public Pic_bm As Graphics
    ''' <summary>
    ''' Sel_HH is a 0-based combo index taken from a 1-based number, and sw_HT gates whether
    ''' Get_Sanbashi_Data moves the combo selection.
    ''' </summary>
    Public Sel_HH As Integer
    Public Sel_HT As Integer
    Public sw_HT As Integer
    Public sw_Dsp As Integer



    '-------------------------------------------------
    ' フォームを閉じる前に座標データをセット
    ' 　終了処理
    '-------------------------------------------------
    Private Sub frmMSK_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the open flag set in Load and unchecks the main menu item that represents this
        ' window.
        frmMSK_Flg = 0
        frmMain.MenuItem_Dsp_Moshiki.Checked = False
    End Sub

    Private Sub frmMSK_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Releases the Graphics first and then the bitmap it draws on, both created in the
        ' constructor.
        If Pic_bm IsNot Nothing Then Pic_bm.Dispose()
        If Pic_gm.Image IsNot Nothing Then Pic_gm.Image.Dispose()
    End Sub

    '-------------------------------------------------
    ' フォームのロード
    '-------------------------------------------------
    Private Sub frmMSK_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        '初期設定
        Me.TopMost = True
        ' Paired with the reset in FormClosing, so other code can tell that this form is open.
        frmMSK_Flg = 1

        '図面があれば、初期表示
        If Kui_P(0) > 0 And Kui_P(1) > 0 Then

            ' Set only when both counts are positive, and Paint uses it to enable the run button
            ' and to decide whether to draw.
            File_Moshiki_Flg = True

            'コンボボックスのデータセット
            Call Set_Cmb_Msk_Data()

            'オプション
            Opt_gm0602.Checked = False
            ' Makes the 0600 direction option the default, so Tnp_BF below is 0.
            Opt_gm0603.Checked = False
            Opt_gm0600.Checked = True

            '描画
            Dim Tnp_BF As Integer
            If Opt_gm0600.Checked = True Then
                Tnp_BF = 0          '直角
            Else
                Tnp_BF = 1          '平行
            End If
            Draw_Moshiki(Pic_bm, Pic_gm, Tnp_BF, Cmb_gm0600.SelectedIndex)

            '----------------------------------------
            ' 点群ポリラインと、杭中心を丸で描画
            '----------------------------------------
            Pic_gm.Refresh()
            Pic_gm.Invalidate()

        End If

        ' Starts idle, so the first click does nothing until the zoom-in or zoom-out option is
        ' chosen.
        Mouse_sw = -1
        Disp_mode = -1

    End Sub
    '---------------------------------------------------------------------
    ' さんばし
    '---------------------------------------------------------------------
    Public Sub Get_Sanbashi_Data(ByVal Index As Integer, ByVal S_Tab As Integer)
        Dim tmp_data(1) As Integer

        ' Index 1 and 5 keep their value, and any other index turns sw_Dsp into 0 and leaves
        ' sw_HT, Sel_HH and Sel_HT as the previous call left them.
        sw_Dsp = Index

        ' Reading Pile(0) here requires Pile to hold at least one element.
        tmp_data(0) = Pile.Length
        tmp_data(1) = Pile(0).KRow.Length

        Select sw_Dsp
            Case 1
                '-----------------------
                ' 孔壁測定詳細
                ' 2021/10/21 修正(前後)
                ' ※初期化が毎読込の度実施されている為、どのグリッドからの呼び出された場合かに応じて修正
                '   デフォルトの表示を切替るよう修正
                '　　① ひずみ・内空変位測定
                '　　② 支圧板反力測定
                '　　③ ロックボルト測定
                '-----------------------

                If S_Tab = 0 Then
                    '前:ひずみ
                    sw_HT = 0             '脚は撤去なら0
                    ' KuHNum(0) is 1-based, so a value of 3 selects combo index 2.
                    Sel_HH = KuHNum(0) - 1           'H鋼番号の読込み

                    '支圧板平行詳細
                    If Blgdata.sw_cpy_Kui(0) = 0 Then '支圧板ナシ
                        ' With no bearing plate, sw_HT becomes 2, which later skips the combo
                        ' selection below.
                        sw_HT = 2
                    End If

                ElseIf S_Tab = 1 Then
                    '後:内空
                    sw_HT = 0             '脚は撤去なら0
                    Sel_HH = KuHNum(1) - 1           'H鋼番号の読込み

                    '支圧板平行詳細
                    If Blgdata.sw_cpy_Kui(1) = 0 Then '支圧板ナシ
                        sw_HT = 2
                    End If

                ElseIf S_Tab = 2 Then
                    ' For this tab, sw_HT is 3, so the combo selection is not moved.
                    sw_HT = 3             '脚は撤去なら0
                    Sel_HH = KuHNum(2) - 1           'H鋼番号の読込み
                    Sel_HT = kuiNum(2)
                End If
            Case 5          'ロックボルト測定詳細
                ' sw_HT is 2 here as well, so Sel_HH is recorded but does not move the combo.
                sw_HT = 2             '脚は撤去なら0
                Sel_HH = KuHNum(3) - 1           'H鋼番号の読込み
                Sel_HT = kuiNum(3)
            Case Else
                sw_Dsp = 0
        End Select

        Dim Tnp_BF As Integer
        If Opt_gm0600.Checked = True Then
            Tnp_BF = 0          '直角
        Else
            Tnp_BF = 1          '平行
        End If

        '弾性解析のある場合
        ' コンボボックスの選択初期値描画(位置)
        If Sel_HH < 0 Then
            ' A KuHNum value of 0 gives -1, which is clamped to the first row.
            Sel_HH = 0
        End If

        ' The selection is only synced for tabs 0 and 1 with a plate present and in the 0600
        ' direction, and an index past the list end falls back to 0.
        If sw_HT = 0 And Tnp_BF = 0 Then
            If Cmb_gm0600.Items.Count > Sel_HH Then
                ' Changing SelectedIndex raises Cmb_gm0600_SelectedIndexChanged, which redraws on
                ' its own before the draw below runs.
                Cmb_gm0600.SelectedIndex = Sel_HH
            Else
                Cmb_gm0600.SelectedIndex = 0
            End If
        End If

        Dim gmn As Integer = Cmb_gm0600.SelectedIndex

        '図面があれば、初期表示
        If Kui_P(0) > 0 And Kui_P(1) > 0 Then      'ぼた数があるか
            ' Drawing needs both row counts and a nonzero sw_Pile_KRow, the same test Paint and
            ' the combo handler use.
            If sw_Pile_KRow <> 0 Then
                Call Draw_Moshiki(Pic_bm, Pic_gm, Tnp_BF, Cmb_gm0600.SelectedIndex)
            End If
        End If
        '----------------------------------------
        ' 点群ポリラインと、杭中心を丸で描画
        '----------------------------------------
        Pic_gm.Refresh()
        Pic_gm.Invalidate()

    End Sub

    '-------------------------------------------------
    '  コンストラクタ
    '-------------------------------------------------
    Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' The bitmap takes the box's client size at construction and stays in place until Disposed
        ' frees it.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)

    End Sub

    '-------------------------------------------------
    ' ＨScrollBarイベント処理
    ' 　Picure BOXの動きにスクロールバーを同期させる
    '　こっちのほうが好き
    '-------------------------------------------------
    Private Sub Sb_H_gm_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Sb_H_gm.ValueChanged

        ' The value is reset to 0 at the end, which raises this event again, and this test makes
        ' that second call do nothing.
        If Me.Sb_H_gm.Value <> 0 Then
            ' While a drag is in progress, the first corner is passed through GzToKz before the
            ' view moves and back through KzToGz after, so the rectangle uses the re-derived
            ' corner.
            If Mouse_sw > 0 Then
                Call GzToKz(Mouse_xa, Mouse_ya, Mouse_kx, Mouse_ky)
            End If
            ' The sign of the scroll chooses the direction: positive passes 2 to Move_Disp and
            ' negative passes 3.
            If Sb_H_gm.Value > 0 Then
                Call Move_Disp(2, Pic_gm)
            Else
                Call Move_Disp(3, Pic_gm)
            End If

            '----------------------------------------
            '円杭基礎描画
            '　描画(杭中心座標 + (ピクチャーアドレス) )
            '----------------------------------------
            Pic_gm.Refresh()
            Pic_gm.Invalidate()



            If Mouse_sw > 0 Then
                Call KzToGz(Mouse_kx, Mouse_ky, Mouse_xa, Mouse_ya)
                Pic_bm.DrawRectangle(Pens.White, Math.Min(Mouse_xa, Mouse_xb), Math.Min(Mouse_ya, Mouse_yb), Math.Abs(Mouse_xb - Mouse_xa), Math.Abs(Mouse_yb - Mouse_ya))
            End If
            ' Returning to 0 lets every click on the bar register as a new step.
            Sb_H_gm.Value = 0

        End If
    End Sub

    '-------------------------------------------------
    ' ＶScrollBarイベント処理
    ' 　picture Box1の動きにスクロールバーを同期させる
    '-------------------------------------------------
    Private Sub Sb_V_gm_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Sb_V_gm.ValueChanged

        ' Same pattern as the horizontal bar: the value is reset to 0 afterwards, and this test
        ' ignores the event caused by that reset.
        If Me.Sb_V_gm.Value <> 0 Then
            If Mouse_sw > 0 Then
                Call GzToKz(Mouse_xa, Mouse_ya, Mouse_kx, Mouse_ky)
            End If
            ' Positive passes 0 to Move_Disp and negative passes 1.
            If Sb_V_gm.Value > 0 Then
                Call Move_Disp(0, Pic_gm)
            Else
                Call Move_Disp(1, Pic_gm)
            End If

            '----------------------------------------
            '円杭基礎描画
            '　描画(杭中心座標 + (ピクチャーアドレス) )
            '----------------------------------------
            Pic_gm.Refresh()
            Pic_gm.Invalidate()

            If Mouse_sw > 0 Then
                Call KzToGz(Mouse_kx, Mouse_ky, Mouse_xa, Mouse_ya)
                Pic_bm.DrawRectangle(Pens.White, Math.Min(Mouse_xa, Mouse_xb), Math.Min(Mouse_ya, Mouse_yb), Math.Abs(Mouse_xb - Mouse_xa), Math.Abs(Mouse_yb - Mouse_ya))
            End If
            Sb_V_gm.Value = 0
        End If

    End Sub

    '---------------------------------------（追加 060805）
    ' マウス座標獲得中の表示
    '---------------------------------------
    Private Sub Pic_gm_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic_gm.MouseMove

        ' Only while the first corner is fixed, and it repaints only when the pointer actually
        ' moved, so hovering does not flood Paint.
        If Mouse_sw = 1 Then
            If Not (Mouse_xb = e.X And Mouse_yb = e.Y) Then
                Mouse_xb = e.X
                Mouse_yb = e.Y
                Pic_gm.Invalidate()
            End If
        End If

    End Sub

    '---------------------------------------（追加 060805）
    ' マウスクリックで座標設定
    '---------------------------------------
    Private Sub Pic_gm_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic_gm.MouseDown
        ' In state 0, only a left click is acted on.
        If Mouse_sw = 0 And e.Button <> Windows.Forms.MouseButtons.Left Then        '初期動作
            Exit Sub
        ElseIf Mouse_sw < 0 Then '一度右クリックした後の動作
            ' With no zoom mode chosen, clicks are ignored; once one is chosen, the first click
            ' moves the state from -1 to 0 and is then handled as a first-corner click.
            If Disp_mode < 0 Then
                Exit Sub
            Else
                Mouse_sw = 0
            End If
        End If

        If Mouse_sw = 0 Then
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Both corners start at the click point, so the rectangle begins at zero size and
                ' MouseMove grows it.
                Mouse_xa = e.X
                Mouse_ya = e.Y
                Mouse_xb = e.X
                Mouse_yb = e.Y

                Mouse_sw = 1
                Raver_DispSW = True         '追加 断面図作成のドラッグによる矩形表示
            End If
        Else
            ' Second left click: it fixes the far corner and hands the two corners to the zoom
            ' routine for the current mode.
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Mouse_xb = e.X
                Mouse_yb = e.Y
                Mouse_sw = 0
                ' Disp_mode 0 comes from the 0602 option and calls Big_Disp, and any other value
                ' (1 from 0603) calls Small_Disp.
                If Disp_mode = 0 Then
                    Raver_DispSW = False        '追加 断面図作成のドラッグによる矩形表示
                    Call Big_Disp(Mouse_xa, Mouse_ya, Mouse_xb, Mouse_yb, Pic_gm)
                    Pic_gm.Refresh()
                    Pic_gm.Invalidate()
                Else
                    Raver_DispSW = False        '追加 断面図作成のドラッグによる矩形表示
                    Call Small_Disp(Mouse_xa, Mouse_ya, Mouse_xb, Mouse_yb, Pic_gm)
                    Pic_gm.Refresh()
                    Pic_gm.Invalidate()
                End If
            ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                ' A right click during a drag drops the rectangle and waits for a new first
                ' corner, leaving the zoom mode unchanged.
                Mouse_sw = 0
                Raver_DispSW = False        '追加 断面図作成のドラッグによる矩形表示
            End If
        End If
    End Sub

    '-------------------------------------------------
    ' Picture イベント処理（追加060807）
    '　Xの表示禁止とその項目の表示を行う
    '-------------------------------------------------
    Private Sub Pic_gm_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Pic_gm.Paint
        Dim Typ_Flg As Integer

        'ファイル無し以外は定常解析実行が選択可能
        Btn_gm000.Enabled = File_Moshiki_Flg

        ' Each repaint starts from a black bitmap, so whatever earlier handlers drew is replaced
        ' by the Mk_Pir_Disp output.
        Pic_bm.Clear(Color.Black)

        If File_Moshiki_Flg = True Then

            '----------------------------------------
            ' 点群ポリラインと、杭中心を丸で描画
            '----------------------------------------
            If Opt_gm0600.Checked = True Then
                Typ_Flg = 0         '直角
            Else
                Typ_Flg = 1          '平行
            End If
            ' Without rows or with sw_Pile_KRow at 0, the bitmap stays black and the drag
            ' rectangle is not drawn either.
            If Kui_P(0) > 0 And Kui_P(1) > 0 Then   'ぼた数があるか
                If sw_Pile_KRow <> 0 Then
                    Call Mk_Pir_Disp(0, Pic_bm, Pic_gm, Typ_Flg)
                Else
                    Pic_bm.Clear(Color.Black)
                    Exit Sub
                End If
            Else
                Pic_bm.Clear(Color.Black)
                Exit Sub
            End If

            '（追加 060908)
            '断面図作成のドラッグによる矩形表示
            If Raver_DispSW = True Then
                ' The four lines join the two stored corners, so the rectangle is right whichever
                ' direction the drag went.
                Pic_bm.DrawLine(Pens.Yellow, Mouse_xa, Mouse_ya, Mouse_xa, Mouse_yb)
                Pic_bm.DrawLine(Pens.Yellow, Mouse_xa, Mouse_yb, Mouse_xb, Mouse_yb)
                Pic_bm.DrawLine(Pens.Yellow, Mouse_xb, Mouse_yb, Mouse_xb, Mouse_ya)
                Pic_bm.DrawLine(Pens.Yellow, Mouse_xb, Mouse_ya, Mouse_xa, Mouse_ya)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Handles both direction options, so one switch raises it twice (one button unchecking, one
    ''' checking) and the combo and drawing are rebuilt for the final state.
    ''' </summary>
    Private Sub Opt_gm0600_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0600.CheckedChanged, Opt_gm0601.CheckedChanged
        Dim Tnp_BF As Integer
        If Opt_gm0600.Checked = True Then
            Tnp_BF = 0          '直角
        Else
            Tnp_BF = 1          '平行
        End If
        '図面があれば、初期表示
        If Kui_P(0) > 0 And Kui_P(1) > 0 Then

            ' Rebuilding the list may set SelectedIndex to 0, which redraws through the combo
            ' handler before the direct draw below.
            Call Set_Cmb_Msk_Data()

            Call Draw_Moshiki(Pic_bm, Pic_gm, Tnp_BF, Cmb_gm0600.SelectedIndex)

        End If
        Pic_gm.Refresh()
        Pic_gm.Invalidate()


    End Sub

    '-------------------------------------------------
    ' コンボボックス（杭番号）設定変更時
    ' 　引数：コンボボックスのインデックス番号
    '-------------------------------------------------
    Private Sub Cmb_gm0600_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmb_gm0600.SelectedIndexChanged
        Dim Tnp_BF As Integer
        If Opt_gm0600.Checked = True Then
            Tnp_BF = 0          '直角
        Else
            Tnp_BF = 1          '平行
        End If
        '図面があれば、初期表示
        If Kui_P(0) > 0 And Kui_P(1) > 0 Then      'ぼた数があるか
            If sw_Pile_KRow <> 0 Then
                ' The combo index picks the pile row that is drawn.
                Call Draw_Moshiki(Pic_bm, Pic_gm, Tnp_BF, Cmb_gm0600.SelectedIndex)
            Else
                '初期化等
                Pic_bm.Clear(Color.Black)
            End If
        End If
        '----------------------------------------
        ' 点群ポリラインと、杭中心を丸で描画
        '----------------------------------------
        Pic_gm.Refresh()
        Pic_gm.Invalidate()


    End Sub

    '-------------------------------------------------
    ' スクロールボタン（コマンドボタン配列）処理
    ' 　制約：コントロール配列にしないといけない
    '-------------------------------------------------
    Private Sub Btn_gm0600_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_gm0600.Click, Btn_gm0601.Click, Btn_gm0602.Click, Btn_gm0603.Click

        ' The index comes from the button name: "Btn_gm0602" from character 7 is "0602", Val gives
        ' 602, and minus 600 gives 2.
        Dim Index As Integer = Val(Mid(CType(eventSender, Button).Name, 7)) - 600
        Dim BFori As Integer
        BFori = Cmb_gm0600.SelectedIndex

        Select Index
            Case 0
                BFori = 0
            Case 1
                ' Steps back one row, stopping at the first.
                BFori = BFori - 1
                If BFori <= 0 Then
                    BFori = 0
                End If
            Case 2
                ' Steps forward one row, stopping at the last.
                BFori = BFori + 1
                If BFori >= Cmb_gm0600.Items.Count Then
                    BFori = Cmb_gm0600.Items.Count - 1
                End If
            Case 3
                BFori = Cmb_gm0600.Items.Count - 1
        End Select
        ' With an empty list, case 3 gives -1, and this test still passes, so the selection is
        ' cleared.
        If BFori < Cmb_gm0600.Items.Count Then
            Cmb_gm0600.SelectedIndex = BFori
        End If
    End Sub

    '--------------------------------------------------------
    ' オプション更新
    ' 拡大
    '--------------------------------------------------------
    Private Sub Opt_gm0602_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0602.CheckedChanged
        ' Only the button becoming checked sets the mode, so unchecking in cancel leaves Disp_mode
        ' at -1.
        If CType(sender, RadioButton).Checked = True Then
            Disp_mode = 0
        End If
    End Sub

    '--------------------------------------------------------
    ' 実行
    '--------------------------------------------------------
    Private Sub Btn_gm000_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_gm000.Click

        Call Dsp_Web_MSK()

    End Sub

    Private Sub Bt_Help_Click(sender As Object, e As EventArgs) Handles Bt_Help.Click
        ' Both values only go into HlpNm, whose result is the argument for the help program
        ' HlpEXE.
        Dim HlpNum As Integer = 12
        Dim Nyuryoku As Integer = 0

        System.Diagnostics.Process.Start(HlpEXE, HlpNm(HlpNum, Nyuryoku))
    End Sub

    '--------------------------------------------------------
    ' オプション更新
    ' 縮小
    '--------------------------------------------------------
    Private Sub Opt_gm0603_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0603.CheckedChanged
        ' Selects zoom-out: the next completed drag goes to Small_Disp.
        If CType(sender, RadioButton).Checked = True Then
            Disp_mode = 1
        End If
    End Sub

    '--------------------------------------------------------
    ' 取消
    '--------------------------------------------------------
    Private Sub Btn_gm0610_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_gm0610.Click
        Dim Tnp_BF As Integer
        If Opt_gm0600.Checked = True Then
            Tnp_BF = 0          '直角
        Else
            Tnp_BF = 1          '平行
        End If

        ' Back to the idle state, so clicks are ignored until a zoom option is chosen again.
        Mouse_sw = -1
        Disp_mode = -1
        Draw_Moshiki(Pic_bm, Pic_gm, Tnp_BF, Cmb_gm0600.SelectedIndex)
        ' Unchecking fires the option handlers, but they act only on Checked = True, so Disp_mode
        ' stays -1.
        Opt_gm0602.Checked = False
        Opt_gm0603.Checked = False
        '----------------------------------------
        ' 点群ポリラインと、杭中心を丸で描画
        '----------------------------------------
        Pic_gm.Refresh()
        Pic_gm.Invalidate()
    End Sub

    '--------------------------------------------------
    ' コンボボックスの再セット
    '--------------------------------------------------
    Public Function Set_Cmb_Msk_Data() As Integer

        ' Opt_gm0601 lists Kui_P(1) rows and otherwise Kui_P(0) rows, and if the count already
        ' matches, the list and its selection are left as they are and 0 is returned.
        If Opt_gm0601.Checked = True Then
            If Cmb_gm0600.Items.Count = Kui_P(1) Then
                Return 0
            End If
        Else
            If Cmb_gm0600.Items.Count = Kui_P(0) Then
                Return 0
            End If
        End If

        ' Callers run this only when both counts are positive, because an empty list would make
        ' the SelectedIndex = 0 assignment below throw.
        Cmb_gm0600.Items.Clear()

        If Opt_gm0601.Checked = True Then
            Dim Lp As Integer
            For Lp = 1 To Kui_P(1)
                Cmb_gm0600.Items.Add("法線直角方向　杭" & ValToStr(Lp, "#0", 8) & "  " & "列目")
            Next Lp
            ' Returns 1 after building the 0601 list and 0 after building the other list, the same
            ' value as the unchanged case.
            Set_Cmb_Msk_Data = 1
        Else
            Dim Lp As Integer
            For Lp = 1 To Kui_P(0)
                Cmb_gm0600.Items.Add("法線平行方向　杭" & ValToStr(Lp, "#0", 8) & "  " & "列目")
            Next Lp
            Set_Cmb_Msk_Data = 0
        End If
        ' Selecting the first row raises SelectedIndexChanged, which draws that row.
        Cmb_gm0600.SelectedIndex = 0


    End Function
End Class

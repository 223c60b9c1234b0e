''' <summary>
''' The pile-position board: a top-most window that draws the block and pile layout into its own
''' bitmap and highlights the piles being entered on the current tab page. The constructor creates
''' the bitmap and the Pic_bm graphics that every drawing call reuses. Load sets frmBKDsp_Flg to 1
''' and then either draws or clears, and closing resets the flag and unchecks the main menu item.
''' Get_KuiPos_Data turns the selected tab and page into a highlight mode plus row and pile numbers
''' for Draw_BK.DrawSel_KuiPos.
''' </summary>
Public Class frmBKDsp

    ''' <summary>
    ''' Graphics bound to the bitmap made in the constructor, so everything drawn through it ends up
    ''' in the image Pic_gm shows.
    ''' </summary>
    Public Pic_bm As Graphics

    '-------------------------------------------------
    '  コンストラクタ
    '-------------------------------------------------
    Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' 描画用ビットマップ（frmMainのPic_gm(0)と同じ作り）
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)

    End Sub

    '-------------------------------------------------
    ' フォームのロード
    '-------------------------------------------------
    Private Sub frmBKDsp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.TopMost = True
        ' Shared open flag; the closing handler sets it back to 0.
        frmBKDsp_Flg = 1

        ' With sw_KntPos at 0 there is nothing to draw, so the board is only cleared.
        If sw_KntPos <> 0 Then
            Call Get_KuiPos_Data(Sel_TabC_Index, Sel_TabP_Index)
        Else
            Call Dsp_Clear()
        End If

    End Sub

    '-------------------------------------------------
    ' 終了処理
    '-------------------------------------------------
    Private Sub frmBKDsp_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmBKDsp_Flg = 0
        ' Keeps the main menu check in step with the closed window.
        frmMain.MenuItem_Dsp_KuiPos.Checked = False
    End Sub

    '-------------------------------------------------
    ' 杭位置の表示
    '   Index : 選択タブ(Sel_TabC_Index)  S_Tab : 選択ページ(Sel_TabP_Index)
    '   入力中の杭（列・行・１本・全杭）を Draw_BK.DrawSel_KuiPos で強調表示する
    '-------------------------------------------------
    Public Sub Get_KuiPos_Data(ByVal Index As Integer, ByVal S_Tab As Integer)
        ' HH and HT stay 0 unless a case sets them. hsw stays -1 when no case applies, and then
        ' only the layout is drawn.
        Dim hsw As Integer = -1     ' 0:法線平行方向の列 1:法線直角方向の列 2:全杭 3:１本
        Dim HH As Integer = 0
        Dim HT As Integer = 0

        Select Case Index
            Case 1
                '杭寸法
                If S_Tab = 0 Or S_Tab = 1 Then
                    ' 法線平行方向毎に設定していなければ全杭に共通
                    If Blgdata.sw_cpy_Kui(S_Tab) = 0 Then
                        ' When the page is not copied per parallel row, every pile is highlighted.
                        hsw = 2
                    Else
                        hsw = 0
                        HH = KuHNum(S_Tab)
                    End If
                ElseIf S_Tab = 2 Then
                    ' Page 2 picks a single pile: row KuHNum(2), pile kuiNum(2).
                    hsw = 3
                    HH = KuHNum(2)
                    HT = kuiNum(2)
                End If
            Case 5
                '土質条件
                HH = KuHNum(3)
                HT = kuiNum(3)
                ' Both copy switches on picks one pile. Only the first picks a parallel-direction
                ' row, and only the second a perpendicular-direction row. Neither switch
                ' highlights every pile.
                If Blgdata.sw_cpy_Dos(0) <> 0 And Blgdata.sw_cpy_Dos(1) <> 0 Then
                    hsw = 3
                ElseIf Blgdata.sw_cpy_Dos(0) <> 0 Then
                    hsw = 0
                ElseIf Blgdata.sw_cpy_Dos(1) <> 0 Then
                    hsw = 1
                Else
                    hsw = 2
                End If
            Case Else
                '計算条件（対象杭頭）
                If SelPtnB = 8 Then
                    hsw = 0
                    HH = KuHNum(4)
                End If
        End Select

        ' frmMainのPic_gm(0)と同じくブロックと杭配置を描き、対象杭を重ねる
        Call Draw_BK.DrawBlock(Pic_bm, Pic_gm, 1, 0)
        ' Piles are drawn and highlighted only when both pile counts are positive.
        If Kui_P(0) > 0 And Kui_P(1) > 0 Then
            Call Draw_BK.DrawGR_KuiPos(Pic_bm, Pic_gm, 0)
            If hsw >= 0 Then
                Call Draw_BK.DrawSel_KuiPos(Pic_bm, hsw, HH, HT)
            End If
        End If
        ' Invalidate makes Pic_gm repaint from the updated bitmap.
        Pic_gm.Invalidate()

    End Sub

    '-------------------------------------------------
    ' 表示の消去
    '-------------------------------------------------
    Public Sub Dsp_Clear()
        ' Only the bitmap is cleared; the flag and menu check are untouched.
        Pic_bm.Clear(Color.Black)
        Pic_gm.Invalidate()
    End Sub

End Class

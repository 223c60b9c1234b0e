' Stores bar counts typed on the result form, recomputes the checks, refills the result grids and
' keeps the stress-check list form frmRTList pointing at matching tabs. A count typed into
' Txt_EdR100 or Txt_EdR101 is stored into Syk when the box loses focus. The layer rows are then
' packed upward, Syk.Set_Cal_Shgn_TKK and Cal_Genk_Syk_Rn_TKEdt recompute, and each grid of both
' columns is refilled through the Set_Grid_* routines. Grid double-clicks and digit keys hand off
' to Set_Cmb__EdHTK with a code for each grid family. The toolbar and list buttons find tabs in
' frmRTList by page name. Set_Grid_Gk_Sr_Data decides whether a result grid is shown at all, then
' passes each of its nine indexes to one fill routine.
Imports TALLALOR.FILE_IO_RT

Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

        '表示色

        'Toolstripボタン構成体の定義
        '編集欄コンボボックス等の定義
        '鉄筋仕様グリッド構成体の定義

        '応力照査グリッド構成体の定義
        '応力照査　注意表示ラベル,計算式ラベル定義
        '柱計算検定内　梁材 名称のコンボボックスデーター保持配列

        Private Sub Txt_EdS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_EdR100.KeyPress, Txt_EdR101.KeyPress
            Dim pTxt_ED As TextBox          '選択されたTextBoxのへのポインタ
            Dim p_No As Integer             '選択されたTextBox名NOから求めた、自由勾配タブのテキストボックスの配列添え字へのポインタ
            pTxt_ED = sender
            ' The tenth character of the box name is its column, so Txt_EdR100 gives 0 and
            ' Txt_EdR101 gives 1; that column indexes GridofTK_Sr.
            p_No = Val(Mid(pTxt_ED.Name, 10, 1))

            ' Enter only hides the box and moves focus to the matching grid; the typed value is
            ' read and stored by Txt_EdS_Leave, which runs when focus leaves the box.
            If e.KeyChar = Chr(13) Then         'エンターキーが選択された
                pTxt_ED.Visible = False                    '選択されたTextBoxを非表示にする
                GridofTK_Sr(p_No).Focus()                  '対応鉄筋配置グリッドへフォーカスを移動する
            End If
        End Sub                              '　以上　テキストボックスでエンターキーが入力された時の処理

        ''' <summary>
        ''' The typed value goes to the row HGyo and side HRet that were being edited. HGyo 0 edits
        ''' m_dy, and HGyo 2, 4 or 6 edits the bar count of layer 0, 1 or 2. Any other HGyo stores
        ''' nothing but still recomputes and refreshes every grid.
        ''' </summary>
        Private Sub Txt_EdS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_EdR100.Leave, Txt_EdR101.Leave
            Dim Jgyo As Integer                 '筋有の数
            Dim HanN As Integer                 '非表示状態の押し引き
            Dim Ret_p As Integer                '編集段のポインタ１段目上側ｗ２段目下側
            Dim Sk_i As Integer                 '上段と下段の上下ポインター
            Dim PG_No As Integer                '対象タブの状態を管理するポインター　鉄筋表示段数チェック用
            Dim SyuTK_N As Double               '主筋の本数
            Dim Ayn_Syu(2) As Double            '新規に作成　主筋の本数　（１段辺り）
            Dim Ayn_Sk(2) As Double             'newly 作成　鉄筋間隔
            Dim p_No As Integer                 '選択されたTextBox名NOから抽出した、自由勾配タブのテキストボックスの配列添え字へのポインタ
            Dim pTxt_ED As TextBox              '選択されたTextBoxのへのポインタ

            pTxt_ED = sender
            p_No = Val(Mid(pTxt_ED.Name, 10, 1))
            Ret_p = HRet
            ' Maps the edited grid row to a layer: HGyo 2 gives 0, 4 gives 1 and 6 gives 2. With
            ' HGyo 0 it becomes -1, but only the 2, 4, 6 branch reads it.
            Sk_i = (HGyo - 2) / 2

            ' The box is hidden before validation, so a rejected value also closes the box and
            ' leaves the stored data unchanged.
            pTxt_ED.Visible = False             '自由勾配境界　入力値取得後非表示ー－テキストボックス)

            ' The bar set being edited is the one selected in the row-4 combo of the same column.
            PG_No = Cmb_HR_gm(4, p_No).SelectedIndex             'タブ番号
            SyuTK_N = Val(pTxt_ED.Text)
            HanN = 0                                             '本数が０になって段数が変わったか否か
            Select Case HGyo
                Case 0
                    Jgyo = 0
                    ' m_dy must be strictly positive, while a layer count may be zero, which
                    ' removes that layer.
                    If SyuTK_N <= 0 Then
                        AS_MSG("適切な値を入力して下さい", MsgBoxStyle.OkOnly, "メッセージ", Nothing)
                        Exit Sub
                    End If
                    Syk.jbp(PG_No).Sk.m_dy(HRet) = SyuTK_N
                Case 2, 4, 6
                    ' Jgyo reaches Set_Cal_Shgn_TKK as 1 for a layer edit and stays 0 otherwise.
                    Jgyo = 1
                    Dim j As Integer
                    If SyuTK_N < 0 Then
                        AS_MSG("適切な値を入力して下さい", MsgBoxStyle.OkOnly, "メッセージ", Nothing)
                        Exit Sub
                    End If
                    j = 0
                    ' The previous count is kept so that a zero that would leave no layers at all
                    ' can be undone below.
                    Dim Old_N As Double = Syk.jbp(PG_No).Sk.TKDN(Ret_p, Sk_i)
                    Syk.jbp(PG_No).Sk.TKDN(Ret_p, Sk_i) = SyuTK_N       ' 筋有のセット
                    If SyuTK_N = 0 Then                                 '筋無しのセット
                        ' The zero branch scans only the first TKDan layers and packs the non-zero
                        ' ones, with their spacings, into Ayn_Syu and Ayn_Sk in order. Example:
                        ' counts {4,6,2} with TKDan 3; entering 0 in layer 1 gives {4,0,2}, which
                        ' packs to {4,2}, so TKDan becomes 2, HanN becomes 1 and layer 2's spacing
                        ' moves up with its count.
                        For i As Integer = 0 To Syk.jbp(PG_No).Sk.TKDan(Ret_p) - 1
                            If Syk.jbp(PG_No).Sk.TKDN(Ret_p, i) > 0 Then
                                Ayn_Syu(j) = Syk.jbp(PG_No).Sk.TKDN(Ret_p, i)
                                Ayn_Sk(j) = Syk.jbp(PG_No).Sk.DKEI(Ret_p, i)
                                j = j + 1
                            End If
                        Next
                        ' If every layer is now zero, the old count is restored and the method
                        ' leaves without recomputing.
                        If j = 0 Then
                            AS_MSG("鉄筋段数をゼロにすることはできません", MsgBoxStyle.OkOnly, "メッセージ", Nothing)
                            Syk.jbp(PG_No).Sk.TKDN(Ret_p, Sk_i) = Old_N
                            Exit Sub
                        End If
                        If Syk.jbp(PG_No).Sk.TKDan(Ret_p) <> j Then HanN = 1
                        Syk.jbp(PG_No).Sk.TKDan(Ret_p) = j
                        ' All three slots are cleared before the packed layers are written back,
                        ' so slots freed by packing keep no stale count, spacing or DKED.
                        For i As Integer = 0 To 2            '鉄筋段数が減らされたら上寄せする
                            Syk.jbp(PG_No).Sk.TKDN(Ret_p, i) = 0
                            Syk.jbp(PG_No).Sk.DKEI(Ret_p, i) = 0
                            Syk.jbp(PG_No).Sk.DKED(Ret_p, i) = 0

                        Next
                        For i As Integer = 0 To j - 1
                            Syk.jbp(PG_No).Sk.TKDN(Ret_p, i) = Ayn_Syu(i)
                            Syk.jbp(PG_No).Sk.DKEI(Ret_p, i) = Ayn_Sk(i)
                            ' DKED is always rebuilt from the spacing through Set_KTK, so the two
                            ' stay in step after packing.
                            Syk.jbp(PG_No).Sk.DKED(Ret_p, i) = Set_KTK(Ayn_Sk(i))
                        Next
                    Else        '鉄筋の本数追加から来ていた場合
                        ' The non-zero branch scans all three slots rather than TKDan, so a count
                        ' entered past the current last layer becomes a new layer. Example: TKDan
                        ' 1 with {4,0,0}; entering 3 with HGyo 6 gives {4,0,3}, which packs to
                        ' {4,3}, making TKDan 2 and HanN 1. Changing a count that is already
                        ' non-zero keeps TKDan and leaves HanN at 0.
                        For i As Integer = 0 To 2            '鉄筋段数が増えた時、上寄せする
                            If Syk.jbp(PG_No).Sk.TKDN(Ret_p, i) > 0 Then
                                Ayn_Syu(j) = Syk.jbp(PG_No).Sk.TKDN(Ret_p, i)
                                Ayn_Sk(j) = Syk.jbp(PG_No).Sk.DKEI(Ret_p, i)
                                j = j + 1
                            End If
                        Next
                        If Syk.jbp(PG_No).Sk.TKDan(Ret_p) <> j Then HanN = 1
                        Syk.jbp(PG_No).Sk.TKDan(Ret_p) = j
                        For i As Integer = 0 To 2            '鉄筋段数が増えた時、上寄せする
                            Syk.jbp(PG_No).Sk.TKDN(Ret_p, i) = 0
                            Syk.jbp(PG_No).Sk.DKEI(Ret_p, i) = 0
                            Syk.jbp(PG_No).Sk.DKED(Ret_p, i) = 0
                        Next
                        For i As Integer = 0 To j - 1
                            Syk.jbp(PG_No).Sk.TKDN(Ret_p, i) = Ayn_Syu(i)
                            Syk.jbp(PG_No).Sk.DKEI(Ret_p, i) = Ayn_Sk(i)
                            ' A layer that has just been added can carry a zero spacing, so it
                            ' gets TKK(sw_min_TKK) before DKED is derived from it.
                            If Syk.jbp(PG_No).Sk.DKEI(Ret_p, i) = 0 Then             '鉄筋間隔ゼロの場合、最小間隔をセットする
                                Syk.jbp(PG_No).Sk.DKEI(Ret_p, i) = TKK(FILE_IO_RT.khn.sw_min_TKK)
                            End If
                            Syk.jbp(PG_No).Sk.DKED(Ret_p, i) = Set_KTK(Syk.jbp(PG_No).Sk.DKEI(Ret_p, i))
                        Next
                    End If
            End Select       ' Case 0, 2, 4, 6　以上

            ' The coefficients are recomputed first, and the check calculation that follows then
            ' works from the new layer data; both are run with the edit switch sw_EDT_HR(1).
            Syk.Set_Cal_Shgn_TKK(FILE_IO_RT.khn.sw_EDT_HR(1), PG_No, HGyo, HRet, Jgyo, HanN)  '諸係数の取り直し
            Cal_Genk_Syk_Rn_TKEdt(FILE_IO_RT.khn.sw_EDT_HR(1), PG_No)       ' 照査計算のやり直し

            ' Both columns are refilled, because either column can show the edited bar set. Rn
            ' grids take their set through Rn_Cmb_nm from the row-1 combo, Sr grids use the row-4
            ' combo, and Sk grids use the row-2 combo. Rn and Sr have nine result grids (0 to 8)
            ' and Sk has ten (0 to 9).
            For i As Integer = 0 To 1       '柱検定リストへの反映
                PG_No = Rn_Cmb_nm(Cmb_HR_gm(1, i).SelectedIndex)               　　'PG_NoはこのFORの中では一時的ポインターです
                Call Set_Grid_TK_Rn_Data(GridofTK_Rn(i), PG_No)                    '　strButtonArray(1) = "引張鉄筋仕様"
                Call Set_Grid_HTK_Rn_Data(GridofHTK_Rn(i), PG_No)
                For j As Integer = 0 To 8
                    Call Set_Grid_Gk_Rn_Data(GridofGnk_Rn(i, j), j, PG_No, i)   ' 配筋計算結果リスト
                Next
                PG_No = Cmb_HR_gm(4, i).SelectedIndex                  '　← PG_Noがここから、一時的ポインターではなくなった。
                Call Set_Grid_TK_Sr_Data(GridofTK_Sr(i), PG_No)                '　strButtonArray(3) = "自由勾配鉄筋"
                Call Set_Grid_HTK_Sk_Data(GridofHTK_Sr(i), PG_No, 1)
                For j As Integer = 0 To 8
                    Call Set_Grid_Gk_Sr_Data(GridofGnk_Sr(i, j), j, PG_No, i)
                Next
                PG_No = Cmb_HR_gm(2, i).SelectedIndex                  '　スターラップ部はBaseの値が使われる　Base値の検索Ｎｏ
                Call Set_Grid_HTK_Sk_Data(GridofHTK_Sk(i), PG_No, 0)
                For j As Integer = 0 To 9                   '　strButtonArray(2) = "スターラップ部筋他"
                    Call Set_Grid_Gk_Sk_Data(GridofGnk_Sk(i, j), j, PG_No, i)
                Next
            Next
            ' The list form shows the same results, so its grids are refilled only while
            ' Dlg_RT_Flg marks it as open.
            If Dlg_RT_Flg <> 0 Then             '配筋検討資料についてのデーターの更新
                frmRTList.Set_Grid_Rslt_Gk_Data(1)
                frmRTList.Set_Grid_Rslt_Gk_Data(2)
                frmRTList.Grid_RTAllList_Data()
            End If

        End Sub                    '　以上　テキストボックスからのフォーカス喪失イベントの処理

        ''' <summary>
        ''' Steps the edit combo Cmb_Edt(p_No) back or forward and wraps at both ends. The eighth
        ''' character of the button name picks the combo and the ninth picks the direction:
        ''' Btn_gm010 steps combo 1 back and Btn_gm011 steps it forward.
        ''' </summary>
        Private Sub Btn_gm000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_gm000.Click, Btn_gm001.Click, Btn_gm010.Click, Btn_gm011.Click
            Dim pBtn As Button
            Dim p_No As Integer                 '配列添え字　コントロールコレクション名から取り出す
            Dim H_No As Integer                 '配列添え字　コントロールコレクション名から取り出す
            Dim p_Gmn As Integer

            pBtn = sender
            p_No = Val(Mid(pBtn.Name, 8, 1))
            H_No = Val(Mid(pBtn.Name, 9, 1))

            p_Gmn = Cmb_Edt(p_No).SelectedIndex

            Select Case H_No
                Case 0
                    p_Gmn = p_Gmn - 1
                    ' Example: with 5 items at index 0, back gives 4, and at index 4, forward
                    ' gives 0. With no selection (-1), back also lands on the last item.
                    If p_Gmn < 0 Then p_Gmn = Cmb_Edt(p_No).Items.Count - 1
                Case 1
                    p_Gmn = p_Gmn + 1
                    If p_Gmn > Cmb_Edt(p_No).Items.Count - 1 Then p_Gmn = 0
            End Select
            Cmb_Edt(p_No).SelectedIndex = (p_Gmn)
        End Sub

        Private Sub frmRslt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
            ' The list form is closed along with this form, but only when Dlg_RT_Flg shows it was
            ' opened.
            If Dlg_RT_Flg <> 0 Then         'リストの終了に伴い、配筋検討資料も閉じる
                frmRTList.Close()
            End If
        End Sub

        Private Sub Tool_Bt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tool_Bt00.Click, Tool_Bt01.Click, Tool_Bt02.Click, Tool_Bt03.Click

            Dim pTool As ToolStripButton        '選択されたボタンへのポインタ
            Dim Tool_Num As Integer             '添え字
            pTool = sender
            ' Mid from the eighth character to the end takes the trailing digits, so Tool_Bt02
            ' gives 2, which is then used as the Tab_Pg index.
            Tool_Num = Val(Mid(sender.name, 8))
            ' Only a button that is checked after the click selects a tab.
            If Not pTool.Checked Then Exit Sub     '解除された時は処理を行わない

            If Dlg_RT_Flg <> 0 Then             'リストを表示する時は　その中の相当するタブを呼び出さないといけない。
                ' Matching by Name rather than by position finds the page wherever it sits in
                ' TabPages. If no page matches, the list keeps its current tab.
                For i As Integer = 0 To frmRTList.Tab_C000.TabPages.Count - 1
                    If frmRTList.Tab_C000.TabPages.Item(i).Name = frmRTList.Tab_Pg(Tool_Num).Name Then
                        frmRTList.Tab_C000.SelectedIndex = i
                    End If
                Next
            End If
        End Sub

        ''' <summary>
        ''' Shows the list and turns to the tab of the first toolbar button that is both checked and
        ''' enabled. The search stops at that button even if its page is not found, and if no button
        ''' qualifies the list is shown with its current tab.
        ''' </summary>
        Private Sub Btn_ShowLst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_ShowLst.Click

            frmRTList.Show()                    '応力検定リストのタブ群をスタックの一番上に顕わす
            For i As Integer = 0 To (ToolBt.Length() - 1)
                If ToolBt(i).Checked And ToolBt(i).Enabled Then
                    For j As Integer = 0 To (frmRTList.Tab_C000.TabPages.Count - 1)
                        If frmRTList.Tab_C000.TabPages.Item(j).Name = frmRTList.Tab_Pg(i).Name Then
                            frmRTList.Tab_C000.SelectedIndex = j
                            Exit Sub
                        End If
                    Next
                    Exit Sub
                End If
            Next

        End Sub

        ''' <summary>
        ''' Index picks both the toolbar button and the Cmb_HR_gm row, and p is the combo position
        ''' applied to both columns.
        ''' </summary>
        Public Sub Set_Tab_And_Cmb_Dsp(ByVal Index As Integer, ByVal p As Integer)
            Dim j As Integer
            Me.ToolBt(Index).Checked = True                           '　Indexは１が引張り、２がスターラップ、３が自由勾配
            For j = 0 To 1
                Me.Cmb_HR_gm(Index, j).SelectedIndex = p
            Next
            ' For Index 2, the row-4 combos also get p, but only where they hold more than p
            ' items, so a shorter list keeps its own selection instead of being given an index it
            ' does not have.
            If Index = 2 Then                   '　スターラップ部はTK_RTと同じ段ですので２から４へ代入を行う
                For j = 0 To 1
                    If Me.Cmb_HR_gm(Index + 2, j).Items.Count > p Then
                        Me.Cmb_HR_gm(Index + 2, j).SelectedIndex = p
                    End If
                Next
            End If

        End Sub

#Region "編集を行うためのダブルクリック時処理"

        Private Sub GridofTK_UkH_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridofTK_UkH00.CellDoubleClick, GridofTK_UkH01.CellDoubleClick
            ' The code given to Set_Cmb__EdHTK is 0 for UkH grids, 1 for RnH, 2 for SkH and 4 for
            ' SrH. Codes 1, 2 and 4 match the Cmb_HR_gm rows that these handlers use for the Rn,
            ' Sk and Sr grids.
            Set_Cmb__EdHTK(sender, 0)
        End Sub

        Private Sub GridofTK_UkH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GridofTK_UkH00.KeyPress, GridofTK_UkH01.KeyPress
            ' A digit or a space starts editing just as a double-click does; every other key is
            ' left to the grid.
            If (e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or e.KeyChar = " "c Then
                Set_Cmb__EdHTK(sender, 0)
            End If
        End Sub

        Private Sub GridofTK_RnH_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridofTK_RnH00.CellDoubleClick, GridofTK_RnH01.CellDoubleClick
            Set_Cmb__EdHTK(sender, 1)
        End Sub

        Private Sub GridofTK_RnH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GridofTK_RnH00.KeyPress, GridofTK_RnH01.KeyPress
            If (e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or e.KeyChar = " "c Then
                Set_Cmb__EdHTK(sender, 1)
            End If
        End Sub

        Private Sub GridofTK_SkH_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridofTK_SkH00.CellDoubleClick, GridofTK_SkH01.CellDoubleClick
            Set_Cmb__EdHTK(sender, 2)
        End Sub

        Private Sub GridofTK_SkH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GridofTK_SkH00.KeyPress, GridofTK_SkH01.KeyPress
            If (e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or e.KeyChar = " "c Then
                Set_Cmb__EdHTK(sender, 2)
            End If
        End Sub

        Private Sub GridofTK_SrH_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridofTK_SrH00.CellDoubleClick, GridofTK_SrH01.CellDoubleClick
            Set_Cmb__EdHTK(sender, 4)
        End Sub

        Private Sub GridofTK_SrH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GridofTK_SrH00.KeyPress, GridofTK_SrH01.KeyPress
            If (e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or e.KeyChar = " "c Then
                Set_Cmb__EdHTK(sender, 4)
            End If
        End Sub

#End Region

        ''' <summary>
        ''' Returns the first positive entry of Chk_Genk_Rslt with last index 0, searching member
        ''' rows outermost, then i (0 upper, 1 lower), then j, then k from 0 to 7. The hit gives pjk
        ''' = i and pos = Row, and zero or negative entries are passed over. Example: if row 0 has
        ''' no positive entry and row 2 has one only at i 1, the result is pjk 1 and pos 2. With no
        ''' positive entry, both come back as -1.
        ''' </summary>
        Private Sub Set_Chk_Genk_Uk_Rslt_Number(ByRef pjk As Integer, ByRef pos As Integer)
            Dim Hsw As Integer
            For Row As Integer = 0 To Uke.np(2) - 1        '梁拘束に対する検討評価結果
                For i As Integer = 0 To 1                   '0;上段　1,下段
                    For j As Integer = 0 To 1               '0:截面位置　端部1,中央2
                        For k As Integer = 0 To 7           '0:曲げ圧縮　1:曲げ引張 2:曲げ必要量 3:軸力 5:A,ｗｙ 6:ｗ,Sｗ 7:τ 8:SＢ
                            Hsw = Uke.jbp(Row).Chk_Genk_Rslt(k, i, j, 0)
                            If Hsw > 0 Then
                                pjk = i             '柱・梁の選択番号
                                pos = Row
                                Exit Sub
                            End If
                        Next
                    Next
                Next
            Next
            pjk = -1
            pos = -1

        End Sub

#Region "グリッド初期表示"

        ''' <summary>
        ''' Fills result grid Index (0 to 8) for column p of bar set n. The grid is ruled out with
        ''' lines either when its calculation switch is off or when its bar-set type is switched
        ''' off; otherwise one fill routine handles it.
        ''' </summary>
        Private Sub Set_Grid_Gk_Sr_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal n As Integer, ByVal p As Integer)

            Dim gyo As Integer
            ' Maps the nine grid indexes onto five switch columns: 0 to 2 go to column 0, 3 and 4
            ' to 1, 7 and 8 to 2, 5 to 3, and 6 to 4. Example: Index 4 reads sw_Cal_Gk(2, 1).
            Dim SR_Mdgn_No() As Integer = {0, 0, 0, 1, 1, 3, 4, 2, 2}
            Dim SR_Syr As Integer
            If FILE_IO_RT.khn.sw_Cal_Gk(2, SR_Mdgn_No(Index)) = 0 Then     '一つでも設計が補正が無しの場合、集計項目が無しになる
                For gyo = 0 To Grid.Rows.Count - 1
                    For sj As Integer = 0 To Grid.Columns.Count - 1
                        Grid.Rows(gyo).Cells(sj).Value = "───"          '─　罫線　─
                        Grid.Rows(gyo).Cells(sj).Style.ForeColor = Mj_Color
                        Grid.Rows(gyo).Cells(sj).Style.BackColor = Rs_Color
                    Next
                Next
                ' The row-3 panel and labels of Index 6 are hidden whenever that grid is ruled out
                ' and shown again only when it is filled, so they follow the grid's state.
                Select Case Index
                    Case 6
                        Pnl_Cl(3, p).Visible = False
                        Lbl_Hr(3, p).Visible = False
                        Lbl_Cn(3, p).Visible = False
                End Select
                Exit Sub
            End If
            SR_Syr = 0
            ' Only bar sets below Syk.np(0) are tested here. n Mod 6 picks a row of sw_SykRnt: 0
            ' and 5 use row 0, 1 and 4 use row 1, and 2 and 3 use row 2. Example: n 7 gives 1, so
            ' the grid is ruled out when sw_SykRnt(1, 1) is 0.
            If n < Syk.np(0) Then
                Select Case n Mod 6
                    Case 0, 5
                        If FILE_IO_RT.khn.sw_SykRnt(0, 1) = 0 Then SR_Syr = 1
                    Case 1, 4
                        If FILE_IO_RT.khn.sw_SykRnt(1, 1) = 0 Then SR_Syr = 1
                    Case 2, 3
                        If FILE_IO_RT.khn.sw_SykRnt(2, 1) = 0 Then SR_Syr = 1
                End Select
            End If
            If SR_Syr <> 0 Then
                For gyo = 0 To Grid.Rows.Count - 1
                    For sj As Integer = 0 To Grid.Columns.Count - 1
                        Grid.Rows(gyo).Cells(sj).Value = "───"          '─　罫線　─
                        Grid.Rows(gyo).Cells(sj).Style.ForeColor = Mj_Color
                        Grid.Rows(gyo).Cells(sj).Style.BackColor = Rs_Color
                    Next
                Next
                Select Case Index
                    Case 6
                        Pnl_Cl(3, p).Visible = False
                        Lbl_Hr(3, p).Visible = False
                        Lbl_Cn(3, p).Visible = False
                End Select
                Exit Sub
            End If
            ' An Index outside 0 to 8 leaves the grid as it is.
            Select Case Index
                Case 0
                    Call Set_Grid_Gk_Sr_Data_eg_m(Grid, n, p)       '左：上列　引張り鉄筋の使用応力度
                Case 1
                    Call Set_Grid_Gk_Sr_Data_eg_s1(Grid, n, p)       '左下列　引張り側：圧縮応力度　右下列：剪断応力度
                Case 2
                    Call Set_Grid_Gk_Sr_Data_eg_s2(Grid, n, p)       '左上列　引張り側 圧縮応力度　右下列：剪断応力度
                Case 3
                    Call Set_Grid_Gk_Sr_Data_sg_m(Grid, n, p)
                Case 4
                    Call Set_Grid_Gk_Sr_Data_sg_s(Grid, n, p)
                Case 5
                    Call Set_Grid_Gk_Sr_Data_kg_y(Grid)             '通し筋への応力度
                Case 6
                    Pnl_Cl(3, p).Visible = True
                    Lbl_Hr(3, p).Visible = True
                    Lbl_Cn(3, p).Visible = True
                    Call Set_Grid_Gk_Sr_Data_kg_c(Grid, n, p)       '梁拘束筋の集計
                Case 7
                    Call Set_Grid_Gk_Sr_Data_hg_m(Grid, n, p)       '破壊 モード判定 傾き角度
                Case 8
                    Call Set_Grid_Gk_Sr_Data_hg_s(Grid, n, p)
            End Select

        End Sub

        ''' <summary>
        ''' Columns 0 and 1 are the two bending signs, and values appear only where mdAs(cn) is
        ''' non-zero. Row 2 is coloured from check code 0: 0 gives the OK colours, a positive value
        ''' gives NG, and a negative value sets only the Rs background. The colouring runs even when
        ''' the values are blank.
        ''' </summary>
        Private Sub Set_Grid_Gk_Sr_Data_eg_m(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)

            For cn As Integer = 0 To 1                              '正曲げ・負曲げ
                If Syk.jbp(n).Sk.mdAs(cn) <> 0 Then                 ' 0.については数値を入れない
                    ' "###0.000" always shows three decimals, so 1.5 shows as 1.500 and 0 shows as
                    ' 0.000.
                    Grid.Rows(0).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Sks.m_dMdeg(cn), "###0.000")
                    Grid.Rows(1).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.m_dMud(cn), "###0.000")
                    Grid.Rows(2).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.egMdMu(cn), "##0.000")
                Else
                    Grid.Rows(0).Cells(cn).Value = ""
                    Grid.Rows(1).Cells(cn).Value = ""
                    Grid.Rows(2).Cells(cn).Value = ""
                End If

                Dim Hsw As Integer
                Hsw = Syk.jbp(n).Chk_Genk_Rslt_Sr(0, p, cn, n, 0)
                If Hsw = 0 Then
                    Grid.Rows(2).Cells(cn).Style.ForeColor = Mj_Color
                    Grid.Rows(2).Cells(cn).Style.BackColor = OK_Color
                ElseIf Hsw > 0 Then
                    Grid.Rows(2).Cells(cn).Style.ForeColor = Mj_Color
                    Grid.Rows(2).Cells(cn).Style.BackColor = NG_Color
                ElseIf Hsw < 0 Then
                    Grid.Rows(2).Cells(cn).Style.BackColor = Rs_Color
                End If
            Next

        End Sub

        ''' <summary>
        ''' Fills five rows per column, and row 4 is coloured from check code 1. A negative result
        ''' here gives a white background rather than Rs_Color.
        ''' </summary>
        Private Sub Set_Grid_Gk_Sr_Data_eg_s1(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)

            For cn As Integer = 0 To 1                                                  'ｿｰｽとｸﾞﾘｯﾄﾞでの開始から正負弯曲
                If Syk.jbp(n).Sk.mdAs(cn) <> 0 Then                     ' 0.については数値を入れない
                    Grid.Rows(0).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Sks.m_dSdeg(cn), "###0.000")
                    Grid.Rows(1).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.m_dVcdeg(cn), "###0.000")
                    '1段目の値　　圧縮応力度
                    Grid.Rows(2).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.m_dVsdeg(cn), "###0.000")
                    '2段目の値　　引張応力度
                    Grid.Rows(3).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.m_dVydeg(cn), "###0.000")
                    '3段目の値　　剪断応力度
                    Grid.Rows(4).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.egVdVyd(cn), "###0.000")
                    '4段目の値　　比率    '２００１／０５／１０　修正
                Else
                    Grid.Rows(0).Cells(cn).Value = ""
                    Grid.Rows(1).Cells(cn).Value = ""
                    Grid.Rows(2).Cells(cn).Value = ""
                    Grid.Rows(3).Cells(cn).Value = ""
                    Grid.Rows(4).Cells(cn).Value = ""
                End If

                Dim Hsw As Integer
                Hsw = Syk.jbp(n).Chk_Genk_Rslt_Sr(1, p, cn, n, 0)
                If Hsw = 0 Then
                    Grid.Rows(4).Cells(cn).Style.ForeColor = Mj_Color
                    Grid.Rows(4).Cells(cn).Style.BackColor = OK_Color
                ElseIf Hsw > 0 Then
                    Grid.Rows(4).Cells(cn).Style.ForeColor = Mj_Color
                    Grid.Rows(4).Cells(cn).Style.BackColor = NG_Color
                ElseIf Hsw < 0 Then
                    Grid.Rows(4).Cells(cn).Style.BackColor = Color.White
                End If
            Next
        End Sub

        ''' <summary>
        ''' Fills two rows per column, and row 1 is coloured from check code 2.
        ''' </summary>
        Private Sub Set_Grid_Gk_Sr_Data_eg_s2(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)
            For cn As Integer = 0 To 1                  'ｿｰｽとｸﾞﾘｯﾄﾞでの開始から正負弯曲
                If Syk.jbp(n).Sk.mdAs(cn) <> 0 Then     ' 0.については数値を入れない
                    Grid.Rows(0).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.m_dVwdeg(cn), "###0.000")
                    '1段目の値　　圧縮応力度
                    Grid.Rows(1).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.egVdVwd(cn), "###0.000")
                    '2段目の値　　剪断応力度
                Else
                    Grid.Rows(0).Cells(cn).Value = ""
                    '1段目の値　　圧縮応力度
                    Grid.Rows(1).Cells(cn).Value = ""
                    '2段目の値　　剪断応力度
                End If

                Dim Hsw As Integer
                Hsw = Syk.jbp(n).Chk_Genk_Rslt_Sr(2, p, cn, n, 0)
                If Hsw = 0 Then
                    Grid.Rows(1).Cells(cn).Style.ForeColor = Mj_Color
                    Grid.Rows(1).Cells(cn).Style.BackColor = OK_Color
                ElseIf Hsw > 0 Then
                    Grid.Rows(1).Cells(cn).Style.ForeColor = Mj_Color
                    Grid.Rows(1).Cells(cn).Style.BackColor = NG_Color
                ElseIf Hsw < 0 Then
                    Grid.Rows(1).Cells(cn).Style.BackColor = Color.White
                End If
            Next

        End Sub

        ''' <summary>
        ''' Fills four rows per column, and row 3 is coloured from check code 3.
        ''' </summary>
        Private Sub Set_Grid_Gk_Sr_Data_sg_m(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)

            For cn As Integer = 0 To 1                  'ｿｰｽとｸﾞﾘｯﾄﾞでの開始から正負弯曲
                If Syk.jbp(n).Sk.mdAs(cn) <> 0 Then    ' 0.については数値を入れない
                    Grid.Rows(0).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Sks.m_dMdsg(cn), "##0.000")
                    Grid.Rows(1).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.m_dSgse(cn), "##0.000")
                    Grid.Rows(2).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.wlim(cn), "##0.000")
                    Grid.Rows(3).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.m_dwsg(cn), "##0.000")
                Else
                    Grid.Rows(0).Cells(cn).Value = ""
                    Grid.Rows(1).Cells(cn).Value = ""
                    Grid.Rows(2).Cells(cn).Value = ""
                    Grid.Rows(3).Cells(cn).Value = ""
                End If

                Dim Kij As Integer           '判定結果の数字 0は照査合格 正：照査不合到　負：検討用の計算（行わず)
                Kij = Syk.jbp(n).Chk_Genk_Rslt_Sr(3, p, cn, n, 0)

                If Kij = 0 Then
                    Grid.Rows(3).Cells(cn).Style.ForeColor = Mj_Color
                    Grid.Rows(3).Cells(cn).Style.BackColor = OK_Color
                ElseIf Kij > 0 Then
                    Grid.Rows(3).Cells(cn).Style.ForeColor = Mj_Color
                    Grid.Rows(3).Cells(cn).Style.BackColor = NG_Color
                ElseIf Kij < 0 Then
                    Grid.Rows(3).Cells(cn).Style.BackColor = Color.White
                End If
            Next
        End Sub

        ''' <summary>
        ''' Row 1 shows m_dVcdsg scaled by 0.7, and the same scaled value decides whether rows 2 and
        ''' 3 are filled.
        ''' </summary>
        Private Sub Set_Grid_Gk_Sr_Data_sg_s(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)

            For cn As Integer = 0 To 1                  'ｿｰｽとｸﾞﾘｯﾄﾞでの開始から正負弯曲
                If Syk.jbp(n).Sk.mdAs(cn) <> 0 Then    ' 0.については数値を入れない
                    Grid.Rows(0).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Sks.m_dSdsg(cn), "##0.000")
                    Grid.Rows(1).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.m_dVcdsg(cn) * 0.7, "##0.000")
                    ' Example: m_dVcdsg 100 and m_dSdsg 60 give 70 > 60, so rows 2 and 3 become
                    ' rule lines. With m_dSdsg 80, rows 2 and 3 are filled only when HTK.Kei > 0.
                    If Syk.jbp(n).Hr(p).Skr.m_dVcdsg(cn) * 0.7 > Syk.jbp(n).Hr(p).Sks.m_dSdsg(cn) Then
                        For i As Integer = 2 To 3
                            Grid.Rows(i).Cells(cn).Value = "───"          '─　罫線　─
                            Grid.Rows(i).Cells(cn).Style.ForeColor = Mj_Color
                            Grid.Rows(i).Cells(cn).Style.BackColor = Rs_Color
                        Next
                    Else
                        If Syk.jbp(n).Sk.HTK.Kei > 0 Then       '　補強筋を配している場合
                            ' These two rows use one decimal, and row 3 shows the single global
                            ' TKsg, which is the same in both columns.
                            Grid.Rows(2).Cells(cn).Value = Format(Syk.jbp(n).Hr(p).Skr.m_dSgwds(cn), "##0.0")
                            Grid.Rows(3).Cells(cn).Value = Format(FILE_IO_RT.khn.TKsg, "##0.0")
                        Else
                            For i As Integer = 2 To 3
                                Grid.Rows(i).Cells(cn).Value = "───"          '─　罫線　─
                                Grid.Rows(i).Cells(cn).Style.ForeColor = Mj_Color
                                Grid.Rows(i).Cells(cn).Style.BackColor = Rs_Color
                            Next
                        End If
                    End If
                Else
                    Grid.Rows(0).Cells(cn).Value = ""
                    Grid.Rows(1).Cells(cn).Value = ""
                    Grid.Rows(2).Cells(cn).Value = ""
                    Grid.Rows(3).Cells(cn).Value = ""
                End If

                Dim Kij As Integer           '判定結果の数字 0は照査合格 正：照査不合到　負：検討用の計算（行わず)
                ' Row 2 takes its colour from a second result (fifth argument sw = 2) only when the
                ' first result was not checked. Otherwise row 2 gets the neutral background. This
                ' runs after the values are written, so it can repaint a row 2 that holds a rule
                ' line.
                Kij = Syk.jbp(n).Chk_Genk_Rslt_Sr(4, p, cn, n, 1)
                ' Row 1 always takes its colour from the first check-code-4 result.
                If Kij = 0 Then
                    Grid.Rows(1).Cells(cn).Style.ForeColor = Mj_Color
                    Grid.Rows(1).Cells(cn).Style.BackColor = OK_Color
                    Grid.Rows(2).Cells(cn).Style.BackColor = Rs_Color
                ElseIf Kij > 0 Then
                    Grid.Rows(1).Cells(cn).Style.ForeColor = Mj_Color
                    Grid.Rows(1).Cells(cn).Style.BackColor = NG_Color
                    Grid.Rows(2).Cells(cn).Style.BackColor = Rs_Color
                ElseIf Kij < 0 Then
                    Grid.Rows(1).Cells(cn).Style.BackColor = Rs_Color
                    Kij = Syk.jbp(n).Chk_Genk_Rslt_Sr(4, p, cn, n, 2)
                    If Kij = 0 Then
                        Grid.Rows(2).Cells(cn).Style.ForeColor = Mj_Color
                        Grid.Rows(2).Cells(cn).Style.BackColor = OK_Color
                    ElseIf Kij > 0 Then
                        Grid.Rows(2).Cells(cn).Style.ForeColor = Mj_Color
                        Grid.Rows(2).Cells(cn).Style.BackColor = NG_Color
                    ElseIf Kij < 0 Then
                        Grid.Rows(2).Cells(cn).Style.BackColor = Color.White
                    End If
                End If
            Next

        End Sub

#End Region

    End Class

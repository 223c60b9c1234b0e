' Builds the pile-layout tables and the two row-selection combo boxes from the pile positions,
' checks and formats the main input boxes, and redraws the layout when the size inputs change.
' Set_Knt_Pos groups piles that share a position, Y_Pos into Cmb_gm00(0) and T_Pos into
' Cmb_gm00(1), and fills HoTP/HoHP with their zk tables. It then derives span lengths, array sizes
' and default values in Blgdata, using Opt_gm0000 to pick the direction for spans. Leave_Txt_gm00
' normalizes an edited value; for the length, width and index-5 boxes it also stores the values,
' redraws, recounts piles and calls Chk_Sanbashi_Tab_Data, which enables the calculation-sheet
' tools only when both dimensions and both pile lengths are positive.
Option Strict Off
Option Explicit On

Imports System.IO.Path
Imports System.Math
Imports TALLALOR.frmDsp_ZumenLst
Imports TALLALOR.St_Toukei
Imports TALLALOR.Cls_Derivative


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "杭配置図設定"
    ''' <summary>
    ''' Rebuilds both combo lists and all pile-grouping arrays from Kui_P, Y_Pos and T_Pos. It sets
    ''' sw_KntPos to 1 only when piles exist in both directions. With sw = 0 the previous selections
    ''' come from Blgdata; otherwise they come from the combos, unless SAVEDATA is set.
    ''' </summary>
    Private Sub Set_Knt_Pos(sw As Integer)
        Dim i_Chk As Integer, i As Integer, idx As Integer, j As Integer

        Dim hanrei As Integer = 0, sDan As Integer, mv_org As Integer, DNum As Integer
        Dim ixHH As Integer, ixHT As Integer

        ' The indices are captured before the combos are cleared below, because clearing would
        ' reset SelectedIndex.
        If sw = 0 Then
            ixHH = Blgdata.Kihon.HoH
            ixHT = Blgdata.Kihon.HoT
        Else
            If SAVEDATA = False Then
                ixHH = Cmb_gm00(0).SelectedIndex
                ixHT = Cmb_gm00(1).SelectedIndex
            Else
                ixHH = Blgdata.Kihon.HoH
                ixHT = Blgdata.Kihon.HoT
            End If
        End If
        If ixHH < 0 Then ixHH = 0
        If ixHT < 0 Then ixHT = 0

        ' Every combo in Cmb_gm00 is emptied, not only the two refilled here.
        For j = 0 To Cmb_gm00.Length - 1
            Cmb_gm00(j).Items.Clear()
        Next

        '杭位置リストの作成
        If Kui_P(1) > 0 Then
            ' Each pile i gets its own entry listing every pile at the same Y_Pos, itself first.
            ' For example, with Y_Pos(1..3) = 0, 0, 5, the entries are Das(1) = 0:[1,2], Das(2) =
            ' 0:[2,1] and Das(3) = 5:[3].
            ReDim Preserve Das(Kui_P(1))
            For i = 1 To Kui_P(1)
                Das(i).Init()                           '杭配置図からの杭配置設定
                Das(i).Num = 1                          'その列の本数
                Das(i).Pos = Y_Pos(i)                   '位置
                Das(i).PNr(Das(i).Num) = i              '列の配置番号
                For j = 1 To Kui_P(1)
                    If i <> j And Y_Pos(i) = Y_Pos(j) Then
                        Das(i).Num = Das(i).Num + 1     'その列の杭本数
                        Das(i).PNr(Das(i).Num) = j      '列の配置番号
                    End If
                Next
            Next i

            ' Drops later entries whose Pos repeats an earlier one by shifting the tail down one
            ' slot. hanrei makes the next pass re-test the same j, because a new entry now sits
            ' there. The j > DNum test stops the loop, since the For bound was fixed at the old
            ' count. In the example, Das(2) is removed, leaving 0:[1,2] and 5:[3].
            DNum = Kui_P(1)
            '杭の並び順に並び変え
            For i = 1 To DNum
                hanrei = 0
                For j = i + 1 To DNum
                    If hanrei <> 0 Then
                        hanrei = 0
                        j = j - 1
                    End If
                    If j > DNum Then
                        Exit For
                    End If
                    If Das(i).Pos = Das(j).Pos Then
                        For sDan = j To DNum - 1
                            Das(sDan).Pos = Das(sDan + 1).Pos
                            Das(sDan).Num = Das(sDan + 1).Num
                            For mv_org = 1 To Das(sDan).Num
                                Das(sDan).PNr(mv_org) = Das(sDan + 1).PNr(mv_org)
                            Next
                            hanrei = 1
                        Next sDan
                        DNum = DNum - 1     '消した分を引く
                    End If
                Next j
            Next i

            ' The kept entries hold the smallest pile number of each position first, because an
            ' entry survives only at its first occurrence.
            ReDim Preserve Das(DNum)
            ReDim Preserve HoTP(DNum)
            ReDim Preserve zkHoTP(Kui_P(1))
            'HoTP/zkHoTPに杭番号を設定（一列が複数本なら最初の番号）
            i_Chk = 1
            ' HoTP(i) gets the first pile of group i. zkHoTP is indexed by pile number, and each
            ' pile maps to itself.
            For i = 1 To DNum
                If Das(i).Num > 1 Then
                    HoTP(i).Num = Das(i).PNr(1)
                    For j = 1 To Das(i).Num
                        zkHoTP(Das(i).PNr(j)).Num = Das(i).PNr(j)
                    Next j
                Else
                    HoTP(i).Num = Das(i).PNr(1)
                    zkHoTP(Das(i).PNr(1)).Num = Das(i).PNr(1)
                End If
            Next i

            '法線直角方向 並列本数
            For i = 1 To DNum
                ' Jufuku counts the commas, which is the group size minus one.
                HoTP(i).Jufuku = 0
                If Das(i).Num > 1 Then
                    Moji = ""
                    For j = 1 To Das(i).Num
                        Moji = Moji & Das(i).PNr(j)
                        If j <> Das(i).Num Then
                            Moji = Moji & ","
                            HoTP(i).Jufuku += 1
                        End If
                    Next j
                    idx = Len(Moji)
                    ' The pile list is right-aligned in 14 characters; a list longer than that
                    ' gets no padding.
                    Cmb_gm00(0).Items.Add("法線直角方向　杭" & Space(Max(0, 14 - idx)) & Moji & "  列目")
                Else
                    Cmb_gm00(0).Items.Add("法線直角方向　杭" & ValToStr(Das(i).PNr(1), "#0", 14) & "  列目")
                End If
            Next i

            ' Blgdata.Num(1) and GPw.yHT are taken from the number of distinct Y positions.
            i = 0
            Blgdata.Num(1) = Cmb_gm00(i).Items.Count
            Blgdata.GPw.yHT = Cmb_gm00(i).Items.Count - 1
            ' This keeps a saved index from going past a list that is now shorter.
            If ixHH > Cmb_gm00(i).Items.Count - 1 Then
                ixHH = Cmb_gm00(i).Items.Count - 1
            End If
            ' Labels can repeat, so the first item with the same text is selected. The search
            ' cannot go past ixHH.
            For idx = 0 To Cmb_gm00(i).Items.Count - 1
                If Cmb_gm00(i).Items(idx) = Cmb_gm00(i).Items(ixHH) Then
                    Exit For
                End If
            Next
            If idx < Cmb_gm00(i).Items.Count Then
                Cmb_gm00(i).Text = Cmb_gm00(i).Items(idx)
            Else
                Cmb_gm00(i).Text = Cmb_gm00(i).Items(0)
            End If

        End If

        i = 0
        '杭位置リストの作成
        Dim Tmp(Kui_P(0)) As Integer
        ' Tmp holds one entry per T_Pos group. A plain pile number means a single pile; pile +
        ' 1000 flags a pair of adjacent piles at the same T_Pos. Plain pile numbers must stay at
        ' or below 1000 for the > 1000 tests below to tell them apart.
        If Kui_P(0) > 0 Then
            For idx = 1 To Kui_P(0)
                ' T_Pos(idx + 1) is read even for the last pile, so T_Pos needs an entry at
                ' Kui_P(0) + 1.
                If T_Pos(idx) <> T_Pos(idx + 1) Then
                    i = i + 1
                    Tmp(i) = idx
                Else
                    If idx <> Kui_P(0) Then
                        i = i + 1
                        Tmp(i) = idx + 1000
                        ' The partner pile is skipped by moving the loop counter forward. Only
                        ' pairs are merged; a third equal pile is compared anew. For example,
                        ' T_Pos(1..4) = 0, 3, 3, 6 gives Tmp = 1, 1002, 4.
                        idx = idx + 1
                    Else
                        i = i + 1
                        Tmp(i) = idx
                    End If
                End If
            Next

            'Tmp:HoHP(idx)対応
            ReDim Preserve HoHP(i)

            ' zkHoHP is indexed by sequential pile slot and has one entry per pile.
            ReDim Preserve zkHoHP(Kui_P(0))

            'HoHP/zkHoHPに杭番号を設定（重複の場合は 最初の番号）
            i_Chk = 1
            For idx = 1 To i
                HoHP(idx).Jufuku = 0
            Next
            ' A pair fills two zkHoHP slots, the pile and pile + 1. In the example, HoHP.Num = 1,
            ' 2, 4, Jufuku = 0, 1, 0, and zkHoHP = 1, 2, 3, 4.
            For idx = 1 To i
                If Tmp(idx) > 1000 Then
                    HoHP(idx).Num = Tmp(idx) - 1000
                    HoHP(idx).Jufuku += 1
                    zkHoHP(i_Chk).Num = HoHP(idx).Num
                    i_Chk = i_Chk + 1
                    zkHoHP(i_Chk).Num = HoHP(idx).Num + 1
                Else
                    HoHP(idx).Num = Tmp(idx)
                    zkHoHP(i_Chk).Num = HoHP(idx).Num
                End If
                i_Chk = i_Chk + 1
            Next idx

            '法線並行方向 並列本数
            For idx = 1 To i
                ' Tmp is overwritten with the plain pile number here. The pair label is
                ' right-aligned to 14 characters, such as "2,3".
                If Tmp(idx) > 1000 Then
                    Tmp(idx) = Tmp(idx) - 1000
                    Moji = Tmp(idx) & "," & (Tmp(idx) + 1)
                    j = Len(Moji)
                    Cmb_gm00(1).Items.Add("法線平行方向　杭" & Space(14 - j) & Moji & "  列目")
                Else
                    Cmb_gm00(1).Items.Add("法線平行方向　杭" & ValToStr(Tmp(idx), "#0", 14) & "  列目")
                End If
            Next idx

            ' The T_Pos group count feeds Blgdata.Num(0) and GPw.yHH, the counterparts of the Y
            ' side above.
            i = 1
            Blgdata.Num(0) = Cmb_gm00(i).Items.Count
            Blgdata.GPw.yHH = Cmb_gm00(i).Items.Count - 1

            For i = 0 To 1
            Next

            i = 1
            ' ixHT selects in Cmb_gm00(1), the T_Pos list, even though ixHH served the Y_Pos list.
            If ixHT > Cmb_gm00(i).Items.Count - 1 Then
                ixHT = Cmb_gm00(i).Items.Count - 1
            End If

            For idx = 0 To Cmb_gm00(i).Items.Count - 1
                If Cmb_gm00(i).Items(idx) = Cmb_gm00(i).Items(ixHT) Then
                    Exit For
                End If
            Next

            If idx < Cmb_gm00(i).Items.Count Then
                Cmb_gm00(i).Text = Cmb_gm00(i).Items(idx)
            Else
                Cmb_gm00(i).Text = Cmb_gm00(i).Items(0)
            End If

        End If

        ' Spans and array sizes are derived only when both directions have piles.
        If Kui_P(0) > 0 And Kui_P(1) > 0 Then
            Dim jhh As Integer = 0, jht As Integer = 0
            Jufuku(0) = 0
            Jufuku(1) = 0

            ' jhh and jht count adjacent equal positions. They reduce the span count, because such
            ' piles share one group.
            For i = 1 To Kui_P(0) - 1
                If T_Pos(i) = T_Pos(i + 1) Then
                    Jufuku(0) = 1
                    jhh += 1
                End If
            Next i
            For i = 1 To Kui_P(1) - 1
                If Y_Pos(i) = Y_Pos(i + 1) Then
                    Jufuku(1) = 1
                    jht += 1
                End If
            Next i

            ' With Opt_gm0000 on, spans run along T_Pos; otherwise they run along Y_Pos. Each span
            ' goes from the first pile of one group to the first pile of the next. In the T_Pos
            ' example, HNum = 4 - 1 - 1 = 2, and SL = 3 - 0 = 3 and 6 - 3 = 3.
            If Opt_gm0000.Checked = True Then
                ReDim Preserve Blgdata.Horo(Kui_P(0) - 1)
                Blgdata.HNum = Kui_P(0) - 1 - jhh
                For i = 1 To Blgdata.HNum
                    Blgdata.Horo(i).SL = T_Pos(HoHP(i + 1).Num) - T_Pos(HoHP(i).Num)
                Next i
            Else
                ReDim Preserve Blgdata.Horo(Kui_P(1) - 1)
                Blgdata.HNum = Kui_P(1) - 1 - jht
                For i = 1 To Blgdata.HNum
                    Blgdata.Horo(i).SL = Y_Pos(HoTP(i + 1).Num) - Y_Pos(HoTP(i).Num)
                Next i
            End If

            ' Horo(0) through Horo(HNum) are each passed to Init(1) after SL has been set.
            For i = 0 To Blgdata.HNum
                Blgdata.Horo(i).Init(1)
            Next i

            FrmM_SelnovoUke.Get_GLength_Dn_AB()

            ' The length check keeps Dn(i + 1) in range for i up to HNum. Each girder length
            ' subtracts half of each neighbour's b from SL, and KS then subtracts both c values.
            ' For example, SL 3 with b 0.4 and 0.6 gives GL 2.5; c 0.1 and 0.2 then give KS 2.2.
            If Blgdata.Horo.Length < Blgdata.Jobuko.PC.Ukehari.Dn.Length Then
                For i = 0 To Blgdata.HNum
                    '支間長設定
                    Blgdata.Horo(i).GL = Blgdata.Horo(i).SL - (Blgdata.Jobuko.PC.Ukehari.Dn(i).b + Blgdata.Jobuko.PC.Ukehari.Dn(i + 1).b) / 2
                    Blgdata.Horo(i).KS = Blgdata.Horo(i).GL - (Blgdata.Jobuko.PC.Ukehari.Dn(i).c + Blgdata.Jobuko.PC.Ukehari.Dn(i + 1).c)
                Next i
            End If

            Blgdata.Kihon.HoH_Moji = Cmb_gm00(0).Text
            Blgdata.Kihon.HoT_Moji = Cmb_gm00(1).Text

            ' One slot is added for each end where the entry before the first pile, or after the
            ' last, differs from its neighbour.
            If T_Pos(0) <> T_Pos(1) Then
                Blgdata.GPw.yHH = Blgdata.GPw.yHH + 1
            End If
            If T_Pos(Blgdata.Kihon.KuiCount(0)) <> T_Pos(Blgdata.Kihon.KuiCount(0) + 1) Then
                Blgdata.GPw.yHH = Blgdata.GPw.yHH + 1
            End If
            If Y_Pos(0) <> Y_Pos(1) Then
                Blgdata.GPw.yHT = Blgdata.GPw.yHT + 1
            End If
            If Y_Pos(Blgdata.Kihon.KuiCount(1)) <> Y_Pos(Blgdata.Kihon.KuiCount(1) + 1) Then
                Blgdata.GPw.yHT = Blgdata.GPw.yHT + 1
            End If
            If Blgdata.GPw.yHH < 0 Then Blgdata.GPw.yHH = 0
            If Blgdata.GPw.yHT < 0 Then Blgdata.GPw.yHT = 0
            ' Preserve keeps existing values. Only zero entries among the first yHH or yHT are set
            ' to the default 1, and the last slot is left as it is.
            ReDim Preserve Blgdata.GPw.PYhh(Blgdata.GPw.yHH)
            ReDim Preserve Blgdata.GPw.PYht(Blgdata.GPw.yHT)
            For i = 0 To Blgdata.GPw.yHH - 1
                If Blgdata.GPw.PYhh(i) = 0 Then
                    Blgdata.GPw.PYhh(i) = 1
                End If
            Next
            For i = 0 To Blgdata.GPw.yHT - 1
                If Blgdata.GPw.PYht(i) = 0 Then
                    Blgdata.GPw.PYht(i) = 1
                End If
            Next

            'PC桁配置計算時
            Blgdata.Cal.KNHH = Blgdata.Kihon.KuiCount(0)
            ' The same default-of-1 rule applies, sized by the pile counts in
            ' Blgdata.Kihon.KuiCount.
            Blgdata.Cal.KNHT = Blgdata.Kihon.KuiCount(1)
            ReDim Preserve Blgdata.Cal.KSHH(Blgdata.Cal.KNHH)
            ReDim Preserve Blgdata.Cal.KSHT(Blgdata.Cal.KNHT)
            For i = 0 To Blgdata.Cal.KNHH - 1
                If Blgdata.Cal.KSHH(i) = 0 Then
                    Blgdata.Cal.KSHH(i) = 1
                End If
            Next
            For i = 0 To Blgdata.Cal.KNHT - 1
                If Blgdata.Cal.KSHT(i) = 0 Then
                    Blgdata.Cal.KSHT(i) = 1
                End If
            Next


            ' pHH takes the T_Pos list size (Cmb_gm00(1)) and pHT takes the Y_Pos list size
            ' (Cmb_gm00(0)), matching yHH and yHT.
            Blgdata.Jobuko.pHH = Cmb_gm00(1).Items.Count
            Blgdata.Jobuko.pHT = Cmb_gm00(0).Items.Count

            If Blgdata.Jobuko.pHH < 0 Then Blgdata.Jobuko.pHH = 0
            If Blgdata.Jobuko.pHT < 0 Then Blgdata.Jobuko.pHT = 0
            ReDim Preserve Blgdata.Jobuko.PC.PJhh(Blgdata.Jobuko.pHH)
            ReDim Preserve Blgdata.Jobuko.PC.PJht(Blgdata.Jobuko.pHT)
            For i = 0 To Blgdata.Jobuko.pHH - 1
                If Blgdata.Jobuko.PC.PJhh(i) = 0 Then
                    Blgdata.Jobuko.PC.PJhh(i) = 1
                End If
            Next
            For i = 0 To Blgdata.Jobuko.pHT - 1
                If Blgdata.Jobuko.PC.PJht(i) = 0 Then
                    Blgdata.Jobuko.PC.PJht(i) = 1
                End If
            Next

            ' Runs last, after every Blgdata array above has been resized.
            Blgdata.Set_PC_Init_Hr()

            sw_KntPos = 1
        End If
    End Sub

    ''' <summary>
    ''' Handles leaving a Cmb/Txt_gm00 box. A non-numeric or disallowed negative value becomes "0"
    ''' with a warning, and the text is then formatted by Index. Indices 1, 2 and 5 also update the
    ''' stored dimensions and redraw the layout.
    ''' </summary>
    Private Sub Leave_Txt_gm00(Index As Integer, Txt As TextBox)

        If Not IsNumeric(Txt.Text) Then
            Txt.Text = "0"
            Call AS_MSG_BOX.AS_MSG("適切な値を入力して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
        End If
        ' For Index 12 and above, the sign test reads Txt_gm00(Index) rather than Txt.
        If Index >= 12 Then
            If Val(Txt_gm00(Index).Text) < 0 Then
                Txt.Text = "0"
                Call AS_MSG_BOX.AS_MSG("適切な値を入力して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
            End If
        End If
        If Index = 1 Or Index = 2 Then
            If Val(Txt.Text) < 0 Then
                Txt.Text = "0"
                Call AS_MSG_BOX.AS_MSG("適切な値を入力して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
            End If
        End If

        ' Indices not listed here, such as 10 and 11, keep their text as typed. Formatting happens
        ' before the values are read below, so "12.34567" in box 1 is stored as 12.346.
        Select Case Index
            Case 1 To 9, 12, 13, 16, 18, 21 To 23, 25, 26
                Txt.Text = Format(Val(Txt.Text), "#0.000")
            Case 14, 15, 19, 20, 24
                Txt.Text = Format(Val(Txt.Text), "#0.0")
            Case 17
                Txt.Text = Format(Val(Txt.Text), "#0")

        End Select


        ' The dimensions are read from the named boxes Txt_gm0001/2/5, and B_Length/B_Width from
        ' the array entries.
        If Index = 1 Or Index = 2 Or Index = 5 Then
            cLength = Val(Txt_gm0001.Text)
            cWidth = Val(Txt_gm0002.Text)
            W_Wide = Val(Txt_gm0005.Text)

            Blgdata.Kihon.B_Length = Val(Txt_gm00(1).Text)
            Blgdata.Kihon.B_Width = Val(Txt_gm00(2).Text)

            Call Draw_BK.DrawBlock_Knt_Pos(Pic_bm(0), Pic_gm(0), Cmb_gm00, Chk_gm00, Opt_gm0001.Checked, Opt_gm0002.Checked, 1, 1, 33, 7)
            If MenuItem_Dsp_KuiPos.Checked = True And Draw_BK.Sel_TabC_Index >= 0 Then
                Call frmDsp_Show(True, True)
            End If
            If MenuItem_Dsp_Moshiki.Checked = True Then
                Call frmDsp_Show(True, True)
            End If

            ' Piles are recounted only when both length and width are positive.
            If Val(Txt_gm0001.Text) > 0 And Val(Txt_gm0002.Text) > 0 Then
                Call Set_KuiCount_Data(0)
                Call Set_KuiCount_Data(1)
            End If

            Call Chk_Sanbashi_Tab_Data()

        End If


    End Sub
    Private Sub Leave_Txt_gm08(Index As Integer, Txt As TextBox)
    End Sub

    ''' <summary>
    ''' Handles both radio buttons, so a switch runs it twice. The result depends only on
    ''' Opt_gm0000.Checked, so the second run changes nothing. The labels swap between the two
    ''' pictures.
    ''' </summary>
    Private Sub Opt_gm0000_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0001.CheckedChanged, Opt_gm0000.CheckedChanged
        '主桁 
        '縦桁
        If Opt_gm0000.Checked = True Then
            Uk_Pos = 0
            Blgdata.Kihon.UkehariPos = 0
            Lbl_gm0000.Text = " (主桁)"
            Lbl_gm0001.Text = "（受梁）"
        Else
            Uk_Pos = 1
            Blgdata.Kihon.UkehariPos = 1
            Lbl_gm0001.Text = " (主桁)"
            Lbl_gm0000.Text = "（受梁）"
        End If
        Pic_gm0000.Visible = Opt_gm0000.Checked
        Pic_gm0001.Visible = Opt_gm0001.Checked

    End Sub


#End Region

#Region "桁配置図及び断面図"
    ''' <summary>
    ''' Sets up a one-column grid for pile spacing. It cannot be edited in shape (no adding,
    ''' deleting, resizing or sorting), uses a fixed 86-pixel header and column, and sends help text
    ''' to ToolStripStatusLabel1.
    ''' </summary>
    Private Sub Set_Grid_Pile(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        '**************************************************
        '   機能     ： グリッドの外見設定
        '   返り値   ： なし
        '**************************************************
        ' 変数宣言
        Dim W_Height As Integer                         '行列ヘッダを除いた高さ 
        Dim W_Width As Integer                          '行ヘッダを除いた幅 

        ' データ入力不可能としデータの追加、削除を無効にする
        Grid.AllowUserToAddRows = False                 'データの追加を禁止
        Grid.AllowUserToDeleteRows = False              'データの削除を禁止
        ' 行や列の幅の変更を無効とする
        Grid.AllowUserToResizeRows = False
        Grid.AllowUserToResizeColumns = False
        ' 列ヘッダの高さ変更を無効とする
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        ' 行ヘッダを中央寄せに設定する
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' 列ヘッダを中央寄せに設定する
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' グリッドの境界線の設定をなしとする
        Grid.BorderStyle = System.Windows.Forms.BorderStyle.None

        ' 杭間隔
        ' 列ヘッダタイトル設定
        Grid.Columns(0).HeaderText = "杭間隔"
        Grid.Columns(0).DataPropertyName = "杭間隔"
        ' フォント設定
        Grid.Columns(0).DefaultCellStyle.Font = moFnt
        ' AutoSizeModeプロパティで列幅を自動設定を停止する
        Grid.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
        ' ソート機能の設定(ソート不可)
        Grid.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        Grid.RowHeadersWidth = 86
        Grid.Columns(0).Width = 86
        Grid.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Call Grid.set_AEC_HelpMsgTxt(0, 0, "杭の設置位置を入力します")
        ' AEC_HelpMsgCtlプロパティにメッセージ表示コントロールを設定する

        Grid.AEC_HelpMsgCtl = ToolStripStatusLabel1
        ' AEC_HelpMsgFlagプロパティをTrueに設定し、メッセージ表示を有効にする
        Grid.AEC_HelpMsgFlag = True

        '  サイズ設定
        ' ヘッダを含めたコントロールの幅、高さを取得する
        W_Height = Grid.ColumnHeadersHeight     ' ヘッダを含めない
        W_Width = Grid.RowHeadersWidth          ' ヘッダを含めない

        ' The height is the column header height plus a fixed 126 pixels. The width is the row
        ' header plus the single column, so 86 + 86 = 172.
        W_Height = W_Height + 126
        W_Width = W_Width + Grid.Columns(0).Width
        ' グリッドコントロールのサイズを変更する
        Grid.Width = W_Width
        Grid.Height = W_Height

        ' 桁数の設定
        Grid.Set_KetaMoji(0, "#0.000", True)

    End Sub
    Private Sub Set_GridofT_Horo(ByVal Grid As AEC_GRID)

    End Sub

    Private Sub Set_GridofT_Horo_Data(ByVal Grid As AEC_GRID, ByVal n As Integer)

    End Sub

    Private Sub Get_GridofT_Horo_Data(ByVal Grid As AEC_GRID, ByVal n As Integer)

    End Sub


    ''' <summary>
    ''' Returns 1 and disables the tools when any dimension or pile length is zero; otherwise it
    ''' returns 0. Negative values are first reset to "0", so a nonzero value is always positive by
    ''' the time of the test.
    ''' </summary>
    Private Function Chk_Sanbashi_Tab_Data() As Integer
        Dim i As Integer

        If Val(Txt_gm00(1).Text) < 0 Then
            Txt_gm00(1).Text = "0"
            Call AS_MSG_BOX.AS_MSG("適切な値を入力して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
        End If
        If Val(Txt_gm00(2).Text) < 0 Then
            Txt_gm00(2).Text = "0"
            Call AS_MSG_BOX.AS_MSG("適切な値を入力して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
        End If

        '―――――――――――――――――――――――――――――――――――――――—
        '杭長入力が０なら計算書図を作成させない
        If Val(Txt_Pil(0).Text) < 0 Then
            Txt_Pil(0).Text = "0"
            Call AS_MSG_BOX.AS_MSG("適切な値を入力して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
        End If
        If Val(Txt_Pil(1).Text) < 0 Then
            Txt_Pil(1).Text = "0"
            Call AS_MSG_BOX.AS_MSG("適切な値を入力して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
        End If

        If Val(Txt_gm00(1).Text) = 0 Or Val(Txt_gm00(2).Text) = 0 Or
           Val(Txt_Pil(0).Text) = 0 Or Val(Txt_Pil(1).Text) = 0 Then
            '計算書不可
            For i = 1 To ToolBt.Length - 1
                ' Index 0 of ToolBt and ToolSt is never changed. ToolSt needs at least as many
                ' entries as ToolBt.
                ToolBt(i).Enabled = False
                ToolSt(i).Enabled = False
            Next
            Gpb_gm0006.Enabled = False
            Chk_Sanbashi_Tab_Data = 1
            Exit Function
        Else
            ' After the reset to "0" above, this test holds whenever the first branch does not, so
            ' the tools are re-enabled.
            If Val(Txt_gm00(1).Text) > 0 And Val(Txt_gm00(2).Text) > 0 And
           Val(Txt_Pil(0).Text) > 0 And Val(Txt_Pil(1).Text) > 0 Then
                '計算書作成可能
                For i = 1 To ToolBt.Length - 1
                    ToolBt(i).Enabled = True
                    ToolSt(i).Enabled = True
                Next
                Gpb_gm0006.Enabled = True
            End If
        End If

        Chk_Sanbashi_Tab_Data = 0

    End Function

    ''' <summary>
    ''' Redraws the combination-condition picture when either combo gains focus.
    ''' </summary>
    Private Sub Cmb_gm0010_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_gm0011.Enter, Cmb_gm0010.Enter
        '**************************************************
        '   機能     ： コンボボックス - Enter  
        '   返り値   ： なし 
        '**************************************************
        ' 変数宣言 
        Dim idx As Integer
        Dim ctl0 As ComboBox
        ctl0 = sender

        ' Mid from character 7 takes the digits, so "Cmb_gm0010" gives 10 and "Cmb_gm0011" gives
        ' 11. Combo 10 passes its index in the first slot and combo 11 in the second, with -1 in
        ' the other slot.
        idx = Val(Mid(ctl0.Name, 7))
        If idx = 10 Then
            Call Draw_BK.DrawKetsugo_Joken(Pic_bm(1), Pic_gm(1), ctl0.SelectedIndex, -1)
        Else
            Call Draw_BK.DrawKetsugo_Joken(Pic_bm(1), Pic_gm(1), -1, ctl0.SelectedIndex)
        End If

    End Sub
    ''' <summary>
    ''' Does the same redraw as the Enter handler whenever either selection changes.
    ''' </summary>
    Private Sub Cmb_gm0010_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_gm0011.SelectedIndexChanged, Cmb_gm0010.SelectedIndexChanged
        '**************************************************
        '   機能     ： コンボボックス - SelectedIndexChanged  
        '   返り値   ： なし 
        '**************************************************
        ' 変数宣言 
        Dim idx As Integer
        Dim ctl0 As ComboBox
        ctl0 = sender

        idx = Val(Mid(ctl0.Name, 7))
        If idx = 10 Then
            Call Draw_BK.DrawKetsugo_Joken(Pic_bm(1), Pic_gm(1), ctl0.SelectedIndex, -1)
        Else
            Call Draw_BK.DrawKetsugo_Joken(Pic_bm(1), Pic_gm(1), -1, ctl0.SelectedIndex)
        End If

    End Sub


#End Region

End Class

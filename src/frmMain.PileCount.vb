' Checks whether the Gnk settings in Blgdata differ from the snapshot in Chk_Blg, and turns a pile
' count typed into Txt_Pil into pile positions along one of two directions (index 0 uses the
' length, index 1 the width). The layout code keeps positions in T_Pos or Y_Pos, shows them in
' GridofPile, and resizes the Pile and PKui arrays once both directions have a stored count. It
' then flags coincident positions, refreshes combo boxes on the other forms and redraws the plan.
' The SAVEDATA, UKEPOS, cLength and cWidth flags decide whether positions are reloaded from
' Blgdata.Kihon, recomputed or kept. It also fills the two joint-type combo boxes.
#Region "Imports 宣言"
Imports AS_MSG_BOX
Imports Microsoft.Win32
#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで必要です。"
#End Region

    ''' <summary>
    ''' Returns 0 when every compared member of Blgdata.Gnk equals the one in Chk_Blg.Gnk, and -1 as
    ''' soon as any differs. There is no early exit, so every comparison always runs. All array
    ''' bounds are fixed here except Sgsw, whose bound comes from Blgdata's array, so
    ''' Chk_Blg.Gnk.Sgsw must be at least as long.
    ''' </summary>
    Private Function ChkTabData_Gnk() As Integer
        Dim i, j, k As Integer

        ' Starts at "no change"; the checks below can only move it to -1.
        ChkTabData_Gnk = 0
        '変更のあるタブを検索する
        'タブ[B]の時
        For i = 0 To 2
            For j = 0 To 3
                If Blgdata.Gnk.GanmaB(i, j) <> Chk_Blg.Gnk.GanmaB(i, j) Then ChkTabData_Gnk = -1
            Next
        Next
        For i = 0 To 1
            For j = 0 To 2
                If Blgdata.Gnk.GanmaM(i, j) <> Chk_Blg.Gnk.GanmaM(i, j) Then ChkTabData_Gnk = -1
            Next
        Next
        For i = 0 To 1
            For j = 0 To 5
                If Blgdata.Gnk.GanmaI(i, j) <> Chk_Blg.Gnk.GanmaI(i, j) Then ChkTabData_Gnk = -1
            Next
        Next
        For i = 0 To 3
            For j = 0 To 4
                If Blgdata.Gnk.Cal_Gk(i, j) <> Chk_Blg.Gnk.Cal_Gk(i, j) Then ChkTabData_Gnk = -1
            Next
        Next
        For i = 0 To 2
            For j = 0 To 1
                If Blgdata.Gnk.sw_SykRnt(i, j) <> Chk_Blg.Gnk.sw_SykRnt(i, j) Then ChkTabData_Gnk = -1
            Next
        Next
        For i = 0 To 1
            For j = 0 To 14
                For k = 0 To 3
                    ' The three nested loops cover 2 x 15 x 4 = 120 GanmaF entries.
                    If Blgdata.Gnk.GanmaF(i, j, k) <> Chk_Blg.Gnk.GanmaF(i, j, k) Then ChkTabData_Gnk = -1
                Next
            Next
        Next

        If Blgdata.Gnk.sw_Wlim <> Chk_Blg.Gnk.sw_Wlim Then ChkTabData_Gnk = -1
        If Blgdata.Gnk.sw_SelKBR <> Chk_Blg.Gnk.sw_SelKBR Then ChkTabData_Gnk = -1
        If Blgdata.Gnk.sw_Syk_sg <> Chk_Blg.Gnk.sw_Syk_sg Then ChkTabData_Gnk = -1       'Ｈ１９追加
        If Blgdata.Gnk.sw_SykMsg <> Chk_Blg.Gnk.sw_SykMsg Then ChkTabData_Gnk = -1
        For i = 0 To 2
            If Blgdata.Gnk.WlimU(i) <> Chk_Blg.Gnk.WlimU(i) Then ChkTabData_Gnk = -1
        Next
        For i = 0 To 1
            If Blgdata.Gnk.WlimS(i) <> Chk_Blg.Gnk.WlimS(i) Then ChkTabData_Gnk = -1
        Next
        For i = 0 To 2
            If Blgdata.Gnk.EpF(i) <> Chk_Blg.Gnk.EpF(i) Then ChkTabData_Gnk = -1
        Next
        If Blgdata.Gnk.TKsg <> Chk_Blg.Gnk.TKsg Then ChkTabData_Gnk = -1
        If Blgdata.Gnk.Ks_PC <> Chk_Blg.Gnk.Ks_PC Then ChkTabData_Gnk = -1
        If Blgdata.Gnk.Ks_NC <> Chk_Blg.Gnk.Ks_NC Then ChkTabData_Gnk = -1
        If Blgdata.Gnk.Ks_MC <> Chk_Blg.Gnk.Ks_MC Then ChkTabData_Gnk = -1
        If Blgdata.Gnk.mdK2 <> Chk_Blg.Gnk.mdK2 Then ChkTabData_Gnk = -1
        For i = 0 To 2
            If Blgdata.Gnk.W_B(i) <> Chk_Blg.Gnk.W_B(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.Ganmacb(i) <> Chk_Blg.Gnk.Ganmacb(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.Betae(i) <> Chk_Blg.Gnk.Betae(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.Ganmae(i) <> Chk_Blg.Gnk.Ganmae(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.Cb_C(i) <> Chk_Blg.Gnk.Cb_C(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.Cb_Ck(i) <> Chk_Blg.Gnk.Cb_Ck(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.Cb_Sk(i) <> Chk_Blg.Gnk.Cb_Sk(i) Then ChkTabData_Gnk = -1
        Next

        If Blgdata.Gnk.sw_SG_case <> Chk_Blg.Gnk.sw_SG_case Then ChkTabData_Gnk = -1        'Ｈ１７追加

        ' The Sgsw bound follows the array's actual length instead of a fixed count.
        For i = 0 To Blgdata.Gnk.Sgsw.Length - 1
            If Blgdata.Gnk.Sgsw(i) <> Chk_Blg.Gnk.Sgsw(i) Then ChkTabData_Gnk = -1 'H18追加
        Next

        If Blgdata.Gnk.sw_RntNjp <> Chk_Blg.Gnk.sw_RntNjp Then ChkTabData_Gnk = -1        'Ｈ18追加
        If Blgdata.Gnk.sw_SdnSyk <> Chk_Blg.Gnk.sw_SdnSyk Then ChkTabData_Gnk = -1        'Ｈ18追加
        If Blgdata.Gnk.SW_NaCl <> Chk_Blg.Gnk.SW_NaCl Then ChkTabData_Gnk = -1        'Ｈ18追加
        If Blgdata.Gnk.SW_DDCAL <> Chk_Blg.Gnk.SW_DDCAL Then ChkTabData_Gnk = -1        'Ｈ18追加

        For i = 0 To 2
            If Blgdata.Gnk.W_C(i) <> Chk_Blg.Gnk.W_C(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.Clim(i) <> Chk_Blg.Gnk.Clim(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.C0(i) <> Chk_Blg.Gnk.C0(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.Ci(i) <> Chk_Blg.Gnk.Ci(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.D0(i) <> Chk_Blg.Gnk.D0(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.Dk(i) <> Chk_Blg.Gnk.Dk(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.Kk_a(i) <> Chk_Blg.Gnk.Kk_a(i) Then ChkTabData_Gnk = -1         'Ｈ１５追加
            If Blgdata.Gnk.Ganmasp(i) <> Chk_Blg.Gnk.Ganmasp(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.C_ep(i) <> Chk_Blg.Gnk.C_ep(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.Depd(i) <> Chk_Blg.Gnk.Depd(i) Then ChkTabData_Gnk = -1
            If Blgdata.Gnk.C__F(i) <> Chk_Blg.Gnk.C__F(i) Then ChkTabData_Gnk = -1         'Ｈ１５追加
            If Blgdata.Gnk.D_Fd(i) <> Chk_Blg.Gnk.D_Fd(i) Then ChkTabData_Gnk = -1         'Ｈ１５追加
            If Blgdata.Gnk.SW_Ckval(i) <> Chk_Blg.Gnk.SW_Ckval(i) Then ChkTabData_Gnk = -1
            For j = 0 To 1
                If Blgdata.Gnk.sw_HkyCl(i, j) <> Chk_Blg.Gnk.sw_HkyCl(i, j) Then ChkTabData_Gnk = -1    'Ｈ１５追加
            Next
        Next
        If Blgdata.Gnk.Ganmacl <> Chk_Blg.Gnk.Ganmacl Then ChkTabData_Gnk = -1
        If Blgdata.Gnk.sw_TKhg <> Chk_Blg.Gnk.sw_TKhg Then ChkTabData_Gnk = -1         'Ｈ１６追加

        For i = 0 To 1
            If Blgdata.Gnk.SumKm(i) <> Chk_Blg.Gnk.SumKm(i) Then ChkTabData_Gnk = -1         'Ｈ１９追加
            If Blgdata.Gnk.sw_Cmve(i) <> Chk_Blg.Gnk.sw_Cmve(i) Then ChkTabData_Gnk = -1         'Ｈ１９追加
        Next
    End Function
    '杭位置を決定する
    Public Sub Set_KuiCount_Data(ByVal Index As Integer)
        Dim i, j As Integer
        Dim sw_KeepPos As Integer
        Dim nn As Double
        Dim kankaku As Double


        ' The cap runs before the numeric check. Val reads only leading digits, so text such as
        ' "abc" gives 0 and is not capped here.
        If Val(Txt_Pil(Index).Text) > 20 Then
            Txt_Pil(Index).Text = "20"
            AS_MSG("杭の最大本数は２０本までです", MsgBoxStyle.Exclamation, "注意", Nothing)
        End If
        ' Text that is not wholly numeric, such as "12abc" (Val 12), is also reset to "0", which
        ' then sends it into the zero branch below.
        If Not IsNumeric(Txt_Pil(Index).Text) Or Val(Txt_Pil(Index).Text) < 0 Then
            Txt_Pil(Index).Text = "0"
            AS_MSG("適切な値を入力して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
        End If
        'ＯＫボタンをクリック時の処理
        If Val(Txt_Pil(Index).Text) = 0 Then
            GridofPile(Index).RowCount = 0
            Kui_P(Index) = 0
            Blgdata.Kihon.KuiCount(Index) = 0
            Pic_bm(0).Clear(Color.Black)
            Pic_gm(0).Refresh()

            Chk_Sanbashi_Tab_Data()
            Exit Sub
        ElseIf Val(Txt_Pil(Index).Text) = 1 Then
            ' A single pile is rejected, and the box gets back the previous count held in Kui_P.
            AS_MSG("杭本数は２本以上設定して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
            Txt_Pil(Index).Text = Format(Kui_P(Index), "0")
            Exit Sub
        ElseIf Val(Txt_Pil(Index).Text) > 1 Then
            ' The span nn is chosen by successive overrides, so the last one that applies wins:
            ' the current length, then the stored B_Length when loading, then cLength when it
            ' differs from length.
            If Index = 0 Then
                nn = length
                'Ｈ１９．９．１１
                If SAVEDATA = True Then
                    nn = Blgdata.Kihon.B_Length
                End If
                'Ｈ１９．９．１１
                If cLength <> length Then
                    nn = cLength
                End If
            Else
                nn = BWidth
                'Ｈ１９．９．１１
                If SAVEDATA = True Then
                    nn = Blgdata.Kihon.B_Width
                End If
                'Ｈ１９．９．１１
                If cWidth <> BWidth Then
                    nn = cWidth
                End If
            End If
            ' kankaku is used only to reject a layout whose spacing rounds to zero. With nn = 1,
            ' (nn - 1) is 0 for any count, so the count is refused and the old one restored.
            kankaku = Math.Round((nn - 1) / (Val(Txt_Pil(Index).Text) - 1), 3)
            If kankaku = 0 Then
                AS_MSG("杭間隔がゼロになります　適切な杭本数を設定して下さい", MsgBoxStyle.Exclamation, "注意", Nothing)
                Txt_Pil(Index).Text = Format(Kui_P(Index), "0")
                Exit Sub
            End If
        End If
        ' Normalises the text to whole-number form before it is compared with Kui_P and stored.
        Txt_Pil(Index).Text = Format(Val(Txt_Pil(Index).Text), "#0")
        ' sw_KeepPos is positive only when the count is unchanged and UKEPOS is off. A negative
        ' value makes the loops below recompute the positions; a positive one keeps the T_Pos
        ' and Y_Pos values preserved from the last layout.
        If Kui_P(Index) = Val(Txt_Pil(Index).Text) And (UKEPOS = False) Then
            sw_KeepPos = 10
        Else
            sw_KeepPos = -10
        End If
        ' A changed length or width always forces the positions to be recomputed, even when the
        ' count is unchanged.
        If cLength <> length Then
            sw_KeepPos = -10
        End If
        If cWidth <> BWidth Then
            sw_KeepPos = -10
        End If

        ' Kui_P is assigned only after the keep-position test above, so that test compared the new
        ' text with the previous count. When loading, the stored count replaces the typed one.
        If SAVEDATA = True Then
            Kui_P(Index) = Blgdata.Kihon.KuiCount(Index)
        Else
            Kui_P(Index) = Val(Txt_Pil(Index).Text)
        End If
        ' Zeroing the stored count makes the Case condition below see a difference, so the layout
        ' is rebuilt for any nonzero count. UKEPOS is then cleared for the next call.
        If UKEPOS Then
            Blgdata.Kihon.KuiCount(Index) = 0
        End If
        UKEPOS = False
        ' The grids are enabled only once both count boxes hold text.
        If Txt_Pil(0).Text <> "" And Txt_Pil(1).Text <> "" Then
            GridofPile(0).Enabled = True
            GridofPile(1).Enabled = True
        End If
        Select Case Index
            Case 0
                'Ｈ１９．９．１１
                If (Blgdata.Kihon.KuiCount(Index) <> Kui_P(Index)) Or (SAVEDATA) Or (cLength <> length) Then
                    If SAVEDATA = False Then
                        Blgdata.Kihon.KuiCount(Index) = Kui_P(Index)
                    End If
                    'Ｈ１９．９．１１
                    If SAVEDATA = True Then
                        length = Blgdata.Kihon.B_Length
                    End If
                    'Ｈ１９．９．１１
                    If cLength <> length Then
                        length = cLength
                    End If
                    ' Preserve keeps earlier positions, which a positive sw_KeepPos relies on. Slots
                    ' 1 to count hold the piles.
                    ReDim Preserve T_Pos(Kui_P(Index) + 1)
                    If Kui_P(Index) > 1 Then
                        ' With Uk_Pos = 0 the first pile is always at 0. Otherwise it moves to 0.5
                        ' only when recomputing, and a kept layout retains its T_Pos(1). The width
                        ' case below uses the opposite Uk_Pos mapping.
                        If Uk_Pos = 0 Then
                            'Ｈ１９．９．１１
                            T_Pos(1) = 0
                        Else
                            If sw_KeepPos < 0 Then
                                T_Pos(1) = 0.5
                            End If
                        End If
                        'Ｈ１９．９．１１
                        If SAVEDATA = True Then
                            T_Pos(1) = Blgdata.Kihon.T_Kui(1)
                        End If
                        'Ｈ１９．９．１１
                        If Kui_P(Index) >= 7 Then
                            ' The grid is widened by 17 extra pixels at seven or more rows, and by
                            ' nothing below that.
                            GridofPile(Index).Width = GridofPile(Index).RowHeadersWidth + GridofPile(Index).Columns(0).Width + 17
                        Else
                            GridofPile(Index).Width = GridofPile(Index).RowHeadersWidth + GridofPile(Index).Columns(0).Width + 0
                        End If
                        GridofPile(Index).RowCount = Kui_P(Index)
                        For i = 0 To GridofPile(Index).Rows.Count - 1
                            GridofPile(Index).Rows(i).Height = 21
                        Next

                        ' Guards the row indexing below against an empty grid.
                        If GridofPile(Index).RowCount = 0 Then Exit Sub
                        GridofPile(Index).Rows(0).HeaderCell.Value = "1" & "列目"
                        ' The first row shows the absolute position of the first pile; every later
                        ' row shows the gap from the previous pile.
                        GridofPile(Index).Rows(0).Cells(0).Value = Format(T_Pos(1), "#0.000")

                        ' The spacing shares the span left after equal margins at both ends. For
                        ' example, length 10, T_Pos(1) = 0.5 and 4 piles give 9 / 3 = 3, so the
                        ' positions are 0.5, 3.5, 6.5, 9.5 and the rows read 0.500, 3.000, 3.000,
                        ' 3.000.
                        nn = (length - 2 * T_Pos(1)) / (Kui_P(Index) - 1)
                        nn = Math.Round(nn, 3)
                        For i = 2 To Kui_P(Index)
                            'Ｈ１９．９．２８
                            If sw_KeepPos < 0 Then
                                T_Pos(i) = T_Pos(i - 1) + nn
                            End If
                            ' Clamps a position so it never lies beyond the length.
                            If T_Pos(i) > length Then 'Ｈ16.6変更
                                T_Pos(i) = length 'Ｈ16.6変更
                            End If
                            'Ｈ１９．９．２８
                            If SAVEDATA = True Then
                                T_Pos(i) = Blgdata.Kihon.T_Kui(i)
                            End If
                            GridofPile(Index).Rows(i - 1).HeaderCell.Value = CStr(i) & "列目"
                            GridofPile(Index).Rows(i - 1).Cells(0).Value = Format(T_Pos(i) - T_Pos(i - 1), "#0.000")
                        Next i
                    Else
                        'Ｈ１９．９．１１
                        If SAVEDATA = True Then
                            T_Pos(1) = Blgdata.Kihon.T_Kui(1)
                        Else
                            T_Pos(Kui_P(Index)) = length / 2
                        End If
                        'Ｈ１９．９．１１
                        GridofPile(Index).RowCount = Kui_P(Index)
                        For i = 0 To GridofPile(Index).Rows.Count - 1
                            GridofPile(Index).Rows(i).Height = 21
                        Next
                        If GridofPile(Index).RowCount = 0 Then Exit Sub

                        GridofPile(Index).Rows(0).HeaderCell.Value = "1" & "列目"
                        GridofPile(Index).Rows(0).Cells(0).Value = Format(T_Pos(1), "#0.000")

                    End If
                    ' The slot after the last pile holds the full length, closing the sequence
                    ' 1..count with the end of the span.
                    T_Pos(Kui_P(Index) + 1) = length
                End If

            Case 1
                'Ｈ１９．９．１１
                If (Blgdata.Kihon.KuiCount(Index) <> Kui_P(Index)) Or (SAVEDATA) Or (cWidth <> BWidth) Then
                    If SAVEDATA = False Then
                        Blgdata.Kihon.KuiCount(Index) = Kui_P(Index)
                    End If
                    'Ｈ１９．９．１１
                    If SAVEDATA = True Then
                        BWidth = Blgdata.Kihon.B_Width
                    End If
                    'Ｈ１９．９．１１
                    If cWidth <> BWidth Then
                        BWidth = cWidth
                    End If
                    ReDim Preserve Y_Pos(Kui_P(Index) + 1)
                    If Kui_P(Index) > 1 Then
                        ' With Uk_Pos = 0 the first pile moves to 0.5 only when recomputing; with
                        ' any other value it is always at 0.
                        If Uk_Pos = 0 Then
                            If sw_KeepPos < 0 Then
                                Y_Pos(1) = 0.5
                            End If
                        Else
                            Y_Pos(1) = 0
                        End If
                        'Ｈ１９．９．１１
                        If SAVEDATA = True Then
                            Y_Pos(1) = Blgdata.Kihon.Y_Kui(1)
                        End If
                        'Ｈ１９．９．１１

                        If Kui_P(Index) >= 7 Then
                            GridofPile(Index).Width = GridofPile(Index).RowHeadersWidth + GridofPile(Index).Columns(0).Width + 17
                        Else
                            GridofPile(Index).Width = GridofPile(Index).RowHeadersWidth + GridofPile(Index).Columns(0).Width + 0
                        End If

                        GridofPile(Index).RowCount = Kui_P(Index)
                        For i = 0 To GridofPile(Index).Rows.Count - 1
                            GridofPile(Index).Rows(i).Height = 21
                        Next
                        If GridofPile(Index).RowCount = 0 Then Exit Sub

                        GridofPile(Index).Rows(0).HeaderCell.Value = "1" & "列目"
                        GridofPile(Index).Rows(0).Cells(0).Value = Format(Y_Pos(1), "#0.000")

                        ' Same spacing rule as the length case. For example, width 6, Y_Pos(1) = 0
                        ' and 3 piles give 3, so the positions are 0, 3, 6.
                        nn = (BWidth - 2 * Y_Pos(1)) / (Kui_P(Index) - 1)
                        nn = Math.Round(nn, 3)
                        For i = 2 To Kui_P(Index)
                            'Ｈ１９．９．２８
                            If sw_KeepPos < 0 Then
                                Y_Pos(i) = Y_Pos(i - 1) + nn

                            End If
                            '16.7一部戻す
                            If Y_Pos(i) > BWidth Then 'Ｈ16.6変更
                                Y_Pos(i) = BWidth 'Ｈ16.6変更
                            End If
                            'Ｈ１９．９．２８
                            If SAVEDATA = True Then
                                Y_Pos(i) = Blgdata.Kihon.Y_Kui(i)
                            End If
                            GridofPile(Index).Rows(i - 1).HeaderCell.Value = CStr(i) & "列目"
                            GridofPile(Index).Rows(i - 1).Cells(0).Value = Format(Y_Pos(i) - Y_Pos(i - 1), "#0.000")

                        Next i
                    Else
                        'Ｈ１９．９．１１
                        If SAVEDATA = True Then
                            Y_Pos(1) = Blgdata.Kihon.Y_Kui(1)
                        Else
                            Y_Pos(Kui_P(Index)) = BWidth / 2
                        End If
                        'Ｈ１９．９．１１
                        GridofPile(Index).RowCount = Kui_P(1)
                        If GridofPile(Index).RowCount = 0 Then Exit Sub
                        GridofPile(Index).Rows(0).HeaderCell.Value = "1" & "列目"
                        GridofPile(Index).Rows(0).Cells(0).Value = Format(Y_Pos(1), "#0.000")

                    End If
                    ' The slot after the last pile holds the full width as the end value.
                    Y_Pos(Kui_P(Index) + 1) = BWidth
                End If
        End Select

        'サンバシ数に応じて
        If (Blgdata.Kihon.KuiCount(0) > 0) And (Blgdata.Kihon.KuiCount(1) > 0) Then
            ' Any exception while moving the current cell to the first cell and clearing its
            ' selection is swallowed, so the layout still finishes.
            Try
                'グリットのカレントは１行目にする
                GridofPile(Index).CurrentCell = GridofPile(Index).Item(0, 0)
                '1行目を選択しない
                GridofPile(Index).CurrentCell.Selected = False
                GridofPile(Index).CurrentRow.Selected = False
            Catch ex As Exception
            End Try

            ' Only outside loading is Pile resized to KuiCount(0) + 1 entries, each with
            ' KuiCount(1) + 1 KRow entries. Every entry, including kept ones, is passed through
            ' Set_Pile_Array(1).
            If SAVEDATA = False Then
                ReDim Preserve Pile(Blgdata.Kihon.KuiCount(0))
                For i = 0 To Kui_P(0)
                    ReDim Preserve Pile(i).KRow(Blgdata.Kihon.KuiCount(1))
                    For j = 0 To Blgdata.Kihon.KuiCount(1)
                        Pile(i).KRow(j).Set_Pile_Array(1)
                    Next
                Next
                'Ｈ１８追加
                ReDim Preserve PKui(Blgdata.Kihon.KuiCount(1))
                For j = 0 To Blgdata.Kihon.KuiCount(1)
                    PKui(j).Set_Pile_Array(1)
                Next

                ' Set once Pile and PKui have been resized to the current counts.
                sw_Pile_KRow = 1    'Ｈ１８追加
            End If


            '重複する杭を検索する
            Dim k, kk As Integer
            ' Jufuku(0) and Jufuku(1) become 1 when any two neighbouring positions are equal. For
            ' example, T_Pos 0.5, 3.5, 3.5 sets Jufuku(0). Only adjacent slots are compared.
            k = 0 : kk = 0
            Jufuku(0) = 0
            Jufuku(1) = 0
            For i = 1 To Kui_P(0) - 1
                If T_Pos(i) = T_Pos(i + 1) Then
                    Jufuku(0) = 1
                    k = k + 1
                End If
            Next i
            For i = 1 To Kui_P(1) - 1
                If Y_Pos(i) = Y_Pos(i + 1) Then
                    Jufuku(1) = 1
                    kk = kk + 1
                End If
            Next i
            ' Any KuHNum or kuiNum entry that exceeds the new count in its direction is reset to
            ' -1. For example, with 3 piles a KuHNum(2) of 5 becomes -1.
            For i = 0 To 3
                If Kui_P(0) < KuHNum(i) Then KuHNum(i) = -1
            Next i
            For i = 0 To 3
                If Kui_P(1) < kuiNum(i) Then kuiNum(i) = -1
            Next i
            ' Tab_C001 is enabled only while the three forms rebuild their combo lists, and
            ' disabled again right after.
            FrmM_KuiSun.Tab_C001.Enabled = True
            FrmM_KuiSun.Set_Cmb_gm_Kui()
            FrmM_KuiDos.Set_Cmb_gm_Dos()
            FrmM_CalJkn.Set_Cmb_gm_Cal()
            FrmM_KuiSun.Tab_C001.Enabled = False
            ' The positions are set with Set_Knt_Pos before the plan is redrawn on Pic_bm(0) and
            ' Pic_gm(0).
            Set_Knt_Pos(1)
            Call DrawBlock_Knt_Pos(Pic_bm(0), Pic_gm(0), Cmb_gm00, Chk_gm00, Opt_gm0001.Checked, Opt_gm0002.Checked, 1, 1, 33, 7)
            ' If both menu items are checked, frmDsp_Show is called twice.
            If MenuItem_Dsp_KuiPos.Checked = True And Sel_TabC_Index >= 0 Then   'Ｈ１９追加
                Call frmDsp_Show(True, True)    'Ｈ１９追加
            End If

            If MenuItem_Dsp_Moshiki.Checked Then  'Ｈ２０追加
                Call frmDsp_Show(True, True) 'Ｈ１３追加
            End If  'Ｈ２０追加
        End If
        'Ｈ１７追加
        Chk_Sanbashi_Tab_Data()
        'Ｈ１７追加

        '処理終了
    End Sub

    ''' <summary>
    ''' Refills both Cmb_gmWK boxes with the five joint types (fixed, pin, horizontal roller, rigid
    ''' (free), vertical roller) and preselects rigid (free) at index 3. Clearing first keeps
    ''' repeated calls from duplicating items.
    ''' </summary>
    Private Sub Set_Cmb_WKetsugo()
        Dim i As Integer
        For i = 0 To 1
            Cmb_gmWK(i).Items.Clear()
            Cmb_gmWK(i).Items.Add("固定")
            Cmb_gmWK(i).Items.Add("ピン")
            Cmb_gmWK(i).Items.Add("水平ローラー")
            Cmb_gmWK(i).Items.Add("剛結(自由)")
            'Ｈ２０追加
            Cmb_gmWK(i).Items.Add("鉛直ローラー")
            'Ｈ２０追加
            Cmb_gmWK(i).SelectedIndex = 3
        Next
    End Sub


End Class

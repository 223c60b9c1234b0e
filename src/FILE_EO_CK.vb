''' <summary>
''' Validates the calculation input before a run and reports at most one problem per call through
''' module-level message fields. Chk_Data walks the main input held in Blgdata, Pile and the Y_Pos
''' and T_Pos arrays in a fixed order, and calls Chk_Data_TK for each moving load in each selected
''' direction. Chk_Data_Kui instead reads three coded records from a CHK_DAT file and turns the
''' first handled nonzero code into a message. A failure sets ErrIndex, ErNumber, the message text,
''' title and help path, and normally highlights fields through FER.Ecd or FER.Egd, marks tabs with
''' Set_Er_fg and, for editor-based data, sets Er_Col, Er_Row and Er_Flg on one SER entry. Chk_Data
''' and Chk_Data_Kui clear the tab flags first with Er_fg_Clear, while Chk_Data_TK does not, so it
''' depends on running inside a check that has already cleared them; each function returns 1 on a
''' reported error and 0 otherwise.
''' </summary>
Module FILE_EO_CK
    Public Dlg_RT_Flg As Integer     '検討結果一覧（frmRTList）表示中 1

    ''' <summary>
    ''' Checks the input in a fixed order and stops at the first failure. A failure sets ErrIndex,
    ''' ErNumber, ErMsgMoji, ErMsgMjDt, ErMsgTitl and ErMsgPath, highlights the fields, and marks
    ''' the tab through Set_Er_fg. The function returns 1 on failure and 0 when every check passes.
    ''' Only the first failing check is reported, so moving a block changes which error the user
    ''' sees.
    ''' </summary>
    Function Chk_Data() As Integer
        ' Many sections below reuse these variables. sw, pw, dn and dp serve as loop indices,
        ' while tgt_col, sw_er and sp double as failure flags, loop bounds or counters, so each
        ' section resets whatever it reads before it tests anything. sw_lr is the exception: the
        ' reinforcement section sets it, and the durability section further down reads it again
        ' without resetting it.
        Dim er_set, sw, pw, dn, dp, tgt_col, ri_col, side, sw_er(1), sw_lr(1), mk, mkk As Integer
        ' dblTmp first holds the opening width and then the width left after the curbs and
        ' girders. The second width check rebuilds it from the opening width rather than reusing
        ' the first result, and the value also appears in the message detail.
        Dim dblTmp As Double
        ' sp starts as FILE_IO.ErPg_St_No, and the Horo_T help links read it in that form. The
        ' cover check and the durability counters later overwrite it, so any new use of the
        ' original value must be placed before those sections.
        Dim sp As Integer
        ' Every ErNumber is its check number plus sp_row and also serves as the help page number.
        ' Example: the missing-dimension check 3 links to page 8.
        Dim sp_row As Integer = 5

        ' Error flags from an earlier run are cleared before any check, so only this run's failure
        ' stays marked.
        Er_fg_Clear()
        '単純桁設計用
        sp = FILE_IO.ErPg_St_No

        ' This Do is a single pass. Each failure sets er_set = 1 and exits, and falling through to
        ' the end means success.
        Do
            '基本条件
            '（上部工形状）
            If Blgdata.Kihon.B_Length = 0 Or Blgdata.Kihon.B_Width = 0 Then
                ' Each failing branch in this function sets ErrIndex to 0. The title separates bad
                ' values (入力エラー) from missing selections (設定エラー), such as no calculation direction
                ' or no load combination.
                ErrIndex = 0
                ErNumber = 3 + sp_row
                ErMsgMoji = "横桟橋の上部工の寸法が入力されていません"
                ErMsgMjDt = ""
                ErMsgTitl = "入力エラー"
                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                ' HighlightError takes a field key rather than a control. The next check uses the
                ' same key 上部工形状, so both top-structure messages point the user at the same group
                ' of fields.
                FER.Ecd.HighlightError("上部工形状")

                ' Set_Er_fg takes a group index and a page name inside that group. In this file
                ' group 0 pairs with 条件その１, 条件その２ and 条件その３, group 8 with calculation-condition
                ' pages, and group 11 with the partial-factor and serviceability pages.
                Set_Er_fg(0, "条件その１")
                er_set = 1
                Exit Do

            ElseIf Blgdata.Kihon.Jobu_Up <= Blgdata.Kihon.Jobu_Dw Then
                ' Reached when the top height is not strictly above the bottom height, so equal
                ' values fail. Example: top 3.0 with bottom 3.0 reports this message, while top
                ' 3.0 with bottom 1.5 passes on to the pile counts.
                ErrIndex = 0
                ErNumber = 4 + sp_row
                ErMsgMoji = "横桟橋の上部工天端高・上部工下端高の入力が正しくありません"
                ErMsgMjDt = ""
                ErMsgTitl = "入力エラー"
                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                FER.Ecd.HighlightError("上部工形状")

                Set_Er_fg(0, "条件その１")
                er_set = 1
                Exit Do

            ElseIf Blgdata.Kihon.KuiCount(0) = 0 Or Blgdata.Kihon.KuiCount(1) = 0 Then
                ' Either pile count being exactly zero fails. This check must stay ahead of the
                ' pile position test, which indexes Y_Pos and T_Pos with these counts. The two
                ' highlight tests below run independently, so when both counts are zero both
                ' fields are marked.
                ErrIndex = 0
                ErNumber = 5 + sp_row
                ErMsgMoji = "杭の本数が入力されていません"
                ErMsgMjDt = ""
                ErMsgTitl = "入力エラー"
                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                If Blgdata.Kihon.KuiCount(0) = 0 Then
                    FER.Ecd.HighlightError("法線平行方向杭本数")
                End If
                If Blgdata.Kihon.KuiCount(1) = 0 Then
                    FER.Ecd.HighlightError("法線直角方向杭本数")
                End If

                Set_Er_fg(0, "条件その２")
                er_set = 1
                Exit Do

            Else
                '計算検討箇所
                pw = 0
                ' At least one of S_Hoko(0) and S_Hoko(1) must be nonzero.
                For sw = 0 To 1
                    If Blgdata.Kihon.S_Hoko(sw) <> 0 Then pw = pw + 1
                Next sw
                ' pw counts the selected directions, so 0 means neither S_Hoko entry is set. Both
                ' entries can be set at once, and later sections then run their per-direction
                ' checks twice.
                If pw = 0 Then
                    ErrIndex = 0
                    ErNumber = 6 + sp_row
                    ErMsgMoji = "計算検討箇所が選択されていません"
                    ErMsgMjDt = ""
                    ErMsgTitl = "設定エラー"
                    ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                    FER.Ecd.HighlightError("計算検討箇所")

                    Set_Er_fg(0, "条件その２")
                    er_set = 1
                    Exit Do
                End If

                '杭の位置が対象ブロックと異なっていないかチェックする
                '（杭位置）
                tgt_col = 0
                ' sw_er(0) records a bad first position and sw_er(1) a bad last position. Both are
                ' reset here because the durability section reuses the same array later to choose
                ' which tabs to mark.
                sw_er(0) = 0
                sw_er(1) = 0
                ' UkehariPos = 1 checks the perpendicular positions Y_Pos against B_Width; any
                ' other value checks T_Pos against B_Length. The first position must be exactly 0.
                ' The last one, at index KuiCount, must be within 1/1000 of the width. Example:
                ' width 12 with a last position of 11.9995 passes, and 11.998 fails. Both ends are
                ' highlighted before the single error is raised.
                If Blgdata.Kihon.UkehariPos = 1 Then
                    ' Positions are read from index 1, so Y_Pos(1) is the first pile and must be
                    ' exactly 0. This end has no tolerance, so even 0.001 fails while the far end
                    ' allows an error of up to 1/1000.
                    If Y_Pos(1) <> 0 Then
                        tgt_col = 1
                        sw_er(0) = 1
                    End If
                    If sw_er(0) <> 0 Then
                        ' The first end highlights row 0 of the 杭間隔 column, and the last end
                        ' highlights row KuiCount(1) − 1. With 4 piles these are rows 0 and 3, so
                        ' both cells can be marked by one failure.
                        FER.Egd.Get_Highlight_Grid_Error("法線直角方向杭配置", "杭間隔", 0, 0, 0)
                    End If
                    ' KuiCount(1) is used directly as an index into Y_Pos, so Y_Pos must have at
                    ' least KuiCount(1) + 1 entries.
                    If Math.Abs(Y_Pos(Blgdata.Kihon.KuiCount(1)) - Blgdata.Kihon.B_Width) >= 1 / 1000 Then
                        tgt_col = 1
                        sw_er(1) = 1
                    End If
                    If sw_er(1) <> 0 Then
                        FER.Egd.Get_Highlight_Grid_Error("法線直角方向杭配置", "杭間隔", Blgdata.Kihon.KuiCount(1) - 1, 0, 0)
                    End If
                    ' The grid background call runs whether or not an end failed. It comes after
                    ' any cell highlights requested above for this grid.
                    FER.Egd.HighlightGridErrorBackColor("法線直角方向杭配置")
                Else
                    ' This branch mirrors the one above but uses T_Pos, KuiCount(0) and B_Length,
                    ' and it marks the 法線平行方向杭配置 grid instead of the perpendicular one.
                    If T_Pos(1) <> 0 Then
                        tgt_col = 1
                        sw_er(0) = 1
                    End If
                    If sw_er(0) <> 0 Then
                        FER.Egd.Get_Highlight_Grid_Error("法線平行方向杭配置", "杭間隔", 0, 0, 0)
                    End If
                    If Math.Abs(T_Pos(Blgdata.Kihon.KuiCount(0)) - Blgdata.Kihon.B_Length) >= 1 / 1000 Then
                        tgt_col = 1
                        sw_er(1) = 1
                    End If
                    If sw_er(1) <> 0 Then
                        FER.Egd.Get_Highlight_Grid_Error("法線平行方向杭配置", "杭間隔", Blgdata.Kihon.KuiCount(0) - 1, 0, 0)
                    End If
                    FER.Egd.HighlightGridErrorBackColor("法線平行方向杭配置")
                End If

                ' Either end raises tgt_col, so one message covers a bad first position, a bad
                ' last position or both. The grid cells were already highlighted above, so this
                ' block only fills the message and marks 条件その２.
                If tgt_col <> 0 Then
                    ErrIndex = 0
                    ErNumber = 7 + sp_row
                    ErMsgMoji = "杭設置位置が正しくありません"
                    ErMsgMjDt = ""
                    ErMsgTitl = "入力エラー"
                    ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString

                    Set_Er_fg(0, "条件その２")
                    er_set = 1
                    Exit Do
                End If

                '【2】基本条件
                '２．材料強度の特性値
                If Blgdata.Kihon.Fck_u = 0 Or Blgdata.Kihon.Fck_s = 0 Or Blgdata.Kihon.Fck_y = 0 _
                    Or Blgdata.Kihon.UDanse = 0 Or Blgdata.Kihon.Ess = 0 Or Blgdata.Kihon.Fyk = 0 _
                    Or Blgdata.Kihon.Fuk = 0 Then
                    ' Each of the seven material values fails only on an exact zero, so a negative
                    ' value passes this check. Each zero gets its own highlight below, and several
                    ' fields can be marked under the one message.
                    ErrIndex = 0
                    ErNumber = 8 + sp_row
                    ErMsgMoji = "上部工コンクリートの諸元が入力されていません"
                    ErMsgMjDt = ""
                    ErMsgTitl = "入力エラー"
                    ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                    If Blgdata.Kihon.Fck_u = 0 Then FER.Ecd.HighlightError("設計基準強度－受梁")
                    If Blgdata.Kihon.Fck_s = 0 Then FER.Ecd.HighlightError("設計基準強度－主桁")
                    If Blgdata.Kihon.Fck_y = 0 Then FER.Ecd.HighlightError("設計基準強度－横桁")
                    If Blgdata.Kihon.UDanse = 0 Then FER.Ecd.HighlightError("ヤング係数－受梁")
                    If Blgdata.Kihon.Ess = 0 Then FER.Ecd.HighlightError("ヤング係数－鉄筋")
                    If Blgdata.Kihon.Fyk = 0 Then FER.Ecd.HighlightError("引張降伏強度")
                    If Blgdata.Kihon.Fuk = 0 Then FER.Ecd.HighlightError("引張強度")

                    Set_Er_fg(0, "条件その３")
                    er_set = 1
                    Exit Do
                End If

                '形状等チェック
                tgt_col = 0
                ' sw_Uke = 0 uses the parametric shape a(1) to a(6) and requires U_Gnma > 0. Any
                ' other value uses the Hr table instead.
                If Blgdata.Jobuko.PC.sw_Uke = 0 Then
                    ' a(0) is not tested, only a(1) to a(6), and those only need to be nonzero.
                    ' The unit weight U_Gnma must be strictly positive, so U_Gnma = −1 fails while
                    ' a(3) = −1 passes this test.
                    If Blgdata.Jobuko.PC.Ukehari.a(1) = 0 Or Blgdata.Jobuko.PC.Ukehari.a(2) = 0 _
                           Or Blgdata.Jobuko.PC.Ukehari.a(3) = 0 Or Blgdata.Jobuko.PC.Ukehari.a(4) = 0 _
                           Or Blgdata.Jobuko.PC.Ukehari.a(5) = 0 Or Blgdata.Jobuko.PC.Ukehari.a(6) = 0 _
                           Or Blgdata.Jobuko.PC.U_Gnma <= 0 Then
                        tgt_col = 1
                    End If

                    ' The 受梁 length computed from a(1) to a(4) and Num must equal the opening
                    ' width to within 1e-6. The width used is B_Width when UkehariPos = 0 and
                    ' B_Length otherwise. This assignment overwrites tgt_col = 1, so a length
                    ' mismatch reports message 10 even when a dimension is also zero.
                    If Blgdata.Kihon.UkehariPos = 0 Then
                        '開口幅と受梁長が一致してること。
                        If Math.Abs(Blgdata.Kihon.B_Width - CalTool.Cal_Ukehari_Length(Blgdata.Jobuko.PC.Ukehari.a(1), Blgdata.Jobuko.PC.Ukehari.a(2), Blgdata.Jobuko.PC.Ukehari.a(3), Blgdata.Jobuko.PC.Ukehari.a(4), Blgdata.Num(1))) > 0.000001 Then
                            ' Example: width 12.0 and a computed length of 12.0000005 differ by
                            ' 5e-7 and pass. A computed length of 12.00001 differs by 1e-5 and
                            ' sets tgt_col to 2.
                            tgt_col = 2
                        End If
                    Else
                        '開口幅と受梁長が一致してること。
                        If Math.Abs(Blgdata.Kihon.B_Length - CalTool.Cal_Ukehari_Length(Blgdata.Jobuko.PC.Ukehari.a(1), Blgdata.Jobuko.PC.Ukehari.a(2), Blgdata.Jobuko.PC.Ukehari.a(3), Blgdata.Jobuko.PC.Ukehari.a(4), Blgdata.Num(0))) > 0.000001 Then
                            ' In this direction B_Length is paired with Num(0), while the branch
                            ' above pairs B_Width with Num(1).
                            tgt_col = 2
                        End If
                    End If

                    ' Both outcomes mark the 形状 page of group 2 and highlight 受梁形状１. Only the
                    ' message and the help page differ: 9 for a missing value and 10 for the
                    ' length mismatch.
                    If tgt_col = 1 Then
                        ErrIndex = 0
                        ErNumber = 9 + sp_row
                        ErMsgMoji = "受梁諸元が入力されていません"
                        ErMsgMjDt = ""
                        ErMsgTitl = "入力エラー"
                        ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                        FER.Ecd.HighlightError("受梁形状１")

                        Set_Er_fg(2, "形状")
                        er_set = 1
                        Exit Do
                    ElseIf tgt_col = 2 Then
                        ErrIndex = 0
                        ErNumber = 10 + sp_row
                        ErMsgMoji = "受梁諸元により算定された受梁長が正しくありません"
                        ErMsgMjDt = ""
                        ErMsgTitl = "入力エラー"
                        ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                        FER.Ecd.HighlightError("受梁形状１")

                        Set_Er_fg(2, "形状")
                        er_set = 1
                        Exit Do
                    End If
                Else
                    ' The table needs at least one row, every H must be nonzero, and L must not
                    ' decrease; equal neighbours pass.
                    If Blgdata.Jobuko.PC.Hr.np <= 0 Then
                        ' An empty or negative row count fails at once, without entering the loop.
                        tgt_col = 1
                    Else
                        ' The loop does not stop at the first bad row, and tgt_col records only
                        ' that some row failed. Example: L values 0, 2, 2, 5 pass, while 0, 3, 2
                        ' fail at the third row; any H of 0 also fails.
                        For sw = 0 To Blgdata.Jobuko.PC.Hr.np - 1
                            If Blgdata.Jobuko.PC.Hr.H(sw) = 0 Then tgt_col = 1
                            If sw > 0 Then
                                If Blgdata.Jobuko.PC.Hr.L(sw) - Blgdata.Jobuko.PC.Hr.L(sw - 1) < 0 Then tgt_col = 1
                            End If
                        Next sw
                    End If

                    ' Unlike the parametric branch, this outcome highlights the 長さ column of the
                    ' 受梁形状２ grid instead of a single field, but it still uses message 9 and marks
                    ' the 形状 page of group 2.
                    If tgt_col = 1 Then
                        ErrIndex = 0
                        ErNumber = 9 + sp_row
                        ErMsgMoji = "受梁諸元が入力されていません"
                        ErMsgMjDt = ""
                        ErMsgTitl = "入力エラー"
                        ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                        FER.Egd.Get_Highlight_Grid_Error("受梁形状２", "長さ", 0, 0, sw)
                        FER.Egd.HighlightGridErrorBackColor("受梁形状２")

                        Set_Er_fg(2, "形状")
                        er_set = 1
                        Exit Do
                    End If
                End If

                '【2】（橋面工）
                If Blgdata.Jobuko.PC.HosoAtsu = 0 Or Blgdata.Jobuko.PC.Tifuku(0).Haba_d = 0 Or Blgdata.Jobuko.PC.Tifuku(1).Haba_d = 0 Then
                    ' Pavement thickness and both lower curb widths must be nonzero. Each zero
                    ' value gets its own highlight, and the 橋面工 page of group 2 is marked.
                    ErrIndex = 0
                    ErNumber = 11 + sp_row
                    ErMsgMoji = "舗装厚または地覆幅が入力されていません"
                    ErMsgMjDt = ""
                    ErMsgTitl = "入力エラー"
                    ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                    If Blgdata.Jobuko.PC.HosoAtsu = 0 Then FER.Ecd.HighlightError("舗装厚")
                    If Blgdata.Jobuko.PC.Tifuku(0).Haba_d = 0 Then FER.Ecd.HighlightError("地覆１下幅")
                    If Blgdata.Jobuko.PC.Tifuku(1).Haba_d = 0 Then FER.Ecd.HighlightError("地覆２下幅")

                    Set_Er_fg(2, "橋面工")
                    er_set = 1
                    Exit Do

                ElseIf Blgdata.Jobuko.PC.HoroCnt <= 0 Then
                    ' A count of zero or less gives message 12, and the ElseIf below gives message
                    ' 13 for 1 or 2. So 3 is the smallest girder count that reaches the width
                    ' checks.
                    ErrIndex = 0
                    ErNumber = 12 + sp_row
                    ErMsgMoji = "ホロー桁本数が入力されていません"
                    ErMsgMjDt = ""
                    ErMsgTitl = "入力エラー"
                    ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                    FER.Ecd.HighlightError("ホロー桁本数")

                    Set_Er_fg(3, "ホロー桁（断面）")
                    er_set = 1
                    Exit Do

                ElseIf Blgdata.Jobuko.PC.HoroCnt < 3 Then
                    ErrIndex = 0
                    ErNumber = 13 + sp_row
                    ErMsgMoji = "ホロー桁の本数が少なすぎます"
                    ErMsgMjDt = ""
                    ErMsgTitl = "入力エラー"
                    ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                    FER.Ecd.HighlightError("ホロー桁本数")

                    Set_Er_fg(3, "ホロー桁（断面）")
                    er_set = 1
                    Exit Do

                Else
                    ' The width here is B_Width when UkehariPos is 0 and B_Length otherwise, the
                    ' same pairing as the 受梁 length check above. The pile position check uses the
                    ' opposite pairing and tests B_Width when UkehariPos is 1.
                    If Blgdata.Kihon.UkehariPos = 0 Then
                        dblTmp = Blgdata.Kihon.B_Width
                    Else
                        dblTmp = Blgdata.Kihon.B_Length
                    End If

                    ' Remaining width = opening − both curb widths − girder count × (PC(0) +
                    ' 2·PC(4)) / 1000. The girder dimensions are divided by 1000 to match the
                    ' metre width shown in the message. Example: width 10, curbs 0.5 and 0.5,
                    ' PC(0)=700, PC(4)=50, 10 girders give 10 − 1 − 0.8 × 10 = 1.0 m. A negative
                    ' result fails.
                    dblTmp = dblTmp - Blgdata.Jobuko.PC.Tifuku(0).Haba_d - Blgdata.Jobuko.PC.Tifuku(1).Haba_d
                    ' Only the girder section at index HoroNum is read, so the width test treats
                    ' all HoroCnt girders as having that section's PC(0) and PC(4).
                    dblTmp = dblTmp - (Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(0) + Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(4) * 2) / 1000 * Blgdata.Jobuko.PC.HoroCnt

                    ' A remainder of exactly 0 is not negative and passes here. It then fails the
                    ' per-girder gap check below, because 0 divided by the count is below 0.001.
                    If dblTmp < 0 Then
                        ErrIndex = 0
                        ErNumber = 14 + sp_row
                        ErMsgMoji = "ホロー桁の桁幅と地覆幅との合計が受梁長を超えています"
                        ' The detail shows the remainder itself, which is negative in this branch,
                        ' for example −0.4(m). Double.ToString formats it with the current
                        ' culture.
                        ErMsgMjDt = "　　受梁長 : " + dblTmp.ToString + "(m)"
                        ErMsgTitl = "入力エラー"
                        ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                        ' This failure highlights the girder count and both curb widths. It marks
                        ' two tabs: the girder section page in group 3 and the 橋面工 page in group
                        ' 2.
                        FER.Ecd.HighlightError("ホロー桁本数")
                        FER.Ecd.HighlightError("地覆１下幅")
                        FER.Ecd.HighlightError("地覆２下幅")

                        Set_Er_fg(3, "ホロー桁（断面）")
                        Set_Er_fg(2, "橋面工")
                        er_set = 1
                        Exit Do

                    Else
                        If Blgdata.Kihon.UkehariPos = 0 Then
                            dblTmp = Blgdata.Kihon.B_Width
                        Else
                            dblTmp = Blgdata.Kihon.B_Length
                        End If

                        dblTmp = dblTmp - Blgdata.Jobuko.PC.Tifuku(0).Haba_d - Blgdata.Jobuko.PC.Tifuku(1).Haba_d
                        dblTmp = dblTmp - (Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(0) + Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(4) * 2) / 1000 * Blgdata.Jobuko.PC.HoroCnt
                        ' The same remaining width is recomputed and split per girder. Less than
                        ' 0.001 per girder counts as no gap. Example: 0.005 m left over 10 girders
                        ' is 0.0005 and fails. HoroCnt is at least 3 here, so the division is
                        ' never by zero.
                        If Math.Abs(dblTmp / Blgdata.Jobuko.PC.HoroCnt) < 0.001 Then
                            ErrIndex = 0
                            ErNumber = 15 + sp_row
                            ErMsgMoji = "ホロー桁－桁間部の下幅がありません"
                            ' The detail shows the total remainder, not the per-girder value that
                            ' was tested. For example, 0.005 m left over 10 girders fails the test
                            ' but shows 0.005(m).
                            ErMsgMjDt = "　　受梁長 : " + dblTmp.ToString + "(m)"
                            ErMsgTitl = "入力エラー"
                            ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                            FER.Ecd.HighlightError("ホロー桁本数")
                            FER.Ecd.HighlightError("地覆１下幅")
                            FER.Ecd.HighlightError("地覆２下幅")

                            Set_Er_fg(3, "ホロー桁（断面）")
                            Set_Er_fg(2, "橋面工")
                            er_set = 1
                            Exit Do

                        ElseIf Blgdata.Jobuko.PC.H_Gnma <= 0 Or Blgdata.Jobuko.PC.K_Gnma <= 0 _
                            Or Blgdata.Kihon.HDanse <= 0 Or Blgdata.Kihon.KDanse <= 0 Then
                            ' Each of the four values highlights its own field and marks its own
                            ' tab. One failure can therefore flag both the girder section page in
                            ' group 3 and the 条件その３ page in group 0.
                            ErrIndex = 0
                            ErNumber = 16 + sp_row
                            ErMsgMoji = "ホロー桁に関する諸元が入力されていません"
                            ErMsgTitl = "入力エラー"
                            ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                            ' The colon keeps Set_Er_fg inside the single-line If, so the tab is
                            ' marked only when that value is exactly zero.
                            If Blgdata.Jobuko.PC.H_Gnma = 0 Then FER.Ecd.HighlightError("単位体積重量－主桁") : Set_Er_fg(3, "ホロー桁（断面）")
                            If Blgdata.Jobuko.PC.K_Gnma = 0 Then FER.Ecd.HighlightError("単位体積重量－桁間") : Set_Er_fg(3, "ホロー桁（断面）")
                            If Blgdata.Kihon.HDanse = 0 Then FER.Ecd.HighlightError("ヤング係数－主桁") : Set_Er_fg(0, "条件その３")
                            If Blgdata.Kihon.KDanse = 0 Then FER.Ecd.HighlightError("ヤング係数－桁間") : Set_Er_fg(0, "条件その３")

                            er_set = 1
                            Exit Do

                        ElseIf Not (Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(11) = 0 And Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(12) = 0 And Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(15) = 0 And Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(16) = 0 And Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(17) = 0) _
                            AndAlso Not (Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(11) <> 0 And Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(12) <> 0 And Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(15) <> 0 And Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(16) <> 0 And Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(17) <> 0) Then
                            '全て未入力（以前の入力仕様）または全て入力済み以外はエラー
                            ErrIndex = 0
                            ' For example, PC(11)=100 with PC(12), PC(15), PC(16) and PC(17) all 0
                            ' is a partial entry and fails. All five at 0, or all five nonzero,
                            ' pass on to the thickness test below.
                            ErNumber = 17 + sp_row
                            ErMsgMoji = "ホロー桁の寸法の入力が正しくありません"
                            ErMsgMjDt = ""
                            ErMsgTitl = "入力エラー"
                            ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                            FER.Ecd.HighlightError("ホロー桁編集")

                            Set_Er_fg(3, "ホロー桁（断面）")
                            ' SER(1) records the location for the girder section editor: column
                            ' HoroNum, row 0 and flag 1. The same four steps follow every
                            ' girder-dimension failure, including the Horo_T ones.
                            SER(1).Get_Dictionary_Event_Custom_Flg(1)
                            SER(1).Er_Col = Blgdata.HoroNum
                            SER(1).Er_Row = 0
                            SER(1).Er_Flg = 1
                            er_set = 1
                            Exit Do

                        ElseIf Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(7) - (Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(11) +
                            Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(12) + Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(15) +
                            Blgdata.Jobuko.PC.Horo(Blgdata.HoroNum).PC(16)) < 0 Then
                            ' PC(7) must be at least the sum of PC(11), PC(12), PC(15) and PC(16);
                            ' PC(17) is not included. Example: PC(7)=600 with parts 150, 150, 100
                            ' and 100 leaves 100 and passes, while parts summing to 650 leave −50
                            ' and fail.
                            ErrIndex = 0
                            ErNumber = 17 + sp_row
                            ErMsgMoji = "ホロー桁の寸法の入力が正しくありません"
                            ErMsgMjDt = ""
                            ErMsgTitl = "入力エラー"
                            ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                            FER.Ecd.HighlightError("ホロー桁編集")

                            Set_Er_fg(3, "ホロー桁（断面）")
                            SER(1).Get_Dictionary_Event_Custom_Flg(1)
                            SER(1).Er_Col = Blgdata.HoroNum
                            SER(1).Er_Row = 0
                            SER(1).Er_Flg = 1
                            er_set = 1
                            Exit Do
                        End If

                        ' The same two rules apply to Horo_T only when sw_Hro is set. These
                        ' messages link to HlpPathM at page sp + 4 rather than the usual HlpPathE
                        ' page derived from ErNumber.
                        If Blgdata.Jobuko.PC.sw_Hro <> 0 Then '連結桁とホロー桁の混在
                            ' Horo_T failures still record HoroNum as the SER(1) column. They
                            ' highlight 支点中空部編集 instead of ホロー桁編集, so the user is sent to the
                            ' support hollow-section editor.
                            If Not (Blgdata.Jobuko.PC.Horo_T.PC(11) = 0 And Blgdata.Jobuko.PC.Horo_T.PC(12) = 0 And Blgdata.Jobuko.PC.Horo_T.PC(15) = 0 And Blgdata.Jobuko.PC.Horo_T.PC(16) = 0 And Blgdata.Jobuko.PC.Horo_T.PC(17) = 0) _
                                AndAlso Not (Blgdata.Jobuko.PC.Horo_T.PC(11) <> 0 And Blgdata.Jobuko.PC.Horo_T.PC(12) <> 0 And Blgdata.Jobuko.PC.Horo_T.PC(15) <> 0 And Blgdata.Jobuko.PC.Horo_T.PC(16) <> 0 And Blgdata.Jobuko.PC.Horo_T.PC(17) <> 0) Then
                                ErrIndex = 0
                                ErNumber = 17 + sp_row
                                ErMsgMoji = "ホロー桁の寸法の入力が正しくありません"
                                ErMsgMjDt = ""
                                ErMsgTitl = "入力エラー"
                                ' sp still holds ErPg_St_No here, because the later sections that
                                ' reuse sp have not run yet.
                                ErMsgPath = HlpPathM + "#page=" + CStr(sp + 4)
                                FER.Ecd.HighlightError("支点中空部編集")

                                Set_Er_fg(3, "ホロー桁（断面）")
                                SER(1).Get_Dictionary_Event_Custom_Flg(1)
                                SER(1).Er_Col = Blgdata.HoroNum
                                SER(1).Er_Row = 0
                                SER(1).Er_Flg = 1
                                er_set = 1
                                Exit Do
                            End If
                            ' This applies the same thickness rule as for Horo(HoroNum): PC(7)
                            ' minus PC(11), PC(12), PC(15) and PC(16) must not be negative, and
                            ' PC(17) again plays no part.
                            If Blgdata.Jobuko.PC.Horo_T.PC(7) - (Blgdata.Jobuko.PC.Horo_T.PC(11) + Blgdata.Jobuko.PC.Horo_T.PC(12) + Blgdata.Jobuko.PC.Horo_T.PC(15) + Blgdata.Jobuko.PC.Horo_T.PC(16)) < 0 Then
                                ErrIndex = 0
                                ErNumber = 17 + sp_row
                                ErMsgMoji = "ホロー桁の寸法の入力が正しくありません"
                                ErMsgMjDt = ""
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathM + "#page=" + CStr(sp + 4)
                                FER.Ecd.HighlightError("支点中空部編集")

                                Set_Er_fg(3, "ホロー桁（断面）")
                                SER(1).Get_Dictionary_Event_Custom_Flg(1)
                                SER(1).Er_Col = Blgdata.HoroNum
                                SER(1).Er_Row = 0
                                SER(1).Er_Flg = 1
                                er_set = 1
                                Exit Do
                            End If
                        End If

                        '【３】
                        If Blgdata.Kihon.YDanse <= 0 Then
                            ' YDanse at or below zero fails this check. Only an exact zero also
                            ' highlights the field and marks 条件その３ in group 0.
                            ErrIndex = 0
                            ErNumber = 18 + sp_row
                            ErMsgMoji = "横桁に関する諸元が入力されていません"
                            ErMsgMjDt = ""
                            ErMsgTitl = "入力エラー"
                            ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString

                            If Blgdata.Kihon.YDanse = 0 Then FER.Ecd.HighlightError("ヤング係数－横桁") : Set_Er_fg(0, "条件その３")

                            er_set = 1
                            Exit Do

                        ElseIf Blgdata.Cal.sw_min_TK >= Blgdata.Cal.sw_max_TK Then
                            ' The lower rebar limit must be strictly below the upper one, so equal
                            ' values such as 3 and 3 fail. The 計算条件２ page of group 8 is marked.
                            ErrIndex = 0
                            ErNumber = 19 + sp_row
                            ErMsgMoji = "計算に用いる鉄筋の下限値が上限値以上に設定されています"
                            ErMsgMjDt = ""
                            ErMsgTitl = "入力エラー"
                            ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                            FER.Ecd.HighlightError("使用鉄筋径")

                            Set_Er_fg(8, "計算条件２")
                            er_set = 1
                            Exit Do
                        Else
                            '単位重量、ヤング係数、単位幅、継手長、増加係数はチェック外
                            tgt_col = 0
                            ' This loop writes GL and KS back into Blgdata.Horo for every span it
                            ' reaches, so running the check changes the data as well as testing
                            ' it. It reads Ukehari.Dn(sw) and Dn(sw + 1), so Dn needs HNum + 1
                            ' entries. GL is SL minus the average of the b values at the two ends.
                            ' Example: SL 20, b 1.0 and 1.2 give GL 18.9.
                            For sw = 1 To Blgdata.HNum
                                Blgdata.Horo(sw).GL = Blgdata.Horo(sw).SL - (Blgdata.Jobuko.PC.Ukehari.Dn(sw).b + Blgdata.Jobuko.PC.Ukehari.Dn(sw + 1).b) / 2
                                ' KS is GL minus the full sum of the c values at both ends.
                                ' Example: GL 18.9 with c 0.3 and 0.3 gives KS 18.3.
                                Blgdata.Horo(sw).KS = Blgdata.Horo(sw).GL - (Blgdata.Jobuko.PC.Ukehari.Dn(sw).c + Blgdata.Jobuko.PC.Ukehari.Dn(sw + 1).c)
                                ' The span length must match 2·L(0) + (Ny − 1)·L(1) + Ny·P(0) +
                                ' 2·P(1) to within 0.001. Example: L(0)=1, Ny=3, L(1)=2, P(0)=0.5
                                ' and P(1)=0.2 give 2 + 4 + 1.5 + 0.4 = 7.9, so GL must lie within
                                ' 7.899 to 7.901.
                                If Math.Abs(Blgdata.Horo(sw).GL - (2 * Blgdata.Horo(sw).L(0) + (Blgdata.Horo(sw).Ny - 1) * Blgdata.Horo(sw).L(1) + Blgdata.Horo(sw).Ny * Blgdata.Horo(sw).P(0) + 2 * Blgdata.Horo(sw).P(1))) >= 0.001 Then tgt_col = sw
                                ' Either Q value being exactly zero marks this span. Combined with
                                ' the next test, Q(0) = 2 and Q(1) = 3 require GL to be above 10.
                                If Blgdata.Horo(sw).Q(0) = 0 Or Blgdata.Horo(sw).Q(1) = 0 Then tgt_col = sw
                                ' The span must be strictly longer than 2·(Q(0) + Q(1)).
                                If Blgdata.Horo(sw).GL <= (Blgdata.Horo(sw).Q(0) + Blgdata.Horo(sw).Q(1)) * 2 Then tgt_col = sw
                                ' This line together with the next one requires P(1)/2 to be
                                ' strictly greater than c at both ends. A value equal to within
                                ' 1e-5 is rejected here, and a smaller value is rejected on the
                                ' next line.
                                If Math.Abs(Blgdata.Horo(sw).P(1) / 2 - Blgdata.Jobuko.PC.Ukehari.Dn(sw + 0).c) < 0.00001 Or Math.Abs(Blgdata.Horo(sw).P(1) / 2 - Blgdata.Jobuko.PC.Ukehari.Dn(sw + 1).c) < 0.00001 Then tgt_col = sw
                                If Blgdata.Horo(sw).P(1) / 2 - Blgdata.Jobuko.PC.Ukehari.Dn(sw + 0).c < 0 Or Blgdata.Horo(sw).P(1) / 2 - Blgdata.Jobuko.PC.Ukehari.Dn(sw + 1).c < 0 Then tgt_col = sw
                                ' The loop stops at the first bad span, and tgt_col keeps that
                                ' span number for the message detail.
                                If tgt_col <> 0 Then Exit For
                            Next sw
                            ' tgt_col holds the failing span number, so the detail reads 区間3 for
                            ' the third span. The 桁長 field and the group 3 桁長 page are marked.
                            If tgt_col <> 0 Then
                                ErrIndex = 0
                                ErNumber = 20 + sp_row
                                ErMsgMoji = "ホロー桁（桁長）に関する諸元が正しく入力されていません"
                                ErMsgMjDt = "　　区間" + tgt_col.ToString
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Ecd.HighlightError("桁長")

                                Set_Er_fg(3, "ホロー桁（桁長）")
                                er_set = 1
                                Exit Do
                            End If

                            '【4】
                            '行数－初期設定---２つブロックある時に交互に入れかわるのをさける
                            sw_lr(0) = 0
                            ' sw_lr(0) and sw_lr(1) record which reinforcement sides are active.
                            ' They stay set after this section and gate the durability checks
                            ' further down.
                            sw_lr(1) = 0

                            For sw = 0 To 1
                                If Blgdata.Kihon.S_Hoko(sw) <> 0 Then
                                    ' The mapping swaps with UkehariPos. With UkehariPos 0,
                                    ' S_Hoko(0) activates side 1 and S_Hoko(1) activates side 0;
                                    ' with any other value, S_Hoko(0) activates side 0 and
                                    ' S_Hoko(1) side 1.
                                    If sw = 0 Then
                                        If Blgdata.Kihon.UkehariPos = 0 Then
                                            side = 1
                                        Else
                                            side = 0
                                        End If
                                    ElseIf Blgdata.Kihon.UkehariPos = 0 Then
                                        side = 0
                                    Else
                                        side = 1
                                    End If
                                    ' sw_lr is indexed by side, not by direction. Both directions
                                    ' always map to different sides, so selecting both directions
                                    ' activates both sides.
                                    sw_lr(side) = 1
                                End If
                            Next sw

                            For sw = 0 To 1
                                If sw_lr(sw) <> 0 Then
                                    If sw = 0 Then
                                        ' Side 0 checks np(2) rows with 3 layers (dn 0 to 2). Side
                                        ' 1 checks np(0) rows with 2 layers. The row count must
                                        ' stay in step with the grids named in the Select Case
                                        ' below, which only has cases for those layer counts.
                                        ri_col = Blgdata.Jobuko.PC.RC(sw).np(2)
                                        mkk = 3
                                    Else
                                        ri_col = Blgdata.Jobuko.PC.RC(sw).np(0)
                                        mkk = 2
                                    End If

                                    ' A row count of zero or less skips the side entirely, so an
                                    ' empty reinforcement table raises no error here.
                                    For pw = 0 To ri_col - 1
                                        ' On side 1 only rows where pw Mod 6 is 0 or 5 are
                                        ' checked, for example rows 0, 5, 6, 11, 12, 17. All other
                                        ' rows on that side are skipped.
                                        If sw = 0 Or (sw <> 0 And (pw Mod 6 = 0 Or pw Mod 6 = 5)) Then
                                            ' dn runs over the layers of the chosen side, 0 to 2
                                            ' on side 0 and 0 to 1 on side 1. Each layer is tested
                                            ' fully before the next one.
                                            For dn = 0 To mkk - 1
                                                ' A zero layer count is checked before cover and
                                                ' position, so it is reported first for the same
                                                ' row.
                                                If Blgdata.Jobuko.PC.RC(sw).Hr(pw).TKDan(dn) = 0 Then
                                                    ' Message 21 is raised for the first row and layer
                                                    ' with a zero bar count. Rows are scanned in order,
                                                    ' and within a row the layers go from 0 upward.
                                                    ErrIndex = 0
                                                    ErNumber = 21 + sp_row
                                                    ErMsgMoji = "鉄筋本数が正しく入力されていない梁諸元があります"
                                                    ErMsgMjDt = "　　"
                                                    ' The detail names the side: 受梁 for side 0 and
                                                    ' 主桁(連結部) for side 1.
                                                    If sw = 0 Then
                                                        ErMsgMjDt = ErMsgMjDt + "受梁"
                                                    Else
                                                        ErMsgMjDt = ErMsgMjDt + "主桁(連結部)"
                                                    End If
                                                    ErMsgTitl = "設定エラー"
                                                    ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString

                                                    ' The layer selects which grid is highlighted. Side
                                                    ' 0 errors mark the 断面諸元 page of group 2, and side 1
                                                    ' errors mark the 横桁・連結部 page of group 3.
                                                    If sw = 0 Then
                                                        Select Case dn
                                                            Case 0
                                                                FER.Egd.Get_Highlight_Grid_Error("受梁配筋諸元１", "段数", 0, pw, 0)
                                                                FER.Egd.HighlightGridErrorBackColor("受梁配筋諸元１")

                                                            Case 1
                                                                FER.Egd.Get_Highlight_Grid_Error("受梁配筋諸元２", "段数", 0, pw, 0)
                                                                FER.Egd.HighlightGridErrorBackColor("受梁配筋諸元２")

                                                            Case 2
                                                                FER.Egd.Get_Highlight_Grid_Error("受梁配筋諸元３", "段数", 0, pw, 0)
                                                                FER.Egd.HighlightGridErrorBackColor("受梁配筋諸元３")

                                                        End Select

                                                        Set_Er_fg(2, "断面諸元")
                                                    Else
                                                        Select Case dn
                                                            Case 0
                                                                FER.Egd.Get_Highlight_Grid_Error("連結部配筋諸元１", "段数", 0, pw, 0)
                                                                FER.Egd.HighlightGridErrorBackColor("連結部配筋諸元１")

                                                            Case 1
                                                                FER.Egd.Get_Highlight_Grid_Error("連結部配筋諸元２", "段数", 0, pw, 0)
                                                                FER.Egd.HighlightGridErrorBackColor("連結部配筋諸元２")

                                                        End Select

                                                        Set_Er_fg(3, "横桁・連結部")
                                                    End If
                                                    er_set = 1
                                                    ' Exit Do leaves the dn, pw and sw For loops at
                                                    ' once, because the single-pass Do is the innermost
                                                    ' Do around them.
                                                    Exit Do

                                                ElseIf Blgdata.Jobuko.PC.RC(sw).Hr(pw).jkBh(dn) = 0 Or _
                                                    Blgdata.Jobuko.PC.RC(sw).Hr(pw).ykBh(dn) = 0 Or _
                                                    Blgdata.Jobuko.PC.RC(sw).Hr(pw).jkTK(dn) = 0 Then
                                                    ' Reached only when this layer's bar count is
                                                    ' nonzero. Any of the three cover or position values
                                                    ' being exactly zero fails with message 22.
                                                    ErrIndex = 0
                                                    ErNumber = 22 + sp_row
                                                    ErMsgMoji = "有効かぶり、鉄筋配置位置が正しく入力されていない梁諸元があります"
                                                    ErMsgMjDt = "　　"
                                                    If sw = 0 Then
                                                        ErMsgMjDt = ErMsgMjDt + "受梁"
                                                    Else
                                                        ErMsgMjDt = ErMsgMjDt + "主桁(連結部)"
                                                    End If
                                                    ErMsgTitl = "設定エラー"
                                                    ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                                    ' sp is reused here as the grid column index: 0 for
                                                    ' ykBh, 1 for jkTK, 2 for jkBh. The later assignment
                                                    ' wins, so when several are zero the highlight goes
                                                    ' to jkBh first, then jkTK, then ykBh.
                                                    If Blgdata.Jobuko.PC.RC(sw).Hr(pw).ykBh(dn) = 0 Then
                                                        sp = 0
                                                    End If
                                                    If Blgdata.Jobuko.PC.RC(sw).Hr(pw).jkTK(dn) = 0 Then
                                                        sp = 1
                                                    End If
                                                    If Blgdata.Jobuko.PC.RC(sw).Hr(pw).jkBh(dn) = 0 Then
                                                        sp = 2
                                                    End If

                                                    ' Unlike the bar-count case, all layers of a side
                                                    ' share one grid, 受梁配筋諸元 or 連結部配筋諸元. The layer
                                                    ' chooses the second argument, and sp chooses the
                                                    ' column index.
                                                    If sw = 0 Then
                                                        Select Case dn
                                                            Case 0
                                                                FER.Egd.Get_Highlight_Grid_Error("受梁配筋諸元", "受梁諸元１", sp, pw, 0)
                                                                FER.Egd.HighlightGridErrorBackColor("受梁配筋諸元")

                                                            Case 1
                                                                FER.Egd.Get_Highlight_Grid_Error("受梁配筋諸元", "受梁諸元２", sp, pw, 0)
                                                                FER.Egd.HighlightGridErrorBackColor("受梁配筋諸元")

                                                            Case 2
                                                                FER.Egd.Get_Highlight_Grid_Error("受梁配筋諸元", "受梁諸元３", sp, pw, 0)
                                                                FER.Egd.HighlightGridErrorBackColor("受梁配筋諸元")

                                                        End Select

                                                        Set_Er_fg(2, "断面諸元")
                                                    Else
                                                        Select Case dn
                                                            Case 0
                                                                FER.Egd.Get_Highlight_Grid_Error("連結部配筋諸元", "連結部諸元１", sp, pw, 0)
                                                                FER.Egd.HighlightGridErrorBackColor("連結部配筋諸元")

                                                            Case 1
                                                                FER.Egd.Get_Highlight_Grid_Error("連結部配筋諸元", "連結部諸元２", sp, pw, 0)
                                                                FER.Egd.HighlightGridErrorBackColor("連結部配筋諸元")

                                                        End Select

                                                        Set_Er_fg(3, "横桁・連結部")
                                                    End If
                                                    er_set = 1
                                                    Exit Do
                                                End If
                                            Next dn
                                        End If
                                    Next pw
                                End If
                            Next sw

                            tgt_col = 0
                            For sw = 1 To Blgdata.HNum
                                ' tgt_col adds span numbers only to become nonzero; the loop stops
                                ' at the first span with p1 or p2 set.
                                If Blgdata.Horo(sw).p1 <> 0 Then tgt_col = tgt_col + sw
                                If Blgdata.Horo(sw).p2 <> 0 Then tgt_col = tgt_col + sw
                                If tgt_col <> 0 Then Exit For
                            Next sw
                            If tgt_col <> 0 Then
                                ' A pin joint set in any span cannot be combined with a nonzero
                                ' sw_GRptn.
                                If Blgdata.Cal.sw_GRptn <> 0 Then
                                    ' Message 33 marks two places. These are the 桁長 field with its
                                    ' group 3 page, and the 連結桁－結合条件 field with the 計算条件３ page of
                                    ' group 8.
                                    ErrIndex = 0
                                    ErNumber = 33 + sp_row
                                    ErMsgMoji = "ホロー桁（桁長）でピン結合にした場合は受梁でピン結合は計算できません"
                                    ErMsgMjDt = ""
                                    ErMsgTitl = "入力エラー"
                                    ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                    FER.Ecd.HighlightError("桁長")

                                    Set_Er_fg(3, "ホロー桁（桁長）")
                                    FER.Ecd.HighlightError("連結桁－結合条件")
                                    Set_Er_fg(8, "計算条件３")
                                    er_set = 1
                                    Exit Do
                                End If
                            End If

                            ' When sw_cpy_Kui(0) is 0, only the single row Nm_cpy_Kui(0) + 1 is
                            ' checked. Otherwise rows 1 to KuiCount(0) are checked. Every
                            ' perpendicular column 1 to KuiCount(1) is checked either way.
                            If Blgdata.sw_cpy_Kui(0) = 0 Then
                                ' dp and tgt_col are reused as the loop bounds. Example:
                                ' Nm_cpy_Kui(0) = 2 checks only row 3, while a nonzero
                                ' sw_cpy_Kui(0) with KuiCount(0) = 5 checks rows 1 to 5.
                                dp = Blgdata.Nm_cpy_Kui(0) + 1
                                tgt_col = Blgdata.Nm_cpy_Kui(0) + 1
                            Else
                                dp = 1
                                tgt_col = Blgdata.Kihon.KuiCount(0)
                            End If
                            ' Pile and KRow are indexed from 1 here. sw runs along the parallel
                            ' direction and pw along the perpendicular direction, matching the 列目
                            ' numbers in the message.
                            For sw = dp To tgt_col
                                For pw = 1 To Blgdata.Kihon.KuiCount(1)
                                    ' Length, diameter and thickness are tested in that order, and
                                    ' the first bad one per pile is reported. Er_Flg 1, 2 and 3
                                    ' tell the pile editor which of the three fields to select.
                                    If Pile(sw).KRow(pw).Kui.length <= 0 Then
                                        ErrIndex = 0
                                        ErNumber = 23 + sp_row
                                        ErMsgMoji = "杭長が正しく入力されておりません"
                                        ' The detail lists both indices. sw 2 and pw 3 read
                                        ' 法線平行方向2列目 and 法線直角方向3列目 on two lines joined by vbCr.
                                        ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                            "　　法線直角方向" + pw.ToString + "列目"
                                        ErMsgTitl = "入力エラー"
                                        ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                        ' The column key is built from pw, such as 3列目. sw is
                                        ' passed as the row, with −1 as the first position
                                        ' argument, and the same highlight serves the length,
                                        ' diameter and thickness failures.
                                        FER.Egd.Get_Highlight_Grid_Error("杭寸法", pw.ToString + "列目", -1, sw, 0)
                                        FER.Egd.HighlightGridErrorBackColor("杭寸法")
                                        SER(0).Get_Dictionary_Event_Custom_Flg(1)
                                        SER(0).Er_Col = sw
                                        SER(0).Er_Row = pw
                                        SER(0).Er_Flg = 1
                                        Set_Er_fg(1, "杭寸法")
                                        er_set = 1
                                        Exit Do
                                    ElseIf Pile(sw).KRow(pw).Kui.Kuikei <= 0 Then
                                        ErrIndex = 0
                                        ErNumber = 24 + sp_row
                                        ErMsgMoji = "杭径が正しく入力されておりません"
                                        ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                            "　　法線直角方向" + pw.ToString + "列目"
                                        ErMsgTitl = "入力エラー"
                                        ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                        FER.Egd.Get_Highlight_Grid_Error("杭寸法", pw.ToString + "列目", -1, sw, 0)
                                        FER.Egd.HighlightGridErrorBackColor("杭寸法")
                                        SER(0).Get_Dictionary_Event_Custom_Flg(1)
                                        SER(0).Er_Col = sw
                                        SER(0).Er_Row = pw
                                        SER(0).Er_Flg = 2
                                        Set_Er_fg(1, "杭寸法")
                                        er_set = 1
                                        Exit Do
                                    ElseIf Pile(sw).KRow(pw).Kui.Atsusa(0) <= 0 Then
                                        ErrIndex = 0
                                        ErNumber = 25 + sp_row
                                        ErMsgMoji = "杭厚さが正しく入力されておりません  "
                                        ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                            "　　法線直角方向" + pw.ToString + "列目"
                                        ErMsgTitl = "入力エラー"
                                        ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                        FER.Egd.Get_Highlight_Grid_Error("杭寸法", pw.ToString + "列目", -1, sw, 0)
                                        FER.Egd.HighlightGridErrorBackColor("杭寸法")
                                        SER(0).Get_Dictionary_Event_Custom_Flg(1)
                                        SER(0).Er_Col = sw
                                        SER(0).Er_Row = pw
                                        SER(0).Er_Flg = 3
                                        Set_Er_fg(1, "杭寸法")
                                        er_set = 1
                                        Exit Do
                                    ElseIf Pile(sw).KRow(pw).Kui.Jtn_N > 0 Then
                                        For dn = 0 To Pile(sw).KRow(pw).Kui.Jtn_N - 1
                                            ' The last entry has no successor, so pairs are
                                            ' compared only for dn up to Jtn_N − 2. Each entry
                                            ' must be strictly lower than the one before it.
                                            If dn < Pile(sw).KRow(pw).Kui.Jtn_N - 1 Then
                                                ' Example: JtnHyoko 5.0, 3.0, 3.0 passes the first
                                                ' pair and fails the second, because 3.0 is not
                                                ' below 3.0. dn is then 1, and Er_Flg becomes 502.
                                                If Pile(sw).KRow(pw).Kui.JtnHyoko(dn + 1) >= Pile(sw).KRow(pw).Kui.JtnHyoko(dn) Then
                                                    ErrIndex = 0
                                                    ErNumber = 27 + sp_row
                                                    ErMsgMoji = "充填箇所の標高の入力が正しくありません"
                                                    ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                                        "　　法線直角方向" + pw.ToString + "列目"
                                                    ErMsgTitl = "入力エラー"
                                                    ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                                    FER.Egd.Get_Highlight_Grid_Error("杭寸法", pw.ToString + "列目", -1, sw, 0)
                                                    FER.Egd.HighlightGridErrorBackColor("杭寸法")
                                                    ' This branch calls Get_Dictionary_Event_CGrid_Flg,
                                                    ' whereas the size checks above call
                                                    ' Get_Dictionary_Event_Custom_Flg.
                                                    SER(0).Get_Dictionary_Event_CGrid_Flg(1)
                                                    SER(0).Er_Col = sw
                                                    SER(0).Er_Row = pw
                                                    ' The flag is 500 plus the zero-based index of the
                                                    ' second elevation in the failing pair.
                                                    SER(0).Er_Flg = 500 + (dn + 1)
                                                    Set_Er_fg(1, "杭寸法")
                                                    er_set = 1
                                                    Exit Do
                                                End If
                                            End If
                                        Next dn
                                    End If
                                Next pw
                            Next sw

                            ' This uses the same single-row or all-rows rule as the pile size
                            ' check, driven by sw_cpy_Cal and Nm_cpy_Cal.
                            If Blgdata.sw_cpy_Cal(0) = 0 Then
                                ' Example: sw_cpy_Cal(0) = 0 with Nm_cpy_Cal(0) = 0 checks only
                                ' row 1. Otherwise all KuiCount(0) rows are scanned.
                                dp = Blgdata.Nm_cpy_Cal(0) + 1
                                tgt_col = Blgdata.Nm_cpy_Cal(0) + 1
                            Else
                                dp = 1
                                tgt_col = Blgdata.Kihon.KuiCount(0)
                            End If
                            For sw = dp To tgt_col
                                For pw = 1 To Blgdata.Kihon.KuiCount(1)
                                    ' Seko.s(0) is required only when KuiBne is 2; other KuiBne
                                    ' values skip this check for every pile.
                                    If Blgdata.Cal.KuiBne = 2 Then
                                        '杭－仮定した支持力（既成コンクリート杭）
                                        If Pile(sw).KRow(pw).Seko.s(0) = 0 Then
                                            ' Message 54 marks the 支持力 page of group 8. The first
                                            ' pile in row order with s(0) exactly zero is
                                            ' reported.
                                            ErrIndex = 0
                                            ErNumber = 54 + sp_row
                                            ErMsgMoji = "支持力に関する諸元が入力されておりません"
                                            ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                                "　　法線直角方向" + pw.ToString + "列目"
                                            ErMsgTitl = "入力エラー"
                                            ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                            FER.Ecd.HighlightError("杭の支持力諸元")

                                            Set_Er_fg(8, "支持力")
                                            er_set = 1
                                            Exit Do
                                        End If
                                    End If
                                Next pw
                            Next sw

                            '荷重の組合せ・限界状態・係数、許容ひび割れ幅・鉄筋径、腐食関連、塩化物イオン濃度
                            '（荷重組合せ）
                            For sw = 0 To 1
                                ' Combinations, moving loads and limit states are checked only for
                                ' directions whose S_Hoko entry is set, in that order within a
                                ' direction. So direction 0's limit states are checked before
                                ' direction 1's combinations.
                                If Blgdata.Kihon.S_Hoko(sw) <> 0 Then
                                    tgt_col = 0
                                    ' At least one of the 7 × 16 Kke entries must be nonzero, and
                                    ' below, at least one of the 6 × 16 Kss entries.
                                    For pw = 0 To 6
                                        For dp = 0 To 15
                                            ' tgt_col counts the nonzero entries, but only whether
                                            ' the count is zero is tested.
                                            If Blgdata.KpHK(sw).Kke(pw, dp) <> 0 Then tgt_col = tgt_col + 1
                                        Next dp
                                    Next pw
                                    If tgt_col = 0 Then
                                        ' The ultimate and service combination checks share
                                        ' message 42. Only the highlighted field and the detail
                                        ' suffix differ.
                                        ErrIndex = 0
                                        ErNumber = 42 + sp_row
                                        ErMsgMoji = "荷重の組合せが選択されていません"
                                        ErMsgMjDt = "　　"
                                        ' Direction 0 is labelled 受梁 and direction 1 主桁, and the
                                        ' matching page of group 9 is marked.
                                        If sw = 0 Then
                                            ErMsgMjDt = ErMsgMjDt & "受梁"
                                            FER.Ecd.HighlightError("受梁－終局組合せ")

                                            Set_Er_fg(9, "受梁")
                                        ElseIf sw = 1 Then
                                            ErMsgMjDt = ErMsgMjDt & "主桁"
                                            FER.Ecd.HighlightError("主桁－終局組合せ")

                                            Set_Er_fg(9, "主桁")
                                        End If
                                        ' S_Sekkei = 1 switches the detail text and tab names to
                                        ' the other wording throughout this function.
                                        If Blgdata.Kihon.S_Sekkei = 1 Then
                                            ErMsgMjDt = ErMsgMjDt + "－断面破壊"
                                        Else
                                            ErMsgMjDt = ErMsgMjDt + "－終局限界状態"
                                        End If
                                        ErMsgTitl = "設定エラー"
                                        ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                        er_set = 1
                                        Exit Do
                                    End If

                                    tgt_col = 0
                                    For pw = 0 To 5
                                        For dp = 0 To 15
                                            If Blgdata.KpHK(sw).Kss(pw, dp) <> 0 Then tgt_col = tgt_col + 1
                                        Next dp
                                    Next pw
                                    If tgt_col = 0 Then
                                        ErrIndex = 0
                                        ErNumber = 42 + sp_row
                                        ErMsgMoji = "荷重の組合せが選択されていません"
                                        ErMsgMjDt = "　　"
                                        If sw = 0 Then
                                            ErMsgMjDt = ErMsgMjDt & "受梁"
                                            FER.Ecd.HighlightError("受梁－使用組合せ")

                                            Set_Er_fg(9, "受梁")
                                        ElseIf sw = 1 Then
                                            ErMsgMjDt = ErMsgMjDt & "主桁"
                                            FER.Ecd.HighlightError("主桁－使用組合せ")

                                            Set_Er_fg(9, "主桁")
                                        End If
                                        If Blgdata.Kihon.S_Sekkei = 1 Then
                                            ErMsgMjDt = ErMsgMjDt + "－使用性"
                                        Else
                                            ErMsgMjDt = ErMsgMjDt + "－使用限界状態"
                                        End If
                                        ErMsgTitl = "設定エラー"
                                        ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                        er_set = 1
                                        Exit Do
                                    End If

                                    ' Chk_Data_TK sets the message and highlights itself, so here
                                    ' only er_set and the exit are needed.
                                    For dp = 1 To Blgdata.TKNum
                                        ' dp runs from 1, so a TKNum of 0 skips the moving-load
                                        ' check. Chk_Data_TK receives the direction sw and the
                                        ' 1-based load number dp.
                                        tgt_col = Chk_Data_TK(Blgdata.TK(dp), sw, dp)
                                        If tgt_col <> 0 Then
                                            er_set = 1
                                            ' Exit Do leaves both For loops and the single-pass
                                            ' Do. The message was already set inside Chk_Data_TK,
                                            ' so only er_set is needed here.
                                            Exit Do
                                        End If
                                    Next dp

                                    '（限界状態の検討）
                                    If sw = 0 Then
                                        ' side uses the same UkehariPos swap as the reinforcement
                                        ' section. With UkehariPos 0, direction 0 maps to side 1
                                        ' and direction 1 to side 0.
                                        If Blgdata.Kihon.UkehariPos = 0 Then
                                            side = 1
                                        Else
                                            side = 0
                                        End If
                                    ElseIf Blgdata.Kihon.UkehariPos = 0 Then
                                        side = 0
                                    Else
                                        side = 1
                                    End If
                                    tgt_col = 0
                                    ' Side 0 needs at least one of Cal_Gk(0, 0) to Cal_Gk(0, 4),
                                    ' and side 1 needs at least one entry in rows 1 to 3. Example:
                                    ' side 1 with only Cal_Gk(2, 3) set passes.
                                    If side = 0 Then
                                        For pw = 0 To 4
                                            If Blgdata.Gnk.Cal_Gk(side, pw) <> 0 Then tgt_col = tgt_col + 1
                                        Next pw
                                    Else
                                        ' This loop reuses side as its counter and leaves it at 4.
                                        ' side is recomputed from sw before its next use.
                                        For side = 1 To 3
                                            For pw = 0 To 4
                                                If Blgdata.Gnk.Cal_Gk(side, pw) <> 0 Then tgt_col = tgt_col + 1
                                            Next pw
                                        Next side
                                    End If
                                    ' Message 43 marks the 部分係数 page of group 11 for either
                                    ' direction.
                                    If tgt_col = 0 Then
                                        ErrIndex = 0
                                        ErNumber = 43 + sp_row
                                        ErMsgMoji = "限界状態が選択されていない検討項目があります"
                                        ErMsgMjDt = ""
                                        ErMsgTitl = "設定エラー"
                                        ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                        FER.Ecd.HighlightError("限界状態の検討")

                                        Set_Er_fg(11, "部分係数")
                                        er_set = 1
                                        Exit Do
                                    End If
                                End If
                            Next sw

                            '荷重係数（活荷重）
                            tgt_col = 0
                            ' Every GanmaF entry must be above 0. The highlight key is pw·4 + dp;
                            ' for example, pw = 2 and dp = 3 give key 11. All bad entries are
                            ' highlighted before the one error is raised.
                            For sw = 0 To 1
                                ' These factors are checked for both sides regardless of S_Hoko,
                                ' covering 2 × 15 × 4 = 120 entries, and only values strictly
                                ' above zero pass.
                                For pw = 0 To 14
                                    For dp = 0 To 3
                                        If Blgdata.Gnk.GanmaF(sw, pw, dp) <= 0 Then
                                            tgt_col = 1
                                            If sw = 0 Then
                                                FER.Ecd.HighlightError("荷重係数－受梁" + (pw * 4 + dp).ToString)
                                            Else
                                                FER.Ecd.HighlightError("荷重係数－主桁" + (pw * 4 + dp).ToString)
                                            End If
                                        End If
                                    Next dp
                                Next pw
                            Next sw
                            ' The ErNumber bases of the factor checks are not in check order: load
                            ' factors use 44, structure factors 47, member factors 45 and material
                            ' factors 46.
                            If tgt_col <> 0 Then
                                ErrIndex = 0
                                ErNumber = 44 + sp_row
                                ErMsgMoji = "荷重係数が入力されていません"
                                ErMsgMjDt = ""
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                Set_Er_fg(11, "荷重係数")
                                er_set = 1
                                Exit Do
                            End If

                            '構造物係数
                            tgt_col = 0
                            ' GanmaI covers 2 × 6 entries with key sw·6 + pw; for example, sw = 1
                            ' and pw = 2 give key 8.
                            For sw = 0 To 1
                                ' GanmaI is checked for both indices regardless of S_Hoko, 12
                                ' entries in all. Every bad entry is highlighted before the single
                                ' message.
                                For pw = 0 To 5
                                    If Blgdata.Gnk.GanmaI(sw, pw) <= 0 Then
                                        tgt_col = 1
                                        FER.Ecd.HighlightError("構造物係数" + (sw * 6 + pw).ToString)
                                    End If
                                Next pw
                            Next sw
                            If tgt_col <> 0 Then
                                ErrIndex = 0
                                ErNumber = 47 + sp_row
                                ErMsgMoji = "構造物係数が入力されていません"
                                ErMsgMjDt = ""
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                Set_Er_fg(11, "部分係数")
                                er_set = 1
                                Exit Do
                            End If

                            '部材係数
                            tgt_col = 0
                            ' GanmaB covers 3 × 4 entries with key sw·4 + pw.
                            For sw = 0 To 2
                                ' Key example: sw = 2 and pw = 3 give 部材係数11, the last of the 12
                                ' keys.
                                For pw = 0 To 3
                                    If Blgdata.Gnk.GanmaB(sw, pw) <= 0 Then
                                        tgt_col = 1
                                        FER.Ecd.HighlightError("部材係数" + (sw * 4 + pw).ToString)
                                    End If
                                Next pw
                            Next sw
                            If tgt_col <> 0 Then
                                ErrIndex = 0
                                ErNumber = 45 + sp_row
                                ErMsgMoji = "部材係数が入力されていません"
                                ErMsgMjDt = ""
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                Set_Er_fg(11, "部分係数")
                                er_set = 1
                                Exit Do
                            End If

                            '材料係数
                            tgt_col = 0
                            ' GanmaM covers 2 × 3 entries with key sw·3 + pw.
                            For sw = 0 To 1
                                ' Key example: sw = 1 and pw = 2 give 材料係数5, the last of the 6
                                ' keys.
                                For pw = 0 To 2
                                    If Blgdata.Gnk.GanmaM(sw, pw) <= 0 Then
                                        tgt_col = 1
                                        FER.Ecd.HighlightError("材料係数" + (sw * 3 + pw).ToString)
                                    End If
                                Next pw
                            Next sw
                            If tgt_col <> 0 Then
                                ErrIndex = 0
                                ErNumber = 46 + sp_row
                                ErMsgMoji = "材料係数が入力されていません"
                                ErMsgMjDt = ""
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                Set_Er_fg(11, "部分係数")
                                er_set = 1
                                Exit Do
                            End If

                            '許容ひび割れ幅
                            For sw = 0 To 1
                                ' sw only chooses the array. sw = 0 checks the two WlimS entries
                                ' under the 主桁 key, and sw = 1 checks the three WlimU entries
                                ' under the 受梁 key. Unlike the factor checks, this stops at the
                                ' first bad entry.
                                If sw = 0 Then
                                    For pw = 0 To 1
                                        If Blgdata.Gnk.WlimS(pw) <= 0 Then
                                            ErrIndex = 0
                                            ErNumber = 48 + sp_row
                                            FER.Ecd.HighlightError("許容ひび割れ幅－主桁")
                                            ' S_Sekkei = 1 selects the 使用性 wording and the 使用性・耐久性
                                            ' page; any other value selects the 使用限界 wording and
                                            ' the 使用限界・中性化 page, both in group 11.
                                            If Blgdata.Kihon.S_Sekkei = 1 Then
                                                ErMsgMoji = "使用性に関する諸元が入力されていません"
                                                Set_Er_fg(11, "使用性・耐久性")
                                            Else
                                                ErMsgMoji = "使用限界に関する諸元が入力されていません"
                                                Set_Er_fg(11, "使用限界・中性化")
                                            End If
                                            ErMsgMjDt = ""
                                            ErMsgTitl = "入力エラー"
                                            ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString

                                            er_set = 1
                                            Exit Do
                                        End If
                                    Next pw
                                Else
                                    For pw = 0 To 2
                                        If Blgdata.Gnk.WlimU(pw) <= 0 Then
                                            ErrIndex = 0
                                            ErNumber = 48 + sp_row
                                            FER.Ecd.HighlightError("許容ひび割れ幅－受梁")
                                            If Blgdata.Kihon.S_Sekkei = 1 Then
                                                ErMsgMoji = "使用性に関する諸元が入力されていません"
                                                Set_Er_fg(11, "使用性・耐久性")
                                            Else
                                                ErMsgMoji = "使用限界に関する諸元が入力されていません"
                                                Set_Er_fg(11, "使用限界・中性化")
                                            End If
                                            ErMsgMjDt = ""
                                            ErMsgTitl = "入力エラー"
                                            ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString

                                            er_set = 1
                                            Exit Do
                                        End If
                                    Next pw
                                End If
                            Next sw
                            ' TKsg and the three Ks values share one highlight key, and they use
                            ' the same message 48 as the crack width checks. Each must be strictly
                            ' positive.
                            If Blgdata.Gnk.TKsg <= 0 Or Blgdata.Gnk.Ks_PC <= 0 _
                                Or Blgdata.Gnk.Ks_NC <= 0 Or Blgdata.Gnk.Ks_MC <= 0 Then
                                ErrIndex = 0
                                ErNumber = 48 + sp_row
                                FER.Ecd.HighlightError("使用性鉄筋諸元")
                                If Blgdata.Kihon.S_Sekkei = 1 Then
                                    ErMsgMoji = "使用性に関する諸元が入力されていません"
                                    Set_Er_fg(11, "使用性・耐久性")
                                Else
                                    ErMsgMoji = "使用限界に関する諸元が入力されていません"
                                    Set_Er_fg(11, "使用限界・中性化")
                                End If
                                ErMsgMjDt = ""
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString

                                er_set = 1
                                Exit Do

                            End If

                            '耐久性に対する数値
                            sp = 0
                            ' dp counts selected entries in columns 3 and 4 of Cal_Gk and gates
                            ' the durability checks, and mk counts column 2 and gates the fatigue
                            ' checks. Row 0 follows S_Hoko(0) and rows 1 to 3 follow S_Hoko(1),
                            ' whatever UkehariPos is. Example: only S_Hoko(1) with Cal_Gk(2, 4)
                            ' set gives dp 1 and mk 0, so durability is checked and fatigue is
                            ' not.
                            dp = 0
                            mk = 0
                            For sw = 0 To 3
                                If sw = 0 Then
                                    dn = 0
                                Else
                                    dn = 1
                                End If
                                ' Rows whose direction is not selected add nothing, so an unused
                                ' direction never triggers the durability or fatigue checks.
                                If Blgdata.Kihon.S_Hoko(dn) <> 0 Then

                                    If Blgdata.Gnk.Cal_Gk(sw, 2) <> 0 Then
                                        sp = sp + 1
                                        mk = mk + 1
                                    End If
                                    If Blgdata.Gnk.Cal_Gk(sw, 3) <> 0 Then dp = dp + 1
                                    If Blgdata.Gnk.Cal_Gk(sw, 4) <> 0 Then
                                        dp = dp + 1
                                        sp = sp + 1
                                    End If
                                End If
                            Next sw

                            tgt_col = 0
                            sw_er(0) = 0
                            sw_er(1) = 0
                            ' With dp = 0 this whole block is skipped and tgt_col stays 0, so
                            ' control moves on to the service-life check.
                            If dp <> 0 Then
                                ' Ganmacl is required whenever either side is active. It counts
                                ' toward the chloride tab and on its own also sets tgt_col.
                                If (sw_lr(0) <> 0 Or sw_lr(1) <> 0) AndAlso Blgdata.Gnk.Ganmacl = 0 Then
                                    tgt_col = 1
                                    sw_er(1) = 1
                                    FER.Ecd.HighlightError("塩化物イオン濃度安全係数")
                                End If
                                ' Each active side needs all nine durability values nonzero.
                                ' sw_er(0) collects the carbonation-related fields, which mark the
                                ' 使用性・耐久性 or 使用限界・中性化 tab. sw_er(1) collects the chloride-related
                                ' fields, which mark the 塩化物イオン濃度 tab. Both tabs can be flagged by
                                ' one failure.
                                For sw = 0 To 1
                                    If sw_lr(sw) <> 0 AndAlso (Blgdata.Gnk.W_C(sw) = 0 Or Blgdata.Gnk.Ganmacb(sw) = 0 _
                                        Or Blgdata.Gnk.Betae(sw) = 0 Or Blgdata.Gnk.Ganmae(sw) = 0 _
                                        Or Blgdata.Gnk.Cb_C(sw) = 0 Or Blgdata.Gnk.Clim(sw) = 0 _
                                        Or Blgdata.Gnk.C0(sw) = 0 Or Blgdata.Gnk.Kk_a(sw) = 0 _
                                        Or Blgdata.Gnk.Ganmasp(sw) = 0) Then

                                        tgt_col = 1
                                        ' Keys carry the index as a suffix, for example かぶり0 or
                                        ' かぶり1. Each zero field gets its own highlight, so all
                                        ' missing values of a side are marked under one message.
                                        If Blgdata.Gnk.W_C(sw) = 0 Then
                                            sw_er(1) = 1
                                            FER.Ecd.HighlightError("水セメント比" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Ganmacb(sw) = 0 Then
                                            sw_er(0) = 1
                                            FER.Ecd.HighlightError("中性化ばらつき部分係数" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Betae(sw) = 0 Then
                                            sw_er(0) = 1
                                            FER.Ecd.HighlightError("環境作用係数" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Ganmae(sw) = 0 Then
                                            sw_er(0) = 1
                                            FER.Ecd.HighlightError("中性化安全係数" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Cb_C(sw) = 0 Then
                                            sw_er(0) = 1
                                            FER.Ecd.HighlightError("かぶり" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Clim(sw) = 0 Then
                                            sw_er(1) = 1
                                            FER.Ecd.HighlightError("鋼材腐食発生限界濃度" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.C0(sw) = 0 Then
                                            sw_er(1) = 1
                                            FER.Ecd.HighlightError("塩化物イオン濃度" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Kk_a(sw) = 0 Then
                                            sw_er(1) = 1
                                            FER.Ecd.HighlightError("換算係数" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Ganmasp(sw) = 0 Then
                                            sw_er(1) = 1
                                            FER.Ecd.HighlightError("中性化進行係数" + sw.ToString)
                                        End If
                                    End If
                                Next sw
                                ' Index 2 of the same arrays is required only when side 1 is
                                ' active. It is checked with the same nine fields and the same tab
                                ' grouping as indices 0 and 1.
                                If sw_lr(1) <> 0 Then
                                    ' sw is set to 2 by hand, so the field tests below read index
                                    ' 2 and their keys end in 2.
                                    sw = 2
                                    If Blgdata.Gnk.W_C(sw) = 0 Or Blgdata.Gnk.Ganmacb(sw) = 0 _
                                        Or Blgdata.Gnk.Betae(sw) = 0 Or Blgdata.Gnk.Ganmae(sw) = 0 _
                                        Or Blgdata.Gnk.Cb_C(sw) = 0 Or Blgdata.Gnk.Clim(sw) = 0 _
                                        Or Blgdata.Gnk.C0(sw) = 0 Or Blgdata.Gnk.Kk_a(sw) = 0 _
                                        Or Blgdata.Gnk.Ganmasp(sw) = 0 Then

                                        tgt_col = 1
                                        If Blgdata.Gnk.W_C(sw) = 0 Then
                                            sw_er(1) = 1
                                            FER.Ecd.HighlightError("水セメント比" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Ganmacb(sw) = 0 Then
                                            sw_er(0) = 1
                                            FER.Ecd.HighlightError("中性化ばらつき部分係数" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Betae(sw) = 0 Then
                                            sw_er(0) = 1
                                            FER.Ecd.HighlightError("環境作用係数" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Ganmae(sw) = 0 Then
                                            sw_er(0) = 1
                                            FER.Ecd.HighlightError("中性化安全係数" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Cb_C(sw) = 0 Then
                                            sw_er(0) = 1
                                            FER.Ecd.HighlightError("かぶり" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Clim(sw) = 0 Then
                                            sw_er(1) = 1
                                            FER.Ecd.HighlightError("鋼材腐食発生限界濃度" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.C0(sw) = 0 Then
                                            sw_er(1) = 1
                                            FER.Ecd.HighlightError("塩化物イオン濃度" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Kk_a(sw) = 0 Then
                                            sw_er(1) = 1
                                            FER.Ecd.HighlightError("換算係数" + sw.ToString)
                                        End If
                                        If Blgdata.Gnk.Ganmasp(sw) = 0 Then
                                            sw_er(1) = 1
                                            FER.Ecd.HighlightError("中性化進行係数" + sw.ToString)
                                        End If
                                    End If
                                End If
                            End If

                            ' Message 49 marks one or both tabs, depending on which fields failed.
                            ' Its text also follows S_Sekkei.
                            If tgt_col <> 0 Then
                                ErrIndex = 0
                                ErNumber = 49 + sp_row
                                If Blgdata.Kihon.S_Sekkei = 1 Then
                                    ErMsgMoji = "耐久性に対する値が入力されていません"
                                Else
                                    ErMsgMoji = "性能の経時変化に対する値が入力されていません"
                                End If
                                ErMsgMjDt = ""
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                If sw_er(0) <> 0 Then
                                    If Blgdata.Kihon.S_Sekkei = 1 Then
                                        Set_Er_fg(11, "使用性・耐久性")
                                    Else
                                        Set_Er_fg(11, "使用限界・中性化")
                                    End If
                                End If
                                If sw_er(1) <> 0 Then Set_Er_fg(11, "塩化物イオン濃度")
                                er_set = 1
                                Exit Do

                            ElseIf Blgdata.KuiSun.Taiyo_Nensu(1) = 0 Then
                                ' Reached only when the durability check passed or was skipped.
                                ' Only Taiyo_Nensu(1) is required, and the 腐食 page of group 1 is
                                ' marked.
                                ErrIndex = 0
                                ErNumber = 50 + sp_row
                                ErMsgMoji = "耐用年数が入力されていません"
                                ErMsgMjDt = ""
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Ecd.HighlightError("耐用年数1")

                                Set_Er_fg(1, "腐食")
                                er_set = 1
                                Exit Do

                            Else
                                '疲労に対する数値
                                If mk <> 0 Then
                                    ' With mk nonzero, SumKm(0) is tested before SumKm(1), giving
                                    ' message 51 or 52. S_Sekkei picks the 疲労破壊 or 疲労限界 page of
                                    ' group 11.
                                    If Blgdata.Gnk.SumKm(0) = 0 Then
                                        ErrIndex = 0
                                        ErNumber = 51 + sp_row
                                        ErMsgMoji = "取扱総貨物量が入力されていません"
                                        ErMsgMjDt = ""
                                        ErMsgTitl = "入力エラー"
                                        ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                        FER.Ecd.HighlightError("取扱総貨物量")
                                        If Blgdata.Kihon.S_Sekkei = 1 Then
                                            Set_Er_fg(11, "疲労破壊")
                                        Else
                                            Set_Er_fg(11, "疲労限界")
                                        End If
                                        er_set = 1
                                        Exit Do
                                    ElseIf Blgdata.Gnk.SumKm(1) = 0 Then
                                        ErrIndex = 0
                                        ErNumber = 52 + sp_row
                                        ErMsgMoji = "総取扱コンテナ数が入力されていません"
                                        ErMsgMjDt = ""
                                        ErMsgTitl = "入力エラー"
                                        ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                        FER.Ecd.HighlightError("総取扱コンテナ数")
                                        If Blgdata.Kihon.S_Sekkei = 1 Then
                                            Set_Er_fg(11, "疲労破壊")
                                        Else
                                            Set_Er_fg(11, "疲労限界")
                                        End If
                                        er_set = 1
                                        Exit Do
                                    End If
                                End If
                            End If

                        End If

                    End If

                End If

            End If

            ' This point is reached only when no check exited, so er_set becomes 0.
            er_set = 0
            ' The Loop has no condition, so without this Exit Do the whole sequence would run
            ' again.
            Exit Do
        Loop

        ' er_set is 1 from whichever branch exited early, or 0 from the fall-through.
        Return er_set

    End Function

    ''' <summary>
    ''' Reads up to three fixed-width records from the file CHK_DAT followed by k_ty. Each record
    ''' carries a code and a location, and the first nonzero code that has a Case is turned into a
    ''' message with highlights. Record 0 carries corrosion codes 1 to 4, record 1 soil and bearing
    ''' codes 1 to 5, 8 and 9, and record 2 pile size and reinforcement codes 1 to 7. It returns 1
    ''' after the first reported error, and 0 when no record produces one.
    ''' </summary>
    Function Chk_Data_Kui(ByVal k_ty As Integer) As Integer
        '腐食関連の入力の有無をチェックする
        Dim ret, mk, tgt_col1, tgt_col2, ty, dn, sw, pw As Integer
        ' There are three entries, one per record of the file. sw_er holds the codes and Fsk_data
        ' the location strings.
        Dim sw_er(2) As Integer
        Dim Fsk_data(2) As String
        ' sp_row is the same offset of 5 used in Chk_Data, so a code mapped to message 32 links to
        ' page 37.
        Dim sp_row As Integer = 5
        Dim sp As Integer

        Er_fg_Clear()
        ' sp keeps ErPg_St_No for the whole function, and only the pile-thickness flag in
        ' corrosion code 2 reads it.
        sp = FILE_IO.ErPg_St_No

        ' Any read failure is caught and ignored. Lines not read keep the default 0 of the Integer
        ' array and so count as no error.
        Try

            Dim ReadLine As String
            ' The name has no folder, so the file is opened relative to the current directory. For
            ' k_ty = 2 the name is CHK_DAT2, read as Shift-JIS text.
            Using sr As New System.IO.StreamReader("CHK_DAT" & k_ty, System.Text.Encoding.GetEncoding("Shift-JIS"))
                mk = 0
                Do
                    ReadLine = sr.ReadLine()
                    ' Val yields 0 for text that is not numeric, so such a line counts as no
                    ' error.
                    sw_er(mk) = CInt(Val(Mid$(ReadLine, 1, 11)))
                    ' Example layout: characters 1 to 11 hold the code, such as '          2', and
                    ' characters 12 to 22 hold the location, such as '1020304', which Trim strips
                    ' of its padding.
                    Fsk_data(mk) = Trim(Mid$(ReadLine, 12, 11))
                    mk = mk + 1
                Loop While mk <= 2
                sr.Close()
            End Using

        Catch ex As Exception
        End Try

        '***********************************************************************************************************************
        '★腐食関連
        mk = 0
        ' Lines are handled in order 0, 1, 2, and a code with no matching Case falls through to
        ' the next line.
        Do
            ' A code of 0 means the record reports nothing, and the loop moves on to the next
            ' record.
            If sw_er(mk) <> 0 Then
                ' Location layout: character 1 is ty, 2 to 3 are dn, 4 to 5 are sw, and 6 to 7 are
                ' pw. Example: "1020304" gives ty 1, dn 2, sw 3, pw 4.
                ty = CInt(Val(Mid$(Fsk_data(mk), 1, 1)))
                dn = CInt(Val(Mid$(Fsk_data(mk), 2, 2)))
                sw = CInt(Val(Mid$(Fsk_data(mk), 4, 2)))
                pw = CInt(Val(Mid$(Fsk_data(mk), 6, 2)))

                ' mk selects the record: 0 for corrosion, 1 for soil and bearing values, and 2 for
                ' pile size and reinforcement. Each Case then switches on the code.
                Select Case mk
                    '************************************
                    'sw=行（法線平行方向）dn=列（法線直角方向） mk=入力場所（0=現況 1=耐用）
                    '************************************
                    Case 0
                        Select Case sw_er(mk)

                            ' Code 1 uses message 32, and the highlight goes to the 範囲上限 column of
                            ' the chosen corrosion grid.
                            Case 1  '腐食上限位置が上部工下端高よりも高い位置で入力されている箇所があります
                                ErrIndex = 0
                                ErNumber = 32 + sp_row
                                ErMsgMoji = "腐食上限位置が上部工下端高よりも高い位置で入力されている箇所があります"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                            "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                ' When sw_cpy_Fsk(0) or sw_cpy_Fsk(1) is 0, the grid highlight
                                ' goes to the copy source row Nm_cpy_Fsk + 1 instead of sw or pw.
                                ' The message text still shows sw and pw.
                                If Blgdata.sw_cpy_Fsk(0) = 0 Then
                                    ' Example: sw_cpy_Fsk(0) = 0 with Nm_cpy_Fsk(0) = 1 highlights
                                    ' row 2, whatever sw is.
                                    tgt_col1 = Blgdata.Nm_cpy_Fsk(0) + 1
                                Else
                                    tgt_col1 = sw
                                End If
                                If Blgdata.sw_cpy_Fsk(1) = 0 Then
                                    tgt_col2 = Blgdata.Nm_cpy_Fsk(1) + 1
                                Else
                                    tgt_col2 = pw
                                End If
                                ' ty = 1 selects the current-state (現況) corrosion grid; any other
                                ' value selects the service-life (耐用) grid.
                                If ty = 1 Then
                                    ' dn and the two row values are passed as the three position
                                    ' arguments of the highlight.
                                    FER.Egd.Get_Highlight_Grid_Error("腐食－現況", "範囲上限", dn, tgt_col1, tgt_col2)
                                    FER.Egd.HighlightGridErrorBackColor("腐食－現況")
                                Else
                                    FER.Egd.Get_Highlight_Grid_Error("腐食－耐用", "範囲上限", dn, tgt_col1, tgt_col2)
                                    FER.Egd.HighlightGridErrorBackColor("腐食－耐用")
                                End If

                                Set_Er_fg(1, "腐食")
                                Return 1

                            ' Code 2 marks both the corrosion amount and the pile size grid, and
                            ' two tabs in group 1. The pile grid uses sw and pw directly, not the
                            ' copy-source rows.
                            Case 2  '腐食後の杭厚さが０以下になる箇所があります
                                ErrIndex = 0
                                ErNumber = 34 + sp_row
                                ErMsgMoji = "腐食後の杭厚さが０以下になる箇所があります"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                            "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                If Blgdata.sw_cpy_Fsk(0) = 0 Then
                                    tgt_col1 = Blgdata.Nm_cpy_Fsk(0) + 1
                                Else
                                    tgt_col1 = sw
                                End If
                                If Blgdata.sw_cpy_Fsk(1) = 0 Then
                                    tgt_col2 = Blgdata.Nm_cpy_Fsk(1) + 1
                                Else
                                    tgt_col2 = pw
                                End If
                                If ty = 1 Then
                                    FER.Egd.Get_Highlight_Grid_Error("腐食－現況", "腐食量", dn, tgt_col1, tgt_col2)
                                    FER.Egd.HighlightGridErrorBackColor("腐食－現況")
                                Else
                                    FER.Egd.Get_Highlight_Grid_Error("腐食－耐用", "腐食量", dn, tgt_col1, tgt_col2)
                                    FER.Egd.HighlightGridErrorBackColor("腐食－耐用")
                                End If

                                Set_Er_fg(1, "腐食")

                                FER.Egd.Get_Highlight_Grid_Error("杭寸法", pw.ToString + "列目", -1, sw, 0)
                                FER.Egd.HighlightGridErrorBackColor("杭寸法")
                                SER(0).Get_Dictionary_Event_Custom_Flg(1)
                                SER(0).Er_Col = sw
                                SER(0).Er_Row = pw
                                ' sp holds ErPg_St_No here. A value of 0 selects pile field flag
                                ' 3, and any other value selects flag 5.
                                If sp = 0 Then
                                    SER(0).Er_Flg = 3
                                Else
                                    SER(0).Er_Flg = 5
                                End If
                                Set_Er_fg(1, "杭寸法")
                                Return 1

                            ' Code 3 first marks the reinforcement grid, with SER(0) flag 6
                            ' through the second custom dictionary. It then marks the corrosion
                            ' amount, flagging both 補強 and 腐食.
                            Case 3  '腐食後の補強材－鋼板の厚みが０以下になる箇所があります
                                ErrIndex = 0
                                ErNumber = 36 + sp_row
                                ErMsgMoji = "腐食後の補強材－鉄板の厚みが０以下になる箇所があります"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                            "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Egd.Get_Highlight_Grid_Error("杭補強", pw.ToString + "列目", -1, sw, 0)
                                FER.Egd.HighlightGridErrorBackColor("杭補強")
                                SER(0).Get_Dictionary_Event_Custom_Flg(2)
                                SER(0).Er_Col = sw
                                SER(0).Er_Row = pw
                                SER(0).Er_Flg = 6
                                Set_Er_fg(1, "補強")

                                If Blgdata.sw_cpy_Fsk(0) = 0 Then
                                    tgt_col1 = Blgdata.Nm_cpy_Fsk(0) + 1
                                Else
                                    tgt_col1 = sw
                                End If
                                If Blgdata.sw_cpy_Fsk(1) = 0 Then
                                    tgt_col2 = Blgdata.Nm_cpy_Fsk(1) + 1
                                Else
                                    tgt_col2 = pw
                                End If
                                If ty = 1 Then
                                    FER.Egd.Get_Highlight_Grid_Error("腐食－現況", "腐食量", dn, tgt_col1, tgt_col2)
                                    FER.Egd.HighlightGridErrorBackColor("腐食－現況")
                                Else
                                    FER.Egd.Get_Highlight_Grid_Error("腐食－耐用", "腐食量", dn, tgt_col1, tgt_col2)
                                    FER.Egd.HighlightGridErrorBackColor("腐食－耐用")
                                End If

                                Set_Er_fg(1, "腐食")

                                Return 1

                            ' Code 4 uses the same 範囲上限 highlight as code 1, but with message 35.
                            Case 4  '腐食上限位置が正しく入力されていない箇所があります
                                ErrIndex = 0
                                ErNumber = 35 + sp_row
                                ErMsgMoji = "腐食上限位置が正しく入力されていない箇所があります"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                            "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                If Blgdata.sw_cpy_Fsk(0) = 0 Then
                                    tgt_col1 = Blgdata.Nm_cpy_Fsk(0) + 1
                                Else
                                    tgt_col1 = sw
                                End If
                                If Blgdata.sw_cpy_Fsk(1) = 0 Then
                                    tgt_col2 = Blgdata.Nm_cpy_Fsk(1) + 1
                                Else
                                    tgt_col2 = pw
                                End If
                                If ty = 1 Then
                                    FER.Egd.Get_Highlight_Grid_Error("腐食－現況", "範囲上限", dn, tgt_col1, tgt_col2)
                                    FER.Egd.HighlightGridErrorBackColor("腐食－現況")
                                Else
                                    FER.Egd.Get_Highlight_Grid_Error("腐食－耐用", "範囲上限", dn, tgt_col1, tgt_col2)
                                    FER.Egd.HighlightGridErrorBackColor("腐食－耐用")
                                End If

                                Set_Er_fg(1, "腐食")
                                Return 1

                        End Select

                    Case 1
                        ' Codes 6 and 7 have no Case in this record. They are passed over, and the
                        ' next record is examined.
                        Select Case sw_er(mk)

                            Case 1  '土質条件－層上限標高が正しくない
                                ErrIndex = 0
                                ErNumber = 38 + sp_row
                                ErMsgMoji = "土質条件が設定されていない箇所があります"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                            "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString

                                ' Soil highlights pass dn, sw and pw straight through. The
                                ' copy-source redirection applies only to the corrosion grids.
                                FER.Egd.Get_Highlight_Grid_Error("土質条件", "層上限標高", dn, sw, pw)
                                FER.Egd.HighlightGridErrorBackColor("土質条件")
                                Set_Er_fg(5, "土質条件")
                                Return 1

                            ' Code 2 highlights the pile length (SER(0) flag 1) and the soil 層上限標高
                            ' cell, and it marks both the 杭寸法 and 土質条件 tabs.
                            Case 2  '土質条件－杭長が全土層深さに渡っていない
                                ErrIndex = 0
                                ErNumber = 37 + sp_row
                                ErMsgMoji = "杭長が土層の最下層まで貫入していません"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                            "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Egd.Get_Highlight_Grid_Error("杭寸法", pw.ToString + "列目", -1, sw, 0)
                                FER.Egd.HighlightGridErrorBackColor("杭寸法")
                                SER(0).Get_Dictionary_Event_Custom_Flg(1)
                                SER(0).Er_Col = sw
                                SER(0).Er_Row = pw
                                SER(0).Er_Flg = 1
                                Set_Er_fg(1, "杭寸法")

                                FER.Egd.Get_Highlight_Grid_Error("土質条件", "層上限標高", dn, sw, pw)
                                FER.Egd.HighlightGridErrorBackColor("土質条件")
                                Set_Er_fg(5, "土質条件")
                                ' Besides the highlights, this case also ticks
                                ' MenuItem_Dsp_Moshiki on frmMain.
                                My.Forms.frmMain.MenuItem_Dsp_Moshiki.Checked = True
                                Return 1

                            ' Code 3 highlights three soil columns at once, 粘着力, 粘着勾配 and N値, so
                            ' all of them are marked under one message.
                            Case 3  '土質条件－土質諸元が正しくない
                                ErrIndex = 0
                                ErNumber = 39 + sp_row
                                ErMsgMoji = "土層の諸元が正しく設定されていない箇所があります"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                                   "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                '粘着力・粘着勾配・N値では、同様のメッセージとする

                                FER.Egd.Get_Highlight_Grid_Error("土質条件", "粘着力", dn, sw, pw)
                                FER.Egd.Get_Highlight_Grid_Error("土質条件", "粘着勾配", dn, sw, pw)
                                FER.Egd.Get_Highlight_Grid_Error("土質条件", "N値", dn, sw, pw)
                                FER.Egd.HighlightGridErrorBackColor("土質条件")
                                Set_Er_fg(5, "土質条件")
                                Return 1

                            ' Code 4 highlights the Kh column of the soil grid for message 40.
                            Case 4  '支持力算定－Kh値が正しくない
                                ErrIndex = 0
                                ErNumber = 40 + sp_row
                                ErMsgMoji = "Kh値が正しく設定されていない箇所があります"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                                   "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Egd.Get_Highlight_Grid_Error("土質条件", "Kh", dn, sw, pw)
                                FER.Egd.HighlightGridErrorBackColor("土質条件")
                                Set_Er_fg(5, "土質条件")
                                Return 1

                            ' Code 5 highlights the E0 column in the same way, for message 41.
                            Case 5  '支持力算定－E0値が正しくない
                                ErrIndex = 0
                                ErNumber = 41 + sp_row
                                ErMsgMoji = "E0値が正しく設定されていない箇所があります"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                                   "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Egd.Get_Highlight_Grid_Error("土質条件", "E0", dn, sw, pw)
                                FER.Egd.HighlightGridErrorBackColor("土質条件")
                                Set_Er_fg(5, "土質条件")
                                Return 1

                            ' Code 8 uses message 57 and highlights the cohesion, cohesion
                            ' gradient and reference height columns.
                            Case 8  '土質条件－粘着力が適切でない
                                ErrIndex = 0
                                ErNumber = 57 + sp_row
                                ErMsgMoji = "平均粘着力が適切でない箇所があります"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                            "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString

                                FER.Egd.Get_Highlight_Grid_Error("土質条件", "粘着力", dn, sw, pw)
                                FER.Egd.Get_Highlight_Grid_Error("土質条件", "粘着勾配", dn, sw, pw)
                                FER.Egd.Get_Highlight_Grid_Error("土質条件", "粘着基準高", dn, sw, pw)
                                FER.Egd.HighlightGridErrorBackColor("土質条件")
                                Set_Er_fg(5, "土質条件")
                                Return 1

                            ' Code 9 reuses message 39 from code 3 but highlights only 層上限標高.
                            Case 9  '土層の諸元が正しく設定されていない
                                ErrIndex = 0
                                ErNumber = 39 + sp_row
                                ErMsgMoji = "土層の諸元が正しく設定されていない箇所があります"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                            "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Egd.Get_Highlight_Grid_Error("土質条件", "層上限標高", dn, sw, pw)
                                FER.Egd.HighlightGridErrorBackColor("土質条件")
                                Set_Er_fg(5, "土質条件")
                                Return 1

                        End Select

                    ' Record 2 maps its codes to editor flags: 4 for the upper pile length, 2 for
                    ' diameter, 3 for thickness, 6 to 8 for reinforcement, and 500 + dn for a
                    ' filling elevation. Codes 2 and 3 reuse messages 24 and 25 from Chk_Data.
                    Case 2
                        Select Case sw_er(mk)
                            ' Code 1 uses flag 4, a value that Chk_Data's own pile checks do not
                            ' set.
                            Case 1  '継杭設定－上杭長さが正しくない
                                ErrIndex = 0
                                ErNumber = 26 + sp_row
                                ErMsgMoji = "継杭－上杭長さが正しく入力されておりません"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                                    "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Egd.Get_Highlight_Grid_Error("杭寸法", pw.ToString + "列目", -1, sw, 0)
                                FER.Egd.HighlightGridErrorBackColor("杭寸法")
                                SER(0).Get_Dictionary_Event_Custom_Flg(1)
                                SER(0).Er_Col = sw
                                SER(0).Er_Row = pw
                                SER(0).Er_Flg = 4
                                Set_Er_fg(1, "杭寸法")
                                Return 1
                            Case 2  '継杭設定－上杭径が正しくない
                                ErrIndex = 0
                                ErNumber = 24 + sp_row
                                ErMsgMoji = "杭径が正しく入力されておりません"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                                   "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Egd.Get_Highlight_Grid_Error("杭寸法", pw.ToString + "列目", -1, sw, 0)
                                FER.Egd.HighlightGridErrorBackColor("杭寸法")
                                SER(0).Get_Dictionary_Event_Custom_Flg(1)
                                SER(0).Er_Col = sw
                                SER(0).Er_Row = pw
                                SER(0).Er_Flg = 2
                                Set_Er_fg(1, "杭寸法")
                                Return 1
                            Case 3  '継杭設定－上杭厚さが正しくない
                                ErrIndex = 0
                                ErNumber = 25 + sp_row
                                ErMsgMoji = "杭厚さが正しく入力されておりません"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                                    "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Egd.Get_Highlight_Grid_Error("杭寸法", pw.ToString + "列目", -1, sw, 0)
                                FER.Egd.HighlightGridErrorBackColor("杭寸法")
                                SER(0).Get_Dictionary_Event_Custom_Flg(1)
                                SER(0).Er_Col = sw
                                SER(0).Er_Row = pw
                                SER(0).Er_Flg = 3
                                Set_Er_fg(1, "杭寸法")
                                Return 1
                            ' Code 4 flags the reinforcement editor through the second custom
                            ' dictionary with flag 6, the same flag that corrosion code 3 sets.
                            Case 4  '杭補強－補強材の厚さが正しくない
                                ErrIndex = 0
                                ErNumber = 31 + sp_row
                                ErMsgMoji = "補強材の厚さが正しく入力されておりません"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                                "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Egd.Get_Highlight_Grid_Error("杭補強", pw.ToString + "列目", -1, sw, 0)
                                FER.Egd.HighlightGridErrorBackColor("杭補強")
                                SER(0).Get_Dictionary_Event_Custom_Flg(2)
                                SER(0).Er_Col = sw
                                SER(0).Er_Row = pw
                                SER(0).Er_Flg = 6
                                Set_Er_fg(1, "補強")
                                Return 1
                            Case 5  '杭－充填箇所の標高
                                ErrIndex = 0
                                ErNumber = 28 + sp_row
                                ErMsgMoji = "充填箇所の標高に杭頭部より大きな値が設定されています"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                                   "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Egd.Get_Highlight_Grid_Error("杭寸法", pw.ToString + "列目", -1, sw, 0)
                                FER.Egd.HighlightGridErrorBackColor("杭寸法")
                                SER(0).Get_Dictionary_Event_Custom_Flg(1)
                                SER(0).Er_Col = sw
                                SER(0).Er_Row = pw
                                ' dn comes straight from the record, so the flag is 500 plus that
                                ' number with no offset added.
                                SER(0).Er_Flg = 500 + dn
                                Set_Er_fg(1, "杭寸法")
                                Return 1
                            ' Codes 6 and 7 both target the reinforcement grid and differ only in
                            ' message and flag: 7 for code 6 and 8 for code 7.
                            Case 6  '杭補強－補強範囲の標高
                                ErrIndex = 0
                                ErNumber = 30 + sp_row
                                ErMsgMoji = "補強箇所の標高に上部工下端高より大きい値が設定されています"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                                   "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Egd.Get_Highlight_Grid_Error("杭補強", pw.ToString + "列目", -1, sw, 0)
                                FER.Egd.HighlightGridErrorBackColor("杭補強")
                                SER(0).Get_Dictionary_Event_Custom_Flg(2)
                                SER(0).Er_Col = sw
                                SER(0).Er_Row = pw
                                SER(0).Er_Flg = 7
                                Set_Er_fg(1, "補強")
                                Return 1
                            Case 7  '杭補強－補強範囲の基準標高より小さい方が上方にある
                                ErrIndex = 0
                                ErNumber = 29 + sp_row
                                ErMsgMoji = "補強箇所の標高の入力が正しくありません"
                                ErMsgMjDt = "　　法線平行方向" + sw.ToString + "列目" + vbCr + _
                                                   "　　法線直角方向" + pw.ToString + "列目"
                                ErMsgTitl = "入力エラー"
                                ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString
                                FER.Egd.Get_Highlight_Grid_Error("杭補強", pw.ToString + "列目", -1, sw, 0)
                                FER.Egd.HighlightGridErrorBackColor("杭補強")
                                SER(0).Get_Dictionary_Event_Custom_Flg(2)
                                SER(0).Er_Col = sw
                                SER(0).Er_Row = pw
                                SER(0).Er_Flg = 8
                                Set_Er_fg(1, "補強")
                                Return 1
                        End Select
                End Select

            End If
            ' Records are examined in order 0, 1, 2. The first record with a handled code returns,
            ' so later records are never reported.
            mk = mk + 1
            If mk > 2 Then Exit Do
        Loop

        ' 0 means that all three codes were zero, could not be read, or had no matching Case.
        ret = 0
        Return ret

    End Function

    ''' <summary>
    ''' Checks one moving load TK for direction p. m is its 1-based number, so the grid row is m −
    ''' 1. The function returns 1 and sets the message on the first failure, and 0 otherwise.
    ''' </summary>
    Function Chk_Data_TK(ByVal TK As TKData, ByVal p As Integer, ByVal m As Integer) As Integer
        ' ri_col indexes the two entries of TKh, and then the two entries of TKp.
        Dim ri_col As Integer
        ' The same offset of 5 applies, so message 53 links to page 58.
        Dim sp_row As Integer = 5
        Dim sp As Integer
        sp = FILE_IO.ErPg_St_No

        ' Loads not used in direction p are skipped entirely.
        If TK.sw_h(p) <> 0 Then
            '移動荷重－成分－移動荷重が１つしか入力されていません
            For ri_col = 0 To 1
                ' Exactly one loading position is rejected, while 0 or 2 or more pass. Er_Flg is
                ' 10 + ri_col for TKh and 100 + ri_col for TKp, so the editor can tell the four
                ' cases apart.
                If TK.TKh(ri_col).Ns = 1 Then
                    ' All TKh entries are checked before any TKp entry. Example: TKh(1).Ns = 1
                    ' together with TKp(0).Ns = 1 reports TKh with Er_Flg 11.
                    ErrIndex = 0
                    ErNumber = 53 + sp_row
                    ErMsgMoji = "梁に作用する荷重の作用位置が１つしか入力されていません"
                    ' The detail names the load by TK.Name, so the user can find it in the list.
                    ErMsgMjDt = "　・" + TK.Name
                    ErMsgTitl = "入力エラー"
                    ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString

                    ' The grid row is m − 1, while SER(2).Er_Col keeps m. The third load
                    ' highlights row 2 and records column 3.
                    FER.Egd.Get_Highlight_Grid_Error("移動荷重", "名称", m - 1, 0, 0)
                    FER.Egd.HighlightGridErrorBackColor("移動荷重")
                    SER(2).Get_Dictionary_Event_CGrid_Flg(1)
                    SER(2).Er_Col = m
                    SER(2).Er_Row = 0
                    SER(2).Er_Flg = 10 + ri_col
                    ' The 他外力 page of group 6 is marked for both TKh and TKp failures.
                    Set_Er_fg(6, "他外力")

                    Return 1
                End If
            Next ri_col

            For ri_col = 0 To 1
                ' Er_Flg here is 100 or 101, which keeps the TKp cases apart from the TKh flags 10
                ' and 11.
                If TK.TKp(ri_col).Ns = 1 Then
                    ErrIndex = 0
                    ErNumber = 53 + sp_row
                    ErMsgMoji = "梁に作用する荷重の作用位置が１つしか入力されていません"
                    ErMsgMjDt = "　・" + TK.Name
                    ErMsgTitl = "入力エラー"
                    ErMsgPath = HlpPathE + "#page=" + ErNumber.ToString

                    FER.Egd.Get_Highlight_Grid_Error("移動荷重", "名称", m - 1, 0, 0)
                    FER.Egd.HighlightGridErrorBackColor("移動荷重")
                    SER(2).Get_Dictionary_Event_CGrid_Flg(1)
                    SER(2).Er_Col = m
                    SER(2).Er_Row = 0
                    SER(2).Er_Flg = 100 + ri_col
                    Set_Er_fg(6, "他外力")

                    Return 1
                End If
            Next ri_col

        End If

        ' 0 is also returned when the load is not used in direction p.
        Return 0
    End Function

End Module

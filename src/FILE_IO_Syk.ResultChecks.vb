' Checks calculated results for eight item indexes and returns 0, 1 or -1 for each item and for
' the whole set. Chk_Genk_Rslt_Sr first applies a gate built from r, Syk.np(0) and a khn.sw_SykRnt
' row chosen by r Mod 6. It then checks Sk.mdAs(n) and, by Index, either calls
' Hr(m).Skr.Genk_Rslt_Chk with shifted arguments or returns a fixed value. Chk_Genk_Rslt_Sr_All
' applies the same gate, calls Chk_Genk_Rslt_Sr for each enabled Index and combines the results.
Partial Module FILE_IO_Syk

    Partial Public Structure Syk_Shgn_Data   '①修正元：期間別

        Public Sk As FILE_IO_RT.Hri_Shgn_Data
        Public Hr() As Syk_Hari_Data  '①修正元：賞

        ''' <summary>
        ''' The result is typed Object but always holds an Integer. m selects the Hr element, n
        ''' selects the slot in mdAs and in the per-slot arrays, r is the value that is gated, and
        ''' sw picks a variant for Index 4 and Index 6.
        ''' </summary>
        Public Function Chk_Genk_Rslt_Sr(ByVal Index As Integer, ByVal m As Integer, ByVal n As Integer, ByVal r As Integer, Optional ByVal sw As Integer = 0) As Object

            ' 機能：指定されたインデックスの累計値チェック　元詳細リスト充当対象額：減価賞と特別賞
            ' 戻値：正常終了=0/エラー=1/累積範囲外=-1
            ' 備考：

            Dim i As Integer
            Dim rtn As Integer = 0

            i = 0

            '検定回を設定している場合
            If r < Syk.np(0) Then

                ' Residues pair up so that 0 and 5, 1 and 4, and 2 and 3 share a switch row. For
                ' example, r=7 gives 1, so sw_SykRnt(1,1) is read. When r is not below Syk.np(0),
                ' no row is read and i stays 0.
                Select Case r Mod 6
                    Case 0, 5
                        '「000」「222」処理なし
                        If khn.sw_SykRnt(0, 1) = 0 Then i = 1
                    Case 1, 4
                        If khn.sw_SykRnt(1, 1) = 0 Then i = 1
                    Case 2, 3
                        If khn.sw_SykRnt(2, 1) = 0 Then i = 1
                End Select

            End If

            ' A zero switch in the chosen row ends the check with -1 before Sk.mdAs is read.
            If i <> 0 Then
                Chk_Genk_Rslt_Sr = -1
                Exit Function
            End If

            ' *** 処理区分なし
            If Sk.mdAs(n) = 0 Then
                Chk_Genk_Rslt_Sr = -1
                Exit Function
            End If


            ' An Index outside 0 to 7 matches no case, so rtn stays at 0.
            Select Case Index

                Case 0, 1, 2, 3 'No.0-3 減価償却費①チェック
                    If Sk.mdAs(n) = 0 Then
                        rtn = -1
                    Else
                        rtn = Hr(m).Skr.Genk_Rslt_Chk(Index, n)
                    End If
                Case 4    'No.4 減価償却費②チェック
                    If Sk.mdAs(n) = 0 Then
                        rtn = -1
                    Else

                        ' An sw value other than 0, 1 or 2 matches no case, so the result is 0.
                        Select Case sw
                            Case 0
                                '*** 即時の場合は、 賞金が基準額７割以上→エラー　7割未満で償却額ゼロ → 不問 7割未満で償却額が０でない→ 賞金と当期減価累計額 の和
                                If Hr(m).Skr.m_dVcdsg(n) * 0.7 > Hr(m).Sks.m_dSdsg(n) Then
                                    rtn = 0
                                ElseIf Sk.HTK.Kei > 0 Then '記載台帳あり
                                    rtn = Hr(m).Skr.Genk_Rslt_Chk(Index, n)
                                Else '記載台帳なし
                                    rtn = 1
                                End If
                            Case 1  'キャッシュフローシートでない場合

                                ' Uses the same threshold as sw 0, but a positive Kei gives -1
                                ' instead of a call to Genk_Rslt_Chk.
                                If Hr(m).Skr.m_dVcdsg(n) * 0.7 > Hr(m).Sks.m_dSdsg(n) Then
                                    rtn = 0
                                ElseIf Sk.HTK.Kei > 0 Then '記載台帳あり
                                    rtn = -1
                                Else '記載台帳なし
                                    rtn = 1
                                End If

                            Case 2  '期間別即時③の場合は、記載台帳にある場合は No3に計上済みであるため、賞数は当期繰越額フロー（No5）のみとなる 
                                ' This variant skips the threshold test entirely.
                                If Sk.HTK.Kei > 0 Then
                                    rtn = Hr(m).Skr.Genk_Rslt_Chk(Index, n)
                                Else
                                    rtn = 1
                                End If
                        End Select

                    End If
                Case 5    '減価償却費④　＝　No4@YearIndex=1を充当　
                    If Sk.mdAs(n) = 0 Then
                        rtn = -1
                    Else
                        ' Passes 1 rather than n as the second argument, so slot n only gates
                        ' whether the call is made.
                        rtn = Hr(m).Skr.Genk_Rslt_Chk(Index, 1)

                    End If

                Case 6 '--------------------------------------------------------------------------------------------------------------------------特別損失

                    If Sk.mdAs(n) = 0 Then
                        rtn = -1
                    Else
                        ' With sw 0 the results for Index 6 and Index 7 are added together. The
                        ' sum can be 2, or 0 when a 1 and a -1 cancel.
                        Select Case sw
                            Case 0
                                rtn += Hr(m).Skr.Genk_Rslt_Chk(Index + 0, n)
                                rtn += Hr(m).Skr.Genk_Rslt_Chk(Index + 1, n)
                            Case 1
                                rtn += Hr(m).Skr.Genk_Rslt_Chk(Index + 0, n)

                            Case 2
                                rtn += Hr(m).Skr.Genk_Rslt_Chk(Index + 1, n)

                        End Select
                    End If
                Case 7

                    ' *** （修文）【その年の最後の期間だけ】を当期分繰入額とする
                    If Sk.mdAs(n) = 0 Then
                        rtn = -1
                    ElseIf Sk.HTK.Kei > 0 Then
                        rtn = Hr(m).Skr.Genk_Rslt_Chk(Index + 1, n)
                    Else
                        rtn = Hr(m).Skr.Genk_Rslt_Chk(Index + 2, n)
                    End If

            End Select

            Chk_Genk_Rslt_Sr = rtn

        End Function

        Public Function Chk_Genk_Rslt_Sr_All(ByVal m As Integer, ByVal n As Integer, ByVal r As Integer) As Integer

            ' 機能：指定されたインデックスの累計値チェック　全ての減価賞と特別賞
            ' 戻値：正常終了=0/エラー=1/累積範囲外=-1
            ' 備考：

            Dim Index As Integer
            ' Maps each Index from 0 to 7 to its enabling column in khn.sw_Cal_Gk row 2. For
            ' example, Index 5 uses column 4.
            Dim idx_tmp() As Integer = {0, 0, 0, 1, 1, 4, 2, 2}
            Dim i As Integer
            Chk_Genk_Rslt_Sr_All = 0

            i = 0

            '検定回を設定している場合
            If r < Syk.np(0) Then

                Select Case r Mod 6
                    Case 0, 5
                        '「000」「222」処理なし
                        If khn.sw_SykRnt(0, 1) = 0 Then i = 1
                    Case 1, 4
                        If khn.sw_SykRnt(1, 1) = 0 Then i = 1
                    Case 2, 3
                        If khn.sw_SykRnt(2, 1) = 0 Then i = 1
                End Select

            End If

            ' This is the same gate as in Chk_Genk_Rslt_Sr, so a zero switch returns -1 without
            ' checking any item.
            If i <> 0 Then
                Chk_Genk_Rslt_Sr_All = -1
                Exit Function
            End If

            Dim ia As Integer = 0

            ' An Index whose flag is zero is skipped. If every Index is skipped, the result stays
            ' 0.
            For Index = 0 To 7

                '計算対象のみ
                If khn.sw_Cal_Gk(2, idx_tmp(Index)) <> 0 Then
                    ' CInt unwraps the Object result. A sum of 2 from Index 6 still counts as
                    ' greater than 0.
                    Dim rs As Integer = CInt(Chk_Genk_Rslt_Sr(Index, m, n, r))
                    If rs > 0 Then
                        ia = 1
                    ElseIf rs < 0 AndAlso ia = 0 Then
                        ia = -1
                    End If
                End If

            Next


            ' Any error gives 1; otherwise any out-of-range item gives -1; otherwise 0.
            Chk_Genk_Rslt_Sr_All = ia

        End Function

    End Structure

End Module

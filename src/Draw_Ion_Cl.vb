''' <summary>
''' Draws chloride-ion concentration against years into a PictureBox for three slots, indexed 0 to 2
''' by sw or m. Chk_Genk_sg_Ion_max finds the largest Cd values in Uke and Syk, picks a Y maximum
''' for each slot and calls Ion_Graph_Max_Min. That method stores the slot's frame, value range and
''' pixels-per-unit scale in the module arrays. Disp_Ion_Graph reads those arrays, so a slot must be
''' scaled before it is drawn. The graph has grid lines, an optional comparison curve, the main
''' curve, a Clim line, and a marker at the first year the curve reaches Clim, which is also
''' returned as text.
''' </summary>
Module Draw_Ion_Cl

    Dim PDd_sw As Integer
    ''' <summary>
    ''' Each array has three slots. The px and py arrays hold value ranges, the scl arrays hold
    ''' pixels per unit, and the pz arrays hold pixel bounds.
    ''' </summary>
    Dim px_min(2) As Double
    Dim px_max(2) As Double
    Dim py_min(2) As Double
    Dim py_max(2) As Double
    Dim px_scl(2) As Double
    Dim py_scl(2) As Double
    Dim pzx_min(2) As Integer
    Dim pzx_max(2) As Integer
    Dim pzy_min(2) As Integer
    Dim pzy_max(2) As Integer

    Dim obFnt1 = New Font("ＭＳ Ｐゴシック", 9)

    ''' <summary>
    ''' Sets slot sw to span 0 to khn.Taiyo_Nensu on X and 0 to maxY on Y, in the picture box's
    ''' client pixels.
    ''' </summary>
    Public Sub Ion_Graph_Max_Min(ByVal Pic_gm As System.Windows.Forms.PictureBox, maxY As Double, sw As Integer)

        Dim nclx, ncly As Double

        '－－－枠の座標－－－
        pzx_min(sw) = Pic_gm.ClientRectangle.Left    'ピクチャーボックスの左上の座標(X軸)
        ' Width is used as the right edge; this holds because a client rectangle's Left is 0.
        pzx_max(sw) = Pic_gm.ClientRectangle.Width   '          〃         右下の座標(X軸) 
        pzy_min(sw) = Pic_gm.ClientRectangle.Top     'ピクチャーボックスの左上の座標(Y軸)
        pzy_max(sw) = Pic_gm.ClientRectangle.Height  '          〃         右下の座標(Y軸) 
        px_min(sw) = 0           'X軸の最小値
        px_max(sw) = khn.Taiyo_Nensu  'X軸の最大値

        py_min(sw) = 0   'Y軸の最小値
        py_max(sw) = maxY   'Y軸の最大値

        '－－－スケール求める－－－
        nclx = pzx_max(sw) - pzx_min(sw)          'ＰｉｃｔｕｒｅＢｏｘのクライアント領域の指定(X軸)
        ncly = pzy_max(sw) - pzy_min(sw)          '                                 〃       (Y軸)
        ' Example: 400 px wide and Taiyo_Nensu of 100 gives 4 px per year.
        px_scl(sw) = (pzx_max(sw) - pzx_min(sw)) / (px_max(sw) - px_min(sw)) 'X軸のスケール
        py_scl(sw) = (pzy_max(sw) - pzy_min(sw)) / (py_max(sw) - py_min(sw)) 'Y軸のスケール

        Dim cx0, cy0 As Double


        '－－－枠外座標求める－－－
        cx0 = (px_min(sw) + px_max(sw)) / 2 'Ｘ軸の中心座標
        cy0 = (py_min(sw) + py_max(sw)) / 2 'Ｙ軸の中心座標
        ' Because nclx / px_scl equals the original range, re-centring gives the same bounds back:
        ' with the numbers above, the centre is 50 and the range is 100, so the bounds stay 0 and
        ' 100.
        px_min(sw) = cx0 - (nclx / px_scl(sw)) / 2 'Ｘ軸の最小値座標
        py_min(sw) = cy0 - (ncly / py_scl(sw)) / 2 'Ｙ軸の最小値座標
        px_max(sw) = cx0 + (nclx / px_scl(sw)) / 2 'Ｘ軸の最大値座標
        py_max(sw) = cy0 + (ncly / py_scl(sw)) / 2 'Ｙ軸の最大値座標

    End Sub

    '塩化物イオン濃度変化グラフ描画
    Public Function Disp_Ion_Graph(Pic_bm As Drawing.Graphics, ByVal Pic_gm As System.Windows.Forms.PictureBox, m As Integer, ByVal Dd As Double, ByVal Cj As Double) As String

        Dim run As String
        Dim PPx1, PPy1, PPx2, PPy2 As Double
        Dim pgx1, pgy1, pgx2, pgy2 As Double
        Dim Clx, Clx1, Cly As Double
        Dim px(3) As Integer
        Dim py(3) As Integer
        Dim pd As Integer
        Dim flgx As Integer
        Dim ttF(1) As Double
        ' Everything is drawn onto Pic_bm, and Pic_gm is refreshed at the end so the drawing
        ' appears.
        Pic_bm.Clear(Color.Black)

        ' The two switches weight the extra terms of the main curve and decide whether the
        ' comparison curve is drawn.
        ttF(0) = khn.sw_HkyCl(m, 0)
        ttF(1) = khn.sw_HkyCl(m, 1)

        '－－－－目盛のx軸を描く－－－－－－－－－－－－－－－－－－－－－－－－
        For Clx = 10 To khn.Taiyo_Nensu Step 10
            PPx1 = Clx
            PPy1 = py_min(m)
            PPx2 = Clx
            PPy2 = py_max(m)
            pgx1 = Clx
            pgy1 = py_min(m)
            pgx2 = Clx
            pgy2 = py_max(m)

            px(0) = (Int((pgx1 - px_min(m)) * px_scl(m)))
            ' The Y value is subtracted from py_max because pixel Y grows downward. Example:
            ' py_max 5 and a scale of 60 put y=1 at Int(4*60)=240.
            py(0) = (Int((py_max(m) - pgy1) * py_scl(m)))

            px(1) = (Int((pgx2 - px_min(m)) * px_scl(m)))
            py(1) = (Int((py_max(m) - pgy2) * py_scl(m)))
            Pic_bm.DrawLine(Pens.White, px(0), py(0), px(1), py(1))

            run = Format(Clx, "#0")
            pd = Len(run)
            ' Each label is shifted left 7 px per digit so it sits beside its line.
            Pic_bm.DrawString(run, obFnt1, Brushes.White, px(0) - pd * 7, py(0) - 16)
        Next Clx

        ' A horizontal line is drawn at each whole unit up to py_max, labelled at the left edge.
        For Cly = 1 To py_max(m) Step 1
            PPx1 = px_min(m)
            PPy1 = Cly
            PPx2 = px_max(m)
            PPy2 = Cly
            pgx1 = px_min(m)
            pgy1 = Cly
            pgx2 = px_max(m)
            pgy2 = Cly

            px(0) = (Int((pgx1 - px_min(m)) * px_scl(m)))
            py(0) = (Int((py_max(m) - pgy1) * py_scl(m)))

            px(1) = (Int((pgx2 - px_min(m)) * px_scl(m)))
            py(1) = (Int((py_max(m) - pgy2) * py_scl(m)))
            Pic_bm.DrawLine(Pens.White, px(0), py(0), px(1), py(1))

            run = Format(Cly, "#0")
            pd = Len(run)
            Pic_bm.DrawString(run, obFnt1, Brushes.White, 0, py(0) - 16)

        Next

        Dim AB As Double
        Dim xF(1) As Double

        ' The comparison curve uses only the Cj/√Dd term. If both switches are 0, the main curve
        ' would be identical, so this curve is skipped.
        If (khn.sw_HkyCl(m, 0) <> 0) Or (khn.sw_HkyCl(m, 1) <> 0) Then

            PPx1 = 0
            PPy1 = khn.Ci(m)

            ' The loop starts at 0.1 to avoid dividing by √0; the first segment starts from (0,
            ' Ci).
            For Clx1 = 0.1 To khn.Taiyo_Nensu Step 0.1
                PPx2 = Clx1
                ' As t grows, the erf argument shrinks, AB falls toward 0, and the concentration
                ' rises toward Gcl*C0+Ci.
                AB = erf(0.1 / (2 * Math.Sqrt(PPx2)) * (Cj / Math.Sqrt(Dd)))

                PPy2 = khn.Gcl * khn.C0(m) * (1 - AB) + khn.Ci(m)

                pgx1 = PPx1
                pgy1 = PPy1

                pgx2 = PPx2
                pgy2 = PPy2

                px(0) = (Int((pgx1 - px_min(m)) * px_scl(m)))
                py(0) = (Int((py_max(m) - pgy1) * py_scl(m)))

                px(1) = (Int((pgx2 - px_min(m)) * px_scl(m)))
                py(1) = (Int((py_max(m) - pgy2) * py_scl(m)))
                Pic_bm.DrawLine(Pens.SkyBlue, px(0), py(0), px(1), py(1))

                PPx1 = PPx2
                PPy1 = PPy2
            Next Clx1
        End If

        PPx1 = 0
        PPy1 = khn.Ci(m)

        For Clx1 = 0.1 To khn.Taiyo_Nensu Step 0.1

            PPx2 = Clx1

            ' Each switch adds its own coefficient-over-root term to Cj/√Dd, so a switch of 0
            ' drops that term.
            AB = erf(0.1 / (2 * Math.Sqrt(PPx2)) * (Cj / Math.Sqrt(Dd) +
            FILE_IO_RT.khn.C_ep(m) / Math.Sqrt(FILE_IO_RT.khn.Depd(m)) * ttF(0) +
            FILE_IO_RT.khn.C__F(m) / Math.Sqrt(FILE_IO_RT.khn.D_Fd(m)) * ttF(1)))

            PPy2 = khn.Gcl * khn.C0(m) * (1 - AB) + khn.Ci(m)

            ' flgx starts at 0, so only the first point at or above Clim is recorded; later points
            ' do not overwrite it.
            If (flgx = 0) And (PPy2 >= khn.Clim(m)) Then
                flgx = 1
                xF(0) = Clx1
                xF(1) = PPy2
            End If

            pgx1 = PPx1
            pgy1 = PPy1

            pgx2 = PPx2
            pgy2 = PPy2

            px(0) = (Int((pgx1 - px_min(m)) * px_scl(m)))
            py(0) = (Int((py_max(m) - pgy1) * py_scl(m)))

            px(1) = (Int((pgx2 - px_min(m)) * px_scl(m)))
            py(1) = (Int((py_max(m) - pgy2) * py_scl(m)))
            Pic_bm.DrawLine(Pens.Cyan, px(0), py(0), px(1), py(1))

            PPx1 = PPx2
            PPy1 = PPy2

        Next Clx1

        ' A yellow vertical line is dropped from the crossing point to y=0. With no crossing, xF
        ' stays (0,0) and the line collapses to the origin.
        PPx1 = xF(0)
        PPy1 = xF(1)
        PPx2 = xF(0)
        PPy2 = 0
        pgx1 = PPx1
        pgy1 = PPy1
        pgx2 = PPx2
        pgy2 = 0

        px(0) = (Int((pgx1 - px_min(m)) * px_scl(m)))
        py(0) = (Int((py_max(m) - pgy1) * py_scl(m)))

        px(1) = (Int((pgx2 - px_min(m)) * px_scl(m)))
        py(1) = (Int((py_max(m) - pgy2) * py_scl(m)))
        Pic_bm.DrawLine(Pens.Yellow, px(0), py(0), px(1), py(1))

        ' A red line is drawn at Clim across the full year range, and its "Clim" label is placed
        ' near the right end, 6 px left per character.
        PPx1 = 0
        PPy1 = khn.Clim(m)

        PPx2 = khn.Taiyo_Nensu
        PPy2 = khn.Clim(m)

        pgx1 = PPx1
        pgy1 = PPy1

        pgx2 = PPx2
        pgy2 = PPy2

        px(0) = (Int((pgx1 - px_min(m)) * px_scl(m)))
        py(0) = (Int((py_max(m) - pgy1) * py_scl(m)))

        px(1) = (Int((pgx2 - px_min(m)) * px_scl(m)))
        py(1) = (Int((py_max(m) - pgy2) * py_scl(m)))
        Pic_bm.DrawLine(Pens.Red, px(0), py(0), px(1), py(1))

        run = "Clim"

        pd = Len(run)
        Pic_bm.DrawString(run, obFnt1, Brushes.Red, px(1) - pd * 6, py(1) - 16)

        '自分で書いた線が消えてしまうのでそれを回避
        Pic_gm.Invalidate()
        Pic_gm.Refresh()

        ' The crossing can never be at year 0 because sampling starts at 0.1, so 0 means no
        ' crossing and gives "XXX". Otherwise, a crossing at 23.4 gives "23.4 年後".
        If xF(0) = 0.0# Then
            Disp_Ion_Graph = "XXX"
        Else
            Disp_Ion_Graph = Format(xF(0), "#0.0") & " 年後"
        End If

    End Function

    ''' <summary>
    ''' Slot 0 takes its maximum from Uke Ukg Cd, and slots 1 and 2 from Syk Skg and Rng Cd. Only
    ''' directions k1 with a non-zero S_Hoko count, and psw chooses the source.
    ''' </summary>
    Public Sub Chk_Genk_sg_Ion_max(ByVal Pic_gm As System.Windows.Forms.PictureBox)

        Dim Max(2) As Double
        Dim AexMax(2) As Double

        For i As Integer = 0 To 2
            Max(i) = 0.0
            AexMax(i) = 0.0
        Next i

        For k1 As Integer = 0 To 1
            If khn.S_Hoko(k1) <> 0 Then
                If khn.psw(k1) = 0 Then

                    For i As Integer = 0 To Uke.np(2) - 1
                        For j As Integer = 0 To 1
                            If Uke.jbp(i).Hr.Ukg(j).Cd >= Max(0) Then Max(0) = Uke.jbp(i).Hr.Ukg(j).Cd
                        Next j
                    Next i

                Else
                    For i As Integer = 0 To Syk.np(2) - 1

                        For j As Integer = 0 To 1
                            If Syk.jbp(i).Hr(j).Skg.Cd >= Max(1) Then Max(1) = Syk.jbp(i).Hr(j).Skg.Cd
                            If Syk.jbp(i).Hr(j).Rng.Cd >= Max(2) Then Max(2) = Syk.jbp(i).Hr(j).Rng.Cd
                        Next j
                    Next i
                End If
            End If
        Next k1

        For m As Integer = 0 To 2
            ' AexMax starts at 0, so this raises it to Clim whenever Clim is not negative.
            If AexMax(m) <= khn.Clim(m) Then AexMax(m) = khn.Clim(m)
            If Max(m) > AexMax(m) Then AexMax(m) = Max(m) 'Double型のため"="はつけられない
            ' Example: Clim 2.5 and Max 1.8 give AexMax 2.5, which becomes 3.5, keeping the Clim
            ' line below the top. Max 3.0 stays 3.0.
            If (AexMax(m) = khn.Clim(m)) Then AexMax(m) += 1
            ' Fills the slot-m arrays that Disp_Ion_Graph reads.
            Ion_Graph_Max_Min(Pic_gm, AexMax(m), m)
        Next m

    End Sub

End Module

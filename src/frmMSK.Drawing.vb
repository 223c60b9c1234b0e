Partial Public Class frmMSK

    ' 模式図の表示状態：構造座標(ｍ, 標高) → 画面座標 = 原点 + 尺度 × 座標（Ｙは上向き正）
    Private Msk_Scl As Double       ' 尺度（画素／ｍ）
    ''' <summary>
    ''' Msk_Ox and Msk_Oy are in pixels and may fall outside the picture after panning or zooming.
    ''' </summary>
    Private Msk_Ox As Double        ' 構造座標 X = 0 の画面 X
    Private Msk_Oy As Double        ' 構造座標 Y = 0 の画面 Y
    ''' <summary>
    ''' Msk_Kui_Num clamps this into the row range of the section, so it is in range only after that
    ''' call.
    ''' </summary>
    Private Msk_Row As Integer      ' 表示中の杭列（1起算）

    '-------------------------------------------------
    ' 模式図の描画（全体が入る尺度にして描く）
    '   Tnp_BF : 0 法線直角方向 1 法線平行方向   Idx : 杭列コンボボックスのインデックス
    '-------------------------------------------------
    Public Sub Draw_Moshiki(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal Tnp_BF As Integer, ByVal Idx As Integer)
        Dim k As Integer
        Dim x1, y1, x2, y2, xb, yb As Double
        Dim W As Double = Pic_gm.ClientRectangle.Width
        Dim H As Double = Pic_gm.ClientRectangle.Height

        ' The picture is cleared first, so with no piles the result is a black picture.
        Pic_bm.Clear(Color.Black)
        ' Combo index 0 is row 1; the Msk_Kui_Num call on the next line clamps the row.
        Msk_Row = Idx + 1
        If Msk_Kui_Num(Tnp_BF) <= 0 Then Exit Sub

        ' 上部工・杭先端・海底・土層の範囲
        x1 = 0.0 : x2 = Msk_Span(Tnp_BF)
        ' The box top is the superstructure top. The bottom starts at the lowest of the two water
        ' depths and the superstructure underside, then drops to each pile tip and each pile's
        ' lowest soil layer.
        y2 = Blgdata.Kihon.Jobu_Up
        y1 = Math.Min(Math.Min(Blgdata.Kihon.F_Suishin, Blgdata.Kihon.B_Suishin), Blgdata.Kihon.Jobu_Dw)
        For k = 1 To Msk_Kui_Num(Tnp_BF)
            With Msk_Kui(Tnp_BF, k)
                Call Msk_Kui_Sentan(Tnp_BF, k, xb, yb)
                ' X widens from 0..span to include any tip that leans beyond the superstructure.
                x1 = Math.Min(x1, xb) : x2 = Math.Max(x2, xb)
                y1 = Math.Min(y1, yb)
                If .Doso.Np > 0 Then y1 = Math.Min(y1, .Doso.Hyoko(.Doso.Np))
            End With
        Next
        ' A zero-width or zero-height range is given 1 m, so the scale below never divides by
        ' zero.
        If x2 - x1 <= 0.0 Then x2 = x1 + 1.0
        If y2 - y1 <= 0.0 Then y1 = y2 - 1.0

        ' 余白１割
        Msk_Scl = Math.Min(W / ((x2 - x1) * 1.2), H / ((y2 - y1) * 1.2))
        ' Centres the range in the picture; Y uses + because screen Y grows downwards. With W =
        ' 600, x1 = 0, x2 = 20 and scale 25, Msk_Ox = 300 - 250 = 50.
        Msk_Ox = W / 2 - Msk_Scl * (x1 + x2) / 2
        Msk_Oy = H / 2 + Msk_Scl * (y1 + y2) / 2

        ' Index 0 draws the piles white.
        Call Mk_Pir_Disp(0, Pic_bm, Pic_gm, Tnp_BF)
        Pic_gm.Invalidate()
    End Sub

    '-------------------------------------------------
    ' 桟橋の模式図（上部工・杭・海底・土層）
    '   Index : 0 杭を白で描く（それ以外は黒）  Typ_Flg : 0 法線直角方向 1 法線平行方向
    '   入力中の杭（Get_Sanbashi_Data の sw_HT, Sel_HH, Sel_HT）は緑で描く
    '-------------------------------------------------
    Public Sub Mk_Pir_Disp(ByVal Index As Integer, ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal Typ_Flg As Integer)
        Dim k, l As Integer
        Dim n As Integer = Msk_Kui_Num(Typ_Flg)
        Dim gx1, gy1, gx2, gy2 As Integer
        Dim xb, yb, Th, x, u As Double
        Dim Pn As Pen
        Dim Cl As Color
        Dim Pt As New List(Of Point)

        ' Nothing is drawn before a fit has set a positive scale.
        If n <= 0 Or Msk_Scl <= 0.0 Then Exit Sub
        Dim Fnt As New Font("ＭＳ Ｐゴシック", 9)
        Dim Pd As New Pen(Color.Tan, 1)
        Pd.DashStyle = Drawing2D.DashStyle.Dash

        ' 海底（画面の左端から右端まで）
        For gx1 = 0 To Pic_gm.ClientRectangle.Width Step 4
            Call GzToKz(gx1, 0, x, u)
            Call KzToGz(x, Msk_Gl(Typ_Flg, x), gx2, gy2)
            Pt.Add(New Point(gx1, gy2))
        Next
        ' The two bottom corners close the polygon for filling and are left out when the outline
        ' is drawn.
        Pt.Add(New Point(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height))
        Pt.Add(New Point(0, Pic_gm.ClientRectangle.Height))
        Pic_bm.FillPolygon(Brushes.SaddleBrown, Pt.ToArray())
        Pic_bm.DrawLines(Pens.Peru, Pt.GetRange(0, Pt.Count - 2).ToArray())

        ' 土層（杭ごとの土層標高）
        For k = 1 To n
            With Msk_Kui(Typ_Flg, k)
                Th = Msk_Keisya(Typ_Flg, k) * Math.PI / 180.0
                For l = 1 To .Doso.Np
                    ' Each layer mark follows the pile line: its offset is the depth below the
                    ' superstructure underside times tan of the incline. That offset is 0 in the
                    ' section where Msk_Keisya gives 0.
                    x = Msk_Pos(Typ_Flg, k) + (Blgdata.Kihon.Jobu_Dw - .Doso.Hyoko(l)) * Math.Tan(Th)
                    Call KzToGz(x, .Doso.Hyoko(l), gx1, gy1)
                    Pic_bm.DrawLine(Pd, gx1 - 24, gy1, gx1 + 24, gy1)
                    Pic_bm.DrawString(CStr(l), Fnt, Brushes.Tan, gx1 + 26, gy1 - 7)
                Next
            End With
        Next

        ' 杭（杭頭は上部工下端、傾斜角は斜杭の向きの断面でだけ見える）
        For k = 1 To n
            Call KzToGz(Msk_Pos(Typ_Flg, k), Blgdata.Kihon.Jobu_Dw, gx1, gy1)
            Call Msk_Kui_Sentan(Typ_Flg, k, xb, yb)
            Call KzToGz(xb, yb, gx2, gy2)
            ' Selection overrides Index when choosing the colour.
            If Msk_Sel_Kui(Typ_Flg, k) Then
                Cl = Color.LimeGreen
            ElseIf Index = 0 Then
                Cl = Color.White
            Else
                Cl = Color.Black
            End If
            ' The line width is Kuikei / 1000 times the scale, but never under 2 px. For example,
            ' 800 at 25 px/m gives 20 px.
            Pn = New Pen(Cl, CSng(Math.Max(2.0, Msk_Kui(Typ_Flg, k).Kui.Kuikei / 1000.0 * Msk_Scl)))
            Pic_bm.DrawLine(Pn, gx1, gy1, gx2, gy2)
            Pn.Dispose()
            ' The pile number sits 16 px above the superstructure top, found by going up from the
            ' pile head by the superstructure height in pixels.
            Pic_bm.DrawString(CStr(k), Fnt, Brushes.White, gx1 - 4, gy1 - Msk_Scl * (Blgdata.Kihon.Jobu_Up - Blgdata.Kihon.Jobu_Dw) - 16)
        Next

        ' 上部工
        Call KzToGz(0.0, Blgdata.Kihon.Jobu_Up, gx1, gy1)
        Call KzToGz(Msk_Span(Typ_Flg), Blgdata.Kihon.Jobu_Dw, gx2, gy2)
        ' The top maps to the smaller screen Y, so the height is positive while Jobu_Up exceeds
        ' Jobu_Dw.
        Pic_bm.FillRectangle(Brushes.DimGray, gx1, gy1, gx2 - gx1, gy2 - gy1)
        Pic_bm.DrawRectangle(Pens.White, gx1, gy1, gx2 - gx1, gy2 - gy1)
        Pic_bm.DrawString(Format(Blgdata.Kihon.Jobu_Up, "0.000"), Fnt, Brushes.Magenta, gx1 - 56, gy1 - 7)
        Pic_bm.DrawString(Format(Blgdata.Kihon.Jobu_Dw, "0.000"), Fnt, Brushes.Magenta, gx1 - 56, gy2 - 7)

        ' 表題
        Pic_bm.DrawString(Cmb_gm0600.Text, Fnt, Brushes.White, 4, 4)

        ' The font and dashed pen are created on each call and released here; the shared Pens and
        ' Brushes are not.
        Fnt.Dispose()
        Pd.Dispose()
    End Sub

    '-------------------------------------------------
    ' 画面座標 → 構造座標
    '-------------------------------------------------
    Public Sub GzToKz(ByVal gx As Integer, ByVal gy As Integer, ByRef kx As Double, ByRef ky As Double)
        ' Before the first fit the scale is 0, so every point maps to (0, 0) instead of dividing
        ' by zero.
        If Msk_Scl <= 0.0 Then
            kx = 0.0 : ky = 0.0
            Exit Sub
        End If
        ' Inverse of KzToGz, with Y flipped because screen Y grows downwards.
        kx = (gx - Msk_Ox) / Msk_Scl
        ky = (Msk_Oy - gy) / Msk_Scl
    End Sub

    '-------------------------------------------------
    ' 構造座標 → 画面座標
    '-------------------------------------------------
    Public Sub KzToGz(ByVal kx As Double, ByVal ky As Double, ByRef gx As Integer, ByRef gy As Integer)
        ' CInt rounds to the nearest pixel, taking the even neighbour at exactly .5.
        gx = CInt(Msk_Ox + kx * Msk_Scl)
        gy = CInt(Msk_Oy - ky * Msk_Scl)
    End Sub

    '-------------------------------------------------
    ' 表示の移動（画面の１割）  0:上へ 1:下へ 2:左へ 3:右へ（図を動かす向き）
    '-------------------------------------------------
    Public Sub Move_Disp(ByVal sw As Integer, ByVal Pic_gm As PictureBox)
        ' Only the origin moves and the scale is kept; any other sw does nothing. A 400 px high
        ' picture moves 40 px per step.
        Select Case sw
            Case 0
                ' Lowering the origin's screen Y moves the drawing up.
                Msk_Oy = Msk_Oy - Pic_gm.ClientRectangle.Height / 10
            Case 1
                Msk_Oy = Msk_Oy + Pic_gm.ClientRectangle.Height / 10
            Case 2
                Msk_Ox = Msk_Ox - Pic_gm.ClientRectangle.Width / 10
            Case 3
                Msk_Ox = Msk_Ox + Pic_gm.ClientRectangle.Width / 10
        End Select
    End Sub

    '-------------------------------------------------
    ' 拡大：ドラッグした矩形を画面いっぱいに（矩形が無ければ２倍）
    '-------------------------------------------------
    Public Sub Big_Disp(ByVal xa As Integer, ByVal ya As Integer, ByVal xb As Integer, ByVal yb As Integer, ByVal Pic_gm As PictureBox)
        Dim Rt As Double = 2.0
        ' A drag of under 3 px in either direction counts as a click and zooms by 2.
        If Math.Abs(xb - xa) > 2 And Math.Abs(yb - ya) > 2 Then
            ' Taking the smaller ratio keeps the whole rectangle visible: a 100 × 50 drag in a 600
            ' × 400 picture gives min(6, 8) = 6.
            Rt = Math.Min(Pic_gm.ClientRectangle.Width / Math.Abs(xb - xa), Pic_gm.ClientRectangle.Height / Math.Abs(yb - ya))
        End If
        ' The rectangle's centre becomes the picture's centre.
        Call Msk_Zoom(Rt, (xa + xb) / 2, (ya + yb) / 2, Pic_gm)
    End Sub

    '-------------------------------------------------
    ' 縮小：画面全体をドラッグした矩形の大きさに（矩形が無ければ１／２）
    '-------------------------------------------------
    Public Sub Small_Disp(ByVal xa As Integer, ByVal ya As Integer, ByVal xb As Integer, ByVal yb As Integer, ByVal Pic_gm As PictureBox)
        Dim Rt As Double = 0.5
        If Math.Abs(xb - xa) > 2 And Math.Abs(yb - ya) > 2 Then
            ' This is the inverse of the zoom-in ratio, so the whole current view shrinks to the
            ' rectangle's size. The same 100 × 50 drag gives 1/6.
            Rt = 1.0 / Math.Min(Pic_gm.ClientRectangle.Width / Math.Abs(xb - xa), Pic_gm.ClientRectangle.Height / Math.Abs(yb - ya))
        End If
        Call Msk_Zoom(Rt, (xa + xb) / 2, (ya + yb) / 2, Pic_gm)
    End Sub

    '-------------------------------------------------
    ' 全体表示（選択中の方向・杭列を画面に合わせて描き直す）
    '-------------------------------------------------
    Public Sub Dsp_Web_MSK()
        Dim Tnp_BF As Integer
        If Opt_gm0600.Checked = True Then
            Tnp_BF = 0          '直角
        Else
            Tnp_BF = 1          '平行
        End If
        ' The redraw happens only with piles present and sw_Pile_KRow set; otherwise the picture
        ' keeps what it last showed.
        If Kui_P(0) > 0 And Kui_P(1) > 0 And sw_Pile_KRow <> 0 Then
            Call Draw_Moshiki(Pic_bm, Pic_gm, Tnp_BF, Cmb_gm0600.SelectedIndex)
        End If
        Pic_gm.Refresh()
        Pic_gm.Invalidate()
    End Sub

    ' 画面座標 (gx, gy) を中心に Rt 倍
    Private Sub Msk_Zoom(ByVal Rt As Double, ByVal gx As Integer, ByVal gy As Integer, ByVal Pic_gm As PictureBox)
        Dim kx, ky As Double
        ' The point under (gx, gy) is found at the old scale. The origin is then set so that point
        ' lands on the picture centre, not under the cursor.
        Call GzToKz(gx, gy, kx, ky)
        Msk_Scl = Msk_Scl * Rt
        Msk_Ox = Pic_gm.ClientRectangle.Width / 2 - kx * Msk_Scl
        Msk_Oy = Pic_gm.ClientRectangle.Height / 2 + ky * Msk_Scl
    End Sub

    ' 断面の杭本数（0:法線直角方向は Y_Pos 上、1:法線平行方向は T_Pos 上）
    Private Function Msk_Kui_Num(ByVal Typ As Integer) As Integer
        ' A zero count makes every drawing routine here stop early.
        If Kui_P(0) <= 0 Or Kui_P(1) <= 0 Or Pile Is Nothing Then Return 0
        If Typ = 0 Then
            ' For the perpendicular section the row indexes Kui_P(0) and the section runs over
            ' Kui_P(1) piles; the parallel section swaps the two.
            Msk_Row = Math.Max(1, Math.Min(Msk_Row, Kui_P(0)))
            Return Kui_P(1)
        Else
            Msk_Row = Math.Max(1, Math.Min(Msk_Row, Kui_P(1)))
            Return Kui_P(0)
        End If
    End Function

    ' 断面の k 本目の杭
    Private Function Msk_Kui(ByVal Typ As Integer, ByVal k As Integer) As Pile_Shgn_Data
        If Typ = 0 Then
            ' In Pile(i).KRow(j), the perpendicular section fixes i at Msk_Row and the parallel
            ' section fixes j.
            Return Pile(Msk_Row).KRow(k)
        Else
            Return Pile(k).KRow(Msk_Row)
        End If
    End Function

    ' 杭の位置と上部工の長さ
    Private Function Msk_Pos(ByVal Typ As Integer, ByVal k As Integer) As Double
        If Typ = 0 Then Return Y_Pos(k)
        Return T_Pos(k)
    End Function

    Private Function Msk_Span(ByVal Typ As Integer) As Double
        ' The superstructure always starts at x = 0 and runs BWidth or length.
        If Typ = 0 Then Return BWidth
        Return length
    End Function

    ' 斜杭・法勾配は Suishin_HK = 0 なら法線直角方向の断面にある（frmM_KuiDos.CalculateKuiPos）
    Private Function Msk_Keisya(ByVal Typ As Integer, ByVal k As Integer) As Double
        ' The incline is kept only when the section matches Suishin_HK: 0 with Typ 0, or non-zero
        ' with Typ 1. Otherwise the pile appears vertical.
        If (Blgdata.Kihon.Suishin_HK = 0) = (Typ = 0) Then Return Msk_Kui(Typ, k).Kui.Keisya
        Return 0.0
    End Function

    ' 杭先端（杭頭から杭全長、斜杭と直交する断面では鉛直に投影）
    Private Sub Msk_Kui_Sentan(ByVal Typ As Integer, ByVal k As Integer, ByRef xb As Double, ByRef yb As Double)
        Dim L As Double = Msk_Kui(Typ, k).Kui.Length
        ' The horizontal reach uses the section's incline, but the depth always uses the pile's
        ' own incline, so the tip sits at its true level. For example, length 20 m at 30° gives xb
        ' = pos + 10 and yb = underside - 17.32.
        xb = Msk_Pos(Typ, k) + L * Math.Sin(Msk_Keisya(Typ, k) * Math.PI / 180.0)
        yb = Blgdata.Kihon.Jobu_Dw - L * Math.Cos(Msk_Kui(Typ, k).Kui.Keisya * Math.PI / 180.0)
    End Sub

    ' 海底標高：法勾配始点まで前面水深、終点から背面水深、その間は直線
    Private Function Msk_Gl(ByVal Typ As Integer, ByVal x As Double) As Double
        Dim t As Double
        Dim u As Double = x

        With Blgdata.Kihon
            ' When the slope runs across this section, the seabed is flat at the level found at
            ' this row's position.
            If (.Suishin_HK = 0) <> (Typ = 0) Then
                ' 法勾配と直交する断面では、この杭列の位置の標高で水平
                If Typ = 0 Then u = T_Pos(Msk_Row) Else u = Y_Pos(Msk_Row)
            End If
            ' t is the position as a fraction from KobaiPos(0) to KobaiPos(1). Equal ends make a
            ' step at that point.
            If .KobaiPos(1) <> .KobaiPos(0) Then
                t = (u - .KobaiPos(0)) / (.KobaiPos(1) - .KobaiPos(0))
            ElseIf u <= .KobaiPos(0) Then
                t = 0.0
            Else
                t = 1.0
            End If
            ' Clamping t gives the front depth before the slope and the back depth after it. For
            ' example, ends at 10 and 20 with x = 15 give t = 0.5, halfway between F_Suishin and
            ' B_Suishin.
            t = Math.Max(0.0, Math.Min(1.0, t))
            Return .F_Suishin + (.B_Suishin - .F_Suishin) * t
        End With
    End Function

    ' 入力中の杭か（sw_HT 0:法線平行方向 Sel_HH+1 列目 2:全杭 3:その列の Sel_HT 本目）
    Private Function Msk_Sel_Kui(ByVal Typ As Integer, ByVal k As Integer) As Boolean
        Dim HH, HT As Integer

        ' sw_Dsp = 0 turns all highlighting off.
        If sw_Dsp = 0 Then Return False
        If Typ = 0 Then
            ' HH is always Pile's first index and HT the KRow index, whichever section is shown.
            HH = Msk_Row : HT = k
        Else
            HH = k : HT = Msk_Row
        End If
        Select Case sw_HT
            Case 0
                ' Sel_HH counts from 0 and rows from 1, so Sel_HH = 0 selects row 1.
                Return HH = Sel_HH + 1
            Case 2
                Return True
            Case 3
                ' The comparisons bind tighter than And, so both must hold.
                Return HH = Sel_HH + 1 And HT = Sel_HT
        End Select
        ' sw_HT 1 or any other value highlights nothing.
        Return False
    End Function

End Class

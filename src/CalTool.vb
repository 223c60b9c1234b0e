''' <summary>
''' Plane-geometry and numeric helpers. They cover line crossings, the foot of a perpendicular,
''' offset points, signed distance, a rotate-and-scale transform, clipping a segment to a rectangle,
''' an error function and two small helpers, one for a length and one for adjusting a displayed
''' value. Most routines return a status code and write their answers through ByRef arguments.
''' CalNode instead writes the module fields NodeX and NodeY, so callers must read those right after
''' a call that returned 1, before any other call changes them. The cross-product routine
''' funCal_vec2 is used by funCal_ktn and funCal_vec3, and funCal_lsoto clips by calling funCal_ktn
''' once per rectangle edge.
''' </summary>
Module CalTool
    ''' <summary>交点座標を計算(X)</summary>
    Public NodeX As Double
    ''' <summary>交点座標を計算(Y)</summary>
    Public NodeY As Double

    ''' <summary>2直線の交点座標を計算する(２分法）</summary>
    Public Function CalNode(ByVal K1 As Double, ByVal s1 As Double, ByVal k2 As Double, ByVal s2 As Double, ByVal X1 As Double, ByVal X2 As Double) As Integer
        ' Bisects f(x) = (K1·x + s1) − (k2·x + s2), the vertical gap between the two lines, over
        ' [X1, X2]. Example: K1 = 1, s1 = 0, k2 = −1, s2 = 2 on [0, 4] gives f(0) = −2 and f(4) =
        ' 6. The midpoints are 2 and then 1, and f(1) = 0, so NodeX = 1 and NodeY = 1.
        Dim F1 As Double, F2 As Double, F3 As Double, A As Double, B As Double, C As Double, i As Integer
        A = X1 : B = X2
        F1 = K1 * A + s1 - (k2 * A + s2)
        F2 = K1 * B + s1 - (k2 * B + s2)
        ' Ends of the same sign mean no crossing inside the interval, so −1 is returned and NodeX
        ' and NodeY keep their old values. Parallel distinct lines give (s1 − s2)² > 0 here.
        ' Identical lines give 0, go on, and end at C = X1 through the F1 = 0 branch.
        If F1 * F2 > 0 Then CalNode = -1 : Exit Function

        ' At most 500 halvings are made; if the tolerance is never met, the last midpoint becomes
        ' the result and 1 is still returned.
        For i = 1 To 500
            C = (A + B) / 2
            F1 = K1 * A + s1 - (k2 * A + s2)
            F2 = K1 * B + s1 - (k2 * B + s2)
            F3 = K1 * C + s1 - (k2 * C + s2)
            If F1 * F3 < 0 Then
                ' Stops early when the midpoint value is nearly 0. If F3
                ' is exactly 0, neither branch moves, so the loop runs out with C on the root.
                If Math.Abs(F3) < 0.0000001 Then Exit For Else B = C
            ElseIf F2 * F3 < 0 Then
                If Math.Abs(F3) < 0.0000001 Then Exit For Else A = C
            ElseIf F1 = 0 Then
                ' An end value of exactly 0 means that end is itself the root.
                C = A : Exit For
            ElseIf F2 = 0 Then
                C = B : Exit For
            End If
        Next
        NodeX = C : NodeY = K1 * C + s1 : CalNode = 1
    End Function

    ''' <summary>2直線の交差点座標を計算する</summary>
    ''' <param name="xk">交差点座標(X)</param>
    ''' <param name="yk">交差点座標(Y)</param>
    ''' <returns>-1：平行、0：両線分上に交点が存在、1：第1線分外、2：第2線分外、3：両線分外</returns>
    Public Function funCal_ktn(ByVal xa As Double, ByVal ya As Double, ByVal xb As Double, ByVal yb As Double, ByVal xc As Double, ByVal yc As Double, ByVal xd As Double, ByVal yd As Double, ByRef xk As Double, ByRef yk As Double) As Integer
        Dim ktns As Double, ktnt As Double, vect1 As Double, vect2 As Double
        ' s is the crossing's parameter along A→B and t its parameter along C→D, each a ratio of
        ' cross products; vect2 is vect1 with the sign flipped. Example: A(0,0), B(2,0), C(1,−1),
        ' D(1,1) gives vect1 = 4, ktns = 2, s = 0.5 and vect2 = −4, ktnt = −2, t = 0.5, so the
        ' point is (1,0) and 0 is returned.
        vect1 = funCal_vec2(xa, ya, xb, yb, xc, yc, xd, yd)
        vect2 = funCal_vec2(xc, yc, xd, yd, xa, ya, xb, yb)
        ktns = funCal_vec2(xa, ya, xc, yc, xc, yc, xd, yd)
        ktnt = funCal_vec2(xc, yc, xa, ya, xa, ya, xb, yb)
        ' Parallel or nearly parallel lines return −1 before any division, and xk and yk are left
        ' untouched.
        If Math.Abs(vect1) < 0.0000000001 Then funCal_ktn = -1 : Exit Function
        Dim s As Double, t As Double
        s = ktns / vect1
        t = ktnt / vect2
        ' In exact arithmetic both parameters give the same point; the one with the smaller
        ' magnitude is used to build it.
        If Math.Abs(s) <= Math.Abs(t) Then
            xk = xa * (1 - s) + s * xb
            yk = ya * (1 - s) + s * yb
        Else
            xk = xc * (1 - t) + t * xd
            yk = yc * (1 - t) + t * yd
        End If

        funCal_ktn = 0
        ' The status is a bit sum: 1 if the crossing lies beyond segment AB, 2 if beyond CD, 3 if
        ' beyond both. Parameters of exactly 0 or 1 count as on the segment.
        If (s < 0 Or s > 1) Then funCal_ktn = funCal_ktn + 1
        If (t < 0 Or t > 1) Then funCal_ktn = funCal_ktn + 2
    End Function

    ''' <summary>2つの座標から90度の内積と角なし交差点を求める</summary>
    ''' <param name="xk">交差点座標(X)</param>
    ''' <param name="yk">交差点座標(Y)</param>
    ''' <returns>-1：２点が一致、0：線分上、1：線分外</returns>
    Public Function funCal_asi(ByVal xa As Double, ByVal ya As Double, ByVal xb As Double, ByVal yb As Double, ByVal xc As Double, ByVal yc As Double, ByRef xk As Double, ByRef yk As Double) As Integer
        Dim asi As Double
        ' Projects C onto line AB with t = (AB·AC)/|AB|², so the foot is A + t(B − A). Example:
        ' A(0,0), B(4,0), C(1,3) gives 4/16 = 0.25, so the foot is (1,0) with status 0.
        asi = funCal_vec1(xa, ya, xb, yb, xa, ya, xc, yc)
        Dim dist As Double, t As Double
        dist = (xa - xb) * (xa - xb) + (ya - yb) * (ya - yb)
        If Math.Abs(dist) < 0.0000000001 Then funCal_asi = -1 : Exit Function

        t = asi / dist
        xk = xa * (1 - t) + t * xb
        yk = ya * (1 - t) + t * yb
        If t <= 1 And t >= 0 Then
            funCal_asi = 0
        Else
            funCal_asi = 1
        End If
    End Function

    ''' <summary>水平方向にlだけ外出しの座標を求める</summary>
    ''' <param name="xk">交差点座標(X)</param>
    ''' <param name="yk">交差点座標(Y)</param>
    ''' <returns>0：正常、−１：２点が一致</returns>
    Public Function funCal_hrz(ByVal xa As Double, ByVal ya As Double, ByVal xb As Double, ByVal yb As Double, ByVal rl As Double, ByRef xk As Double, ByRef yk As Double) As Integer
        Dim leng As Double, t As Double
        leng = Math.Sqrt((xa - xb) * (xa - xb) + (ya - yb) * (ya - yb))
        If Math.Abs(leng) < 0.0000000001 Then funCal_hrz = -1 : Exit Function
        ' This t places the point rl beyond B on the ray from A through B. Example: A(0,0),
        ' B(3,4), rl = 5 gives t = 2 and the point (6,8). A negative rl moves back toward A.
        t = (leng + rl) / leng
        xk = xa * (1 - t) + t * xb
        yk = ya * (1 - t) + t * yb
        funCal_hrz = 0
    End Function

    ''' <summary>垂直方向にlだけ外出しの座標を求める</summary>
    ''' <param name="xk">交差点座標(X)</param>
    ''' <param name="yk">交差点座標(Y)</param>
    ''' <returns>0：正常、−１：２点が一致</returns>
    Public Function funCal_vrt(ByVal xa As Double, ByVal ya As Double, ByVal xb As Double, ByVal yb As Double, ByVal rl As Double, ByRef xk As Double, ByRef yk As Double) As Integer
        Dim leng As Double, t As Double
        leng = Math.Sqrt((xa - xb) * (xa - xb) + (ya - yb) * (ya - yb))
        If Math.Abs(leng) < 0.0000000001 Then funCal_vrt = -1 : Exit Function
        t = rl / leng
        ' Offsets from B along (ya − yb, xb − xa), which is AB turned 90° counter-clockwise and
        ' has length leng, so t = rl/leng moves exactly rl. Example: A(0,0), B(3,4), rl = 5 gives
        ' (−1,7).
        xk = xb * (1 - t) + t * (xb - yb + ya)
        yk = yb * (1 - t) + t * (yb - xa + xb)
        funCal_vrt = 0
    End Function

    ''' <summary>2つの座標から内積を求める</summary>
    Public Function funCal_vec1(ByVal xa As Double, ByVal ya As Double, ByVal xb As Double, ByVal yb As Double, ByVal xc As Double, ByVal yc As Double, ByVal xd As Double, ByVal yd As Double) As Double
        funCal_vec1 = (xb - xa) * (xd - xc) + (yb - ya) * (yd - yc)
    End Function

    ''' <summary>2つの座標から外積を求める</summary>
    Public Function funCal_vec2(ByVal xa As Double, ByVal ya As Double, ByVal xb As Double, ByVal yb As Double, ByVal xc As Double, ByVal yc As Double, ByVal xd As Double, ByVal yd As Double) As Double
        ' Returns the z component of A→B × C→D; it is positive when C→D turns counter-clockwise
        ' from A→B.
        funCal_vec2 = (xb - xa) * (yd - yc) - (yb - ya) * (xd - xc)
    End Function

    ''' <summary>外積から差を求め、大きい物を選択する</summary>
    Public Function funCal_vec3(ByVal xa As Double, ByVal ya As Double, ByVal xb As Double, ByVal yb As Double, ByVal xc As Double, ByVal yc As Double) As Double
        Dim leng As Double
        ' Returns the signed distance of C from line AB, positive on the left of A→B. Example:
        ' A(0,0), B(2,0), C(1,3) gives cross product 6 over length 2, which is 3. When A and B
        ' coincide, the unsigned distance from A to C is returned instead.
        leng = Math.Sqrt((xb - xa) * (xb - xa) + (yb - ya) * (yb - ya))
        If leng < 0.0000000001 Then
            funCal_vec3 = Math.Sqrt((xc - xa) * (xc - xa) + (yc - ya) * (yc - ya))
        Else
            funCal_vec3 = funCal_vec2(xa, ya, xb, yb, xa, ya, xc, yc) / leng
        End If
    End Function

    ''' <summary>座標変換</summary>
    ''' <param name="mx,my">換算前座標</param>
    ''' <param name="zx,zy">換算前座標の原点</param>
    ''' <param name="ax,ay">換算後座標</param>
    ''' <param name="kx,ky">換算後座標の原点</param>
    ''' <param name="sn">sin</param>
    ''' <param name="cs">cos</param>
    ''' <param name="scl">縮尺</param>
    ''' <returns>0：正常</returns>
    Public Function funCal_cvt(ByVal mx As Double, ByVal my As Double, ByVal zx As Double, ByVal zy As Double, ByVal cs As Double, ByVal sn As Double, ByVal scl As Double, ByVal kx As Double, ByVal ky As Double, ByRef ax As Double, ByRef ay As Double) As Integer
        Dim csx As Double, csy As Double, kx1 As Double, ky1 As Double
        ' Moves the origin to (zx, zy), rotates counter-clockwise by the angle whose cosine is cs
        ' and sine is sn, scales by scl and shifts to (kx, ky). Example: point (1,0) with origin
        ' 0, cs = 0, sn = 1, scl = 2 and k = (10,10) maps to (10,12). The return value is always
        ' 0.
        kx1 = mx - zx : ky1 = my - zy
        csx = kx1 * cs - ky1 * sn : csy = kx1 * sn + ky1 * cs
        ax = kx + csx * scl : ay = ky + csy * scl
        funCal_cvt = 0
    End Function

    ''' <summary>線素がX_min,X_max,Y_min,Y_maxを超える時、直線と境界の交点を求める</summary>
    ''' <param name="sx,sy">線素始点座標</param>
    ''' <param name="ex,ey">線素終点座標</param>
    ''' <param name="xmin,ymin">境界1座標</param>
    ''' <param name="xmax,ymax">境界2座標</param>
    ''' <returns>0：正常、1:交点無し</returns>
    Public Function funCal_lsoto(ByRef sx As Double, ByRef sy As Double, ByRef ex As Double, ByRef ey As Double, ByVal xmin As Double, ByVal ymin As Double, ByVal xmax As Double, ByVal ymax As Double) As Integer
        Dim ks(4) As Double, ke(4) As Double
        Dim flgs As Integer, flge As Integer, i As Integer
        flgs = 0 : flge = 0 : i = 0
        ' flgs and flge mark whether the start and end lie outside the rectangle; if neither does,
        ' the segment is kept as it is and 0 is returned.
        If sx > xmax Then flgs = 1
        If sx < xmin Then flgs = 1
        If sy > ymax Then flgs = 1
        If sy < ymin Then flgs = 1
        If ex > xmax Then flge = 1
        If ex < xmin Then flge = 1
        If ey > ymax Then flge = 1
        If ey < ymin Then flge = 1
        If flgs <> 0 Or flge <> 0 Then
            ' The four edges are tried in the order left, top, right, bottom. ks receives the x
            ' and ke the y of each crossing that lies on both the segment and the edge. A miss
            ' still writes into slot i, but i does not advance, so the next edge overwrites it.
            If funCal_ktn(sx, sy, ex, ey, xmin, ymin, xmin, ymax, ks(i), ke(i)) = 0 Then i = i + 1
            If funCal_ktn(sx, sy, ex, ey, xmin, ymax, xmax, ymax, ks(i), ke(i)) = 0 Then i = i + 1
            If funCal_ktn(sx, sy, ex, ey, xmax, ymax, xmax, ymin, ks(i), ke(i)) = 0 Then i = i + 1
            If funCal_ktn(sx, sy, ex, ey, xmax, ymin, xmin, ymin, ks(i), ke(i)) = 0 Then i = i + 1
            If i = 0 Then funCal_lsoto = 1 : Exit Function   '交点無し
            ' With two crossings, the new segment runs from the first edge hit to the second in
            ' edge order, which can reverse its direction. Example: for a 0–10 square and
            ' (5,5)–(15,5), only the right edge hits, at (10,5), and because the end was outside,
            ' the end becomes (10,5). Three or four hits, as when a corner counts for two edges,
            ' change nothing and still return 0.
            If i = 2 Then
                sx = ks(0) : ex = ks(1)
                sy = ke(0) : ey = ke(1)
            ElseIf i = 1 And flgs = 1 Then
                sx = ks(0) : sy = ke(0)
            ElseIf i = 1 And flge = 1 Then
                ex = ks(0) : ey = ke(0)
            End If
        End If
        funCal_lsoto = 0
    End Function
    ''' <summary>誤差関数</summary>
    Public Function erf(ByVal z As Double) As Double
        ' Integrates exp(−x²) from 0 to z with Simpson's rule over nn steps of dt, then scales by
        ' 2/√π. dt carries the sign of z, so a negative z gives a negative result.
        Dim sgm As Double, s As Double, nn As Double, dt As Double
        Dim k As Integer, k0 As Double, k1 As Double, k2 As Double
        sgm = 0.0 : s = 0.0
        ' nn is made even because each pass covers two steps of dt, one Simpson panel. It is at
        ' least 2, so the loop always runs.
        nn = rnd455(Math.Abs(z) * 100, 0) : If Int(nn) Mod 2 = 1 Then nn = nn + 1
        If nn < 2 Then nn = 2
        dt = z / nn
        For k = 0 To nn / 2 - 1
            ' sgm steps through 0, dt, 2dt, and so on. Each pass adds one panel (k0 + 4k1 +
            ' k2)·dt/3 covering [sgm, sgm + 2dt].
            k0 = Math.Exp(-sgm * sgm) : sgm = sgm + dt
            k1 = Math.Exp(-sgm * sgm) : sgm = sgm + dt
            k2 = Math.Exp(-sgm * sgm) : s = s + (k0 + 4 * k1 + k2) * dt / 3
        Next
        s = s * 2 / Math.Sqrt(3.14159265358979)
        erf = s
    End Function
    ''' <summary>鉄筋のかぶり(d)から片鉄筋の鉄筋から鉄筋までの長さを算出します．</summary>
    Public Function Cal_Ukehari_Length(ByVal UKD1 As Double, ByVal UKD2 As Double, ByVal UKD3 As Double, ByVal UKD4 As Double, ByVal n As Integer) As Double
        ' Example: n = 3 with UKD1 = 50, UKD2 = 10, UKD3 = 20, UKD4 = 100 gives 100 + 40 + 40 +
        ' 100 = 280. At n = 1 the (n − 2) term is negative and subtracts UKD4.
        Return UKD1 * 2 + (n - 1) * UKD2 * 2 + (n - 1) * UKD3 + (n - 2) * UKD4
    End Function

    ''' <summary>桁違いの数値の表示を基準にあわせる</summary>
    Public Sub Set_PdKetaMarume(ByRef A As Double, ByRef B As Double, ByVal p As Double)
        Dim Z As Double
        Z = A
        ' B is replaced by its rnd455 value at p, and Z holds the rnd455 value of A. When these
        ' differ by 0.001 or more, A simply takes Z.
        B = rnd455(B, p) : Z = rnd455(Z, p)
        If Math.Abs(B - Z) >= 0.001 Then
            A = Z : Exit Sub
        ElseIf (A - Z) > 0 Then
            A = Z + 0.001 : Exit Sub
        ElseIf (A - Z) < 0 Then
            A = Z - 0.001 : Exit Sub
        ElseIf (A - Z) = 0 Then
            A = Z : Exit Sub
        End If
    End Sub
End Module

''' <summary>
''' Section calculations driven by data in khn: neutral-axis depth, bar or tendon force and moment
''' at ultimate, and elastic stresses under a design moment. The force routines solve an equilibrium
''' quadratic for each branch of a piecewise stress–strain rule, trying the branches in a fixed
''' order. They keep the first branch whose resulting strain falls inside that branch's range. The
''' ultimate-moment and stress routines instead bisect the neutral-axis depth, integrating the
''' compression zone in strips at each step through CoNc_eg (stress-block force and moment) or
''' CoNc_sg (area, first and second moment). Cal_Genk dispatches to other modules according to
''' khn.psw.
''' </summary>
Module Cal_HR
    ''' <summary>
    ''' A zero khn.psw(n) runs Cal_Uke alone and returns; any other value runs Cal_Syk and then
    ''' Cal_Ykk, in that order.
    ''' </summary>
    Public Sub Cal_Genk(ByVal n As Integer)
        '******************************************************************************
        'Function    :Cal_Genk
        'Parameter   :n
        'Description :計算終了後の計算書のメイン関数です.
        '******************************************************************************
        If khn.psw(n) = 0 Then
            Cal_Uke.Cal_Genk_Uk()           '軸方向鉄筋の算定
            Exit Sub
        End If
        Cal_Syk.Cal_Genk_Sk()               'せん断補強鉄筋の算定
        Cal_Ykk.Cal_Genk_Yk()               '適用規定の確認
    End Sub

    ''' <summary>
    ''' Finds the ultimate neutral-axis depth dx and bar force Tps by trying two cases in order.
    ''' Joken 0 takes the bar stress as Fyd·Eps/Esf. With A·dx = Aps·(Fyd/Esf)·m_dEpsu·(m_dY −
    ''' dx)/dx this gives A·dx² + B·dx + C = 0, and the case is kept when Eps &lt; Esf. Joken 1
    ''' takes the stress as Fyd, so dx = Aps·Fyd/A, and is kept when Eps &gt; Esf. If neither case
    ''' is kept, iEp keeps the caller's value and Tps follows that value.
    ''' </summary>
    Public Sub Cal_Tps_TK(ByVal Fcd As Double, ByVal Fyd As Double, ByVal Esf As Double, ByVal m_dB As Double, ByVal m_dY As Double, ByVal Aps As Double,
                    ByRef dx As Double, ByRef Eps As Double, ByRef iEp As Integer,
                    ByRef Ca As Double, ByRef Cb As Double, ByRef Cc As Double,
                    ByRef Tps As Double)

        Dim A As Double     '2次式のaの係数
        Dim B As Double     '2次式のbの係数
        Dim C As Double     '2次式のcの係数
        Dim Joken As Integer      '条件式
        Dim Z_Thin(1) As Double

        Joken = 0
        While Joken <= 1

            'Esf=Epsの+−判定
            Select Case Joken
                Case 0
                    A = 0.85 * Fcd * 0.8 * m_dB
                    B = Aps * Fyd / Esf * khn.m_dEpsu
                    C = Aps * Fyd / Esf * khn.m_dEpsu * m_dY * (-1)
                    '2次方程式の解 吟味
                    If B * B - 4 * A * C < 0 Then
                        dx = -1
                    Else
                        Z_Thin(0) = (-B + Math.Sqrt(B * B - 4 * A * C)) / (2 * A)
                        Z_Thin(1) = (-B - Math.Sqrt(B * B - 4 * A * C)) / (2 * A)
                        ' The root built with +√ is used when it is positive; otherwise the other
                        ' root is used.
                        If Z_Thin(0) > 0 Then dx = Z_Thin(0) Else dx = Z_Thin(1)
                        dx = rnd455(dx, 1)
                        ' Strain compatibility: strain rises linearly from zero at depth dx to
                        ' m_dEpsu at the compressed edge, so at depth m_dY it is m_dEpsu·(m_dY −
                        ' dx)/dx. Example: m_dY = 500 and dx = 100 give 4·m_dEpsu.
                        Eps = (m_dY - dx) / dx * khn.m_dEpsu
                        Eps = rnd455(Eps, 6)

                        If Esf > Eps Then
                            iEp = Joken
                            Exit While
                        End If
                    End If

                Case 1
                    '中立軸が主鉄筋レベルにある時でEsf<Epsなら
                    A = 0.85 * Fcd * 0.8 * m_dB
                    B = 0
                    C = 0
                    '小数点の桁数を区切って計算する
                    A = rnd455(A, 1)
                    B = rnd455(B, 1)
                    C = rnd455(C, 1)

                    dx = Aps * Fyd / A
                    dx = rnd455(dx, 1)
                    Eps = (m_dY - dx) / dx * khn.m_dEpsu
                    Eps = rnd455(Eps, 6)
                    If Esf < Eps Then iEp = Joken : Exit While

            End Select
            Joken = Joken + 1
        End While

        ' Ca, Cb and Cc report the coefficients of the last case tried, which is the accepted case
        ' whenever the loop exits early.
        Ca = A : Cb = B : Cc = C
        Select Case iEp
            Case 0
                Tps = Aps * Fyd / Esf * Eps
            Case 1 : Tps = Aps * Fyd
        End Select
        Tps = rnd455(Tps / 1000, 3)


    End Sub

    ''' <summary>
    ''' Runs the same search as Cal_Tps_TK for a tendon whose stress–strain line rises from the
    ''' origin to (Eps0_A, Fpud_A), then runs straight to (Eps0_B, Fpud_B), then stays at Fpud_B.
    ''' Its strain adds the prestrain Sgped/Ess to the compatibility strain. Joken 0, 1 and 2 are
    ''' tried in that order, and the first whose Eps lies on its own segment is kept. Joken 1
    ''' requires Eps0_B ≠ Eps0_A.
    ''' </summary>
    Public Sub Cal_Tps_PC(ByVal Fcd As Double, ByVal Fpud_A As Double, ByVal Eps0_A As Double, ByVal Fpud_B As Double, ByVal Eps0_B As Double,
                   ByVal Ess As Double, ByVal m_dB As Double, ByVal m_dY As Double, ByVal Aps As Double, ByVal Sgped As Double,
                   ByRef dx As Double, ByRef Eps As Double, ByRef iEp As Integer,
                   ByRef Ca As Double, ByRef Cb As Double, ByRef Cc As Double,
                   ByRef Tps As Double)

        Dim A As Double     '2次式のaの係数
        Dim B As Double     '2次式のbの係数
        Dim C As Double     '2次式のcの係数
        Dim Joken As Integer      '条件式
        Dim Z_Thin(1) As Double

        Joken = 0
        While Joken <= 2

            'Esf=Epsの+−判定
            Select Case Joken
                Case 0
                    A = 0.85 * Fcd * 0.8 * m_dB
                    ' From A·dx² = Aps·(Fpud_A/Eps0_A)·(m_dEpsu·(m_dY − dx) + (Sgped/Ess)·dx),
                    ' collecting the dx terms gives this B and this C.
                    B = -1 * Aps * Fpud_A / Eps0_A * (Sgped / Ess - khn.m_dEpsu)
                    C = -1 * Aps * Fpud_A / Eps0_A * m_dY * khn.m_dEpsu


                    '小数点の桁数を区切って計算する
                    A = rnd455(A, 1)
                    B = rnd455(B, 1)
                    C = rnd455(C, 1)

                    '2次方程式の解 吟味
                    If B * B - 4 * A * C < 0 Then
                        dx = -1
                    Else
                        Z_Thin(0) = (-B + Math.Sqrt(B * B - 4 * A * C)) / (2 * A)
                        Z_Thin(1) = (-B - Math.Sqrt(B * B - 4 * A * C)) / (2 * A)
                        If Z_Thin(0) > 0 Then dx = Z_Thin(0) Else dx = Z_Thin(1)
                        dx = rnd455(dx, 1)
                        Eps = (m_dY - dx) / dx * khn.m_dEpsu + Sgped / Ess
                        Eps = rnd455(Eps, 6)
                        If Eps0_A > Eps Then iEp = Joken : Exit While
                    End If

                Case 1
                    'Eps0_A＜Eps＜Eps0_B
                    A = 0.85 * Fcd * 0.8 * m_dB
                    ' Stress on the middle segment is Fpud_A + (Eps − Eps0_A)/(Eps0_B −
                    ' Eps0_A)·(Fpud_B − Fpud_A). Substituting the compatibility strain and
                    ' multiplying through by dx gives this B and this C.
                    B = -1 * Aps * (Fpud_A + (Sgped / Ess - Eps0_A - khn.m_dEpsu) / (Eps0_B - Eps0_A) * (Fpud_B - Fpud_A))
                    C = -1 * Aps * (Fpud_B - Fpud_A) / (Eps0_B - Eps0_A) * m_dY * khn.m_dEpsu


                    '小数点の桁数を区切って計算する
                    A = rnd455(A, 1)
                    B = rnd455(B, 1)
                    C = rnd455(C, 1)

                    '2次方程式の解 吟味
                    If B * B - 4 * A * C < 0 Then
                        dx = -1
                    Else
                        Z_Thin(0) = (-B + Math.Sqrt(B * B - 4 * A * C)) / (2 * A)
                        Z_Thin(1) = (-B - Math.Sqrt(B * B - 4 * A * C)) / (2 * A)
                        If Z_Thin(0) > 0 Then dx = Z_Thin(0) Else dx = Z_Thin(1)
                        dx = rnd455(dx, 1)
                        Eps = (m_dY - dx) / dx * khn.m_dEpsu + Sgped / Ess
                        Eps = rnd455(Eps, 6)

                        If Eps0_A <= Eps And Eps <= Eps0_B Then
                            iEp = Joken
                            Exit While
                        End If
                    End If


                    '中立軸が主鉄筋レベルにある時でEsf<Epsなら
                Case 2
                    A = 0.85 * Fcd * 0.8 * m_dB
                    B = 0
                    C = 0
                    '小数点の桁数を区切って計算する
                    A = rnd455(A, 1)
                    B = rnd455(B, 1)
                    C = rnd455(C, 1)
                    ' With the stress capped at Fpud_B the force is constant, so dx follows
                    ' directly from A·dx = Aps·Fpud_B; B and C stay 0.
                    dx = Aps * Fpud_B / A
                    dx = rnd455(dx, 1)
                    Eps = (m_dY - dx) / dx * khn.m_dEpsu + Sgped / Ess
                    Eps = rnd455(Eps, 6)
                    If Eps0_B < Eps Then
                        iEp = Joken
                        Exit While
                    End If

            End Select
            Joken = Joken + 1
        End While

        Ca = A : Cb = B : Cc = C
        ' Tps applies the stress rule of the accepted case to the final Eps.
        Select Case iEp
            Case 0
                Tps = Aps * Fpud_A / Eps0_A * Eps
            Case 1
                Tps = Aps * (Fpud_A + (Eps - Eps0_A) / (Eps0_B - Eps0_A) * (Fpud_B - Fpud_A))
            Case 2
                Tps = Aps * Fpud_B
        End Select
        Tps = rnd455(Tps / 1000, 3)

    End Sub

    ''' <summary>
    ''' Finds the ultimate neutral-axis depth and moment for layer p. The first bisection assumes
    ''' the bar has yielded, with force Asp·Fyd. If the strain that results is below YieldPoint =
    ''' Fyd/khn.Ess, a second bisection repeats the search with the elastic force Asp·khn.Ess·es.
    ''' Both searches bisect d_Qu between 0 and m_dy(p) until the concrete resultant Igk from
    ''' CoNc_eg equals the bar force.
    ''' </summary>
    Public Sub Cal_revT_Mud(ByVal Ukt As Hri_Shgn_Data, ByVal p As Integer, ByVal gb As Double, ByRef dx As Double, ByRef Mx As Double, ByRef Tps As Double)
        Dim s As Double, e As Double, c As Double, SGc As Double, Asp As Double
        Dim LowSlin As Double, Check_SIG As Double, d_Qu As Double
        Dim Syu As Double, Eyu As Double, Em As Double
        Dim Jw As Integer
        Dim i As Integer

        Dim Fyd As Double, YieldPoint As Double                 '2016.1.25追加
        Fyd = khn.m_dFyd(0) : YieldPoint = Fyd / khn.Ess

        s = 0               'sは応力度を算定するうえで必要な微小区間（常に中立軸側）
        e = Ukt.m_dy(p)     'eは応力度を算定するうえで必要な微小区間（常に主鉄筋側）
        With Ukt
            Syu = .m_dh : Eyu = .m_dhr
            c = .m_db : Em = .m_dbr
            Asp = .mdAs(p)
        End With

        '主鉄筋の算定
        '引張部分の計算
        Dim es As Double, Igk As Double, SnkD As Double

        i = 0
        ' The search stops when the forces agree within 1e−6, when the bracket narrows below
        ' 1e−13, or after 1000 steps. In the last case d_Qu is set to 0, which makes es 0 below.
        While Math.Abs(s - e) >= 1 * 0.0000000000001 '誤差1*e-13
            Jw = 200      '分割数
            d_Qu = (s + e) / 2
            ' This pass gives CoNc_eg m_dy(p) as its depth argument, while the elastic pass gives
            ' it m_dh.
            Call CoNc_eg(p, Jw, Ukt.m_dy(p), Eyu, c, Em, d_Qu, 0.85, 0.002, khn.m_dEpsu, khn.m_dFcd(0, 0), Igk, SnkD)
            sgc = Asp * Fyd
            Check_SIG = sgc * (Ukt.m_dy(p) - d_Qu)
            ' Only the second assignment is used: concrete force minus bar force. A positive gap
            ' means too much compression, so the upper bound e drops to d_Qu; a negative gap
            ' raises s.
            LowSlin = SnkD - Check_SIG
            LowSlin = Igk - sgc
            If LowSlin > 0 Then
                e = d_Qu
            ElseIf LowSlin < 0 Then
                s = d_Qu
            Else
                Exit While
            End If

            If Math.Abs(LowSlin) < 1 * 0.000001 Then Exit While
            i = i + 1
            If i > 1000 Then d_Qu = 0 : Exit While
        End While

        If d_Qu = 0 Then
            es = 0
        Else
            ' Bar strain is taken from the same linear profile, m_dEpsu·(m_dy(p) − d_Qu)/d_Qu.
            es = (Ukt.m_dy(p) - d_Qu) / d_Qu * khn.m_dEpsu
        End If
        ' Below YieldPoint the yielded assumption fails, so the search restarts from the full
        ' bracket with an elastic bar force.
        If es < YieldPoint Then
            'Es<Eyなら通常の計算を行う
            s = 0
            e = Ukt.m_dy(p)
            '*******************************************************
            '2分法により中立軸位置を計算する
            Do While Math.Abs(s - e) >= 1 * 0.0000000000001
                '--------------------------------------------------------
                d_Qu = (s + e) / 2
                Jw = 100
                Call CoNc_eg(p, Jw, Syu, Eyu, c, Em, d_Qu, 0.85, 0.002, khn.m_dEpsu, khn.m_dFcd(0, 0), Igk, SnkD)
                sgc = Asp * Fyd / YieldPoint * (Ukt.m_dy(p) - d_Qu) / d_Qu * khn.m_dEpsu
                Check_SIG = sgc * (Ukt.m_dy(p) - d_Qu)
                LowSlin = SnkD - Check_SIG
                LowSlin = Igk - sgc
                If LowSlin > 0 Then
                    e = d_Qu
                ElseIf LowSlin < 0 Then
                    s = d_Qu
                Else
                    Exit Do
                End If
                If Math.Abs(LowSlin) < 1 * 0.000001 Then Exit Do
            Loop
        End If

        dx = rnd455(d_Qu, 1)
        Tps = rnd455(sgc / 1000, 3)
        ' Mx is the concrete moment sum SnkD divided by gb and by 1e6, and Tps is the last bar
        ' force divided by 1000.
        Mx = rnd455(SnkD / gb / 1.0E+06, 1)

    End Sub
    '*************************************************************************************
    '　　終局曲げモーメント時の中立軸と主鉄筋および、せん断補強鉄筋の応力度式
    '*************************************************************************************
    Public Sub Cal_revT_Sgs(ByVal Ukt As Hri_Shgn_Data, ByVal p As Integer, ByVal Md As Double, _
                            ByRef dx As Double, ByRef SGc As Double, ByRef SGs As Double)
        ' Computes elastic cracked-section stresses under Md, with the bar stiffness scaled by
        ' khn.m_dNe. Bisection between 0 and m_dh finds the depth Xm at which Ssei, the
        ' compression area's first moment about the neutral axis, equals Ne·Asp·(m_dy(p) − Xm).
        ' Example: uniform width 1000, Ne = 15, Asp = 1000 and depth 500 give 500·Xm² = 15000·(500
        ' − Xm), so Xm ≈ 108.4.
        Dim Syu As Double, Eyu As Double, C As Double, Em As Double, Es As Double, Asp As Double
        Dim Ne As Double, Igk As Double, Ssei As Double, SnkD As Double
        Dim s As Double, e As Double, Xm As Double
        Dim Es1 As Double, Mri As Double, As2t As Double

        With Ukt
            Syu = .m_dh : Eyu = .m_dhr
            C = .m_db : Em = .m_dbr
            Asp = .mdAs(p)
            Es = .m_dy(p)
        End With
        Ne = khn.m_dNe

        s = 0
        e = Syu

        '*******************************************************
        '2分法により中立軸位置を計算する
        Do While Math.Abs(s - e) >= 0.0000001 '--------------------------------------------------------
            Xm = (s + e) / 2
            ' CoNc_sg returns area, first moment and second moment into Igk, Ssei and SnkD; Igk is
            ' overwritten below.
            Call CoNc_sg(p, 1000, Es, Eyu, C, Em, Xm, Igk, Ssei, SnkD)
            Es1 = Asp * (Es - Xm)
            Mri = Ssei - (Ne * Es1)
            ' A positive Mri means the compression side outweighs the bar term, so the neutral
            ' axis is too deep and e moves down.
            If Mri > 0 Then
                e = Xm
            ElseIf Mri < 0 Then
                s = Xm
            Else
                Exit Do
            End If
            If Math.Abs(Mri) < 1 * 0.00000001 Then Exit Do
        Loop
        '主鉄筋の断面積と偏心距離を求める
        As2t = Asp * (Es - Xm) * (Es - Xm)
        '------換算断面二次モーメント-(Igc3)
        Igk = SnkD + Ne * As2t

        ' SGc is the stress at the compressed edge, Md·Xm/Igk. SGs carries it linearly to the bar
        ' depth and multiplies by Ne.
        dx = Xm : SGc = Md / Igk * Xm : SGs = SGc * Ne * (Es - Xm) / Xm

    End Sub
    '******************************************************************************
    'ch-no :70
    'Sub   :CoNc_eg
    'Parm  :Sw     圧縮領域幅 選択　　　　<in>  (0:bw=b,1:bw<>b)
    '       :Nb     分割数　　　　　　　　<in>   　
    '       :D      部材高さ　　　　　　　<in> 
    '       :t      圧縮フランジ厚さ　　　<in> 
    '       :b      部材幅　　　　　　　　<in> 
    '       :bw     部材腹部幅　　　　　　<in> 
    '       :Xb     中立軸位置　　　　　　<in> 
    '       :Xk1    換算ストレスブロックの又等係数<in> 
    '       :Ecy    放物線域の上限ひずみ　<in> 
    '       :Ecu    終局ひずみ　　　　　　<in> 
    '       :Fcd    設計圧縮強度　　　　　<in> 
    '       :Sum1    圧縮領域の合力　　　　<out>
    '       :Sum2    圧縮領域断面１次モーメント
    ' Memo  :Phase-1
    '******************************************************************************
    Public Sub CoNc_eg(ByVal sw As Integer, ByVal Nb As Double, ByVal D As Double, ByVal t As Double, _
                   ByVal b As Double, ByVal bw As Double, ByVal Xb As Double, ByVal Xk1 As Double, _
                   ByVal Ecy As Double, ByVal Ecu As Double, ByVal Fcd As Double, _
                   ByRef Sum1 As Double, ByRef Sum2 As Double)

        Dim dh As Double
        Dim i As Double
        Dim Xi_1 As Double, Sgc As Double, Sgc1 As Double, b1 As Double

        ' The compressed depth Xb is split into Nb strips. Positions are set so strain is 0 at D −
        ' Xb and Ecu at D, giving each strip centre the strain Ecu·(i − 0.5)/Nb.
        dh = Xb / Nb
        Sum1 = 0                                            '1.他変数の初期化
        Sum2 = 0

        For i = 1 To Nb                                     '2.圧縮領域断面１次モーメント
            Xi_1 = D - Xb + (i - 0.5) * dh
            Sgc = Ecu / Xb * (Xi_1 - (D - Xb))
            ' Below Ecy the stress follows the parabola Xk1·Fcd·(ε/Ecy)(2 − ε/Ecy); for example ε
            ' = Ecy/2 gives 0.75·Xk1·Fcd. From Ecy upward the stress stays at Xk1·Fcd.
            If Sgc = 0 Or Sgc < Ecy Then
                Sgc1 = Xk1 * Fcd * Sgc / Ecy * (2 - Sgc / Ecy)
            Else
                Sgc1 = Xk1 * Fcd
            End If
            ' With a nonzero sw, strips within t of D get width bw and the others b. With sw = 0,
            ' strips whose position is at most t get bw.
            If sw Then
                If D - Xi_1 <= t Then
                    b1 = bw * dh
                Else
                    b1 = b * dh
                End If
            Else
                If Xi_1 <= t Then
                    b1 = bw * dh
                Else
                    b1 = b * dh
                End If
            End If

            ' Sum1 is the compressive force and Sum2 its moment about the position origin, not
            ' about the neutral axis.
            Sum1 = Sum1 + Sgc1 * b1
            Sum2 = Sum2 + Sgc1 * Xi_1 * b1                  '圧縮領域断面１次モーメントの計算
        Next i

    End Sub
    '******************************************************************************
    'ch-no :70  *Revision-2* 90.10.08
    'Sub   :CoNc_SG
    'Parm  :Sw     圧縮領域幅 選択　　　　<in>  (0:bw=b,1:bw<>b)
    '       :Nb     分割数　　　　　　　　<in>   
    '       :D      部材高さ　　　　　　　<in> 
    '       :t      圧縮フランジ厚さ　　　<in> 
    '       :b      部材幅　　　　　　　　<in> 
    '       :bw     部材腹部幅　　　　　　<in> 
    '       :Xb     中立軸位置　　　　　　<in> 
    '       :Sum1    圧縮領域断面積　　　<out>
    '       :Sum2    圧縮領域断面１次モーメント
    '       :Sum3    圧縮領域断面２次モーメント
    ' Memo  :Phase-1
    '******************************************************************************
    Public Sub CoNc_sg(ByVal sw As Integer, ByVal Nb As Double, ByVal D As Double, ByVal t As Double, _
                        ByVal b As Double, ByVal bw As Double, ByVal Xb As Double, _
                        ByRef Sum1 As Double, ByRef Sum2 As Double, ByRef Sum3 As Double)

        Dim dh As Double
        Dim i As Double
        Dim Xi_1 As Double, Sgc As Double, b1 As Double

        ' Uses the same strips as CoNc_eg but with unit stress, so the sums are purely geometric:
        ' area, first moment and second moment.
        dh = Xb / Nb
        Sum1 = 0                                            '1.他変数の初期化
        Sum2 = 0
        Sum3 = 0

        For i = 1 To Nb                                     '2.圧縮領域断面１次モーメント
            Xi_1 = D - Xb + (i - 0.5) * dh
            Sgc = 1
            If sw Then
                If D - Xi_1 <= t Then
                    b1 = bw * dh
                Else
                    b1 = b * dh
                End If
            Else
                If Xi_1 <= t Then
                    b1 = bw * dh
                Else
                    b1 = b * dh
                End If
            End If
            ' The width test above needs the unshifted position, so the shift to a distance from
            ' the neutral axis at D − Xb must come after it. The moments are therefore taken about
            ' the neutral axis.
            Xi_1 = Xi_1 + Xb - D
            Sum1 = Sum1 + Sgc * b1
            Sum2 = Sum2 + Sgc * b1 * Xi_1                    '圧縮領域断面１次モーメントの計算
            Sum3 = Sum3 + Sgc * b1 * Xi_1 * Xi_1
        Next i

    End Sub
    '*************************************************************************************
    '　　終局曲げモーメント時の中立軸と主鉄筋および、せん断補強鉄筋の応力度式
    '*************************************************************************************
    Public Sub Cal_revT_Sgs2(ByVal Ukt As Hri_Shgn_Data, ByVal p As Integer, ByVal Md As Double, _
                            ByRef dx As Double, ByRef SGc As Double, ByRef SGs As Double, ByRef SGt As Double)
        ' Works like Cal_revT_Sgs, but adds a second bar layer of area As2t at depth Es2 to both
        ' the neutral-axis balance and the transformed second moment.
        Dim Syu As Double, Eyu As Double, C As Double, Em As Double, Es As Double, Asp As Double
        Dim Ne As Double, Igk As Double, Ssei As Double, SnkD As Double
        Dim s As Double, e As Double, Xm As Double
        Dim Es1 As Double, Mri As Double, As2t As Double
        Dim Es2 As Double, SsP2 As Double, As2t2 As Double
        Dim d As Integer         '2009.09.04
        '2009.09.04
        If p = 0 Then
            d = 1
        Else
            d = 0
        End If
        With Ukt
            Syu = .m_dh : Eyu = .m_dhr
            C = .m_db : Em = .m_dbr
            Asp = .mdAs(p)
            Es = .m_dy(p)
            Es2 = .mdy2(p) '2009.09.04
            As2t = .mdAs(d)
        End With
        Ne = khn.m_dNe

        s = 0
        e = Syu
        '*******************************************************
        '2分法により中立軸位置を計算する
        Do While Math.Abs(s - e) >= 0.0000001 '--------------------------------------------------------
            Xm = (s + e) / 2
            Call CoNc_sg(p, 1000, Es, Eyu, C, Em, Xm, Igk, Ssei, SnkD)
            Es1 = Asp * (Es - Xm)
            SsP2 = As2t * (Xm - Es2)
            ' A second layer on the compressed side (Xm > Es2) adds to the compression moment; Mri
            ' = 0 is the balance point.
            Mri = Ssei + (Ne * SsP2) - (Ne * Es1)
            If Mri > 0 Then
                e = Xm
            ElseIf Mri < 0 Then
                s = Xm
            Else
                Exit Do
            End If
            If Math.Abs(Mri) < 1 * 0.00000001 Then Exit Do
        Loop
        '主鉄筋の断面積と偏心距離を求める
        As2t2 = Asp * (Es - Xm) * (Es - Xm)
        '追加部分
        As2t2 = As2t2 + As2t * (Es2 - Xm) * (Es2 - Xm)
        '------換算断面二次モーメント-(Igc3)
        Igk = SnkD + Ne * As2t2
        dx = Xm : SGc = Md / Igk * Xm : SGs = SGc * Ne * (Es - Xm) / Xm
        ' SGt is the Ne-scaled stress at the second layer, positive while that layer lies between
        ' the compressed edge and the neutral axis.
        SGt = SGc * Ne * (Xm - Es2) / Xm

    End Sub

End Module

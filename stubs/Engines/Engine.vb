' Stand-in for the calculation programs PCCreateData, PCEffect and PCExamine (model in Beam.vb).
' Each runs for the direction in CAL_DATA on the project in PCJ_WIN.CAL and writes what TALLALOR
' reads next, in the line order of its readers: CHK_DAT0/1 (Chk_Data_Kui), CEK_FLG and CAL_FLG
' (Read_Cal_FLG: 0 on the first line when the input could be worked, else 1 and the reason),
' HRp_Data_Syk/Ykk/Uke.csv (Read_HRpData_Sk/Yk/Uk), Syk/Ykk/Uke_shgn.csv (Read_HriShgn_*) and
' Cal_Shgn.csv (Read_CalShgn).
Module Engine

    Private Girder As Boolean           'the direction of CAL_DATA is the girder one, else 受梁
    Private Gd As Integer               'girder direction (pile spacings T_Pos 0, Y_Pos 1)
    Private Hg, Uk As Beam              'main girder (per girder), receiving beam
    Private Yk(1) As Beam               'cross girder: 主桁部, 桁間部
    Private Bg, Hh, Bu, Hu As Double    'girder width, height; receiving beam width, height (mm)
    Private Tk(1) As Double             'largest rated and total moving load (kN)

    ''' <summary>
    ''' Writes a csv line of numbers the way Val reads them back.
    ''' </summary>
    Class Csv
        Inherits IO.StreamWriter
        Sub New(ByVal name As String)
            MyBase.New(name, False, SJIS)
        End Sub
        Sub L(ParamArray v() As Object)
            WriteLine(String.Join(",", v.Select(Function(x) If(TypeOf x Is Double, CDbl(x).ToString("0.######", Globalization.CultureInfo.InvariantCulture), CStr(x)))))
        End Sub
    End Class

    ''' <summary>
    ''' The pile checks of the input: line 0 corrosion (1 upper level above the underside of the
    ''' superstructure, 2 no wall left after corrosion), line 1 soil (1 no layers, 2 pile tip above
    ''' the lowest layer), line 2 spliced piles (none). Each line holds the first failure, where:
    ''' state (1 current, 2 service life), row, and the pile's columns in both directions.
    ''' </summary>
    Function CreateData() As Integer
        Dim cd() As String = CalData()
        Dim code(2) As Integer, at(2) As String
        Try
            Load("PCJ_WIN.CAL")
            For Each p In Piles
                For k As Integer = 0 To 1
                    For r As Integer = 0 To p.Fsk(k).Count - 1
                        Dim e As Integer = If(p.Fsk(k)(r)(0) > G("Jobu_Dw"), 1, If(p.Atsusa - p.Fsk(k)(r)(1) <= 0, 2, 0))
                        If e <> 0 And code(0) = 0 Then code(0) = e : at(0) = Place(k + 1, r + 1, p)
                    Next
                Next
                If code(1) = 0 Then
                    If p.Doso.Count = 0 Then
                        code(1) = 1 : at(1) = Place(1, 0, p)
                    ElseIf G("Jobu_Dw") - p.Length > p.Doso.Last() Then
                        code(1) = 2 : at(1) = Place(1, p.Doso.Count, p)
                    End If
                End If
            Next
        Catch ex As Exception
            'an input that cannot be read is reported by PCEffect
        End Try
        Using w As New IO.StreamWriter("CHK_DAT" & CInt(Val(cd(2))), False, SJIS)
            For i As Integer = 0 To 2
                w.WriteLine(String.Format("{0,11}{1,11}", code(i), at(i)))
            Next
        End Using
        Return 0
    End Function

    Private Function Place(ByVal ty As Integer, ByVal dn As Integer, ByVal p As CalIn.Pile) As String
        Return ty & dn.ToString("00") & p.I.ToString("00") & p.J.ToString("00")
    End Function

    Function Effect() As Integer
        Return Run("CEK_FLG", Sub()
                                  If Girder Then
                                      WriteHRpSyk() : WriteHRpYkk()
                                  Else
                                      WriteHRpUke()
                                  End If
                              End Sub)
    End Function

    Function Examine() As Integer
        Return Run("CAL_FLG", Sub()
                                  WriteCalShgn()
                                  If Girder Then
                                      WriteSykShgn() : WriteYkkShgn()
                                  Else
                                      WriteUkeShgn()
                                  End If
                              End Sub)
    End Function

    ''' <summary>
    ''' Reads the input, builds the model and writes; the flag file says whether it could.
    ''' </summary>
    Private Function Run(ByVal flag As String, ByVal work As Action) As Integer
        Dim msg As String = ""
        Try
            Dim cd() As String = CalData()
            Girder = Val(cd(4)) <> 0
            Gd = If(Girder, 0, 1) Xor CInt(Val(cd(2)))
            Load("PCJ_WIN.CAL")
            Build()
            If Hg.L <= 0 Or Uk.L <= 0 Then
                msg = "支間長（杭間隔）が設定されていません"
            ElseIf Bg <= 0 Or Hh <= 0 Then
                msg = "ホロー桁の断面が設定されていません"
            ElseIf Hu <= 0 Or Bu <= 0 Then
                msg = "受梁の断面が設定されていません"
            ElseIf GI(If(Girder, "RC1np", "RC0np"), 2) <= 0 Then
                msg = "着目点が設定されていません"
            Else
                work()
            End If
        Catch ex As Exception
            msg = ex.Message
        End Try
        Using w As New IO.StreamWriter(flag, False, SJIS)
            w.WriteLine(If(msg = "", 0, 1))
            w.WriteLine(msg)
        End Using
        Return If(msg = "", 0, 1)
    End Function

    ''' <summary>
    ''' Largest pile spacing of direction d (m).
    ''' </summary>
    Private Function Spacing(ByVal d As Integer) As Double
        Dim mx As Double = 0
        For i As Integer = 1 To GI("KuiCount" & d) + 1
            mx = Math.Max(mx, G(If(d = 0, "T_Pos", "Y_Pos") & i))
        Next
        Return mx
    End Function

    ''' <summary>
    ''' The members and their loads. One girder of the hollow-girder width spans KS (else the pile
    ''' spacing of its direction): own weight and pavement, surcharge, the moving loads shared by
    ''' width, uplift and seismic coefficient times the dead load. The receiving beam and the cross
    ''' girders span the pile spacing across and take the girders' loads per metre of deck over the
    ''' girder span (a cross girder those over its own width) and their own weight.
    ''' </summary>
    Private Sub Build()
        Bg = G("HoroPC", 0) : Hh = G("HoroPC", 3)
        Bu = G("Dn1", 1) * 1000 : Hu = (G("Jobu_Up") - G("Jobu_Dw")) * 1000
        Tk(0) = 0 : Tk(1) = 0
        Dim b As Double = Bg / 1000, pg As Double = 0
        For i As Integer = 1 To GI("TKNum")
            Tk(0) = Math.Max(Tk(0), If(G("TK" & i, 1) > 0, G("TK" & i, 1), G("TK" & i, 2)))
            Tk(1) = Math.Max(Tk(1), G("TK" & i, 2))
            If b > 0 Then pg = Math.Max(pg, G("TK" & i, 2) * b / Math.Max(b, G("TK_leng" & i)))
        Next
        Hg = New Beam With {.L = If(G("KS1") > 0, G("KS1"), Spacing(Gd))}
        Hg.W(0) = G("H_Gnma") * G("Horo0") / 10000 + G("Hoso_Gnma") * G("HosoAtsu") * b
        Hg.W(1) = G("Jo_Kju") * b
        Hg.P(2) = pg
        Hg.W(3) = -G("PYhh0") * b
        Hg.W(4) = G("Jishin" & Gd) * Hg.W(0)

        Uk = New Beam With {.L = Spacing(1 - Gd), .K = 0, .UltTbl = "Kke0_", .SerTbl = "Kss0_"}
        For l As Integer = 0 To 1
            Yk(l) = New Beam With {.L = Uk.L, .UltTbl = "KYTKke", .SerTbl = "KYTKss", .NU = 3, .NS = 3,
                                   .Cols = {New Integer() {0}, New Integer() {1}, New Integer() {1}, New Integer() {2}, New Integer() {3}}}
        Next
        If b <= 0 Then Exit Sub
        For c As Integer = 0 To 3
            Uk.W(c) = Hg.W(c) / b * Hg.L
            For l As Integer = 0 To 1
                Yk(l).W(c) = Hg.W(c) / b * G("B0" & l)
            Next
        Next
        Uk.P(2) = Tk(1)
        Uk.W(0) += Bu * Hu / 1000000.0 * G("U_Gnma")
        For i As Integer = 1 To GI("Ukehari")
            Uk.W(0) += G("SKj" & i, 0) / GI("Ukehari")
            Uk.W(1) += G("SKj" & i, 1) / GI("Ukehari")
            Uk.W(4) += G("SKj" & i, 2) / GI("Ukehari")
        Next
        Uk.W(4) += G("Jishin" & (1 - Gd)) * Uk.W(0)
        For l As Integer = 0 To 1
            Yk(l).P(2) = pg / b * G("B0" & l)
            Yk(l).W(0) += G("B0" & l) * G("H0" & l) * G("K_Gnma")
            Yk(l).W(4) = G("Jishin" & (1 - Gd)) * Yk(l).W(0)
        Next
    End Sub

    '========================================================================= section forces

    Private Sub WriteHRpSyk()
        Dim np0 As Integer = GI("RC1np", 0), np1 As Integer = GI("RC1np", 1), np2 As Integer = GI("RC1np", 2)
        Using w As New Csv("HRp_Data_Syk.csv")
            w.L(Title)
            w.L(np0, np1, np2)
            For i As Integer = 0 To np2 - 1
                Dim t As Beam.Pt = Hg.At(Hg.X(i, np0, 6))
                For j As Integer = 0 To 1
                    If i < np0 Then
                        PVal(w, t) : Hri(w, Hg, t, -1)
                    End If
                    PVal(w, t) : Hri(w, Hg, t, j)
                Next
            Next
            'nKs: kind of each component of each service row (case + 1)
            For r As Integer = 0 To 5
                w.L(Kinds(Hg, r, Function(c) c + 1))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Components of service row r of member b, per case f(case) when the row takes the case
    ''' (none after the five cases), and their count.
    ''' </summary>
    Private Function Kinds(ByVal b As Beam, ByVal r As Integer, ByVal f As Func(Of Integer, Integer)) As Object()
        Dim v(7) As Object
        For c As Integer = 0 To 6
            v(c) = If(c < 5 AndAlso b.Active(r, False, c), f(c), 0)
        Next
        v(7) = 5
        Return v
    End Function

    ''' <summary>
    ''' Hrg_PVal_Data (Rnp, Skp): per case the shear, its largest and smallest, the moment, its
    ''' largest and smallest.
    ''' </summary>
    Private Sub PVal(ByVal w As Csv, ByVal t As Beam.Pt)
        For c As Integer = 0 To 4
            Dim s() As Double = Beam.Range(c, t.Sc(c)), m() As Double = Beam.Range(c, t.Mc(c))
            w.L(t.Sc(c), s(0), s(1), t.Mc(c), m(0), m(1))
        Next
    End Sub

    ''' <summary>
    ''' Hri_PVal_Data (Rns, Sks) of one point: the cases, the total of all and of dead load,
    ''' surcharge and moving loads; the table columns; for j &gt;= 0 (the Sks block of girder j)
    ''' its prestress; governing and per-row design values, ultimate then service; fatigue. j = -1
    ''' is the Rns block of the joint.
    ''' </summary>
    Private Sub Hri(ByVal w As Csv, ByVal b As Beam, ByVal t As Beam.Pt, ByVal j As Integer)
        For c As Integer = 0 To 6
            If c < 5 Then
                w.L(t.Sc(c), t.Mc(c))
            ElseIf c = 5 Then
                w.L(t.Sc.Sum(), t.Mc.Sum())
            Else
                w.L(t.Sc.Take(3).Sum(), t.Mc.Take(3).Sum())
            End If
        Next
        Columns(w, b, t)
        If j >= 0 Then
            Dim ps() As Double = Prestress(j)
            w.L(ps(0), ps(1), ps(2))
        End If
        For p As Integer = 0 To 1
            w.L(t.iSu, t.iMu(p))
            w.L(t.Su(t.iSu), t.Mu(t.iMu(p), p))
        Next
        Parts(w, b, t, True)
        For p As Integer = 0 To 1
            w.L(t.iSs, t.iMs(p))
            w.L(t.Ss(t.iSs), t.Ms(t.iMs(p), p), Vpd(b, t), t.Ss(t.iSs) - Vpd(b, t))
        Next
        Parts(w, b, t, False)
        For p As Integer = 0 To 1
            w.L(0, 0)
            w.L(Fat(b, t.Mc, 0), Fat(b, t.Sc, 0))
            Fatigue(w, b, t)
        Next
    End Sub

    ''' <summary>
    ''' The 16 columns of the combination table: largest and smallest shear and moment of the case
    ''' that the column switches on first.
    ''' </summary>
    Private Sub Columns(ByVal w As Csv, ByVal b As Beam, ByVal t As Beam.Pt)
        For j As Integer = 0 To 15
            Dim col As Integer = j, c As Integer = Array.FindIndex(b.Cols, Function(cs) cs(0) = col)
            If c < 0 Then
                w.L(0, 0, 0, 0)
            Else
                Dim s() As Double = Beam.Range(c, t.Sc(c)), m() As Double = Beam.Range(c, t.Mc(c))
                w.L(s(0), s(1), m(0), m(1))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each row of the ultimate (7) or service (6) table: design shear per side, design moment per
    ''' side, then for each of 7 components (the cases) its value and its load factor.
    ''' </summary>
    Private Sub Parts(ByVal w As Csv, ByVal b As Beam, ByVal t As Beam.Pt, ByVal ult As Boolean)
        For r As Integer = 0 To If(ult, b.NU, b.NS) - 1
            If ult Then w.L(t.Su(r), t.Su(r), t.Mu(r, 0), t.Mu(r, 1)) Else w.L(t.Ss(r), t.Ss(r), t.Ms(r, 0), t.Ms(r, 1))
            For c As Integer = 0 To 6
                If c < 5 AndAlso b.Active(r, ult, c) Then
                    w.L(t.Sc(c), t.Sc(c), t.Mc(c), t.Mc(c))
                    w.L(b.Fac(r, ult, c, t.Sc(c) >= 0), b.Fac(r, ult, c, t.Sc(c) >= 0), b.Fac(r, ult, c, t.Mc(c) <= 0), b.Fac(r, ult, c, t.Mc(c) >= 0))
                Else
                    w.L(0, 0, 0, 0)
                    w.L(0, 0, 0, 0)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Permanent part of the governing service shear.
    ''' </summary>
    Private Function Vpd(ByVal b As Beam, ByVal t As Beam.Pt) As Double
        Return Math.Min(t.Ss(t.iSs), Math.Abs(b.Fac(t.iSs, False, 0, True) * t.Sc(0)))
    End Function

    ''' <summary>
    ''' Fatigue value of case c (0 permanent, 2 moving) with the GanmaF column 3.
    ''' </summary>
    Private Function Fat(ByVal b As Beam, ByVal v() As Double, ByVal c As Integer) As Double
        Return v(c) * G("GanmaF" & b.K & "_" & Beam.GfRow(c), 3)
    End Function

    ''' <summary>
    ''' Moving-load lines of the fatigue check: the variable moment and shear, then rated load,
    ''' rated load and total load for moment and for shear (the number of cycles is the total
    ''' cargo over the rated load).
    ''' </summary>
    Private Sub Fatigue(ByVal w As Csv, ByVal b As Beam, ByVal t As Beam.Pt)
        w.L(Fat(b, t.Mc, 2), Fat(b, t.Sc, 2))
        w.L(Tk(0), Tk(0), Tk(1))
        w.L(Tk(0), Tk(0), Tk(1))
    End Sub

    ''' <summary>
    ''' Prestress of girder j (0 the hollow girder, 1 the composite part): effective stress of the
    ''' PC steel (N/mm2), force (kN) and its moment about the centroid (kN·m), from the strands of
    ''' the hollow girder and the initial stress less the relaxation.
    ''' </summary>
    Private Function Prestress(ByVal j As Integer) As Double()
        Dim sg As Double = G("SKOyk0") * (1 - G("R_Rls0") / If(G("R_Rls0") >= 1, 100, 1))
        Dim a As Double = 0, ay As Double = 0
        For i As Integer = 0 To GI("PCK") - 1
            Dim n As Integer = If(G("PCK" & i, 2) = 0, 1, 2)
            a += n * G("PCK" & i, 1) : ay += n * G("PCK" & i, 1) * G("PCK" & i, 3)
        Next
        Dim f As Double = a * sg / 1000
        Dim e As Double = If(a > 0, Sec(j, 0, 2) - ay / a / 1000, 0)
        Return {sg, f, -f * e}
    End Function

    Private Sub WriteHRpUke()
        Dim np0 As Integer = GI("RC0np", 0), np1 As Integer = GI("RC0np", 1), np2 As Integer = GI("RC0np", 2)
        Using w As New Csv("HRp_Data_Uke.csv")
            w.L(Title)
            w.L(np0, np1, np2)
            Dim sp As Beam.Pt = Uk.At(0)
            For i As Integer = 0 To np2 - 1
                Dim t As Beam.Pt = Uk.At(Uk.X(i, np0, 2))
                'rows: 0 the beam, 1 the beam at the column, 2 the column (the support)
                For Each r As Beam.Pt In {t, t, sp}
                    For p As Integer = 0 To 1
                        w.L(r.iSu, r.iMu(p))
                        w.L(r.Su(r.iSu), r.Mu(r.iMu(p), p))
                        w.L(r.Ss(r.iSs), r.Ms(r.iMs(p), p), Vpd(Uk, r), r.Ss(r.iSs) - Vpd(Uk, r))
                        w.L(Fat(Uk, r.Sc, 0), Fat(Uk, r.Mc, 0))
                    Next
                Next
                Columns(w, Uk, t)
                For p As Integer = 0 To 1
                    w.L(0, 0)
                    Fatigue(w, Uk, t)
                Next
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Cross girders 0 (主桁部) and 1 (桁間部), per side k (0 upper at the support, 1 lower at
    ''' mid-span): service and ultimate moments, cases 0 to 3, prestress (force, moment, stress),
    ''' then the governing ultimate and service rows of the 横桁 tables with their parts by case.
    ''' The second of each value pair (torsion) is none in this model.
    ''' </summary>
    Private Sub WriteHRpYkk()
        Using w As New Csv("HRp_Data_Ykk.csv")
            w.L(Title)
            w.L(2)
            For l As Integer = 0 To 1
                Dim b As Beam = Yk(l)
                Dim pe As Double = G("HHons1") * G("PStress1", 2) * G("SKOyk1") / 1000
                Dim mpe As Double = -pe * G("ykTks", 0) / 1000
                For k As Integer = 0 To 1
                    Dim t As Beam.Pt = b.At(If(k = 0, 0, b.L / 2))
                    w.L(Math.Abs(t.Mc(0)), t.Ms(t.iMs(k), k), t.Mu(t.iMu(k), k))
                    For c As Integer = 0 To 3
                        Dim m() As Double = Beam.Range(c, t.Mc(c))
                        w.L(m(0), m(1))
                    Next
                    w.L(pe, mpe, G("SKOyk1"), mpe, mpe)
                    For Each ult As Boolean In {True, False}
                        For i As Integer = 0 To 1
                            If ult Then w.L(t.iMu(k), t.Mu(t.iMu(k), k)) Else w.L(t.iMs(k), t.Ms(t.iMs(k), k))
                        Next
                        For r As Integer = 0 To 2
                            If ult Then w.L(t.Mu(r, k), 0) Else w.L(t.Ms(r, k), 0)
                            For c As Integer = 0 To 6
                                Dim act As Boolean = c < 5 AndAlso b.Active(r, ult, c)
                                w.L(If(act, t.Mc(c), 0.0), 0)
                                w.L(If(act, b.Fac(r, ult, c, (t.Mc(c) >= 0) = (k = 1)), 0.0), 0)
                            Next
                        Next
                    Next
                Next
            Next
            'nYs: components of each service row of the 横桁 table
            For r As Integer = 0 To 2
                w.L(Kinds(Yk(0), r, Function(c) 1))
            Next
        End Using
    End Sub

    '========================================================================= section data

    ''' <summary>
    ''' Value v (0 area, 1 upper, 2 lower, 3 eccentricity, 4 second moment, 5-7 section moduli) of
    ''' stage s (0 concrete, 1 and 2 with the PC steel) of girder j, from the hollow-girder lines of
    ''' the input (cm units) in m units.
    ''' </summary>
    Private Function Sec(ByVal j As Integer, ByVal s As Integer, ByVal v As Integer) As Double
        Dim nm As String = If(j = 1 AndAlso GI("Horo", 2) <> 0, "Horo_T", "Horo") & Math.Min(s, 1)
        Return G(nm, v) / {10000.0, 100.0, 100.0, 100.0, 100000000.0, 1000000.0, 1000000.0, 1000000.0}(v)
    End Function

    ''' <summary>
    ''' Horo_Data of girder j: eight lines of the three stages, then the first moments of area
    ''' above and below the centroid.
    ''' </summary>
    Private Sub Horo(ByVal w As Csv, ByVal j As Integer)
        For v As Integer = 0 To 7
            w.L(Sec(j, 0, v), Sec(j, 1, v), Sec(j, 2, v))
        Next
        Dim ay(5) As Object
        For s As Integer = 0 To 2
            Dim a As Double = Sec(j, s, 0), yu As Double = Sec(j, s, 1), yl As Double = Sec(j, s, 2)
            ay(s) = If(yu + yl > 0, a * yu * yu / 2 / (yu + yl), 0.0)
            ay(s + 3) = If(yu + yl > 0, a * yl * yl / 2 / (yu + yl), 0.0)
        Next
        w.L(ay)
    End Sub

    Private Sub WriteCalShgn()
        Using w As New Csv("Cal_Shgn.csv")
            w.L(G("Syurui"), G("HNum"), G("Horo"), G("HoroCnt"), G("Hoko", 0), G("Hoko", 1), G("UkehariPos"), G("Syurui", 1))
            w.L(G("KuiCount0"), G("KuiCount1"), G("HoH"), G("HoT"), G("UkehariPos"))
            w.L(G("Fck", 0), G("Fck", 1), G("Fck", 2), G("UDanse"), G("Ess"), G("Ess"), G("Fyk"), G("Fuk"), G("InKyd0"), G("InKyd1"), G("Fck", 3), G("Keta", 3), G("Ess", 1), G("Ess", 2))
            w.L(G("sw_Cal_TK"), G("sw_max_TK", 1), G("sw_max_TK"), G("sw_EDT_HR", 0), G("sw_EDT_HR", 1), G("sw_EDT_HR", 2), G("sw_EDT_HR", 3),
                G("sw_Kt_TKK"), G("sw_Kt_TKK", 1), G("sw_Kt_TKK", 2), G("sw_Kt_TKK", 3), G("sw_Kt_TKK", 4), G("sw_Wlim", 6), G("sw_Wlim", 7),
                G("sw_Wlim", 8), G("sw_GShgn", 5), G("sw_Wlim", 10), G("sw_TKhg", 2), 0, G("sw_GShgn", 8))
            For i As Integer = 0 To 1 : w.L(R("GanmaM" & i).Cast(Of Object).ToArray()) : Next
            For k As Integer = 0 To 1
                For i As Integer = 0 To 14 : w.L(R("GanmaF" & k & "_" & i).Cast(Of Object).ToArray()) : Next
            Next
            For i As Integer = 0 To 1 : w.L(R("GanmaI" & i).Cast(Of Object).ToArray()) : Next
            For i As Integer = 0 To 2 : w.L(R("GanmaB" & i).Cast(Of Object).ToArray()) : Next
            For i As Integer = 0 To 3 : w.L(R("Cal_Gk" & i).Cast(Of Object).ToArray()) : Next
            w.L(G("sw_Wlim"), G("sw_Wlim", 1), G("sw_Wlim", 3), G("sw_Wlim", 4), G("sw_Wlim", 5))
            w.L(G("WlimU"), G("WlimU", 1), G("WlimU", 2))
            w.L(G("WlimS"), G("WlimS", 1), G("EpF", 3), G("EpF", 4), G("EpF", 5), G("EpF", 6), G("EpF", 7), G("EpF", 8), G("sw_EDT_HR", 4), G("sw_EDT_HR", 5), G("sw_EDT_HR", 6))
            w.L(G("EpF"), G("EpF", 1), G("EpF", 2), G("sw_Wlim", 2), G("sw_TKhg", 1))
            w.L(G("SW_Ckval"), G("SW_Ckval", 1), G("SW_Ckval", 2))
            For i As Integer = 0 To 1 : w.L(G("sw_HkyCl0", i), G("sw_HkyCl1", i), G("sw_HkyCl2", i)) : Next
            w.L(G("W_C", 3), G("W_C", 4), G("W_C", 5))
            w.L(G("W_C"), G("W_C", 1), G("W_C", 2))
            For Each nm As String In {"Ganmacb", "Betae", "Ganmae", "Cb_C", "Cb_Ck", "Clim", "C0", "D0", "Dk", "Kk_a", "Ganmasp", "C_ep", "Depd", "C__F", "D_Fd"}
                w.L(R(nm).Cast(Of Object).ToArray())
            Next
            w.L(G("SW_NaCl"), G("SW_DDCAL"), G("SW_DKCAL"))
            w.L(G("Ganmacl"), G("sw_TKhg"), G("Taiyo_Nensu1"))
            For i As Integer = 0 To 1 : w.L(G("sw_Cmve", i), G("SumKm" & i)) : Next
            w.L(G("R_Crp0"), G("R_Crp1"))
            w.L(G("R_KEc0") * 1000, G("R_KEc1") * 1000, Hh / 1000)
            For k As Integer = 0 To 4
                Horo(w, If(k = 1, 1, 0))
            Next
            For i As Integer = 0 To 1
                w.L(G("PStress" & i), G("PStress" & i, 1), G("PCK", 2), G("PStress" & i, 2), G("HHons" & i))
            Next
            w.L(G("Alph_p"), G("Alph_p", 1), G("ykTks", 2), G("ykTks", 3))
            w.L(GI("PCK"))
            For i As Integer = 0 To GI("PCK") - 1
                w.L(G("PCK" & i), G("PCK" & i, 1), G("PCK" & i, 2), G("PCK" & i, 3))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Main girder points: section (hollow-girder width and height, web width from its area),
    ''' the bars of RC(1) per side (0 upper, 1 lower) with the PC steel of that side (count,
    ''' distance of its centre from the face, cover), covers, stirrups; then the girders' sections.
    ''' </summary>
    Private Sub WriteSykShgn()
        Dim np2 As Integer = GI("RC1np", 2)
        Dim pn(1), py(1) As Double
        For i As Integer = 0 To GI("PCK") - 1
            Dim n As Integer = If(G("PCK" & i, 2) = 0, 1, 2), y As Double = G("PCK" & i, 3)
            Dim s As Integer = If(y > Hh / 2, 0, 1)
            pn(s) += n : py(s) += n * If(s = 0, Hh - y, y)
        Next
        Using w As New Csv("Syk_shgn.csv")
            w.L(G("RC1sw_TKK"))
            w.L(GI("RC1np", 0), GI("RC1np", 1), np2)
            For n As Integer = 0 To np2 - 1
                Dim h As String = "RC1_" & n & "_"
                w.L(0, Bg, Hh, Bg, Hh, Math.Min(Bg, G("Horo0") * 100 / Hh), Hh - G(h & "Bh0", 1) - G(h & "Bh1", 1))
                For ix As Integer = 0 To 1
                    w.L(GI(h & "TKDan" & ix), pn(ix), If(pn(ix) > 0, py(ix) / pn(ix), 0.0), G(h & "PCkz", ix))
                    Bars(w, h, ix)
                Next
                Covers(w, h, 0, 1)
                w.L(G(h & "HTK0"), G(h & "HTK0", 3), G(h & "HTK0", 1), G(h & "HTK0", 2))
            Next
            w.L("")
            For n As Integer = 0 To np2 - 1
                For ix As Integer = 0 To 1 : Horo(w, ix) : Next
            Next
        End Using
    End Sub

    Private Sub Bars(ByVal w As Csv, ByVal h As String, ByVal grp As Integer)
        For s As Integer = 0 To GI(h & "TKDan" & grp) - 1
            w.L(G(h & "TK" & grp & "_" & s), G(h & "TK" & grp & "_" & s, 1))
        Next
    End Sub

    ''' <summary>
    ''' Vertical covers, lateral covers and bar positions of bar groups g0 (upper) and g1 (lower).
    ''' </summary>
    Private Sub Covers(ByVal w As Csv, ByVal h As String, ByVal g0 As Integer, ByVal g1 As Integer)
        For Each v As Integer In {1, 0, 2}
            w.L(G(h & "Bh" & g0, v), G(h & "Bh" & g1, v))
        Next
    End Sub

    ''' <summary>
    ''' Receiving beam points, member 0 with the upper bars as completed, member 1 as built (bar
    ''' groups 0 and 1 of RC(0); group 2 is the lower one), each with its own stirrups.
    ''' </summary>
    Private Sub WriteUkeShgn()
        Dim np2 As Integer = GI("RC0np", 2)
        Using w As New Csv("Uke_shgn.csv")
            w.L(G("RC0sw_TKK"))
            w.L(GI("RC0np", 0), GI("RC0np", 1), np2)
            For n As Integer = 0 To np2 - 1
                Dim h As String = "RC0_" & n & "_"
                For u As Integer = 0 To 1
                    w.L(0, Bu, Hu, Bu, Hu, Bu, Hu - G(h & "Bh" & u, 1) - G(h & "Bh2", 1))
                    For Each grp As Integer In {u, 2}
                        w.L(GI(h & "TKDan" & grp))
                        Bars(w, h, grp)
                    Next
                    Covers(w, h, u, 2)
                    w.L(G(h & "HTK" & u), G(h & "HTK" & u, 3), G(h & "HTK" & u, 1), G(h & "HTK" & u, 2))
                Next
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Cross girders 0 and 1 (横桁 B, B1, H, H2, H3 in m) per side and direction: length,
    ''' length, width, effective depths to the two bar covers; rectangle area, centroid
    ''' distances, second moment and section moduli.
    ''' </summary>
    Private Sub WriteYkkShgn()
        Using w As New Csv("Ykk_shgn.csv")
            w.L(2)
            For k As Integer = 0 To 1
                Dim b As Double = G("B0" & k), hh As Double = G("H0" & k), ic As Double = b * hh ^ 3 / 12
                For j As Integer = 0 To 1
                    For i As Integer = 0 To 1
                        w.L(Yk(k).L, Yk(k).L, If(j = 0, G("B1" & k), b), hh - G("H2" & k), hh - G("H3" & k))
                        w.L(b * hh, hh / 2, hh / 2, ic, If(hh > 0, ic * 2 / hh, 0.0), If(hh > 0, ic * 2 / hh, 0.0))
                    Next
                Next
            Next
        End Using
    End Sub

End Module

' Stand-in for the calculation programs: the plain model they are replaced by. Each member is a
' beam continuous over pile rows a span L apart (fixed-end moments at the supports), carrying
' five load cases, each as a uniform load W (kN/m) and a moving point load P (kN): 0 dead load,
' 1 surcharge, 2 moving loads, 3 uplift, 4 seismic. Moments in kN·m, sagging positive; shears in
' kN. The cases are combined with the project's load factors (GanmaF) over the rows of its
' combination tables (Kke ultimate, Kss serviceability).
Class Beam
    Public L As Double = 1
    Public W(4), P(4) As Double
    Public K As Integer = 1                     'GanmaF row: 0 受梁部, 1 主桁部
    Public UltTbl As String = "Kke1_", SerTbl As String = "Kss1_"
    Public NU As Integer = 7, NS As Integer = 6 'rows of the two tables
    'columns of the combination table that switch each case on, and the GanmaF row of each case
    Public Cols()() As Integer = {New Integer() {0}, New Integer() {1, 2}, New Integer() {8, 9, 10}, New Integer() {3}, New Integer() {6}}
    Public Shared ReadOnly GfRow() As Integer = {0, 2, 5, 7, 3}

    ''' <summary>
    ''' The values of one point: case values, each table row's design values (side 0 hogging, 1
    ''' sagging) and the governing rows.
    ''' </summary>
    Class Pt
        Public Mc(4), Sc(4) As Double
        Public Mu(,), Su(), Ms(,), Ss() As Double
        Public iMu(1), iMs(1), iSu, iSs As Integer
    End Class

    Function M(ByVal c As Integer, ByVal x As Double) As Double
        Return W(c) * x * (L - x) / 2 + P(c) * x * (L - x) / L - W(c) * L * L / 12 - P(c) * L / 8
    End Function

    Function S(ByVal c As Integer, ByVal x As Double) As Double
        x = Math.Min(x, L - x)
        Return W(c) * (L / 2 - x) + P(c) * (L - x) / L
    End Function

    ''' <summary>
    ''' Distance from its support of point n: the first np0 points stand beside the supports in
    ''' groups of grp, 1 to grp / 2 steps of L / 20 away; the others at mid-span.
    ''' </summary>
    Function X(ByVal n As Integer, ByVal np0 As Integer, ByVal grp As Integer) As Double
        If n >= np0 Then Return L / 2
        Dim k As Integer = n Mod grp
        Return L * 0.05 * If(k < grp \ 2, k + 1, grp - k)
    End Function

    Function Active(ByVal r As Integer, ByVal ult As Boolean, ByVal c As Integer) As Boolean
        Dim t As String = If(ult, UltTbl, SerTbl) & r
        Return Cols(c).Any(Function(j) G(t, j) <> 0)
    End Function

    ''' <summary>
    ''' Load factor of case c in row r, 0 when the row leaves the case out: ultimate GanmaF column
    ''' 0 where the case adds to the side (adverse), column 1 where it relieves it; service
    ''' column 2.
    ''' </summary>
    Function Fac(ByVal r As Integer, ByVal ult As Boolean, ByVal c As Integer, ByVal adverse As Boolean) As Double
        If Not Active(r, ult, c) Then Return 0
        Return G("GanmaF" & K & "_" & GfRow(c), If(ult, If(adverse, 0, 1), 2))
    End Function

    ''' <summary>
    ''' Design value of row r for the case values v on side p (0 hogging, 1 sagging); 0 when the
    ''' row does not load that side.
    ''' </summary>
    Function Comb(ByVal v() As Double, ByVal r As Integer, ByVal ult As Boolean, ByVal p As Integer) As Double
        Dim sg As Double = If(p = 0, -1.0, 1.0), s As Double = 0
        For c As Integer = 0 To 4
            s += Fac(r, ult, c, v(c) * sg >= 0) * v(c)
        Next
        Return Math.Max(0, s * sg)
    End Function

    Function At(ByVal x As Double) As Pt
        Dim t As New Pt
        ReDim t.Mu(NU - 1, 1), t.Su(NU - 1), t.Ms(NS - 1, 1), t.Ss(NS - 1)
        For c As Integer = 0 To 4
            t.Mc(c) = M(c, x) : t.Sc(c) = S(c, x)
        Next
        For r As Integer = 0 To NU - 1
            t.Su(r) = Comb(t.Sc, r, True, 1)
            If t.Su(r) > t.Su(t.iSu) Then t.iSu = r
            For p As Integer = 0 To 1
                t.Mu(r, p) = Comb(t.Mc, r, True, p)
                If t.Mu(r, p) > t.Mu(t.iMu(p), p) Then t.iMu(p) = r
            Next
        Next
        For r As Integer = 0 To NS - 1
            t.Ss(r) = Comb(t.Sc, r, False, 1)
            If t.Ss(r) > t.Ss(t.iSs) Then t.iSs = r
            For p As Integer = 0 To 1
                t.Ms(r, p) = Comb(t.Mc, r, False, p)
                If t.Ms(r, p) > t.Ms(t.iMs(p), p) Then t.iMs(p) = r
            Next
        Next
        Return t
    End Function

    ''' <summary>
    ''' Largest and smallest value of case c: the dead load acts always, the seismic case both
    ''' ways, the others when present.
    ''' </summary>
    Shared Function Range(ByVal c As Integer, ByVal v As Double) As Double()
        Select Case c
            Case 0 : Return {v, v}
            Case 4 : Return {Math.Abs(v), -Math.Abs(v)}
        End Select
        Return {Math.Max(v, 0), Math.Min(v, 0)}
    End Function

End Class

Module Marume

    ''' <summary>
    ''' 四捨五入: v rounded half away from zero to keta decimals (a negative keta rounds to tens,
    ''' hundreds, ...). sw 0 is 四捨五入, the only mode the callers ask for. The rounding is done in
    ''' Decimal, so 2.675 gives 2.68; NaN, infinities and values of 1E15 or more come back as they are.
    ''' </summary>
    Public Function rnd455(ByVal v As Double, ByVal keta As Double, Optional ByVal sw As Integer = 0) As Double
        If Not (Math.Abs(v) < 1.0E+15) Then Return v
        Dim n As Integer = CInt(keta)
        Dim d As Decimal = CDec(v)

        If n >= 0 Then
            Return CDbl(Math.Round(d, Math.Min(n, 28), MidpointRounding.AwayFromZero))
        End If
        Dim p As Decimal = CDec(10.0# ^ (-n))
        Return CDbl(Math.Round(d / p, MidpointRounding.AwayFromZero) * p)
    End Function

    ''' <summary>
    ''' 桁丸め: v rounded (四捨五入) to keta significant digits, e.g. 126.68 to 126.7 and 1140.09 to
    ''' 1140 for 4.
    ''' </summary>
    Public Function KetaMarume(ByVal v As Double, ByVal keta As Integer) As Double
        If v = 0.0# Then Return v
        Return rnd455(v, keta - Math.Floor(Math.Log10(Math.Abs(v))) - 1)
    End Function

    ''' <summary>
    ''' Common logarithm.
    ''' </summary>
    Public Function Log10(ByVal v As Double) As Double
        Return Math.Log10(v)
    End Function

End Module

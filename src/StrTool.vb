Imports System.Text

Module StrTool

    '   グリッドの m 単位の数値の書式
    Public Const FmtA6 As String = "##0.000"

    ''' <summary>
    ''' Format(v, fmt), right-aligned in a field of width characters when width is given (the
    ''' data files are read back field by field with Mid). A longer text is returned whole.
    ''' </summary>
    Public Function ValToStr(ByVal v As Double, ByVal fmt As String, Optional ByVal width As Integer = 0) As String
        Return Format(v, fmt).PadLeft(width)
    End Function

    ''' <summary>
    ''' v with ykk significant digits (有効桁), e.g. 71.33, 126.7, 1140 for 4, right-aligned in
    ''' width characters like ValToStr.
    ''' </summary>
    Public Function ValToStr_ykk(ByVal v As Double, ByVal ykk As Integer, Optional ByVal width As Integer = 0) As String
        Dim d As Integer = 0

        v = Marume.KetaMarume(v, ykk)
        If v <> 0.0# Then d = ykk - CInt(Math.Floor(Math.Log10(Math.Abs(v)))) - 1
        If d > 0 Then
            Return ValToStr(v, "0." & New String("0"c, d), width)
        End If
        Return ValToStr(v, "0", width)
    End Function

    ''' <summary>
    ''' Length in Shift-JIS bytes: a full-width character counts 2.
    ''' </summary>
    Public Function LenB(ByVal s As String) As Integer
        If s Is Nothing Then Return 0
        Return Encoding.GetEncoding("Shift-JIS").GetByteCount(s)
    End Function

End Module

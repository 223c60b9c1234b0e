' Stand-in for the web licence client AECLicense2 (outside the project; its licence server can't
' be had here). It always refuses: no licence is locked, confirmed or logged out.
Namespace Global.AECLicense2

    Public Class Class1

        ' Takes the licence of the product for this user. True when the licence is held.
        Public Function lock(ByVal ProductNo As Integer, ByVal ProductCode As String, ByVal SerialNo As String, ByVal UserID As String, ByVal UserPass As String, ByVal UserName As String) As Boolean
            Return False
        End Function

        ' Confirms the licence's time. True when confirmed; Timer and Data then hold the answer.
        Public Function hms(ByVal ProductNo As Integer, ByVal ProductCode As String, ByVal SerialNo As String, ByVal UserID As String, ByVal UserPass As String, ByVal UserName As String, ByRef Timer As Long, ByRef Data As String, ByVal Mode As Integer) As Boolean
            Return False
        End Function

        ' Gives the licence back. 1 when logged out, -1 when refused.
        Public Function logout(ByVal ProductNo As Integer, ByVal ProductCode As String, ByVal SerialNo As String, ByVal UserID As String, ByVal UserPass As String, ByVal UserName As String) As Integer
            Return -1
        End Function

    End Class

End Namespace

' Stand-in for the SuperPro dongle (the hardware licence key) and its driver, outside the project.
' No dongle is ever found here, so no licence is taken from or given back to it.
Public Class Superpro

    ' The driver's status when no dongle unit answers.
    Private Const UNIT_NOT_FOUND As Integer = 3

    ' Looks for the dongle. 0 when one is found, else a status code.
    Public Function FindFirstUnit() As Integer
        Return UNIT_NOT_FOUND
    End Function

    ' Gives the dongle's licence back. 0 when released, else a status code.
    Public Function ReleaseLicense() As Integer
        Return UNIT_NOT_FOUND
    End Function

End Class

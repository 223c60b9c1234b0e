Module OS_Check

    '   0: Windows XP 以前  1: それ以外（グリッドのチェック色を設定する）
    Public SW_OS As Integer

    ''' <summary>
    ''' 0 on Windows before Vista (NT 5.x), 1 on any later Windows and on other systems.
    ''' </summary>
    Public Function WindowsOS_Check() As Integer
        If Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso Environment.OSVersion.Version.Major < 6 Then
            Return 0
        End If
        Return 1
    End Function

    ''' <summary>
    ''' ドライブの変更。ドライブ文字のない OS（Mono/Linux）では変更するドライブがないので何もしない。
    ''' Visual Basic の ChDrive（FileSystem.ChDrive）の代わり：ドライブ文字のない所ではそれが例外（ArgumentException）になる。
    ''' </summary>
    Public Sub ChDrive(ByVal Drive As String)
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then FileSystem.ChDrive(Drive)
    End Sub

End Module

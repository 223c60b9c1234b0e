''' <summary>
''' Holds the web-license object and the user details passed to it, and keeps a usage counter in
''' NetKey.DAT. NetKey_Create writes the counter, and NetKey_Limit reads it back and returns the
''' next value, or "0" when the web check succeeded. Both use a single line of Shift-JIS text.
''' </summary>
Module basNetKey

    'Chk（Web ライセンス）
    Public g_WebLicense As AECLicense2.Class1
    Public g_ModeFlag As Integer

    'ライセンスのユーザー情報（レジストリ）
    Public g_UserID As String = ""
    Public g_UserPass As String = ""
    Public g_UserName As String = ""
    Public g_PDC As Integer
    Public g_UserPcno As String = ""

    '-------------------------------------------------------------------------------
    '   ネットキー(NetKey.DAT)をカレントフォルダに作る
    '   NetKey.DAT があるとスタンドアロン(クライアント)の認証を Chk に問い合わせる
    '-------------------------------------------------------------------------------
    Public Sub NetKey_Create(ByVal strKey As String)
        ' The name is relative, so the file lands in the current folder. False overwrites any
        ' existing file, leaving just this one line.
        Using sw = New System.IO.StreamWriter("NetKey.DAT", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
            sw.WriteLine(strKey)
        End Using
    End Sub

    '-------------------------------------------------------------------------------
    '   ネットキーの値　Chk で確認できた時は "0"、
    '   それ以外は Chk で確認してからスタンドアロンで使った回数（NetKey.DAT の値 + 1）
    '-------------------------------------------------------------------------------
    Public Function NetKey_Limit(ByVal blnKekka As Boolean) As String
        Dim Count As Integer = 0

        ' A successful web check resets the count, and the file is not read.
        If blnKekka Then Return "0"

        ' With no file the count stays 0, so the result is "1".
        If Dir("NetKey.DAT", vbNormal) <> "" Then
            Using sr = New System.IO.StreamReader("NetKey.DAT", System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' Val reads the leading number and gives 0 for a non-numeric line; a file holding
                ' "3" makes this return "4".
                Count = Val(sr.ReadLine())
            End Using
        End If

        Return CStr(Count + 1)
    End Function

End Module

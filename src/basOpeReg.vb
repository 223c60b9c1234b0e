Imports Microsoft.Win32

''' <summary>
''' Reads settings from the registry, looking first under the current user and then under the local
''' machine. When neither holds the value, a fixed default is returned: "" for strings and 0 for
''' DWORDs.
''' </summary>
Module basOpeReg

    '-------------------------------------------------------------------------------
    '   レジストリの文字列値を読む（無い時は ""）
    '-------------------------------------------------------------------------------
    Public Function GetRegValue(ByVal strKey As String, ByVal strName As String) As String
        Return CStr(GetReg(strKey, strName, ""))
    End Function

    '-------------------------------------------------------------------------------
    '   レジストリの DWORD 値を読む（無い時は 0）
    '-------------------------------------------------------------------------------
    Public Function GetRegWORD(ByVal strKey As String, ByVal strName As String) As Integer
        ' CInt converts whatever type was stored, and a missing value arrives here as 0.
        Return CInt(GetReg(strKey, strName, 0))
    End Function

    ' HKEY_CURRENT_USER の値、無ければ HKEY_LOCAL_MACHINE の値
    Private Function GetReg(ByVal strKey As String, ByVal strName As String, ByVal DefValue As Object) As Object
        ' Registry.GetValue gives Nothing when the key or value is missing. Any user value, even
        ' an empty string, hides the machine value.
        Dim Value As Object = Registry.GetValue("HKEY_CURRENT_USER\" & strKey, strName, Nothing)
        If Value Is Nothing Then Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & strKey, strName, Nothing)
        If Value Is Nothing Then Value = DefValue
        Return Value
    End Function

End Module

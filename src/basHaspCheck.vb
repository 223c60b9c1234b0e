''' <summary>
''' Decides whether the program may calculate and print by trying the dongle, then the web license,
''' then the stand-alone client check, and records the outcome in SP_MODE and NetMode. A success
''' sets SP_MODE to 1, so later calls return at once. A failure sets it to -2, so the warning
''' appears only on the first failed call, but every later call retries all three checks. funLogout
''' gives the dongle license back through the same oSuperPro object, which must already exist before
''' either routine runs.
''' </summary>
Module basHaspCheck

    'ライセンスの状態　1:認証済み　0:未確認　負:認証できない（印刷・計算は行わない。-1 は保存確認もしない）
    Public SP_MODE As Integer
    'ライセンスの種類　1:HASP　2:Chk(Web ライセンス)　99:スタンドアロン(クライアント)　0:なし
    Public NetMode As Integer
    'シリアル番号
    Public Srial_No As String = ""
    'HASP(ドングル)
    Public oSuperPro As Superpro

    '-------------------------------------------------------------------------------
    '   ライセンスチェック
    '   HASP、Chk、スタンドアロン(クライアント)の順に認証して SP_MODE と NetMode を設定する
    '   認証できない時は最初の一度だけ frm の上にメッセージを出す
    '-------------------------------------------------------------------------------
    Public Sub Chk_Protect_Attest(Optional ByVal frm As Form = Nothing)
        ' lngTimer and strHmsData are only handed to g_WebLicense.hms for the stand-alone check
        ' and are not read afterwards here.
        Dim lngTimer As Long
        Dim strHmsData As String = ""

        '認証済み
        If SP_MODE > 0 Then Exit Sub

        ' FindFirstUnit returning 0 means a dongle was found. Each later branch is tried only when
        ' the earlier ones fail, so NetMode records the first source that succeeded.
        If oSuperPro.FindFirstUnit() = 0 Then
            'HASP
            NetMode = 1
        ElseIf g_WebLicense.lock(213, "WPCP3", Srial_No, g_UserID, g_UserPass, g_UserName) = True Then
            'Chk
            NetMode = 2
        ElseIf Dir(PCJ_PATH & "\NetKey.DAT", vbNormal) <> "" AndAlso g_WebLicense.hms(213, "WPCP3", Srial_No, g_UserID, g_UserPass, g_UserName, lngTimer, strHmsData, g_ModeFlag) = True Then
            'スタンドアロン(クライアント)
            NetMode = 99
        Else
            NetMode = 0
            ' The warning shows only while the state is still unchecked (0). After the -2 below,
            ' repeated failures stay silent, and a state set to -1 elsewhere never shows it.
            If SP_MODE = 0 Then
                AS_MSG("ライセンスが確認できませんでした。" & vbCr & "計算と帳票印刷は行えません。", MsgBoxStyle.Exclamation, "ライセンスチェック", frm)
            End If
            SP_MODE = -2
            Exit Sub
        End If

        ' Reached only when one of the three checks succeeded.
        SP_MODE = 1
    End Sub

    '-------------------------------------------------------------------------------
    '   HASP のライセンスを返す　1:返した　-1:返せない
    '-------------------------------------------------------------------------------
    Public Function funLogout() As Integer
        ' Only a ReleaseLicense result of 0 counts as released; any other value maps to -1.
        If oSuperPro.ReleaseLicense() = 0 Then Return 1
        Return -1
    End Function

End Module

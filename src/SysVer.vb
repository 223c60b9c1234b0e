Module SysVer
    '変数宣言
    Public SYSTEM_VER As String
    ''' <summary>
    ''' Numeric form of SYSTEM_VER, set by Get_SysVerNum.
    ''' </summary>
    Public SYS_VER_NUM As Single
    '------------------------------------------------------------------------------
    '　概要：バージョン番号の数値化処理
    '------------------------------------------------------------------------------
    '　作成日時　2018/11/15
    '------------------------------------------------------------------------------
    Public Sub Get_SysVerNum()
        ' Reads characters 1, 3 and 5, so SYSTEM_VER is expected as three single digits with
        ' separators. For example "1.2.3" gives 1*1000 + 2*100 + 3 + 47000 = 48203.
        Dim VersionNumList(2) As Single

        ' A missing or non-numeric character reads as 0 through Val.
        VersionNumList(0) = Val(Mid(SYSTEM_VER, 1, 1))
        VersionNumList(1) = Val(Mid(SYSTEM_VER, 3, 1))
        VersionNumList(2) = Val(Mid(SYSTEM_VER, 5, 1))
        SYS_VER_NUM = VersionNumList(0) * 1000 + VersionNumList(1) * 100 + VersionNumList(2) + 47000

    End Sub
    '<summary>
    'SYSVER.DATからシステムバージョン番号を取得
    '<summary>
    '<remarks>
    '2018/11/15 業務統計改造
    '</remarks>
    Public Sub Get_SystemVer()

        ' The path comes from the current working directory, not the executable's folder.
        Dim SYS_PATH As String = System.IO.Directory.GetCurrentDirectory '現在のパス

        ' Any read error is swallowed, and SYSTEM_VER keeps its previous value.
        Try
            Using sr As New System.IO.StreamReader(SYS_PATH & "\SYSVER.DAT", System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' Only the first line of the file is used.
                ' ReadLine returns Nothing on an empty file, and SYSTEM_VER then becomes Nothing.
                SYSTEM_VER = sr.ReadLine()
                sr.Close()
            End Using
        Catch ex As Exception

        End Try

    End Sub

End Module

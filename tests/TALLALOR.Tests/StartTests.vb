' 起動（ジョブ1）: バージョン読込みとファイルの版チェックの前提
Public Class StartTests

    <Fact>
    Public Sub SystemVersionIsReadFromSysverDat()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        SysVer.Get_SystemVer()
        SysVer.Get_SysVerNum()
        Assert.Equal("4.0.2", SysVer.SYSTEM_VER)
        Assert.Equal(51002.0F, SysVer.SYS_VER_NUM)
    End Sub

End Class

''' <summary>
''' On load, shows the application's product name and the SYSTEM_VER value of SysVer after "Ver ".
''' </summary>
Public NotInheritable Class frmSplash

    'システム名とバージョンの表示
    Private Sub frmSplash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Lbl_Name.Text = My.Application.Info.ProductName
        Lbl_Ver.Text = "Ver " & SysVer.SYSTEM_VER
    End Sub

End Class

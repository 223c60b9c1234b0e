''' <summary>
''' Shows the system name, version, licensed user name and serial number, read from shared globals
''' each time the form loads.
''' </summary>
Public Class frmAbout

    'システム名・バージョン・使用者の表示
    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Lbl_Name.Text = System_Name
        Lbl_Ver.Text = "Ver " & SysVer.SYSTEM_VER
        Lbl_User.Text = "使用者　：" & g_UserName
        Lbl_Srial.Text = "シリアル：" & Srial_No
    End Sub

End Class

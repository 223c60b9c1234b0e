' Declares part of a Windows Forms form and adds an empty method with the standard event-handler
' signature.
Partial Class FrmM_KMSkju
    Inherits System.Windows.Forms.Form

    Private Sub FrmKMSkju_Load(sender As Object, e As EventArgs)

    End Sub

End Class

' Adds an empty load handler to part of the FrmM_SelnovoHri form.
Imports AS_MSGBOX.Module1
Imports AECLicense2
Partial Public Class FrmM_SelnovoHri
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declares no Handles clause, and its body is empty.
    ''' </summary>
    Private Sub FrmM_SelnovoHro_Load(sender As System.Object, e As System.EventArgs)

    End Sub


End Class

' Builds the form, then whenever its cursor changes or it gains focus while Dlg_RT_Flg is nonzero,
' sets frmRTList.TopMost so that form stays above others.
Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' Set_Control runs only after InitializeComponent has created the designer controls.
        Set_Control()
    End Sub

    Private Sub frmRslt_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Dim LibCnt As Integer

        LibCnt = Dlg_RT_Flg
    End Sub

    Private Sub frmRslt_CursorChanged(sender As Object, e As EventArgs) Handles Me.CursorChanged
        If Dlg_RT_Flg <> 0 Then
            frmRTList.TopMost = True
        End If
    End Sub

    Private Sub frmRslt_Enter(sender As Object, e As EventArgs) Handles Me.Enter
        ' Repeats the cursor handler's check; a zero flag leaves frmRTList unchanged.
        If Dlg_RT_Flg <> 0 Then
            frmRTList.TopMost = True
        End If
    End Sub

End Class

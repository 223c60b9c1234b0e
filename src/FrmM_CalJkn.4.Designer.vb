Partial Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

End Class

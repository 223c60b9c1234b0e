Partial Public Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form
#Region "リフレッシュ有償"
#End Region
End Class

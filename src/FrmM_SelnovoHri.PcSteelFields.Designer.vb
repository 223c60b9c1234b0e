Partial Class FrmM_SelnovoHri
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_gm0359 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0358 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0308 As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_gm0305 As System.Windows.Forms.Panel
    Friend WithEvents Txt_gm0364 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0365 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm0304 As System.Windows.Forms.Panel
    Friend WithEvents Cmb_gm0304 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_gm0305 As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_gm0308 As System.Windows.Forms.Label
    Friend WithEvents Chk_gm0305 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_gm0303 As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_gm0305 As System.Windows.Forms.Button
    Friend WithEvents Txt_gm0363 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0362 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0361 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0336 As System.Windows.Forms.TextBox
    Friend WithEvents Label535 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0309 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0307 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0335 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0333 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0334 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0332 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0330 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0328 As System.Windows.Forms.TextBox
    Friend WithEvents Cmb_gm0303 As System.Windows.Forms.ComboBox
    Friend WithEvents Txt_gm0326 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0324 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0331 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0329 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
End Class

Partial Class FrmM_SelnovoUke
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tab_C002 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P020 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents Gpb_gm0816 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0844 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0843 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0815 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0842 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0841 As System.Windows.Forms.RadioButton
    Friend WithEvents GridofPil_Mode As AEC_GRID
    Friend WithEvents Gpb_gm0200 As System.Windows.Forms.GroupBox

    Friend WithEvents Pnl_gm0201 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm0200 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0207 As System.Windows.Forms.TextBox
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents GridofPCJBK_Uke As AEC_GRID
    Friend WithEvents Pnl_gm0200 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0200 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0201 As System.Windows.Forms.TextBox

    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0202 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0204 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0203 As System.Windows.Forms.TextBox
    Friend WithEvents Chk_gm0201 As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_gm0208 As System.Windows.Forms.TextBox
    Friend WithEvents Bt_Help0200 As System.Windows.Forms.Button
    Friend WithEvents Gpb_gm0203 As System.Windows.Forms.GroupBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0209 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0202 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0202 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0201 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0200 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0201 As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_gm0207 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_gm0206 As System.Windows.Forms.CheckBox
    Friend WithEvents Pnl_gm0207 As System.Windows.Forms.Panel
    Friend WithEvents Label584 As System.Windows.Forms.Label
    Friend WithEvents Label585 As System.Windows.Forms.Label
    Friend WithEvents Label586 As System.Windows.Forms.Label
    Friend WithEvents Label587 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0225 As System.Windows.Forms.TextBox

End Class

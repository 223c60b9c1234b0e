Partial Class FrmM_SelnovoUke
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで必要です。"
    Friend WithEvents GridofHrSgn00 As TALLALOR.AEC_GRID
    Friend WithEvents GridofTKNum00 As TALLALOR.AEC_GRID
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents Cmb_gm0200 As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_gm0200 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0201 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0202 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0203 As System.Windows.Forms.Button
    Friend WithEvents Gpb_gm0212 As System.Windows.Forms.GroupBox
    Friend WithEvents Cmb_TK0203 As TALLALOR.AEC_ComboBox
    Friend WithEvents GridofSdn_Hky00 As TALLALOR.AEC_GRID
    Friend WithEvents Chk_gm0200 As System.Windows.Forms.CheckBox
    Friend WithEvents Pic_gm0201 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_P022 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label549 As System.Windows.Forms.Label
    Friend WithEvents Label548 As System.Windows.Forms.Label
    Friend WithEvents Label546 As System.Windows.Forms.Label
    Friend WithEvents Label547 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0218 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0217 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_gm0205 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_gm0204 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_gm0203 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_gm0204 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0203 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0202 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0201 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0222 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0221 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0220 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0219 As System.Windows.Forms.TextBox
    Friend WithEvents Chk_gm0202 As System.Windows.Forms.CheckBox
    Friend WithEvents Bt_Help0202 As System.Windows.Forms.Button
    Friend WithEvents Gpb_gm0206 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_gm0210 As System.Windows.Forms.TextBox
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Gpb_gm0208 As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_gm0205 As System.Windows.Forms.Panel
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0212 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm0204 As System.Windows.Forms.Panel
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label541 As System.Windows.Forms.Label
#End Region
End Class

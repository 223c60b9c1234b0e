Partial Class FrmM_SelnovoHri
    Inherits System.Windows.Forms.Form

    Friend WithEvents GridofTKNum11 As AEC_GRID
    Friend WithEvents GridofHrSgn10 As AEC_GRID
    Friend WithEvents GridofTKNum10 As AEC_GRID
    Friend WithEvents Panel143 As System.Windows.Forms.Panel
    Friend WithEvents Cmb_gm0301 As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_gm0310 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0311 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0312 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0313 As System.Windows.Forms.Button
    Friend WithEvents Gpb_gm0307 As System.Windows.Forms.GroupBox
    Friend WithEvents Cmb_TK0302 As AEC_ComboBox
    Friend WithEvents GridofSdn_Hky10 As AEC_GRID
    Friend WithEvents Chk_gm0301 As System.Windows.Forms.CheckBox
    Friend WithEvents Bt_Help0302 As System.Windows.Forms.Button
    Friend WithEvents Gpb_gm0304 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_gm0306 As System.Windows.Forms.Label
    Friend WithEvents Gpb_gm0305 As System.Windows.Forms.GroupBox
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0322 As System.Windows.Forms.TextBox
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0305 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0304 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0303 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0302 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0320 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0321 As System.Windows.Forms.TextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0319 As System.Windows.Forms.TextBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0318 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0317 As System.Windows.Forms.TextBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0316 As System.Windows.Forms.TextBox
End Class

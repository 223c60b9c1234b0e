Partial Class FrmM_SelnovoUke
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tab_C002 = New System.Windows.Forms.TabControl()
        Me.Tab_P020 = New System.Windows.Forms.TabPage()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0816 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0844 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0843 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0815 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0842 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0841 = New System.Windows.Forms.RadioButton()
        Me.GridofPil_Mode = New TALLALOR.AEC_GRID()
        Me.Gpb_gm0200 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0201 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0200 = New System.Windows.Forms.Label()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.Txt_gm0207 = New System.Windows.Forms.TextBox()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.GridofPCJBK_Uke = New TALLALOR.AEC_GRID()
        Me.Pnl_gm0200 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Txt_gm0200 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Txt_gm0201 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Txt_gm0202 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0204 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Txt_gm0203 = New System.Windows.Forms.TextBox()
        Me.Chk_gm0201 = New System.Windows.Forms.CheckBox()
        Me.Txt_gm0208 = New System.Windows.Forms.TextBox()
        Me.Bt_Help0200 = New System.Windows.Forms.Button()
        Me.Gpb_gm0203 = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Txt_gm0209 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0202 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0202 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0201 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0200 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0201 = New System.Windows.Forms.GroupBox()
        Me.Chk_gm0207 = New System.Windows.Forms.CheckBox()
        Me.Chk_gm0206 = New System.Windows.Forms.CheckBox()
        Me.Pnl_gm0207 = New System.Windows.Forms.Panel()
        Me.Label584 = New System.Windows.Forms.Label()
        Me.Label585 = New System.Windows.Forms.Label()
        Me.Label586 = New System.Windows.Forms.Label()
        Me.Label587 = New System.Windows.Forms.Label()
        Me.Txt_gm0225 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0227 = New System.Windows.Forms.TextBox()
        Me.Panel163 = New System.Windows.Forms.Panel()
        Me.Txt_gm0205 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Txt_gm0206 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Pnl_gm0206 = New System.Windows.Forms.Panel()
        Me.Label583 = New System.Windows.Forms.Label()
        Me.Label399 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Txt_gm0224 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0226 = New System.Windows.Forms.TextBox()
        Me.GridofGLength = New TALLALOR.AEC_GRID()
        Me.Pic_gm0200 = New System.Windows.Forms.PictureBox()
        Me.Tab_P021 = New System.Windows.Forms.TabPage()
        Me.Gpb_gm0204 = New System.Windows.Forms.GroupBox()
        Me.GridofUkSKj = New TALLALOR.AEC_GRID()
        Me.Bt_Help0201 = New System.Windows.Forms.Button()
        Me.Gpb_gm0205 = New System.Windows.Forms.GroupBox()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.Btn_gm0204 = New System.Windows.Forms.Button()
        Me.Btn_gm0205 = New System.Windows.Forms.Button()
        Me.Btn_gm0206 = New System.Windows.Forms.Button()
        Me.Gpb_gm0213 = New System.Windows.Forms.GroupBox()
        Me.Cmb_TK0204 = New TALLALOR.AEC_ComboBox()
        Me.GridofSdn_Hky01 = New TALLALOR.AEC_GRID()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label472 = New System.Windows.Forms.Label()
        Me.Label479 = New System.Windows.Forms.Label()
        Me.Label491 = New System.Windows.Forms.Label()
        Me.Label492 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label395 = New System.Windows.Forms.Label()
        Me.Cmb_TK0202 = New TALLALOR.AEC_ComboBox()
        Me.GridofTKNum02 = New TALLALOR.AEC_GRID()
        Me.Cmb_TK0201 = New TALLALOR.AEC_ComboBox()
        Me.Cmb_TK0200 = New TALLALOR.AEC_ComboBox()
        Me.GridofTKNum01 = New TALLALOR.AEC_GRID()
        Me.GridofHrSgn00 = New TALLALOR.AEC_GRID()
        Me.GridofTKNum00 = New TALLALOR.AEC_GRID()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Cmb_gm0200 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm0200 = New System.Windows.Forms.Button()
        Me.Btn_gm0201 = New System.Windows.Forms.Button()
        Me.Btn_gm0202 = New System.Windows.Forms.Button()
        Me.Btn_gm0203 = New System.Windows.Forms.Button()
        Me.Gpb_gm0212 = New System.Windows.Forms.GroupBox()
        Me.Cmb_TK0203 = New TALLALOR.AEC_ComboBox()
        Me.GridofSdn_Hky00 = New TALLALOR.AEC_GRID()
        Me.Chk_gm0200 = New System.Windows.Forms.CheckBox()
        Me.Pic_gm0201 = New System.Windows.Forms.PictureBox()
        Me.Tab_P022 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label549 = New System.Windows.Forms.Label()
        Me.Label548 = New System.Windows.Forms.Label()
        Me.Label546 = New System.Windows.Forms.Label()
        Me.Label547 = New System.Windows.Forms.Label()
        Me.Txt_gm0218 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0217 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Chk_gm0205 = New System.Windows.Forms.CheckBox()
        Me.Chk_gm0204 = New System.Windows.Forms.CheckBox()
        Me.Chk_gm0203 = New System.Windows.Forms.CheckBox()
        Me.Lbl_gm0204 = New System.Windows.Forms.Label()
        Me.Lbl_gm0203 = New System.Windows.Forms.Label()
        Me.Lbl_gm0202 = New System.Windows.Forms.Label()
        Me.Lbl_gm0201 = New System.Windows.Forms.Label()
        Me.Txt_gm0222 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0221 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0220 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0219 = New System.Windows.Forms.TextBox()
        Me.Chk_gm0202 = New System.Windows.Forms.CheckBox()
        Me.Bt_Help0202 = New System.Windows.Forms.Button()
        Me.Gpb_gm0206 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm0210 = New System.Windows.Forms.TextBox()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Gpb_gm0208 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0205 = New System.Windows.Forms.Panel()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.Txt_gm0212 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm0204 = New System.Windows.Forms.Panel()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label541 = New System.Windows.Forms.Label()
        Me.Txt_gm0216 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0210 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0208 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0207 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0206 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0207 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0203 = New System.Windows.Forms.Panel()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.Txt_gm0211 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm0202 = New System.Windows.Forms.Panel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Txt_gm0215 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0209 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0205 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0204 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0203 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0211 = New System.Windows.Forms.GroupBox()
        Me.Label551 = New System.Windows.Forms.Label()
        Me.Txt_gm0223 = New System.Windows.Forms.TextBox()
        Me.Label552 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Txt_gm0214 = New System.Windows.Forms.TextBox()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Txt_gm0213 = New System.Windows.Forms.TextBox()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Pic_gm0202 = New System.Windows.Forms.PictureBox()
        Me.Tab_C002.SuspendLayout()
        Me.Tab_P020.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.Gpb_gm0816.SuspendLayout()
        Me.Gpb_gm0815.SuspendLayout()
        CType(Me.GridofPil_Mode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0200.SuspendLayout()
        Me.Pnl_gm0201.SuspendLayout()
        CType(Me.GridofPCJBK_Uke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_gm0200.SuspendLayout()
        Me.Gpb_gm0203.SuspendLayout()
        Me.Gpb_gm0202.SuspendLayout()
        Me.Gpb_gm0201.SuspendLayout()
        Me.Pnl_gm0207.SuspendLayout()
        Me.Panel163.SuspendLayout()
        Me.Pnl_gm0206.SuspendLayout()
        CType(Me.GridofGLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_gm0200, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P021.SuspendLayout()
        Me.Gpb_gm0204.SuspendLayout()
        CType(Me.GridofUkSKj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0205.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.Gpb_gm0213.SuspendLayout()
        CType(Me.GridofSdn_Hky01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.GridofTKNum02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofTKNum01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofHrSgn00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofTKNum00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel52.SuspendLayout()
        Me.Gpb_gm0212.SuspendLayout()
        CType(Me.GridofSdn_Hky00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_gm0201, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P022.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Gpb_gm0206.SuspendLayout()
        Me.Gpb_gm0208.SuspendLayout()
        Me.Pnl_gm0205.SuspendLayout()
        Me.Pnl_gm0204.SuspendLayout()
        Me.Gpb_gm0210.SuspendLayout()
        Me.Gpb_gm0207.SuspendLayout()
        Me.Pnl_gm0203.SuspendLayout()
        Me.Pnl_gm0202.SuspendLayout()
        Me.Gpb_gm0209.SuspendLayout()
        Me.Gpb_gm0211.SuspendLayout()
        CType(Me.Pic_gm0202, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_C002
        '
        Me.Tab_C002.Controls.Add(Me.Tab_P020)
        Me.Tab_C002.Controls.Add(Me.Tab_P021)
        Me.Tab_C002.Controls.Add(Me.Tab_P022)
        Me.Tab_C002.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C002.Location = New System.Drawing.Point(61, 197)
        Me.Tab_C002.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C002.Name = "Tab_C002"
        Me.Tab_C002.SelectedIndex = 0
        Me.Tab_C002.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C002.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C002.TabIndex = 20
        '
        'Tab_P020
        '
        Me.Tab_P020.Controls.Add(Me.GroupBox44)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm0200)
        Me.Tab_P020.Controls.Add(Me.Bt_Help0200)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm0203)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm0202)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm0201)
        Me.Tab_P020.Controls.Add(Me.Pic_gm0200)
        Me.Tab_P020.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P020.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P020.Name = "Tab_P020"
        Me.Tab_P020.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P020.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P020.TabIndex = 0
        Me.Tab_P020.Text = "形状"
        Me.Tab_P020.UseVisualStyleBackColor = True
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Gpb_gm0816)
        Me.GroupBox44.Controls.Add(Me.Gpb_gm0815)
        Me.GroupBox44.Controls.Add(Me.GridofPil_Mode)
        Me.GroupBox44.Location = New System.Drawing.Point(492, 365)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(408, 153)
        Me.GroupBox44.TabIndex = 12
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "杭の考え方"
        '
        'Gpb_gm0816
        '
        Me.Gpb_gm0816.Controls.Add(Me.Opt_gm0844)
        Me.Gpb_gm0816.Controls.Add(Me.Opt_gm0843)
        Me.Gpb_gm0816.Location = New System.Drawing.Point(207, 75)
        Me.Gpb_gm0816.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0816.Name = "Gpb_gm0816"
        Me.Gpb_gm0816.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0816.Size = New System.Drawing.Size(192, 49)
        Me.Gpb_gm0816.TabIndex = 24
        Me.Gpb_gm0816.TabStop = False
        Me.Gpb_gm0816.Text = "支点部Ｘ－受梁の考慮"
        '
        'Opt_gm0844
        '
        Me.Opt_gm0844.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0844.Location = New System.Drawing.Point(73, 19)
        Me.Opt_gm0844.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0844.Name = "Opt_gm0844"
        Me.Opt_gm0844.Size = New System.Drawing.Size(55, 24)
        Me.Opt_gm0844.TabIndex = 1
        Me.Opt_gm0844.TabStop = True
        Me.Opt_gm0844.Text = "しない"
        Me.Opt_gm0844.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0844.UseVisualStyleBackColor = True
        '
        'Opt_gm0843
        '
        Me.Opt_gm0843.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0843.Location = New System.Drawing.Point(16, 19)
        Me.Opt_gm0843.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0843.Name = "Opt_gm0843"
        Me.Opt_gm0843.Size = New System.Drawing.Size(55, 24)
        Me.Opt_gm0843.TabIndex = 0
        Me.Opt_gm0843.TabStop = True
        Me.Opt_gm0843.Text = "する"
        Me.Opt_gm0843.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0843.UseVisualStyleBackColor = True
        '
        'Gpb_gm0815
        '
        Me.Gpb_gm0815.Controls.Add(Me.Opt_gm0842)
        Me.Gpb_gm0815.Controls.Add(Me.Opt_gm0841)
        Me.Gpb_gm0815.Location = New System.Drawing.Point(9, 75)
        Me.Gpb_gm0815.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0815.Name = "Gpb_gm0815"
        Me.Gpb_gm0815.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0815.Size = New System.Drawing.Size(192, 49)
        Me.Gpb_gm0815.TabIndex = 23
        Me.Gpb_gm0815.TabStop = False
        Me.Gpb_gm0815.Text = "支点部１－受梁の考慮"
        '
        'Opt_gm0842
        '
        Me.Opt_gm0842.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0842.Location = New System.Drawing.Point(73, 19)
        Me.Opt_gm0842.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0842.Name = "Opt_gm0842"
        Me.Opt_gm0842.Size = New System.Drawing.Size(55, 24)
        Me.Opt_gm0842.TabIndex = 1
        Me.Opt_gm0842.TabStop = True
        Me.Opt_gm0842.Text = "しない"
        Me.Opt_gm0842.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0842.UseVisualStyleBackColor = True
        '
        'Opt_gm0841
        '
        Me.Opt_gm0841.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0841.Location = New System.Drawing.Point(16, 19)
        Me.Opt_gm0841.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0841.Name = "Opt_gm0841"
        Me.Opt_gm0841.Size = New System.Drawing.Size(55, 24)
        Me.Opt_gm0841.TabIndex = 0
        Me.Opt_gm0841.TabStop = True
        Me.Opt_gm0841.Text = "する"
        Me.Opt_gm0841.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0841.UseVisualStyleBackColor = True
        '
        'GridofPil_Mode
        '
        Me.GridofPil_Mode.AEC_Cell_Col_Flg = True
        Me.GridofPil_Mode.AEC_Cell_EditFlg = True
        Me.GridofPil_Mode.AEC_Cell_MAX_Value = 0.0R
        Me.GridofPil_Mode.AEC_Cell_MIN_Value = 0.0R
        Me.GridofPil_Mode.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofPil_Mode.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofPil_Mode.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofPil_Mode.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofPil_Mode.AEC_EnterFlg = False
        Me.GridofPil_Mode.AEC_GridName = ""
        Me.GridofPil_Mode.AEC_Gyo_CFlg = False
        Me.GridofPil_Mode.AEC_Gyo_Nmax = 0
        Me.GridofPil_Mode.AEC_HelpMsgCtl = Nothing
        Me.GridofPil_Mode.AEC_HelpMsgFlag = False
        Me.GridofPil_Mode.Aec_Img_Click_Flg = True
        Me.GridofPil_Mode.AEC_Img_Enb_Change = 0
        Me.GridofPil_Mode.AEC_KeyCmdDelFlg = False
        Me.GridofPil_Mode.AEC_LeaveEv_Flg = 0
        Me.GridofPil_Mode.AEC_LineMenuFlag = False
        Me.GridofPil_Mode.AEC_LineNoFlag = False
        Me.GridofPil_Mode.AEC_ReadOnly_Flg = False
        Me.GridofPil_Mode.AEC_RowCount = 0
        Me.GridofPil_Mode.AEC_SelectCellColor_Flg = False
        Me.GridofPil_Mode.AEC_Txt_Enb_Change = 0
        Me.GridofPil_Mode.AllowUserToAddRows = False
        Me.GridofPil_Mode.AllowUserToDeleteRows = False
        Me.GridofPil_Mode.AllowUserToResizeColumns = False
        Me.GridofPil_Mode.AllowUserToResizeRows = False
        Me.GridofPil_Mode.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofPil_Mode.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofPil_Mode.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofPil_Mode.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofPil_Mode.Location = New System.Drawing.Point(73, 20)
        Me.GridofPil_Mode.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofPil_Mode.Name = "GridofPil_Mode"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofPil_Mode.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofPil_Mode.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofPil_Mode.RowTemplate.Height = 18
        Me.GridofPil_Mode.ShowCellToolTips = False
        Me.GridofPil_Mode.Size = New System.Drawing.Size(288, 49)
        Me.GridofPil_Mode.TabIndex = 0
        '
        'Gpb_gm0200
        '
        Me.Gpb_gm0200.Controls.Add(Me.Pnl_gm0201)
        Me.Gpb_gm0200.Controls.Add(Me.GridofPCJBK_Uke)
        Me.Gpb_gm0200.Controls.Add(Me.Pnl_gm0200)
        Me.Gpb_gm0200.Controls.Add(Me.Chk_gm0201)
        Me.Gpb_gm0200.Controls.Add(Me.Txt_gm0208)
        Me.Gpb_gm0200.Location = New System.Drawing.Point(36, 24)
        Me.Gpb_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0200.Name = "Gpb_gm0200"
        Me.Gpb_gm0200.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0200.Size = New System.Drawing.Size(440, 170)
        Me.Gpb_gm0200.TabIndex = 0
        Me.Gpb_gm0200.TabStop = False
        Me.Gpb_gm0200.Text = "受梁－桁長諸元"
        '
        'Pnl_gm0201
        '
        Me.Pnl_gm0201.Controls.Add(Me.Lbl_gm0200)
        Me.Pnl_gm0201.Controls.Add(Me.Label293)
        Me.Pnl_gm0201.Controls.Add(Me.Txt_gm0207)
        Me.Pnl_gm0201.Controls.Add(Me.Label294)
        Me.Pnl_gm0201.Location = New System.Drawing.Point(276, 50)
        Me.Pnl_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0201.Name = "Pnl_gm0201"
        Me.Pnl_gm0201.Size = New System.Drawing.Size(143, 116)
        Me.Pnl_gm0201.TabIndex = 29
        '
        'Lbl_gm0200
        '
        Me.Lbl_gm0200.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_gm0200.Location = New System.Drawing.Point(35, 89)
        Me.Lbl_gm0200.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0200.Name = "Lbl_gm0200"
        Me.Lbl_gm0200.Size = New System.Drawing.Size(82, 20)
        Me.Lbl_gm0200.TabIndex = 25
        Me.Lbl_gm0200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(7, 6)
        Me.Label293.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(123, 15)
        Me.Label293.TabIndex = 23
        Me.Label293.Text = "受梁長　　　　  (m)"
        '
        'Txt_gm0207
        '
        Me.Txt_gm0207.Location = New System.Drawing.Point(35, 24)
        Me.Txt_gm0207.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0207.Name = "Txt_gm0207"
        Me.Txt_gm0207.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0207.TabIndex = 3
        Me.Txt_gm0207.TabStop = False
        Me.Txt_gm0207.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label294
        '
        Me.Label294.Location = New System.Drawing.Point(4, 56)
        Me.Label294.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(133, 30)
        Me.Label294.TabIndex = 24
        Me.Label294.Text = "桁長諸元により　　算定した受梁長(m)"
        '
        'GridofPCJBK_Uke
        '
        Me.GridofPCJBK_Uke.AEC_Cell_Col_Flg = True
        Me.GridofPCJBK_Uke.AEC_Cell_EditFlg = True
        Me.GridofPCJBK_Uke.AEC_Cell_MAX_Value = 0.0R
        Me.GridofPCJBK_Uke.AEC_Cell_MIN_Value = 0.0R
        Me.GridofPCJBK_Uke.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofPCJBK_Uke.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofPCJBK_Uke.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofPCJBK_Uke.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofPCJBK_Uke.AEC_EnterFlg = False
        Me.GridofPCJBK_Uke.AEC_GridName = ""
        Me.GridofPCJBK_Uke.AEC_Gyo_CFlg = False
        Me.GridofPCJBK_Uke.AEC_Gyo_Nmax = 0
        Me.GridofPCJBK_Uke.AEC_HelpMsgCtl = Nothing
        Me.GridofPCJBK_Uke.AEC_HelpMsgFlag = False
        Me.GridofPCJBK_Uke.Aec_Img_Click_Flg = True
        Me.GridofPCJBK_Uke.AEC_Img_Enb_Change = 0
        Me.GridofPCJBK_Uke.AEC_KeyCmdDelFlg = False
        Me.GridofPCJBK_Uke.AEC_LeaveEv_Flg = 0
        Me.GridofPCJBK_Uke.AEC_LineMenuFlag = False
        Me.GridofPCJBK_Uke.AEC_LineNoFlag = False
        Me.GridofPCJBK_Uke.AEC_ReadOnly_Flg = False
        Me.GridofPCJBK_Uke.AEC_RowCount = 0
        Me.GridofPCJBK_Uke.AEC_SelectCellColor_Flg = False
        Me.GridofPCJBK_Uke.AEC_Txt_Enb_Change = 0
        Me.GridofPCJBK_Uke.AllowUserToAddRows = False
        Me.GridofPCJBK_Uke.AllowUserToDeleteRows = False
        Me.GridofPCJBK_Uke.AllowUserToResizeColumns = False
        Me.GridofPCJBK_Uke.AllowUserToResizeRows = False
        Me.GridofPCJBK_Uke.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofPCJBK_Uke.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofPCJBK_Uke.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofPCJBK_Uke.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofPCJBK_Uke.Location = New System.Drawing.Point(427, 35)
        Me.GridofPCJBK_Uke.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofPCJBK_Uke.Name = "GridofPCJBK_Uke"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofPCJBK_Uke.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofPCJBK_Uke.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofPCJBK_Uke.RowTemplate.Height = 18
        Me.GridofPCJBK_Uke.ShowCellToolTips = False
        Me.GridofPCJBK_Uke.Size = New System.Drawing.Size(243, 118)
        Me.GridofPCJBK_Uke.TabIndex = 2
        '
        'Pnl_gm0200
        '
        Me.Pnl_gm0200.Controls.Add(Me.Label34)
        Me.Pnl_gm0200.Controls.Add(Me.Txt_gm0200)
        Me.Pnl_gm0200.Controls.Add(Me.Label35)
        Me.Pnl_gm0200.Controls.Add(Me.Txt_gm0201)
        Me.Pnl_gm0200.Controls.Add(Me.Label42)
        Me.Pnl_gm0200.Controls.Add(Me.Label37)
        Me.Pnl_gm0200.Controls.Add(Me.Label36)
        Me.Pnl_gm0200.Controls.Add(Me.Label43)
        Me.Pnl_gm0200.Controls.Add(Me.Txt_gm0202)
        Me.Pnl_gm0200.Controls.Add(Me.Txt_gm0204)
        Me.Pnl_gm0200.Controls.Add(Me.Label39)
        Me.Pnl_gm0200.Controls.Add(Me.Label40)
        Me.Pnl_gm0200.Controls.Add(Me.Label38)
        Me.Pnl_gm0200.Controls.Add(Me.Label41)
        Me.Pnl_gm0200.Controls.Add(Me.Txt_gm0203)
        Me.Pnl_gm0200.Location = New System.Drawing.Point(20, 21)
        Me.Pnl_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0200.Name = "Pnl_gm0200"
        Me.Pnl_gm0200.Size = New System.Drawing.Size(235, 136)
        Me.Pnl_gm0200.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(4, 8)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(62, 15)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "a        ："
        '
        'Txt_gm0200
        '
        Me.Txt_gm0200.Location = New System.Drawing.Point(71, 2)
        Me.Txt_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0200.Name = "Txt_gm0200"
        Me.Txt_gm0200.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0200.TabIndex = 0
        Me.Txt_gm0200.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(179, 11)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(28, 15)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "(m)"
        '
        'Txt_gm0201
        '
        Me.Txt_gm0201.Location = New System.Drawing.Point(71, 29)
        Me.Txt_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0201.Name = "Txt_gm0201"
        Me.Txt_gm0201.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0201.TabIndex = 1
        Me.Txt_gm0201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(179, 116)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(28, 15)
        Me.Label42.TabIndex = 14
        Me.Label42.Text = "(m)"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(4, 34)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(62, 15)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "b        ："
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(179, 38)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 15)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "(m)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(4, 112)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(63, 15)
        Me.Label43.TabIndex = 13
        Me.Label43.Text = "e        ："
        '
        'Txt_gm0202
        '
        Me.Txt_gm0202.Location = New System.Drawing.Point(71, 55)
        Me.Txt_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0202.Name = "Txt_gm0202"
        Me.Txt_gm0202.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0202.TabIndex = 2
        Me.Txt_gm0202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0204
        '
        Me.Txt_gm0204.Location = New System.Drawing.Point(71, 108)
        Me.Txt_gm0204.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0204.Name = "Txt_gm0204"
        Me.Txt_gm0204.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0204.TabIndex = 4
        Me.Txt_gm0204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(4, 60)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 15)
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "c        ："
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(179, 90)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(28, 15)
        Me.Label40.TabIndex = 11
        Me.Label40.Text = "(m)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(179, 64)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(28, 15)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "(m)"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(4, 86)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(62, 15)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "d        ："
        '
        'Txt_gm0203
        '
        Me.Txt_gm0203.Location = New System.Drawing.Point(71, 81)
        Me.Txt_gm0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0203.Name = "Txt_gm0203"
        Me.Txt_gm0203.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0203.TabIndex = 3
        Me.Txt_gm0203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Chk_gm0201
        '
        Me.Chk_gm0201.Appearance = System.Windows.Forms.Appearance.Button
        Me.Chk_gm0201.Location = New System.Drawing.Point(289, 18)
        Me.Chk_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0201.Name = "Chk_gm0201"
        Me.Chk_gm0201.Size = New System.Drawing.Size(100, 30)
        Me.Chk_gm0201.TabIndex = 1
        Me.Chk_gm0201.Text = "入力切替"
        Me.Chk_gm0201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Chk_gm0201.UseVisualStyleBackColor = True
        '
        'Txt_gm0208
        '
        Me.Txt_gm0208.Location = New System.Drawing.Point(319, 188)
        Me.Txt_gm0208.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0208.Name = "Txt_gm0208"
        Me.Txt_gm0208.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0208.TabIndex = 4
        Me.Txt_gm0208.TabStop = False
        Me.Txt_gm0208.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bt_Help0200
        '
        Me.Bt_Help0200.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0200.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0200.Name = "Bt_Help0200"
        Me.Bt_Help0200.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0200.TabIndex = 10
        Me.Bt_Help0200.Text = "ヘルプ"
        Me.Bt_Help0200.UseVisualStyleBackColor = True
        '
        'Gpb_gm0203
        '
        Me.Gpb_gm0203.Controls.Add(Me.Label50)
        Me.Gpb_gm0203.Controls.Add(Me.Label49)
        Me.Gpb_gm0203.Controls.Add(Me.Txt_gm0209)
        Me.Gpb_gm0203.Location = New System.Drawing.Point(300, 418)
        Me.Gpb_gm0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0203.Name = "Gpb_gm0203"
        Me.Gpb_gm0203.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0203.Size = New System.Drawing.Size(176, 100)
        Me.Gpb_gm0203.TabIndex = 3
        Me.Gpb_gm0203.TabStop = False
        Me.Gpb_gm0203.Text = "単位体積重量"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(148, 42)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(8, 10)
        Me.Label50.TabIndex = 11
        Me.Label50.Text = "3"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(107, 46)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(58, 15)
        Me.Label49.TabIndex = 10
        Me.Label49.Text = "(kN/m )"
        '
        'Txt_gm0209
        '
        Me.Txt_gm0209.Location = New System.Drawing.Point(21, 40)
        Me.Txt_gm0209.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0209.Name = "Txt_gm0209"
        Me.Txt_gm0209.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0209.TabIndex = 0
        Me.Txt_gm0209.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0202
        '
        Me.Gpb_gm0202.Controls.Add(Me.Opt_gm0202)
        Me.Gpb_gm0202.Controls.Add(Me.Opt_gm0201)
        Me.Gpb_gm0202.Controls.Add(Me.Opt_gm0200)
        Me.Gpb_gm0202.Location = New System.Drawing.Point(36, 418)
        Me.Gpb_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0202.Name = "Gpb_gm0202"
        Me.Gpb_gm0202.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0202.Size = New System.Drawing.Size(241, 100)
        Me.Gpb_gm0202.TabIndex = 2
        Me.Gpb_gm0202.TabStop = False
        Me.Gpb_gm0202.Text = "受梁（水平部）の断面の設定"
        '
        'Opt_gm0202
        '
        Me.Opt_gm0202.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0202.Location = New System.Drawing.Point(13, 70)
        Me.Opt_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0202.Name = "Opt_gm0202"
        Me.Opt_gm0202.Size = New System.Drawing.Size(168, 24)
        Me.Opt_gm0202.TabIndex = 2
        Me.Opt_gm0202.TabStop = True
        Me.Opt_gm0202.Text = "連接部の長さ"
        Me.Opt_gm0202.UseVisualStyleBackColor = True
        '
        'Opt_gm0201
        '
        Me.Opt_gm0201.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0201.Location = New System.Drawing.Point(13, 45)
        Me.Opt_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0201.Name = "Opt_gm0201"
        Me.Opt_gm0201.Size = New System.Drawing.Size(168, 24)
        Me.Opt_gm0201.TabIndex = 1
        Me.Opt_gm0201.TabStop = True
        Me.Opt_gm0201.Text = "連接部 + 一般部の長さ"
        Me.Opt_gm0201.UseVisualStyleBackColor = True
        '
        'Opt_gm0200
        '
        Me.Opt_gm0200.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0200.Location = New System.Drawing.Point(13, 20)
        Me.Opt_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0200.Name = "Opt_gm0200"
        Me.Opt_gm0200.Size = New System.Drawing.Size(168, 24)
        Me.Opt_gm0200.TabIndex = 0
        Me.Opt_gm0200.TabStop = True
        Me.Opt_gm0200.Text = "連接部 + 杭頭部の長さ"
        Me.Opt_gm0200.UseVisualStyleBackColor = True
        '
        'Gpb_gm0201
        '
        Me.Gpb_gm0201.Controls.Add(Me.Chk_gm0207)
        Me.Gpb_gm0201.Controls.Add(Me.Chk_gm0206)
        Me.Gpb_gm0201.Controls.Add(Me.Pnl_gm0207)
        Me.Gpb_gm0201.Controls.Add(Me.Panel163)
        Me.Gpb_gm0201.Controls.Add(Me.Pnl_gm0206)
        Me.Gpb_gm0201.Controls.Add(Me.GridofGLength)
        Me.Gpb_gm0201.Location = New System.Drawing.Point(36, 200)
        Me.Gpb_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0201.Name = "Gpb_gm0201"
        Me.Gpb_gm0201.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0201.Size = New System.Drawing.Size(440, 209)
        Me.Gpb_gm0201.TabIndex = 1
        Me.Gpb_gm0201.TabStop = False
        Me.Gpb_gm0201.Text = "受梁－断面諸元"
        '
        'Chk_gm0207
        '
        Me.Chk_gm0207.AutoSize = True
        Me.Chk_gm0207.Location = New System.Drawing.Point(265, 50)
        Me.Chk_gm0207.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0207.Name = "Chk_gm0207"
        Me.Chk_gm0207.Size = New System.Drawing.Size(146, 19)
        Me.Chk_gm0207.TabIndex = 3
        Me.Chk_gm0207.Text = "XX列目の形状変更"
        Me.Chk_gm0207.UseVisualStyleBackColor = True
        '
        'Chk_gm0206
        '
        Me.Chk_gm0206.AutoSize = True
        Me.Chk_gm0206.Location = New System.Drawing.Point(265, 24)
        Me.Chk_gm0206.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0206.Name = "Chk_gm0206"
        Me.Chk_gm0206.Size = New System.Drawing.Size(146, 19)
        Me.Chk_gm0206.TabIndex = 2
        Me.Chk_gm0206.Text = "XX列目の形状変更"
        Me.Chk_gm0206.UseVisualStyleBackColor = True
        '
        'Pnl_gm0207
        '
        Me.Pnl_gm0207.Controls.Add(Me.Label584)
        Me.Pnl_gm0207.Controls.Add(Me.Label585)
        Me.Pnl_gm0207.Controls.Add(Me.Label586)
        Me.Pnl_gm0207.Controls.Add(Me.Label587)
        Me.Pnl_gm0207.Controls.Add(Me.Txt_gm0225)
        Me.Pnl_gm0207.Controls.Add(Me.Txt_gm0227)
        Me.Pnl_gm0207.Location = New System.Drawing.Point(279, 135)
        Me.Pnl_gm0207.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0207.Name = "Pnl_gm0207"
        Me.Pnl_gm0207.Size = New System.Drawing.Size(154, 56)
        Me.Pnl_gm0207.TabIndex = 5
        '
        'Label584
        '
        Me.Label584.AutoSize = True
        Me.Label584.Location = New System.Drawing.Point(5, 34)
        Me.Label584.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(26, 15)
        Me.Label584.TabIndex = 12
        Me.Label584.Text = "l' ："
        '
        'Label585
        '
        Me.Label585.AutoSize = True
        Me.Label585.Location = New System.Drawing.Point(1, 8)
        Me.Label585.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(30, 15)
        Me.Label585.TabIndex = 11
        Me.Label585.Text = "k' ："
        '
        'Label586
        '
        Me.Label586.AutoSize = True
        Me.Label586.Location = New System.Drawing.Point(121, 36)
        Me.Label586.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(28, 15)
        Me.Label586.TabIndex = 10
        Me.Label586.Text = "(m)"
        '
        'Label587
        '
        Me.Label587.AutoSize = True
        Me.Label587.Location = New System.Drawing.Point(121, 10)
        Me.Label587.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(28, 15)
        Me.Label587.TabIndex = 9
        Me.Label587.Text = "(m)"
        '
        'Txt_gm0225
        '
        Me.Txt_gm0225.Location = New System.Drawing.Point(36, 2)
        Me.Txt_gm0225.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0225.Name = "Txt_gm0225"
        Me.Txt_gm0225.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0225.TabIndex = 3
        Me.Txt_gm0225.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0227
        '
        Me.Txt_gm0227.Location = New System.Drawing.Point(36, 29)
        Me.Txt_gm0227.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0227.Name = "Txt_gm0227"
        Me.Txt_gm0227.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0227.TabIndex = 3
        Me.Txt_gm0227.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel163
        '
        Me.Panel163.Controls.Add(Me.Txt_gm0205)
        Me.Panel163.Controls.Add(Me.Label45)
        Me.Panel163.Controls.Add(Me.Txt_gm0206)
        Me.Panel163.Controls.Add(Me.Label46)
        Me.Panel163.Controls.Add(Me.Label44)
        Me.Panel163.Controls.Add(Me.Label47)
        Me.Panel163.Location = New System.Drawing.Point(20, 18)
        Me.Panel163.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(235, 55)
        Me.Panel163.TabIndex = 0
        '
        'Txt_gm0205
        '
        Me.Txt_gm0205.Location = New System.Drawing.Point(71, 2)
        Me.Txt_gm0205.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0205.Name = "Txt_gm0205"
        Me.Txt_gm0205.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0205.TabIndex = 0
        Me.Txt_gm0205.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(7, 8)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 15)
        Me.Label45.TabIndex = 4
        Me.Label45.Text = "f        ："
        '
        'Txt_gm0206
        '
        Me.Txt_gm0206.Location = New System.Drawing.Point(71, 29)
        Me.Txt_gm0206.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0206.Name = "Txt_gm0206"
        Me.Txt_gm0206.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0206.TabIndex = 1
        Me.Txt_gm0206.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(179, 38)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(28, 15)
        Me.Label46.TabIndex = 8
        Me.Label46.Text = "(m)"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(179, 11)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(28, 15)
        Me.Label44.TabIndex = 5
        Me.Label44.Text = "(m)"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(4, 34)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(62, 15)
        Me.Label47.TabIndex = 7
        Me.Label47.Text = "g        ："
        '
        'Pnl_gm0206
        '
        Me.Pnl_gm0206.Controls.Add(Me.Label583)
        Me.Pnl_gm0206.Controls.Add(Me.Label399)
        Me.Pnl_gm0206.Controls.Add(Me.Label277)
        Me.Pnl_gm0206.Controls.Add(Me.Label275)
        Me.Pnl_gm0206.Controls.Add(Me.Txt_gm0224)
        Me.Pnl_gm0206.Controls.Add(Me.Txt_gm0226)
        Me.Pnl_gm0206.Location = New System.Drawing.Point(279, 75)
        Me.Pnl_gm0206.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0206.Name = "Pnl_gm0206"
        Me.Pnl_gm0206.Size = New System.Drawing.Size(154, 56)
        Me.Pnl_gm0206.TabIndex = 4
        '
        'Label583
        '
        Me.Label583.AutoSize = True
        Me.Label583.Location = New System.Drawing.Point(8, 34)
        Me.Label583.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(23, 15)
        Me.Label583.TabIndex = 12
        Me.Label583.Text = "l ："
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(4, 8)
        Me.Label399.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(27, 15)
        Me.Label399.TabIndex = 11
        Me.Label399.Text = "k ："
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(121, 36)
        Me.Label277.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(28, 15)
        Me.Label277.TabIndex = 10
        Me.Label277.Text = "(m)"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(121, 10)
        Me.Label275.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(28, 15)
        Me.Label275.TabIndex = 9
        Me.Label275.Text = "(m)"
        '
        'Txt_gm0224
        '
        Me.Txt_gm0224.Location = New System.Drawing.Point(36, 2)
        Me.Txt_gm0224.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0224.Name = "Txt_gm0224"
        Me.Txt_gm0224.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0224.TabIndex = 2
        Me.Txt_gm0224.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0226
        '
        Me.Txt_gm0226.Location = New System.Drawing.Point(36, 29)
        Me.Txt_gm0226.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0226.Name = "Txt_gm0226"
        Me.Txt_gm0226.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0226.TabIndex = 2
        Me.Txt_gm0226.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GridofGLength
        '
        Me.GridofGLength.AEC_Cell_Col_Flg = True
        Me.GridofGLength.AEC_Cell_EditFlg = True
        Me.GridofGLength.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGLength.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGLength.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGLength.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGLength.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGLength.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGLength.AEC_EnterFlg = False
        Me.GridofGLength.AEC_GridName = ""
        Me.GridofGLength.AEC_Gyo_CFlg = False
        Me.GridofGLength.AEC_Gyo_Nmax = 0
        Me.GridofGLength.AEC_HelpMsgCtl = Nothing
        Me.GridofGLength.AEC_HelpMsgFlag = False
        Me.GridofGLength.Aec_Img_Click_Flg = True
        Me.GridofGLength.AEC_Img_Enb_Change = 0
        Me.GridofGLength.AEC_KeyCmdDelFlg = False
        Me.GridofGLength.AEC_LeaveEv_Flg = 0
        Me.GridofGLength.AEC_LineMenuFlag = False
        Me.GridofGLength.AEC_LineNoFlag = False
        Me.GridofGLength.AEC_ReadOnly_Flg = False
        Me.GridofGLength.AEC_RowCount = 0
        Me.GridofGLength.AEC_SelectCellColor_Flg = False
        Me.GridofGLength.AEC_Txt_Enb_Change = 0
        Me.GridofGLength.AllowUserToAddRows = False
        Me.GridofGLength.AllowUserToDeleteRows = False
        Me.GridofGLength.AllowUserToResizeColumns = False
        Me.GridofGLength.AllowUserToResizeRows = False
        Me.GridofGLength.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGLength.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofGLength.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGLength.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofGLength.Location = New System.Drawing.Point(7, 75)
        Me.GridofGLength.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGLength.Name = "GridofGLength"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGLength.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofGLength.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGLength.RowTemplate.Height = 18
        Me.GridofGLength.ShowCellToolTips = False
        Me.GridofGLength.Size = New System.Drawing.Size(265, 128)
        Me.GridofGLength.TabIndex = 1
        '
        'Pic_gm0200
        '
        Me.Pic_gm0200.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0200.Location = New System.Drawing.Point(492, 30)
        Me.Pic_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0200.Name = "Pic_gm0200"
        Me.Pic_gm0200.Size = New System.Drawing.Size(408, 332)
        Me.Pic_gm0200.TabIndex = 11
        Me.Pic_gm0200.TabStop = False
        '
        'Tab_P021
        '
        Me.Tab_P021.Controls.Add(Me.Gpb_gm0204)
        Me.Tab_P021.Controls.Add(Me.Bt_Help0201)
        Me.Tab_P021.Controls.Add(Me.Gpb_gm0205)
        Me.Tab_P021.Controls.Add(Me.Pic_gm0201)
        Me.Tab_P021.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P021.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P021.Name = "Tab_P021"
        Me.Tab_P021.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P021.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P021.TabIndex = 1
        Me.Tab_P021.Text = "断面諸元"
        Me.Tab_P021.UseVisualStyleBackColor = True
        '
        'Gpb_gm0204
        '
        Me.Gpb_gm0204.Controls.Add(Me.GridofUkSKj)
        Me.Gpb_gm0204.Location = New System.Drawing.Point(692, 43)
        Me.Gpb_gm0204.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0204.Name = "Gpb_gm0204"
        Me.Gpb_gm0204.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0204.Size = New System.Drawing.Size(233, 158)
        Me.Gpb_gm0204.TabIndex = 0
        Me.Gpb_gm0204.TabStop = False
        Me.Gpb_gm0204.Text = "集中荷重(kN)"
        Me.Gpb_gm0204.Visible = False
        '
        'GridofUkSKj
        '
        Me.GridofUkSKj.AEC_Cell_Col_Flg = True
        Me.GridofUkSKj.AEC_Cell_EditFlg = True
        Me.GridofUkSKj.AEC_Cell_MAX_Value = 0.0R
        Me.GridofUkSKj.AEC_Cell_MIN_Value = 0.0R
        Me.GridofUkSKj.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofUkSKj.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofUkSKj.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofUkSKj.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofUkSKj.AEC_EnterFlg = False
        Me.GridofUkSKj.AEC_GridName = ""
        Me.GridofUkSKj.AEC_Gyo_CFlg = False
        Me.GridofUkSKj.AEC_Gyo_Nmax = 0
        Me.GridofUkSKj.AEC_HelpMsgCtl = Nothing
        Me.GridofUkSKj.AEC_HelpMsgFlag = False
        Me.GridofUkSKj.Aec_Img_Click_Flg = True
        Me.GridofUkSKj.AEC_Img_Enb_Change = 0
        Me.GridofUkSKj.AEC_KeyCmdDelFlg = False
        Me.GridofUkSKj.AEC_LeaveEv_Flg = 0
        Me.GridofUkSKj.AEC_LineMenuFlag = False
        Me.GridofUkSKj.AEC_LineNoFlag = False
        Me.GridofUkSKj.AEC_ReadOnly_Flg = False
        Me.GridofUkSKj.AEC_RowCount = 0
        Me.GridofUkSKj.AEC_SelectCellColor_Flg = False
        Me.GridofUkSKj.AEC_Txt_Enb_Change = 0
        Me.GridofUkSKj.AllowUserToAddRows = False
        Me.GridofUkSKj.AllowUserToDeleteRows = False
        Me.GridofUkSKj.AllowUserToResizeColumns = False
        Me.GridofUkSKj.AllowUserToResizeRows = False
        Me.GridofUkSKj.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofUkSKj.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofUkSKj.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofUkSKj.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofUkSKj.Location = New System.Drawing.Point(9, 21)
        Me.GridofUkSKj.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofUkSKj.Name = "GridofUkSKj"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofUkSKj.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofUkSKj.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofUkSKj.RowTemplate.Height = 21
        Me.GridofUkSKj.ShowCellToolTips = False
        Me.GridofUkSKj.Size = New System.Drawing.Size(213, 122)
        Me.GridofUkSKj.StandardTab = True
        Me.GridofUkSKj.TabIndex = 1
        '
        'Bt_Help0201
        '
        Me.Bt_Help0201.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0201.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0201.Name = "Bt_Help0201"
        Me.Bt_Help0201.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0201.TabIndex = 20
        Me.Bt_Help0201.Text = "ヘルプ"
        Me.Bt_Help0201.UseVisualStyleBackColor = True
        '
        'Gpb_gm0205
        '
        Me.Gpb_gm0205.Controls.Add(Me.GroupBox40)
        Me.Gpb_gm0205.Controls.Add(Me.Gpb_gm0213)
        Me.Gpb_gm0205.Controls.Add(Me.Panel1)
        Me.Gpb_gm0205.Controls.Add(Me.Gpb_gm0212)
        Me.Gpb_gm0205.Controls.Add(Me.Chk_gm0200)
        Me.Gpb_gm0205.Location = New System.Drawing.Point(10, 275)
        Me.Gpb_gm0205.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0205.Name = "Gpb_gm0205"
        Me.Gpb_gm0205.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0205.Size = New System.Drawing.Size(915, 218)
        Me.Gpb_gm0205.TabIndex = 1
        Me.Gpb_gm0205.TabStop = False
        Me.Gpb_gm0205.Text = "受梁諸元"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Btn_gm0204)
        Me.GroupBox40.Controls.Add(Me.Btn_gm0205)
        Me.GroupBox40.Controls.Add(Me.Btn_gm0206)
        Me.GroupBox40.Location = New System.Drawing.Point(747, 93)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(161, 112)
        Me.GroupBox40.TabIndex = 7
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "梁諸元一括コピー"
        '
        'Btn_gm0204
        '
        Me.Btn_gm0204.Location = New System.Drawing.Point(4, 18)
        Me.Btn_gm0204.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0204.Name = "Btn_gm0204"
        Me.Btn_gm0204.Size = New System.Drawing.Size(153, 30)
        Me.Btn_gm0204.TabIndex = 4
        Me.Btn_gm0204.Text = "梁全体"
        Me.Btn_gm0204.UseVisualStyleBackColor = True
        '
        'Btn_gm0205
        '
        Me.Btn_gm0205.Location = New System.Drawing.Point(4, 47)
        Me.Btn_gm0205.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0205.Name = "Btn_gm0205"
        Me.Btn_gm0205.Size = New System.Drawing.Size(153, 30)
        Me.Btn_gm0205.TabIndex = 5
        Me.Btn_gm0205.Text = "支点部のみ"
        Me.Btn_gm0205.UseVisualStyleBackColor = True
        '
        'Btn_gm0206
        '
        Me.Btn_gm0206.Location = New System.Drawing.Point(4, 76)
        Me.Btn_gm0206.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0206.Name = "Btn_gm0206"
        Me.Btn_gm0206.Size = New System.Drawing.Size(153, 30)
        Me.Btn_gm0206.TabIndex = 6
        Me.Btn_gm0206.Text = "支間部のみ"
        Me.Btn_gm0206.UseVisualStyleBackColor = True
        '
        'Gpb_gm0213
        '
        Me.Gpb_gm0213.Controls.Add(Me.Cmb_TK0204)
        Me.Gpb_gm0213.Controls.Add(Me.GridofSdn_Hky01)
        Me.Gpb_gm0213.Location = New System.Drawing.Point(574, 118)
        Me.Gpb_gm0213.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0213.Name = "Gpb_gm0213"
        Me.Gpb_gm0213.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0213.Size = New System.Drawing.Size(168, 88)
        Me.Gpb_gm0213.TabIndex = 2
        Me.Gpb_gm0213.TabStop = False
        Me.Gpb_gm0213.Text = "せん断補強筋(施工時)"
        '
        'Cmb_TK0204
        '
        Me.Cmb_TK0204.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_TK0204.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_TK0204.FormattingEnabled = True
        Me.Cmb_TK0204.ItemHeight = 16
        Me.Cmb_TK0204.Location = New System.Drawing.Point(63, 41)
        Me.Cmb_TK0204.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_TK0204.Name = "Cmb_TK0204"
        Me.Cmb_TK0204.Size = New System.Drawing.Size(80, 22)
        Me.Cmb_TK0204.TabIndex = 42
        '
        'GridofSdn_Hky01
        '
        Me.GridofSdn_Hky01.AEC_Cell_Col_Flg = True
        Me.GridofSdn_Hky01.AEC_Cell_EditFlg = True
        Me.GridofSdn_Hky01.AEC_Cell_MAX_Value = 0.0R
        Me.GridofSdn_Hky01.AEC_Cell_MIN_Value = 0.0R
        Me.GridofSdn_Hky01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofSdn_Hky01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofSdn_Hky01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofSdn_Hky01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofSdn_Hky01.AEC_EnterFlg = False
        Me.GridofSdn_Hky01.AEC_GridName = ""
        Me.GridofSdn_Hky01.AEC_Gyo_CFlg = False
        Me.GridofSdn_Hky01.AEC_Gyo_Nmax = 0
        Me.GridofSdn_Hky01.AEC_HelpMsgCtl = Nothing
        Me.GridofSdn_Hky01.AEC_HelpMsgFlag = False
        Me.GridofSdn_Hky01.Aec_Img_Click_Flg = True
        Me.GridofSdn_Hky01.AEC_Img_Enb_Change = 0
        Me.GridofSdn_Hky01.AEC_KeyCmdDelFlg = False
        Me.GridofSdn_Hky01.AEC_LeaveEv_Flg = 0
        Me.GridofSdn_Hky01.AEC_LineMenuFlag = False
        Me.GridofSdn_Hky01.AEC_LineNoFlag = False
        Me.GridofSdn_Hky01.AEC_ReadOnly_Flg = False
        Me.GridofSdn_Hky01.AEC_RowCount = 0
        Me.GridofSdn_Hky01.AEC_SelectCellColor_Flg = False
        Me.GridofSdn_Hky01.AEC_Txt_Enb_Change = 0
        Me.GridofSdn_Hky01.AllowUserToAddRows = False
        Me.GridofSdn_Hky01.AllowUserToDeleteRows = False
        Me.GridofSdn_Hky01.AllowUserToResizeColumns = False
        Me.GridofSdn_Hky01.AllowUserToResizeRows = False
        Me.GridofSdn_Hky01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofSdn_Hky01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofSdn_Hky01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.GridofSdn_Hky01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofSdn_Hky01.DefaultCellStyle = DataGridViewCellStyle14
        Me.GridofSdn_Hky01.Location = New System.Drawing.Point(4, 18)
        Me.GridofSdn_Hky01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofSdn_Hky01.Name = "GridofSdn_Hky01"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofSdn_Hky01.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.GridofSdn_Hky01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofSdn_Hky01.RowTemplate.Height = 18
        Me.GridofSdn_Hky01.ShowCellToolTips = False
        Me.GridofSdn_Hky01.Size = New System.Drawing.Size(159, 61)
        Me.GridofSdn_Hky01.TabIndex = 37
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label472)
        Me.Panel1.Controls.Add(Me.Label479)
        Me.Panel1.Controls.Add(Me.Label491)
        Me.Panel1.Controls.Add(Me.Label492)
        Me.Panel1.Controls.Add(Me.Label104)
        Me.Panel1.Controls.Add(Me.Label106)
        Me.Panel1.Controls.Add(Me.Label108)
        Me.Panel1.Controls.Add(Me.Label109)
        Me.Panel1.Controls.Add(Me.Label98)
        Me.Panel1.Controls.Add(Me.Label99)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Controls.Add(Me.Label103)
        Me.Panel1.Controls.Add(Me.Label100)
        Me.Panel1.Controls.Add(Me.Label105)
        Me.Panel1.Controls.Add(Me.Label107)
        Me.Panel1.Controls.Add(Me.Label395)
        Me.Panel1.Controls.Add(Me.Cmb_TK0202)
        Me.Panel1.Controls.Add(Me.GridofTKNum02)
        Me.Panel1.Controls.Add(Me.Cmb_TK0201)
        Me.Panel1.Controls.Add(Me.Cmb_TK0200)
        Me.Panel1.Controls.Add(Me.GridofTKNum01)
        Me.Panel1.Controls.Add(Me.GridofHrSgn00)
        Me.Panel1.Controls.Add(Me.GridofTKNum00)
        Me.Panel1.Controls.Add(Me.Panel52)
        Me.Panel1.Location = New System.Drawing.Point(4, 19)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(566, 187)
        Me.Panel1.TabIndex = 0
        '
        'Label472
        '
        Me.Label472.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label472.Location = New System.Drawing.Point(425, 3)
        Me.Label472.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(137, 29)
        Me.Label472.TabIndex = 61
        Me.Label472.Text = "下側"
        Me.Label472.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label479
        '
        Me.Label479.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label479.Location = New System.Drawing.Point(507, 31)
        Me.Label479.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(55, 28)
        Me.Label479.TabIndex = 62
        Me.Label479.Text = "鉄筋径"
        Me.Label479.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label491
        '
        Me.Label491.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label491.Location = New System.Drawing.Point(466, 31)
        Me.Label491.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(42, 28)
        Me.Label491.TabIndex = 63
        Me.Label491.Text = "本数"
        Me.Label491.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label492
        '
        Me.Label492.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label492.Location = New System.Drawing.Point(425, 31)
        Me.Label492.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(42, 28)
        Me.Label492.TabIndex = 64
        Me.Label492.Text = "段"
        Me.Label492.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Location = New System.Drawing.Point(289, 3)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(137, 29)
        Me.Label104.TabIndex = 57
        Me.Label104.Text = "上側(施工時)"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Location = New System.Drawing.Point(371, 31)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(55, 28)
        Me.Label106.TabIndex = 58
        Me.Label106.Text = "鉄筋径"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Location = New System.Drawing.Point(330, 31)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(42, 28)
        Me.Label108.TabIndex = 59
        Me.Label108.Text = "本数"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Location = New System.Drawing.Point(289, 31)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(42, 28)
        Me.Label109.TabIndex = 60
        Me.Label109.Text = "段"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Location = New System.Drawing.Point(153, 3)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(137, 29)
        Me.Label98.TabIndex = 53
        Me.Label98.Text = "上側(完成時)"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Location = New System.Drawing.Point(235, 31)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(55, 28)
        Me.Label99.TabIndex = 54
        Me.Label99.Text = "鉄筋径"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Location = New System.Drawing.Point(194, 31)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(42, 28)
        Me.Label101.TabIndex = 55
        Me.Label101.Text = "本数"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Location = New System.Drawing.Point(153, 31)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(42, 28)
        Me.Label103.TabIndex = 56
        Me.Label103.Text = "段"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.Location = New System.Drawing.Point(4, 163)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(150, 22)
        Me.Label100.TabIndex = 50
        Me.Label100.Text = "有効かぶり(横) (mm)"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Location = New System.Drawing.Point(4, 142)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(150, 22)
        Me.Label105.TabIndex = 51
        Me.Label105.Text = "有効かぶり(縦) (mm)"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Location = New System.Drawing.Point(4, 121)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(150, 22)
        Me.Label107.TabIndex = 52
        Me.Label107.Text = "鉄筋配置位置 (mm)"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label395
        '
        Me.Label395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label395.Location = New System.Drawing.Point(4, 58)
        Me.Label395.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(150, 64)
        Me.Label395.TabIndex = 49
        Me.Label395.Text = "鉄筋本数(本)"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cmb_TK0202
        '
        Me.Cmb_TK0202.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_TK0202.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_TK0202.FormattingEnabled = True
        Me.Cmb_TK0202.ItemHeight = 16
        Me.Cmb_TK0202.Location = New System.Drawing.Point(336, 94)
        Me.Cmb_TK0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_TK0202.Name = "Cmb_TK0202"
        Me.Cmb_TK0202.Size = New System.Drawing.Size(80, 22)
        Me.Cmb_TK0202.TabIndex = 48
        '
        'GridofTKNum02
        '
        Me.GridofTKNum02.AEC_Cell_Col_Flg = True
        Me.GridofTKNum02.AEC_Cell_EditFlg = True
        Me.GridofTKNum02.AEC_Cell_MAX_Value = 0.0R
        Me.GridofTKNum02.AEC_Cell_MIN_Value = 0.0R
        Me.GridofTKNum02.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTKNum02.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTKNum02.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTKNum02.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTKNum02.AEC_EnterFlg = False
        Me.GridofTKNum02.AEC_GridName = ""
        Me.GridofTKNum02.AEC_Gyo_CFlg = False
        Me.GridofTKNum02.AEC_Gyo_Nmax = 0
        Me.GridofTKNum02.AEC_HelpMsgCtl = Nothing
        Me.GridofTKNum02.AEC_HelpMsgFlag = False
        Me.GridofTKNum02.Aec_Img_Click_Flg = True
        Me.GridofTKNum02.AEC_Img_Enb_Change = 0
        Me.GridofTKNum02.AEC_KeyCmdDelFlg = False
        Me.GridofTKNum02.AEC_LeaveEv_Flg = 0
        Me.GridofTKNum02.AEC_LineMenuFlag = False
        Me.GridofTKNum02.AEC_LineNoFlag = False
        Me.GridofTKNum02.AEC_ReadOnly_Flg = False
        Me.GridofTKNum02.AEC_RowCount = 0
        Me.GridofTKNum02.AEC_SelectCellColor_Flg = False
        Me.GridofTKNum02.AEC_Txt_Enb_Change = 0
        Me.GridofTKNum02.AllowUserToAddRows = False
        Me.GridofTKNum02.AllowUserToDeleteRows = False
        Me.GridofTKNum02.AllowUserToResizeColumns = False
        Me.GridofTKNum02.AllowUserToResizeRows = False
        Me.GridofTKNum02.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofTKNum02.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKNum02.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.GridofTKNum02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTKNum02.DefaultCellStyle = DataGridViewCellStyle17
        Me.GridofTKNum02.Location = New System.Drawing.Point(425, 58)
        Me.GridofTKNum02.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTKNum02.Name = "GridofTKNum02"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKNum02.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.GridofTKNum02.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTKNum02.RowTemplate.Height = 18
        Me.GridofTKNum02.ShowCellToolTips = False
        Me.GridofTKNum02.Size = New System.Drawing.Size(137, 64)
        Me.GridofTKNum02.TabIndex = 3
        '
        'Cmb_TK0201
        '
        Me.Cmb_TK0201.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_TK0201.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_TK0201.FormattingEnabled = True
        Me.Cmb_TK0201.ItemHeight = 16
        Me.Cmb_TK0201.Location = New System.Drawing.Point(209, 81)
        Me.Cmb_TK0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_TK0201.Name = "Cmb_TK0201"
        Me.Cmb_TK0201.Size = New System.Drawing.Size(80, 22)
        Me.Cmb_TK0201.TabIndex = 42
        '
        'Cmb_TK0200
        '
        Me.Cmb_TK0200.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_TK0200.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_TK0200.FormattingEnabled = True
        Me.Cmb_TK0200.ItemHeight = 16
        Me.Cmb_TK0200.Location = New System.Drawing.Point(255, 100)
        Me.Cmb_TK0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_TK0200.Name = "Cmb_TK0200"
        Me.Cmb_TK0200.Size = New System.Drawing.Size(80, 22)
        Me.Cmb_TK0200.TabIndex = 41
        '
        'GridofTKNum01
        '
        Me.GridofTKNum01.AEC_Cell_Col_Flg = True
        Me.GridofTKNum01.AEC_Cell_EditFlg = True
        Me.GridofTKNum01.AEC_Cell_MAX_Value = 0.0R
        Me.GridofTKNum01.AEC_Cell_MIN_Value = 0.0R
        Me.GridofTKNum01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTKNum01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTKNum01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTKNum01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTKNum01.AEC_EnterFlg = False
        Me.GridofTKNum01.AEC_GridName = ""
        Me.GridofTKNum01.AEC_Gyo_CFlg = False
        Me.GridofTKNum01.AEC_Gyo_Nmax = 0
        Me.GridofTKNum01.AEC_HelpMsgCtl = Nothing
        Me.GridofTKNum01.AEC_HelpMsgFlag = False
        Me.GridofTKNum01.Aec_Img_Click_Flg = True
        Me.GridofTKNum01.AEC_Img_Enb_Change = 0
        Me.GridofTKNum01.AEC_KeyCmdDelFlg = False
        Me.GridofTKNum01.AEC_LeaveEv_Flg = 0
        Me.GridofTKNum01.AEC_LineMenuFlag = False
        Me.GridofTKNum01.AEC_LineNoFlag = False
        Me.GridofTKNum01.AEC_ReadOnly_Flg = False
        Me.GridofTKNum01.AEC_RowCount = 0
        Me.GridofTKNum01.AEC_SelectCellColor_Flg = False
        Me.GridofTKNum01.AEC_Txt_Enb_Change = 0
        Me.GridofTKNum01.AllowUserToAddRows = False
        Me.GridofTKNum01.AllowUserToDeleteRows = False
        Me.GridofTKNum01.AllowUserToResizeColumns = False
        Me.GridofTKNum01.AllowUserToResizeRows = False
        Me.GridofTKNum01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofTKNum01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKNum01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.GridofTKNum01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTKNum01.DefaultCellStyle = DataGridViewCellStyle20
        Me.GridofTKNum01.Location = New System.Drawing.Point(289, 58)
        Me.GridofTKNum01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTKNum01.Name = "GridofTKNum01"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKNum01.RowHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.GridofTKNum01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTKNum01.RowTemplate.Height = 18
        Me.GridofTKNum01.ShowCellToolTips = False
        Me.GridofTKNum01.Size = New System.Drawing.Size(137, 64)
        Me.GridofTKNum01.TabIndex = 2
        '
        'GridofHrSgn00
        '
        Me.GridofHrSgn00.AEC_Cell_Col_Flg = True
        Me.GridofHrSgn00.AEC_Cell_EditFlg = True
        Me.GridofHrSgn00.AEC_Cell_MAX_Value = 0.0R
        Me.GridofHrSgn00.AEC_Cell_MIN_Value = 0.0R
        Me.GridofHrSgn00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofHrSgn00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofHrSgn00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofHrSgn00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofHrSgn00.AEC_EnterFlg = False
        Me.GridofHrSgn00.AEC_GridName = ""
        Me.GridofHrSgn00.AEC_Gyo_CFlg = False
        Me.GridofHrSgn00.AEC_Gyo_Nmax = 0
        Me.GridofHrSgn00.AEC_HelpMsgCtl = Nothing
        Me.GridofHrSgn00.AEC_HelpMsgFlag = False
        Me.GridofHrSgn00.Aec_Img_Click_Flg = True
        Me.GridofHrSgn00.AEC_Img_Enb_Change = 0
        Me.GridofHrSgn00.AEC_KeyCmdDelFlg = False
        Me.GridofHrSgn00.AEC_LeaveEv_Flg = 0
        Me.GridofHrSgn00.AEC_LineMenuFlag = False
        Me.GridofHrSgn00.AEC_LineNoFlag = False
        Me.GridofHrSgn00.AEC_ReadOnly_Flg = False
        Me.GridofHrSgn00.AEC_RowCount = 0
        Me.GridofHrSgn00.AEC_SelectCellColor_Flg = False
        Me.GridofHrSgn00.AEC_Txt_Enb_Change = 0
        Me.GridofHrSgn00.AllowUserToAddRows = False
        Me.GridofHrSgn00.AllowUserToDeleteRows = False
        Me.GridofHrSgn00.AllowUserToResizeColumns = False
        Me.GridofHrSgn00.AllowUserToResizeRows = False
        Me.GridofHrSgn00.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofHrSgn00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHrSgn00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.GridofHrSgn00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofHrSgn00.DefaultCellStyle = DataGridViewCellStyle23
        Me.GridofHrSgn00.Location = New System.Drawing.Point(153, 121)
        Me.GridofHrSgn00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofHrSgn00.Name = "GridofHrSgn00"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHrSgn00.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.GridofHrSgn00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofHrSgn00.RowTemplate.Height = 18
        Me.GridofHrSgn00.ShowCellToolTips = False
        Me.GridofHrSgn00.Size = New System.Drawing.Size(409, 61)
        Me.GridofHrSgn00.TabIndex = 4
        '
        'GridofTKNum00
        '
        Me.GridofTKNum00.AEC_Cell_Col_Flg = True
        Me.GridofTKNum00.AEC_Cell_EditFlg = True
        Me.GridofTKNum00.AEC_Cell_MAX_Value = 0.0R
        Me.GridofTKNum00.AEC_Cell_MIN_Value = 0.0R
        Me.GridofTKNum00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTKNum00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTKNum00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTKNum00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTKNum00.AEC_EnterFlg = False
        Me.GridofTKNum00.AEC_GridName = ""
        Me.GridofTKNum00.AEC_Gyo_CFlg = False
        Me.GridofTKNum00.AEC_Gyo_Nmax = 0
        Me.GridofTKNum00.AEC_HelpMsgCtl = Nothing
        Me.GridofTKNum00.AEC_HelpMsgFlag = False
        Me.GridofTKNum00.Aec_Img_Click_Flg = True
        Me.GridofTKNum00.AEC_Img_Enb_Change = 0
        Me.GridofTKNum00.AEC_KeyCmdDelFlg = False
        Me.GridofTKNum00.AEC_LeaveEv_Flg = 0
        Me.GridofTKNum00.AEC_LineMenuFlag = False
        Me.GridofTKNum00.AEC_LineNoFlag = False
        Me.GridofTKNum00.AEC_ReadOnly_Flg = False
        Me.GridofTKNum00.AEC_RowCount = 0
        Me.GridofTKNum00.AEC_SelectCellColor_Flg = False
        Me.GridofTKNum00.AEC_Txt_Enb_Change = 0
        Me.GridofTKNum00.AllowUserToAddRows = False
        Me.GridofTKNum00.AllowUserToDeleteRows = False
        Me.GridofTKNum00.AllowUserToResizeColumns = False
        Me.GridofTKNum00.AllowUserToResizeRows = False
        Me.GridofTKNum00.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofTKNum00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKNum00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.GridofTKNum00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTKNum00.DefaultCellStyle = DataGridViewCellStyle26
        Me.GridofTKNum00.Location = New System.Drawing.Point(153, 58)
        Me.GridofTKNum00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTKNum00.Name = "GridofTKNum00"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKNum00.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.GridofTKNum00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTKNum00.RowTemplate.Height = 18
        Me.GridofTKNum00.ShowCellToolTips = False
        Me.GridofTKNum00.Size = New System.Drawing.Size(137, 64)
        Me.GridofTKNum00.TabIndex = 1
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.Transparent
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Controls.Add(Me.Cmb_gm0200)
        Me.Panel52.Controls.Add(Me.Btn_gm0200)
        Me.Panel52.Controls.Add(Me.Btn_gm0201)
        Me.Panel52.Controls.Add(Me.Btn_gm0202)
        Me.Panel52.Controls.Add(Me.Btn_gm0203)
        Me.Panel52.Location = New System.Drawing.Point(4, 3)
        Me.Panel52.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(150, 56)
        Me.Panel52.TabIndex = 0
        '
        'Cmb_gm0200
        '
        Me.Cmb_gm0200.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0200.FormattingEnabled = True
        Me.Cmb_gm0200.Location = New System.Drawing.Point(1, 1)
        Me.Cmb_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0200.Name = "Cmb_gm0200"
        Me.Cmb_gm0200.Size = New System.Drawing.Size(146, 23)
        Me.Cmb_gm0200.TabIndex = 0
        '
        'Btn_gm0200
        '
        Me.Btn_gm0200.Location = New System.Drawing.Point(0, 25)
        Me.Btn_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0200.Name = "Btn_gm0200"
        Me.Btn_gm0200.Size = New System.Drawing.Size(37, 28)
        Me.Btn_gm0200.TabIndex = 1
        Me.Btn_gm0200.Text = "<<"
        Me.Btn_gm0200.UseVisualStyleBackColor = True
        '
        'Btn_gm0201
        '
        Me.Btn_gm0201.Location = New System.Drawing.Point(37, 25)
        Me.Btn_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0201.Name = "Btn_gm0201"
        Me.Btn_gm0201.Size = New System.Drawing.Size(37, 28)
        Me.Btn_gm0201.TabIndex = 2
        Me.Btn_gm0201.Text = "<"
        Me.Btn_gm0201.UseVisualStyleBackColor = True
        '
        'Btn_gm0202
        '
        Me.Btn_gm0202.Location = New System.Drawing.Point(74, 25)
        Me.Btn_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0202.Name = "Btn_gm0202"
        Me.Btn_gm0202.Size = New System.Drawing.Size(37, 28)
        Me.Btn_gm0202.TabIndex = 3
        Me.Btn_gm0202.Text = ">"
        Me.Btn_gm0202.UseVisualStyleBackColor = True
        '
        'Btn_gm0203
        '
        Me.Btn_gm0203.Location = New System.Drawing.Point(111, 25)
        Me.Btn_gm0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0203.Name = "Btn_gm0203"
        Me.Btn_gm0203.Size = New System.Drawing.Size(37, 28)
        Me.Btn_gm0203.TabIndex = 4
        Me.Btn_gm0203.Text = ">>"
        Me.Btn_gm0203.UseVisualStyleBackColor = True
        '
        'Gpb_gm0212
        '
        Me.Gpb_gm0212.Controls.Add(Me.Cmb_TK0203)
        Me.Gpb_gm0212.Controls.Add(Me.GridofSdn_Hky00)
        Me.Gpb_gm0212.Location = New System.Drawing.Point(574, 22)
        Me.Gpb_gm0212.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0212.Name = "Gpb_gm0212"
        Me.Gpb_gm0212.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0212.Size = New System.Drawing.Size(168, 88)
        Me.Gpb_gm0212.TabIndex = 1
        Me.Gpb_gm0212.TabStop = False
        Me.Gpb_gm0212.Text = "せん断補強筋(完成時)"
        '
        'Cmb_TK0203
        '
        Me.Cmb_TK0203.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_TK0203.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_TK0203.FormattingEnabled = True
        Me.Cmb_TK0203.ItemHeight = 16
        Me.Cmb_TK0203.Location = New System.Drawing.Point(63, 41)
        Me.Cmb_TK0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_TK0203.Name = "Cmb_TK0203"
        Me.Cmb_TK0203.Size = New System.Drawing.Size(80, 22)
        Me.Cmb_TK0203.TabIndex = 42
        '
        'GridofSdn_Hky00
        '
        Me.GridofSdn_Hky00.AEC_Cell_Col_Flg = True
        Me.GridofSdn_Hky00.AEC_Cell_EditFlg = True
        Me.GridofSdn_Hky00.AEC_Cell_MAX_Value = 0.0R
        Me.GridofSdn_Hky00.AEC_Cell_MIN_Value = 0.0R
        Me.GridofSdn_Hky00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofSdn_Hky00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofSdn_Hky00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofSdn_Hky00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofSdn_Hky00.AEC_EnterFlg = False
        Me.GridofSdn_Hky00.AEC_GridName = ""
        Me.GridofSdn_Hky00.AEC_Gyo_CFlg = False
        Me.GridofSdn_Hky00.AEC_Gyo_Nmax = 0
        Me.GridofSdn_Hky00.AEC_HelpMsgCtl = Nothing
        Me.GridofSdn_Hky00.AEC_HelpMsgFlag = False
        Me.GridofSdn_Hky00.Aec_Img_Click_Flg = True
        Me.GridofSdn_Hky00.AEC_Img_Enb_Change = 0
        Me.GridofSdn_Hky00.AEC_KeyCmdDelFlg = False
        Me.GridofSdn_Hky00.AEC_LeaveEv_Flg = 0
        Me.GridofSdn_Hky00.AEC_LineMenuFlag = False
        Me.GridofSdn_Hky00.AEC_LineNoFlag = False
        Me.GridofSdn_Hky00.AEC_ReadOnly_Flg = False
        Me.GridofSdn_Hky00.AEC_RowCount = 0
        Me.GridofSdn_Hky00.AEC_SelectCellColor_Flg = False
        Me.GridofSdn_Hky00.AEC_Txt_Enb_Change = 0
        Me.GridofSdn_Hky00.AllowUserToAddRows = False
        Me.GridofSdn_Hky00.AllowUserToDeleteRows = False
        Me.GridofSdn_Hky00.AllowUserToResizeColumns = False
        Me.GridofSdn_Hky00.AllowUserToResizeRows = False
        Me.GridofSdn_Hky00.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofSdn_Hky00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofSdn_Hky00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.GridofSdn_Hky00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofSdn_Hky00.DefaultCellStyle = DataGridViewCellStyle29
        Me.GridofSdn_Hky00.Location = New System.Drawing.Point(4, 18)
        Me.GridofSdn_Hky00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofSdn_Hky00.Name = "GridofSdn_Hky00"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofSdn_Hky00.RowHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.GridofSdn_Hky00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofSdn_Hky00.RowTemplate.Height = 18
        Me.GridofSdn_Hky00.ShowCellToolTips = False
        Me.GridofSdn_Hky00.Size = New System.Drawing.Size(159, 61)
        Me.GridofSdn_Hky00.TabIndex = 37
        '
        'Chk_gm0200
        '
        Me.Chk_gm0200.AutoSize = True
        Me.Chk_gm0200.Location = New System.Drawing.Point(758, 19)
        Me.Chk_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0200.Name = "Chk_gm0200"
        Me.Chk_gm0200.Size = New System.Drawing.Size(133, 19)
        Me.Chk_gm0200.TabIndex = 3
        Me.Chk_gm0200.Text = "鉄筋の設定を行う"
        Me.Chk_gm0200.UseVisualStyleBackColor = True
        '
        'Pic_gm0201
        '
        Me.Pic_gm0201.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0201.InitialImage = Nothing
        Me.Pic_gm0201.Location = New System.Drawing.Point(10, 47)
        Me.Pic_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0201.Name = "Pic_gm0201"
        Me.Pic_gm0201.Size = New System.Drawing.Size(677, 211)
        Me.Pic_gm0201.TabIndex = 9
        Me.Pic_gm0201.TabStop = False
        '
        'Tab_P022
        '
        Me.Tab_P022.Controls.Add(Me.GroupBox4)
        Me.Tab_P022.Controls.Add(Me.Bt_Help0202)
        Me.Tab_P022.Controls.Add(Me.Gpb_gm0206)
        Me.Tab_P022.Controls.Add(Me.Gpb_gm0211)
        Me.Tab_P022.Controls.Add(Me.Pic_gm0202)
        Me.Tab_P022.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P022.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P022.Name = "Tab_P022"
        Me.Tab_P022.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P022.TabIndex = 2
        Me.Tab_P022.Text = "橋面工"
        Me.Tab_P022.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label549)
        Me.GroupBox4.Controls.Add(Me.Label548)
        Me.GroupBox4.Controls.Add(Me.Label546)
        Me.GroupBox4.Controls.Add(Me.Label547)
        Me.GroupBox4.Controls.Add(Me.Txt_gm0218)
        Me.GroupBox4.Controls.Add(Me.Txt_gm0217)
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.Location = New System.Drawing.Point(44, 256)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(405, 156)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "車止め"
        '
        'Label549
        '
        Me.Label549.AutoSize = True
        Me.Label549.Location = New System.Drawing.Point(31, 80)
        Me.Label549.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(32, 15)
        Me.Label549.TabIndex = 56
        Me.Label549.Text = "高さ"
        '
        'Label548
        '
        Me.Label548.AutoSize = True
        Me.Label548.Location = New System.Drawing.Point(31, 29)
        Me.Label548.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(22, 15)
        Me.Label548.TabIndex = 55
        Me.Label548.Text = "幅"
        '
        'Label546
        '
        Me.Label546.AutoSize = True
        Me.Label546.Location = New System.Drawing.Point(116, 104)
        Me.Label546.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(28, 15)
        Me.Label546.TabIndex = 54
        Me.Label546.Text = "(m)"
        '
        'Label547
        '
        Me.Label547.AutoSize = True
        Me.Label547.Location = New System.Drawing.Point(116, 54)
        Me.Label547.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(28, 15)
        Me.Label547.TabIndex = 53
        Me.Label547.Text = "(m)"
        '
        'Txt_gm0218
        '
        Me.Txt_gm0218.Location = New System.Drawing.Point(25, 99)
        Me.Txt_gm0218.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0218.Name = "Txt_gm0218"
        Me.Txt_gm0218.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0218.TabIndex = 52
        '
        'Txt_gm0217
        '
        Me.Txt_gm0217.Location = New System.Drawing.Point(25, 49)
        Me.Txt_gm0217.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0217.Name = "Txt_gm0217"
        Me.Txt_gm0217.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0217.TabIndex = 51
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Chk_gm0205)
        Me.GroupBox5.Controls.Add(Me.Chk_gm0204)
        Me.GroupBox5.Controls.Add(Me.Chk_gm0203)
        Me.GroupBox5.Controls.Add(Me.Lbl_gm0204)
        Me.GroupBox5.Controls.Add(Me.Lbl_gm0203)
        Me.GroupBox5.Controls.Add(Me.Lbl_gm0202)
        Me.GroupBox5.Controls.Add(Me.Lbl_gm0201)
        Me.GroupBox5.Controls.Add(Me.Txt_gm0222)
        Me.GroupBox5.Controls.Add(Me.Txt_gm0221)
        Me.GroupBox5.Controls.Add(Me.Txt_gm0220)
        Me.GroupBox5.Controls.Add(Me.Txt_gm0219)
        Me.GroupBox5.Controls.Add(Me.Chk_gm0202)
        Me.GroupBox5.Location = New System.Drawing.Point(161, 18)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(229, 131)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "設置箇所及び作用位置の設定"
        '
        'Chk_gm0205
        '
        Me.Chk_gm0205.AutoSize = True
        Me.Chk_gm0205.Location = New System.Drawing.Point(17, 101)
        Me.Chk_gm0205.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0205.Name = "Chk_gm0205"
        Me.Chk_gm0205.Size = New System.Drawing.Size(56, 19)
        Me.Chk_gm0205.TabIndex = 55
        Me.Chk_gm0205.Text = "右側"
        Me.Chk_gm0205.UseVisualStyleBackColor = True
        '
        'Chk_gm0204
        '
        Me.Chk_gm0204.AutoSize = True
        Me.Chk_gm0204.Location = New System.Drawing.Point(17, 75)
        Me.Chk_gm0204.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0204.Name = "Chk_gm0204"
        Me.Chk_gm0204.Size = New System.Drawing.Size(56, 19)
        Me.Chk_gm0204.TabIndex = 54
        Me.Chk_gm0204.Text = "左側"
        Me.Chk_gm0204.UseVisualStyleBackColor = True
        '
        'Chk_gm0203
        '
        Me.Chk_gm0203.AutoSize = True
        Me.Chk_gm0203.Location = New System.Drawing.Point(17, 48)
        Me.Chk_gm0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0203.Name = "Chk_gm0203"
        Me.Chk_gm0203.Size = New System.Drawing.Size(56, 19)
        Me.Chk_gm0203.TabIndex = 53
        Me.Chk_gm0203.Text = "陸側"
        Me.Chk_gm0203.UseVisualStyleBackColor = True
        '
        'Lbl_gm0204
        '
        Me.Lbl_gm0204.AutoSize = True
        Me.Lbl_gm0204.Location = New System.Drawing.Point(176, 104)
        Me.Lbl_gm0204.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0204.Name = "Lbl_gm0204"
        Me.Lbl_gm0204.Size = New System.Drawing.Size(28, 15)
        Me.Lbl_gm0204.TabIndex = 52
        Me.Lbl_gm0204.Text = "(m)"
        '
        'Lbl_gm0203
        '
        Me.Lbl_gm0203.AutoSize = True
        Me.Lbl_gm0203.Location = New System.Drawing.Point(176, 78)
        Me.Lbl_gm0203.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0203.Name = "Lbl_gm0203"
        Me.Lbl_gm0203.Size = New System.Drawing.Size(28, 15)
        Me.Lbl_gm0203.TabIndex = 51
        Me.Lbl_gm0203.Text = "(m)"
        '
        'Lbl_gm0202
        '
        Me.Lbl_gm0202.AutoSize = True
        Me.Lbl_gm0202.Location = New System.Drawing.Point(176, 51)
        Me.Lbl_gm0202.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0202.Name = "Lbl_gm0202"
        Me.Lbl_gm0202.Size = New System.Drawing.Size(28, 15)
        Me.Lbl_gm0202.TabIndex = 50
        Me.Lbl_gm0202.Text = "(m)"
        '
        'Lbl_gm0201
        '
        Me.Lbl_gm0201.AutoSize = True
        Me.Lbl_gm0201.Location = New System.Drawing.Point(176, 25)
        Me.Lbl_gm0201.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0201.Name = "Lbl_gm0201"
        Me.Lbl_gm0201.Size = New System.Drawing.Size(28, 15)
        Me.Lbl_gm0201.TabIndex = 49
        Me.Lbl_gm0201.Text = "(m)"
        '
        'Txt_gm0222
        '
        Me.Txt_gm0222.Location = New System.Drawing.Point(85, 99)
        Me.Txt_gm0222.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0222.Name = "Txt_gm0222"
        Me.Txt_gm0222.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0222.TabIndex = 4
        '
        'Txt_gm0221
        '
        Me.Txt_gm0221.Location = New System.Drawing.Point(85, 72)
        Me.Txt_gm0221.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0221.Name = "Txt_gm0221"
        Me.Txt_gm0221.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0221.TabIndex = 3
        '
        'Txt_gm0220
        '
        Me.Txt_gm0220.Location = New System.Drawing.Point(85, 46)
        Me.Txt_gm0220.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0220.Name = "Txt_gm0220"
        Me.Txt_gm0220.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0220.TabIndex = 2
        '
        'Txt_gm0219
        '
        Me.Txt_gm0219.Location = New System.Drawing.Point(85, 20)
        Me.Txt_gm0219.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0219.Name = "Txt_gm0219"
        Me.Txt_gm0219.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0219.TabIndex = 1
        '
        'Chk_gm0202
        '
        Me.Chk_gm0202.AutoSize = True
        Me.Chk_gm0202.Location = New System.Drawing.Point(17, 21)
        Me.Chk_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0202.Name = "Chk_gm0202"
        Me.Chk_gm0202.Size = New System.Drawing.Size(56, 19)
        Me.Chk_gm0202.TabIndex = 0
        Me.Chk_gm0202.Text = "海側"
        Me.Chk_gm0202.UseVisualStyleBackColor = True
        '
        'Bt_Help0202
        '
        Me.Bt_Help0202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0202.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0202.Name = "Bt_Help0202"
        Me.Bt_Help0202.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0202.TabIndex = 20
        Me.Bt_Help0202.Text = "ヘルプ"
        Me.Bt_Help0202.UseVisualStyleBackColor = True
        '
        'Gpb_gm0206
        '
        Me.Gpb_gm0206.Controls.Add(Me.Txt_gm0210)
        Me.Gpb_gm0206.Controls.Add(Me.Label217)
        Me.Gpb_gm0206.Controls.Add(Me.Gpb_gm0208)
        Me.Gpb_gm0206.Controls.Add(Me.Gpb_gm0207)
        Me.Gpb_gm0206.Location = New System.Drawing.Point(44, 12)
        Me.Gpb_gm0206.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0206.Name = "Gpb_gm0206"
        Me.Gpb_gm0206.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0206.Size = New System.Drawing.Size(405, 241)
        Me.Gpb_gm0206.TabIndex = 0
        Me.Gpb_gm0206.TabStop = False
        Me.Gpb_gm0206.Text = "地覆"
        '
        'Txt_gm0210
        '
        Me.Txt_gm0210.Location = New System.Drawing.Point(221, 15)
        Me.Txt_gm0210.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0210.Name = "Txt_gm0210"
        Me.Txt_gm0210.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0210.TabIndex = 0
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(81, 19)
        Me.Label217.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(78, 15)
        Me.Label217.TabIndex = 41
        Me.Label217.Text = "舗装厚 (m)"
        '
        'Gpb_gm0208
        '
        Me.Gpb_gm0208.Controls.Add(Me.Pnl_gm0205)
        Me.Gpb_gm0208.Controls.Add(Me.Pnl_gm0204)
        Me.Gpb_gm0208.Controls.Add(Me.Gpb_gm0210)
        Me.Gpb_gm0208.Location = New System.Drawing.Point(215, 48)
        Me.Gpb_gm0208.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0208.Name = "Gpb_gm0208"
        Me.Gpb_gm0208.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0208.Size = New System.Drawing.Size(176, 188)
        Me.Gpb_gm0208.TabIndex = 2
        Me.Gpb_gm0208.TabStop = False
        Me.Gpb_gm0208.Text = "陸側地覆"
        '
        'Pnl_gm0205
        '
        Me.Pnl_gm0205.Controls.Add(Me.Label216)
        Me.Pnl_gm0205.Controls.Add(Me.Label268)
        Me.Pnl_gm0205.Controls.Add(Me.Txt_gm0212)
        Me.Pnl_gm0205.Location = New System.Drawing.Point(5, 46)
        Me.Pnl_gm0205.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0205.Name = "Pnl_gm0205"
        Me.Pnl_gm0205.Size = New System.Drawing.Size(165, 28)
        Me.Pnl_gm0205.TabIndex = 42
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(3, 5)
        Me.Label216.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(37, 15)
        Me.Label216.TabIndex = 4
        Me.Label216.Text = "下幅"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(133, 9)
        Me.Label268.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(28, 15)
        Me.Label268.TabIndex = 43
        Me.Label268.Text = "(m)"
        '
        'Txt_gm0212
        '
        Me.Txt_gm0212.Location = New System.Drawing.Point(45, 1)
        Me.Txt_gm0212.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0212.Name = "Txt_gm0212"
        Me.Txt_gm0212.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0212.TabIndex = 0
        '
        'Pnl_gm0204
        '
        Me.Pnl_gm0204.Controls.Add(Me.Label162)
        Me.Pnl_gm0204.Controls.Add(Me.Label541)
        Me.Pnl_gm0204.Controls.Add(Me.Txt_gm0216)
        Me.Pnl_gm0204.Location = New System.Drawing.Point(5, 20)
        Me.Pnl_gm0204.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0204.Name = "Pnl_gm0204"
        Me.Pnl_gm0204.Size = New System.Drawing.Size(165, 28)
        Me.Pnl_gm0204.TabIndex = 43
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(133, 9)
        Me.Label162.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(28, 15)
        Me.Label162.TabIndex = 48
        Me.Label162.Text = "(m)"
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Location = New System.Drawing.Point(3, 5)
        Me.Label541.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(37, 15)
        Me.Label541.TabIndex = 47
        Me.Label541.Text = "上幅"
        '
        'Txt_gm0216
        '
        Me.Txt_gm0216.Location = New System.Drawing.Point(45, 1)
        Me.Txt_gm0216.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0216.Name = "Txt_gm0216"
        Me.Txt_gm0216.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0216.TabIndex = 46
        '
        'Gpb_gm0210
        '
        Me.Gpb_gm0210.Controls.Add(Me.Opt_gm0208)
        Me.Gpb_gm0210.Controls.Add(Me.Opt_gm0207)
        Me.Gpb_gm0210.Controls.Add(Me.Opt_gm0206)
        Me.Gpb_gm0210.Location = New System.Drawing.Point(11, 81)
        Me.Gpb_gm0210.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0210.Name = "Gpb_gm0210"
        Me.Gpb_gm0210.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0210.Size = New System.Drawing.Size(153, 100)
        Me.Gpb_gm0210.TabIndex = 1
        Me.Gpb_gm0210.TabStop = False
        Me.Gpb_gm0210.Text = "形状"
        '
        'Opt_gm0208
        '
        Me.Opt_gm0208.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0208.Location = New System.Drawing.Point(35, 69)
        Me.Opt_gm0208.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0208.Name = "Opt_gm0208"
        Me.Opt_gm0208.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0208.TabIndex = 3
        Me.Opt_gm0208.TabStop = True
        Me.Opt_gm0208.Text = "パターンC"
        Me.Opt_gm0208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0208.UseVisualStyleBackColor = True
        '
        'Opt_gm0207
        '
        Me.Opt_gm0207.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0207.Location = New System.Drawing.Point(35, 44)
        Me.Opt_gm0207.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0207.Name = "Opt_gm0207"
        Me.Opt_gm0207.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0207.TabIndex = 1
        Me.Opt_gm0207.TabStop = True
        Me.Opt_gm0207.Text = "パターンB"
        Me.Opt_gm0207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0207.UseVisualStyleBackColor = True
        '
        'Opt_gm0206
        '
        Me.Opt_gm0206.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0206.Location = New System.Drawing.Point(35, 19)
        Me.Opt_gm0206.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0206.Name = "Opt_gm0206"
        Me.Opt_gm0206.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0206.TabIndex = 0
        Me.Opt_gm0206.TabStop = True
        Me.Opt_gm0206.Text = "パターンA"
        Me.Opt_gm0206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0206.UseVisualStyleBackColor = True
        '
        'Gpb_gm0207
        '
        Me.Gpb_gm0207.Controls.Add(Me.Pnl_gm0203)
        Me.Gpb_gm0207.Controls.Add(Me.Pnl_gm0202)
        Me.Gpb_gm0207.Controls.Add(Me.Gpb_gm0209)
        Me.Gpb_gm0207.Location = New System.Drawing.Point(15, 48)
        Me.Gpb_gm0207.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0207.Name = "Gpb_gm0207"
        Me.Gpb_gm0207.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0207.Size = New System.Drawing.Size(176, 188)
        Me.Gpb_gm0207.TabIndex = 1
        Me.Gpb_gm0207.TabStop = False
        Me.Gpb_gm0207.Text = "海側地覆"
        '
        'Pnl_gm0203
        '
        Me.Pnl_gm0203.Controls.Add(Me.Label215)
        Me.Pnl_gm0203.Controls.Add(Me.Label267)
        Me.Pnl_gm0203.Controls.Add(Me.Txt_gm0211)
        Me.Pnl_gm0203.Location = New System.Drawing.Point(5, 46)
        Me.Pnl_gm0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0203.Name = "Pnl_gm0203"
        Me.Pnl_gm0203.Size = New System.Drawing.Size(165, 28)
        Me.Pnl_gm0203.TabIndex = 44
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(3, 5)
        Me.Label215.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(37, 15)
        Me.Label215.TabIndex = 4
        Me.Label215.Text = "下幅"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Location = New System.Drawing.Point(133, 9)
        Me.Label267.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(28, 15)
        Me.Label267.TabIndex = 42
        Me.Label267.Text = "(m)"
        '
        'Txt_gm0211
        '
        Me.Txt_gm0211.Location = New System.Drawing.Point(45, 1)
        Me.Txt_gm0211.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0211.Name = "Txt_gm0211"
        Me.Txt_gm0211.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0211.TabIndex = 0
        '
        'Pnl_gm0202
        '
        Me.Pnl_gm0202.Controls.Add(Me.Label59)
        Me.Pnl_gm0202.Controls.Add(Me.Label112)
        Me.Pnl_gm0202.Controls.Add(Me.Txt_gm0215)
        Me.Pnl_gm0202.Location = New System.Drawing.Point(5, 20)
        Me.Pnl_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0202.Name = "Pnl_gm0202"
        Me.Pnl_gm0202.Size = New System.Drawing.Size(165, 28)
        Me.Pnl_gm0202.TabIndex = 42
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(133, 9)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(28, 15)
        Me.Label59.TabIndex = 45
        Me.Label59.Text = "(m)"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(3, 5)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(37, 15)
        Me.Label112.TabIndex = 44
        Me.Label112.Text = "上幅"
        '
        'Txt_gm0215
        '
        Me.Txt_gm0215.Location = New System.Drawing.Point(45, 1)
        Me.Txt_gm0215.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0215.Name = "Txt_gm0215"
        Me.Txt_gm0215.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0215.TabIndex = 43
        '
        'Gpb_gm0209
        '
        Me.Gpb_gm0209.Controls.Add(Me.Opt_gm0205)
        Me.Gpb_gm0209.Controls.Add(Me.Opt_gm0204)
        Me.Gpb_gm0209.Controls.Add(Me.Opt_gm0203)
        Me.Gpb_gm0209.Location = New System.Drawing.Point(11, 81)
        Me.Gpb_gm0209.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0209.Name = "Gpb_gm0209"
        Me.Gpb_gm0209.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0209.Size = New System.Drawing.Size(153, 100)
        Me.Gpb_gm0209.TabIndex = 1
        Me.Gpb_gm0209.TabStop = False
        Me.Gpb_gm0209.Text = "形状"
        '
        'Opt_gm0205
        '
        Me.Opt_gm0205.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0205.Location = New System.Drawing.Point(35, 69)
        Me.Opt_gm0205.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0205.Name = "Opt_gm0205"
        Me.Opt_gm0205.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0205.TabIndex = 2
        Me.Opt_gm0205.TabStop = True
        Me.Opt_gm0205.Text = "パターンC"
        Me.Opt_gm0205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0205.UseVisualStyleBackColor = True
        '
        'Opt_gm0204
        '
        Me.Opt_gm0204.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0204.Location = New System.Drawing.Point(35, 44)
        Me.Opt_gm0204.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0204.Name = "Opt_gm0204"
        Me.Opt_gm0204.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0204.TabIndex = 1
        Me.Opt_gm0204.TabStop = True
        Me.Opt_gm0204.Text = "パターンB"
        Me.Opt_gm0204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0204.UseVisualStyleBackColor = True
        '
        'Opt_gm0203
        '
        Me.Opt_gm0203.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0203.Location = New System.Drawing.Point(35, 19)
        Me.Opt_gm0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0203.Name = "Opt_gm0203"
        Me.Opt_gm0203.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0203.TabIndex = 0
        Me.Opt_gm0203.TabStop = True
        Me.Opt_gm0203.Text = "パターンA"
        Me.Opt_gm0203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0203.UseVisualStyleBackColor = True
        '
        'Gpb_gm0211
        '
        Me.Gpb_gm0211.Controls.Add(Me.Label551)
        Me.Gpb_gm0211.Controls.Add(Me.Txt_gm0223)
        Me.Gpb_gm0211.Controls.Add(Me.Label552)
        Me.Gpb_gm0211.Controls.Add(Me.Label222)
        Me.Gpb_gm0211.Controls.Add(Me.Txt_gm0214)
        Me.Gpb_gm0211.Controls.Add(Me.Label223)
        Me.Gpb_gm0211.Controls.Add(Me.Label219)
        Me.Gpb_gm0211.Controls.Add(Me.Txt_gm0213)
        Me.Gpb_gm0211.Controls.Add(Me.Label218)
        Me.Gpb_gm0211.Location = New System.Drawing.Point(44, 416)
        Me.Gpb_gm0211.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0211.Name = "Gpb_gm0211"
        Me.Gpb_gm0211.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0211.Size = New System.Drawing.Size(405, 104)
        Me.Gpb_gm0211.TabIndex = 3
        Me.Gpb_gm0211.TabStop = False
        Me.Gpb_gm0211.Text = "単位体積重量"
        '
        'Label551
        '
        Me.Label551.AutoSize = True
        Me.Label551.Location = New System.Drawing.Point(281, 80)
        Me.Label551.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(57, 15)
        Me.Label551.TabIndex = 53
        Me.Label551.Text = "(kN/m³)"
        '
        'Txt_gm0223
        '
        Me.Txt_gm0223.Location = New System.Drawing.Point(187, 71)
        Me.Txt_gm0223.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0223.Name = "Txt_gm0223"
        Me.Txt_gm0223.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0223.TabIndex = 51
        '
        'Label552
        '
        Me.Label552.AutoSize = True
        Me.Label552.Location = New System.Drawing.Point(45, 75)
        Me.Label552.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(49, 15)
        Me.Label552.TabIndex = 52
        Me.Label552.Text = "車止め"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(281, 54)
        Me.Label222.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(57, 15)
        Me.Label222.TabIndex = 49
        Me.Label222.Text = "(kN/m³)"
        '
        'Txt_gm0214
        '
        Me.Txt_gm0214.Location = New System.Drawing.Point(187, 45)
        Me.Txt_gm0214.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0214.Name = "Txt_gm0214"
        Me.Txt_gm0214.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0214.TabIndex = 1
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(45, 49)
        Me.Label223.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(37, 15)
        Me.Label223.TabIndex = 47
        Me.Label223.Text = "舗装"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(281, 28)
        Me.Label219.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(57, 15)
        Me.Label219.TabIndex = 45
        Me.Label219.Text = "(kN/m³)"
        '
        'Txt_gm0213
        '
        Me.Txt_gm0213.Location = New System.Drawing.Point(187, 19)
        Me.Txt_gm0213.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0213.Name = "Txt_gm0213"
        Me.Txt_gm0213.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0213.TabIndex = 0
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(45, 22)
        Me.Label218.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(37, 15)
        Me.Label218.TabIndex = 43
        Me.Label218.Text = "地覆"
        '
        'Pic_gm0202
        '
        Me.Pic_gm0202.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0202.InitialImage = Nothing
        Me.Pic_gm0202.Location = New System.Drawing.Point(487, 44)
        Me.Pic_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0202.Name = "Pic_gm0202"
        Me.Pic_gm0202.Size = New System.Drawing.Size(435, 416)
        Me.Pic_gm0202.TabIndex = 9
        Me.Pic_gm0202.TabStop = False
        '
        'FrmM_SelnovoUke
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 960)
        Me.Controls.Add(Me.Tab_C002)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_SelnovoUke"
        Me.Text = "FrmM_SelnovoUke"
        Me.Tab_C002.ResumeLayout(False)
        Me.Tab_P020.ResumeLayout(False)
        Me.GroupBox44.ResumeLayout(False)
        Me.Gpb_gm0816.ResumeLayout(False)
        Me.Gpb_gm0815.ResumeLayout(False)
        CType(Me.GridofPil_Mode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0200.ResumeLayout(False)
        Me.Gpb_gm0200.PerformLayout()
        Me.Pnl_gm0201.ResumeLayout(False)
        Me.Pnl_gm0201.PerformLayout()
        CType(Me.GridofPCJBK_Uke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_gm0200.ResumeLayout(False)
        Me.Pnl_gm0200.PerformLayout()
        Me.Gpb_gm0203.ResumeLayout(False)
        Me.Gpb_gm0203.PerformLayout()
        Me.Gpb_gm0202.ResumeLayout(False)
        Me.Gpb_gm0201.ResumeLayout(False)
        Me.Gpb_gm0201.PerformLayout()
        Me.Pnl_gm0207.ResumeLayout(False)
        Me.Pnl_gm0207.PerformLayout()
        Me.Panel163.ResumeLayout(False)
        Me.Panel163.PerformLayout()
        Me.Pnl_gm0206.ResumeLayout(False)
        Me.Pnl_gm0206.PerformLayout()
        CType(Me.GridofGLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_gm0200, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P021.ResumeLayout(False)
        Me.Gpb_gm0204.ResumeLayout(False)
        CType(Me.GridofUkSKj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0205.ResumeLayout(False)
        Me.Gpb_gm0205.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.Gpb_gm0213.ResumeLayout(False)
        CType(Me.GridofSdn_Hky01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GridofTKNum02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofTKNum01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofHrSgn00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofTKNum00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel52.ResumeLayout(False)
        Me.Gpb_gm0212.ResumeLayout(False)
        CType(Me.GridofSdn_Hky00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_gm0201, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P022.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Gpb_gm0206.ResumeLayout(False)
        Me.Gpb_gm0206.PerformLayout()
        Me.Gpb_gm0208.ResumeLayout(False)
        Me.Pnl_gm0205.ResumeLayout(False)
        Me.Pnl_gm0205.PerformLayout()
        Me.Pnl_gm0204.ResumeLayout(False)
        Me.Pnl_gm0204.PerformLayout()
        Me.Gpb_gm0210.ResumeLayout(False)
        Me.Gpb_gm0207.ResumeLayout(False)
        Me.Pnl_gm0203.ResumeLayout(False)
        Me.Pnl_gm0203.PerformLayout()
        Me.Pnl_gm0202.ResumeLayout(False)
        Me.Pnl_gm0202.PerformLayout()
        Me.Gpb_gm0209.ResumeLayout(False)
        Me.Gpb_gm0211.ResumeLayout(False)
        Me.Gpb_gm0211.PerformLayout()
        CType(Me.Pic_gm0202, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

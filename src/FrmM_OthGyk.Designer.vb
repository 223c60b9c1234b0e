Partial Class FrmM_OthGyk
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmM_OthGyk))
        Me.Tab_C006 = New System.Windows.Forms.TabControl()
        Me.Tab_P060 = New System.Windows.Forms.TabPage()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0605 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm0610 = New System.Windows.Forms.TextBox()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Txt_gm0609 = New System.Windows.Forms.TextBox()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Txt_gm0608 = New System.Windows.Forms.TextBox()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Txt_gm0607 = New System.Windows.Forms.TextBox()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Gpb_gm0609 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm0614 = New System.Windows.Forms.TextBox()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Txt_gm0613 = New System.Windows.Forms.TextBox()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Txt_gm0612 = New System.Windows.Forms.TextBox()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Txt_gm0611 = New System.Windows.Forms.TextBox()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Gpb_gm0602 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0600 = New System.Windows.Forms.Panel()
        Me.Opt_gm0600 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0601 = New System.Windows.Forms.RadioButton()
        Me.Btn_gm0600 = New System.Windows.Forms.Button()
        Me.Opt_gm0604 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0603 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0602 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0603 = New System.Windows.Forms.GroupBox()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Txt_gm0603 = New System.Windows.Forms.TextBox()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Txt_gm0602 = New System.Windows.Forms.TextBox()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.Label494 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label493 = New System.Windows.Forms.Label()
        Me.Gpb_gm0604 = New System.Windows.Forms.GroupBox()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Txt_gm0606 = New System.Windows.Forms.TextBox()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Txt_gm0605 = New System.Windows.Forms.TextBox()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Txt_gm0604 = New System.Windows.Forms.TextBox()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Bt_Help0600 = New System.Windows.Forms.Button()
        Me.Btn_gm0610 = New System.Windows.Forms.Button()
        Me.Gpb_gm0600 = New System.Windows.Forms.GroupBox()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Txt_gm0601 = New System.Windows.Forms.TextBox()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Txt_gm0600 = New System.Windows.Forms.TextBox()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.GridofTKList = New TALLALOR.AEC_GRID()
        Me.Tab_P061 = New System.Windows.Forms.TabPage()
        Me.GroupBox45 = New System.Windows.Forms.GroupBox()
        Me.Lbl_gm0603 = New System.Windows.Forms.Label()
        Me.Lbl_gm0602 = New System.Windows.Forms.Label()
        Me.Lbl_gm0601 = New System.Windows.Forms.Label()
        Me.Txt_gm0618 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0617 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0616 = New System.Windows.Forms.TextBox()
        Me.Lbl_gm0600 = New System.Windows.Forms.Label()
        Me.Txt_gm0615 = New System.Windows.Forms.TextBox()
        Me.Label351 = New System.Windows.Forms.Label()
        Me.Gpb_gm0606 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0608 = New System.Windows.Forms.GroupBox()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GridofDMN01 = New TALLALOR.AEC_GRID()
        Me.Gpb_gm0607 = New System.Windows.Forms.GroupBox()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Panel89 = New System.Windows.Forms.Panel()
        Me.GridofDMN00 = New TALLALOR.AEC_GRID()
        Me.Bt_Help0601 = New System.Windows.Forms.Button()
        Me.Tab_P062 = New System.Windows.Forms.TabPage()
        Me.GroupBox46 = New System.Windows.Forms.GroupBox()
        Me.Lbl_gm0607 = New System.Windows.Forms.Label()
        Me.Lbl_gm0606 = New System.Windows.Forms.Label()
        Me.Lbl_gm0605 = New System.Windows.Forms.Label()
        Me.Lbl_gm0604 = New System.Windows.Forms.Label()
        Me.Txt_gm0622 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0621 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0620 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0619 = New System.Windows.Forms.TextBox()
        Me.Label360 = New System.Windows.Forms.Label()
        Me.Bt_Help0602 = New System.Windows.Forms.Button()
        Me.Gpb_gm0610 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0612 = New System.Windows.Forms.GroupBox()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.GridofDMN11 = New TALLALOR.AEC_GRID()
        Me.Gpb_gm0611 = New System.Windows.Forms.GroupBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GridofDMN10 = New TALLALOR.AEC_GRID()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_TK_Add = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_TK_Edt = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_TK_Del = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_TK_Cpy = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_TK_Pst = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Tab_C006.SuspendLayout()
        Me.Tab_P060.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.Gpb_gm0605.SuspendLayout()
        Me.Gpb_gm0609.SuspendLayout()
        Me.Gpb_gm0602.SuspendLayout()
        Me.Pnl_gm0600.SuspendLayout()
        Me.Gpb_gm0603.SuspendLayout()
        Me.Gpb_gm0604.SuspendLayout()
        Me.Gpb_gm0600.SuspendLayout()
        CType(Me.GridofTKList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P061.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.Gpb_gm0606.SuspendLayout()
        Me.Gpb_gm0608.SuspendLayout()
        CType(Me.GridofDMN01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0607.SuspendLayout()
        CType(Me.GridofDMN00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P062.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.Gpb_gm0610.SuspendLayout()
        Me.Gpb_gm0612.SuspendLayout()
        CType(Me.GridofDMN11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0611.SuspendLayout()
        CType(Me.GridofDMN10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C006
        '
        Me.Tab_C006.Controls.Add(Me.Tab_P060)
        Me.Tab_C006.Controls.Add(Me.Tab_P061)
        Me.Tab_C006.Controls.Add(Me.Tab_P062)
        Me.Tab_C006.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C006.Location = New System.Drawing.Point(61, 138)
        Me.Tab_C006.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C006.Name = "Tab_C006"
        Me.Tab_C006.SelectedIndex = 0
        Me.Tab_C006.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C006.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C006.TabIndex = 24
        '
        'Tab_P060
        '
        Me.Tab_P060.Controls.Add(Me.GroupBox43)
        Me.Tab_P060.Controls.Add(Me.Gpb_gm0602)
        Me.Tab_P060.Controls.Add(Me.Gpb_gm0603)
        Me.Tab_P060.Controls.Add(Me.Label494)
        Me.Tab_P060.Controls.Add(Me.Label178)
        Me.Tab_P060.Controls.Add(Me.Label493)
        Me.Tab_P060.Controls.Add(Me.Gpb_gm0604)
        Me.Tab_P060.Controls.Add(Me.Bt_Help0600)
        Me.Tab_P060.Controls.Add(Me.Btn_gm0610)
        Me.Tab_P060.Controls.Add(Me.Gpb_gm0600)
        Me.Tab_P060.Controls.Add(Me.GridofTKList)
        Me.Tab_P060.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P060.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P060.Name = "Tab_P060"
        Me.Tab_P060.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P060.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P060.TabIndex = 0
        Me.Tab_P060.Text = "他外力"
        Me.Tab_P060.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Gpb_gm0605)
        Me.GroupBox43.Controls.Add(Me.Gpb_gm0609)
        Me.GroupBox43.Location = New System.Drawing.Point(396, 227)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(199, 300)
        Me.GroupBox43.TabIndex = 22
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "作用力名称"
        '
        'Gpb_gm0605
        '
        Me.Gpb_gm0605.Controls.Add(Me.Txt_gm0610)
        Me.Gpb_gm0605.Controls.Add(Me.Label247)
        Me.Gpb_gm0605.Controls.Add(Me.Txt_gm0609)
        Me.Gpb_gm0605.Controls.Add(Me.Label246)
        Me.Gpb_gm0605.Controls.Add(Me.Txt_gm0608)
        Me.Gpb_gm0605.Controls.Add(Me.Label245)
        Me.Gpb_gm0605.Controls.Add(Me.Txt_gm0607)
        Me.Gpb_gm0605.Controls.Add(Me.Label244)
        Me.Gpb_gm0605.Location = New System.Drawing.Point(9, 22)
        Me.Gpb_gm0605.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0605.Name = "Gpb_gm0605"
        Me.Gpb_gm0605.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0605.Size = New System.Drawing.Size(180, 130)
        Me.Gpb_gm0605.TabIndex = 0
        Me.Gpb_gm0605.TabStop = False
        Me.Gpb_gm0605.Text = "受梁"
        '
        'Txt_gm0610
        '
        Me.Txt_gm0610.Location = New System.Drawing.Point(57, 99)
        Me.Txt_gm0610.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0610.Name = "Txt_gm0610"
        Me.Txt_gm0610.Size = New System.Drawing.Size(115, 22)
        Me.Txt_gm0610.TabIndex = 3
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(9, 102)
        Me.Label247.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(44, 15)
        Me.Label247.TabIndex = 38
        Me.Label247.Text = "No.04"
        '
        'Txt_gm0609
        '
        Me.Txt_gm0609.Location = New System.Drawing.Point(57, 73)
        Me.Txt_gm0609.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0609.Name = "Txt_gm0609"
        Me.Txt_gm0609.Size = New System.Drawing.Size(115, 22)
        Me.Txt_gm0609.TabIndex = 2
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(9, 76)
        Me.Label246.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(44, 15)
        Me.Label246.TabIndex = 36
        Me.Label246.Text = "No.03"
        '
        'Txt_gm0608
        '
        Me.Txt_gm0608.Location = New System.Drawing.Point(57, 47)
        Me.Txt_gm0608.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0608.Name = "Txt_gm0608"
        Me.Txt_gm0608.Size = New System.Drawing.Size(115, 22)
        Me.Txt_gm0608.TabIndex = 1
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(9, 50)
        Me.Label245.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(44, 15)
        Me.Label245.TabIndex = 34
        Me.Label245.Text = "No.02"
        '
        'Txt_gm0607
        '
        Me.Txt_gm0607.Location = New System.Drawing.Point(57, 21)
        Me.Txt_gm0607.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0607.Name = "Txt_gm0607"
        Me.Txt_gm0607.Size = New System.Drawing.Size(115, 22)
        Me.Txt_gm0607.TabIndex = 0
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(9, 24)
        Me.Label244.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(44, 15)
        Me.Label244.TabIndex = 32
        Me.Label244.Text = "No.01"
        '
        'Gpb_gm0609
        '
        Me.Gpb_gm0609.Controls.Add(Me.Txt_gm0614)
        Me.Gpb_gm0609.Controls.Add(Me.Label262)
        Me.Gpb_gm0609.Controls.Add(Me.Txt_gm0613)
        Me.Gpb_gm0609.Controls.Add(Me.Label271)
        Me.Gpb_gm0609.Controls.Add(Me.Txt_gm0612)
        Me.Gpb_gm0609.Controls.Add(Me.Label272)
        Me.Gpb_gm0609.Controls.Add(Me.Txt_gm0611)
        Me.Gpb_gm0609.Controls.Add(Me.Label276)
        Me.Gpb_gm0609.Location = New System.Drawing.Point(9, 160)
        Me.Gpb_gm0609.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0609.Name = "Gpb_gm0609"
        Me.Gpb_gm0609.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0609.Size = New System.Drawing.Size(180, 130)
        Me.Gpb_gm0609.TabIndex = 0
        Me.Gpb_gm0609.TabStop = False
        Me.Gpb_gm0609.Text = "主桁"
        '
        'Txt_gm0614
        '
        Me.Txt_gm0614.Location = New System.Drawing.Point(57, 99)
        Me.Txt_gm0614.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0614.Name = "Txt_gm0614"
        Me.Txt_gm0614.Size = New System.Drawing.Size(115, 22)
        Me.Txt_gm0614.TabIndex = 3
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(9, 102)
        Me.Label262.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(44, 15)
        Me.Label262.TabIndex = 38
        Me.Label262.Text = "No.04"
        '
        'Txt_gm0613
        '
        Me.Txt_gm0613.Location = New System.Drawing.Point(57, 73)
        Me.Txt_gm0613.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0613.Name = "Txt_gm0613"
        Me.Txt_gm0613.Size = New System.Drawing.Size(115, 22)
        Me.Txt_gm0613.TabIndex = 2
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(9, 76)
        Me.Label271.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(44, 15)
        Me.Label271.TabIndex = 36
        Me.Label271.Text = "No.03"
        '
        'Txt_gm0612
        '
        Me.Txt_gm0612.Location = New System.Drawing.Point(57, 47)
        Me.Txt_gm0612.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0612.Name = "Txt_gm0612"
        Me.Txt_gm0612.Size = New System.Drawing.Size(115, 22)
        Me.Txt_gm0612.TabIndex = 1
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(9, 50)
        Me.Label272.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(44, 15)
        Me.Label272.TabIndex = 34
        Me.Label272.Text = "No.02"
        '
        'Txt_gm0611
        '
        Me.Txt_gm0611.Location = New System.Drawing.Point(57, 21)
        Me.Txt_gm0611.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0611.Name = "Txt_gm0611"
        Me.Txt_gm0611.Size = New System.Drawing.Size(115, 22)
        Me.Txt_gm0611.TabIndex = 0
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Location = New System.Drawing.Point(9, 24)
        Me.Label276.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(44, 15)
        Me.Label276.TabIndex = 32
        Me.Label276.Text = "No.01"
        '
        'Gpb_gm0602
        '
        Me.Gpb_gm0602.Controls.Add(Me.Pnl_gm0600)
        Me.Gpb_gm0602.Controls.Add(Me.Btn_gm0600)
        Me.Gpb_gm0602.Controls.Add(Me.Opt_gm0604)
        Me.Gpb_gm0602.Controls.Add(Me.Opt_gm0603)
        Me.Gpb_gm0602.Controls.Add(Me.Opt_gm0602)
        Me.Gpb_gm0602.Location = New System.Drawing.Point(607, 179)
        Me.Gpb_gm0602.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0602.Name = "Gpb_gm0602"
        Me.Gpb_gm0602.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0602.Size = New System.Drawing.Size(310, 78)
        Me.Gpb_gm0602.TabIndex = 2
        Me.Gpb_gm0602.TabStop = False
        Me.Gpb_gm0602.Text = "揚圧力の計算式"
        '
        'Pnl_gm0600
        '
        Me.Pnl_gm0600.Controls.Add(Me.Opt_gm0600)
        Me.Pnl_gm0600.Controls.Add(Me.Opt_gm0601)
        Me.Pnl_gm0600.Location = New System.Drawing.Point(289, 32)
        Me.Pnl_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0600.Name = "Pnl_gm0600"
        Me.Pnl_gm0600.Size = New System.Drawing.Size(96, 58)
        Me.Pnl_gm0600.TabIndex = 4
        '
        'Opt_gm0600
        '
        Me.Opt_gm0600.AutoSize = True
        Me.Opt_gm0600.Location = New System.Drawing.Point(13, 5)
        Me.Opt_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0600.Name = "Opt_gm0600"
        Me.Opt_gm0600.Size = New System.Drawing.Size(61, 19)
        Me.Opt_gm0600.TabIndex = 0
        Me.Opt_gm0600.TabStop = True
        Me.Opt_gm0600.Text = "しない"
        Me.Opt_gm0600.UseVisualStyleBackColor = True
        '
        'Opt_gm0601
        '
        Me.Opt_gm0601.AutoSize = True
        Me.Opt_gm0601.Location = New System.Drawing.Point(13, 30)
        Me.Opt_gm0601.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0601.Name = "Opt_gm0601"
        Me.Opt_gm0601.Size = New System.Drawing.Size(49, 19)
        Me.Opt_gm0601.TabIndex = 1
        Me.Opt_gm0601.TabStop = True
        Me.Opt_gm0601.Text = "する"
        Me.Opt_gm0601.UseVisualStyleBackColor = True
        '
        'Btn_gm0600
        '
        Me.Btn_gm0600.Location = New System.Drawing.Point(170, 44)
        Me.Btn_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0600.Name = "Btn_gm0600"
        Me.Btn_gm0600.Size = New System.Drawing.Size(49, 26)
        Me.Btn_gm0600.TabIndex = 3
        Me.Btn_gm0600.Text = "設定"
        Me.Btn_gm0600.UseVisualStyleBackColor = True
        '
        'Opt_gm0604
        '
        Me.Opt_gm0604.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0604.Location = New System.Drawing.Point(170, 20)
        Me.Opt_gm0604.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0604.Name = "Opt_gm0604"
        Me.Opt_gm0604.Size = New System.Drawing.Size(111, 24)
        Me.Opt_gm0604.TabIndex = 2
        Me.Opt_gm0604.TabStop = True
        Me.Opt_gm0604.Text = "任意指定"
        Me.Opt_gm0604.UseVisualStyleBackColor = True
        '
        'Opt_gm0603
        '
        Me.Opt_gm0603.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0603.Location = New System.Drawing.Point(18, 45)
        Me.Opt_gm0603.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0603.Name = "Opt_gm0603"
        Me.Opt_gm0603.Size = New System.Drawing.Size(111, 24)
        Me.Opt_gm0603.TabIndex = 1
        Me.Opt_gm0603.TabStop = True
        Me.Opt_gm0603.Text = "P = 4・γw・H"
        Me.Opt_gm0603.UseVisualStyleBackColor = True
        '
        'Opt_gm0602
        '
        Me.Opt_gm0602.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0602.Location = New System.Drawing.Point(18, 20)
        Me.Opt_gm0602.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0602.Name = "Opt_gm0602"
        Me.Opt_gm0602.Size = New System.Drawing.Size(111, 24)
        Me.Opt_gm0602.TabIndex = 0
        Me.Opt_gm0602.TabStop = True
        Me.Opt_gm0602.Text = "P = 2・γw・H"
        Me.Opt_gm0602.UseVisualStyleBackColor = True
        '
        'Gpb_gm0603
        '
        Me.Gpb_gm0603.Controls.Add(Me.Label233)
        Me.Gpb_gm0603.Controls.Add(Me.Txt_gm0603)
        Me.Gpb_gm0603.Controls.Add(Me.Label234)
        Me.Gpb_gm0603.Controls.Add(Me.Label236)
        Me.Gpb_gm0603.Controls.Add(Me.Txt_gm0602)
        Me.Gpb_gm0603.Controls.Add(Me.Label237)
        Me.Gpb_gm0603.Location = New System.Drawing.Point(606, 320)
        Me.Gpb_gm0603.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0603.Name = "Gpb_gm0603"
        Me.Gpb_gm0603.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0603.Size = New System.Drawing.Size(310, 72)
        Me.Gpb_gm0603.TabIndex = 3
        Me.Gpb_gm0603.TabStop = False
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(231, 45)
        Me.Label233.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(28, 15)
        Me.Label233.TabIndex = 29
        Me.Label233.Text = "(m)"
        '
        'Txt_gm0603
        '
        Me.Txt_gm0603.Location = New System.Drawing.Point(148, 41)
        Me.Txt_gm0603.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0603.Name = "Txt_gm0603"
        Me.Txt_gm0603.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0603.TabIndex = 1
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Location = New System.Drawing.Point(17, 46)
        Me.Label234.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(77, 15)
        Me.Label234.TabIndex = 26
        Me.Label234.Text = "入射波高H"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(231, 20)
        Me.Label236.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(57, 15)
        Me.Label236.TabIndex = 25
        Me.Label236.Text = "(kN/m³)"
        '
        'Txt_gm0602
        '
        Me.Txt_gm0602.Location = New System.Drawing.Point(148, 16)
        Me.Txt_gm0602.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0602.Name = "Txt_gm0602"
        Me.Txt_gm0602.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0602.TabIndex = 0
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(17, 21)
        Me.Label237.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(32, 15)
        Me.Label237.TabIndex = 22
        Me.Label237.Text = "γw"
        '
        'Label494
        '
        Me.Label494.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label494.Location = New System.Drawing.Point(317, 9)
        Me.Label494.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(55, 56)
        Me.Label494.TabIndex = 24
        Me.Label494.Text = "主桁"
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label178
        '
        Me.Label178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label178.Location = New System.Drawing.Point(263, 9)
        Me.Label178.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(55, 56)
        Me.Label178.TabIndex = 22
        Me.Label178.Text = "受梁"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label493
        '
        Me.Label493.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label493.Location = New System.Drawing.Point(13, 37)
        Me.Label493.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(251, 28)
        Me.Label493.TabIndex = 23
        Me.Label493.Text = "移動荷重一覧"
        Me.Label493.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Gpb_gm0604
        '
        Me.Gpb_gm0604.Controls.Add(Me.Label242)
        Me.Gpb_gm0604.Controls.Add(Me.Txt_gm0606)
        Me.Gpb_gm0604.Controls.Add(Me.Label243)
        Me.Gpb_gm0604.Controls.Add(Me.Label240)
        Me.Gpb_gm0604.Controls.Add(Me.Txt_gm0605)
        Me.Gpb_gm0604.Controls.Add(Me.Label241)
        Me.Gpb_gm0604.Controls.Add(Me.Label238)
        Me.Gpb_gm0604.Controls.Add(Me.Txt_gm0604)
        Me.Gpb_gm0604.Controls.Add(Me.Label239)
        Me.Gpb_gm0604.Location = New System.Drawing.Point(606, 456)
        Me.Gpb_gm0604.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0604.Name = "Gpb_gm0604"
        Me.Gpb_gm0604.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0604.Size = New System.Drawing.Size(310, 71)
        Me.Gpb_gm0604.TabIndex = 4
        Me.Gpb_gm0604.TabStop = False
        Me.Gpb_gm0604.Text = "外力"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(231, 70)
        Me.Label242.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(57, 15)
        Me.Label242.TabIndex = 38
        Me.Label242.Text = "(kN/列)"
        '
        'Txt_gm0606
        '
        Me.Txt_gm0606.Location = New System.Drawing.Point(148, 66)
        Me.Txt_gm0606.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0606.Name = "Txt_gm0606"
        Me.Txt_gm0606.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0606.TabIndex = 2
        Me.Txt_gm0606.Visible = False
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(17, 71)
        Me.Label243.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(52, 15)
        Me.Label243.TabIndex = 36
        Me.Label243.Text = "風荷重"
        Me.Label243.Visible = False
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(231, 45)
        Me.Label240.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(57, 15)
        Me.Label240.TabIndex = 35
        Me.Label240.Text = "(kN/列)"
        '
        'Txt_gm0605
        '
        Me.Txt_gm0605.Location = New System.Drawing.Point(148, 41)
        Me.Txt_gm0605.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0605.Name = "Txt_gm0605"
        Me.Txt_gm0605.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0605.TabIndex = 1
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(17, 46)
        Me.Label241.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(52, 15)
        Me.Label241.TabIndex = 33
        Me.Label241.Text = "牽引力"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(231, 20)
        Me.Label238.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(57, 15)
        Me.Label238.TabIndex = 32
        Me.Label238.Text = "(kN/列)"
        '
        'Txt_gm0604
        '
        Me.Txt_gm0604.Location = New System.Drawing.Point(148, 16)
        Me.Txt_gm0604.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0604.Name = "Txt_gm0604"
        Me.Txt_gm0604.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0604.TabIndex = 0
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(17, 21)
        Me.Label239.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(52, 15)
        Me.Label239.TabIndex = 30
        Me.Label239.Text = "接岸力"
        '
        'Bt_Help0600
        '
        Me.Bt_Help0600.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0600.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0600.Name = "Bt_Help0600"
        Me.Bt_Help0600.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0600.TabIndex = 21
        Me.Bt_Help0600.Text = "ヘルプ"
        Me.Bt_Help0600.UseVisualStyleBackColor = True
        '
        'Btn_gm0610
        '
        Me.Btn_gm0610.Location = New System.Drawing.Point(12, 8)
        Me.Btn_gm0610.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0610.Name = "Btn_gm0610"
        Me.Btn_gm0610.Size = New System.Drawing.Size(253, 30)
        Me.Btn_gm0610.TabIndex = 0
        Me.Btn_gm0610.Text = "移動荷重追加登録"
        Me.Btn_gm0610.UseVisualStyleBackColor = True
        '
        'Gpb_gm0600
        '
        Me.Gpb_gm0600.Controls.Add(Me.Label230)
        Me.Gpb_gm0600.Controls.Add(Me.Txt_gm0601)
        Me.Gpb_gm0600.Controls.Add(Me.Label231)
        Me.Gpb_gm0600.Controls.Add(Me.Label228)
        Me.Gpb_gm0600.Controls.Add(Me.Txt_gm0600)
        Me.Gpb_gm0600.Controls.Add(Me.Label226)
        Me.Gpb_gm0600.Location = New System.Drawing.Point(606, 53)
        Me.Gpb_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0600.Name = "Gpb_gm0600"
        Me.Gpb_gm0600.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0600.Size = New System.Drawing.Size(310, 74)
        Me.Gpb_gm0600.TabIndex = 2
        Me.Gpb_gm0600.TabStop = False
        Me.Gpb_gm0600.Text = "上載荷重"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(236, 50)
        Me.Label230.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(57, 15)
        Me.Label230.TabIndex = 21
        Me.Label230.Text = "(kN/m²)"
        '
        'Txt_gm0601
        '
        Me.Txt_gm0601.Location = New System.Drawing.Point(148, 41)
        Me.Txt_gm0601.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0601.Name = "Txt_gm0601"
        Me.Txt_gm0601.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0601.TabIndex = 1
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(17, 46)
        Me.Label231.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(95, 15)
        Me.Label231.TabIndex = 18
        Me.Label231.Text = "レベル1地震動"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(236, 24)
        Me.Label228.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(57, 15)
        Me.Label228.TabIndex = 17
        Me.Label228.Text = "(kN/m²)"
        '
        'Txt_gm0600
        '
        Me.Txt_gm0600.Location = New System.Drawing.Point(148, 16)
        Me.Txt_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0600.Name = "Txt_gm0600"
        Me.Txt_gm0600.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0600.TabIndex = 0
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(17, 21)
        Me.Label226.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(67, 15)
        Me.Label226.TabIndex = 0
        Me.Label226.Text = "永続状態"
        '
        'GridofTKList
        '
        Me.GridofTKList.AEC_Cell_Col_Flg = True
        Me.GridofTKList.AEC_Cell_EditFlg = True
        Me.GridofTKList.AEC_Cell_MAX_Value = 0
        Me.GridofTKList.AEC_Cell_MIN_Value = 0
        Me.GridofTKList.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTKList.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTKList.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTKList.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTKList.AEC_EnterFlg = False
        Me.GridofTKList.AEC_GridName = ""
        Me.GridofTKList.AEC_Gyo_CFlg = False
        Me.GridofTKList.AEC_Gyo_Nmax = 0
        Me.GridofTKList.AEC_HelpMsgCtl = Nothing
        Me.GridofTKList.AEC_HelpMsgFlag = False
        Me.GridofTKList.Aec_Img_Click_Flg = True
        Me.GridofTKList.AEC_Img_Enb_Change = 0
        Me.GridofTKList.AEC_KeyCmdDelFlg = False
        Me.GridofTKList.AEC_LeaveEv_Flg = 0
        Me.GridofTKList.AEC_LineMenuFlag = False
        Me.GridofTKList.AEC_LineNoFlag = False
        Me.GridofTKList.AEC_ReadOnly_Flg = False
        Me.GridofTKList.AEC_RowCount = 0
        Me.GridofTKList.AEC_SelectCellColor_Flg = False
        Me.GridofTKList.AEC_Txt_Enb_Change = 0
        Me.GridofTKList.AllowUserToAddRows = False
        Me.GridofTKList.AllowUserToDeleteRows = False
        Me.GridofTKList.AllowUserToResizeColumns = False
        Me.GridofTKList.AllowUserToResizeRows = False
        Me.GridofTKList.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofTKList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTKList.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofTKList.Location = New System.Drawing.Point(13, 64)
        Me.GridofTKList.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTKList.Name = "GridofTKList"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKList.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofTKList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTKList.RowTemplate.Height = 21
        Me.GridofTKList.ShowCellToolTips = False
        Me.GridofTKList.Size = New System.Drawing.Size(376, 463)
        Me.GridofTKList.StandardTab = True
        Me.GridofTKList.TabIndex = 1
        '
        'Tab_P061
        '
        Me.Tab_P061.Controls.Add(Me.GroupBox45)
        Me.Tab_P061.Controls.Add(Me.Gpb_gm0606)
        Me.Tab_P061.Controls.Add(Me.Bt_Help0601)
        Me.Tab_P061.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P061.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P061.Name = "Tab_P061"
        Me.Tab_P061.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P061.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P061.TabIndex = 1
        Me.Tab_P061.Text = "作用力－受梁"
        Me.Tab_P061.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.Lbl_gm0603)
        Me.GroupBox45.Controls.Add(Me.Lbl_gm0602)
        Me.GroupBox45.Controls.Add(Me.Lbl_gm0601)
        Me.GroupBox45.Controls.Add(Me.Txt_gm0618)
        Me.GroupBox45.Controls.Add(Me.Txt_gm0617)
        Me.GroupBox45.Controls.Add(Me.Txt_gm0616)
        Me.GroupBox45.Controls.Add(Me.Lbl_gm0600)
        Me.GroupBox45.Controls.Add(Me.Txt_gm0615)
        Me.GroupBox45.Controls.Add(Me.Label351)
        Me.GroupBox45.Location = New System.Drawing.Point(5, 286)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(111, 244)
        Me.GroupBox45.TabIndex = 0
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "風荷重"
        '
        'Lbl_gm0603
        '
        Me.Lbl_gm0603.AutoSize = True
        Me.Lbl_gm0603.Location = New System.Drawing.Point(8, 188)
        Me.Lbl_gm0603.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0603.Name = "Lbl_gm0603"
        Me.Lbl_gm0603.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm0603.TabIndex = 50
        Me.Lbl_gm0603.Text = "左側"
        '
        'Lbl_gm0602
        '
        Me.Lbl_gm0602.AutoSize = True
        Me.Lbl_gm0602.Location = New System.Drawing.Point(8, 139)
        Me.Lbl_gm0602.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0602.Name = "Lbl_gm0602"
        Me.Lbl_gm0602.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm0602.TabIndex = 49
        Me.Lbl_gm0602.Text = "左側"
        '
        'Lbl_gm0601
        '
        Me.Lbl_gm0601.AutoSize = True
        Me.Lbl_gm0601.Location = New System.Drawing.Point(8, 90)
        Me.Lbl_gm0601.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0601.Name = "Lbl_gm0601"
        Me.Lbl_gm0601.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm0601.TabIndex = 48
        Me.Lbl_gm0601.Text = "左側"
        '
        'Txt_gm0618
        '
        Me.Txt_gm0618.Location = New System.Drawing.Point(16, 207)
        Me.Txt_gm0618.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0618.Name = "Txt_gm0618"
        Me.Txt_gm0618.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0618.TabIndex = 3
        '
        'Txt_gm0617
        '
        Me.Txt_gm0617.Location = New System.Drawing.Point(16, 158)
        Me.Txt_gm0617.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0617.Name = "Txt_gm0617"
        Me.Txt_gm0617.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0617.TabIndex = 2
        '
        'Txt_gm0616
        '
        Me.Txt_gm0616.Location = New System.Drawing.Point(16, 109)
        Me.Txt_gm0616.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0616.Name = "Txt_gm0616"
        Me.Txt_gm0616.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0616.TabIndex = 1
        '
        'Lbl_gm0600
        '
        Me.Lbl_gm0600.AutoSize = True
        Me.Lbl_gm0600.Location = New System.Drawing.Point(8, 41)
        Me.Lbl_gm0600.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0600.Name = "Lbl_gm0600"
        Me.Lbl_gm0600.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm0600.TabIndex = 42
        Me.Lbl_gm0600.Text = "左側"
        '
        'Txt_gm0615
        '
        Me.Txt_gm0615.Location = New System.Drawing.Point(16, 60)
        Me.Txt_gm0615.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0615.Name = "Txt_gm0615"
        Me.Txt_gm0615.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0615.TabIndex = 0
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Location = New System.Drawing.Point(5, 16)
        Me.Label351.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(57, 15)
        Me.Label351.TabIndex = 40
        Me.Label351.Text = "(kN/列)"
        '
        'Gpb_gm0606
        '
        Me.Gpb_gm0606.Controls.Add(Me.Gpb_gm0608)
        Me.Gpb_gm0606.Controls.Add(Me.Gpb_gm0607)
        Me.Gpb_gm0606.Location = New System.Drawing.Point(120, 25)
        Me.Gpb_gm0606.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0606.Name = "Gpb_gm0606"
        Me.Gpb_gm0606.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0606.Size = New System.Drawing.Size(812, 505)
        Me.Gpb_gm0606.TabIndex = 1
        Me.Gpb_gm0606.TabStop = False
        Me.Gpb_gm0606.Text = "作用力"
        '
        'Gpb_gm0608
        '
        Me.Gpb_gm0608.Controls.Add(Me.Label181)
        Me.Gpb_gm0608.Controls.Add(Me.Label183)
        Me.Gpb_gm0608.Controls.Add(Me.Label201)
        Me.Gpb_gm0608.Controls.Add(Me.Label202)
        Me.Gpb_gm0608.Controls.Add(Me.Label203)
        Me.Gpb_gm0608.Controls.Add(Me.Label204)
        Me.Gpb_gm0608.Controls.Add(Me.Label205)
        Me.Gpb_gm0608.Controls.Add(Me.Label206)
        Me.Gpb_gm0608.Controls.Add(Me.Label207)
        Me.Gpb_gm0608.Controls.Add(Me.Label208)
        Me.Gpb_gm0608.Controls.Add(Me.Label209)
        Me.Gpb_gm0608.Controls.Add(Me.Label210)
        Me.Gpb_gm0608.Controls.Add(Me.Panel2)
        Me.Gpb_gm0608.Controls.Add(Me.GridofDMN01)
        Me.Gpb_gm0608.Location = New System.Drawing.Point(4, 261)
        Me.Gpb_gm0608.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0608.Name = "Gpb_gm0608"
        Me.Gpb_gm0608.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0608.Size = New System.Drawing.Size(804, 241)
        Me.Gpb_gm0608.TabIndex = 1
        Me.Gpb_gm0608.TabStop = False
        Me.Gpb_gm0608.Text = "支間部"
        '
        'Label181
        '
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.Location = New System.Drawing.Point(619, 17)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(161, 26)
        Me.Label181.TabIndex = 42
        Me.Label181.Text = "No.04"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label183
        '
        Me.Label183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label183.Location = New System.Drawing.Point(699, 42)
        Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(81, 26)
        Me.Label183.TabIndex = 43
        Me.Label183.Text = "S(kN)"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label201.Location = New System.Drawing.Point(619, 42)
        Me.Label201.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(81, 26)
        Me.Label201.TabIndex = 44
        Me.Label201.Text = "M(kN・m)"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label202.Location = New System.Drawing.Point(459, 17)
        Me.Label202.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(161, 26)
        Me.Label202.TabIndex = 39
        Me.Label202.Text = "No.03"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label203.Location = New System.Drawing.Point(539, 42)
        Me.Label203.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(81, 26)
        Me.Label203.TabIndex = 40
        Me.Label203.Text = "S(kN)"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label204.Location = New System.Drawing.Point(459, 42)
        Me.Label204.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(81, 26)
        Me.Label204.TabIndex = 41
        Me.Label204.Text = "M(kN・m)"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label205.Location = New System.Drawing.Point(299, 17)
        Me.Label205.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(161, 26)
        Me.Label205.TabIndex = 36
        Me.Label205.Text = "No.02"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label206
        '
        Me.Label206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label206.Location = New System.Drawing.Point(379, 42)
        Me.Label206.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(81, 26)
        Me.Label206.TabIndex = 37
        Me.Label206.Text = "S(kN)"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label207.Location = New System.Drawing.Point(299, 42)
        Me.Label207.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(81, 26)
        Me.Label207.TabIndex = 38
        Me.Label207.Text = "M(kN・m)"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label208
        '
        Me.Label208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label208.Location = New System.Drawing.Point(139, 17)
        Me.Label208.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(161, 26)
        Me.Label208.TabIndex = 32
        Me.Label208.Text = "No.01"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label209
        '
        Me.Label209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label209.Location = New System.Drawing.Point(219, 42)
        Me.Label209.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(81, 26)
        Me.Label209.TabIndex = 33
        Me.Label209.Text = "S(kN)"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label210.Location = New System.Drawing.Point(139, 42)
        Me.Label210.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(81, 26)
        Me.Label210.TabIndex = 34
        Me.Label210.Text = "M(kN・m)"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(4, 17)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(136, 51)
        Me.Panel2.TabIndex = 35
        '
        'GridofDMN01
        '
        Me.GridofDMN01.AEC_Cell_Col_Flg = True
        Me.GridofDMN01.AEC_Cell_EditFlg = True
        Me.GridofDMN01.AEC_Cell_MAX_Value = 0
        Me.GridofDMN01.AEC_Cell_MIN_Value = 0
        Me.GridofDMN01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDMN01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDMN01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDMN01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDMN01.AEC_EnterFlg = False
        Me.GridofDMN01.AEC_GridName = ""
        Me.GridofDMN01.AEC_Gyo_CFlg = False
        Me.GridofDMN01.AEC_Gyo_Nmax = 0
        Me.GridofDMN01.AEC_HelpMsgCtl = Nothing
        Me.GridofDMN01.AEC_HelpMsgFlag = False
        Me.GridofDMN01.Aec_Img_Click_Flg = True
        Me.GridofDMN01.AEC_Img_Enb_Change = 0
        Me.GridofDMN01.AEC_KeyCmdDelFlg = False
        Me.GridofDMN01.AEC_LeaveEv_Flg = 0
        Me.GridofDMN01.AEC_LineMenuFlag = False
        Me.GridofDMN01.AEC_LineNoFlag = False
        Me.GridofDMN01.AEC_ReadOnly_Flg = False
        Me.GridofDMN01.AEC_RowCount = 0
        Me.GridofDMN01.AEC_SelectCellColor_Flg = False
        Me.GridofDMN01.AEC_Txt_Enb_Change = 0
        Me.GridofDMN01.AllowUserToAddRows = False
        Me.GridofDMN01.AllowUserToDeleteRows = False
        Me.GridofDMN01.AllowUserToResizeColumns = False
        Me.GridofDMN01.AllowUserToResizeRows = False
        Me.GridofDMN01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDMN01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.GridofDMN01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDMN01.DefaultCellStyle = DataGridViewCellStyle4
        Me.GridofDMN01.Location = New System.Drawing.Point(4, 67)
        Me.GridofDMN01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDMN01.Name = "GridofDMN01"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDMN01.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.GridofDMN01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDMN01.RowTemplate.Height = 21
        Me.GridofDMN01.ShowCellToolTips = False
        Me.GridofDMN01.Size = New System.Drawing.Size(726, 169)
        Me.GridofDMN01.TabIndex = 0
        '
        'Gpb_gm0607
        '
        Me.Gpb_gm0607.Controls.Add(Me.Label198)
        Me.Gpb_gm0607.Controls.Add(Me.Label199)
        Me.Gpb_gm0607.Controls.Add(Me.Label200)
        Me.Gpb_gm0607.Controls.Add(Me.Label195)
        Me.Gpb_gm0607.Controls.Add(Me.Label196)
        Me.Gpb_gm0607.Controls.Add(Me.Label197)
        Me.Gpb_gm0607.Controls.Add(Me.Label192)
        Me.Gpb_gm0607.Controls.Add(Me.Label193)
        Me.Gpb_gm0607.Controls.Add(Me.Label194)
        Me.Gpb_gm0607.Controls.Add(Me.Label191)
        Me.Gpb_gm0607.Controls.Add(Me.Label189)
        Me.Gpb_gm0607.Controls.Add(Me.Label190)
        Me.Gpb_gm0607.Controls.Add(Me.Panel89)
        Me.Gpb_gm0607.Controls.Add(Me.GridofDMN00)
        Me.Gpb_gm0607.Location = New System.Drawing.Point(4, 17)
        Me.Gpb_gm0607.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0607.Name = "Gpb_gm0607"
        Me.Gpb_gm0607.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0607.Size = New System.Drawing.Size(804, 241)
        Me.Gpb_gm0607.TabIndex = 0
        Me.Gpb_gm0607.TabStop = False
        Me.Gpb_gm0607.Text = "支点部"
        '
        'Label198
        '
        Me.Label198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label198.Location = New System.Drawing.Point(619, 17)
        Me.Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(161, 26)
        Me.Label198.TabIndex = 42
        Me.Label198.Text = "No.04"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label199.Location = New System.Drawing.Point(699, 42)
        Me.Label199.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(81, 26)
        Me.Label199.TabIndex = 43
        Me.Label199.Text = "S(kN)"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label200.Location = New System.Drawing.Point(619, 42)
        Me.Label200.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(81, 26)
        Me.Label200.TabIndex = 44
        Me.Label200.Text = "M(kN・m)"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label195.Location = New System.Drawing.Point(459, 17)
        Me.Label195.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(161, 26)
        Me.Label195.TabIndex = 39
        Me.Label195.Text = "No.03"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label196.Location = New System.Drawing.Point(539, 42)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(81, 26)
        Me.Label196.TabIndex = 40
        Me.Label196.Text = "S(kN)"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label197.Location = New System.Drawing.Point(459, 42)
        Me.Label197.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(81, 26)
        Me.Label197.TabIndex = 41
        Me.Label197.Text = "M(kN・m)"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label192.Location = New System.Drawing.Point(299, 17)
        Me.Label192.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(161, 26)
        Me.Label192.TabIndex = 36
        Me.Label192.Text = "No.02"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label193.Location = New System.Drawing.Point(379, 42)
        Me.Label193.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(81, 26)
        Me.Label193.TabIndex = 37
        Me.Label193.Text = "S(kN)"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label194.Location = New System.Drawing.Point(299, 42)
        Me.Label194.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(81, 26)
        Me.Label194.TabIndex = 38
        Me.Label194.Text = "M(kN・m)"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label191.Location = New System.Drawing.Point(139, 17)
        Me.Label191.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(161, 26)
        Me.Label191.TabIndex = 32
        Me.Label191.Text = "No.01"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label189.Location = New System.Drawing.Point(219, 42)
        Me.Label189.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(81, 26)
        Me.Label189.TabIndex = 33
        Me.Label189.Text = "S(kN)"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label190.Location = New System.Drawing.Point(139, 42)
        Me.Label190.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(81, 26)
        Me.Label190.TabIndex = 34
        Me.Label190.Text = "M(kN・m)"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.Transparent
        Me.Panel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel89.Location = New System.Drawing.Point(4, 17)
        Me.Panel89.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(136, 51)
        Me.Panel89.TabIndex = 35
        '
        'GridofDMN00
        '
        Me.GridofDMN00.AEC_Cell_Col_Flg = True
        Me.GridofDMN00.AEC_Cell_EditFlg = True
        Me.GridofDMN00.AEC_Cell_MAX_Value = 0
        Me.GridofDMN00.AEC_Cell_MIN_Value = 0
        Me.GridofDMN00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDMN00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDMN00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDMN00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDMN00.AEC_EnterFlg = False
        Me.GridofDMN00.AEC_GridName = ""
        Me.GridofDMN00.AEC_Gyo_CFlg = False
        Me.GridofDMN00.AEC_Gyo_Nmax = 0
        Me.GridofDMN00.AEC_HelpMsgCtl = Nothing
        Me.GridofDMN00.AEC_HelpMsgFlag = False
        Me.GridofDMN00.Aec_Img_Click_Flg = True
        Me.GridofDMN00.AEC_Img_Enb_Change = 0
        Me.GridofDMN00.AEC_KeyCmdDelFlg = False
        Me.GridofDMN00.AEC_LeaveEv_Flg = 0
        Me.GridofDMN00.AEC_LineMenuFlag = False
        Me.GridofDMN00.AEC_LineNoFlag = False
        Me.GridofDMN00.AEC_ReadOnly_Flg = False
        Me.GridofDMN00.AEC_RowCount = 0
        Me.GridofDMN00.AEC_SelectCellColor_Flg = False
        Me.GridofDMN00.AEC_Txt_Enb_Change = 0
        Me.GridofDMN00.AllowUserToAddRows = False
        Me.GridofDMN00.AllowUserToDeleteRows = False
        Me.GridofDMN00.AllowUserToResizeColumns = False
        Me.GridofDMN00.AllowUserToResizeRows = False
        Me.GridofDMN00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDMN00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofDMN00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDMN00.DefaultCellStyle = DataGridViewCellStyle7
        Me.GridofDMN00.Location = New System.Drawing.Point(4, 67)
        Me.GridofDMN00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDMN00.Name = "GridofDMN00"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDMN00.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.GridofDMN00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDMN00.RowTemplate.Height = 21
        Me.GridofDMN00.ShowCellToolTips = False
        Me.GridofDMN00.Size = New System.Drawing.Size(726, 169)
        Me.GridofDMN00.TabIndex = 0
        '
        'Bt_Help0601
        '
        Me.Bt_Help0601.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0601.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0601.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0601.Name = "Bt_Help0601"
        Me.Bt_Help0601.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0601.TabIndex = 21
        Me.Bt_Help0601.Text = "ヘルプ"
        Me.Bt_Help0601.UseVisualStyleBackColor = True
        '
        'Tab_P062
        '
        Me.Tab_P062.Controls.Add(Me.GroupBox46)
        Me.Tab_P062.Controls.Add(Me.Bt_Help0602)
        Me.Tab_P062.Controls.Add(Me.Gpb_gm0610)
        Me.Tab_P062.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P062.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P062.Name = "Tab_P062"
        Me.Tab_P062.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P062.TabIndex = 2
        Me.Tab_P062.Text = "作用力－主桁"
        Me.Tab_P062.UseVisualStyleBackColor = True
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Lbl_gm0607)
        Me.GroupBox46.Controls.Add(Me.Lbl_gm0606)
        Me.GroupBox46.Controls.Add(Me.Lbl_gm0605)
        Me.GroupBox46.Controls.Add(Me.Lbl_gm0604)
        Me.GroupBox46.Controls.Add(Me.Txt_gm0622)
        Me.GroupBox46.Controls.Add(Me.Txt_gm0621)
        Me.GroupBox46.Controls.Add(Me.Txt_gm0620)
        Me.GroupBox46.Controls.Add(Me.Txt_gm0619)
        Me.GroupBox46.Controls.Add(Me.Label360)
        Me.GroupBox46.Location = New System.Drawing.Point(5, 286)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(111, 244)
        Me.GroupBox46.TabIndex = 0
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "風荷重"
        '
        'Lbl_gm0607
        '
        Me.Lbl_gm0607.AutoSize = True
        Me.Lbl_gm0607.Location = New System.Drawing.Point(8, 188)
        Me.Lbl_gm0607.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0607.Name = "Lbl_gm0607"
        Me.Lbl_gm0607.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm0607.TabIndex = 54
        Me.Lbl_gm0607.Text = "左側"
        '
        'Lbl_gm0606
        '
        Me.Lbl_gm0606.AutoSize = True
        Me.Lbl_gm0606.Location = New System.Drawing.Point(8, 139)
        Me.Lbl_gm0606.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0606.Name = "Lbl_gm0606"
        Me.Lbl_gm0606.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm0606.TabIndex = 53
        Me.Lbl_gm0606.Text = "左側"
        '
        'Lbl_gm0605
        '
        Me.Lbl_gm0605.AutoSize = True
        Me.Lbl_gm0605.Location = New System.Drawing.Point(8, 90)
        Me.Lbl_gm0605.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0605.Name = "Lbl_gm0605"
        Me.Lbl_gm0605.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm0605.TabIndex = 52
        Me.Lbl_gm0605.Text = "左側"
        '
        'Lbl_gm0604
        '
        Me.Lbl_gm0604.AutoSize = True
        Me.Lbl_gm0604.Location = New System.Drawing.Point(8, 41)
        Me.Lbl_gm0604.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0604.Name = "Lbl_gm0604"
        Me.Lbl_gm0604.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm0604.TabIndex = 51
        Me.Lbl_gm0604.Text = "左側"
        '
        'Txt_gm0622
        '
        Me.Txt_gm0622.Location = New System.Drawing.Point(16, 207)
        Me.Txt_gm0622.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0622.Name = "Txt_gm0622"
        Me.Txt_gm0622.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0622.TabIndex = 3
        '
        'Txt_gm0621
        '
        Me.Txt_gm0621.Location = New System.Drawing.Point(16, 158)
        Me.Txt_gm0621.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0621.Name = "Txt_gm0621"
        Me.Txt_gm0621.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0621.TabIndex = 2
        '
        'Txt_gm0620
        '
        Me.Txt_gm0620.Location = New System.Drawing.Point(16, 109)
        Me.Txt_gm0620.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0620.Name = "Txt_gm0620"
        Me.Txt_gm0620.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0620.TabIndex = 1
        '
        'Txt_gm0619
        '
        Me.Txt_gm0619.Location = New System.Drawing.Point(16, 60)
        Me.Txt_gm0619.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0619.Name = "Txt_gm0619"
        Me.Txt_gm0619.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0619.TabIndex = 0
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(5, 16)
        Me.Label360.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(57, 15)
        Me.Label360.TabIndex = 40
        Me.Label360.Text = "(kN/列)"
        '
        'Bt_Help0602
        '
        Me.Bt_Help0602.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0602.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0602.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0602.Name = "Bt_Help0602"
        Me.Bt_Help0602.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0602.TabIndex = 22
        Me.Bt_Help0602.Text = "ヘルプ"
        Me.Bt_Help0602.UseVisualStyleBackColor = True
        '
        'Gpb_gm0610
        '
        Me.Gpb_gm0610.Controls.Add(Me.Gpb_gm0612)
        Me.Gpb_gm0610.Controls.Add(Me.Gpb_gm0611)
        Me.Gpb_gm0610.Location = New System.Drawing.Point(120, 25)
        Me.Gpb_gm0610.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0610.Name = "Gpb_gm0610"
        Me.Gpb_gm0610.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0610.Size = New System.Drawing.Size(812, 505)
        Me.Gpb_gm0610.TabIndex = 1
        Me.Gpb_gm0610.TabStop = False
        Me.Gpb_gm0610.Text = "作用力"
        '
        'Gpb_gm0612
        '
        Me.Gpb_gm0612.Controls.Add(Me.Label211)
        Me.Gpb_gm0612.Controls.Add(Me.Label212)
        Me.Gpb_gm0612.Controls.Add(Me.Label213)
        Me.Gpb_gm0612.Controls.Add(Me.Label214)
        Me.Gpb_gm0612.Controls.Add(Me.Label232)
        Me.Gpb_gm0612.Controls.Add(Me.Label252)
        Me.Gpb_gm0612.Controls.Add(Me.Label253)
        Me.Gpb_gm0612.Controls.Add(Me.Label254)
        Me.Gpb_gm0612.Controls.Add(Me.Label255)
        Me.Gpb_gm0612.Controls.Add(Me.Label256)
        Me.Gpb_gm0612.Controls.Add(Me.Label257)
        Me.Gpb_gm0612.Controls.Add(Me.Label258)
        Me.Gpb_gm0612.Controls.Add(Me.Panel4)
        Me.Gpb_gm0612.Controls.Add(Me.GridofDMN11)
        Me.Gpb_gm0612.Location = New System.Drawing.Point(4, 261)
        Me.Gpb_gm0612.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0612.Name = "Gpb_gm0612"
        Me.Gpb_gm0612.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0612.Size = New System.Drawing.Size(804, 241)
        Me.Gpb_gm0612.TabIndex = 1
        Me.Gpb_gm0612.TabStop = False
        Me.Gpb_gm0612.Text = "支間部"
        '
        'Label211
        '
        Me.Label211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label211.Location = New System.Drawing.Point(619, 17)
        Me.Label211.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(161, 26)
        Me.Label211.TabIndex = 42
        Me.Label211.Text = "No.04"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label212
        '
        Me.Label212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label212.Location = New System.Drawing.Point(699, 42)
        Me.Label212.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(81, 26)
        Me.Label212.TabIndex = 43
        Me.Label212.Text = "S(kN)"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Me.Label213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label213.Location = New System.Drawing.Point(619, 42)
        Me.Label213.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(81, 26)
        Me.Label213.TabIndex = 44
        Me.Label213.Text = "M(kN・m)"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label214
        '
        Me.Label214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label214.Location = New System.Drawing.Point(459, 17)
        Me.Label214.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(161, 26)
        Me.Label214.TabIndex = 39
        Me.Label214.Text = "No.03"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label232
        '
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label232.Location = New System.Drawing.Point(539, 42)
        Me.Label232.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(81, 26)
        Me.Label232.TabIndex = 40
        Me.Label232.Text = "S(kN)"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label252.Location = New System.Drawing.Point(459, 42)
        Me.Label252.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(81, 26)
        Me.Label252.TabIndex = 41
        Me.Label252.Text = "M(kN・m)"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label253
        '
        Me.Label253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label253.Location = New System.Drawing.Point(299, 17)
        Me.Label253.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(161, 26)
        Me.Label253.TabIndex = 36
        Me.Label253.Text = "No.02"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label254.Location = New System.Drawing.Point(379, 42)
        Me.Label254.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(81, 26)
        Me.Label254.TabIndex = 37
        Me.Label254.Text = "S(kN)"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label255.Location = New System.Drawing.Point(299, 42)
        Me.Label255.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(81, 26)
        Me.Label255.TabIndex = 38
        Me.Label255.Text = "M(kN・m)"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label256
        '
        Me.Label256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label256.Location = New System.Drawing.Point(139, 17)
        Me.Label256.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(161, 26)
        Me.Label256.TabIndex = 32
        Me.Label256.Text = "No.01"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label257
        '
        Me.Label257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label257.Location = New System.Drawing.Point(219, 42)
        Me.Label257.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(81, 26)
        Me.Label257.TabIndex = 33
        Me.Label257.Text = "S(kN)"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label258
        '
        Me.Label258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label258.Location = New System.Drawing.Point(139, 42)
        Me.Label258.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(81, 26)
        Me.Label258.TabIndex = 34
        Me.Label258.Text = "M(kN・m)"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(4, 17)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(136, 51)
        Me.Panel4.TabIndex = 35
        '
        'GridofDMN11
        '
        Me.GridofDMN11.AEC_Cell_Col_Flg = True
        Me.GridofDMN11.AEC_Cell_EditFlg = True
        Me.GridofDMN11.AEC_Cell_MAX_Value = 0
        Me.GridofDMN11.AEC_Cell_MIN_Value = 0
        Me.GridofDMN11.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDMN11.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDMN11.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDMN11.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDMN11.AEC_EnterFlg = False
        Me.GridofDMN11.AEC_GridName = ""
        Me.GridofDMN11.AEC_Gyo_CFlg = False
        Me.GridofDMN11.AEC_Gyo_Nmax = 0
        Me.GridofDMN11.AEC_HelpMsgCtl = Nothing
        Me.GridofDMN11.AEC_HelpMsgFlag = False
        Me.GridofDMN11.Aec_Img_Click_Flg = True
        Me.GridofDMN11.AEC_Img_Enb_Change = 0
        Me.GridofDMN11.AEC_KeyCmdDelFlg = False
        Me.GridofDMN11.AEC_LeaveEv_Flg = 0
        Me.GridofDMN11.AEC_LineMenuFlag = False
        Me.GridofDMN11.AEC_LineNoFlag = False
        Me.GridofDMN11.AEC_ReadOnly_Flg = False
        Me.GridofDMN11.AEC_RowCount = 0
        Me.GridofDMN11.AEC_SelectCellColor_Flg = False
        Me.GridofDMN11.AEC_Txt_Enb_Change = 0
        Me.GridofDMN11.AllowUserToAddRows = False
        Me.GridofDMN11.AllowUserToDeleteRows = False
        Me.GridofDMN11.AllowUserToResizeColumns = False
        Me.GridofDMN11.AllowUserToResizeRows = False
        Me.GridofDMN11.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDMN11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofDMN11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDMN11.DefaultCellStyle = DataGridViewCellStyle13
        Me.GridofDMN11.Location = New System.Drawing.Point(4, 67)
        Me.GridofDMN11.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDMN11.Name = "GridofDMN11"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDMN11.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.GridofDMN11.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDMN11.RowTemplate.Height = 21
        Me.GridofDMN11.ShowCellToolTips = False
        Me.GridofDMN11.Size = New System.Drawing.Size(726, 169)
        Me.GridofDMN11.TabIndex = 0
        '
        'Gpb_gm0611
        '
        Me.Gpb_gm0611.Controls.Add(Me.Label134)
        Me.Gpb_gm0611.Controls.Add(Me.Label135)
        Me.Gpb_gm0611.Controls.Add(Me.Label136)
        Me.Gpb_gm0611.Controls.Add(Me.Label137)
        Me.Gpb_gm0611.Controls.Add(Me.Label138)
        Me.Gpb_gm0611.Controls.Add(Me.Label139)
        Me.Gpb_gm0611.Controls.Add(Me.Label140)
        Me.Gpb_gm0611.Controls.Add(Me.Label179)
        Me.Gpb_gm0611.Controls.Add(Me.Label180)
        Me.Gpb_gm0611.Controls.Add(Me.Label182)
        Me.Gpb_gm0611.Controls.Add(Me.Label187)
        Me.Gpb_gm0611.Controls.Add(Me.Label188)
        Me.Gpb_gm0611.Controls.Add(Me.Panel3)
        Me.Gpb_gm0611.Controls.Add(Me.GridofDMN10)
        Me.Gpb_gm0611.Location = New System.Drawing.Point(4, 17)
        Me.Gpb_gm0611.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0611.Name = "Gpb_gm0611"
        Me.Gpb_gm0611.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0611.Size = New System.Drawing.Size(804, 241)
        Me.Gpb_gm0611.TabIndex = 0
        Me.Gpb_gm0611.TabStop = False
        Me.Gpb_gm0611.Text = "連結部"
        '
        'Label134
        '
        Me.Label134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label134.Location = New System.Drawing.Point(619, 17)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(161, 26)
        Me.Label134.TabIndex = 42
        Me.Label134.Text = "No.04"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label135.Location = New System.Drawing.Point(699, 42)
        Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(81, 26)
        Me.Label135.TabIndex = 43
        Me.Label135.Text = "S(kN)"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label136.Location = New System.Drawing.Point(619, 42)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(81, 26)
        Me.Label136.TabIndex = 44
        Me.Label136.Text = "M(kN・m)"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label137.Location = New System.Drawing.Point(459, 17)
        Me.Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(161, 26)
        Me.Label137.TabIndex = 39
        Me.Label137.Text = "No.03"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label138.Location = New System.Drawing.Point(539, 42)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(81, 26)
        Me.Label138.TabIndex = 40
        Me.Label138.Text = "S(kN)"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label139.Location = New System.Drawing.Point(459, 42)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(81, 26)
        Me.Label139.TabIndex = 41
        Me.Label139.Text = "M(kN・m)"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label140.Location = New System.Drawing.Point(299, 17)
        Me.Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(161, 26)
        Me.Label140.TabIndex = 36
        Me.Label140.Text = "No.02"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label179.Location = New System.Drawing.Point(379, 42)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(81, 26)
        Me.Label179.TabIndex = 37
        Me.Label179.Text = "S(kN)"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label180.Location = New System.Drawing.Point(299, 42)
        Me.Label180.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(81, 26)
        Me.Label180.TabIndex = 38
        Me.Label180.Text = "M(kN・m)"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label182
        '
        Me.Label182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label182.Location = New System.Drawing.Point(139, 17)
        Me.Label182.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(161, 26)
        Me.Label182.TabIndex = 32
        Me.Label182.Text = "No.01"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label187.Location = New System.Drawing.Point(219, 42)
        Me.Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(81, 26)
        Me.Label187.TabIndex = 33
        Me.Label187.Text = "S(kN)"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label188.Location = New System.Drawing.Point(139, 42)
        Me.Label188.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(81, 26)
        Me.Label188.TabIndex = 34
        Me.Label188.Text = "M(kN・m)"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(4, 17)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(136, 51)
        Me.Panel3.TabIndex = 35
        '
        'GridofDMN10
        '
        Me.GridofDMN10.AEC_Cell_Col_Flg = True
        Me.GridofDMN10.AEC_Cell_EditFlg = True
        Me.GridofDMN10.AEC_Cell_MAX_Value = 0
        Me.GridofDMN10.AEC_Cell_MIN_Value = 0
        Me.GridofDMN10.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDMN10.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDMN10.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDMN10.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDMN10.AEC_EnterFlg = False
        Me.GridofDMN10.AEC_GridName = ""
        Me.GridofDMN10.AEC_Gyo_CFlg = False
        Me.GridofDMN10.AEC_Gyo_Nmax = 0
        Me.GridofDMN10.AEC_HelpMsgCtl = Nothing
        Me.GridofDMN10.AEC_HelpMsgFlag = False
        Me.GridofDMN10.Aec_Img_Click_Flg = True
        Me.GridofDMN10.AEC_Img_Enb_Change = 0
        Me.GridofDMN10.AEC_KeyCmdDelFlg = False
        Me.GridofDMN10.AEC_LeaveEv_Flg = 0
        Me.GridofDMN10.AEC_LineMenuFlag = False
        Me.GridofDMN10.AEC_LineNoFlag = False
        Me.GridofDMN10.AEC_ReadOnly_Flg = False
        Me.GridofDMN10.AEC_RowCount = 0
        Me.GridofDMN10.AEC_SelectCellColor_Flg = False
        Me.GridofDMN10.AEC_Txt_Enb_Change = 0
        Me.GridofDMN10.AllowUserToAddRows = False
        Me.GridofDMN10.AllowUserToDeleteRows = False
        Me.GridofDMN10.AllowUserToResizeColumns = False
        Me.GridofDMN10.AllowUserToResizeRows = False
        Me.GridofDMN10.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDMN10.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofDMN10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDMN10.DefaultCellStyle = DataGridViewCellStyle10
        Me.GridofDMN10.Location = New System.Drawing.Point(4, 67)
        Me.GridofDMN10.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDMN10.Name = "GridofDMN10"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDMN10.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.GridofDMN10.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDMN10.RowTemplate.Height = 21
        Me.GridofDMN10.ShowCellToolTips = False
        Me.GridofDMN10.Size = New System.Drawing.Size(726, 169)
        Me.GridofDMN10.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_TK_Add, Me.Menu_TK_Edt, Me.Menu_TK_Del, Me.Menu_TK_Cpy, Me.Menu_TK_Pst})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(116, 114)
        '
        'Menu_TK_Add
        '
        Me.Menu_TK_Add.Name = "Menu_TK_Add"
        Me.Menu_TK_Add.Size = New System.Drawing.Size(115, 22)
        Me.Menu_TK_Add.Text = "追加"
        '
        'Menu_TK_Edt
        '
        Me.Menu_TK_Edt.Name = "Menu_TK_Edt"
        Me.Menu_TK_Edt.Size = New System.Drawing.Size(115, 22)
        Me.Menu_TK_Edt.Text = "編集"
        '
        'Menu_TK_Del
        '
        Me.Menu_TK_Del.Name = "Menu_TK_Del"
        Me.Menu_TK_Del.Size = New System.Drawing.Size(115, 22)
        Me.Menu_TK_Del.Text = "削除"
        '
        'Menu_TK_Cpy
        '
        Me.Menu_TK_Cpy.Name = "Menu_TK_Cpy"
        Me.Menu_TK_Cpy.Size = New System.Drawing.Size(115, 22)
        Me.Menu_TK_Cpy.Text = "コピー"
        '
        'Menu_TK_Pst
        '
        Me.Menu_TK_Pst.Name = "Menu_TK_Pst"
        Me.Menu_TK_Pst.Size = New System.Drawing.Size(115, 22)
        Me.Menu_TK_Pst.Text = "貼り付け"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "check_off.png")
        Me.ImageList1.Images.SetKeyName(1, "check_onn.png")
        '
        'FrmM_OthGyk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 842)
        Me.Controls.Add(Me.Tab_C006)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_OthGyk"
        Me.Text = "FrmM_OthGyk"
        Me.Tab_C006.ResumeLayout(False)
        Me.Tab_P060.ResumeLayout(False)
        Me.GroupBox43.ResumeLayout(False)
        Me.Gpb_gm0605.ResumeLayout(False)
        Me.Gpb_gm0605.PerformLayout()
        Me.Gpb_gm0609.ResumeLayout(False)
        Me.Gpb_gm0609.PerformLayout()
        Me.Gpb_gm0602.ResumeLayout(False)
        Me.Pnl_gm0600.ResumeLayout(False)
        Me.Pnl_gm0600.PerformLayout()
        Me.Gpb_gm0603.ResumeLayout(False)
        Me.Gpb_gm0603.PerformLayout()
        Me.Gpb_gm0604.ResumeLayout(False)
        Me.Gpb_gm0604.PerformLayout()
        Me.Gpb_gm0600.ResumeLayout(False)
        Me.Gpb_gm0600.PerformLayout()
        CType(Me.GridofTKList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P061.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.Gpb_gm0606.ResumeLayout(False)
        Me.Gpb_gm0608.ResumeLayout(False)
        CType(Me.GridofDMN01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0607.ResumeLayout(False)
        CType(Me.GridofDMN00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P062.ResumeLayout(False)
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.Gpb_gm0610.ResumeLayout(False)
        Me.Gpb_gm0612.ResumeLayout(False)
        CType(Me.GridofDMN11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0611.ResumeLayout(False)
        CType(Me.GridofDMN10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

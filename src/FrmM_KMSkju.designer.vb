Partial Class FrmM_KMSkju
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmM_KMSkju))
        Me.Tab_C009 = New System.Windows.Forms.TabControl
        Me.Tab_P090 = New System.Windows.Forms.TabPage
        Me.Bt_Help0900 = New System.Windows.Forms.Button
        Me.Gpb_gm0902 = New System.Windows.Forms.GroupBox
        Me.Txt_gm0903 = New System.Windows.Forms.TextBox
        Me.Label326 = New System.Windows.Forms.Label
        Me.Txt_gm0902 = New System.Windows.Forms.TextBox
        Me.Label327 = New System.Windows.Forms.Label
        Me.Txt_gm0901 = New System.Windows.Forms.TextBox
        Me.Label328 = New System.Windows.Forms.Label
        Me.Txt_gm0900 = New System.Windows.Forms.TextBox
        Me.Label329 = New System.Windows.Forms.Label
        Me.Gpb_gm0900 = New System.Windows.Forms.GroupBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Lbl_gm0914 = New System.Windows.Forms.Label
        Me.Lbl_gm0913 = New System.Windows.Forms.Label
        Me.Lbl_gm0901 = New System.Windows.Forms.Label
        Me.Lbl_gm0912 = New System.Windows.Forms.Label
        Me.Lbl_gm0911 = New System.Windows.Forms.Label
        Me.Lbl_gm0903 = New System.Windows.Forms.Label
        Me.Lbl_gm0902 = New System.Windows.Forms.Label
        Me.Lbl_gm0906 = New System.Windows.Forms.Label
        Me.Lbl_gm0905 = New System.Windows.Forms.Label
        Me.Lbl_gm0918 = New System.Windows.Forms.Label
        Me.Lbl_gm0917 = New System.Windows.Forms.Label
        Me.Lbl_gm0916 = New System.Windows.Forms.Label
        Me.Lbl_gm0915 = New System.Windows.Forms.Label
        Me.Lbl_gm0910 = New System.Windows.Forms.Label
        Me.Lbl_gm0909 = New System.Windows.Forms.Label
        Me.Lbl_gm0908 = New System.Windows.Forms.Label
        Me.Lbl_gm0907 = New System.Windows.Forms.Label
        Me.Lbl_gm0904 = New System.Windows.Forms.Label
        Me.Lbl_gm0900 = New System.Windows.Forms.Label
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label331 = New System.Windows.Forms.Label
        Me.Label332 = New System.Windows.Forms.Label
        Me.Label333 = New System.Windows.Forms.Label
        Me.Label334 = New System.Windows.Forms.Label
        Me.Label335 = New System.Windows.Forms.Label
        Me.Label336 = New System.Windows.Forms.Label
        Me.Pnl_gm0919 = New System.Windows.Forms.Panel
        Me.Label657 = New System.Windows.Forms.Label
        Me.Btn_gmH006 = New System.Windows.Forms.Button
        Me.Btn_gmH005 = New System.Windows.Forms.Button
        Me.Btn_gmH004 = New System.Windows.Forms.Button
        Me.Btn_gmH003 = New System.Windows.Forms.Button
        Me.Btn_gmH002 = New System.Windows.Forms.Button
        Me.Btn_gmH001 = New System.Windows.Forms.Button
        Me.Btn_gmH000 = New System.Windows.Forms.Button
        Me.GridofCombi00 = New TALLALOR.AEC_GRID
        Me.Gpb_gm0901 = New System.Windows.Forms.GroupBox
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.Label434 = New System.Windows.Forms.Label
        Me.Label435 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Lbl_gm0934 = New System.Windows.Forms.Label
        Me.Lbl_gm0933 = New System.Windows.Forms.Label
        Me.Lbl_gm0921 = New System.Windows.Forms.Label
        Me.Lbl_gm0932 = New System.Windows.Forms.Label
        Me.Lbl_gm0931 = New System.Windows.Forms.Label
        Me.Lbl_gm0923 = New System.Windows.Forms.Label
        Me.Lbl_gm0922 = New System.Windows.Forms.Label
        Me.Lbl_gm0926 = New System.Windows.Forms.Label
        Me.Lbl_gm0925 = New System.Windows.Forms.Label
        Me.Lbl_gm0938 = New System.Windows.Forms.Label
        Me.Lbl_gm0937 = New System.Windows.Forms.Label
        Me.Lbl_gm0936 = New System.Windows.Forms.Label
        Me.Lbl_gm0935 = New System.Windows.Forms.Label
        Me.Lbl_gm0930 = New System.Windows.Forms.Label
        Me.Lbl_gm0929 = New System.Windows.Forms.Label
        Me.Lbl_gm0928 = New System.Windows.Forms.Label
        Me.Lbl_gm0927 = New System.Windows.Forms.Label
        Me.Lbl_gm0924 = New System.Windows.Forms.Label
        Me.Lbl_gm0920 = New System.Windows.Forms.Label
        Me.Pnl_gm0939 = New System.Windows.Forms.Panel
        Me.Label526 = New System.Windows.Forms.Label
        Me.Btn_gmH015 = New System.Windows.Forms.Button
        Me.Btn_gmH014 = New System.Windows.Forms.Button
        Me.Btn_gmH013 = New System.Windows.Forms.Button
        Me.Btn_gmH012 = New System.Windows.Forms.Button
        Me.Btn_gmH011 = New System.Windows.Forms.Button
        Me.Btn_gmH010 = New System.Windows.Forms.Button
        Me.GridofCombi01 = New TALLALOR.AEC_GRID
        Me.Tab_P091 = New System.Windows.Forms.TabPage
        Me.Bt_Help0901 = New System.Windows.Forms.Button
        Me.Gpb_gm0903 = New System.Windows.Forms.GroupBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label278 = New System.Windows.Forms.Label
        Me.Label292 = New System.Windows.Forms.Label
        Me.Label330 = New System.Windows.Forms.Label
        Me.Label337 = New System.Windows.Forms.Label
        Me.Label338 = New System.Windows.Forms.Label
        Me.Label339 = New System.Windows.Forms.Label
        Me.Label340 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Lbl_gm0954 = New System.Windows.Forms.Label
        Me.Lbl_gm0953 = New System.Windows.Forms.Label
        Me.Lbl_gm0941 = New System.Windows.Forms.Label
        Me.Lbl_gm0952 = New System.Windows.Forms.Label
        Me.Lbl_gm0951 = New System.Windows.Forms.Label
        Me.Lbl_gm0943 = New System.Windows.Forms.Label
        Me.Lbl_gm0942 = New System.Windows.Forms.Label
        Me.Lbl_gm0946 = New System.Windows.Forms.Label
        Me.Lbl_gm0945 = New System.Windows.Forms.Label
        Me.Lbl_gm0958 = New System.Windows.Forms.Label
        Me.Lbl_gm0957 = New System.Windows.Forms.Label
        Me.Lbl_gm0956 = New System.Windows.Forms.Label
        Me.Lbl_gm0955 = New System.Windows.Forms.Label
        Me.Lbl_gm0950 = New System.Windows.Forms.Label
        Me.Lbl_gm0949 = New System.Windows.Forms.Label
        Me.Lbl_gm0948 = New System.Windows.Forms.Label
        Me.Lbl_gm0947 = New System.Windows.Forms.Label
        Me.Lbl_gm0944 = New System.Windows.Forms.Label
        Me.Lbl_gm0940 = New System.Windows.Forms.Label
        Me.Pnl_gm0959 = New System.Windows.Forms.Panel
        Me.Label525 = New System.Windows.Forms.Label
        Me.Btn_gmH106 = New System.Windows.Forms.Button
        Me.Btn_gmH105 = New System.Windows.Forms.Button
        Me.Btn_gmH104 = New System.Windows.Forms.Button
        Me.Btn_gmH103 = New System.Windows.Forms.Button
        Me.Btn_gmH102 = New System.Windows.Forms.Button
        Me.Btn_gmH101 = New System.Windows.Forms.Button
        Me.Btn_gmH100 = New System.Windows.Forms.Button
        Me.GridofCombi10 = New TALLALOR.AEC_GRID
        Me.Gpb_gm0904 = New System.Windows.Forms.GroupBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label265 = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Lbl_gm0974 = New System.Windows.Forms.Label
        Me.Lbl_gm0973 = New System.Windows.Forms.Label
        Me.Lbl_gm0961 = New System.Windows.Forms.Label
        Me.Lbl_gm0972 = New System.Windows.Forms.Label
        Me.Lbl_gm0971 = New System.Windows.Forms.Label
        Me.Lbl_gm0963 = New System.Windows.Forms.Label
        Me.Lbl_gm0962 = New System.Windows.Forms.Label
        Me.Lbl_gm0966 = New System.Windows.Forms.Label
        Me.Lbl_gm0965 = New System.Windows.Forms.Label
        Me.Lbl_gm0978 = New System.Windows.Forms.Label
        Me.Lbl_gm0977 = New System.Windows.Forms.Label
        Me.Lbl_gm0976 = New System.Windows.Forms.Label
        Me.Lbl_gm0975 = New System.Windows.Forms.Label
        Me.Lbl_gm0970 = New System.Windows.Forms.Label
        Me.Lbl_gm0969 = New System.Windows.Forms.Label
        Me.Lbl_gm0968 = New System.Windows.Forms.Label
        Me.Lbl_gm0967 = New System.Windows.Forms.Label
        Me.Lbl_gm0964 = New System.Windows.Forms.Label
        Me.Lbl_gm0960 = New System.Windows.Forms.Label
        Me.Pnl_gm0979 = New System.Windows.Forms.Panel
        Me.Label527 = New System.Windows.Forms.Label
        Me.Btn_gmH115 = New System.Windows.Forms.Button
        Me.Btn_gmH114 = New System.Windows.Forms.Button
        Me.Btn_gmH113 = New System.Windows.Forms.Button
        Me.Btn_gmH112 = New System.Windows.Forms.Button
        Me.Btn_gmH111 = New System.Windows.Forms.Button
        Me.Btn_gmH110 = New System.Windows.Forms.Button
        Me.GridofCombi11 = New TALLALOR.AEC_GRID
        Me.Gpb_gm0905 = New System.Windows.Forms.GroupBox
        Me.Txt_gm0907 = New System.Windows.Forms.TextBox
        Me.Label306 = New System.Windows.Forms.Label
        Me.Txt_gm0906 = New System.Windows.Forms.TextBox
        Me.Label307 = New System.Windows.Forms.Label
        Me.Txt_gm0905 = New System.Windows.Forms.TextBox
        Me.Label308 = New System.Windows.Forms.Label
        Me.Txt_gm0904 = New System.Windows.Forms.TextBox
        Me.Label309 = New System.Windows.Forms.Label
        Me.Tab_P092 = New System.Windows.Forms.TabPage
        Me.Bt_Help0902 = New System.Windows.Forms.Button
        Me.Gpb_gm0907 = New System.Windows.Forms.GroupBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label280 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.Panel45 = New System.Windows.Forms.Panel
        Me.Label302 = New System.Windows.Forms.Label
        Me.GridofCmby1 = New TALLALOR.AEC_GRID
        Me.Gpb_gm0906 = New System.Windows.Forms.GroupBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label347 = New System.Windows.Forms.Label
        Me.Label343 = New System.Windows.Forms.Label
        Me.Label346 = New System.Windows.Forms.Label
        Me.Label345 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label341 = New System.Windows.Forms.Label
        Me.Label342 = New System.Windows.Forms.Label
        Me.Label344 = New System.Windows.Forms.Label
        Me.GridofCmby0 = New TALLALOR.AEC_GRID
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Tab_C009.SuspendLayout()
        Me.Tab_P090.SuspendLayout()
        Me.Gpb_gm0902.SuspendLayout()
        Me.Gpb_gm0900.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Pnl_gm0919.SuspendLayout()
        CType(Me.GridofCombi00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0901.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Pnl_gm0939.SuspendLayout()
        CType(Me.GridofCombi01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P091.SuspendLayout()
        Me.Gpb_gm0903.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Pnl_gm0959.SuspendLayout()
        CType(Me.GridofCombi10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0904.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Pnl_gm0979.SuspendLayout()
        CType(Me.GridofCombi11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0905.SuspendLayout()
        Me.Tab_P092.SuspendLayout()
        Me.Gpb_gm0907.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel45.SuspendLayout()
        CType(Me.GridofCmby1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0906.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.GridofCmby0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_C009
        '
        Me.Tab_C009.Controls.Add(Me.Tab_P090)
        Me.Tab_C009.Controls.Add(Me.Tab_P091)
        Me.Tab_C009.Controls.Add(Me.Tab_P092)
        Me.Tab_C009.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C009.Location = New System.Drawing.Point(61, 247)
        Me.Tab_C009.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C009.Name = "Tab_C009"
        Me.Tab_C009.SelectedIndex = 0
        Me.Tab_C009.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C009.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C009.TabIndex = 27
        '
        'Tab_P090
        '
        Me.Tab_P090.Controls.Add(Me.Bt_Help0900)
        Me.Tab_P090.Controls.Add(Me.Gpb_gm0902)
        Me.Tab_P090.Controls.Add(Me.Gpb_gm0900)
        Me.Tab_P090.Controls.Add(Me.Gpb_gm0901)
        Me.Tab_P090.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P090.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P090.Name = "Tab_P090"
        Me.Tab_P090.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P090.TabIndex = 2
        Me.Tab_P090.Text = "受梁"
        Me.Tab_P090.UseVisualStyleBackColor = True
        '
        'Bt_Help0900
        '
        Me.Bt_Help0900.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0900.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0900.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0900.Name = "Bt_Help0900"
        Me.Bt_Help0900.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0900.TabIndex = 21
        Me.Bt_Help0900.Text = "ヘルプ"
        Me.Bt_Help0900.UseVisualStyleBackColor = True
        '
        'Gpb_gm0902
        '
        Me.Gpb_gm0902.Controls.Add(Me.Txt_gm0903)
        Me.Gpb_gm0902.Controls.Add(Me.Label326)
        Me.Gpb_gm0902.Controls.Add(Me.Txt_gm0902)
        Me.Gpb_gm0902.Controls.Add(Me.Label327)
        Me.Gpb_gm0902.Controls.Add(Me.Txt_gm0901)
        Me.Gpb_gm0902.Controls.Add(Me.Label328)
        Me.Gpb_gm0902.Controls.Add(Me.Txt_gm0900)
        Me.Gpb_gm0902.Controls.Add(Me.Label329)
        Me.Gpb_gm0902.Location = New System.Drawing.Point(141, 482)
        Me.Gpb_gm0902.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0902.Name = "Gpb_gm0902"
        Me.Gpb_gm0902.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0902.Size = New System.Drawing.Size(781, 48)
        Me.Gpb_gm0902.TabIndex = 2
        Me.Gpb_gm0902.TabStop = False
        Me.Gpb_gm0902.Text = "断面力名称"
        '
        'Txt_gm0903
        '
        Me.Txt_gm0903.Location = New System.Drawing.Point(628, 18)
        Me.Txt_gm0903.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0903.Name = "Txt_gm0903"
        Me.Txt_gm0903.Size = New System.Drawing.Size(123, 22)
        Me.Txt_gm0903.TabIndex = 3
        Me.Txt_gm0903.TabStop = False
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Location = New System.Drawing.Point(581, 22)
        Me.Label326.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(44, 15)
        Me.Label326.TabIndex = 39
        Me.Label326.Text = "No.04"
        '
        'Txt_gm0902
        '
        Me.Txt_gm0902.Location = New System.Drawing.Point(438, 18)
        Me.Txt_gm0902.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0902.Name = "Txt_gm0902"
        Me.Txt_gm0902.Size = New System.Drawing.Size(123, 22)
        Me.Txt_gm0902.TabIndex = 2
        Me.Txt_gm0902.TabStop = False
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Location = New System.Drawing.Point(391, 22)
        Me.Label327.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(44, 15)
        Me.Label327.TabIndex = 37
        Me.Label327.Text = "No.03"
        '
        'Txt_gm0901
        '
        Me.Txt_gm0901.Location = New System.Drawing.Point(248, 18)
        Me.Txt_gm0901.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0901.Name = "Txt_gm0901"
        Me.Txt_gm0901.Size = New System.Drawing.Size(123, 22)
        Me.Txt_gm0901.TabIndex = 1
        Me.Txt_gm0901.TabStop = False
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(201, 22)
        Me.Label328.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(44, 15)
        Me.Label328.TabIndex = 35
        Me.Label328.Text = "No.02"
        '
        'Txt_gm0900
        '
        Me.Txt_gm0900.Location = New System.Drawing.Point(60, 18)
        Me.Txt_gm0900.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0900.Name = "Txt_gm0900"
        Me.Txt_gm0900.Size = New System.Drawing.Size(123, 22)
        Me.Txt_gm0900.TabIndex = 0
        Me.Txt_gm0900.TabStop = False
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(13, 22)
        Me.Label329.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(44, 15)
        Me.Label329.TabIndex = 33
        Me.Label329.Text = "No.01"
        '
        'Gpb_gm0900
        '
        Me.Gpb_gm0900.Controls.Add(Me.Panel7)
        Me.Gpb_gm0900.Controls.Add(Me.Panel25)
        Me.Gpb_gm0900.Controls.Add(Me.Pnl_gm0919)
        Me.Gpb_gm0900.Controls.Add(Me.GridofCombi00)
        Me.Gpb_gm0900.Location = New System.Drawing.Point(12, 16)
        Me.Gpb_gm0900.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0900.Name = "Gpb_gm0900"
        Me.Gpb_gm0900.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0900.Size = New System.Drawing.Size(911, 240)
        Me.Gpb_gm0900.TabIndex = 0
        Me.Gpb_gm0900.TabStop = False
        Me.Gpb_gm0900.Text = "終局限界"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Lbl_gm0914)
        Me.Panel7.Controls.Add(Me.Lbl_gm0913)
        Me.Panel7.Controls.Add(Me.Lbl_gm0901)
        Me.Panel7.Controls.Add(Me.Lbl_gm0912)
        Me.Panel7.Controls.Add(Me.Lbl_gm0911)
        Me.Panel7.Controls.Add(Me.Lbl_gm0903)
        Me.Panel7.Controls.Add(Me.Lbl_gm0902)
        Me.Panel7.Controls.Add(Me.Lbl_gm0906)
        Me.Panel7.Controls.Add(Me.Lbl_gm0905)
        Me.Panel7.Controls.Add(Me.Lbl_gm0918)
        Me.Panel7.Controls.Add(Me.Lbl_gm0917)
        Me.Panel7.Controls.Add(Me.Lbl_gm0916)
        Me.Panel7.Controls.Add(Me.Lbl_gm0915)
        Me.Panel7.Controls.Add(Me.Lbl_gm0910)
        Me.Panel7.Controls.Add(Me.Lbl_gm0909)
        Me.Panel7.Controls.Add(Me.Lbl_gm0908)
        Me.Panel7.Controls.Add(Me.Lbl_gm0907)
        Me.Panel7.Controls.Add(Me.Lbl_gm0904)
        Me.Panel7.Controls.Add(Me.Lbl_gm0900)
        Me.Panel7.Location = New System.Drawing.Point(85, 16)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(788, 51)
        Me.Panel7.TabIndex = 175
        '
        'Lbl_gm0914
        '
        Me.Lbl_gm0914.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0914.Location = New System.Drawing.Point(588, 3)
        Me.Lbl_gm0914.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0914.Name = "Lbl_gm0914"
        Me.Lbl_gm0914.Size = New System.Drawing.Size(197, 25)
        Me.Lbl_gm0914.TabIndex = 3
        Me.Lbl_gm0914.Text = "作用力"
        Me.Lbl_gm0914.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0913
        '
        Me.Lbl_gm0913.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0913.Location = New System.Drawing.Point(539, 3)
        Me.Lbl_gm0913.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0913.Name = "Lbl_gm0913"
        Me.Lbl_gm0913.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0913.TabIndex = 5
        Me.Lbl_gm0913.Text = "二次力"
        Me.Lbl_gm0913.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0901
        '
        Me.Lbl_gm0901.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0901.Location = New System.Drawing.Point(49, 3)
        Me.Lbl_gm0901.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0901.Name = "Lbl_gm0901"
        Me.Lbl_gm0901.Size = New System.Drawing.Size(99, 25)
        Me.Lbl_gm0901.TabIndex = 4
        Me.Lbl_gm0901.Text = "　載荷重"
        Me.Lbl_gm0901.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0912
        '
        Me.Lbl_gm0912.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0912.Location = New System.Drawing.Point(490, 27)
        Me.Lbl_gm0912.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0912.Name = "Lbl_gm0912"
        Me.Lbl_gm0912.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0912.TabIndex = 3
        Me.Lbl_gm0912.Text = "地震"
        Me.Lbl_gm0912.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0911
        '
        Me.Lbl_gm0911.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0911.Location = New System.Drawing.Point(441, 27)
        Me.Lbl_gm0911.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0911.Name = "Lbl_gm0911"
        Me.Lbl_gm0911.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0911.TabIndex = 3
        Me.Lbl_gm0911.Text = "永続"
        Me.Lbl_gm0911.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0903
        '
        Me.Lbl_gm0903.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0903.Location = New System.Drawing.Point(98, 27)
        Me.Lbl_gm0903.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0903.Name = "Lbl_gm0903"
        Me.Lbl_gm0903.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0903.TabIndex = 3
        Me.Lbl_gm0903.Text = "地震"
        Me.Lbl_gm0903.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0902
        '
        Me.Lbl_gm0902.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0902.Location = New System.Drawing.Point(49, 27)
        Me.Lbl_gm0902.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0902.Name = "Lbl_gm0902"
        Me.Lbl_gm0902.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0902.TabIndex = 3
        Me.Lbl_gm0902.Text = "永続"
        Me.Lbl_gm0902.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0906
        '
        Me.Lbl_gm0906.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0906.Location = New System.Drawing.Point(245, 3)
        Me.Lbl_gm0906.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0906.Name = "Lbl_gm0906"
        Me.Lbl_gm0906.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0906.TabIndex = 3
        Me.Lbl_gm0906.Text = "接岸力"
        Me.Lbl_gm0906.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0905
        '
        Me.Lbl_gm0905.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0905.Location = New System.Drawing.Point(196, 3)
        Me.Lbl_gm0905.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0905.Name = "Lbl_gm0905"
        Me.Lbl_gm0905.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0905.TabIndex = 3
        Me.Lbl_gm0905.Text = "牽引力"
        Me.Lbl_gm0905.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0918
        '
        Me.Lbl_gm0918.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0918.Location = New System.Drawing.Point(735, 27)
        Me.Lbl_gm0918.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0918.Name = "Lbl_gm0918"
        Me.Lbl_gm0918.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0918.TabIndex = 3
        Me.Lbl_gm0918.Text = "No.04"
        Me.Lbl_gm0918.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0917
        '
        Me.Lbl_gm0917.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0917.Location = New System.Drawing.Point(686, 27)
        Me.Lbl_gm0917.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0917.Name = "Lbl_gm0917"
        Me.Lbl_gm0917.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0917.TabIndex = 3
        Me.Lbl_gm0917.Text = "No.03"
        Me.Lbl_gm0917.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0916
        '
        Me.Lbl_gm0916.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0916.Location = New System.Drawing.Point(637, 27)
        Me.Lbl_gm0916.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0916.Name = "Lbl_gm0916"
        Me.Lbl_gm0916.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0916.TabIndex = 3
        Me.Lbl_gm0916.Text = "No.02"
        Me.Lbl_gm0916.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0915
        '
        Me.Lbl_gm0915.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0915.Location = New System.Drawing.Point(588, 27)
        Me.Lbl_gm0915.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0915.Name = "Lbl_gm0915"
        Me.Lbl_gm0915.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0915.TabIndex = 3
        Me.Lbl_gm0915.Text = "No.01"
        Me.Lbl_gm0915.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0910
        '
        Me.Lbl_gm0910.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0910.Location = New System.Drawing.Point(441, 3)
        Me.Lbl_gm0910.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0910.Name = "Lbl_gm0910"
        Me.Lbl_gm0910.Size = New System.Drawing.Size(99, 25)
        Me.Lbl_gm0910.TabIndex = 3
        Me.Lbl_gm0910.Text = "クレーン荷重"
        Me.Lbl_gm0910.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0909
        '
        Me.Lbl_gm0909.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0909.Location = New System.Drawing.Point(392, 3)
        Me.Lbl_gm0909.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0909.Name = "Lbl_gm0909"
        Me.Lbl_gm0909.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0909.TabIndex = 3
        Me.Lbl_gm0909.Text = "車両" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荷重"
        Me.Lbl_gm0909.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0908
        '
        Me.Lbl_gm0908.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0908.Location = New System.Drawing.Point(343, 3)
        Me.Lbl_gm0908.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0908.Name = "Lbl_gm0908"
        Me.Lbl_gm0908.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0908.TabIndex = 3
        Me.Lbl_gm0908.Text = "風" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荷重"
        Me.Lbl_gm0908.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0907
        '
        Me.Lbl_gm0907.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0907.Location = New System.Drawing.Point(294, 3)
        Me.Lbl_gm0907.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0907.Name = "Lbl_gm0907"
        Me.Lbl_gm0907.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0907.TabIndex = 3
        Me.Lbl_gm0907.Text = "地震力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lbl_gm0907.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0904
        '
        Me.Lbl_gm0904.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0904.Location = New System.Drawing.Point(147, 3)
        Me.Lbl_gm0904.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0904.Name = "Lbl_gm0904"
        Me.Lbl_gm0904.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0904.TabIndex = 3
        Me.Lbl_gm0904.Text = "揚圧力"
        Me.Lbl_gm0904.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0900
        '
        Me.Lbl_gm0900.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0900.Location = New System.Drawing.Point(0, 3)
        Me.Lbl_gm0900.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0900.Name = "Lbl_gm0900"
        Me.Lbl_gm0900.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0900.TabIndex = 3
        Me.Lbl_gm0900.Text = "自重"
        Me.Lbl_gm0900.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Label261)
        Me.Panel25.Controls.Add(Me.Label331)
        Me.Panel25.Controls.Add(Me.Label332)
        Me.Panel25.Controls.Add(Me.Label333)
        Me.Panel25.Controls.Add(Me.Label334)
        Me.Panel25.Controls.Add(Me.Label335)
        Me.Panel25.Controls.Add(Me.Label336)
        Me.Panel25.Location = New System.Drawing.Point(10, 66)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(76, 154)
        Me.Panel25.TabIndex = 173
        '
        'Label261
        '
        Me.Label261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label261.Location = New System.Drawing.Point(5, 0)
        Me.Label261.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(71, 22)
        Me.Label261.TabIndex = 3
        Me.Label261.Text = "Case-1"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label331
        '
        Me.Label331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label331.Location = New System.Drawing.Point(5, 126)
        Me.Label331.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(71, 22)
        Me.Label331.TabIndex = 3
        Me.Label331.Text = "Case-7"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label332
        '
        Me.Label332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label332.Location = New System.Drawing.Point(5, 21)
        Me.Label332.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(71, 22)
        Me.Label332.TabIndex = 3
        Me.Label332.Text = "Case-2"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label333
        '
        Me.Label333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label333.Location = New System.Drawing.Point(5, 105)
        Me.Label333.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(71, 22)
        Me.Label333.TabIndex = 3
        Me.Label333.Text = "Case-6"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label334
        '
        Me.Label334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label334.Location = New System.Drawing.Point(5, 42)
        Me.Label334.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(71, 22)
        Me.Label334.TabIndex = 3
        Me.Label334.Text = "Case-3"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label335
        '
        Me.Label335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label335.Location = New System.Drawing.Point(5, 84)
        Me.Label335.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(71, 22)
        Me.Label335.TabIndex = 3
        Me.Label335.Text = "Case-5"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label336
        '
        Me.Label336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label336.Location = New System.Drawing.Point(5, 63)
        Me.Label336.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(71, 22)
        Me.Label336.TabIndex = 3
        Me.Label336.Text = "Case-4"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm0919
        '
        Me.Pnl_gm0919.Controls.Add(Me.Label657)
        Me.Pnl_gm0919.Controls.Add(Me.Btn_gmH006)
        Me.Pnl_gm0919.Controls.Add(Me.Btn_gmH005)
        Me.Pnl_gm0919.Controls.Add(Me.Btn_gmH004)
        Me.Pnl_gm0919.Controls.Add(Me.Btn_gmH003)
        Me.Pnl_gm0919.Controls.Add(Me.Btn_gmH002)
        Me.Pnl_gm0919.Controls.Add(Me.Btn_gmH001)
        Me.Pnl_gm0919.Controls.Add(Me.Btn_gmH000)
        Me.Pnl_gm0919.Location = New System.Drawing.Point(873, 19)
        Me.Pnl_gm0919.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0919.Name = "Pnl_gm0919"
        Me.Pnl_gm0919.Size = New System.Drawing.Size(37, 198)
        Me.Pnl_gm0919.TabIndex = 1
        '
        'Label657
        '
        Me.Label657.Location = New System.Drawing.Point(7, 2)
        Me.Label657.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(17, 45)
        Me.Label657.TabIndex = 150
        Me.Label657.Text = "削除▼"
        '
        'Btn_gmH006
        '
        Me.Btn_gmH006.Location = New System.Drawing.Point(3, 174)
        Me.Btn_gmH006.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH006.Name = "Btn_gmH006"
        Me.Btn_gmH006.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH006.TabIndex = 6
        Me.Btn_gmH006.UseVisualStyleBackColor = True
        '
        'Btn_gmH005
        '
        Me.Btn_gmH005.Location = New System.Drawing.Point(3, 153)
        Me.Btn_gmH005.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH005.Name = "Btn_gmH005"
        Me.Btn_gmH005.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH005.TabIndex = 5
        Me.Btn_gmH005.UseVisualStyleBackColor = True
        '
        'Btn_gmH004
        '
        Me.Btn_gmH004.Location = New System.Drawing.Point(3, 132)
        Me.Btn_gmH004.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH004.Name = "Btn_gmH004"
        Me.Btn_gmH004.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH004.TabIndex = 4
        Me.Btn_gmH004.UseVisualStyleBackColor = True
        '
        'Btn_gmH003
        '
        Me.Btn_gmH003.Location = New System.Drawing.Point(3, 111)
        Me.Btn_gmH003.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH003.Name = "Btn_gmH003"
        Me.Btn_gmH003.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH003.TabIndex = 3
        Me.Btn_gmH003.UseVisualStyleBackColor = True
        '
        'Btn_gmH002
        '
        Me.Btn_gmH002.Location = New System.Drawing.Point(3, 90)
        Me.Btn_gmH002.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH002.Name = "Btn_gmH002"
        Me.Btn_gmH002.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH002.TabIndex = 2
        Me.Btn_gmH002.UseVisualStyleBackColor = True
        '
        'Btn_gmH001
        '
        Me.Btn_gmH001.Location = New System.Drawing.Point(3, 69)
        Me.Btn_gmH001.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH001.Name = "Btn_gmH001"
        Me.Btn_gmH001.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH001.TabIndex = 1
        Me.Btn_gmH001.UseVisualStyleBackColor = True
        '
        'Btn_gmH000
        '
        Me.Btn_gmH000.Location = New System.Drawing.Point(3, 48)
        Me.Btn_gmH000.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH000.Name = "Btn_gmH000"
        Me.Btn_gmH000.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH000.TabIndex = 0
        Me.Btn_gmH000.UseVisualStyleBackColor = True
        '
        'GridofCombi00
        '
        Me.GridofCombi00.AEC_Cell_Col_Flg = True
        Me.GridofCombi00.AEC_Cell_EditFlg = True
        Me.GridofCombi00.AEC_Cell_MAX_Value = 0
        Me.GridofCombi00.AEC_Cell_MIN_Value = 0
        Me.GridofCombi00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofCombi00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofCombi00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofCombi00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofCombi00.AEC_EnterFlg = False
        Me.GridofCombi00.AEC_GridName = ""
        Me.GridofCombi00.AEC_Gyo_CFlg = False
        Me.GridofCombi00.AEC_Gyo_Nmax = 0
        Me.GridofCombi00.AEC_HelpMsgCtl = Nothing
        Me.GridofCombi00.AEC_HelpMsgFlag = False
        Me.GridofCombi00.Aec_Img_Click_Flg = True
        Me.GridofCombi00.AEC_Img_Enb_Change = 0
        Me.GridofCombi00.AEC_KeyCmdDelFlg = False
        Me.GridofCombi00.AEC_LeaveEv_Flg = 0
        Me.GridofCombi00.AEC_LineMenuFlag = False
        Me.GridofCombi00.AEC_LineNoFlag = False
        Me.GridofCombi00.AEC_ReadOnly_Flg = False
        Me.GridofCombi00.AEC_RowCount = 0
        Me.GridofCombi00.AEC_SelectCellColor_Flg = False
        Me.GridofCombi00.AEC_Txt_Enb_Change = 0
        Me.GridofCombi00.AllowUserToAddRows = False
        Me.GridofCombi00.AllowUserToDeleteRows = False
        Me.GridofCombi00.AllowUserToResizeColumns = False
        Me.GridofCombi00.AllowUserToResizeRows = False
        Me.GridofCombi00.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofCombi00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCombi00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofCombi00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofCombi00.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofCombi00.Location = New System.Drawing.Point(85, 66)
        Me.GridofCombi00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofCombi00.Name = "GridofCombi00"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCombi00.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofCombi00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofCombi00.RowTemplate.Height = 18
        Me.GridofCombi00.ShowCellToolTips = False
        Me.GridofCombi00.Size = New System.Drawing.Size(785, 148)
        Me.GridofCombi00.StandardTab = True
        Me.GridofCombi00.TabIndex = 0
        '
        'Gpb_gm0901
        '
        Me.Gpb_gm0901.Controls.Add(Me.Panel29)
        Me.Gpb_gm0901.Controls.Add(Me.Panel6)
        Me.Gpb_gm0901.Controls.Add(Me.Pnl_gm0939)
        Me.Gpb_gm0901.Controls.Add(Me.GridofCombi01)
        Me.Gpb_gm0901.Location = New System.Drawing.Point(12, 259)
        Me.Gpb_gm0901.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0901.Name = "Gpb_gm0901"
        Me.Gpb_gm0901.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0901.Size = New System.Drawing.Size(911, 218)
        Me.Gpb_gm0901.TabIndex = 1
        Me.Gpb_gm0901.TabStop = False
        Me.Gpb_gm0901.Text = "使用限界"
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.Label185)
        Me.Panel29.Controls.Add(Me.Label279)
        Me.Panel29.Controls.Add(Me.Label281)
        Me.Panel29.Controls.Add(Me.Label291)
        Me.Panel29.Controls.Add(Me.Label434)
        Me.Panel29.Controls.Add(Me.Label435)
        Me.Panel29.Location = New System.Drawing.Point(10, 66)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(76, 135)
        Me.Panel29.TabIndex = 264
        '
        'Label185
        '
        Me.Label185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label185.Location = New System.Drawing.Point(5, 0)
        Me.Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(71, 22)
        Me.Label185.TabIndex = 3
        Me.Label185.Text = "Case-1"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label279
        '
        Me.Label279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label279.Location = New System.Drawing.Point(5, 21)
        Me.Label279.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(71, 22)
        Me.Label279.TabIndex = 3
        Me.Label279.Text = "Case-2"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label281
        '
        Me.Label281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label281.Location = New System.Drawing.Point(5, 105)
        Me.Label281.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(71, 22)
        Me.Label281.TabIndex = 3
        Me.Label281.Text = "Case-6"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label291
        '
        Me.Label291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label291.Location = New System.Drawing.Point(5, 42)
        Me.Label291.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(71, 22)
        Me.Label291.TabIndex = 3
        Me.Label291.Text = "Case-3"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label434
        '
        Me.Label434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label434.Location = New System.Drawing.Point(5, 84)
        Me.Label434.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(71, 22)
        Me.Label434.TabIndex = 3
        Me.Label434.Text = "Case-5"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label435
        '
        Me.Label435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label435.Location = New System.Drawing.Point(5, 63)
        Me.Label435.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(71, 22)
        Me.Label435.TabIndex = 3
        Me.Label435.Text = "Case-4"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Lbl_gm0934)
        Me.Panel6.Controls.Add(Me.Lbl_gm0933)
        Me.Panel6.Controls.Add(Me.Lbl_gm0921)
        Me.Panel6.Controls.Add(Me.Lbl_gm0932)
        Me.Panel6.Controls.Add(Me.Lbl_gm0931)
        Me.Panel6.Controls.Add(Me.Lbl_gm0923)
        Me.Panel6.Controls.Add(Me.Lbl_gm0922)
        Me.Panel6.Controls.Add(Me.Lbl_gm0926)
        Me.Panel6.Controls.Add(Me.Lbl_gm0925)
        Me.Panel6.Controls.Add(Me.Lbl_gm0938)
        Me.Panel6.Controls.Add(Me.Lbl_gm0937)
        Me.Panel6.Controls.Add(Me.Lbl_gm0936)
        Me.Panel6.Controls.Add(Me.Lbl_gm0935)
        Me.Panel6.Controls.Add(Me.Lbl_gm0930)
        Me.Panel6.Controls.Add(Me.Lbl_gm0929)
        Me.Panel6.Controls.Add(Me.Lbl_gm0928)
        Me.Panel6.Controls.Add(Me.Lbl_gm0927)
        Me.Panel6.Controls.Add(Me.Lbl_gm0924)
        Me.Panel6.Controls.Add(Me.Lbl_gm0920)
        Me.Panel6.Location = New System.Drawing.Point(85, 16)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(788, 51)
        Me.Panel6.TabIndex = 263
        '
        'Lbl_gm0934
        '
        Me.Lbl_gm0934.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0934.Location = New System.Drawing.Point(588, 3)
        Me.Lbl_gm0934.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0934.Name = "Lbl_gm0934"
        Me.Lbl_gm0934.Size = New System.Drawing.Size(197, 25)
        Me.Lbl_gm0934.TabIndex = 3
        Me.Lbl_gm0934.Text = "作用力"
        Me.Lbl_gm0934.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0933
        '
        Me.Lbl_gm0933.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0933.Location = New System.Drawing.Point(539, 3)
        Me.Lbl_gm0933.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0933.Name = "Lbl_gm0933"
        Me.Lbl_gm0933.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0933.TabIndex = 5
        Me.Lbl_gm0933.Text = "二次力"
        Me.Lbl_gm0933.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0921
        '
        Me.Lbl_gm0921.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0921.Location = New System.Drawing.Point(49, 3)
        Me.Lbl_gm0921.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0921.Name = "Lbl_gm0921"
        Me.Lbl_gm0921.Size = New System.Drawing.Size(99, 25)
        Me.Lbl_gm0921.TabIndex = 4
        Me.Lbl_gm0921.Text = "　載荷重"
        Me.Lbl_gm0921.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0932
        '
        Me.Lbl_gm0932.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0932.Location = New System.Drawing.Point(490, 27)
        Me.Lbl_gm0932.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0932.Name = "Lbl_gm0932"
        Me.Lbl_gm0932.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0932.TabIndex = 3
        Me.Lbl_gm0932.Text = "地震"
        Me.Lbl_gm0932.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0931
        '
        Me.Lbl_gm0931.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0931.Location = New System.Drawing.Point(441, 27)
        Me.Lbl_gm0931.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0931.Name = "Lbl_gm0931"
        Me.Lbl_gm0931.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0931.TabIndex = 3
        Me.Lbl_gm0931.Text = "永続"
        Me.Lbl_gm0931.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0923
        '
        Me.Lbl_gm0923.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0923.Location = New System.Drawing.Point(98, 27)
        Me.Lbl_gm0923.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0923.Name = "Lbl_gm0923"
        Me.Lbl_gm0923.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0923.TabIndex = 3
        Me.Lbl_gm0923.Text = "地震"
        Me.Lbl_gm0923.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0922
        '
        Me.Lbl_gm0922.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0922.Location = New System.Drawing.Point(49, 27)
        Me.Lbl_gm0922.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0922.Name = "Lbl_gm0922"
        Me.Lbl_gm0922.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0922.TabIndex = 3
        Me.Lbl_gm0922.Text = "永続"
        Me.Lbl_gm0922.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0926
        '
        Me.Lbl_gm0926.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0926.Location = New System.Drawing.Point(245, 3)
        Me.Lbl_gm0926.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0926.Name = "Lbl_gm0926"
        Me.Lbl_gm0926.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0926.TabIndex = 3
        Me.Lbl_gm0926.Text = "接岸力"
        Me.Lbl_gm0926.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0925
        '
        Me.Lbl_gm0925.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0925.Location = New System.Drawing.Point(196, 3)
        Me.Lbl_gm0925.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0925.Name = "Lbl_gm0925"
        Me.Lbl_gm0925.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0925.TabIndex = 3
        Me.Lbl_gm0925.Text = "牽引力"
        Me.Lbl_gm0925.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0938
        '
        Me.Lbl_gm0938.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0938.Location = New System.Drawing.Point(735, 27)
        Me.Lbl_gm0938.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0938.Name = "Lbl_gm0938"
        Me.Lbl_gm0938.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0938.TabIndex = 3
        Me.Lbl_gm0938.Text = "No.04"
        Me.Lbl_gm0938.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0937
        '
        Me.Lbl_gm0937.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0937.Location = New System.Drawing.Point(686, 27)
        Me.Lbl_gm0937.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0937.Name = "Lbl_gm0937"
        Me.Lbl_gm0937.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0937.TabIndex = 3
        Me.Lbl_gm0937.Text = "No.03"
        Me.Lbl_gm0937.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0936
        '
        Me.Lbl_gm0936.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0936.Location = New System.Drawing.Point(637, 27)
        Me.Lbl_gm0936.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0936.Name = "Lbl_gm0936"
        Me.Lbl_gm0936.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0936.TabIndex = 3
        Me.Lbl_gm0936.Text = "No.02"
        Me.Lbl_gm0936.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0935
        '
        Me.Lbl_gm0935.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0935.Location = New System.Drawing.Point(588, 27)
        Me.Lbl_gm0935.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0935.Name = "Lbl_gm0935"
        Me.Lbl_gm0935.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0935.TabIndex = 3
        Me.Lbl_gm0935.Text = "No.01"
        Me.Lbl_gm0935.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0930
        '
        Me.Lbl_gm0930.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0930.Location = New System.Drawing.Point(441, 3)
        Me.Lbl_gm0930.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0930.Name = "Lbl_gm0930"
        Me.Lbl_gm0930.Size = New System.Drawing.Size(99, 25)
        Me.Lbl_gm0930.TabIndex = 3
        Me.Lbl_gm0930.Text = "クレーン荷重"
        Me.Lbl_gm0930.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0929
        '
        Me.Lbl_gm0929.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0929.Location = New System.Drawing.Point(392, 3)
        Me.Lbl_gm0929.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0929.Name = "Lbl_gm0929"
        Me.Lbl_gm0929.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0929.TabIndex = 3
        Me.Lbl_gm0929.Text = "車両" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荷重"
        Me.Lbl_gm0929.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0928
        '
        Me.Lbl_gm0928.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0928.Location = New System.Drawing.Point(343, 3)
        Me.Lbl_gm0928.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0928.Name = "Lbl_gm0928"
        Me.Lbl_gm0928.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0928.TabIndex = 3
        Me.Lbl_gm0928.Text = "風" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荷重"
        Me.Lbl_gm0928.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0927
        '
        Me.Lbl_gm0927.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0927.Location = New System.Drawing.Point(294, 3)
        Me.Lbl_gm0927.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0927.Name = "Lbl_gm0927"
        Me.Lbl_gm0927.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0927.TabIndex = 3
        Me.Lbl_gm0927.Text = "地震力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lbl_gm0927.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0924
        '
        Me.Lbl_gm0924.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0924.Location = New System.Drawing.Point(147, 3)
        Me.Lbl_gm0924.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0924.Name = "Lbl_gm0924"
        Me.Lbl_gm0924.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0924.TabIndex = 3
        Me.Lbl_gm0924.Text = "揚圧力"
        Me.Lbl_gm0924.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0920
        '
        Me.Lbl_gm0920.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0920.Location = New System.Drawing.Point(0, 3)
        Me.Lbl_gm0920.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0920.Name = "Lbl_gm0920"
        Me.Lbl_gm0920.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0920.TabIndex = 3
        Me.Lbl_gm0920.Text = "自重"
        Me.Lbl_gm0920.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm0939
        '
        Me.Pnl_gm0939.Controls.Add(Me.Label526)
        Me.Pnl_gm0939.Controls.Add(Me.Btn_gmH015)
        Me.Pnl_gm0939.Controls.Add(Me.Btn_gmH014)
        Me.Pnl_gm0939.Controls.Add(Me.Btn_gmH013)
        Me.Pnl_gm0939.Controls.Add(Me.Btn_gmH012)
        Me.Pnl_gm0939.Controls.Add(Me.Btn_gmH011)
        Me.Pnl_gm0939.Controls.Add(Me.Btn_gmH010)
        Me.Pnl_gm0939.Location = New System.Drawing.Point(873, 19)
        Me.Pnl_gm0939.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0939.Name = "Pnl_gm0939"
        Me.Pnl_gm0939.Size = New System.Drawing.Size(37, 177)
        Me.Pnl_gm0939.TabIndex = 1
        '
        'Label526
        '
        Me.Label526.Location = New System.Drawing.Point(7, 2)
        Me.Label526.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(17, 45)
        Me.Label526.TabIndex = 150
        Me.Label526.Text = "削除▼"
        '
        'Btn_gmH015
        '
        Me.Btn_gmH015.Location = New System.Drawing.Point(3, 153)
        Me.Btn_gmH015.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH015.Name = "Btn_gmH015"
        Me.Btn_gmH015.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH015.TabIndex = 5
        Me.Btn_gmH015.UseVisualStyleBackColor = True
        '
        'Btn_gmH014
        '
        Me.Btn_gmH014.Location = New System.Drawing.Point(3, 132)
        Me.Btn_gmH014.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH014.Name = "Btn_gmH014"
        Me.Btn_gmH014.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH014.TabIndex = 4
        Me.Btn_gmH014.UseVisualStyleBackColor = True
        '
        'Btn_gmH013
        '
        Me.Btn_gmH013.Location = New System.Drawing.Point(3, 111)
        Me.Btn_gmH013.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH013.Name = "Btn_gmH013"
        Me.Btn_gmH013.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH013.TabIndex = 3
        Me.Btn_gmH013.UseVisualStyleBackColor = True
        '
        'Btn_gmH012
        '
        Me.Btn_gmH012.Location = New System.Drawing.Point(3, 90)
        Me.Btn_gmH012.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH012.Name = "Btn_gmH012"
        Me.Btn_gmH012.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH012.TabIndex = 2
        Me.Btn_gmH012.UseVisualStyleBackColor = True
        '
        'Btn_gmH011
        '
        Me.Btn_gmH011.Location = New System.Drawing.Point(3, 69)
        Me.Btn_gmH011.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH011.Name = "Btn_gmH011"
        Me.Btn_gmH011.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH011.TabIndex = 1
        Me.Btn_gmH011.UseVisualStyleBackColor = True
        '
        'Btn_gmH010
        '
        Me.Btn_gmH010.Location = New System.Drawing.Point(3, 48)
        Me.Btn_gmH010.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH010.Name = "Btn_gmH010"
        Me.Btn_gmH010.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH010.TabIndex = 0
        Me.Btn_gmH010.UseVisualStyleBackColor = True
        '
        'GridofCombi01
        '
        Me.GridofCombi01.AEC_Cell_Col_Flg = True
        Me.GridofCombi01.AEC_Cell_EditFlg = True
        Me.GridofCombi01.AEC_Cell_MAX_Value = 0
        Me.GridofCombi01.AEC_Cell_MIN_Value = 0
        Me.GridofCombi01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofCombi01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofCombi01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofCombi01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofCombi01.AEC_EnterFlg = False
        Me.GridofCombi01.AEC_GridName = ""
        Me.GridofCombi01.AEC_Gyo_CFlg = False
        Me.GridofCombi01.AEC_Gyo_Nmax = 0
        Me.GridofCombi01.AEC_HelpMsgCtl = Nothing
        Me.GridofCombi01.AEC_HelpMsgFlag = False
        Me.GridofCombi01.Aec_Img_Click_Flg = True
        Me.GridofCombi01.AEC_Img_Enb_Change = 0
        Me.GridofCombi01.AEC_KeyCmdDelFlg = False
        Me.GridofCombi01.AEC_LeaveEv_Flg = 0
        Me.GridofCombi01.AEC_LineMenuFlag = False
        Me.GridofCombi01.AEC_LineNoFlag = False
        Me.GridofCombi01.AEC_ReadOnly_Flg = False
        Me.GridofCombi01.AEC_RowCount = 0
        Me.GridofCombi01.AEC_SelectCellColor_Flg = False
        Me.GridofCombi01.AEC_Txt_Enb_Change = 0
        Me.GridofCombi01.AllowUserToAddRows = False
        Me.GridofCombi01.AllowUserToDeleteRows = False
        Me.GridofCombi01.AllowUserToResizeColumns = False
        Me.GridofCombi01.AllowUserToResizeRows = False
        Me.GridofCombi01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofCombi01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCombi01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofCombi01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofCombi01.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofCombi01.Location = New System.Drawing.Point(85, 66)
        Me.GridofCombi01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofCombi01.Name = "GridofCombi01"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCombi01.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.GridofCombi01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofCombi01.RowTemplate.Height = 18
        Me.GridofCombi01.ShowCellToolTips = False
        Me.GridofCombi01.Size = New System.Drawing.Size(785, 127)
        Me.GridofCombi01.StandardTab = True
        Me.GridofCombi01.TabIndex = 0
        '
        'Tab_P091
        '
        Me.Tab_P091.Controls.Add(Me.Bt_Help0901)
        Me.Tab_P091.Controls.Add(Me.Gpb_gm0903)
        Me.Tab_P091.Controls.Add(Me.Gpb_gm0904)
        Me.Tab_P091.Controls.Add(Me.Gpb_gm0905)
        Me.Tab_P091.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P091.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P091.Name = "Tab_P091"
        Me.Tab_P091.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P091.TabIndex = 2
        Me.Tab_P091.Text = "主桁"
        Me.Tab_P091.UseVisualStyleBackColor = True
        '
        'Bt_Help0901
        '
        Me.Bt_Help0901.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0901.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0901.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0901.Name = "Bt_Help0901"
        Me.Bt_Help0901.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0901.TabIndex = 21
        Me.Bt_Help0901.Text = "ヘルプ"
        Me.Bt_Help0901.UseVisualStyleBackColor = True
        '
        'Gpb_gm0903
        '
        Me.Gpb_gm0903.Controls.Add(Me.Panel11)
        Me.Gpb_gm0903.Controls.Add(Me.Panel8)
        Me.Gpb_gm0903.Controls.Add(Me.Pnl_gm0959)
        Me.Gpb_gm0903.Controls.Add(Me.GridofCombi10)
        Me.Gpb_gm0903.Location = New System.Drawing.Point(12, 16)
        Me.Gpb_gm0903.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0903.Name = "Gpb_gm0903"
        Me.Gpb_gm0903.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0903.Size = New System.Drawing.Size(911, 240)
        Me.Gpb_gm0903.TabIndex = 0
        Me.Gpb_gm0903.TabStop = False
        Me.Gpb_gm0903.Text = "終局限界"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label278)
        Me.Panel11.Controls.Add(Me.Label292)
        Me.Panel11.Controls.Add(Me.Label330)
        Me.Panel11.Controls.Add(Me.Label337)
        Me.Panel11.Controls.Add(Me.Label338)
        Me.Panel11.Controls.Add(Me.Label339)
        Me.Panel11.Controls.Add(Me.Label340)
        Me.Panel11.Location = New System.Drawing.Point(10, 66)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(76, 154)
        Me.Panel11.TabIndex = 177
        '
        'Label278
        '
        Me.Label278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label278.Location = New System.Drawing.Point(5, 0)
        Me.Label278.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(71, 22)
        Me.Label278.TabIndex = 3
        Me.Label278.Text = "Case-1"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label292
        '
        Me.Label292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label292.Location = New System.Drawing.Point(5, 126)
        Me.Label292.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(71, 22)
        Me.Label292.TabIndex = 3
        Me.Label292.Text = "Case-7"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label330
        '
        Me.Label330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label330.Location = New System.Drawing.Point(5, 21)
        Me.Label330.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(71, 22)
        Me.Label330.TabIndex = 3
        Me.Label330.Text = "Case-2"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label337
        '
        Me.Label337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label337.Location = New System.Drawing.Point(5, 105)
        Me.Label337.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(71, 22)
        Me.Label337.TabIndex = 3
        Me.Label337.Text = "Case-6"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label338
        '
        Me.Label338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label338.Location = New System.Drawing.Point(5, 42)
        Me.Label338.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(71, 22)
        Me.Label338.TabIndex = 3
        Me.Label338.Text = "Case-3"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label339
        '
        Me.Label339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label339.Location = New System.Drawing.Point(5, 84)
        Me.Label339.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(71, 22)
        Me.Label339.TabIndex = 3
        Me.Label339.Text = "Case-5"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label340
        '
        Me.Label340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label340.Location = New System.Drawing.Point(5, 63)
        Me.Label340.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(71, 22)
        Me.Label340.TabIndex = 3
        Me.Label340.Text = "Case-4"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Lbl_gm0954)
        Me.Panel8.Controls.Add(Me.Lbl_gm0953)
        Me.Panel8.Controls.Add(Me.Lbl_gm0941)
        Me.Panel8.Controls.Add(Me.Lbl_gm0952)
        Me.Panel8.Controls.Add(Me.Lbl_gm0951)
        Me.Panel8.Controls.Add(Me.Lbl_gm0943)
        Me.Panel8.Controls.Add(Me.Lbl_gm0942)
        Me.Panel8.Controls.Add(Me.Lbl_gm0946)
        Me.Panel8.Controls.Add(Me.Lbl_gm0945)
        Me.Panel8.Controls.Add(Me.Lbl_gm0958)
        Me.Panel8.Controls.Add(Me.Lbl_gm0957)
        Me.Panel8.Controls.Add(Me.Lbl_gm0956)
        Me.Panel8.Controls.Add(Me.Lbl_gm0955)
        Me.Panel8.Controls.Add(Me.Lbl_gm0950)
        Me.Panel8.Controls.Add(Me.Lbl_gm0949)
        Me.Panel8.Controls.Add(Me.Lbl_gm0948)
        Me.Panel8.Controls.Add(Me.Lbl_gm0947)
        Me.Panel8.Controls.Add(Me.Lbl_gm0944)
        Me.Panel8.Controls.Add(Me.Lbl_gm0940)
        Me.Panel8.Location = New System.Drawing.Point(85, 16)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(788, 51)
        Me.Panel8.TabIndex = 176
        '
        'Lbl_gm0954
        '
        Me.Lbl_gm0954.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0954.Location = New System.Drawing.Point(588, 3)
        Me.Lbl_gm0954.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0954.Name = "Lbl_gm0954"
        Me.Lbl_gm0954.Size = New System.Drawing.Size(197, 25)
        Me.Lbl_gm0954.TabIndex = 3
        Me.Lbl_gm0954.Text = "作用力"
        Me.Lbl_gm0954.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0953
        '
        Me.Lbl_gm0953.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0953.Location = New System.Drawing.Point(539, 3)
        Me.Lbl_gm0953.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0953.Name = "Lbl_gm0953"
        Me.Lbl_gm0953.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0953.TabIndex = 5
        Me.Lbl_gm0953.Text = "二次力"
        Me.Lbl_gm0953.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0941
        '
        Me.Lbl_gm0941.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0941.Location = New System.Drawing.Point(49, 3)
        Me.Lbl_gm0941.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0941.Name = "Lbl_gm0941"
        Me.Lbl_gm0941.Size = New System.Drawing.Size(99, 25)
        Me.Lbl_gm0941.TabIndex = 4
        Me.Lbl_gm0941.Text = "　載荷重"
        Me.Lbl_gm0941.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0952
        '
        Me.Lbl_gm0952.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0952.Location = New System.Drawing.Point(490, 27)
        Me.Lbl_gm0952.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0952.Name = "Lbl_gm0952"
        Me.Lbl_gm0952.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0952.TabIndex = 3
        Me.Lbl_gm0952.Text = "地震"
        Me.Lbl_gm0952.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0951
        '
        Me.Lbl_gm0951.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0951.Location = New System.Drawing.Point(441, 27)
        Me.Lbl_gm0951.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0951.Name = "Lbl_gm0951"
        Me.Lbl_gm0951.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0951.TabIndex = 3
        Me.Lbl_gm0951.Text = "永続"
        Me.Lbl_gm0951.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0943
        '
        Me.Lbl_gm0943.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0943.Location = New System.Drawing.Point(98, 27)
        Me.Lbl_gm0943.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0943.Name = "Lbl_gm0943"
        Me.Lbl_gm0943.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0943.TabIndex = 3
        Me.Lbl_gm0943.Text = "地震"
        Me.Lbl_gm0943.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0942
        '
        Me.Lbl_gm0942.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0942.Location = New System.Drawing.Point(49, 27)
        Me.Lbl_gm0942.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0942.Name = "Lbl_gm0942"
        Me.Lbl_gm0942.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0942.TabIndex = 3
        Me.Lbl_gm0942.Text = "永続"
        Me.Lbl_gm0942.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0946
        '
        Me.Lbl_gm0946.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0946.Location = New System.Drawing.Point(245, 3)
        Me.Lbl_gm0946.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0946.Name = "Lbl_gm0946"
        Me.Lbl_gm0946.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0946.TabIndex = 3
        Me.Lbl_gm0946.Text = "接岸力"
        Me.Lbl_gm0946.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0945
        '
        Me.Lbl_gm0945.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0945.Location = New System.Drawing.Point(196, 3)
        Me.Lbl_gm0945.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0945.Name = "Lbl_gm0945"
        Me.Lbl_gm0945.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0945.TabIndex = 3
        Me.Lbl_gm0945.Text = "牽引力"
        Me.Lbl_gm0945.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0958
        '
        Me.Lbl_gm0958.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0958.Location = New System.Drawing.Point(735, 27)
        Me.Lbl_gm0958.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0958.Name = "Lbl_gm0958"
        Me.Lbl_gm0958.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0958.TabIndex = 3
        Me.Lbl_gm0958.Text = "No.04"
        Me.Lbl_gm0958.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0957
        '
        Me.Lbl_gm0957.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0957.Location = New System.Drawing.Point(686, 27)
        Me.Lbl_gm0957.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0957.Name = "Lbl_gm0957"
        Me.Lbl_gm0957.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0957.TabIndex = 3
        Me.Lbl_gm0957.Text = "No.03"
        Me.Lbl_gm0957.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0956
        '
        Me.Lbl_gm0956.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0956.Location = New System.Drawing.Point(637, 27)
        Me.Lbl_gm0956.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0956.Name = "Lbl_gm0956"
        Me.Lbl_gm0956.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0956.TabIndex = 3
        Me.Lbl_gm0956.Text = "No.02"
        Me.Lbl_gm0956.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0955
        '
        Me.Lbl_gm0955.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0955.Location = New System.Drawing.Point(588, 27)
        Me.Lbl_gm0955.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0955.Name = "Lbl_gm0955"
        Me.Lbl_gm0955.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0955.TabIndex = 3
        Me.Lbl_gm0955.Text = "No.01"
        Me.Lbl_gm0955.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0950
        '
        Me.Lbl_gm0950.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0950.Location = New System.Drawing.Point(441, 3)
        Me.Lbl_gm0950.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0950.Name = "Lbl_gm0950"
        Me.Lbl_gm0950.Size = New System.Drawing.Size(99, 25)
        Me.Lbl_gm0950.TabIndex = 3
        Me.Lbl_gm0950.Text = "クレーン荷重"
        Me.Lbl_gm0950.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0949
        '
        Me.Lbl_gm0949.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0949.Location = New System.Drawing.Point(392, 3)
        Me.Lbl_gm0949.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0949.Name = "Lbl_gm0949"
        Me.Lbl_gm0949.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0949.TabIndex = 3
        Me.Lbl_gm0949.Text = "車両" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荷重"
        Me.Lbl_gm0949.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0948
        '
        Me.Lbl_gm0948.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0948.Location = New System.Drawing.Point(343, 3)
        Me.Lbl_gm0948.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0948.Name = "Lbl_gm0948"
        Me.Lbl_gm0948.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0948.TabIndex = 3
        Me.Lbl_gm0948.Text = "風" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荷重"
        Me.Lbl_gm0948.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0947
        '
        Me.Lbl_gm0947.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0947.Location = New System.Drawing.Point(294, 3)
        Me.Lbl_gm0947.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0947.Name = "Lbl_gm0947"
        Me.Lbl_gm0947.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0947.TabIndex = 3
        Me.Lbl_gm0947.Text = "地震力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lbl_gm0947.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0944
        '
        Me.Lbl_gm0944.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0944.Location = New System.Drawing.Point(147, 3)
        Me.Lbl_gm0944.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0944.Name = "Lbl_gm0944"
        Me.Lbl_gm0944.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0944.TabIndex = 3
        Me.Lbl_gm0944.Text = "揚圧力"
        Me.Lbl_gm0944.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0940
        '
        Me.Lbl_gm0940.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0940.Location = New System.Drawing.Point(0, 3)
        Me.Lbl_gm0940.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0940.Name = "Lbl_gm0940"
        Me.Lbl_gm0940.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0940.TabIndex = 3
        Me.Lbl_gm0940.Text = "自重"
        Me.Lbl_gm0940.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm0959
        '
        Me.Pnl_gm0959.Controls.Add(Me.Label525)
        Me.Pnl_gm0959.Controls.Add(Me.Btn_gmH106)
        Me.Pnl_gm0959.Controls.Add(Me.Btn_gmH105)
        Me.Pnl_gm0959.Controls.Add(Me.Btn_gmH104)
        Me.Pnl_gm0959.Controls.Add(Me.Btn_gmH103)
        Me.Pnl_gm0959.Controls.Add(Me.Btn_gmH102)
        Me.Pnl_gm0959.Controls.Add(Me.Btn_gmH101)
        Me.Pnl_gm0959.Controls.Add(Me.Btn_gmH100)
        Me.Pnl_gm0959.Location = New System.Drawing.Point(873, 19)
        Me.Pnl_gm0959.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0959.Name = "Pnl_gm0959"
        Me.Pnl_gm0959.Size = New System.Drawing.Size(37, 198)
        Me.Pnl_gm0959.TabIndex = 1
        '
        'Label525
        '
        Me.Label525.Location = New System.Drawing.Point(7, 2)
        Me.Label525.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(17, 45)
        Me.Label525.TabIndex = 150
        Me.Label525.Text = "削除▼"
        '
        'Btn_gmH106
        '
        Me.Btn_gmH106.Location = New System.Drawing.Point(3, 174)
        Me.Btn_gmH106.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH106.Name = "Btn_gmH106"
        Me.Btn_gmH106.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH106.TabIndex = 6
        Me.Btn_gmH106.UseVisualStyleBackColor = True
        '
        'Btn_gmH105
        '
        Me.Btn_gmH105.Location = New System.Drawing.Point(3, 153)
        Me.Btn_gmH105.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH105.Name = "Btn_gmH105"
        Me.Btn_gmH105.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH105.TabIndex = 5
        Me.Btn_gmH105.UseVisualStyleBackColor = True
        '
        'Btn_gmH104
        '
        Me.Btn_gmH104.Location = New System.Drawing.Point(3, 132)
        Me.Btn_gmH104.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH104.Name = "Btn_gmH104"
        Me.Btn_gmH104.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH104.TabIndex = 4
        Me.Btn_gmH104.UseVisualStyleBackColor = True
        '
        'Btn_gmH103
        '
        Me.Btn_gmH103.Location = New System.Drawing.Point(3, 111)
        Me.Btn_gmH103.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH103.Name = "Btn_gmH103"
        Me.Btn_gmH103.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH103.TabIndex = 3
        Me.Btn_gmH103.UseVisualStyleBackColor = True
        '
        'Btn_gmH102
        '
        Me.Btn_gmH102.Location = New System.Drawing.Point(3, 90)
        Me.Btn_gmH102.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH102.Name = "Btn_gmH102"
        Me.Btn_gmH102.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH102.TabIndex = 2
        Me.Btn_gmH102.UseVisualStyleBackColor = True
        '
        'Btn_gmH101
        '
        Me.Btn_gmH101.Location = New System.Drawing.Point(3, 69)
        Me.Btn_gmH101.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH101.Name = "Btn_gmH101"
        Me.Btn_gmH101.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH101.TabIndex = 1
        Me.Btn_gmH101.UseVisualStyleBackColor = True
        '
        'Btn_gmH100
        '
        Me.Btn_gmH100.Location = New System.Drawing.Point(3, 48)
        Me.Btn_gmH100.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH100.Name = "Btn_gmH100"
        Me.Btn_gmH100.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH100.TabIndex = 0
        Me.Btn_gmH100.UseVisualStyleBackColor = True
        '
        'GridofCombi10
        '
        Me.GridofCombi10.AEC_Cell_Col_Flg = True
        Me.GridofCombi10.AEC_Cell_EditFlg = True
        Me.GridofCombi10.AEC_Cell_MAX_Value = 0
        Me.GridofCombi10.AEC_Cell_MIN_Value = 0
        Me.GridofCombi10.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofCombi10.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofCombi10.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofCombi10.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofCombi10.AEC_EnterFlg = False
        Me.GridofCombi10.AEC_GridName = ""
        Me.GridofCombi10.AEC_Gyo_CFlg = False
        Me.GridofCombi10.AEC_Gyo_Nmax = 0
        Me.GridofCombi10.AEC_HelpMsgCtl = Nothing
        Me.GridofCombi10.AEC_HelpMsgFlag = False
        Me.GridofCombi10.Aec_Img_Click_Flg = True
        Me.GridofCombi10.AEC_Img_Enb_Change = 0
        Me.GridofCombi10.AEC_KeyCmdDelFlg = False
        Me.GridofCombi10.AEC_LeaveEv_Flg = 0
        Me.GridofCombi10.AEC_LineMenuFlag = False
        Me.GridofCombi10.AEC_LineNoFlag = False
        Me.GridofCombi10.AEC_ReadOnly_Flg = False
        Me.GridofCombi10.AEC_RowCount = 0
        Me.GridofCombi10.AEC_SelectCellColor_Flg = False
        Me.GridofCombi10.AEC_Txt_Enb_Change = 0
        Me.GridofCombi10.AllowUserToAddRows = False
        Me.GridofCombi10.AllowUserToDeleteRows = False
        Me.GridofCombi10.AllowUserToResizeColumns = False
        Me.GridofCombi10.AllowUserToResizeRows = False
        Me.GridofCombi10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofCombi10.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCombi10.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofCombi10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofCombi10.DefaultCellStyle = DataGridViewCellStyle7
        Me.GridofCombi10.Location = New System.Drawing.Point(85, 66)
        Me.GridofCombi10.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofCombi10.Name = "GridofCombi10"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCombi10.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.GridofCombi10.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofCombi10.RowTemplate.Height = 18
        Me.GridofCombi10.ShowCellToolTips = False
        Me.GridofCombi10.Size = New System.Drawing.Size(785, 148)
        Me.GridofCombi10.StandardTab = True
        Me.GridofCombi10.TabIndex = 0
        '
        'Gpb_gm0904
        '
        Me.Gpb_gm0904.Controls.Add(Me.Panel10)
        Me.Gpb_gm0904.Controls.Add(Me.Panel9)
        Me.Gpb_gm0904.Controls.Add(Me.Pnl_gm0979)
        Me.Gpb_gm0904.Controls.Add(Me.GridofCombi11)
        Me.Gpb_gm0904.Location = New System.Drawing.Point(12, 259)
        Me.Gpb_gm0904.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0904.Name = "Gpb_gm0904"
        Me.Gpb_gm0904.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0904.Size = New System.Drawing.Size(911, 218)
        Me.Gpb_gm0904.TabIndex = 1
        Me.Gpb_gm0904.TabStop = False
        Me.Gpb_gm0904.Text = "使用限界"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label265)
        Me.Panel10.Controls.Add(Me.Label266)
        Me.Panel10.Controls.Add(Me.Label269)
        Me.Panel10.Controls.Add(Me.Label270)
        Me.Panel10.Controls.Add(Me.Label273)
        Me.Panel10.Controls.Add(Me.Label274)
        Me.Panel10.Location = New System.Drawing.Point(10, 66)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(76, 135)
        Me.Panel10.TabIndex = 217
        '
        'Label265
        '
        Me.Label265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label265.Location = New System.Drawing.Point(5, 0)
        Me.Label265.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(71, 22)
        Me.Label265.TabIndex = 3
        Me.Label265.Text = "Case-1"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label266
        '
        Me.Label266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label266.Location = New System.Drawing.Point(5, 21)
        Me.Label266.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(71, 22)
        Me.Label266.TabIndex = 3
        Me.Label266.Text = "Case-2"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label269
        '
        Me.Label269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label269.Location = New System.Drawing.Point(5, 105)
        Me.Label269.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(71, 22)
        Me.Label269.TabIndex = 3
        Me.Label269.Text = "Case-6"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label270
        '
        Me.Label270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label270.Location = New System.Drawing.Point(5, 42)
        Me.Label270.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(71, 22)
        Me.Label270.TabIndex = 3
        Me.Label270.Text = "Case-3"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label273
        '
        Me.Label273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label273.Location = New System.Drawing.Point(5, 84)
        Me.Label273.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(71, 22)
        Me.Label273.TabIndex = 3
        Me.Label273.Text = "Case-5"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label274
        '
        Me.Label274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label274.Location = New System.Drawing.Point(5, 63)
        Me.Label274.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(71, 22)
        Me.Label274.TabIndex = 3
        Me.Label274.Text = "Case-4"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Lbl_gm0974)
        Me.Panel9.Controls.Add(Me.Lbl_gm0973)
        Me.Panel9.Controls.Add(Me.Lbl_gm0961)
        Me.Panel9.Controls.Add(Me.Lbl_gm0972)
        Me.Panel9.Controls.Add(Me.Lbl_gm0971)
        Me.Panel9.Controls.Add(Me.Lbl_gm0963)
        Me.Panel9.Controls.Add(Me.Lbl_gm0962)
        Me.Panel9.Controls.Add(Me.Lbl_gm0966)
        Me.Panel9.Controls.Add(Me.Lbl_gm0965)
        Me.Panel9.Controls.Add(Me.Lbl_gm0978)
        Me.Panel9.Controls.Add(Me.Lbl_gm0977)
        Me.Panel9.Controls.Add(Me.Lbl_gm0976)
        Me.Panel9.Controls.Add(Me.Lbl_gm0975)
        Me.Panel9.Controls.Add(Me.Lbl_gm0970)
        Me.Panel9.Controls.Add(Me.Lbl_gm0969)
        Me.Panel9.Controls.Add(Me.Lbl_gm0968)
        Me.Panel9.Controls.Add(Me.Lbl_gm0967)
        Me.Panel9.Controls.Add(Me.Lbl_gm0964)
        Me.Panel9.Controls.Add(Me.Lbl_gm0960)
        Me.Panel9.Location = New System.Drawing.Point(85, 16)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(788, 51)
        Me.Panel9.TabIndex = 216
        '
        'Lbl_gm0974
        '
        Me.Lbl_gm0974.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0974.Location = New System.Drawing.Point(588, 3)
        Me.Lbl_gm0974.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0974.Name = "Lbl_gm0974"
        Me.Lbl_gm0974.Size = New System.Drawing.Size(197, 25)
        Me.Lbl_gm0974.TabIndex = 3
        Me.Lbl_gm0974.Text = "作用力"
        Me.Lbl_gm0974.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0973
        '
        Me.Lbl_gm0973.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0973.Location = New System.Drawing.Point(539, 3)
        Me.Lbl_gm0973.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0973.Name = "Lbl_gm0973"
        Me.Lbl_gm0973.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0973.TabIndex = 5
        Me.Lbl_gm0973.Text = "二次力"
        Me.Lbl_gm0973.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0961
        '
        Me.Lbl_gm0961.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0961.Location = New System.Drawing.Point(49, 3)
        Me.Lbl_gm0961.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0961.Name = "Lbl_gm0961"
        Me.Lbl_gm0961.Size = New System.Drawing.Size(99, 25)
        Me.Lbl_gm0961.TabIndex = 4
        Me.Lbl_gm0961.Text = "　載荷重"
        Me.Lbl_gm0961.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0972
        '
        Me.Lbl_gm0972.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0972.Location = New System.Drawing.Point(490, 27)
        Me.Lbl_gm0972.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0972.Name = "Lbl_gm0972"
        Me.Lbl_gm0972.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0972.TabIndex = 3
        Me.Lbl_gm0972.Text = "地震"
        Me.Lbl_gm0972.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0971
        '
        Me.Lbl_gm0971.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0971.Location = New System.Drawing.Point(441, 27)
        Me.Lbl_gm0971.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0971.Name = "Lbl_gm0971"
        Me.Lbl_gm0971.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0971.TabIndex = 3
        Me.Lbl_gm0971.Text = "永続"
        Me.Lbl_gm0971.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0963
        '
        Me.Lbl_gm0963.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0963.Location = New System.Drawing.Point(98, 27)
        Me.Lbl_gm0963.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0963.Name = "Lbl_gm0963"
        Me.Lbl_gm0963.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0963.TabIndex = 3
        Me.Lbl_gm0963.Text = "地震"
        Me.Lbl_gm0963.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0962
        '
        Me.Lbl_gm0962.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0962.Location = New System.Drawing.Point(49, 27)
        Me.Lbl_gm0962.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0962.Name = "Lbl_gm0962"
        Me.Lbl_gm0962.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0962.TabIndex = 3
        Me.Lbl_gm0962.Text = "永続"
        Me.Lbl_gm0962.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0966
        '
        Me.Lbl_gm0966.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0966.Location = New System.Drawing.Point(245, 3)
        Me.Lbl_gm0966.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0966.Name = "Lbl_gm0966"
        Me.Lbl_gm0966.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0966.TabIndex = 3
        Me.Lbl_gm0966.Text = "接岸力"
        Me.Lbl_gm0966.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0965
        '
        Me.Lbl_gm0965.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0965.Location = New System.Drawing.Point(196, 3)
        Me.Lbl_gm0965.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0965.Name = "Lbl_gm0965"
        Me.Lbl_gm0965.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0965.TabIndex = 3
        Me.Lbl_gm0965.Text = "牽引力"
        Me.Lbl_gm0965.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0978
        '
        Me.Lbl_gm0978.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0978.Location = New System.Drawing.Point(735, 27)
        Me.Lbl_gm0978.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0978.Name = "Lbl_gm0978"
        Me.Lbl_gm0978.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0978.TabIndex = 3
        Me.Lbl_gm0978.Text = "No.04"
        Me.Lbl_gm0978.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0977
        '
        Me.Lbl_gm0977.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0977.Location = New System.Drawing.Point(686, 27)
        Me.Lbl_gm0977.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0977.Name = "Lbl_gm0977"
        Me.Lbl_gm0977.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0977.TabIndex = 3
        Me.Lbl_gm0977.Text = "No.03"
        Me.Lbl_gm0977.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0976
        '
        Me.Lbl_gm0976.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0976.Location = New System.Drawing.Point(637, 27)
        Me.Lbl_gm0976.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0976.Name = "Lbl_gm0976"
        Me.Lbl_gm0976.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0976.TabIndex = 3
        Me.Lbl_gm0976.Text = "No.02"
        Me.Lbl_gm0976.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0975
        '
        Me.Lbl_gm0975.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0975.Location = New System.Drawing.Point(588, 27)
        Me.Lbl_gm0975.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0975.Name = "Lbl_gm0975"
        Me.Lbl_gm0975.Size = New System.Drawing.Size(50, 24)
        Me.Lbl_gm0975.TabIndex = 3
        Me.Lbl_gm0975.Text = "No.01"
        Me.Lbl_gm0975.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0970
        '
        Me.Lbl_gm0970.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0970.Location = New System.Drawing.Point(441, 3)
        Me.Lbl_gm0970.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0970.Name = "Lbl_gm0970"
        Me.Lbl_gm0970.Size = New System.Drawing.Size(99, 25)
        Me.Lbl_gm0970.TabIndex = 3
        Me.Lbl_gm0970.Text = "クレーン荷重"
        Me.Lbl_gm0970.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0969
        '
        Me.Lbl_gm0969.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0969.Location = New System.Drawing.Point(392, 3)
        Me.Lbl_gm0969.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0969.Name = "Lbl_gm0969"
        Me.Lbl_gm0969.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0969.TabIndex = 3
        Me.Lbl_gm0969.Text = "車両" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荷重"
        Me.Lbl_gm0969.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0968
        '
        Me.Lbl_gm0968.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0968.Location = New System.Drawing.Point(343, 3)
        Me.Lbl_gm0968.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0968.Name = "Lbl_gm0968"
        Me.Lbl_gm0968.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0968.TabIndex = 3
        Me.Lbl_gm0968.Text = "風" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荷重"
        Me.Lbl_gm0968.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0967
        '
        Me.Lbl_gm0967.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0967.Location = New System.Drawing.Point(294, 3)
        Me.Lbl_gm0967.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0967.Name = "Lbl_gm0967"
        Me.Lbl_gm0967.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0967.TabIndex = 3
        Me.Lbl_gm0967.Text = "地震力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lbl_gm0967.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0964
        '
        Me.Lbl_gm0964.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0964.Location = New System.Drawing.Point(147, 3)
        Me.Lbl_gm0964.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0964.Name = "Lbl_gm0964"
        Me.Lbl_gm0964.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0964.TabIndex = 3
        Me.Lbl_gm0964.Text = "揚圧力"
        Me.Lbl_gm0964.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0960
        '
        Me.Lbl_gm0960.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0960.Location = New System.Drawing.Point(0, 3)
        Me.Lbl_gm0960.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0960.Name = "Lbl_gm0960"
        Me.Lbl_gm0960.Size = New System.Drawing.Size(50, 48)
        Me.Lbl_gm0960.TabIndex = 3
        Me.Lbl_gm0960.Text = "自重"
        Me.Lbl_gm0960.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm0979
        '
        Me.Pnl_gm0979.Controls.Add(Me.Label527)
        Me.Pnl_gm0979.Controls.Add(Me.Btn_gmH115)
        Me.Pnl_gm0979.Controls.Add(Me.Btn_gmH114)
        Me.Pnl_gm0979.Controls.Add(Me.Btn_gmH113)
        Me.Pnl_gm0979.Controls.Add(Me.Btn_gmH112)
        Me.Pnl_gm0979.Controls.Add(Me.Btn_gmH111)
        Me.Pnl_gm0979.Controls.Add(Me.Btn_gmH110)
        Me.Pnl_gm0979.Location = New System.Drawing.Point(873, 19)
        Me.Pnl_gm0979.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0979.Name = "Pnl_gm0979"
        Me.Pnl_gm0979.Size = New System.Drawing.Size(37, 177)
        Me.Pnl_gm0979.TabIndex = 1
        '
        'Label527
        '
        Me.Label527.Location = New System.Drawing.Point(7, 2)
        Me.Label527.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(17, 45)
        Me.Label527.TabIndex = 150
        Me.Label527.Text = "削除▼"
        '
        'Btn_gmH115
        '
        Me.Btn_gmH115.Location = New System.Drawing.Point(3, 153)
        Me.Btn_gmH115.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH115.Name = "Btn_gmH115"
        Me.Btn_gmH115.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH115.TabIndex = 5
        Me.Btn_gmH115.UseVisualStyleBackColor = True
        '
        'Btn_gmH114
        '
        Me.Btn_gmH114.Location = New System.Drawing.Point(3, 132)
        Me.Btn_gmH114.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH114.Name = "Btn_gmH114"
        Me.Btn_gmH114.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH114.TabIndex = 4
        Me.Btn_gmH114.UseVisualStyleBackColor = True
        '
        'Btn_gmH113
        '
        Me.Btn_gmH113.Location = New System.Drawing.Point(3, 111)
        Me.Btn_gmH113.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH113.Name = "Btn_gmH113"
        Me.Btn_gmH113.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH113.TabIndex = 3
        Me.Btn_gmH113.UseVisualStyleBackColor = True
        '
        'Btn_gmH112
        '
        Me.Btn_gmH112.Location = New System.Drawing.Point(3, 90)
        Me.Btn_gmH112.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH112.Name = "Btn_gmH112"
        Me.Btn_gmH112.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH112.TabIndex = 2
        Me.Btn_gmH112.UseVisualStyleBackColor = True
        '
        'Btn_gmH111
        '
        Me.Btn_gmH111.Location = New System.Drawing.Point(3, 69)
        Me.Btn_gmH111.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH111.Name = "Btn_gmH111"
        Me.Btn_gmH111.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH111.TabIndex = 1
        Me.Btn_gmH111.UseVisualStyleBackColor = True
        '
        'Btn_gmH110
        '
        Me.Btn_gmH110.Location = New System.Drawing.Point(3, 48)
        Me.Btn_gmH110.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gmH110.Name = "Btn_gmH110"
        Me.Btn_gmH110.Size = New System.Drawing.Size(25, 19)
        Me.Btn_gmH110.TabIndex = 0
        Me.Btn_gmH110.UseVisualStyleBackColor = True
        '
        'GridofCombi11
        '
        Me.GridofCombi11.AEC_Cell_Col_Flg = True
        Me.GridofCombi11.AEC_Cell_EditFlg = True
        Me.GridofCombi11.AEC_Cell_MAX_Value = 0
        Me.GridofCombi11.AEC_Cell_MIN_Value = 0
        Me.GridofCombi11.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofCombi11.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofCombi11.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofCombi11.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofCombi11.AEC_EnterFlg = False
        Me.GridofCombi11.AEC_GridName = ""
        Me.GridofCombi11.AEC_Gyo_CFlg = False
        Me.GridofCombi11.AEC_Gyo_Nmax = 0
        Me.GridofCombi11.AEC_HelpMsgCtl = Nothing
        Me.GridofCombi11.AEC_HelpMsgFlag = False
        Me.GridofCombi11.Aec_Img_Click_Flg = True
        Me.GridofCombi11.AEC_Img_Enb_Change = 0
        Me.GridofCombi11.AEC_KeyCmdDelFlg = False
        Me.GridofCombi11.AEC_LeaveEv_Flg = 0
        Me.GridofCombi11.AEC_LineMenuFlag = False
        Me.GridofCombi11.AEC_LineNoFlag = False
        Me.GridofCombi11.AEC_ReadOnly_Flg = False
        Me.GridofCombi11.AEC_RowCount = 0
        Me.GridofCombi11.AEC_SelectCellColor_Flg = False
        Me.GridofCombi11.AEC_Txt_Enb_Change = 0
        Me.GridofCombi11.AllowUserToAddRows = False
        Me.GridofCombi11.AllowUserToDeleteRows = False
        Me.GridofCombi11.AllowUserToResizeColumns = False
        Me.GridofCombi11.AllowUserToResizeRows = False
        Me.GridofCombi11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofCombi11.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCombi11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofCombi11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofCombi11.DefaultCellStyle = DataGridViewCellStyle10
        Me.GridofCombi11.Location = New System.Drawing.Point(85, 66)
        Me.GridofCombi11.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofCombi11.Name = "GridofCombi11"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCombi11.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.GridofCombi11.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofCombi11.RowTemplate.Height = 18
        Me.GridofCombi11.ShowCellToolTips = False
        Me.GridofCombi11.Size = New System.Drawing.Size(785, 127)
        Me.GridofCombi11.StandardTab = True
        Me.GridofCombi11.TabIndex = 0
        '
        'Gpb_gm0905
        '
        Me.Gpb_gm0905.Controls.Add(Me.Txt_gm0907)
        Me.Gpb_gm0905.Controls.Add(Me.Label306)
        Me.Gpb_gm0905.Controls.Add(Me.Txt_gm0906)
        Me.Gpb_gm0905.Controls.Add(Me.Label307)
        Me.Gpb_gm0905.Controls.Add(Me.Txt_gm0905)
        Me.Gpb_gm0905.Controls.Add(Me.Label308)
        Me.Gpb_gm0905.Controls.Add(Me.Txt_gm0904)
        Me.Gpb_gm0905.Controls.Add(Me.Label309)
        Me.Gpb_gm0905.Location = New System.Drawing.Point(141, 482)
        Me.Gpb_gm0905.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0905.Name = "Gpb_gm0905"
        Me.Gpb_gm0905.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0905.Size = New System.Drawing.Size(781, 48)
        Me.Gpb_gm0905.TabIndex = 2
        Me.Gpb_gm0905.TabStop = False
        Me.Gpb_gm0905.Text = "断面力名称"
        '
        'Txt_gm0907
        '
        Me.Txt_gm0907.Location = New System.Drawing.Point(628, 18)
        Me.Txt_gm0907.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0907.Name = "Txt_gm0907"
        Me.Txt_gm0907.Size = New System.Drawing.Size(123, 22)
        Me.Txt_gm0907.TabIndex = 3
        Me.Txt_gm0907.TabStop = False
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(581, 22)
        Me.Label306.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(44, 15)
        Me.Label306.TabIndex = 39
        Me.Label306.Text = "No.04"
        '
        'Txt_gm0906
        '
        Me.Txt_gm0906.Location = New System.Drawing.Point(438, 18)
        Me.Txt_gm0906.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0906.Name = "Txt_gm0906"
        Me.Txt_gm0906.Size = New System.Drawing.Size(123, 22)
        Me.Txt_gm0906.TabIndex = 2
        Me.Txt_gm0906.TabStop = False
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(391, 22)
        Me.Label307.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(44, 15)
        Me.Label307.TabIndex = 37
        Me.Label307.Text = "No.03"
        '
        'Txt_gm0905
        '
        Me.Txt_gm0905.Location = New System.Drawing.Point(248, 18)
        Me.Txt_gm0905.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0905.Name = "Txt_gm0905"
        Me.Txt_gm0905.Size = New System.Drawing.Size(123, 22)
        Me.Txt_gm0905.TabIndex = 1
        Me.Txt_gm0905.TabStop = False
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(201, 22)
        Me.Label308.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(44, 15)
        Me.Label308.TabIndex = 35
        Me.Label308.Text = "No.02"
        '
        'Txt_gm0904
        '
        Me.Txt_gm0904.Location = New System.Drawing.Point(60, 18)
        Me.Txt_gm0904.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0904.Name = "Txt_gm0904"
        Me.Txt_gm0904.Size = New System.Drawing.Size(123, 22)
        Me.Txt_gm0904.TabIndex = 0
        Me.Txt_gm0904.TabStop = False
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(13, 22)
        Me.Label309.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(44, 15)
        Me.Label309.TabIndex = 33
        Me.Label309.Text = "No.01"
        '
        'Tab_P092
        '
        Me.Tab_P092.Controls.Add(Me.Bt_Help0902)
        Me.Tab_P092.Controls.Add(Me.Gpb_gm0907)
        Me.Tab_P092.Controls.Add(Me.Gpb_gm0906)
        Me.Tab_P092.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P092.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P092.Name = "Tab_P092"
        Me.Tab_P092.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P092.TabIndex = 3
        Me.Tab_P092.Text = "横桁"
        Me.Tab_P092.UseVisualStyleBackColor = True
        '
        'Bt_Help0902
        '
        Me.Bt_Help0902.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0902.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0902.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0902.Name = "Bt_Help0902"
        Me.Bt_Help0902.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0902.TabIndex = 22
        Me.Bt_Help0902.Text = "ヘルプ"
        Me.Bt_Help0902.UseVisualStyleBackColor = True
        '
        'Gpb_gm0907
        '
        Me.Gpb_gm0907.Controls.Add(Me.Panel14)
        Me.Gpb_gm0907.Controls.Add(Me.Panel15)
        Me.Gpb_gm0907.Controls.Add(Me.Panel45)
        Me.Gpb_gm0907.Controls.Add(Me.GridofCmby1)
        Me.Gpb_gm0907.Location = New System.Drawing.Point(12, 259)
        Me.Gpb_gm0907.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0907.Name = "Gpb_gm0907"
        Me.Gpb_gm0907.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0907.Size = New System.Drawing.Size(312, 162)
        Me.Gpb_gm0907.TabIndex = 1
        Me.Gpb_gm0907.TabStop = False
        Me.Gpb_gm0907.Text = "使用限界"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label184)
        Me.Panel14.Controls.Add(Me.Label251)
        Me.Panel14.Controls.Add(Me.Label280)
        Me.Panel14.Controls.Add(Me.Label282)
        Me.Panel14.Location = New System.Drawing.Point(85, 16)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(208, 51)
        Me.Panel14.TabIndex = 225
        '
        'Label184
        '
        Me.Label184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label184.Location = New System.Drawing.Point(0, 3)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(50, 48)
        Me.Label184.TabIndex = 222
        Me.Label184.Text = "自重"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label251
        '
        Me.Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label251.Location = New System.Drawing.Point(98, 3)
        Me.Label251.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(50, 48)
        Me.Label251.TabIndex = 219
        Me.Label251.Text = "車両" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荷重"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label280
        '
        Me.Label280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label280.Location = New System.Drawing.Point(49, 3)
        Me.Label280.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(50, 48)
        Me.Label280.TabIndex = 221
        Me.Label280.Text = "載" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荷重"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label282
        '
        Me.Label282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label282.Location = New System.Drawing.Point(147, 3)
        Me.Label282.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(50, 48)
        Me.Label282.TabIndex = 220
        Me.Label282.Text = "クレーン"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label283)
        Me.Panel15.Controls.Add(Me.Label284)
        Me.Panel15.Controls.Add(Me.Label285)
        Me.Panel15.Location = New System.Drawing.Point(10, 66)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(76, 74)
        Me.Panel15.TabIndex = 224
        '
        'Label283
        '
        Me.Label283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label283.Location = New System.Drawing.Point(5, 0)
        Me.Label283.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(71, 22)
        Me.Label283.TabIndex = 3
        Me.Label283.Text = "Case-1"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label284
        '
        Me.Label284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label284.Location = New System.Drawing.Point(5, 21)
        Me.Label284.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(71, 22)
        Me.Label284.TabIndex = 3
        Me.Label284.Text = "Case-2"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label285
        '
        Me.Label285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label285.Location = New System.Drawing.Point(5, 42)
        Me.Label285.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(71, 22)
        Me.Label285.TabIndex = 3
        Me.Label285.Text = "Case-3"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.Label302)
        Me.Panel45.Location = New System.Drawing.Point(949, 54)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(63, 24)
        Me.Panel45.TabIndex = 192
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(8, 4)
        Me.Label302.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(44, 15)
        Me.Label302.TabIndex = 19
        Me.Label302.Text = "No.04"
        '
        'GridofCmby1
        '
        Me.GridofCmby1.AEC_Cell_Col_Flg = True
        Me.GridofCmby1.AEC_Cell_EditFlg = True
        Me.GridofCmby1.AEC_Cell_MAX_Value = 0
        Me.GridofCmby1.AEC_Cell_MIN_Value = 0
        Me.GridofCmby1.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofCmby1.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofCmby1.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofCmby1.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofCmby1.AEC_EnterFlg = False
        Me.GridofCmby1.AEC_GridName = ""
        Me.GridofCmby1.AEC_Gyo_CFlg = False
        Me.GridofCmby1.AEC_Gyo_Nmax = 0
        Me.GridofCmby1.AEC_HelpMsgCtl = Nothing
        Me.GridofCmby1.AEC_HelpMsgFlag = False
        Me.GridofCmby1.Aec_Img_Click_Flg = True
        Me.GridofCmby1.AEC_Img_Enb_Change = 0
        Me.GridofCmby1.AEC_KeyCmdDelFlg = False
        Me.GridofCmby1.AEC_LeaveEv_Flg = 0
        Me.GridofCmby1.AEC_LineMenuFlag = False
        Me.GridofCmby1.AEC_LineNoFlag = False
        Me.GridofCmby1.AEC_ReadOnly_Flg = False
        Me.GridofCmby1.AEC_RowCount = 0
        Me.GridofCmby1.AEC_SelectCellColor_Flg = False
        Me.GridofCmby1.AEC_Txt_Enb_Change = 0
        Me.GridofCmby1.AllowUserToAddRows = False
        Me.GridofCmby1.AllowUserToDeleteRows = False
        Me.GridofCmby1.AllowUserToResizeColumns = False
        Me.GridofCmby1.AllowUserToResizeRows = False
        Me.GridofCmby1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofCmby1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCmby1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofCmby1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofCmby1.DefaultCellStyle = DataGridViewCellStyle13
        Me.GridofCmby1.Location = New System.Drawing.Point(85, 66)
        Me.GridofCmby1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofCmby1.Name = "GridofCmby1"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCmby1.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.GridofCmby1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofCmby1.RowTemplate.Height = 18
        Me.GridofCmby1.ShowCellToolTips = False
        Me.GridofCmby1.Size = New System.Drawing.Size(197, 64)
        Me.GridofCmby1.StandardTab = True
        Me.GridofCmby1.TabIndex = 0
        '
        'Gpb_gm0906
        '
        Me.Gpb_gm0906.Controls.Add(Me.Panel13)
        Me.Gpb_gm0906.Controls.Add(Me.Panel12)
        Me.Gpb_gm0906.Controls.Add(Me.GridofCmby0)
        Me.Gpb_gm0906.Location = New System.Drawing.Point(12, 16)
        Me.Gpb_gm0906.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0906.Name = "Gpb_gm0906"
        Me.Gpb_gm0906.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0906.Size = New System.Drawing.Size(312, 166)
        Me.Gpb_gm0906.TabIndex = 0
        Me.Gpb_gm0906.TabStop = False
        Me.Gpb_gm0906.Text = "終局限界"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label347)
        Me.Panel13.Controls.Add(Me.Label343)
        Me.Panel13.Controls.Add(Me.Label346)
        Me.Panel13.Controls.Add(Me.Label345)
        Me.Panel13.Location = New System.Drawing.Point(85, 16)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(208, 51)
        Me.Panel13.TabIndex = 223
        '
        'Label347
        '
        Me.Label347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label347.Location = New System.Drawing.Point(0, 3)
        Me.Label347.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(50, 48)
        Me.Label347.TabIndex = 222
        Me.Label347.Text = "自重"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label343
        '
        Me.Label343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label343.Location = New System.Drawing.Point(98, 3)
        Me.Label343.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(50, 48)
        Me.Label343.TabIndex = 219
        Me.Label343.Text = "車両" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荷重"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label346
        '
        Me.Label346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label346.Location = New System.Drawing.Point(49, 3)
        Me.Label346.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(50, 48)
        Me.Label346.TabIndex = 221
        Me.Label346.Text = "載" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荷重"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label345
        '
        Me.Label345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label345.Location = New System.Drawing.Point(147, 3)
        Me.Label345.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(50, 48)
        Me.Label345.TabIndex = 220
        Me.Label345.Text = "クレーン"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label341)
        Me.Panel12.Controls.Add(Me.Label342)
        Me.Panel12.Controls.Add(Me.Label344)
        Me.Panel12.Location = New System.Drawing.Point(10, 66)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(76, 74)
        Me.Panel12.TabIndex = 218
        '
        'Label341
        '
        Me.Label341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label341.Location = New System.Drawing.Point(5, 0)
        Me.Label341.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(71, 22)
        Me.Label341.TabIndex = 3
        Me.Label341.Text = "Case-1"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label342
        '
        Me.Label342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label342.Location = New System.Drawing.Point(5, 21)
        Me.Label342.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(71, 22)
        Me.Label342.TabIndex = 3
        Me.Label342.Text = "Case-2"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label344
        '
        Me.Label344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label344.Location = New System.Drawing.Point(5, 42)
        Me.Label344.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(71, 22)
        Me.Label344.TabIndex = 3
        Me.Label344.Text = "Case-3"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridofCmby0
        '
        Me.GridofCmby0.AEC_Cell_Col_Flg = True
        Me.GridofCmby0.AEC_Cell_EditFlg = True
        Me.GridofCmby0.AEC_Cell_MAX_Value = 0
        Me.GridofCmby0.AEC_Cell_MIN_Value = 0
        Me.GridofCmby0.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofCmby0.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofCmby0.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofCmby0.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofCmby0.AEC_EnterFlg = False
        Me.GridofCmby0.AEC_GridName = ""
        Me.GridofCmby0.AEC_Gyo_CFlg = False
        Me.GridofCmby0.AEC_Gyo_Nmax = 0
        Me.GridofCmby0.AEC_HelpMsgCtl = Nothing
        Me.GridofCmby0.AEC_HelpMsgFlag = False
        Me.GridofCmby0.Aec_Img_Click_Flg = True
        Me.GridofCmby0.AEC_Img_Enb_Change = 0
        Me.GridofCmby0.AEC_KeyCmdDelFlg = False
        Me.GridofCmby0.AEC_LeaveEv_Flg = 0
        Me.GridofCmby0.AEC_LineMenuFlag = False
        Me.GridofCmby0.AEC_LineNoFlag = False
        Me.GridofCmby0.AEC_ReadOnly_Flg = False
        Me.GridofCmby0.AEC_RowCount = 0
        Me.GridofCmby0.AEC_SelectCellColor_Flg = False
        Me.GridofCmby0.AEC_Txt_Enb_Change = 0
        Me.GridofCmby0.AllowUserToAddRows = False
        Me.GridofCmby0.AllowUserToDeleteRows = False
        Me.GridofCmby0.AllowUserToResizeColumns = False
        Me.GridofCmby0.AllowUserToResizeRows = False
        Me.GridofCmby0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofCmby0.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCmby0.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.GridofCmby0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofCmby0.DefaultCellStyle = DataGridViewCellStyle16
        Me.GridofCmby0.Location = New System.Drawing.Point(85, 66)
        Me.GridofCmby0.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofCmby0.Name = "GridofCmby0"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCmby0.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.GridofCmby0.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofCmby0.RowTemplate.Height = 18
        Me.GridofCmby0.ShowCellToolTips = False
        Me.GridofCmby0.Size = New System.Drawing.Size(197, 64)
        Me.GridofCmby0.StandardTab = True
        Me.GridofCmby0.TabIndex = 0
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "check_off.png")
        Me.ImageList1.Images.SetKeyName(1, "check_onn.png")
        '
        'FrmM_KMSkju
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 1061)
        Me.Controls.Add(Me.Tab_C009)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_KMSkju"
        Me.Text = "FrmKMSkju"
        Me.Tab_C009.ResumeLayout(False)
        Me.Tab_P090.ResumeLayout(False)
        Me.Gpb_gm0902.ResumeLayout(False)
        Me.Gpb_gm0902.PerformLayout()
        Me.Gpb_gm0900.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Pnl_gm0919.ResumeLayout(False)
        CType(Me.GridofCombi00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0901.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Pnl_gm0939.ResumeLayout(False)
        CType(Me.GridofCombi01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P091.ResumeLayout(False)
        Me.Gpb_gm0903.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Pnl_gm0959.ResumeLayout(False)
        CType(Me.GridofCombi10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0904.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Pnl_gm0979.ResumeLayout(False)
        CType(Me.GridofCombi11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0905.ResumeLayout(False)
        Me.Gpb_gm0905.PerformLayout()
        Me.Tab_P092.ResumeLayout(False)
        Me.Gpb_gm0907.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        CType(Me.GridofCmby1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0906.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        CType(Me.GridofCmby0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

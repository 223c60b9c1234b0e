<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_EksJkn
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tab_C010 = New System.Windows.Forms.TabControl()
        Me.Tab_P100 = New System.Windows.Forms.TabPage()
        Me.Panel393 = New System.Windows.Forms.Panel()
        Me.Gpb_gm0993 = New System.Windows.Forms.GroupBox()
        Me.Btn_gm1017 = New System.Windows.Forms.Button()
        Me.Btn_gm1016 = New System.Windows.Forms.Button()
        Me.Cmb_gm1013 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm1007 = New System.Windows.Forms.Button()
        Me.Btn_gm1006 = New System.Windows.Forms.Button()
        Me.Cmb_gm1003 = New System.Windows.Forms.ComboBox()
        Me.Lbl_gm1010 = New System.Windows.Forms.Label()
        Me.Lbl_gm1000 = New System.Windows.Forms.Label()
        Me.Gpb_gm0992 = New System.Windows.Forms.GroupBox()
        Me.Btn_gm1015 = New System.Windows.Forms.Button()
        Me.Btn_gm1014 = New System.Windows.Forms.Button()
        Me.Cmb_gm1012 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm1005 = New System.Windows.Forms.Button()
        Me.Btn_gm1004 = New System.Windows.Forms.Button()
        Me.Cmb_gm1002 = New System.Windows.Forms.ComboBox()
        Me.Gpb_gm1001 = New System.Windows.Forms.GroupBox()
        Me.Btn_gm1013 = New System.Windows.Forms.Button()
        Me.Btn_gm1012 = New System.Windows.Forms.Button()
        Me.Cmb_gm1011 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm1003 = New System.Windows.Forms.Button()
        Me.Btn_gm1002 = New System.Windows.Forms.Button()
        Me.Cmb_gm1001 = New System.Windows.Forms.ComboBox()
        Me.Gpb_gm1000 = New System.Windows.Forms.GroupBox()
        Me.Btn_gm1011 = New System.Windows.Forms.Button()
        Me.Btn_gm1010 = New System.Windows.Forms.Button()
        Me.Cmb_gm1010 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm1001 = New System.Windows.Forms.Button()
        Me.Btn_gm1000 = New System.Windows.Forms.Button()
        Me.Cmb_gm1000 = New System.Windows.Forms.ComboBox()
        Me.Pic_gm0900 = New System.Windows.Forms.PictureBox()
        Me.Bt_Help1000 = New System.Windows.Forms.Button()
        Me.Tab_P101 = New System.Windows.Forms.TabPage()
        Me.Bt_Help1001 = New System.Windows.Forms.Button()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.Opt_gm0901 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0900 = New System.Windows.Forms.RadioButton()
        Me.Btn_gm1063 = New System.Windows.Forms.Button()
        Me.Btn_gm1062 = New System.Windows.Forms.Button()
        Me.Btn_gm1061 = New System.Windows.Forms.Button()
        Me.Btn_gm1060 = New System.Windows.Forms.Button()
        Me.Btn_gm1053 = New System.Windows.Forms.Button()
        Me.Btn_gm1052 = New System.Windows.Forms.Button()
        Me.Btn_gm1051 = New System.Windows.Forms.Button()
        Me.Btn_gm1050 = New System.Windows.Forms.Button()
        Me.Btn_gm1041 = New System.Windows.Forms.Button()
        Me.Btn_gm1040 = New System.Windows.Forms.Button()
        Me.Btn_gm1031 = New System.Windows.Forms.Button()
        Me.Btn_gm1030 = New System.Windows.Forms.Button()
        Me.Btn_gm1021 = New System.Windows.Forms.Button()
        Me.Btn_gm01020 = New System.Windows.Forms.Button()
        Me.Btn_gm01011 = New System.Windows.Forms.Button()
        Me.Btn_gm01010 = New System.Windows.Forms.Button()
        Me.Btn_gm0901 = New System.Windows.Forms.Button()
        Me.Btn_gm0900 = New System.Windows.Forms.Button()
        Me.Cmb_gm0905 = New System.Windows.Forms.ComboBox()
        Me.Cmb_gm0904 = New System.Windows.Forms.ComboBox()
        Me.Cmb_gm0903 = New System.Windows.Forms.ComboBox()
        Me.Cmb_gm0902 = New System.Windows.Forms.ComboBox()
        Me.Cmb_gm0901 = New System.Windows.Forms.ComboBox()
        Me.Cmb_gm0900 = New System.Windows.Forms.ComboBox()
        Me.Pic_gm0100 = New System.Windows.Forms.PictureBox()
        Me.Sb_V_gm10 = New System.Windows.Forms.VScrollBar()
        Me.Sb_H_gm10 = New System.Windows.Forms.HScrollBar()
        Me.GridofTKPos = New TALLALOR.AEC_GRID()
        Me.Tab_C010.SuspendLayout()
        Me.Tab_P100.SuspendLayout()
        Me.Panel393.SuspendLayout()
        Me.Gpb_gm0993.SuspendLayout()
        Me.Gpb_gm0992.SuspendLayout()
        Me.Gpb_gm1001.SuspendLayout()
        Me.Gpb_gm1000.SuspendLayout()
        CType(Me.Pic_gm0900, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P101.SuspendLayout()
        CType(Me.Pic_gm0100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofTKPos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_C010
        '
        Me.Tab_C010.Controls.Add(Me.Tab_P100)
        Me.Tab_C010.Controls.Add(Me.Tab_P101)
        Me.Tab_C010.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C010.Location = New System.Drawing.Point(24, 56)
        Me.Tab_C010.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C010.Name = "Tab_C010"
        Me.Tab_C010.SelectedIndex = 0
        Me.Tab_C010.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C010.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C010.TabIndex = 28
        '
        'Tab_P100
        '
        Me.Tab_P100.Controls.Add(Me.Panel393)
        Me.Tab_P100.Controls.Add(Me.Pic_gm0900)
        Me.Tab_P100.Controls.Add(Me.Bt_Help1000)
        Me.Tab_P100.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P100.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P100.Name = "Tab_P100"
        Me.Tab_P100.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P100.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P100.TabIndex = 0
        Me.Tab_P100.Text = "計算条件"
        Me.Tab_P100.UseVisualStyleBackColor = True
        '
        'Panel393
        '
        Me.Panel393.Controls.Add(Me.Gpb_gm0993)
        Me.Panel393.Controls.Add(Me.Lbl_gm1010)
        Me.Panel393.Controls.Add(Me.Lbl_gm1000)
        Me.Panel393.Controls.Add(Me.Gpb_gm0992)
        Me.Panel393.Controls.Add(Me.Gpb_gm1001)
        Me.Panel393.Controls.Add(Me.Gpb_gm1000)
        Me.Panel393.Location = New System.Drawing.Point(5, 238)
        Me.Panel393.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel393.Name = "Panel393"
        Me.Panel393.Size = New System.Drawing.Size(563, 106)
        Me.Panel393.TabIndex = 0
        '
        'Gpb_gm0993
        '
        Me.Gpb_gm0993.Controls.Add(Me.Btn_gm1017)
        Me.Gpb_gm0993.Controls.Add(Me.Btn_gm1016)
        Me.Gpb_gm0993.Controls.Add(Me.Cmb_gm1013)
        Me.Gpb_gm0993.Controls.Add(Me.Btn_gm1007)
        Me.Gpb_gm0993.Controls.Add(Me.Btn_gm1006)
        Me.Gpb_gm0993.Controls.Add(Me.Cmb_gm1003)
        Me.Gpb_gm0993.Location = New System.Drawing.Point(753, 11)
        Me.Gpb_gm0993.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0993.Name = "Gpb_gm0993"
        Me.Gpb_gm0993.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0993.Size = New System.Drawing.Size(209, 86)
        Me.Gpb_gm0993.TabIndex = 7
        Me.Gpb_gm0993.TabStop = False
        Me.Gpb_gm0993.Text = "影響線(クレーン)の計算方法"
        '
        'Btn_gm1017
        '
        Me.Btn_gm1017.Location = New System.Drawing.Point(177, 54)
        Me.Btn_gm1017.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1017.Name = "Btn_gm1017"
        Me.Btn_gm1017.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1017.TabIndex = 5
        Me.Btn_gm1017.Text = ">"
        Me.Btn_gm1017.UseVisualStyleBackColor = True
        '
        'Btn_gm1016
        '
        Me.Btn_gm1016.Location = New System.Drawing.Point(152, 54)
        Me.Btn_gm1016.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1016.Name = "Btn_gm1016"
        Me.Btn_gm1016.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1016.TabIndex = 4
        Me.Btn_gm1016.Text = "<"
        Me.Btn_gm1016.UseVisualStyleBackColor = True
        '
        'Cmb_gm1013
        '
        Me.Cmb_gm1013.FormattingEnabled = True
        Me.Cmb_gm1013.Location = New System.Drawing.Point(3, 54)
        Me.Cmb_gm1013.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm1013.Name = "Cmb_gm1013"
        Me.Cmb_gm1013.Size = New System.Drawing.Size(145, 23)
        Me.Cmb_gm1013.TabIndex = 3
        '
        'Btn_gm1007
        '
        Me.Btn_gm1007.Location = New System.Drawing.Point(177, 25)
        Me.Btn_gm1007.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1007.Name = "Btn_gm1007"
        Me.Btn_gm1007.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1007.TabIndex = 2
        Me.Btn_gm1007.Text = ">"
        Me.Btn_gm1007.UseVisualStyleBackColor = True
        '
        'Btn_gm1006
        '
        Me.Btn_gm1006.Location = New System.Drawing.Point(152, 25)
        Me.Btn_gm1006.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1006.Name = "Btn_gm1006"
        Me.Btn_gm1006.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1006.TabIndex = 1
        Me.Btn_gm1006.Text = "<"
        Me.Btn_gm1006.UseVisualStyleBackColor = True
        '
        'Cmb_gm1003
        '
        Me.Cmb_gm1003.FormattingEnabled = True
        Me.Cmb_gm1003.Location = New System.Drawing.Point(3, 25)
        Me.Cmb_gm1003.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm1003.Name = "Cmb_gm1003"
        Me.Cmb_gm1003.Size = New System.Drawing.Size(145, 23)
        Me.Cmb_gm1003.TabIndex = 0
        '
        'Lbl_gm1010
        '
        Me.Lbl_gm1010.AutoSize = True
        Me.Lbl_gm1010.Location = New System.Drawing.Point(7, 70)
        Me.Lbl_gm1010.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1010.Name = "Lbl_gm1010"
        Me.Lbl_gm1010.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm1010.TabIndex = 4
        Me.Lbl_gm1010.Text = "主桁"
        '
        'Lbl_gm1000
        '
        Me.Lbl_gm1000.AutoSize = True
        Me.Lbl_gm1000.Location = New System.Drawing.Point(7, 42)
        Me.Lbl_gm1000.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1000.Name = "Lbl_gm1000"
        Me.Lbl_gm1000.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm1000.TabIndex = 3
        Me.Lbl_gm1000.Text = "受梁"
        '
        'Gpb_gm0992
        '
        Me.Gpb_gm0992.Controls.Add(Me.Btn_gm1015)
        Me.Gpb_gm0992.Controls.Add(Me.Btn_gm1014)
        Me.Gpb_gm0992.Controls.Add(Me.Cmb_gm1012)
        Me.Gpb_gm0992.Controls.Add(Me.Btn_gm1005)
        Me.Gpb_gm0992.Controls.Add(Me.Btn_gm1004)
        Me.Gpb_gm0992.Controls.Add(Me.Cmb_gm1002)
        Me.Gpb_gm0992.Location = New System.Drawing.Point(543, 11)
        Me.Gpb_gm0992.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0992.Name = "Gpb_gm0992"
        Me.Gpb_gm0992.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0992.Size = New System.Drawing.Size(209, 86)
        Me.Gpb_gm0992.TabIndex = 2
        Me.Gpb_gm0992.TabStop = False
        Me.Gpb_gm0992.Text = "影響線の計算方法"
        '
        'Btn_gm1015
        '
        Me.Btn_gm1015.Location = New System.Drawing.Point(177, 54)
        Me.Btn_gm1015.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1015.Name = "Btn_gm1015"
        Me.Btn_gm1015.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1015.TabIndex = 5
        Me.Btn_gm1015.Text = ">"
        Me.Btn_gm1015.UseVisualStyleBackColor = True
        '
        'Btn_gm1014
        '
        Me.Btn_gm1014.Location = New System.Drawing.Point(152, 54)
        Me.Btn_gm1014.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1014.Name = "Btn_gm1014"
        Me.Btn_gm1014.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1014.TabIndex = 4
        Me.Btn_gm1014.Text = "<"
        Me.Btn_gm1014.UseVisualStyleBackColor = True
        '
        'Cmb_gm1012
        '
        Me.Cmb_gm1012.FormattingEnabled = True
        Me.Cmb_gm1012.Location = New System.Drawing.Point(3, 54)
        Me.Cmb_gm1012.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm1012.Name = "Cmb_gm1012"
        Me.Cmb_gm1012.Size = New System.Drawing.Size(145, 23)
        Me.Cmb_gm1012.TabIndex = 3
        '
        'Btn_gm1005
        '
        Me.Btn_gm1005.Location = New System.Drawing.Point(177, 25)
        Me.Btn_gm1005.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1005.Name = "Btn_gm1005"
        Me.Btn_gm1005.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1005.TabIndex = 2
        Me.Btn_gm1005.Text = ">"
        Me.Btn_gm1005.UseVisualStyleBackColor = True
        '
        'Btn_gm1004
        '
        Me.Btn_gm1004.Location = New System.Drawing.Point(152, 25)
        Me.Btn_gm1004.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1004.Name = "Btn_gm1004"
        Me.Btn_gm1004.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1004.TabIndex = 1
        Me.Btn_gm1004.Text = "<"
        Me.Btn_gm1004.UseVisualStyleBackColor = True
        '
        'Cmb_gm1002
        '
        Me.Cmb_gm1002.FormattingEnabled = True
        Me.Cmb_gm1002.Location = New System.Drawing.Point(3, 25)
        Me.Cmb_gm1002.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm1002.Name = "Cmb_gm1002"
        Me.Cmb_gm1002.Size = New System.Drawing.Size(145, 23)
        Me.Cmb_gm1002.TabIndex = 0
        '
        'Gpb_gm1001
        '
        Me.Gpb_gm1001.Controls.Add(Me.Btn_gm1013)
        Me.Gpb_gm1001.Controls.Add(Me.Btn_gm1012)
        Me.Gpb_gm1001.Controls.Add(Me.Cmb_gm1011)
        Me.Gpb_gm1001.Controls.Add(Me.Btn_gm1003)
        Me.Gpb_gm1001.Controls.Add(Me.Btn_gm1002)
        Me.Gpb_gm1001.Controls.Add(Me.Cmb_gm1001)
        Me.Gpb_gm1001.Location = New System.Drawing.Point(321, 11)
        Me.Gpb_gm1001.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1001.Name = "Gpb_gm1001"
        Me.Gpb_gm1001.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1001.Size = New System.Drawing.Size(197, 86)
        Me.Gpb_gm1001.TabIndex = 1
        Me.Gpb_gm1001.TabStop = False
        Me.Gpb_gm1001.Text = "影響線の使用方法"
        '
        'Btn_gm1013
        '
        Me.Btn_gm1013.Location = New System.Drawing.Point(167, 54)
        Me.Btn_gm1013.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1013.Name = "Btn_gm1013"
        Me.Btn_gm1013.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1013.TabIndex = 5
        Me.Btn_gm1013.Text = ">"
        Me.Btn_gm1013.UseVisualStyleBackColor = True
        '
        'Btn_gm1012
        '
        Me.Btn_gm1012.Location = New System.Drawing.Point(140, 54)
        Me.Btn_gm1012.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1012.Name = "Btn_gm1012"
        Me.Btn_gm1012.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1012.TabIndex = 4
        Me.Btn_gm1012.Text = "<"
        Me.Btn_gm1012.UseVisualStyleBackColor = True
        '
        'Cmb_gm1011
        '
        Me.Cmb_gm1011.FormattingEnabled = True
        Me.Cmb_gm1011.Location = New System.Drawing.Point(3, 55)
        Me.Cmb_gm1011.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm1011.Name = "Cmb_gm1011"
        Me.Cmb_gm1011.Size = New System.Drawing.Size(135, 23)
        Me.Cmb_gm1011.TabIndex = 3
        '
        'Btn_gm1003
        '
        Me.Btn_gm1003.Location = New System.Drawing.Point(167, 26)
        Me.Btn_gm1003.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1003.Name = "Btn_gm1003"
        Me.Btn_gm1003.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1003.TabIndex = 2
        Me.Btn_gm1003.Text = ">"
        Me.Btn_gm1003.UseVisualStyleBackColor = True
        '
        'Btn_gm1002
        '
        Me.Btn_gm1002.Location = New System.Drawing.Point(140, 26)
        Me.Btn_gm1002.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1002.Name = "Btn_gm1002"
        Me.Btn_gm1002.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1002.TabIndex = 1
        Me.Btn_gm1002.Text = "<"
        Me.Btn_gm1002.UseVisualStyleBackColor = True
        '
        'Cmb_gm1001
        '
        Me.Cmb_gm1001.FormattingEnabled = True
        Me.Cmb_gm1001.Location = New System.Drawing.Point(3, 27)
        Me.Cmb_gm1001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm1001.Name = "Cmb_gm1001"
        Me.Cmb_gm1001.Size = New System.Drawing.Size(135, 23)
        Me.Cmb_gm1001.TabIndex = 0
        '
        'Gpb_gm1000
        '
        Me.Gpb_gm1000.Controls.Add(Me.Btn_gm1011)
        Me.Gpb_gm1000.Controls.Add(Me.Btn_gm1010)
        Me.Gpb_gm1000.Controls.Add(Me.Cmb_gm1010)
        Me.Gpb_gm1000.Controls.Add(Me.Btn_gm1001)
        Me.Gpb_gm1000.Controls.Add(Me.Btn_gm1000)
        Me.Gpb_gm1000.Controls.Add(Me.Cmb_gm1000)
        Me.Gpb_gm1000.Location = New System.Drawing.Point(117, 11)
        Me.Gpb_gm1000.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1000.Name = "Gpb_gm1000"
        Me.Gpb_gm1000.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1000.Size = New System.Drawing.Size(197, 86)
        Me.Gpb_gm1000.TabIndex = 0
        Me.Gpb_gm1000.TabStop = False
        Me.Gpb_gm1000.Text = "移動荷重の設置方法"
        '
        'Btn_gm1011
        '
        Me.Btn_gm1011.Location = New System.Drawing.Point(167, 54)
        Me.Btn_gm1011.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1011.Name = "Btn_gm1011"
        Me.Btn_gm1011.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1011.TabIndex = 5
        Me.Btn_gm1011.Text = ">"
        Me.Btn_gm1011.UseVisualStyleBackColor = True
        '
        'Btn_gm1010
        '
        Me.Btn_gm1010.Location = New System.Drawing.Point(140, 54)
        Me.Btn_gm1010.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1010.Name = "Btn_gm1010"
        Me.Btn_gm1010.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1010.TabIndex = 4
        Me.Btn_gm1010.Text = "<"
        Me.Btn_gm1010.UseVisualStyleBackColor = True
        '
        'Cmb_gm1010
        '
        Me.Cmb_gm1010.FormattingEnabled = True
        Me.Cmb_gm1010.Location = New System.Drawing.Point(3, 55)
        Me.Cmb_gm1010.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm1010.Name = "Cmb_gm1010"
        Me.Cmb_gm1010.Size = New System.Drawing.Size(135, 23)
        Me.Cmb_gm1010.TabIndex = 3
        '
        'Btn_gm1001
        '
        Me.Btn_gm1001.Location = New System.Drawing.Point(167, 26)
        Me.Btn_gm1001.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1001.Name = "Btn_gm1001"
        Me.Btn_gm1001.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1001.TabIndex = 2
        Me.Btn_gm1001.Text = ">"
        Me.Btn_gm1001.UseVisualStyleBackColor = True
        '
        'Btn_gm1000
        '
        Me.Btn_gm1000.Location = New System.Drawing.Point(140, 26)
        Me.Btn_gm1000.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1000.Name = "Btn_gm1000"
        Me.Btn_gm1000.Size = New System.Drawing.Size(27, 25)
        Me.Btn_gm1000.TabIndex = 1
        Me.Btn_gm1000.Text = "<"
        Me.Btn_gm1000.UseVisualStyleBackColor = True
        '
        'Cmb_gm1000
        '
        Me.Cmb_gm1000.FormattingEnabled = True
        Me.Cmb_gm1000.Location = New System.Drawing.Point(3, 27)
        Me.Cmb_gm1000.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm1000.Name = "Cmb_gm1000"
        Me.Cmb_gm1000.Size = New System.Drawing.Size(135, 23)
        Me.Cmb_gm1000.TabIndex = 0
        '
        'Pic_gm0900
        '
        Me.Pic_gm0900.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0900.Location = New System.Drawing.Point(15, 59)
        Me.Pic_gm0900.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0900.Name = "Pic_gm0900"
        Me.Pic_gm0900.Size = New System.Drawing.Size(816, 165)
        Me.Pic_gm0900.TabIndex = 39
        Me.Pic_gm0900.TabStop = False
        '
        'Bt_Help1000
        '
        Me.Bt_Help1000.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help1000.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help1000.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help1000.Name = "Bt_Help1000"
        Me.Bt_Help1000.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help1000.TabIndex = 20
        Me.Bt_Help1000.Text = "ヘルプ"
        Me.Bt_Help1000.UseVisualStyleBackColor = True
        '
        'Tab_P101
        '
        Me.Tab_P101.Controls.Add(Me.Bt_Help1001)
        Me.Tab_P101.Controls.Add(Me.Label311)
        Me.Tab_P101.Controls.Add(Me.Label312)
        Me.Tab_P101.Controls.Add(Me.Label313)
        Me.Tab_P101.Controls.Add(Me.Label314)
        Me.Tab_P101.Controls.Add(Me.Label315)
        Me.Tab_P101.Controls.Add(Me.Label316)
        Me.Tab_P101.Controls.Add(Me.Opt_gm0901)
        Me.Tab_P101.Controls.Add(Me.Opt_gm0900)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1063)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1062)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1061)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1060)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1053)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1052)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1051)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1050)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1041)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1040)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1031)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1030)
        Me.Tab_P101.Controls.Add(Me.Btn_gm1021)
        Me.Tab_P101.Controls.Add(Me.Btn_gm01020)
        Me.Tab_P101.Controls.Add(Me.Btn_gm01011)
        Me.Tab_P101.Controls.Add(Me.Btn_gm01010)
        Me.Tab_P101.Controls.Add(Me.Btn_gm0901)
        Me.Tab_P101.Controls.Add(Me.Btn_gm0900)
        Me.Tab_P101.Controls.Add(Me.Cmb_gm0905)
        Me.Tab_P101.Controls.Add(Me.Cmb_gm0904)
        Me.Tab_P101.Controls.Add(Me.Cmb_gm0903)
        Me.Tab_P101.Controls.Add(Me.Cmb_gm0902)
        Me.Tab_P101.Controls.Add(Me.Cmb_gm0901)
        Me.Tab_P101.Controls.Add(Me.Cmb_gm0900)
        Me.Tab_P101.Controls.Add(Me.Pic_gm0100)
        Me.Tab_P101.Controls.Add(Me.Sb_V_gm10)
        Me.Tab_P101.Controls.Add(Me.Sb_H_gm10)
        Me.Tab_P101.Controls.Add(Me.GridofTKPos)
        Me.Tab_P101.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P101.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P101.Name = "Tab_P101"
        Me.Tab_P101.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P101.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P101.TabIndex = 1
        Me.Tab_P101.Text = "計算結果"
        Me.Tab_P101.UseVisualStyleBackColor = True
        '
        'Bt_Help1001
        '
        Me.Bt_Help1001.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help1001.Location = New System.Drawing.Point(969, 1)
        Me.Bt_Help1001.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help1001.Name = "Bt_Help1001"
        Me.Bt_Help1001.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help1001.TabIndex = 37
        Me.Bt_Help1001.Text = "ヘルプ"
        Me.Bt_Help1001.UseVisualStyleBackColor = True
        Me.Bt_Help1001.Visible = False
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(492, 54)
        Me.Label311.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(67, 15)
        Me.Label311.TabIndex = 36
        Me.Label311.Text = "移動荷重"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(497, 29)
        Me.Label312.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(52, 15)
        Me.Label312.TabIndex = 35
        Me.Label312.Text = "着目点"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(267, 55)
        Me.Label313.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(37, 15)
        Me.Label313.TabIndex = 34
        Me.Label313.Text = "方向"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(268, 29)
        Me.Label314.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(37, 15)
        Me.Label314.TabIndex = 33
        Me.Label314.Text = "符号"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(24, 55)
        Me.Label315.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(52, 15)
        Me.Label315.TabIndex = 32
        Me.Label315.Text = "断面力"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(24, 28)
        Me.Label316.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(52, 15)
        Me.Label316.TabIndex = 31
        Me.Label316.Text = "桁種類"
        '
        'Opt_gm0901
        '
        Me.Opt_gm0901.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0901.Location = New System.Drawing.Point(823, 125)
        Me.Opt_gm0901.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0901.Name = "Opt_gm0901"
        Me.Opt_gm0901.Size = New System.Drawing.Size(177, 41)
        Me.Opt_gm0901.TabIndex = 24
        Me.Opt_gm0901.TabStop = True
        Me.Opt_gm0901.Text = "縮　小"
        Me.Opt_gm0901.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0901.UseVisualStyleBackColor = True
        '
        'Opt_gm0900
        '
        Me.Opt_gm0900.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0900.Location = New System.Drawing.Point(823, 80)
        Me.Opt_gm0900.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0900.Name = "Opt_gm0900"
        Me.Opt_gm0900.Size = New System.Drawing.Size(177, 41)
        Me.Opt_gm0900.TabIndex = 23
        Me.Opt_gm0900.TabStop = True
        Me.Opt_gm0900.Text = "拡　大"
        Me.Opt_gm0900.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0900.UseVisualStyleBackColor = True
        '
        'Btn_gm1063
        '
        Me.Btn_gm1063.Location = New System.Drawing.Point(955, 51)
        Me.Btn_gm1063.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1063.Name = "Btn_gm1063"
        Me.Btn_gm1063.Size = New System.Drawing.Size(45, 25)
        Me.Btn_gm1063.TabIndex = 21
        Me.Btn_gm1063.Text = ">>"
        Me.Btn_gm1063.UseVisualStyleBackColor = True
        '
        'Btn_gm1062
        '
        Me.Btn_gm1062.Location = New System.Drawing.Point(911, 51)
        Me.Btn_gm1062.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1062.Name = "Btn_gm1062"
        Me.Btn_gm1062.Size = New System.Drawing.Size(45, 25)
        Me.Btn_gm1062.TabIndex = 20
        Me.Btn_gm1062.Text = ">"
        Me.Btn_gm1062.UseVisualStyleBackColor = True
        '
        'Btn_gm1061
        '
        Me.Btn_gm1061.Location = New System.Drawing.Point(867, 51)
        Me.Btn_gm1061.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1061.Name = "Btn_gm1061"
        Me.Btn_gm1061.Size = New System.Drawing.Size(45, 25)
        Me.Btn_gm1061.TabIndex = 19
        Me.Btn_gm1061.Text = "<"
        Me.Btn_gm1061.UseVisualStyleBackColor = True
        '
        'Btn_gm1060
        '
        Me.Btn_gm1060.Location = New System.Drawing.Point(823, 51)
        Me.Btn_gm1060.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1060.Name = "Btn_gm1060"
        Me.Btn_gm1060.Size = New System.Drawing.Size(45, 25)
        Me.Btn_gm1060.TabIndex = 18
        Me.Btn_gm1060.Text = "<<"
        Me.Btn_gm1060.UseVisualStyleBackColor = True
        '
        'Btn_gm1053
        '
        Me.Btn_gm1053.Location = New System.Drawing.Point(955, 24)
        Me.Btn_gm1053.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1053.Name = "Btn_gm1053"
        Me.Btn_gm1053.Size = New System.Drawing.Size(45, 25)
        Me.Btn_gm1053.TabIndex = 16
        Me.Btn_gm1053.Text = ">>"
        Me.Btn_gm1053.UseVisualStyleBackColor = True
        '
        'Btn_gm1052
        '
        Me.Btn_gm1052.Location = New System.Drawing.Point(911, 24)
        Me.Btn_gm1052.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1052.Name = "Btn_gm1052"
        Me.Btn_gm1052.Size = New System.Drawing.Size(45, 25)
        Me.Btn_gm1052.TabIndex = 15
        Me.Btn_gm1052.Text = ">"
        Me.Btn_gm1052.UseVisualStyleBackColor = True
        '
        'Btn_gm1051
        '
        Me.Btn_gm1051.Location = New System.Drawing.Point(867, 24)
        Me.Btn_gm1051.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1051.Name = "Btn_gm1051"
        Me.Btn_gm1051.Size = New System.Drawing.Size(45, 25)
        Me.Btn_gm1051.TabIndex = 14
        Me.Btn_gm1051.Text = "<"
        Me.Btn_gm1051.UseVisualStyleBackColor = True
        '
        'Btn_gm1050
        '
        Me.Btn_gm1050.Location = New System.Drawing.Point(823, 24)
        Me.Btn_gm1050.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1050.Name = "Btn_gm1050"
        Me.Btn_gm1050.Size = New System.Drawing.Size(45, 25)
        Me.Btn_gm1050.TabIndex = 13
        Me.Btn_gm1050.Text = "<<"
        Me.Btn_gm1050.UseVisualStyleBackColor = True
        '
        'Btn_gm1041
        '
        Me.Btn_gm1041.Location = New System.Drawing.Point(452, 50)
        Me.Btn_gm1041.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1041.Name = "Btn_gm1041"
        Me.Btn_gm1041.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm1041.TabIndex = 11
        Me.Btn_gm1041.Text = ">"
        Me.Btn_gm1041.UseVisualStyleBackColor = True
        '
        'Btn_gm1040
        '
        Me.Btn_gm1040.Location = New System.Drawing.Point(419, 50)
        Me.Btn_gm1040.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1040.Name = "Btn_gm1040"
        Me.Btn_gm1040.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm1040.TabIndex = 10
        Me.Btn_gm1040.Text = "<"
        Me.Btn_gm1040.UseVisualStyleBackColor = True
        '
        'Btn_gm1031
        '
        Me.Btn_gm1031.Location = New System.Drawing.Point(452, 24)
        Me.Btn_gm1031.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1031.Name = "Btn_gm1031"
        Me.Btn_gm1031.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm1031.TabIndex = 8
        Me.Btn_gm1031.Text = ">"
        Me.Btn_gm1031.UseVisualStyleBackColor = True
        '
        'Btn_gm1030
        '
        Me.Btn_gm1030.Location = New System.Drawing.Point(419, 24)
        Me.Btn_gm1030.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1030.Name = "Btn_gm1030"
        Me.Btn_gm1030.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm1030.TabIndex = 7
        Me.Btn_gm1030.Text = "<"
        Me.Btn_gm1030.UseVisualStyleBackColor = True
        '
        'Btn_gm1021
        '
        Me.Btn_gm1021.Location = New System.Drawing.Point(225, 50)
        Me.Btn_gm1021.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm1021.Name = "Btn_gm1021"
        Me.Btn_gm1021.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm1021.TabIndex = 5
        Me.Btn_gm1021.Text = ">"
        Me.Btn_gm1021.UseVisualStyleBackColor = True
        '
        'Btn_gm01020
        '
        Me.Btn_gm01020.Location = New System.Drawing.Point(192, 50)
        Me.Btn_gm01020.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm01020.Name = "Btn_gm01020"
        Me.Btn_gm01020.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm01020.TabIndex = 4
        Me.Btn_gm01020.Text = "<"
        Me.Btn_gm01020.UseVisualStyleBackColor = True
        '
        'Btn_gm01011
        '
        Me.Btn_gm01011.Location = New System.Drawing.Point(225, 24)
        Me.Btn_gm01011.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm01011.Name = "Btn_gm01011"
        Me.Btn_gm01011.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm01011.TabIndex = 2
        Me.Btn_gm01011.Text = ">"
        Me.Btn_gm01011.UseVisualStyleBackColor = True
        '
        'Btn_gm01010
        '
        Me.Btn_gm01010.Location = New System.Drawing.Point(192, 24)
        Me.Btn_gm01010.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm01010.Name = "Btn_gm01010"
        Me.Btn_gm01010.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm01010.TabIndex = 1
        Me.Btn_gm01010.Text = "<"
        Me.Btn_gm01010.UseVisualStyleBackColor = True
        '
        'Btn_gm0901
        '
        Me.Btn_gm0901.Location = New System.Drawing.Point(823, 170)
        Me.Btn_gm0901.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0901.Name = "Btn_gm0901"
        Me.Btn_gm0901.Size = New System.Drawing.Size(177, 41)
        Me.Btn_gm0901.TabIndex = 25
        Me.Btn_gm0901.Text = "全　体"
        Me.Btn_gm0901.UseVisualStyleBackColor = True
        '
        'Btn_gm0900
        '
        Me.Btn_gm0900.Location = New System.Drawing.Point(845, 290)
        Me.Btn_gm0900.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0900.Name = "Btn_gm0900"
        Me.Btn_gm0900.Size = New System.Drawing.Size(177, 30)
        Me.Btn_gm0900.TabIndex = 22
        Me.Btn_gm0900.Text = "影響線計算"
        Me.Btn_gm0900.UseVisualStyleBackColor = True
        '
        'Cmb_gm0905
        '
        Me.Cmb_gm0905.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0905.FormattingEnabled = True
        Me.Cmb_gm0905.Location = New System.Drawing.Point(564, 50)
        Me.Cmb_gm0905.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0905.Name = "Cmb_gm0905"
        Me.Cmb_gm0905.Size = New System.Drawing.Size(253, 23)
        Me.Cmb_gm0905.TabIndex = 17
        '
        'Cmb_gm0904
        '
        Me.Cmb_gm0904.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0904.FormattingEnabled = True
        Me.Cmb_gm0904.Location = New System.Drawing.Point(564, 24)
        Me.Cmb_gm0904.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0904.Name = "Cmb_gm0904"
        Me.Cmb_gm0904.Size = New System.Drawing.Size(253, 23)
        Me.Cmb_gm0904.TabIndex = 12
        '
        'Cmb_gm0903
        '
        Me.Cmb_gm0903.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0903.FormattingEnabled = True
        Me.Cmb_gm0903.Location = New System.Drawing.Point(308, 50)
        Me.Cmb_gm0903.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0903.Name = "Cmb_gm0903"
        Me.Cmb_gm0903.Size = New System.Drawing.Size(107, 23)
        Me.Cmb_gm0903.TabIndex = 9
        '
        'Cmb_gm0902
        '
        Me.Cmb_gm0902.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0902.FormattingEnabled = True
        Me.Cmb_gm0902.Location = New System.Drawing.Point(308, 24)
        Me.Cmb_gm0902.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0902.Name = "Cmb_gm0902"
        Me.Cmb_gm0902.Size = New System.Drawing.Size(107, 23)
        Me.Cmb_gm0902.TabIndex = 6
        '
        'Cmb_gm0901
        '
        Me.Cmb_gm0901.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0901.FormattingEnabled = True
        Me.Cmb_gm0901.Location = New System.Drawing.Point(81, 50)
        Me.Cmb_gm0901.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0901.Name = "Cmb_gm0901"
        Me.Cmb_gm0901.Size = New System.Drawing.Size(107, 23)
        Me.Cmb_gm0901.TabIndex = 3
        '
        'Cmb_gm0900
        '
        Me.Cmb_gm0900.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0900.FormattingEnabled = True
        Me.Cmb_gm0900.Location = New System.Drawing.Point(81, 24)
        Me.Cmb_gm0900.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0900.Name = "Cmb_gm0900"
        Me.Cmb_gm0900.Size = New System.Drawing.Size(107, 23)
        Me.Cmb_gm0900.TabIndex = 0
        '
        'Pic_gm0100
        '
        Me.Pic_gm0100.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0100.Location = New System.Drawing.Point(52, 96)
        Me.Pic_gm0100.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0100.Name = "Pic_gm0100"
        Me.Pic_gm0100.Size = New System.Drawing.Size(745, 405)
        Me.Pic_gm0100.TabIndex = 8
        Me.Pic_gm0100.TabStop = False
        '
        'Sb_V_gm10
        '
        Me.Sb_V_gm10.Location = New System.Drawing.Point(52, 76)
        Me.Sb_V_gm10.Minimum = -100
        Me.Sb_V_gm10.Name = "Sb_V_gm10"
        Me.Sb_V_gm10.Size = New System.Drawing.Size(559, 444)
        Me.Sb_V_gm10.TabIndex = 7
        '
        'Sb_H_gm10
        '
        Me.Sb_H_gm10.Location = New System.Drawing.Point(31, 94)
        Me.Sb_H_gm10.Minimum = -100
        Me.Sb_H_gm10.Name = "Sb_H_gm10"
        Me.Sb_H_gm10.Size = New System.Drawing.Size(785, 325)
        Me.Sb_H_gm10.TabIndex = 6
        '
        'GridofTKPos
        '
        Me.GridofTKPos.AEC_Cell_Col_Flg = True
        Me.GridofTKPos.AEC_Cell_EditFlg = True
        Me.GridofTKPos.AEC_Cell_MAX_Value = CType(0, UInteger)
        Me.GridofTKPos.AEC_Cell_MIN_Value = CType(0, UInteger)
        Me.GridofTKPos.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTKPos.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTKPos.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTKPos.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTKPos.AEC_EnterFlg = False
        Me.GridofTKPos.AEC_GridName = ""
        Me.GridofTKPos.AEC_Gyo_CFlg = False
        Me.GridofTKPos.AEC_Gyo_Nmax = 0
        Me.GridofTKPos.AEC_HelpMsgCtl = Nothing
        Me.GridofTKPos.AEC_HelpMsgFlag = False
        Me.GridofTKPos.Aec_Img_Click_Flg = True
        Me.GridofTKPos.AEC_Img_Enb_Change = CType(0, Byte)
        Me.GridofTKPos.AEC_KeyCmdDelFlg = False
        Me.GridofTKPos.AEC_LeaveEv_Flg = 0
        Me.GridofTKPos.AEC_LineMenuFlag = False
        Me.GridofTKPos.AEC_LineNoFlag = False
        Me.GridofTKPos.AEC_ReadOnly_Flg = False
        Me.GridofTKPos.AEC_RowCount = 0
        Me.GridofTKPos.AEC_SelectCellColor_Flg = False
        Me.GridofTKPos.AEC_Txt_Enb_Change = CType(0, Byte)
        Me.GridofTKPos.AllowUserToAddRows = False
        Me.GridofTKPos.AllowUserToDeleteRows = False
        Me.GridofTKPos.AllowUserToResizeColumns = False
        Me.GridofTKPos.AllowUserToResizeRows = False
        Me.GridofTKPos.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKPos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofTKPos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTKPos.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofTKPos.Location = New System.Drawing.Point(823, 218)
        Me.GridofTKPos.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTKPos.Name = "GridofTKPos"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKPos.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofTKPos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTKPos.RowTemplate.Height = 18
        Me.GridofTKPos.ShowCellToolTips = False
        Me.GridofTKPos.Size = New System.Drawing.Size(177, 301)
        Me.GridofTKPos.StandardTab = True
        Me.GridofTKPos.TabIndex = 26
        '
        'FrmM_EksJkn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 1068)
        Me.Controls.Add(Me.Tab_C010)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_EksJkn"
        Me.Text = "FrmM_EksJkn"
        Me.Tab_C010.ResumeLayout(False)
        Me.Tab_P100.ResumeLayout(False)
        Me.Panel393.ResumeLayout(False)
        Me.Panel393.PerformLayout()
        Me.Gpb_gm0993.ResumeLayout(False)
        Me.Gpb_gm0992.ResumeLayout(False)
        Me.Gpb_gm1001.ResumeLayout(False)
        Me.Gpb_gm1000.ResumeLayout(False)
        CType(Me.Pic_gm0900, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P101.ResumeLayout(False)
        Me.Tab_P101.PerformLayout()
        CType(Me.Pic_gm0100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofTKPos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tab_C010 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P100 As System.Windows.Forms.TabPage
    Friend WithEvents Panel393 As System.Windows.Forms.Panel
    Friend WithEvents Gpb_gm0993 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_gm1017 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1016 As System.Windows.Forms.Button
    Friend WithEvents Cmb_gm1013 As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_gm1007 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1006 As System.Windows.Forms.Button
    Friend WithEvents Cmb_gm1003 As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_gm1010 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm1000 As System.Windows.Forms.Label
    Friend WithEvents Gpb_gm0992 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_gm1015 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1014 As System.Windows.Forms.Button
    Friend WithEvents Cmb_gm1012 As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_gm1005 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1004 As System.Windows.Forms.Button
    Friend WithEvents Cmb_gm1002 As System.Windows.Forms.ComboBox
    Friend WithEvents Gpb_gm1001 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_gm1013 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1012 As System.Windows.Forms.Button
    Friend WithEvents Cmb_gm1011 As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_gm1003 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1002 As System.Windows.Forms.Button
    Friend WithEvents Cmb_gm1001 As System.Windows.Forms.ComboBox
    Friend WithEvents Gpb_gm1000 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_gm1011 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1010 As System.Windows.Forms.Button
    Friend WithEvents Cmb_gm1010 As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_gm1001 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1000 As System.Windows.Forms.Button
    Friend WithEvents Cmb_gm1000 As System.Windows.Forms.ComboBox
    Friend WithEvents Pic_gm0900 As System.Windows.Forms.PictureBox
    Friend WithEvents Bt_Help1000 As System.Windows.Forms.Button
    Friend WithEvents Tab_P101 As System.Windows.Forms.TabPage
    Friend WithEvents Bt_Help1001 As System.Windows.Forms.Button
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Opt_gm0901 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0900 As System.Windows.Forms.RadioButton
    Friend WithEvents Btn_gm1063 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1062 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1061 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1060 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1053 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1052 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1051 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1050 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1041 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1040 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1031 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1030 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm1021 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm01020 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm01011 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm01010 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0901 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0900 As System.Windows.Forms.Button
    Friend WithEvents Cmb_gm0905 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_gm0904 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_gm0903 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_gm0902 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_gm0901 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_gm0900 As System.Windows.Forms.ComboBox
    Friend WithEvents Pic_gm0100 As System.Windows.Forms.PictureBox
    Friend WithEvents Sb_V_gm10 As System.Windows.Forms.VScrollBar
    Friend WithEvents Sb_H_gm10 As System.Windows.Forms.HScrollBar
    Friend WithEvents GridofTKPos As TALLALOR.AEC_GRID
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_KuiSun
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tab_C001 = New System.Windows.Forms.TabControl()
        Me.Tab_P010 = New System.Windows.Forms.TabPage()
        Me.Chk_gm0100 = New System.Windows.Forms.CheckBox()
        Me.Pnl_gm0100 = New System.Windows.Forms.Panel()
        Me.Cmb_gm0100 = New System.Windows.Forms.ComboBox()
        Me.Gpb_gm0100 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0100 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0101 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0101 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0102 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0103 = New System.Windows.Forms.RadioButton()
        Me.GridofKuiSun = New TALLALOR.AEC_GRID()
        Me.Tab_P011 = New System.Windows.Forms.TabPage()
        Me.Chk_gm0101 = New System.Windows.Forms.CheckBox()
        Me.Pnl_gm0101 = New System.Windows.Forms.Panel()
        Me.Cmb_gm0101 = New System.Windows.Forms.ComboBox()
        Me.Gpb_gm0102 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0104 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0105 = New System.Windows.Forms.RadioButton()
        Me.GridofKuiHky = New TALLALOR.AEC_GRID()
        Me.Tab_P012 = New System.Windows.Forms.TabPage()
        Me.Chk_gm0102 = New System.Windows.Forms.CheckBox()
        Me.Pnl_gm0102 = New System.Windows.Forms.Panel()
        Me.Cmb_gm0102 = New System.Windows.Forms.ComboBox()
        Me.Chk_gm0103 = New System.Windows.Forms.CheckBox()
        Me.Pnl_gm0103 = New System.Windows.Forms.Panel()
        Me.Cmb_gm0103 = New System.Windows.Forms.ComboBox()
        Me.Gpb_gm0103 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_gm0100 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_gm0101 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Txt_gm0102 = New System.Windows.Forms.TextBox()
        Me.GridofKuiFsk0 = New TALLALOR.AEC_GRID()
        Me.Gpb_gm0104 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_gm0103 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_gm0104 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txt_gm0105 = New System.Windows.Forms.TextBox()
        Me.GridofKuiFsk1 = New TALLALOR.AEC_GRID()
        Me.Tab_C001.SuspendLayout()
        Me.Tab_P010.SuspendLayout()
        Me.Pnl_gm0100.SuspendLayout()
        Me.Gpb_gm0100.SuspendLayout()
        Me.Gpb_gm0101.SuspendLayout()
        Me.Tab_P011.SuspendLayout()
        Me.Pnl_gm0101.SuspendLayout()
        Me.Gpb_gm0102.SuspendLayout()
        Me.Tab_P012.SuspendLayout()
        Me.Pnl_gm0102.SuspendLayout()
        Me.Pnl_gm0103.SuspendLayout()
        Me.Gpb_gm0103.SuspendLayout()
        Me.Gpb_gm0104.SuspendLayout()
        CType(Me.GridofKuiSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofKuiHky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofKuiFsk0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofKuiFsk1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_C001
        '
        Me.Tab_C001.Controls.Add(Me.Tab_P010)
        Me.Tab_C001.Controls.Add(Me.Tab_P011)
        Me.Tab_C001.Controls.Add(Me.Tab_P012)
        Me.Tab_C001.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C001.Location = New System.Drawing.Point(66, 108)
        Me.Tab_C001.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C001.Name = "Tab_C001"
        Me.Tab_C001.SelectedIndex = 0
        Me.Tab_C001.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C001.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C001.TabIndex = 23
        '
        'Tab_P010
        '
        Me.Tab_P010.Controls.Add(Me.Chk_gm0100)
        Me.Tab_P010.Controls.Add(Me.Pnl_gm0100)
        Me.Tab_P010.Controls.Add(Me.Gpb_gm0100)
        Me.Tab_P010.Controls.Add(Me.Gpb_gm0101)
        Me.Tab_P010.Controls.Add(Me.GridofKuiSun)
        Me.Tab_P010.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P010.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P010.Name = "Tab_P010"
        Me.Tab_P010.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P010.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P010.TabIndex = 0
        Me.Tab_P010.Text = "杭寸法"
        Me.Tab_P010.UseVisualStyleBackColor = True
        '
        'Chk_gm0100
        '
        Me.Chk_gm0100.Location = New System.Drawing.Point(7, 8)
        Me.Chk_gm0100.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0100.Name = "Chk_gm0100"
        Me.Chk_gm0100.Size = New System.Drawing.Size(188, 20)
        Me.Chk_gm0100.TabIndex = 0
        Me.Chk_gm0100.Text = "法線平行方向毎に設定"
        Me.Chk_gm0100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Chk_gm0100.UseVisualStyleBackColor = True
        '
        'Pnl_gm0100
        '
        Me.Pnl_gm0100.Controls.Add(Me.Cmb_gm0100)
        Me.Pnl_gm0100.Location = New System.Drawing.Point(197, 4)
        Me.Pnl_gm0100.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0100.Name = "Pnl_gm0100"
        Me.Pnl_gm0100.Size = New System.Drawing.Size(232, 28)
        Me.Pnl_gm0100.TabIndex = 1
        '
        'Cmb_gm0100
        '
        Me.Cmb_gm0100.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0100.FormattingEnabled = True
        Me.Cmb_gm0100.Location = New System.Drawing.Point(1, 2)
        Me.Cmb_gm0100.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0100.Name = "Cmb_gm0100"
        Me.Cmb_gm0100.Size = New System.Drawing.Size(225, 23)
        Me.Cmb_gm0100.TabIndex = 0
        '
        'Gpb_gm0100
        '
        Me.Gpb_gm0100.Controls.Add(Me.Opt_gm0100)
        Me.Gpb_gm0100.Controls.Add(Me.Opt_gm0101)
        Me.Gpb_gm0100.Location = New System.Drawing.Point(440, 4)
        Me.Gpb_gm0100.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0100.Name = "Gpb_gm0100"
        Me.Gpb_gm0100.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0100.Size = New System.Drawing.Size(240, 56)
        Me.Gpb_gm0100.TabIndex = 2
        Me.Gpb_gm0100.TabStop = False
        Me.Gpb_gm0100.Text = "杭頭位置の設定"
        '
        'Opt_gm0100
        '
        Me.Opt_gm0100.AutoSize = True
        Me.Opt_gm0100.Location = New System.Drawing.Point(12, 24)
        Me.Opt_gm0100.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0100.Name = "Opt_gm0100"
        Me.Opt_gm0100.Size = New System.Drawing.Size(100, 19)
        Me.Opt_gm0100.TabIndex = 0
        Me.Opt_gm0100.TabStop = True
        Me.Opt_gm0100.Text = "上部工下端"
        Me.Opt_gm0100.UseVisualStyleBackColor = True
        '
        'Opt_gm0101
        '
        Me.Opt_gm0101.AutoSize = True
        Me.Opt_gm0101.Location = New System.Drawing.Point(124, 24)
        Me.Opt_gm0101.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0101.Name = "Opt_gm0101"
        Me.Opt_gm0101.Size = New System.Drawing.Size(100, 19)
        Me.Opt_gm0101.TabIndex = 1
        Me.Opt_gm0101.TabStop = True
        Me.Opt_gm0101.Text = "上部工図心"
        Me.Opt_gm0101.UseVisualStyleBackColor = True
        '
        'Gpb_gm0101
        '
        Me.Gpb_gm0101.Controls.Add(Me.Opt_gm0102)
        Me.Gpb_gm0101.Controls.Add(Me.Opt_gm0103)
        Me.Gpb_gm0101.Location = New System.Drawing.Point(688, 4)
        Me.Gpb_gm0101.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0101.Name = "Gpb_gm0101"
        Me.Gpb_gm0101.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0101.Size = New System.Drawing.Size(240, 56)
        Me.Gpb_gm0101.TabIndex = 3
        Me.Gpb_gm0101.TabStop = False
        Me.Gpb_gm0101.Text = "杭長の設定"
        '
        'Opt_gm0102
        '
        Me.Opt_gm0102.AutoSize = True
        Me.Opt_gm0102.Location = New System.Drawing.Point(12, 24)
        Me.Opt_gm0102.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0102.Name = "Opt_gm0102"
        Me.Opt_gm0102.Size = New System.Drawing.Size(100, 19)
        Me.Opt_gm0102.TabIndex = 0
        Me.Opt_gm0102.TabStop = True
        Me.Opt_gm0102.Text = "杭全長"
        Me.Opt_gm0102.UseVisualStyleBackColor = True
        '
        'Opt_gm0103
        '
        Me.Opt_gm0103.AutoSize = True
        Me.Opt_gm0103.Location = New System.Drawing.Point(124, 24)
        Me.Opt_gm0103.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0103.Name = "Opt_gm0103"
        Me.Opt_gm0103.Size = New System.Drawing.Size(100, 19)
        Me.Opt_gm0103.TabIndex = 1
        Me.Opt_gm0103.TabStop = True
        Me.Opt_gm0103.Text = "根入れ長"
        Me.Opt_gm0103.UseVisualStyleBackColor = True
        '
        'GridofKuiSun
        '
        Me.GridofKuiSun.AEC_Cell_Col_Flg = True
        Me.GridofKuiSun.AEC_Cell_EditFlg = True
        Me.GridofKuiSun.AEC_Cell_MAX_Value = 0.0R
        Me.GridofKuiSun.AEC_Cell_MIN_Value = 0.0R
        Me.GridofKuiSun.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKuiSun.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKuiSun.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKuiSun.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKuiSun.AEC_EnterFlg = False
        Me.GridofKuiSun.AEC_GridName = ""
        Me.GridofKuiSun.AEC_Gyo_CFlg = False
        Me.GridofKuiSun.AEC_Gyo_Nmax = 0
        Me.GridofKuiSun.AEC_HelpMsgCtl = Nothing
        Me.GridofKuiSun.AEC_HelpMsgFlag = False
        Me.GridofKuiSun.Aec_Img_Click_Flg = True
        Me.GridofKuiSun.AEC_Img_Enb_Change = 0
        Me.GridofKuiSun.AEC_KeyCmdDelFlg = False
        Me.GridofKuiSun.AEC_LeaveEv_Flg = 0
        Me.GridofKuiSun.AEC_LineMenuFlag = False
        Me.GridofKuiSun.AEC_LineNoFlag = False
        Me.GridofKuiSun.AEC_ReadOnly_Flg = False
        Me.GridofKuiSun.AEC_RowCount = 0
        Me.GridofKuiSun.AEC_SelectCellColor_Flg = False
        Me.GridofKuiSun.AEC_Txt_Enb_Change = 0
        Me.GridofKuiSun.AllowUserToAddRows = False
        Me.GridofKuiSun.AllowUserToDeleteRows = False
        Me.GridofKuiSun.AllowUserToResizeColumns = False
        Me.GridofKuiSun.AllowUserToResizeRows = False
        Me.GridofKuiSun.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKuiSun.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofKuiSun.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofKuiSun.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofKuiSun.Location = New System.Drawing.Point(4, 64)
        Me.GridofKuiSun.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofKuiSun.Name = "GridofKuiSun"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKuiSun.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofKuiSun.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKuiSun.RowTemplate.Height = 21
        Me.GridofKuiSun.ShowCellToolTips = False
        Me.GridofKuiSun.Size = New System.Drawing.Size(925, 464)
        Me.GridofKuiSun.StandardTab = True
        Me.GridofKuiSun.TabIndex = 4
        '
        'Tab_P011
        '
        Me.Tab_P011.Controls.Add(Me.Chk_gm0101)
        Me.Tab_P011.Controls.Add(Me.Pnl_gm0101)
        Me.Tab_P011.Controls.Add(Me.Gpb_gm0102)
        Me.Tab_P011.Controls.Add(Me.GridofKuiHky)
        Me.Tab_P011.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P011.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P011.Name = "Tab_P011"
        Me.Tab_P011.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P011.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P011.TabIndex = 1
        Me.Tab_P011.Text = "補強"
        Me.Tab_P011.UseVisualStyleBackColor = True
        '
        'Chk_gm0101
        '
        Me.Chk_gm0101.Location = New System.Drawing.Point(7, 8)
        Me.Chk_gm0101.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0101.Name = "Chk_gm0101"
        Me.Chk_gm0101.Size = New System.Drawing.Size(188, 20)
        Me.Chk_gm0101.TabIndex = 0
        Me.Chk_gm0101.Text = "法線平行方向毎に設定"
        Me.Chk_gm0101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Chk_gm0101.UseVisualStyleBackColor = True
        '
        'Pnl_gm0101
        '
        Me.Pnl_gm0101.Controls.Add(Me.Cmb_gm0101)
        Me.Pnl_gm0101.Location = New System.Drawing.Point(197, 4)
        Me.Pnl_gm0101.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0101.Name = "Pnl_gm0101"
        Me.Pnl_gm0101.Size = New System.Drawing.Size(232, 28)
        Me.Pnl_gm0101.TabIndex = 1
        '
        'Cmb_gm0101
        '
        Me.Cmb_gm0101.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0101.FormattingEnabled = True
        Me.Cmb_gm0101.Location = New System.Drawing.Point(1, 2)
        Me.Cmb_gm0101.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0101.Name = "Cmb_gm0101"
        Me.Cmb_gm0101.Size = New System.Drawing.Size(225, 23)
        Me.Cmb_gm0101.TabIndex = 0
        '
        'Gpb_gm0102
        '
        Me.Gpb_gm0102.Controls.Add(Me.Opt_gm0104)
        Me.Gpb_gm0102.Controls.Add(Me.Opt_gm0105)
        Me.Gpb_gm0102.Location = New System.Drawing.Point(440, 4)
        Me.Gpb_gm0102.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0102.Name = "Gpb_gm0102"
        Me.Gpb_gm0102.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0102.Size = New System.Drawing.Size(240, 56)
        Me.Gpb_gm0102.TabIndex = 2
        Me.Gpb_gm0102.TabStop = False
        Me.Gpb_gm0102.Text = "杭の補強"
        '
        'Opt_gm0104
        '
        Me.Opt_gm0104.AutoSize = True
        Me.Opt_gm0104.Location = New System.Drawing.Point(12, 24)
        Me.Opt_gm0104.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0104.Name = "Opt_gm0104"
        Me.Opt_gm0104.Size = New System.Drawing.Size(100, 19)
        Me.Opt_gm0104.TabIndex = 0
        Me.Opt_gm0104.TabStop = True
        Me.Opt_gm0104.Text = "補強なし"
        Me.Opt_gm0104.UseVisualStyleBackColor = True
        '
        'Opt_gm0105
        '
        Me.Opt_gm0105.AutoSize = True
        Me.Opt_gm0105.Location = New System.Drawing.Point(124, 24)
        Me.Opt_gm0105.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0105.Name = "Opt_gm0105"
        Me.Opt_gm0105.Size = New System.Drawing.Size(100, 19)
        Me.Opt_gm0105.TabIndex = 1
        Me.Opt_gm0105.TabStop = True
        Me.Opt_gm0105.Text = "補強あり"
        Me.Opt_gm0105.UseVisualStyleBackColor = True
        '
        'GridofKuiHky
        '
        Me.GridofKuiHky.AEC_Cell_Col_Flg = True
        Me.GridofKuiHky.AEC_Cell_EditFlg = True
        Me.GridofKuiHky.AEC_Cell_MAX_Value = 0.0R
        Me.GridofKuiHky.AEC_Cell_MIN_Value = 0.0R
        Me.GridofKuiHky.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKuiHky.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKuiHky.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKuiHky.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKuiHky.AEC_EnterFlg = False
        Me.GridofKuiHky.AEC_GridName = ""
        Me.GridofKuiHky.AEC_Gyo_CFlg = False
        Me.GridofKuiHky.AEC_Gyo_Nmax = 0
        Me.GridofKuiHky.AEC_HelpMsgCtl = Nothing
        Me.GridofKuiHky.AEC_HelpMsgFlag = False
        Me.GridofKuiHky.Aec_Img_Click_Flg = True
        Me.GridofKuiHky.AEC_Img_Enb_Change = 0
        Me.GridofKuiHky.AEC_KeyCmdDelFlg = False
        Me.GridofKuiHky.AEC_LeaveEv_Flg = 0
        Me.GridofKuiHky.AEC_LineMenuFlag = False
        Me.GridofKuiHky.AEC_LineNoFlag = False
        Me.GridofKuiHky.AEC_ReadOnly_Flg = False
        Me.GridofKuiHky.AEC_RowCount = 0
        Me.GridofKuiHky.AEC_SelectCellColor_Flg = False
        Me.GridofKuiHky.AEC_Txt_Enb_Change = 0
        Me.GridofKuiHky.AllowUserToAddRows = False
        Me.GridofKuiHky.AllowUserToDeleteRows = False
        Me.GridofKuiHky.AllowUserToResizeColumns = False
        Me.GridofKuiHky.AllowUserToResizeRows = False
        Me.GridofKuiHky.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKuiHky.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofKuiHky.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofKuiHky.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofKuiHky.Location = New System.Drawing.Point(4, 64)
        Me.GridofKuiHky.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofKuiHky.Name = "GridofKuiHky"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKuiHky.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofKuiHky.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKuiHky.RowTemplate.Height = 21
        Me.GridofKuiHky.ShowCellToolTips = False
        Me.GridofKuiHky.Size = New System.Drawing.Size(925, 240)
        Me.GridofKuiHky.StandardTab = True
        Me.GridofKuiHky.TabIndex = 3
        '
        'Tab_P012
        '
        Me.Tab_P012.Controls.Add(Me.Chk_gm0102)
        Me.Tab_P012.Controls.Add(Me.Pnl_gm0102)
        Me.Tab_P012.Controls.Add(Me.Chk_gm0103)
        Me.Tab_P012.Controls.Add(Me.Pnl_gm0103)
        Me.Tab_P012.Controls.Add(Me.Gpb_gm0103)
        Me.Tab_P012.Controls.Add(Me.Gpb_gm0104)
        Me.Tab_P012.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P012.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P012.Name = "Tab_P012"
        Me.Tab_P012.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P012.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P012.TabIndex = 2
        Me.Tab_P012.Text = "腐食"
        Me.Tab_P012.UseVisualStyleBackColor = True
        '
        'Chk_gm0102
        '
        Me.Chk_gm0102.Location = New System.Drawing.Point(7, 6)
        Me.Chk_gm0102.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0102.Name = "Chk_gm0102"
        Me.Chk_gm0102.Size = New System.Drawing.Size(188, 20)
        Me.Chk_gm0102.TabIndex = 0
        Me.Chk_gm0102.Text = "法線平行方向毎に設定"
        Me.Chk_gm0102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Chk_gm0102.UseVisualStyleBackColor = True
        '
        'Pnl_gm0102
        '
        Me.Pnl_gm0102.Controls.Add(Me.Cmb_gm0102)
        Me.Pnl_gm0102.Location = New System.Drawing.Point(197, 2)
        Me.Pnl_gm0102.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0102.Name = "Pnl_gm0102"
        Me.Pnl_gm0102.Size = New System.Drawing.Size(232, 28)
        Me.Pnl_gm0102.TabIndex = 1
        '
        'Cmb_gm0102
        '
        Me.Cmb_gm0102.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0102.FormattingEnabled = True
        Me.Cmb_gm0102.Location = New System.Drawing.Point(1, 2)
        Me.Cmb_gm0102.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0102.Name = "Cmb_gm0102"
        Me.Cmb_gm0102.Size = New System.Drawing.Size(225, 23)
        Me.Cmb_gm0102.TabIndex = 0
        '
        'Chk_gm0103
        '
        Me.Chk_gm0103.Location = New System.Drawing.Point(7, 34)
        Me.Chk_gm0103.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0103.Name = "Chk_gm0103"
        Me.Chk_gm0103.Size = New System.Drawing.Size(188, 20)
        Me.Chk_gm0103.TabIndex = 2
        Me.Chk_gm0103.Text = "法線直角方向毎に設定"
        Me.Chk_gm0103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Chk_gm0103.UseVisualStyleBackColor = True
        '
        'Pnl_gm0103
        '
        Me.Pnl_gm0103.Controls.Add(Me.Cmb_gm0103)
        Me.Pnl_gm0103.Location = New System.Drawing.Point(197, 30)
        Me.Pnl_gm0103.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0103.Name = "Pnl_gm0103"
        Me.Pnl_gm0103.Size = New System.Drawing.Size(232, 28)
        Me.Pnl_gm0103.TabIndex = 3
        '
        'Cmb_gm0103
        '
        Me.Cmb_gm0103.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0103.FormattingEnabled = True
        Me.Cmb_gm0103.Location = New System.Drawing.Point(1, 2)
        Me.Cmb_gm0103.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0103.Name = "Cmb_gm0103"
        Me.Cmb_gm0103.Size = New System.Drawing.Size(225, 23)
        Me.Cmb_gm0103.TabIndex = 0
        '
        'Gpb_gm0103
        '
        Me.Gpb_gm0103.Controls.Add(Me.Label1)
        Me.Gpb_gm0103.Controls.Add(Me.Txt_gm0100)
        Me.Gpb_gm0103.Controls.Add(Me.Label2)
        Me.Gpb_gm0103.Controls.Add(Me.Txt_gm0101)
        Me.Gpb_gm0103.Controls.Add(Me.Label3)
        Me.Gpb_gm0103.Controls.Add(Me.Txt_gm0102)
        Me.Gpb_gm0103.Controls.Add(Me.GridofKuiFsk0)
        Me.Gpb_gm0103.Location = New System.Drawing.Point(4, 62)
        Me.Gpb_gm0103.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0103.Name = "Gpb_gm0103"
        Me.Gpb_gm0103.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0103.Size = New System.Drawing.Size(455, 468)
        Me.Gpb_gm0103.TabIndex = 4
        Me.Gpb_gm0103.TabStop = False
        Me.Gpb_gm0103.Text = "現況"
        '
        'Gpb_gm0104
        '
        Me.Gpb_gm0104.Controls.Add(Me.Label4)
        Me.Gpb_gm0104.Controls.Add(Me.Txt_gm0103)
        Me.Gpb_gm0104.Controls.Add(Me.Label5)
        Me.Gpb_gm0104.Controls.Add(Me.Txt_gm0104)
        Me.Gpb_gm0104.Controls.Add(Me.Label6)
        Me.Gpb_gm0104.Controls.Add(Me.Txt_gm0105)
        Me.Gpb_gm0104.Controls.Add(Me.GridofKuiFsk1)
        Me.Gpb_gm0104.Location = New System.Drawing.Point(471, 62)
        Me.Gpb_gm0104.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0104.Name = "Gpb_gm0104"
        Me.Gpb_gm0104.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0104.Size = New System.Drawing.Size(455, 468)
        Me.Gpb_gm0104.TabIndex = 5
        Me.Gpb_gm0104.TabStop = False
        Me.Gpb_gm0104.Text = "耐用期間"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "防食率"
        '
        'Txt_gm0100
        '
        Me.Txt_gm0100.Location = New System.Drawing.Point(74, 24)
        Me.Txt_gm0100.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0100.Name = "Txt_gm0100"
        Me.Txt_gm0100.Size = New System.Drawing.Size(60, 22)
        Me.Txt_gm0100.TabIndex = 1
        Me.Txt_gm0100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(146, 28)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "防食年数"
        '
        'Txt_gm0101
        '
        Me.Txt_gm0101.Location = New System.Drawing.Point(232, 24)
        Me.Txt_gm0101.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0101.Name = "Txt_gm0101"
        Me.Txt_gm0101.Size = New System.Drawing.Size(60, 22)
        Me.Txt_gm0101.TabIndex = 3
        Me.Txt_gm0101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(304, 28)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "耐用年数"
        '
        'Txt_gm0102
        '
        Me.Txt_gm0102.Location = New System.Drawing.Point(372, 24)
        Me.Txt_gm0102.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0102.Name = "Txt_gm0102"
        Me.Txt_gm0102.Size = New System.Drawing.Size(60, 22)
        Me.Txt_gm0102.TabIndex = 5
        Me.Txt_gm0102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GridofKuiFsk0
        '
        Me.GridofKuiFsk0.AEC_Cell_Col_Flg = True
        Me.GridofKuiFsk0.AEC_Cell_EditFlg = True
        Me.GridofKuiFsk0.AEC_Cell_MAX_Value = 0.0R
        Me.GridofKuiFsk0.AEC_Cell_MIN_Value = 0.0R
        Me.GridofKuiFsk0.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKuiFsk0.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKuiFsk0.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKuiFsk0.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKuiFsk0.AEC_EnterFlg = False
        Me.GridofKuiFsk0.AEC_GridName = ""
        Me.GridofKuiFsk0.AEC_Gyo_CFlg = False
        Me.GridofKuiFsk0.AEC_Gyo_Nmax = 0
        Me.GridofKuiFsk0.AEC_HelpMsgCtl = Nothing
        Me.GridofKuiFsk0.AEC_HelpMsgFlag = False
        Me.GridofKuiFsk0.Aec_Img_Click_Flg = True
        Me.GridofKuiFsk0.AEC_Img_Enb_Change = 0
        Me.GridofKuiFsk0.AEC_KeyCmdDelFlg = False
        Me.GridofKuiFsk0.AEC_LeaveEv_Flg = 0
        Me.GridofKuiFsk0.AEC_LineMenuFlag = False
        Me.GridofKuiFsk0.AEC_LineNoFlag = False
        Me.GridofKuiFsk0.AEC_ReadOnly_Flg = False
        Me.GridofKuiFsk0.AEC_RowCount = 0
        Me.GridofKuiFsk0.AEC_SelectCellColor_Flg = False
        Me.GridofKuiFsk0.AEC_Txt_Enb_Change = 0
        Me.GridofKuiFsk0.AllowUserToAddRows = False
        Me.GridofKuiFsk0.AllowUserToDeleteRows = False
        Me.GridofKuiFsk0.AllowUserToResizeColumns = False
        Me.GridofKuiFsk0.AllowUserToResizeRows = False
        Me.GridofKuiFsk0.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKuiFsk0.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofKuiFsk0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofKuiFsk0.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofKuiFsk0.Location = New System.Drawing.Point(7, 54)
        Me.GridofKuiFsk0.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofKuiFsk0.Name = "GridofKuiFsk0"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKuiFsk0.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofKuiFsk0.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKuiFsk0.RowTemplate.Height = 21
        Me.GridofKuiFsk0.ShowCellToolTips = False
        Me.GridofKuiFsk0.Size = New System.Drawing.Size(440, 407)
        Me.GridofKuiFsk0.StandardTab = True
        Me.GridofKuiFsk0.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 28)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "防食率"
        '
        'Txt_gm0103
        '
        Me.Txt_gm0103.Location = New System.Drawing.Point(74, 24)
        Me.Txt_gm0103.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0103.Name = "Txt_gm0103"
        Me.Txt_gm0103.Size = New System.Drawing.Size(60, 22)
        Me.Txt_gm0103.TabIndex = 1
        Me.Txt_gm0103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(146, 28)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 15)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "防食年数"
        '
        'Txt_gm0104
        '
        Me.Txt_gm0104.Location = New System.Drawing.Point(232, 24)
        Me.Txt_gm0104.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0104.Name = "Txt_gm0104"
        Me.Txt_gm0104.Size = New System.Drawing.Size(60, 22)
        Me.Txt_gm0104.TabIndex = 3
        Me.Txt_gm0104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(304, 28)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 15)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "耐用年数"
        '
        'Txt_gm0105
        '
        Me.Txt_gm0105.Location = New System.Drawing.Point(372, 24)
        Me.Txt_gm0105.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0105.Name = "Txt_gm0105"
        Me.Txt_gm0105.Size = New System.Drawing.Size(60, 22)
        Me.Txt_gm0105.TabIndex = 5
        Me.Txt_gm0105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GridofKuiFsk1
        '
        Me.GridofKuiFsk1.AEC_Cell_Col_Flg = True
        Me.GridofKuiFsk1.AEC_Cell_EditFlg = True
        Me.GridofKuiFsk1.AEC_Cell_MAX_Value = 0.0R
        Me.GridofKuiFsk1.AEC_Cell_MIN_Value = 0.0R
        Me.GridofKuiFsk1.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKuiFsk1.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKuiFsk1.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKuiFsk1.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKuiFsk1.AEC_EnterFlg = False
        Me.GridofKuiFsk1.AEC_GridName = ""
        Me.GridofKuiFsk1.AEC_Gyo_CFlg = False
        Me.GridofKuiFsk1.AEC_Gyo_Nmax = 0
        Me.GridofKuiFsk1.AEC_HelpMsgCtl = Nothing
        Me.GridofKuiFsk1.AEC_HelpMsgFlag = False
        Me.GridofKuiFsk1.Aec_Img_Click_Flg = True
        Me.GridofKuiFsk1.AEC_Img_Enb_Change = 0
        Me.GridofKuiFsk1.AEC_KeyCmdDelFlg = False
        Me.GridofKuiFsk1.AEC_LeaveEv_Flg = 0
        Me.GridofKuiFsk1.AEC_LineMenuFlag = False
        Me.GridofKuiFsk1.AEC_LineNoFlag = False
        Me.GridofKuiFsk1.AEC_ReadOnly_Flg = False
        Me.GridofKuiFsk1.AEC_RowCount = 0
        Me.GridofKuiFsk1.AEC_SelectCellColor_Flg = False
        Me.GridofKuiFsk1.AEC_Txt_Enb_Change = 0
        Me.GridofKuiFsk1.AllowUserToAddRows = False
        Me.GridofKuiFsk1.AllowUserToDeleteRows = False
        Me.GridofKuiFsk1.AllowUserToResizeColumns = False
        Me.GridofKuiFsk1.AllowUserToResizeRows = False
        Me.GridofKuiFsk1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKuiFsk1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofKuiFsk1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofKuiFsk1.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofKuiFsk1.Location = New System.Drawing.Point(7, 54)
        Me.GridofKuiFsk1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofKuiFsk1.Name = "GridofKuiFsk1"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKuiFsk1.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofKuiFsk1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKuiFsk1.RowTemplate.Height = 21
        Me.GridofKuiFsk1.ShowCellToolTips = False
        Me.GridofKuiFsk1.Size = New System.Drawing.Size(440, 407)
        Me.GridofKuiFsk1.StandardTab = True
        Me.GridofKuiFsk1.TabIndex = 6
        '
        'FrmM_KuiSun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1457, 1149)
        Me.Controls.Add(Me.Tab_C001)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_KuiSun"
        Me.Text = "FrmM_KuiSun"
        Me.Tab_C001.ResumeLayout(False)
        Me.Tab_P010.ResumeLayout(False)
        Me.Pnl_gm0100.ResumeLayout(False)
        Me.Gpb_gm0100.ResumeLayout(False)
        Me.Gpb_gm0100.PerformLayout()
        Me.Gpb_gm0101.ResumeLayout(False)
        Me.Gpb_gm0101.PerformLayout()
        Me.Tab_P011.ResumeLayout(False)
        Me.Pnl_gm0101.ResumeLayout(False)
        Me.Gpb_gm0102.ResumeLayout(False)
        Me.Gpb_gm0102.PerformLayout()
        Me.Tab_P012.ResumeLayout(False)
        Me.Pnl_gm0102.ResumeLayout(False)
        Me.Pnl_gm0103.ResumeLayout(False)
        Me.Gpb_gm0103.ResumeLayout(False)
        Me.Gpb_gm0103.PerformLayout()
        Me.Gpb_gm0104.ResumeLayout(False)
        Me.Gpb_gm0104.PerformLayout()
        CType(Me.GridofKuiSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofKuiHky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofKuiFsk0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofKuiFsk1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tab_C001 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P010 As System.Windows.Forms.TabPage
    Friend WithEvents Chk_gm0100 As System.Windows.Forms.CheckBox
    Friend WithEvents Pnl_gm0100 As System.Windows.Forms.Panel
    Friend WithEvents Cmb_gm0100 As System.Windows.Forms.ComboBox
    Friend WithEvents Gpb_gm0100 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0100 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0101 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0101 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0102 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0103 As System.Windows.Forms.RadioButton
    Friend WithEvents GridofKuiSun As TALLALOR.AEC_GRID
    Friend WithEvents Tab_P011 As System.Windows.Forms.TabPage
    Friend WithEvents Chk_gm0101 As System.Windows.Forms.CheckBox
    Friend WithEvents Pnl_gm0101 As System.Windows.Forms.Panel
    Friend WithEvents Cmb_gm0101 As System.Windows.Forms.ComboBox
    Friend WithEvents Gpb_gm0102 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0104 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0105 As System.Windows.Forms.RadioButton
    Friend WithEvents GridofKuiHky As TALLALOR.AEC_GRID
    Friend WithEvents Tab_P012 As System.Windows.Forms.TabPage
    Friend WithEvents Chk_gm0102 As System.Windows.Forms.CheckBox
    Friend WithEvents Pnl_gm0102 As System.Windows.Forms.Panel
    Friend WithEvents Cmb_gm0102 As System.Windows.Forms.ComboBox
    Friend WithEvents Chk_gm0103 As System.Windows.Forms.CheckBox
    Friend WithEvents Pnl_gm0103 As System.Windows.Forms.Panel
    Friend WithEvents Cmb_gm0103 As System.Windows.Forms.ComboBox
    Friend WithEvents Gpb_gm0103 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0100 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0101 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0102 As System.Windows.Forms.TextBox
    Friend WithEvents GridofKuiFsk0 As TALLALOR.AEC_GRID
    Friend WithEvents Gpb_gm0104 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0103 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0104 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0105 As System.Windows.Forms.TextBox
    Friend WithEvents GridofKuiFsk1 As TALLALOR.AEC_GRID
End Class

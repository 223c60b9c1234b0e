Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        Me.Panel193.SuspendLayout()
        Me.Tab_P021.SuspendLayout()
        Me.Gpb_gm211.SuspendLayout()
        Me.Panel234.SuspendLayout()
        CType(Me.GridofGnk_Sk105, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel197.SuspendLayout()
        CType(Me.GridofGnk_Sk106, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel260.SuspendLayout()
        CType(Me.GridofGnk_Sk104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofGnk_Sk103, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel196.SuspendLayout()
        Me.Panel264.SuspendLayout()
        CType(Me.GridofGnk_Sk107, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel201.SuspendLayout()
        Me.Panel225.SuspendLayout()
        CType(Me.GridofTK_Sk01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofTK_SkH01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel202.SuspendLayout()
        Me.Panel203.SuspendLayout()
        Me.Panel206.SuspendLayout()
        Me.Gpb_gm212.SuspendLayout()
        Me.Panel236.SuspendLayout()
        CType(Me.GridofGnk_Sk109, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel243.SuspendLayout()
        Me.Panel244.SuspendLayout()
        Me.Panel245.SuspendLayout()
        Me.Panel246.SuspendLayout()
        Me.Pnl_Cl021.SuspendLayout()
        CType(Me.Pic_Hr021, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel242.SuspendLayout()
        CType(Me.GridofGnk_Sk108, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel237.SuspendLayout()
        Me.Panel238.SuspendLayout()
        Me.Panel239.SuspendLayout()
        Me.Panel240.SuspendLayout()
        Me.Gpb_gm213.SuspendLayout()
        Me.Panel247.SuspendLayout()
        CType(Me.GridofGnk_Sk110, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel232.SuspendLayout()
        Me.Panel233.SuspendLayout()
        Me.Panel235.SuspendLayout()
        Me.Gpb_gm210.SuspendLayout()
        Me.Panel269.SuspendLayout()
        CType(Me.GridofGnk_Sk100, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel208.SuspendLayout()
        Me.Panel209.SuspendLayout()
        Me.Panel211.SuspendLayout()
        Me.Panel213.SuspendLayout()
        Me.Panel274.SuspendLayout()
        CType(Me.GridofGnk_Sk102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofGnk_Sk101, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel214.SuspendLayout()
        Me.Panel215.SuspendLayout()
        Me.Panel226.SuspendLayout()
        Me.Panel227.SuspendLayout()
        Me.Panel228.SuspendLayout()
        Me.Panel229.SuspendLayout()
        Me.Panel230.SuspendLayout()
        Me.Panel231.SuspendLayout()
        Me.Tab_C003.SuspendLayout()
        Me.Tab_P030.SuspendLayout()
        Me.Gpb_gm301.SuspendLayout()
        Me.Panel257.SuspendLayout()
        Me.Panel253.SuspendLayout()
        CType(Me.GridofGnk_Yk011, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofGnk_Yk001, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm300.SuspendLayout()
        Me.Panel283.SuspendLayout()
        CType(Me.GridofGnk_Yk000, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel252.SuspendLayout()
        CType(Me.GridofGnk_Yk010, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel254.SuspendLayout()
        Me.Panel255.SuspendLayout()
        Me.Panel256.SuspendLayout()
        Me.Panel248.SuspendLayout()
        Me.Panel249.SuspendLayout()
        Me.Panel250.SuspendLayout()
        Me.Panel251.SuspendLayout()
        Me.Panel278.SuspendLayout()
        CType(Me.GridofTK_Yk00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofTK_Yk10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel279.SuspendLayout()
        Me.Panel280.SuspendLayout()
        Me.Panel281.SuspendLayout()
        Me.Panel282.SuspendLayout()
        Me.Tab_P031.SuspendLayout()
        Me.Gpb_gm311.SuspendLayout()
        Me.Panel290.SuspendLayout()
        CType(Me.GridofGnk_Yk101, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel523.SuspendLayout()
        CType(Me.GridofGnk_Yk111, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm310.SuspendLayout()
        Me.Panel318.SuspendLayout()
        CType(Me.GridofGnk_Yk100, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel517.SuspendLayout()
        CType(Me.GridofGnk_Yk110, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel268.SuspendLayout()
        Me.Panel270.SuspendLayout()
        Me.Panel271.SuspendLayout()
        Me.Panel263.SuspendLayout()
        Me.Panel265.SuspendLayout()
        Me.Panel266.SuspendLayout()
        Me.Panel267.SuspendLayout()
        Me.Panel323.SuspendLayout()
        CType(Me.GridofTK_Yk11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofTK_Yk01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel258.SuspendLayout()
        Me.Panel259.SuspendLayout()
        Me.Panel261.SuspendLayout()
        Me.Panel262.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Pnl_gmBase.SuspendLayout()
        Me.Pnl_gm000.SuspendLayout()
        Me.Pnl_gm001.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C000
        '
        Me.Tab_C000.Controls.Add(Me.Tab_P000)
        Me.Tab_C000.Controls.Add(Me.Tab_P001)
        Me.Tab_C000.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C000.Location = New System.Drawing.Point(11, 927)
        Me.Tab_C000.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C000.Name = "Tab_C000"
        Me.Tab_C000.SelectedIndex = 0
        Me.Tab_C000.Size = New System.Drawing.Size(944, 600)
        Me.Tab_C000.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C000.TabIndex = 0
        '
        'Tab_P000
        '
        Me.Tab_P000.Controls.Add(Me.Gpb_gm003)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm002)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm001)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm000)
        Me.Tab_P000.Controls.Add(Me.Panel163)
        Me.Tab_P000.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P000.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P000.Name = "Tab_P000"
        Me.Tab_P000.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P000.Size = New System.Drawing.Size(936, 568)
        Me.Tab_P000.TabIndex = 0
        Me.Tab_P000.Text = "連結桁施工時"
        Me.Tab_P000.UseVisualStyleBackColor = True
        '
        'Gpb_gm003
        '
        Me.Gpb_gm003.Controls.Add(Me.Panel112)
        Me.Gpb_gm003.Controls.Add(Me.Panel118)
        Me.Gpb_gm003.Location = New System.Drawing.Point(615, 4)
        Me.Gpb_gm003.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm003.Name = "Gpb_gm003"
        Me.Gpb_gm003.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm003.Size = New System.Drawing.Size(317, 240)
        Me.Gpb_gm003.TabIndex = 183
        Me.Gpb_gm003.TabStop = False
        Me.Gpb_gm003.Text = "疲労限界状態の検討"
        '
        'Panel112
        '
        Me.Panel112.Controls.Add(Me.GridofGnk_Uk007)
        Me.Panel112.Controls.Add(Me.Panel113)
        Me.Panel112.Controls.Add(Me.Panel114)
        Me.Panel112.Controls.Add(Me.Panel115)
        Me.Panel112.Controls.Add(Me.Panel116)
        Me.Panel112.Controls.Add(Me.Panel117)
        Me.Panel112.Location = New System.Drawing.Point(2, 16)
        Me.Panel112.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(313, 109)
        Me.Panel112.TabIndex = 169
        '
        'GridofGnk_Uk007
        '
        Me.GridofGnk_Uk007.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk007.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk007.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Uk007.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Uk007.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk007.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk007.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk007.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk007.AEC_EnterFlg = False
        Me.GridofGnk_Uk007.AEC_GridName = ""
        Me.GridofGnk_Uk007.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk007.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk007.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk007.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk007.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk007.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk007.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk007.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk007.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk007.AEC_LineNoFlag = False
        Me.GridofGnk_Uk007.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk007.AEC_RowCount = 0
        Me.GridofGnk_Uk007.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk007.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk007.AllowUserToAddRows = False
        Me.GridofGnk_Uk007.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk007.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk007.AllowUserToResizeRows = False
        Me.GridofGnk_Uk007.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk007.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofGnk_Uk007.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk007.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofGnk_Uk007.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Uk007.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk007.Name = "GridofGnk_Uk007"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk007.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofGnk_Uk007.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk007.RowTemplate.Height = 18
        Me.GridofGnk_Uk007.ShowCellToolTips = False
        Me.GridofGnk_Uk007.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Uk007.StandardTab = True
        Me.GridofGnk_Uk007.TabIndex = 168
        '
        'Panel113
        '
        Me.Panel113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel113.Controls.Add(Me.Label1)
        Me.Panel113.Controls.Add(Me.Label2)
        Me.Panel113.Controls.Add(Me.Label3)
        Me.Panel113.Controls.Add(Me.Label4)
        Me.Panel113.Controls.Add(Me.Label257)
        Me.Panel113.Location = New System.Drawing.Point(2, 84)
        Me.Panel113.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(148, 21)
        Me.Panel113.TabIndex = 167
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(118, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(7, 11)
        Me.Label1.TabIndex = 166
        Me.Label1.Text = "b"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(78, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 11)
        Me.Label2.TabIndex = 159
        Me.Label2.Text = "crd"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 8)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 11)
        Me.Label3.TabIndex = 158
        Me.Label3.Text = "rd"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 8)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(7, 11)
        Me.Label4.TabIndex = 157
        Me.Label4.Text = "i"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(0, 1)
        Me.Label257.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(136, 15)
        Me.Label257.TabIndex = 3
        Me.Label257.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel114
        '
        Me.Panel114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel114.Controls.Add(Me.Label258)
        Me.Panel114.Controls.Add(Me.Label259)
        Me.Panel114.Location = New System.Drawing.Point(2, 64)
        Me.Panel114.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(148, 21)
        Me.Panel114.TabIndex = 166
        '
        'Label258
        '
        Me.Label258.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.Location = New System.Drawing.Point(118, 8)
        Me.Label258.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(27, 11)
        Me.Label258.TabIndex = 157
        Me.Label258.Text = "crd"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(15, 2)
        Me.Label259.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(107, 15)
        Me.Label259.TabIndex = 3
        Me.Label259.Text = "設計疲労強度 f"
        '
        'Panel115
        '
        Me.Panel115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel115.Controls.Add(Me.Label260)
        Me.Panel115.Controls.Add(Me.Label261)
        Me.Panel115.Controls.Add(Me.Label262)
        Me.Panel115.Controls.Add(Me.Label263)
        Me.Panel115.Controls.Add(Me.Label264)
        Me.Panel115.Location = New System.Drawing.Point(2, 44)
        Me.Panel115.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(148, 21)
        Me.Panel115.TabIndex = 165
        '
        'Label260
        '
        Me.Label260.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label260.Location = New System.Drawing.Point(118, 8)
        Me.Label260.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(7, 11)
        Me.Label260.TabIndex = 166
        Me.Label260.Text = "b"
        '
        'Label261
        '
        Me.Label261.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.Location = New System.Drawing.Point(78, 8)
        Me.Label261.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(20, 11)
        Me.Label261.TabIndex = 159
        Me.Label261.Text = "srd"
        '
        'Label262
        '
        Me.Label262.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label262.Location = New System.Drawing.Point(42, 8)
        Me.Label262.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(14, 11)
        Me.Label262.TabIndex = 158
        Me.Label262.Text = "rd"
        '
        'Label263
        '
        Me.Label263.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.Location = New System.Drawing.Point(13, 8)
        Me.Label263.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(7, 11)
        Me.Label263.TabIndex = 157
        Me.Label263.Text = "i"
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Location = New System.Drawing.Point(0, 1)
        Me.Label264.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(136, 15)
        Me.Label264.TabIndex = 3
        Me.Label264.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel116
        '
        Me.Panel116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel116.Controls.Add(Me.Label265)
        Me.Panel116.Controls.Add(Me.Label266)
        Me.Panel116.Location = New System.Drawing.Point(2, 24)
        Me.Panel116.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(148, 21)
        Me.Panel116.TabIndex = 164
        '
        'Label265
        '
        Me.Label265.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.Location = New System.Drawing.Point(118, 8)
        Me.Label265.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(20, 11)
        Me.Label265.TabIndex = 157
        Me.Label265.Text = "srd"
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Location = New System.Drawing.Point(15, 2)
        Me.Label266.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(107, 15)
        Me.Label266.TabIndex = 3
        Me.Label266.Text = "設計疲労強度 f"
        '
        'Panel117
        '
        Me.Panel117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel117.Controls.Add(Me.Label267)
        Me.Panel117.Location = New System.Drawing.Point(2, 2)
        Me.Panel117.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(148, 23)
        Me.Panel117.TabIndex = 161
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Location = New System.Drawing.Point(41, 3)
        Me.Label267.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(76, 15)
        Me.Label267.TabIndex = 3
        Me.Label267.Text = "曲げの検討"
        '
        'Panel118
        '
        Me.Panel118.Controls.Add(Me.GridofGnk_Uk008)
        Me.Panel118.Controls.Add(Me.Panel119)
        Me.Panel118.Controls.Add(Me.Panel120)
        Me.Panel118.Controls.Add(Me.Panel121)
        Me.Panel118.Controls.Add(Me.Panel122)
        Me.Panel118.Controls.Add(Me.Panel123)
        Me.Panel118.Location = New System.Drawing.Point(2, 127)
        Me.Panel118.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(313, 109)
        Me.Panel118.TabIndex = 170
        '
        'GridofGnk_Uk008
        '
        Me.GridofGnk_Uk008.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk008.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk008.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Uk008.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Uk008.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk008.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk008.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk008.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk008.AEC_EnterFlg = False
        Me.GridofGnk_Uk008.AEC_GridName = ""
        Me.GridofGnk_Uk008.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk008.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk008.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk008.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk008.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk008.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk008.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk008.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk008.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk008.AEC_LineNoFlag = False
        Me.GridofGnk_Uk008.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk008.AEC_RowCount = 0
        Me.GridofGnk_Uk008.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk008.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk008.AllowUserToAddRows = False
        Me.GridofGnk_Uk008.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk008.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk008.AllowUserToResizeRows = False
        Me.GridofGnk_Uk008.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk008.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofGnk_Uk008.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk008.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofGnk_Uk008.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Uk008.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk008.Name = "GridofGnk_Uk008"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk008.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofGnk_Uk008.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk008.RowTemplate.Height = 18
        Me.GridofGnk_Uk008.ShowCellToolTips = False
        Me.GridofGnk_Uk008.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Uk008.StandardTab = True
        Me.GridofGnk_Uk008.TabIndex = 169
        '
        'Panel119
        '
        Me.Panel119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel119.Controls.Add(Me.Label268)
        Me.Panel119.Controls.Add(Me.Label269)
        Me.Panel119.Controls.Add(Me.Label270)
        Me.Panel119.Controls.Add(Me.Label271)
        Me.Panel119.Controls.Add(Me.Label272)
        Me.Panel119.Location = New System.Drawing.Point(2, 84)
        Me.Panel119.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(148, 21)
        Me.Panel119.TabIndex = 168
        '
        'Label268
        '
        Me.Label268.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.Location = New System.Drawing.Point(126, 8)
        Me.Label268.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(7, 11)
        Me.Label268.TabIndex = 166
        Me.Label268.Text = "b"
        '
        'Label269
        '
        Me.Label269.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label269.Location = New System.Drawing.Point(84, 8)
        Me.Label269.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(20, 11)
        Me.Label269.TabIndex = 159
        Me.Label269.Text = "srd"
        '
        'Label270
        '
        Me.Label270.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label270.Location = New System.Drawing.Point(42, 8)
        Me.Label270.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(21, 11)
        Me.Label270.TabIndex = 158
        Me.Label270.Text = "wrd"
        '
        'Label271
        '
        Me.Label271.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label271.Location = New System.Drawing.Point(13, 8)
        Me.Label271.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(7, 11)
        Me.Label271.TabIndex = 157
        Me.Label271.Text = "i"
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(0, 1)
        Me.Label272.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(144, 15)
        Me.Label272.TabIndex = 3
        Me.Label272.Text = "γ ・σ    /(f'    /γ )"
        '
        'Panel120
        '
        Me.Panel120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel120.Controls.Add(Me.Label273)
        Me.Panel120.Controls.Add(Me.Label274)
        Me.Panel120.Location = New System.Drawing.Point(2, 64)
        Me.Panel120.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(148, 21)
        Me.Panel120.TabIndex = 167
        '
        'Label273
        '
        Me.Label273.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label273.Location = New System.Drawing.Point(118, 8)
        Me.Label273.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(25, 11)
        Me.Label273.TabIndex = 157
        Me.Label273.Text = "srd"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Location = New System.Drawing.Point(15, 2)
        Me.Label274.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(110, 15)
        Me.Label274.TabIndex = 3
        Me.Label274.Text = "設計疲労強度 f'"
        '
        'Panel121
        '
        Me.Panel121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel121.Controls.Add(Me.Label275)
        Me.Panel121.Controls.Add(Me.Label276)
        Me.Panel121.Controls.Add(Me.Label277)
        Me.Panel121.Controls.Add(Me.Label278)
        Me.Panel121.Controls.Add(Me.Label279)
        Me.Panel121.Location = New System.Drawing.Point(2, 44)
        Me.Panel121.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(148, 21)
        Me.Panel121.TabIndex = 166
        '
        'Label275
        '
        Me.Label275.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label275.Location = New System.Drawing.Point(120, 8)
        Me.Label275.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(7, 11)
        Me.Label275.TabIndex = 166
        Me.Label275.Text = "b"
        '
        'Label276
        '
        Me.Label276.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label276.Location = New System.Drawing.Point(78, 8)
        Me.Label276.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(20, 11)
        Me.Label276.TabIndex = 159
        Me.Label276.Text = "rcd"
        '
        'Label277
        '
        Me.Label277.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label277.Location = New System.Drawing.Point(40, 8)
        Me.Label277.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(14, 11)
        Me.Label277.TabIndex = 158
        Me.Label277.Text = "rd"
        '
        'Label278
        '
        Me.Label278.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label278.Location = New System.Drawing.Point(13, 8)
        Me.Label278.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(7, 11)
        Me.Label278.TabIndex = 157
        Me.Label278.Text = "i"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(0, 1)
        Me.Label279.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(139, 15)
        Me.Label279.TabIndex = 3
        Me.Label279.Text = "γ ・V   /(V     /γ )"
        '
        'Panel122
        '
        Me.Panel122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel122.Controls.Add(Me.Label280)
        Me.Panel122.Controls.Add(Me.Label281)
        Me.Panel122.Location = New System.Drawing.Point(2, 24)
        Me.Panel122.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(148, 21)
        Me.Panel122.TabIndex = 165
        '
        'Label280
        '
        Me.Label280.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label280.Location = New System.Drawing.Point(118, 8)
        Me.Label280.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(20, 11)
        Me.Label280.TabIndex = 157
        Me.Label280.Text = "rcd"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Location = New System.Drawing.Point(2, 2)
        Me.Label281.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(121, 15)
        Me.Label281.TabIndex = 3
        Me.Label281.Text = "設計せん断耐力 V"
        '
        'Panel123
        '
        Me.Panel123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel123.Controls.Add(Me.Label282)
        Me.Panel123.Location = New System.Drawing.Point(2, 2)
        Me.Panel123.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(148, 23)
        Me.Panel123.TabIndex = 161
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(33, 3)
        Me.Label282.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(89, 15)
        Me.Label282.TabIndex = 3
        Me.Label282.Text = "せん断の検討"
        '
        'Gpb_gm002
        '
        Me.Gpb_gm002.Controls.Add(Me.Panel124)
        Me.Gpb_gm002.Controls.Add(Me.Pnl_Cl000)
        Me.Gpb_gm002.Controls.Add(Me.Panel130)
        Me.Gpb_gm002.Location = New System.Drawing.Point(326, 243)
        Me.Gpb_gm002.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm002.Name = "Gpb_gm002"
        Me.Gpb_gm002.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm002.Size = New System.Drawing.Size(605, 320)
        Me.Gpb_gm002.TabIndex = 182
        Me.Gpb_gm002.TabStop = False
        Me.Gpb_gm002.Text = "性能の経時変化の検討"
        '
        'Panel124
        '
        Me.Panel124.Controls.Add(Me.GridofGnk_Uk006)
        Me.Panel124.Controls.Add(Me.Panel126)
        Me.Panel124.Controls.Add(Me.Panel127)
        Me.Panel124.Controls.Add(Me.Panel128)
        Me.Panel124.Controls.Add(Me.Lbl_Hr000)
        Me.Panel124.Controls.Add(Me.Lbl_Cn000)
        Me.Panel124.Controls.Add(Me.Panel125)
        Me.Panel124.Location = New System.Drawing.Point(2, 105)
        Me.Panel124.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(211, 129)
        Me.Panel124.TabIndex = 175
        '
        'GridofGnk_Uk006
        '
        Me.GridofGnk_Uk006.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk006.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk006.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Uk006.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Uk006.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk006.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk006.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk006.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk006.AEC_EnterFlg = False
        Me.GridofGnk_Uk006.AEC_GridName = ""
        Me.GridofGnk_Uk006.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk006.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk006.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk006.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk006.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk006.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk006.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk006.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk006.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk006.AEC_LineNoFlag = False
        Me.GridofGnk_Uk006.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk006.AEC_RowCount = 0
        Me.GridofGnk_Uk006.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk006.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk006.AllowUserToAddRows = False
        Me.GridofGnk_Uk006.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk006.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk006.AllowUserToResizeRows = False
        Me.GridofGnk_Uk006.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk006.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofGnk_Uk006.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk006.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofGnk_Uk006.Location = New System.Drawing.Point(128, 24)
        Me.GridofGnk_Uk006.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk006.Name = "GridofGnk_Uk006"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk006.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofGnk_Uk006.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk006.RowTemplate.Height = 18
        Me.GridofGnk_Uk006.ShowCellToolTips = False
        Me.GridofGnk_Uk006.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Uk006.StandardTab = True
        Me.GridofGnk_Uk006.TabIndex = 181
        '
        'Panel126
        '
        Me.Panel126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel126.Controls.Add(Me.Label286)
        Me.Panel126.Controls.Add(Me.Label287)
        Me.Panel126.Location = New System.Drawing.Point(2, 24)
        Me.Panel126.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(127, 21)
        Me.Panel126.TabIndex = 182
        '
        'Label286
        '
        Me.Label286.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label286.Location = New System.Drawing.Point(62, 8)
        Me.Label286.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(12, 11)
        Me.Label286.TabIndex = 157
        Me.Label286.Text = "d"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(50, 1)
        Me.Label287.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(17, 15)
        Me.Label287.TabIndex = 3
        Me.Label287.Text = "C"
        '
        'Panel127
        '
        Me.Panel127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel127.Controls.Add(Me.Label288)
        Me.Panel127.Controls.Add(Me.Label289)
        Me.Panel127.Location = New System.Drawing.Point(2, 44)
        Me.Panel127.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(127, 21)
        Me.Panel127.TabIndex = 183
        '
        'Label288
        '
        Me.Label288.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label288.Location = New System.Drawing.Point(62, 8)
        Me.Label288.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(23, 11)
        Me.Label288.TabIndex = 157
        Me.Label288.Text = "lim"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(50, 1)
        Me.Label289.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(17, 15)
        Me.Label289.TabIndex = 3
        Me.Label289.Text = "C"
        '
        'Panel128
        '
        Me.Panel128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel128.Controls.Add(Me.Label290)
        Me.Panel128.Controls.Add(Me.Label291)
        Me.Panel128.Controls.Add(Me.Label292)
        Me.Panel128.Location = New System.Drawing.Point(2, 64)
        Me.Panel128.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(127, 21)
        Me.Panel128.TabIndex = 184
        '
        'Label290
        '
        Me.Label290.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label290.Location = New System.Drawing.Point(78, 8)
        Me.Label290.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(23, 11)
        Me.Label290.TabIndex = 161
        Me.Label290.Text = "lim"
        '
        'Label291
        '
        Me.Label291.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label291.Location = New System.Drawing.Point(45, 8)
        Me.Label291.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(7, 11)
        Me.Label291.TabIndex = 159
        Me.Label291.Text = "d"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(33, 1)
        Me.Label292.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(50, 15)
        Me.Label292.TabIndex = 158
        Me.Label292.Text = "C  / C"
        '
        'Lbl_Hr000
        '
        Me.Lbl_Hr000.AutoSize = True
        Me.Lbl_Hr000.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Hr000.Location = New System.Drawing.Point(139, 106)
        Me.Lbl_Hr000.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Hr000.Name = "Lbl_Hr000"
        Me.Lbl_Hr000.Size = New System.Drawing.Size(64, 15)
        Me.Lbl_Hr000.TabIndex = 180
        Me.Lbl_Hr000.Text = "77.7年後"
        '
        'Lbl_Cn000
        '
        Me.Lbl_Cn000.AutoSize = True
        Me.Lbl_Cn000.Location = New System.Drawing.Point(2, 89)
        Me.Lbl_Cn000.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Cn000.Name = "Lbl_Cn000"
        Me.Lbl_Cn000.Size = New System.Drawing.Size(207, 15)
        Me.Lbl_Cn000.TabIndex = 179
        Me.Lbl_Cn000.Text = "鉄筋の腐食限界濃度発生時期："
        '
        'Panel125
        '
        Me.Panel125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel125.Controls.Add(Me.Label285)
        Me.Panel125.Location = New System.Drawing.Point(2, 2)
        Me.Panel125.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(207, 23)
        Me.Panel125.TabIndex = 162
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(7, 2)
        Me.Label285.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(127, 15)
        Me.Label285.TabIndex = 3
        Me.Label285.Text = "塩化物イオンの検討"
        '
        'Pnl_Cl000
        '
        Me.Pnl_Cl000.Controls.Add(Me.Label293)
        Me.Pnl_Cl000.Controls.Add(Me.Label294)
        Me.Pnl_Cl000.Controls.Add(Me.Label295)
        Me.Pnl_Cl000.Controls.Add(Me.Label296)
        Me.Pnl_Cl000.Controls.Add(Me.Pic_Hr000)
        Me.Pnl_Cl000.Location = New System.Drawing.Point(214, 10)
        Me.Pnl_Cl000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_Cl000.Name = "Pnl_Cl000"
        Me.Pnl_Cl000.Size = New System.Drawing.Size(387, 306)
        Me.Pnl_Cl000.TabIndex = 168
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(167, 289)
        Me.Label293.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(98, 15)
        Me.Label293.TabIndex = 178
        Me.Label293.Text = "経過年数（年）"
        '
        'Label294
        '
        Me.Label294.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label294.Location = New System.Drawing.Point(41, 155)
        Me.Label294.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(8, 9)
        Me.Label294.TabIndex = 177
        Me.Label294.Text = "3"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(1, 159)
        Me.Label295.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(55, 15)
        Me.Label295.TabIndex = 176
        Me.Label295.Text = "(kg/m )"
        '
        'Label296
        '
        Me.Label296.Location = New System.Drawing.Point(23, 11)
        Me.Label296.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(19, 132)
        Me.Label296.TabIndex = 169
        Me.Label296.Text = "塩化物イオン濃度"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pic_Hr000
        '
        Me.Pic_Hr000.BackColor = System.Drawing.Color.Black
        Me.Pic_Hr000.Location = New System.Drawing.Point(56, 5)
        Me.Pic_Hr000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_Hr000.Name = "Pic_Hr000"
        Me.Pic_Hr000.Size = New System.Drawing.Size(328, 280)
        Me.Pic_Hr000.TabIndex = 175
        Me.Pic_Hr000.TabStop = False
        '
        'Panel130
        '
        Me.Panel130.Controls.Add(Me.GridofGnk_Uk005)
        Me.Panel130.Controls.Add(Me.Panel131)
        Me.Panel130.Controls.Add(Me.Panel132)
        Me.Panel130.Controls.Add(Me.Panel133)
        Me.Panel130.Controls.Add(Me.Panel134)
        Me.Panel130.Location = New System.Drawing.Point(2, 16)
        Me.Panel130.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(211, 90)
        Me.Panel130.TabIndex = 167
        '
        'GridofGnk_Uk005
        '
        Me.GridofGnk_Uk005.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk005.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk005.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Uk005.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Uk005.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk005.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk005.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk005.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk005.AEC_EnterFlg = False
        Me.GridofGnk_Uk005.AEC_GridName = ""
        Me.GridofGnk_Uk005.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk005.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk005.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk005.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk005.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk005.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk005.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk005.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk005.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk005.AEC_LineNoFlag = False
        Me.GridofGnk_Uk005.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk005.AEC_RowCount = 0
        Me.GridofGnk_Uk005.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk005.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk005.AllowUserToAddRows = False
        Me.GridofGnk_Uk005.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk005.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk005.AllowUserToResizeRows = False
        Me.GridofGnk_Uk005.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk005.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofGnk_Uk005.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk005.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofGnk_Uk005.Location = New System.Drawing.Point(128, 24)
        Me.GridofGnk_Uk005.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk005.Name = "GridofGnk_Uk005"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk005.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofGnk_Uk005.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk005.RowTemplate.Height = 18
        Me.GridofGnk_Uk005.ShowCellToolTips = False
        Me.GridofGnk_Uk005.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Uk005.StandardTab = True
        Me.GridofGnk_Uk005.TabIndex = 167
        '
        'Panel131
        '
        Me.Panel131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel131.Controls.Add(Me.Label297)
        Me.Panel131.Controls.Add(Me.Label298)
        Me.Panel131.Controls.Add(Me.Label299)
        Me.Panel131.Location = New System.Drawing.Point(2, 64)
        Me.Panel131.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(127, 21)
        Me.Panel131.TabIndex = 170
        '
        'Label297
        '
        Me.Label297.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label297.Location = New System.Drawing.Point(72, 8)
        Me.Label297.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(23, 11)
        Me.Label297.TabIndex = 161
        Me.Label297.Text = "lim"
        '
        'Label298
        '
        Me.Label298.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label298.Location = New System.Drawing.Point(42, 8)
        Me.Label298.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(7, 11)
        Me.Label298.TabIndex = 159
        Me.Label298.Text = "d"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(33, 1)
        Me.Label299.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(44, 15)
        Me.Label299.TabIndex = 158
        Me.Label299.Text = "y  / y"
        '
        'Panel132
        '
        Me.Panel132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel132.Controls.Add(Me.Label300)
        Me.Panel132.Controls.Add(Me.Label301)
        Me.Panel132.Location = New System.Drawing.Point(2, 44)
        Me.Panel132.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel132.Name = "Panel132"
        Me.Panel132.Size = New System.Drawing.Size(127, 21)
        Me.Panel132.TabIndex = 169
        '
        'Label300
        '
        Me.Label300.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label300.Location = New System.Drawing.Point(59, 8)
        Me.Label300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(23, 11)
        Me.Label300.TabIndex = 157
        Me.Label300.Text = "lim"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(50, 1)
        Me.Label301.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(14, 15)
        Me.Label301.TabIndex = 3
        Me.Label301.Text = "y"
        '
        'Panel133
        '
        Me.Panel133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel133.Controls.Add(Me.Label302)
        Me.Panel133.Controls.Add(Me.Label303)
        Me.Panel133.Location = New System.Drawing.Point(2, 24)
        Me.Panel133.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(127, 21)
        Me.Panel133.TabIndex = 168
        '
        'Label302
        '
        Me.Label302.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label302.Location = New System.Drawing.Point(59, 8)
        Me.Label302.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(23, 11)
        Me.Label302.TabIndex = 157
        Me.Label302.Text = "d"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(50, 1)
        Me.Label303.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(14, 15)
        Me.Label303.TabIndex = 3
        Me.Label303.Text = "y"

    End Sub

End Class

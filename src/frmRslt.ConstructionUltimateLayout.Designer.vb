Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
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
        Me.Panel134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel134.Controls.Add(Me.Label304)
        Me.Panel134.Location = New System.Drawing.Point(2, 2)
        Me.Panel134.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(207, 23)
        Me.Panel134.TabIndex = 161
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(32, 3)
        Me.Label304.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(94, 15)
        Me.Label304.TabIndex = 3
        Me.Label304.Text = "中性化の検討"
        '
        'Gpb_gm001
        '
        Me.Gpb_gm001.Controls.Add(Me.Panel135)
        Me.Gpb_gm001.Controls.Add(Me.Panel141)
        Me.Gpb_gm001.Location = New System.Drawing.Point(295, 4)
        Me.Gpb_gm001.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm001.Name = "Gpb_gm001"
        Me.Gpb_gm001.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm001.Size = New System.Drawing.Size(317, 240)
        Me.Gpb_gm001.TabIndex = 181
        Me.Gpb_gm001.TabStop = False
        Me.Gpb_gm001.Text = "使用限界状態の検討"
        '
        'Panel135
        '
        Me.Panel135.Controls.Add(Me.GridofGnk_Uk003)
        Me.Panel135.Controls.Add(Me.Panel136)
        Me.Panel135.Controls.Add(Me.Panel137)
        Me.Panel135.Controls.Add(Me.Panel138)
        Me.Panel135.Controls.Add(Me.Panel139)
        Me.Panel135.Controls.Add(Me.Panel140)
        Me.Panel135.Location = New System.Drawing.Point(2, 16)
        Me.Panel135.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(312, 109)
        Me.Panel135.TabIndex = 165
        '
        'GridofGnk_Uk003
        '
        Me.GridofGnk_Uk003.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk003.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk003.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Uk003.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Uk003.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk003.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk003.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk003.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk003.AEC_EnterFlg = False
        Me.GridofGnk_Uk003.AEC_GridName = ""
        Me.GridofGnk_Uk003.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk003.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk003.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk003.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk003.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk003.AEC_Img_Enb_Change = 0S
        Me.GridofGnk_Uk003.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk003.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk003.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk003.AEC_LineNoFlag = False
        Me.GridofGnk_Uk003.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk003.AEC_RowCount = 0
        Me.GridofGnk_Uk003.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk003.AEC_Txt_Enb_Change = 0S
        Me.GridofGnk_Uk003.AllowUserToAddRows = False
        Me.GridofGnk_Uk003.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk003.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk003.AllowUserToResizeRows = False
        Me.GridofGnk_Uk003.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk003.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofGnk_Uk003.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk003.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofGnk_Uk003.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Uk003.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk003.Name = "GridofGnk_Uk003"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk003.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofGnk_Uk003.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk003.RowTemplate.Height = 18
        Me.GridofGnk_Uk003.ShowCellToolTips = False
        Me.GridofGnk_Uk003.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Uk003.StandardTab = True
        Me.GridofGnk_Uk003.TabIndex = 163
        '
        'Panel136
        '
        Me.Panel136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel136.Controls.Add(Me.Label305)
        Me.Panel136.Location = New System.Drawing.Point(2, 84)
        Me.Panel136.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(148, 21)
        Me.Panel136.TabIndex = 162
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(33, 2)
        Me.Label305.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(90, 15)
        Me.Label305.TabIndex = 3
        Me.Label305.Text = "ひび割れ幅 W"
        '
        'Panel137
        '
        Me.Panel137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel137.Controls.Add(Me.Label306)
        Me.Panel137.Location = New System.Drawing.Point(2, 64)
        Me.Panel137.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel137.Name = "Panel137"
        Me.Panel137.Size = New System.Drawing.Size(148, 21)
        Me.Panel137.TabIndex = 161
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(33, 2)
        Me.Label306.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(104, 15)
        Me.Label306.TabIndex = 3
        Me.Label306.Text = "許容ひび割れ幅"
        '
        'Panel138
        '
        Me.Panel138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel138.Controls.Add(Me.Label307)
        Me.Panel138.Location = New System.Drawing.Point(2, 44)
        Me.Panel138.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Size = New System.Drawing.Size(148, 21)
        Me.Panel138.TabIndex = 160
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(33, 2)
        Me.Label307.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(82, 15)
        Me.Label307.TabIndex = 3
        Me.Label307.Text = "増加応力度"
        '
        'Panel139
        '
        Me.Panel139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel139.Controls.Add(Me.Label308)
        Me.Panel139.Controls.Add(Me.Label309)
        Me.Panel139.Controls.Add(Me.Label310)
        Me.Panel139.Location = New System.Drawing.Point(2, 24)
        Me.Panel139.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(148, 21)
        Me.Panel139.TabIndex = 159
        '
        'Label308
        '
        Me.Label308.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label308.Location = New System.Drawing.Point(81, 8)
        Me.Label308.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(11, 11)
        Me.Label308.TabIndex = 157
        Me.Label308.Text = "d"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(92, 2)
        Me.Label309.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(53, 15)
        Me.Label309.TabIndex = 129
        Me.Label309.Text = "(kN・m)"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(2, 2)
        Me.Label310.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(83, 15)
        Me.Label310.TabIndex = 3
        Me.Label310.Text = "設計用値 M"
        '
        'Panel140
        '
        Me.Panel140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel140.Controls.Add(Me.Label311)
        Me.Panel140.Location = New System.Drawing.Point(2, 2)
        Me.Panel140.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel140.Name = "Panel140"
        Me.Panel140.Size = New System.Drawing.Size(148, 23)
        Me.Panel140.TabIndex = 156
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(11, 4)
        Me.Label311.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(128, 15)
        Me.Label311.TabIndex = 3
        Me.Label311.Text = "曲げひび割れの検討"
        '
        'Panel141
        '
        Me.Panel141.Controls.Add(Me.GridofGnk_Uk004)
        Me.Panel141.Controls.Add(Me.Panel142)
        Me.Panel141.Controls.Add(Me.Panel143)
        Me.Panel141.Controls.Add(Me.Panel144)
        Me.Panel141.Controls.Add(Me.Panel145)
        Me.Panel141.Controls.Add(Me.Panel146)
        Me.Panel141.Location = New System.Drawing.Point(2, 127)
        Me.Panel141.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(312, 109)
        Me.Panel141.TabIndex = 166
        '
        'GridofGnk_Uk004
        '
        Me.GridofGnk_Uk004.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk004.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk004.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Uk004.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Uk004.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk004.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk004.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk004.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk004.AEC_EnterFlg = False
        Me.GridofGnk_Uk004.AEC_GridName = ""
        Me.GridofGnk_Uk004.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk004.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk004.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk004.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk004.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk004.AEC_Img_Enb_Change = 0S
        Me.GridofGnk_Uk004.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk004.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk004.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk004.AEC_LineNoFlag = False
        Me.GridofGnk_Uk004.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk004.AEC_RowCount = 0
        Me.GridofGnk_Uk004.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk004.AEC_Txt_Enb_Change = 0S
        Me.GridofGnk_Uk004.AllowUserToAddRows = False
        Me.GridofGnk_Uk004.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk004.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk004.AllowUserToResizeRows = False
        Me.GridofGnk_Uk004.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk004.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofGnk_Uk004.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk004.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofGnk_Uk004.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Uk004.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk004.Name = "GridofGnk_Uk004"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk004.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofGnk_Uk004.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk004.RowTemplate.Height = 18
        Me.GridofGnk_Uk004.ShowCellToolTips = False
        Me.GridofGnk_Uk004.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Uk004.StandardTab = True
        Me.GridofGnk_Uk004.TabIndex = 165
        '
        'Panel142
        '
        Me.Panel142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel142.Controls.Add(Me.Label312)
        Me.Panel142.Controls.Add(Me.Label313)
        Me.Panel142.Location = New System.Drawing.Point(2, 84)
        Me.Panel142.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(148, 21)
        Me.Panel142.TabIndex = 164
        '
        'Label312
        '
        Me.Label312.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label312.Location = New System.Drawing.Point(43, 8)
        Me.Label312.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(17, 11)
        Me.Label312.TabIndex = 157
        Me.Label312.Text = "wd"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(28, 2)
        Me.Label313.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(99, 15)
        Me.Label313.TabIndex = 3
        Me.Label313.Text = "σ    の制限値"
        '
        'Panel143
        '
        Me.Panel143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel143.Controls.Add(Me.Label314)
        Me.Panel143.Controls.Add(Me.Label315)
        Me.Panel143.Location = New System.Drawing.Point(2, 64)
        Me.Panel143.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(148, 21)
        Me.Panel143.TabIndex = 163
        '
        'Label314
        '
        Me.Label314.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label314.Location = New System.Drawing.Point(68, 8)
        Me.Label314.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(23, 11)
        Me.Label314.TabIndex = 157
        Me.Label314.Text = "wd"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(53, 2)
        Me.Label315.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(22, 15)
        Me.Label315.TabIndex = 3
        Me.Label315.Text = "σ"
        '
        'Panel144
        '
        Me.Panel144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel144.Controls.Add(Me.Label316)
        Me.Panel144.Controls.Add(Me.Label317)
        Me.Panel144.Location = New System.Drawing.Point(2, 44)
        Me.Panel144.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(148, 21)
        Me.Panel144.TabIndex = 162
        '
        'Label316
        '
        Me.Label316.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label316.Location = New System.Drawing.Point(66, 8)
        Me.Label316.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(21, 11)
        Me.Label316.TabIndex = 157
        Me.Label316.Text = "cd"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(53, 2)
        Me.Label317.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(70, 15)
        Me.Label317.TabIndex = 3
        Me.Label317.Text = "V    ×0.7"
        '
        'Panel145
        '
        Me.Panel145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel145.Controls.Add(Me.Label318)
        Me.Panel145.Controls.Add(Me.Label319)
        Me.Panel145.Controls.Add(Me.Label320)
        Me.Panel145.Location = New System.Drawing.Point(2, 24)
        Me.Panel145.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(148, 21)
        Me.Panel145.TabIndex = 161
        '
        'Label318
        '
        Me.Label318.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label318.Location = New System.Drawing.Point(81, 8)
        Me.Label318.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(11, 11)
        Me.Label318.TabIndex = 157
        Me.Label318.Text = "d"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(112, 1)
        Me.Label319.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(34, 15)
        Me.Label319.TabIndex = 129
        Me.Label319.Text = "(kN)"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(2, 2)
        Me.Label320.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(81, 15)
        Me.Label320.TabIndex = 3
        Me.Label320.Text = "設計用値 V"
        '
        'Panel146
        '
        Me.Panel146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel146.Controls.Add(Me.Label321)
        Me.Panel146.Location = New System.Drawing.Point(2, 2)
        Me.Panel146.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(148, 23)
        Me.Panel146.TabIndex = 160
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(7, 4)
        Me.Label321.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(141, 15)
        Me.Label321.TabIndex = 3
        Me.Label321.Text = "せん断ひび割れの検討"
        '
        'Gpb_gm000
        '
        Me.Gpb_gm000.Controls.Add(Me.Panel147)
        Me.Gpb_gm000.Controls.Add(Me.Panel154)
        Me.Gpb_gm000.Location = New System.Drawing.Point(4, 243)
        Me.Gpb_gm000.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm000.Name = "Gpb_gm000"
        Me.Gpb_gm000.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm000.Size = New System.Drawing.Size(318, 280)
        Me.Gpb_gm000.TabIndex = 180
        Me.Gpb_gm000.TabStop = False
        Me.Gpb_gm000.Text = "終局限界状態の検討"
        '
        'Panel147
        '
        Me.Panel147.Controls.Add(Me.GridofGnk_Uk000)
        Me.Panel147.Controls.Add(Me.Panel148)
        Me.Panel147.Controls.Add(Me.Panel149)
        Me.Panel147.Controls.Add(Me.Panel152)
        Me.Panel147.Controls.Add(Me.Panel153)
        Me.Panel147.Location = New System.Drawing.Point(2, 16)
        Me.Panel147.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(314, 89)
        Me.Panel147.TabIndex = 163
        '
        'GridofGnk_Uk000
        '
        Me.GridofGnk_Uk000.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk000.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk000.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Uk000.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Uk000.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk000.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk000.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk000.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk000.AEC_EnterFlg = False
        Me.GridofGnk_Uk000.AEC_GridName = ""
        Me.GridofGnk_Uk000.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk000.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk000.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk000.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk000.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk000.AEC_Img_Enb_Change = 0S
        Me.GridofGnk_Uk000.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk000.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk000.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk000.AEC_LineNoFlag = False
        Me.GridofGnk_Uk000.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk000.AEC_RowCount = 0
        Me.GridofGnk_Uk000.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk000.AEC_Txt_Enb_Change = 0S
        Me.GridofGnk_Uk000.AllowUserToAddRows = False
        Me.GridofGnk_Uk000.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk000.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk000.AllowUserToResizeRows = False
        Me.GridofGnk_Uk000.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk000.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofGnk_Uk000.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk000.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofGnk_Uk000.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Uk000.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk000.Name = "GridofGnk_Uk000"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk000.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofGnk_Uk000.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk000.RowTemplate.Height = 18
        Me.GridofGnk_Uk000.ShowCellToolTips = False
        Me.GridofGnk_Uk000.Size = New System.Drawing.Size(161, 83)
        Me.GridofGnk_Uk000.StandardTab = True
        Me.GridofGnk_Uk000.TabIndex = 161
        '
        'Panel148
        '
        Me.Panel148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel148.Controls.Add(Me.Label322)
        Me.Panel148.Controls.Add(Me.Label323)
        Me.Panel148.Controls.Add(Me.Label324)
        Me.Panel148.Controls.Add(Me.Label325)
        Me.Panel148.Location = New System.Drawing.Point(2, 64)
        Me.Panel148.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(150, 21)
        Me.Panel148.TabIndex = 160
        '
        'Label322
        '
        Me.Label322.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label322.Location = New System.Drawing.Point(95, 8)
        Me.Label322.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(11, 11)
        Me.Label322.TabIndex = 159
        Me.Label322.Text = "u"
        '
        'Label323
        '
        Me.Label323.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label323.Location = New System.Drawing.Point(66, 8)
        Me.Label323.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(11, 11)
        Me.Label323.TabIndex = 158
        Me.Label323.Text = "d"
        '
        'Label324
        '
        Me.Label324.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label324.Location = New System.Drawing.Point(37, 8)
        Me.Label324.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(11, 11)
        Me.Label324.TabIndex = 157
        Me.Label324.Text = "i"
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(24, 2)
        Me.Label325.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(75, 15)
        Me.Label325.TabIndex = 3
        Me.Label325.Text = "γ ・M  /M"
        '
        'Panel149
        '
        Me.Panel149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel149.Controls.Add(Me.Label326)
        Me.Panel149.Controls.Add(Me.Label327)
        Me.Panel149.Controls.Add(Me.Label328)
        Me.Panel149.Location = New System.Drawing.Point(2, 44)
        Me.Panel149.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(150, 21)
        Me.Panel149.TabIndex = 159
        '
        'Label326
        '
        Me.Label326.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label326.Location = New System.Drawing.Point(81, 8)
        Me.Label326.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(11, 11)
        Me.Label326.TabIndex = 157
        Me.Label326.Text = "u"
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Location = New System.Drawing.Point(92, 4)
        Me.Label327.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(53, 15)
        Me.Label327.TabIndex = 129
        Me.Label327.Text = "(kN・m)"
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(4, 2)
        Me.Label328.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(80, 15)
        Me.Label328.TabIndex = 3
        Me.Label328.Text = "曲げ耐力 M"
        '
        'Panel152
        '
        Me.Panel152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel152.Controls.Add(Me.Label333)
        Me.Panel152.Controls.Add(Me.Label334)
        Me.Panel152.Controls.Add(Me.Label335)
        Me.Panel152.Location = New System.Drawing.Point(2, 24)
        Me.Panel152.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(150, 21)
        Me.Panel152.TabIndex = 156
        '
        'Label333
        '
        Me.Label333.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label333.Location = New System.Drawing.Point(81, 8)
        Me.Label333.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(11, 11)
        Me.Label333.TabIndex = 157
        Me.Label333.Text = "d"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Location = New System.Drawing.Point(92, 2)
        Me.Label334.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(53, 15)
        Me.Label334.TabIndex = 129
        Me.Label334.Text = "(kN・m)"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Location = New System.Drawing.Point(2, 2)
        Me.Label335.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(83, 15)
        Me.Label335.TabIndex = 3
        Me.Label335.Text = "設計用値 M"
        '
        'Panel153
        '
        Me.Panel153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel153.Controls.Add(Me.Label336)
        Me.Panel153.Location = New System.Drawing.Point(2, 2)
        Me.Panel153.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(150, 23)
        Me.Panel153.TabIndex = 155
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Location = New System.Drawing.Point(40, 2)
        Me.Label336.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(76, 15)
        Me.Label336.TabIndex = 3
        Me.Label336.Text = "曲げの検討"
        '
        'Panel154
        '
        Me.Panel154.Controls.Add(Me.GridofGnk_Uk002)
        Me.Panel154.Controls.Add(Me.GridofGnk_Uk001)
        Me.Panel154.Controls.Add(Me.Panel155)
        Me.Panel154.Controls.Add(Me.Panel156)
        Me.Panel154.Controls.Add(Me.Panel157)
        Me.Panel154.Controls.Add(Me.Panel158)
        Me.Panel154.Controls.Add(Me.Panel159)
        Me.Panel154.Controls.Add(Me.Panel160)
        Me.Panel154.Controls.Add(Me.Panel161)
        Me.Panel154.Controls.Add(Me.Panel162)
        Me.Panel154.Location = New System.Drawing.Point(2, 106)
        Me.Panel154.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(314, 170)
        Me.Panel154.TabIndex = 164
        '
        'GridofGnk_Uk002
        '
        Me.GridofGnk_Uk002.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk002.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk002.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Uk002.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Uk002.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk002.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk002.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk002.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk002.AEC_EnterFlg = False
        Me.GridofGnk_Uk002.AEC_GridName = ""
        Me.GridofGnk_Uk002.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk002.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk002.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk002.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk002.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk002.AEC_Img_Enb_Change = 0S
        Me.GridofGnk_Uk002.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk002.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk002.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk002.AEC_LineNoFlag = False
        Me.GridofGnk_Uk002.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk002.AEC_RowCount = 0
        Me.GridofGnk_Uk002.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk002.AEC_Txt_Enb_Change = 0S
        Me.GridofGnk_Uk002.AllowUserToAddRows = False
        Me.GridofGnk_Uk002.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk002.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk002.AllowUserToResizeRows = False
        Me.GridofGnk_Uk002.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk002.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofGnk_Uk002.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk002.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofGnk_Uk002.Location = New System.Drawing.Point(151, 124)
        Me.GridofGnk_Uk002.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk002.Name = "GridofGnk_Uk002"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk002.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofGnk_Uk002.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk002.RowTemplate.Height = 18
        Me.GridofGnk_Uk002.ShowCellToolTips = False
        Me.GridofGnk_Uk002.Size = New System.Drawing.Size(161, 41)
        Me.GridofGnk_Uk002.StandardTab = True
        Me.GridofGnk_Uk002.TabIndex = 165
        '
        'GridofGnk_Uk001
        '
        Me.GridofGnk_Uk001.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk001.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk001.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Uk001.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Uk001.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk001.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk001.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk001.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk001.AEC_EnterFlg = False
        Me.GridofGnk_Uk001.AEC_GridName = ""
        Me.GridofGnk_Uk001.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk001.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk001.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk001.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk001.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk001.AEC_Img_Enb_Change = 0S
        Me.GridofGnk_Uk001.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk001.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk001.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk001.AEC_LineNoFlag = False
        Me.GridofGnk_Uk001.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk001.AEC_RowCount = 0
        Me.GridofGnk_Uk001.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk001.AEC_Txt_Enb_Change = 0S
        Me.GridofGnk_Uk001.AllowUserToAddRows = False
        Me.GridofGnk_Uk001.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk001.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk001.AllowUserToResizeRows = False
        Me.GridofGnk_Uk001.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk001.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.GridofGnk_Uk001.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk001.DefaultCellStyle = DataGridViewCellStyle14
        Me.GridofGnk_Uk001.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Uk001.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk001.Name = "GridofGnk_Uk001"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk001.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.GridofGnk_Uk001.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk001.RowTemplate.Height = 18
        Me.GridofGnk_Uk001.ShowCellToolTips = False
        Me.GridofGnk_Uk001.Size = New System.Drawing.Size(161, 124)
        Me.GridofGnk_Uk001.StandardTab = True
        Me.GridofGnk_Uk001.TabIndex = 164
        '
        'Panel155
        '
        Me.Panel155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel155.Controls.Add(Me.Label337)
        Me.Panel155.Controls.Add(Me.Label338)
        Me.Panel155.Controls.Add(Me.Label339)
        Me.Panel155.Controls.Add(Me.Label340)
        Me.Panel155.Location = New System.Drawing.Point(2, 144)
        Me.Panel155.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(150, 21)
        Me.Panel155.TabIndex = 163
        '
        'Label337
        '
        Me.Label337.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label337.Location = New System.Drawing.Point(92, 8)
        Me.Label337.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(31, 11)
        Me.Label337.TabIndex = 159
        Me.Label337.Text = "wcd"
        '
        'Label338
        '
        Me.Label338.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label338.Location = New System.Drawing.Point(62, 9)
        Me.Label338.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(11, 11)
        Me.Label338.TabIndex = 158
        Me.Label338.Text = "d"
        '
        'Label339
        '
        Me.Label339.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label339.Location = New System.Drawing.Point(37, 8)
        Me.Label339.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(11, 11)
        Me.Label339.TabIndex = 157
        Me.Label339.Text = "i"
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Location = New System.Drawing.Point(24, 2)
        Me.Label340.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(71, 15)
        Me.Label340.TabIndex = 3
        Me.Label340.Text = "γ ・V  /V"
        '
        'Panel156
        '
        Me.Panel156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel156.Controls.Add(Me.Label341)
        Me.Panel156.Controls.Add(Me.Label342)
        Me.Panel156.Controls.Add(Me.Label343)
        Me.Panel156.Location = New System.Drawing.Point(2, 124)
        Me.Panel156.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(150, 21)
        Me.Panel156.TabIndex = 162
        '
        'Label341
        '
        Me.Label341.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label341.Location = New System.Drawing.Point(81, 8)
        Me.Label341.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(24, 11)
        Me.Label341.TabIndex = 157
        Me.Label341.Text = "wcd"
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Location = New System.Drawing.Point(112, 1)
        Me.Label342.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(34, 15)
        Me.Label342.TabIndex = 129
        Me.Label342.Text = "(kN)"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Location = New System.Drawing.Point(67, 2)
        Me.Label343.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(16, 15)
        Me.Label343.TabIndex = 3
        Me.Label343.Text = "V"
        '
        'Panel157
        '
        Me.Panel157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel157.Controls.Add(Me.Label344)
        Me.Panel157.Controls.Add(Me.Label345)
        Me.Panel157.Controls.Add(Me.Label346)
        Me.Panel157.Controls.Add(Me.Label347)
        Me.Panel157.Location = New System.Drawing.Point(2, 104)
        Me.Panel157.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(150, 21)
        Me.Panel157.TabIndex = 161
        '
        'Label344
        '
        Me.Label344.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label344.Location = New System.Drawing.Point(92, 8)
        Me.Label344.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(21, 11)
        Me.Label344.TabIndex = 159
        Me.Label344.Text = "cd"
        '
        'Label345
        '
        Me.Label345.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label345.Location = New System.Drawing.Point(62, 9)
        Me.Label345.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(11, 11)
        Me.Label345.TabIndex = 158
        Me.Label345.Text = "d"
        '
        'Label346
        '
        Me.Label346.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label346.Location = New System.Drawing.Point(37, 8)
        Me.Label346.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(11, 11)
        Me.Label346.TabIndex = 157
        Me.Label346.Text = "i"
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Location = New System.Drawing.Point(24, 2)
        Me.Label347.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(71, 15)
        Me.Label347.TabIndex = 3
        Me.Label347.Text = "γ ・V  /V"
        '
        'Panel158
        '
        Me.Panel158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel158.Controls.Add(Me.Label348)
        Me.Panel158.Controls.Add(Me.Label349)
        Me.Panel158.Controls.Add(Me.Label350)
        Me.Panel158.Location = New System.Drawing.Point(2, 84)
        Me.Panel158.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(150, 21)
        Me.Panel158.TabIndex = 160
        '
        'Label348
        '
        Me.Label348.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label348.Location = New System.Drawing.Point(81, 8)
        Me.Label348.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(21, 11)
        Me.Label348.TabIndex = 157
        Me.Label348.Text = "yd"
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Location = New System.Drawing.Point(112, 1)
        Me.Label349.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(34, 15)
        Me.Label349.TabIndex = 129
        Me.Label349.Text = "(kN)"
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Location = New System.Drawing.Point(67, 2)
        Me.Label350.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(16, 15)
        Me.Label350.TabIndex = 3
        Me.Label350.Text = "V"
        '
        'Panel159
        '
        Me.Panel159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel159.Controls.Add(Me.Label351)
        Me.Panel159.Controls.Add(Me.Label352)
        Me.Panel159.Controls.Add(Me.Label353)
        Me.Panel159.Location = New System.Drawing.Point(2, 64)
        Me.Panel159.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(150, 21)
        Me.Panel159.TabIndex = 159
        '
        'Label351
        '
        Me.Label351.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label351.Location = New System.Drawing.Point(81, 8)
        Me.Label351.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(21, 11)
        Me.Label351.TabIndex = 157
        Me.Label351.Text = "sd"
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Location = New System.Drawing.Point(112, 1)
        Me.Label352.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(34, 15)
        Me.Label352.TabIndex = 129
        Me.Label352.Text = "(kN)"
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Location = New System.Drawing.Point(67, 2)
        Me.Label353.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(16, 15)
        Me.Label353.TabIndex = 3
        Me.Label353.Text = "V"
        '
        'Panel160
        '
        Me.Panel160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel160.Controls.Add(Me.Label354)
        Me.Panel160.Controls.Add(Me.Label355)
        Me.Panel160.Controls.Add(Me.Label356)
        Me.Panel160.Location = New System.Drawing.Point(2, 44)
        Me.Panel160.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(150, 21)
        Me.Panel160.TabIndex = 158
        '
        'Label354
        '
        Me.Label354.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label354.Location = New System.Drawing.Point(81, 8)
        Me.Label354.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(21, 11)
        Me.Label354.TabIndex = 157
        Me.Label354.Text = "cd"
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Location = New System.Drawing.Point(112, 1)
        Me.Label355.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(34, 15)
        Me.Label355.TabIndex = 129
        Me.Label355.Text = "(kN)"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(67, 2)
        Me.Label356.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(16, 15)
        Me.Label356.TabIndex = 3
        Me.Label356.Text = "V"
        '
        'Panel161
        '
        Me.Panel161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel161.Controls.Add(Me.Label357)
        Me.Panel161.Controls.Add(Me.Label358)
        Me.Panel161.Controls.Add(Me.Label359)
        Me.Panel161.Location = New System.Drawing.Point(2, 24)
        Me.Panel161.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(150, 21)
        Me.Panel161.TabIndex = 157
        '
        'Label357
        '
        Me.Label357.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label357.Location = New System.Drawing.Point(81, 8)
        Me.Label357.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(11, 11)
        Me.Label357.TabIndex = 157
        Me.Label357.Text = "d"
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Location = New System.Drawing.Point(112, 1)
        Me.Label358.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(34, 15)
        Me.Label358.TabIndex = 129
        Me.Label358.Text = "(kN)"
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Location = New System.Drawing.Point(2, 2)
        Me.Label359.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(81, 15)
        Me.Label359.TabIndex = 3
        Me.Label359.Text = "設計用値 V"
        '
        'Panel162
        '
        Me.Panel162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel162.Controls.Add(Me.Label360)
        Me.Panel162.Location = New System.Drawing.Point(2, 2)
        Me.Panel162.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(150, 23)
        Me.Panel162.TabIndex = 156
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(32, 3)
        Me.Label360.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(89, 15)
        Me.Label360.TabIndex = 3
        Me.Label360.Text = "せん断の検討"
        '
        'Panel163
        '
        Me.Panel163.Controls.Add(Me.GridofTK_UkH00)
        Me.Panel163.Controls.Add(Me.GridofTK_Uk00)
        Me.Panel163.Controls.Add(Me.Cmb_Uk000)
        Me.Panel163.Controls.Add(Me.Cmb_EdU010)
        Me.Panel163.Controls.Add(Me.Cmb_EdU000)
        Me.Panel163.Controls.Add(Me.Txt_EdU000)
        Me.Panel163.Controls.Add(Me.Btn_HR000)
        Me.Panel163.Controls.Add(Me.Btn_HR001)
        Me.Panel163.Controls.Add(Me.Btn_HR002)
        Me.Panel163.Controls.Add(Me.Btn_HR003)
        Me.Panel163.Controls.Add(Me.Panel164)
    End Sub

End Class

Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRslt))
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle112 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label599.Size = New System.Drawing.Size(11, 11)
        Me.Label599.TabIndex = 157
        Me.Label599.Text = "u"
        '
        'Label600
        '
        Me.Label600.AutoSize = True
        Me.Label600.Location = New System.Drawing.Point(92, 4)
        Me.Label600.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(53, 15)
        Me.Label600.TabIndex = 129
        Me.Label600.Text = "(kN・m)"
        '
        'Label601
        '
        Me.Label601.AutoSize = True
        Me.Label601.Location = New System.Drawing.Point(4, 2)
        Me.Label601.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(80, 15)
        Me.Label601.TabIndex = 3
        Me.Label601.Text = "曲げ耐力 M"
        '
        'Panel266
        '
        Me.Panel266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel266.Controls.Add(Me.Label602)
        Me.Panel266.Controls.Add(Me.Label603)
        Me.Panel266.Controls.Add(Me.Label604)
        Me.Panel266.Location = New System.Drawing.Point(69, 24)
        Me.Panel266.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel266.Name = "Panel266"
        Me.Panel266.Size = New System.Drawing.Size(150, 21)
        Me.Panel266.TabIndex = 173
        '
        'Label602
        '
        Me.Label602.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label602.Location = New System.Drawing.Point(81, 8)
        Me.Label602.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(11, 11)
        Me.Label602.TabIndex = 157
        Me.Label602.Text = "d"
        '
        'Label603
        '
        Me.Label603.AutoSize = True
        Me.Label603.Location = New System.Drawing.Point(92, 2)
        Me.Label603.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(53, 15)
        Me.Label603.TabIndex = 129
        Me.Label603.Text = "(kN・m)"
        '
        'Label604
        '
        Me.Label604.AutoSize = True
        Me.Label604.Location = New System.Drawing.Point(2, 2)
        Me.Label604.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(83, 15)
        Me.Label604.TabIndex = 3
        Me.Label604.Text = "設計用値 M"
        '
        'Panel267
        '
        Me.Panel267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel267.Controls.Add(Me.Label645)
        Me.Panel267.Location = New System.Drawing.Point(2, 2)
        Me.Panel267.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel267.Name = "Panel267"
        Me.Panel267.Size = New System.Drawing.Size(217, 23)
        Me.Panel267.TabIndex = 172
        '
        'Label645
        '
        Me.Label645.AutoSize = True
        Me.Label645.Location = New System.Drawing.Point(40, 2)
        Me.Label645.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(76, 15)
        Me.Label645.TabIndex = 3
        Me.Label645.Text = "曲げの検討"
        '
        'Panel323
        '
        Me.Panel323.Controls.Add(Me.Label605)
        Me.Panel323.Controls.Add(Me.Label606)
        Me.Panel323.Controls.Add(Me.GridofTK_Yk11)
        Me.Panel323.Controls.Add(Me.GridofTK_Yk01)
        Me.Panel323.Controls.Add(Me.Panel258)
        Me.Panel323.Controls.Add(Me.Panel259)
        Me.Panel323.Controls.Add(Me.Panel261)
        Me.Panel323.Controls.Add(Me.Panel262)
        Me.Panel323.Controls.Add(Me.Cmb_Yk001)
        Me.Panel323.Controls.Add(Me.Btn_HR310)
        Me.Panel323.Controls.Add(Me.Btn_HR311)
        Me.Panel323.Controls.Add(Me.Btn_HR312)
        Me.Panel323.Controls.Add(Me.Btn_HR313)
        Me.Panel323.Location = New System.Drawing.Point(1, 8)
        Me.Panel323.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel323.Name = "Panel323"
        Me.Panel323.Size = New System.Drawing.Size(428, 148)
        Me.Panel323.TabIndex = 180
        '
        'Label605
        '
        Me.Label605.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label605.Location = New System.Drawing.Point(283, 4)
        Me.Label605.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(141, 26)
        Me.Label605.TabIndex = 188
        Me.Label605.Text = "支点部"
        Me.Label605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label606
        '
        Me.Label606.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label606.Location = New System.Drawing.Point(143, 4)
        Me.Label606.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(141, 26)
        Me.Label606.TabIndex = 189
        Me.Label606.Text = "標準部"
        Me.Label606.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridofTK_Yk11
        '
        Me.GridofTK_Yk11.AEC_Cell_Col_Flg = True
        Me.GridofTK_Yk11.AEC_Cell_EditFlg = True
        Me.GridofTK_Yk11.AEC_Cell_MAX_Value = 0
        Me.GridofTK_Yk11.AEC_Cell_MIN_Value = 0
        Me.GridofTK_Yk11.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_Yk11.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_Yk11.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_Yk11.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_Yk11.AEC_EnterFlg = False
        Me.GridofTK_Yk11.AEC_GridName = ""
        Me.GridofTK_Yk11.AEC_Gyo_CFlg = False
        Me.GridofTK_Yk11.AEC_Gyo_Nmax = 0
        Me.GridofTK_Yk11.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_Yk11.AEC_HelpMsgFlag = False
        Me.GridofTK_Yk11.Aec_Img_Click_Flg = True
        Me.GridofTK_Yk11.AEC_Img_Enb_Change = 0
        Me.GridofTK_Yk11.AEC_KeyCmdDelFlg = False
        Me.GridofTK_Yk11.AEC_LeaveEv_Flg = 0
        Me.GridofTK_Yk11.AEC_LineMenuFlag = False
        Me.GridofTK_Yk11.AEC_LineNoFlag = False
        Me.GridofTK_Yk11.AEC_ReadOnly_Flg = False
        Me.GridofTK_Yk11.AEC_RowCount = 0
        Me.GridofTK_Yk11.AEC_SelectCellColor_Flg = False
        Me.GridofTK_Yk11.AEC_Txt_Enb_Change = 0
        Me.GridofTK_Yk11.AllowUserToAddRows = False
        Me.GridofTK_Yk11.AllowUserToDeleteRows = False
        Me.GridofTK_Yk11.AllowUserToResizeColumns = False
        Me.GridofTK_Yk11.AllowUserToResizeRows = False
        Me.GridofTK_Yk11.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle101.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle101.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle101.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Yk11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle101
        Me.GridofTK_Yk11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_Yk11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle102.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle102.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle102.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle102.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle102.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_Yk11.DefaultCellStyle = DataGridViewCellStyle102
        Me.GridofTK_Yk11.Location = New System.Drawing.Point(283, 29)
        Me.GridofTK_Yk11.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_Yk11.Name = "GridofTK_Yk11"
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle103.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle103.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle103.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle103.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle103.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Yk11.RowHeadersDefaultCellStyle = DataGridViewCellStyle103
        Me.GridofTK_Yk11.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_Yk11.RowTemplate.Height = 18
        Me.GridofTK_Yk11.ShowCellToolTips = False
        Me.GridofTK_Yk11.Size = New System.Drawing.Size(141, 111)
        Me.GridofTK_Yk11.StandardTab = True
        Me.GridofTK_Yk11.TabIndex = 187
        '
        'DataGridViewTextBoxColumn29
        '
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle104
        Me.DataGridViewTextBoxColumn29.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn30
        '
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle105
        Me.DataGridViewTextBoxColumn30.HeaderText = "Column4"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GridofTK_Yk01
        '
        Me.GridofTK_Yk01.AEC_Cell_Col_Flg = True
        Me.GridofTK_Yk01.AEC_Cell_EditFlg = True
        Me.GridofTK_Yk01.AEC_Cell_MAX_Value = 0
        Me.GridofTK_Yk01.AEC_Cell_MIN_Value = 0
        Me.GridofTK_Yk01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_Yk01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_Yk01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_Yk01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_Yk01.AEC_EnterFlg = False
        Me.GridofTK_Yk01.AEC_GridName = ""
        Me.GridofTK_Yk01.AEC_Gyo_CFlg = False
        Me.GridofTK_Yk01.AEC_Gyo_Nmax = 0
        Me.GridofTK_Yk01.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_Yk01.AEC_HelpMsgFlag = False
        Me.GridofTK_Yk01.Aec_Img_Click_Flg = True
        Me.GridofTK_Yk01.AEC_Img_Enb_Change = 0
        Me.GridofTK_Yk01.AEC_KeyCmdDelFlg = False
        Me.GridofTK_Yk01.AEC_LeaveEv_Flg = 0
        Me.GridofTK_Yk01.AEC_LineMenuFlag = False
        Me.GridofTK_Yk01.AEC_LineNoFlag = False
        Me.GridofTK_Yk01.AEC_ReadOnly_Flg = False
        Me.GridofTK_Yk01.AEC_RowCount = 0
        Me.GridofTK_Yk01.AEC_SelectCellColor_Flg = False
        Me.GridofTK_Yk01.AEC_Txt_Enb_Change = 0
        Me.GridofTK_Yk01.AllowUserToAddRows = False
        Me.GridofTK_Yk01.AllowUserToDeleteRows = False
        Me.GridofTK_Yk01.AllowUserToResizeColumns = False
        Me.GridofTK_Yk01.AllowUserToResizeRows = False
        Me.GridofTK_Yk01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle106.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle106.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle106.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle106.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle106.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle106.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Yk01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle106
        Me.GridofTK_Yk01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_Yk01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn17})
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle107.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle107.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle107.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle107.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle107.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle107.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_Yk01.DefaultCellStyle = DataGridViewCellStyle107
        Me.GridofTK_Yk01.Location = New System.Drawing.Point(143, 29)
        Me.GridofTK_Yk01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_Yk01.Name = "GridofTK_Yk01"
        DataGridViewCellStyle108.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle108.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle108.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle108.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle108.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle108.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle108.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Yk01.RowHeadersDefaultCellStyle = DataGridViewCellStyle108
        Me.GridofTK_Yk01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_Yk01.RowTemplate.Height = 18
        Me.GridofTK_Yk01.ShowCellToolTips = False
        Me.GridofTK_Yk01.Size = New System.Drawing.Size(141, 111)
        Me.GridofTK_Yk01.StandardTab = True
        Me.GridofTK_Yk01.TabIndex = 10
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle109
        Me.DataGridViewTextBoxColumn14.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle110.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle110
        Me.DataGridViewTextBoxColumn17.HeaderText = "Column4"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Panel258
        '
        Me.Panel258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel258.Controls.Add(Me.Label607)
        Me.Panel258.Controls.Add(Me.Label608)
        Me.Panel258.Location = New System.Drawing.Point(2, 51)
        Me.Panel258.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel258.Name = "Panel258"
        Me.Panel258.Size = New System.Drawing.Size(142, 23)
        Me.Panel258.TabIndex = 190
        '
        'Label607
        '
        Me.Label607.AutoSize = True
        Me.Label607.Location = New System.Drawing.Point(96, 3)
        Me.Label607.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(39, 15)
        Me.Label607.TabIndex = 128
        Me.Label607.Text = "(mm)"
        '
        'Label608
        '
        Me.Label608.AutoSize = True
        Me.Label608.Location = New System.Drawing.Point(3, 4)
        Me.Label608.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(74, 15)
        Me.Label608.TabIndex = 3
        Me.Label608.Text = "部 材 幅 b"
        '
        'Panel259
        '
        Me.Panel259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel259.Controls.Add(Me.Label609)
        Me.Panel259.Controls.Add(Me.Label610)
        Me.Panel259.Location = New System.Drawing.Point(2, 73)
        Me.Panel259.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel259.Name = "Panel259"
        Me.Panel259.Size = New System.Drawing.Size(142, 23)
        Me.Panel259.TabIndex = 191
        '
        'Label609
        '
        Me.Label609.AutoSize = True
        Me.Label609.Location = New System.Drawing.Point(96, 3)
        Me.Label609.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(39, 15)
        Me.Label609.TabIndex = 128
        Me.Label609.Text = "(mm)"
        '
        'Label610
        '
        Me.Label610.AutoSize = True
        Me.Label610.Location = New System.Drawing.Point(3, 4)
        Me.Label610.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(74, 15)
        Me.Label610.TabIndex = 3
        Me.Label610.Text = "有効高さ d"
        '
        'Panel261
        '
        Me.Panel261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel261.Controls.Add(Me.Label611)
        Me.Panel261.Controls.Add(Me.Label612)
        Me.Panel261.Location = New System.Drawing.Point(2, 95)
        Me.Panel261.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel261.Name = "Panel261"
        Me.Panel261.Size = New System.Drawing.Size(142, 23)
        Me.Panel261.TabIndex = 192
        '
        'Label611
        '
        Me.Label611.AutoSize = True
        Me.Label611.Location = New System.Drawing.Point(3, 4)
        Me.Label611.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(56, 15)
        Me.Label611.TabIndex = 3
        Me.Label611.Text = "PC鋼材"
        '
        'Label612
        '
        Me.Label612.AutoSize = True
        Me.Label612.Location = New System.Drawing.Point(96, 3)
        Me.Label612.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(39, 15)
        Me.Label612.TabIndex = 128
        Me.Label612.Text = "(mm)"
        '
        'Panel262
        '
        Me.Panel262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel262.Controls.Add(Me.Label623)
        Me.Panel262.Controls.Add(Me.Label626)
        Me.Panel262.Location = New System.Drawing.Point(2, 117)
        Me.Panel262.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel262.Name = "Panel262"
        Me.Panel262.Size = New System.Drawing.Size(142, 23)
        Me.Panel262.TabIndex = 193
        '
        'Label623
        '
        Me.Label623.AutoSize = True
        Me.Label623.Location = New System.Drawing.Point(96, 3)
        Me.Label623.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(32, 15)
        Me.Label623.TabIndex = 128
        Me.Label623.Text = "(本)"
        '
        'Label626
        '
        Me.Label626.AutoSize = True
        Me.Label626.Location = New System.Drawing.Point(3, 4)
        Me.Label626.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(67, 15)
        Me.Label626.TabIndex = 3
        Me.Label626.Text = "使用本数"
        '
        'Cmb_Yk001
        '
        Me.Cmb_Yk001.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Yk001.FormattingEnabled = True
        Me.Cmb_Yk001.Location = New System.Drawing.Point(3, 4)
        Me.Cmb_Yk001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_Yk001.Name = "Cmb_Yk001"
        Me.Cmb_Yk001.Size = New System.Drawing.Size(139, 23)
        Me.Cmb_Yk001.TabIndex = 0
        '
        'Btn_HR310
        '
        Me.Btn_HR310.Location = New System.Drawing.Point(2, 27)
        Me.Btn_HR310.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR310.Name = "Btn_HR310"
        Me.Btn_HR310.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR310.TabIndex = 1
        Me.Btn_HR310.Text = "<<"
        Me.Btn_HR310.UseVisualStyleBackColor = True
        '
        'Btn_HR311
        '
        Me.Btn_HR311.Location = New System.Drawing.Point(37, 27)
        Me.Btn_HR311.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR311.Name = "Btn_HR311"
        Me.Btn_HR311.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR311.TabIndex = 2
        Me.Btn_HR311.Text = "<"
        Me.Btn_HR311.UseVisualStyleBackColor = True
        '
        'Btn_HR312
        '
        Me.Btn_HR312.Location = New System.Drawing.Point(72, 27)
        Me.Btn_HR312.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR312.Name = "Btn_HR312"
        Me.Btn_HR312.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR312.TabIndex = 3
        Me.Btn_HR312.Text = ">"
        Me.Btn_HR312.UseVisualStyleBackColor = True
        '
        'Btn_HR313
        '
        Me.Btn_HR313.Location = New System.Drawing.Point(107, 27)
        Me.Btn_HR313.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR313.Name = "Btn_HR313"
        Me.Btn_HR313.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR313.TabIndex = 4
        Me.Btn_HR313.Text = ">>"
        Me.Btn_HR313.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 1751)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1633, 22)
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'Column9
        '
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle111
        Me.Column9.HeaderText = "Column9"
        Me.Column9.Name = "Column9"
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column1
        '
        DataGridViewCellStyle112.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle112
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle113
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Pnl_gmBase
        '
        Me.Pnl_gmBase.Controls.Add(Me.Btn_ShowLst)
        Me.Pnl_gmBase.Controls.Add(Me.Bt_OK)
        Me.Pnl_gmBase.Controls.Add(Me.Bt_Cancel)
        Me.Pnl_gmBase.Controls.Add(Me.Pnl_gm000)
        Me.Pnl_gmBase.Controls.Add(Me.Pnl_gm001)
        Me.Pnl_gmBase.Location = New System.Drawing.Point(26, 1556)
        Me.Pnl_gmBase.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gmBase.Name = "Pnl_gmBase"
        Me.Pnl_gmBase.Size = New System.Drawing.Size(941, 31)
        Me.Pnl_gmBase.TabIndex = 9
        '
        'Btn_ShowLst
        '
        Me.Btn_ShowLst.Location = New System.Drawing.Point(391, 3)
        Me.Btn_ShowLst.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_ShowLst.Name = "Btn_ShowLst"
        Me.Btn_ShowLst.Size = New System.Drawing.Size(120, 25)
        Me.Btn_ShowLst.TabIndex = 20
        Me.Btn_ShowLst.Text = "一覧表示"
        Me.Btn_ShowLst.UseVisualStyleBackColor = True
        '
        'Bt_OK
        '
        Me.Bt_OK.Location = New System.Drawing.Point(696, 3)
        Me.Bt_OK.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_OK.Name = "Bt_OK"
        Me.Bt_OK.Size = New System.Drawing.Size(120, 25)
        Me.Bt_OK.TabIndex = 8
        Me.Bt_OK.Text = "OK"
        Me.Bt_OK.UseVisualStyleBackColor = True
        '
        'Bt_Cancel
        '
        Me.Bt_Cancel.Location = New System.Drawing.Point(815, 3)
        Me.Bt_Cancel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Cancel.Name = "Bt_Cancel"
        Me.Bt_Cancel.Size = New System.Drawing.Size(120, 25)
        Me.Bt_Cancel.TabIndex = 9
        Me.Bt_Cancel.Text = "キャンセル"
        Me.Bt_Cancel.UseVisualStyleBackColor = True
        '
        'Pnl_gm000
        '
        Me.Pnl_gm000.Controls.Add(Me.Label613)
        Me.Pnl_gm000.Controls.Add(Me.Btn_gm001)
        Me.Pnl_gm000.Controls.Add(Me.Cmb_gm000)
        Me.Pnl_gm000.Controls.Add(Me.Btn_gm000)
        Me.Pnl_gm000.Location = New System.Drawing.Point(3, 1)
        Me.Pnl_gm000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm000.Name = "Pnl_gm000"
        Me.Pnl_gm000.Size = New System.Drawing.Size(383, 27)
        Me.Pnl_gm000.TabIndex = 19
        '
        'Label613
        '
        Me.Label613.AutoSize = True
        Me.Label613.Location = New System.Drawing.Point(5, 6)
        Me.Label613.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(79, 15)
        Me.Label613.TabIndex = 16
        Me.Label613.Text = "受梁の編集"
        '
        'Btn_gm001
        '
        Me.Btn_gm001.Location = New System.Drawing.Point(347, 1)
        Me.Btn_gm001.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm001.Name = "Btn_gm001"
        Me.Btn_gm001.Size = New System.Drawing.Size(32, 25)
        Me.Btn_gm001.TabIndex = 7
        Me.Btn_gm001.Text = ">"
        Me.Btn_gm001.UseVisualStyleBackColor = True
        '
        'Cmb_gm000
        '
        Me.Cmb_gm000.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm000.FormattingEnabled = True
        Me.Cmb_gm000.Location = New System.Drawing.Point(105, 2)
        Me.Cmb_gm000.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm000.Name = "Cmb_gm000"
        Me.Cmb_gm000.Size = New System.Drawing.Size(209, 23)
        Me.Cmb_gm000.TabIndex = 5
        '
        'Btn_gm000
        '
        Me.Btn_gm000.Location = New System.Drawing.Point(316, 1)
        Me.Btn_gm000.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm000.Name = "Btn_gm000"
        Me.Btn_gm000.Size = New System.Drawing.Size(32, 25)
        Me.Btn_gm000.TabIndex = 6
        Me.Btn_gm000.Text = "<"
        Me.Btn_gm000.UseVisualStyleBackColor = True
        '
        'Pnl_gm001
        '
        Me.Pnl_gm001.Controls.Add(Me.Label614)
        Me.Pnl_gm001.Controls.Add(Me.Btn_gm011)
        Me.Pnl_gm001.Controls.Add(Me.Cmb_gm001)
        Me.Pnl_gm001.Controls.Add(Me.Btn_gm010)
        Me.Pnl_gm001.Location = New System.Drawing.Point(107, 66)
        Me.Pnl_gm001.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm001.Name = "Pnl_gm001"
        Me.Pnl_gm001.Size = New System.Drawing.Size(383, 27)
        Me.Pnl_gm001.TabIndex = 20
        '
        'Label614
        '
        Me.Label614.AutoSize = True
        Me.Label614.Location = New System.Drawing.Point(5, 6)
        Me.Label614.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(94, 15)
        Me.Label614.TabIndex = 16
        Me.Label614.Text = "連結部の編集"
        '
        'Btn_gm011
        '
        Me.Btn_gm011.Location = New System.Drawing.Point(347, 1)
        Me.Btn_gm011.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm011.Name = "Btn_gm011"
        Me.Btn_gm011.Size = New System.Drawing.Size(32, 25)
        Me.Btn_gm011.TabIndex = 7
        Me.Btn_gm011.Text = ">"
        Me.Btn_gm011.UseVisualStyleBackColor = True
        '
        'Cmb_gm001
        '
        Me.Cmb_gm001.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm001.FormattingEnabled = True
        Me.Cmb_gm001.Location = New System.Drawing.Point(105, 2)
        Me.Cmb_gm001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm001.Name = "Cmb_gm001"
        Me.Cmb_gm001.Size = New System.Drawing.Size(209, 23)
        Me.Cmb_gm001.TabIndex = 5
        '
        'Btn_gm010
        '
        Me.Btn_gm010.Location = New System.Drawing.Point(316, 1)
        Me.Btn_gm010.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm010.Name = "Btn_gm010"
        Me.Btn_gm010.Size = New System.Drawing.Size(32, 25)
        Me.Btn_gm010.TabIndex = 6
        Me.Btn_gm010.Text = "<"
        Me.Btn_gm010.UseVisualStyleBackColor = True
        '
        'frmRslt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1633, 1773)
        Me.ControlBox = False
        Me.Controls.Add(Me.Tab_C002)
        Me.Controls.Add(Me.Tab_C003)
        Me.Controls.Add(Me.Tab_C000)
        Me.Controls.Add(Me.Tab_C001)
        Me.Controls.Add(Me.Pnl_gmBase)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRslt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "計算結果"
        Me.Tab_C000.ResumeLayout(False)
        Me.Tab_P000.ResumeLayout(False)
        Me.Gpb_gm003.ResumeLayout(False)
        Me.Panel112.ResumeLayout(False)
        CType(Me.GridofGnk_Uk007, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel113.ResumeLayout(False)
        Me.Panel113.PerformLayout()
        Me.Panel114.ResumeLayout(False)
        Me.Panel114.PerformLayout()
        Me.Panel115.ResumeLayout(False)
        Me.Panel115.PerformLayout()
        Me.Panel116.ResumeLayout(False)
        Me.Panel116.PerformLayout()
        Me.Panel117.ResumeLayout(False)
        Me.Panel117.PerformLayout()
        Me.Panel118.ResumeLayout(False)
        CType(Me.GridofGnk_Uk008, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel119.ResumeLayout(False)
        Me.Panel119.PerformLayout()
        Me.Panel120.ResumeLayout(False)
        Me.Panel120.PerformLayout()
        Me.Panel121.ResumeLayout(False)
        Me.Panel121.PerformLayout()
        Me.Panel122.ResumeLayout(False)
        Me.Panel122.PerformLayout()
        Me.Panel123.ResumeLayout(False)
        Me.Panel123.PerformLayout()
        Me.Gpb_gm002.ResumeLayout(False)
        Me.Panel124.ResumeLayout(False)
        Me.Panel124.PerformLayout()
        CType(Me.GridofGnk_Uk006, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel126.ResumeLayout(False)
        Me.Panel126.PerformLayout()
        Me.Panel127.ResumeLayout(False)
        Me.Panel127.PerformLayout()
        Me.Panel128.ResumeLayout(False)
        Me.Panel128.PerformLayout()
        Me.Panel125.ResumeLayout(False)
        Me.Panel125.PerformLayout()
        Me.Pnl_Cl000.ResumeLayout(False)
        Me.Pnl_Cl000.PerformLayout()
        CType(Me.Pic_Hr000, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel130.ResumeLayout(False)
        CType(Me.GridofGnk_Uk005, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel131.ResumeLayout(False)
        Me.Panel131.PerformLayout()
        Me.Panel132.ResumeLayout(False)
        Me.Panel132.PerformLayout()
        Me.Panel133.ResumeLayout(False)
        Me.Panel133.PerformLayout()
        Me.Panel134.ResumeLayout(False)
        Me.Panel134.PerformLayout()
        Me.Gpb_gm001.ResumeLayout(False)
        Me.Panel135.ResumeLayout(False)
        CType(Me.GridofGnk_Uk003, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel136.ResumeLayout(False)
        Me.Panel136.PerformLayout()
        Me.Panel137.ResumeLayout(False)
        Me.Panel137.PerformLayout()
        Me.Panel138.ResumeLayout(False)
        Me.Panel138.PerformLayout()
        Me.Panel139.ResumeLayout(False)
        Me.Panel139.PerformLayout()
        Me.Panel140.ResumeLayout(False)
        Me.Panel140.PerformLayout()
        Me.Panel141.ResumeLayout(False)
        CType(Me.GridofGnk_Uk004, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel142.ResumeLayout(False)
        Me.Panel142.PerformLayout()
        Me.Panel143.ResumeLayout(False)
        Me.Panel143.PerformLayout()
        Me.Panel144.ResumeLayout(False)
        Me.Panel144.PerformLayout()
        Me.Panel145.ResumeLayout(False)
        Me.Panel145.PerformLayout()
        Me.Panel146.ResumeLayout(False)
        Me.Panel146.PerformLayout()
        Me.Gpb_gm000.ResumeLayout(False)
        Me.Panel147.ResumeLayout(False)
        CType(Me.GridofGnk_Uk000, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel148.ResumeLayout(False)
        Me.Panel148.PerformLayout()
        Me.Panel149.ResumeLayout(False)
        Me.Panel149.PerformLayout()
        Me.Panel152.ResumeLayout(False)
        Me.Panel152.PerformLayout()
        Me.Panel153.ResumeLayout(False)
        Me.Panel153.PerformLayout()
        Me.Panel154.ResumeLayout(False)
        CType(Me.GridofGnk_Uk002, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofGnk_Uk001, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel155.ResumeLayout(False)
        Me.Panel155.PerformLayout()
        Me.Panel156.ResumeLayout(False)
        Me.Panel156.PerformLayout()
        Me.Panel157.ResumeLayout(False)
        Me.Panel157.PerformLayout()
        Me.Panel158.ResumeLayout(False)
        Me.Panel158.PerformLayout()
        Me.Panel159.ResumeLayout(False)
        Me.Panel159.PerformLayout()
        Me.Panel160.ResumeLayout(False)
        Me.Panel160.PerformLayout()
        Me.Panel161.ResumeLayout(False)
        Me.Panel161.PerformLayout()
        Me.Panel162.ResumeLayout(False)
        Me.Panel162.PerformLayout()
        Me.Panel163.ResumeLayout(False)
        Me.Panel163.PerformLayout()
        CType(Me.GridofTK_UkH00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofTK_Uk00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel164.ResumeLayout(False)
        Me.Panel164.PerformLayout()
        Me.Panel165.ResumeLayout(False)
        Me.Panel165.PerformLayout()
        Me.Panel166.ResumeLayout(False)
        Me.Panel166.PerformLayout()
        Me.Panel167.ResumeLayout(False)
        Me.Panel167.PerformLayout()
        Me.Panel168.ResumeLayout(False)
        Me.Panel168.PerformLayout()
        Me.Panel169.ResumeLayout(False)
        Me.Panel169.PerformLayout()
        Me.Panel170.ResumeLayout(False)
        Me.Panel170.PerformLayout()
        Me.Panel171.ResumeLayout(False)
        Me.Panel171.PerformLayout()
        Me.Tab_P001.ResumeLayout(False)
        Me.Gpb_gm013.ResumeLayout(False)
        Me.Panel172.ResumeLayout(False)
        CType(Me.GridofGnk_Uk107, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel173.ResumeLayout(False)
        Me.Panel173.PerformLayout()
        Me.Panel174.ResumeLayout(False)
        Me.Panel174.PerformLayout()
        Me.Panel175.ResumeLayout(False)
        Me.Panel175.PerformLayout()
        Me.Panel176.ResumeLayout(False)
        Me.Panel176.PerformLayout()
        Me.Panel177.ResumeLayout(False)
        Me.Panel177.PerformLayout()
        Me.Panel344.ResumeLayout(False)
        CType(Me.GridofGnk_Uk108, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel345.ResumeLayout(False)
        Me.Panel345.PerformLayout()
        Me.Panel346.ResumeLayout(False)
        Me.Panel346.PerformLayout()
        Me.Panel347.ResumeLayout(False)
        Me.Panel347.PerformLayout()
        Me.Panel348.ResumeLayout(False)
        Me.Panel348.PerformLayout()
        Me.Panel349.ResumeLayout(False)
        Me.Panel349.PerformLayout()
        Me.Gpb_gm012.ResumeLayout(False)
        Me.Panel350.ResumeLayout(False)
        Me.Panel350.PerformLayout()
        CType(Me.GridofGnk_Uk106, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel358.ResumeLayout(False)
        Me.Panel358.PerformLayout()
        Me.Panel359.ResumeLayout(False)
        Me.Panel359.PerformLayout()
        Me.Panel360.ResumeLayout(False)
        Me.Panel360.PerformLayout()
        Me.Panel357.ResumeLayout(False)
        Me.Panel357.PerformLayout()
        Me.Pnl_Cl001.ResumeLayout(False)
        Me.Pnl_Cl001.PerformLayout()
        CType(Me.Pic_Hr001, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel356.ResumeLayout(False)
        CType(Me.GridofGnk_Uk105, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel351.ResumeLayout(False)
        Me.Panel351.PerformLayout()
        Me.Panel352.ResumeLayout(False)
        Me.Panel352.PerformLayout()
        Me.Panel353.ResumeLayout(False)
        Me.Panel353.PerformLayout()
        Me.Panel354.ResumeLayout(False)
        Me.Panel354.PerformLayout()
        Me.Gpb_gm011.ResumeLayout(False)
        Me.Panel361.ResumeLayout(False)
        CType(Me.GridofGnk_Uk103, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel362.ResumeLayout(False)
        Me.Panel362.PerformLayout()
        Me.Panel363.ResumeLayout(False)
        Me.Panel363.PerformLayout()
        Me.Panel364.ResumeLayout(False)
        Me.Panel364.PerformLayout()
        Me.Panel365.ResumeLayout(False)
        Me.Panel365.PerformLayout()
        Me.Panel366.ResumeLayout(False)
        Me.Panel366.PerformLayout()
        Me.Panel367.ResumeLayout(False)
        CType(Me.GridofGnk_Uk104, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel368.ResumeLayout(False)
        Me.Panel368.PerformLayout()
        Me.Panel369.ResumeLayout(False)
        Me.Panel369.PerformLayout()
        Me.Panel370.ResumeLayout(False)
        Me.Panel370.PerformLayout()
        Me.Panel371.ResumeLayout(False)
        Me.Panel371.PerformLayout()
        Me.Panel372.ResumeLayout(False)
        Me.Panel372.PerformLayout()
        Me.Gpb_gm010.ResumeLayout(False)
        Me.Panel373.ResumeLayout(False)
        CType(Me.GridofGnk_Uk100, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel374.ResumeLayout(False)
        Me.Panel374.PerformLayout()
        Me.Panel375.ResumeLayout(False)
        Me.Panel375.PerformLayout()
        Me.Panel378.ResumeLayout(False)
        Me.Panel378.PerformLayout()
        Me.Panel379.ResumeLayout(False)
        Me.Panel379.PerformLayout()
        Me.Panel380.ResumeLayout(False)
        CType(Me.GridofGnk_Uk102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofGnk_Uk101, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel381.ResumeLayout(False)
        Me.Panel381.PerformLayout()
        Me.Panel382.ResumeLayout(False)
        Me.Panel382.PerformLayout()
        Me.Panel383.ResumeLayout(False)
        Me.Panel383.PerformLayout()
        Me.Panel384.ResumeLayout(False)
        Me.Panel384.PerformLayout()
        Me.Panel385.ResumeLayout(False)
        Me.Panel385.PerformLayout()
        Me.Panel386.ResumeLayout(False)
        Me.Panel386.PerformLayout()
        Me.Panel387.ResumeLayout(False)
        Me.Panel387.PerformLayout()
        Me.Panel388.ResumeLayout(False)
        Me.Panel388.PerformLayout()
        Me.Panel389.ResumeLayout(False)
        Me.Panel389.PerformLayout()
        CType(Me.GridofTK_UkH01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofTK_Uk01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel390.ResumeLayout(False)
        Me.Panel390.PerformLayout()
        Me.Panel391.ResumeLayout(False)
        Me.Panel391.PerformLayout()
        Me.Panel392.ResumeLayout(False)
        Me.Panel392.PerformLayout()
        Me.Panel393.ResumeLayout(False)
        Me.Panel393.PerformLayout()
        Me.Panel394.ResumeLayout(False)
        Me.Panel394.PerformLayout()
        Me.Panel395.ResumeLayout(False)
        Me.Panel395.PerformLayout()
        Me.Panel396.ResumeLayout(False)
        Me.Panel396.PerformLayout()
        Me.Panel397.ResumeLayout(False)
        Me.Panel397.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Tab_C001.ResumeLayout(False)
        Me.Tab_P010.ResumeLayout(False)
        Me.Gpb_gm103.ResumeLayout(False)
        Me.Pnl_Hr007.ResumeLayout(False)
        CType(Me.GridofGnk_Rn007, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        Me.Pnl_Hr008.ResumeLayout(False)
        CType(Me.GridofGnk_Rn008, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        Me.Panel80.ResumeLayout(False)
        Me.Panel80.PerformLayout()
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        Me.Panel82.ResumeLayout(False)
        Me.Panel82.PerformLayout()
        Me.Panel83.ResumeLayout(False)
        Me.Panel83.PerformLayout()
        Me.Gpb_gm102.ResumeLayout(False)
        Me.Pnl_Hr005.ResumeLayout(False)
        Me.Pnl_Hr005.PerformLayout()
        CType(Me.GridofGnk_Rn006, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel72.ResumeLayout(False)
        Me.Panel72.PerformLayout()
        Me.Panel71.ResumeLayout(False)
        Me.Panel71.PerformLayout()
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Pnl_Cl010.ResumeLayout(False)
        Me.Pnl_Cl010.PerformLayout()
        CType(Me.Pic_Hr010, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_Hr004.ResumeLayout(False)
        CType(Me.GridofGnk_Rn005, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel67.ResumeLayout(False)
        Me.Panel67.PerformLayout()
        Me.Panel68.ResumeLayout(False)
        Me.Panel68.PerformLayout()
        Me.Gpb_gm101.ResumeLayout(False)
        Me.Pnl_Hr002.ResumeLayout(False)
        CType(Me.GridofGnk_Rn003, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Pnl_Hr003.ResumeLayout(False)
        CType(Me.GridofGnk_Rn004, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Gpb_gm100.ResumeLayout(False)
        Me.Pnl_Hr000.ResumeLayout(False)
        CType(Me.GridofGnk_Rn000, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Pnl_Hr001.ResumeLayout(False)
        CType(Me.GridofGnk_Rn002, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofGnk_Rn001, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.GridofTK_RnH00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofTK_Rn00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Tab_P011.ResumeLayout(False)
        Me.Gpb_gm113.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.GridofGnk_Rn107, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.GridofGnk_Rn108, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Gpb_gm112.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.GridofGnk_Rn106, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Pnl_Cl011.ResumeLayout(False)
        Me.Pnl_Cl011.PerformLayout()
        CType(Me.Pic_Hr011, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel27.ResumeLayout(False)
        CType(Me.GridofGnk_Rn105, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Gpb_gm111.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        CType(Me.GridofGnk_Rn103, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel77.ResumeLayout(False)
        CType(Me.GridofGnk_Rn104, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel78.ResumeLayout(False)
        Me.Panel78.PerformLayout()
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        Me.Panel84.ResumeLayout(False)
        Me.Panel84.PerformLayout()
        Me.Panel85.ResumeLayout(False)
        Me.Panel85.PerformLayout()
        Me.Panel86.ResumeLayout(False)
        Me.Panel86.PerformLayout()
        Me.Gpb_gm110.ResumeLayout(False)
        Me.Panel87.ResumeLayout(False)
        CType(Me.GridofGnk_Rn100, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel88.ResumeLayout(False)
        Me.Panel88.PerformLayout()
        Me.Panel89.ResumeLayout(False)
        Me.Panel89.PerformLayout()
        Me.Panel92.ResumeLayout(False)
        Me.Panel92.PerformLayout()
        Me.Panel93.ResumeLayout(False)
        Me.Panel93.PerformLayout()
        Me.Panel94.ResumeLayout(False)
        CType(Me.GridofGnk_Rn102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofGnk_Rn101, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel95.ResumeLayout(False)
        Me.Panel95.PerformLayout()
        Me.Panel96.ResumeLayout(False)
        Me.Panel96.PerformLayout()
        Me.Panel97.ResumeLayout(False)
        Me.Panel97.PerformLayout()
        Me.Panel98.ResumeLayout(False)
        Me.Panel98.PerformLayout()
        Me.Panel99.ResumeLayout(False)
        Me.Panel99.PerformLayout()
        Me.Panel100.ResumeLayout(False)
        Me.Panel100.PerformLayout()
        Me.Panel101.ResumeLayout(False)
        Me.Panel101.PerformLayout()
        Me.Panel102.ResumeLayout(False)
        Me.Panel102.PerformLayout()
        Me.Panel103.ResumeLayout(False)
        Me.Panel103.PerformLayout()
        CType(Me.GridofTK_RnH01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofTK_Rn01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel104.ResumeLayout(False)
        Me.Panel104.PerformLayout()
        Me.Panel105.ResumeLayout(False)
        Me.Panel105.PerformLayout()
        Me.Panel106.ResumeLayout(False)
        Me.Panel106.PerformLayout()
        Me.Panel107.ResumeLayout(False)
        Me.Panel107.PerformLayout()
        Me.Panel108.ResumeLayout(False)
        Me.Panel108.PerformLayout()
        Me.Panel109.ResumeLayout(False)
        Me.Panel109.PerformLayout()
        Me.Panel110.ResumeLayout(False)
        Me.Panel110.PerformLayout()
        Me.Panel111.ResumeLayout(False)
        Me.Panel111.PerformLayout()
        Me.Tab_P012.ResumeLayout(False)
        Me.Gpb_gm220.ResumeLayout(False)
        Me.Panel473.ResumeLayout(False)
        CType(Me.GridofGnk_Sr000, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel474.ResumeLayout(False)
        Me.Panel474.PerformLayout()
        Me.Panel475.ResumeLayout(False)
        Me.Panel475.PerformLayout()
        Me.Panel476.ResumeLayout(False)
        Me.Panel476.PerformLayout()
        Me.Panel477.ResumeLayout(False)
        Me.Panel477.PerformLayout()
        Me.Panel478.ResumeLayout(False)
        CType(Me.GridofGnk_Sr002, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofGnk_Sr001, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel479.ResumeLayout(False)
        Me.Panel479.PerformLayout()
        Me.Panel480.ResumeLayout(False)
        Me.Panel480.PerformLayout()
        Me.Panel481.ResumeLayout(False)
        Me.Panel481.PerformLayout()
        Me.Panel482.ResumeLayout(False)
        Me.Panel482.PerformLayout()
        Me.Panel483.ResumeLayout(False)
        Me.Panel483.PerformLayout()
        Me.Panel484.ResumeLayout(False)
        Me.Panel484.PerformLayout()
        Me.Panel485.ResumeLayout(False)
        Me.Panel485.PerformLayout()
        Me.Panel486.ResumeLayout(False)
        Me.Panel486.PerformLayout()
        Me.Gpb_gm223.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        CType(Me.GridofGnk_Sr007, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel90.ResumeLayout(False)
        Me.Panel90.PerformLayout()
        Me.Panel91.ResumeLayout(False)
        Me.Panel91.PerformLayout()
        Me.Panel129.ResumeLayout(False)
        Me.Panel129.PerformLayout()
        Me.Panel150.ResumeLayout(False)
        CType(Me.GridofGnk_Sr008, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel151.ResumeLayout(False)
        Me.Panel151.PerformLayout()
        Me.Panel207.ResumeLayout(False)
        Me.Panel207.PerformLayout()
        Me.Panel241.ResumeLayout(False)
        Me.Panel241.PerformLayout()
        Me.Panel355.ResumeLayout(False)
        Me.Panel355.PerformLayout()
        Me.Panel376.ResumeLayout(False)
        Me.Panel376.PerformLayout()
        Me.Gpb_gm222.ResumeLayout(False)
        Me.Panel377.ResumeLayout(False)
        Me.Panel377.PerformLayout()
        CType(Me.GridofGnk_Sr006, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel404.ResumeLayout(False)
        Me.Panel404.PerformLayout()
        Me.Panel405.ResumeLayout(False)
        Me.Panel405.PerformLayout()
        Me.Panel406.ResumeLayout(False)
        Me.Panel406.PerformLayout()
        Me.Panel407.ResumeLayout(False)
        Me.Panel407.PerformLayout()
        Me.Pnl_Cl030.ResumeLayout(False)
        Me.Pnl_Cl030.PerformLayout()
        CType(Me.Pic_Hr030, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel403.ResumeLayout(False)
        CType(Me.GridofGnk_Sr005, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel398.ResumeLayout(False)
        Me.Panel398.PerformLayout()
        Me.Panel399.ResumeLayout(False)
        Me.Panel399.PerformLayout()
        Me.Panel400.ResumeLayout(False)
        Me.Panel400.PerformLayout()
        Me.Panel401.ResumeLayout(False)
        Me.Panel401.PerformLayout()
        Me.Gpb_gm221.ResumeLayout(False)
        Me.Panel408.ResumeLayout(False)
        CType(Me.GridofGnk_Sr003, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel409.ResumeLayout(False)
        Me.Panel409.PerformLayout()
        Me.Panel410.ResumeLayout(False)
        Me.Panel410.PerformLayout()
        Me.Panel411.ResumeLayout(False)
        Me.Panel411.PerformLayout()
        Me.Panel412.ResumeLayout(False)
        Me.Panel412.PerformLayout()
        Me.Panel413.ResumeLayout(False)
        Me.Panel413.PerformLayout()
        Me.Panel414.ResumeLayout(False)
        CType(Me.GridofGnk_Sr004, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel415.ResumeLayout(False)
        Me.Panel415.PerformLayout()
        Me.Panel416.ResumeLayout(False)
        Me.Panel416.PerformLayout()
        Me.Panel417.ResumeLayout(False)
        Me.Panel417.PerformLayout()
        Me.Panel418.ResumeLayout(False)
        Me.Panel418.PerformLayout()
        Me.Panel419.ResumeLayout(False)
        Me.Panel419.PerformLayout()
        Me.Panel420.ResumeLayout(False)
        Me.Panel420.PerformLayout()
        CType(Me.GridofTK_Sr00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofTK_SrH00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel421.ResumeLayout(False)
        Me.Panel421.PerformLayout()
        Me.Panel422.ResumeLayout(False)
        Me.Panel422.PerformLayout()
        Me.Panel423.ResumeLayout(False)
        Me.Panel423.PerformLayout()
        Me.Panel424.ResumeLayout(False)
        Me.Panel424.PerformLayout()
        Me.Panel425.ResumeLayout(False)
        Me.Panel425.PerformLayout()
        Me.Panel426.ResumeLayout(False)
        Me.Panel426.PerformLayout()
        Me.Panel427.ResumeLayout(False)
        Me.Panel427.PerformLayout()
        Me.Panel428.ResumeLayout(False)
        Me.Panel428.PerformLayout()
        Me.Tab_P013.ResumeLayout(False)
        Me.Gpb_gm230.ResumeLayout(False)
        Me.Panel487.ResumeLayout(False)
        CType(Me.GridofGnk_Sr100, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel488.ResumeLayout(False)
        Me.Panel488.PerformLayout()
        Me.Panel489.ResumeLayout(False)
        Me.Panel489.PerformLayout()
        Me.Panel490.ResumeLayout(False)
        Me.Panel490.PerformLayout()
        Me.Panel491.ResumeLayout(False)
        Me.Panel491.PerformLayout()
        Me.Panel492.ResumeLayout(False)
        CType(Me.GridofGnk_Sr102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofGnk_Sr101, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel493.ResumeLayout(False)
        Me.Panel493.PerformLayout()
        Me.Panel494.ResumeLayout(False)
        Me.Panel494.PerformLayout()
        Me.Panel495.ResumeLayout(False)

    End Sub

End Class

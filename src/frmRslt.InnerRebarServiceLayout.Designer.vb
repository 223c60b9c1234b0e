Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    'メモ：以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim DataGridViewCellStyle164 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle165 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle166 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle167 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle168 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle169 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle170 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle171 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle172 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle173 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle174 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle175 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle176 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle177 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle178 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle179 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle180 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle181 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel447.Controls.Add(Me.Panel444)
        Me.Panel447.Controls.Add(Me.Panel445)
        Me.Panel447.Location = New System.Drawing.Point(2, 16)
        Me.Panel447.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel447.Name = "Panel447"
        Me.Panel447.Size = New System.Drawing.Size(211, 90)
        Me.Panel447.TabIndex = 167
        '
        'GridofGnk_Sr105
        '
        Me.GridofGnk_Sr105.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr105.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr105.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sr105.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sr105.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr105.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr105.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr105.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr105.AEC_EnterFlg = False
        Me.GridofGnk_Sr105.AEC_GridName = ""
        Me.GridofGnk_Sr105.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr105.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr105.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr105.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr105.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr105.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr105.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr105.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr105.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr105.AEC_LineNoFlag = False
        Me.GridofGnk_Sr105.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr105.AEC_RowCount = 0
        Me.GridofGnk_Sr105.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr105.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr105.AllowUserToAddRows = False
        Me.GridofGnk_Sr105.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr105.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr105.AllowUserToResizeRows = False
        Me.GridofGnk_Sr105.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle164.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle164.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle164.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle164.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle164.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle164.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle164.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr105.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle164
        Me.GridofGnk_Sr105.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle165.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle165.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle165.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle165.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle165.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle165.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle165.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr105.DefaultCellStyle = DataGridViewCellStyle165
        Me.GridofGnk_Sr105.Location = New System.Drawing.Point(128, 24)
        Me.GridofGnk_Sr105.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr105.Name = "GridofGnk_Sr105"
        DataGridViewCellStyle166.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle166.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle166.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle166.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle166.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle166.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle166.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr105.RowHeadersDefaultCellStyle = DataGridViewCellStyle166
        Me.GridofGnk_Sr105.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr105.RowTemplate.Height = 18
        Me.GridofGnk_Sr105.ShowCellToolTips = False
        Me.GridofGnk_Sr105.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Sr105.StandardTab = True
        Me.GridofGnk_Sr105.TabIndex = 167
        '
        'Panel442
        '
        Me.Panel442.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel442.Controls.Add(Me.Label850)
        Me.Panel442.Controls.Add(Me.Label851)
        Me.Panel442.Controls.Add(Me.Label852)
        Me.Panel442.Location = New System.Drawing.Point(2, 64)
        Me.Panel442.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel442.Name = "Panel442"
        Me.Panel442.Size = New System.Drawing.Size(127, 21)
        Me.Panel442.TabIndex = 174
        '
        'Label850
        '
        Me.Label850.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label850.Location = New System.Drawing.Point(72, 8)
        Me.Label850.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label850.Name = "Label850"
        Me.Label850.Size = New System.Drawing.Size(23, 11)
        Me.Label850.TabIndex = 161
        Me.Label850.Text = "lim"
        '
        'Label851
        '
        Me.Label851.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label851.Location = New System.Drawing.Point(42, 8)
        Me.Label851.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label851.Name = "Label851"
        Me.Label851.Size = New System.Drawing.Size(7, 11)
        Me.Label851.TabIndex = 159
        Me.Label851.Text = "d"
        '
        'Label852
        '
        Me.Label852.AutoSize = True
        Me.Label852.Location = New System.Drawing.Point(33, 1)
        Me.Label852.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label852.Name = "Label852"
        Me.Label852.Size = New System.Drawing.Size(44, 15)
        Me.Label852.TabIndex = 158
        Me.Label852.Text = "y  / y"
        '
        'Panel443
        '
        Me.Panel443.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel443.Controls.Add(Me.Label853)
        Me.Panel443.Controls.Add(Me.Label854)
        Me.Panel443.Location = New System.Drawing.Point(2, 44)
        Me.Panel443.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel443.Name = "Panel443"
        Me.Panel443.Size = New System.Drawing.Size(127, 21)
        Me.Panel443.TabIndex = 173
        '
        'Label853
        '
        Me.Label853.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label853.Location = New System.Drawing.Point(59, 8)
        Me.Label853.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label853.Name = "Label853"
        Me.Label853.Size = New System.Drawing.Size(23, 11)
        Me.Label853.TabIndex = 157
        Me.Label853.Text = "lim"
        '
        'Label854
        '
        Me.Label854.AutoSize = True
        Me.Label854.Location = New System.Drawing.Point(50, 1)
        Me.Label854.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label854.Name = "Label854"
        Me.Label854.Size = New System.Drawing.Size(14, 15)
        Me.Label854.TabIndex = 3
        Me.Label854.Text = "y"
        '
        'Panel444
        '
        Me.Panel444.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel444.Controls.Add(Me.Label855)
        Me.Panel444.Controls.Add(Me.Label856)
        Me.Panel444.Location = New System.Drawing.Point(2, 24)
        Me.Panel444.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel444.Name = "Panel444"
        Me.Panel444.Size = New System.Drawing.Size(127, 21)
        Me.Panel444.TabIndex = 172
        '
        'Label855
        '
        Me.Label855.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label855.Location = New System.Drawing.Point(59, 8)
        Me.Label855.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label855.Name = "Label855"
        Me.Label855.Size = New System.Drawing.Size(23, 11)
        Me.Label855.TabIndex = 157
        Me.Label855.Text = "d"
        '
        'Label856
        '
        Me.Label856.AutoSize = True
        Me.Label856.Location = New System.Drawing.Point(50, 1)
        Me.Label856.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label856.Name = "Label856"
        Me.Label856.Size = New System.Drawing.Size(14, 15)
        Me.Label856.TabIndex = 3
        Me.Label856.Text = "y"
        '
        'Panel445
        '
        Me.Panel445.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel445.Controls.Add(Me.Label857)
        Me.Panel445.Location = New System.Drawing.Point(2, 2)
        Me.Panel445.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel445.Name = "Panel445"
        Me.Panel445.Size = New System.Drawing.Size(207, 23)
        Me.Panel445.TabIndex = 171
        '
        'Label857
        '
        Me.Label857.AutoSize = True
        Me.Label857.Location = New System.Drawing.Point(32, 3)
        Me.Label857.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label857.Name = "Label857"
        Me.Label857.Size = New System.Drawing.Size(94, 15)
        Me.Label857.TabIndex = 3
        Me.Label857.Text = "中性化の検討"
        '
        'Gpb_gm231
        '
        Me.Gpb_gm231.Controls.Add(Me.Panel452)
        Me.Gpb_gm231.Controls.Add(Me.Panel458)
        Me.Gpb_gm231.Location = New System.Drawing.Point(295, 4)
        Me.Gpb_gm231.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm231.Name = "Gpb_gm231"
        Me.Gpb_gm231.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm231.Size = New System.Drawing.Size(317, 240)
        Me.Gpb_gm231.TabIndex = 180
        Me.Gpb_gm231.TabStop = False
        Me.Gpb_gm231.Text = "使用限界状態の検討"
        '
        'Panel452
        '
        Me.Panel452.Controls.Add(Me.GridofGnk_Sr103)
        Me.Panel452.Controls.Add(Me.Panel453)
        Me.Panel452.Controls.Add(Me.Panel454)
        Me.Panel452.Controls.Add(Me.Panel455)
        Me.Panel452.Controls.Add(Me.Panel456)
        Me.Panel452.Controls.Add(Me.Panel457)
        Me.Panel452.Location = New System.Drawing.Point(2, 16)
        Me.Panel452.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel452.Name = "Panel452"
        Me.Panel452.Size = New System.Drawing.Size(312, 109)
        Me.Panel452.TabIndex = 165
        '
        'GridofGnk_Sr103
        '
        Me.GridofGnk_Sr103.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr103.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr103.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sr103.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sr103.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr103.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr103.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr103.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr103.AEC_EnterFlg = False
        Me.GridofGnk_Sr103.AEC_GridName = ""
        Me.GridofGnk_Sr103.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr103.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr103.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr103.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr103.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr103.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr103.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr103.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr103.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr103.AEC_LineNoFlag = False
        Me.GridofGnk_Sr103.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr103.AEC_RowCount = 0
        Me.GridofGnk_Sr103.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr103.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr103.AllowUserToAddRows = False
        Me.GridofGnk_Sr103.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr103.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr103.AllowUserToResizeRows = False
        Me.GridofGnk_Sr103.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle167.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle167.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle167.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle167.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle167.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle167.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle167.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr103.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle167
        Me.GridofGnk_Sr103.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle168.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle168.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle168.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle168.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle168.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle168.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle168.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr103.DefaultCellStyle = DataGridViewCellStyle168
        Me.GridofGnk_Sr103.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Sr103.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr103.Name = "GridofGnk_Sr103"
        DataGridViewCellStyle169.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle169.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle169.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle169.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle169.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle169.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle169.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr103.RowHeadersDefaultCellStyle = DataGridViewCellStyle169
        Me.GridofGnk_Sr103.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr103.RowTemplate.Height = 18
        Me.GridofGnk_Sr103.ShowCellToolTips = False
        Me.GridofGnk_Sr103.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Sr103.StandardTab = True
        Me.GridofGnk_Sr103.TabIndex = 163
        '
        'Panel453
        '
        Me.Panel453.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel453.Controls.Add(Me.Label870)
        Me.Panel453.Location = New System.Drawing.Point(2, 84)
        Me.Panel453.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel453.Name = "Panel453"
        Me.Panel453.Size = New System.Drawing.Size(148, 21)
        Me.Panel453.TabIndex = 168
        '
        'Label870
        '
        Me.Label870.AutoSize = True
        Me.Label870.Location = New System.Drawing.Point(33, 2)
        Me.Label870.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label870.Name = "Label870"
        Me.Label870.Size = New System.Drawing.Size(90, 15)
        Me.Label870.TabIndex = 3
        Me.Label870.Text = "ひび割れ幅 W"
        '
        'Panel454
        '
        Me.Panel454.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel454.Controls.Add(Me.Label871)
        Me.Panel454.Location = New System.Drawing.Point(2, 64)
        Me.Panel454.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel454.Name = "Panel454"
        Me.Panel454.Size = New System.Drawing.Size(148, 21)
        Me.Panel454.TabIndex = 167
        '
        'Label871
        '
        Me.Label871.AutoSize = True
        Me.Label871.Location = New System.Drawing.Point(33, 2)
        Me.Label871.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label871.Name = "Label871"
        Me.Label871.Size = New System.Drawing.Size(104, 15)
        Me.Label871.TabIndex = 3
        Me.Label871.Text = "許容ひび割れ幅"
        '
        'Panel455
        '
        Me.Panel455.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel455.Controls.Add(Me.Label872)
        Me.Panel455.Location = New System.Drawing.Point(2, 44)
        Me.Panel455.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel455.Name = "Panel455"
        Me.Panel455.Size = New System.Drawing.Size(148, 21)
        Me.Panel455.TabIndex = 166
        '
        'Label872
        '
        Me.Label872.AutoSize = True
        Me.Label872.Location = New System.Drawing.Point(33, 2)
        Me.Label872.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label872.Name = "Label872"
        Me.Label872.Size = New System.Drawing.Size(82, 15)
        Me.Label872.TabIndex = 3
        Me.Label872.Text = "増加応力度"
        '
        'Panel456
        '
        Me.Panel456.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel456.Controls.Add(Me.Label873)
        Me.Panel456.Controls.Add(Me.Label874)
        Me.Panel456.Controls.Add(Me.Label875)
        Me.Panel456.Location = New System.Drawing.Point(2, 24)
        Me.Panel456.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel456.Name = "Panel456"
        Me.Panel456.Size = New System.Drawing.Size(148, 21)
        Me.Panel456.TabIndex = 165
        '
        'Label873
        '
        Me.Label873.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label873.Location = New System.Drawing.Point(81, 8)
        Me.Label873.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label873.Name = "Label873"
        Me.Label873.Size = New System.Drawing.Size(11, 11)
        Me.Label873.TabIndex = 157
        Me.Label873.Text = "d"
        '
        'Label874
        '
        Me.Label874.AutoSize = True
        Me.Label874.Location = New System.Drawing.Point(92, 2)
        Me.Label874.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label874.Name = "Label874"
        Me.Label874.Size = New System.Drawing.Size(53, 15)
        Me.Label874.TabIndex = 129
        Me.Label874.Text = "(kN・m)"
        '
        'Label875
        '
        Me.Label875.AutoSize = True
        Me.Label875.Location = New System.Drawing.Point(2, 2)
        Me.Label875.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label875.Name = "Label875"
        Me.Label875.Size = New System.Drawing.Size(83, 15)
        Me.Label875.TabIndex = 3
        Me.Label875.Text = "設計用値 M"
        '
        'Panel457
        '
        Me.Panel457.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel457.Controls.Add(Me.Label876)
        Me.Panel457.Location = New System.Drawing.Point(2, 2)
        Me.Panel457.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel457.Name = "Panel457"
        Me.Panel457.Size = New System.Drawing.Size(148, 23)
        Me.Panel457.TabIndex = 164
        '
        'Label876
        '
        Me.Label876.AutoSize = True
        Me.Label876.Location = New System.Drawing.Point(11, 4)
        Me.Label876.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label876.Name = "Label876"
        Me.Label876.Size = New System.Drawing.Size(128, 15)
        Me.Label876.TabIndex = 3
        Me.Label876.Text = "曲げひび割れの検討"
        '
        'Panel458
        '
        Me.Panel458.Controls.Add(Me.GridofGnk_Sr104)
        Me.Panel458.Controls.Add(Me.Panel459)
        Me.Panel458.Controls.Add(Me.Panel460)
        Me.Panel458.Controls.Add(Me.Panel461)
        Me.Panel458.Controls.Add(Me.Panel462)
        Me.Panel458.Controls.Add(Me.Panel463)
        Me.Panel458.Location = New System.Drawing.Point(2, 127)
        Me.Panel458.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel458.Name = "Panel458"
        Me.Panel458.Size = New System.Drawing.Size(312, 109)
        Me.Panel458.TabIndex = 166
        '
        'GridofGnk_Sr104
        '
        Me.GridofGnk_Sr104.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr104.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr104.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sr104.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sr104.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr104.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr104.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr104.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr104.AEC_EnterFlg = False
        Me.GridofGnk_Sr104.AEC_GridName = ""
        Me.GridofGnk_Sr104.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr104.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr104.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr104.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr104.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr104.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr104.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr104.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr104.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr104.AEC_LineNoFlag = False
        Me.GridofGnk_Sr104.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr104.AEC_RowCount = 0
        Me.GridofGnk_Sr104.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr104.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr104.AllowUserToAddRows = False
        Me.GridofGnk_Sr104.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr104.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr104.AllowUserToResizeRows = False
        Me.GridofGnk_Sr104.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle170.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle170.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle170.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle170.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle170.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle170.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle170.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr104.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle170
        Me.GridofGnk_Sr104.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle171.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle171.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle171.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle171.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle171.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle171.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle171.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr104.DefaultCellStyle = DataGridViewCellStyle171
        Me.GridofGnk_Sr104.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Sr104.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr104.Name = "GridofGnk_Sr104"
        DataGridViewCellStyle172.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle172.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle172.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle172.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle172.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle172.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle172.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr104.RowHeadersDefaultCellStyle = DataGridViewCellStyle172
        Me.GridofGnk_Sr104.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr104.RowTemplate.Height = 18
        Me.GridofGnk_Sr104.ShowCellToolTips = False
        Me.GridofGnk_Sr104.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Sr104.StandardTab = True
        Me.GridofGnk_Sr104.TabIndex = 165
        '
        'Panel459
        '
        Me.Panel459.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel459.Controls.Add(Me.Label877)
        Me.Panel459.Controls.Add(Me.Label878)
        Me.Panel459.Location = New System.Drawing.Point(2, 84)
        Me.Panel459.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel459.Name = "Panel459"
        Me.Panel459.Size = New System.Drawing.Size(148, 21)
        Me.Panel459.TabIndex = 170
        '
        'Label877
        '
        Me.Label877.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label877.Location = New System.Drawing.Point(43, 8)
        Me.Label877.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label877.Name = "Label877"
        Me.Label877.Size = New System.Drawing.Size(17, 11)
        Me.Label877.TabIndex = 157
        Me.Label877.Text = "wd"
        '
        'Label878
        '
        Me.Label878.AutoSize = True
        Me.Label878.Location = New System.Drawing.Point(28, 2)
        Me.Label878.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label878.Name = "Label878"
        Me.Label878.Size = New System.Drawing.Size(99, 15)
        Me.Label878.TabIndex = 3
        Me.Label878.Text = "σ    の制限値"
        '
        'Panel460
        '
        Me.Panel460.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel460.Controls.Add(Me.Label879)
        Me.Panel460.Controls.Add(Me.Label880)
        Me.Panel460.Location = New System.Drawing.Point(2, 64)
        Me.Panel460.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel460.Name = "Panel460"
        Me.Panel460.Size = New System.Drawing.Size(148, 21)
        Me.Panel460.TabIndex = 169
        '
        'Label879
        '
        Me.Label879.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label879.Location = New System.Drawing.Point(68, 8)
        Me.Label879.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label879.Name = "Label879"
        Me.Label879.Size = New System.Drawing.Size(23, 11)
        Me.Label879.TabIndex = 157
        Me.Label879.Text = "wd"
        '
        'Label880
        '
        Me.Label880.AutoSize = True
        Me.Label880.Location = New System.Drawing.Point(53, 2)
        Me.Label880.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label880.Name = "Label880"
        Me.Label880.Size = New System.Drawing.Size(22, 15)
        Me.Label880.TabIndex = 3
        Me.Label880.Text = "σ"
        '
        'Panel461
        '
        Me.Panel461.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel461.Controls.Add(Me.Label881)
        Me.Panel461.Controls.Add(Me.Label882)
        Me.Panel461.Location = New System.Drawing.Point(2, 44)
        Me.Panel461.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel461.Name = "Panel461"
        Me.Panel461.Size = New System.Drawing.Size(148, 21)
        Me.Panel461.TabIndex = 168
        '
        'Label881
        '
        Me.Label881.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label881.Location = New System.Drawing.Point(66, 8)
        Me.Label881.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label881.Name = "Label881"
        Me.Label881.Size = New System.Drawing.Size(21, 11)
        Me.Label881.TabIndex = 157
        Me.Label881.Text = "cd"
        '
        'Label882
        '
        Me.Label882.AutoSize = True
        Me.Label882.Location = New System.Drawing.Point(53, 2)
        Me.Label882.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label882.Name = "Label882"
        Me.Label882.Size = New System.Drawing.Size(70, 15)
        Me.Label882.TabIndex = 3
        Me.Label882.Text = "V    ×0.7"
        '
        'Panel462
        '
        Me.Panel462.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel462.Controls.Add(Me.Label883)
        Me.Panel462.Controls.Add(Me.Label884)
        Me.Panel462.Controls.Add(Me.Label885)
        Me.Panel462.Location = New System.Drawing.Point(2, 24)
        Me.Panel462.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel462.Name = "Panel462"
        Me.Panel462.Size = New System.Drawing.Size(148, 21)
        Me.Panel462.TabIndex = 167
        '
        'Label883
        '
        Me.Label883.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label883.Location = New System.Drawing.Point(81, 8)
        Me.Label883.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label883.Name = "Label883"
        Me.Label883.Size = New System.Drawing.Size(11, 11)
        Me.Label883.TabIndex = 157
        Me.Label883.Text = "d"
        '
        'Label884
        '
        Me.Label884.AutoSize = True
        Me.Label884.Location = New System.Drawing.Point(112, 1)
        Me.Label884.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label884.Name = "Label884"
        Me.Label884.Size = New System.Drawing.Size(34, 15)
        Me.Label884.TabIndex = 129
        Me.Label884.Text = "(kN)"
        '
        'Label885
        '
        Me.Label885.AutoSize = True
        Me.Label885.Location = New System.Drawing.Point(2, 2)
        Me.Label885.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label885.Name = "Label885"
        Me.Label885.Size = New System.Drawing.Size(81, 15)
        Me.Label885.TabIndex = 3
        Me.Label885.Text = "設計用値 V"
        '
        'Panel463
        '
        Me.Panel463.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel463.Controls.Add(Me.Label886)
        Me.Panel463.Location = New System.Drawing.Point(2, 2)
        Me.Panel463.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel463.Name = "Panel463"
        Me.Panel463.Size = New System.Drawing.Size(148, 23)
        Me.Panel463.TabIndex = 166
        '
        'Label886
        '
        Me.Label886.AutoSize = True
        Me.Label886.Location = New System.Drawing.Point(7, 4)
        Me.Label886.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label886.Name = "Label886"
        Me.Label886.Size = New System.Drawing.Size(141, 15)
        Me.Label886.TabIndex = 3
        Me.Label886.Text = "せん断ひび割れの検討"
        '
        'Panel464
        '
        Me.Panel464.Controls.Add(Me.GridofTK_SrH01)
        Me.Panel464.Controls.Add(Me.GridofTK_Sr01)
        Me.Panel464.Controls.Add(Me.Panel465)
        Me.Panel464.Controls.Add(Me.Panel466)
        Me.Panel464.Controls.Add(Me.Panel467)
        Me.Panel464.Controls.Add(Me.Panel468)
        Me.Panel464.Controls.Add(Me.Panel469)
        Me.Panel464.Controls.Add(Me.Panel470)
        Me.Panel464.Controls.Add(Me.Panel471)
        Me.Panel464.Controls.Add(Me.Panel472)
        Me.Panel464.Controls.Add(Me.Cmb_EdR111)
        Me.Panel464.Controls.Add(Me.Cmb_EdR101)
        Me.Panel464.Controls.Add(Me.Txt_EdR101)
        Me.Panel464.Controls.Add(Me.Cmb_Sr001)
        Me.Panel464.Controls.Add(Me.Btn_HR410)
        Me.Panel464.Controls.Add(Me.Btn_HR411)
        Me.Panel464.Controls.Add(Me.Btn_HR412)
        Me.Panel464.Controls.Add(Me.Btn_HR413)
        Me.Panel464.Location = New System.Drawing.Point(2, 5)
        Me.Panel464.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel464.Name = "Panel464"
        Me.Panel464.Size = New System.Drawing.Size(289, 233)
        Me.Panel464.TabIndex = 179
        '
        'GridofTK_SrH01
        '
        Me.GridofTK_SrH01.AEC_Cell_Col_Flg = True
        Me.GridofTK_SrH01.AEC_Cell_EditFlg = True
        Me.GridofTK_SrH01.AEC_Cell_MAX_Value = 0
        Me.GridofTK_SrH01.AEC_Cell_MIN_Value = 0
        Me.GridofTK_SrH01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_SrH01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_SrH01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_SrH01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_SrH01.AEC_EnterFlg = False
        Me.GridofTK_SrH01.AEC_GridName = ""
        Me.GridofTK_SrH01.AEC_Gyo_CFlg = False
        Me.GridofTK_SrH01.AEC_Gyo_Nmax = 0
        Me.GridofTK_SrH01.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_SrH01.AEC_HelpMsgFlag = False
        Me.GridofTK_SrH01.Aec_Img_Click_Flg = True
        Me.GridofTK_SrH01.AEC_Img_Enb_Change = 0
        Me.GridofTK_SrH01.AEC_KeyCmdDelFlg = False
        Me.GridofTK_SrH01.AEC_LeaveEv_Flg = 0
        Me.GridofTK_SrH01.AEC_LineMenuFlag = False
        Me.GridofTK_SrH01.AEC_LineNoFlag = False
        Me.GridofTK_SrH01.AEC_ReadOnly_Flg = False
        Me.GridofTK_SrH01.AEC_RowCount = 0
        Me.GridofTK_SrH01.AEC_SelectCellColor_Flg = False
        Me.GridofTK_SrH01.AEC_Txt_Enb_Change = 0
        Me.GridofTK_SrH01.AllowUserToAddRows = False
        Me.GridofTK_SrH01.AllowUserToDeleteRows = False
        Me.GridofTK_SrH01.AllowUserToResizeColumns = False
        Me.GridofTK_SrH01.AllowUserToResizeRows = False
        Me.GridofTK_SrH01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle173.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle173.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle173.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle173.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle173.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle173.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle173.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_SrH01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle173
        Me.GridofTK_SrH01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_SrH01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24})
        DataGridViewCellStyle174.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle174.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle174.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle174.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle174.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle174.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle174.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_SrH01.DefaultCellStyle = DataGridViewCellStyle174
        Me.GridofTK_SrH01.Location = New System.Drawing.Point(143, 205)
        Me.GridofTK_SrH01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_SrH01.Name = "GridofTK_SrH01"
        DataGridViewCellStyle175.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle175.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle175.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle175.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle175.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle175.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle175.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_SrH01.RowHeadersDefaultCellStyle = DataGridViewCellStyle175
        Me.GridofTK_SrH01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_SrH01.RowTemplate.Height = 18
        Me.GridofTK_SrH01.ShowCellToolTips = False
        Me.GridofTK_SrH01.Size = New System.Drawing.Size(144, 23)
        Me.GridofTK_SrH01.StandardTab = True
        Me.GridofTK_SrH01.TabIndex = 30
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewCellStyle176.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle176
        Me.DataGridViewTextBoxColumn24.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GridofTK_Sr01
        '
        Me.GridofTK_Sr01.AEC_Cell_Col_Flg = True
        Me.GridofTK_Sr01.AEC_Cell_EditFlg = True
        Me.GridofTK_Sr01.AEC_Cell_MAX_Value = 0
        Me.GridofTK_Sr01.AEC_Cell_MIN_Value = 0
        Me.GridofTK_Sr01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_Sr01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_Sr01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_Sr01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_Sr01.AEC_EnterFlg = False
        Me.GridofTK_Sr01.AEC_GridName = ""
        Me.GridofTK_Sr01.AEC_Gyo_CFlg = False
        Me.GridofTK_Sr01.AEC_Gyo_Nmax = 0
        Me.GridofTK_Sr01.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_Sr01.AEC_HelpMsgFlag = False
        Me.GridofTK_Sr01.Aec_Img_Click_Flg = True
        Me.GridofTK_Sr01.AEC_Img_Enb_Change = 0
        Me.GridofTK_Sr01.AEC_KeyCmdDelFlg = False
        Me.GridofTK_Sr01.AEC_LeaveEv_Flg = 0
        Me.GridofTK_Sr01.AEC_LineMenuFlag = False
        Me.GridofTK_Sr01.AEC_LineNoFlag = False
        Me.GridofTK_Sr01.AEC_ReadOnly_Flg = False
        Me.GridofTK_Sr01.AEC_RowCount = 0
        Me.GridofTK_Sr01.AEC_SelectCellColor_Flg = False
        Me.GridofTK_Sr01.AEC_Txt_Enb_Change = 0
        Me.GridofTK_Sr01.AllowUserToAddRows = False
        Me.GridofTK_Sr01.AllowUserToDeleteRows = False
        Me.GridofTK_Sr01.AllowUserToResizeColumns = False
        Me.GridofTK_Sr01.AllowUserToResizeRows = False
        Me.GridofTK_Sr01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle177.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle177.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle177.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle177.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle177.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle177.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle177.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Sr01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle177
        Me.GridofTK_Sr01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_Sr01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        DataGridViewCellStyle178.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle178.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle178.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle178.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle178.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle178.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle178.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_Sr01.DefaultCellStyle = DataGridViewCellStyle178
        Me.GridofTK_Sr01.Location = New System.Drawing.Point(143, 3)
        Me.GridofTK_Sr01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_Sr01.Name = "GridofTK_Sr01"
        DataGridViewCellStyle179.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle179.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle179.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle179.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle179.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle179.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle179.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Sr01.RowHeadersDefaultCellStyle = DataGridViewCellStyle179
        Me.GridofTK_Sr01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_Sr01.RowTemplate.Height = 18
        Me.GridofTK_Sr01.ShowCellToolTips = False
        Me.GridofTK_Sr01.Size = New System.Drawing.Size(144, 203)
        Me.GridofTK_Sr01.StandardTab = True
        Me.GridofTK_Sr01.TabIndex = 10
        '
        'DataGridViewTextBoxColumn25
        '
        DataGridViewCellStyle180.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle180
        Me.DataGridViewTextBoxColumn25.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn26
        '
        DataGridViewCellStyle181.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle181
        Me.DataGridViewTextBoxColumn26.HeaderText = "Column4"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Panel465
        '
        Me.Panel465.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel465.Controls.Add(Me.Label887)
        Me.Panel465.Controls.Add(Me.Label888)
        Me.Panel465.Location = New System.Drawing.Point(2, 51)
        Me.Panel465.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel465.Name = "Panel465"
        Me.Panel465.Size = New System.Drawing.Size(142, 23)
        Me.Panel465.TabIndex = 184
        '
        'Label887
        '
        Me.Label887.AutoSize = True
        Me.Label887.Location = New System.Drawing.Point(96, 3)
        Me.Label887.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label887.Name = "Label887"
        Me.Label887.Size = New System.Drawing.Size(39, 15)
        Me.Label887.TabIndex = 128
        Me.Label887.Text = "(mm)"
        '
        'Label888
        '
        Me.Label888.AutoSize = True
        Me.Label888.Location = New System.Drawing.Point(3, 4)
        Me.Label888.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label888.Name = "Label888"
        Me.Label888.Size = New System.Drawing.Size(62, 15)
        Me.Label888.TabIndex = 3
        Me.Label888.Text = "有効高さ"
        '
        'Panel466
        '
        Me.Panel466.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel466.Controls.Add(Me.Label889)
        Me.Panel466.Controls.Add(Me.Label890)
        Me.Panel466.Location = New System.Drawing.Point(2, 73)
        Me.Panel466.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel466.Name = "Panel466"
        Me.Panel466.Size = New System.Drawing.Size(142, 23)
        Me.Panel466.TabIndex = 185
        '
        'Label889
        '
        Me.Label889.AutoSize = True
        Me.Label889.Location = New System.Drawing.Point(96, 3)
        Me.Label889.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label889.Name = "Label889"
        Me.Label889.Size = New System.Drawing.Size(39, 15)
        Me.Label889.TabIndex = 128
        Me.Label889.Text = "(mm)"
        '
        'Label890
        '
        Me.Label890.AutoSize = True
        Me.Label890.Location = New System.Drawing.Point(3, 4)
        Me.Label890.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label890.Name = "Label890"
        Me.Label890.Size = New System.Drawing.Size(62, 15)
        Me.Label890.TabIndex = 3
        Me.Label890.Text = "鉄筋径１"
        '
        'Panel467
        '
        Me.Panel467.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel467.Controls.Add(Me.Label891)
        Me.Panel467.Controls.Add(Me.Label892)
        Me.Panel467.Location = New System.Drawing.Point(2, 95)
        Me.Panel467.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel467.Name = "Panel467"
        Me.Panel467.Size = New System.Drawing.Size(142, 23)
        Me.Panel467.TabIndex = 186
        '
        'Label891
        '
        Me.Label891.AutoSize = True
        Me.Label891.Location = New System.Drawing.Point(96, 3)
        Me.Label891.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label891.Name = "Label891"
        Me.Label891.Size = New System.Drawing.Size(32, 15)
        Me.Label891.TabIndex = 128
        Me.Label891.Text = "(本)"
        '
        'Label892
        '
        Me.Label892.AutoSize = True
        Me.Label892.Location = New System.Drawing.Point(3, 4)
        Me.Label892.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label892.Name = "Label892"
        Me.Label892.Size = New System.Drawing.Size(77, 15)
        Me.Label892.TabIndex = 3
        Me.Label892.Text = "鉄筋本数１"
        '
        'Panel468
        '
        Me.Panel468.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel468.Controls.Add(Me.Label893)
        Me.Panel468.Controls.Add(Me.Label894)
        Me.Panel468.Location = New System.Drawing.Point(2, 117)
        Me.Panel468.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel468.Name = "Panel468"
        Me.Panel468.Size = New System.Drawing.Size(142, 23)
        Me.Panel468.TabIndex = 187
        '
        'Label893
        '
        Me.Label893.AutoSize = True
        Me.Label893.Location = New System.Drawing.Point(96, 3)
        Me.Label893.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label893.Name = "Label893"
        Me.Label893.Size = New System.Drawing.Size(39, 15)
        Me.Label893.TabIndex = 128
        Me.Label893.Text = "(mm)"
        '
        'Label894
        '
        Me.Label894.AutoSize = True
        Me.Label894.Location = New System.Drawing.Point(3, 4)
        Me.Label894.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label894.Name = "Label894"
        Me.Label894.Size = New System.Drawing.Size(62, 15)
        Me.Label894.TabIndex = 3
        Me.Label894.Text = "鉄筋径２"
        '
        'Panel469
        '
        Me.Panel469.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel469.Controls.Add(Me.Label895)
        Me.Panel469.Controls.Add(Me.Label896)
        Me.Panel469.Location = New System.Drawing.Point(2, 205)
        Me.Panel469.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel469.Name = "Panel469"
        Me.Panel469.Size = New System.Drawing.Size(142, 23)
        Me.Panel469.TabIndex = 191
        '
        'Label895
        '
        Me.Label895.AutoSize = True
        Me.Label895.Location = New System.Drawing.Point(96, 3)
        Me.Label895.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label895.Name = "Label895"
        Me.Label895.Size = New System.Drawing.Size(39, 15)
        Me.Label895.TabIndex = 128
        Me.Label895.Text = "(mm)"
        '
        'Label896
        '
        Me.Label896.AutoSize = True
        Me.Label896.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label896.Location = New System.Drawing.Point(3, 5)
        Me.Label896.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label896.Name = "Label896"
        Me.Label896.Size = New System.Drawing.Size(97, 12)
        Me.Label896.TabIndex = 3
        Me.Label896.Text = "せん断補強鉄筋径"
        '
        'Panel470
        '
        Me.Panel470.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel470.Controls.Add(Me.Label897)
        Me.Panel470.Controls.Add(Me.Label898)
        Me.Panel470.Location = New System.Drawing.Point(2, 139)
        Me.Panel470.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel470.Name = "Panel470"
        Me.Panel470.Size = New System.Drawing.Size(142, 23)
        Me.Panel470.TabIndex = 188
        '
        'Label897
        '
        Me.Label897.AutoSize = True
        Me.Label897.Location = New System.Drawing.Point(96, 3)
        Me.Label897.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label897.Name = "Label897"
        Me.Label897.Size = New System.Drawing.Size(32, 15)
        Me.Label897.TabIndex = 128
        Me.Label897.Text = "(本)"
        '
        'Label898
        '
        Me.Label898.AutoSize = True
        Me.Label898.Location = New System.Drawing.Point(3, 4)
        Me.Label898.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label898.Name = "Label898"
        Me.Label898.Size = New System.Drawing.Size(77, 15)
        Me.Label898.TabIndex = 3
        Me.Label898.Text = "鉄筋本数２"
        '
        'Panel471
        '
        Me.Panel471.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel471.Controls.Add(Me.Label899)
        Me.Panel471.Controls.Add(Me.Label900)
        Me.Panel471.Location = New System.Drawing.Point(2, 183)
        Me.Panel471.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel471.Name = "Panel471"
        Me.Panel471.Size = New System.Drawing.Size(142, 23)
        Me.Panel471.TabIndex = 190
        '
        'Label899
        '
        Me.Label899.AutoSize = True
        Me.Label899.Location = New System.Drawing.Point(96, 3)
        Me.Label899.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label899.Name = "Label899"
        Me.Label899.Size = New System.Drawing.Size(32, 15)
        Me.Label899.TabIndex = 128
        Me.Label899.Text = "(本)"
        '
        'Label900
        '
        Me.Label900.AutoSize = True
        Me.Label900.Location = New System.Drawing.Point(3, 4)
        Me.Label900.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label900.Name = "Label900"
        Me.Label900.Size = New System.Drawing.Size(77, 15)
        Me.Label900.TabIndex = 3
        Me.Label900.Text = "鉄筋本数３"
        '
        'Panel472
        '
        Me.Panel472.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel472.Controls.Add(Me.Label901)
        Me.Panel472.Controls.Add(Me.Label902)
        Me.Panel472.Location = New System.Drawing.Point(2, 161)
        Me.Panel472.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel472.Name = "Panel472"
        Me.Panel472.Size = New System.Drawing.Size(142, 23)
        Me.Panel472.TabIndex = 189
        '
        'Label901
        '
        Me.Label901.AutoSize = True
        Me.Label901.Location = New System.Drawing.Point(96, 3)
        Me.Label901.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label901.Name = "Label901"
        Me.Label901.Size = New System.Drawing.Size(39, 15)
        Me.Label901.TabIndex = 128
        Me.Label901.Text = "(mm)"
        '
        'Label902
        '
        Me.Label902.AutoSize = True
        Me.Label902.Location = New System.Drawing.Point(3, 4)
        Me.Label902.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label902.Name = "Label902"
        Me.Label902.Size = New System.Drawing.Size(62, 15)
        Me.Label902.TabIndex = 3
        Me.Label902.Text = "鉄筋径３"
        '
        'Cmb_EdR111
        '
        Me.Cmb_EdR111.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdR111.FormattingEnabled = True
        Me.Cmb_EdR111.ItemHeight = 16
        Me.Cmb_EdR111.Location = New System.Drawing.Point(155, 109)
        Me.Cmb_EdR111.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdR111.Name = "Cmb_EdR111"
        Me.Cmb_EdR111.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdR111.TabIndex = 183
        '
        'Cmb_EdR101
        '
        Me.Cmb_EdR101.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdR101.FormattingEnabled = True
        Me.Cmb_EdR101.ItemHeight = 16
        Me.Cmb_EdR101.Location = New System.Drawing.Point(155, 84)
        Me.Cmb_EdR101.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdR101.Name = "Cmb_EdR101"
        Me.Cmb_EdR101.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdR101.TabIndex = 30
        '
        'Txt_EdR101
        '
        Me.Txt_EdR101.Location = New System.Drawing.Point(155, 58)
        Me.Txt_EdR101.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_EdR101.Name = "Txt_EdR101"
        Me.Txt_EdR101.Size = New System.Drawing.Size(88, 22)
        Me.Txt_EdR101.TabIndex = 182
        '
        'Cmb_Sr001
        '
        Me.Cmb_Sr001.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Sr001.FormattingEnabled = True
        Me.Cmb_Sr001.Location = New System.Drawing.Point(3, 4)
        Me.Cmb_Sr001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_Sr001.Name = "Cmb_Sr001"
        Me.Cmb_Sr001.Size = New System.Drawing.Size(139, 23)
        Me.Cmb_Sr001.TabIndex = 0
        '
        'Btn_HR410
        '
        Me.Btn_HR410.Location = New System.Drawing.Point(2, 27)
        Me.Btn_HR410.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR410.Name = "Btn_HR410"
        Me.Btn_HR410.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR410.TabIndex = 1
        Me.Btn_HR410.Text = "<<"
        Me.Btn_HR410.UseVisualStyleBackColor = True
        '
        'Btn_HR411
        '
        Me.Btn_HR411.Location = New System.Drawing.Point(37, 27)
        Me.Btn_HR411.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR411.Name = "Btn_HR411"
        Me.Btn_HR411.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR411.TabIndex = 2
        Me.Btn_HR411.Text = "<"
        Me.Btn_HR411.UseVisualStyleBackColor = True
        '
        'Btn_HR412
        '
        Me.Btn_HR412.Location = New System.Drawing.Point(72, 27)
        Me.Btn_HR412.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR412.Name = "Btn_HR412"
        Me.Btn_HR412.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR412.TabIndex = 3
        Me.Btn_HR412.Text = ">"
        Me.Btn_HR412.UseVisualStyleBackColor = True
        '
        'Btn_HR413
        '
        Me.Btn_HR413.Location = New System.Drawing.Point(107, 27)
        Me.Btn_HR413.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR413.Name = "Btn_HR413"
        Me.Btn_HR413.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR413.TabIndex = 4
        Me.Btn_HR413.Text = ">>"
        Me.Btn_HR413.UseVisualStyleBackColor = True
        '
        'Tab_C002
        '
        Me.Tab_C002.Controls.Add(Me.Tab_P020)
        Me.Tab_C002.Controls.Add(Me.Tab_P021)
        Me.Tab_C002.Controls.Add(Me.Tab_P012)
        Me.Tab_C002.Controls.Add(Me.Tab_P013)
        Me.Tab_C002.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C002.Location = New System.Drawing.Point(68, 221)
        Me.Tab_C002.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C002.Name = "Tab_C002"
        Me.Tab_C002.SelectedIndex = 0
        Me.Tab_C002.Size = New System.Drawing.Size(944, 600)
        Me.Tab_C002.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C002.TabIndex = 1
        '
        'Tab_P020
        '
        Me.Tab_P020.Controls.Add(Me.Gpb_gm201)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm202)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm203)
        Me.Tab_P020.Controls.Add(Me.Panel328)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm200)
        Me.Tab_P020.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P020.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P020.Name = "Tab_P020"
        Me.Tab_P020.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P020.Size = New System.Drawing.Size(936, 568)
        Me.Tab_P020.TabIndex = 0
        Me.Tab_P020.Text = "耳桁(PC)"
        Me.Tab_P020.UseVisualStyleBackColor = True
        '
        'Gpb_gm201
        '
        Me.Gpb_gm201.Controls.Add(Me.Panel194)
        Me.Gpb_gm201.Controls.Add(Me.Panel200)
        Me.Gpb_gm201.Controls.Add(Me.Panel212)
        Me.Gpb_gm201.Location = New System.Drawing.Point(326, 4)
        Me.Gpb_gm201.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm201.Name = "Gpb_gm201"
        Me.Gpb_gm201.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm201.Size = New System.Drawing.Size(605, 235)
        Me.Gpb_gm201.TabIndex = 177
        Me.Gpb_gm201.TabStop = False
        Me.Gpb_gm201.Text = "使用限界状態の検討"
        '
        'Panel194
        '
        Me.Panel194.Controls.Add(Me.GridofGnk_Sk004)
        Me.Panel194.Controls.Add(Me.Label1004)
        Me.Panel194.Controls.Add(Me.Label443)
        Me.Panel194.Controls.Add(Me.GridofGnk_Sk003)
        Me.Panel194.Controls.Add(Me.Label444)
        Me.Panel194.Controls.Add(Me.Label427)
        Me.Panel194.Controls.Add(Me.Label426)
        Me.Panel194.Controls.Add(Me.Panel199)
        Me.Panel194.Controls.Add(Me.Label448)
        Me.Panel194.Location = New System.Drawing.Point(4, 16)
    End Sub

End Class

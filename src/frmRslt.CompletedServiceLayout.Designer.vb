Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle161 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle162 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle163 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        '
        'Panel358
        '
        Me.Panel358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel358.Controls.Add(Me.Label681)
        Me.Panel358.Controls.Add(Me.Label682)
        Me.Panel358.Location = New System.Drawing.Point(2, 24)
        Me.Panel358.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel358.Name = "Panel358"
        Me.Panel358.Size = New System.Drawing.Size(127, 21)
        Me.Panel358.TabIndex = 183
        '
        'Label681
        '
        Me.Label681.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label681.Location = New System.Drawing.Point(62, 8)
        Me.Label681.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(12, 11)
        Me.Label681.TabIndex = 157
        Me.Label681.Text = "d"
        '
        'Label682
        '
        Me.Label682.AutoSize = True
        Me.Label682.Location = New System.Drawing.Point(50, 1)
        Me.Label682.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(17, 15)
        Me.Label682.TabIndex = 3
        Me.Label682.Text = "C"
        '
        'Panel359
        '
        Me.Panel359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel359.Controls.Add(Me.Label683)
        Me.Panel359.Controls.Add(Me.Label684)
        Me.Panel359.Location = New System.Drawing.Point(2, 44)
        Me.Panel359.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel359.Name = "Panel359"
        Me.Panel359.Size = New System.Drawing.Size(127, 21)
        Me.Panel359.TabIndex = 184
        '
        'Label683
        '
        Me.Label683.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label683.Location = New System.Drawing.Point(62, 8)
        Me.Label683.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(23, 11)
        Me.Label683.TabIndex = 157
        Me.Label683.Text = "lim"
        '
        'Label684
        '
        Me.Label684.AutoSize = True
        Me.Label684.Location = New System.Drawing.Point(50, 1)
        Me.Label684.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(17, 15)
        Me.Label684.TabIndex = 3
        Me.Label684.Text = "C"
        '
        'Panel360
        '
        Me.Panel360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel360.Controls.Add(Me.Label685)
        Me.Panel360.Controls.Add(Me.Label686)
        Me.Panel360.Controls.Add(Me.Label687)
        Me.Panel360.Location = New System.Drawing.Point(2, 64)
        Me.Panel360.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel360.Name = "Panel360"
        Me.Panel360.Size = New System.Drawing.Size(127, 21)
        Me.Panel360.TabIndex = 185
        '
        'Label685
        '
        Me.Label685.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label685.Location = New System.Drawing.Point(78, 8)
        Me.Label685.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(23, 11)
        Me.Label685.TabIndex = 161
        Me.Label685.Text = "lim"
        '
        'Label686
        '
        Me.Label686.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label686.Location = New System.Drawing.Point(45, 8)
        Me.Label686.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(7, 11)
        Me.Label686.TabIndex = 159
        Me.Label686.Text = "d"
        '
        'Label687
        '
        Me.Label687.AutoSize = True
        Me.Label687.Location = New System.Drawing.Point(33, 1)
        Me.Label687.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(50, 15)
        Me.Label687.TabIndex = 158
        Me.Label687.Text = "C  / C"
        '
        'Panel357
        '
        Me.Panel357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel357.Controls.Add(Me.Label680)
        Me.Panel357.Location = New System.Drawing.Point(2, 2)
        Me.Panel357.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel357.Name = "Panel357"
        Me.Panel357.Size = New System.Drawing.Size(207, 23)
        Me.Panel357.TabIndex = 182
        '
        'Label680
        '
        Me.Label680.AutoSize = True
        Me.Label680.Location = New System.Drawing.Point(7, 2)
        Me.Label680.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(127, 15)
        Me.Label680.TabIndex = 3
        Me.Label680.Text = "塩化物イオンの検討"
        '
        'Lbl_Hr001
        '
        Me.Lbl_Hr001.AutoSize = True
        Me.Lbl_Hr001.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Hr001.Location = New System.Drawing.Point(139, 106)
        Me.Lbl_Hr001.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Hr001.Name = "Lbl_Hr001"
        Me.Lbl_Hr001.Size = New System.Drawing.Size(64, 15)
        Me.Lbl_Hr001.TabIndex = 180
        Me.Lbl_Hr001.Text = "77.7年後"
        '
        'Lbl_Cn001
        '
        Me.Lbl_Cn001.AutoSize = True
        Me.Lbl_Cn001.Location = New System.Drawing.Point(2, 89)
        Me.Lbl_Cn001.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Cn001.Name = "Lbl_Cn001"
        Me.Lbl_Cn001.Size = New System.Drawing.Size(207, 15)
        Me.Lbl_Cn001.TabIndex = 179
        Me.Lbl_Cn001.Text = "鉄筋の腐食限界濃度発生時期："
        '
        'Pnl_Cl001
        '
        Me.Pnl_Cl001.Controls.Add(Me.Label676)
        Me.Pnl_Cl001.Controls.Add(Me.Label677)
        Me.Pnl_Cl001.Controls.Add(Me.Label678)
        Me.Pnl_Cl001.Controls.Add(Me.Label679)
        Me.Pnl_Cl001.Controls.Add(Me.Pic_Hr001)
        Me.Pnl_Cl001.Location = New System.Drawing.Point(214, 10)
        Me.Pnl_Cl001.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_Cl001.Name = "Pnl_Cl001"
        Me.Pnl_Cl001.Size = New System.Drawing.Size(387, 306)
        Me.Pnl_Cl001.TabIndex = 168
        '
        'Label676
        '
        Me.Label676.AutoSize = True
        Me.Label676.Location = New System.Drawing.Point(167, 289)
        Me.Label676.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(98, 15)
        Me.Label676.TabIndex = 178
        Me.Label676.Text = "経過年数（年）"
        '
        'Label677
        '
        Me.Label677.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label677.Location = New System.Drawing.Point(41, 155)
        Me.Label677.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(8, 9)
        Me.Label677.TabIndex = 177
        Me.Label677.Text = "3"
        '
        'Label678
        '
        Me.Label678.AutoSize = True
        Me.Label678.Location = New System.Drawing.Point(1, 159)
        Me.Label678.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(55, 15)
        Me.Label678.TabIndex = 176
        Me.Label678.Text = "(kg/m )"
        '
        'Label679
        '
        Me.Label679.Location = New System.Drawing.Point(23, 11)
        Me.Label679.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(19, 132)
        Me.Label679.TabIndex = 169
        Me.Label679.Text = "塩化物イオン濃度"
        Me.Label679.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pic_Hr001
        '
        Me.Pic_Hr001.BackColor = System.Drawing.Color.Black
        Me.Pic_Hr001.Location = New System.Drawing.Point(56, 5)
        Me.Pic_Hr001.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_Hr001.Name = "Pic_Hr001"
        Me.Pic_Hr001.Size = New System.Drawing.Size(328, 280)
        Me.Pic_Hr001.TabIndex = 175
        Me.Pic_Hr001.TabStop = False
        '
        'Panel356
        '
        Me.Panel356.Controls.Add(Me.GridofGnk_Uk105)
        Me.Panel356.Controls.Add(Me.Panel351)
        Me.Panel356.Controls.Add(Me.Panel352)
        Me.Panel356.Controls.Add(Me.Panel353)
        Me.Panel356.Controls.Add(Me.Panel354)
        Me.Panel356.Location = New System.Drawing.Point(2, 16)
        Me.Panel356.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel356.Name = "Panel356"
        Me.Panel356.Size = New System.Drawing.Size(211, 90)
        Me.Panel356.TabIndex = 167
        '
        'GridofGnk_Uk105
        '
        Me.GridofGnk_Uk105.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk105.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk105.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Uk105.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Uk105.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk105.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk105.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk105.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk105.AEC_EnterFlg = False
        Me.GridofGnk_Uk105.AEC_GridName = ""
        Me.GridofGnk_Uk105.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk105.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk105.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk105.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk105.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk105.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk105.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk105.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk105.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk105.AEC_LineNoFlag = False
        Me.GridofGnk_Uk105.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk105.AEC_RowCount = 0
        Me.GridofGnk_Uk105.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk105.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk105.AllowUserToAddRows = False
        Me.GridofGnk_Uk105.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk105.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk105.AllowUserToResizeRows = False
        Me.GridofGnk_Uk105.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle161.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle161.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle161.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle161.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle161.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle161.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle161.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk105.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle161
        Me.GridofGnk_Uk105.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle162.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle162.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle162.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle162.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle162.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle162.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle162.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk105.DefaultCellStyle = DataGridViewCellStyle162
        Me.GridofGnk_Uk105.Location = New System.Drawing.Point(128, 24)
        Me.GridofGnk_Uk105.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk105.Name = "GridofGnk_Uk105"
        DataGridViewCellStyle163.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle163.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle163.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle163.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle163.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle163.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle163.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk105.RowHeadersDefaultCellStyle = DataGridViewCellStyle163
        Me.GridofGnk_Uk105.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk105.RowTemplate.Height = 18
        Me.GridofGnk_Uk105.ShowCellToolTips = False
        Me.GridofGnk_Uk105.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Uk105.StandardTab = True
        Me.GridofGnk_Uk105.TabIndex = 167
        '
        'Panel351
        '
        Me.Panel351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel351.Controls.Add(Me.Label668)
        Me.Panel351.Controls.Add(Me.Label669)
        Me.Panel351.Controls.Add(Me.Label670)
        Me.Panel351.Location = New System.Drawing.Point(2, 64)
        Me.Panel351.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel351.Name = "Panel351"
        Me.Panel351.Size = New System.Drawing.Size(127, 21)
        Me.Panel351.TabIndex = 171
        '
        'Label668
        '
        Me.Label668.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label668.Location = New System.Drawing.Point(72, 8)
        Me.Label668.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(23, 11)
        Me.Label668.TabIndex = 161
        Me.Label668.Text = "lim"
        '
        'Label669
        '
        Me.Label669.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label669.Location = New System.Drawing.Point(42, 8)
        Me.Label669.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(7, 11)
        Me.Label669.TabIndex = 159
        Me.Label669.Text = "d"
        '
        'Label670
        '
        Me.Label670.AutoSize = True
        Me.Label670.Location = New System.Drawing.Point(33, 1)
        Me.Label670.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(44, 15)
        Me.Label670.TabIndex = 158
        Me.Label670.Text = "y  / y"
        '
        'Panel352
        '
        Me.Panel352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel352.Controls.Add(Me.Label671)
        Me.Panel352.Controls.Add(Me.Label672)
        Me.Panel352.Location = New System.Drawing.Point(2, 44)
        Me.Panel352.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel352.Name = "Panel352"
        Me.Panel352.Size = New System.Drawing.Size(127, 21)
        Me.Panel352.TabIndex = 170
        '
        'Label671
        '
        Me.Label671.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label671.Location = New System.Drawing.Point(59, 8)
        Me.Label671.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(23, 11)
        Me.Label671.TabIndex = 157
        Me.Label671.Text = "lim"
        '
        'Label672
        '
        Me.Label672.AutoSize = True
        Me.Label672.Location = New System.Drawing.Point(50, 1)
        Me.Label672.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(14, 15)
        Me.Label672.TabIndex = 3
        Me.Label672.Text = "y"
        '
        'Panel353
        '
        Me.Panel353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel353.Controls.Add(Me.Label673)
        Me.Panel353.Controls.Add(Me.Label674)
        Me.Panel353.Location = New System.Drawing.Point(2, 24)
        Me.Panel353.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel353.Name = "Panel353"
        Me.Panel353.Size = New System.Drawing.Size(127, 21)
        Me.Panel353.TabIndex = 169
        '
        'Label673
        '
        Me.Label673.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label673.Location = New System.Drawing.Point(59, 8)
        Me.Label673.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(23, 11)
        Me.Label673.TabIndex = 157
        Me.Label673.Text = "d"
        '
        'Label674
        '
        Me.Label674.AutoSize = True
        Me.Label674.Location = New System.Drawing.Point(50, 1)
        Me.Label674.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(14, 15)
        Me.Label674.TabIndex = 3
        Me.Label674.Text = "y"
        '
        'Panel354
        '
        Me.Panel354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel354.Controls.Add(Me.Label675)
        Me.Panel354.Location = New System.Drawing.Point(2, 2)
        Me.Panel354.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel354.Name = "Panel354"
        Me.Panel354.Size = New System.Drawing.Size(207, 23)
        Me.Panel354.TabIndex = 168
        '
        'Label675
        '
        Me.Label675.AutoSize = True
        Me.Label675.Location = New System.Drawing.Point(32, 3)
        Me.Label675.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(94, 15)
        Me.Label675.TabIndex = 3
        Me.Label675.Text = "中性化の検討"
        '
        'Gpb_gm011
        '
        Me.Gpb_gm011.Controls.Add(Me.Panel361)
        Me.Gpb_gm011.Controls.Add(Me.Panel367)
        Me.Gpb_gm011.Location = New System.Drawing.Point(295, 4)
        Me.Gpb_gm011.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm011.Name = "Gpb_gm011"
        Me.Gpb_gm011.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm011.Size = New System.Drawing.Size(317, 240)
        Me.Gpb_gm011.TabIndex = 186
        Me.Gpb_gm011.TabStop = False
        Me.Gpb_gm011.Text = "使用限界状態の検討"
        '
        'Panel361
        '
        Me.Panel361.Controls.Add(Me.GridofGnk_Uk103)
        Me.Panel361.Controls.Add(Me.Panel362)
        Me.Panel361.Controls.Add(Me.Panel363)
        Me.Panel361.Controls.Add(Me.Panel364)
        Me.Panel361.Controls.Add(Me.Panel365)
        Me.Panel361.Controls.Add(Me.Panel366)
        Me.Panel361.Location = New System.Drawing.Point(2, 16)
        Me.Panel361.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel361.Name = "Panel361"
        Me.Panel361.Size = New System.Drawing.Size(312, 109)
        Me.Panel361.TabIndex = 165
        '
        'GridofGnk_Uk103
        '
        Me.GridofGnk_Uk103.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk103.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk103.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Uk103.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Uk103.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk103.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk103.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk103.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk103.AEC_EnterFlg = False
        Me.GridofGnk_Uk103.AEC_GridName = ""
        Me.GridofGnk_Uk103.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk103.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk103.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk103.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk103.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk103.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk103.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk103.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk103.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk103.AEC_LineNoFlag = False
        Me.GridofGnk_Uk103.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk103.AEC_RowCount = 0
        Me.GridofGnk_Uk103.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk103.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk103.AllowUserToAddRows = False
        Me.GridofGnk_Uk103.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk103.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk103.AllowUserToResizeRows = False
        Me.GridofGnk_Uk103.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle164.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle164.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle164.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle164.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle164.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle164.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle164.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk103.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle164
        Me.GridofGnk_Uk103.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle165.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle165.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle165.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle165.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle165.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle165.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle165.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk103.DefaultCellStyle = DataGridViewCellStyle165
        Me.GridofGnk_Uk103.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Uk103.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk103.Name = "GridofGnk_Uk103"
        DataGridViewCellStyle166.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle166.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle166.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle166.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle166.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle166.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle166.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk103.RowHeadersDefaultCellStyle = DataGridViewCellStyle166
        Me.GridofGnk_Uk103.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk103.RowTemplate.Height = 18
        Me.GridofGnk_Uk103.ShowCellToolTips = False
        Me.GridofGnk_Uk103.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Uk103.StandardTab = True
        Me.GridofGnk_Uk103.TabIndex = 163
        '
        'Panel362
        '
        Me.Panel362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel362.Controls.Add(Me.Label688)
        Me.Panel362.Location = New System.Drawing.Point(2, 84)
        Me.Panel362.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel362.Name = "Panel362"
        Me.Panel362.Size = New System.Drawing.Size(148, 21)
        Me.Panel362.TabIndex = 168
        '
        'Label688
        '
        Me.Label688.AutoSize = True
        Me.Label688.Location = New System.Drawing.Point(33, 2)
        Me.Label688.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(90, 15)
        Me.Label688.TabIndex = 3
        Me.Label688.Text = "ひび割れ幅 W"
        '
        'Panel363
        '
        Me.Panel363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel363.Controls.Add(Me.Label689)
        Me.Panel363.Location = New System.Drawing.Point(2, 64)
        Me.Panel363.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel363.Name = "Panel363"
        Me.Panel363.Size = New System.Drawing.Size(148, 21)
        Me.Panel363.TabIndex = 167
        '
        'Label689
        '
        Me.Label689.AutoSize = True
        Me.Label689.Location = New System.Drawing.Point(33, 2)
        Me.Label689.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(104, 15)
        Me.Label689.TabIndex = 3
        Me.Label689.Text = "許容ひび割れ幅"
        '
        'Panel364
        '
        Me.Panel364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel364.Controls.Add(Me.Label690)
        Me.Panel364.Location = New System.Drawing.Point(2, 44)
        Me.Panel364.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel364.Name = "Panel364"
        Me.Panel364.Size = New System.Drawing.Size(148, 21)
        Me.Panel364.TabIndex = 166
        '
        'Label690
        '
        Me.Label690.AutoSize = True
        Me.Label690.Location = New System.Drawing.Point(33, 2)
        Me.Label690.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(82, 15)
        Me.Label690.TabIndex = 3
        Me.Label690.Text = "増加応力度"
        '
        'Panel365
        '
        Me.Panel365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel365.Controls.Add(Me.Label691)
        Me.Panel365.Controls.Add(Me.Label692)
        Me.Panel365.Controls.Add(Me.Label693)
        Me.Panel365.Location = New System.Drawing.Point(2, 24)
        Me.Panel365.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel365.Name = "Panel365"
        Me.Panel365.Size = New System.Drawing.Size(148, 21)
        Me.Panel365.TabIndex = 165
        '
        'Label691
        '
        Me.Label691.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label691.Location = New System.Drawing.Point(81, 8)
        Me.Label691.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(11, 11)
        Me.Label691.TabIndex = 157
        Me.Label691.Text = "d"
        '
        'Label692
        '
        Me.Label692.AutoSize = True
        Me.Label692.Location = New System.Drawing.Point(92, 2)
        Me.Label692.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(53, 15)
        Me.Label692.TabIndex = 129
        Me.Label692.Text = "(kN・m)"
        '
        'Label693
        '
        Me.Label693.AutoSize = True
        Me.Label693.Location = New System.Drawing.Point(2, 2)
        Me.Label693.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(83, 15)
        Me.Label693.TabIndex = 3
        Me.Label693.Text = "設計用値 M"
        '
        'Panel366
        '
        Me.Panel366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel366.Controls.Add(Me.Label694)
        Me.Panel366.Location = New System.Drawing.Point(2, 2)
        Me.Panel366.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel366.Name = "Panel366"
        Me.Panel366.Size = New System.Drawing.Size(148, 23)
        Me.Panel366.TabIndex = 164
        '
        'Label694
        '
        Me.Label694.AutoSize = True
        Me.Label694.Location = New System.Drawing.Point(11, 4)
        Me.Label694.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(128, 15)
        Me.Label694.TabIndex = 3
        Me.Label694.Text = "曲げひび割れの検討"
        '
        'Panel367
        '
        Me.Panel367.Controls.Add(Me.GridofGnk_Uk104)
        Me.Panel367.Controls.Add(Me.Panel368)
        Me.Panel367.Controls.Add(Me.Panel369)
        Me.Panel367.Controls.Add(Me.Panel370)
        Me.Panel367.Controls.Add(Me.Panel371)
        Me.Panel367.Controls.Add(Me.Panel372)
        Me.Panel367.Location = New System.Drawing.Point(2, 127)
        Me.Panel367.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel367.Name = "Panel367"
        Me.Panel367.Size = New System.Drawing.Size(312, 109)
        Me.Panel367.TabIndex = 166
        '
        'GridofGnk_Uk104
        '
        Me.GridofGnk_Uk104.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk104.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk104.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Uk104.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Uk104.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk104.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk104.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk104.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk104.AEC_EnterFlg = False
        Me.GridofGnk_Uk104.AEC_GridName = ""
        Me.GridofGnk_Uk104.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk104.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk104.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk104.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk104.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk104.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk104.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk104.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk104.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk104.AEC_LineNoFlag = False
        Me.GridofGnk_Uk104.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk104.AEC_RowCount = 0
        Me.GridofGnk_Uk104.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk104.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk104.AllowUserToAddRows = False
        Me.GridofGnk_Uk104.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk104.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk104.AllowUserToResizeRows = False
        Me.GridofGnk_Uk104.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle167.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle167.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle167.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle167.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle167.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle167.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle167.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk104.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle167
        Me.GridofGnk_Uk104.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle168.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle168.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle168.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle168.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle168.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle168.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle168.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk104.DefaultCellStyle = DataGridViewCellStyle168
        Me.GridofGnk_Uk104.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Uk104.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk104.Name = "GridofGnk_Uk104"
        DataGridViewCellStyle169.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle169.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle169.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle169.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle169.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle169.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle169.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk104.RowHeadersDefaultCellStyle = DataGridViewCellStyle169
        Me.GridofGnk_Uk104.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk104.RowTemplate.Height = 18
        Me.GridofGnk_Uk104.ShowCellToolTips = False
        Me.GridofGnk_Uk104.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Uk104.StandardTab = True
        Me.GridofGnk_Uk104.TabIndex = 165
        '
        'Panel368
        '
        Me.Panel368.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel368.Controls.Add(Me.Label695)
        Me.Panel368.Controls.Add(Me.Label696)
        Me.Panel368.Location = New System.Drawing.Point(2, 84)
        Me.Panel368.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel368.Name = "Panel368"
        Me.Panel368.Size = New System.Drawing.Size(148, 21)
        Me.Panel368.TabIndex = 170
        '
        'Label695
        '
        Me.Label695.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label695.Location = New System.Drawing.Point(43, 8)
        Me.Label695.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(17, 11)
        Me.Label695.TabIndex = 157
        Me.Label695.Text = "wd"
        '
        'Label696
        '
        Me.Label696.AutoSize = True
        Me.Label696.Location = New System.Drawing.Point(28, 2)
        Me.Label696.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(99, 15)
        Me.Label696.TabIndex = 3
        Me.Label696.Text = "σ    の制限値"
        '
        'Panel369
        '
        Me.Panel369.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel369.Controls.Add(Me.Label697)
        Me.Panel369.Controls.Add(Me.Label698)
        Me.Panel369.Location = New System.Drawing.Point(2, 64)
        Me.Panel369.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel369.Name = "Panel369"
        Me.Panel369.Size = New System.Drawing.Size(148, 21)
        Me.Panel369.TabIndex = 169
        '
        'Label697
        '
        Me.Label697.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label697.Location = New System.Drawing.Point(68, 8)
        Me.Label697.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(23, 11)
        Me.Label697.TabIndex = 157
        Me.Label697.Text = "wd"
        '
        'Label698
        '
        Me.Label698.AutoSize = True
        Me.Label698.Location = New System.Drawing.Point(53, 2)
        Me.Label698.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(22, 15)
        Me.Label698.TabIndex = 3
        Me.Label698.Text = "σ"
        '
        'Panel370
        '
        Me.Panel370.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel370.Controls.Add(Me.Label699)
        Me.Panel370.Controls.Add(Me.Label700)
        Me.Panel370.Location = New System.Drawing.Point(2, 44)
        Me.Panel370.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel370.Name = "Panel370"
        Me.Panel370.Size = New System.Drawing.Size(148, 21)
        Me.Panel370.TabIndex = 168
        '
        'Label699
        '
        Me.Label699.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label699.Location = New System.Drawing.Point(66, 8)
        Me.Label699.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(21, 11)
        Me.Label699.TabIndex = 157
        Me.Label699.Text = "cd"
        '
        'Label700
        '
        Me.Label700.AutoSize = True
        Me.Label700.Location = New System.Drawing.Point(53, 2)
        Me.Label700.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(70, 15)
        Me.Label700.TabIndex = 3
        Me.Label700.Text = "V    ×0.7"
        '
        'Panel371
        '
        Me.Panel371.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel371.Controls.Add(Me.Label701)
        Me.Panel371.Controls.Add(Me.Label702)
        Me.Panel371.Controls.Add(Me.Label703)
        Me.Panel371.Location = New System.Drawing.Point(2, 24)
        Me.Panel371.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel371.Name = "Panel371"
        Me.Panel371.Size = New System.Drawing.Size(148, 21)
        Me.Panel371.TabIndex = 167
        '
        'Label701
        '
        Me.Label701.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label701.Location = New System.Drawing.Point(81, 8)
        Me.Label701.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(11, 11)
        Me.Label701.TabIndex = 157
        Me.Label701.Text = "d"
        '
        'Label702
        '
        Me.Label702.AutoSize = True
        Me.Label702.Location = New System.Drawing.Point(112, 1)
        Me.Label702.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(34, 15)
        Me.Label702.TabIndex = 129
        Me.Label702.Text = "(kN)"
        '
        'Label703
        '
        Me.Label703.AutoSize = True
        Me.Label703.Location = New System.Drawing.Point(2, 2)
        Me.Label703.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(81, 15)
        Me.Label703.TabIndex = 3
        Me.Label703.Text = "設計用値 V"
        '
        'Panel372
        '
        Me.Panel372.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel372.Controls.Add(Me.Label704)
        Me.Panel372.Location = New System.Drawing.Point(2, 2)
        Me.Panel372.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel372.Name = "Panel372"
        Me.Panel372.Size = New System.Drawing.Size(148, 23)
        Me.Panel372.TabIndex = 166
        '
        'Label704
        '
        Me.Label704.AutoSize = True
        Me.Label704.Location = New System.Drawing.Point(7, 4)
        Me.Label704.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(141, 15)
        Me.Label704.TabIndex = 3
        Me.Label704.Text = "せん断ひび割れの検討"
        '
        'Gpb_gm010
        '
        Me.Gpb_gm010.Controls.Add(Me.Panel373)
        Me.Gpb_gm010.Controls.Add(Me.Panel380)
        Me.Gpb_gm010.Location = New System.Drawing.Point(4, 243)
        Me.Gpb_gm010.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm010.Name = "Gpb_gm010"
        Me.Gpb_gm010.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm010.Size = New System.Drawing.Size(318, 280)
        Me.Gpb_gm010.TabIndex = 185
        Me.Gpb_gm010.TabStop = False
        Me.Gpb_gm010.Text = "終局限界状態の検討"
        '
        'Panel373
        '
        Me.Panel373.Controls.Add(Me.GridofGnk_Uk100)
        Me.Panel373.Controls.Add(Me.Panel374)
        Me.Panel373.Controls.Add(Me.Panel375)
        Me.Panel373.Controls.Add(Me.Panel378)
        Me.Panel373.Controls.Add(Me.Panel379)
        Me.Panel373.Location = New System.Drawing.Point(2, 16)
        Me.Panel373.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel373.Name = "Panel373"
        Me.Panel373.Size = New System.Drawing.Size(314, 89)
        Me.Panel373.TabIndex = 163
        '
        'GridofGnk_Uk100
        '
        Me.GridofGnk_Uk100.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk100.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk100.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Uk100.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Uk100.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk100.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk100.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk100.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk100.AEC_EnterFlg = False
        Me.GridofGnk_Uk100.AEC_GridName = ""
        Me.GridofGnk_Uk100.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk100.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk100.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk100.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk100.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk100.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk100.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk100.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk100.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk100.AEC_LineNoFlag = False
        Me.GridofGnk_Uk100.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk100.AEC_RowCount = 0
        Me.GridofGnk_Uk100.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk100.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk100.AllowUserToAddRows = False
        Me.GridofGnk_Uk100.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk100.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk100.AllowUserToResizeRows = False
        Me.GridofGnk_Uk100.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle170.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle170.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle170.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle170.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle170.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle170.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle170.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk100.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle170
        Me.GridofGnk_Uk100.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle171.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle171.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle171.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle171.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle171.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle171.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle171.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk100.DefaultCellStyle = DataGridViewCellStyle171
        Me.GridofGnk_Uk100.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Uk100.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk100.Name = "GridofGnk_Uk100"
        DataGridViewCellStyle172.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle172.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle172.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle172.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle172.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle172.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle172.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk100.RowHeadersDefaultCellStyle = DataGridViewCellStyle172
        Me.GridofGnk_Uk100.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk100.RowTemplate.Height = 18
        Me.GridofGnk_Uk100.ShowCellToolTips = False
        Me.GridofGnk_Uk100.Size = New System.Drawing.Size(161, 83)
        Me.GridofGnk_Uk100.StandardTab = True
        Me.GridofGnk_Uk100.TabIndex = 161
        '
        'Panel374
        '
        Me.Panel374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel374.Controls.Add(Me.Label705)
        Me.Panel374.Controls.Add(Me.Label706)
        Me.Panel374.Controls.Add(Me.Label707)
        Me.Panel374.Controls.Add(Me.Label708)
        Me.Panel374.Location = New System.Drawing.Point(2, 64)
        Me.Panel374.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel374.Name = "Panel374"
        Me.Panel374.Size = New System.Drawing.Size(150, 21)
        Me.Panel374.TabIndex = 165
        '
        'Label705
        '
        Me.Label705.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label705.Location = New System.Drawing.Point(95, 8)
        Me.Label705.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(11, 11)
        Me.Label705.TabIndex = 159
        Me.Label705.Text = "u"
        '
        'Label706
        '
        Me.Label706.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label706.Location = New System.Drawing.Point(66, 8)
        Me.Label706.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(11, 11)
        Me.Label706.TabIndex = 158
        Me.Label706.Text = "d"
        '
        'Label707
        '
        Me.Label707.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label707.Location = New System.Drawing.Point(37, 8)
        Me.Label707.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(11, 11)
        Me.Label707.TabIndex = 157
        Me.Label707.Text = "i"
        '
        'Label708
        '
        Me.Label708.AutoSize = True
        Me.Label708.Location = New System.Drawing.Point(24, 2)
        Me.Label708.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(75, 15)
        Me.Label708.TabIndex = 3
        Me.Label708.Text = "γ ・M  /M"
        '
        'Panel375
        '
        Me.Panel375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel375.Controls.Add(Me.Label709)
        Me.Panel375.Controls.Add(Me.Label710)
        Me.Panel375.Controls.Add(Me.Label711)
        Me.Panel375.Location = New System.Drawing.Point(2, 44)
        Me.Panel375.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel375.Name = "Panel375"
        Me.Panel375.Size = New System.Drawing.Size(150, 21)
        Me.Panel375.TabIndex = 164
        '
        'Label709
        '
        Me.Label709.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label709.Location = New System.Drawing.Point(81, 8)
        Me.Label709.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(11, 11)
        Me.Label709.TabIndex = 157
        Me.Label709.Text = "u"
        '
        'Label710
        '
        Me.Label710.AutoSize = True
        Me.Label710.Location = New System.Drawing.Point(92, 4)
        Me.Label710.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(53, 15)
        Me.Label710.TabIndex = 129
        Me.Label710.Text = "(kN・m)"
        '
        'Label711
        '
        Me.Label711.AutoSize = True
        Me.Label711.Location = New System.Drawing.Point(4, 2)
        Me.Label711.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(80, 15)
        Me.Label711.TabIndex = 3
        Me.Label711.Text = "曲げ耐力 M"
        '
        'Panel378
        '
        Me.Panel378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel378.Controls.Add(Me.Label716)
        Me.Panel378.Controls.Add(Me.Label717)
        Me.Panel378.Controls.Add(Me.Label718)
        Me.Panel378.Location = New System.Drawing.Point(2, 24)
        Me.Panel378.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel378.Name = "Panel378"
        Me.Panel378.Size = New System.Drawing.Size(150, 21)
        Me.Panel378.TabIndex = 163
        '
        'Label716
        '
        Me.Label716.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label716.Location = New System.Drawing.Point(81, 8)
        Me.Label716.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(11, 11)
        Me.Label716.TabIndex = 157
        Me.Label716.Text = "d"
        '
        'Label717
        '
        Me.Label717.AutoSize = True
        Me.Label717.Location = New System.Drawing.Point(92, 2)
        Me.Label717.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(53, 15)
        Me.Label717.TabIndex = 129
        Me.Label717.Text = "(kN・m)"
        '
        'Label718
        '
        Me.Label718.AutoSize = True
        Me.Label718.Location = New System.Drawing.Point(2, 2)
        Me.Label718.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(83, 15)
        Me.Label718.TabIndex = 3
        Me.Label718.Text = "設計用値 M"
        '
        'Panel379
        '
        Me.Panel379.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel379.Controls.Add(Me.Label719)
        Me.Panel379.Location = New System.Drawing.Point(2, 2)
        Me.Panel379.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel379.Name = "Panel379"
        Me.Panel379.Size = New System.Drawing.Size(150, 23)
        Me.Panel379.TabIndex = 162
        '
        'Label719
        '
        Me.Label719.AutoSize = True
        Me.Label719.Location = New System.Drawing.Point(40, 2)
        Me.Label719.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(76, 15)
        Me.Label719.TabIndex = 3
        Me.Label719.Text = "曲げの検討"
        '
        'Panel380
        '
        Me.Panel380.Controls.Add(Me.GridofGnk_Uk102)
        Me.Panel380.Controls.Add(Me.GridofGnk_Uk101)
        Me.Panel380.Controls.Add(Me.Panel381)
        Me.Panel380.Controls.Add(Me.Panel382)
        Me.Panel380.Controls.Add(Me.Panel383)
        Me.Panel380.Controls.Add(Me.Panel384)
        Me.Panel380.Controls.Add(Me.Panel385)
        Me.Panel380.Controls.Add(Me.Panel386)
        Me.Panel380.Controls.Add(Me.Panel387)
        Me.Panel380.Controls.Add(Me.Panel388)
        Me.Panel380.Location = New System.Drawing.Point(2, 106)
        Me.Panel380.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel380.Name = "Panel380"
        Me.Panel380.Size = New System.Drawing.Size(314, 170)
        Me.Panel380.TabIndex = 164
        '
        'GridofGnk_Uk102
        '
        Me.GridofGnk_Uk102.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk102.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk102.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Uk102.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Uk102.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk102.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk102.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk102.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk102.AEC_EnterFlg = False
        Me.GridofGnk_Uk102.AEC_GridName = ""
        Me.GridofGnk_Uk102.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk102.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk102.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk102.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk102.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk102.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk102.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk102.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk102.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk102.AEC_LineNoFlag = False
        Me.GridofGnk_Uk102.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk102.AEC_RowCount = 0
        Me.GridofGnk_Uk102.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk102.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk102.AllowUserToAddRows = False
        Me.GridofGnk_Uk102.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk102.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk102.AllowUserToResizeRows = False
        Me.GridofGnk_Uk102.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle173.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle173.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle173.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle173.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle173.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle173.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle173.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk102.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle173
        Me.GridofGnk_Uk102.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle174.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle174.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle174.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle174.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle174.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle174.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle174.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk102.DefaultCellStyle = DataGridViewCellStyle174
        Me.GridofGnk_Uk102.Location = New System.Drawing.Point(151, 124)
        Me.GridofGnk_Uk102.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk102.Name = "GridofGnk_Uk102"
        DataGridViewCellStyle175.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle175.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle175.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle175.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle175.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle175.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle175.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk102.RowHeadersDefaultCellStyle = DataGridViewCellStyle175
        Me.GridofGnk_Uk102.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk102.RowTemplate.Height = 18
        Me.GridofGnk_Uk102.ShowCellToolTips = False
        Me.GridofGnk_Uk102.Size = New System.Drawing.Size(161, 41)
        Me.GridofGnk_Uk102.StandardTab = True
        Me.GridofGnk_Uk102.TabIndex = 165
        '
        'GridofGnk_Uk101
        '
        Me.GridofGnk_Uk101.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk101.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk101.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Uk101.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Uk101.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk101.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk101.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk101.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk101.AEC_EnterFlg = False
        Me.GridofGnk_Uk101.AEC_GridName = ""
        Me.GridofGnk_Uk101.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk101.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk101.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk101.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk101.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk101.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk101.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk101.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk101.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk101.AEC_LineNoFlag = False
        Me.GridofGnk_Uk101.AEC_ReadOnly_Flg = False
    End Sub

End Class

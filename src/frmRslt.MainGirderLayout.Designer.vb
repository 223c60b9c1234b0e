Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()


        Me.Label538.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(34, 15)
        Me.Label538.TabIndex = 129
        Me.Label538.Text = "(kN)"
        Me.Label539.AutoSize = True
        Me.Label539.Location = New System.Drawing.Point(67, 2)
        Me.Label539.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(16, 15)
        Me.Label539.TabIndex = 3
        Me.Label539.Text = "V"
        Me.Panel226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel226.Controls.Add(Me.Label540)
        Me.Panel226.Controls.Add(Me.Label541)
        Me.Panel226.Controls.Add(Me.Label542)
        Me.Panel226.Controls.Add(Me.Label543)
        Me.Panel226.Location = New System.Drawing.Point(2, 104)
        Me.Panel226.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel226.Name = "Panel226"
        Me.Panel226.Size = New System.Drawing.Size(150, 21)
        Me.Panel226.TabIndex = 181
        Me.Label540.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label540.Location = New System.Drawing.Point(92, 8)
        Me.Label540.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(21, 11)
        Me.Label540.TabIndex = 159
        Me.Label540.Text = "cd"
        Me.Label541.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label541.Location = New System.Drawing.Point(62, 9)
        Me.Label541.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(11, 11)
        Me.Label541.TabIndex = 158
        Me.Label541.Text = "d"
        Me.Label542.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label542.Location = New System.Drawing.Point(37, 8)
        Me.Label542.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(11, 11)
        Me.Label542.TabIndex = 157
        Me.Label542.Text = "i"
        Me.Label543.AutoSize = True
        Me.Label543.Location = New System.Drawing.Point(24, 2)
        Me.Label543.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(71, 15)
        Me.Label543.TabIndex = 3
        Me.Label543.Text = "γ ・V  /V"
        Me.Panel227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel227.Controls.Add(Me.Label544)
        Me.Panel227.Controls.Add(Me.Label545)
        Me.Panel227.Controls.Add(Me.Label546)
        Me.Panel227.Location = New System.Drawing.Point(2, 84)
        Me.Panel227.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel227.Name = "Panel227"
        Me.Panel227.Size = New System.Drawing.Size(150, 21)
        Me.Panel227.TabIndex = 180
        Me.Label544.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label544.Location = New System.Drawing.Point(81, 8)
        Me.Label544.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(21, 11)
        Me.Label544.TabIndex = 157
        Me.Label544.Text = "yd"
        Me.Label545.AutoSize = True
        Me.Label545.Location = New System.Drawing.Point(112, 1)
        Me.Label545.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(34, 15)
        Me.Label545.TabIndex = 129
        Me.Label545.Text = "(kN)"
        Me.Label546.AutoSize = True
        Me.Label546.Location = New System.Drawing.Point(67, 2)
        Me.Label546.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(16, 15)
        Me.Label546.TabIndex = 3
        Me.Label546.Text = "V"
        Me.Panel228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel228.Controls.Add(Me.Label547)
        Me.Panel228.Controls.Add(Me.Label548)
        Me.Panel228.Controls.Add(Me.Label549)
        Me.Panel228.Location = New System.Drawing.Point(2, 64)
        Me.Panel228.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel228.Name = "Panel228"
        Me.Panel228.Size = New System.Drawing.Size(150, 21)
        Me.Panel228.TabIndex = 179
        Me.Label547.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label547.Location = New System.Drawing.Point(81, 8)
        Me.Label547.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(21, 11)
        Me.Label547.TabIndex = 157
        Me.Label547.Text = "sd"
        Me.Label548.AutoSize = True
        Me.Label548.Location = New System.Drawing.Point(112, 1)
        Me.Label548.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(34, 15)
        Me.Label548.TabIndex = 129
        Me.Label548.Text = "(kN)"
        Me.Label549.AutoSize = True
        Me.Label549.Location = New System.Drawing.Point(67, 2)
        Me.Label549.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(16, 15)
        Me.Label549.TabIndex = 3
        Me.Label549.Text = "V"
        Me.Panel229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel229.Controls.Add(Me.Label550)
        Me.Panel229.Controls.Add(Me.Label636)
        Me.Panel229.Controls.Add(Me.Label637)
        Me.Panel229.Location = New System.Drawing.Point(2, 44)
        Me.Panel229.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel229.Name = "Panel229"
        Me.Panel229.Size = New System.Drawing.Size(150, 21)
        Me.Panel229.TabIndex = 178
        Me.Label550.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label550.Location = New System.Drawing.Point(81, 8)
        Me.Label550.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(21, 11)
        Me.Label550.TabIndex = 157
        Me.Label550.Text = "cd"
        Me.Label636.AutoSize = True
        Me.Label636.Location = New System.Drawing.Point(112, 1)
        Me.Label636.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(34, 15)
        Me.Label636.TabIndex = 129
        Me.Label636.Text = "(kN)"
        Me.Label637.AutoSize = True
        Me.Label637.Location = New System.Drawing.Point(67, 2)
        Me.Label637.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(16, 15)
        Me.Label637.TabIndex = 3
        Me.Label637.Text = "V"
        Me.Panel230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel230.Controls.Add(Me.Label638)
        Me.Panel230.Controls.Add(Me.Label639)
        Me.Panel230.Controls.Add(Me.Label640)
        Me.Panel230.Location = New System.Drawing.Point(2, 24)
        Me.Panel230.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel230.Name = "Panel230"
        Me.Panel230.Size = New System.Drawing.Size(150, 21)
        Me.Panel230.TabIndex = 177
        Me.Label638.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label638.Location = New System.Drawing.Point(81, 8)
        Me.Label638.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(11, 11)
        Me.Label638.TabIndex = 157
        Me.Label638.Text = "d"
        Me.Label639.AutoSize = True
        Me.Label639.Location = New System.Drawing.Point(112, 1)
        Me.Label639.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(34, 15)
        Me.Label639.TabIndex = 129
        Me.Label639.Text = "(kN)"
        Me.Label640.AutoSize = True
        Me.Label640.Location = New System.Drawing.Point(2, 2)
        Me.Label640.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(81, 15)
        Me.Label640.TabIndex = 3
        Me.Label640.Text = "設計用値 V"
        Me.Panel231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel231.Controls.Add(Me.Label641)
        Me.Panel231.Location = New System.Drawing.Point(2, 2)
        Me.Panel231.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel231.Name = "Panel231"
        Me.Panel231.Size = New System.Drawing.Size(150, 23)
        Me.Panel231.TabIndex = 176
        Me.Label641.AutoSize = True
        Me.Label641.Location = New System.Drawing.Point(32, 3)
        Me.Label641.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(89, 15)
        Me.Label641.TabIndex = 3
        Me.Label641.Text = "せん断の検討"
        Me.Tab_C003.Controls.Add(Me.Tab_P030)
        Me.Tab_C003.Controls.Add(Me.Tab_P031)
        Me.Tab_C003.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C003.Location = New System.Drawing.Point(151, 110)
        Me.Tab_C003.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C003.Name = "Tab_C003"
        Me.Tab_C003.SelectedIndex = 0
        Me.Tab_C003.Size = New System.Drawing.Size(944, 600)
        Me.Tab_C003.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C003.TabIndex = 4
        Me.Tab_P030.Controls.Add(Me.Gpb_gm301)
        Me.Tab_P030.Controls.Add(Me.Gpb_gm300)
        Me.Tab_P030.Controls.Add(Me.Panel278)
        Me.Tab_P030.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P030.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P030.Name = "Tab_P030"
        Me.Tab_P030.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P030.Size = New System.Drawing.Size(936, 568)
        Me.Tab_P030.TabIndex = 0
        Me.Tab_P030.Text = "主桁"
        Me.Tab_P030.UseVisualStyleBackColor = True
        Me.Gpb_gm301.Controls.Add(Me.Panel257)
        Me.Gpb_gm301.Location = New System.Drawing.Point(4, 335)
        Me.Gpb_gm301.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm301.Name = "Gpb_gm301"
        Me.Gpb_gm301.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm301.Size = New System.Drawing.Size(706, 216)
        Me.Gpb_gm301.TabIndex = 181
        Me.Gpb_gm301.TabStop = False
        Me.Gpb_gm301.Text = "使用限界状態の検討"
        Me.Panel257.Controls.Add(Me.Panel253)
        Me.Panel257.Controls.Add(Me.GridofGnk_Yk001)
        Me.Panel257.Controls.Add(Me.Label574)
        Me.Panel257.Controls.Add(Me.Label479)
        Me.Panel257.Controls.Add(Me.Label575)
        Me.Panel257.Controls.Add(Me.Label583)
        Me.Panel257.Controls.Add(Me.Label578)
        Me.Panel257.Controls.Add(Me.Panel301)
        Me.Panel257.Controls.Add(Me.Label584)
        Me.Panel257.Controls.Add(Me.Label573)
        Me.Panel257.Controls.Add(Me.Label579)
        Me.Panel257.Controls.Add(Me.Label580)
        Me.Panel257.Controls.Add(Me.Label581)
        Me.Panel257.Controls.Add(Me.Label572)
        Me.Panel257.Controls.Add(Me.Label582)
        Me.Panel257.Controls.Add(Me.Label571)
        Me.Panel257.Controls.Add(Me.Label568)
        Me.Panel257.Location = New System.Drawing.Point(2, 16)
        Me.Panel257.Name = "Panel257"
        Me.Panel257.Size = New System.Drawing.Size(701, 195)
        Me.Panel257.TabIndex = 182
        Me.Panel253.Controls.Add(Me.GridofGnk_Yk011)
        Me.Panel253.Controls.Add(Me.Label480)
        Me.Panel253.Controls.Add(Me.Label478)
        Me.Panel253.Controls.Add(Me.Label481)
        Me.Panel253.Controls.Add(Me.Label616)
        Me.Panel253.Location = New System.Drawing.Point(2, 127)
        Me.Panel253.Name = "Panel253"
        Me.Panel253.Size = New System.Drawing.Size(704, 65)
        Me.Panel253.TabIndex = 183
        Me.GridofGnk_Yk011.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Yk011.AEC_Cell_EditFlg = True
        Me.GridofGnk_Yk011.AEC_Cell_MAX_Value = 0.0!
        Me.GridofGnk_Yk011.AEC_Cell_MIN_Value = 0.0!
        Me.GridofGnk_Yk011.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Yk011.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Yk011.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Yk011.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Yk011.AEC_EnterFlg = False
        Me.GridofGnk_Yk011.AEC_GridName = ""
        Me.GridofGnk_Yk011.AEC_Gyo_CFlg = False
        Me.GridofGnk_Yk011.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Yk011.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Yk011.AEC_HelpMsgFlag = False
        Me.GridofGnk_Yk011.Aec_Img_Click_Flg = True
        Me.GridofGnk_Yk011.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Yk011.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Yk011.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofGnk_Yk011.AEC_LineMenuFlag = False
        Me.GridofGnk_Yk011.AEC_LineNoFlag = False
        Me.GridofGnk_Yk011.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Yk011.AEC_RowCount = 0
        Me.GridofGnk_Yk011.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Yk011.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Yk011.AllowUserToAddRows = False
        Me.GridofGnk_Yk011.AllowUserToDeleteRows = False
        Me.GridofGnk_Yk011.AllowUserToResizeColumns = False
        Me.GridofGnk_Yk011.AllowUserToResizeRows = False
        Me.GridofGnk_Yk011.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Yk011.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofGnk_Yk011.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Yk011.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofGnk_Yk011.Location = New System.Drawing.Point(216, 0)
        Me.GridofGnk_Yk011.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Yk011.Name = "GridofGnk_Yk011"
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Yk011.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofGnk_Yk011.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Yk011.RowTemplate.Height = 18
        Me.GridofGnk_Yk011.ShowCellToolTips = False
        Me.GridofGnk_Yk011.Size = New System.Drawing.Size(481, 61)
        Me.GridofGnk_Yk011.StandardTab = True
        Me.GridofGnk_Yk011.TabIndex = 163
        Me.Label480.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label480.Location = New System.Drawing.Point(67, 40)
        Me.Label480.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(150, 21)
        Me.Label480.TabIndex = 171
        Me.Label480.Text = "圧縮応力度の制限値"
        Me.Label480.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label478.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label478.Location = New System.Drawing.Point(0, 0)
        Me.Label478.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(68, 61)
        Me.Label478.TabIndex = 170
        Me.Label478.Text = "支点部"
        Me.Label478.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label481.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label481.Location = New System.Drawing.Point(67, 20)
        Me.Label481.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(150, 21)
        Me.Label481.TabIndex = 172
        Me.Label481.Text = "応力度の合計"
        Me.Label481.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label616.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label616.Location = New System.Drawing.Point(67, 0)
        Me.Label616.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(150, 21)
        Me.Label616.TabIndex = 173
        Me.Label616.Text = "曲げモーメント"
        Me.Label616.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GridofGnk_Yk001.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Yk001.AEC_Cell_EditFlg = True
        Me.GridofGnk_Yk001.AEC_Cell_MAX_Value = 0.0!
        Me.GridofGnk_Yk001.AEC_Cell_MIN_Value = 0.0!
        Me.GridofGnk_Yk001.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Yk001.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Yk001.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Yk001.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Yk001.AEC_EnterFlg = False
        Me.GridofGnk_Yk001.AEC_GridName = ""
        Me.GridofGnk_Yk001.AEC_Gyo_CFlg = False
        Me.GridofGnk_Yk001.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Yk001.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Yk001.AEC_HelpMsgFlag = False
        Me.GridofGnk_Yk001.Aec_Img_Click_Flg = True
        Me.GridofGnk_Yk001.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Yk001.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Yk001.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofGnk_Yk001.AEC_LineMenuFlag = False
        Me.GridofGnk_Yk001.AEC_LineNoFlag = False
        Me.GridofGnk_Yk001.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Yk001.AEC_RowCount = 0
        Me.GridofGnk_Yk001.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Yk001.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Yk001.AllowUserToAddRows = False
        Me.GridofGnk_Yk001.AllowUserToDeleteRows = False
        Me.GridofGnk_Yk001.AllowUserToResizeColumns = False
        Me.GridofGnk_Yk001.AllowUserToResizeRows = False
        Me.GridofGnk_Yk001.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Yk001.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofGnk_Yk001.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Yk001.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofGnk_Yk001.Location = New System.Drawing.Point(218, 68)
        Me.GridofGnk_Yk001.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Yk001.Name = "GridofGnk_Yk001"
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Yk001.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofGnk_Yk001.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Yk001.RowTemplate.Height = 18
        Me.GridofGnk_Yk001.ShowCellToolTips = False
        Me.GridofGnk_Yk001.Size = New System.Drawing.Size(481, 61)
        Me.GridofGnk_Yk001.StandardTab = True
        Me.GridofGnk_Yk001.TabIndex = 163
        Me.Label574.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label574.Location = New System.Drawing.Point(69, 108)
        Me.Label574.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(150, 21)
        Me.Label574.TabIndex = 3
        Me.Label574.Text = "圧縮応力度の制限値"
        Me.Label574.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label479.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label479.Location = New System.Drawing.Point(2, 68)
        Me.Label479.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(68, 61)
        Me.Label479.TabIndex = 169
        Me.Label479.Text = "標準部"
        Me.Label479.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label575.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label575.Location = New System.Drawing.Point(69, 88)
        Me.Label575.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(150, 21)
        Me.Label575.TabIndex = 3
        Me.Label575.Text = "応力度の合計"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label583.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label583.Location = New System.Drawing.Point(618, 46)
        Me.Label583.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(81, 23)
        Me.Label583.TabIndex = 166
        Me.Label583.Text = "下縁"
        Me.Label583.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label578.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label578.Location = New System.Drawing.Point(69, 68)
        Me.Label578.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(150, 21)
        Me.Label578.TabIndex = 3
        Me.Label578.Text = "曲げモーメント"
        Me.Label578.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel301.Location = New System.Drawing.Point(2, 2)
        Me.Panel301.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel301.Name = "Panel301"
        Me.Panel301.Size = New System.Drawing.Size(217, 67)
        Me.Panel301.TabIndex = 156
        Me.Label584.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label584.Location = New System.Drawing.Point(538, 46)
        Me.Label584.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(81, 23)
        Me.Label584.TabIndex = 167
        Me.Label584.Text = "上縁"
        Me.Label584.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label573.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label573.Location = New System.Drawing.Point(218, 46)
        Me.Label573.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(81, 23)
        Me.Label573.TabIndex = 3
        Me.Label573.Text = "上縁"
        Me.Label573.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label579.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label579.Location = New System.Drawing.Point(458, 46)
        Me.Label579.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(81, 23)
        Me.Label579.TabIndex = 164
        Me.Label579.Text = "下縁"
        Me.Label579.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label580.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label580.Location = New System.Drawing.Point(218, 2)
        Me.Label580.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(161, 45)
        Me.Label580.TabIndex = 3
        Me.Label580.Text = "永続作用時"
        Me.Label580.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label581.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label581.Location = New System.Drawing.Point(378, 46)
        Me.Label581.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(81, 23)
        Me.Label581.TabIndex = 165
        Me.Label581.Text = "上縁"
        Me.Label581.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label572.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label572.Location = New System.Drawing.Point(298, 46)
        Me.Label572.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(81, 23)
        Me.Label572.TabIndex = 3
        Me.Label572.Text = "下縁"
        Me.Label572.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label582.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label582.Location = New System.Drawing.Point(538, 24)
        Me.Label582.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(161, 23)
        Me.Label582.TabIndex = 3
        Me.Label582.Text = "負曲げ"
        Me.Label582.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label571.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label571.Location = New System.Drawing.Point(378, 24)
        Me.Label571.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(161, 23)
        Me.Label571.TabIndex = 3
        Me.Label571.Text = "正曲げ"
        Me.Label571.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label568.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label568.Location = New System.Drawing.Point(378, 2)
        Me.Label568.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(321, 23)
        Me.Label568.TabIndex = 3
        Me.Label568.Text = "変動作用時"
        Me.Label568.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Gpb_gm300.Controls.Add(Me.Panel283)
        Me.Gpb_gm300.Location = New System.Drawing.Point(4, 160)
        Me.Gpb_gm300.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm300.Name = "Gpb_gm300"
        Me.Gpb_gm300.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm300.Size = New System.Drawing.Size(386, 170)
        Me.Gpb_gm300.TabIndex = 180
        Me.Gpb_gm300.TabStop = False
        Me.Gpb_gm300.Text = "終局限界状態の検討"
        Me.Panel283.Controls.Add(Me.GridofGnk_Yk000)
        Me.Panel283.Controls.Add(Me.Label619)
        Me.Panel283.Controls.Add(Me.Panel252)
        Me.Panel283.Controls.Add(Me.Label620)
        Me.Panel283.Controls.Add(Me.Label618)
        Me.Panel283.Controls.Add(Me.Panel248)
        Me.Panel283.Controls.Add(Me.Panel249)
        Me.Panel283.Controls.Add(Me.Panel250)
        Me.Panel283.Controls.Add(Me.Panel251)
        Me.Panel283.Location = New System.Drawing.Point(2, 16)
        Me.Panel283.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel283.Name = "Panel283"
        Me.Panel283.Size = New System.Drawing.Size(381, 151)
        Me.Panel283.TabIndex = 163
        Me.GridofGnk_Yk000.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Yk000.AEC_Cell_EditFlg = True
        Me.GridofGnk_Yk000.AEC_Cell_MAX_Value = 0.0!
        Me.GridofGnk_Yk000.AEC_Cell_MIN_Value = 0.0!
        Me.GridofGnk_Yk000.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Yk000.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Yk000.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Yk000.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Yk000.AEC_EnterFlg = False
        Me.GridofGnk_Yk000.AEC_GridName = ""
        Me.GridofGnk_Yk000.AEC_Gyo_CFlg = False
        Me.GridofGnk_Yk000.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Yk000.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Yk000.AEC_HelpMsgFlag = False
        Me.GridofGnk_Yk000.Aec_Img_Click_Flg = True
        Me.GridofGnk_Yk000.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Yk000.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Yk000.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofGnk_Yk000.AEC_LineMenuFlag = False
        Me.GridofGnk_Yk000.AEC_LineNoFlag = False
        Me.GridofGnk_Yk000.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Yk000.AEC_RowCount = 0
        Me.GridofGnk_Yk000.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Yk000.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Yk000.AllowUserToAddRows = False
        Me.GridofGnk_Yk000.AllowUserToDeleteRows = False
        Me.GridofGnk_Yk000.AllowUserToResizeColumns = False
        Me.GridofGnk_Yk000.AllowUserToResizeRows = False
        Me.GridofGnk_Yk000.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Yk000.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofGnk_Yk000.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Yk000.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofGnk_Yk000.Location = New System.Drawing.Point(218, 24)
        Me.GridofGnk_Yk000.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Yk000.Name = "GridofGnk_Yk000"
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Yk000.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofGnk_Yk000.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Yk000.RowTemplate.Height = 18
        Me.GridofGnk_Yk000.ShowCellToolTips = False
        Me.GridofGnk_Yk000.Size = New System.Drawing.Size(161, 61)
        Me.GridofGnk_Yk000.StandardTab = True
        Me.GridofGnk_Yk000.TabIndex = 161
        Me.Label619.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label619.Location = New System.Drawing.Point(218, 2)
        Me.Label619.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(81, 23)
        Me.Label619.TabIndex = 173
        Me.Label619.Text = "上縁"
        Me.Label619.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel252.Controls.Add(Me.GridofGnk_Yk010)
        Me.Panel252.Controls.Add(Me.Panel254)
        Me.Panel252.Controls.Add(Me.Panel255)
        Me.Panel252.Controls.Add(Me.Panel256)
        Me.Panel252.Controls.Add(Me.Label617)
        Me.Panel252.Location = New System.Drawing.Point(2, 84)
        Me.Panel252.Name = "Panel252"
        Me.Panel252.Size = New System.Drawing.Size(390, 64)
        Me.Panel252.TabIndex = 182
        Me.GridofGnk_Yk010.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Yk010.AEC_Cell_EditFlg = True
        Me.GridofGnk_Yk010.AEC_Cell_MAX_Value = 0.0!
        Me.GridofGnk_Yk010.AEC_Cell_MIN_Value = 0.0!
        Me.GridofGnk_Yk010.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Yk010.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Yk010.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Yk010.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Yk010.AEC_EnterFlg = False
        Me.GridofGnk_Yk010.AEC_GridName = ""
        Me.GridofGnk_Yk010.AEC_Gyo_CFlg = False
        Me.GridofGnk_Yk010.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Yk010.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Yk010.AEC_HelpMsgFlag = False
        Me.GridofGnk_Yk010.Aec_Img_Click_Flg = True
        Me.GridofGnk_Yk010.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Yk010.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Yk010.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofGnk_Yk010.AEC_LineMenuFlag = False
        Me.GridofGnk_Yk010.AEC_LineNoFlag = False
        Me.GridofGnk_Yk010.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Yk010.AEC_RowCount = 0
        Me.GridofGnk_Yk010.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Yk010.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Yk010.AllowUserToAddRows = False
        Me.GridofGnk_Yk010.AllowUserToDeleteRows = False
        Me.GridofGnk_Yk010.AllowUserToResizeColumns = False
        Me.GridofGnk_Yk010.AllowUserToResizeRows = False
        Me.GridofGnk_Yk010.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Yk010.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofGnk_Yk010.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Yk010.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofGnk_Yk010.Location = New System.Drawing.Point(216, 0)
        Me.GridofGnk_Yk010.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Yk010.Name = "GridofGnk_Yk010"
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Yk010.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofGnk_Yk010.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Yk010.RowTemplate.Height = 18
        Me.GridofGnk_Yk010.ShowCellToolTips = False
        Me.GridofGnk_Yk010.Size = New System.Drawing.Size(161, 61)
        Me.GridofGnk_Yk010.StandardTab = True
        Me.GridofGnk_Yk010.TabIndex = 161
        Me.Panel254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel254.Controls.Add(Me.Label621)
        Me.Panel254.Controls.Add(Me.Label622)
        Me.Panel254.Controls.Add(Me.Label627)
        Me.Panel254.Controls.Add(Me.Label628)
        Me.Panel254.Location = New System.Drawing.Point(67, 40)
        Me.Panel254.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel254.Name = "Panel254"
        Me.Panel254.Size = New System.Drawing.Size(150, 21)
        Me.Panel254.TabIndex = 175
        Me.Label621.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label621.Location = New System.Drawing.Point(95, 8)
        Me.Label621.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(11, 11)
        Me.Label621.TabIndex = 159
        Me.Label621.Text = "u"
        Me.Label622.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label622.Location = New System.Drawing.Point(66, 8)
        Me.Label622.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(11, 11)
        Me.Label622.TabIndex = 158
        Me.Label622.Text = "d"
        Me.Label627.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label627.Location = New System.Drawing.Point(37, 8)
        Me.Label627.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(11, 11)
        Me.Label627.TabIndex = 157
        Me.Label627.Text = "i"
        Me.Label628.AutoSize = True
        Me.Label628.Location = New System.Drawing.Point(24, 2)
        Me.Label628.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(75, 15)
        Me.Label628.TabIndex = 3
        Me.Label628.Text = "γ ・M  /M"
        Me.Panel255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel255.Controls.Add(Me.Label629)
        Me.Panel255.Controls.Add(Me.Label630)
        Me.Panel255.Controls.Add(Me.Label631)
        Me.Panel255.Location = New System.Drawing.Point(67, 20)
        Me.Panel255.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel255.Name = "Panel255"
        Me.Panel255.Size = New System.Drawing.Size(150, 21)
        Me.Panel255.TabIndex = 174
        Me.Label629.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label629.Location = New System.Drawing.Point(81, 8)
        Me.Label629.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(11, 11)
        Me.Label629.TabIndex = 157
        Me.Label629.Text = "u"
        Me.Label630.AutoSize = True
        Me.Label630.Location = New System.Drawing.Point(92, 4)
        Me.Label630.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(53, 15)
        Me.Label630.TabIndex = 129
        Me.Label630.Text = "(kN・m)"
        Me.Label631.AutoSize = True
        Me.Label631.Location = New System.Drawing.Point(4, 2)
        Me.Label631.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(80, 15)
        Me.Label631.TabIndex = 3
        Me.Label631.Text = "曲げ耐力 M"
        Me.Panel256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel256.Controls.Add(Me.Label642)
        Me.Panel256.Controls.Add(Me.Label643)
        Me.Panel256.Controls.Add(Me.Label644)
        Me.Panel256.Location = New System.Drawing.Point(67, 0)
        Me.Panel256.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel256.Name = "Panel256"
        Me.Panel256.Size = New System.Drawing.Size(150, 21)
        Me.Panel256.TabIndex = 173
        Me.Label642.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label642.Location = New System.Drawing.Point(81, 8)
        Me.Label642.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(11, 11)
        Me.Label642.TabIndex = 157
        Me.Label642.Text = "d"
        Me.Label643.AutoSize = True
        Me.Label643.Location = New System.Drawing.Point(92, 2)
        Me.Label643.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(53, 15)
        Me.Label643.TabIndex = 129
        Me.Label643.Text = "(kN・m)"
        Me.Label644.AutoSize = True
        Me.Label644.Location = New System.Drawing.Point(2, 2)
        Me.Label644.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(83, 15)
        Me.Label644.TabIndex = 3
        Me.Label644.Text = "設計用値 M"
        Me.Label617.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label617.Location = New System.Drawing.Point(0, 0)
        Me.Label617.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(68, 61)
        Me.Label617.TabIndex = 172
        Me.Label617.Text = "支点部"
        Me.Label617.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label620.Location = New System.Drawing.Point(298, 2)
        Me.Label620.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(81, 23)
        Me.Label620.TabIndex = 174
        Me.Label620.Text = "下縁"
        Me.Label620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label618.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label618.Location = New System.Drawing.Point(2, 24)
        Me.Label618.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(68, 61)
        Me.Label618.TabIndex = 171
        Me.Label618.Text = "標準部"
        Me.Label618.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel248.Controls.Add(Me.Label557)
        Me.Panel248.Controls.Add(Me.Label558)
        Me.Panel248.Controls.Add(Me.Label559)
        Me.Panel248.Controls.Add(Me.Label560)
        Me.Panel248.Location = New System.Drawing.Point(69, 64)
        Me.Panel248.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel248.Name = "Panel248"
        Me.Panel248.Size = New System.Drawing.Size(150, 21)
        Me.Panel248.TabIndex = 165
        Me.Label557.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label557.Location = New System.Drawing.Point(95, 8)
        Me.Label557.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(11, 11)
        Me.Label557.TabIndex = 159
        Me.Label557.Text = "u"
        Me.Label558.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label558.Location = New System.Drawing.Point(66, 8)
        Me.Label558.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(11, 11)
        Me.Label558.TabIndex = 158
        Me.Label558.Text = "d"
        Me.Label559.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label559.Location = New System.Drawing.Point(37, 8)
        Me.Label559.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(11, 11)
        Me.Label559.TabIndex = 157
        Me.Label559.Text = "i"
        Me.Label560.AutoSize = True
        Me.Label560.Location = New System.Drawing.Point(24, 2)
        Me.Label560.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(75, 15)
        Me.Label560.TabIndex = 3
        Me.Label560.Text = "γ ・M  /M"
        Me.Panel249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel249.Controls.Add(Me.Label561)
        Me.Panel249.Controls.Add(Me.Label562)
        Me.Panel249.Controls.Add(Me.Label563)
        Me.Panel249.Location = New System.Drawing.Point(69, 44)
        Me.Panel249.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel249.Name = "Panel249"
        Me.Panel249.Size = New System.Drawing.Size(150, 21)
        Me.Panel249.TabIndex = 164
        Me.Label561.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label561.Location = New System.Drawing.Point(81, 8)
        Me.Label561.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(11, 11)
        Me.Label561.TabIndex = 157
        Me.Label561.Text = "u"
        Me.Label562.AutoSize = True
        Me.Label562.Location = New System.Drawing.Point(92, 4)
        Me.Label562.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(53, 15)
        Me.Label562.TabIndex = 129
        Me.Label562.Text = "(kN・m)"
        Me.Label563.AutoSize = True
        Me.Label563.Location = New System.Drawing.Point(4, 2)
        Me.Label563.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(80, 15)
        Me.Label563.TabIndex = 3
        Me.Label563.Text = "曲げ耐力 M"
        Me.Panel250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel250.Controls.Add(Me.Label564)
        Me.Panel250.Controls.Add(Me.Label565)
        Me.Panel250.Controls.Add(Me.Label566)
        Me.Panel250.Location = New System.Drawing.Point(69, 24)
        Me.Panel250.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel250.Name = "Panel250"
        Me.Panel250.Size = New System.Drawing.Size(150, 21)
        Me.Panel250.TabIndex = 163
        Me.Label564.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label564.Location = New System.Drawing.Point(81, 8)
        Me.Label564.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(11, 11)
        Me.Label564.TabIndex = 157
        Me.Label564.Text = "d"
        Me.Label565.AutoSize = True
        Me.Label565.Location = New System.Drawing.Point(92, 2)
        Me.Label565.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(53, 15)
        Me.Label565.TabIndex = 129
        Me.Label565.Text = "(kN・m)"
        Me.Label566.AutoSize = True
        Me.Label566.Location = New System.Drawing.Point(2, 2)
        Me.Label566.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(83, 15)
        Me.Label566.TabIndex = 3
        Me.Label566.Text = "設計用値 M"
        Me.Panel251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel251.Controls.Add(Me.Label567)
        Me.Panel251.Location = New System.Drawing.Point(2, 2)
        Me.Panel251.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel251.Name = "Panel251"
        Me.Panel251.Size = New System.Drawing.Size(217, 23)
        Me.Panel251.TabIndex = 162
        Me.Label567.AutoSize = True
        Me.Label567.Location = New System.Drawing.Point(40, 2)
        Me.Label567.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(76, 15)
        Me.Label567.TabIndex = 3
        Me.Label567.Text = "曲げの検討"
        Me.Panel278.Controls.Add(Me.Label476)
        Me.Panel278.Controls.Add(Me.Label477)
        Me.Panel278.Controls.Add(Me.GridofTK_Yk00)
        Me.Panel278.Controls.Add(Me.GridofTK_Yk10)
        Me.Panel278.Controls.Add(Me.Cmb_Yk000)
        Me.Panel278.Controls.Add(Me.Btn_HR300)
        Me.Panel278.Controls.Add(Me.Btn_HR301)
        Me.Panel278.Controls.Add(Me.Btn_HR302)
        Me.Panel278.Controls.Add(Me.Btn_HR303)
        Me.Panel278.Controls.Add(Me.Panel279)
        Me.Panel278.Controls.Add(Me.Panel280)
        Me.Panel278.Controls.Add(Me.Panel281)
        Me.Panel278.Controls.Add(Me.Panel282)
        Me.Panel278.Location = New System.Drawing.Point(1, 8)
        Me.Panel278.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel278.Name = "Panel278"
        Me.Panel278.Size = New System.Drawing.Size(428, 147)
        Me.Panel278.TabIndex = 34
        Me.Label476.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label476.Location = New System.Drawing.Point(283, 4)
        Me.Label476.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(141, 26)
        Me.Label476.TabIndex = 3
        Me.Label476.Text = "支点部"
        Me.Label476.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label477.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label477.Location = New System.Drawing.Point(143, 4)
        Me.Label477.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(141, 26)
        Me.Label477.TabIndex = 3
        Me.Label477.Text = "標準部"
        Me.Label477.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GridofTK_Yk00.AEC_Cell_Col_Flg = True
        Me.GridofTK_Yk00.AEC_Cell_EditFlg = True
        Me.GridofTK_Yk00.AEC_Cell_MAX_Value = 0.0!
        Me.GridofTK_Yk00.AEC_Cell_MIN_Value = 0.0!
        Me.GridofTK_Yk00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_Yk00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_Yk00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_Yk00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_Yk00.AEC_EnterFlg = False
        Me.GridofTK_Yk00.AEC_GridName = ""
        Me.GridofTK_Yk00.AEC_Gyo_CFlg = False
        Me.GridofTK_Yk00.AEC_Gyo_Nmax = 0
        Me.GridofTK_Yk00.AEC_HelpMsgCtl = Nothing
    End Sub


End Class

Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn103.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle50
        Me.GridofGnk_Rn103.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn103.DefaultCellStyle = DataGridViewCellStyle51
        Me.GridofGnk_Rn103.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Rn103.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn103.Name = "GridofGnk_Rn103"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn103.RowHeadersDefaultCellStyle = DataGridViewCellStyle52
        Me.GridofGnk_Rn103.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn103.RowTemplate.Height = 18
        Me.GridofGnk_Rn103.ShowCellToolTips = False
        Me.GridofGnk_Rn103.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Rn103.StandardTab = True
        Me.GridofGnk_Rn103.TabIndex = 163
        '
        'Panel53
        '
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel53.Controls.Add(Me.Label185)
        Me.Panel53.Location = New System.Drawing.Point(2, 84)
        Me.Panel53.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(148, 21)
        Me.Panel53.TabIndex = 168
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(33, 2)
        Me.Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(90, 15)
        Me.Label185.TabIndex = 3
        Me.Label185.Text = "ひび割れ幅 W"
        '
        'Panel59
        '
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Controls.Add(Me.Label186)
        Me.Panel59.Location = New System.Drawing.Point(2, 64)
        Me.Panel59.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(148, 21)
        Me.Panel59.TabIndex = 167
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(33, 2)
        Me.Label186.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(104, 15)
        Me.Label186.TabIndex = 3
        Me.Label186.Text = "許容ひび割れ幅"
        '
        'Panel60
        '
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Controls.Add(Me.Label187)
        Me.Panel60.Location = New System.Drawing.Point(2, 44)
        Me.Panel60.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(148, 21)
        Me.Panel60.TabIndex = 166
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(33, 2)
        Me.Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(82, 15)
        Me.Label187.TabIndex = 3
        Me.Label187.Text = "増加応力度"
        '
        'Panel61
        '
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Controls.Add(Me.Label188)
        Me.Panel61.Controls.Add(Me.Label189)
        Me.Panel61.Controls.Add(Me.Label190)
        Me.Panel61.Location = New System.Drawing.Point(2, 24)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(148, 21)
        Me.Panel61.TabIndex = 165
        '
        'Label188
        '
        Me.Label188.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label188.Location = New System.Drawing.Point(81, 8)
        Me.Label188.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(11, 11)
        Me.Label188.TabIndex = 157
        Me.Label188.Text = "d"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(92, 2)
        Me.Label189.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(53, 15)
        Me.Label189.TabIndex = 129
        Me.Label189.Text = "(kN・m)"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(2, 2)
        Me.Label190.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(83, 15)
        Me.Label190.TabIndex = 3
        Me.Label190.Text = "設計用値 M"
        '
        'Panel62
        '
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Controls.Add(Me.Label191)
        Me.Panel62.Location = New System.Drawing.Point(2, 2)
        Me.Panel62.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(148, 23)
        Me.Panel62.TabIndex = 164
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(11, 4)
        Me.Label191.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(128, 15)
        Me.Label191.TabIndex = 3
        Me.Label191.Text = "曲げひび割れの検討"
        '
        'Panel77
        '
        Me.Panel77.Controls.Add(Me.GridofGnk_Rn104)
        Me.Panel77.Controls.Add(Me.Panel78)
        Me.Panel77.Controls.Add(Me.Panel79)
        Me.Panel77.Controls.Add(Me.Panel84)
        Me.Panel77.Controls.Add(Me.Panel85)
        Me.Panel77.Controls.Add(Me.Panel86)
        Me.Panel77.Location = New System.Drawing.Point(2, 127)
        Me.Panel77.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(312, 109)
        Me.Panel77.TabIndex = 166
        '
        'GridofGnk_Rn104
        '
        Me.GridofGnk_Rn104.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn104.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn104.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Rn104.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Rn104.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn104.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn104.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn104.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn104.AEC_EnterFlg = False
        Me.GridofGnk_Rn104.AEC_GridName = ""
        Me.GridofGnk_Rn104.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn104.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn104.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn104.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn104.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn104.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn104.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn104.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofGnk_Rn104.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn104.AEC_LineNoFlag = False
        Me.GridofGnk_Rn104.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn104.AEC_RowCount = 0
        Me.GridofGnk_Rn104.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn104.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn104.AllowUserToAddRows = False
        Me.GridofGnk_Rn104.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn104.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn104.AllowUserToResizeRows = False
        Me.GridofGnk_Rn104.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn104.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle53
        Me.GridofGnk_Rn104.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle54.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn104.DefaultCellStyle = DataGridViewCellStyle54
        Me.GridofGnk_Rn104.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Rn104.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn104.Name = "GridofGnk_Rn104"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn104.RowHeadersDefaultCellStyle = DataGridViewCellStyle55
        Me.GridofGnk_Rn104.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn104.RowTemplate.Height = 18
        Me.GridofGnk_Rn104.ShowCellToolTips = False
        Me.GridofGnk_Rn104.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Rn104.StandardTab = True
        Me.GridofGnk_Rn104.TabIndex = 165
        '
        'Panel78
        '
        Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel78.Controls.Add(Me.Label192)
        Me.Panel78.Controls.Add(Me.Label193)
        Me.Panel78.Location = New System.Drawing.Point(2, 84)
        Me.Panel78.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(148, 21)
        Me.Panel78.TabIndex = 170
        '
        'Label192
        '
        Me.Label192.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label192.Location = New System.Drawing.Point(43, 8)
        Me.Label192.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(17, 11)
        Me.Label192.TabIndex = 157
        Me.Label192.Text = "wd"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(28, 2)
        Me.Label193.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(99, 15)
        Me.Label193.TabIndex = 3
        Me.Label193.Text = "σ    の制限値"
        '
        'Panel79
        '
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Controls.Add(Me.Label194)
        Me.Panel79.Controls.Add(Me.Label195)
        Me.Panel79.Location = New System.Drawing.Point(2, 64)
        Me.Panel79.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(148, 21)
        Me.Panel79.TabIndex = 169
        '
        'Label194
        '
        Me.Label194.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label194.Location = New System.Drawing.Point(68, 8)
        Me.Label194.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(23, 11)
        Me.Label194.TabIndex = 157
        Me.Label194.Text = "wd"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(53, 2)
        Me.Label195.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(22, 15)
        Me.Label195.TabIndex = 3
        Me.Label195.Text = "σ"
        '
        'Panel84
        '
        Me.Panel84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel84.Controls.Add(Me.Label196)
        Me.Panel84.Controls.Add(Me.Label197)
        Me.Panel84.Location = New System.Drawing.Point(2, 44)
        Me.Panel84.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(148, 21)
        Me.Panel84.TabIndex = 168
        '
        'Label196
        '
        Me.Label196.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label196.Location = New System.Drawing.Point(66, 8)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(21, 11)
        Me.Label196.TabIndex = 157
        Me.Label196.Text = "cd"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(53, 2)
        Me.Label197.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(70, 15)
        Me.Label197.TabIndex = 3
        Me.Label197.Text = "V    ×0.7"
        '
        'Panel85
        '
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel85.Controls.Add(Me.Label198)
        Me.Panel85.Controls.Add(Me.Label199)
        Me.Panel85.Controls.Add(Me.Label200)
        Me.Panel85.Location = New System.Drawing.Point(2, 24)
        Me.Panel85.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(148, 21)
        Me.Panel85.TabIndex = 167
        '
        'Label198
        '
        Me.Label198.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label198.Location = New System.Drawing.Point(81, 8)
        Me.Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(11, 11)
        Me.Label198.TabIndex = 157
        Me.Label198.Text = "d"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(112, 1)
        Me.Label199.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(34, 15)
        Me.Label199.TabIndex = 129
        Me.Label199.Text = "(kN)"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(2, 2)
        Me.Label200.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(81, 15)
        Me.Label200.TabIndex = 3
        Me.Label200.Text = "設計用値 V"
        '
        'Panel86
        '
        Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel86.Controls.Add(Me.Label201)
        Me.Panel86.Location = New System.Drawing.Point(2, 2)
        Me.Panel86.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(148, 23)
        Me.Panel86.TabIndex = 166
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(7, 4)
        Me.Label201.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(141, 15)
        Me.Label201.TabIndex = 3
        Me.Label201.Text = "せん断ひび割れの検討"
        '
        'Gpb_gm110
        '
        Me.Gpb_gm110.Controls.Add(Me.Panel87)
        Me.Gpb_gm110.Controls.Add(Me.Panel94)
        Me.Gpb_gm110.Location = New System.Drawing.Point(4, 243)
        Me.Gpb_gm110.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm110.Name = "Gpb_gm110"
        Me.Gpb_gm110.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm110.Size = New System.Drawing.Size(318, 280)
        Me.Gpb_gm110.TabIndex = 180
        Me.Gpb_gm110.TabStop = False
        Me.Gpb_gm110.Text = "終局限界状態の検討"
        '
        'Panel87
        '
        Me.Panel87.Controls.Add(Me.GridofGnk_Rn100)
        Me.Panel87.Controls.Add(Me.Panel88)
        Me.Panel87.Controls.Add(Me.Panel89)
        Me.Panel87.Controls.Add(Me.Panel92)
        Me.Panel87.Controls.Add(Me.Panel93)
        Me.Panel87.Location = New System.Drawing.Point(2, 16)
        Me.Panel87.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(314, 89)
        Me.Panel87.TabIndex = 163
        '
        'GridofGnk_Rn100
        '
        Me.GridofGnk_Rn100.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn100.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn100.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Rn100.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Rn100.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn100.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn100.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn100.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn100.AEC_EnterFlg = False
        Me.GridofGnk_Rn100.AEC_GridName = ""
        Me.GridofGnk_Rn100.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn100.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn100.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn100.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn100.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn100.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn100.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn100.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofGnk_Rn100.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn100.AEC_LineNoFlag = False
        Me.GridofGnk_Rn100.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn100.AEC_RowCount = 0
        Me.GridofGnk_Rn100.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn100.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn100.AllowUserToAddRows = False
        Me.GridofGnk_Rn100.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn100.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn100.AllowUserToResizeRows = False
        Me.GridofGnk_Rn100.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn100.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle56
        Me.GridofGnk_Rn100.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn100.DefaultCellStyle = DataGridViewCellStyle57
        Me.GridofGnk_Rn100.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Rn100.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn100.Name = "GridofGnk_Rn100"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn100.RowHeadersDefaultCellStyle = DataGridViewCellStyle58
        Me.GridofGnk_Rn100.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn100.RowTemplate.Height = 18
        Me.GridofGnk_Rn100.ShowCellToolTips = False
        Me.GridofGnk_Rn100.Size = New System.Drawing.Size(161, 83)
        Me.GridofGnk_Rn100.StandardTab = True
        Me.GridofGnk_Rn100.TabIndex = 161
        '
        'Panel88
        '
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel88.Controls.Add(Me.Label202)
        Me.Panel88.Controls.Add(Me.Label203)
        Me.Panel88.Controls.Add(Me.Label204)
        Me.Panel88.Controls.Add(Me.Label205)
        Me.Panel88.Location = New System.Drawing.Point(2, 64)
        Me.Panel88.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(150, 21)
        Me.Panel88.TabIndex = 165
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(95, 8)
        Me.Label202.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(11, 11)
        Me.Label202.TabIndex = 159
        Me.Label202.Text = "u"
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(66, 8)
        Me.Label203.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(11, 11)
        Me.Label203.TabIndex = 158
        Me.Label203.Text = "d"
        '
        'Label204
        '
        Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(37, 8)
        Me.Label204.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(11, 11)
        Me.Label204.TabIndex = 157
        Me.Label204.Text = "i"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(24, 2)
        Me.Label205.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(75, 15)
        Me.Label205.TabIndex = 3
        Me.Label205.Text = "γ ・M  /M"
        '
        'Panel89
        '
        Me.Panel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel89.Controls.Add(Me.Label206)
        Me.Panel89.Controls.Add(Me.Label207)
        Me.Panel89.Controls.Add(Me.Label208)
        Me.Panel89.Location = New System.Drawing.Point(2, 44)
        Me.Panel89.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(150, 21)
        Me.Panel89.TabIndex = 164
        '
        'Label206
        '
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.Location = New System.Drawing.Point(81, 8)
        Me.Label206.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(11, 11)
        Me.Label206.TabIndex = 157
        Me.Label206.Text = "u"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(92, 4)
        Me.Label207.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(53, 15)
        Me.Label207.TabIndex = 129
        Me.Label207.Text = "(kN・m)"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(4, 2)
        Me.Label208.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(80, 15)
        Me.Label208.TabIndex = 3
        Me.Label208.Text = "曲げ耐力 M"
        '
        'Panel92
        '
        Me.Panel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel92.Controls.Add(Me.Label213)
        Me.Panel92.Controls.Add(Me.Label214)
        Me.Panel92.Controls.Add(Me.Label215)
        Me.Panel92.Location = New System.Drawing.Point(2, 24)
        Me.Panel92.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(150, 21)
        Me.Panel92.TabIndex = 163
        '
        'Label213
        '
        Me.Label213.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label213.Location = New System.Drawing.Point(81, 8)
        Me.Label213.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(11, 11)
        Me.Label213.TabIndex = 157
        Me.Label213.Text = "d"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(92, 2)
        Me.Label214.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(53, 15)
        Me.Label214.TabIndex = 129
        Me.Label214.Text = "(kN・m)"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(2, 2)
        Me.Label215.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(83, 15)
        Me.Label215.TabIndex = 3
        Me.Label215.Text = "設計用値 M"
        '
        'Panel93
        '
        Me.Panel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel93.Controls.Add(Me.Label216)
        Me.Panel93.Location = New System.Drawing.Point(2, 2)
        Me.Panel93.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(150, 23)
        Me.Panel93.TabIndex = 162
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(40, 2)
        Me.Label216.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(76, 15)
        Me.Label216.TabIndex = 3
        Me.Label216.Text = "曲げの検討"
        '
        'Panel94
        '
        Me.Panel94.Controls.Add(Me.GridofGnk_Rn102)
        Me.Panel94.Controls.Add(Me.GridofGnk_Rn101)
        Me.Panel94.Controls.Add(Me.Panel95)
        Me.Panel94.Controls.Add(Me.Panel96)
        Me.Panel94.Controls.Add(Me.Panel97)
        Me.Panel94.Controls.Add(Me.Panel98)
        Me.Panel94.Controls.Add(Me.Panel99)
        Me.Panel94.Controls.Add(Me.Panel100)
        Me.Panel94.Controls.Add(Me.Panel101)
        Me.Panel94.Controls.Add(Me.Panel102)
        Me.Panel94.Location = New System.Drawing.Point(2, 106)
        Me.Panel94.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(314, 170)
        Me.Panel94.TabIndex = 164
        '
        'GridofGnk_Rn102
        '
        Me.GridofGnk_Rn102.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn102.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn102.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Rn102.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Rn102.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn102.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn102.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn102.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn102.AEC_EnterFlg = False
        Me.GridofGnk_Rn102.AEC_GridName = ""
        Me.GridofGnk_Rn102.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn102.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn102.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn102.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn102.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn102.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn102.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn102.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofGnk_Rn102.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn102.AEC_LineNoFlag = False
        Me.GridofGnk_Rn102.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn102.AEC_RowCount = 0
        Me.GridofGnk_Rn102.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn102.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn102.AllowUserToAddRows = False
        Me.GridofGnk_Rn102.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn102.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn102.AllowUserToResizeRows = False
        Me.GridofGnk_Rn102.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn102.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle59
        Me.GridofGnk_Rn102.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn102.DefaultCellStyle = DataGridViewCellStyle60
        Me.GridofGnk_Rn102.Location = New System.Drawing.Point(151, 124)
        Me.GridofGnk_Rn102.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn102.Name = "GridofGnk_Rn102"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn102.RowHeadersDefaultCellStyle = DataGridViewCellStyle61
        Me.GridofGnk_Rn102.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn102.RowTemplate.Height = 18
        Me.GridofGnk_Rn102.ShowCellToolTips = False
        Me.GridofGnk_Rn102.Size = New System.Drawing.Size(161, 41)
        Me.GridofGnk_Rn102.StandardTab = True
        Me.GridofGnk_Rn102.TabIndex = 166
        '
        'GridofGnk_Rn101
        '
        Me.GridofGnk_Rn101.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn101.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn101.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Rn101.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Rn101.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn101.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn101.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn101.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn101.AEC_EnterFlg = False
        Me.GridofGnk_Rn101.AEC_GridName = ""
        Me.GridofGnk_Rn101.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn101.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn101.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn101.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn101.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn101.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn101.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn101.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofGnk_Rn101.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn101.AEC_LineNoFlag = False
        Me.GridofGnk_Rn101.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn101.AEC_RowCount = 0
        Me.GridofGnk_Rn101.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn101.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn101.AllowUserToAddRows = False
        Me.GridofGnk_Rn101.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn101.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn101.AllowUserToResizeRows = False
        Me.GridofGnk_Rn101.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn101.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle62
        Me.GridofGnk_Rn101.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle63.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn101.DefaultCellStyle = DataGridViewCellStyle63
        Me.GridofGnk_Rn101.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Rn101.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn101.Name = "GridofGnk_Rn101"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle64.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn101.RowHeadersDefaultCellStyle = DataGridViewCellStyle64
        Me.GridofGnk_Rn101.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn101.RowTemplate.Height = 18
        Me.GridofGnk_Rn101.ShowCellToolTips = False
        Me.GridofGnk_Rn101.Size = New System.Drawing.Size(161, 124)
        Me.GridofGnk_Rn101.StandardTab = True
        Me.GridofGnk_Rn101.TabIndex = 164
        '
        'Panel95
        '
        Me.Panel95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel95.Controls.Add(Me.Label217)
        Me.Panel95.Controls.Add(Me.Label218)
        Me.Panel95.Controls.Add(Me.Label219)
        Me.Panel95.Controls.Add(Me.Label220)
        Me.Panel95.Location = New System.Drawing.Point(2, 144)
        Me.Panel95.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(150, 21)
        Me.Panel95.TabIndex = 174
        '
        'Label217
        '
        Me.Label217.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label217.Location = New System.Drawing.Point(92, 8)
        Me.Label217.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(31, 11)
        Me.Label217.TabIndex = 159
        Me.Label217.Text = "wcd"
        '
        'Label218
        '
        Me.Label218.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.Location = New System.Drawing.Point(62, 9)
        Me.Label218.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(11, 11)
        Me.Label218.TabIndex = 158
        Me.Label218.Text = "d"
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label219.Location = New System.Drawing.Point(37, 8)
        Me.Label219.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(11, 11)
        Me.Label219.TabIndex = 157
        Me.Label219.Text = "i"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(24, 2)
        Me.Label220.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(71, 15)
        Me.Label220.TabIndex = 3
        Me.Label220.Text = "γ ・V  /V"
        '
        'Panel96
        '
        Me.Panel96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel96.Controls.Add(Me.Label221)
        Me.Panel96.Controls.Add(Me.Label222)
        Me.Panel96.Controls.Add(Me.Label223)
        Me.Panel96.Location = New System.Drawing.Point(2, 124)
        Me.Panel96.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(150, 21)
        Me.Panel96.TabIndex = 173
        '
        'Label221
        '
        Me.Label221.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label221.Location = New System.Drawing.Point(81, 8)
        Me.Label221.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(24, 11)
        Me.Label221.TabIndex = 157
        Me.Label221.Text = "wcd"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(112, 1)
        Me.Label222.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(34, 15)
        Me.Label222.TabIndex = 129
        Me.Label222.Text = "(kN)"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(67, 2)
        Me.Label223.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(16, 15)
        Me.Label223.TabIndex = 3
        Me.Label223.Text = "V"
        '
        'Panel97
        '
        Me.Panel97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel97.Controls.Add(Me.Label224)
        Me.Panel97.Controls.Add(Me.Label225)
        Me.Panel97.Controls.Add(Me.Label226)
        Me.Panel97.Controls.Add(Me.Label227)
        Me.Panel97.Location = New System.Drawing.Point(2, 104)
        Me.Panel97.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(150, 21)
        Me.Panel97.TabIndex = 172
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label224.Location = New System.Drawing.Point(92, 8)
        Me.Label224.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(21, 11)
        Me.Label224.TabIndex = 159
        Me.Label224.Text = "cd"
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label225.Location = New System.Drawing.Point(62, 9)
        Me.Label225.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(11, 11)
        Me.Label225.TabIndex = 158
        Me.Label225.Text = "d"
        '
        'Label226
        '
        Me.Label226.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.Location = New System.Drawing.Point(37, 8)
        Me.Label226.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(11, 11)
        Me.Label226.TabIndex = 157
        Me.Label226.Text = "i"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(24, 2)
        Me.Label227.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(71, 15)
        Me.Label227.TabIndex = 3
        Me.Label227.Text = "γ ・V  /V"
        '
        'Panel98
        '
        Me.Panel98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel98.Controls.Add(Me.Label228)
        Me.Panel98.Controls.Add(Me.Label229)
        Me.Panel98.Controls.Add(Me.Label230)
        Me.Panel98.Location = New System.Drawing.Point(2, 84)
        Me.Panel98.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(150, 21)
        Me.Panel98.TabIndex = 171
        '
        'Label228
        '
        Me.Label228.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label228.Location = New System.Drawing.Point(81, 8)
        Me.Label228.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(21, 11)
        Me.Label228.TabIndex = 157
        Me.Label228.Text = "yd"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(112, 1)
        Me.Label229.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(34, 15)
        Me.Label229.TabIndex = 129
        Me.Label229.Text = "(kN)"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(67, 2)
        Me.Label230.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(16, 15)
        Me.Label230.TabIndex = 3
        Me.Label230.Text = "V"
        '
        'Panel99
        '
        Me.Panel99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel99.Controls.Add(Me.Label231)
        Me.Panel99.Controls.Add(Me.Label232)
        Me.Panel99.Controls.Add(Me.Label233)
        Me.Panel99.Location = New System.Drawing.Point(2, 64)
        Me.Panel99.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(150, 21)
        Me.Panel99.TabIndex = 170
        '
        'Label231
        '
        Me.Label231.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.Location = New System.Drawing.Point(81, 8)
        Me.Label231.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(21, 11)
        Me.Label231.TabIndex = 157
        Me.Label231.Text = "sd"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(112, 1)
        Me.Label232.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(34, 15)
        Me.Label232.TabIndex = 129
        Me.Label232.Text = "(kN)"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(67, 2)
        Me.Label233.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(16, 15)
        Me.Label233.TabIndex = 3
        Me.Label233.Text = "V"
        '
        'Panel100
        '
        Me.Panel100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel100.Controls.Add(Me.Label234)
        Me.Panel100.Controls.Add(Me.Label235)
        Me.Panel100.Controls.Add(Me.Label236)
        Me.Panel100.Location = New System.Drawing.Point(2, 44)
        Me.Panel100.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(150, 21)
        Me.Panel100.TabIndex = 169
        '
        'Label234
        '
        Me.Label234.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label234.Location = New System.Drawing.Point(81, 8)
        Me.Label234.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(21, 11)
        Me.Label234.TabIndex = 157
        Me.Label234.Text = "cd"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(112, 1)
        Me.Label235.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(34, 15)
        Me.Label235.TabIndex = 129
        Me.Label235.Text = "(kN)"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(67, 2)
        Me.Label236.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(16, 15)
        Me.Label236.TabIndex = 3
        Me.Label236.Text = "V"
        '
        'Panel101
        '
        Me.Panel101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel101.Controls.Add(Me.Label237)
        Me.Panel101.Controls.Add(Me.Label238)
        Me.Panel101.Controls.Add(Me.Label239)
        Me.Panel101.Location = New System.Drawing.Point(2, 24)
        Me.Panel101.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(150, 21)
        Me.Panel101.TabIndex = 168
        '
        'Label237
        '
        Me.Label237.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label237.Location = New System.Drawing.Point(81, 8)
        Me.Label237.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(11, 11)
        Me.Label237.TabIndex = 157
        Me.Label237.Text = "d"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(112, 1)
        Me.Label238.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(34, 15)
        Me.Label238.TabIndex = 129
        Me.Label238.Text = "(kN)"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(2, 2)
        Me.Label239.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(81, 15)
        Me.Label239.TabIndex = 3
        Me.Label239.Text = "設計用値 V"
        '
        'Panel102
        '
        Me.Panel102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel102.Controls.Add(Me.Label240)
        Me.Panel102.Location = New System.Drawing.Point(2, 2)
        Me.Panel102.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(150, 23)
        Me.Panel102.TabIndex = 167
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(32, 3)
        Me.Label240.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(89, 15)
        Me.Label240.TabIndex = 3
        Me.Label240.Text = "せん断の検討"
        '
        'Panel103
        '
        Me.Panel103.Controls.Add(Me.GridofTK_RnH01)
        Me.Panel103.Controls.Add(Me.GridofTK_Rn01)
        Me.Panel103.Controls.Add(Me.Panel104)
        Me.Panel103.Controls.Add(Me.Panel105)
        Me.Panel103.Controls.Add(Me.Panel106)
        Me.Panel103.Controls.Add(Me.Panel107)
        Me.Panel103.Controls.Add(Me.Panel108)
        Me.Panel103.Controls.Add(Me.Panel109)
        Me.Panel103.Controls.Add(Me.Panel110)
        Me.Panel103.Controls.Add(Me.Panel111)
        Me.Panel103.Controls.Add(Me.Cmb_EdR011)
        Me.Panel103.Controls.Add(Me.Cmb_EdR001)
        Me.Panel103.Controls.Add(Me.Txt_EdR001)
        Me.Panel103.Controls.Add(Me.Cmb_Rn001)
        Me.Panel103.Controls.Add(Me.Btn_HR110)
        Me.Panel103.Controls.Add(Me.Btn_HR111)
        Me.Panel103.Controls.Add(Me.Btn_HR112)
        Me.Panel103.Controls.Add(Me.Btn_HR113)
        Me.Panel103.Location = New System.Drawing.Point(2, 5)
        Me.Panel103.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(289, 233)
        Me.Panel103.TabIndex = 179
        '
        'GridofTK_RnH01
        '
        Me.GridofTK_RnH01.AEC_Cell_Col_Flg = True
        Me.GridofTK_RnH01.AEC_Cell_EditFlg = True
        Me.GridofTK_RnH01.AEC_Cell_MAX_Value = 0.0R
        Me.GridofTK_RnH01.AEC_Cell_MIN_Value = 0.0R
        Me.GridofTK_RnH01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_RnH01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_RnH01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_RnH01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_RnH01.AEC_EnterFlg = False
        Me.GridofTK_RnH01.AEC_GridName = ""
        Me.GridofTK_RnH01.AEC_Gyo_CFlg = False
        Me.GridofTK_RnH01.AEC_Gyo_Nmax = 0
        Me.GridofTK_RnH01.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_RnH01.AEC_HelpMsgFlag = False
        Me.GridofTK_RnH01.Aec_Img_Click_Flg = True
        Me.GridofTK_RnH01.AEC_Img_Enb_Change = 0
        Me.GridofTK_RnH01.AEC_KeyCmdDelFlg = False
        Me.GridofTK_RnH01.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofTK_RnH01.AEC_LineMenuFlag = False
        Me.GridofTK_RnH01.AEC_LineNoFlag = False
        Me.GridofTK_RnH01.AEC_ReadOnly_Flg = False
        Me.GridofTK_RnH01.AEC_RowCount = 0
        Me.GridofTK_RnH01.AEC_SelectCellColor_Flg = False
        Me.GridofTK_RnH01.AEC_Txt_Enb_Change = 0
        Me.GridofTK_RnH01.AllowUserToAddRows = False
        Me.GridofTK_RnH01.AllowUserToDeleteRows = False
        Me.GridofTK_RnH01.AllowUserToResizeColumns = False
        Me.GridofTK_RnH01.AllowUserToResizeRows = False
        Me.GridofTK_RnH01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle68.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle68.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle68.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle68.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle68.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_RnH01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle68
        Me.GridofTK_RnH01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_RnH01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
    End Sub

End Class

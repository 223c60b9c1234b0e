Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel236.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel236.Name = "Panel236"
        Me.Panel236.Size = New System.Drawing.Size(211, 129)
        Me.Panel236.TabIndex = 175
        '
        'GridofGnk_Sk109
        '
        Me.GridofGnk_Sk109.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk109.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk109.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk109.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk109.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk109.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk109.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk109.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk109.AEC_EnterFlg = False
        Me.GridofGnk_Sk109.AEC_GridName = ""
        Me.GridofGnk_Sk109.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk109.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk109.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk109.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk109.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk109.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk109.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk109.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk109.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk109.AEC_LineNoFlag = False
        Me.GridofGnk_Sk109.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk109.AEC_RowCount = 0
        Me.GridofGnk_Sk109.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk109.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk109.AllowUserToAddRows = False
        Me.GridofGnk_Sk109.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk109.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk109.AllowUserToResizeRows = False
        Me.GridofGnk_Sk109.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk109.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.GridofGnk_Sk109.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk109.DefaultCellStyle = DataGridViewCellStyle6
        Me.GridofGnk_Sk109.Location = New System.Drawing.Point(128, 24)
        Me.GridofGnk_Sk109.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk109.Name = "GridofGnk_Sk109"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk109.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofGnk_Sk109.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk109.RowTemplate.Height = 18
        Me.GridofGnk_Sk109.ShowCellToolTips = False
        Me.GridofGnk_Sk109.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Sk109.StandardTab = True
        Me.GridofGnk_Sk109.TabIndex = 181
        '
        'Panel243
        '
        Me.Panel243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel243.Controls.Add(Me.Label496)
        Me.Panel243.Controls.Add(Me.Label497)
        Me.Panel243.Location = New System.Drawing.Point(2, 24)
        Me.Panel243.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel243.Name = "Panel243"
        Me.Panel243.Size = New System.Drawing.Size(127, 21)
        Me.Panel243.TabIndex = 190
        '
        'Label496
        '
        Me.Label496.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label496.Location = New System.Drawing.Point(62, 8)
        Me.Label496.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(12, 11)
        Me.Label496.TabIndex = 157
        Me.Label496.Text = "d"
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.Location = New System.Drawing.Point(50, 1)
        Me.Label497.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(17, 15)
        Me.Label497.TabIndex = 3
        Me.Label497.Text = "C"
        '
        'Panel244
        '
        Me.Panel244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel244.Controls.Add(Me.Label498)
        Me.Panel244.Controls.Add(Me.Label499)
        Me.Panel244.Location = New System.Drawing.Point(2, 44)
        Me.Panel244.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel244.Name = "Panel244"
        Me.Panel244.Size = New System.Drawing.Size(127, 21)
        Me.Panel244.TabIndex = 191
        '
        'Label498
        '
        Me.Label498.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label498.Location = New System.Drawing.Point(62, 8)
        Me.Label498.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(23, 11)
        Me.Label498.TabIndex = 157
        Me.Label498.Text = "lim"
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Location = New System.Drawing.Point(50, 1)
        Me.Label499.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(17, 15)
        Me.Label499.TabIndex = 3
        Me.Label499.Text = "C"
        '
        'Panel245
        '
        Me.Panel245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel245.Controls.Add(Me.Label500)
        Me.Panel245.Controls.Add(Me.Label501)
        Me.Panel245.Controls.Add(Me.Label502)
        Me.Panel245.Location = New System.Drawing.Point(2, 64)
        Me.Panel245.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel245.Name = "Panel245"
        Me.Panel245.Size = New System.Drawing.Size(127, 21)
        Me.Panel245.TabIndex = 192
        '
        'Label500
        '
        Me.Label500.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label500.Location = New System.Drawing.Point(78, 8)
        Me.Label500.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(23, 11)
        Me.Label500.TabIndex = 161
        Me.Label500.Text = "lim"
        '
        'Label501
        '
        Me.Label501.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label501.Location = New System.Drawing.Point(45, 8)
        Me.Label501.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(7, 11)
        Me.Label501.TabIndex = 159
        Me.Label501.Text = "d"
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Location = New System.Drawing.Point(33, 1)
        Me.Label502.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(50, 15)
        Me.Label502.TabIndex = 158
        Me.Label502.Text = "C  / C"
        '
        'Panel246
        '
        Me.Panel246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel246.Controls.Add(Me.Label503)
        Me.Panel246.Location = New System.Drawing.Point(2, 2)
        Me.Panel246.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel246.Name = "Panel246"
        Me.Panel246.Size = New System.Drawing.Size(207, 23)
        Me.Panel246.TabIndex = 189
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Location = New System.Drawing.Point(7, 2)
        Me.Label503.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(127, 15)
        Me.Label503.TabIndex = 3
        Me.Label503.Text = "塩化物イオンの検討"
        '
        'Lbl_Hr021
        '
        Me.Lbl_Hr021.AutoSize = True
        Me.Lbl_Hr021.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Hr021.Location = New System.Drawing.Point(139, 106)
        Me.Lbl_Hr021.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Hr021.Name = "Lbl_Hr021"
        Me.Lbl_Hr021.Size = New System.Drawing.Size(64, 15)
        Me.Lbl_Hr021.TabIndex = 180
        Me.Lbl_Hr021.Text = "77.7年後"
        '
        'Lbl_Cn021
        '
        Me.Lbl_Cn021.AutoSize = True
        Me.Lbl_Cn021.Location = New System.Drawing.Point(2, 89)
        Me.Lbl_Cn021.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Cn021.Name = "Lbl_Cn021"
        Me.Lbl_Cn021.Size = New System.Drawing.Size(207, 15)
        Me.Lbl_Cn021.TabIndex = 179
        Me.Lbl_Cn021.Text = "鉄筋の腐食限界濃度発生時期："
        '
        'Pnl_Cl021
        '
        Me.Pnl_Cl021.Controls.Add(Me.Label492)
        Me.Pnl_Cl021.Controls.Add(Me.Label493)
        Me.Pnl_Cl021.Controls.Add(Me.Label494)
        Me.Pnl_Cl021.Controls.Add(Me.Label495)
        Me.Pnl_Cl021.Controls.Add(Me.Pic_Hr021)
        Me.Pnl_Cl021.Location = New System.Drawing.Point(214, 10)
        Me.Pnl_Cl021.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_Cl021.Name = "Pnl_Cl021"
        Me.Pnl_Cl021.Size = New System.Drawing.Size(387, 306)
        Me.Pnl_Cl021.TabIndex = 168
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Location = New System.Drawing.Point(167, 289)
        Me.Label492.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(98, 15)
        Me.Label492.TabIndex = 178
        Me.Label492.Text = "経過年数（年）"
        '
        'Label493
        '
        Me.Label493.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label493.Location = New System.Drawing.Point(41, 155)
        Me.Label493.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(8, 9)
        Me.Label493.TabIndex = 177
        Me.Label493.Text = "3"
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Location = New System.Drawing.Point(1, 159)
        Me.Label494.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(55, 15)
        Me.Label494.TabIndex = 176
        Me.Label494.Text = "(kg/m )"
        '
        'Label495
        '
        Me.Label495.Location = New System.Drawing.Point(23, 11)
        Me.Label495.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(19, 132)
        Me.Label495.TabIndex = 169
        Me.Label495.Text = "塩化物イオン濃度"
        Me.Label495.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pic_Hr021
        '
        Me.Pic_Hr021.BackColor = System.Drawing.Color.Black
        Me.Pic_Hr021.Location = New System.Drawing.Point(56, 5)
        Me.Pic_Hr021.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_Hr021.Name = "Pic_Hr021"
        Me.Pic_Hr021.Size = New System.Drawing.Size(328, 280)
        Me.Pic_Hr021.TabIndex = 175
        Me.Pic_Hr021.TabStop = False
        '
        'Panel242
        '
        Me.Panel242.Controls.Add(Me.GridofGnk_Sk108)
        Me.Panel242.Controls.Add(Me.Panel237)
        Me.Panel242.Controls.Add(Me.Panel238)
        Me.Panel242.Controls.Add(Me.Panel239)
        Me.Panel242.Controls.Add(Me.Panel240)
        Me.Panel242.Location = New System.Drawing.Point(2, 16)
        Me.Panel242.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel242.Name = "Panel242"
        Me.Panel242.Size = New System.Drawing.Size(211, 90)
        Me.Panel242.TabIndex = 167
        '
        'GridofGnk_Sk108
        '
        Me.GridofGnk_Sk108.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk108.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk108.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk108.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk108.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk108.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk108.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk108.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk108.AEC_EnterFlg = False
        Me.GridofGnk_Sk108.AEC_GridName = ""
        Me.GridofGnk_Sk108.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk108.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk108.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk108.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk108.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk108.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk108.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk108.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk108.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk108.AEC_LineNoFlag = False
        Me.GridofGnk_Sk108.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk108.AEC_RowCount = 0
        Me.GridofGnk_Sk108.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk108.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk108.AllowUserToAddRows = False
        Me.GridofGnk_Sk108.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk108.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk108.AllowUserToResizeRows = False
        Me.GridofGnk_Sk108.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk108.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofGnk_Sk108.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk108.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofGnk_Sk108.Location = New System.Drawing.Point(128, 24)
        Me.GridofGnk_Sk108.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk108.Name = "GridofGnk_Sk108"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk108.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofGnk_Sk108.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk108.RowTemplate.Height = 18
        Me.GridofGnk_Sk108.ShowCellToolTips = False
        Me.GridofGnk_Sk108.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Sk108.StandardTab = True
        Me.GridofGnk_Sk108.TabIndex = 167
        '
        'Panel237
        '
        Me.Panel237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel237.Controls.Add(Me.Label484)
        Me.Panel237.Controls.Add(Me.Label485)
        Me.Panel237.Controls.Add(Me.Label486)
        Me.Panel237.Location = New System.Drawing.Point(2, 64)
        Me.Panel237.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel237.Name = "Panel237"
        Me.Panel237.Size = New System.Drawing.Size(127, 21)
        Me.Panel237.TabIndex = 178
        '
        'Label484
        '
        Me.Label484.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label484.Location = New System.Drawing.Point(72, 8)
        Me.Label484.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(23, 11)
        Me.Label484.TabIndex = 161
        Me.Label484.Text = "lim"
        '
        'Label485
        '
        Me.Label485.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label485.Location = New System.Drawing.Point(42, 8)
        Me.Label485.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(7, 11)
        Me.Label485.TabIndex = 159
        Me.Label485.Text = "d"
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Location = New System.Drawing.Point(33, 1)
        Me.Label486.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(44, 15)
        Me.Label486.TabIndex = 158
        Me.Label486.Text = "y  / y"
        '
        'Panel238
        '
        Me.Panel238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel238.Controls.Add(Me.Label487)
        Me.Panel238.Controls.Add(Me.Label488)
        Me.Panel238.Location = New System.Drawing.Point(2, 44)
        Me.Panel238.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel238.Name = "Panel238"
        Me.Panel238.Size = New System.Drawing.Size(127, 21)
        Me.Panel238.TabIndex = 177
        '
        'Label487
        '
        Me.Label487.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label487.Location = New System.Drawing.Point(59, 8)
        Me.Label487.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(23, 11)
        Me.Label487.TabIndex = 157
        Me.Label487.Text = "lim"
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Location = New System.Drawing.Point(50, 1)
        Me.Label488.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(14, 15)
        Me.Label488.TabIndex = 3
        Me.Label488.Text = "y"
        '
        'Panel239
        '
        Me.Panel239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel239.Controls.Add(Me.Label489)
        Me.Panel239.Controls.Add(Me.Label490)
        Me.Panel239.Location = New System.Drawing.Point(2, 24)
        Me.Panel239.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel239.Name = "Panel239"
        Me.Panel239.Size = New System.Drawing.Size(127, 21)
        Me.Panel239.TabIndex = 176
        '
        'Label489
        '
        Me.Label489.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label489.Location = New System.Drawing.Point(59, 8)
        Me.Label489.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(23, 11)
        Me.Label489.TabIndex = 157
        Me.Label489.Text = "d"
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Location = New System.Drawing.Point(50, 1)
        Me.Label490.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(14, 15)
        Me.Label490.TabIndex = 3
        Me.Label490.Text = "y"
        '
        'Panel240
        '
        Me.Panel240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel240.Controls.Add(Me.Label491)
        Me.Panel240.Location = New System.Drawing.Point(2, 2)
        Me.Panel240.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel240.Name = "Panel240"
        Me.Panel240.Size = New System.Drawing.Size(207, 23)
        Me.Panel240.TabIndex = 175
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Location = New System.Drawing.Point(32, 3)
        Me.Label491.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(94, 15)
        Me.Label491.TabIndex = 3
        Me.Label491.Text = "中性化の検討"
        '
        'Gpb_gm213
        '
        Me.Gpb_gm213.Controls.Add(Me.Panel247)
        Me.Gpb_gm213.Location = New System.Drawing.Point(3, 457)
        Me.Gpb_gm213.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm213.Name = "Gpb_gm213"
        Me.Gpb_gm213.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm213.Size = New System.Drawing.Size(318, 90)
        Me.Gpb_gm213.TabIndex = 184
        Me.Gpb_gm213.TabStop = False
        Me.Gpb_gm213.Text = "疲労限界状態の検討"
        '
        'Panel247
        '
        Me.Panel247.Controls.Add(Me.GridofGnk_Sk110)
        Me.Panel247.Controls.Add(Me.Panel232)
        Me.Panel247.Controls.Add(Me.Panel233)
        Me.Panel247.Controls.Add(Me.Panel235)
        Me.Panel247.Location = New System.Drawing.Point(3, 16)
        Me.Panel247.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel247.Name = "Panel247"
        Me.Panel247.Size = New System.Drawing.Size(312, 70)
        Me.Panel247.TabIndex = 169
        '
        'GridofGnk_Sk110
        '
        Me.GridofGnk_Sk110.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk110.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk110.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk110.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk110.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk110.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk110.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk110.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk110.AEC_EnterFlg = False
        Me.GridofGnk_Sk110.AEC_GridName = ""
        Me.GridofGnk_Sk110.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk110.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk110.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk110.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk110.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk110.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk110.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk110.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk110.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk110.AEC_LineNoFlag = False
        Me.GridofGnk_Sk110.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk110.AEC_RowCount = 0
        Me.GridofGnk_Sk110.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk110.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk110.AllowUserToAddRows = False
        Me.GridofGnk_Sk110.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk110.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk110.AllowUserToResizeRows = False
        Me.GridofGnk_Sk110.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk110.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofGnk_Sk110.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk110.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofGnk_Sk110.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Sk110.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk110.Name = "GridofGnk_Sk110"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk110.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofGnk_Sk110.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk110.RowTemplate.Height = 18
        Me.GridofGnk_Sk110.ShowCellToolTips = False
        Me.GridofGnk_Sk110.Size = New System.Drawing.Size(161, 63)
        Me.GridofGnk_Sk110.StandardTab = True
        Me.GridofGnk_Sk110.TabIndex = 168
        '
        'Panel232
        '
        Me.Panel232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel232.Controls.Add(Me.Label504)
        Me.Panel232.Controls.Add(Me.Label505)
        Me.Panel232.Controls.Add(Me.Label506)
        Me.Panel232.Controls.Add(Me.Label507)
        Me.Panel232.Controls.Add(Me.Label508)
        Me.Panel232.Location = New System.Drawing.Point(2, 44)
        Me.Panel232.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel232.Name = "Panel232"
        Me.Panel232.Size = New System.Drawing.Size(148, 21)
        Me.Panel232.TabIndex = 174
        '
        'Label504
        '
        Me.Label504.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label504.Location = New System.Drawing.Point(118, 8)
        Me.Label504.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(7, 11)
        Me.Label504.TabIndex = 166
        Me.Label504.Text = "b"
        '
        'Label505
        '
        Me.Label505.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label505.Location = New System.Drawing.Point(78, 8)
        Me.Label505.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(20, 11)
        Me.Label505.TabIndex = 159
        Me.Label505.Text = "srd"
        '
        'Label506
        '
        Me.Label506.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label506.Location = New System.Drawing.Point(42, 8)
        Me.Label506.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(14, 11)
        Me.Label506.TabIndex = 158
        Me.Label506.Text = "rd"
        '
        'Label507
        '
        Me.Label507.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label507.Location = New System.Drawing.Point(13, 8)
        Me.Label507.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(7, 11)
        Me.Label507.TabIndex = 157
        Me.Label507.Text = "i"
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Location = New System.Drawing.Point(0, 1)
        Me.Label508.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(136, 15)
        Me.Label508.TabIndex = 3
        Me.Label508.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel233
        '
        Me.Panel233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel233.Controls.Add(Me.Label509)
        Me.Panel233.Controls.Add(Me.Label510)
        Me.Panel233.Location = New System.Drawing.Point(2, 24)
        Me.Panel233.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel233.Name = "Panel233"
        Me.Panel233.Size = New System.Drawing.Size(148, 21)
        Me.Panel233.TabIndex = 173
        '
        'Label509
        '
        Me.Label509.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label509.Location = New System.Drawing.Point(118, 8)
        Me.Label509.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(20, 11)
        Me.Label509.TabIndex = 157
        Me.Label509.Text = "srd"
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.Location = New System.Drawing.Point(15, 2)
        Me.Label510.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(107, 15)
        Me.Label510.TabIndex = 3
        Me.Label510.Text = "設計疲労強度 f"
        '
        'Panel235
        '
        Me.Panel235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel235.Controls.Add(Me.Label511)
        Me.Panel235.Location = New System.Drawing.Point(2, 2)
        Me.Panel235.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel235.Name = "Panel235"
        Me.Panel235.Size = New System.Drawing.Size(148, 23)
        Me.Panel235.TabIndex = 172
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.Location = New System.Drawing.Point(41, 3)
        Me.Label511.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(76, 15)
        Me.Label511.TabIndex = 3
        Me.Label511.Text = "曲げの検討"
        '
        'Gpb_gm210
        '
        Me.Gpb_gm210.Controls.Add(Me.Panel269)
        Me.Gpb_gm210.Controls.Add(Me.Panel274)
        Me.Gpb_gm210.Location = New System.Drawing.Point(4, 143)
        Me.Gpb_gm210.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm210.Name = "Gpb_gm210"
        Me.Gpb_gm210.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm210.Size = New System.Drawing.Size(318, 280)
        Me.Gpb_gm210.TabIndex = 182
        Me.Gpb_gm210.TabStop = False
        Me.Gpb_gm210.Text = "終局限界状態の検討"
        '
        'Panel269
        '
        Me.Panel269.Controls.Add(Me.GridofGnk_Sk100)
        Me.Panel269.Controls.Add(Me.Panel208)
        Me.Panel269.Controls.Add(Me.Panel209)
        Me.Panel269.Controls.Add(Me.Panel211)
        Me.Panel269.Controls.Add(Me.Panel213)
        Me.Panel269.Location = New System.Drawing.Point(2, 16)
        Me.Panel269.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel269.Name = "Panel269"
        Me.Panel269.Size = New System.Drawing.Size(314, 89)
        Me.Panel269.TabIndex = 163
        '
        'GridofGnk_Sk100
        '
        Me.GridofGnk_Sk100.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk100.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk100.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk100.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk100.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk100.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk100.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk100.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk100.AEC_EnterFlg = False
        Me.GridofGnk_Sk100.AEC_GridName = ""
        Me.GridofGnk_Sk100.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk100.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk100.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk100.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk100.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk100.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk100.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk100.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk100.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk100.AEC_LineNoFlag = False
        Me.GridofGnk_Sk100.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk100.AEC_RowCount = 0
        Me.GridofGnk_Sk100.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk100.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk100.AllowUserToAddRows = False
        Me.GridofGnk_Sk100.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk100.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk100.AllowUserToResizeRows = False
        Me.GridofGnk_Sk100.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk100.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.GridofGnk_Sk100.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk100.DefaultCellStyle = DataGridViewCellStyle14
        Me.GridofGnk_Sk100.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Sk100.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk100.Name = "GridofGnk_Sk100"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk100.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.GridofGnk_Sk100.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk100.RowTemplate.Height = 18
        Me.GridofGnk_Sk100.ShowCellToolTips = False
        Me.GridofGnk_Sk100.Size = New System.Drawing.Size(161, 83)
        Me.GridofGnk_Sk100.StandardTab = True
        Me.GridofGnk_Sk100.TabIndex = 161
        '
        'Panel208
        '
        Me.Panel208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel208.Controls.Add(Me.Label522)
        Me.Panel208.Controls.Add(Me.Label523)
        Me.Panel208.Controls.Add(Me.Label524)
        Me.Panel208.Controls.Add(Me.Label525)
        Me.Panel208.Location = New System.Drawing.Point(2, 64)
        Me.Panel208.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel208.Name = "Panel208"
        Me.Panel208.Size = New System.Drawing.Size(150, 21)
        Me.Panel208.TabIndex = 169
        '
        'Label522
        '
        Me.Label522.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label522.Location = New System.Drawing.Point(95, 8)
        Me.Label522.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(11, 11)
        Me.Label522.TabIndex = 159
        Me.Label522.Text = "u"
        '
        'Label523
        '
        Me.Label523.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label523.Location = New System.Drawing.Point(66, 8)
        Me.Label523.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(11, 11)
        Me.Label523.TabIndex = 158
        Me.Label523.Text = "d"
        '
        'Label524
        '
        Me.Label524.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label524.Location = New System.Drawing.Point(37, 8)
        Me.Label524.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(11, 11)
        Me.Label524.TabIndex = 157
        Me.Label524.Text = "i"
        '
        'Label525
        '
        Me.Label525.AutoSize = True
        Me.Label525.Location = New System.Drawing.Point(24, 2)
        Me.Label525.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(75, 15)
        Me.Label525.TabIndex = 3
        Me.Label525.Text = "γ ・M  /M"
        '
        'Panel209
        '
        Me.Panel209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel209.Controls.Add(Me.Label526)
        Me.Panel209.Controls.Add(Me.Label527)
        Me.Panel209.Controls.Add(Me.Label528)
        Me.Panel209.Location = New System.Drawing.Point(2, 44)
        Me.Panel209.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel209.Name = "Panel209"
        Me.Panel209.Size = New System.Drawing.Size(150, 21)
        Me.Panel209.TabIndex = 168
        '
        'Label526
        '
        Me.Label526.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label526.Location = New System.Drawing.Point(81, 8)
        Me.Label526.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(11, 11)
        Me.Label526.TabIndex = 157
        Me.Label526.Text = "u"
        '
        'Label527
        '
        Me.Label527.AutoSize = True
        Me.Label527.Location = New System.Drawing.Point(92, 4)
        Me.Label527.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(53, 15)
        Me.Label527.TabIndex = 129
        Me.Label527.Text = "(kN・m)"
        '
        'Label528
        '
        Me.Label528.AutoSize = True
        Me.Label528.Location = New System.Drawing.Point(4, 2)
        Me.Label528.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(80, 15)
        Me.Label528.TabIndex = 3
        Me.Label528.Text = "曲げ耐力 M"
        '
        'Panel211
        '
        Me.Panel211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel211.Controls.Add(Me.Label529)
        Me.Panel211.Controls.Add(Me.Label530)
        Me.Panel211.Controls.Add(Me.Label531)
        Me.Panel211.Location = New System.Drawing.Point(2, 24)
        Me.Panel211.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel211.Name = "Panel211"
        Me.Panel211.Size = New System.Drawing.Size(150, 21)
        Me.Panel211.TabIndex = 167
        '
        'Label529
        '
        Me.Label529.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label529.Location = New System.Drawing.Point(81, 8)
        Me.Label529.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(11, 11)
        Me.Label529.TabIndex = 157
        Me.Label529.Text = "d"
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.Location = New System.Drawing.Point(92, 2)
        Me.Label530.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(53, 15)
        Me.Label530.TabIndex = 129
        Me.Label530.Text = "(kN・m)"
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.Location = New System.Drawing.Point(2, 2)
        Me.Label531.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(83, 15)
        Me.Label531.TabIndex = 3
        Me.Label531.Text = "設計用値 M"
        '
        'Panel213
        '
        Me.Panel213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel213.Controls.Add(Me.Label532)
        Me.Panel213.Location = New System.Drawing.Point(2, 2)
        Me.Panel213.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel213.Name = "Panel213"
        Me.Panel213.Size = New System.Drawing.Size(150, 23)
        Me.Panel213.TabIndex = 166
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.Location = New System.Drawing.Point(40, 2)
        Me.Label532.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(76, 15)
        Me.Label532.TabIndex = 3
        Me.Label532.Text = "曲げの検討"
        '
        'Panel274
        '
        Me.Panel274.Controls.Add(Me.GridofGnk_Sk102)
        Me.Panel274.Controls.Add(Me.GridofGnk_Sk101)
        Me.Panel274.Controls.Add(Me.Panel214)
        Me.Panel274.Controls.Add(Me.Panel215)
        Me.Panel274.Controls.Add(Me.Panel226)
        Me.Panel274.Controls.Add(Me.Panel227)
        Me.Panel274.Controls.Add(Me.Panel228)
        Me.Panel274.Controls.Add(Me.Panel229)
        Me.Panel274.Controls.Add(Me.Panel230)
        Me.Panel274.Controls.Add(Me.Panel231)
        Me.Panel274.Location = New System.Drawing.Point(2, 106)
        Me.Panel274.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel274.Name = "Panel274"
        Me.Panel274.Size = New System.Drawing.Size(314, 170)
        Me.Panel274.TabIndex = 164
        '
        'GridofGnk_Sk102
        '
        Me.GridofGnk_Sk102.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk102.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk102.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk102.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk102.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk102.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk102.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk102.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk102.AEC_EnterFlg = False
        Me.GridofGnk_Sk102.AEC_GridName = ""
        Me.GridofGnk_Sk102.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk102.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk102.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk102.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk102.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk102.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk102.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk102.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk102.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk102.AEC_LineNoFlag = False
        Me.GridofGnk_Sk102.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk102.AEC_RowCount = 0
        Me.GridofGnk_Sk102.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk102.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk102.AllowUserToAddRows = False
        Me.GridofGnk_Sk102.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk102.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk102.AllowUserToResizeRows = False
        Me.GridofGnk_Sk102.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk102.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.GridofGnk_Sk102.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk102.DefaultCellStyle = DataGridViewCellStyle17
        Me.GridofGnk_Sk102.Location = New System.Drawing.Point(151, 124)
        Me.GridofGnk_Sk102.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk102.Name = "GridofGnk_Sk102"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk102.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.GridofGnk_Sk102.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk102.RowTemplate.Height = 18
        Me.GridofGnk_Sk102.ShowCellToolTips = False
        Me.GridofGnk_Sk102.Size = New System.Drawing.Size(161, 41)
        Me.GridofGnk_Sk102.StandardTab = True
        Me.GridofGnk_Sk102.TabIndex = 167
        '
        'GridofGnk_Sk101
        '
        Me.GridofGnk_Sk101.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk101.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk101.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk101.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk101.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk101.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk101.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk101.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk101.AEC_EnterFlg = False
        Me.GridofGnk_Sk101.AEC_GridName = ""
        Me.GridofGnk_Sk101.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk101.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk101.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk101.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk101.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk101.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk101.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk101.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk101.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk101.AEC_LineNoFlag = False
        Me.GridofGnk_Sk101.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk101.AEC_RowCount = 0
        Me.GridofGnk_Sk101.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk101.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk101.AllowUserToAddRows = False
        Me.GridofGnk_Sk101.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk101.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk101.AllowUserToResizeRows = False
        Me.GridofGnk_Sk101.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk101.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.GridofGnk_Sk101.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk101.DefaultCellStyle = DataGridViewCellStyle20
        Me.GridofGnk_Sk101.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Sk101.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk101.Name = "GridofGnk_Sk101"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk101.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.GridofGnk_Sk101.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk101.RowTemplate.Height = 18
        Me.GridofGnk_Sk101.ShowCellToolTips = False
        Me.GridofGnk_Sk101.Size = New System.Drawing.Size(161, 124)
        Me.GridofGnk_Sk101.StandardTab = True
        Me.GridofGnk_Sk101.TabIndex = 164
        '
        'Panel214
        '
        Me.Panel214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel214.Controls.Add(Me.Label533)
        Me.Panel214.Controls.Add(Me.Label534)
        Me.Panel214.Controls.Add(Me.Label535)
        Me.Panel214.Controls.Add(Me.Label536)
        Me.Panel214.Location = New System.Drawing.Point(2, 144)
        Me.Panel214.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel214.Name = "Panel214"
        Me.Panel214.Size = New System.Drawing.Size(150, 21)
        Me.Panel214.TabIndex = 183
        '
        'Label533
        '
        Me.Label533.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label533.Location = New System.Drawing.Point(92, 8)
        Me.Label533.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(31, 11)
        Me.Label533.TabIndex = 159
        Me.Label533.Text = "wcd"
        '
        'Label534
        '
        Me.Label534.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label534.Location = New System.Drawing.Point(62, 9)
        Me.Label534.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(11, 11)
        Me.Label534.TabIndex = 158
        Me.Label534.Text = "d"
        '
        'Label535
        '
        Me.Label535.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label535.Location = New System.Drawing.Point(37, 8)
        Me.Label535.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(11, 11)
        Me.Label535.TabIndex = 157
        Me.Label535.Text = "i"
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.Location = New System.Drawing.Point(24, 2)
        Me.Label536.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(71, 15)
        Me.Label536.TabIndex = 3
        Me.Label536.Text = "γ ・V  /V"
        '
        'Panel215
        '
        Me.Panel215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel215.Controls.Add(Me.Label537)
        Me.Panel215.Controls.Add(Me.Label538)
        Me.Panel215.Controls.Add(Me.Label539)
        Me.Panel215.Location = New System.Drawing.Point(2, 124)
        Me.Panel215.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel215.Name = "Panel215"
        Me.Panel215.Size = New System.Drawing.Size(150, 21)
        Me.Panel215.TabIndex = 182
        '
        'Label537
        '
        Me.Label537.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label537.Location = New System.Drawing.Point(81, 8)
        Me.Label537.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(24, 11)
        Me.Label537.TabIndex = 157
        Me.Label537.Text = "wcd"
        '
        'Label538
        '
        Me.Label538.AutoSize = True
        Me.Label538.Location = New System.Drawing.Point(112, 1)

        End Sub
    End Class

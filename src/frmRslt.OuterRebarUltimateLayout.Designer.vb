Option Strict Off
Option Explicit On

Partial Class frmRslt
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナによって生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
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
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        'GridofTK_RnH01
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_RnH01.DefaultCellStyle = DataGridViewCellStyle1
        Me.GridofTK_RnH01.Location = New System.Drawing.Point(143, 205)
        Me.GridofTK_RnH01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_RnH01.Name = "GridofTK_RnH01"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_RnH01.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GridofTK_RnH01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_RnH01.RowTemplate.Height = 18
        Me.GridofTK_RnH01.ShowCellToolTips = False
        Me.GridofTK_RnH01.Size = New System.Drawing.Size(144, 23)
        Me.GridofTK_RnH01.StandardTab = True
        Me.GridofTK_RnH01.TabIndex = 30
        'DataGridViewTextBoxColumn2
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn2.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'GridofTK_Rn01
        Me.GridofTK_Rn01.AEC_Cell_Col_Flg = True
        Me.GridofTK_Rn01.AEC_Cell_EditFlg = True
        Me.GridofTK_Rn01.AEC_Cell_MAX_Value = 0.0R
        Me.GridofTK_Rn01.AEC_Cell_MIN_Value = 0.0R
        Me.GridofTK_Rn01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_Rn01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_Rn01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_Rn01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_Rn01.AEC_EnterFlg = False
        Me.GridofTK_Rn01.AEC_GridName = ""
        Me.GridofTK_Rn01.AEC_Gyo_CFlg = False
        Me.GridofTK_Rn01.AEC_Gyo_Nmax = 0
        Me.GridofTK_Rn01.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_Rn01.AEC_HelpMsgFlag = False
        Me.GridofTK_Rn01.Aec_Img_Click_Flg = True
        Me.GridofTK_Rn01.AEC_Img_Enb_Change = 0
        Me.GridofTK_Rn01.AEC_KeyCmdDelFlg = False
        Me.GridofTK_Rn01.AEC_LeaveEv_Flg = 0
        Me.GridofTK_Rn01.AEC_LineMenuFlag = False
        Me.GridofTK_Rn01.AEC_LineNoFlag = False
        Me.GridofTK_Rn01.AEC_ReadOnly_Flg = False
        Me.GridofTK_Rn01.AEC_RowCount = 0
        Me.GridofTK_Rn01.AEC_SelectCellColor_Flg = False
        Me.GridofTK_Rn01.AEC_Txt_Enb_Change = 0
        Me.GridofTK_Rn01.AllowUserToAddRows = False
        Me.GridofTK_Rn01.AllowUserToDeleteRows = False
        Me.GridofTK_Rn01.AllowUserToResizeColumns = False
        Me.GridofTK_Rn01.AllowUserToResizeRows = False
        Me.GridofTK_Rn01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Rn01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofTK_Rn01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_Rn01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_Rn01.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofTK_Rn01.Location = New System.Drawing.Point(143, 3)
        Me.GridofTK_Rn01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_Rn01.Name = "GridofTK_Rn01"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Rn01.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofTK_Rn01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_Rn01.RowTemplate.Height = 18
        Me.GridofTK_Rn01.ShowCellToolTips = False
        Me.GridofTK_Rn01.Size = New System.Drawing.Size(144, 203)
        Me.GridofTK_Rn01.StandardTab = True
        Me.GridofTK_Rn01.TabIndex = 10
        'DataGridViewTextBoxColumn3
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn3.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'DataGridViewTextBoxColumn4
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn4.HeaderText = "Column4"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'Panel104
        Me.Panel104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel104.Controls.Add(Me.Label241)
        Me.Panel104.Controls.Add(Me.Label242)
        Me.Panel104.Location = New System.Drawing.Point(2, 51)
        Me.Panel104.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(142, 23)
        Me.Panel104.TabIndex = 184
        'Label241
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(96, 3)
        Me.Label241.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(39, 15)
        Me.Label241.TabIndex = 128
        Me.Label241.Text = "(mm)"
        'Label242
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(3, 4)
        Me.Label242.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(62, 15)
        Me.Label242.TabIndex = 3
        Me.Label242.Text = "有効高さ"
        'Panel105
        Me.Panel105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel105.Controls.Add(Me.Label243)
        Me.Panel105.Controls.Add(Me.Label244)
        Me.Panel105.Location = New System.Drawing.Point(2, 73)
        Me.Panel105.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(142, 23)
        Me.Panel105.TabIndex = 185
        'Label243
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(96, 3)
        Me.Label243.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(39, 15)
        Me.Label243.TabIndex = 128
        Me.Label243.Text = "(mm)"
        'Label244
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(3, 4)
        Me.Label244.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(62, 15)
        Me.Label244.TabIndex = 3
        Me.Label244.Text = "鉄筋径１"
        'Panel106
        Me.Panel106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel106.Controls.Add(Me.Label245)
        Me.Panel106.Controls.Add(Me.Label246)
        Me.Panel106.Location = New System.Drawing.Point(2, 95)
        Me.Panel106.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(142, 23)
        Me.Panel106.TabIndex = 186
        'Label245
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(96, 3)
        Me.Label245.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(32, 15)
        Me.Label245.TabIndex = 128
        Me.Label245.Text = "(本)"
        'Label246
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(3, 4)
        Me.Label246.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(77, 15)
        Me.Label246.TabIndex = 3
        Me.Label246.Text = "鉄筋本数１"
        'Panel107
        Me.Panel107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel107.Controls.Add(Me.Label247)
        Me.Panel107.Controls.Add(Me.Label248)
        Me.Panel107.Location = New System.Drawing.Point(2, 117)
        Me.Panel107.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(142, 23)
        Me.Panel107.TabIndex = 187
        'Label247
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(96, 3)
        Me.Label247.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(39, 15)
        Me.Label247.TabIndex = 128
        Me.Label247.Text = "(mm)"
        'Label248
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(3, 4)
        Me.Label248.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(62, 15)
        Me.Label248.TabIndex = 3
        Me.Label248.Text = "鉄筋径２"
        'Panel108
        Me.Panel108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel108.Controls.Add(Me.Label249)
        Me.Panel108.Controls.Add(Me.Label250)
        Me.Panel108.Location = New System.Drawing.Point(2, 205)
        Me.Panel108.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(142, 23)
        Me.Panel108.TabIndex = 191
        'Label249
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(96, 3)
        Me.Label249.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(39, 15)
        Me.Label249.TabIndex = 128
        Me.Label249.Text = "(mm)"
        'Label250
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label250.Location = New System.Drawing.Point(3, 5)
        Me.Label250.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(97, 12)
        Me.Label250.TabIndex = 3
        Me.Label250.Text = "せん断補強鉄筋径"
        'Panel109
        Me.Panel109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel109.Controls.Add(Me.Label251)
        Me.Panel109.Controls.Add(Me.Label252)
        Me.Panel109.Location = New System.Drawing.Point(2, 139)
        Me.Panel109.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(142, 23)
        Me.Panel109.TabIndex = 188
        'Label251
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(96, 3)
        Me.Label251.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(32, 15)
        Me.Label251.TabIndex = 128
        Me.Label251.Text = "(本)"
        'Label252
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(3, 4)
        Me.Label252.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(77, 15)
        Me.Label252.TabIndex = 3
        Me.Label252.Text = "鉄筋本数２"
        'Panel110
        Me.Panel110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel110.Controls.Add(Me.Label253)
        Me.Panel110.Controls.Add(Me.Label254)
        Me.Panel110.Location = New System.Drawing.Point(2, 183)
        Me.Panel110.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(142, 23)
        Me.Panel110.TabIndex = 190
        'Label253
        Me.Label253.AutoSize = True
        Me.Label253.Location = New System.Drawing.Point(96, 3)
        Me.Label253.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(32, 15)
        Me.Label253.TabIndex = 128
        Me.Label253.Text = "(本)"
        'Label254
        Me.Label254.AutoSize = True
        Me.Label254.Location = New System.Drawing.Point(3, 4)
        Me.Label254.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(77, 15)
        Me.Label254.TabIndex = 3
        Me.Label254.Text = "鉄筋本数３"
        'Panel111
        Me.Panel111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel111.Controls.Add(Me.Label255)
        Me.Panel111.Controls.Add(Me.Label256)
        Me.Panel111.Location = New System.Drawing.Point(2, 161)
        Me.Panel111.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(142, 23)
        Me.Panel111.TabIndex = 189
        'Label255
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(96, 3)
        Me.Label255.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(39, 15)
        Me.Label255.TabIndex = 128
        Me.Label255.Text = "(mm)"
        'Label256
        Me.Label256.AutoSize = True
        Me.Label256.Location = New System.Drawing.Point(3, 4)
        Me.Label256.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(62, 15)
        Me.Label256.TabIndex = 3
        Me.Label256.Text = "鉄筋径３"
        'Cmb_EdR011
        Me.Cmb_EdR011.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdR011.FormattingEnabled = True
        Me.Cmb_EdR011.ItemHeight = 16
        Me.Cmb_EdR011.Location = New System.Drawing.Point(176, 125)
        Me.Cmb_EdR011.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdR011.Name = "Cmb_EdR011"
        Me.Cmb_EdR011.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdR011.TabIndex = 183
        'Cmb_EdR001
        Me.Cmb_EdR001.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdR001.FormattingEnabled = True
        Me.Cmb_EdR001.ItemHeight = 16
        Me.Cmb_EdR001.Location = New System.Drawing.Point(176, 100)
        Me.Cmb_EdR001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdR001.Name = "Cmb_EdR001"
        Me.Cmb_EdR001.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdR001.TabIndex = 30
        'Txt_EdR001
        Me.Txt_EdR001.Location = New System.Drawing.Point(176, 74)
        Me.Txt_EdR001.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_EdR001.Name = "Txt_EdR001"
        Me.Txt_EdR001.Size = New System.Drawing.Size(88, 22)
        Me.Txt_EdR001.TabIndex = 182
        'Cmb_Rn001
        Me.Cmb_Rn001.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Rn001.FormattingEnabled = True
        Me.Cmb_Rn001.Location = New System.Drawing.Point(3, 4)
        Me.Cmb_Rn001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_Rn001.Name = "Cmb_Rn001"
        Me.Cmb_Rn001.Size = New System.Drawing.Size(139, 23)
        Me.Cmb_Rn001.TabIndex = 0
        'Btn_HR110
        Me.Btn_HR110.Location = New System.Drawing.Point(2, 27)
        Me.Btn_HR110.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR110.Name = "Btn_HR110"
        Me.Btn_HR110.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR110.TabIndex = 1
        Me.Btn_HR110.Text = "<<"
        Me.Btn_HR110.UseVisualStyleBackColor = True
        'Btn_HR111
        Me.Btn_HR111.Location = New System.Drawing.Point(37, 27)
        Me.Btn_HR111.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR111.Name = "Btn_HR111"
        Me.Btn_HR111.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR111.TabIndex = 2
        Me.Btn_HR111.Text = "<"
        Me.Btn_HR111.UseVisualStyleBackColor = True
        'Btn_HR112
        Me.Btn_HR112.Location = New System.Drawing.Point(72, 27)
        Me.Btn_HR112.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR112.Name = "Btn_HR112"
        Me.Btn_HR112.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR112.TabIndex = 3
        Me.Btn_HR112.Text = ">"
        Me.Btn_HR112.UseVisualStyleBackColor = True
        'Btn_HR113
        Me.Btn_HR113.Location = New System.Drawing.Point(107, 27)
        Me.Btn_HR113.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR113.Name = "Btn_HR113"
        Me.Btn_HR113.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR113.TabIndex = 4
        Me.Btn_HR113.Text = ">>"
        Me.Btn_HR113.UseVisualStyleBackColor = True
        'Tab_P012
        Me.Tab_P012.Controls.Add(Me.Gpb_gm220)
        Me.Tab_P012.Controls.Add(Me.Gpb_gm223)
        Me.Tab_P012.Controls.Add(Me.Gpb_gm222)
        Me.Tab_P012.Controls.Add(Me.Gpb_gm221)
        Me.Tab_P012.Controls.Add(Me.Panel420)
        Me.Tab_P012.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P012.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P012.Name = "Tab_P012"
        Me.Tab_P012.Size = New System.Drawing.Size(936, 568)
        Me.Tab_P012.TabIndex = 2
        Me.Tab_P012.Text = "耳桁部(鉄筋)"
        Me.Tab_P012.UseVisualStyleBackColor = True
        'Gpb_gm220
        Me.Gpb_gm220.Controls.Add(Me.Panel473)
        Me.Gpb_gm220.Controls.Add(Me.Panel478)
        Me.Gpb_gm220.Location = New System.Drawing.Point(4, 243)
        Me.Gpb_gm220.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm220.Name = "Gpb_gm220"
        Me.Gpb_gm220.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm220.Size = New System.Drawing.Size(318, 280)
        Me.Gpb_gm220.TabIndex = 183
        Me.Gpb_gm220.TabStop = False
        Me.Gpb_gm220.Text = "終局限界状態の検討"
        'Panel473
        Me.Panel473.Controls.Add(Me.GridofGnk_Sr000)
        Me.Panel473.Controls.Add(Me.Panel474)
        Me.Panel473.Controls.Add(Me.Panel475)
        Me.Panel473.Controls.Add(Me.Panel476)
        Me.Panel473.Controls.Add(Me.Panel477)
        Me.Panel473.Location = New System.Drawing.Point(2, 16)
        Me.Panel473.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel473.Name = "Panel473"
        Me.Panel473.Size = New System.Drawing.Size(314, 89)
        Me.Panel473.TabIndex = 163
        'GridofGnk_Sr000
        Me.GridofGnk_Sr000.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr000.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr000.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Sr000.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Sr000.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr000.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr000.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr000.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr000.AEC_EnterFlg = False
        Me.GridofGnk_Sr000.AEC_GridName = ""
        Me.GridofGnk_Sr000.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr000.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr000.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr000.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr000.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr000.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr000.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr000.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr000.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr000.AEC_LineNoFlag = False
        Me.GridofGnk_Sr000.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr000.AEC_RowCount = 0
        Me.GridofGnk_Sr000.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr000.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr000.AllowUserToAddRows = False
        Me.GridofGnk_Sr000.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr000.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr000.AllowUserToResizeRows = False
        Me.GridofGnk_Sr000.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr000.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofGnk_Sr000.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr000.DefaultCellStyle = DataGridViewCellStyle10
        Me.GridofGnk_Sr000.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Sr000.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr000.Name = "GridofGnk_Sr000"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr000.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.GridofGnk_Sr000.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr000.RowTemplate.Height = 18
        Me.GridofGnk_Sr000.ShowCellToolTips = False
        Me.GridofGnk_Sr000.Size = New System.Drawing.Size(161, 83)
        Me.GridofGnk_Sr000.StandardTab = True
        Me.GridofGnk_Sr000.TabIndex = 161
        'Panel474
        Me.Panel474.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel474.Controls.Add(Me.Label903)
        Me.Panel474.Controls.Add(Me.Label904)
        Me.Panel474.Controls.Add(Me.Label905)
        Me.Panel474.Controls.Add(Me.Label906)
        Me.Panel474.Location = New System.Drawing.Point(2, 64)
        Me.Panel474.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel474.Name = "Panel474"
        Me.Panel474.Size = New System.Drawing.Size(150, 21)
        Me.Panel474.TabIndex = 165
        'Label903
        Me.Label903.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label903.Location = New System.Drawing.Point(95, 8)
        Me.Label903.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label903.Name = "Label903"
        Me.Label903.Size = New System.Drawing.Size(11, 11)
        Me.Label903.TabIndex = 159
        Me.Label903.Text = "u"
        'Label904
        Me.Label904.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label904.Location = New System.Drawing.Point(66, 8)
        Me.Label904.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label904.Name = "Label904"
        Me.Label904.Size = New System.Drawing.Size(11, 11)
        Me.Label904.TabIndex = 158
        Me.Label904.Text = "d"
        'Label905
        Me.Label905.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label905.Location = New System.Drawing.Point(37, 8)
        Me.Label905.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label905.Name = "Label905"
        Me.Label905.Size = New System.Drawing.Size(11, 11)
        Me.Label905.TabIndex = 157
        Me.Label905.Text = "i"
        'Label906
        Me.Label906.AutoSize = True
        Me.Label906.Location = New System.Drawing.Point(24, 2)
        Me.Label906.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label906.Name = "Label906"
        Me.Label906.Size = New System.Drawing.Size(75, 15)
        Me.Label906.TabIndex = 3
        Me.Label906.Text = "γ ・M  /M"
        'Panel475
        Me.Panel475.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel475.Controls.Add(Me.Label907)
        Me.Panel475.Controls.Add(Me.Label908)
        Me.Panel475.Controls.Add(Me.Label909)
        Me.Panel475.Location = New System.Drawing.Point(2, 44)
        Me.Panel475.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel475.Name = "Panel475"
        Me.Panel475.Size = New System.Drawing.Size(150, 21)
        Me.Panel475.TabIndex = 164
        'Label907
        Me.Label907.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label907.Location = New System.Drawing.Point(81, 8)
        Me.Label907.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label907.Name = "Label907"
        Me.Label907.Size = New System.Drawing.Size(11, 11)
        Me.Label907.TabIndex = 157
        Me.Label907.Text = "u"
        'Label908
        Me.Label908.AutoSize = True
        Me.Label908.Location = New System.Drawing.Point(92, 4)
        Me.Label908.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label908.Name = "Label908"
        Me.Label908.Size = New System.Drawing.Size(53, 15)
        Me.Label908.TabIndex = 129
        Me.Label908.Text = "(kN・m)"
        'Label909
        Me.Label909.AutoSize = True
        Me.Label909.Location = New System.Drawing.Point(4, 2)
        Me.Label909.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label909.Name = "Label909"
        Me.Label909.Size = New System.Drawing.Size(80, 15)
        Me.Label909.TabIndex = 3
        Me.Label909.Text = "曲げ耐力 M"
        'Panel476
        Me.Panel476.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel476.Controls.Add(Me.Label910)
        Me.Panel476.Controls.Add(Me.Label911)
        Me.Panel476.Controls.Add(Me.Label912)
        Me.Panel476.Location = New System.Drawing.Point(2, 24)
        Me.Panel476.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel476.Name = "Panel476"
        Me.Panel476.Size = New System.Drawing.Size(150, 21)
        Me.Panel476.TabIndex = 163
        'Label910
        Me.Label910.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label910.Location = New System.Drawing.Point(81, 8)
        Me.Label910.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label910.Name = "Label910"
        Me.Label910.Size = New System.Drawing.Size(11, 11)
        Me.Label910.TabIndex = 157
        Me.Label910.Text = "d"
        'Label911
        Me.Label911.AutoSize = True
        Me.Label911.Location = New System.Drawing.Point(92, 2)
        Me.Label911.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label911.Name = "Label911"
        Me.Label911.Size = New System.Drawing.Size(53, 15)
        Me.Label911.TabIndex = 129
        Me.Label911.Text = "(kN・m)"
        'Label912
        Me.Label912.AutoSize = True
        Me.Label912.Location = New System.Drawing.Point(2, 2)
        Me.Label912.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label912.Name = "Label912"
        Me.Label912.Size = New System.Drawing.Size(83, 15)
        Me.Label912.TabIndex = 3
        Me.Label912.Text = "設計用値 M"
        'Panel477
        Me.Panel477.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel477.Controls.Add(Me.Label913)
        Me.Panel477.Location = New System.Drawing.Point(2, 2)
        Me.Panel477.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel477.Name = "Panel477"
        Me.Panel477.Size = New System.Drawing.Size(150, 23)
        Me.Panel477.TabIndex = 162
        'Label913
        Me.Label913.AutoSize = True
        Me.Label913.Location = New System.Drawing.Point(40, 2)
        Me.Label913.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label913.Name = "Label913"
        Me.Label913.Size = New System.Drawing.Size(76, 15)
        Me.Label913.TabIndex = 3
        Me.Label913.Text = "曲げの検討"
        'Panel478
        Me.Panel478.Controls.Add(Me.GridofGnk_Sr002)
        Me.Panel478.Controls.Add(Me.GridofGnk_Sr001)
        Me.Panel478.Controls.Add(Me.Panel479)
        Me.Panel478.Controls.Add(Me.Panel480)
        Me.Panel478.Controls.Add(Me.Panel481)
        Me.Panel478.Controls.Add(Me.Panel482)
        Me.Panel478.Controls.Add(Me.Panel483)
        Me.Panel478.Controls.Add(Me.Panel484)
        Me.Panel478.Controls.Add(Me.Panel485)
        Me.Panel478.Controls.Add(Me.Panel486)
        Me.Panel478.Location = New System.Drawing.Point(2, 106)
        Me.Panel478.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel478.Name = "Panel478"
        Me.Panel478.Size = New System.Drawing.Size(314, 170)
        Me.Panel478.TabIndex = 164
        'GridofGnk_Sr002
        Me.GridofGnk_Sr002.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr002.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr002.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Sr002.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Sr002.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr002.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr002.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr002.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr002.AEC_EnterFlg = False
        Me.GridofGnk_Sr002.AEC_GridName = ""
        Me.GridofGnk_Sr002.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr002.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr002.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr002.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr002.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr002.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr002.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr002.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr002.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr002.AEC_LineNoFlag = False
        Me.GridofGnk_Sr002.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr002.AEC_RowCount = 0
        Me.GridofGnk_Sr002.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr002.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr002.AllowUserToAddRows = False
        Me.GridofGnk_Sr002.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr002.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr002.AllowUserToResizeRows = False
        Me.GridofGnk_Sr002.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr002.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofGnk_Sr002.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr002.DefaultCellStyle = DataGridViewCellStyle13
        Me.GridofGnk_Sr002.Location = New System.Drawing.Point(151, 124)
        Me.GridofGnk_Sr002.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr002.Name = "GridofGnk_Sr002"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr002.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.GridofGnk_Sr002.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr002.RowTemplate.Height = 18
        Me.GridofGnk_Sr002.ShowCellToolTips = False
        Me.GridofGnk_Sr002.Size = New System.Drawing.Size(161, 41)
        Me.GridofGnk_Sr002.StandardTab = True
        Me.GridofGnk_Sr002.TabIndex = 166
        'GridofGnk_Sr001
        Me.GridofGnk_Sr001.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr001.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr001.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Sr001.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Sr001.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr001.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr001.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr001.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr001.AEC_EnterFlg = False
        Me.GridofGnk_Sr001.AEC_GridName = ""
        Me.GridofGnk_Sr001.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr001.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr001.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr001.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr001.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr001.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr001.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr001.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr001.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr001.AEC_LineNoFlag = False
        Me.GridofGnk_Sr001.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr001.AEC_RowCount = 0
        Me.GridofGnk_Sr001.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr001.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr001.AllowUserToAddRows = False
        Me.GridofGnk_Sr001.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr001.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr001.AllowUserToResizeRows = False
        Me.GridofGnk_Sr001.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr001.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.GridofGnk_Sr001.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr001.DefaultCellStyle = DataGridViewCellStyle16
        Me.GridofGnk_Sr001.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Sr001.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr001.Name = "GridofGnk_Sr001"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr001.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.GridofGnk_Sr001.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr001.RowTemplate.Height = 18
        Me.GridofGnk_Sr001.ShowCellToolTips = False
        Me.GridofGnk_Sr001.Size = New System.Drawing.Size(161, 124)
        Me.GridofGnk_Sr001.StandardTab = True
        Me.GridofGnk_Sr001.TabIndex = 164
        'Panel479
        Me.Panel479.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel479.Controls.Add(Me.Label914)
        Me.Panel479.Controls.Add(Me.Label915)
        Me.Panel479.Controls.Add(Me.Label916)
        Me.Panel479.Controls.Add(Me.Label917)
        Me.Panel479.Location = New System.Drawing.Point(2, 144)
        Me.Panel479.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel479.Name = "Panel479"
        Me.Panel479.Size = New System.Drawing.Size(150, 21)
        Me.Panel479.TabIndex = 174
        'Label914
        Me.Label914.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label914.Location = New System.Drawing.Point(92, 8)
        Me.Label914.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label914.Name = "Label914"
        Me.Label914.Size = New System.Drawing.Size(31, 11)
        Me.Label914.TabIndex = 159
        Me.Label914.Text = "wcd"
        'Label915
        Me.Label915.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label915.Location = New System.Drawing.Point(62, 9)
        Me.Label915.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label915.Name = "Label915"
        Me.Label915.Size = New System.Drawing.Size(11, 11)
        Me.Label915.TabIndex = 158
        Me.Label915.Text = "d"
        'Label916
        Me.Label916.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label916.Location = New System.Drawing.Point(37, 8)
        Me.Label916.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label916.Name = "Label916"
        Me.Label916.Size = New System.Drawing.Size(11, 11)
        Me.Label916.TabIndex = 157
        Me.Label916.Text = "i"
        'Label917
        Me.Label917.AutoSize = True
        Me.Label917.Location = New System.Drawing.Point(24, 2)
        Me.Label917.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label917.Name = "Label917"
        Me.Label917.Size = New System.Drawing.Size(71, 15)
        Me.Label917.TabIndex = 3
        Me.Label917.Text = "γ ・V  /V"
        'Panel480
        Me.Panel480.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel480.Controls.Add(Me.Label918)
        Me.Panel480.Controls.Add(Me.Label919)
        Me.Panel480.Controls.Add(Me.Label920)
        Me.Panel480.Location = New System.Drawing.Point(2, 124)
        Me.Panel480.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel480.Name = "Panel480"
        Me.Panel480.Size = New System.Drawing.Size(150, 21)
        Me.Panel480.TabIndex = 173
        'Label918
        Me.Label918.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label918.Location = New System.Drawing.Point(81, 8)
        Me.Label918.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label918.Name = "Label918"
        Me.Label918.Size = New System.Drawing.Size(24, 11)
        Me.Label918.TabIndex = 157
        Me.Label918.Text = "wcd"
        'Label919
        Me.Label919.AutoSize = True
        Me.Label919.Location = New System.Drawing.Point(112, 1)
        Me.Label919.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label919.Name = "Label919"
        Me.Label919.Size = New System.Drawing.Size(34, 15)
        Me.Label919.TabIndex = 129
        Me.Label919.Text = "(kN)"
        'Label920
        Me.Label920.AutoSize = True
        Me.Label920.Location = New System.Drawing.Point(67, 2)
        Me.Label920.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label920.Name = "Label920"
        Me.Label920.Size = New System.Drawing.Size(16, 15)
        Me.Label920.TabIndex = 3
        Me.Label920.Text = "V"
        'Panel481
        Me.Panel481.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel481.Controls.Add(Me.Label921)
        Me.Panel481.Controls.Add(Me.Label922)
        Me.Panel481.Controls.Add(Me.Label923)
        Me.Panel481.Controls.Add(Me.Label924)
        Me.Panel481.Location = New System.Drawing.Point(2, 104)
        Me.Panel481.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel481.Name = "Panel481"
        Me.Panel481.Size = New System.Drawing.Size(150, 21)
        Me.Panel481.TabIndex = 172
        'Label921
        Me.Label921.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label921.Location = New System.Drawing.Point(92, 8)
        Me.Label921.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label921.Name = "Label921"
        Me.Label921.Size = New System.Drawing.Size(21, 11)
        Me.Label921.TabIndex = 159
        Me.Label921.Text = "cd"
        'Label922
        Me.Label922.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label922.Location = New System.Drawing.Point(62, 9)
        Me.Label922.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label922.Name = "Label922"
        Me.Label922.Size = New System.Drawing.Size(11, 11)
        Me.Label922.TabIndex = 158
        Me.Label922.Text = "d"
        'Label923
        Me.Label923.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label923.Location = New System.Drawing.Point(37, 8)
        Me.Label923.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label923.Name = "Label923"
        Me.Label923.Size = New System.Drawing.Size(11, 11)
        Me.Label923.TabIndex = 157
        Me.Label923.Text = "i"
        'Label924
        Me.Label924.AutoSize = True
        Me.Label924.Location = New System.Drawing.Point(24, 2)
        Me.Label924.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label924.Name = "Label924"
        Me.Label924.Size = New System.Drawing.Size(71, 15)
        Me.Label924.TabIndex = 3
        Me.Label924.Text = "γ ・V  /V"
        'Panel482
        Me.Panel482.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel482.Controls.Add(Me.Label925)
        Me.Panel482.Controls.Add(Me.Label926)
        Me.Panel482.Controls.Add(Me.Label927)
        Me.Panel482.Location = New System.Drawing.Point(2, 84)
        Me.Panel482.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel482.Name = "Panel482"
        Me.Panel482.Size = New System.Drawing.Size(150, 21)
        Me.Panel482.TabIndex = 171
        'Label925
        Me.Label925.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label925.Location = New System.Drawing.Point(81, 8)
        Me.Label925.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label925.Name = "Label925"
        Me.Label925.Size = New System.Drawing.Size(21, 11)
        Me.Label925.TabIndex = 157
        Me.Label925.Text = "yd"
        'Label926
        Me.Label926.AutoSize = True
        Me.Label926.Location = New System.Drawing.Point(112, 1)
        Me.Label926.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label926.Name = "Label926"
        Me.Label926.Size = New System.Drawing.Size(34, 15)
        Me.Label926.TabIndex = 129
        Me.Label926.Text = "(kN)"
        'Label927
        Me.Label927.AutoSize = True
        Me.Label927.Location = New System.Drawing.Point(67, 2)
        Me.Label927.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label927.Name = "Label927"
        Me.Label927.Size = New System.Drawing.Size(16, 15)
        Me.Label927.TabIndex = 3
        Me.Label927.Text = "V"
        'Panel483
        Me.Panel483.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel483.Controls.Add(Me.Label928)
        Me.Panel483.Controls.Add(Me.Label929)
        Me.Panel483.Controls.Add(Me.Label930)
        Me.Panel483.Location = New System.Drawing.Point(2, 64)
        Me.Panel483.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel483.Name = "Panel483"
        Me.Panel483.Size = New System.Drawing.Size(150, 21)
        Me.Panel483.TabIndex = 170
        'Label928
        Me.Label928.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label928.Location = New System.Drawing.Point(81, 8)
        Me.Label928.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label928.Name = "Label928"
        Me.Label928.Size = New System.Drawing.Size(21, 11)
        Me.Label928.TabIndex = 157
        Me.Label928.Text = "sd"
        'Label929
        Me.Label929.AutoSize = True
        Me.Label929.Location = New System.Drawing.Point(112, 1)
        Me.Label929.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label929.Name = "Label929"
        Me.Label929.Size = New System.Drawing.Size(34, 15)
        Me.Label929.TabIndex = 129
        Me.Label929.Text = "(kN)"
        'Label930
        Me.Label930.AutoSize = True
        Me.Label930.Location = New System.Drawing.Point(67, 2)
        Me.Label930.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label930.Name = "Label930"
        Me.Label930.Size = New System.Drawing.Size(16, 15)
        Me.Label930.TabIndex = 3
        Me.Label930.Text = "V"
        'Panel484
        Me.Panel484.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel484.Controls.Add(Me.Label931)
        Me.Panel484.Controls.Add(Me.Label932)
        Me.Panel484.Controls.Add(Me.Label933)
        Me.Panel484.Location = New System.Drawing.Point(2, 44)
        Me.Panel484.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel484.Name = "Panel484"
        Me.Panel484.Size = New System.Drawing.Size(150, 21)
        Me.Panel484.TabIndex = 169
        'Label931
        Me.Label931.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label931.Location = New System.Drawing.Point(81, 8)
        Me.Label931.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label931.Name = "Label931"
        Me.Label931.Size = New System.Drawing.Size(21, 11)
        Me.Label931.TabIndex = 157
        Me.Label931.Text = "cd"
        'Label932
        Me.Label932.AutoSize = True
        Me.Label932.Location = New System.Drawing.Point(112, 1)
        Me.Label932.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label932.Name = "Label932"
        Me.Label932.Size = New System.Drawing.Size(34, 15)
        Me.Label932.TabIndex = 129
        Me.Label932.Text = "(kN)"
        'Label933
        Me.Label933.AutoSize = True
        Me.Label933.Location = New System.Drawing.Point(67, 2)
        Me.Label933.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label933.Name = "Label933"
        Me.Label933.Size = New System.Drawing.Size(16, 15)
        Me.Label933.TabIndex = 3
        Me.Label933.Text = "V"
        'Panel485
        Me.Panel485.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel485.Controls.Add(Me.Label934)
        Me.Panel485.Controls.Add(Me.Label935)
        Me.Panel485.Controls.Add(Me.Label936)
        Me.Panel485.Location = New System.Drawing.Point(2, 24)
        Me.Panel485.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel485.Name = "Panel485"
        Me.Panel485.Size = New System.Drawing.Size(150, 21)
        Me.Panel485.TabIndex = 168
        'Label934
        Me.Label934.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label934.Location = New System.Drawing.Point(81, 8)
        Me.Label934.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label934.Name = "Label934"
        Me.Label934.Size = New System.Drawing.Size(11, 11)
        Me.Label934.TabIndex = 157
        Me.Label934.Text = "d"
        'Label935
        Me.Label935.AutoSize = True
        Me.Label935.Location = New System.Drawing.Point(112, 1)
        Me.Label935.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label935.Name = "Label935"
        Me.Label935.Size = New System.Drawing.Size(34, 15)
        Me.Label935.TabIndex = 129
        Me.Label935.Text = "(kN)"
        'Label936
        Me.Label936.AutoSize = True
        Me.Label936.Location = New System.Drawing.Point(2, 2)
        Me.Label936.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label936.Name = "Label936"
        Me.Label936.Size = New System.Drawing.Size(81, 15)
        Me.Label936.TabIndex = 3
        Me.Label936.Text = "設計用値 V"
        'Panel486
        Me.Panel486.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel486.Controls.Add(Me.Label937)
        Me.Panel486.Location = New System.Drawing.Point(2, 2)
        Me.Panel486.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel486.Name = "Panel486"
        Me.Panel486.Size = New System.Drawing.Size(150, 23)
        Me.Panel486.TabIndex = 167
        'Label937
        Me.Label937.AutoSize = True
        Me.Label937.Location = New System.Drawing.Point(32, 3)
        Me.Label937.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label937.Name = "Label937"
        Me.Label937.Size = New System.Drawing.Size(89, 15)
        Me.Label937.TabIndex = 3
        Me.Label937.Text = "せん断の検討"
        'Gpb_gm223
        Me.Gpb_gm223.Controls.Add(Me.Panel26)
        Me.Gpb_gm223.Controls.Add(Me.Panel150)
        Me.Gpb_gm223.Location = New System.Drawing.Point(615, 4)
        Me.Gpb_gm223.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm223.Name = "Gpb_gm223"
        Me.Gpb_gm223.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm223.Size = New System.Drawing.Size(317, 240)
        Me.Gpb_gm223.TabIndex = 182
        Me.Gpb_gm223.TabStop = False
        Me.Gpb_gm223.Text = "疲労限界状態の検討"
        'Panel26
        Me.Panel26.Controls.Add(Me.GridofGnk_Sr007)
        Me.Panel26.Controls.Add(Me.Panel33)
        Me.Panel26.Controls.Add(Me.Panel34)
        Me.Panel26.Controls.Add(Me.Panel90)
        Me.Panel26.Controls.Add(Me.Panel91)
        Me.Panel26.Controls.Add(Me.Panel129)
        Me.Panel26.Location = New System.Drawing.Point(2, 16)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(313, 109)
        Me.Panel26.TabIndex = 169
        'GridofGnk_Sr007
        Me.GridofGnk_Sr007.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr007.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr007.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Sr007.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Sr007.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr007.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr007.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr007.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr007.AEC_EnterFlg = False
        Me.GridofGnk_Sr007.AEC_GridName = ""
        Me.GridofGnk_Sr007.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr007.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr007.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr007.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr007.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr007.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr007.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr007.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr007.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr007.AEC_LineNoFlag = False
    End Sub
#End Region
End Class

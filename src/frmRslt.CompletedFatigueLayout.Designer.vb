Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel163.Controls.Add(Me.Panel165)
        Me.Panel163.Controls.Add(Me.Panel166)
        Me.Panel163.Controls.Add(Me.Panel167)
        Me.Panel163.Controls.Add(Me.Panel168)
        Me.Panel163.Controls.Add(Me.Panel169)
        Me.Panel163.Controls.Add(Me.Panel170)
        Me.Panel163.Controls.Add(Me.Panel171)
        Me.Panel163.Location = New System.Drawing.Point(2, 5)
        Me.Panel163.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(289, 233)
        Me.Panel163.TabIndex = 179
        '
        'GridofTK_UkH00
        '
        Me.GridofTK_UkH00.AEC_Cell_Col_Flg = True
        Me.GridofTK_UkH00.AEC_Cell_EditFlg = True
        Me.GridofTK_UkH00.AEC_Cell_MAX_Value = 0.0R
        Me.GridofTK_UkH00.AEC_Cell_MIN_Value = 0.0R
        Me.GridofTK_UkH00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_UkH00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_UkH00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_UkH00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_UkH00.AEC_EnterFlg = False
        Me.GridofTK_UkH00.AEC_GridName = ""
        Me.GridofTK_UkH00.AEC_Gyo_CFlg = False
        Me.GridofTK_UkH00.AEC_Gyo_Nmax = 0
        Me.GridofTK_UkH00.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_UkH00.AEC_HelpMsgFlag = False
        Me.GridofTK_UkH00.Aec_Img_Click_Flg = True
        Me.GridofTK_UkH00.AEC_Img_Enb_Change = 0
        Me.GridofTK_UkH00.AEC_KeyCmdDelFlg = False
        Me.GridofTK_UkH00.AEC_LeaveEv_Flg = 0
        Me.GridofTK_UkH00.AEC_LineMenuFlag = False
        Me.GridofTK_UkH00.AEC_LineNoFlag = False
        Me.GridofTK_UkH00.AEC_ReadOnly_Flg = False
        Me.GridofTK_UkH00.AEC_RowCount = 0
        Me.GridofTK_UkH00.AEC_SelectCellColor_Flg = False
        Me.GridofTK_UkH00.AEC_Txt_Enb_Change = 0
        Me.GridofTK_UkH00.AllowUserToAddRows = False
        Me.GridofTK_UkH00.AllowUserToDeleteRows = False
        Me.GridofTK_UkH00.AllowUserToResizeColumns = False
        Me.GridofTK_UkH00.AllowUserToResizeRows = False
        Me.GridofTK_UkH00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_UkH00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofTK_UkH00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_UkH00.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_UkH00.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofTK_UkH00.Location = New System.Drawing.Point(143, 205)
        Me.GridofTK_UkH00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_UkH00.Name = "GridofTK_UkH00"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_UkH00.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofTK_UkH00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_UkH00.RowTemplate.Height = 18
        Me.GridofTK_UkH00.ShowCellToolTips = False
        Me.GridofTK_UkH00.Size = New System.Drawing.Size(144, 23)
        Me.GridofTK_UkH00.StandardTab = True
        Me.GridofTK_UkH00.TabIndex = 30
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn5.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GridofTK_Uk00
        '
        Me.GridofTK_Uk00.AEC_Cell_Col_Flg = True
        Me.GridofTK_Uk00.AEC_Cell_EditFlg = True
        Me.GridofTK_Uk00.AEC_Cell_MAX_Value = 0.0R
        Me.GridofTK_Uk00.AEC_Cell_MIN_Value = 0.0R
        Me.GridofTK_Uk00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_Uk00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_Uk00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_Uk00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_Uk00.AEC_EnterFlg = False
        Me.GridofTK_Uk00.AEC_GridName = ""
        Me.GridofTK_Uk00.AEC_Gyo_CFlg = False
        Me.GridofTK_Uk00.AEC_Gyo_Nmax = 0
        Me.GridofTK_Uk00.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_Uk00.AEC_HelpMsgFlag = False
        Me.GridofTK_Uk00.Aec_Img_Click_Flg = True
        Me.GridofTK_Uk00.AEC_Img_Enb_Change = 0
        Me.GridofTK_Uk00.AEC_KeyCmdDelFlg = False
        Me.GridofTK_Uk00.AEC_LeaveEv_Flg = 0
        Me.GridofTK_Uk00.AEC_LineMenuFlag = False
        Me.GridofTK_Uk00.AEC_LineNoFlag = False
        Me.GridofTK_Uk00.AEC_ReadOnly_Flg = False
        Me.GridofTK_Uk00.AEC_RowCount = 0
        Me.GridofTK_Uk00.AEC_SelectCellColor_Flg = False
        Me.GridofTK_Uk00.AEC_Txt_Enb_Change = 0
        Me.GridofTK_Uk00.AllowUserToAddRows = False
        Me.GridofTK_Uk00.AllowUserToDeleteRows = False
        Me.GridofTK_Uk00.AllowUserToResizeColumns = False
        Me.GridofTK_Uk00.AllowUserToResizeRows = False
        Me.GridofTK_Uk00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Uk00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.GridofTK_Uk00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_Uk00.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_Uk00.DefaultCellStyle = DataGridViewCellStyle6
        Me.GridofTK_Uk00.Location = New System.Drawing.Point(143, 3)
        Me.GridofTK_Uk00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_Uk00.Name = "GridofTK_Uk00"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Uk00.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofTK_Uk00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_Uk00.RowTemplate.Height = 18
        Me.GridofTK_Uk00.ShowCellToolTips = False
        Me.GridofTK_Uk00.Size = New System.Drawing.Size(144, 203)
        Me.GridofTK_Uk00.StandardTab = True
        Me.GridofTK_Uk00.TabIndex = 10
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn6.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn7.HeaderText = "Column4"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cmb_Uk000
        '
        Me.Cmb_Uk000.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Uk000.FormattingEnabled = True
        Me.Cmb_Uk000.Location = New System.Drawing.Point(3, 4)
        Me.Cmb_Uk000.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_Uk000.Name = "Cmb_Uk000"
        Me.Cmb_Uk000.Size = New System.Drawing.Size(139, 23)
        Me.Cmb_Uk000.TabIndex = 0
        '
        'Cmb_EdU010
        '
        Me.Cmb_EdU010.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdU010.FormattingEnabled = True
        Me.Cmb_EdU010.ItemHeight = 16
        Me.Cmb_EdU010.Location = New System.Drawing.Point(152, 103)
        Me.Cmb_EdU010.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdU010.Name = "Cmb_EdU010"
        Me.Cmb_EdU010.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdU010.TabIndex = 183
        '
        'Cmb_EdU000
        '
        Me.Cmb_EdU000.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdU000.FormattingEnabled = True
        Me.Cmb_EdU000.ItemHeight = 16
        Me.Cmb_EdU000.Location = New System.Drawing.Point(152, 78)
        Me.Cmb_EdU000.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdU000.Name = "Cmb_EdU000"
        Me.Cmb_EdU000.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdU000.TabIndex = 30
        '
        'Txt_EdU000
        '
        Me.Txt_EdU000.Location = New System.Drawing.Point(152, 52)
        Me.Txt_EdU000.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_EdU000.Name = "Txt_EdU000"
        Me.Txt_EdU000.Size = New System.Drawing.Size(88, 22)
        Me.Txt_EdU000.TabIndex = 182
        '
        'Btn_HR000
        '
        Me.Btn_HR000.Location = New System.Drawing.Point(2, 27)
        Me.Btn_HR000.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR000.Name = "Btn_HR000"
        Me.Btn_HR000.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR000.TabIndex = 1
        Me.Btn_HR000.Text = "<<"
        Me.Btn_HR000.UseVisualStyleBackColor = True
        '
        'Btn_HR001
        '
        Me.Btn_HR001.Location = New System.Drawing.Point(37, 27)
        Me.Btn_HR001.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR001.Name = "Btn_HR001"
        Me.Btn_HR001.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR001.TabIndex = 2
        Me.Btn_HR001.Text = "<"
        Me.Btn_HR001.UseVisualStyleBackColor = True
        '
        'Btn_HR002
        '
        Me.Btn_HR002.Location = New System.Drawing.Point(72, 27)
        Me.Btn_HR002.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR002.Name = "Btn_HR002"
        Me.Btn_HR002.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR002.TabIndex = 3
        Me.Btn_HR002.Text = ">"
        Me.Btn_HR002.UseVisualStyleBackColor = True
        '
        'Btn_HR003
        '
        Me.Btn_HR003.Location = New System.Drawing.Point(107, 27)
        Me.Btn_HR003.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR003.Name = "Btn_HR003"
        Me.Btn_HR003.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR003.TabIndex = 4
        Me.Btn_HR003.Text = ">>"
        Me.Btn_HR003.UseVisualStyleBackColor = True
        '
        'Panel164
        '
        Me.Panel164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel164.Controls.Add(Me.Label361)
        Me.Panel164.Controls.Add(Me.Label362)
        Me.Panel164.Location = New System.Drawing.Point(2, 51)
        Me.Panel164.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(142, 23)
        Me.Panel164.TabIndex = 135
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(96, 3)
        Me.Label361.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(39, 15)
        Me.Label361.TabIndex = 128
        Me.Label361.Text = "(mm)"
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Location = New System.Drawing.Point(3, 4)
        Me.Label362.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(62, 15)
        Me.Label362.TabIndex = 3
        Me.Label362.Text = "有効高さ"
        '
        'Panel165
        '
        Me.Panel165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel165.Controls.Add(Me.Label363)
        Me.Panel165.Controls.Add(Me.Label364)
        Me.Panel165.Location = New System.Drawing.Point(2, 73)
        Me.Panel165.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(142, 23)
        Me.Panel165.TabIndex = 136
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(96, 3)
        Me.Label363.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(39, 15)
        Me.Label363.TabIndex = 128
        Me.Label363.Text = "(mm)"
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(3, 4)
        Me.Label364.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(62, 15)
        Me.Label364.TabIndex = 3
        Me.Label364.Text = "鉄筋径１"
        '
        'Panel166
        '
        Me.Panel166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel166.Controls.Add(Me.Label365)
        Me.Panel166.Controls.Add(Me.Label366)
        Me.Panel166.Location = New System.Drawing.Point(2, 95)
        Me.Panel166.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(142, 23)
        Me.Panel166.TabIndex = 138
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(96, 3)
        Me.Label365.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(32, 15)
        Me.Label365.TabIndex = 128
        Me.Label365.Text = "(本)"
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Location = New System.Drawing.Point(3, 4)
        Me.Label366.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(77, 15)
        Me.Label366.TabIndex = 3
        Me.Label366.Text = "鉄筋本数１"
        '
        'Panel167
        '
        Me.Panel167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel167.Controls.Add(Me.Label367)
        Me.Panel167.Controls.Add(Me.Label368)
        Me.Panel167.Location = New System.Drawing.Point(2, 117)
        Me.Panel167.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Size = New System.Drawing.Size(142, 23)
        Me.Panel167.TabIndex = 139
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(96, 3)
        Me.Label367.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(39, 15)
        Me.Label367.TabIndex = 128
        Me.Label367.Text = "(mm)"
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(3, 4)
        Me.Label368.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(62, 15)
        Me.Label368.TabIndex = 3
        Me.Label368.Text = "鉄筋径２"
        '
        'Panel168
        '
        Me.Panel168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel168.Controls.Add(Me.Label369)
        Me.Panel168.Controls.Add(Me.Label370)
        Me.Panel168.Location = New System.Drawing.Point(2, 205)
        Me.Panel168.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(142, 23)
        Me.Panel168.TabIndex = 152
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Location = New System.Drawing.Point(96, 3)
        Me.Label369.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(39, 15)
        Me.Label369.TabIndex = 128
        Me.Label369.Text = "(mm)"
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label370.Location = New System.Drawing.Point(3, 5)
        Me.Label370.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(97, 12)
        Me.Label370.TabIndex = 3
        Me.Label370.Text = "せん断補強鉄筋径"
        '
        'Panel169
        '
        Me.Panel169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel169.Controls.Add(Me.Label371)
        Me.Panel169.Controls.Add(Me.Label372)
        Me.Panel169.Location = New System.Drawing.Point(2, 139)
        Me.Panel169.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(142, 23)
        Me.Panel169.TabIndex = 140
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Location = New System.Drawing.Point(96, 3)
        Me.Label371.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(32, 15)
        Me.Label371.TabIndex = 128
        Me.Label371.Text = "(本)"
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Location = New System.Drawing.Point(3, 4)
        Me.Label372.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(77, 15)
        Me.Label372.TabIndex = 3
        Me.Label372.Text = "鉄筋本数２"
        '
        'Panel170
        '
        Me.Panel170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel170.Controls.Add(Me.Label373)
        Me.Panel170.Controls.Add(Me.Label374)
        Me.Panel170.Location = New System.Drawing.Point(2, 183)
        Me.Panel170.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(142, 23)
        Me.Panel170.TabIndex = 143
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Location = New System.Drawing.Point(96, 3)
        Me.Label373.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(32, 15)
        Me.Label373.TabIndex = 128
        Me.Label373.Text = "(本)"
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Location = New System.Drawing.Point(3, 4)
        Me.Label374.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(77, 15)
        Me.Label374.TabIndex = 3
        Me.Label374.Text = "鉄筋本数３"
        '
        'Panel171
        '
        Me.Panel171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel171.Controls.Add(Me.Label375)
        Me.Panel171.Controls.Add(Me.Label376)
        Me.Panel171.Location = New System.Drawing.Point(2, 161)
        Me.Panel171.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Size = New System.Drawing.Size(142, 23)
        Me.Panel171.TabIndex = 142
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Location = New System.Drawing.Point(96, 3)
        Me.Label375.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(39, 15)
        Me.Label375.TabIndex = 128
        Me.Label375.Text = "(mm)"
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Location = New System.Drawing.Point(3, 4)
        Me.Label376.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(62, 15)
        Me.Label376.TabIndex = 3
        Me.Label376.Text = "鉄筋径３"
        '
        'Tab_P001
        '
        Me.Tab_P001.Controls.Add(Me.Gpb_gm013)
        Me.Tab_P001.Controls.Add(Me.Gpb_gm012)
        Me.Tab_P001.Controls.Add(Me.Gpb_gm011)
        Me.Tab_P001.Controls.Add(Me.Gpb_gm010)
        Me.Tab_P001.Controls.Add(Me.Panel389)
        Me.Tab_P001.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P001.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P001.Name = "Tab_P001"
        Me.Tab_P001.Size = New System.Drawing.Size(936, 568)
        Me.Tab_P001.TabIndex = 1
        Me.Tab_P001.Text = "連結桁完成時"
        Me.Tab_P001.UseVisualStyleBackColor = True
        '
        'Gpb_gm013
        '
        Me.Gpb_gm013.Controls.Add(Me.Panel172)
        Me.Gpb_gm013.Controls.Add(Me.Panel344)
        Me.Gpb_gm013.Location = New System.Drawing.Point(615, 4)
        Me.Gpb_gm013.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm013.Name = "Gpb_gm013"
        Me.Gpb_gm013.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm013.Size = New System.Drawing.Size(317, 240)
        Me.Gpb_gm013.TabIndex = 188
        Me.Gpb_gm013.TabStop = False
        Me.Gpb_gm013.Text = "疲労限界状態の検討"
        '
        'Panel172
        '
        Me.Panel172.Controls.Add(Me.GridofGnk_Uk107)
        Me.Panel172.Controls.Add(Me.Panel173)
        Me.Panel172.Controls.Add(Me.Panel174)
        Me.Panel172.Controls.Add(Me.Panel175)
        Me.Panel172.Controls.Add(Me.Panel176)
        Me.Panel172.Controls.Add(Me.Panel177)
        Me.Panel172.Location = New System.Drawing.Point(2, 16)
        Me.Panel172.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel172.Name = "Panel172"
        Me.Panel172.Size = New System.Drawing.Size(313, 109)
        Me.Panel172.TabIndex = 169
        '
        'GridofGnk_Uk107
        '
        Me.GridofGnk_Uk107.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk107.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk107.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Uk107.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Uk107.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk107.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk107.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk107.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk107.AEC_EnterFlg = False
        Me.GridofGnk_Uk107.AEC_GridName = ""
        Me.GridofGnk_Uk107.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk107.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk107.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk107.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk107.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk107.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk107.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk107.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk107.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk107.AEC_LineNoFlag = False
        Me.GridofGnk_Uk107.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk107.AEC_RowCount = 0
        Me.GridofGnk_Uk107.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk107.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk107.AllowUserToAddRows = False
        Me.GridofGnk_Uk107.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk107.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk107.AllowUserToResizeRows = False
        Me.GridofGnk_Uk107.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk107.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofGnk_Uk107.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk107.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofGnk_Uk107.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Uk107.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk107.Name = "GridofGnk_Uk107"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk107.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofGnk_Uk107.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk107.RowTemplate.Height = 18
        Me.GridofGnk_Uk107.ShowCellToolTips = False
        Me.GridofGnk_Uk107.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Uk107.StandardTab = True
        Me.GridofGnk_Uk107.TabIndex = 168
        '
        'Panel173
        '
        Me.Panel173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel173.Controls.Add(Me.Label377)
        Me.Panel173.Controls.Add(Me.Label378)
        Me.Panel173.Controls.Add(Me.Label379)
        Me.Panel173.Controls.Add(Me.Label380)
        Me.Panel173.Controls.Add(Me.Label381)
        Me.Panel173.Location = New System.Drawing.Point(2, 84)
        Me.Panel173.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Size = New System.Drawing.Size(148, 21)
        Me.Panel173.TabIndex = 173
        '
        'Label377
        '
        Me.Label377.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label377.Location = New System.Drawing.Point(118, 8)
        Me.Label377.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(7, 11)
        Me.Label377.TabIndex = 166
        Me.Label377.Text = "b"
        '
        'Label378
        '
        Me.Label378.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label378.Location = New System.Drawing.Point(78, 8)
        Me.Label378.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(20, 11)
        Me.Label378.TabIndex = 159
        Me.Label378.Text = "crd"
        '
        'Label379
        '
        Me.Label379.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label379.Location = New System.Drawing.Point(42, 8)
        Me.Label379.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(14, 11)
        Me.Label379.TabIndex = 158
        Me.Label379.Text = "rd"
        '
        'Label380
        '
        Me.Label380.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label380.Location = New System.Drawing.Point(13, 8)
        Me.Label380.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(7, 11)
        Me.Label380.TabIndex = 157
        Me.Label380.Text = "i"
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Location = New System.Drawing.Point(0, 1)
        Me.Label381.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(136, 15)
        Me.Label381.TabIndex = 3
        Me.Label381.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel174
        '
        Me.Panel174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel174.Controls.Add(Me.Label382)
        Me.Panel174.Controls.Add(Me.Label383)
        Me.Panel174.Location = New System.Drawing.Point(2, 64)
        Me.Panel174.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Size = New System.Drawing.Size(148, 21)
        Me.Panel174.TabIndex = 172
        '
        'Label382
        '
        Me.Label382.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label382.Location = New System.Drawing.Point(118, 8)
        Me.Label382.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(27, 11)
        Me.Label382.TabIndex = 157
        Me.Label382.Text = "crd"
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Location = New System.Drawing.Point(15, 2)
        Me.Label383.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(107, 15)
        Me.Label383.TabIndex = 3
        Me.Label383.Text = "設計疲労強度 f"
        '
        'Panel175
        '
        Me.Panel175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel175.Controls.Add(Me.Label384)
        Me.Panel175.Controls.Add(Me.Label385)
        Me.Panel175.Controls.Add(Me.Label386)
        Me.Panel175.Controls.Add(Me.Label646)
        Me.Panel175.Controls.Add(Me.Label647)
        Me.Panel175.Location = New System.Drawing.Point(2, 44)
        Me.Panel175.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel175.Name = "Panel175"
        Me.Panel175.Size = New System.Drawing.Size(148, 21)
        Me.Panel175.TabIndex = 171
        '
        'Label384
        '
        Me.Label384.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label384.Location = New System.Drawing.Point(118, 8)
        Me.Label384.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(7, 11)
        Me.Label384.TabIndex = 166
        Me.Label384.Text = "b"
        '
        'Label385
        '
        Me.Label385.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label385.Location = New System.Drawing.Point(78, 8)
        Me.Label385.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(20, 11)
        Me.Label385.TabIndex = 159
        Me.Label385.Text = "srd"
        '
        'Label386
        '
        Me.Label386.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label386.Location = New System.Drawing.Point(42, 8)
        Me.Label386.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(14, 11)
        Me.Label386.TabIndex = 158
        Me.Label386.Text = "rd"
        '
        'Label646
        '
        Me.Label646.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label646.Location = New System.Drawing.Point(13, 8)
        Me.Label646.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(7, 11)
        Me.Label646.TabIndex = 157
        Me.Label646.Text = "i"
        '
        'Label647
        '
        Me.Label647.AutoSize = True
        Me.Label647.Location = New System.Drawing.Point(0, 1)
        Me.Label647.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(136, 15)
        Me.Label647.TabIndex = 3
        Me.Label647.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel176
        '
        Me.Panel176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel176.Controls.Add(Me.Label648)
        Me.Panel176.Controls.Add(Me.Label649)
        Me.Panel176.Location = New System.Drawing.Point(2, 24)
        Me.Panel176.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Size = New System.Drawing.Size(148, 21)
        Me.Panel176.TabIndex = 170
        '
        'Label648
        '
        Me.Label648.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label648.Location = New System.Drawing.Point(118, 8)
        Me.Label648.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(20, 11)
        Me.Label648.TabIndex = 157
        Me.Label648.Text = "srd"
        '
        'Label649
        '
        Me.Label649.AutoSize = True
        Me.Label649.Location = New System.Drawing.Point(15, 2)
        Me.Label649.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(107, 15)
        Me.Label649.TabIndex = 3
        Me.Label649.Text = "設計疲労強度 f"
        '
        'Panel177
        '
        Me.Panel177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel177.Controls.Add(Me.Label650)
        Me.Panel177.Location = New System.Drawing.Point(2, 2)
        Me.Panel177.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel177.Name = "Panel177"
        Me.Panel177.Size = New System.Drawing.Size(148, 23)
        Me.Panel177.TabIndex = 169
        '
        'Label650
        '
        Me.Label650.AutoSize = True
        Me.Label650.Location = New System.Drawing.Point(41, 3)
        Me.Label650.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(76, 15)
        Me.Label650.TabIndex = 3
        Me.Label650.Text = "曲げの検討"
        '
        'Panel344
        '
        Me.Panel344.Controls.Add(Me.GridofGnk_Uk108)
        Me.Panel344.Controls.Add(Me.Panel345)
        Me.Panel344.Controls.Add(Me.Panel346)
        Me.Panel344.Controls.Add(Me.Panel347)
        Me.Panel344.Controls.Add(Me.Panel348)
        Me.Panel344.Controls.Add(Me.Panel349)
        Me.Panel344.Location = New System.Drawing.Point(2, 127)
        Me.Panel344.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel344.Name = "Panel344"
        Me.Panel344.Size = New System.Drawing.Size(313, 109)
        Me.Panel344.TabIndex = 170
        '
        'GridofGnk_Uk108
        '
        Me.GridofGnk_Uk108.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk108.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk108.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Uk108.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Uk108.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk108.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk108.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk108.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk108.AEC_EnterFlg = False
        Me.GridofGnk_Uk108.AEC_GridName = ""
        Me.GridofGnk_Uk108.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk108.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk108.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk108.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk108.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk108.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk108.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk108.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk108.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk108.AEC_LineNoFlag = False
        Me.GridofGnk_Uk108.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk108.AEC_RowCount = 0
        Me.GridofGnk_Uk108.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk108.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk108.AllowUserToAddRows = False
        Me.GridofGnk_Uk108.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk108.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk108.AllowUserToResizeRows = False
        Me.GridofGnk_Uk108.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk108.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.GridofGnk_Uk108.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk108.DefaultCellStyle = DataGridViewCellStyle14
        Me.GridofGnk_Uk108.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Uk108.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk108.Name = "GridofGnk_Uk108"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk108.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.GridofGnk_Uk108.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk108.RowTemplate.Height = 18
        Me.GridofGnk_Uk108.ShowCellToolTips = False
        Me.GridofGnk_Uk108.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Uk108.StandardTab = True
        Me.GridofGnk_Uk108.TabIndex = 169
        '
        'Panel345
        '
        Me.Panel345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel345.Controls.Add(Me.Label651)
        Me.Panel345.Controls.Add(Me.Label652)
        Me.Panel345.Controls.Add(Me.Label653)
        Me.Panel345.Controls.Add(Me.Label654)
        Me.Panel345.Controls.Add(Me.Label655)
        Me.Panel345.Location = New System.Drawing.Point(2, 84)
        Me.Panel345.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel345.Name = "Panel345"
        Me.Panel345.Size = New System.Drawing.Size(148, 21)
        Me.Panel345.TabIndex = 174
        '
        'Label651
        '
        Me.Label651.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label651.Location = New System.Drawing.Point(126, 8)
        Me.Label651.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(7, 11)
        Me.Label651.TabIndex = 166
        Me.Label651.Text = "b"
        '
        'Label652
        '
        Me.Label652.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label652.Location = New System.Drawing.Point(84, 8)
        Me.Label652.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(20, 11)
        Me.Label652.TabIndex = 159
        Me.Label652.Text = "srd"
        '
        'Label653
        '
        Me.Label653.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label653.Location = New System.Drawing.Point(42, 8)
        Me.Label653.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(21, 11)
        Me.Label653.TabIndex = 158
        Me.Label653.Text = "wrd"
        '
        'Label654
        '
        Me.Label654.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label654.Location = New System.Drawing.Point(13, 8)
        Me.Label654.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(7, 11)
        Me.Label654.TabIndex = 157
        Me.Label654.Text = "i"
        '
        'Label655
        '
        Me.Label655.AutoSize = True
        Me.Label655.Location = New System.Drawing.Point(0, 1)
        Me.Label655.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(144, 15)
        Me.Label655.TabIndex = 3
        Me.Label655.Text = "γ ・σ    /(f'    /γ )"
        '
        'Panel346
        '
        Me.Panel346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel346.Controls.Add(Me.Label656)
        Me.Panel346.Controls.Add(Me.Label657)
        Me.Panel346.Location = New System.Drawing.Point(2, 64)
        Me.Panel346.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel346.Name = "Panel346"
        Me.Panel346.Size = New System.Drawing.Size(148, 21)
        Me.Panel346.TabIndex = 173
        '
        'Label656
        '
        Me.Label656.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label656.Location = New System.Drawing.Point(118, 8)
        Me.Label656.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(25, 11)
        Me.Label656.TabIndex = 157
        Me.Label656.Text = "srd"
        '
        'Label657
        '
        Me.Label657.AutoSize = True
        Me.Label657.Location = New System.Drawing.Point(15, 2)
        Me.Label657.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(110, 15)
        Me.Label657.TabIndex = 3
        Me.Label657.Text = "設計疲労強度 f'"
        '
        'Panel347
        '
        Me.Panel347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel347.Controls.Add(Me.Label658)
        Me.Panel347.Controls.Add(Me.Label659)
        Me.Panel347.Controls.Add(Me.Label660)
        Me.Panel347.Controls.Add(Me.Label661)
        Me.Panel347.Controls.Add(Me.Label662)
        Me.Panel347.Location = New System.Drawing.Point(2, 44)
        Me.Panel347.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel347.Name = "Panel347"
        Me.Panel347.Size = New System.Drawing.Size(148, 21)
        Me.Panel347.TabIndex = 172
        '
        'Label658
        '
        Me.Label658.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label658.Location = New System.Drawing.Point(120, 8)
        Me.Label658.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(7, 11)
        Me.Label658.TabIndex = 166
        Me.Label658.Text = "b"
        '
        'Label659
        '
        Me.Label659.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label659.Location = New System.Drawing.Point(78, 8)
        Me.Label659.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(20, 11)
        Me.Label659.TabIndex = 159
        Me.Label659.Text = "rcd"
        '
        'Label660
        '
        Me.Label660.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label660.Location = New System.Drawing.Point(40, 8)
        Me.Label660.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(14, 11)
        Me.Label660.TabIndex = 158
        Me.Label660.Text = "rd"
        '
        'Label661
        '
        Me.Label661.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label661.Location = New System.Drawing.Point(13, 8)
        Me.Label661.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(7, 11)
        Me.Label661.TabIndex = 157
        Me.Label661.Text = "i"
        '
        'Label662
        '
        Me.Label662.AutoSize = True
        Me.Label662.Location = New System.Drawing.Point(0, 1)
        Me.Label662.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(139, 15)
        Me.Label662.TabIndex = 3
        Me.Label662.Text = "γ ・V   /(V     /γ )"
        '
        'Panel348
        '
        Me.Panel348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel348.Controls.Add(Me.Label663)
        Me.Panel348.Controls.Add(Me.Label664)
        Me.Panel348.Location = New System.Drawing.Point(2, 24)
        Me.Panel348.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel348.Name = "Panel348"
        Me.Panel348.Size = New System.Drawing.Size(148, 21)
        Me.Panel348.TabIndex = 171
        '
        'Label663
        '
        Me.Label663.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label663.Location = New System.Drawing.Point(118, 8)
        Me.Label663.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(20, 11)
        Me.Label663.TabIndex = 157
        Me.Label663.Text = "rcd"
        '
        'Label664
        '
        Me.Label664.AutoSize = True
        Me.Label664.Location = New System.Drawing.Point(2, 2)
        Me.Label664.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(121, 15)
        Me.Label664.TabIndex = 3
        Me.Label664.Text = "設計せん断耐力 V"
        '
        'Panel349
        '
        Me.Panel349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel349.Controls.Add(Me.Label665)
        Me.Panel349.Location = New System.Drawing.Point(2, 2)
        Me.Panel349.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel349.Name = "Panel349"
        Me.Panel349.Size = New System.Drawing.Size(148, 23)
        Me.Panel349.TabIndex = 170
        '
        'Label665
        '
        Me.Label665.AutoSize = True
        Me.Label665.Location = New System.Drawing.Point(33, 3)
        Me.Label665.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(89, 15)
        Me.Label665.TabIndex = 3
        Me.Label665.Text = "せん断の検討"
        '
        'Gpb_gm012
        '
        Me.Gpb_gm012.Controls.Add(Me.Panel350)
        Me.Gpb_gm012.Controls.Add(Me.Pnl_Cl001)
        Me.Gpb_gm012.Controls.Add(Me.Panel356)
        Me.Gpb_gm012.Location = New System.Drawing.Point(326, 243)
        Me.Gpb_gm012.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm012.Name = "Gpb_gm012"
        Me.Gpb_gm012.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm012.Size = New System.Drawing.Size(605, 320)
        Me.Gpb_gm012.TabIndex = 187
        Me.Gpb_gm012.TabStop = False
        Me.Gpb_gm012.Text = "性能の経時変化の検討"
        '
        'Panel350
        '
        Me.Panel350.Controls.Add(Me.GridofGnk_Uk106)
        Me.Panel350.Controls.Add(Me.Panel358)
        Me.Panel350.Controls.Add(Me.Panel359)
        Me.Panel350.Controls.Add(Me.Panel360)
        Me.Panel350.Controls.Add(Me.Panel357)
        Me.Panel350.Controls.Add(Me.Lbl_Hr001)
        Me.Panel350.Controls.Add(Me.Lbl_Cn001)
        Me.Panel350.Location = New System.Drawing.Point(2, 105)
        Me.Panel350.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel350.Name = "Panel350"
        Me.Panel350.Size = New System.Drawing.Size(211, 129)
        Me.Panel350.TabIndex = 175
        '
        'GridofGnk_Uk106
        '
        Me.GridofGnk_Uk106.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Uk106.AEC_Cell_EditFlg = True
        Me.GridofGnk_Uk106.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Uk106.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Uk106.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Uk106.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Uk106.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Uk106.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Uk106.AEC_EnterFlg = False
        Me.GridofGnk_Uk106.AEC_GridName = ""
        Me.GridofGnk_Uk106.AEC_Gyo_CFlg = False
        Me.GridofGnk_Uk106.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Uk106.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Uk106.AEC_HelpMsgFlag = False
        Me.GridofGnk_Uk106.Aec_Img_Click_Flg = True
        Me.GridofGnk_Uk106.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Uk106.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Uk106.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Uk106.AEC_LineMenuFlag = False
        Me.GridofGnk_Uk106.AEC_LineNoFlag = False
        Me.GridofGnk_Uk106.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Uk106.AEC_RowCount = 0
        Me.GridofGnk_Uk106.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk106.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk106.AllowUserToAddRows = False
        Me.GridofGnk_Uk106.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk106.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk106.AllowUserToResizeRows = False
        Me.GridofGnk_Uk106.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk106.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.GridofGnk_Uk106.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk106.DefaultCellStyle = DataGridViewCellStyle17
        Me.GridofGnk_Uk106.Location = New System.Drawing.Point(128, 24)
        Me.GridofGnk_Uk106.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk106.Name = "GridofGnk_Uk106"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk106.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.GridofGnk_Uk106.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk106.RowTemplate.Height = 18
        Me.GridofGnk_Uk106.ShowCellToolTips = False
        Me.GridofGnk_Uk106.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Uk106.StandardTab = True
        Me.GridofGnk_Uk106.TabIndex = 181
    End Sub

End Class

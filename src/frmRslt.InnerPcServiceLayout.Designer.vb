Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim DataGridViewCellStyle1077 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1078 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1079 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1080 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1081 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1082 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1083 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1084 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1085 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1086 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1087 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1088 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1089 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1090 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1091 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1092 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1093 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1094 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1095 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1096 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1097 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1098 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1099 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label417.Text = "V"
        Me.Panel191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel191.Controls.Add(Me.Label418)
        Me.Panel191.Controls.Add(Me.Label419)
        Me.Panel191.Controls.Add(Me.Label420)
        Me.Panel191.Location = New System.Drawing.Point(2, 44)
        Me.Panel191.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel191.Name = "Panel191"
        Me.Panel191.Size = New System.Drawing.Size(150, 21)
        Me.Panel191.TabIndex = 170
        '
        'Label418
        '
        Me.Label418.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label418.Location = New System.Drawing.Point(81, 8)
        Me.Label418.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(21, 11)
        Me.Label418.TabIndex = 157
        Me.Label418.Text = "cd"
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Location = New System.Drawing.Point(112, 1)
        Me.Label419.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(34, 15)
        Me.Label419.TabIndex = 129
        Me.Label419.Text = "(kN)"
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.Location = New System.Drawing.Point(67, 2)
        Me.Label420.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(16, 15)
        Me.Label420.TabIndex = 3
        Me.Label420.Text = "V"
        '
        'Panel192
        '
        Me.Panel192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel192.Controls.Add(Me.Label421)
        Me.Panel192.Controls.Add(Me.Label422)
        Me.Panel192.Controls.Add(Me.Label423)
        Me.Panel192.Location = New System.Drawing.Point(2, 24)
        Me.Panel192.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel192.Name = "Panel192"
        Me.Panel192.Size = New System.Drawing.Size(150, 21)
        Me.Panel192.TabIndex = 169
        '
        'Label421
        '
        Me.Label421.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label421.Location = New System.Drawing.Point(81, 8)
        Me.Label421.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(11, 11)
        Me.Label421.TabIndex = 157
        Me.Label421.Text = "d"
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.Location = New System.Drawing.Point(112, 1)
        Me.Label422.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(34, 15)
        Me.Label422.TabIndex = 129
        Me.Label422.Text = "(kN)"
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.Location = New System.Drawing.Point(2, 2)
        Me.Label423.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(81, 15)
        Me.Label423.TabIndex = 3
        Me.Label423.Text = "設計用値 V"
        '
        'Panel193
        '
        Me.Panel193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel193.Controls.Add(Me.Label424)
        Me.Panel193.Location = New System.Drawing.Point(2, 2)
        Me.Panel193.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel193.Name = "Panel193"
        Me.Panel193.Size = New System.Drawing.Size(150, 23)
        Me.Panel193.TabIndex = 168
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Location = New System.Drawing.Point(32, 3)
        Me.Label424.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(89, 15)
        Me.Label424.TabIndex = 3
        Me.Label424.Text = "せん断の検討"
        '
        'Tab_P021
        '
        Me.Tab_P021.Controls.Add(Me.Gpb_gm211)
        Me.Tab_P021.Controls.Add(Me.Panel225)
        Me.Tab_P021.Controls.Add(Me.Gpb_gm212)
        Me.Tab_P021.Controls.Add(Me.Gpb_gm213)
        Me.Tab_P021.Controls.Add(Me.Gpb_gm210)
        Me.Tab_P021.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P021.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P021.Name = "Tab_P021"
        Me.Tab_P021.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P021.Size = New System.Drawing.Size(936, 568)
        Me.Tab_P021.TabIndex = 1
        Me.Tab_P021.Text = "中桁(PC)"
        Me.Tab_P021.UseVisualStyleBackColor = True
        '
        'Gpb_gm211
        '
        Me.Gpb_gm211.Controls.Add(Me.Panel234)
        Me.Gpb_gm211.Controls.Add(Me.Panel260)
        Me.Gpb_gm211.Controls.Add(Me.Panel264)
        Me.Gpb_gm211.Location = New System.Drawing.Point(326, 4)
        Me.Gpb_gm211.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm211.Name = "Gpb_gm211"
        Me.Gpb_gm211.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm211.Size = New System.Drawing.Size(605, 235)
        Me.Gpb_gm211.TabIndex = 187
        Me.Gpb_gm211.TabStop = False
        Me.Gpb_gm211.Text = "使用限界状態の検討"
        '
        'Panel234
        '
        Me.Panel234.Controls.Add(Me.GridofGnk_Sk105)
        Me.Panel234.Controls.Add(Me.Label472)
        Me.Panel234.Controls.Add(Me.Label473)
        Me.Panel234.Controls.Add(Me.Label474)
        Me.Panel234.Controls.Add(Me.Label475)
        Me.Panel234.Controls.Add(Me.Label516)
        Me.Panel234.Controls.Add(Me.Label517)
        Me.Panel234.Controls.Add(Me.Panel197)
        Me.Panel234.Controls.Add(Me.GridofGnk_Sk106)
        Me.Panel234.Location = New System.Drawing.Point(4, 123)
        Me.Panel234.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel234.Name = "Panel234"
        Me.Panel234.Size = New System.Drawing.Size(561, 108)
        Me.Panel234.TabIndex = 165
        '
        'GridofGnk_Sk105
        '
        Me.GridofGnk_Sk105.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk105.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk105.AEC_Cell_MAX_Value = 0R
        Me.GridofGnk_Sk105.AEC_Cell_MIN_Value = 0R
        Me.GridofGnk_Sk105.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk105.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk105.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk105.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk105.AEC_EnterFlg = False
        Me.GridofGnk_Sk105.AEC_GridName = ""
        Me.GridofGnk_Sk105.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk105.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk105.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk105.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk105.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk105.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk105.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk105.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk105.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk105.AEC_LineNoFlag = False
        Me.GridofGnk_Sk105.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk105.AEC_RowCount = 0
        Me.GridofGnk_Sk105.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk105.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk105.AllowUserToAddRows = False
        Me.GridofGnk_Sk105.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk105.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk105.AllowUserToResizeRows = False
        Me.GridofGnk_Sk105.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1077.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1077.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1077.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1077.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1077.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1077.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1077.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk105.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1077
        Me.GridofGnk_Sk105.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1078.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1078.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1078.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1078.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1078.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1078.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1078.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk105.DefaultCellStyle = DataGridViewCellStyle1078
        Me.GridofGnk_Sk105.Location = New System.Drawing.Point(200, 22)
        Me.GridofGnk_Sk105.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk105.Name = "GridofGnk_Sk105"
        DataGridViewCellStyle1079.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1079.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1079.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1079.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1079.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1079.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1079.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk105.RowHeadersDefaultCellStyle = DataGridViewCellStyle1079
        Me.GridofGnk_Sk105.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk105.RowTemplate.Height = 18
        Me.GridofGnk_Sk105.ShowCellToolTips = False
        Me.GridofGnk_Sk105.Size = New System.Drawing.Size(161, 83)
        Me.GridofGnk_Sk105.StandardTab = True
        Me.GridofGnk_Sk105.TabIndex = 163
        '
        'Label472
        '
        Me.Label472.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label472.Location = New System.Drawing.Point(2, 2)
        Me.Label472.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(72, 103)
        Me.Label472.TabIndex = 172
        Me.Label472.Text = "変動荷重作用時"
        Me.Label472.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label473
        '
        Me.Label473.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label473.Location = New System.Drawing.Point(360, 2)
        Me.Label473.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(161, 21)
        Me.Label473.TabIndex = 171
        Me.Label473.Text = "M-"
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label474
        '
        Me.Label474.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label474.Location = New System.Drawing.Point(200, 2)
        Me.Label474.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(161, 21)
        Me.Label474.TabIndex = 166
        Me.Label474.Text = "M+"
        Me.Label474.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label475
        '
        Me.Label475.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label475.Location = New System.Drawing.Point(73, 84)
        Me.Label475.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(128, 21)
        Me.Label475.TabIndex = 167
        Me.Label475.Text = "曲げ応力度の合計"
        Me.Label475.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label516
        '
        Me.Label516.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label516.Location = New System.Drawing.Point(73, 64)
        Me.Label516.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(128, 21)
        Me.Label516.TabIndex = 168
        Me.Label516.Text = "変動荷重の合計"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label517
        '
        Me.Label517.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label517.Location = New System.Drawing.Point(73, 44)
        Me.Label517.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(128, 21)
        Me.Label517.TabIndex = 169
        Me.Label517.Text = "永久荷重の合計"
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel197
        '
        Me.Panel197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel197.Controls.Add(Me.Label518)
        Me.Panel197.Location = New System.Drawing.Point(73, 2)
        Me.Panel197.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel197.Name = "Panel197"
        Me.Panel197.Size = New System.Drawing.Size(128, 43)
        Me.Panel197.TabIndex = 170
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Location = New System.Drawing.Point(11, 4)
        Me.Label518.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(70, 15)
        Me.Label518.TabIndex = 3
        Me.Label518.Text = "コンクリート"
        '
        'GridofGnk_Sk106
        '
        Me.GridofGnk_Sk106.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk106.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk106.AEC_Cell_MAX_Value = 0R
        Me.GridofGnk_Sk106.AEC_Cell_MIN_Value = 0R
        Me.GridofGnk_Sk106.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk106.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk106.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk106.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk106.AEC_EnterFlg = False
        Me.GridofGnk_Sk106.AEC_GridName = ""
        Me.GridofGnk_Sk106.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk106.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk106.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk106.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk106.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk106.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk106.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk106.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk106.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk106.AEC_LineNoFlag = False
        Me.GridofGnk_Sk106.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk106.AEC_RowCount = 0
        Me.GridofGnk_Sk106.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk106.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk106.AllowUserToAddRows = False
        Me.GridofGnk_Sk106.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk106.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk106.AllowUserToResizeRows = False
        Me.GridofGnk_Sk106.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1080.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1080.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1080.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1080.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1080.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1080.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1080.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk106.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1080
        Me.GridofGnk_Sk106.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1081.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1081.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1081.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1081.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1081.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1081.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1081.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk106.DefaultCellStyle = DataGridViewCellStyle1081
        Me.GridofGnk_Sk106.Location = New System.Drawing.Point(360, 22)
        Me.GridofGnk_Sk106.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk106.Name = "GridofGnk_Sk106"
        DataGridViewCellStyle1082.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1082.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1082.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1082.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1082.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1082.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1082.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk106.RowHeadersDefaultCellStyle = DataGridViewCellStyle1082
        Me.GridofGnk_Sk106.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk106.RowTemplate.Height = 18
        Me.GridofGnk_Sk106.ShowCellToolTips = False
        Me.GridofGnk_Sk106.Size = New System.Drawing.Size(161, 83)
        Me.GridofGnk_Sk106.StandardTab = True
        Me.GridofGnk_Sk106.TabIndex = 163
        '
        'Panel260
        '
        Me.Panel260.Controls.Add(Me.GridofGnk_Sk104)
        Me.Panel260.Controls.Add(Me.GridofGnk_Sk103)
        Me.Panel260.Controls.Add(Me.Label467)
        Me.Panel260.Controls.Add(Me.Label468)
        Me.Panel260.Controls.Add(Me.Label469)
        Me.Panel260.Controls.Add(Me.Label471)
        Me.Panel260.Controls.Add(Me.Label519)
        Me.Panel260.Controls.Add(Me.Panel196)
        Me.Panel260.Controls.Add(Me.Label521)
        Me.Panel260.Location = New System.Drawing.Point(4, 16)
        Me.Panel260.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel260.Name = "Panel260"
        Me.Panel260.Size = New System.Drawing.Size(374, 107)
        Me.Panel260.TabIndex = 165
        '
        'GridofGnk_Sk104
        '
        Me.GridofGnk_Sk104.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk104.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk104.AEC_Cell_MAX_Value = 0R
        Me.GridofGnk_Sk104.AEC_Cell_MIN_Value = 0R
        Me.GridofGnk_Sk104.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk104.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk104.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk104.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk104.AEC_EnterFlg = False
        Me.GridofGnk_Sk104.AEC_GridName = ""
        Me.GridofGnk_Sk104.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk104.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk104.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk104.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk104.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk104.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk104.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk104.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk104.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk104.AEC_LineNoFlag = False
        Me.GridofGnk_Sk104.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk104.AEC_RowCount = 0
        Me.GridofGnk_Sk104.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk104.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk104.AllowUserToAddRows = False
        Me.GridofGnk_Sk104.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk104.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk104.AllowUserToResizeRows = False
        Me.GridofGnk_Sk104.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1083.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1083.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1083.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1083.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1083.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1083.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1083.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk104.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1083
        Me.GridofGnk_Sk104.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1084.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1084.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1084.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1084.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1084.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1084.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1084.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk104.DefaultCellStyle = DataGridViewCellStyle1084
        Me.GridofGnk_Sk104.Location = New System.Drawing.Point(279, 64)
        Me.GridofGnk_Sk104.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk104.Name = "GridofGnk_Sk104"
        DataGridViewCellStyle1085.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1085.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1085.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1085.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1085.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1085.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1085.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk104.RowHeadersDefaultCellStyle = DataGridViewCellStyle1085
        Me.GridofGnk_Sk104.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk104.RowTemplate.Height = 18
        Me.GridofGnk_Sk104.ShowCellToolTips = False
        Me.GridofGnk_Sk104.Size = New System.Drawing.Size(81, 41)
        Me.GridofGnk_Sk104.StandardTab = True
        Me.GridofGnk_Sk104.TabIndex = 163
        '
        'GridofGnk_Sk103
        '
        Me.GridofGnk_Sk103.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk103.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk103.AEC_Cell_MAX_Value = 0R
        Me.GridofGnk_Sk103.AEC_Cell_MIN_Value = 0R
        Me.GridofGnk_Sk103.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk103.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk103.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk103.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk103.AEC_EnterFlg = False
        Me.GridofGnk_Sk103.AEC_GridName = ""
        Me.GridofGnk_Sk103.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk103.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk103.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk103.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk103.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk103.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk103.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk103.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk103.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk103.AEC_LineNoFlag = False
        Me.GridofGnk_Sk103.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk103.AEC_RowCount = 0
        Me.GridofGnk_Sk103.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk103.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk103.AllowUserToAddRows = False
        Me.GridofGnk_Sk103.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk103.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk103.AllowUserToResizeRows = False
        Me.GridofGnk_Sk103.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1086.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1086.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1086.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1086.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1086.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1086.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1086.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk103.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1086
        Me.GridofGnk_Sk103.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1087.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1087.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1087.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1087.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1087.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1087.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1087.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk103.DefaultCellStyle = DataGridViewCellStyle1087
        Me.GridofGnk_Sk103.Location = New System.Drawing.Point(199, 2)
        Me.GridofGnk_Sk103.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk103.Name = "GridofGnk_Sk103"
        DataGridViewCellStyle1088.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1088.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1088.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1088.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1088.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1088.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1088.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk103.RowHeadersDefaultCellStyle = DataGridViewCellStyle1088
        Me.GridofGnk_Sk103.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk103.RowTemplate.Height = 18
        Me.GridofGnk_Sk103.ShowCellToolTips = False
        Me.GridofGnk_Sk103.Size = New System.Drawing.Size(161, 63)
        Me.GridofGnk_Sk103.StandardTab = True
        Me.GridofGnk_Sk103.TabIndex = 163
        '
        'Label467
        '
        Me.Label467.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label467.Location = New System.Drawing.Point(2, 2)
        Me.Label467.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(72, 103)
        Me.Label467.TabIndex = 173
        Me.Label467.Text = "永続荷重作用時"
        Me.Label467.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label468
        '
        Me.Label468.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label468.Location = New System.Drawing.Point(131, 84)
        Me.Label468.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(149, 21)
        Me.Label468.TabIndex = 167
        Me.Label468.Text = "引張応力度限界値"
        Me.Label468.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label469
        '
        Me.Label469.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label469.Location = New System.Drawing.Point(131, 64)
        Me.Label469.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(149, 21)
        Me.Label469.TabIndex = 168
        Me.Label469.Text = "各増分の合計"
        Me.Label469.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label471
        '
        Me.Label471.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label471.Location = New System.Drawing.Point(73, 24)
        Me.Label471.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(128, 21)
        Me.Label471.TabIndex = 169
        Me.Label471.Text = "各自重の合計"
        Me.Label471.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label519
        '
        Me.Label519.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label519.Location = New System.Drawing.Point(73, 44)
        Me.Label519.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(128, 21)
        Me.Label519.TabIndex = 170
        Me.Label519.Text = "0.4・f'ck/γc"
        Me.Label519.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel196
        '
        Me.Panel196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel196.Controls.Add(Me.Label520)
        Me.Panel196.Location = New System.Drawing.Point(73, 2)
        Me.Panel196.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel196.Name = "Panel196"
        Me.Panel196.Size = New System.Drawing.Size(128, 23)
        Me.Panel196.TabIndex = 172
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.Location = New System.Drawing.Point(11, 4)
        Me.Label520.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(70, 15)
        Me.Label520.TabIndex = 3
        Me.Label520.Text = "コンクリート"
        '
        'Label521
        '
        Me.Label521.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label521.Location = New System.Drawing.Point(73, 64)
        Me.Label521.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(59, 41)
        Me.Label521.TabIndex = 171
        Me.Label521.Text = "PC鋼材"
        Me.Label521.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel264
        '
        Me.Panel264.Controls.Add(Me.GridofGnk_Sk107)
        Me.Panel264.Controls.Add(Me.Label512)
        Me.Panel264.Controls.Add(Me.Label513)
        Me.Panel264.Controls.Add(Me.Panel201)
        Me.Panel264.Controls.Add(Me.Label515)
        Me.Panel264.Location = New System.Drawing.Point(386, 23)
        Me.Panel264.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel264.Name = "Panel264"
        Me.Panel264.Size = New System.Drawing.Size(204, 91)
        Me.Panel264.TabIndex = 166
        '
        'GridofGnk_Sk107
        '
        Me.GridofGnk_Sk107.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk107.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk107.AEC_Cell_MAX_Value = 0R
        Me.GridofGnk_Sk107.AEC_Cell_MIN_Value = 0R
        Me.GridofGnk_Sk107.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk107.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk107.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk107.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk107.AEC_EnterFlg = False
        Me.GridofGnk_Sk107.AEC_GridName = ""
        Me.GridofGnk_Sk107.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk107.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk107.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk107.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk107.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk107.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk107.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk107.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk107.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk107.AEC_LineNoFlag = False
        Me.GridofGnk_Sk107.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk107.AEC_RowCount = 0
        Me.GridofGnk_Sk107.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk107.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk107.AllowUserToAddRows = False
        Me.GridofGnk_Sk107.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk107.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk107.AllowUserToResizeRows = False
        Me.GridofGnk_Sk107.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1089.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1089.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1089.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1089.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1089.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1089.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1089.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk107.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1089
        Me.GridofGnk_Sk107.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1090.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1090.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1090.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1090.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1090.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1090.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1090.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk107.DefaultCellStyle = DataGridViewCellStyle1090
        Me.GridofGnk_Sk107.Location = New System.Drawing.Point(121, 24)
        Me.GridofGnk_Sk107.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk107.Name = "GridofGnk_Sk107"
        DataGridViewCellStyle1091.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1091.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1091.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1091.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1091.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1091.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1091.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk107.RowHeadersDefaultCellStyle = DataGridViewCellStyle1091
        Me.GridofGnk_Sk107.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk107.RowTemplate.Height = 18
        Me.GridofGnk_Sk107.ShowCellToolTips = False
        Me.GridofGnk_Sk107.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Sk107.StandardTab = True
        Me.GridofGnk_Sk107.TabIndex = 165
        '
        'Label512
        '
        Me.Label512.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label512.Location = New System.Drawing.Point(2, 64)
        Me.Label512.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(120, 21)
        Me.Label512.TabIndex = 166
        Me.Label512.Text = "限界値"
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label513
        '
        Me.Label513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label513.Location = New System.Drawing.Point(2, 44)
        Me.Label513.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(120, 21)
        Me.Label513.TabIndex = 167
        Me.Label513.Text = "斜め引張応力度"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel201
        '
        Me.Panel201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel201.Controls.Add(Me.Label514)
        Me.Panel201.Location = New System.Drawing.Point(2, 2)
        Me.Panel201.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel201.Name = "Panel201"
        Me.Panel201.Size = New System.Drawing.Size(200, 23)
        Me.Panel201.TabIndex = 169
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.Location = New System.Drawing.Point(7, 4)
        Me.Label514.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(128, 15)
        Me.Label514.TabIndex = 3
        Me.Label514.Text = "せん断に対する検討"
        '
        'Label515
        '
        Me.Label515.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label515.Location = New System.Drawing.Point(2, 24)
        Me.Label515.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(120, 21)
        Me.Label515.TabIndex = 168
        Me.Label515.Text = "せん断応力度"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel225
        '
        Me.Panel225.Controls.Add(Me.GridofTK_Sk01)
        Me.Panel225.Controls.Add(Me.GridofTK_SkH01)
        Me.Panel225.Controls.Add(Me.Panel202)
        Me.Panel225.Controls.Add(Me.Panel203)
        Me.Panel225.Controls.Add(Me.Panel206)
        Me.Panel225.Controls.Add(Me.Cmb_EdS011)
        Me.Panel225.Controls.Add(Me.Cmb_EdS001)
        Me.Panel225.Controls.Add(Me.Txt_EdS001)
        Me.Panel225.Controls.Add(Me.Cmb_Sk001)
        Me.Panel225.Controls.Add(Me.Btn_HR210)
        Me.Panel225.Controls.Add(Me.Btn_HR211)
        Me.Panel225.Controls.Add(Me.Btn_HR212)
        Me.Panel225.Controls.Add(Me.Btn_HR213)
        Me.Panel225.Location = New System.Drawing.Point(2, 5)
        Me.Panel225.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel225.Name = "Panel225"
        Me.Panel225.Size = New System.Drawing.Size(289, 123)
        Me.Panel225.TabIndex = 186
        '
        'GridofTK_Sk01
        '
        Me.GridofTK_Sk01.AEC_Cell_Col_Flg = True
        Me.GridofTK_Sk01.AEC_Cell_EditFlg = True
        Me.GridofTK_Sk01.AEC_Cell_MAX_Value = 0R
        Me.GridofTK_Sk01.AEC_Cell_MIN_Value = 0R
        Me.GridofTK_Sk01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_Sk01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_Sk01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_Sk01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_Sk01.AEC_EnterFlg = False
        Me.GridofTK_Sk01.AEC_GridName = ""
        Me.GridofTK_Sk01.AEC_Gyo_CFlg = False
        Me.GridofTK_Sk01.AEC_Gyo_Nmax = 0
        Me.GridofTK_Sk01.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_Sk01.AEC_HelpMsgFlag = False
        Me.GridofTK_Sk01.Aec_Img_Click_Flg = True
        Me.GridofTK_Sk01.AEC_Img_Enb_Change = 0
        Me.GridofTK_Sk01.AEC_KeyCmdDelFlg = False
        Me.GridofTK_Sk01.AEC_LeaveEv_Flg = 0
        Me.GridofTK_Sk01.AEC_LineMenuFlag = False
        Me.GridofTK_Sk01.AEC_LineNoFlag = False
        Me.GridofTK_Sk01.AEC_ReadOnly_Flg = False
        Me.GridofTK_Sk01.AEC_RowCount = 0
        Me.GridofTK_Sk01.AEC_SelectCellColor_Flg = False
        Me.GridofTK_Sk01.AEC_Txt_Enb_Change = 0
        Me.GridofTK_Sk01.AllowUserToAddRows = False
        Me.GridofTK_Sk01.AllowUserToDeleteRows = False
        Me.GridofTK_Sk01.AllowUserToResizeColumns = False
        Me.GridofTK_Sk01.AllowUserToResizeRows = False
        Me.GridofTK_Sk01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1092.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1092.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1092.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1092.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1092.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1092.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1092.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Sk01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1092
        Me.GridofTK_Sk01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_Sk01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        DataGridViewCellStyle1093.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1093.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1093.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1093.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1093.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1093.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1093.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_Sk01.DefaultCellStyle = DataGridViewCellStyle1093
        Me.GridofTK_Sk01.Location = New System.Drawing.Point(143, 3)
        Me.GridofTK_Sk01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_Sk01.Name = "GridofTK_Sk01"
        DataGridViewCellStyle1094.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1094.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1094.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1094.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1094.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1094.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1094.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Sk01.RowHeadersDefaultCellStyle = DataGridViewCellStyle1094
        Me.GridofTK_Sk01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_Sk01.RowTemplate.Height = 18
        Me.GridofTK_Sk01.ShowCellToolTips = False
        Me.GridofTK_Sk01.Size = New System.Drawing.Size(144, 94)
        Me.GridofTK_Sk01.StandardTab = True
        Me.GridofTK_Sk01.TabIndex = 10
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle1095.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle1095
        Me.DataGridViewTextBoxColumn12.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle1096.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle1096
        Me.DataGridViewTextBoxColumn13.HeaderText = "Column4"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GridofTK_SkH01
        '
        Me.GridofTK_SkH01.AEC_Cell_Col_Flg = True
        Me.GridofTK_SkH01.AEC_Cell_EditFlg = True
        Me.GridofTK_SkH01.AEC_Cell_MAX_Value = 0R
        Me.GridofTK_SkH01.AEC_Cell_MIN_Value = 0R
        Me.GridofTK_SkH01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_SkH01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_SkH01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_SkH01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_SkH01.AEC_EnterFlg = False
        Me.GridofTK_SkH01.AEC_GridName = ""
        Me.GridofTK_SkH01.AEC_Gyo_CFlg = False
        Me.GridofTK_SkH01.AEC_Gyo_Nmax = 0
        Me.GridofTK_SkH01.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_SkH01.AEC_HelpMsgFlag = False
        Me.GridofTK_SkH01.Aec_Img_Click_Flg = True
        Me.GridofTK_SkH01.AEC_Img_Enb_Change = 0
        Me.GridofTK_SkH01.AEC_KeyCmdDelFlg = False
        Me.GridofTK_SkH01.AEC_LeaveEv_Flg = 0
        Me.GridofTK_SkH01.AEC_LineMenuFlag = False
        Me.GridofTK_SkH01.AEC_LineNoFlag = False
        Me.GridofTK_SkH01.AEC_ReadOnly_Flg = False
        Me.GridofTK_SkH01.AEC_RowCount = 0
        Me.GridofTK_SkH01.AEC_SelectCellColor_Flg = False
        Me.GridofTK_SkH01.AEC_Txt_Enb_Change = 0
        Me.GridofTK_SkH01.AllowUserToAddRows = False
        Me.GridofTK_SkH01.AllowUserToDeleteRows = False
        Me.GridofTK_SkH01.AllowUserToResizeColumns = False
        Me.GridofTK_SkH01.AllowUserToResizeRows = False
        Me.GridofTK_SkH01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1097.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1097.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1097.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1097.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1097.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1097.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1097.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_SkH01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1097
        Me.GridofTK_SkH01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_SkH01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11})
        DataGridViewCellStyle1098.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1098.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1098.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1098.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1098.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1098.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1098.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_SkH01.DefaultCellStyle = DataGridViewCellStyle1098
        Me.GridofTK_SkH01.Location = New System.Drawing.Point(143, 95)
        Me.GridofTK_SkH01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_SkH01.Name = "GridofTK_SkH01"
        DataGridViewCellStyle1099.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1099.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1099.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1099.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1099.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1099.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1099.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_SkH01.RowHeadersDefaultCellStyle = DataGridViewCellStyle1099
        Me.GridofTK_SkH01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_SkH01.RowTemplate.Height = 18
        Me.GridofTK_SkH01.ShowCellToolTips = False
        Me.GridofTK_SkH01.Size = New System.Drawing.Size(144, 23)
        Me.GridofTK_SkH01.StandardTab = True
        Me.GridofTK_SkH01.TabIndex = 30
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle1100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle1100
        Me.DataGridViewTextBoxColumn11.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Panel202
        '
        Me.Panel202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel202.Controls.Add(Me.Label11)
        Me.Panel202.Controls.Add(Me.Label12)
        Me.Panel202.Location = New System.Drawing.Point(2, 51)
        Me.Panel202.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel202.Name = "Panel202"
        Me.Panel202.Size = New System.Drawing.Size(142, 23)
        Me.Panel202.TabIndex = 187
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 4)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 15)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "PC鋼材"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(96, 3)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 15)
        Me.Label12.TabIndex = 128
        Me.Label12.Text = "(mm)"
        '
        'Panel203
        '
        Me.Panel203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel203.Controls.Add(Me.Label463)
        Me.Panel203.Controls.Add(Me.Label464)
        Me.Panel203.Location = New System.Drawing.Point(2, 73)
        Me.Panel203.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel203.Name = "Panel203"
        Me.Panel203.Size = New System.Drawing.Size(142, 23)
        Me.Panel203.TabIndex = 188
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Location = New System.Drawing.Point(96, 3)
        Me.Label463.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(32, 15)
        Me.Label463.TabIndex = 128
        Me.Label463.Text = "(本)"
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Location = New System.Drawing.Point(3, 4)
        Me.Label464.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(67, 15)
        Me.Label464.TabIndex = 3
        Me.Label464.Text = "使用本数"
        '
        'Panel206
        '
        Me.Panel206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel206.Controls.Add(Me.Label465)
        Me.Panel206.Controls.Add(Me.Label466)
        Me.Panel206.Location = New System.Drawing.Point(2, 95)
        Me.Panel206.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel206.Name = "Panel206"
        Me.Panel206.Size = New System.Drawing.Size(142, 23)
        Me.Panel206.TabIndex = 186
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.Location = New System.Drawing.Point(96, 3)
        Me.Label465.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(39, 15)
        Me.Label465.TabIndex = 128
        Me.Label465.Text = "(mm)"
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label466.Location = New System.Drawing.Point(3, 5)
        Me.Label466.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(97, 12)
        Me.Label466.TabIndex = 3
        Me.Label466.Text = "せん断補強鉄筋径"
        '
        'Cmb_EdS011
        '
        Me.Cmb_EdS011.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdS011.FormattingEnabled = True
        Me.Cmb_EdS011.ItemHeight = 16
        Me.Cmb_EdS011.Location = New System.Drawing.Point(186, 78)
        Me.Cmb_EdS011.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdS011.Name = "Cmb_EdS011"
        Me.Cmb_EdS011.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdS011.TabIndex = 183
        '
        'Cmb_EdS001
        '
        Me.Cmb_EdS001.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdS001.FormattingEnabled = True
        Me.Cmb_EdS001.ItemHeight = 16
        Me.Cmb_EdS001.Location = New System.Drawing.Point(186, 53)
        Me.Cmb_EdS001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdS001.Name = "Cmb_EdS001"
        Me.Cmb_EdS001.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdS001.TabIndex = 30
        '
        'Txt_EdS001
        '
        Me.Txt_EdS001.Location = New System.Drawing.Point(186, 27)
        Me.Txt_EdS001.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_EdS001.Name = "Txt_EdS001"
        Me.Txt_EdS001.Size = New System.Drawing.Size(88, 22)
        Me.Txt_EdS001.TabIndex = 182
        '
        'Cmb_Sk001
        '
        Me.Cmb_Sk001.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Sk001.FormattingEnabled = True
        Me.Cmb_Sk001.Location = New System.Drawing.Point(3, 4)
        Me.Cmb_Sk001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_Sk001.Name = "Cmb_Sk001"
        Me.Cmb_Sk001.Size = New System.Drawing.Size(139, 23)
        Me.Cmb_Sk001.TabIndex = 0
        '
        'Btn_HR210
        '
        Me.Btn_HR210.Location = New System.Drawing.Point(2, 27)
        Me.Btn_HR210.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR210.Name = "Btn_HR210"
        Me.Btn_HR210.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR210.TabIndex = 1
        Me.Btn_HR210.Text = "<<"
        Me.Btn_HR210.UseVisualStyleBackColor = True
        '
        'Btn_HR211
        '
        Me.Btn_HR211.Location = New System.Drawing.Point(37, 27)
        Me.Btn_HR211.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR211.Name = "Btn_HR211"
        Me.Btn_HR211.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR211.TabIndex = 2
        Me.Btn_HR211.Text = "<"
        Me.Btn_HR211.UseVisualStyleBackColor = True
        '
        'Btn_HR212
        '
        Me.Btn_HR212.Location = New System.Drawing.Point(72, 27)
        Me.Btn_HR212.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR212.Name = "Btn_HR212"
        Me.Btn_HR212.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR212.TabIndex = 3
        Me.Btn_HR212.Text = ">"
        Me.Btn_HR212.UseVisualStyleBackColor = True
        '
        'Btn_HR213
        '
        Me.Btn_HR213.Location = New System.Drawing.Point(107, 27)
        Me.Btn_HR213.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR213.Name = "Btn_HR213"
        Me.Btn_HR213.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR213.TabIndex = 4
        Me.Btn_HR213.Text = ">>"
        Me.Btn_HR213.UseVisualStyleBackColor = True
        '
        'Gpb_gm212
        '
        Me.Gpb_gm212.Controls.Add(Me.Panel236)
        Me.Gpb_gm212.Controls.Add(Me.Pnl_Cl021)
        Me.Gpb_gm212.Controls.Add(Me.Panel242)
        Me.Gpb_gm212.Location = New System.Drawing.Point(326, 243)
        Me.Gpb_gm212.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm212.Name = "Gpb_gm212"
        Me.Gpb_gm212.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm212.Size = New System.Drawing.Size(605, 320)
        Me.Gpb_gm212.TabIndex = 185
        Me.Gpb_gm212.TabStop = False
        Me.Gpb_gm212.Text = "性能の経時変化の検討"
        '
        'Panel236
        '
        Me.Panel236.Controls.Add(Me.GridofGnk_Sk109)
        Me.Panel236.Controls.Add(Me.Panel243)
        Me.Panel236.Controls.Add(Me.Panel244)
        Me.Panel236.Controls.Add(Me.Panel245)
        Me.Panel236.Controls.Add(Me.Panel246)
        Me.Panel236.Controls.Add(Me.Lbl_Hr021)
        Me.Panel236.Controls.Add(Me.Lbl_Cn021)
        Me.Panel236.Location = New System.Drawing.Point(2, 105)
    End Sub
End Class

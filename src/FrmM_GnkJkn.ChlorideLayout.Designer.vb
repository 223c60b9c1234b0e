Partial Class FrmM_GnkJkn
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofSdn_SHK.DefaultCellStyle = DataGridViewCellStyle1
        Me.GridofSdn_SHK.Location = New System.Drawing.Point(121, 1)
        Me.GridofSdn_SHK.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofSdn_SHK.Name = "GridofSdn_SHK"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofSdn_SHK.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GridofSdn_SHK.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofSdn_SHK.RowTemplate.Height = 18
        Me.GridofSdn_SHK.ShowCellToolTips = False
        Me.GridofSdn_SHK.Size = New System.Drawing.Size(62, 274)
        Me.GridofSdn_SHK.TabIndex = 0
        '
        'Label545
        '
        Me.Label545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label545.Location = New System.Drawing.Point(2, 2)
        Me.Label545.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(61, 42)
        Me.Label545.TabIndex = 0
        Me.Label545.Text = "載荷重"
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label350
        '
        Me.Label350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label350.Location = New System.Drawing.Point(62, 232)
        Me.Label350.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(60, 22)
        Me.Label350.TabIndex = 32
        Me.Label350.Text = "No.03"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label542
        '
        Me.Label542.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label542.Location = New System.Drawing.Point(62, 2)
        Me.Label542.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(60, 21)
        Me.Label542.TabIndex = 0
        Me.Label542.Text = "常時"
        Me.Label542.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label303
        '
        Me.Label303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label303.Location = New System.Drawing.Point(62, 211)
        Me.Label303.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(60, 22)
        Me.Label303.TabIndex = 28
        Me.Label303.Text = "No.02"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label543
        '
        Me.Label543.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label543.Location = New System.Drawing.Point(62, 22)
        Me.Label543.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(60, 22)
        Me.Label543.TabIndex = 0
        Me.Label543.Text = "地震時"
        Me.Label543.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label304
        '
        Me.Label304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label304.Location = New System.Drawing.Point(62, 190)
        Me.Label304.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(60, 22)
        Me.Label304.TabIndex = 29
        Me.Label304.Text = "No.01"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label544
        '
        Me.Label544.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label544.Location = New System.Drawing.Point(2, 43)
        Me.Label544.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(120, 22)
        Me.Label544.TabIndex = 0
        Me.Label544.Text = "牽引力"
        Me.Label544.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label348
        '
        Me.Label348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label348.Location = New System.Drawing.Point(2, 190)
        Me.Label348.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(61, 85)
        Me.Label348.TabIndex = 30
        Me.Label348.Text = "作用力"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label286
        '
        Me.Label286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label286.Location = New System.Drawing.Point(2, 64)
        Me.Label286.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(120, 22)
        Me.Label286.TabIndex = 21
        Me.Label286.Text = "接岸力"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label290
        '
        Me.Label290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label290.Location = New System.Drawing.Point(62, 169)
        Me.Label290.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(60, 22)
        Me.Label290.TabIndex = 25
        Me.Label290.Text = "地震時"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label287
        '
        Me.Label287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label287.Location = New System.Drawing.Point(2, 85)
        Me.Label287.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(120, 22)
        Me.Label287.TabIndex = 22
        Me.Label287.Text = "地震力"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label295
        '
        Me.Label295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label295.Location = New System.Drawing.Point(62, 148)
        Me.Label295.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(60, 22)
        Me.Label295.TabIndex = 26
        Me.Label295.Text = "常時"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label289
        '
        Me.Label289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label289.Location = New System.Drawing.Point(2, 106)
        Me.Label289.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(120, 22)
        Me.Label289.TabIndex = 23
        Me.Label289.Text = "風荷重"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label301
        '
        Me.Label301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label301.Location = New System.Drawing.Point(2, 148)
        Me.Label301.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(61, 43)
        Me.Label301.TabIndex = 27
        Me.Label301.Text = "クレーン"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label288
        '
        Me.Label288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label288.Location = New System.Drawing.Point(2, 127)
        Me.Label288.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(120, 22)
        Me.Label288.TabIndex = 24
        Me.Label288.Text = "車両荷重"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bt_Help1102
        '
        Me.Bt_Help1102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help1102.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help1102.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help1102.Name = "Bt_Help1102"
        Me.Bt_Help1102.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help1102.TabIndex = 20
        Me.Bt_Help1102.Text = "ヘルプ"
        Me.Bt_Help1102.UseVisualStyleBackColor = True
        '
        'Gpb_gm1149
        '
        Me.Gpb_gm1149.Controls.Add(Me.GroupBox1)
        Me.Gpb_gm1149.Controls.Add(Me.Txt_gm1339)
        Me.Gpb_gm1149.Controls.Add(Me.Label406)
        Me.Gpb_gm1149.Controls.Add(Me.Label407)
        Me.Gpb_gm1149.Location = New System.Drawing.Point(5, 158)
        Me.Gpb_gm1149.Name = "Gpb_gm1149"
        Me.Gpb_gm1149.Size = New System.Drawing.Size(286, 139)
        Me.Gpb_gm1149.TabIndex = 30
        Me.Gpb_gm1149.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_gm1342)
        Me.GroupBox1.Controls.Add(Me.Label405)
        Me.GroupBox1.Controls.Add(Me.Txt_gm1341)
        Me.GroupBox1.Controls.Add(Me.Label403)
        Me.GroupBox1.Controls.Add(Me.Txt_gm1340)
        Me.GroupBox1.Controls.Add(Me.Label402)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(276, 93)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "制限係数"
        '
        'Txt_gm1342
        '
        Me.Txt_gm1342.Location = New System.Drawing.Point(192, 65)
        Me.Txt_gm1342.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1342.Name = "Txt_gm1342"
        Me.Txt_gm1342.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1342.TabIndex = 3
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Location = New System.Drawing.Point(5, 18)
        Me.Label405.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(131, 15)
        Me.Label405.TabIndex = 29
        Me.Label405.Text = "PC鋼材引張応力度"
        '
        'Txt_gm1341
        '
        Me.Txt_gm1341.Location = New System.Drawing.Point(192, 40)
        Me.Txt_gm1341.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1341.Name = "Txt_gm1341"
        Me.Txt_gm1341.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1341.TabIndex = 2
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(5, 45)
        Me.Label403.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(158, 15)
        Me.Label403.TabIndex = 32
        Me.Label403.Text = "PC鋼材斜め引張応力度"
        '
        'Txt_gm1340
        '
        Me.Txt_gm1340.Location = New System.Drawing.Point(192, 15)
        Me.Txt_gm1340.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1340.Name = "Txt_gm1340"
        Me.Txt_gm1340.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1340.TabIndex = 1
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Location = New System.Drawing.Point(5, 68)
        Me.Label402.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(184, 15)
        Me.Label402.TabIndex = 34
        Me.Label402.Text = "コンクリートの曲げ圧縮応力度"
        '
        'Txt_gm1339
        '
        Me.Txt_gm1339.Location = New System.Drawing.Point(197, 16)
        Me.Txt_gm1339.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1339.Name = "Txt_gm1339"
        Me.Txt_gm1339.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1339.TabIndex = 0
        '
        'Label406
        '
        Me.Label406.Location = New System.Drawing.Point(124, 19)
        Me.Label406.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(67, 15)
        Me.Label406.TabIndex = 35
        Me.Label406.Text = "(N/mm²)"
        '
        'Label407
        '
        Me.Label407.Location = New System.Drawing.Point(9, 9)
        Me.Label407.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(121, 30)
        Me.Label407.TabIndex = 27
        Me.Label407.Text = "鉄筋応力度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "増加量の制限値"
        '
        'Tab_P113
        '
        Me.Tab_P113.Controls.Add(Me.Bt_Help1103)
        Me.Tab_P113.Controls.Add(Me.Gpb_gm1115)
        Me.Tab_P113.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P113.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P113.Name = "Tab_P113"
        Me.Tab_P113.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P113.TabIndex = 3
        Me.Tab_P113.Text = "塩化物イオン濃度"
        Me.Tab_P113.UseVisualStyleBackColor = True
        '
        'Bt_Help1103
        '
        Me.Bt_Help1103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help1103.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help1103.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help1103.Name = "Bt_Help1103"
        Me.Bt_Help1103.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help1103.TabIndex = 40
        Me.Bt_Help1103.Text = "ヘルプ"
        Me.Bt_Help1103.UseVisualStyleBackColor = True
        '
        'Gpb_gm1115
        '
        Me.Gpb_gm1115.Controls.Add(Me.Gpb_gm1122)
        Me.Gpb_gm1115.Controls.Add(Me.Gpb_gm1135)
        Me.Gpb_gm1115.Controls.Add(Me.Gpb_gm1128)
        Me.Gpb_gm1115.Controls.Add(Me.Gpb_gm1126)
        Me.Gpb_gm1115.Controls.Add(Me.Gpb_gm1127)
        Me.Gpb_gm1115.Controls.Add(Me.Panel76)
        Me.Gpb_gm1115.Controls.Add(Me.Gpb_gm1118)
        Me.Gpb_gm1115.Controls.Add(Me.Gpb_gm1117)
        Me.Gpb_gm1115.Controls.Add(Me.Gpb_gm1116)
        Me.Gpb_gm1115.Location = New System.Drawing.Point(4, 21)
        Me.Gpb_gm1115.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1115.Name = "Gpb_gm1115"
        Me.Gpb_gm1115.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1115.Size = New System.Drawing.Size(1023, 508)
        Me.Gpb_gm1115.TabIndex = 0
        Me.Gpb_gm1115.TabStop = False
        Me.Gpb_gm1115.Text = "塩化物イオン濃度の侵入による鉄筋腐食"
        '
        'Gpb_gm1122
        '
        Me.Gpb_gm1122.Controls.Add(Me.Gpb_gm1125)
        Me.Gpb_gm1122.Controls.Add(Me.Gpb_gm1124)
        Me.Gpb_gm1122.Controls.Add(Me.Gpb_gm1123)
        Me.Gpb_gm1122.Location = New System.Drawing.Point(269, 13)
        Me.Gpb_gm1122.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1122.Name = "Gpb_gm1122"
        Me.Gpb_gm1122.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1122.Size = New System.Drawing.Size(653, 94)
        Me.Gpb_gm1122.TabIndex = 1
        Me.Gpb_gm1122.TabStop = False
        Me.Gpb_gm1122.Text = "使用するコンクリート"
        '
        'Gpb_gm1125
        '
        Me.Gpb_gm1125.Controls.Add(Me.Opt_gm1011)
        Me.Gpb_gm1125.Controls.Add(Me.Opt_gm1010)
        Me.Gpb_gm1125.Location = New System.Drawing.Point(433, 19)
        Me.Gpb_gm1125.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1125.Name = "Gpb_gm1125"
        Me.Gpb_gm1125.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1125.Size = New System.Drawing.Size(211, 70)
        Me.Gpb_gm1125.TabIndex = 2
        Me.Gpb_gm1125.TabStop = False
        Me.Gpb_gm1125.Text = "連結部"
        '
        'Opt_gm1011
        '
        Me.Opt_gm1011.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1011.Location = New System.Drawing.Point(15, 39)
        Me.Opt_gm1011.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1011.Name = "Opt_gm1011"
        Me.Opt_gm1011.Size = New System.Drawing.Size(180, 24)
        Me.Opt_gm1011.TabIndex = 1
        Me.Opt_gm1011.TabStop = True
        Me.Opt_gm1011.Text = "高炉セメント・シリカフューム"
        Me.Opt_gm1011.UseVisualStyleBackColor = True
        '
        'Opt_gm1010
        '
        Me.Opt_gm1010.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1010.Location = New System.Drawing.Point(15, 16)
        Me.Opt_gm1010.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1010.Name = "Opt_gm1010"
        Me.Opt_gm1010.Size = New System.Drawing.Size(180, 24)
        Me.Opt_gm1010.TabIndex = 0
        Me.Opt_gm1010.TabStop = True
        Me.Opt_gm1010.Text = "普通ポルトランドセメント"
        Me.Opt_gm1010.UseVisualStyleBackColor = True
        '
        'Gpb_gm1124
        '
        Me.Gpb_gm1124.Controls.Add(Me.Opt_gm1009)
        Me.Gpb_gm1124.Controls.Add(Me.Opt_gm1008)
        Me.Gpb_gm1124.Location = New System.Drawing.Point(220, 18)
        Me.Gpb_gm1124.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1124.Name = "Gpb_gm1124"
        Me.Gpb_gm1124.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1124.Size = New System.Drawing.Size(211, 70)
        Me.Gpb_gm1124.TabIndex = 1
        Me.Gpb_gm1124.TabStop = False
        Me.Gpb_gm1124.Text = "主桁"
        '
        'Opt_gm1009
        '
        Me.Opt_gm1009.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1009.Location = New System.Drawing.Point(15, 39)
        Me.Opt_gm1009.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1009.Name = "Opt_gm1009"
        Me.Opt_gm1009.Size = New System.Drawing.Size(180, 24)
        Me.Opt_gm1009.TabIndex = 1
        Me.Opt_gm1009.TabStop = True
        Me.Opt_gm1009.Text = "高炉セメント・シリカフューム"
        Me.Opt_gm1009.UseVisualStyleBackColor = True
        '
        'Opt_gm1008
        '
        Me.Opt_gm1008.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1008.Location = New System.Drawing.Point(15, 16)
        Me.Opt_gm1008.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1008.Name = "Opt_gm1008"
        Me.Opt_gm1008.Size = New System.Drawing.Size(180, 24)
        Me.Opt_gm1008.TabIndex = 0
        Me.Opt_gm1008.TabStop = True
        Me.Opt_gm1008.Text = "普通ポルトランドセメント"
        Me.Opt_gm1008.UseVisualStyleBackColor = True
        '
        'Gpb_gm1123
        '
        Me.Gpb_gm1123.Controls.Add(Me.Opt_gm1007)
        Me.Gpb_gm1123.Controls.Add(Me.Opt_gm1006)
        Me.Gpb_gm1123.Location = New System.Drawing.Point(7, 18)
        Me.Gpb_gm1123.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1123.Name = "Gpb_gm1123"
        Me.Gpb_gm1123.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1123.Size = New System.Drawing.Size(211, 70)
        Me.Gpb_gm1123.TabIndex = 0
        Me.Gpb_gm1123.TabStop = False
        Me.Gpb_gm1123.Text = "受梁"
        '
        'Opt_gm1007
        '
        Me.Opt_gm1007.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1007.Location = New System.Drawing.Point(15, 39)
        Me.Opt_gm1007.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1007.Name = "Opt_gm1007"
        Me.Opt_gm1007.Size = New System.Drawing.Size(180, 24)
        Me.Opt_gm1007.TabIndex = 1
        Me.Opt_gm1007.TabStop = True
        Me.Opt_gm1007.Text = "高炉セメント・シリカフューム"
        Me.Opt_gm1007.UseVisualStyleBackColor = True
        '
        'Opt_gm1006
        '
        Me.Opt_gm1006.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1006.Location = New System.Drawing.Point(15, 16)
        Me.Opt_gm1006.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1006.Name = "Opt_gm1006"
        Me.Opt_gm1006.Size = New System.Drawing.Size(180, 24)
        Me.Opt_gm1006.TabIndex = 0
        Me.Opt_gm1006.TabStop = True
        Me.Opt_gm1006.Text = "普通ポルトランドセメント"
        Me.Opt_gm1006.UseVisualStyleBackColor = True
        '
        'Gpb_gm1135
        '
        Me.Gpb_gm1135.Controls.Add(Me.Panel126)
        Me.Gpb_gm1135.Location = New System.Drawing.Point(4, 26)
        Me.Gpb_gm1135.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1135.Name = "Gpb_gm1135"
        Me.Gpb_gm1135.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1135.Size = New System.Drawing.Size(252, 75)
        Me.Gpb_gm1135.TabIndex = 0
        Me.Gpb_gm1135.TabStop = False
        Me.Gpb_gm1135.Text = "水セメント比(%)"
        '
        'Panel126
        '
        Me.Panel126.Controls.Add(Me.Label25)
        Me.Panel126.Controls.Add(Me.Label26)
        Me.Panel126.Controls.Add(Me.Label524)
        Me.Panel126.Controls.Add(Me.Txt_gm1052)
        Me.Panel126.Controls.Add(Me.Txt_gm1053)
        Me.Panel126.Controls.Add(Me.Txt_gm1051)
        Me.Panel126.Location = New System.Drawing.Point(2, 18)
        Me.Panel126.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(264, 50)
        Me.Panel126.TabIndex = 8
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(177, 5)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 15)
        Me.Label25.TabIndex = 67
        Me.Label25.Text = "連結部"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(97, 5)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(37, 15)
        Me.Label26.TabIndex = 66
        Me.Label26.Text = "主桁"
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Location = New System.Drawing.Point(15, 5)
        Me.Label524.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(37, 15)
        Me.Label524.TabIndex = 65
        Me.Label524.Text = "受梁"
        '
        'Txt_gm1052
        '
        Me.Txt_gm1052.Location = New System.Drawing.Point(84, 24)
        Me.Txt_gm1052.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1052.Name = "Txt_gm1052"
        Me.Txt_gm1052.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1052.TabIndex = 1
        '
        'Txt_gm1053
        '
        Me.Txt_gm1053.Location = New System.Drawing.Point(165, 24)
        Me.Txt_gm1053.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1053.Name = "Txt_gm1053"
        Me.Txt_gm1053.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1053.TabIndex = 2
        '
        'Txt_gm1051
        '
        Me.Txt_gm1051.Location = New System.Drawing.Point(3, 24)
        Me.Txt_gm1051.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1051.Name = "Txt_gm1051"
        Me.Txt_gm1051.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1051.TabIndex = 0
        '
        'Gpb_gm1128
        '
        Me.Gpb_gm1128.Controls.Add(Me.Txt_gm1046)
        Me.Gpb_gm1128.Controls.Add(Me.Txt_gm1047)
        Me.Gpb_gm1128.Controls.Add(Me.Txt_gm1045)
        Me.Gpb_gm1128.Controls.Add(Me.Label408)
        Me.Gpb_gm1128.Controls.Add(Me.Txt_gm1044)
        Me.Gpb_gm1128.Controls.Add(Me.Label410)
        Me.Gpb_gm1128.Controls.Add(Me.Label411)
        Me.Gpb_gm1128.Controls.Add(Me.Label413)
        Me.Gpb_gm1128.Controls.Add(Me.Txt_gm1043)
        Me.Gpb_gm1128.Controls.Add(Me.Label414)
        Me.Gpb_gm1128.Controls.Add(Me.Label415)
        Me.Gpb_gm1128.Controls.Add(Me.Txt_gm1042)
        Me.Gpb_gm1128.Location = New System.Drawing.Point(269, 425)
        Me.Gpb_gm1128.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1128.Name = "Gpb_gm1128"
        Me.Gpb_gm1128.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1128.Size = New System.Drawing.Size(653, 74)
        Me.Gpb_gm1128.TabIndex = 7
        Me.Gpb_gm1128.TabStop = False
        Me.Gpb_gm1128.Text = "ポリマー含浸ｺﾝｸﾘｰﾄ埋設型枠"
        '
        'Txt_gm1046
        '
        Me.Txt_gm1046.Location = New System.Drawing.Point(480, 39)
        Me.Txt_gm1046.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1046.Name = "Txt_gm1046"
        Me.Txt_gm1046.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1046.TabIndex = 4
        '
        'Txt_gm1047
        '
        Me.Txt_gm1047.Location = New System.Drawing.Point(562, 39)
        Me.Txt_gm1047.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1047.Name = "Txt_gm1047"
        Me.Txt_gm1047.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1047.TabIndex = 5
        '
        'Txt_gm1045
        '
        Me.Txt_gm1045.Location = New System.Drawing.Point(398, 39)
        Me.Txt_gm1045.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1045.Name = "Txt_gm1045"
        Me.Txt_gm1045.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1045.TabIndex = 3
        '
        'Label408
        '
        Me.Label408.Location = New System.Drawing.Point(336, 20)
        Me.Label408.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(44, 15)
        Me.Label408.TabIndex = 62
        Me.Label408.Text = "(mm)"
        '
        'Txt_gm1044
        '
        Me.Txt_gm1044.Location = New System.Drawing.Point(562, 14)
        Me.Txt_gm1044.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1044.Name = "Txt_gm1044"
        Me.Txt_gm1044.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1044.TabIndex = 2
        '
        'Label410
        '
        Me.Label410.Location = New System.Drawing.Point(45, 19)
        Me.Label410.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(156, 15)
        Me.Label410.TabIndex = 61
        Me.Label410.Text = "埋設型枠の厚さ"
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Location = New System.Drawing.Point(20, 20)
        Me.Label411.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(31, 15)
        Me.Label411.TabIndex = 60
        Me.Label411.Text = "cF："
        '
        'Label413
        '
        Me.Label413.Location = New System.Drawing.Point(334, 45)
        Me.Label413.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(59, 16)
        Me.Label413.TabIndex = 59
        Me.Label413.Text = "(cm²/y)"
        '
        'Txt_gm1043
        '
        Me.Txt_gm1043.Location = New System.Drawing.Point(480, 14)
        Me.Txt_gm1043.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1043.Name = "Txt_gm1043"
        Me.Txt_gm1043.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1043.TabIndex = 1
        '
        'Label414
        '
        Me.Label414.Location = New System.Drawing.Point(45, 37)
        Me.Label414.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(280, 30)
        Me.Label414.TabIndex = 57
        Me.Label414.Text = "埋設型枠内への塩化物イオンの侵入を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拡散現象とみなした場合の拡散係数"
        '
        'Label415
        '
        Me.Label415.Location = New System.Drawing.Point(11, 43)
        Me.Label415.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(59, 19)
        Me.Label415.TabIndex = 56
        Me.Label415.Text = "DFd："
        '
        'Txt_gm1042
        '
        Me.Txt_gm1042.Location = New System.Drawing.Point(398, 14)
        Me.Txt_gm1042.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1042.Name = "Txt_gm1042"
        Me.Txt_gm1042.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1042.TabIndex = 0
        '
        'Gpb_gm1126
        '
        Me.Gpb_gm1126.Controls.Add(Me.Txt_gm1057)
        Me.Gpb_gm1126.Controls.Add(Me.Txt_gm1059)
        Me.Gpb_gm1126.Controls.Add(Me.Txt_gm1058)
        Me.Gpb_gm1126.Controls.Add(Me.Label537)
        Me.Gpb_gm1126.Controls.Add(Me.Label588)
        Me.Gpb_gm1126.Controls.Add(Me.Txt_gm1021)
        Me.Gpb_gm1126.Controls.Add(Me.Label409)
        Me.Gpb_gm1126.Controls.Add(Me.Label486)
        Me.Gpb_gm1126.Controls.Add(Me.Label487)
        Me.Gpb_gm1126.Controls.Add(Me.Txt_gm1023)
        Me.Gpb_gm1126.Controls.Add(Me.Txt_gm1026)
        Me.Gpb_gm1126.Controls.Add(Me.Txt_gm1020)
        Me.Gpb_gm1126.Controls.Add(Me.Txt_gm1022)
        Me.Gpb_gm1126.Controls.Add(Me.Txt_gm1025)
        Me.Gpb_gm1126.Controls.Add(Me.Txt_gm1019)
        Me.Gpb_gm1126.Controls.Add(Me.Label679)
        Me.Gpb_gm1126.Controls.Add(Me.Label651)
        Me.Gpb_gm1126.Controls.Add(Me.Txt_gm1024)
        Me.Gpb_gm1126.Controls.Add(Me.Txt_gm1018)
        Me.Gpb_gm1126.Controls.Add(Me.Gpb_gm1134)
        Me.Gpb_gm1126.Controls.Add(Me.Label562)
        Me.Gpb_gm1126.Controls.Add(Me.Label563)
        Me.Gpb_gm1126.Controls.Add(Me.Label564)
        Me.Gpb_gm1126.Controls.Add(Me.Label565)
        Me.Gpb_gm1126.Controls.Add(Me.Label579)
        Me.Gpb_gm1126.Location = New System.Drawing.Point(269, 103)
        Me.Gpb_gm1126.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1126.Name = "Gpb_gm1126"
        Me.Gpb_gm1126.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1126.Size = New System.Drawing.Size(653, 243)
        Me.Gpb_gm1126.TabIndex = 3
        Me.Gpb_gm1126.TabStop = False
        '
        'Txt_gm1057
        '
        Me.Txt_gm1057.Location = New System.Drawing.Point(398, 81)
        Me.Txt_gm1057.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1057.Name = "Txt_gm1057"
        Me.Txt_gm1057.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1057.TabIndex = 6
        '
        'Txt_gm1059
        '
        Me.Txt_gm1059.Location = New System.Drawing.Point(562, 81)
        Me.Txt_gm1059.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1059.Name = "Txt_gm1059"
        Me.Txt_gm1059.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1059.TabIndex = 8
        '
        'Txt_gm1058
        '
        Me.Txt_gm1058.Location = New System.Drawing.Point(480, 81)
        Me.Txt_gm1058.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1058.Name = "Txt_gm1058"
        Me.Txt_gm1058.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1058.TabIndex = 7
        '
        'Label537
        '
        Me.Label537.Location = New System.Drawing.Point(333, 85)
        Me.Label537.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(64, 16)
        Me.Label537.TabIndex = 70
        Me.Label537.Text = "(kg/m³)"
        '
        'Label588
        '
        Me.Label588.Location = New System.Drawing.Point(28, 81)
        Me.Label588.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(188, 19)
        Me.Label588.TabIndex = 68
        Me.Label588.Text = "Ci：初期塩化物イオン濃度"
        '
        'Txt_gm1021
        '
        Me.Txt_gm1021.Location = New System.Drawing.Point(398, 56)
        Me.Txt_gm1021.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1021.Name = "Txt_gm1021"
        Me.Txt_gm1021.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1021.TabIndex = 3
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Location = New System.Drawing.Point(574, 12)
        Me.Label409.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(52, 15)
        Me.Label409.TabIndex = 64
        Me.Label409.Text = "連結部"
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Location = New System.Drawing.Point(500, 12)
        Me.Label486.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(37, 15)
        Me.Label486.TabIndex = 63
        Me.Label486.Text = "主桁"
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Location = New System.Drawing.Point(417, 12)
        Me.Label487.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(37, 15)
        Me.Label487.TabIndex = 62
        Me.Label487.Text = "受梁"
        '
        'Txt_gm1023
        '
        Me.Txt_gm1023.Location = New System.Drawing.Point(562, 56)
        Me.Txt_gm1023.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1023.Name = "Txt_gm1023"
        Me.Txt_gm1023.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1023.TabIndex = 5
        '
        'Txt_gm1026
        '
        Me.Txt_gm1026.Location = New System.Drawing.Point(562, 106)
        Me.Txt_gm1026.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1026.Name = "Txt_gm1026"
        Me.Txt_gm1026.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1026.TabIndex = 11
        '
        'Txt_gm1020
        '
        Me.Txt_gm1020.Location = New System.Drawing.Point(562, 31)
        Me.Txt_gm1020.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1020.Name = "Txt_gm1020"
        Me.Txt_gm1020.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1020.TabIndex = 2
        '
        'Txt_gm1022
        '
        Me.Txt_gm1022.Location = New System.Drawing.Point(480, 56)
        Me.Txt_gm1022.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1022.Name = "Txt_gm1022"
        Me.Txt_gm1022.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1022.TabIndex = 4
        '
        'Txt_gm1025
        '
        Me.Txt_gm1025.Location = New System.Drawing.Point(480, 106)
        Me.Txt_gm1025.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1025.Name = "Txt_gm1025"
        Me.Txt_gm1025.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1025.TabIndex = 10
        '
        'Txt_gm1019
        '
        Me.Txt_gm1019.Location = New System.Drawing.Point(480, 31)
        Me.Txt_gm1019.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1019.Name = "Txt_gm1019"
        Me.Txt_gm1019.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1019.TabIndex = 1
        '
        'Label679
        '
        Me.Label679.Location = New System.Drawing.Point(333, 110)
        Me.Label679.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(59, 16)
        Me.Label679.TabIndex = 55
        Me.Label679.Text = "(cm²/y)"
        '
        'Label651
        '
        Me.Label651.Location = New System.Drawing.Point(333, 60)
        Me.Label651.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(64, 16)
        Me.Label651.TabIndex = 51
        Me.Label651.Text = "(kg/m³)"
        '
        'Txt_gm1024
        '
        Me.Txt_gm1024.Location = New System.Drawing.Point(398, 106)
        Me.Txt_gm1024.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1024.Name = "Txt_gm1024"
        Me.Txt_gm1024.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1024.TabIndex = 9
        '
        'Txt_gm1018
        '
        Me.Txt_gm1018.Location = New System.Drawing.Point(398, 31)
        Me.Txt_gm1018.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1018.Name = "Txt_gm1018"
        Me.Txt_gm1018.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1018.TabIndex = 0
        '
        'Gpb_gm1134
        '
        Me.Gpb_gm1134.Controls.Add(Me.Txt_gm1032)
        Me.Gpb_gm1134.Controls.Add(Me.Txt_gm1035)
        Me.Gpb_gm1134.Controls.Add(Me.Txt_gm1029)
        Me.Gpb_gm1134.Controls.Add(Me.Txt_gm1031)
        Me.Gpb_gm1134.Controls.Add(Me.Txt_gm1034)
        Me.Gpb_gm1134.Controls.Add(Me.Txt_gm1028)
        Me.Gpb_gm1134.Controls.Add(Me.Label670)
        Me.Gpb_gm1134.Controls.Add(Me.Label589)
        Me.Gpb_gm1134.Controls.Add(Me.Label559)
        Me.Gpb_gm1134.Controls.Add(Me.Txt_gm1030)
        Me.Gpb_gm1134.Controls.Add(Me.Label560)
        Me.Gpb_gm1134.Controls.Add(Me.Txt_gm1033)
        Me.Gpb_gm1134.Controls.Add(Me.Label561)
        Me.Gpb_gm1134.Controls.Add(Me.Txt_gm1027)
        Me.Gpb_gm1134.Controls.Add(Me.Opt_gm1013)
        Me.Gpb_gm1134.Controls.Add(Me.Opt_gm1012)
        Me.Gpb_gm1134.Location = New System.Drawing.Point(15, 138)
        Me.Gpb_gm1134.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1134.Name = "Gpb_gm1134"
        Me.Gpb_gm1134.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1134.Size = New System.Drawing.Size(631, 101)
        Me.Gpb_gm1134.TabIndex = 12
        Me.Gpb_gm1134.TabStop = False
        Me.Gpb_gm1134.Text = "コンクリートの塩化物イオンに対する拡散係数の特性値Dk"
        '
        'Txt_gm1032
        '
        Me.Txt_gm1032.Location = New System.Drawing.Point(547, 39)
        Me.Txt_gm1032.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1032.Name = "Txt_gm1032"
        Me.Txt_gm1032.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1032.TabIndex = 7
        '
        'Txt_gm1035
        '
        Me.Txt_gm1035.Location = New System.Drawing.Point(547, 64)
        Me.Txt_gm1035.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1035.Name = "Txt_gm1035"
        Me.Txt_gm1035.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1035.TabIndex = 10
        '
        'Txt_gm1029
        '
        Me.Txt_gm1029.Location = New System.Drawing.Point(547, 14)
        Me.Txt_gm1029.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1029.Name = "Txt_gm1029"
        Me.Txt_gm1029.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1029.TabIndex = 4
        '
        'Txt_gm1031
        '
        Me.Txt_gm1031.Location = New System.Drawing.Point(465, 39)
        Me.Txt_gm1031.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1031.Name = "Txt_gm1031"
        Me.Txt_gm1031.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1031.TabIndex = 6
        '
        'Txt_gm1034
        '
        Me.Txt_gm1034.Location = New System.Drawing.Point(465, 64)
        Me.Txt_gm1034.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1034.Name = "Txt_gm1034"
        Me.Txt_gm1034.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1034.TabIndex = 9
        '
        'Txt_gm1028
        '
        Me.Txt_gm1028.Location = New System.Drawing.Point(465, 14)
        Me.Txt_gm1028.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1028.Name = "Txt_gm1028"
        Me.Txt_gm1028.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1028.TabIndex = 3
        '
        'Label670
        '
        Me.Label670.Location = New System.Drawing.Point(319, 20)
        Me.Label670.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(59, 16)
        Me.Label670.TabIndex = 53
        Me.Label670.Text = "(cm²/y)"
        '
        'Label589
        '
        Me.Label589.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label589.Location = New System.Drawing.Point(85, 77)
        Me.Label589.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(8, 15)
        Me.Label589.TabIndex = 43
        Me.Label589.Text = "p"
        '
        'Label559
        '
        Me.Label559.Location = New System.Drawing.Point(104, 64)
        Me.Label559.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(231, 30)
        Me.Label559.TabIndex = 42
        Me.Label559.Text = "コンクリートの拡散係数の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "予測値の精度に関する安全係数"
        '
        'Txt_gm1030
        '
        Me.Txt_gm1030.Location = New System.Drawing.Point(383, 39)
        Me.Txt_gm1030.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1030.Name = "Txt_gm1030"
        Me.Txt_gm1030.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1030.TabIndex = 5
        '
        'Label560
        '
        Me.Label560.Location = New System.Drawing.Point(73, 73)
        Me.Label560.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(45, 20)
        Me.Label560.TabIndex = 41
        Me.Label560.Text = "γ ："
        '
        'Txt_gm1033
        '
        Me.Txt_gm1033.Location = New System.Drawing.Point(383, 64)
        Me.Txt_gm1033.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1033.Name = "Txt_gm1033"
        Me.Txt_gm1033.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1033.TabIndex = 8
        '
        'Label561
        '
        Me.Label561.Location = New System.Drawing.Point(240, 42)
        Me.Label561.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(95, 20)
        Me.Label561.TabIndex = 39
        Me.Label561.Text = "a：換算係数"
        '
        'Txt_gm1027
        '
        Me.Txt_gm1027.Location = New System.Drawing.Point(383, 14)
        Me.Txt_gm1027.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1027.Name = "Txt_gm1027"
        Me.Txt_gm1027.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1027.TabIndex = 2
        '
        'Opt_gm1013
        '
        Me.Opt_gm1013.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1013.Location = New System.Drawing.Point(15, 40)
        Me.Opt_gm1013.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1013.Name = "Opt_gm1013"
        Me.Opt_gm1013.Size = New System.Drawing.Size(165, 24)
        Me.Opt_gm1013.TabIndex = 1
        Me.Opt_gm1013.TabStop = True
        Me.Opt_gm1013.Text = "係数により計算"
        Me.Opt_gm1013.UseVisualStyleBackColor = True
        '
        'Opt_gm1012
        '
        Me.Opt_gm1012.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1012.Location = New System.Drawing.Point(15, 17)
        Me.Opt_gm1012.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1012.Name = "Opt_gm1012"
        Me.Opt_gm1012.Size = New System.Drawing.Size(165, 24)
        Me.Opt_gm1012.TabIndex = 0
        Me.Opt_gm1012.TabStop = True
        Me.Opt_gm1012.Text = "直接入力"
        Me.Opt_gm1012.UseVisualStyleBackColor = True
        '
        'Label562
        '
        Me.Label562.Location = New System.Drawing.Point(52, 100)
        Me.Label562.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(244, 34)
        Me.Label562.TabIndex = 40
        Me.Label562.Text = "コンクリート中の塩化物イオンの移動に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "及ぼすひび割れの影響を表す定数"
        '
        'Label563
        '
        Me.Label563.Location = New System.Drawing.Point(24, 105)
        Me.Label563.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(45, 20)
        Me.Label563.TabIndex = 38
        Me.Label563.Text = "Do："
        '
        'Label564
        '
        Me.Label564.Location = New System.Drawing.Point(24, 56)
        Me.Label564.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(188, 19)
        Me.Label564.TabIndex = 36
        Me.Label564.Text = "Co：表面塩化物イオン濃度"
        '
        'Label565
        '
        Me.Label565.Location = New System.Drawing.Point(12, 31)
        Me.Label565.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(205, 16)
        Me.Label565.TabIndex = 34
        Me.Label565.Text = "Clim：鉄筋腐食発生限界濃度"
        '
        'Label579
        '
        Me.Label579.Location = New System.Drawing.Point(333, 36)
        Me.Label579.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(64, 16)
        Me.Label579.TabIndex = 49
        Me.Label579.Text = "(kg/m³)"
        '
        'Gpb_gm1127
        '
        Me.Gpb_gm1127.Controls.Add(Me.Txt_gm1040)
        Me.Gpb_gm1127.Controls.Add(Me.Txt_gm1041)
        Me.Gpb_gm1127.Controls.Add(Me.Txt_gm1039)
        Me.Gpb_gm1127.Controls.Add(Me.Txt_gm1037)
        Me.Gpb_gm1127.Controls.Add(Me.Label416)
        Me.Gpb_gm1127.Controls.Add(Me.Label417)
        Me.Gpb_gm1127.Controls.Add(Me.Label418)
        Me.Gpb_gm1127.Controls.Add(Me.Txt_gm1038)
        Me.Gpb_gm1127.Controls.Add(Me.Label420)
        Me.Gpb_gm1127.Controls.Add(Me.Label421)
        Me.Gpb_gm1127.Controls.Add(Me.Label422)
        Me.Gpb_gm1127.Controls.Add(Me.Txt_gm1036)
        Me.Gpb_gm1127.Location = New System.Drawing.Point(269, 348)
        Me.Gpb_gm1127.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1127.Name = "Gpb_gm1127"
        Me.Gpb_gm1127.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1127.Size = New System.Drawing.Size(653, 74)
        Me.Gpb_gm1127.TabIndex = 6
        Me.Gpb_gm1127.TabStop = False
        Me.Gpb_gm1127.Text = "エポキシ樹脂塗装鉄筋"
        '
        'Txt_gm1040
        '
        Me.Txt_gm1040.Location = New System.Drawing.Point(480, 40)
        Me.Txt_gm1040.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1040.Name = "Txt_gm1040"
        Me.Txt_gm1040.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1040.TabIndex = 4
        '
        'Txt_gm1041
        '
        Me.Txt_gm1041.Location = New System.Drawing.Point(562, 40)
        Me.Txt_gm1041.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1041.Name = "Txt_gm1041"
        Me.Txt_gm1041.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1041.TabIndex = 5
        '
        'Txt_gm1039
        '
        Me.Txt_gm1039.Location = New System.Drawing.Point(398, 40)
        Me.Txt_gm1039.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1039.Name = "Txt_gm1039"
        Me.Txt_gm1039.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1039.TabIndex = 3
        '
        'Txt_gm1037
        '
        Me.Txt_gm1037.Location = New System.Drawing.Point(480, 15)
        Me.Txt_gm1037.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1037.Name = "Txt_gm1037"
        Me.Txt_gm1037.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1037.TabIndex = 1
        '
        'Label416
        '
        Me.Label416.Location = New System.Drawing.Point(336, 19)
        Me.Label416.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(44, 15)
        Me.Label416.TabIndex = 62
        Me.Label416.Text = "(mm)"
        '
        'Label417
        '
        Me.Label417.Location = New System.Drawing.Point(45, 19)
        Me.Label417.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(156, 15)
        Me.Label417.TabIndex = 61
        Me.Label417.Text = "エポキシ樹脂塗膜の厚さ"
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Location = New System.Drawing.Point(13, 18)
        Me.Label418.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(38, 15)
        Me.Label418.TabIndex = 60
        Me.Label418.Text = "cep："
        '
        'Txt_gm1038
        '
        Me.Txt_gm1038.Location = New System.Drawing.Point(562, 15)
        Me.Txt_gm1038.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1038.Name = "Txt_gm1038"
        Me.Txt_gm1038.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1038.TabIndex = 2
        '
        'Label420
        '
        Me.Label420.Location = New System.Drawing.Point(336, 45)
        Me.Label420.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(59, 16)
        Me.Label420.TabIndex = 59
        Me.Label420.Text = "(cm²/y)"
        '
        'Label421
        '
        Me.Label421.Location = New System.Drawing.Point(45, 37)
        Me.Label421.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(285, 29)
        Me.Label421.TabIndex = 57
        Me.Label421.Text = "エポキシ樹脂塗膜内への塩化物イオンの侵入を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拡散現象とみなした場合の拡散係数"
        '
        'Label422
        '
        Me.Label422.Location = New System.Drawing.Point(4, 43)
        Me.Label422.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(59, 19)
        Me.Label422.TabIndex = 56
        Me.Label422.Text = "Depd："
        '
        'Txt_gm1036
        '
        Me.Txt_gm1036.Location = New System.Drawing.Point(398, 15)
        Me.Txt_gm1036.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1036.Name = "Txt_gm1036"
        Me.Txt_gm1036.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1036.TabIndex = 0
        '
        'Panel76
        '
        Me.Panel76.Controls.Add(Me.Txt_gm1048)
        Me.Panel76.Controls.Add(Me.Label557)
        Me.Panel76.Controls.Add(Me.Label590)
        Me.Panel76.Controls.Add(Me.Label558)
        Me.Panel76.Location = New System.Drawing.Point(2, 430)
        Me.Panel76.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(266, 68)
        Me.Panel76.TabIndex = 5
        '
        'Txt_gm1048
        '
        Me.Txt_gm1048.Location = New System.Drawing.Point(159, 42)
        Me.Txt_gm1048.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1048.Name = "Txt_gm1048"
        Me.Txt_gm1048.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1048.TabIndex = 0
        '
        'Label557
        '
        Me.Label557.Location = New System.Drawing.Point(32, 2)
        Me.Label557.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(234, 50)
        Me.Label557.TabIndex = 46
        Me.Label557.Text = "鋼材位置における塩化物イオン濃度の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設計用値のばらつきを考慮した" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "安全係数"
        '
        'Label590
        '
        Me.Label590.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label590.Location = New System.Drawing.Point(11, 12)
        Me.Label590.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(16, 10)
        Me.Label590.TabIndex = 47
        Me.Label590.Text = "cl"
        '
        'Label558
        '
        Me.Label558.Location = New System.Drawing.Point(0, 6)
        Me.Label558.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(45, 20)
        Me.Label558.TabIndex = 45
        Me.Label558.Text = "γ  ："
        '
        'Gpb_gm1118
        '
        Me.Gpb_gm1118.Controls.Add(Me.Gpb_gm1121)
        Me.Gpb_gm1118.Controls.Add(Me.Gpb_gm1120)
        Me.Gpb_gm1118.Controls.Add(Me.Gpb_gm1119)
        Me.Gpb_gm1118.Location = New System.Drawing.Point(4, 194)
        Me.Gpb_gm1118.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1118.Name = "Gpb_gm1118"
        Me.Gpb_gm1118.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1118.Size = New System.Drawing.Size(252, 224)
        Me.Gpb_gm1118.TabIndex = 4
        Me.Gpb_gm1118.TabStop = False
        Me.Gpb_gm1118.Text = "塩化物イオン濃度－補修"
        '
        'Gpb_gm1121
        '
        Me.Gpb_gm1121.Controls.Add(Me.Chk_gm1005)
        Me.Gpb_gm1121.Controls.Add(Me.Chk_gm1004)
        Me.Gpb_gm1121.Location = New System.Drawing.Point(5, 151)
        Me.Gpb_gm1121.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1121.Name = "Gpb_gm1121"
        Me.Gpb_gm1121.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1121.Size = New System.Drawing.Size(239, 62)
        Me.Gpb_gm1121.TabIndex = 2
        Me.Gpb_gm1121.TabStop = False
        Me.Gpb_gm1121.Text = "連結部"
        '
        'Chk_gm1005
        '
        Me.Chk_gm1005.AutoSize = True
        Me.Chk_gm1005.Location = New System.Drawing.Point(12, 35)
        Me.Chk_gm1005.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm1005.Name = "Chk_gm1005"
        Me.Chk_gm1005.Size = New System.Drawing.Size(209, 19)
        Me.Chk_gm1005.TabIndex = 1
        Me.Chk_gm1005.Text = "ポリマー含浸ｺﾝｸﾘｰﾄ埋設型枠"
        Me.Chk_gm1005.UseVisualStyleBackColor = True
        '
        'Chk_gm1004
        '
        Me.Chk_gm1004.AutoSize = True
        Me.Chk_gm1004.Location = New System.Drawing.Point(12, 16)
        Me.Chk_gm1004.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm1004.Name = "Chk_gm1004"
        Me.Chk_gm1004.Size = New System.Drawing.Size(163, 19)
        Me.Chk_gm1004.TabIndex = 0
        Me.Chk_gm1004.Text = "エポキシ樹脂塗装鉄筋"
        Me.Chk_gm1004.UseVisualStyleBackColor = True
        '
        'Gpb_gm1120
        '
        Me.Gpb_gm1120.Controls.Add(Me.Chk_gm1003)
        Me.Gpb_gm1120.Controls.Add(Me.Chk_gm1002)
        Me.Gpb_gm1120.Location = New System.Drawing.Point(5, 85)
        Me.Gpb_gm1120.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1120.Name = "Gpb_gm1120"
        Me.Gpb_gm1120.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1120.Size = New System.Drawing.Size(239, 62)
        Me.Gpb_gm1120.TabIndex = 1
        Me.Gpb_gm1120.TabStop = False
        Me.Gpb_gm1120.Text = "主桁"
        '
        'Chk_gm1003
        '
        Me.Chk_gm1003.AutoSize = True
        Me.Chk_gm1003.Location = New System.Drawing.Point(12, 35)
        Me.Chk_gm1003.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm1003.Name = "Chk_gm1003"
        Me.Chk_gm1003.Size = New System.Drawing.Size(209, 19)
        Me.Chk_gm1003.TabIndex = 1
        Me.Chk_gm1003.Text = "ポリマー含浸ｺﾝｸﾘｰﾄ埋設型枠"
        Me.Chk_gm1003.UseVisualStyleBackColor = True
        '
        'Chk_gm1002
        '
        Me.Chk_gm1002.AutoSize = True
        Me.Chk_gm1002.Location = New System.Drawing.Point(12, 16)
        Me.Chk_gm1002.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm1002.Name = "Chk_gm1002"
        Me.Chk_gm1002.Size = New System.Drawing.Size(163, 19)
        Me.Chk_gm1002.TabIndex = 0
        Me.Chk_gm1002.Text = "エポキシ樹脂塗装鉄筋"
        Me.Chk_gm1002.UseVisualStyleBackColor = True
        '
        'Gpb_gm1119
        '
        Me.Gpb_gm1119.Controls.Add(Me.Chk_gm1001)
        Me.Gpb_gm1119.Controls.Add(Me.Chk_gm1000)
        Me.Gpb_gm1119.Location = New System.Drawing.Point(5, 21)
        Me.Gpb_gm1119.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1119.Name = "Gpb_gm1119"
        Me.Gpb_gm1119.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1119.Size = New System.Drawing.Size(239, 60)
        Me.Gpb_gm1119.TabIndex = 0
        Me.Gpb_gm1119.TabStop = False
        Me.Gpb_gm1119.Text = "受梁"
        '
        'Chk_gm1001
        '
        Me.Chk_gm1001.AutoSize = True
        Me.Chk_gm1001.Location = New System.Drawing.Point(12, 35)
        Me.Chk_gm1001.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm1001.Name = "Chk_gm1001"
        Me.Chk_gm1001.Size = New System.Drawing.Size(209, 19)
        Me.Chk_gm1001.TabIndex = 1
        Me.Chk_gm1001.Text = "ポリマー含浸ｺﾝｸﾘｰﾄ埋設型枠"
        Me.Chk_gm1001.UseVisualStyleBackColor = True
        '
        'Chk_gm1000
        '
        Me.Chk_gm1000.AutoSize = True
        Me.Chk_gm1000.Location = New System.Drawing.Point(12, 16)
        Me.Chk_gm1000.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm1000.Name = "Chk_gm1000"
        Me.Chk_gm1000.Size = New System.Drawing.Size(163, 19)
        Me.Chk_gm1000.TabIndex = 0
        Me.Chk_gm1000.Text = "エポキシ樹脂塗装鉄筋"
        Me.Chk_gm1000.UseVisualStyleBackColor = True
        '
        'Gpb_gm1117
        '
        Me.Gpb_gm1117.Controls.Add(Me.Opt_gm1005)
        Me.Gpb_gm1117.Controls.Add(Me.Opt_gm1004)
        Me.Gpb_gm1117.Location = New System.Drawing.Point(4, 115)
        Me.Gpb_gm1117.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1117.Name = "Gpb_gm1117"
        Me.Gpb_gm1117.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1117.Size = New System.Drawing.Size(252, 70)
        Me.Gpb_gm1117.TabIndex = 2
        Me.Gpb_gm1117.TabStop = False
        Me.Gpb_gm1117.Text = "塩化物イオンの設計拡散係数Dd"
        '
        'Opt_gm1005
        '
        Me.Opt_gm1005.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1005.Location = New System.Drawing.Point(15, 42)
        Me.Opt_gm1005.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1005.Name = "Opt_gm1005"
        Me.Opt_gm1005.Size = New System.Drawing.Size(172, 24)
        Me.Opt_gm1005.TabIndex = 1
        Me.Opt_gm1005.TabStop = True
        Me.Opt_gm1005.Text = "水セメント比のみで算定"
        Me.Opt_gm1005.UseVisualStyleBackColor = True
        '
        'Opt_gm1004
        '
        Me.Opt_gm1004.Appearance = System.Windows.Forms.Appearance.Button
    End Sub
End Class

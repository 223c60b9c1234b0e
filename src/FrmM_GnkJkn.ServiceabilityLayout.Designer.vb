Partial Class FrmM_GnkJkn
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Label384
        '
        Me.Label384.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(94, 15)
        Me.Label384.TabIndex = 53
        Me.Label384.Text = "作用力 No.04"
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Location = New System.Drawing.Point(16, 364)
        Me.Label385.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(94, 15)
        Me.Label385.TabIndex = 52
        Me.Label385.Text = "作用力 No.03"
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Location = New System.Drawing.Point(16, 339)
        Me.Label386.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(94, 15)
        Me.Label386.TabIndex = 51
        Me.Label386.Text = "作用力 No.02"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Location = New System.Drawing.Point(16, 314)
        Me.Label387.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(94, 15)
        Me.Label387.TabIndex = 50
        Me.Label387.Text = "作用力 No.01"
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Location = New System.Drawing.Point(16, 290)
        Me.Label388.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(52, 15)
        Me.Label388.TabIndex = 49
        Me.Label388.Text = "揚圧力"
        '
        'Txt_gm1146
        '
        Me.Txt_gm1146.Location = New System.Drawing.Point(273, 385)
        Me.Txt_gm1146.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1146.Name = "Txt_gm1146"
        Me.Txt_gm1146.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1146.TabIndex = 58
        '
        'Txt_gm1145
        '
        Me.Txt_gm1145.Location = New System.Drawing.Point(200, 385)
        Me.Txt_gm1145.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1145.Name = "Txt_gm1145"
        Me.Txt_gm1145.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1145.TabIndex = 57
        '
        'Txt_gm1144
        '
        Me.Txt_gm1144.Location = New System.Drawing.Point(128, 385)
        Me.Txt_gm1144.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1144.Name = "Txt_gm1144"
        Me.Txt_gm1144.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1144.TabIndex = 56
        '
        'Txt_gm1142
        '
        Me.Txt_gm1142.Location = New System.Drawing.Point(273, 360)
        Me.Txt_gm1142.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1142.Name = "Txt_gm1142"
        Me.Txt_gm1142.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1142.TabIndex = 54
        '
        'Txt_gm1141
        '
        Me.Txt_gm1141.Location = New System.Drawing.Point(200, 360)
        Me.Txt_gm1141.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1141.Name = "Txt_gm1141"
        Me.Txt_gm1141.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1141.TabIndex = 53
        '
        'Txt_gm1140
        '
        Me.Txt_gm1140.Location = New System.Drawing.Point(128, 360)
        Me.Txt_gm1140.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1140.Name = "Txt_gm1140"
        Me.Txt_gm1140.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1140.TabIndex = 52
        '
        'Txt_gm1138
        '
        Me.Txt_gm1138.Location = New System.Drawing.Point(273, 335)
        Me.Txt_gm1138.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1138.Name = "Txt_gm1138"
        Me.Txt_gm1138.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1138.TabIndex = 50
        '
        'Txt_gm1137
        '
        Me.Txt_gm1137.Location = New System.Drawing.Point(200, 335)
        Me.Txt_gm1137.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1137.Name = "Txt_gm1137"
        Me.Txt_gm1137.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1137.TabIndex = 49
        '
        'Txt_gm1136
        '
        Me.Txt_gm1136.Location = New System.Drawing.Point(128, 335)
        Me.Txt_gm1136.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1136.Name = "Txt_gm1136"
        Me.Txt_gm1136.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1136.TabIndex = 48
        '
        'Txt_gm1134
        '
        Me.Txt_gm1134.Location = New System.Drawing.Point(273, 310)
        Me.Txt_gm1134.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1134.Name = "Txt_gm1134"
        Me.Txt_gm1134.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1134.TabIndex = 46
        '
        'Txt_gm1133
        '
        Me.Txt_gm1133.Location = New System.Drawing.Point(200, 310)
        Me.Txt_gm1133.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1133.Name = "Txt_gm1133"
        Me.Txt_gm1133.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1133.TabIndex = 45
        '
        'Txt_gm1132
        '
        Me.Txt_gm1132.Location = New System.Drawing.Point(128, 310)
        Me.Txt_gm1132.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1132.Name = "Txt_gm1132"
        Me.Txt_gm1132.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1132.TabIndex = 44
        '
        'Txt_gm1130
        '
        Me.Txt_gm1130.Location = New System.Drawing.Point(273, 285)
        Me.Txt_gm1130.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1130.Name = "Txt_gm1130"
        Me.Txt_gm1130.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1130.TabIndex = 42
        '
        'Txt_gm1129
        '
        Me.Txt_gm1129.Location = New System.Drawing.Point(200, 285)
        Me.Txt_gm1129.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1129.Name = "Txt_gm1129"
        Me.Txt_gm1129.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1129.TabIndex = 41
        '
        'Txt_gm1128
        '
        Me.Txt_gm1128.Location = New System.Drawing.Point(128, 285)
        Me.Txt_gm1128.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1128.Name = "Txt_gm1128"
        Me.Txt_gm1128.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1128.TabIndex = 40
        '
        'Txt_gm1126
        '
        Me.Txt_gm1126.Location = New System.Drawing.Point(273, 185)
        Me.Txt_gm1126.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1126.Name = "Txt_gm1126"
        Me.Txt_gm1126.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1126.TabIndex = 26
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Location = New System.Drawing.Point(16, 189)
        Me.Label389.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(52, 15)
        Me.Label389.TabIndex = 33
        Me.Label389.Text = "接岸力"
        '
        'Txt_gm1125
        '
        Me.Txt_gm1125.Location = New System.Drawing.Point(200, 185)
        Me.Txt_gm1125.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1125.Name = "Txt_gm1125"
        Me.Txt_gm1125.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1125.TabIndex = 25
        '
        'Txt_gm1124
        '
        Me.Txt_gm1124.Location = New System.Drawing.Point(128, 185)
        Me.Txt_gm1124.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1124.Name = "Txt_gm1124"
        Me.Txt_gm1124.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1124.TabIndex = 24
        '
        'Txt_gm1114
        '
        Me.Txt_gm1114.Location = New System.Drawing.Point(273, 110)
        Me.Txt_gm1114.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1114.Name = "Txt_gm1114"
        Me.Txt_gm1114.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1114.TabIndex = 14
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Location = New System.Drawing.Point(16, 114)
        Me.Label390.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(52, 15)
        Me.Label390.TabIndex = 29
        Me.Label390.Text = "地震力"
        '
        'Txt_gm1113
        '
        Me.Txt_gm1113.Location = New System.Drawing.Point(200, 110)
        Me.Txt_gm1113.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1113.Name = "Txt_gm1113"
        Me.Txt_gm1113.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1113.TabIndex = 13
        '
        'Txt_gm1112
        '
        Me.Txt_gm1112.Location = New System.Drawing.Point(128, 110)
        Me.Txt_gm1112.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1112.Name = "Txt_gm1112"
        Me.Txt_gm1112.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1112.TabIndex = 12
        '
        'Txt_gm1110
        '
        Me.Txt_gm1110.Location = New System.Drawing.Point(273, 85)
        Me.Txt_gm1110.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1110.Name = "Txt_gm1110"
        Me.Txt_gm1110.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1110.TabIndex = 10
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Location = New System.Drawing.Point(16, 89)
        Me.Label391.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(77, 15)
        Me.Label391.TabIndex = 25
        Me.Label391.Text = "変動　積載"
        '
        'Txt_gm1109
        '
        Me.Txt_gm1109.Location = New System.Drawing.Point(200, 85)
        Me.Txt_gm1109.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1109.Name = "Txt_gm1109"
        Me.Txt_gm1109.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1109.TabIndex = 9
        '
        'Txt_gm1108
        '
        Me.Txt_gm1108.Location = New System.Drawing.Point(128, 85)
        Me.Txt_gm1108.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1108.Name = "Txt_gm1108"
        Me.Txt_gm1108.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1108.TabIndex = 8
        '
        'Txt_gm1106
        '
        Me.Txt_gm1106.Location = New System.Drawing.Point(273, 60)
        Me.Txt_gm1106.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1106.Name = "Txt_gm1106"
        Me.Txt_gm1106.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1106.TabIndex = 6
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Location = New System.Drawing.Point(16, 64)
        Me.Label392.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(77, 15)
        Me.Label392.TabIndex = 21
        Me.Label392.Text = "永続　積載"
        '
        'Txt_gm1105
        '
        Me.Txt_gm1105.Location = New System.Drawing.Point(200, 60)
        Me.Txt_gm1105.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1105.Name = "Txt_gm1105"
        Me.Txt_gm1105.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1105.TabIndex = 5
        '
        'Txt_gm1104
        '
        Me.Txt_gm1104.Location = New System.Drawing.Point(128, 60)
        Me.Txt_gm1104.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1104.Name = "Txt_gm1104"
        Me.Txt_gm1104.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1104.TabIndex = 4
        '
        'Txt_gm1102
        '
        Me.Txt_gm1102.Location = New System.Drawing.Point(273, 35)
        Me.Txt_gm1102.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1102.Name = "Txt_gm1102"
        Me.Txt_gm1102.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1102.TabIndex = 2
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Location = New System.Drawing.Point(16, 39)
        Me.Label393.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(67, 15)
        Me.Label393.TabIndex = 17
        Me.Label393.Text = "永続状態"
        '
        'Lbl_gm1120
        '
        Me.Lbl_gm1120.AutoSize = True
        Me.Lbl_gm1120.Location = New System.Drawing.Point(274, 16)
        Me.Lbl_gm1120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1120.Name = "Lbl_gm1120"
        Me.Lbl_gm1120.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1120.TabIndex = 16
        Me.Lbl_gm1120.Text = "使用限界"
        '
        'Txt_gm1101
        '
        Me.Txt_gm1101.Location = New System.Drawing.Point(200, 35)
        Me.Txt_gm1101.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1101.Name = "Txt_gm1101"
        Me.Txt_gm1101.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1101.TabIndex = 1
        '
        'Lbl_gm1119
        '
        Me.Lbl_gm1119.AutoSize = True
        Me.Lbl_gm1119.Location = New System.Drawing.Point(167, 16)
        Me.Lbl_gm1119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1119.Name = "Lbl_gm1119"
        Me.Lbl_gm1119.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1119.TabIndex = 14
        Me.Lbl_gm1119.Text = "終局限界"
        '
        'Txt_gm1100
        '
        Me.Txt_gm1100.Location = New System.Drawing.Point(128, 35)
        Me.Txt_gm1100.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1100.Name = "Txt_gm1100"
        Me.Txt_gm1100.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1100.TabIndex = 0
        '
        'Tab_P112
        '
        Me.Tab_P112.Controls.Add(Me.Gpb_gm1112)
        Me.Tab_P112.Controls.Add(Me.Gpb_gm1107)
        Me.Tab_P112.Controls.Add(Me.GroupBox21)
        Me.Tab_P112.Controls.Add(Me.Panel159)
        Me.Tab_P112.Controls.Add(Me.GroupBox6)
        Me.Tab_P112.Controls.Add(Me.Bt_Help1102)
        Me.Tab_P112.Controls.Add(Me.Gpb_gm1149)
        Me.Tab_P112.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P112.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P112.Name = "Tab_P112"
        Me.Tab_P112.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P112.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P112.TabIndex = 1
        Me.Tab_P112.Text = "使用限界・中性化"
        Me.Tab_P112.UseVisualStyleBackColor = True
        '
        'Gpb_gm1112
        '
        Me.Gpb_gm1112.Controls.Add(Me.Panel164)
        Me.Gpb_gm1112.Controls.Add(Me.Gpb_gm1113)
        Me.Gpb_gm1112.Location = New System.Drawing.Point(3, 300)
        Me.Gpb_gm1112.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1112.Name = "Gpb_gm1112"
        Me.Gpb_gm1112.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1112.Size = New System.Drawing.Size(566, 231)
        Me.Gpb_gm1112.TabIndex = 3
        Me.Gpb_gm1112.TabStop = False
        Me.Gpb_gm1112.Text = "性能の経時変化"
        '
        'Panel164
        '
        Me.Panel164.Controls.Add(Me.Label599)
        Me.Panel164.Controls.Add(Me.Label598)
        Me.Panel164.Controls.Add(Me.Label597)
        Me.Panel164.Controls.Add(Me.Panel74)
        Me.Panel164.Controls.Add(Me.Label474)
        Me.Panel164.Location = New System.Drawing.Point(6, 15)
        Me.Panel164.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(553, 71)
        Me.Panel164.TabIndex = 0
        '
        'Label599
        '
        Me.Label599.Location = New System.Drawing.Point(233, 51)
        Me.Label599.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(44, 15)
        Me.Label599.TabIndex = 39
        Me.Label599.Text = "(mm)"
        '
        'Label598
        '
        Me.Label598.Location = New System.Drawing.Point(233, 27)
        Me.Label598.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(44, 15)
        Me.Label598.TabIndex = 38
        Me.Label598.Text = "(mm)"
        '
        'Label597
        '
        Me.Label597.Location = New System.Drawing.Point(56, 51)
        Me.Label597.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(139, 18)
        Me.Label597.TabIndex = 36
        Me.Label597.Text = "かぶりの施工誤差"
        '
        'Panel74
        '
        Me.Panel74.Controls.Add(Me.Txt_gm1056)
        Me.Panel74.Controls.Add(Me.Txt_gm1054)
        Me.Panel74.Controls.Add(Me.Txt_gm1055)
        Me.Panel74.Controls.Add(Me.Label488)
        Me.Panel74.Controls.Add(Me.Label489)
        Me.Panel74.Controls.Add(Me.Txt_gm1014)
        Me.Panel74.Controls.Add(Me.Label490)
        Me.Panel74.Controls.Add(Me.Txt_gm1012)
        Me.Panel74.Controls.Add(Me.Txt_gm1013)
        Me.Panel74.Location = New System.Drawing.Point(296, 2)
        Me.Panel74.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(264, 69)
        Me.Panel74.TabIndex = 0
        '
        'Txt_gm1056
        '
        Me.Txt_gm1056.Location = New System.Drawing.Point(171, 45)
        Me.Txt_gm1056.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1056.Name = "Txt_gm1056"
        Me.Txt_gm1056.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1056.TabIndex = 5
        '
        'Txt_gm1054
        '
        Me.Txt_gm1054.Location = New System.Drawing.Point(7, 45)
        Me.Txt_gm1054.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1054.Name = "Txt_gm1054"
        Me.Txt_gm1054.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1054.TabIndex = 3
        '
        'Txt_gm1055
        '
        Me.Txt_gm1055.Location = New System.Drawing.Point(89, 45)
        Me.Txt_gm1055.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1055.Name = "Txt_gm1055"
        Me.Txt_gm1055.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1055.TabIndex = 4
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Location = New System.Drawing.Point(183, 2)
        Me.Label488.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(52, 15)
        Me.Label488.TabIndex = 67
        Me.Label488.Text = "連結部"
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Location = New System.Drawing.Point(109, 2)
        Me.Label489.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(37, 15)
        Me.Label489.TabIndex = 66
        Me.Label489.Text = "主桁"
        '
        'Txt_gm1014
        '
        Me.Txt_gm1014.Location = New System.Drawing.Point(171, 20)
        Me.Txt_gm1014.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1014.Name = "Txt_gm1014"
        Me.Txt_gm1014.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1014.TabIndex = 2
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Location = New System.Drawing.Point(25, 2)
        Me.Label490.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(37, 15)
        Me.Label490.TabIndex = 65
        Me.Label490.Text = "受梁"
        '
        'Txt_gm1012
        '
        Me.Txt_gm1012.Location = New System.Drawing.Point(7, 20)
        Me.Txt_gm1012.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1012.Name = "Txt_gm1012"
        Me.Txt_gm1012.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1012.TabIndex = 0
        '
        'Txt_gm1013
        '
        Me.Txt_gm1013.Location = New System.Drawing.Point(89, 20)
        Me.Txt_gm1013.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1013.Name = "Txt_gm1013"
        Me.Txt_gm1013.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1013.TabIndex = 1
        '
        'Label474
        '
        Me.Label474.Location = New System.Drawing.Point(56, 27)
        Me.Label474.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(112, 15)
        Me.Label474.TabIndex = 35
        Me.Label474.Text = "かぶり"
        '
        'Gpb_gm1113
        '
        Me.Gpb_gm1113.Controls.Add(Me.Label595)
        Me.Gpb_gm1113.Controls.Add(Me.Label596)
        Me.Gpb_gm1113.Controls.Add(Me.Label576)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1001)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1017)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1002)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1000)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1011)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1015)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1016)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1008)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1005)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1010)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1007)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1004)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1009)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1006)
        Me.Gpb_gm1113.Controls.Add(Me.Label467)
        Me.Gpb_gm1113.Controls.Add(Me.Label468)
        Me.Gpb_gm1113.Controls.Add(Me.Label469)
        Me.Gpb_gm1113.Controls.Add(Me.Label470)
        Me.Gpb_gm1113.Controls.Add(Me.Label471)
        Me.Gpb_gm1113.Controls.Add(Me.Label473)
        Me.Gpb_gm1113.Controls.Add(Me.Label475)
        Me.Gpb_gm1113.Controls.Add(Me.Label476)
        Me.Gpb_gm1113.Controls.Add(Me.Label477)
        Me.Gpb_gm1113.Controls.Add(Me.Label478)
        Me.Gpb_gm1113.Controls.Add(Me.Txt_gm1003)
        Me.Gpb_gm1113.Controls.Add(Me.Label480)
        Me.Gpb_gm1113.Controls.Add(Me.Label481)
        Me.Gpb_gm1113.Controls.Add(Me.Label482)
        Me.Gpb_gm1113.Location = New System.Drawing.Point(7, 87)
        Me.Gpb_gm1113.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1113.Name = "Gpb_gm1113"
        Me.Gpb_gm1113.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1113.Size = New System.Drawing.Size(552, 141)
        Me.Gpb_gm1113.TabIndex = 1
        Me.Gpb_gm1113.TabStop = False
        Me.Gpb_gm1113.Text = "中性化による鉄筋腐食"
        '
        'Label595
        '
        Me.Label595.Location = New System.Drawing.Point(232, 122)
        Me.Label595.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(44, 15)
        Me.Label595.TabIndex = 44
        Me.Label595.Text = "(mm)"
        '
        'Label596
        '
        Me.Label596.Location = New System.Drawing.Point(57, 119)
        Me.Label596.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(112, 15)
        Me.Label596.TabIndex = 43
        Me.Label596.Text = "中性化残り"
        '
        'Label576
        '
        Me.Label576.AutoSize = True
        Me.Label576.Location = New System.Drawing.Point(55, 19)
        Me.Label576.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(140, 15)
        Me.Label576.TabIndex = 25
        Me.Label576.Text = "有効水結合材比　(%)"
        '
        'Txt_gm1001
        '
        Me.Txt_gm1001.Location = New System.Drawing.Point(384, 14)
        Me.Txt_gm1001.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1001.Name = "Txt_gm1001"
        Me.Txt_gm1001.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1001.TabIndex = 1
        '
        'Txt_gm1017
        '
        Me.Txt_gm1017.Location = New System.Drawing.Point(466, 114)
        Me.Txt_gm1017.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1017.Name = "Txt_gm1017"
        Me.Txt_gm1017.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1017.TabIndex = 14
        '
        'Txt_gm1002
        '
        Me.Txt_gm1002.Location = New System.Drawing.Point(466, 14)
        Me.Txt_gm1002.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1002.Name = "Txt_gm1002"
        Me.Txt_gm1002.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1002.TabIndex = 2
        '
        'Txt_gm1000
        '
        Me.Txt_gm1000.Location = New System.Drawing.Point(302, 14)
        Me.Txt_gm1000.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1000.Name = "Txt_gm1000"
        Me.Txt_gm1000.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1000.TabIndex = 0
        '
        'Txt_gm1011
        '
        Me.Txt_gm1011.Location = New System.Drawing.Point(466, 89)
        Me.Txt_gm1011.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1011.Name = "Txt_gm1011"
        Me.Txt_gm1011.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1011.TabIndex = 11
        '
        'Txt_gm1015
        '
        Me.Txt_gm1015.Location = New System.Drawing.Point(302, 114)
        Me.Txt_gm1015.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1015.Name = "Txt_gm1015"
        Me.Txt_gm1015.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1015.TabIndex = 12
        '
        'Txt_gm1016
        '
        Me.Txt_gm1016.Location = New System.Drawing.Point(384, 114)
        Me.Txt_gm1016.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1016.Name = "Txt_gm1016"
        Me.Txt_gm1016.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1016.TabIndex = 13
        '
        'Txt_gm1008
        '
        Me.Txt_gm1008.Location = New System.Drawing.Point(466, 64)
        Me.Txt_gm1008.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1008.Name = "Txt_gm1008"
        Me.Txt_gm1008.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1008.TabIndex = 8
        '
        'Txt_gm1005
        '
        Me.Txt_gm1005.Location = New System.Drawing.Point(466, 39)
        Me.Txt_gm1005.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1005.Name = "Txt_gm1005"
        Me.Txt_gm1005.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1005.TabIndex = 5
        '
        'Txt_gm1010
        '
        Me.Txt_gm1010.Location = New System.Drawing.Point(384, 89)
        Me.Txt_gm1010.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1010.Name = "Txt_gm1010"
        Me.Txt_gm1010.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1010.TabIndex = 10
        '
        'Txt_gm1007
        '
        Me.Txt_gm1007.Location = New System.Drawing.Point(384, 64)
        Me.Txt_gm1007.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1007.Name = "Txt_gm1007"
        Me.Txt_gm1007.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1007.TabIndex = 7
        '
        'Txt_gm1004
        '
        Me.Txt_gm1004.Location = New System.Drawing.Point(384, 39)
        Me.Txt_gm1004.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1004.Name = "Txt_gm1004"
        Me.Txt_gm1004.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1004.TabIndex = 4
        '
        'Txt_gm1009
        '
        Me.Txt_gm1009.Location = New System.Drawing.Point(302, 89)
        Me.Txt_gm1009.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1009.Name = "Txt_gm1009"
        Me.Txt_gm1009.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1009.TabIndex = 9
        '
        'Txt_gm1006
        '
        Me.Txt_gm1006.Location = New System.Drawing.Point(302, 64)
        Me.Txt_gm1006.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1006.Name = "Txt_gm1006"
        Me.Txt_gm1006.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1006.TabIndex = 6
        '
        'Label467
        '
        Me.Label467.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label467.Location = New System.Drawing.Point(31, 101)
        Me.Label467.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(8, 12)
        Me.Label467.TabIndex = 42
        Me.Label467.Text = "p"
        '
        'Label468
        '
        Me.Label468.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label468.Location = New System.Drawing.Point(32, 76)
        Me.Label468.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(8, 14)
        Me.Label468.TabIndex = 41
        Me.Label468.Text = "e"
        '
        'Label469
        '
        Me.Label469.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label469.Location = New System.Drawing.Point(30, 54)
        Me.Label469.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(16, 11)
        Me.Label469.TabIndex = 40
        Me.Label469.Text = "cb"
        '
        'Label470
        '
        Me.Label470.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label470.Location = New System.Drawing.Point(40, 239)
        Me.Label470.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(8, 10)
        Me.Label470.TabIndex = 39
        Me.Label470.Text = "k"
        '
        'Label471
        '
        Me.Label471.Location = New System.Drawing.Point(235, 238)
        Me.Label471.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(44, 15)
        Me.Label471.TabIndex = 38
        Me.Label471.Text = "(mm)"
        '
        'Label473
        '
        Me.Label473.Location = New System.Drawing.Point(63, 234)
        Me.Label473.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(99, 16)
        Me.Label473.TabIndex = 36
        Me.Label473.Text = "中性化残り"
        '
        'Label475
        '
        Me.Label475.Location = New System.Drawing.Point(56, 88)
        Me.Label475.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(217, 31)
        Me.Label475.TabIndex = 34
        Me.Label475.Text = "コンクリートの中性化速度係数の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "予測値の精度に関する安全係数"
        '
        'Label476
        '
        Me.Label476.Location = New System.Drawing.Point(57, 71)
        Me.Label476.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(191, 19)
        Me.Label476.TabIndex = 33
        Me.Label476.Text = "環境作用の程度を表す係数"
        '
        'Label477
        '
        Me.Label477.Location = New System.Drawing.Point(57, 37)
        Me.Label477.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(191, 31)
        Me.Label477.TabIndex = 32
        Me.Label477.Text = "中性化深さの設計用値の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ばらつきを考慮した部分係数"
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Location = New System.Drawing.Point(29, 232)
        Me.Label478.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(33, 15)
        Me.Label478.TabIndex = 27
        Me.Label478.Text = "c　："
        '
        'Txt_gm1003
        '
        Me.Txt_gm1003.Location = New System.Drawing.Point(302, 39)
        Me.Txt_gm1003.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1003.Name = "Txt_gm1003"
        Me.Txt_gm1003.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1003.TabIndex = 3
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Location = New System.Drawing.Point(19, 46)
        Me.Label480.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(40, 15)
        Me.Label480.TabIndex = 24
        Me.Label480.Text = "γ　："
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Location = New System.Drawing.Point(19, 72)
        Me.Label481.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(40, 15)
        Me.Label481.TabIndex = 25
        Me.Label481.Text = "β　："
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Location = New System.Drawing.Point(19, 95)
        Me.Label482.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(40, 15)
        Me.Label482.TabIndex = 26
        Me.Label482.Text = "γ　："
        '
        'Gpb_gm1107
        '
        Me.Gpb_gm1107.Controls.Add(Me.Gpb_gm1146)
        Me.Gpb_gm1107.Controls.Add(Me.Gpb_gm1137)
        Me.Gpb_gm1107.Location = New System.Drawing.Point(353, 159)
        Me.Gpb_gm1107.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1107.Name = "Gpb_gm1107"
        Me.Gpb_gm1107.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1107.Size = New System.Drawing.Size(216, 125)
        Me.Gpb_gm1107.TabIndex = 4
        Me.Gpb_gm1107.TabStop = False
        Me.Gpb_gm1107.Text = "主桁－変動作用"
        '
        'Gpb_gm1146
        '
        Me.Gpb_gm1146.Controls.Add(Me.Opt_gm1029)
        Me.Gpb_gm1146.Controls.Add(Me.Opt_gm1028)
        Me.Gpb_gm1146.Location = New System.Drawing.Point(13, 70)
        Me.Gpb_gm1146.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1146.Name = "Gpb_gm1146"
        Me.Gpb_gm1146.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1146.Size = New System.Drawing.Size(190, 50)
        Me.Gpb_gm1146.TabIndex = 2
        Me.Gpb_gm1146.TabStop = False
        Me.Gpb_gm1146.Text = "曲げモーメントの照査"
        '
        'Opt_gm1029
        '
        Me.Opt_gm1029.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1029.Location = New System.Drawing.Point(95, 18)
        Me.Opt_gm1029.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1029.Name = "Opt_gm1029"
        Me.Opt_gm1029.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm1029.TabIndex = 1
        Me.Opt_gm1029.TabStop = True
        Me.Opt_gm1029.Text = "正・負"
        Me.Opt_gm1029.UseVisualStyleBackColor = True
        '
        'Opt_gm1028
        '
        Me.Opt_gm1028.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1028.Location = New System.Drawing.Point(10, 18)
        Me.Opt_gm1028.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1028.Name = "Opt_gm1028"
        Me.Opt_gm1028.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm1028.TabIndex = 0
        Me.Opt_gm1028.TabStop = True
        Me.Opt_gm1028.Text = "正のみ"
        Me.Opt_gm1028.UseVisualStyleBackColor = True
        '
        'Gpb_gm1137
        '
        Me.Gpb_gm1137.Controls.Add(Me.Opt_gm1017)
        Me.Gpb_gm1137.Controls.Add(Me.Opt_gm1016)
        Me.Gpb_gm1137.Location = New System.Drawing.Point(13, 20)
        Me.Gpb_gm1137.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1137.Name = "Gpb_gm1137"
        Me.Gpb_gm1137.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1137.Size = New System.Drawing.Size(190, 47)
        Me.Gpb_gm1137.TabIndex = 1
        Me.Gpb_gm1137.TabStop = False
        Me.Gpb_gm1137.Text = "変動荷重の使用"
        '
        'Opt_gm1017
        '
        Me.Opt_gm1017.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1017.Location = New System.Drawing.Point(96, 18)
        Me.Opt_gm1017.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1017.Name = "Opt_gm1017"
        Me.Opt_gm1017.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm1017.TabIndex = 1
        Me.Opt_gm1017.TabStop = True
        Me.Opt_gm1017.Text = "最大項目"
        Me.Opt_gm1017.UseVisualStyleBackColor = True
        '
        'Opt_gm1016
        '
        Me.Opt_gm1016.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1016.Location = New System.Drawing.Point(10, 18)
        Me.Opt_gm1016.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1016.Name = "Opt_gm1016"
        Me.Opt_gm1016.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm1016.TabIndex = 0
        Me.Opt_gm1016.TabStop = True
        Me.Opt_gm1016.Text = "全て"
        Me.Opt_gm1016.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Opt_gm1031)
        Me.GroupBox21.Controls.Add(Me.Opt_gm1030)
        Me.GroupBox21.Location = New System.Drawing.Point(712, 78)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox21.Size = New System.Drawing.Size(213, 71)
        Me.GroupBox21.TabIndex = 1
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "せん断の検討で用いる主桁断面"
        '
        'Opt_gm1031
        '
        Me.Opt_gm1031.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1031.Location = New System.Drawing.Point(10, 42)
        Me.Opt_gm1031.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1031.Name = "Opt_gm1031"
        Me.Opt_gm1031.Size = New System.Drawing.Size(189, 24)
        Me.Opt_gm1031.TabIndex = 1
        Me.Opt_gm1031.TabStop = True
        Me.Opt_gm1031.Text = "場所打換算断面(PC換算)"
        Me.Opt_gm1031.UseVisualStyleBackColor = True
        '
        'Opt_gm1030
        '
        Me.Opt_gm1030.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1030.Location = New System.Drawing.Point(10, 18)
        Me.Opt_gm1030.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1030.Name = "Opt_gm1030"
        Me.Opt_gm1030.Size = New System.Drawing.Size(189, 24)
        Me.Opt_gm1030.TabIndex = 0
        Me.Opt_gm1030.TabStop = True
        Me.Opt_gm1030.Text = "コンクリート総断面"
        Me.Opt_gm1030.UseVisualStyleBackColor = True
        '
        'Panel159
        '
        Me.Panel159.Controls.Add(Me.Gpb_gm1108)
        Me.Panel159.Controls.Add(Me.Gpb_gm1111)
        Me.Panel159.Controls.Add(Me.Gpb_gm1110)
        Me.Panel159.Controls.Add(Me.Gpb_gm1109)
        Me.Panel159.Location = New System.Drawing.Point(2, 3)
        Me.Panel159.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(708, 154)
        Me.Panel159.TabIndex = 0
        '
        'Gpb_gm1108
        '
        Me.Gpb_gm1108.Controls.Add(Me.Gpb_gm1136)
        Me.Gpb_gm1108.Controls.Add(Me.Opt_gm1001)
        Me.Gpb_gm1108.Controls.Add(Me.Opt_gm1000)
        Me.Gpb_gm1108.Location = New System.Drawing.Point(1, 1)
        Me.Gpb_gm1108.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1108.Name = "Gpb_gm1108"
        Me.Gpb_gm1108.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1108.Size = New System.Drawing.Size(386, 87)
        Me.Gpb_gm1108.TabIndex = 0
        Me.Gpb_gm1108.TabStop = False
        Me.Gpb_gm1108.Text = "かぶり"
        '
        'Gpb_gm1136
        '
        Me.Gpb_gm1136.Controls.Add(Me.Opt_gm1015)
        Me.Gpb_gm1136.Controls.Add(Me.Opt_gm1014)
        Me.Gpb_gm1136.Location = New System.Drawing.Point(143, 12)
        Me.Gpb_gm1136.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1136.Name = "Gpb_gm1136"
        Me.Gpb_gm1136.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1136.Size = New System.Drawing.Size(239, 71)
        Me.Gpb_gm1136.TabIndex = 2
        Me.Gpb_gm1136.TabStop = False
        Me.Gpb_gm1136.Text = "純かぶりの設定方法"
        '
        'Opt_gm1015
        '
        Me.Opt_gm1015.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1015.Location = New System.Drawing.Point(10, 42)
        Me.Opt_gm1015.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1015.Name = "Opt_gm1015"
        Me.Opt_gm1015.Size = New System.Drawing.Size(225, 24)
        Me.Opt_gm1015.TabIndex = 1
        Me.Opt_gm1015.TabStop = True
        Me.Opt_gm1015.Text = "縦方向を用いる"
        Me.Opt_gm1015.UseVisualStyleBackColor = True
        '
        'Opt_gm1014
        '
        Me.Opt_gm1014.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1014.Location = New System.Drawing.Point(10, 18)
        Me.Opt_gm1014.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1014.Name = "Opt_gm1014"
        Me.Opt_gm1014.Size = New System.Drawing.Size(225, 24)
        Me.Opt_gm1014.TabIndex = 0
        Me.Opt_gm1014.TabStop = True
        Me.Opt_gm1014.Text = "縦方向、横方向と比較して用いる"
        Me.Opt_gm1014.UseVisualStyleBackColor = True
        '
        'Opt_gm1001
        '
        Me.Opt_gm1001.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1001.Location = New System.Drawing.Point(10, 42)
        Me.Opt_gm1001.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1001.Name = "Opt_gm1001"
        Me.Opt_gm1001.Size = New System.Drawing.Size(124, 24)
        Me.Opt_gm1001.TabIndex = 1
        Me.Opt_gm1001.TabStop = True
        Me.Opt_gm1001.Text = "入力値"
        Me.Opt_gm1001.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm1001.UseVisualStyleBackColor = True
        '
        'Opt_gm1000
        '
        Me.Opt_gm1000.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1000.Location = New System.Drawing.Point(10, 18)
        Me.Opt_gm1000.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1000.Name = "Opt_gm1000"
        Me.Opt_gm1000.Size = New System.Drawing.Size(124, 24)
        Me.Opt_gm1000.TabIndex = 0
        Me.Opt_gm1000.TabStop = True
        Me.Opt_gm1000.Text = "最小かぶり"
        Me.Opt_gm1000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm1000.UseVisualStyleBackColor = True
        '
        'Gpb_gm1111
        '
        Me.Gpb_gm1111.Controls.Add(Me.Txt_gm1343)
        Me.Gpb_gm1111.Location = New System.Drawing.Point(390, 109)
        Me.Gpb_gm1111.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1111.Name = "Gpb_gm1111"
        Me.Gpb_gm1111.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1111.Size = New System.Drawing.Size(316, 44)
        Me.Gpb_gm1111.TabIndex = 3
        Me.Gpb_gm1111.TabStop = False
        Me.Gpb_gm1111.Text = "変動荷重の頻度の影響を考慮する係数"
        '
        'Txt_gm1343
        '
        Me.Txt_gm1343.Location = New System.Drawing.Point(230, 17)
        Me.Txt_gm1343.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1343.Name = "Txt_gm1343"
        Me.Txt_gm1343.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1343.TabIndex = 0
        '
        'Gpb_gm1110
        '
        Me.Gpb_gm1110.Controls.Add(Me.Txt_gm1338)
        Me.Gpb_gm1110.Controls.Add(Me.Txt_gm1337)
        Me.Gpb_gm1110.Controls.Add(Me.Txt_gm1336)
        Me.Gpb_gm1110.Controls.Add(Me.Label484)
        Me.Gpb_gm1110.Controls.Add(Me.Label400)
        Me.Gpb_gm1110.Controls.Add(Me.Label401)
        Me.Gpb_gm1110.Location = New System.Drawing.Point(1, 89)
        Me.Gpb_gm1110.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1110.Name = "Gpb_gm1110"
        Me.Gpb_gm1110.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1110.Size = New System.Drawing.Size(386, 64)
        Me.Gpb_gm1110.TabIndex = 2
        Me.Gpb_gm1110.TabStop = False
        Me.Gpb_gm1110.Text = "コンクリートの乾燥収縮及びクリープによるひび割れを考慮するための係数"
        '
        'Txt_gm1338
        '
        Me.Txt_gm1338.Location = New System.Drawing.Point(265, 37)
        Me.Txt_gm1338.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1338.Name = "Txt_gm1338"
        Me.Txt_gm1338.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1338.TabIndex = 2
        '
        'Txt_gm1337
        '
        Me.Txt_gm1337.Location = New System.Drawing.Point(170, 37)
        Me.Txt_gm1337.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1337.Name = "Txt_gm1337"
        Me.Txt_gm1337.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1337.TabIndex = 1
        '
        'Txt_gm1336
        '
        Me.Txt_gm1336.Location = New System.Drawing.Point(76, 37)
        Me.Txt_gm1336.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1336.Name = "Txt_gm1336"
        Me.Txt_gm1336.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1336.TabIndex = 0
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Location = New System.Drawing.Point(277, 20)
        Me.Label484.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(52, 15)
        Me.Label484.TabIndex = 28
        Me.Label484.Text = "連結部"
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(191, 20)
        Me.Label400.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(37, 15)
        Me.Label400.TabIndex = 26
        Me.Label400.Text = "主桁"
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Location = New System.Drawing.Point(97, 20)
        Me.Label401.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(37, 15)
        Me.Label401.TabIndex = 25
        Me.Label401.Text = "受梁"
        '
        'Gpb_gm1109
        '
        Me.Gpb_gm1109.Controls.Add(Me.Gpb_gm1148)
        Me.Gpb_gm1109.Controls.Add(Me.Gpb_gm1147)
        Me.Gpb_gm1109.Controls.Add(Me.Label483)
        Me.Gpb_gm1109.Controls.Add(Me.Txt_gm1335)
        Me.Gpb_gm1109.Location = New System.Drawing.Point(390, 1)
        Me.Gpb_gm1109.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1109.Name = "Gpb_gm1109"
        Me.Gpb_gm1109.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1109.Size = New System.Drawing.Size(316, 107)
        Me.Gpb_gm1109.TabIndex = 1
        Me.Gpb_gm1109.TabStop = False
        Me.Gpb_gm1109.Text = "許容ひび割れ幅の係数"
        '
        'Gpb_gm1148
        '
        Me.Gpb_gm1148.Controls.Add(Me.Txt_gm1333)
        Me.Gpb_gm1148.Controls.Add(Me.Txt_gm1334)
        Me.Gpb_gm1148.Controls.Add(Me.Txt_gm1332)
        Me.Gpb_gm1148.Controls.Add(Me.Label582)
        Me.Gpb_gm1148.Controls.Add(Me.Label581)
        Me.Gpb_gm1148.Controls.Add(Me.Label577)
        Me.Gpb_gm1148.Controls.Add(Me.Label580)
        Me.Gpb_gm1148.Location = New System.Drawing.Point(142, 15)
        Me.Gpb_gm1148.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1148.Name = "Gpb_gm1148"
        Me.Gpb_gm1148.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1148.Size = New System.Drawing.Size(170, 89)
        Me.Gpb_gm1148.TabIndex = 1
        Me.Gpb_gm1148.TabStop = False
        Me.Gpb_gm1148.Text = "受梁"
        '
        'Txt_gm1333
        '
        Me.Txt_gm1333.Location = New System.Drawing.Point(87, 62)
        Me.Txt_gm1333.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1333.Name = "Txt_gm1333"
        Me.Txt_gm1333.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1333.TabIndex = 2
        '
        'Txt_gm1334
        '
        Me.Txt_gm1334.Location = New System.Drawing.Point(87, 37)
        Me.Txt_gm1334.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1334.Name = "Txt_gm1334"
        Me.Txt_gm1334.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1334.TabIndex = 1
        '
        'Txt_gm1332
        '
        Me.Txt_gm1332.Location = New System.Drawing.Point(87, 12)
        Me.Txt_gm1332.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1332.Name = "Txt_gm1332"
        Me.Txt_gm1332.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1332.TabIndex = 0
        '
        'Label582
        '
        Me.Label582.Location = New System.Drawing.Point(4, 24)
        Me.Label582.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(17, 36)
        Me.Label582.TabIndex = 31
        Me.Label582.Text = "上側"
        '
        'Label581
        '
        Me.Label581.AutoSize = True
        Me.Label581.Location = New System.Drawing.Point(28, 42)
        Me.Label581.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(52, 15)
        Me.Label581.TabIndex = 30
        Me.Label581.Text = "施工時"
        '
        'Label577
        '
        Me.Label577.AutoSize = True
        Me.Label577.Location = New System.Drawing.Point(28, 18)
        Me.Label577.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(52, 15)
        Me.Label577.TabIndex = 28
        Me.Label577.Text = "完成時"
        '
        'Label580
        '
        Me.Label580.AutoSize = True
        Me.Label580.Location = New System.Drawing.Point(4, 66)
        Me.Label580.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(37, 15)
        Me.Label580.TabIndex = 29
        Me.Label580.Text = "下側"
        '
        'Gpb_gm1147
        '
        Me.Gpb_gm1147.Controls.Add(Me.Txt_gm1331)
        Me.Gpb_gm1147.Controls.Add(Me.Txt_gm1330)
        Me.Gpb_gm1147.Controls.Add(Me.Label397)
        Me.Gpb_gm1147.Controls.Add(Me.Label396)
        Me.Gpb_gm1147.Location = New System.Drawing.Point(4, 15)
        Me.Gpb_gm1147.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1147.Name = "Gpb_gm1147"
        Me.Gpb_gm1147.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1147.Size = New System.Drawing.Size(135, 72)
        Me.Gpb_gm1147.TabIndex = 0
        Me.Gpb_gm1147.TabStop = False
        Me.Gpb_gm1147.Text = "主桁"
        '
        'Txt_gm1331
        '
        Me.Txt_gm1331.Location = New System.Drawing.Point(52, 41)
        Me.Txt_gm1331.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1331.Name = "Txt_gm1331"
        Me.Txt_gm1331.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1331.TabIndex = 1
        '
        'Txt_gm1330
        '
        Me.Txt_gm1330.Location = New System.Drawing.Point(52, 16)
        Me.Txt_gm1330.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1330.Name = "Txt_gm1330"
        Me.Txt_gm1330.Size = New System.Drawing.Size(79, 22)
        Me.Txt_gm1330.TabIndex = 0
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.Location = New System.Drawing.Point(9, 21)
        Me.Label397.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(37, 15)
        Me.Label397.TabIndex = 26
        Me.Label397.Text = "上側"
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Location = New System.Drawing.Point(9, 46)
        Me.Label396.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(37, 15)
        Me.Label396.TabIndex = 27
        Me.Label396.Text = "下側"
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Location = New System.Drawing.Point(279, 20)
        Me.Label483.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(52, 15)
        Me.Label483.TabIndex = 30
        Me.Label483.Text = "連結部"
        '
        'Txt_gm1335
        '
        Me.Txt_gm1335.Location = New System.Drawing.Point(249, 64)
        Me.Txt_gm1335.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1335.Name = "Txt_gm1335"
        Me.Txt_gm1335.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm1335.TabIndex = 5
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.Pnl_gm1000)
        Me.GroupBox6.Location = New System.Drawing.Point(712, 154)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(213, 372)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "せん断ひび割れに対する検討"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Opt_gm1019)
        Me.GroupBox7.Controls.Add(Me.Opt_gm1018)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 19)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(197, 50)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "せん断補強筋応力度の算定"
        '
        'Opt_gm1019
        '
        Me.Opt_gm1019.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1019.Location = New System.Drawing.Point(99, 18)
        Me.Opt_gm1019.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1019.Name = "Opt_gm1019"
        Me.Opt_gm1019.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm1019.TabIndex = 1
        Me.Opt_gm1019.TabStop = True
        Me.Opt_gm1019.Text = "特性値"
        Me.Opt_gm1019.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm1019.UseVisualStyleBackColor = True
        '
        'Opt_gm1018
        '
        Me.Opt_gm1018.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1018.Location = New System.Drawing.Point(10, 18)
        Me.Opt_gm1018.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1018.Name = "Opt_gm1018"
        Me.Opt_gm1018.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm1018.TabIndex = 0
        Me.Opt_gm1018.TabStop = True
        Me.Opt_gm1018.Text = "設計用値"
        Me.Opt_gm1018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm1018.UseVisualStyleBackColor = True
        '
        'Pnl_gm1000
        '
        Me.Pnl_gm1000.Controls.Add(Me.Label349)
        Me.Pnl_gm1000.Controls.Add(Me.GridofSdn_SHK)
        Me.Pnl_gm1000.Controls.Add(Me.Label545)
        Me.Pnl_gm1000.Controls.Add(Me.Label350)
        Me.Pnl_gm1000.Controls.Add(Me.Label542)
        Me.Pnl_gm1000.Controls.Add(Me.Label303)
        Me.Pnl_gm1000.Controls.Add(Me.Label543)
        Me.Pnl_gm1000.Controls.Add(Me.Label304)
        Me.Pnl_gm1000.Controls.Add(Me.Label544)
        Me.Pnl_gm1000.Controls.Add(Me.Label348)
        Me.Pnl_gm1000.Controls.Add(Me.Label286)
        Me.Pnl_gm1000.Controls.Add(Me.Label290)
        Me.Pnl_gm1000.Controls.Add(Me.Label287)
        Me.Pnl_gm1000.Controls.Add(Me.Label295)
        Me.Pnl_gm1000.Controls.Add(Me.Label289)
        Me.Pnl_gm1000.Controls.Add(Me.Label301)
        Me.Pnl_gm1000.Controls.Add(Me.Label288)
        Me.Pnl_gm1000.Location = New System.Drawing.Point(11, 82)
        Me.Pnl_gm1000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm1000.Name = "Pnl_gm1000"
        Me.Pnl_gm1000.Size = New System.Drawing.Size(189, 276)
        Me.Pnl_gm1000.TabIndex = 1
        '
        'Label349
        '
        Me.Label349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label349.Location = New System.Drawing.Point(62, 253)
        Me.Label349.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(60, 22)
        Me.Label349.TabIndex = 31
        Me.Label349.Text = "No.04"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridofSdn_SHK
        '
        Me.GridofSdn_SHK.AEC_Cell_Col_Flg = True
        Me.GridofSdn_SHK.AEC_Cell_EditFlg = True
        Me.GridofSdn_SHK.AEC_Cell_MAX_Value = 0
        Me.GridofSdn_SHK.AEC_Cell_MIN_Value = 0
        Me.GridofSdn_SHK.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofSdn_SHK.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofSdn_SHK.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofSdn_SHK.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofSdn_SHK.AEC_EnterFlg = False
        Me.GridofSdn_SHK.AEC_GridName = ""
        Me.GridofSdn_SHK.AEC_Gyo_CFlg = False
        Me.GridofSdn_SHK.AEC_Gyo_Nmax = 0
        Me.GridofSdn_SHK.AEC_HelpMsgCtl = Nothing
        Me.GridofSdn_SHK.AEC_HelpMsgFlag = False
        Me.GridofSdn_SHK.Aec_Img_Click_Flg = True
        Me.GridofSdn_SHK.AEC_Img_Enb_Change = 0
        Me.GridofSdn_SHK.AEC_KeyCmdDelFlg = False
        Me.GridofSdn_SHK.AEC_LeaveEv_Flg = 0
        Me.GridofSdn_SHK.AEC_LineMenuFlag = False
        Me.GridofSdn_SHK.AEC_LineNoFlag = False
        Me.GridofSdn_SHK.AEC_ReadOnly_Flg = False
        Me.GridofSdn_SHK.AEC_RowCount = 0
        Me.GridofSdn_SHK.AEC_SelectCellColor_Flg = False
        Me.GridofSdn_SHK.AEC_Txt_Enb_Change = 0
        Me.GridofSdn_SHK.AllowUserToAddRows = False
        Me.GridofSdn_SHK.AllowUserToDeleteRows = False
        Me.GridofSdn_SHK.AllowUserToResizeColumns = False
        Me.GridofSdn_SHK.AllowUserToResizeRows = False
        Me.GridofSdn_SHK.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofSdn_SHK.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofSdn_SHK.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    End Sub

End Class

Partial Class FrmM_GnkJkn
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Gpb_gm1104.Size = New System.Drawing.Size(445, 115)
        Me.Gpb_gm1104.TabIndex = 2
        Me.Gpb_gm1104.TabStop = False
        Me.Gpb_gm1104.Text = "部材係数"
        '
        'Txt_gm1323
        '
        Me.Txt_gm1323.Location = New System.Drawing.Point(347, 82)
        Me.Txt_gm1323.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1323.Name = "Txt_gm1323"
        Me.Txt_gm1323.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1323.TabIndex = 11
        '
        'Txt_gm1322
        '
        Me.Txt_gm1322.Location = New System.Drawing.Point(274, 82)
        Me.Txt_gm1322.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1322.Name = "Txt_gm1322"
        Me.Txt_gm1322.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1322.TabIndex = 10
        '
        'Txt_gm1321
        '
        Me.Txt_gm1321.Location = New System.Drawing.Point(201, 82)
        Me.Txt_gm1321.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1321.Name = "Txt_gm1321"
        Me.Txt_gm1321.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1321.TabIndex = 9
        '
        'Txt_gm1320
        '
        Me.Txt_gm1320.Location = New System.Drawing.Point(128, 82)
        Me.Txt_gm1320.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1320.Name = "Txt_gm1320"
        Me.Txt_gm1320.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1320.TabIndex = 8
        '
        'Txt_gm1319
        '
        Me.Txt_gm1319.Location = New System.Drawing.Point(347, 57)
        Me.Txt_gm1319.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1319.Name = "Txt_gm1319"
        Me.Txt_gm1319.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1319.TabIndex = 7
        '
        'Txt_gm1318
        '
        Me.Txt_gm1318.Location = New System.Drawing.Point(274, 57)
        Me.Txt_gm1318.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1318.Name = "Txt_gm1318"
        Me.Txt_gm1318.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1318.TabIndex = 6
        '
        'Txt_gm1317
        '
        Me.Txt_gm1317.Location = New System.Drawing.Point(201, 57)
        Me.Txt_gm1317.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1317.Name = "Txt_gm1317"
        Me.Txt_gm1317.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1317.TabIndex = 5
        '
        'Txt_gm1316
        '
        Me.Txt_gm1316.Location = New System.Drawing.Point(128, 57)
        Me.Txt_gm1316.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1316.Name = "Txt_gm1316"
        Me.Txt_gm1316.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1316.TabIndex = 4
        '
        'Txt_gm1315
        '
        Me.Txt_gm1315.Location = New System.Drawing.Point(347, 32)
        Me.Txt_gm1315.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1315.Name = "Txt_gm1315"
        Me.Txt_gm1315.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1315.TabIndex = 3
        '
        'Lbl_gm1115
        '
        Me.Lbl_gm1115.AutoSize = True
        Me.Lbl_gm1115.Location = New System.Drawing.Point(350, 14)
        Me.Lbl_gm1115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1115.Name = "Lbl_gm1115"
        Me.Lbl_gm1115.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1115.TabIndex = 36
        Me.Lbl_gm1115.Text = "疲労限界"
        '
        'Txt_gm1314
        '
        Me.Txt_gm1314.Location = New System.Drawing.Point(274, 32)
        Me.Txt_gm1314.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1314.Name = "Txt_gm1314"
        Me.Txt_gm1314.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1314.TabIndex = 2
        '
        'Lbl_gm1113
        '
        Me.Lbl_gm1113.AutoSize = True
        Me.Lbl_gm1113.Location = New System.Drawing.Point(204, 14)
        Me.Lbl_gm1113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1113.Name = "Lbl_gm1113"
        Me.Lbl_gm1113.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1113.TabIndex = 32
        Me.Lbl_gm1113.Text = "変動状態"
        '
        'Txt_gm1313
        '
        Me.Txt_gm1313.Location = New System.Drawing.Point(201, 32)
        Me.Txt_gm1313.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1313.Name = "Txt_gm1313"
        Me.Txt_gm1313.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1313.TabIndex = 1
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Location = New System.Drawing.Point(16, 86)
        Me.Label379.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(82, 15)
        Me.Label379.TabIndex = 31
        Me.Label379.Text = "軸方向耐力"
        '
        'Txt_gm1312
        '
        Me.Txt_gm1312.Location = New System.Drawing.Point(128, 32)
        Me.Txt_gm1312.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1312.Name = "Txt_gm1312"
        Me.Txt_gm1312.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1312.TabIndex = 0
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Location = New System.Drawing.Point(16, 59)
        Me.Label380.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(77, 15)
        Me.Label380.TabIndex = 27
        Me.Label380.Text = "せん断耐力"
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Location = New System.Drawing.Point(16, 35)
        Me.Label381.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(64, 15)
        Me.Label381.TabIndex = 23
        Me.Label381.Text = "曲げ耐力"
        '
        'Lbl_gm1114
        '
        Me.Lbl_gm1114.AutoSize = True
        Me.Lbl_gm1114.Location = New System.Drawing.Point(277, 14)
        Me.Lbl_gm1114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1114.Name = "Lbl_gm1114"
        Me.Lbl_gm1114.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1114.TabIndex = 22
        Me.Lbl_gm1114.Text = "使用限界"
        '
        'Lbl_gm1112
        '
        Me.Lbl_gm1112.AutoSize = True
        Me.Lbl_gm1112.Location = New System.Drawing.Point(131, 14)
        Me.Lbl_gm1112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1112.Name = "Lbl_gm1112"
        Me.Lbl_gm1112.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1112.TabIndex = 20
        Me.Lbl_gm1112.Text = "永続状態"
        '
        'Gpb_gm1103
        '
        Me.Gpb_gm1103.Controls.Add(Me.Txt_gm1329)
        Me.Gpb_gm1103.Controls.Add(Me.Txt_gm1328)
        Me.Gpb_gm1103.Controls.Add(Me.Txt_gm1327)
        Me.Gpb_gm1103.Controls.Add(Me.Txt_gm1326)
        Me.Gpb_gm1103.Controls.Add(Me.Txt_gm1325)
        Me.Gpb_gm1103.Controls.Add(Me.Txt_gm1324)
        Me.Gpb_gm1103.Controls.Add(Me.Lbl_gm1118)
        Me.Gpb_gm1103.Controls.Add(Me.Label317)
        Me.Gpb_gm1103.Controls.Add(Me.Label318)
        Me.Gpb_gm1103.Controls.Add(Me.Lbl_gm1117)
        Me.Gpb_gm1103.Controls.Add(Me.Lbl_gm1116)
        Me.Gpb_gm1103.Location = New System.Drawing.Point(454, 314)
        Me.Gpb_gm1103.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1103.Name = "Gpb_gm1103"
        Me.Gpb_gm1103.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1103.Size = New System.Drawing.Size(385, 89)
        Me.Gpb_gm1103.TabIndex = 3
        Me.Gpb_gm1103.TabStop = False
        Me.Gpb_gm1103.Text = "材料係数"
        '
        'Txt_gm1329
        '
        Me.Txt_gm1329.Location = New System.Drawing.Point(274, 57)
        Me.Txt_gm1329.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1329.Name = "Txt_gm1329"
        Me.Txt_gm1329.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1329.TabIndex = 5
        '
        'Txt_gm1328
        '
        Me.Txt_gm1328.Location = New System.Drawing.Point(201, 57)
        Me.Txt_gm1328.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1328.Name = "Txt_gm1328"
        Me.Txt_gm1328.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1328.TabIndex = 4
        '
        'Txt_gm1327
        '
        Me.Txt_gm1327.Location = New System.Drawing.Point(128, 57)
        Me.Txt_gm1327.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1327.Name = "Txt_gm1327"
        Me.Txt_gm1327.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1327.TabIndex = 3
        '
        'Txt_gm1326
        '
        Me.Txt_gm1326.Location = New System.Drawing.Point(274, 32)
        Me.Txt_gm1326.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1326.Name = "Txt_gm1326"
        Me.Txt_gm1326.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1326.TabIndex = 2
        '
        'Txt_gm1325
        '
        Me.Txt_gm1325.Location = New System.Drawing.Point(201, 32)
        Me.Txt_gm1325.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1325.Name = "Txt_gm1325"
        Me.Txt_gm1325.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1325.TabIndex = 1
        '
        'Txt_gm1324
        '
        Me.Txt_gm1324.Location = New System.Drawing.Point(128, 32)
        Me.Txt_gm1324.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1324.Name = "Txt_gm1324"
        Me.Txt_gm1324.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1324.TabIndex = 0
        '
        'Lbl_gm1118
        '
        Me.Lbl_gm1118.AutoSize = True
        Me.Lbl_gm1118.Location = New System.Drawing.Point(276, 14)
        Me.Lbl_gm1118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1118.Name = "Lbl_gm1118"
        Me.Lbl_gm1118.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1118.TabIndex = 35
        Me.Lbl_gm1118.Text = "疲労限界"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(16, 59)
        Me.Label317.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(37, 15)
        Me.Label317.TabIndex = 32
        Me.Label317.Text = "鉄筋"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(16, 35)
        Me.Label318.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(70, 15)
        Me.Label318.TabIndex = 29
        Me.Label318.Text = "コンクリート"
        '
        'Lbl_gm1117
        '
        Me.Lbl_gm1117.AutoSize = True
        Me.Lbl_gm1117.Location = New System.Drawing.Point(203, 14)
        Me.Lbl_gm1117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1117.Name = "Lbl_gm1117"
        Me.Lbl_gm1117.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1117.TabIndex = 28
        Me.Lbl_gm1117.Text = "使用限界"
        '
        'Lbl_gm1116
        '
        Me.Lbl_gm1116.AutoSize = True
        Me.Lbl_gm1116.Location = New System.Drawing.Point(132, 14)
        Me.Lbl_gm1116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1116.Name = "Lbl_gm1116"
        Me.Lbl_gm1116.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1116.TabIndex = 26
        Me.Lbl_gm1116.Text = "終局限界"
        '
        'Tab_P111
        '
        Me.Tab_P111.Controls.Add(Me.Gpb_gm1106)
        Me.Tab_P111.Controls.Add(Me.Bt_Help1101)
        Me.Tab_P111.Controls.Add(Me.Gpb_gm1105)
        Me.Tab_P111.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P111.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P111.Name = "Tab_P111"
        Me.Tab_P111.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P111.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P111.TabIndex = 0
        Me.Tab_P111.Text = "荷重係数"
        Me.Tab_P111.UseVisualStyleBackColor = True
        '
        'Gpb_gm1106
        '
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1255)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1254)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1253)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1252)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1259)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1258)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1257)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1256)
        Me.Gpb_gm1106.Controls.Add(Me.Label382)
        Me.Gpb_gm1106.Controls.Add(Me.Label383)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1251)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1250)
        Me.Gpb_gm1106.Controls.Add(Me.Label575)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1249)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1248)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1223)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1219)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1222)
        Me.Gpb_gm1106.Controls.Add(Me.Label504)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1221)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1220)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1218)
        Me.Gpb_gm1106.Controls.Add(Me.Label505)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1217)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1216)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1247)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1243)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1239)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1235)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1231)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1227)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1215)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1211)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1207)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1203)
        Me.Gpb_gm1106.Controls.Add(Me.Lbl_gm1124)
        Me.Gpb_gm1106.Controls.Add(Me.Label507)
        Me.Gpb_gm1106.Controls.Add(Me.Label508)
        Me.Gpb_gm1106.Controls.Add(Me.Label509)
        Me.Gpb_gm1106.Controls.Add(Me.Label510)
        Me.Gpb_gm1106.Controls.Add(Me.Label511)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1246)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1245)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1244)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1242)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1241)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1240)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1238)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1237)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1236)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1234)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1233)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1232)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1230)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1229)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1228)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1226)
        Me.Gpb_gm1106.Controls.Add(Me.Label512)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1225)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1224)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1214)
        Me.Gpb_gm1106.Controls.Add(Me.Label513)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1213)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1212)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1210)
        Me.Gpb_gm1106.Controls.Add(Me.Label514)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1209)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1208)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1206)
        Me.Gpb_gm1106.Controls.Add(Me.Label515)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1205)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1204)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1202)
        Me.Gpb_gm1106.Controls.Add(Me.Label516)
        Me.Gpb_gm1106.Controls.Add(Me.Lbl_gm1123)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1201)
        Me.Gpb_gm1106.Controls.Add(Me.Lbl_gm1122)
        Me.Gpb_gm1106.Controls.Add(Me.Txt_gm1200)
        Me.Gpb_gm1106.Location = New System.Drawing.Point(476, 79)
        Me.Gpb_gm1106.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1106.Name = "Gpb_gm1106"
        Me.Gpb_gm1106.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1106.Size = New System.Drawing.Size(440, 422)
        Me.Gpb_gm1106.TabIndex = 1
        Me.Gpb_gm1106.TabStop = False
        Me.Gpb_gm1106.Text = "荷重係数－主桁"
        '
        'Txt_gm1255
        '
        Me.Txt_gm1255.Location = New System.Drawing.Point(346, 210)
        Me.Txt_gm1255.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1255.Name = "Txt_gm1255"
        Me.Txt_gm1255.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1255.TabIndex = 31
        '
        'Txt_gm1254
        '
        Me.Txt_gm1254.Location = New System.Drawing.Point(273, 210)
        Me.Txt_gm1254.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1254.Name = "Txt_gm1254"
        Me.Txt_gm1254.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1254.TabIndex = 30
        '
        'Txt_gm1253
        '
        Me.Txt_gm1253.Location = New System.Drawing.Point(200, 210)
        Me.Txt_gm1253.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1253.Name = "Txt_gm1253"
        Me.Txt_gm1253.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1253.TabIndex = 29
        '
        'Txt_gm1252
        '
        Me.Txt_gm1252.Location = New System.Drawing.Point(128, 210)
        Me.Txt_gm1252.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1252.Name = "Txt_gm1252"
        Me.Txt_gm1252.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1252.TabIndex = 28
        '
        'Txt_gm1259
        '
        Me.Txt_gm1259.Location = New System.Drawing.Point(346, 235)
        Me.Txt_gm1259.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1259.Name = "Txt_gm1259"
        Me.Txt_gm1259.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1259.TabIndex = 35
        '
        'Txt_gm1258
        '
        Me.Txt_gm1258.Location = New System.Drawing.Point(273, 235)
        Me.Txt_gm1258.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1258.Name = "Txt_gm1258"
        Me.Txt_gm1258.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1258.TabIndex = 34
        '
        'Txt_gm1257
        '
        Me.Txt_gm1257.Location = New System.Drawing.Point(200, 235)
        Me.Txt_gm1257.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1257.Name = "Txt_gm1257"
        Me.Txt_gm1257.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1257.TabIndex = 33
        '
        'Txt_gm1256
        '
        Me.Txt_gm1256.Location = New System.Drawing.Point(128, 235)
        Me.Txt_gm1256.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1256.Name = "Txt_gm1256"
        Me.Txt_gm1256.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1256.TabIndex = 32
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Location = New System.Drawing.Point(16, 239)
        Me.Label382.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(52, 15)
        Me.Label382.TabIndex = 97
        Me.Label382.Text = "風荷重"
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Location = New System.Drawing.Point(16, 214)
        Me.Label383.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(52, 15)
        Me.Label383.TabIndex = 92
        Me.Label383.Text = "牽引力"
        '
        'Txt_gm1251
        '
        Me.Txt_gm1251.Location = New System.Drawing.Point(346, 260)
        Me.Txt_gm1251.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1251.Name = "Txt_gm1251"
        Me.Txt_gm1251.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1251.TabIndex = 39
        '
        'Txt_gm1250
        '
        Me.Txt_gm1250.Location = New System.Drawing.Point(273, 260)
        Me.Txt_gm1250.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1250.Name = "Txt_gm1250"
        Me.Txt_gm1250.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1250.TabIndex = 38
        '
        'Label575
        '
        Me.Label575.AutoSize = True
        Me.Label575.Location = New System.Drawing.Point(16, 264)
        Me.Label575.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(52, 15)
        Me.Label575.TabIndex = 77
        Me.Label575.Text = "二次力"
        '
        'Txt_gm1249
        '
        Me.Txt_gm1249.Location = New System.Drawing.Point(200, 260)
        Me.Txt_gm1249.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1249.Name = "Txt_gm1249"
        Me.Txt_gm1249.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1249.TabIndex = 37
        '
        'Txt_gm1248
        '
        Me.Txt_gm1248.Location = New System.Drawing.Point(128, 260)
        Me.Txt_gm1248.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1248.Name = "Txt_gm1248"
        Me.Txt_gm1248.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1248.TabIndex = 36
        '
        'Txt_gm1223
        '
        Me.Txt_gm1223.Location = New System.Drawing.Point(346, 160)
        Me.Txt_gm1223.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1223.Name = "Txt_gm1223"
        Me.Txt_gm1223.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1223.TabIndex = 23
        '
        'Txt_gm1219
        '
        Me.Txt_gm1219.Location = New System.Drawing.Point(346, 135)
        Me.Txt_gm1219.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1219.Name = "Txt_gm1219"
        Me.Txt_gm1219.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1219.TabIndex = 19
        '
        'Txt_gm1222
        '
        Me.Txt_gm1222.Location = New System.Drawing.Point(273, 160)
        Me.Txt_gm1222.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1222.Name = "Txt_gm1222"
        Me.Txt_gm1222.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1222.TabIndex = 22
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.Location = New System.Drawing.Point(16, 164)
        Me.Label504.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(81, 15)
        Me.Label504.TabIndex = 72
        Me.Label504.Text = "変動　ｸﾚｰﾝ"
        '
        'Txt_gm1221
        '
        Me.Txt_gm1221.Location = New System.Drawing.Point(200, 160)
        Me.Txt_gm1221.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1221.Name = "Txt_gm1221"
        Me.Txt_gm1221.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1221.TabIndex = 21
        '
        'Txt_gm1220
        '
        Me.Txt_gm1220.Location = New System.Drawing.Point(128, 160)
        Me.Txt_gm1220.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1220.Name = "Txt_gm1220"
        Me.Txt_gm1220.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1220.TabIndex = 20
        '
        'Txt_gm1218
        '
        Me.Txt_gm1218.Location = New System.Drawing.Point(273, 135)
        Me.Txt_gm1218.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1218.Name = "Txt_gm1218"
        Me.Txt_gm1218.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1218.TabIndex = 18
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Location = New System.Drawing.Point(16, 139)
        Me.Label505.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(81, 15)
        Me.Label505.TabIndex = 71
        Me.Label505.Text = "永続　ｸﾚｰﾝ"
        '
        'Txt_gm1217
        '
        Me.Txt_gm1217.Location = New System.Drawing.Point(200, 135)
        Me.Txt_gm1217.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1217.Name = "Txt_gm1217"
        Me.Txt_gm1217.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1217.TabIndex = 17
        '
        'Txt_gm1216
        '
        Me.Txt_gm1216.Location = New System.Drawing.Point(128, 135)
        Me.Txt_gm1216.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1216.Name = "Txt_gm1216"
        Me.Txt_gm1216.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1216.TabIndex = 16
        '
        'Txt_gm1247
        '
        Me.Txt_gm1247.Location = New System.Drawing.Point(346, 385)
        Me.Txt_gm1247.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1247.Name = "Txt_gm1247"
        Me.Txt_gm1247.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1247.TabIndex = 59
        '
        'Txt_gm1243
        '
        Me.Txt_gm1243.Location = New System.Drawing.Point(346, 360)
        Me.Txt_gm1243.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1243.Name = "Txt_gm1243"
        Me.Txt_gm1243.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1243.TabIndex = 55
        '
        'Txt_gm1239
        '
        Me.Txt_gm1239.Location = New System.Drawing.Point(346, 335)
        Me.Txt_gm1239.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1239.Name = "Txt_gm1239"
        Me.Txt_gm1239.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1239.TabIndex = 51
        '
        'Txt_gm1235
        '
        Me.Txt_gm1235.Location = New System.Drawing.Point(346, 310)
        Me.Txt_gm1235.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1235.Name = "Txt_gm1235"
        Me.Txt_gm1235.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1235.TabIndex = 47
        '
        'Txt_gm1231
        '
        Me.Txt_gm1231.Location = New System.Drawing.Point(346, 285)
        Me.Txt_gm1231.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1231.Name = "Txt_gm1231"
        Me.Txt_gm1231.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1231.TabIndex = 43
        '
        'Txt_gm1227
        '
        Me.Txt_gm1227.Location = New System.Drawing.Point(346, 185)
        Me.Txt_gm1227.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1227.Name = "Txt_gm1227"
        Me.Txt_gm1227.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1227.TabIndex = 27
        '
        'Txt_gm1215
        '
        Me.Txt_gm1215.Location = New System.Drawing.Point(346, 110)
        Me.Txt_gm1215.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1215.Name = "Txt_gm1215"
        Me.Txt_gm1215.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1215.TabIndex = 15
        '
        'Txt_gm1211
        '
        Me.Txt_gm1211.Location = New System.Drawing.Point(346, 85)
        Me.Txt_gm1211.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1211.Name = "Txt_gm1211"
        Me.Txt_gm1211.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1211.TabIndex = 11
        '
        'Txt_gm1207
        '
        Me.Txt_gm1207.Location = New System.Drawing.Point(346, 60)
        Me.Txt_gm1207.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1207.Name = "Txt_gm1207"
        Me.Txt_gm1207.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1207.TabIndex = 7
        '
        'Txt_gm1203
        '
        Me.Txt_gm1203.Location = New System.Drawing.Point(346, 35)
        Me.Txt_gm1203.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1203.Name = "Txt_gm1203"
        Me.Txt_gm1203.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1203.TabIndex = 3
        '
        'Lbl_gm1124
        '
        Me.Lbl_gm1124.AutoSize = True
        Me.Lbl_gm1124.Location = New System.Drawing.Point(347, 16)
        Me.Lbl_gm1124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1124.Name = "Lbl_gm1124"
        Me.Lbl_gm1124.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1124.TabIndex = 59
        Me.Lbl_gm1124.Text = "疲労限界"
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Location = New System.Drawing.Point(16, 389)
        Me.Label507.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(94, 15)
        Me.Label507.TabIndex = 53
        Me.Label507.Text = "作用力 No.04"
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Location = New System.Drawing.Point(16, 364)
        Me.Label508.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(94, 15)
        Me.Label508.TabIndex = 52
        Me.Label508.Text = "作用力 No.03"
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Location = New System.Drawing.Point(16, 339)
        Me.Label509.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(94, 15)
        Me.Label509.TabIndex = 51
        Me.Label509.Text = "作用力 No.02"
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.Location = New System.Drawing.Point(16, 314)
        Me.Label510.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(94, 15)
        Me.Label510.TabIndex = 50
        Me.Label510.Text = "作用力 No.01"
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.Location = New System.Drawing.Point(16, 290)
        Me.Label511.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(52, 15)
        Me.Label511.TabIndex = 49
        Me.Label511.Text = "揚圧力"
        '
        'Txt_gm1246
        '
        Me.Txt_gm1246.Location = New System.Drawing.Point(273, 385)
        Me.Txt_gm1246.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1246.Name = "Txt_gm1246"
        Me.Txt_gm1246.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1246.TabIndex = 58
        '
        'Txt_gm1245
        '
        Me.Txt_gm1245.Location = New System.Drawing.Point(200, 385)
        Me.Txt_gm1245.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1245.Name = "Txt_gm1245"
        Me.Txt_gm1245.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1245.TabIndex = 57
        '
        'Txt_gm1244
        '
        Me.Txt_gm1244.Location = New System.Drawing.Point(128, 385)
        Me.Txt_gm1244.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1244.Name = "Txt_gm1244"
        Me.Txt_gm1244.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1244.TabIndex = 56
        '
        'Txt_gm1242
        '
        Me.Txt_gm1242.Location = New System.Drawing.Point(273, 360)
        Me.Txt_gm1242.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1242.Name = "Txt_gm1242"
        Me.Txt_gm1242.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1242.TabIndex = 54
        '
        'Txt_gm1241
        '
        Me.Txt_gm1241.Location = New System.Drawing.Point(200, 360)
        Me.Txt_gm1241.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1241.Name = "Txt_gm1241"
        Me.Txt_gm1241.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1241.TabIndex = 53
        '
        'Txt_gm1240
        '
        Me.Txt_gm1240.Location = New System.Drawing.Point(128, 360)
        Me.Txt_gm1240.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1240.Name = "Txt_gm1240"
        Me.Txt_gm1240.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1240.TabIndex = 52
        '
        'Txt_gm1238
        '
        Me.Txt_gm1238.Location = New System.Drawing.Point(273, 335)
        Me.Txt_gm1238.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1238.Name = "Txt_gm1238"
        Me.Txt_gm1238.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1238.TabIndex = 50
        '
        'Txt_gm1237
        '
        Me.Txt_gm1237.Location = New System.Drawing.Point(200, 335)
        Me.Txt_gm1237.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1237.Name = "Txt_gm1237"
        Me.Txt_gm1237.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1237.TabIndex = 49
        '
        'Txt_gm1236
        '
        Me.Txt_gm1236.Location = New System.Drawing.Point(128, 335)
        Me.Txt_gm1236.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1236.Name = "Txt_gm1236"
        Me.Txt_gm1236.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1236.TabIndex = 48
        '
        'Txt_gm1234
        '
        Me.Txt_gm1234.Location = New System.Drawing.Point(273, 310)
        Me.Txt_gm1234.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1234.Name = "Txt_gm1234"
        Me.Txt_gm1234.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1234.TabIndex = 46
        '
        'Txt_gm1233
        '
        Me.Txt_gm1233.Location = New System.Drawing.Point(200, 310)
        Me.Txt_gm1233.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1233.Name = "Txt_gm1233"
        Me.Txt_gm1233.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1233.TabIndex = 45
        '
        'Txt_gm1232
        '
        Me.Txt_gm1232.Location = New System.Drawing.Point(128, 310)
        Me.Txt_gm1232.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1232.Name = "Txt_gm1232"
        Me.Txt_gm1232.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1232.TabIndex = 44
        '
        'Txt_gm1230
        '
        Me.Txt_gm1230.Location = New System.Drawing.Point(273, 285)
        Me.Txt_gm1230.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1230.Name = "Txt_gm1230"
        Me.Txt_gm1230.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1230.TabIndex = 42
        '
        'Txt_gm1229
        '
        Me.Txt_gm1229.Location = New System.Drawing.Point(200, 285)
        Me.Txt_gm1229.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1229.Name = "Txt_gm1229"
        Me.Txt_gm1229.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1229.TabIndex = 41
        '
        'Txt_gm1228
        '
        Me.Txt_gm1228.Location = New System.Drawing.Point(128, 285)
        Me.Txt_gm1228.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1228.Name = "Txt_gm1228"
        Me.Txt_gm1228.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1228.TabIndex = 40
        '
        'Txt_gm1226
        '
        Me.Txt_gm1226.Location = New System.Drawing.Point(273, 185)
        Me.Txt_gm1226.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1226.Name = "Txt_gm1226"
        Me.Txt_gm1226.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1226.TabIndex = 26
        '
        'Label512
        '
        Me.Label512.AutoSize = True
        Me.Label512.Location = New System.Drawing.Point(16, 189)
        Me.Label512.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(52, 15)
        Me.Label512.TabIndex = 33
        Me.Label512.Text = "接岸力"
        '
        'Txt_gm1225
        '
        Me.Txt_gm1225.Location = New System.Drawing.Point(200, 185)
        Me.Txt_gm1225.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1225.Name = "Txt_gm1225"
        Me.Txt_gm1225.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1225.TabIndex = 25
        '
        'Txt_gm1224
        '
        Me.Txt_gm1224.Location = New System.Drawing.Point(128, 185)
        Me.Txt_gm1224.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1224.Name = "Txt_gm1224"
        Me.Txt_gm1224.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1224.TabIndex = 24
        '
        'Txt_gm1214
        '
        Me.Txt_gm1214.Location = New System.Drawing.Point(273, 110)
        Me.Txt_gm1214.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1214.Name = "Txt_gm1214"
        Me.Txt_gm1214.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1214.TabIndex = 14
        '
        'Label513
        '
        Me.Label513.AutoSize = True
        Me.Label513.Location = New System.Drawing.Point(16, 114)
        Me.Label513.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(52, 15)
        Me.Label513.TabIndex = 29
        Me.Label513.Text = "地震力"
        '
        'Txt_gm1213
        '
        Me.Txt_gm1213.Location = New System.Drawing.Point(200, 110)
        Me.Txt_gm1213.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1213.Name = "Txt_gm1213"
        Me.Txt_gm1213.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1213.TabIndex = 13
        '
        'Txt_gm1212
        '
        Me.Txt_gm1212.Location = New System.Drawing.Point(128, 110)
        Me.Txt_gm1212.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1212.Name = "Txt_gm1212"
        Me.Txt_gm1212.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1212.TabIndex = 12
        '
        'Txt_gm1210
        '
        Me.Txt_gm1210.Location = New System.Drawing.Point(273, 85)
        Me.Txt_gm1210.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1210.Name = "Txt_gm1210"
        Me.Txt_gm1210.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1210.TabIndex = 10
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.Location = New System.Drawing.Point(16, 89)
        Me.Label514.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(77, 15)
        Me.Label514.TabIndex = 25
        Me.Label514.Text = "変動　積載"
        '
        'Txt_gm1209
        '
        Me.Txt_gm1209.Location = New System.Drawing.Point(200, 85)
        Me.Txt_gm1209.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1209.Name = "Txt_gm1209"
        Me.Txt_gm1209.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1209.TabIndex = 9
        '
        'Txt_gm1208
        '
        Me.Txt_gm1208.Location = New System.Drawing.Point(128, 85)
        Me.Txt_gm1208.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1208.Name = "Txt_gm1208"
        Me.Txt_gm1208.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1208.TabIndex = 8
        '
        'Txt_gm1206
        '
        Me.Txt_gm1206.Location = New System.Drawing.Point(273, 60)
        Me.Txt_gm1206.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1206.Name = "Txt_gm1206"
        Me.Txt_gm1206.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1206.TabIndex = 6
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.Location = New System.Drawing.Point(16, 64)
        Me.Label515.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(77, 15)
        Me.Label515.TabIndex = 21
        Me.Label515.Text = "永続　積載"
        '
        'Txt_gm1205
        '
        Me.Txt_gm1205.Location = New System.Drawing.Point(200, 60)
        Me.Txt_gm1205.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1205.Name = "Txt_gm1205"
        Me.Txt_gm1205.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1205.TabIndex = 5
        '
        'Txt_gm1204
        '
        Me.Txt_gm1204.Location = New System.Drawing.Point(128, 60)
        Me.Txt_gm1204.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1204.Name = "Txt_gm1204"
        Me.Txt_gm1204.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1204.TabIndex = 4
        '
        'Txt_gm1202
        '
        Me.Txt_gm1202.Location = New System.Drawing.Point(273, 35)
        Me.Txt_gm1202.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1202.Name = "Txt_gm1202"
        Me.Txt_gm1202.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1202.TabIndex = 2
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Location = New System.Drawing.Point(16, 39)
        Me.Label516.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(67, 15)
        Me.Label516.TabIndex = 17
        Me.Label516.Text = "永続状態"
        '
        'Lbl_gm1123
        '
        Me.Lbl_gm1123.AutoSize = True
        Me.Lbl_gm1123.Location = New System.Drawing.Point(274, 16)
        Me.Lbl_gm1123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1123.Name = "Lbl_gm1123"
        Me.Lbl_gm1123.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1123.TabIndex = 16
        Me.Lbl_gm1123.Text = "使用限界"
        '
        'Txt_gm1201
        '
        Me.Txt_gm1201.Location = New System.Drawing.Point(200, 35)
        Me.Txt_gm1201.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1201.Name = "Txt_gm1201"
        Me.Txt_gm1201.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1201.TabIndex = 1
        '
        'Lbl_gm1122
        '
        Me.Lbl_gm1122.AutoSize = True
        Me.Lbl_gm1122.Location = New System.Drawing.Point(167, 16)
        Me.Lbl_gm1122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1122.Name = "Lbl_gm1122"
        Me.Lbl_gm1122.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1122.TabIndex = 14
        Me.Lbl_gm1122.Text = "終局限界"
        '
        'Txt_gm1200
        '
        Me.Txt_gm1200.Location = New System.Drawing.Point(128, 35)
        Me.Txt_gm1200.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1200.Name = "Txt_gm1200"
        Me.Txt_gm1200.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1200.TabIndex = 0
        '
        'Bt_Help1101
        '
        Me.Bt_Help1101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help1101.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help1101.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help1101.Name = "Bt_Help1101"
        Me.Bt_Help1101.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help1101.TabIndex = 20
        Me.Bt_Help1101.Text = "ヘルプ"
        Me.Bt_Help1101.UseVisualStyleBackColor = True
        '
        'Gpb_gm1105
        '
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1155)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1154)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1153)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1152)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1159)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1158)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1157)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1156)
        Me.Gpb_gm1105.Controls.Add(Me.Label378)
        Me.Gpb_gm1105.Controls.Add(Me.Label325)
        Me.Gpb_gm1105.Controls.Add(Me.Label574)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1123)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1151)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1119)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1122)
        Me.Gpb_gm1105.Controls.Add(Me.Label495)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1121)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1120)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1118)
        Me.Gpb_gm1105.Controls.Add(Me.Label496)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1117)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1116)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1147)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1143)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1139)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1150)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1135)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1131)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1127)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1115)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1149)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1111)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1107)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1103)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1148)
        Me.Gpb_gm1105.Controls.Add(Me.Lbl_gm1121)
        Me.Gpb_gm1105.Controls.Add(Me.Label384)
        Me.Gpb_gm1105.Controls.Add(Me.Label385)
        Me.Gpb_gm1105.Controls.Add(Me.Label386)
        Me.Gpb_gm1105.Controls.Add(Me.Label387)
        Me.Gpb_gm1105.Controls.Add(Me.Label388)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1146)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1145)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1144)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1142)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1141)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1140)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1138)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1137)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1136)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1134)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1133)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1132)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1130)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1129)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1128)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1126)
        Me.Gpb_gm1105.Controls.Add(Me.Label389)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1125)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1124)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1114)
        Me.Gpb_gm1105.Controls.Add(Me.Label390)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1113)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1112)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1110)
        Me.Gpb_gm1105.Controls.Add(Me.Label391)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1109)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1108)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1106)
        Me.Gpb_gm1105.Controls.Add(Me.Label392)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1105)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1104)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1102)
        Me.Gpb_gm1105.Controls.Add(Me.Label393)
        Me.Gpb_gm1105.Controls.Add(Me.Lbl_gm1120)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1101)
        Me.Gpb_gm1105.Controls.Add(Me.Lbl_gm1119)
        Me.Gpb_gm1105.Controls.Add(Me.Txt_gm1100)
        Me.Gpb_gm1105.Location = New System.Drawing.Point(20, 79)
        Me.Gpb_gm1105.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1105.Name = "Gpb_gm1105"
        Me.Gpb_gm1105.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1105.Size = New System.Drawing.Size(440, 422)
        Me.Gpb_gm1105.TabIndex = 0
        Me.Gpb_gm1105.TabStop = False
        Me.Gpb_gm1105.Text = "荷重係数－受梁・連結部"
        '
        'Txt_gm1155
        '
        Me.Txt_gm1155.Location = New System.Drawing.Point(346, 210)
        Me.Txt_gm1155.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1155.Name = "Txt_gm1155"
        Me.Txt_gm1155.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1155.TabIndex = 31
        '
        'Txt_gm1154
        '
        Me.Txt_gm1154.Location = New System.Drawing.Point(273, 210)
        Me.Txt_gm1154.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1154.Name = "Txt_gm1154"
        Me.Txt_gm1154.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1154.TabIndex = 30
        '
        'Txt_gm1153
        '
        Me.Txt_gm1153.Location = New System.Drawing.Point(200, 210)
        Me.Txt_gm1153.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1153.Name = "Txt_gm1153"
        Me.Txt_gm1153.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1153.TabIndex = 29
        '
        'Txt_gm1152
        '
        Me.Txt_gm1152.Location = New System.Drawing.Point(128, 210)
        Me.Txt_gm1152.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1152.Name = "Txt_gm1152"
        Me.Txt_gm1152.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1152.TabIndex = 28
        '
        'Txt_gm1159
        '
        Me.Txt_gm1159.Location = New System.Drawing.Point(346, 235)
        Me.Txt_gm1159.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1159.Name = "Txt_gm1159"
        Me.Txt_gm1159.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1159.TabIndex = 35
        '
        'Txt_gm1158
        '
        Me.Txt_gm1158.Location = New System.Drawing.Point(273, 235)
        Me.Txt_gm1158.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1158.Name = "Txt_gm1158"
        Me.Txt_gm1158.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1158.TabIndex = 34
        '
        'Txt_gm1157
        '
        Me.Txt_gm1157.Location = New System.Drawing.Point(200, 235)
        Me.Txt_gm1157.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1157.Name = "Txt_gm1157"
        Me.Txt_gm1157.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1157.TabIndex = 33
        '
        'Txt_gm1156
        '
        Me.Txt_gm1156.Location = New System.Drawing.Point(128, 235)
        Me.Txt_gm1156.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1156.Name = "Txt_gm1156"
        Me.Txt_gm1156.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1156.TabIndex = 32
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Location = New System.Drawing.Point(16, 239)
        Me.Label378.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(52, 15)
        Me.Label378.TabIndex = 87
        Me.Label378.Text = "風荷重"
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(16, 214)
        Me.Label325.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(52, 15)
        Me.Label325.TabIndex = 82
        Me.Label325.Text = "牽引力"
        '
        'Label574
        '
        Me.Label574.AutoSize = True
        Me.Label574.Location = New System.Drawing.Point(16, 264)
        Me.Label574.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(52, 15)
        Me.Label574.TabIndex = 77
        Me.Label574.Text = "二次力"
        '
        'Txt_gm1123
        '
        Me.Txt_gm1123.Location = New System.Drawing.Point(346, 160)
        Me.Txt_gm1123.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1123.Name = "Txt_gm1123"
        Me.Txt_gm1123.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1123.TabIndex = 23
        '
        'Txt_gm1151
        '
        Me.Txt_gm1151.Location = New System.Drawing.Point(346, 260)
        Me.Txt_gm1151.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1151.Name = "Txt_gm1151"
        Me.Txt_gm1151.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1151.TabIndex = 39
        '
        'Txt_gm1119
        '
        Me.Txt_gm1119.Location = New System.Drawing.Point(346, 135)
        Me.Txt_gm1119.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1119.Name = "Txt_gm1119"
        Me.Txt_gm1119.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1119.TabIndex = 19
        '
        'Txt_gm1122
        '
        Me.Txt_gm1122.Location = New System.Drawing.Point(273, 160)
        Me.Txt_gm1122.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1122.Name = "Txt_gm1122"
        Me.Txt_gm1122.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1122.TabIndex = 22
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.Location = New System.Drawing.Point(16, 164)
        Me.Label495.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(81, 15)
        Me.Label495.TabIndex = 72
        Me.Label495.Text = "変動　ｸﾚｰﾝ"
        '
        'Txt_gm1121
        '
        Me.Txt_gm1121.Location = New System.Drawing.Point(200, 160)
        Me.Txt_gm1121.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1121.Name = "Txt_gm1121"
        Me.Txt_gm1121.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1121.TabIndex = 21
        '
        'Txt_gm1120
        '
        Me.Txt_gm1120.Location = New System.Drawing.Point(128, 160)
        Me.Txt_gm1120.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1120.Name = "Txt_gm1120"
        Me.Txt_gm1120.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1120.TabIndex = 20
        '
        'Txt_gm1118
        '
        Me.Txt_gm1118.Location = New System.Drawing.Point(273, 135)
        Me.Txt_gm1118.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1118.Name = "Txt_gm1118"
        Me.Txt_gm1118.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1118.TabIndex = 18
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Location = New System.Drawing.Point(16, 139)
        Me.Label496.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(81, 15)
        Me.Label496.TabIndex = 71
        Me.Label496.Text = "永続　ｸﾚｰﾝ"
        '
        'Txt_gm1117
        '
        Me.Txt_gm1117.Location = New System.Drawing.Point(200, 135)
        Me.Txt_gm1117.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1117.Name = "Txt_gm1117"
        Me.Txt_gm1117.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1117.TabIndex = 17
        '
        'Txt_gm1116
        '
        Me.Txt_gm1116.Location = New System.Drawing.Point(128, 135)
        Me.Txt_gm1116.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1116.Name = "Txt_gm1116"
        Me.Txt_gm1116.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1116.TabIndex = 16
        '
        'Txt_gm1147
        '
        Me.Txt_gm1147.Location = New System.Drawing.Point(346, 385)
        Me.Txt_gm1147.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1147.Name = "Txt_gm1147"
        Me.Txt_gm1147.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1147.TabIndex = 59
        '
        'Txt_gm1143
        '
        Me.Txt_gm1143.Location = New System.Drawing.Point(346, 360)
        Me.Txt_gm1143.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1143.Name = "Txt_gm1143"
        Me.Txt_gm1143.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1143.TabIndex = 55
        '
        'Txt_gm1139
        '
        Me.Txt_gm1139.Location = New System.Drawing.Point(346, 335)
        Me.Txt_gm1139.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1139.Name = "Txt_gm1139"
        Me.Txt_gm1139.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1139.TabIndex = 51
        '
        'Txt_gm1150
        '
        Me.Txt_gm1150.Location = New System.Drawing.Point(273, 260)
        Me.Txt_gm1150.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1150.Name = "Txt_gm1150"
        Me.Txt_gm1150.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1150.TabIndex = 38
        '
        'Txt_gm1135
        '
        Me.Txt_gm1135.Location = New System.Drawing.Point(346, 310)
        Me.Txt_gm1135.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1135.Name = "Txt_gm1135"
        Me.Txt_gm1135.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1135.TabIndex = 47
        '
        'Txt_gm1131
        '
        Me.Txt_gm1131.Location = New System.Drawing.Point(346, 285)
        Me.Txt_gm1131.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1131.Name = "Txt_gm1131"
        Me.Txt_gm1131.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1131.TabIndex = 43
        '
        'Txt_gm1127
        '
        Me.Txt_gm1127.Location = New System.Drawing.Point(346, 185)
        Me.Txt_gm1127.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1127.Name = "Txt_gm1127"
        Me.Txt_gm1127.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1127.TabIndex = 27
        '
        'Txt_gm1115
        '
        Me.Txt_gm1115.Location = New System.Drawing.Point(346, 110)
        Me.Txt_gm1115.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1115.Name = "Txt_gm1115"
        Me.Txt_gm1115.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1115.TabIndex = 15
        '
        'Txt_gm1149
        '
        Me.Txt_gm1149.Location = New System.Drawing.Point(200, 260)
        Me.Txt_gm1149.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1149.Name = "Txt_gm1149"
        Me.Txt_gm1149.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1149.TabIndex = 37
        '
        'Txt_gm1111
        '
        Me.Txt_gm1111.Location = New System.Drawing.Point(346, 85)
        Me.Txt_gm1111.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1111.Name = "Txt_gm1111"
        Me.Txt_gm1111.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1111.TabIndex = 11
        '
        'Txt_gm1107
        '
        Me.Txt_gm1107.Location = New System.Drawing.Point(346, 60)
        Me.Txt_gm1107.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1107.Name = "Txt_gm1107"
        Me.Txt_gm1107.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1107.TabIndex = 7
        '
        'Txt_gm1103
        '
        Me.Txt_gm1103.Location = New System.Drawing.Point(346, 35)
        Me.Txt_gm1103.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1103.Name = "Txt_gm1103"
        Me.Txt_gm1103.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1103.TabIndex = 3
        '
        'Txt_gm1148
        '
        Me.Txt_gm1148.Location = New System.Drawing.Point(128, 260)
        Me.Txt_gm1148.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1148.Name = "Txt_gm1148"
        Me.Txt_gm1148.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1148.TabIndex = 36
        '
        'Lbl_gm1121
        '
        Me.Lbl_gm1121.AutoSize = True
        Me.Lbl_gm1121.Location = New System.Drawing.Point(347, 16)
        Me.Lbl_gm1121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1121.Name = "Lbl_gm1121"
        Me.Lbl_gm1121.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1121.TabIndex = 59
        Me.Lbl_gm1121.Text = "疲労限界"
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Location = New System.Drawing.Point(16, 389)
    End Sub

End Class

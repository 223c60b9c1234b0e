Partial Class FrmM_GnkJkn
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows Form デザイナーで必要です。
    'Windows Form デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmM_GnkJkn))
        '
        'Opt_gm1004
        '
        Me.Opt_gm1004.Location = New System.Drawing.Point(15, 19)
        Me.Opt_gm1004.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1004.Name = "Opt_gm1004"
        Me.Opt_gm1004.Size = New System.Drawing.Size(172, 24)
        Me.Opt_gm1004.TabIndex = 0
        Me.Opt_gm1004.TabStop = True
        Me.Opt_gm1004.Text = "ひび割れ幅を用いて算定"
        Me.Opt_gm1004.UseVisualStyleBackColor = True
        '
        'Gpb_gm1116
        '
        Me.Gpb_gm1116.Controls.Add(Me.Opt_gm1003)
        Me.Gpb_gm1116.Controls.Add(Me.Opt_gm1002)
        Me.Gpb_gm1116.Location = New System.Drawing.Point(33, 402)
        Me.Gpb_gm1116.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1116.Name = "Gpb_gm1116"
        Me.Gpb_gm1116.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1116.Size = New System.Drawing.Size(332, 71)
        Me.Gpb_gm1116.TabIndex = 0
        Me.Gpb_gm1116.TabStop = False
        Me.Gpb_gm1116.Text = "照査方法"
        '
        'Opt_gm1003
        '
        Me.Opt_gm1003.AutoSize = True
        Me.Opt_gm1003.Location = New System.Drawing.Point(15, 42)
        Me.Opt_gm1003.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1003.Name = "Opt_gm1003"
        Me.Opt_gm1003.Size = New System.Drawing.Size(168, 19)
        Me.Opt_gm1003.TabIndex = 1
        Me.Opt_gm1003.TabStop = True
        Me.Opt_gm1003.Text = "経過年数の関係を計算"
        Me.Opt_gm1003.UseVisualStyleBackColor = True
        '
        'Opt_gm1002
        '
        Me.Opt_gm1002.AutoSize = True
        Me.Opt_gm1002.Location = New System.Drawing.Point(15, 19)
        Me.Opt_gm1002.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1002.Name = "Opt_gm1002"
        Me.Opt_gm1002.Size = New System.Drawing.Size(162, 19)
        Me.Opt_gm1002.TabIndex = 0
        Me.Opt_gm1002.TabStop = True
        Me.Opt_gm1002.Text = "経時変化の検討を行う"
        Me.Opt_gm1002.UseVisualStyleBackColor = True
        '
        'Tab_P114
        '
        Me.Tab_P114.Controls.Add(Me.GroupBox14)
        Me.Tab_P114.Controls.Add(Me.Gpb_gm1141)
        Me.Tab_P114.Controls.Add(Me.Gpb_gm1129)
        Me.Tab_P114.Controls.Add(Me.Bt_Help1104)
        Me.Tab_P114.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P114.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P114.Name = "Tab_P114"
        Me.Tab_P114.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P114.TabIndex = 2
        Me.Tab_P114.Text = "疲労限界"
        Me.Tab_P114.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.GroupBox16)
        Me.GroupBox14.Controls.Add(Me.GroupBox17)
        Me.GroupBox14.Controls.Add(Me.GroupBox15)
        Me.GroupBox14.Controls.Add(Me.GroupBox13)
        Me.GroupBox14.Enabled = False
        Me.GroupBox14.Location = New System.Drawing.Point(591, 55)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Size = New System.Drawing.Size(216, 225)
        Me.GroupBox14.TabIndex = 23
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "変動荷重の算定方法"
        Me.GroupBox14.Visible = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RadioButton3)
        Me.GroupBox16.Controls.Add(Me.RadioButton4)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 168)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox16.Size = New System.Drawing.Size(204, 48)
        Me.GroupBox16.TabIndex = 25
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "連結部"
        '
        'RadioButton3
        '
        Me.RadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton3.Location = New System.Drawing.Point(102, 19)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(84, 24)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "パターンＢ"
        Me.RadioButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton4.Location = New System.Drawing.Point(16, 19)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(84, 24)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "パターンＡ"
        Me.RadioButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RadioButton5)
        Me.GroupBox17.Controls.Add(Me.RadioButton6)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox17.Size = New System.Drawing.Size(204, 48)
        Me.GroupBox17.TabIndex = 24
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "主桁(鉄筋)"
        '
        'RadioButton5
        '
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.Location = New System.Drawing.Point(102, 19)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(84, 24)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "パターンＢ"
        Me.RadioButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton6.Location = New System.Drawing.Point(16, 19)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(84, 24)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "パターンＡ"
        Me.RadioButton6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RadioButton1)
        Me.GroupBox15.Controls.Add(Me.RadioButton2)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 68)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox15.Size = New System.Drawing.Size(204, 48)
        Me.GroupBox15.TabIndex = 23
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "主桁(PC)"
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.Location = New System.Drawing.Point(102, 19)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(84, 24)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "パターンＢ"
        Me.RadioButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.Location = New System.Drawing.Point(16, 19)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(84, 24)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "パターンＡ"
        Me.RadioButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Opt_gm10310)
        Me.GroupBox13.Controls.Add(Me.Opt_gm10300)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Size = New System.Drawing.Size(204, 48)
        Me.GroupBox13.TabIndex = 22
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "受梁"
        '
        'Opt_gm10310
        '
        Me.Opt_gm10310.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm10310.Location = New System.Drawing.Point(102, 19)
        Me.Opt_gm10310.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm10310.Name = "Opt_gm10310"
        Me.Opt_gm10310.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm10310.TabIndex = 1
        Me.Opt_gm10310.TabStop = True
        Me.Opt_gm10310.Text = "パターンＢ"
        Me.Opt_gm10310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm10310.UseVisualStyleBackColor = True
        '
        'Opt_gm10300
        '
        Me.Opt_gm10300.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm10300.Location = New System.Drawing.Point(16, 19)
        Me.Opt_gm10300.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm10300.Name = "Opt_gm10300"
        Me.Opt_gm10300.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm10300.TabIndex = 0
        Me.Opt_gm10300.TabStop = True
        Me.Opt_gm10300.Text = "パターンＡ"
        Me.Opt_gm10300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm10300.UseVisualStyleBackColor = True
        '
        'Gpb_gm1141
        '
        Me.Gpb_gm1141.Controls.Add(Me.Opt_gm1027)
        Me.Gpb_gm1141.Controls.Add(Me.Opt_gm1026)
        Me.Gpb_gm1141.Location = New System.Drawing.Point(338, 228)
        Me.Gpb_gm1141.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1141.Name = "Gpb_gm1141"
        Me.Gpb_gm1141.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1141.Size = New System.Drawing.Size(170, 50)
        Me.Gpb_gm1141.TabIndex = 21
        Me.Gpb_gm1141.TabStop = False
        Me.Gpb_gm1141.Text = "連結部－二次力の考慮"
        '
        'Opt_gm1027
        '
        Me.Opt_gm1027.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1027.Location = New System.Drawing.Point(73, 19)
        Me.Opt_gm1027.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1027.Name = "Opt_gm1027"
        Me.Opt_gm1027.Size = New System.Drawing.Size(55, 24)
        Me.Opt_gm1027.TabIndex = 1
        Me.Opt_gm1027.TabStop = True
        Me.Opt_gm1027.Text = "しない"
        Me.Opt_gm1027.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm1027.UseVisualStyleBackColor = True
        '
        'Opt_gm1026
        '
        Me.Opt_gm1026.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1026.Location = New System.Drawing.Point(16, 19)
        Me.Opt_gm1026.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1026.Name = "Opt_gm1026"
        Me.Opt_gm1026.Size = New System.Drawing.Size(55, 24)
        Me.Opt_gm1026.TabIndex = 0
        Me.Opt_gm1026.TabStop = True
        Me.Opt_gm1026.Text = "する"
        Me.Opt_gm1026.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm1026.UseVisualStyleBackColor = True
        '
        'Gpb_gm1129
        '
        Me.Gpb_gm1129.Controls.Add(Me.Gpb_gm1133)
        Me.Gpb_gm1129.Controls.Add(Me.Gpb_gm1132)
        Me.Gpb_gm1129.Controls.Add(Me.Gpb_gm1131)
        Me.Gpb_gm1129.Controls.Add(Me.Gpb_gm1130)
        Me.Gpb_gm1129.Location = New System.Drawing.Point(35, 55)
        Me.Gpb_gm1129.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1129.Name = "Gpb_gm1129"
        Me.Gpb_gm1129.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1129.Size = New System.Drawing.Size(481, 165)
        Me.Gpb_gm1129.TabIndex = 0
        Me.Gpb_gm1129.TabStop = False
        Me.Gpb_gm1129.Text = "疲労限界の検討"
        '
        'Gpb_gm1133
        '
        Me.Gpb_gm1133.Controls.Add(Me.Opt_gm1025)
        Me.Gpb_gm1133.Controls.Add(Me.Opt_gm1024)
        Me.Gpb_gm1133.Location = New System.Drawing.Point(303, 77)
        Me.Gpb_gm1133.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1133.Name = "Gpb_gm1133"
        Me.Gpb_gm1133.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1133.Size = New System.Drawing.Size(170, 50)
        Me.Gpb_gm1133.TabIndex = 3
        Me.Gpb_gm1133.TabStop = False
        Me.Gpb_gm1133.Text = "クレーン移動－主桁"
        '
        'Opt_gm1025
        '
        Me.Opt_gm1025.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1025.Location = New System.Drawing.Point(73, 19)
        Me.Opt_gm1025.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1025.Name = "Opt_gm1025"
        Me.Opt_gm1025.Size = New System.Drawing.Size(55, 24)
        Me.Opt_gm1025.TabIndex = 1
        Me.Opt_gm1025.TabStop = True
        Me.Opt_gm1025.Text = "走行"
        Me.Opt_gm1025.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm1025.UseVisualStyleBackColor = True
        '
        'Opt_gm1024
        '
        Me.Opt_gm1024.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1024.Location = New System.Drawing.Point(16, 19)
        Me.Opt_gm1024.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1024.Name = "Opt_gm1024"
        Me.Opt_gm1024.Size = New System.Drawing.Size(55, 24)
        Me.Opt_gm1024.TabIndex = 0
        Me.Opt_gm1024.TabStop = True
        Me.Opt_gm1024.Text = "横行"
        Me.Opt_gm1024.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm1024.UseVisualStyleBackColor = True
        '
        'Gpb_gm1132
        '
        Me.Gpb_gm1132.Controls.Add(Me.Opt_gm1023)
        Me.Gpb_gm1132.Controls.Add(Me.Opt_gm1022)
        Me.Gpb_gm1132.Location = New System.Drawing.Point(303, 24)
        Me.Gpb_gm1132.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1132.Name = "Gpb_gm1132"
        Me.Gpb_gm1132.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1132.Size = New System.Drawing.Size(170, 50)
        Me.Gpb_gm1132.TabIndex = 2
        Me.Gpb_gm1132.TabStop = False
        Me.Gpb_gm1132.Text = "クレーン移動－受梁"
        '
        'Opt_gm1023
        '
        Me.Opt_gm1023.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1023.Location = New System.Drawing.Point(73, 19)
        Me.Opt_gm1023.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1023.Name = "Opt_gm1023"
        Me.Opt_gm1023.Size = New System.Drawing.Size(55, 24)
        Me.Opt_gm1023.TabIndex = 1
        Me.Opt_gm1023.TabStop = True
        Me.Opt_gm1023.Text = "走行"
        Me.Opt_gm1023.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm1023.UseVisualStyleBackColor = True
        '
        'Opt_gm1022
        '
        Me.Opt_gm1022.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1022.Location = New System.Drawing.Point(16, 19)
        Me.Opt_gm1022.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1022.Name = "Opt_gm1022"
        Me.Opt_gm1022.Size = New System.Drawing.Size(55, 24)
        Me.Opt_gm1022.TabIndex = 0
        Me.Opt_gm1022.TabStop = True
        Me.Opt_gm1022.Text = "横行"
        Me.Opt_gm1022.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm1022.UseVisualStyleBackColor = True
        '
        'Gpb_gm1131
        '
        Me.Gpb_gm1131.Controls.Add(Me.Txt_gm1050)
        Me.Gpb_gm1131.Controls.Add(Me.Label594)
        Me.Gpb_gm1131.Controls.Add(Me.Txt_gm1049)
        Me.Gpb_gm1131.Controls.Add(Me.Label593)
        Me.Gpb_gm1131.Controls.Add(Me.Label592)
        Me.Gpb_gm1131.Controls.Add(Me.Label591)
        Me.Gpb_gm1131.Location = New System.Drawing.Point(8, 77)
        Me.Gpb_gm1131.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1131.Name = "Gpb_gm1131"
        Me.Gpb_gm1131.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1131.Size = New System.Drawing.Size(291, 79)
        Me.Gpb_gm1131.TabIndex = 1
        Me.Gpb_gm1131.TabStop = False
        Me.Gpb_gm1131.Text = "疲労限界－移動荷重"
        '
        'Txt_gm1050
        '
        Me.Txt_gm1050.Location = New System.Drawing.Point(121, 46)
        Me.Txt_gm1050.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1050.Name = "Txt_gm1050"
        Me.Txt_gm1050.Size = New System.Drawing.Size(119, 22)
        Me.Txt_gm1050.TabIndex = 1
        '
        'Label594
        '
        Me.Label594.AutoSize = True
        Me.Label594.Location = New System.Drawing.Point(243, 54)
        Me.Label594.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(32, 15)
        Me.Label594.TabIndex = 23
        Me.Label594.Text = "(個)"
        '
        'Txt_gm1049
        '
        Me.Txt_gm1049.Location = New System.Drawing.Point(121, 21)
        Me.Txt_gm1049.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1049.Name = "Txt_gm1049"
        Me.Txt_gm1049.Size = New System.Drawing.Size(119, 22)
        Me.Txt_gm1049.TabIndex = 0
        '
        'Label593
        '
        Me.Label593.AutoSize = True
        Me.Label593.Location = New System.Drawing.Point(243, 29)
        Me.Label593.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(34, 15)
        Me.Label593.TabIndex = 22
        Me.Label593.Text = "(kN)"
        '
        'Label592
        '
        Me.Label592.AutoSize = True
        Me.Label592.Location = New System.Drawing.Point(12, 50)
        Me.Label592.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(102, 15)
        Me.Label592.TabIndex = 20
        Me.Label592.Text = "総取扱ｺﾝﾃﾅ数"
        '
        'Label591
        '
        Me.Label591.AutoSize = True
        Me.Label591.Location = New System.Drawing.Point(11, 25)
        Me.Label591.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(97, 15)
        Me.Label591.TabIndex = 19
        Me.Label591.Text = "取扱総貨物量"
        '
        'Gpb_gm1130
        '
        Me.Gpb_gm1130.Controls.Add(Me.Opt_gm1021)
        Me.Gpb_gm1130.Controls.Add(Me.Opt_gm1020)
        Me.Gpb_gm1130.Location = New System.Drawing.Point(8, 24)
        Me.Gpb_gm1130.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1130.Name = "Gpb_gm1130"
        Me.Gpb_gm1130.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1130.Size = New System.Drawing.Size(291, 50)
        Me.Gpb_gm1130.TabIndex = 0
        Me.Gpb_gm1130.TabStop = False
        Me.Gpb_gm1130.Text = "鉄筋径の採用方法"
        '
        'Opt_gm1021
        '
        Me.Opt_gm1021.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1021.Location = New System.Drawing.Point(130, 18)
        Me.Opt_gm1021.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1021.Name = "Opt_gm1021"
        Me.Opt_gm1021.Size = New System.Drawing.Size(105, 24)
        Me.Opt_gm1021.TabIndex = 1
        Me.Opt_gm1021.TabStop = True
        Me.Opt_gm1021.Text = "最小鉄筋径"
        Me.Opt_gm1021.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm1021.UseVisualStyleBackColor = True
        '
        'Opt_gm1020
        '
        Me.Opt_gm1020.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm1020.Location = New System.Drawing.Point(20, 18)
        Me.Opt_gm1020.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm1020.Name = "Opt_gm1020"
        Me.Opt_gm1020.Size = New System.Drawing.Size(105, 24)
        Me.Opt_gm1020.TabIndex = 0
        Me.Opt_gm1020.TabStop = True
        Me.Opt_gm1020.Text = "最大鉄筋径"
        Me.Opt_gm1020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm1020.UseVisualStyleBackColor = True
        '
        'Bt_Help1104
        '
        Me.Bt_Help1104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help1104.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help1104.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help1104.Name = "Bt_Help1104"
        Me.Bt_Help1104.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help1104.TabIndex = 20
        Me.Bt_Help1104.Text = "ヘルプ"
        Me.Bt_Help1104.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "check_off.png")
        Me.ImageList1.Images.SetKeyName(1, "check_onn.png")
        '
        'FrmM_GnkJkn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1331, 1150)
        Me.Controls.Add(Me.Tab_C011)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_GnkJkn"
        Me.Text = "FrmM_GnkJkn"
        Me.Tab_C011.ResumeLayout(False)
        Me.Tab_P110.ResumeLayout(False)
        Me.Gpb_gm1142.ResumeLayout(False)
        Me.Gpb_gm1143.ResumeLayout(False)
        Me.Gpb_gm1143.PerformLayout()
        Me.Gpb_gm1145.ResumeLayout(False)
        Me.Gpb_gm1145.PerformLayout()
        Me.Gpb_gm1144.ResumeLayout(False)
        Me.Gpb_gm1144.PerformLayout()
        Me.Gpb_gm1138.ResumeLayout(False)
        Me.Gpb_gm1140.ResumeLayout(False)
        Me.Gpb_gm1140.PerformLayout()
        Me.Gpb_gm1139.ResumeLayout(False)
        Me.Gpb_gm1139.PerformLayout()
        Me.Gpb_gm1101.ResumeLayout(False)
        Me.Gpb_gm1101.PerformLayout()
        Me.Gpb_gm1102.ResumeLayout(False)
        Me.Gpb_gm1102.PerformLayout()
        Me.Gpb_gm1100.ResumeLayout(False)
        CType(Me.GridofGnk0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm1104.ResumeLayout(False)
        Me.Gpb_gm1104.PerformLayout()
        Me.Gpb_gm1103.ResumeLayout(False)
        Me.Gpb_gm1103.PerformLayout()
        Me.Tab_P111.ResumeLayout(False)
        Me.Gpb_gm1106.ResumeLayout(False)
        Me.Gpb_gm1106.PerformLayout()
        Me.Gpb_gm1105.ResumeLayout(False)
        Me.Gpb_gm1105.PerformLayout()
        Me.Tab_P112.ResumeLayout(False)
        Me.Gpb_gm1112.ResumeLayout(False)
        Me.Panel164.ResumeLayout(False)
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        Me.Gpb_gm1113.ResumeLayout(False)
        Me.Gpb_gm1113.PerformLayout()
        Me.Gpb_gm1107.ResumeLayout(False)
        Me.Gpb_gm1146.ResumeLayout(False)
        Me.Gpb_gm1137.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.Panel159.ResumeLayout(False)
        Me.Gpb_gm1108.ResumeLayout(False)
        Me.Gpb_gm1136.ResumeLayout(False)
        Me.Gpb_gm1111.ResumeLayout(False)
        Me.Gpb_gm1111.PerformLayout()
        Me.Gpb_gm1110.ResumeLayout(False)
        Me.Gpb_gm1110.PerformLayout()
        Me.Gpb_gm1109.ResumeLayout(False)
        Me.Gpb_gm1109.PerformLayout()
        Me.Gpb_gm1148.ResumeLayout(False)
        Me.Gpb_gm1148.PerformLayout()
        Me.Gpb_gm1147.ResumeLayout(False)
        Me.Gpb_gm1147.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.Pnl_gm1000.ResumeLayout(False)
        CType(Me.GridofSdn_SHK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm1149.ResumeLayout(False)
        Me.Gpb_gm1149.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Tab_P113.ResumeLayout(False)
        Me.Gpb_gm1115.ResumeLayout(False)
        Me.Gpb_gm1122.ResumeLayout(False)
        Me.Gpb_gm1125.ResumeLayout(False)
        Me.Gpb_gm1124.ResumeLayout(False)
        Me.Gpb_gm1123.ResumeLayout(False)
        Me.Gpb_gm1135.ResumeLayout(False)
        Me.Panel126.ResumeLayout(False)
        Me.Panel126.PerformLayout()
        Me.Gpb_gm1128.ResumeLayout(False)
        Me.Gpb_gm1128.PerformLayout()
        Me.Gpb_gm1126.ResumeLayout(False)
        Me.Gpb_gm1126.PerformLayout()
        Me.Gpb_gm1134.ResumeLayout(False)
        Me.Gpb_gm1134.PerformLayout()
        Me.Gpb_gm1127.ResumeLayout(False)
        Me.Gpb_gm1127.PerformLayout()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        Me.Gpb_gm1118.ResumeLayout(False)
        Me.Gpb_gm1121.ResumeLayout(False)
        Me.Gpb_gm1121.PerformLayout()
        Me.Gpb_gm1120.ResumeLayout(False)
        Me.Gpb_gm1120.PerformLayout()
        Me.Gpb_gm1119.ResumeLayout(False)
        Me.Gpb_gm1119.PerformLayout()
        Me.Gpb_gm1117.ResumeLayout(False)
        Me.Gpb_gm1116.ResumeLayout(False)
        Me.Gpb_gm1116.PerformLayout()
        Me.Tab_P114.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.Gpb_gm1141.ResumeLayout(False)
        Me.Gpb_gm1129.ResumeLayout(False)
        Me.Gpb_gm1133.ResumeLayout(False)
        Me.Gpb_gm1132.ResumeLayout(False)
        Me.Gpb_gm1131.ResumeLayout(False)
        Me.Gpb_gm1131.PerformLayout()
        Me.Gpb_gm1130.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

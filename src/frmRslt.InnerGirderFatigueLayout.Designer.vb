Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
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
        Me.Cmb_EdR010.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdR010.Name = "Cmb_EdR010"
        Me.Cmb_EdR010.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdR010.TabIndex = 183
        '
        'Cmb_EdR000
        '
        Me.Cmb_EdR000.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdR000.FormattingEnabled = True
        Me.Cmb_EdR000.ItemHeight = 16
        Me.Cmb_EdR000.Location = New System.Drawing.Point(159, 93)
        Me.Cmb_EdR000.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdR000.Name = "Cmb_EdR000"
        Me.Cmb_EdR000.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdR000.TabIndex = 30
        '
        'Txt_EdR000
        '
        Me.Txt_EdR000.Location = New System.Drawing.Point(159, 67)
        Me.Txt_EdR000.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_EdR000.Name = "Txt_EdR000"
        Me.Txt_EdR000.Size = New System.Drawing.Size(88, 22)
        Me.Txt_EdR000.TabIndex = 182
        '
        'Cmb_Rn000
        '
        Me.Cmb_Rn000.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Rn000.FormattingEnabled = True
        Me.Cmb_Rn000.Location = New System.Drawing.Point(3, 4)
        Me.Cmb_Rn000.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_Rn000.Name = "Cmb_Rn000"
        Me.Cmb_Rn000.Size = New System.Drawing.Size(139, 23)
        Me.Cmb_Rn000.TabIndex = 0
        '
        'Btn_HR100
        '
        Me.Btn_HR100.Location = New System.Drawing.Point(2, 27)
        Me.Btn_HR100.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR100.Name = "Btn_HR100"
        Me.Btn_HR100.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR100.TabIndex = 1
        Me.Btn_HR100.Text = "<<"
        Me.Btn_HR100.UseVisualStyleBackColor = True
        '
        'Btn_HR101
        '
        Me.Btn_HR101.Location = New System.Drawing.Point(37, 27)
        Me.Btn_HR101.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR101.Name = "Btn_HR101"
        Me.Btn_HR101.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR101.TabIndex = 2
        Me.Btn_HR101.Text = "<"
        Me.Btn_HR101.UseVisualStyleBackColor = True
        '
        'Btn_HR102
        '
        Me.Btn_HR102.Location = New System.Drawing.Point(72, 27)
        Me.Btn_HR102.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR102.Name = "Btn_HR102"
        Me.Btn_HR102.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR102.TabIndex = 3
        Me.Btn_HR102.Text = ">"
        Me.Btn_HR102.UseVisualStyleBackColor = True
        '
        'Btn_HR103
        '
        Me.Btn_HR103.Location = New System.Drawing.Point(107, 27)
        Me.Btn_HR103.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR103.Name = "Btn_HR103"
        Me.Btn_HR103.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR103.TabIndex = 4
        Me.Btn_HR103.Text = ">>"
        Me.Btn_HR103.UseVisualStyleBackColor = True
        '
        'Tab_P011
        '
        Me.Tab_P011.Controls.Add(Me.Gpb_gm113)
        Me.Tab_P011.Controls.Add(Me.Gpb_gm112)
        Me.Tab_P011.Controls.Add(Me.Gpb_gm111)
        Me.Tab_P011.Controls.Add(Me.Gpb_gm110)
        Me.Tab_P011.Controls.Add(Me.Panel103)
        Me.Tab_P011.Location = New System.Drawing.Point(4, 27)
        Me.Tab_P011.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P011.Name = "Tab_P011"
        Me.Tab_P011.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P011.Size = New System.Drawing.Size(936, 569)
        Me.Tab_P011.TabIndex = 1
        Me.Tab_P011.Text = "中桁部"
        Me.Tab_P011.UseVisualStyleBackColor = True
        '
        'Gpb_gm113
        '
        Me.Gpb_gm113.Controls.Add(Me.Panel1)
        Me.Gpb_gm113.Controls.Add(Me.Panel7)
        Me.Gpb_gm113.Location = New System.Drawing.Point(615, 4)
        Me.Gpb_gm113.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm113.Name = "Gpb_gm113"
        Me.Gpb_gm113.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm113.Size = New System.Drawing.Size(317, 240)
        Me.Gpb_gm113.TabIndex = 183
        Me.Gpb_gm113.TabStop = False
        Me.Gpb_gm113.Text = "疲労限界状態の検討"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GridofGnk_Rn107)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Location = New System.Drawing.Point(2, 16)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(313, 109)
        Me.Panel1.TabIndex = 169
        '
        'GridofGnk_Rn107
        '
        Me.GridofGnk_Rn107.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn107.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn107.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Rn107.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Rn107.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn107.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn107.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn107.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn107.AEC_EnterFlg = False
        Me.GridofGnk_Rn107.AEC_GridName = ""
        Me.GridofGnk_Rn107.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn107.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn107.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn107.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn107.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn107.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn107.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn107.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Rn107.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn107.AEC_LineNoFlag = False
        Me.GridofGnk_Rn107.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn107.AEC_RowCount = 0
        Me.GridofGnk_Rn107.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn107.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn107.AllowUserToAddRows = False
        Me.GridofGnk_Rn107.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn107.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn107.AllowUserToResizeRows = False
        Me.GridofGnk_Rn107.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn107.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofGnk_Rn107.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn107.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofGnk_Rn107.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Rn107.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn107.Name = "GridofGnk_Rn107"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn107.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofGnk_Rn107.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn107.RowTemplate.Height = 18
        Me.GridofGnk_Rn107.ShowCellToolTips = False
        Me.GridofGnk_Rn107.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Rn107.StandardTab = True
        Me.GridofGnk_Rn107.TabIndex = 168
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Location = New System.Drawing.Point(2, 84)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(148, 21)
        Me.Panel2.TabIndex = 173
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(118, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(7, 11)
        Me.Label5.TabIndex = 166
        Me.Label5.Text = "b"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(78, 8)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 11)
        Me.Label6.TabIndex = 159
        Me.Label6.Text = "crd"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(42, 8)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 11)
        Me.Label7.TabIndex = 158
        Me.Label7.Text = "rd"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 8)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(7, 11)
        Me.Label8.TabIndex = 157
        Me.Label8.Text = "i"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(0, 1)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(136, 15)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Location = New System.Drawing.Point(2, 64)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(148, 21)
        Me.Panel3.TabIndex = 172
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(118, 8)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 11)
        Me.Label16.TabIndex = 157
        Me.Label16.Text = "crd"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(15, 2)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(107, 15)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "設計疲労強度 f"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.Label22)
        Me.Panel4.Controls.Add(Me.Label36)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Location = New System.Drawing.Point(2, 44)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(148, 21)
        Me.Panel4.TabIndex = 171
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(118, 8)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(7, 11)
        Me.Label18.TabIndex = 166
        Me.Label18.Text = "b"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(78, 8)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 11)
        Me.Label19.TabIndex = 159
        Me.Label19.Text = "srd"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(42, 8)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 11)
        Me.Label22.TabIndex = 158
        Me.Label22.Text = "rd"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(13, 8)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(7, 11)
        Me.Label36.TabIndex = 157
        Me.Label36.Text = "i"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(0, 1)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(136, 15)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Controls.Add(Me.Label39)
        Me.Panel5.Location = New System.Drawing.Point(2, 24)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(148, 21)
        Me.Panel5.TabIndex = 170
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(118, 8)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 11)
        Me.Label38.TabIndex = 157
        Me.Label38.Text = "srd"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(15, 2)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(107, 15)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "設計疲労強度 f"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label40)
        Me.Panel6.Location = New System.Drawing.Point(2, 2)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(148, 23)
        Me.Panel6.TabIndex = 169
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(41, 3)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(76, 15)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "曲げの検討"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.GridofGnk_Rn108)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.Panel10)
        Me.Panel7.Controls.Add(Me.Panel11)
        Me.Panel7.Controls.Add(Me.Panel12)
        Me.Panel7.Location = New System.Drawing.Point(2, 127)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(313, 109)
        Me.Panel7.TabIndex = 170
        '
        'GridofGnk_Rn108
        '
        Me.GridofGnk_Rn108.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn108.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn108.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Rn108.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Rn108.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn108.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn108.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn108.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn108.AEC_EnterFlg = False
        Me.GridofGnk_Rn108.AEC_GridName = ""
        Me.GridofGnk_Rn108.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn108.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn108.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn108.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn108.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn108.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn108.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn108.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Rn108.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn108.AEC_LineNoFlag = False
        Me.GridofGnk_Rn108.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn108.AEC_RowCount = 0
        Me.GridofGnk_Rn108.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn108.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn108.AllowUserToAddRows = False
        Me.GridofGnk_Rn108.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn108.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn108.AllowUserToResizeRows = False
        Me.GridofGnk_Rn108.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn108.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofGnk_Rn108.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn108.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofGnk_Rn108.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Rn108.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn108.Name = "GridofGnk_Rn108"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn108.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofGnk_Rn108.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn108.RowTemplate.Height = 18
        Me.GridofGnk_Rn108.ShowCellToolTips = False
        Me.GridofGnk_Rn108.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Rn108.StandardTab = True
        Me.GridofGnk_Rn108.TabIndex = 169
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label41)
        Me.Panel8.Controls.Add(Me.Label42)
        Me.Panel8.Controls.Add(Me.Label43)
        Me.Panel8.Controls.Add(Me.Label44)
        Me.Panel8.Controls.Add(Me.Label45)
        Me.Panel8.Location = New System.Drawing.Point(2, 84)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(148, 21)
        Me.Panel8.TabIndex = 174
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(126, 8)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(7, 11)
        Me.Label41.TabIndex = 166
        Me.Label41.Text = "b"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(84, 8)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(20, 11)
        Me.Label42.TabIndex = 159
        Me.Label42.Text = "srd"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(42, 8)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(21, 11)
        Me.Label43.TabIndex = 158
        Me.Label43.Text = "wrd"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(13, 8)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(7, 11)
        Me.Label44.TabIndex = 157
        Me.Label44.Text = "i"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(0, 1)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(144, 15)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "γ ・σ    /(f'    /γ )"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label46)
        Me.Panel9.Controls.Add(Me.Label47)
        Me.Panel9.Location = New System.Drawing.Point(2, 64)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(148, 21)
        Me.Panel9.TabIndex = 173
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(118, 8)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(25, 11)
        Me.Label46.TabIndex = 157
        Me.Label46.Text = "srd"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(15, 2)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(110, 15)
        Me.Label47.TabIndex = 3
        Me.Label47.Text = "設計疲労強度 f'"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label48)
        Me.Panel10.Controls.Add(Me.Label49)
        Me.Panel10.Controls.Add(Me.Label139)
        Me.Panel10.Controls.Add(Me.Label140)
        Me.Panel10.Controls.Add(Me.Label141)
        Me.Panel10.Location = New System.Drawing.Point(2, 44)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(148, 21)
        Me.Panel10.TabIndex = 172
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(120, 8)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(7, 11)
        Me.Label48.TabIndex = 166
        Me.Label48.Text = "b"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(78, 8)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(20, 11)
        Me.Label49.TabIndex = 159
        Me.Label49.Text = "rcd"
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(40, 8)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(14, 11)
        Me.Label139.TabIndex = 158
        Me.Label139.Text = "rd"
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.Location = New System.Drawing.Point(13, 8)
        Me.Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(7, 11)
        Me.Label140.TabIndex = 157
        Me.Label140.Text = "i"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(0, 1)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(139, 15)
        Me.Label141.TabIndex = 3
        Me.Label141.Text = "γ ・V   /(V     /γ )"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label142)
        Me.Panel11.Controls.Add(Me.Label143)
        Me.Panel11.Location = New System.Drawing.Point(2, 24)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(148, 21)
        Me.Panel11.TabIndex = 171
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(118, 8)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(20, 11)
        Me.Label142.TabIndex = 157
        Me.Label142.Text = "rcd"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(2, 2)
        Me.Label143.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(121, 15)
        Me.Label143.TabIndex = 3
        Me.Label143.Text = "設計せん断耐力 V"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label144)
        Me.Panel12.Location = New System.Drawing.Point(2, 2)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(148, 23)
        Me.Panel12.TabIndex = 170
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(33, 3)
        Me.Label144.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(89, 15)
        Me.Label144.TabIndex = 3
        Me.Label144.Text = "せん断の検討"
        '
        'Gpb_gm112
        '
        Me.Gpb_gm112.Controls.Add(Me.Panel13)
        Me.Gpb_gm112.Controls.Add(Me.Pnl_Cl011)
        Me.Gpb_gm112.Controls.Add(Me.Panel27)
        Me.Gpb_gm112.Location = New System.Drawing.Point(326, 243)
        Me.Gpb_gm112.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm112.Name = "Gpb_gm112"
        Me.Gpb_gm112.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm112.Size = New System.Drawing.Size(605, 320)
        Me.Gpb_gm112.TabIndex = 182
        Me.Gpb_gm112.TabStop = False
        Me.Gpb_gm112.Text = "性能の経時変化の検討"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.GridofGnk_Rn106)
        Me.Panel13.Controls.Add(Me.Panel28)
        Me.Panel13.Controls.Add(Me.Panel29)
        Me.Panel13.Controls.Add(Me.Panel30)
        Me.Panel13.Controls.Add(Me.Panel37)
        Me.Panel13.Controls.Add(Me.Lbl_Hr011)
        Me.Panel13.Controls.Add(Me.Lbl_Cn011)
        Me.Panel13.Location = New System.Drawing.Point(2, 105)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(211, 129)
        Me.Panel13.TabIndex = 175
        '
        'GridofGnk_Rn106
        '
        Me.GridofGnk_Rn106.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn106.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn106.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Rn106.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Rn106.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn106.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn106.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn106.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn106.AEC_EnterFlg = False
        Me.GridofGnk_Rn106.AEC_GridName = ""
        Me.GridofGnk_Rn106.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn106.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn106.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn106.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn106.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn106.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn106.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn106.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Rn106.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn106.AEC_LineNoFlag = False
        Me.GridofGnk_Rn106.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn106.AEC_RowCount = 0
        Me.GridofGnk_Rn106.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn106.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn106.AllowUserToAddRows = False
        Me.GridofGnk_Rn106.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn106.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn106.AllowUserToResizeRows = False
        Me.GridofGnk_Rn106.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn106.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofGnk_Rn106.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn106.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofGnk_Rn106.Location = New System.Drawing.Point(128, 24)
        Me.GridofGnk_Rn106.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn106.Name = "GridofGnk_Rn106"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn106.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofGnk_Rn106.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn106.RowTemplate.Height = 18
        Me.GridofGnk_Rn106.ShowCellToolTips = False
        Me.GridofGnk_Rn106.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Rn106.StandardTab = True
        Me.GridofGnk_Rn106.TabIndex = 181
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label177)
        Me.Panel28.Controls.Add(Me.Label178)
        Me.Panel28.Location = New System.Drawing.Point(2, 24)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(127, 21)
        Me.Panel28.TabIndex = 186
        '
        'Label177
        '
        Me.Label177.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label177.Location = New System.Drawing.Point(62, 8)
        Me.Label177.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(12, 11)
        Me.Label177.TabIndex = 157
        Me.Label177.Text = "d"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(50, 1)
        Me.Label178.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(17, 15)
        Me.Label178.TabIndex = 3
        Me.Label178.Text = "C"
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label179)
        Me.Panel29.Controls.Add(Me.Label180)
        Me.Panel29.Location = New System.Drawing.Point(2, 44)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(127, 21)
        Me.Panel29.TabIndex = 187
        '
        'Label179
        '
        Me.Label179.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label179.Location = New System.Drawing.Point(62, 8)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(23, 11)
        Me.Label179.TabIndex = 157
        Me.Label179.Text = "lim"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(50, 1)
        Me.Label180.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(17, 15)
        Me.Label180.TabIndex = 3
        Me.Label180.Text = "C"
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label181)
        Me.Panel30.Controls.Add(Me.Label182)
        Me.Panel30.Controls.Add(Me.Label183)
        Me.Panel30.Location = New System.Drawing.Point(2, 64)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(127, 21)
        Me.Panel30.TabIndex = 188
        '
        'Label181
        '
        Me.Label181.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label181.Location = New System.Drawing.Point(78, 8)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(23, 11)
        Me.Label181.TabIndex = 161
        Me.Label181.Text = "lim"
        '
        'Label182
        '
        Me.Label182.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label182.Location = New System.Drawing.Point(45, 8)
        Me.Label182.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(7, 11)
        Me.Label182.TabIndex = 159
        Me.Label182.Text = "d"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(33, 1)
        Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(50, 15)
        Me.Label183.TabIndex = 158
        Me.Label183.Text = "C  / C"
        '
        'Panel37
        '
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Controls.Add(Me.Label184)
        Me.Panel37.Location = New System.Drawing.Point(2, 2)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(207, 23)
        Me.Panel37.TabIndex = 185
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(7, 2)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(127, 15)
        Me.Label184.TabIndex = 3
        Me.Label184.Text = "塩化物イオンの検討"
        '
        'Lbl_Hr011
        '
        Me.Lbl_Hr011.AutoSize = True
        Me.Lbl_Hr011.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Hr011.Location = New System.Drawing.Point(139, 106)
        Me.Lbl_Hr011.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Hr011.Name = "Lbl_Hr011"
        Me.Lbl_Hr011.Size = New System.Drawing.Size(64, 15)
        Me.Lbl_Hr011.TabIndex = 180
        Me.Lbl_Hr011.Text = "77.7年後"
        '
        'Lbl_Cn011
        '
        Me.Lbl_Cn011.AutoSize = True
        Me.Lbl_Cn011.Location = New System.Drawing.Point(2, 89)
        Me.Lbl_Cn011.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Cn011.Name = "Lbl_Cn011"
        Me.Lbl_Cn011.Size = New System.Drawing.Size(207, 15)
        Me.Lbl_Cn011.TabIndex = 179
        Me.Lbl_Cn011.Text = "鉄筋の腐食限界濃度発生時期："
        '
        'Pnl_Cl011
        '
        Me.Pnl_Cl011.Controls.Add(Me.Label173)
        Me.Pnl_Cl011.Controls.Add(Me.Label174)
        Me.Pnl_Cl011.Controls.Add(Me.Label175)
        Me.Pnl_Cl011.Controls.Add(Me.Label176)
        Me.Pnl_Cl011.Controls.Add(Me.Pic_Hr011)
        Me.Pnl_Cl011.Location = New System.Drawing.Point(214, 10)
        Me.Pnl_Cl011.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_Cl011.Name = "Pnl_Cl011"
        Me.Pnl_Cl011.Size = New System.Drawing.Size(387, 306)
        Me.Pnl_Cl011.TabIndex = 168
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(167, 289)
        Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(98, 15)
        Me.Label173.TabIndex = 178
        Me.Label173.Text = "経過年数（年）"
        '
        'Label174
        '
        Me.Label174.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label174.Location = New System.Drawing.Point(41, 155)
        Me.Label174.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(8, 9)
        Me.Label174.TabIndex = 177
        Me.Label174.Text = "3"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(1, 159)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(55, 15)
        Me.Label175.TabIndex = 176
        Me.Label175.Text = "(kg/m )"
        '
        'Label176
        '
        Me.Label176.Location = New System.Drawing.Point(23, 11)
        Me.Label176.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(19, 132)
        Me.Label176.TabIndex = 169
        Me.Label176.Text = "塩化物イオン濃度"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pic_Hr011
        '
        Me.Pic_Hr011.BackColor = System.Drawing.Color.Black
        Me.Pic_Hr011.Location = New System.Drawing.Point(56, 5)
        Me.Pic_Hr011.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_Hr011.Name = "Pic_Hr011"
        Me.Pic_Hr011.Size = New System.Drawing.Size(328, 280)
        Me.Pic_Hr011.TabIndex = 175
        Me.Pic_Hr011.TabStop = False
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.GridofGnk_Rn105)
        Me.Panel27.Controls.Add(Me.Panel15)
        Me.Panel27.Controls.Add(Me.Panel23)
        Me.Panel27.Controls.Add(Me.Panel24)
        Me.Panel27.Controls.Add(Me.Panel25)
        Me.Panel27.Location = New System.Drawing.Point(2, 16)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(211, 90)
        Me.Panel27.TabIndex = 167
        '
        'GridofGnk_Rn105
        '
        Me.GridofGnk_Rn105.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn105.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn105.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Rn105.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Rn105.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn105.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn105.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn105.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn105.AEC_EnterFlg = False
        Me.GridofGnk_Rn105.AEC_GridName = ""
        Me.GridofGnk_Rn105.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn105.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn105.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn105.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn105.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn105.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn105.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn105.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Rn105.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn105.AEC_LineNoFlag = False
        Me.GridofGnk_Rn105.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn105.AEC_RowCount = 0
        Me.GridofGnk_Rn105.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn105.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn105.AllowUserToAddRows = False
        Me.GridofGnk_Rn105.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn105.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn105.AllowUserToResizeRows = False
        Me.GridofGnk_Rn105.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn105.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofGnk_Rn105.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn105.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofGnk_Rn105.Location = New System.Drawing.Point(128, 24)
        Me.GridofGnk_Rn105.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn105.Name = "GridofGnk_Rn105"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn105.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofGnk_Rn105.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn105.RowTemplate.Height = 18
        Me.GridofGnk_Rn105.ShowCellToolTips = False
        Me.GridofGnk_Rn105.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Rn105.StandardTab = True
        Me.GridofGnk_Rn105.TabIndex = 167
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label165)
        Me.Panel15.Controls.Add(Me.Label166)
        Me.Panel15.Controls.Add(Me.Label167)
        Me.Panel15.Location = New System.Drawing.Point(2, 64)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(127, 21)
        Me.Panel15.TabIndex = 174
        '
        'Label165
        '
        Me.Label165.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.Location = New System.Drawing.Point(72, 8)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(23, 11)
        Me.Label165.TabIndex = 161
        Me.Label165.Text = "lim"
        '
        'Label166
        '
        Me.Label166.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label166.Location = New System.Drawing.Point(42, 8)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(7, 11)
        Me.Label166.TabIndex = 159
        Me.Label166.Text = "d"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(33, 1)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(44, 15)
        Me.Label167.TabIndex = 158
        Me.Label167.Text = "y  / y"
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label168)
        Me.Panel23.Controls.Add(Me.Label169)
        Me.Panel23.Location = New System.Drawing.Point(2, 44)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(127, 21)
        Me.Panel23.TabIndex = 173
        '
        'Label168
        '
        Me.Label168.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.Location = New System.Drawing.Point(59, 8)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(23, 11)
        Me.Label168.TabIndex = 157
        Me.Label168.Text = "lim"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(50, 1)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(14, 15)
        Me.Label169.TabIndex = 3
        Me.Label169.Text = "y"
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label170)
        Me.Panel24.Controls.Add(Me.Label171)
        Me.Panel24.Location = New System.Drawing.Point(2, 24)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(127, 21)
        Me.Panel24.TabIndex = 172
        '
        'Label170
        '
        Me.Label170.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.Location = New System.Drawing.Point(59, 8)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(23, 11)
        Me.Label170.TabIndex = 157
        Me.Label170.Text = "d"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(50, 1)
        Me.Label171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(14, 15)
        Me.Label171.TabIndex = 3
        Me.Label171.Text = "y"
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label172)
        Me.Panel25.Location = New System.Drawing.Point(2, 2)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(207, 23)
        Me.Panel25.TabIndex = 171
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(32, 3)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(94, 15)
        Me.Label172.TabIndex = 3
        Me.Label172.Text = "中性化の検討"
        '
        'Gpb_gm111
        '
        Me.Gpb_gm111.Controls.Add(Me.Panel47)
        Me.Gpb_gm111.Controls.Add(Me.Panel77)
        Me.Gpb_gm111.Location = New System.Drawing.Point(295, 4)
        Me.Gpb_gm111.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm111.Name = "Gpb_gm111"
        Me.Gpb_gm111.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm111.Size = New System.Drawing.Size(317, 240)
        Me.Gpb_gm111.TabIndex = 181
        Me.Gpb_gm111.TabStop = False
        Me.Gpb_gm111.Text = "使用限界状態の検討"
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.GridofGnk_Rn103)
        Me.Panel47.Controls.Add(Me.Panel53)
        Me.Panel47.Controls.Add(Me.Panel59)
        Me.Panel47.Controls.Add(Me.Panel60)
        Me.Panel47.Controls.Add(Me.Panel61)
        Me.Panel47.Controls.Add(Me.Panel62)
        Me.Panel47.Location = New System.Drawing.Point(2, 16)
        Me.Panel47.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(312, 109)
        Me.Panel47.TabIndex = 165
        '
        'GridofGnk_Rn103
        '
        Me.GridofGnk_Rn103.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn103.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn103.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Rn103.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Rn103.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn103.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn103.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn103.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn103.AEC_EnterFlg = False
        Me.GridofGnk_Rn103.AEC_GridName = ""
        Me.GridofGnk_Rn103.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn103.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn103.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn103.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn103.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn103.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn103.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn103.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Rn103.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn103.AEC_LineNoFlag = False
        Me.GridofGnk_Rn103.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn103.AEC_RowCount = 0
        Me.GridofGnk_Rn103.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn103.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn103.AllowUserToAddRows = False
        Me.GridofGnk_Rn103.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn103.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn103.AllowUserToResizeRows = False
        Me.GridofGnk_Rn103.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
    End Sub

End Class

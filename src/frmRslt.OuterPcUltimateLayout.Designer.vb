Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle112 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'GridofGnk_Sk010
        '
        Me.GridofGnk_Sk010.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk010.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk010.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk010.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk010.AEC_EnterFlg = False
        Me.GridofGnk_Sk010.AEC_GridName = ""
        Me.GridofGnk_Sk010.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk010.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk010.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk010.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk010.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk010.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk010.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk010.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk010.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk010.AEC_LineNoFlag = False
        Me.GridofGnk_Sk010.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk010.AEC_RowCount = 0
        Me.GridofGnk_Sk010.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk010.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk010.AllowUserToAddRows = False
        Me.GridofGnk_Sk010.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk010.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk010.AllowUserToResizeRows = False
        Me.GridofGnk_Sk010.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle93.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle93.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle93.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle93.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle93.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle93.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk010.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle93
        Me.GridofGnk_Sk010.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle94.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle94.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle94.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle94.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle94.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle94.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk010.DefaultCellStyle = DataGridViewCellStyle94
        Me.GridofGnk_Sk010.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Sk010.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk010.Name = "GridofGnk_Sk010"
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle95.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle95.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle95.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle95.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle95.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle95.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk010.RowHeadersDefaultCellStyle = DataGridViewCellStyle95
        Me.GridofGnk_Sk010.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk010.RowTemplate.Height = 18
        Me.GridofGnk_Sk010.ShowCellToolTips = False
        Me.GridofGnk_Sk010.Size = New System.Drawing.Size(161, 63)
        Me.GridofGnk_Sk010.StandardTab = True
        Me.GridofGnk_Sk010.TabIndex = 168
        '
        'Panel219
        '
        Me.Panel219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel219.Controls.Add(Me.Label456)
        Me.Panel219.Controls.Add(Me.Label457)
        Me.Panel219.Controls.Add(Me.Label458)
        Me.Panel219.Controls.Add(Me.Label459)
        Me.Panel219.Controls.Add(Me.Label460)
        Me.Panel219.Location = New System.Drawing.Point(2, 44)
        Me.Panel219.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel219.Name = "Panel219"
        Me.Panel219.Size = New System.Drawing.Size(148, 21)
        Me.Panel219.TabIndex = 171
        '
        'Label456
        '
        Me.Label456.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label456.Location = New System.Drawing.Point(118, 8)
        Me.Label456.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(7, 11)
        Me.Label456.TabIndex = 166
        Me.Label456.Text = "b"
        '
        'Label457
        '
        Me.Label457.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label457.Location = New System.Drawing.Point(78, 8)
        Me.Label457.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(20, 11)
        Me.Label457.TabIndex = 159
        Me.Label457.Text = "srd"
        '
        'Label458
        '
        Me.Label458.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label458.Location = New System.Drawing.Point(42, 8)
        Me.Label458.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(14, 11)
        Me.Label458.TabIndex = 158
        Me.Label458.Text = "rd"
        '
        'Label459
        '
        Me.Label459.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label459.Location = New System.Drawing.Point(13, 8)
        Me.Label459.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(7, 11)
        Me.Label459.TabIndex = 157
        Me.Label459.Text = "i"
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Location = New System.Drawing.Point(0, 1)
        Me.Label460.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(136, 15)
        Me.Label460.TabIndex = 3
        Me.Label460.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel220
        '
        Me.Panel220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel220.Controls.Add(Me.Label461)
        Me.Panel220.Controls.Add(Me.Label462)
        Me.Panel220.Location = New System.Drawing.Point(2, 24)
        Me.Panel220.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel220.Name = "Panel220"
        Me.Panel220.Size = New System.Drawing.Size(148, 21)
        Me.Panel220.TabIndex = 170
        '
        'Label461
        '
        Me.Label461.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label461.Location = New System.Drawing.Point(118, 8)
        Me.Label461.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(20, 11)
        Me.Label461.TabIndex = 157
        Me.Label461.Text = "srd"
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Location = New System.Drawing.Point(15, 2)
        Me.Label462.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(107, 15)
        Me.Label462.TabIndex = 3
        Me.Label462.Text = "設計疲労強度 f"
        '
        'Panel223
        '
        Me.Panel223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel223.Controls.Add(Me.Label470)
        Me.Panel223.Location = New System.Drawing.Point(2, 2)
        Me.Panel223.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel223.Name = "Panel223"
        Me.Panel223.Size = New System.Drawing.Size(148, 23)
        Me.Panel223.TabIndex = 169
        '
        'Label470
        '
        Me.Label470.AutoSize = True
        Me.Label470.Location = New System.Drawing.Point(41, 3)
        Me.Label470.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(76, 15)
        Me.Label470.TabIndex = 3
        Me.Label470.Text = "曲げの検討"
        '
        'Panel328
        '
        Me.Panel328.Controls.Add(Me.GridofTK_Sk00)
        Me.Panel328.Controls.Add(Me.GridofTK_SkH00)
        Me.Panel328.Controls.Add(Me.Panel337)
        Me.Panel328.Controls.Add(Me.Panel338)
        Me.Panel328.Controls.Add(Me.Cmb_EdS010)
        Me.Panel328.Controls.Add(Me.Cmb_EdS000)
        Me.Panel328.Controls.Add(Me.Txt_EdS000)
        Me.Panel328.Controls.Add(Me.Cmb_Sk000)
        Me.Panel328.Controls.Add(Me.Panel333)
        Me.Panel328.Controls.Add(Me.Btn_HR200)
        Me.Panel328.Controls.Add(Me.Btn_HR201)
        Me.Panel328.Controls.Add(Me.Btn_HR202)
        Me.Panel328.Controls.Add(Me.Btn_HR203)
        Me.Panel328.Location = New System.Drawing.Point(2, 5)
        Me.Panel328.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel328.Name = "Panel328"
        Me.Panel328.Size = New System.Drawing.Size(289, 123)
        Me.Panel328.TabIndex = 181
        '
        'GridofTK_Sk00
        '
        Me.GridofTK_Sk00.AEC_Cell_Col_Flg = True
        Me.GridofTK_Sk00.AEC_Cell_EditFlg = True
        Me.GridofTK_Sk00.AEC_Cell_MAX_Value = 0
        Me.GridofTK_Sk00.AEC_Cell_MIN_Value = 0
        Me.GridofTK_Sk00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_Sk00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_Sk00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_Sk00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_Sk00.AEC_EnterFlg = False
        Me.GridofTK_Sk00.AEC_GridName = ""
        Me.GridofTK_Sk00.AEC_Gyo_CFlg = False
        Me.GridofTK_Sk00.AEC_Gyo_Nmax = 0
        Me.GridofTK_Sk00.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_Sk00.AEC_HelpMsgFlag = False
        Me.GridofTK_Sk00.Aec_Img_Click_Flg = True
        Me.GridofTK_Sk00.AEC_Img_Enb_Change = 0
        Me.GridofTK_Sk00.AEC_KeyCmdDelFlg = False
        Me.GridofTK_Sk00.AEC_LeaveEv_Flg = 0
        Me.GridofTK_Sk00.AEC_LineMenuFlag = False
        Me.GridofTK_Sk00.AEC_LineNoFlag = False
        Me.GridofTK_Sk00.AEC_ReadOnly_Flg = False
        Me.GridofTK_Sk00.AEC_RowCount = 0
        Me.GridofTK_Sk00.AEC_SelectCellColor_Flg = False
        Me.GridofTK_Sk00.AEC_Txt_Enb_Change = 0
        Me.GridofTK_Sk00.AllowUserToAddRows = False
        Me.GridofTK_Sk00.AllowUserToDeleteRows = False
        Me.GridofTK_Sk00.AllowUserToResizeColumns = False
        Me.GridofTK_Sk00.AllowUserToResizeRows = False
        Me.GridofTK_Sk00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle96.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle96.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle96.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle96.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle96.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle96.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Sk00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle96
        Me.GridofTK_Sk00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_Sk00.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle97.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle97.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle97.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle97.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle97.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle97.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_Sk00.DefaultCellStyle = DataGridViewCellStyle97
        Me.GridofTK_Sk00.Location = New System.Drawing.Point(143, 3)
        Me.GridofTK_Sk00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_Sk00.Name = "GridofTK_Sk00"
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle98.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle98.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle98.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle98.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle98.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle98.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Sk00.RowHeadersDefaultCellStyle = DataGridViewCellStyle98
        Me.GridofTK_Sk00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_Sk00.RowTemplate.Height = 18
        Me.GridofTK_Sk00.ShowCellToolTips = False
        Me.GridofTK_Sk00.Size = New System.Drawing.Size(144, 94)
        Me.GridofTK_Sk00.StandardTab = True
        Me.GridofTK_Sk00.TabIndex = 10
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle99
        Me.DataGridViewTextBoxColumn19.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle100
        Me.DataGridViewTextBoxColumn20.HeaderText = "Column4"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GridofTK_SkH00
        '
        Me.GridofTK_SkH00.AEC_Cell_Col_Flg = True
        Me.GridofTK_SkH00.AEC_Cell_EditFlg = True
        Me.GridofTK_SkH00.AEC_Cell_MAX_Value = 0
        Me.GridofTK_SkH00.AEC_Cell_MIN_Value = 0
        Me.GridofTK_SkH00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_SkH00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_SkH00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_SkH00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_SkH00.AEC_EnterFlg = False
        Me.GridofTK_SkH00.AEC_GridName = ""
        Me.GridofTK_SkH00.AEC_Gyo_CFlg = False
        Me.GridofTK_SkH00.AEC_Gyo_Nmax = 0
        Me.GridofTK_SkH00.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_SkH00.AEC_HelpMsgFlag = False
        Me.GridofTK_SkH00.Aec_Img_Click_Flg = True
        Me.GridofTK_SkH00.AEC_Img_Enb_Change = 0
        Me.GridofTK_SkH00.AEC_KeyCmdDelFlg = False
        Me.GridofTK_SkH00.AEC_LeaveEv_Flg = 0
        Me.GridofTK_SkH00.AEC_LineMenuFlag = False
        Me.GridofTK_SkH00.AEC_LineNoFlag = False
        Me.GridofTK_SkH00.AEC_ReadOnly_Flg = False
        Me.GridofTK_SkH00.AEC_RowCount = 0
        Me.GridofTK_SkH00.AEC_SelectCellColor_Flg = False
        Me.GridofTK_SkH00.AEC_Txt_Enb_Change = 0
        Me.GridofTK_SkH00.AllowUserToAddRows = False
        Me.GridofTK_SkH00.AllowUserToDeleteRows = False
        Me.GridofTK_SkH00.AllowUserToResizeColumns = False
        Me.GridofTK_SkH00.AllowUserToResizeRows = False
        Me.GridofTK_SkH00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle101.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle101.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle101.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_SkH00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle101
        Me.GridofTK_SkH00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_SkH00.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18})
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle102.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle102.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle102.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle102.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle102.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_SkH00.DefaultCellStyle = DataGridViewCellStyle102
        Me.GridofTK_SkH00.Location = New System.Drawing.Point(143, 95)
        Me.GridofTK_SkH00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_SkH00.Name = "GridofTK_SkH00"
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle103.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle103.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle103.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle103.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle103.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_SkH00.RowHeadersDefaultCellStyle = DataGridViewCellStyle103
        Me.GridofTK_SkH00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_SkH00.RowTemplate.Height = 18
        Me.GridofTK_SkH00.ShowCellToolTips = False
        Me.GridofTK_SkH00.Size = New System.Drawing.Size(144, 23)
        Me.GridofTK_SkH00.StandardTab = True
        Me.GridofTK_SkH00.TabIndex = 30
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle104
        Me.DataGridViewTextBoxColumn18.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Panel337
        '
        Me.Panel337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel337.Controls.Add(Me.Label632)
        Me.Panel337.Controls.Add(Me.Label633)
        Me.Panel337.Location = New System.Drawing.Point(2, 51)
        Me.Panel337.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel337.Name = "Panel337"
        Me.Panel337.Size = New System.Drawing.Size(142, 23)
        Me.Panel337.TabIndex = 184
        '
        'Label632
        '
        Me.Label632.AutoSize = True
        Me.Label632.Location = New System.Drawing.Point(3, 4)
        Me.Label632.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(56, 15)
        Me.Label632.TabIndex = 3
        Me.Label632.Text = "PC鋼材"
        '
        'Label633
        '
        Me.Label633.AutoSize = True
        Me.Label633.Location = New System.Drawing.Point(96, 3)
        Me.Label633.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(39, 15)
        Me.Label633.TabIndex = 128
        Me.Label633.Text = "(mm)"
        '
        'Panel338
        '
        Me.Panel338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel338.Controls.Add(Me.Label634)
        Me.Panel338.Controls.Add(Me.Label635)
        Me.Panel338.Location = New System.Drawing.Point(2, 73)
        Me.Panel338.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel338.Name = "Panel338"
        Me.Panel338.Size = New System.Drawing.Size(142, 23)
        Me.Panel338.TabIndex = 185
        '
        'Label634
        '
        Me.Label634.AutoSize = True
        Me.Label634.Location = New System.Drawing.Point(96, 3)
        Me.Label634.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(32, 15)
        Me.Label634.TabIndex = 128
        Me.Label634.Text = "(本)"
        '
        'Label635
        '
        Me.Label635.AutoSize = True
        Me.Label635.Location = New System.Drawing.Point(3, 4)
        Me.Label635.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(67, 15)
        Me.Label635.TabIndex = 3
        Me.Label635.Text = "使用本数"
        '
        'Cmb_EdS010
        '
        Me.Cmb_EdS010.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdS010.FormattingEnabled = True
        Me.Cmb_EdS010.ItemHeight = 16
        Me.Cmb_EdS010.Location = New System.Drawing.Point(180, 45)
        Me.Cmb_EdS010.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdS010.Name = "Cmb_EdS010"
        Me.Cmb_EdS010.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdS010.TabIndex = 183
        '
        'Cmb_EdS000
        '
        Me.Cmb_EdS000.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdS000.FormattingEnabled = True
        Me.Cmb_EdS000.ItemHeight = 16
        Me.Cmb_EdS000.Location = New System.Drawing.Point(180, 67)
        Me.Cmb_EdS000.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdS000.Name = "Cmb_EdS000"
        Me.Cmb_EdS000.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdS000.TabIndex = 30
        '
        'Txt_EdS000
        '
        Me.Txt_EdS000.Location = New System.Drawing.Point(180, 20)
        Me.Txt_EdS000.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_EdS000.Name = "Txt_EdS000"
        Me.Txt_EdS000.Size = New System.Drawing.Size(88, 22)
        Me.Txt_EdS000.TabIndex = 182
        '
        'Cmb_Sk000
        '
        Me.Cmb_Sk000.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Sk000.FormattingEnabled = True
        Me.Cmb_Sk000.Location = New System.Drawing.Point(3, 4)
        Me.Cmb_Sk000.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_Sk000.Name = "Cmb_Sk000"
        Me.Cmb_Sk000.Size = New System.Drawing.Size(139, 23)
        Me.Cmb_Sk000.TabIndex = 0
        '
        'Panel333
        '
        Me.Panel333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel333.Controls.Add(Me.Label624)
        Me.Panel333.Controls.Add(Me.Label625)
        Me.Panel333.Location = New System.Drawing.Point(2, 95)
        Me.Panel333.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel333.Name = "Panel333"
        Me.Panel333.Size = New System.Drawing.Size(142, 23)
        Me.Panel333.TabIndex = 152
        '
        'Label624
        '
        Me.Label624.AutoSize = True
        Me.Label624.Location = New System.Drawing.Point(96, 3)
        Me.Label624.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(39, 15)
        Me.Label624.TabIndex = 128
        Me.Label624.Text = "(mm)"
        '
        'Label625
        '
        Me.Label625.AutoSize = True
        Me.Label625.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label625.Location = New System.Drawing.Point(3, 5)
        Me.Label625.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(97, 12)
        Me.Label625.TabIndex = 3
        Me.Label625.Text = "せん断補強鉄筋径"
        '
        'Btn_HR200
        '
        Me.Btn_HR200.Location = New System.Drawing.Point(2, 27)
        Me.Btn_HR200.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR200.Name = "Btn_HR200"
        Me.Btn_HR200.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR200.TabIndex = 1
        Me.Btn_HR200.Text = "<<"
        Me.Btn_HR200.UseVisualStyleBackColor = True
        '
        'Btn_HR201
        '
        Me.Btn_HR201.Location = New System.Drawing.Point(37, 27)
        Me.Btn_HR201.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR201.Name = "Btn_HR201"
        Me.Btn_HR201.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR201.TabIndex = 2
        Me.Btn_HR201.Text = "<"
        Me.Btn_HR201.UseVisualStyleBackColor = True
        '
        'Btn_HR202
        '
        Me.Btn_HR202.Location = New System.Drawing.Point(72, 27)
        Me.Btn_HR202.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR202.Name = "Btn_HR202"
        Me.Btn_HR202.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR202.TabIndex = 3
        Me.Btn_HR202.Text = ">"
        Me.Btn_HR202.UseVisualStyleBackColor = True
        '
        'Btn_HR203
        '
        Me.Btn_HR203.Location = New System.Drawing.Point(107, 27)
        Me.Btn_HR203.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR203.Name = "Btn_HR203"
        Me.Btn_HR203.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR203.TabIndex = 4
        Me.Btn_HR203.Text = ">>"
        Me.Btn_HR203.UseVisualStyleBackColor = True
        '
        'Gpb_gm200
        '
        Me.Gpb_gm200.Controls.Add(Me.Panel178)
        Me.Gpb_gm200.Controls.Add(Me.Panel185)
        Me.Gpb_gm200.Location = New System.Drawing.Point(4, 143)
        Me.Gpb_gm200.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm200.Name = "Gpb_gm200"
        Me.Gpb_gm200.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm200.Size = New System.Drawing.Size(318, 280)
        Me.Gpb_gm200.TabIndex = 176
        Me.Gpb_gm200.TabStop = False
        Me.Gpb_gm200.Text = "終局限界状態の検討"
        '
        'Panel178
        '
        Me.Panel178.Controls.Add(Me.GridofGnk_Sk000)
        Me.Panel178.Controls.Add(Me.Panel179)
        Me.Panel178.Controls.Add(Me.Panel180)
        Me.Panel178.Controls.Add(Me.Panel183)
        Me.Panel178.Controls.Add(Me.Panel184)
        Me.Panel178.Location = New System.Drawing.Point(2, 16)
        Me.Panel178.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Size = New System.Drawing.Size(314, 89)
        Me.Panel178.TabIndex = 163
        '
        'GridofGnk_Sk000
        '
        Me.GridofGnk_Sk000.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk000.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk000.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk000.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk000.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk000.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk000.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk000.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk000.AEC_EnterFlg = False
        Me.GridofGnk_Sk000.AEC_GridName = ""
        Me.GridofGnk_Sk000.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk000.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk000.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk000.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk000.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk000.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk000.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk000.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk000.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk000.AEC_LineNoFlag = False
        Me.GridofGnk_Sk000.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk000.AEC_RowCount = 0
        Me.GridofGnk_Sk000.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk000.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk000.AllowUserToAddRows = False
        Me.GridofGnk_Sk000.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk000.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk000.AllowUserToResizeRows = False
        Me.GridofGnk_Sk000.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle105.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle105.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle105.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle105.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle105.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk000.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle105
        Me.GridofGnk_Sk000.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle106.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle106.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle106.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle106.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle106.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle106.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk000.DefaultCellStyle = DataGridViewCellStyle106
        Me.GridofGnk_Sk000.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Sk000.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk000.Name = "GridofGnk_Sk000"
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle107.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle107.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle107.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle107.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle107.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle107.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk000.RowHeadersDefaultCellStyle = DataGridViewCellStyle107
        Me.GridofGnk_Sk000.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk000.RowTemplate.Height = 18
        Me.GridofGnk_Sk000.ShowCellToolTips = False
        Me.GridofGnk_Sk000.Size = New System.Drawing.Size(161, 83)
        Me.GridofGnk_Sk000.StandardTab = True
        Me.GridofGnk_Sk000.TabIndex = 161
        '
        'Panel179
        '
        Me.Panel179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel179.Controls.Add(Me.Label9)
        Me.Panel179.Controls.Add(Me.Label387)
        Me.Panel179.Controls.Add(Me.Label388)
        Me.Panel179.Controls.Add(Me.Label389)
        Me.Panel179.Location = New System.Drawing.Point(2, 64)
        Me.Panel179.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel179.Name = "Panel179"
        Me.Panel179.Size = New System.Drawing.Size(150, 21)
        Me.Panel179.TabIndex = 165
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(95, 8)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 11)
        Me.Label9.TabIndex = 159
        Me.Label9.Text = "u"
        '
        'Label387
        '
        Me.Label387.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label387.Location = New System.Drawing.Point(66, 8)
        Me.Label387.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(11, 11)
        Me.Label387.TabIndex = 158
        Me.Label387.Text = "d"
        '
        'Label388
        '
        Me.Label388.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label388.Location = New System.Drawing.Point(37, 8)
        Me.Label388.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(11, 11)
        Me.Label388.TabIndex = 157
        Me.Label388.Text = "i"
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Location = New System.Drawing.Point(24, 2)
        Me.Label389.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(75, 15)
        Me.Label389.TabIndex = 3
        Me.Label389.Text = "γ ・M  /M"
        '
        'Panel180
        '
        Me.Panel180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel180.Controls.Add(Me.Label390)
        Me.Panel180.Controls.Add(Me.Label391)
        Me.Panel180.Controls.Add(Me.Label392)
        Me.Panel180.Location = New System.Drawing.Point(2, 44)
        Me.Panel180.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel180.Name = "Panel180"
        Me.Panel180.Size = New System.Drawing.Size(150, 21)
        Me.Panel180.TabIndex = 164
        '
        'Label390
        '
        Me.Label390.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label390.Location = New System.Drawing.Point(81, 8)
        Me.Label390.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(11, 11)
        Me.Label390.TabIndex = 157
        Me.Label390.Text = "u"
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Location = New System.Drawing.Point(92, 4)
        Me.Label391.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(53, 15)
        Me.Label391.TabIndex = 129
        Me.Label391.Text = "(kN・m)"
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Location = New System.Drawing.Point(4, 2)
        Me.Label392.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(80, 15)
        Me.Label392.TabIndex = 3
        Me.Label392.Text = "曲げ耐力 M"
        '
        'Panel183
        '
        Me.Panel183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel183.Controls.Add(Me.Label397)
        Me.Panel183.Controls.Add(Me.Label398)
        Me.Panel183.Controls.Add(Me.Label399)
        Me.Panel183.Location = New System.Drawing.Point(2, 24)
        Me.Panel183.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel183.Name = "Panel183"
        Me.Panel183.Size = New System.Drawing.Size(150, 21)
        Me.Panel183.TabIndex = 163
        '
        'Label397
        '
        Me.Label397.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label397.Location = New System.Drawing.Point(81, 8)
        Me.Label397.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(11, 11)
        Me.Label397.TabIndex = 157
        Me.Label397.Text = "d"
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Location = New System.Drawing.Point(92, 2)
        Me.Label398.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(53, 15)
        Me.Label398.TabIndex = 129
        Me.Label398.Text = "(kN・m)"
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(2, 2)
        Me.Label399.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(83, 15)
        Me.Label399.TabIndex = 3
        Me.Label399.Text = "設計用値 M"
        '
        'Panel184
        '
        Me.Panel184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel184.Controls.Add(Me.Label400)
        Me.Panel184.Location = New System.Drawing.Point(2, 2)
        Me.Panel184.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel184.Name = "Panel184"
        Me.Panel184.Size = New System.Drawing.Size(150, 23)
        Me.Panel184.TabIndex = 162
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(40, 2)
        Me.Label400.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(76, 15)
        Me.Label400.TabIndex = 3
        Me.Label400.Text = "曲げの検討"
        '
        'Panel185
        '
        Me.Panel185.Controls.Add(Me.GridofGnk_Sk002)
        Me.Panel185.Controls.Add(Me.GridofGnk_Sk001)
        Me.Panel185.Controls.Add(Me.Panel186)
        Me.Panel185.Controls.Add(Me.Panel187)
        Me.Panel185.Controls.Add(Me.Panel188)
        Me.Panel185.Controls.Add(Me.Panel189)
        Me.Panel185.Controls.Add(Me.Panel190)
        Me.Panel185.Controls.Add(Me.Panel191)
        Me.Panel185.Controls.Add(Me.Panel192)
        Me.Panel185.Controls.Add(Me.Panel193)
        Me.Panel185.Location = New System.Drawing.Point(2, 106)
        Me.Panel185.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel185.Name = "Panel185"
        Me.Panel185.Size = New System.Drawing.Size(314, 170)
        Me.Panel185.TabIndex = 164
        '
        'GridofGnk_Sk002
        '
        Me.GridofGnk_Sk002.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk002.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk002.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk002.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk002.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk002.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk002.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk002.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk002.AEC_EnterFlg = False
        Me.GridofGnk_Sk002.AEC_GridName = ""
        Me.GridofGnk_Sk002.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk002.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk002.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk002.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk002.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk002.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk002.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk002.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk002.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk002.AEC_LineNoFlag = False
        Me.GridofGnk_Sk002.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk002.AEC_RowCount = 0
        Me.GridofGnk_Sk002.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk002.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk002.AllowUserToAddRows = False
        Me.GridofGnk_Sk002.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk002.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk002.AllowUserToResizeRows = False
        Me.GridofGnk_Sk002.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle108.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle108.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle108.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle108.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle108.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle108.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle108.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk002.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle108
        Me.GridofGnk_Sk002.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle109.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle109.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle109.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle109.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle109.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle109.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk002.DefaultCellStyle = DataGridViewCellStyle109
        Me.GridofGnk_Sk002.Location = New System.Drawing.Point(151, 124)
        Me.GridofGnk_Sk002.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk002.Name = "GridofGnk_Sk002"
        DataGridViewCellStyle110.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle110.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle110.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle110.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle110.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle110.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle110.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk002.RowHeadersDefaultCellStyle = DataGridViewCellStyle110
        Me.GridofGnk_Sk002.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk002.RowTemplate.Height = 18
        Me.GridofGnk_Sk002.ShowCellToolTips = False
        Me.GridofGnk_Sk002.Size = New System.Drawing.Size(161, 41)
        Me.GridofGnk_Sk002.StandardTab = True
        Me.GridofGnk_Sk002.TabIndex = 167
        '
        'GridofGnk_Sk001
        '
        Me.GridofGnk_Sk001.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk001.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk001.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk001.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk001.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk001.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk001.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk001.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk001.AEC_EnterFlg = False
        Me.GridofGnk_Sk001.AEC_GridName = ""
        Me.GridofGnk_Sk001.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk001.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk001.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk001.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk001.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk001.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk001.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk001.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk001.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk001.AEC_LineNoFlag = False
        Me.GridofGnk_Sk001.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk001.AEC_RowCount = 0
        Me.GridofGnk_Sk001.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk001.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk001.AllowUserToAddRows = False
        Me.GridofGnk_Sk001.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk001.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk001.AllowUserToResizeRows = False
        Me.GridofGnk_Sk001.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle111.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle111.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle111.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle111.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle111.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle111.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk001.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle111
        Me.GridofGnk_Sk001.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle112.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle112.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle112.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle112.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle112.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle112.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle112.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk001.DefaultCellStyle = DataGridViewCellStyle112
        Me.GridofGnk_Sk001.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Sk001.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk001.Name = "GridofGnk_Sk001"
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle113.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle113.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle113.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle113.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle113.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle113.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk001.RowHeadersDefaultCellStyle = DataGridViewCellStyle113
        Me.GridofGnk_Sk001.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk001.RowTemplate.Height = 18
        Me.GridofGnk_Sk001.ShowCellToolTips = False
        Me.GridofGnk_Sk001.Size = New System.Drawing.Size(161, 124)
        Me.GridofGnk_Sk001.StandardTab = True
        Me.GridofGnk_Sk001.TabIndex = 164
        '
        'Panel186
        '
        Me.Panel186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel186.Controls.Add(Me.Label401)
        Me.Panel186.Controls.Add(Me.Label402)
        Me.Panel186.Controls.Add(Me.Label403)
        Me.Panel186.Controls.Add(Me.Label404)
        Me.Panel186.Location = New System.Drawing.Point(2, 144)
        Me.Panel186.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel186.Name = "Panel186"
        Me.Panel186.Size = New System.Drawing.Size(150, 21)
        Me.Panel186.TabIndex = 175
        '
        'Label401
        '
        Me.Label401.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label401.Location = New System.Drawing.Point(92, 8)
        Me.Label401.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(31, 11)
        Me.Label401.TabIndex = 159
        Me.Label401.Text = "wcd"
        '
        'Label402
        '
        Me.Label402.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label402.Location = New System.Drawing.Point(62, 9)
        Me.Label402.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(11, 11)
        Me.Label402.TabIndex = 158
        Me.Label402.Text = "d"
        '
        'Label403
        '
        Me.Label403.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label403.Location = New System.Drawing.Point(37, 8)
        Me.Label403.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(11, 11)
        Me.Label403.TabIndex = 157
        Me.Label403.Text = "i"
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Location = New System.Drawing.Point(24, 2)
        Me.Label404.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(71, 15)
        Me.Label404.TabIndex = 3
        Me.Label404.Text = "γ ・V  /V"
        '
        'Panel187
        '
        Me.Panel187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel187.Controls.Add(Me.Label405)
        Me.Panel187.Controls.Add(Me.Label406)
        Me.Panel187.Controls.Add(Me.Label407)
        Me.Panel187.Location = New System.Drawing.Point(2, 124)
        Me.Panel187.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel187.Name = "Panel187"
        Me.Panel187.Size = New System.Drawing.Size(150, 21)
        Me.Panel187.TabIndex = 174
        '
        'Label405
        '
        Me.Label405.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label405.Location = New System.Drawing.Point(81, 8)
        Me.Label405.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(24, 11)
        Me.Label405.TabIndex = 157
        Me.Label405.Text = "wcd"
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Location = New System.Drawing.Point(112, 1)
        Me.Label406.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(34, 15)
        Me.Label406.TabIndex = 129
        Me.Label406.Text = "(kN)"
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Location = New System.Drawing.Point(67, 2)
        Me.Label407.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(16, 15)
        Me.Label407.TabIndex = 3
        Me.Label407.Text = "V"
        '
        'Panel188
        '
        Me.Panel188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel188.Controls.Add(Me.Label408)
        Me.Panel188.Controls.Add(Me.Label409)
        Me.Panel188.Controls.Add(Me.Label410)
        Me.Panel188.Controls.Add(Me.Label411)
        Me.Panel188.Location = New System.Drawing.Point(2, 104)
        Me.Panel188.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel188.Name = "Panel188"
        Me.Panel188.Size = New System.Drawing.Size(150, 21)
        Me.Panel188.TabIndex = 173
        '
        'Label408
        '
        Me.Label408.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label408.Location = New System.Drawing.Point(92, 8)
        Me.Label408.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(21, 11)
        Me.Label408.TabIndex = 159
        Me.Label408.Text = "cd"
        '
        'Label409
        '
        Me.Label409.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label409.Location = New System.Drawing.Point(62, 9)
        Me.Label409.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(11, 11)
        Me.Label409.TabIndex = 158
        Me.Label409.Text = "d"
        '
        'Label410
        '
        Me.Label410.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label410.Location = New System.Drawing.Point(37, 8)
        Me.Label410.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(11, 11)
        Me.Label410.TabIndex = 157
        Me.Label410.Text = "i"
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Location = New System.Drawing.Point(24, 2)
        Me.Label411.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(71, 15)
        Me.Label411.TabIndex = 3
        Me.Label411.Text = "γ ・V  /V"
        '
        'Panel189
        '
        Me.Panel189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel189.Controls.Add(Me.Label412)
        Me.Panel189.Controls.Add(Me.Label413)
        Me.Panel189.Controls.Add(Me.Label414)
        Me.Panel189.Location = New System.Drawing.Point(2, 84)
        Me.Panel189.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel189.Name = "Panel189"
        Me.Panel189.Size = New System.Drawing.Size(150, 21)
        Me.Panel189.TabIndex = 172
        '
        'Label412
        '
        Me.Label412.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label412.Location = New System.Drawing.Point(81, 8)
        Me.Label412.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(21, 11)
        Me.Label412.TabIndex = 157
        Me.Label412.Text = "yd"
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Location = New System.Drawing.Point(112, 1)
        Me.Label413.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(34, 15)
        Me.Label413.TabIndex = 129
        Me.Label413.Text = "(kN)"
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Location = New System.Drawing.Point(67, 2)
        Me.Label414.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(16, 15)
        Me.Label414.TabIndex = 3
        Me.Label414.Text = "V"
        '
        'Panel190
        '
        Me.Panel190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel190.Controls.Add(Me.Label415)
        Me.Panel190.Controls.Add(Me.Label416)
        Me.Panel190.Controls.Add(Me.Label417)
        Me.Panel190.Location = New System.Drawing.Point(2, 64)
        Me.Panel190.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel190.Name = "Panel190"
        Me.Panel190.Size = New System.Drawing.Size(150, 21)
        Me.Panel190.TabIndex = 171
        '
        'Label415
        '
        Me.Label415.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label415.Location = New System.Drawing.Point(81, 8)
        Me.Label415.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(21, 11)
        Me.Label415.TabIndex = 157
        Me.Label415.Text = "sd"
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Location = New System.Drawing.Point(112, 1)
        Me.Label416.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(34, 15)
        Me.Label416.TabIndex = 129
        Me.Label416.Text = "(kN)"
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Location = New System.Drawing.Point(67, 2)
        Me.Label417.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(16, 15)
        Me.Label417.TabIndex = 3
    End Sub

End Class

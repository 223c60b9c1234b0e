Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Panel412
        '
        Me.Panel412.Controls.Add(Me.Label790)
        Me.Panel412.Location = New System.Drawing.Point(2, 24)
        Me.Panel412.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel412.Name = "Panel412"
        Me.Panel412.Size = New System.Drawing.Size(148, 21)
        Me.Panel412.TabIndex = 165
        '
        'Label788
        '
        Me.Label788.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label788.Location = New System.Drawing.Point(81, 8)
        Me.Label788.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label788.Name = "Label788"
        Me.Label788.Size = New System.Drawing.Size(11, 11)
        Me.Label788.TabIndex = 157
        Me.Label788.Text = "d"
        '
        'Label789
        '
        Me.Label789.AutoSize = True
        Me.Label789.Location = New System.Drawing.Point(92, 2)
        Me.Label789.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label789.Name = "Label789"
        Me.Label789.Size = New System.Drawing.Size(53, 15)
        Me.Label789.TabIndex = 129
        Me.Label789.Text = "(kN・m)"
        '
        'Label790
        '
        Me.Label790.AutoSize = True
        Me.Label790.Location = New System.Drawing.Point(2, 2)
        Me.Label790.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label790.Name = "Label790"
        Me.Label790.Size = New System.Drawing.Size(83, 15)
        Me.Label790.TabIndex = 3
        Me.Label790.Text = "設計用値 M"
        '
        'Panel413
        '
        Me.Panel413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel413.Controls.Add(Me.Label791)
        Me.Panel413.Location = New System.Drawing.Point(2, 2)
        Me.Panel413.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel413.Name = "Panel413"
        Me.Panel413.Size = New System.Drawing.Size(148, 23)
        Me.Panel413.TabIndex = 164
        '
        'Label791
        '
        Me.Label791.AutoSize = True
        Me.Label791.Location = New System.Drawing.Point(11, 4)
        Me.Label791.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label791.Name = "Label791"
        Me.Label791.Size = New System.Drawing.Size(128, 15)
        Me.Label791.TabIndex = 3
        Me.Label791.Text = "曲げひび割れの検討"
        '
        'Panel414
        '
        Me.Panel414.Controls.Add(Me.GridofGnk_Sr004)
        Me.Panel414.Controls.Add(Me.Panel415)
        Me.Panel414.Controls.Add(Me.Panel416)
        Me.Panel414.Controls.Add(Me.Panel417)
        Me.Panel414.Controls.Add(Me.Panel418)
        Me.Panel414.Controls.Add(Me.Panel419)
        Me.Panel414.Location = New System.Drawing.Point(2, 127)
        Me.Panel414.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel414.Name = "Panel414"
        Me.Panel414.Size = New System.Drawing.Size(312, 109)
        Me.Panel414.TabIndex = 166
        '
        'GridofGnk_Sr004
        '
        Me.GridofGnk_Sr004.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr004.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr004.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sr004.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sr004.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr004.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr004.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr004.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr004.AEC_EnterFlg = False
        Me.GridofGnk_Sr004.AEC_GridName = ""
        Me.GridofGnk_Sr004.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr004.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr004.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr004.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr004.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr004.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr004.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr004.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr004.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr004.AEC_LineNoFlag = False
        Me.GridofGnk_Sr004.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr004.AEC_RowCount = 0
        Me.GridofGnk_Sr004.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr004.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr004.AllowUserToAddRows = False
        Me.GridofGnk_Sr004.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr004.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr004.AllowUserToResizeRows = False
        Me.GridofGnk_Sr004.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr004.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofGnk_Sr004.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr004.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofGnk_Sr004.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Sr004.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr004.Name = "GridofGnk_Sr004"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr004.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofGnk_Sr004.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr004.RowTemplate.Height = 18
        Me.GridofGnk_Sr004.ShowCellToolTips = False
        Me.GridofGnk_Sr004.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Sr004.StandardTab = True
        Me.GridofGnk_Sr004.TabIndex = 165
        '
        'Panel415
        '
        Me.Panel415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel415.Controls.Add(Me.Label792)
        Me.Panel415.Controls.Add(Me.Label793)
        Me.Panel415.Location = New System.Drawing.Point(2, 84)
        Me.Panel415.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel415.Name = "Panel415"
        Me.Panel415.Size = New System.Drawing.Size(148, 21)
        Me.Panel415.TabIndex = 170
        '
        'Label792
        '
        Me.Label792.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label792.Location = New System.Drawing.Point(43, 8)
        Me.Label792.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label792.Name = "Label792"
        Me.Label792.Size = New System.Drawing.Size(17, 11)
        Me.Label792.TabIndex = 157
        Me.Label792.Text = "wd"
        '
        'Label793
        '
        Me.Label793.AutoSize = True
        Me.Label793.Location = New System.Drawing.Point(28, 2)
        Me.Label793.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label793.Name = "Label793"
        Me.Label793.Size = New System.Drawing.Size(99, 15)
        Me.Label793.TabIndex = 3
        Me.Label793.Text = "σ    の制限値"
        '
        'Panel416
        '
        Me.Panel416.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel416.Controls.Add(Me.Label794)
        Me.Panel416.Controls.Add(Me.Label795)
        Me.Panel416.Location = New System.Drawing.Point(2, 64)
        Me.Panel416.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel416.Name = "Panel416"
        Me.Panel416.Size = New System.Drawing.Size(148, 21)
        Me.Panel416.TabIndex = 169
        '
        'Label794
        '
        Me.Label794.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label794.Location = New System.Drawing.Point(68, 8)
        Me.Label794.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label794.Name = "Label794"
        Me.Label794.Size = New System.Drawing.Size(23, 11)
        Me.Label794.TabIndex = 157
        Me.Label794.Text = "wd"
        '
        'Label795
        '
        Me.Label795.AutoSize = True
        Me.Label795.Location = New System.Drawing.Point(53, 2)
        Me.Label795.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label795.Name = "Label795"
        Me.Label795.Size = New System.Drawing.Size(22, 15)
        Me.Label795.TabIndex = 3
        Me.Label795.Text = "σ"
        '
        'Panel417
        '
        Me.Panel417.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel417.Controls.Add(Me.Label796)
        Me.Panel417.Controls.Add(Me.Label797)
        Me.Panel417.Location = New System.Drawing.Point(2, 44)
        Me.Panel417.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel417.Name = "Panel417"
        Me.Panel417.Size = New System.Drawing.Size(148, 21)
        Me.Panel417.TabIndex = 168
        '
        'Label796
        '
        Me.Label796.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label796.Location = New System.Drawing.Point(66, 8)
        Me.Label796.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label796.Name = "Label796"
        Me.Label796.Size = New System.Drawing.Size(21, 11)
        Me.Label796.TabIndex = 157
        Me.Label796.Text = "cd"
        '
        'Label797
        '
        Me.Label797.AutoSize = True
        Me.Label797.Location = New System.Drawing.Point(53, 2)
        Me.Label797.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label797.Name = "Label797"
        Me.Label797.Size = New System.Drawing.Size(70, 15)
        Me.Label797.TabIndex = 3
        Me.Label797.Text = "V    ×0.7"
        '
        'Panel418
        '
        Me.Panel418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel418.Controls.Add(Me.Label798)
        Me.Panel418.Controls.Add(Me.Label799)
        Me.Panel418.Controls.Add(Me.Label800)
        Me.Panel418.Location = New System.Drawing.Point(2, 24)
        Me.Panel418.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel418.Name = "Panel418"
        Me.Panel418.Size = New System.Drawing.Size(148, 21)
        Me.Panel418.TabIndex = 167
        '
        'Label798
        '
        Me.Label798.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label798.Location = New System.Drawing.Point(81, 8)
        Me.Label798.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label798.Name = "Label798"
        Me.Label798.Size = New System.Drawing.Size(11, 11)
        Me.Label798.TabIndex = 157
        Me.Label798.Text = "d"
        '
        'Label799
        '
        Me.Label799.AutoSize = True
        Me.Label799.Location = New System.Drawing.Point(112, 1)
        Me.Label799.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label799.Name = "Label799"
        Me.Label799.Size = New System.Drawing.Size(34, 15)
        Me.Label799.TabIndex = 129
        Me.Label799.Text = "(kN)"
        '
        'Label800
        '
        Me.Label800.AutoSize = True
        Me.Label800.Location = New System.Drawing.Point(2, 2)
        Me.Label800.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label800.Name = "Label800"
        Me.Label800.Size = New System.Drawing.Size(81, 15)
        Me.Label800.TabIndex = 3
        Me.Label800.Text = "設計用値 V"
        '
        'Panel419
        '
        Me.Panel419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel419.Controls.Add(Me.Label801)
        Me.Panel419.Location = New System.Drawing.Point(2, 2)
        Me.Panel419.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel419.Name = "Panel419"
        Me.Panel419.Size = New System.Drawing.Size(148, 23)
        Me.Panel419.TabIndex = 166
        '
        'Label801
        '
        Me.Label801.AutoSize = True
        Me.Label801.Location = New System.Drawing.Point(7, 4)
        Me.Label801.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label801.Name = "Label801"
        Me.Label801.Size = New System.Drawing.Size(141, 15)
        Me.Label801.TabIndex = 3
        Me.Label801.Text = "せん断ひび割れの検討"
        '
        'Panel420
        '
        Me.Panel420.Controls.Add(Me.Cmb_EdR100)
        Me.Panel420.Controls.Add(Me.Txt_EdR100)
        Me.Panel420.Controls.Add(Me.Cmb_EdR110)
        Me.Panel420.Controls.Add(Me.GridofTK_Sr00)
        Me.Panel420.Controls.Add(Me.GridofTK_SrH00)
        Me.Panel420.Controls.Add(Me.Panel421)
        Me.Panel420.Controls.Add(Me.Panel422)
        Me.Panel420.Controls.Add(Me.Panel423)
        Me.Panel420.Controls.Add(Me.Panel424)
        Me.Panel420.Controls.Add(Me.Panel425)
        Me.Panel420.Controls.Add(Me.Panel426)
        Me.Panel420.Controls.Add(Me.Panel427)
        Me.Panel420.Controls.Add(Me.Panel428)
        Me.Panel420.Controls.Add(Me.Cmb_Sr000)
        Me.Panel420.Controls.Add(Me.Btn_HR400)
        Me.Panel420.Controls.Add(Me.Btn_HR401)
        Me.Panel420.Controls.Add(Me.Btn_HR402)
        Me.Panel420.Controls.Add(Me.Btn_HR403)
        Me.Panel420.Location = New System.Drawing.Point(2, 5)
        Me.Panel420.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel420.Name = "Panel420"
        Me.Panel420.Size = New System.Drawing.Size(289, 233)
        Me.Panel420.TabIndex = 179
        '
        'Cmb_EdR100
        '
        Me.Cmb_EdR100.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdR100.FormattingEnabled = True
        Me.Cmb_EdR100.ItemHeight = 16
        Me.Cmb_EdR100.Location = New System.Drawing.Point(189, 117)
        Me.Cmb_EdR100.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdR100.Name = "Cmb_EdR100"
        Me.Cmb_EdR100.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdR100.TabIndex = 30
        '
        'Txt_EdR100
        '
        Me.Txt_EdR100.Location = New System.Drawing.Point(197, 175)
        Me.Txt_EdR100.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_EdR100.Name = "Txt_EdR100"
        Me.Txt_EdR100.Size = New System.Drawing.Size(88, 22)
        Me.Txt_EdR100.TabIndex = 182
        '
        'Cmb_EdR110
        '
        Me.Cmb_EdR110.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdR110.FormattingEnabled = True
        Me.Cmb_EdR110.ItemHeight = 16
        Me.Cmb_EdR110.Location = New System.Drawing.Point(200, 149)
        Me.Cmb_EdR110.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdR110.Name = "Cmb_EdR110"
        Me.Cmb_EdR110.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdR110.TabIndex = 183
        '
        'GridofTK_Sr00
        '
        Me.GridofTK_Sr00.AEC_Cell_Col_Flg = True
        Me.GridofTK_Sr00.AEC_Cell_EditFlg = True
        Me.GridofTK_Sr00.AEC_Cell_MAX_Value = 0
        Me.GridofTK_Sr00.AEC_Cell_MIN_Value = 0
        Me.GridofTK_Sr00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_Sr00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_Sr00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_Sr00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_Sr00.AEC_EnterFlg = False
        Me.GridofTK_Sr00.AEC_GridName = ""
        Me.GridofTK_Sr00.AEC_Gyo_CFlg = False
        Me.GridofTK_Sr00.AEC_Gyo_Nmax = 0
        Me.GridofTK_Sr00.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_Sr00.AEC_HelpMsgFlag = False
        Me.GridofTK_Sr00.Aec_Img_Click_Flg = True
        Me.GridofTK_Sr00.AEC_Img_Enb_Change = 0
        Me.GridofTK_Sr00.AEC_KeyCmdDelFlg = False
        Me.GridofTK_Sr00.AEC_LeaveEv_Flg = 0
        Me.GridofTK_Sr00.AEC_LineMenuFlag = False
        Me.GridofTK_Sr00.AEC_LineNoFlag = False
        Me.GridofTK_Sr00.AEC_ReadOnly_Flg = False
        Me.GridofTK_Sr00.AEC_RowCount = 0
        Me.GridofTK_Sr00.AEC_SelectCellColor_Flg = False
        Me.GridofTK_Sr00.AEC_Txt_Enb_Change = 0
        Me.GridofTK_Sr00.AllowUserToAddRows = False
        Me.GridofTK_Sr00.AllowUserToDeleteRows = False
        Me.GridofTK_Sr00.AllowUserToResizeColumns = False
        Me.GridofTK_Sr00.AllowUserToResizeRows = False
        Me.GridofTK_Sr00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Sr00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofTK_Sr00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_Sr00.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_Sr00.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofTK_Sr00.Location = New System.Drawing.Point(143, 3)
        Me.GridofTK_Sr00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_Sr00.Name = "GridofTK_Sr00"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Sr00.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofTK_Sr00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_Sr00.RowTemplate.Height = 18
        Me.GridofTK_Sr00.ShowCellToolTips = False
        Me.GridofTK_Sr00.Size = New System.Drawing.Size(144, 203)
        Me.GridofTK_Sr00.StandardTab = True
        Me.GridofTK_Sr00.TabIndex = 10
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn22.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn23.HeaderText = "Column4"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GridofTK_SrH00
        '
        Me.GridofTK_SrH00.AEC_Cell_Col_Flg = True
        Me.GridofTK_SrH00.AEC_Cell_EditFlg = True
        Me.GridofTK_SrH00.AEC_Cell_MAX_Value = 0
        Me.GridofTK_SrH00.AEC_Cell_MIN_Value = 0
        Me.GridofTK_SrH00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_SrH00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_SrH00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_SrH00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_SrH00.AEC_EnterFlg = False
        Me.GridofTK_SrH00.AEC_GridName = ""
        Me.GridofTK_SrH00.AEC_Gyo_CFlg = False
        Me.GridofTK_SrH00.AEC_Gyo_Nmax = 0
        Me.GridofTK_SrH00.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_SrH00.AEC_HelpMsgFlag = False
        Me.GridofTK_SrH00.Aec_Img_Click_Flg = True
        Me.GridofTK_SrH00.AEC_Img_Enb_Change = 0
        Me.GridofTK_SrH00.AEC_KeyCmdDelFlg = False
        Me.GridofTK_SrH00.AEC_LeaveEv_Flg = 0
        Me.GridofTK_SrH00.AEC_LineMenuFlag = False
        Me.GridofTK_SrH00.AEC_LineNoFlag = False
        Me.GridofTK_SrH00.AEC_ReadOnly_Flg = False
        Me.GridofTK_SrH00.AEC_RowCount = 0
        Me.GridofTK_SrH00.AEC_SelectCellColor_Flg = False
        Me.GridofTK_SrH00.AEC_Txt_Enb_Change = 0
        Me.GridofTK_SrH00.AllowUserToAddRows = False
        Me.GridofTK_SrH00.AllowUserToDeleteRows = False
        Me.GridofTK_SrH00.AllowUserToResizeColumns = False
        Me.GridofTK_SrH00.AllowUserToResizeRows = False
        Me.GridofTK_SrH00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_SrH00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofTK_SrH00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_SrH00.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_SrH00.DefaultCellStyle = DataGridViewCellStyle10
        Me.GridofTK_SrH00.Location = New System.Drawing.Point(143, 205)
        Me.GridofTK_SrH00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_SrH00.Name = "GridofTK_SrH00"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_SrH00.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.GridofTK_SrH00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_SrH00.RowTemplate.Height = 18
        Me.GridofTK_SrH00.ShowCellToolTips = False
        Me.GridofTK_SrH00.Size = New System.Drawing.Size(144, 23)
        Me.GridofTK_SrH00.StandardTab = True
        Me.GridofTK_SrH00.TabIndex = 30
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn21.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Panel421
        '
        Me.Panel421.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel421.Controls.Add(Me.Label802)
        Me.Panel421.Controls.Add(Me.Label803)
        Me.Panel421.Location = New System.Drawing.Point(2, 51)
        Me.Panel421.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel421.Name = "Panel421"
        Me.Panel421.Size = New System.Drawing.Size(142, 23)
        Me.Panel421.TabIndex = 184
        '
        'Label802
        '
        Me.Label802.AutoSize = True
        Me.Label802.Location = New System.Drawing.Point(96, 3)
        Me.Label802.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label802.Name = "Label802"
        Me.Label802.Size = New System.Drawing.Size(39, 15)
        Me.Label802.TabIndex = 128
        Me.Label802.Text = "(mm)"
        '
        'Label803
        '
        Me.Label803.AutoSize = True
        Me.Label803.Location = New System.Drawing.Point(3, 4)
        Me.Label803.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label803.Name = "Label803"
        Me.Label803.Size = New System.Drawing.Size(62, 15)
        Me.Label803.TabIndex = 3
        Me.Label803.Text = "有効高さ"
        '
        'Panel422
        '
        Me.Panel422.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel422.Controls.Add(Me.Label804)
        Me.Panel422.Controls.Add(Me.Label805)
        Me.Panel422.Location = New System.Drawing.Point(2, 73)
        Me.Panel422.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel422.Name = "Panel422"
        Me.Panel422.Size = New System.Drawing.Size(142, 23)
        Me.Panel422.TabIndex = 185
        '
        'Label804
        '
        Me.Label804.AutoSize = True
        Me.Label804.Location = New System.Drawing.Point(96, 3)
        Me.Label804.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label804.Name = "Label804"
        Me.Label804.Size = New System.Drawing.Size(39, 15)
        Me.Label804.TabIndex = 128
        Me.Label804.Text = "(mm)"
        '
        'Label805
        '
        Me.Label805.AutoSize = True
        Me.Label805.Location = New System.Drawing.Point(3, 4)
        Me.Label805.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label805.Name = "Label805"
        Me.Label805.Size = New System.Drawing.Size(62, 15)
        Me.Label805.TabIndex = 3
        Me.Label805.Text = "鉄筋径１"
        '
        'Panel423
        '
        Me.Panel423.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel423.Controls.Add(Me.Label806)
        Me.Panel423.Controls.Add(Me.Label807)
        Me.Panel423.Location = New System.Drawing.Point(2, 95)
        Me.Panel423.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel423.Name = "Panel423"
        Me.Panel423.Size = New System.Drawing.Size(142, 23)
        Me.Panel423.TabIndex = 186
        '
        'Label806
        '
        Me.Label806.AutoSize = True
        Me.Label806.Location = New System.Drawing.Point(96, 3)
        Me.Label806.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label806.Name = "Label806"
        Me.Label806.Size = New System.Drawing.Size(32, 15)
        Me.Label806.TabIndex = 128
        Me.Label806.Text = "(本)"
        '
        'Label807
        '
        Me.Label807.AutoSize = True
        Me.Label807.Location = New System.Drawing.Point(3, 4)
        Me.Label807.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label807.Name = "Label807"
        Me.Label807.Size = New System.Drawing.Size(77, 15)
        Me.Label807.TabIndex = 3
        Me.Label807.Text = "鉄筋本数１"
        '
        'Panel424
        '
        Me.Panel424.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel424.Controls.Add(Me.Label808)
        Me.Panel424.Controls.Add(Me.Label809)
        Me.Panel424.Location = New System.Drawing.Point(2, 117)
        Me.Panel424.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel424.Name = "Panel424"
        Me.Panel424.Size = New System.Drawing.Size(142, 23)
        Me.Panel424.TabIndex = 187
        '
        'Label808
        '
        Me.Label808.AutoSize = True
        Me.Label808.Location = New System.Drawing.Point(96, 3)
        Me.Label808.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label808.Name = "Label808"
        Me.Label808.Size = New System.Drawing.Size(39, 15)
        Me.Label808.TabIndex = 128
        Me.Label808.Text = "(mm)"
        '
        'Label809
        '
        Me.Label809.AutoSize = True
        Me.Label809.Location = New System.Drawing.Point(3, 4)
        Me.Label809.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label809.Name = "Label809"
        Me.Label809.Size = New System.Drawing.Size(62, 15)
        Me.Label809.TabIndex = 3
        Me.Label809.Text = "鉄筋径２"
        '
        'Panel425
        '
        Me.Panel425.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel425.Controls.Add(Me.Label810)
        Me.Panel425.Controls.Add(Me.Label811)
        Me.Panel425.Location = New System.Drawing.Point(2, 205)
        Me.Panel425.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel425.Name = "Panel425"
        Me.Panel425.Size = New System.Drawing.Size(142, 23)
        Me.Panel425.TabIndex = 191
        '
        'Label810
        '
        Me.Label810.AutoSize = True
        Me.Label810.Location = New System.Drawing.Point(96, 3)
        Me.Label810.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label810.Name = "Label810"
        Me.Label810.Size = New System.Drawing.Size(39, 15)
        Me.Label810.TabIndex = 128
        Me.Label810.Text = "(mm)"
        '
        'Label811
        '
        Me.Label811.AutoSize = True
        Me.Label811.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label811.Location = New System.Drawing.Point(3, 5)
        Me.Label811.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label811.Name = "Label811"
        Me.Label811.Size = New System.Drawing.Size(97, 12)
        Me.Label811.TabIndex = 3
        Me.Label811.Text = "せん断補強鉄筋径"
        '
        'Panel426
        '
        Me.Panel426.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel426.Controls.Add(Me.Label812)
        Me.Panel426.Controls.Add(Me.Label813)
        Me.Panel426.Location = New System.Drawing.Point(2, 139)
        Me.Panel426.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel426.Name = "Panel426"
        Me.Panel426.Size = New System.Drawing.Size(142, 23)
        Me.Panel426.TabIndex = 188
        '
        'Label812
        '
        Me.Label812.AutoSize = True
        Me.Label812.Location = New System.Drawing.Point(96, 3)
        Me.Label812.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(32, 15)
        Me.Label812.TabIndex = 128
        Me.Label812.Text = "(本)"
        '
        'Label813
        '
        Me.Label813.AutoSize = True
        Me.Label813.Location = New System.Drawing.Point(3, 4)
        Me.Label813.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label813.Name = "Label813"
        Me.Label813.Size = New System.Drawing.Size(77, 15)
        Me.Label813.TabIndex = 3
        Me.Label813.Text = "鉄筋本数２"
        '
        'Panel427
        '
        Me.Panel427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel427.Controls.Add(Me.Label814)
        Me.Panel427.Controls.Add(Me.Label815)
        Me.Panel427.Location = New System.Drawing.Point(2, 183)
        Me.Panel427.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel427.Name = "Panel427"
        Me.Panel427.Size = New System.Drawing.Size(142, 23)
        Me.Panel427.TabIndex = 190
        '
        'Label814
        '
        Me.Label814.AutoSize = True
        Me.Label814.Location = New System.Drawing.Point(96, 3)
        Me.Label814.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(32, 15)
        Me.Label814.TabIndex = 128
        Me.Label814.Text = "(本)"
        '
        'Label815
        '
        Me.Label815.AutoSize = True
        Me.Label815.Location = New System.Drawing.Point(3, 4)
        Me.Label815.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(77, 15)
        Me.Label815.TabIndex = 3
        Me.Label815.Text = "鉄筋本数３"
        '
        'Panel428
        '
        Me.Panel428.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel428.Controls.Add(Me.Label816)
        Me.Panel428.Controls.Add(Me.Label817)
        Me.Panel428.Location = New System.Drawing.Point(2, 161)
        Me.Panel428.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel428.Name = "Panel428"
        Me.Panel428.Size = New System.Drawing.Size(142, 23)
        Me.Panel428.TabIndex = 189
        '
        'Label816
        '
        Me.Label816.AutoSize = True
        Me.Label816.Location = New System.Drawing.Point(96, 3)
        Me.Label816.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(39, 15)
        Me.Label816.TabIndex = 128
        Me.Label816.Text = "(mm)"
        '
        'Label817
        '
        Me.Label817.AutoSize = True
        Me.Label817.Location = New System.Drawing.Point(3, 4)
        Me.Label817.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(62, 15)
        Me.Label817.TabIndex = 3
        Me.Label817.Text = "鉄筋径３"
        '
        'Cmb_Sr000
        '
        Me.Cmb_Sr000.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Sr000.FormattingEnabled = True
        Me.Cmb_Sr000.Location = New System.Drawing.Point(3, 4)
        Me.Cmb_Sr000.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_Sr000.Name = "Cmb_Sr000"
        Me.Cmb_Sr000.Size = New System.Drawing.Size(139, 23)
        Me.Cmb_Sr000.TabIndex = 0
        '
        'Btn_HR400
        '
        Me.Btn_HR400.Location = New System.Drawing.Point(2, 27)
        Me.Btn_HR400.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR400.Name = "Btn_HR400"
        Me.Btn_HR400.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR400.TabIndex = 1
        Me.Btn_HR400.Text = "<<"
        Me.Btn_HR400.UseVisualStyleBackColor = True
        '
        'Btn_HR401
        '
        Me.Btn_HR401.Location = New System.Drawing.Point(37, 27)
        Me.Btn_HR401.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR401.Name = "Btn_HR401"
        Me.Btn_HR401.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR401.TabIndex = 2
        Me.Btn_HR401.Text = "<"
        Me.Btn_HR401.UseVisualStyleBackColor = True
        '
        'Btn_HR402
        '
        Me.Btn_HR402.Location = New System.Drawing.Point(72, 27)
        Me.Btn_HR402.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR402.Name = "Btn_HR402"
        Me.Btn_HR402.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR402.TabIndex = 3
        Me.Btn_HR402.Text = ">"
        Me.Btn_HR402.UseVisualStyleBackColor = True
        '
        'Btn_HR403
        '
        Me.Btn_HR403.Location = New System.Drawing.Point(107, 27)
        Me.Btn_HR403.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR403.Name = "Btn_HR403"
        Me.Btn_HR403.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR403.TabIndex = 4
        Me.Btn_HR403.Text = ">>"
        Me.Btn_HR403.UseVisualStyleBackColor = True
        '
        'Tab_P013
        '
        Me.Tab_P013.Controls.Add(Me.Gpb_gm230)
        Me.Tab_P013.Controls.Add(Me.Gpb_gm233)
        Me.Tab_P013.Controls.Add(Me.Gpb_gm232)
        Me.Tab_P013.Controls.Add(Me.Gpb_gm231)
        Me.Tab_P013.Controls.Add(Me.Panel464)
        Me.Tab_P013.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P013.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P013.Name = "Tab_P013"
        Me.Tab_P013.Size = New System.Drawing.Size(936, 568)
        Me.Tab_P013.TabIndex = 3
        Me.Tab_P013.Text = "中桁部(鉄筋)"
        Me.Tab_P013.UseVisualStyleBackColor = True
        '
        'Gpb_gm230
        '
        Me.Gpb_gm230.Controls.Add(Me.Panel487)
        Me.Gpb_gm230.Controls.Add(Me.Panel492)
        Me.Gpb_gm230.Location = New System.Drawing.Point(4, 243)
        Me.Gpb_gm230.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm230.Name = "Gpb_gm230"
        Me.Gpb_gm230.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm230.Size = New System.Drawing.Size(318, 280)
        Me.Gpb_gm230.TabIndex = 183
        Me.Gpb_gm230.TabStop = False
        Me.Gpb_gm230.Text = "終局限界状態の検討"
        '
        'Panel487
        '
        Me.Panel487.Controls.Add(Me.GridofGnk_Sr100)
        Me.Panel487.Controls.Add(Me.Panel488)
        Me.Panel487.Controls.Add(Me.Panel489)
        Me.Panel487.Controls.Add(Me.Panel490)
        Me.Panel487.Controls.Add(Me.Panel491)
        Me.Panel487.Location = New System.Drawing.Point(2, 16)
        Me.Panel487.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel487.Name = "Panel487"
        Me.Panel487.Size = New System.Drawing.Size(314, 89)
        Me.Panel487.TabIndex = 163
        '
        'GridofGnk_Sr100
        '
        Me.GridofGnk_Sr100.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr100.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr100.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sr100.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sr100.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr100.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr100.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr100.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr100.AEC_EnterFlg = False
        Me.GridofGnk_Sr100.AEC_GridName = ""
        Me.GridofGnk_Sr100.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr100.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr100.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr100.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr100.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr100.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr100.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr100.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr100.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr100.AEC_LineNoFlag = False
        Me.GridofGnk_Sr100.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr100.AEC_RowCount = 0
        Me.GridofGnk_Sr100.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr100.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr100.AllowUserToAddRows = False
        Me.GridofGnk_Sr100.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr100.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr100.AllowUserToResizeRows = False
        Me.GridofGnk_Sr100.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr100.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.GridofGnk_Sr100.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr100.DefaultCellStyle = DataGridViewCellStyle14
        Me.GridofGnk_Sr100.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Sr100.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr100.Name = "GridofGnk_Sr100"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr100.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.GridofGnk_Sr100.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr100.RowTemplate.Height = 18
        Me.GridofGnk_Sr100.ShowCellToolTips = False
        Me.GridofGnk_Sr100.Size = New System.Drawing.Size(161, 83)
        Me.GridofGnk_Sr100.StandardTab = True
        Me.GridofGnk_Sr100.TabIndex = 161
        '
        'Panel488
        '
        Me.Panel488.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel488.Controls.Add(Me.Label938)
        Me.Panel488.Controls.Add(Me.Label939)
        Me.Panel488.Controls.Add(Me.Label940)
        Me.Panel488.Controls.Add(Me.Label941)
        Me.Panel488.Location = New System.Drawing.Point(2, 64)
        Me.Panel488.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel488.Name = "Panel488"
        Me.Panel488.Size = New System.Drawing.Size(150, 21)
        Me.Panel488.TabIndex = 165
        '
        'Label938
        '
        Me.Label938.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label938.Location = New System.Drawing.Point(95, 8)
        Me.Label938.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label938.Name = "Label938"
        Me.Label938.Size = New System.Drawing.Size(11, 11)
        Me.Label938.TabIndex = 159
        Me.Label938.Text = "u"
        '
        'Label939
        '
        Me.Label939.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label939.Location = New System.Drawing.Point(66, 8)
        Me.Label939.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label939.Name = "Label939"
        Me.Label939.Size = New System.Drawing.Size(11, 11)
        Me.Label939.TabIndex = 158
        Me.Label939.Text = "d"
        '
        'Label940
        '
        Me.Label940.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label940.Location = New System.Drawing.Point(37, 8)
        Me.Label940.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label940.Name = "Label940"
        Me.Label940.Size = New System.Drawing.Size(11, 11)
        Me.Label940.TabIndex = 157
        Me.Label940.Text = "i"
        '
        'Label941
        '
        Me.Label941.AutoSize = True
        Me.Label941.Location = New System.Drawing.Point(24, 2)
        Me.Label941.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label941.Name = "Label941"
        Me.Label941.Size = New System.Drawing.Size(75, 15)
        Me.Label941.TabIndex = 3
        Me.Label941.Text = "γ ・M  /M"
        '
        'Panel489
        '
        Me.Panel489.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel489.Controls.Add(Me.Label942)
        Me.Panel489.Controls.Add(Me.Label943)
        Me.Panel489.Controls.Add(Me.Label944)
        Me.Panel489.Location = New System.Drawing.Point(2, 44)
        Me.Panel489.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel489.Name = "Panel489"
        Me.Panel489.Size = New System.Drawing.Size(150, 21)
        Me.Panel489.TabIndex = 164
        '
        'Label942
        '
        Me.Label942.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label942.Location = New System.Drawing.Point(81, 8)
        Me.Label942.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label942.Name = "Label942"
        Me.Label942.Size = New System.Drawing.Size(11, 11)
        Me.Label942.TabIndex = 157
        Me.Label942.Text = "u"
        '
        'Label943
        '
        Me.Label943.AutoSize = True
        Me.Label943.Location = New System.Drawing.Point(92, 4)
        Me.Label943.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label943.Name = "Label943"
        Me.Label943.Size = New System.Drawing.Size(53, 15)
        Me.Label943.TabIndex = 129
        Me.Label943.Text = "(kN・m)"
        '
        'Label944
        '
        Me.Label944.AutoSize = True
        Me.Label944.Location = New System.Drawing.Point(4, 2)
        Me.Label944.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label944.Name = "Label944"
        Me.Label944.Size = New System.Drawing.Size(80, 15)
        Me.Label944.TabIndex = 3
        Me.Label944.Text = "曲げ耐力 M"
        '
        'Panel490
        '
        Me.Panel490.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel490.Controls.Add(Me.Label945)
        Me.Panel490.Controls.Add(Me.Label946)
        Me.Panel490.Controls.Add(Me.Label947)
        Me.Panel490.Location = New System.Drawing.Point(2, 24)
        Me.Panel490.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel490.Name = "Panel490"
        Me.Panel490.Size = New System.Drawing.Size(150, 21)
        Me.Panel490.TabIndex = 163
        '
        'Label945
        '
        Me.Label945.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label945.Location = New System.Drawing.Point(81, 8)
        Me.Label945.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label945.Name = "Label945"
        Me.Label945.Size = New System.Drawing.Size(11, 11)
        Me.Label945.TabIndex = 157
        Me.Label945.Text = "d"
        '
        'Label946
        '
        Me.Label946.AutoSize = True
        Me.Label946.Location = New System.Drawing.Point(92, 2)
        Me.Label946.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label946.Name = "Label946"
        Me.Label946.Size = New System.Drawing.Size(53, 15)
        Me.Label946.TabIndex = 129
        Me.Label946.Text = "(kN・m)"
        '
        'Label947
        '
        Me.Label947.AutoSize = True
        Me.Label947.Location = New System.Drawing.Point(2, 2)
        Me.Label947.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label947.Name = "Label947"
        Me.Label947.Size = New System.Drawing.Size(83, 15)
        Me.Label947.TabIndex = 3
        Me.Label947.Text = "設計用値 M"
        '
        'Panel491
        '
        Me.Panel491.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel491.Controls.Add(Me.Label948)
        Me.Panel491.Location = New System.Drawing.Point(2, 2)
        Me.Panel491.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel491.Name = "Panel491"
        Me.Panel491.Size = New System.Drawing.Size(150, 23)
        Me.Panel491.TabIndex = 162
        '
        'Label948
        '
        Me.Label948.AutoSize = True
        Me.Label948.Location = New System.Drawing.Point(40, 2)
        Me.Label948.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label948.Name = "Label948"
        Me.Label948.Size = New System.Drawing.Size(76, 15)
        Me.Label948.TabIndex = 3
        Me.Label948.Text = "曲げの検討"
        '
        'Panel492
        '
        Me.Panel492.Controls.Add(Me.GridofGnk_Sr102)
        Me.Panel492.Controls.Add(Me.GridofGnk_Sr101)
        Me.Panel492.Controls.Add(Me.Panel493)
        Me.Panel492.Controls.Add(Me.Panel494)
        Me.Panel492.Controls.Add(Me.Panel495)
        Me.Panel492.Controls.Add(Me.Panel496)
        Me.Panel492.Controls.Add(Me.Panel497)
        Me.Panel492.Controls.Add(Me.Panel498)
        Me.Panel492.Controls.Add(Me.Panel499)
        Me.Panel492.Controls.Add(Me.Panel500)
        Me.Panel492.Location = New System.Drawing.Point(2, 106)
        Me.Panel492.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel492.Name = "Panel492"
        Me.Panel492.Size = New System.Drawing.Size(314, 170)
        Me.Panel492.TabIndex = 164
        '
        'GridofGnk_Sr102
        '
        Me.GridofGnk_Sr102.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr102.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr102.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sr102.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sr102.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr102.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr102.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr102.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr102.AEC_EnterFlg = False
        Me.GridofGnk_Sr102.AEC_GridName = ""
        Me.GridofGnk_Sr102.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr102.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr102.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr102.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr102.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr102.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr102.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr102.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr102.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr102.AEC_LineNoFlag = False
        Me.GridofGnk_Sr102.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr102.AEC_RowCount = 0
        Me.GridofGnk_Sr102.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr102.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr102.AllowUserToAddRows = False
        Me.GridofGnk_Sr102.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr102.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr102.AllowUserToResizeRows = False
        Me.GridofGnk_Sr102.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr102.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.GridofGnk_Sr102.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr102.DefaultCellStyle = DataGridViewCellStyle17
        Me.GridofGnk_Sr102.Location = New System.Drawing.Point(151, 124)
        Me.GridofGnk_Sr102.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr102.Name = "GridofGnk_Sr102"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr102.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.GridofGnk_Sr102.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr102.RowTemplate.Height = 18
        Me.GridofGnk_Sr102.ShowCellToolTips = False
        Me.GridofGnk_Sr102.Size = New System.Drawing.Size(161, 41)
        Me.GridofGnk_Sr102.StandardTab = True
        Me.GridofGnk_Sr102.TabIndex = 166
        '
        'GridofGnk_Sr101
        '
        Me.GridofGnk_Sr101.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr101.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr101.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sr101.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sr101.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr101.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr101.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr101.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr101.AEC_EnterFlg = False
        Me.GridofGnk_Sr101.AEC_GridName = ""
        Me.GridofGnk_Sr101.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr101.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr101.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr101.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr101.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr101.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr101.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr101.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr101.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr101.AEC_LineNoFlag = False
        Me.GridofGnk_Sr101.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr101.AEC_RowCount = 0
        Me.GridofGnk_Sr101.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr101.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr101.AllowUserToAddRows = False
        Me.GridofGnk_Sr101.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr101.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr101.AllowUserToResizeRows = False
        Me.GridofGnk_Sr101.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr101.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.GridofGnk_Sr101.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    End Sub


End Class

Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        GridofGnk_Sr007.AEC_ReadOnly_Flg = False
        GridofGnk_Sr007.AEC_RowCount = 0
        GridofGnk_Sr007.AEC_SelectCellColor_Flg = False
        GridofGnk_Sr007.AEC_Txt_Enb_Change = 0
        GridofGnk_Sr007.AllowUserToAddRows = False
        GridofGnk_Sr007.AllowUserToDeleteRows = False
        GridofGnk_Sr007.AllowUserToResizeColumns = False
        GridofGnk_Sr007.AllowUserToResizeRows = False
        GridofGnk_Sr007.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        GridofGnk_Sr007.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle52
        GridofGnk_Sr007.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        GridofGnk_Sr007.DefaultCellStyle = DataGridViewCellStyle53
        GridofGnk_Sr007.Location = New System.Drawing.Point(149, 2)
        GridofGnk_Sr007.Margin = New System.Windows.Forms.Padding(4)
        GridofGnk_Sr007.Name = "GridofGnk_Sr007"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        GridofGnk_Sr007.RowHeadersDefaultCellStyle = DataGridViewCellStyle54
        GridofGnk_Sr007.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        GridofGnk_Sr007.RowTemplate.Height = 18
        GridofGnk_Sr007.ShowCellToolTips = False
        GridofGnk_Sr007.Size = New System.Drawing.Size(161, 103)
        GridofGnk_Sr007.StandardTab = True
        GridofGnk_Sr007.TabIndex = 168
        '
        'Panel33
        '
        Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel33.Controls.Add(Me.Label10)
        Panel33.Controls.Add(Me.Label53)
        Panel33.Controls.Add(Me.Label55)
        Panel33.Controls.Add(Me.Label56)
        Panel33.Controls.Add(Me.Label58)
        Panel33.Location = New System.Drawing.Point(2, 84)
        Panel33.Margin = New System.Windows.Forms.Padding(4)
        Panel33.Name = "Panel33"
        Panel33.Size = New System.Drawing.Size(148, 21)
        Panel33.TabIndex = 173
        '
        'Label10
        '
        Label10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label10.Location = New System.Drawing.Point(118, 8)
        Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(7, 11)
        Label10.TabIndex = 166
        Label10.Text = "b"
        '
        'Label53
        '
        Label53.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label53.Location = New System.Drawing.Point(78, 8)
        Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(20, 11)
        Label53.TabIndex = 159
        Label53.Text = "crd"
        '
        'Label55
        '
        Label55.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label55.Location = New System.Drawing.Point(42, 8)
        Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(14, 11)
        Label55.TabIndex = 158
        Label55.Text = "rd"
        '
        'Label56
        '
        Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label56.Location = New System.Drawing.Point(13, 8)
        Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(7, 11)
        Label56.TabIndex = 157
        Label56.Text = "i"
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(0, 1)
        Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(136, 15)
        Label58.TabIndex = 3
        Label58.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel34
        '
        Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel34.Controls.Add(Me.Label163)
        Panel34.Controls.Add(Me.Label164)
        Panel34.Location = New System.Drawing.Point(2, 64)
        Panel34.Margin = New System.Windows.Forms.Padding(4)
        Panel34.Name = "Panel34"
        Panel34.Size = New System.Drawing.Size(148, 21)
        Panel34.TabIndex = 172
        '
        'Label163
        '
        Label163.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label163.Location = New System.Drawing.Point(118, 8)
        Label163.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(27, 11)
        Label163.TabIndex = 157
        Label163.Text = "crd"
        '
        'Label164
        '
        Label164.AutoSize = True
        Label164.Location = New System.Drawing.Point(15, 2)
        Label164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(107, 15)
        Label164.TabIndex = 3
        Label164.Text = "設計疲労強度 f"
        '
        'Panel90
        '
        Panel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel90.Controls.Add(Me.Label209)
        Panel90.Controls.Add(Me.Label210)
        Panel90.Controls.Add(Me.Label211)
        Panel90.Controls.Add(Me.Label212)
        Panel90.Controls.Add(Me.Label283)
        Panel90.Location = New System.Drawing.Point(2, 44)
        Panel90.Margin = New System.Windows.Forms.Padding(4)
        Panel90.Name = "Panel90"
        Panel90.Size = New System.Drawing.Size(148, 21)
        Panel90.TabIndex = 171
        '
        'Label209
        '
        Label209.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label209.Location = New System.Drawing.Point(118, 8)
        Label209.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label209.Name = "Label209"
        Label209.Size = New System.Drawing.Size(7, 11)
        Label209.TabIndex = 166
        Label209.Text = "b"
        '
        'Label210
        '
        Label210.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label210.Location = New System.Drawing.Point(78, 8)
        Label210.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label210.Name = "Label210"
        Label210.Size = New System.Drawing.Size(20, 11)
        Label210.TabIndex = 159
        Label210.Text = "srd"
        '
        'Label211
        '
        Label211.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label211.Location = New System.Drawing.Point(42, 8)
        Label211.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label211.Name = "Label211"
        Label211.Size = New System.Drawing.Size(14, 11)
        Label211.TabIndex = 158
        Label211.Text = "rd"
        '
        'Label212
        '
        Label212.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label212.Location = New System.Drawing.Point(13, 8)
        Label212.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label212.Name = "Label212"
        Label212.Size = New System.Drawing.Size(7, 11)
        Label212.TabIndex = 157
        Label212.Text = "i"
        '
        'Label283
        '
        Label283.AutoSize = True
        Label283.Location = New System.Drawing.Point(0, 1)
        Label283.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label283.Name = "Label283"
        Label283.Size = New System.Drawing.Size(136, 15)
        Label283.TabIndex = 3
        Label283.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel91
        '
        Panel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel91.Controls.Add(Me.Label284)
        Panel91.Controls.Add(Me.Label329)
        Panel91.Location = New System.Drawing.Point(2, 24)
        Panel91.Margin = New System.Windows.Forms.Padding(4)
        Panel91.Name = "Panel91"
        Panel91.Size = New System.Drawing.Size(148, 21)
        Panel91.TabIndex = 170
        '
        'Label284
        '
        Label284.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label284.Location = New System.Drawing.Point(118, 8)
        Label284.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label284.Name = "Label284"
        Label284.Size = New System.Drawing.Size(20, 11)
        Label284.TabIndex = 157
        Label284.Text = "srd"
        '
        'Label329
        '
        Label329.AutoSize = True
        Label329.Location = New System.Drawing.Point(15, 2)
        Label329.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label329.Name = "Label329"
        Label329.Size = New System.Drawing.Size(107, 15)
        Label329.TabIndex = 3
        Label329.Text = "設計疲労強度 f"
        '
        'Panel129
        '
        Panel129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel129.Controls.Add(Me.Label330)
        Panel129.Location = New System.Drawing.Point(2, 2)
        Panel129.Margin = New System.Windows.Forms.Padding(4)
        Panel129.Name = "Panel129"
        Panel129.Size = New System.Drawing.Size(148, 23)
        Panel129.TabIndex = 169
        '
        'Label330
        '
        Label330.AutoSize = True
        Label330.Location = New System.Drawing.Point(41, 3)
        Label330.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label330.Name = "Label330"
        Label330.Size = New System.Drawing.Size(76, 15)
        Label330.TabIndex = 3
        Label330.Text = "曲げの検討"
        '
        'Panel150
        '
        Panel150.Controls.Add(Me.GridofGnk_Sr008)
        Panel150.Controls.Add(Me.Panel151)
        Panel150.Controls.Add(Me.Panel207)
        Panel150.Controls.Add(Me.Panel241)
        Panel150.Controls.Add(Me.Panel355)
        Panel150.Controls.Add(Me.Panel376)
        Panel150.Location = New System.Drawing.Point(2, 127)
        Panel150.Margin = New System.Windows.Forms.Padding(4)
        Panel150.Name = "Panel150"
        Panel150.Size = New System.Drawing.Size(313, 109)
        Panel150.TabIndex = 170
        '
        'GridofGnk_Sr008
        '
        GridofGnk_Sr008.AEC_Cell_Col_Flg = True
        GridofGnk_Sr008.AEC_Cell_EditFlg = True
        GridofGnk_Sr008.AEC_Cell_MAX_Value = 0.0R
        GridofGnk_Sr008.AEC_Cell_MIN_Value = 0.0R
        GridofGnk_Sr008.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        GridofGnk_Sr008.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        GridofGnk_Sr008.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        GridofGnk_Sr008.AEC_CellPst_ReadOnlyFlg = False
        GridofGnk_Sr008.AEC_EnterFlg = False
        GridofGnk_Sr008.AEC_GridName = ""
        GridofGnk_Sr008.AEC_Gyo_CFlg = False
        GridofGnk_Sr008.AEC_Gyo_Nmax = 0
        GridofGnk_Sr008.AEC_HelpMsgCtl = Nothing
        GridofGnk_Sr008.AEC_HelpMsgFlag = False
        GridofGnk_Sr008.Aec_Img_Click_Flg = True
        GridofGnk_Sr008.AEC_Img_Enb_Change = 0
        GridofGnk_Sr008.AEC_KeyCmdDelFlg = False
        GridofGnk_Sr008.AEC_LeaveEv_Flg = 0
        GridofGnk_Sr008.AEC_LineMenuFlag = False
        GridofGnk_Sr008.AEC_LineNoFlag = False
        GridofGnk_Sr008.AEC_ReadOnly_Flg = False
        GridofGnk_Sr008.AEC_RowCount = 0
        GridofGnk_Sr008.AEC_SelectCellColor_Flg = False
        GridofGnk_Sr008.AEC_Txt_Enb_Change = 0
        GridofGnk_Sr008.AllowUserToAddRows = False
        GridofGnk_Sr008.AllowUserToDeleteRows = False
        GridofGnk_Sr008.AllowUserToResizeColumns = False
        GridofGnk_Sr008.AllowUserToResizeRows = False
        GridofGnk_Sr008.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        GridofGnk_Sr008.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle55
        GridofGnk_Sr008.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        GridofGnk_Sr008.DefaultCellStyle = DataGridViewCellStyle56
        GridofGnk_Sr008.Location = New System.Drawing.Point(149, 2)
        GridofGnk_Sr008.Margin = New System.Windows.Forms.Padding(4)
        GridofGnk_Sr008.Name = "GridofGnk_Sr008"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        GridofGnk_Sr008.RowHeadersDefaultCellStyle = DataGridViewCellStyle57
        GridofGnk_Sr008.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        GridofGnk_Sr008.RowTemplate.Height = 18
        GridofGnk_Sr008.ShowCellToolTips = False
        GridofGnk_Sr008.Size = New System.Drawing.Size(161, 103)
        GridofGnk_Sr008.StandardTab = True
        GridofGnk_Sr008.TabIndex = 169
        '
        'Panel151
        '
        Panel151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel151.Controls.Add(Me.Label331)
        Panel151.Controls.Add(Me.Label332)
        Panel151.Controls.Add(Me.Label393)
        Panel151.Controls.Add(Me.Label482)
        Panel151.Controls.Add(Me.Label483)
        Panel151.Location = New System.Drawing.Point(2, 84)
        Panel151.Margin = New System.Windows.Forms.Padding(4)
        Panel151.Name = "Panel151"
        Panel151.Size = New System.Drawing.Size(148, 21)
        Panel151.TabIndex = 174
        '
        'Label331
        '
        Label331.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label331.Location = New System.Drawing.Point(126, 8)
        Label331.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label331.Name = "Label331"
        Label331.Size = New System.Drawing.Size(7, 11)
        Label331.TabIndex = 166
        Label331.Text = "b"
        '
        'Label332
        '
        Label332.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label332.Location = New System.Drawing.Point(84, 8)
        Label332.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label332.Name = "Label332"
        Label332.Size = New System.Drawing.Size(20, 11)
        Label332.TabIndex = 159
        Label332.Text = "srd"
        '
        'Label393
        '
        Label393.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label393.Location = New System.Drawing.Point(42, 8)
        Label393.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label393.Name = "Label393"
        Label393.Size = New System.Drawing.Size(21, 11)
        Label393.TabIndex = 158
        Label393.Text = "wrd"
        '
        'Label482
        '
        Label482.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label482.Location = New System.Drawing.Point(13, 8)
        Label482.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label482.Name = "Label482"
        Label482.Size = New System.Drawing.Size(7, 11)
        Label482.TabIndex = 157
        Label482.Text = "i"
        '
        'Label483
        '
        Label483.AutoSize = True
        Label483.Location = New System.Drawing.Point(0, 1)
        Label483.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label483.Name = "Label483"
        Label483.Size = New System.Drawing.Size(144, 15)
        Label483.TabIndex = 3
        Label483.Text = "γ ・σ    /(f'    /γ )"
        '
        'Panel207
        '
        Panel207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel207.Controls.Add(Me.Label615)
        Panel207.Controls.Add(Me.Label666)
        Panel207.Location = New System.Drawing.Point(2, 64)
        Panel207.Margin = New System.Windows.Forms.Padding(4)
        Panel207.Name = "Panel207"
        Panel207.Size = New System.Drawing.Size(148, 21)
        Panel207.TabIndex = 173
        '
        'Label615
        '
        Label615.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label615.Location = New System.Drawing.Point(118, 8)
        Label615.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label615.Name = "Label615"
        Label615.Size = New System.Drawing.Size(25, 11)
        Label615.TabIndex = 157
        Label615.Text = "srd"
        '
        'Label666
        '
        Label666.AutoSize = True
        Label666.Location = New System.Drawing.Point(15, 2)
        Label666.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label666.Name = "Label666"
        Label666.Size = New System.Drawing.Size(110, 15)
        Label666.TabIndex = 3
        Label666.Text = "設計疲労強度 f'"
        '
        'Panel241
        '
        Panel241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel241.Controls.Add(Me.Label667)
        Panel241.Controls.Add(Me.Label712)
        Panel241.Controls.Add(Me.Label713)
        Panel241.Controls.Add(Me.Label714)
        Panel241.Controls.Add(Me.Label715)
        Panel241.Location = New System.Drawing.Point(2, 44)
        Panel241.Margin = New System.Windows.Forms.Padding(4)
        Panel241.Name = "Panel241"
        Panel241.Size = New System.Drawing.Size(148, 21)
        Panel241.TabIndex = 172
        '
        'Label667
        '
        Label667.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label667.Location = New System.Drawing.Point(120, 8)
        Label667.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label667.Name = "Label667"
        Label667.Size = New System.Drawing.Size(7, 11)
        Label667.TabIndex = 166
        Label667.Text = "b"
        '
        'Label712
        '
        Label712.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label712.Location = New System.Drawing.Point(78, 8)
        Label712.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label712.Name = "Label712"
        Label712.Size = New System.Drawing.Size(20, 11)
        Label712.TabIndex = 159
        Label712.Text = "rcd"
        '
        'Label713
        '
        Label713.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label713.Location = New System.Drawing.Point(40, 8)
        Label713.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label713.Name = "Label713"
        Label713.Size = New System.Drawing.Size(14, 11)
        Label713.TabIndex = 158
        Label713.Text = "rd"
        '
        'Label714
        '
        Label714.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label714.Location = New System.Drawing.Point(13, 8)
        Label714.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label714.Name = "Label714"
        Label714.Size = New System.Drawing.Size(7, 11)
        Label714.TabIndex = 157
        Label714.Text = "i"
        '
        'Label715
        '
        Label715.AutoSize = True
        Label715.Location = New System.Drawing.Point(0, 1)
        Label715.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label715.Name = "Label715"
        Label715.Size = New System.Drawing.Size(139, 15)
        Label715.TabIndex = 3
        Label715.Text = "γ ・V   /(V     /γ )"
        '
        'Panel355
        '
        Panel355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel355.Controls.Add(Me.Label760)
        Panel355.Controls.Add(Me.Label761)
        Panel355.Location = New System.Drawing.Point(2, 24)
        Panel355.Margin = New System.Windows.Forms.Padding(4)
        Panel355.Name = "Panel355"
        Panel355.Size = New System.Drawing.Size(148, 21)
        Panel355.TabIndex = 171
        '
        'Label760
        '
        Label760.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label760.Location = New System.Drawing.Point(118, 8)
        Label760.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label760.Name = "Label760"
        Label760.Size = New System.Drawing.Size(20, 11)
        Label760.TabIndex = 157
        Label760.Text = "rcd"
        '
        'Label761
        '
        Label761.AutoSize = True
        Label761.Location = New System.Drawing.Point(2, 2)
        Label761.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label761.Name = "Label761"
        Label761.Size = New System.Drawing.Size(121, 15)
        Label761.TabIndex = 3
        Label761.Text = "設計せん断耐力 V"
        '
        'Panel376
        '
        Panel376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel376.Controls.Add(Me.Label762)
        Panel376.Location = New System.Drawing.Point(2, 2)
        Panel376.Margin = New System.Windows.Forms.Padding(4)
        Panel376.Name = "Panel376"
        Panel376.Size = New System.Drawing.Size(148, 23)
        Panel376.TabIndex = 170
        '
        'Label762
        '
        Label762.AutoSize = True
        Label762.Location = New System.Drawing.Point(33, 3)
        Label762.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label762.Name = "Label762"
        Label762.Size = New System.Drawing.Size(89, 15)
        Label762.TabIndex = 3
        Label762.Text = "せん断の検討"
        '
        'Gpb_gm222
        '
        Gpb_gm222.Controls.Add(Me.Panel377)
        Gpb_gm222.Controls.Add(Me.Pnl_Cl030)
        Gpb_gm222.Controls.Add(Me.Panel403)
        Gpb_gm222.Location = New System.Drawing.Point(326, 243)
        Gpb_gm222.Margin = New System.Windows.Forms.Padding(4)
        Gpb_gm222.Name = "Gpb_gm222"
        Gpb_gm222.Padding = New System.Windows.Forms.Padding(4)
        Gpb_gm222.Size = New System.Drawing.Size(605, 320)
        Gpb_gm222.TabIndex = 181
        Gpb_gm222.TabStop = False
        Gpb_gm222.Text = "性能の経時変化の検討"
        '
        'Panel377
        '
        Panel377.Controls.Add(Me.GridofGnk_Sr006)
        Panel377.Controls.Add(Me.Panel404)
        Panel377.Controls.Add(Me.Panel405)
        Panel377.Controls.Add(Me.Panel406)
        Panel377.Controls.Add(Me.Panel407)
        Panel377.Controls.Add(Me.Lbl_Hr030)
        Panel377.Controls.Add(Me.Lbl_Cn030)
        Panel377.Location = New System.Drawing.Point(2, 105)
        Panel377.Margin = New System.Windows.Forms.Padding(4)
        Panel377.Name = "Panel377"
        Panel377.Size = New System.Drawing.Size(211, 129)
        Panel377.TabIndex = 175
        '
        'GridofGnk_Sr006
        '
        GridofGnk_Sr006.AEC_Cell_Col_Flg = True
        GridofGnk_Sr006.AEC_Cell_EditFlg = True
        GridofGnk_Sr006.AEC_Cell_MAX_Value = 0.0R
        GridofGnk_Sr006.AEC_Cell_MIN_Value = 0.0R
        GridofGnk_Sr006.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        GridofGnk_Sr006.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        GridofGnk_Sr006.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        GridofGnk_Sr006.AEC_CellPst_ReadOnlyFlg = False
        GridofGnk_Sr006.AEC_EnterFlg = False
        GridofGnk_Sr006.AEC_GridName = ""
        GridofGnk_Sr006.AEC_Gyo_CFlg = False
        GridofGnk_Sr006.AEC_Gyo_Nmax = 0
        GridofGnk_Sr006.AEC_HelpMsgCtl = Nothing
        GridofGnk_Sr006.AEC_HelpMsgFlag = False
        GridofGnk_Sr006.Aec_Img_Click_Flg = True
        GridofGnk_Sr006.AEC_Img_Enb_Change = 0
        GridofGnk_Sr006.AEC_KeyCmdDelFlg = False
        GridofGnk_Sr006.AEC_LeaveEv_Flg = 0
        GridofGnk_Sr006.AEC_LineMenuFlag = False
        GridofGnk_Sr006.AEC_LineNoFlag = False
        GridofGnk_Sr006.AEC_ReadOnly_Flg = False
        GridofGnk_Sr006.AEC_RowCount = 0
        GridofGnk_Sr006.AEC_SelectCellColor_Flg = False
        GridofGnk_Sr006.AEC_Txt_Enb_Change = 0
        GridofGnk_Sr006.AllowUserToAddRows = False
        GridofGnk_Sr006.AllowUserToDeleteRows = False
        GridofGnk_Sr006.AllowUserToResizeColumns = False
        GridofGnk_Sr006.AllowUserToResizeRows = False
        GridofGnk_Sr006.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        GridofGnk_Sr006.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle58
        GridofGnk_Sr006.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        GridofGnk_Sr006.DefaultCellStyle = DataGridViewCellStyle59
        GridofGnk_Sr006.Location = New System.Drawing.Point(128, 24)
        GridofGnk_Sr006.Margin = New System.Windows.Forms.Padding(4)
        GridofGnk_Sr006.Name = "GridofGnk_Sr006"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        GridofGnk_Sr006.RowHeadersDefaultCellStyle = DataGridViewCellStyle60
        GridofGnk_Sr006.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        GridofGnk_Sr006.RowTemplate.Height = 18
        GridofGnk_Sr006.ShowCellToolTips = False
        GridofGnk_Sr006.Size = New System.Drawing.Size(81, 61)
        GridofGnk_Sr006.StandardTab = True
        GridofGnk_Sr006.TabIndex = 181
        '
        'Panel404
        '
        Panel404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel404.Controls.Add(Me.Label777)
        Panel404.Controls.Add(Me.Label778)
        Panel404.Location = New System.Drawing.Point(2, 24)
        Panel404.Margin = New System.Windows.Forms.Padding(4)
        Panel404.Name = "Panel404"
        Panel404.Size = New System.Drawing.Size(127, 21)
        Panel404.TabIndex = 186
        '
        'Label777
        '
        Label777.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label777.Location = New System.Drawing.Point(62, 8)
        Label777.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label777.Name = "Label777"
        Label777.Size = New System.Drawing.Size(12, 11)
        Label777.TabIndex = 157
        Label777.Text = "d"
        '
        'Label778
        '
        Label778.AutoSize = True
        Label778.Location = New System.Drawing.Point(50, 1)
        Label778.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label778.Name = "Label778"
        Label778.Size = New System.Drawing.Size(17, 15)
        Label778.TabIndex = 3
        Label778.Text = "C"
        '
        'Panel405
        '
        Panel405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel405.Controls.Add(Me.Label779)
        Panel405.Controls.Add(Me.Label780)
        Panel405.Location = New System.Drawing.Point(2, 44)
        Panel405.Margin = New System.Windows.Forms.Padding(4)
        Panel405.Name = "Panel405"
        Panel405.Size = New System.Drawing.Size(127, 21)
        Panel405.TabIndex = 187
        '
        'Label779
        '
        Label779.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label779.Location = New System.Drawing.Point(62, 8)
        Label779.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label779.Name = "Label779"
        Label779.Size = New System.Drawing.Size(23, 11)
        Label779.TabIndex = 157
        Label779.Text = "lim"
        '
        'Label780
        '
        Label780.AutoSize = True
        Label780.Location = New System.Drawing.Point(50, 1)
        Label780.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label780.Name = "Label780"
        Label780.Size = New System.Drawing.Size(17, 15)
        Label780.TabIndex = 3
        Label780.Text = "C"
        '
        'Panel406
        '
        Panel406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel406.Controls.Add(Me.Label781)
        Panel406.Controls.Add(Me.Label782)
        Panel406.Controls.Add(Me.Label783)
        Panel406.Location = New System.Drawing.Point(2, 64)
        Panel406.Margin = New System.Windows.Forms.Padding(4)
        Panel406.Name = "Panel406"
        Panel406.Size = New System.Drawing.Size(127, 21)
        Panel406.TabIndex = 188
        '
        'Label781
        '
        Label781.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label781.Location = New System.Drawing.Point(78, 8)
        Label781.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label781.Name = "Label781"
        Label781.Size = New System.Drawing.Size(23, 11)
        Label781.TabIndex = 161
        Label781.Text = "lim"
        '
        'Label782
        '
        Label782.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label782.Location = New System.Drawing.Point(45, 8)
        Label782.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label782.Name = "Label782"
        Label782.Size = New System.Drawing.Size(7, 11)
        Label782.TabIndex = 159
        Label782.Text = "d"
        '
        'Label783
        '
        Label783.AutoSize = True
        Label783.Location = New System.Drawing.Point(33, 1)
        Label783.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label783.Name = "Label783"
        Label783.Size = New System.Drawing.Size(50, 15)
        Label783.TabIndex = 158
        Label783.Text = "C  / C"
        '
        'Panel407
        '
        Panel407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel407.Controls.Add(Me.Label784)
        Panel407.Location = New System.Drawing.Point(2, 2)
        Panel407.Margin = New System.Windows.Forms.Padding(4)
        Panel407.Name = "Panel407"
        Panel407.Size = New System.Drawing.Size(207, 23)
        Panel407.TabIndex = 185
        '
        'Label784
        '
        Label784.AutoSize = True
        Label784.Location = New System.Drawing.Point(7, 2)
        Label784.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label784.Name = "Label784"
        Label784.Size = New System.Drawing.Size(127, 15)
        Label784.TabIndex = 3
        Label784.Text = "塩化物イオンの検討"
        '
        'Lbl_Hr030
        '
        Lbl_Hr030.AutoSize = True
        Lbl_Hr030.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Lbl_Hr030.Location = New System.Drawing.Point(139, 106)
        Lbl_Hr030.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Lbl_Hr030.Name = "Lbl_Hr030"
        Lbl_Hr030.Size = New System.Drawing.Size(64, 15)
        Lbl_Hr030.TabIndex = 180
        Lbl_Hr030.Text = "77.7年後"
        '
        'Lbl_Cn030
        '
        Lbl_Cn030.AutoSize = True
        Lbl_Cn030.Location = New System.Drawing.Point(2, 89)
        Lbl_Cn030.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Lbl_Cn030.Name = "Lbl_Cn030"
        Lbl_Cn030.Size = New System.Drawing.Size(207, 15)
        Lbl_Cn030.TabIndex = 179
        Lbl_Cn030.Text = "鉄筋の腐食限界濃度発生時期："
        '
        'Pnl_Cl030
        '
        Pnl_Cl030.Controls.Add(Me.Label773)
        Pnl_Cl030.Controls.Add(Me.Label774)
        Pnl_Cl030.Controls.Add(Me.Label775)
        Pnl_Cl030.Controls.Add(Me.Label776)
        Pnl_Cl030.Controls.Add(Me.Pic_Hr030)
        Pnl_Cl030.Location = New System.Drawing.Point(214, 10)
        Pnl_Cl030.Margin = New System.Windows.Forms.Padding(4)
        Pnl_Cl030.Name = "Pnl_Cl030"
        Pnl_Cl030.Size = New System.Drawing.Size(387, 306)
        Pnl_Cl030.TabIndex = 168
        '
        'Label773
        '
        Label773.AutoSize = True
        Label773.Location = New System.Drawing.Point(167, 289)
        Label773.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label773.Name = "Label773"
        Label773.Size = New System.Drawing.Size(98, 15)
        Label773.TabIndex = 178
        Label773.Text = "経過年数（年）"
        '
        'Label774
        '
        Label774.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label774.Location = New System.Drawing.Point(41, 155)
        Label774.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label774.Name = "Label774"
        Label774.Size = New System.Drawing.Size(8, 9)
        Label774.TabIndex = 177
        Label774.Text = "3"
        '
        'Label775
        '
        Label775.AutoSize = True
        Label775.Location = New System.Drawing.Point(1, 159)
        Label775.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label775.Name = "Label775"
        Label775.Size = New System.Drawing.Size(55, 15)
        Label775.TabIndex = 176
        Label775.Text = "(kg/m )"
        '
        'Label776
        '
        Label776.Location = New System.Drawing.Point(23, 11)
        Label776.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label776.Name = "Label776"
        Label776.Size = New System.Drawing.Size(19, 132)
        Label776.TabIndex = 169
        Label776.Text = "塩化物イオン濃度"
        Label776.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pic_Hr030
        '
        Pic_Hr030.BackColor = System.Drawing.Color.Black
        Pic_Hr030.Location = New System.Drawing.Point(56, 5)
        Pic_Hr030.Margin = New System.Windows.Forms.Padding(4)
        Pic_Hr030.Name = "Pic_Hr030"
        Pic_Hr030.Size = New System.Drawing.Size(328, 280)
        Pic_Hr030.TabIndex = 175
        Pic_Hr030.TabStop = False
        '
        'Panel403
        '
        Panel403.Controls.Add(Me.GridofGnk_Sr005)
        Panel403.Controls.Add(Me.Panel398)
        Panel403.Controls.Add(Me.Panel399)
        Panel403.Controls.Add(Me.Panel400)
        Panel403.Controls.Add(Me.Panel401)
        Panel403.Location = New System.Drawing.Point(2, 16)
        Panel403.Margin = New System.Windows.Forms.Padding(4)
        Panel403.Name = "Panel403"
        Panel403.Size = New System.Drawing.Size(211, 90)
        Panel403.TabIndex = 167
        '
        'GridofGnk_Sr005
        '
        GridofGnk_Sr005.AEC_Cell_Col_Flg = True
        GridofGnk_Sr005.AEC_Cell_EditFlg = True
        GridofGnk_Sr005.AEC_Cell_MAX_Value = 0.0R
        GridofGnk_Sr005.AEC_Cell_MIN_Value = 0.0R
        GridofGnk_Sr005.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        GridofGnk_Sr005.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        GridofGnk_Sr005.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        GridofGnk_Sr005.AEC_CellPst_ReadOnlyFlg = False
        GridofGnk_Sr005.AEC_EnterFlg = False
        GridofGnk_Sr005.AEC_GridName = ""
        GridofGnk_Sr005.AEC_Gyo_CFlg = False
        GridofGnk_Sr005.AEC_Gyo_Nmax = 0
        GridofGnk_Sr005.AEC_HelpMsgCtl = Nothing
        GridofGnk_Sr005.AEC_HelpMsgFlag = False
        GridofGnk_Sr005.Aec_Img_Click_Flg = True
        GridofGnk_Sr005.AEC_Img_Enb_Change = 0
        GridofGnk_Sr005.AEC_KeyCmdDelFlg = False
        GridofGnk_Sr005.AEC_LeaveEv_Flg = 0
        GridofGnk_Sr005.AEC_LineMenuFlag = False
        GridofGnk_Sr005.AEC_LineNoFlag = False
        GridofGnk_Sr005.AEC_ReadOnly_Flg = False
        GridofGnk_Sr005.AEC_RowCount = 0
        GridofGnk_Sr005.AEC_SelectCellColor_Flg = False
        GridofGnk_Sr005.AEC_Txt_Enb_Change = 0
        GridofGnk_Sr005.AllowUserToAddRows = False
        GridofGnk_Sr005.AllowUserToDeleteRows = False
        GridofGnk_Sr005.AllowUserToResizeColumns = False
        GridofGnk_Sr005.AllowUserToResizeRows = False
        GridofGnk_Sr005.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        GridofGnk_Sr005.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle61
        GridofGnk_Sr005.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        GridofGnk_Sr005.DefaultCellStyle = DataGridViewCellStyle62
        GridofGnk_Sr005.Location = New System.Drawing.Point(128, 24)
        GridofGnk_Sr005.Margin = New System.Windows.Forms.Padding(4)
        GridofGnk_Sr005.Name = "GridofGnk_Sr005"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle63.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        GridofGnk_Sr005.RowHeadersDefaultCellStyle = DataGridViewCellStyle63
        GridofGnk_Sr005.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        GridofGnk_Sr005.RowTemplate.Height = 18
        GridofGnk_Sr005.ShowCellToolTips = False
        GridofGnk_Sr005.Size = New System.Drawing.Size(81, 61)
        GridofGnk_Sr005.TabIndex = 167
        '
        'Panel398
        '
        Panel398.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel398.Controls.Add(Me.Label765)
        Panel398.Controls.Add(Me.Label766)
        Panel398.Controls.Add(Me.Label767)
        Panel398.Location = New System.Drawing.Point(2, 64)
        Panel398.Margin = New System.Windows.Forms.Padding(4)
        Panel398.Name = "Panel398"
        Panel398.Size = New System.Drawing.Size(127, 21)
        Panel398.TabIndex = 174
        '
        'Label765
        '
        Label765.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label765.Location = New System.Drawing.Point(72, 8)
        Label765.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label765.Name = "Label765"
        Label765.Size = New System.Drawing.Size(23, 11)
        Label765.TabIndex = 161
        Label765.Text = "lim"
        '
        'Label766
        '
        Label766.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label766.Location = New System.Drawing.Point(42, 8)
        Label766.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label766.Name = "Label766"
        Label766.Size = New System.Drawing.Size(7, 11)
        Label766.TabIndex = 159
        Label766.Text = "d"
        '
        'Label767
        '
        Label767.AutoSize = True
        Label767.Location = New System.Drawing.Point(33, 1)
        Label767.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label767.Name = "Label767"
        Label767.Size = New System.Drawing.Size(44, 15)
        Label767.TabIndex = 158
        Label767.Text = "y  / y"
        '
        'Panel399
        '
        Panel399.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel399.Controls.Add(Me.Label768)
        Panel399.Controls.Add(Me.Label769)
        Panel399.Location = New System.Drawing.Point(2, 44)
        Panel399.Margin = New System.Windows.Forms.Padding(4)
        Panel399.Name = "Panel399"
        Panel399.Size = New System.Drawing.Size(127, 21)
        Panel399.TabIndex = 173
        '
        'Label768
        '
        Label768.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label768.Location = New System.Drawing.Point(59, 8)
        Label768.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label768.Name = "Label768"
        Label768.Size = New System.Drawing.Size(23, 11)
        Label768.TabIndex = 157
        Label768.Text = "lim"
        '
        'Label769
        '
        Label769.AutoSize = True
        Label769.Location = New System.Drawing.Point(50, 1)
        Label769.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label769.Name = "Label769"
        Label769.Size = New System.Drawing.Size(14, 15)
        Label769.TabIndex = 3
        Label769.Text = "y"
        '
        'Panel400
        '
        Panel400.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel400.Controls.Add(Me.Label770)
        Panel400.Controls.Add(Me.Label771)
        Panel400.Location = New System.Drawing.Point(2, 24)
        Panel400.Margin = New System.Windows.Forms.Padding(4)
        Panel400.Name = "Panel400"
        Panel400.Size = New System.Drawing.Size(127, 21)
        Panel400.TabIndex = 172
        '
        'Label770
        '
        Label770.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label770.Location = New System.Drawing.Point(59, 8)
        Label770.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label770.Name = "Label770"
        Label770.Size = New System.Drawing.Size(23, 11)
        Label770.TabIndex = 157
        Label770.Text = "d"
        '
        'Label771
        '
        Label771.AutoSize = True
        Label771.Location = New System.Drawing.Point(50, 1)
        Label771.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label771.Name = "Label771"
        Label771.Size = New System.Drawing.Size(14, 15)
        Label771.TabIndex = 3
        Label771.Text = "y"
        '
        'Panel401
        '
        Panel401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel401.Controls.Add(Me.Label772)
        Panel401.Location = New System.Drawing.Point(2, 2)
        Panel401.Margin = New System.Windows.Forms.Padding(4)
        Panel401.Name = "Panel401"
        Panel401.Size = New System.Drawing.Size(207, 23)
        Panel401.TabIndex = 171
        '
        'Label772
        '
        Label772.AutoSize = True
        Label772.Location = New System.Drawing.Point(32, 3)
        Label772.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label772.Name = "Label772"
        Label772.Size = New System.Drawing.Size(94, 15)
        Label772.TabIndex = 3
        Label772.Text = "中性化の検討"
        '
        'Gpb_gm221
        '
        Gpb_gm221.Controls.Add(Me.Panel408)
        Gpb_gm221.Controls.Add(Me.Panel414)
        Gpb_gm221.Location = New System.Drawing.Point(295, 4)
        Gpb_gm221.Margin = New System.Windows.Forms.Padding(4)
        Gpb_gm221.Name = "Gpb_gm221"
        Gpb_gm221.Padding = New System.Windows.Forms.Padding(4)
        Gpb_gm221.Size = New System.Drawing.Size(317, 240)
        Gpb_gm221.TabIndex = 180
        Gpb_gm221.TabStop = False
        Gpb_gm221.Text = "使用限界状態の検討"
        '
        'Panel408
        '
        Panel408.Controls.Add(Me.GridofGnk_Sr003)
        Panel408.Controls.Add(Me.Panel409)
        Panel408.Controls.Add(Me.Panel410)
        Panel408.Controls.Add(Me.Panel411)
        Panel408.Controls.Add(Me.Panel412)
        Panel408.Controls.Add(Me.Panel413)
        Panel408.Location = New System.Drawing.Point(2, 16)
        Panel408.Margin = New System.Windows.Forms.Padding(4)
        Panel408.Name = "Panel408"
        Panel408.Size = New System.Drawing.Size(312, 109)
        Panel408.TabIndex = 165
        '
        'GridofGnk_Sr003
        '
        GridofGnk_Sr003.AEC_Cell_Col_Flg = True
        GridofGnk_Sr003.AEC_Cell_EditFlg = True
        GridofGnk_Sr003.AEC_Cell_MAX_Value = 0.0R
        GridofGnk_Sr003.AEC_Cell_MIN_Value = 0.0R
        GridofGnk_Sr003.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        GridofGnk_Sr003.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        GridofGnk_Sr003.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        GridofGnk_Sr003.AEC_CellPst_ReadOnlyFlg = False
        GridofGnk_Sr003.AEC_EnterFlg = False
        GridofGnk_Sr003.AEC_GridName = ""
        GridofGnk_Sr003.AEC_Gyo_CFlg = False
        GridofGnk_Sr003.AEC_Gyo_Nmax = 0
        GridofGnk_Sr003.AEC_HelpMsgCtl = Nothing
        GridofGnk_Sr003.AEC_HelpMsgFlag = False
        GridofGnk_Sr003.Aec_Img_Click_Flg = True
        GridofGnk_Sr003.AEC_Img_Enb_Change = 0
        GridofGnk_Sr003.AEC_KeyCmdDelFlg = False
        GridofGnk_Sr003.AEC_LeaveEv_Flg = 0
        GridofGnk_Sr003.AEC_LineMenuFlag = False
        GridofGnk_Sr003.AEC_LineNoFlag = False
        GridofGnk_Sr003.AEC_ReadOnly_Flg = False
        GridofGnk_Sr003.AEC_RowCount = 0
        GridofGnk_Sr003.AEC_SelectCellColor_Flg = False
        GridofGnk_Sr003.AEC_Txt_Enb_Change = 0
        GridofGnk_Sr003.AllowUserToAddRows = False
        GridofGnk_Sr003.AllowUserToDeleteRows = False
        GridofGnk_Sr003.AllowUserToResizeColumns = False
        GridofGnk_Sr003.AllowUserToResizeRows = False
        GridofGnk_Sr003.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle64.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        GridofGnk_Sr003.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle64
        GridofGnk_Sr003.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle65.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle65.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle65.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle65.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        GridofGnk_Sr003.DefaultCellStyle = DataGridViewCellStyle65
        GridofGnk_Sr003.Location = New System.Drawing.Point(149, 2)
        GridofGnk_Sr003.Margin = New System.Windows.Forms.Padding(4)
        GridofGnk_Sr003.Name = "GridofGnk_Sr003"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle66.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        GridofGnk_Sr003.RowHeadersDefaultCellStyle = DataGridViewCellStyle66
        GridofGnk_Sr003.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        GridofGnk_Sr003.RowTemplate.Height = 18
        GridofGnk_Sr003.ShowCellToolTips = False
        GridofGnk_Sr003.Size = New System.Drawing.Size(161, 103)
        GridofGnk_Sr003.StandardTab = True
        GridofGnk_Sr003.TabIndex = 163
        '
        'Panel409
        '
        Panel409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel409.Controls.Add(Me.Label785)
        Panel409.Location = New System.Drawing.Point(2, 84)
        Panel409.Margin = New System.Windows.Forms.Padding(4)
        Panel409.Name = "Panel409"
        Panel409.Size = New System.Drawing.Size(148, 21)
        Panel409.TabIndex = 168
        '
        'Label785
        '
        Label785.AutoSize = True
        Label785.Location = New System.Drawing.Point(33, 2)
        Label785.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label785.Name = "Label785"
        Label785.Size = New System.Drawing.Size(90, 15)
        Label785.TabIndex = 3
        Label785.Text = "ひび割れ幅 W"
        '
        'Panel410
        '
        Panel410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel410.Controls.Add(Me.Label786)
        Panel410.Location = New System.Drawing.Point(2, 64)
        Panel410.Margin = New System.Windows.Forms.Padding(4)
        Panel410.Name = "Panel410"
        Panel410.Size = New System.Drawing.Size(148, 21)
        Panel410.TabIndex = 167
        '
        'Label786
        '
        Label786.AutoSize = True
        Label786.Location = New System.Drawing.Point(33, 2)
        Label786.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label786.Name = "Label786"
        Label786.Size = New System.Drawing.Size(104, 15)
        Label786.TabIndex = 3
        Label786.Text = "許容ひび割れ幅"
        '
        'Panel411
        '
        Panel411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel411.Controls.Add(Me.Label787)
        Panel411.Location = New System.Drawing.Point(2, 44)
        Panel411.Margin = New System.Windows.Forms.Padding(4)
        Panel411.Name = "Panel411"
        Panel411.Size = New System.Drawing.Size(148, 21)
        Panel411.TabIndex = 166
        '
        'Label787
        '
        Label787.AutoSize = True
        Label787.Location = New System.Drawing.Point(33, 2)
        Label787.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label787.Name = "Label787"
        Label787.Size = New System.Drawing.Size(82, 15)
        Label787.TabIndex = 3
        Label787.Text = "増加応力度"
        '
        'Panel412
        '
        Panel412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel412.Controls.Add(Me.Label788)
        Panel412.Controls.Add(Me.Label789)
    End Sub
End Class

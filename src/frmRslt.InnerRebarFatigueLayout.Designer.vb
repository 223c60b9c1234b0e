Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim DataGridViewCellStyle122 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle123 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle124 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle125 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle126 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle127 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle128 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle129 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle130 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle131 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle132 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'GridofGnk_Sr101
        '
        DataGridViewCellStyle122.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle122.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle122.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle122.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle122.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle122.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle122.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr101.DefaultCellStyle = DataGridViewCellStyle122
        Me.GridofGnk_Sr101.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Sr101.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr101.Name = "GridofGnk_Sr101"
        DataGridViewCellStyle123.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle123.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle123.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle123.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle123.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle123.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle123.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr101.RowHeadersDefaultCellStyle = DataGridViewCellStyle123
        Me.GridofGnk_Sr101.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr101.RowTemplate.Height = 18
        Me.GridofGnk_Sr101.ShowCellToolTips = False
        Me.GridofGnk_Sr101.Size = New System.Drawing.Size(161, 124)
        Me.GridofGnk_Sr101.StandardTab = True
        Me.GridofGnk_Sr101.TabIndex = 164
        '
        'Panel493
        '
        Me.Panel493.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel493.Controls.Add(Me.Label949)
        Me.Panel493.Controls.Add(Me.Label950)
        Me.Panel493.Controls.Add(Me.Label951)
        Me.Panel493.Controls.Add(Me.Label952)
        Me.Panel493.Location = New System.Drawing.Point(2, 144)
        Me.Panel493.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel493.Name = "Panel493"
        Me.Panel493.Size = New System.Drawing.Size(150, 21)
        Me.Panel493.TabIndex = 174
        '
        'Label949
        '
        Me.Label949.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label949.Location = New System.Drawing.Point(92, 8)
        Me.Label949.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label949.Name = "Label949"
        Me.Label949.Size = New System.Drawing.Size(31, 11)
        Me.Label949.TabIndex = 159
        Me.Label949.Text = "wcd"
        '
        'Label950
        '
        Me.Label950.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label950.Location = New System.Drawing.Point(62, 9)
        Me.Label950.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label950.Name = "Label950"
        Me.Label950.Size = New System.Drawing.Size(11, 11)
        Me.Label950.TabIndex = 158
        Me.Label950.Text = "d"
        '
        'Label951
        '
        Me.Label951.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label951.Location = New System.Drawing.Point(37, 8)
        Me.Label951.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label951.Name = "Label951"
        Me.Label951.Size = New System.Drawing.Size(11, 11)
        Me.Label951.TabIndex = 157
        Me.Label951.Text = "i"
        '
        'Label952
        '
        Me.Label952.AutoSize = True
        Me.Label952.Location = New System.Drawing.Point(24, 2)
        Me.Label952.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label952.Name = "Label952"
        Me.Label952.Size = New System.Drawing.Size(71, 15)
        Me.Label952.TabIndex = 3
        Me.Label952.Text = "γ ・V  /V"
        '
        'Panel494
        '
        Me.Panel494.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel494.Controls.Add(Me.Label953)
        Me.Panel494.Controls.Add(Me.Label954)
        Me.Panel494.Controls.Add(Me.Label955)
        Me.Panel494.Location = New System.Drawing.Point(2, 124)
        Me.Panel494.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel494.Name = "Panel494"
        Me.Panel494.Size = New System.Drawing.Size(150, 21)
        Me.Panel494.TabIndex = 173
        '
        'Label953
        '
        Me.Label953.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label953.Location = New System.Drawing.Point(81, 8)
        Me.Label953.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label953.Name = "Label953"
        Me.Label953.Size = New System.Drawing.Size(24, 11)
        Me.Label953.TabIndex = 157
        Me.Label953.Text = "wcd"
        '
        'Label954
        '
        Me.Label954.AutoSize = True
        Me.Label954.Location = New System.Drawing.Point(112, 1)
        Me.Label954.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label954.Name = "Label954"
        Me.Label954.Size = New System.Drawing.Size(34, 15)
        Me.Label954.TabIndex = 129
        Me.Label954.Text = "(kN)"
        '
        'Label955
        '
        Me.Label955.AutoSize = True
        Me.Label955.Location = New System.Drawing.Point(67, 2)
        Me.Label955.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label955.Name = "Label955"
        Me.Label955.Size = New System.Drawing.Size(16, 15)
        Me.Label955.TabIndex = 3
        Me.Label955.Text = "V"
        '
        'Panel495
        '
        Me.Panel495.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel495.Controls.Add(Me.Label956)
        Me.Panel495.Controls.Add(Me.Label957)
        Me.Panel495.Controls.Add(Me.Label958)
        Me.Panel495.Controls.Add(Me.Label959)
        Me.Panel495.Location = New System.Drawing.Point(2, 104)
        Me.Panel495.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel495.Name = "Panel495"
        Me.Panel495.Size = New System.Drawing.Size(150, 21)
        Me.Panel495.TabIndex = 172
        '
        'Label956
        '
        Me.Label956.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label956.Location = New System.Drawing.Point(92, 8)
        Me.Label956.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label956.Name = "Label956"
        Me.Label956.Size = New System.Drawing.Size(21, 11)
        Me.Label956.TabIndex = 159
        Me.Label956.Text = "cd"
        '
        'Label957
        '
        Me.Label957.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label957.Location = New System.Drawing.Point(62, 9)
        Me.Label957.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label957.Name = "Label957"
        Me.Label957.Size = New System.Drawing.Size(11, 11)
        Me.Label957.TabIndex = 158
        Me.Label957.Text = "d"
        '
        'Label958
        '
        Me.Label958.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label958.Location = New System.Drawing.Point(37, 8)
        Me.Label958.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label958.Name = "Label958"
        Me.Label958.Size = New System.Drawing.Size(11, 11)
        Me.Label958.TabIndex = 157
        Me.Label958.Text = "i"
        '
        'Label959
        '
        Me.Label959.AutoSize = True
        Me.Label959.Location = New System.Drawing.Point(24, 2)
        Me.Label959.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label959.Name = "Label959"
        Me.Label959.Size = New System.Drawing.Size(71, 15)
        Me.Label959.TabIndex = 3
        Me.Label959.Text = "γ ・V  /V"
        '
        'Panel496
        '
        Me.Panel496.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel496.Controls.Add(Me.Label960)
        Me.Panel496.Controls.Add(Me.Label961)
        Me.Panel496.Controls.Add(Me.Label962)
        Me.Panel496.Location = New System.Drawing.Point(2, 84)
        Me.Panel496.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel496.Name = "Panel496"
        Me.Panel496.Size = New System.Drawing.Size(150, 21)
        Me.Panel496.TabIndex = 171
        '
        'Label960
        '
        Me.Label960.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label960.Location = New System.Drawing.Point(81, 8)
        Me.Label960.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label960.Name = "Label960"
        Me.Label960.Size = New System.Drawing.Size(21, 11)
        Me.Label960.TabIndex = 157
        Me.Label960.Text = "yd"
        '
        'Label961
        '
        Me.Label961.AutoSize = True
        Me.Label961.Location = New System.Drawing.Point(112, 1)
        Me.Label961.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label961.Name = "Label961"
        Me.Label961.Size = New System.Drawing.Size(34, 15)
        Me.Label961.TabIndex = 129
        Me.Label961.Text = "(kN)"
        '
        'Label962
        '
        Me.Label962.AutoSize = True
        Me.Label962.Location = New System.Drawing.Point(67, 2)
        Me.Label962.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label962.Name = "Label962"
        Me.Label962.Size = New System.Drawing.Size(16, 15)
        Me.Label962.TabIndex = 3
        Me.Label962.Text = "V"
        '
        'Panel497
        '
        Me.Panel497.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel497.Controls.Add(Me.Label963)
        Me.Panel497.Controls.Add(Me.Label964)
        Me.Panel497.Controls.Add(Me.Label965)
        Me.Panel497.Location = New System.Drawing.Point(2, 64)
        Me.Panel497.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel497.Name = "Panel497"
        Me.Panel497.Size = New System.Drawing.Size(150, 21)
        Me.Panel497.TabIndex = 170
        '
        'Label963
        '
        Me.Label963.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label963.Location = New System.Drawing.Point(81, 8)
        Me.Label963.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label963.Name = "Label963"
        Me.Label963.Size = New System.Drawing.Size(21, 11)
        Me.Label963.TabIndex = 157
        Me.Label963.Text = "sd"
        '
        'Label964
        '
        Me.Label964.AutoSize = True
        Me.Label964.Location = New System.Drawing.Point(112, 1)
        Me.Label964.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label964.Name = "Label964"
        Me.Label964.Size = New System.Drawing.Size(34, 15)
        Me.Label964.TabIndex = 129
        Me.Label964.Text = "(kN)"
        '
        'Label965
        '
        Me.Label965.AutoSize = True
        Me.Label965.Location = New System.Drawing.Point(67, 2)
        Me.Label965.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label965.Name = "Label965"
        Me.Label965.Size = New System.Drawing.Size(16, 15)
        Me.Label965.TabIndex = 3
        Me.Label965.Text = "V"
        '
        'Panel498
        '
        Me.Panel498.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel498.Controls.Add(Me.Label966)
        Me.Panel498.Controls.Add(Me.Label967)
        Me.Panel498.Controls.Add(Me.Label968)
        Me.Panel498.Location = New System.Drawing.Point(2, 44)
        Me.Panel498.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel498.Name = "Panel498"
        Me.Panel498.Size = New System.Drawing.Size(150, 21)
        Me.Panel498.TabIndex = 169
        '
        'Label966
        '
        Me.Label966.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label966.Location = New System.Drawing.Point(81, 8)
        Me.Label966.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label966.Name = "Label966"
        Me.Label966.Size = New System.Drawing.Size(21, 11)
        Me.Label966.TabIndex = 157
        Me.Label966.Text = "cd"
        '
        'Label967
        '
        Me.Label967.AutoSize = True
        Me.Label967.Location = New System.Drawing.Point(112, 1)
        Me.Label967.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label967.Name = "Label967"
        Me.Label967.Size = New System.Drawing.Size(34, 15)
        Me.Label967.TabIndex = 129
        Me.Label967.Text = "(kN)"
        '
        'Label968
        '
        Me.Label968.AutoSize = True
        Me.Label968.Location = New System.Drawing.Point(67, 2)
        Me.Label968.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label968.Name = "Label968"
        Me.Label968.Size = New System.Drawing.Size(16, 15)
        Me.Label968.TabIndex = 3
        Me.Label968.Text = "V"
        '
        'Panel499
        '
        Me.Panel499.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel499.Controls.Add(Me.Label969)
        Me.Panel499.Controls.Add(Me.Label970)
        Me.Panel499.Controls.Add(Me.Label971)
        Me.Panel499.Location = New System.Drawing.Point(2, 24)
        Me.Panel499.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel499.Name = "Panel499"
        Me.Panel499.Size = New System.Drawing.Size(150, 21)
        Me.Panel499.TabIndex = 168
        '
        'Label969
        '
        Me.Label969.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label969.Location = New System.Drawing.Point(81, 8)
        Me.Label969.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label969.Name = "Label969"
        Me.Label969.Size = New System.Drawing.Size(11, 11)
        Me.Label969.TabIndex = 157
        Me.Label969.Text = "d"
        '
        'Label970
        '
        Me.Label970.AutoSize = True
        Me.Label970.Location = New System.Drawing.Point(112, 1)
        Me.Label970.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label970.Name = "Label970"
        Me.Label970.Size = New System.Drawing.Size(34, 15)
        Me.Label970.TabIndex = 129
        Me.Label970.Text = "(kN)"
        '
        'Label971
        '
        Me.Label971.AutoSize = True
        Me.Label971.Location = New System.Drawing.Point(2, 2)
        Me.Label971.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label971.Name = "Label971"
        Me.Label971.Size = New System.Drawing.Size(81, 15)
        Me.Label971.TabIndex = 3
        Me.Label971.Text = "設計用値 V"
        '
        'Panel500
        '
        Me.Panel500.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel500.Controls.Add(Me.Label972)
        Me.Panel500.Location = New System.Drawing.Point(2, 2)
        Me.Panel500.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel500.Name = "Panel500"
        Me.Panel500.Size = New System.Drawing.Size(150, 23)
        Me.Panel500.TabIndex = 167
        '
        'Label972
        '
        Me.Label972.AutoSize = True
        Me.Label972.Location = New System.Drawing.Point(32, 3)
        Me.Label972.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label972.Name = "Label972"
        Me.Label972.Size = New System.Drawing.Size(89, 15)
        Me.Label972.TabIndex = 3
        Me.Label972.Text = "せん断の検討"
        '
        'Gpb_gm233
        '
        Me.Gpb_gm233.Controls.Add(Me.Panel429)
        Me.Gpb_gm233.Controls.Add(Me.Panel435)
        Me.Gpb_gm233.Location = New System.Drawing.Point(615, 4)
        Me.Gpb_gm233.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm233.Name = "Gpb_gm233"
        Me.Gpb_gm233.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm233.Size = New System.Drawing.Size(317, 240)
        Me.Gpb_gm233.TabIndex = 182
        Me.Gpb_gm233.TabStop = False
        Me.Gpb_gm233.Text = "疲労限界状態の検討"
        '
        'Panel429
        '
        Me.Panel429.Controls.Add(Me.GridofGnk_Sr107)
        Me.Panel429.Controls.Add(Me.Panel430)
        Me.Panel429.Controls.Add(Me.Panel431)
        Me.Panel429.Controls.Add(Me.Panel432)
        Me.Panel429.Controls.Add(Me.Panel433)
        Me.Panel429.Controls.Add(Me.Panel434)
        Me.Panel429.Location = New System.Drawing.Point(2, 16)
        Me.Panel429.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel429.Name = "Panel429"
        Me.Panel429.Size = New System.Drawing.Size(313, 109)
        Me.Panel429.TabIndex = 169
        '
        'GridofGnk_Sr107
        '
        Me.GridofGnk_Sr107.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr107.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr107.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Sr107.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Sr107.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr107.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr107.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr107.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr107.AEC_EnterFlg = False
        Me.GridofGnk_Sr107.AEC_GridName = ""
        Me.GridofGnk_Sr107.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr107.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr107.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr107.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr107.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr107.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr107.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr107.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr107.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr107.AEC_LineNoFlag = False
        Me.GridofGnk_Sr107.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr107.AEC_RowCount = 0
        Me.GridofGnk_Sr107.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr107.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr107.AllowUserToAddRows = False
        Me.GridofGnk_Sr107.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr107.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr107.AllowUserToResizeRows = False
        Me.GridofGnk_Sr107.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle124.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle124.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle124.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle124.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle124.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle124.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle124.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr107.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle124
        Me.GridofGnk_Sr107.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle125.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle125.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle125.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle125.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle125.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle125.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle125.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr107.DefaultCellStyle = DataGridViewCellStyle125
        Me.GridofGnk_Sr107.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Sr107.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr107.Name = "GridofGnk_Sr107"
        DataGridViewCellStyle126.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle126.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle126.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle126.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle126.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle126.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle126.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr107.RowHeadersDefaultCellStyle = DataGridViewCellStyle126
        Me.GridofGnk_Sr107.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr107.RowTemplate.Height = 18
        Me.GridofGnk_Sr107.ShowCellToolTips = False
        Me.GridofGnk_Sr107.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Sr107.StandardTab = True
        Me.GridofGnk_Sr107.TabIndex = 168
        '
        'Panel430
        '
        Me.Panel430.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel430.Controls.Add(Me.Label818)
        Me.Panel430.Controls.Add(Me.Label819)
        Me.Panel430.Controls.Add(Me.Label820)
        Me.Panel430.Controls.Add(Me.Label821)
        Me.Panel430.Controls.Add(Me.Label822)
        Me.Panel430.Location = New System.Drawing.Point(2, 84)
        Me.Panel430.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel430.Name = "Panel430"
        Me.Panel430.Size = New System.Drawing.Size(148, 21)
        Me.Panel430.TabIndex = 173
        '
        'Label818
        '
        Me.Label818.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label818.Location = New System.Drawing.Point(118, 8)
        Me.Label818.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(7, 11)
        Me.Label818.TabIndex = 166
        Me.Label818.Text = "b"
        '
        'Label819
        '
        Me.Label819.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label819.Location = New System.Drawing.Point(78, 8)
        Me.Label819.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(20, 11)
        Me.Label819.TabIndex = 159
        Me.Label819.Text = "crd"
        '
        'Label820
        '
        Me.Label820.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label820.Location = New System.Drawing.Point(42, 8)
        Me.Label820.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label820.Name = "Label820"
        Me.Label820.Size = New System.Drawing.Size(14, 11)
        Me.Label820.TabIndex = 158
        Me.Label820.Text = "rd"
        '
        'Label821
        '
        Me.Label821.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label821.Location = New System.Drawing.Point(13, 8)
        Me.Label821.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label821.Name = "Label821"
        Me.Label821.Size = New System.Drawing.Size(7, 11)
        Me.Label821.TabIndex = 157
        Me.Label821.Text = "i"
        '
        'Label822
        '
        Me.Label822.AutoSize = True
        Me.Label822.Location = New System.Drawing.Point(0, 1)
        Me.Label822.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label822.Name = "Label822"
        Me.Label822.Size = New System.Drawing.Size(136, 15)
        Me.Label822.TabIndex = 3
        Me.Label822.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel431
        '
        Me.Panel431.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel431.Controls.Add(Me.Label823)
        Me.Panel431.Controls.Add(Me.Label824)
        Me.Panel431.Location = New System.Drawing.Point(2, 64)
        Me.Panel431.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel431.Name = "Panel431"
        Me.Panel431.Size = New System.Drawing.Size(148, 21)
        Me.Panel431.TabIndex = 172
        '
        'Label823
        '
        Me.Label823.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label823.Location = New System.Drawing.Point(118, 8)
        Me.Label823.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label823.Name = "Label823"
        Me.Label823.Size = New System.Drawing.Size(27, 11)
        Me.Label823.TabIndex = 157
        Me.Label823.Text = "crd"
        '
        'Label824
        '
        Me.Label824.AutoSize = True
        Me.Label824.Location = New System.Drawing.Point(15, 2)
        Me.Label824.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(107, 15)
        Me.Label824.TabIndex = 3
        Me.Label824.Text = "設計疲労強度 f"
        '
        'Panel432
        '
        Me.Panel432.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel432.Controls.Add(Me.Label825)
        Me.Panel432.Controls.Add(Me.Label826)
        Me.Panel432.Controls.Add(Me.Label827)
        Me.Panel432.Controls.Add(Me.Label828)
        Me.Panel432.Controls.Add(Me.Label829)
        Me.Panel432.Location = New System.Drawing.Point(2, 44)
        Me.Panel432.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel432.Name = "Panel432"
        Me.Panel432.Size = New System.Drawing.Size(148, 21)
        Me.Panel432.TabIndex = 171
        '
        'Label825
        '
        Me.Label825.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label825.Location = New System.Drawing.Point(118, 8)
        Me.Label825.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(7, 11)
        Me.Label825.TabIndex = 166
        Me.Label825.Text = "b"
        '
        'Label826
        '
        Me.Label826.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label826.Location = New System.Drawing.Point(78, 8)
        Me.Label826.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(20, 11)
        Me.Label826.TabIndex = 159
        Me.Label826.Text = "srd"
        '
        'Label827
        '
        Me.Label827.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label827.Location = New System.Drawing.Point(42, 8)
        Me.Label827.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(14, 11)
        Me.Label827.TabIndex = 158
        Me.Label827.Text = "rd"
        '
        'Label828
        '
        Me.Label828.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label828.Location = New System.Drawing.Point(13, 8)
        Me.Label828.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(7, 11)
        Me.Label828.TabIndex = 157
        Me.Label828.Text = "i"
        '
        'Label829
        '
        Me.Label829.AutoSize = True
        Me.Label829.Location = New System.Drawing.Point(0, 1)
        Me.Label829.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(136, 15)
        Me.Label829.TabIndex = 3
        Me.Label829.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel433
        '
        Me.Panel433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel433.Controls.Add(Me.Label830)
        Me.Panel433.Controls.Add(Me.Label831)
        Me.Panel433.Location = New System.Drawing.Point(2, 24)
        Me.Panel433.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel433.Name = "Panel433"
        Me.Panel433.Size = New System.Drawing.Size(148, 21)
        Me.Panel433.TabIndex = 170
        '
        'Label830
        '
        Me.Label830.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label830.Location = New System.Drawing.Point(118, 8)
        Me.Label830.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(20, 11)
        Me.Label830.TabIndex = 157
        Me.Label830.Text = "srd"
        '
        'Label831
        '
        Me.Label831.AutoSize = True
        Me.Label831.Location = New System.Drawing.Point(15, 2)
        Me.Label831.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(107, 15)
        Me.Label831.TabIndex = 3
        Me.Label831.Text = "設計疲労強度 f"
        '
        'Panel434
        '
        Me.Panel434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel434.Controls.Add(Me.Label832)
        Me.Panel434.Location = New System.Drawing.Point(2, 2)
        Me.Panel434.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel434.Name = "Panel434"
        Me.Panel434.Size = New System.Drawing.Size(148, 23)
        Me.Panel434.TabIndex = 169
        '
        'Label832
        '
        Me.Label832.AutoSize = True
        Me.Label832.Location = New System.Drawing.Point(41, 3)
        Me.Label832.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(76, 15)
        Me.Label832.TabIndex = 3
        Me.Label832.Text = "曲げの検討"
        '
        'Panel435
        '
        Me.Panel435.Controls.Add(Me.GridofGnk_Sr108)
        Me.Panel435.Controls.Add(Me.Panel436)
        Me.Panel435.Controls.Add(Me.Panel437)
        Me.Panel435.Controls.Add(Me.Panel438)
        Me.Panel435.Controls.Add(Me.Panel439)
        Me.Panel435.Controls.Add(Me.Panel440)
        Me.Panel435.Location = New System.Drawing.Point(2, 127)
        Me.Panel435.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel435.Name = "Panel435"
        Me.Panel435.Size = New System.Drawing.Size(313, 109)
        Me.Panel435.TabIndex = 170
        '
        'GridofGnk_Sr108
        '
        Me.GridofGnk_Sr108.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr108.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr108.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Sr108.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Sr108.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr108.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr108.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr108.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr108.AEC_EnterFlg = False
        Me.GridofGnk_Sr108.AEC_GridName = ""
        Me.GridofGnk_Sr108.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr108.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr108.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr108.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr108.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr108.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr108.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr108.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr108.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr108.AEC_LineNoFlag = False
        Me.GridofGnk_Sr108.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr108.AEC_RowCount = 0
        Me.GridofGnk_Sr108.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr108.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr108.AllowUserToAddRows = False
        Me.GridofGnk_Sr108.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr108.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr108.AllowUserToResizeRows = False
        Me.GridofGnk_Sr108.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle127.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle127.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle127.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle127.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle127.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle127.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle127.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr108.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle127
        Me.GridofGnk_Sr108.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle128.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle128.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle128.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle128.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle128.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle128.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle128.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr108.DefaultCellStyle = DataGridViewCellStyle128
        Me.GridofGnk_Sr108.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Sr108.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr108.Name = "GridofGnk_Sr108"
        DataGridViewCellStyle129.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle129.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle129.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle129.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle129.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle129.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle129.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr108.RowHeadersDefaultCellStyle = DataGridViewCellStyle129
        Me.GridofGnk_Sr108.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr108.RowTemplate.Height = 18
        Me.GridofGnk_Sr108.ShowCellToolTips = False
        Me.GridofGnk_Sr108.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Sr108.StandardTab = True
        Me.GridofGnk_Sr108.TabIndex = 169
        '
        'Panel436
        '
        Me.Panel436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel436.Controls.Add(Me.Label833)
        Me.Panel436.Controls.Add(Me.Label834)
        Me.Panel436.Controls.Add(Me.Label835)
        Me.Panel436.Controls.Add(Me.Label836)
        Me.Panel436.Controls.Add(Me.Label837)
        Me.Panel436.Location = New System.Drawing.Point(2, 84)
        Me.Panel436.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel436.Name = "Panel436"
        Me.Panel436.Size = New System.Drawing.Size(148, 21)
        Me.Panel436.TabIndex = 174
        '
        'Label833
        '
        Me.Label833.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label833.Location = New System.Drawing.Point(126, 8)
        Me.Label833.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(7, 11)
        Me.Label833.TabIndex = 166
        Me.Label833.Text = "b"
        '
        'Label834
        '
        Me.Label834.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label834.Location = New System.Drawing.Point(84, 8)
        Me.Label834.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(20, 11)
        Me.Label834.TabIndex = 159
        Me.Label834.Text = "srd"
        '
        'Label835
        '
        Me.Label835.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label835.Location = New System.Drawing.Point(42, 8)
        Me.Label835.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label835.Name = "Label835"
        Me.Label835.Size = New System.Drawing.Size(21, 11)
        Me.Label835.TabIndex = 158
        Me.Label835.Text = "wrd"
        '
        'Label836
        '
        Me.Label836.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label836.Location = New System.Drawing.Point(13, 8)
        Me.Label836.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(7, 11)
        Me.Label836.TabIndex = 157
        Me.Label836.Text = "i"
        '
        'Label837
        '
        Me.Label837.AutoSize = True
        Me.Label837.Location = New System.Drawing.Point(0, 1)
        Me.Label837.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label837.Name = "Label837"
        Me.Label837.Size = New System.Drawing.Size(144, 15)
        Me.Label837.TabIndex = 3
        Me.Label837.Text = "γ ・σ    /(f'    /γ )"
        '
        'Panel437
        '
        Me.Panel437.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel437.Controls.Add(Me.Label838)
        Me.Panel437.Controls.Add(Me.Label839)
        Me.Panel437.Location = New System.Drawing.Point(2, 64)
        Me.Panel437.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel437.Name = "Panel437"
        Me.Panel437.Size = New System.Drawing.Size(148, 21)
        Me.Panel437.TabIndex = 173
        '
        'Label838
        '
        Me.Label838.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label838.Location = New System.Drawing.Point(118, 8)
        Me.Label838.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label838.Name = "Label838"
        Me.Label838.Size = New System.Drawing.Size(25, 11)
        Me.Label838.TabIndex = 157
        Me.Label838.Text = "srd"
        '
        'Label839
        '
        Me.Label839.AutoSize = True
        Me.Label839.Location = New System.Drawing.Point(15, 2)
        Me.Label839.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label839.Name = "Label839"
        Me.Label839.Size = New System.Drawing.Size(110, 15)
        Me.Label839.TabIndex = 3
        Me.Label839.Text = "設計疲労強度 f'"
        '
        'Panel438
        '
        Me.Panel438.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel438.Controls.Add(Me.Label840)
        Me.Panel438.Controls.Add(Me.Label841)
        Me.Panel438.Controls.Add(Me.Label842)
        Me.Panel438.Controls.Add(Me.Label843)
        Me.Panel438.Controls.Add(Me.Label844)
        Me.Panel438.Location = New System.Drawing.Point(2, 44)
        Me.Panel438.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel438.Name = "Panel438"
        Me.Panel438.Size = New System.Drawing.Size(148, 21)
        Me.Panel438.TabIndex = 172
        '
        'Label840
        '
        Me.Label840.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label840.Location = New System.Drawing.Point(120, 8)
        Me.Label840.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(7, 11)
        Me.Label840.TabIndex = 166
        Me.Label840.Text = "b"
        '
        'Label841
        '
        Me.Label841.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label841.Location = New System.Drawing.Point(78, 8)
        Me.Label841.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(20, 11)
        Me.Label841.TabIndex = 159
        Me.Label841.Text = "rcd"
        '
        'Label842
        '
        Me.Label842.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label842.Location = New System.Drawing.Point(40, 8)
        Me.Label842.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label842.Name = "Label842"
        Me.Label842.Size = New System.Drawing.Size(14, 11)
        Me.Label842.TabIndex = 158
        Me.Label842.Text = "rd"
        '
        'Label843
        '
        Me.Label843.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label843.Location = New System.Drawing.Point(13, 8)
        Me.Label843.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label843.Name = "Label843"
        Me.Label843.Size = New System.Drawing.Size(7, 11)
        Me.Label843.TabIndex = 157
        Me.Label843.Text = "i"
        '
        'Label844
        '
        Me.Label844.AutoSize = True
        Me.Label844.Location = New System.Drawing.Point(0, 1)
        Me.Label844.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(139, 15)
        Me.Label844.TabIndex = 3
        Me.Label844.Text = "γ ・V   /(V     /γ )"
        '
        'Panel439
        '
        Me.Panel439.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel439.Controls.Add(Me.Label845)
        Me.Panel439.Controls.Add(Me.Label846)
        Me.Panel439.Location = New System.Drawing.Point(2, 24)
        Me.Panel439.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel439.Name = "Panel439"
        Me.Panel439.Size = New System.Drawing.Size(148, 21)
        Me.Panel439.TabIndex = 171
        '
        'Label845
        '
        Me.Label845.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label845.Location = New System.Drawing.Point(118, 8)
        Me.Label845.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(20, 11)
        Me.Label845.TabIndex = 157
        Me.Label845.Text = "rcd"
        '
        'Label846
        '
        Me.Label846.AutoSize = True
        Me.Label846.Location = New System.Drawing.Point(2, 2)
        Me.Label846.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(121, 15)
        Me.Label846.TabIndex = 3
        Me.Label846.Text = "設計せん断耐力 V"
        '
        'Panel440
        '
        Me.Panel440.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel440.Controls.Add(Me.Label847)
        Me.Panel440.Location = New System.Drawing.Point(2, 2)
        Me.Panel440.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel440.Name = "Panel440"
        Me.Panel440.Size = New System.Drawing.Size(148, 23)
        Me.Panel440.TabIndex = 170
        '
        'Label847
        '
        Me.Label847.AutoSize = True
        Me.Label847.Location = New System.Drawing.Point(33, 3)
        Me.Label847.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(89, 15)
        Me.Label847.TabIndex = 3
        Me.Label847.Text = "せん断の検討"
        '
        'Gpb_gm232
        '
        Me.Gpb_gm232.Controls.Add(Me.Panel441)
        Me.Gpb_gm232.Controls.Add(Me.Pnl_Cl031)
        Me.Gpb_gm232.Controls.Add(Me.Panel447)
        Me.Gpb_gm232.Location = New System.Drawing.Point(326, 243)
        Me.Gpb_gm232.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm232.Name = "Gpb_gm232"
        Me.Gpb_gm232.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm232.Size = New System.Drawing.Size(605, 320)
        Me.Gpb_gm232.TabIndex = 181
        Me.Gpb_gm232.TabStop = False
        Me.Gpb_gm232.Text = "性能の経時変化の検討"
        '
        'Panel441
        '
        Me.Panel441.Controls.Add(Me.GridofGnk_Sr106)
        Me.Panel441.Controls.Add(Me.Panel448)
        Me.Panel441.Controls.Add(Me.Panel449)
        Me.Panel441.Controls.Add(Me.Panel450)
        Me.Panel441.Controls.Add(Me.Panel451)
        Me.Panel441.Controls.Add(Me.Lbl_Hr031)
        Me.Panel441.Controls.Add(Me.Lbl_Cn031)
        Me.Panel441.Location = New System.Drawing.Point(2, 105)
        Me.Panel441.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel441.Name = "Panel441"
        Me.Panel441.Size = New System.Drawing.Size(211, 129)
        Me.Panel441.TabIndex = 175
        '
        'GridofGnk_Sr106
        '
        Me.GridofGnk_Sr106.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sr106.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sr106.AEC_Cell_MAX_Value = 0.0R
        Me.GridofGnk_Sr106.AEC_Cell_MIN_Value = 0.0R
        Me.GridofGnk_Sr106.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sr106.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sr106.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sr106.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sr106.AEC_EnterFlg = False
        Me.GridofGnk_Sr106.AEC_GridName = ""
        Me.GridofGnk_Sr106.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sr106.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sr106.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sr106.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sr106.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sr106.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sr106.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sr106.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sr106.AEC_LineMenuFlag = False
        Me.GridofGnk_Sr106.AEC_LineNoFlag = False
        Me.GridofGnk_Sr106.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sr106.AEC_RowCount = 0
        Me.GridofGnk_Sr106.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sr106.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sr106.AllowUserToAddRows = False
        Me.GridofGnk_Sr106.AllowUserToDeleteRows = False
        Me.GridofGnk_Sr106.AllowUserToResizeColumns = False
        Me.GridofGnk_Sr106.AllowUserToResizeRows = False
        Me.GridofGnk_Sr106.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle130.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle130.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle130.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle130.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle130.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle130.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle130.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr106.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle130
        Me.GridofGnk_Sr106.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle131.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle131.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle131.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle131.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle131.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle131.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle131.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sr106.DefaultCellStyle = DataGridViewCellStyle131
        Me.GridofGnk_Sr106.Location = New System.Drawing.Point(128, 24)
        Me.GridofGnk_Sr106.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sr106.Name = "GridofGnk_Sr106"
        DataGridViewCellStyle132.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle132.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle132.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle132.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle132.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle132.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle132.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sr106.RowHeadersDefaultCellStyle = DataGridViewCellStyle132
        Me.GridofGnk_Sr106.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sr106.RowTemplate.Height = 18
        Me.GridofGnk_Sr106.ShowCellToolTips = False
        Me.GridofGnk_Sr106.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Sr106.StandardTab = True
        Me.GridofGnk_Sr106.TabIndex = 181
        '
        'Panel448
        '
        Me.Panel448.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel448.Controls.Add(Me.Label862)
        Me.Panel448.Controls.Add(Me.Label863)
        Me.Panel448.Location = New System.Drawing.Point(2, 24)
        Me.Panel448.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel448.Name = "Panel448"
        Me.Panel448.Size = New System.Drawing.Size(127, 21)
        Me.Panel448.TabIndex = 186
        '
        'Label862
        '
        Me.Label862.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label862.Location = New System.Drawing.Point(62, 8)
        Me.Label862.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label862.Name = "Label862"
        Me.Label862.Size = New System.Drawing.Size(12, 11)
        Me.Label862.TabIndex = 157
        Me.Label862.Text = "d"
        '
        'Label863
        '
        Me.Label863.AutoSize = True
        Me.Label863.Location = New System.Drawing.Point(50, 1)
        Me.Label863.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label863.Name = "Label863"
        Me.Label863.Size = New System.Drawing.Size(17, 15)
        Me.Label863.TabIndex = 3
        Me.Label863.Text = "C"
        '
        'Panel449
        '
        Me.Panel449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel449.Controls.Add(Me.Label864)
        Me.Panel449.Controls.Add(Me.Label865)
        Me.Panel449.Location = New System.Drawing.Point(2, 44)
        Me.Panel449.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel449.Name = "Panel449"
        Me.Panel449.Size = New System.Drawing.Size(127, 21)
        Me.Panel449.TabIndex = 187
        '
        'Label864
        '
        Me.Label864.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label864.Location = New System.Drawing.Point(62, 8)
        Me.Label864.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label864.Name = "Label864"
        Me.Label864.Size = New System.Drawing.Size(23, 11)
        Me.Label864.TabIndex = 157
        Me.Label864.Text = "lim"
        '
        'Label865
        '
        Me.Label865.AutoSize = True
        Me.Label865.Location = New System.Drawing.Point(50, 1)
        Me.Label865.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label865.Name = "Label865"
        Me.Label865.Size = New System.Drawing.Size(17, 15)
        Me.Label865.TabIndex = 3
        Me.Label865.Text = "C"
        '
        'Panel450
        '
        Me.Panel450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel450.Controls.Add(Me.Label866)
        Me.Panel450.Controls.Add(Me.Label867)
        Me.Panel450.Controls.Add(Me.Label868)
        Me.Panel450.Location = New System.Drawing.Point(2, 64)
        Me.Panel450.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel450.Name = "Panel450"
        Me.Panel450.Size = New System.Drawing.Size(127, 21)
        Me.Panel450.TabIndex = 188
        '
        'Label866
        '
        Me.Label866.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label866.Location = New System.Drawing.Point(78, 8)
        Me.Label866.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label866.Name = "Label866"
        Me.Label866.Size = New System.Drawing.Size(23, 11)
        Me.Label866.TabIndex = 161
        Me.Label866.Text = "lim"
        '
        'Label867
        '
        Me.Label867.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label867.Location = New System.Drawing.Point(45, 8)
        Me.Label867.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label867.Name = "Label867"
        Me.Label867.Size = New System.Drawing.Size(7, 11)
        Me.Label867.TabIndex = 159
        Me.Label867.Text = "d"
        '
        'Label868
        '
        Me.Label868.AutoSize = True
        Me.Label868.Location = New System.Drawing.Point(33, 1)
        Me.Label868.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label868.Name = "Label868"
        Me.Label868.Size = New System.Drawing.Size(50, 15)
        Me.Label868.TabIndex = 158
        Me.Label868.Text = "C  / C"
        '
        'Panel451
        '
        Me.Panel451.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel451.Controls.Add(Me.Label869)
        Me.Panel451.Location = New System.Drawing.Point(2, 2)
        Me.Panel451.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel451.Name = "Panel451"
        Me.Panel451.Size = New System.Drawing.Size(207, 23)
        Me.Panel451.TabIndex = 185
        '
        'Label869
        '
        Me.Label869.AutoSize = True
        Me.Label869.Location = New System.Drawing.Point(7, 2)
        Me.Label869.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label869.Name = "Label869"
        Me.Label869.Size = New System.Drawing.Size(127, 15)
        Me.Label869.TabIndex = 3
        Me.Label869.Text = "塩化物イオンの検討"
        '
        'Lbl_Hr031
        '
        Me.Lbl_Hr031.AutoSize = True
        Me.Lbl_Hr031.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Hr031.Location = New System.Drawing.Point(139, 106)
        Me.Lbl_Hr031.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Hr031.Name = "Lbl_Hr031"
        Me.Lbl_Hr031.Size = New System.Drawing.Size(64, 15)
        Me.Lbl_Hr031.TabIndex = 180
        Me.Lbl_Hr031.Text = "77.7年後"
        '
        'Lbl_Cn031
        '
        Me.Lbl_Cn031.AutoSize = True
        Me.Lbl_Cn031.Location = New System.Drawing.Point(2, 89)
        Me.Lbl_Cn031.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Cn031.Name = "Lbl_Cn031"
        Me.Lbl_Cn031.Size = New System.Drawing.Size(207, 15)
        Me.Lbl_Cn031.TabIndex = 179
        Me.Lbl_Cn031.Text = "鉄筋の腐食限界濃度発生時期："
        '
        'Pnl_Cl031
        '
        Me.Pnl_Cl031.Controls.Add(Me.Label858)
        Me.Pnl_Cl031.Controls.Add(Me.Label859)
        Me.Pnl_Cl031.Controls.Add(Me.Label860)
        Me.Pnl_Cl031.Controls.Add(Me.Label861)
        Me.Pnl_Cl031.Controls.Add(Me.Pic_Hr031)
        Me.Pnl_Cl031.Location = New System.Drawing.Point(214, 10)
        Me.Pnl_Cl031.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_Cl031.Name = "Pnl_Cl031"
        Me.Pnl_Cl031.Size = New System.Drawing.Size(387, 306)
        Me.Pnl_Cl031.TabIndex = 168
        '
        'Label858
        '
        Me.Label858.AutoSize = True
        Me.Label858.Location = New System.Drawing.Point(167, 289)
        Me.Label858.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label858.Name = "Label858"
        Me.Label858.Size = New System.Drawing.Size(98, 15)
        Me.Label858.TabIndex = 178
        Me.Label858.Text = "経過年数（年）"
        '
        'Label859
        '
        Me.Label859.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label859.Location = New System.Drawing.Point(41, 155)
        Me.Label859.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label859.Name = "Label859"
        Me.Label859.Size = New System.Drawing.Size(8, 9)
        Me.Label859.TabIndex = 177
        Me.Label859.Text = "3"
        '
        'Label860
        '
        Me.Label860.AutoSize = True
        Me.Label860.Location = New System.Drawing.Point(1, 159)
        Me.Label860.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label860.Name = "Label860"
        Me.Label860.Size = New System.Drawing.Size(55, 15)
        Me.Label860.TabIndex = 176
        Me.Label860.Text = "(kg/m )"
        '
        'Label861
        '
        Me.Label861.Location = New System.Drawing.Point(23, 11)
        Me.Label861.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label861.Name = "Label861"
        Me.Label861.Size = New System.Drawing.Size(19, 132)
        Me.Label861.TabIndex = 169
        Me.Label861.Text = "塩化物イオン濃度"
        Me.Label861.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pic_Hr031
        '
        Me.Pic_Hr031.BackColor = System.Drawing.Color.Black
        Me.Pic_Hr031.Location = New System.Drawing.Point(56, 5)
        Me.Pic_Hr031.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_Hr031.Name = "Pic_Hr031"
        Me.Pic_Hr031.Size = New System.Drawing.Size(328, 280)
        Me.Pic_Hr031.TabIndex = 175
        Me.Pic_Hr031.TabStop = False
        '
        'Panel447
        '
        Me.Panel447.Controls.Add(Me.GridofGnk_Sr105)
        Me.Panel447.Controls.Add(Me.Panel442)
        Me.Panel447.Controls.Add(Me.Panel443)
    End Sub
End Class

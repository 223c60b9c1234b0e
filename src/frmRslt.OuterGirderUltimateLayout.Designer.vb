Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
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
        '
        'Panel57
        '
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Controls.Add(Me.Label103)
        Me.Panel57.Controls.Add(Me.Label104)
        Me.Panel57.Controls.Add(Me.Label105)
        Me.Panel57.Location = New System.Drawing.Point(2, 24)
        Me.Panel57.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(148, 21)
        Me.Panel57.TabIndex = 172
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(81, 8)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(11, 11)
        Me.Label103.TabIndex = 157
        Me.Label103.Text = "d"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(112, 1)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(34, 15)
        Me.Label104.TabIndex = 129
        Me.Label104.Text = "(kN)"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(2, 2)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(81, 15)
        Me.Label105.TabIndex = 3
        Me.Label105.Text = "設計用値 V"
        '
        'Panel58
        '
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Controls.Add(Me.Label106)
        Me.Panel58.Location = New System.Drawing.Point(2, 2)
        Me.Panel58.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(148, 23)
        Me.Panel58.TabIndex = 171
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(7, 4)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(141, 15)
        Me.Label106.TabIndex = 3
        Me.Label106.Text = "せん断ひび割れの検討"
        '
        'Gpb_gm100
        '
        Me.Gpb_gm100.Controls.Add(Me.Pnl_Hr000)
        Me.Gpb_gm100.Controls.Add(Me.Pnl_Hr001)
        Me.Gpb_gm100.Location = New System.Drawing.Point(4, 243)
        Me.Gpb_gm100.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm100.Name = "Gpb_gm100"
        Me.Gpb_gm100.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm100.Size = New System.Drawing.Size(318, 280)
        Me.Gpb_gm100.TabIndex = 175
        Me.Gpb_gm100.TabStop = False
        Me.Gpb_gm100.Text = "終局限界状態の検討"
        '
        'Pnl_Hr000
        '
        Me.Pnl_Hr000.Controls.Add(Me.GridofGnk_Rn000)
        Me.Pnl_Hr000.Controls.Add(Me.Panel31)
        Me.Pnl_Hr000.Controls.Add(Me.Panel32)
        Me.Pnl_Hr000.Controls.Add(Me.Panel35)
        Me.Pnl_Hr000.Controls.Add(Me.Panel36)
        Me.Pnl_Hr000.Location = New System.Drawing.Point(2, 16)
        Me.Pnl_Hr000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_Hr000.Name = "Pnl_Hr000"
        Me.Pnl_Hr000.Size = New System.Drawing.Size(314, 89)
        Me.Pnl_Hr000.TabIndex = 163
        '
        'GridofGnk_Rn000
        '
        Me.GridofGnk_Rn000.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn000.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn000.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Rn000.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Rn000.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn000.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn000.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn000.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn000.AEC_EnterFlg = False
        Me.GridofGnk_Rn000.AEC_GridName = ""
        Me.GridofGnk_Rn000.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn000.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn000.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn000.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn000.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn000.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn000.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn000.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Rn000.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn000.AEC_LineNoFlag = False
        Me.GridofGnk_Rn000.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn000.AEC_RowCount = 0
        Me.GridofGnk_Rn000.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn000.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn000.AllowUserToAddRows = False
        Me.GridofGnk_Rn000.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn000.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn000.AllowUserToResizeRows = False
        Me.GridofGnk_Rn000.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn000.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofGnk_Rn000.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn000.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofGnk_Rn000.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Rn000.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn000.Name = "GridofGnk_Rn000"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn000.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofGnk_Rn000.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn000.RowTemplate.Height = 18
        Me.GridofGnk_Rn000.ShowCellToolTips = False
        Me.GridofGnk_Rn000.Size = New System.Drawing.Size(161, 83)
        Me.GridofGnk_Rn000.StandardTab = True
        Me.GridofGnk_Rn000.TabIndex = 161
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label29)
        Me.Panel31.Controls.Add(Me.Label50)
        Me.Panel31.Controls.Add(Me.Label51)
        Me.Panel31.Controls.Add(Me.Label52)
        Me.Panel31.Location = New System.Drawing.Point(2, 64)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(150, 21)
        Me.Panel31.TabIndex = 169
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(95, 8)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(11, 11)
        Me.Label29.TabIndex = 159
        Me.Label29.Text = "u"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(66, 8)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(11, 11)
        Me.Label50.TabIndex = 158
        Me.Label50.Text = "d"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(37, 8)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(11, 11)
        Me.Label51.TabIndex = 157
        Me.Label51.Text = "i"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(24, 2)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(75, 15)
        Me.Label52.TabIndex = 3
        Me.Label52.Text = "γ ・M  /M"
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label54)
        Me.Panel32.Controls.Add(Me.Label57)
        Me.Panel32.Controls.Add(Me.Label59)
        Me.Panel32.Location = New System.Drawing.Point(2, 44)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(150, 21)
        Me.Panel32.TabIndex = 168
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(81, 8)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(11, 11)
        Me.Label54.TabIndex = 157
        Me.Label54.Text = "u"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(92, 4)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(53, 15)
        Me.Label57.TabIndex = 129
        Me.Label57.Text = "(kN・m)"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(4, 2)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 15)
        Me.Label59.TabIndex = 3
        Me.Label59.Text = "曲げ耐力 M"
        '
        'Panel35
        '
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.Label60)
        Me.Panel35.Controls.Add(Me.Label61)
        Me.Panel35.Controls.Add(Me.Label62)
        Me.Panel35.Location = New System.Drawing.Point(2, 24)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(150, 21)
        Me.Panel35.TabIndex = 167
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(81, 8)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(11, 11)
        Me.Label60.TabIndex = 157
        Me.Label60.Text = "d"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(92, 2)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(53, 15)
        Me.Label61.TabIndex = 129
        Me.Label61.Text = "(kN・m)"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(2, 2)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(83, 15)
        Me.Label62.TabIndex = 3
        Me.Label62.Text = "設計用値 M"
        '
        'Panel36
        '
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.Label64)
        Me.Panel36.Location = New System.Drawing.Point(2, 2)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(150, 23)
        Me.Panel36.TabIndex = 166
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(40, 2)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(76, 15)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "曲げの検討"
        '
        'Pnl_Hr001
        '
        Me.Pnl_Hr001.Controls.Add(Me.GridofGnk_Rn002)
        Me.Pnl_Hr001.Controls.Add(Me.GridofGnk_Rn001)
        Me.Pnl_Hr001.Controls.Add(Me.Panel39)
        Me.Pnl_Hr001.Controls.Add(Me.Panel40)
        Me.Pnl_Hr001.Controls.Add(Me.Panel41)
        Me.Pnl_Hr001.Controls.Add(Me.Panel42)
        Me.Pnl_Hr001.Controls.Add(Me.Panel43)
        Me.Pnl_Hr001.Controls.Add(Me.Panel44)
        Me.Pnl_Hr001.Controls.Add(Me.Panel45)
        Me.Pnl_Hr001.Controls.Add(Me.Panel46)
        Me.Pnl_Hr001.Location = New System.Drawing.Point(2, 106)
        Me.Pnl_Hr001.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_Hr001.Name = "Pnl_Hr001"
        Me.Pnl_Hr001.Size = New System.Drawing.Size(314, 170)
        Me.Pnl_Hr001.TabIndex = 164
        '
        'GridofGnk_Rn002
        '
        Me.GridofGnk_Rn002.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn002.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn002.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Rn002.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Rn002.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn002.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn002.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn002.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn002.AEC_EnterFlg = False
        Me.GridofGnk_Rn002.AEC_GridName = ""
        Me.GridofGnk_Rn002.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn002.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn002.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn002.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn002.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn002.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn002.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn002.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Rn002.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn002.AEC_LineNoFlag = False
        Me.GridofGnk_Rn002.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn002.AEC_RowCount = 0
        Me.GridofGnk_Rn002.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn002.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn002.AllowUserToAddRows = False
        Me.GridofGnk_Rn002.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn002.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn002.AllowUserToResizeRows = False
        Me.GridofGnk_Rn002.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn002.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofGnk_Rn002.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn002.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofGnk_Rn002.Location = New System.Drawing.Point(151, 124)
        Me.GridofGnk_Rn002.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn002.Name = "GridofGnk_Rn002"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn002.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofGnk_Rn002.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn002.RowTemplate.Height = 18
        Me.GridofGnk_Rn002.ShowCellToolTips = False
        Me.GridofGnk_Rn002.Size = New System.Drawing.Size(161, 41)
        Me.GridofGnk_Rn002.StandardTab = True
        Me.GridofGnk_Rn002.TabIndex = 166
        '
        'GridofGnk_Rn001
        '
        Me.GridofGnk_Rn001.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn001.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn001.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Rn001.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Rn001.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn001.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn001.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn001.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn001.AEC_EnterFlg = False
        Me.GridofGnk_Rn001.AEC_GridName = ""
        Me.GridofGnk_Rn001.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn001.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn001.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn001.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn001.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn001.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn001.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn001.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Rn001.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn001.AEC_LineNoFlag = False
        Me.GridofGnk_Rn001.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn001.AEC_RowCount = 0
        Me.GridofGnk_Rn001.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn001.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn001.AllowUserToAddRows = False
        Me.GridofGnk_Rn001.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn001.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn001.AllowUserToResizeRows = False
        Me.GridofGnk_Rn001.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn001.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofGnk_Rn001.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn001.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofGnk_Rn001.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Rn001.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn001.Name = "GridofGnk_Rn001"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn001.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofGnk_Rn001.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn001.RowTemplate.Height = 18
        Me.GridofGnk_Rn001.ShowCellToolTips = False
        Me.GridofGnk_Rn001.Size = New System.Drawing.Size(161, 124)
        Me.GridofGnk_Rn001.StandardTab = True
        Me.GridofGnk_Rn001.TabIndex = 164
        '
        'Panel39
        '
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.Label63)
        Me.Panel39.Controls.Add(Me.Label67)
        Me.Panel39.Controls.Add(Me.Label68)
        Me.Panel39.Controls.Add(Me.Label69)
        Me.Panel39.Location = New System.Drawing.Point(2, 144)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(150, 21)
        Me.Panel39.TabIndex = 181
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(92, 8)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(31, 11)
        Me.Label63.TabIndex = 159
        Me.Label63.Text = "wcd"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(62, 9)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(11, 11)
        Me.Label67.TabIndex = 158
        Me.Label67.Text = "d"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(37, 8)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(11, 11)
        Me.Label68.TabIndex = 157
        Me.Label68.Text = "i"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(24, 2)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(71, 15)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "γ ・V  /V"
        '
        'Panel40
        '
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.Label70)
        Me.Panel40.Controls.Add(Me.Label71)
        Me.Panel40.Controls.Add(Me.Label72)
        Me.Panel40.Location = New System.Drawing.Point(2, 124)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(150, 21)
        Me.Panel40.TabIndex = 180
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(81, 8)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(24, 11)
        Me.Label70.TabIndex = 157
        Me.Label70.Text = "wcd"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(112, 1)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(34, 15)
        Me.Label71.TabIndex = 129
        Me.Label71.Text = "(kN)"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(67, 2)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(16, 15)
        Me.Label72.TabIndex = 3
        Me.Label72.Text = "V"
        '
        'Panel41
        '
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.Label73)
        Me.Panel41.Controls.Add(Me.Label74)
        Me.Panel41.Controls.Add(Me.Label75)
        Me.Panel41.Controls.Add(Me.Label76)
        Me.Panel41.Location = New System.Drawing.Point(2, 104)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(150, 21)
        Me.Panel41.TabIndex = 179
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(92, 8)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(21, 11)
        Me.Label73.TabIndex = 159
        Me.Label73.Text = "cd"
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(62, 9)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(11, 11)
        Me.Label74.TabIndex = 158
        Me.Label74.Text = "d"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(37, 8)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(11, 11)
        Me.Label75.TabIndex = 157
        Me.Label75.Text = "i"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(24, 2)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(71, 15)
        Me.Label76.TabIndex = 3
        Me.Label76.Text = "γ ・V  /V"
        '
        'Panel42
        '
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.Label77)
        Me.Panel42.Controls.Add(Me.Label78)
        Me.Panel42.Controls.Add(Me.Label79)
        Me.Panel42.Location = New System.Drawing.Point(2, 84)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(150, 21)
        Me.Panel42.TabIndex = 178
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(81, 8)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(21, 11)
        Me.Label77.TabIndex = 157
        Me.Label77.Text = "yd"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(112, 1)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(34, 15)
        Me.Label78.TabIndex = 129
        Me.Label78.Text = "(kN)"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(67, 2)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(16, 15)
        Me.Label79.TabIndex = 3
        Me.Label79.Text = "V"
        '
        'Panel43
        '
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Controls.Add(Me.Label80)
        Me.Panel43.Controls.Add(Me.Label81)
        Me.Panel43.Controls.Add(Me.Label82)
        Me.Panel43.Location = New System.Drawing.Point(2, 64)
        Me.Panel43.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(150, 21)
        Me.Panel43.TabIndex = 177
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(81, 8)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(21, 11)
        Me.Label80.TabIndex = 157
        Me.Label80.Text = "sd"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(112, 1)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(34, 15)
        Me.Label81.TabIndex = 129
        Me.Label81.Text = "(kN)"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(67, 2)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(16, 15)
        Me.Label82.TabIndex = 3
        Me.Label82.Text = "V"
        '
        'Panel44
        '
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Controls.Add(Me.Label83)
        Me.Panel44.Controls.Add(Me.Label84)
        Me.Panel44.Controls.Add(Me.Label85)
        Me.Panel44.Location = New System.Drawing.Point(2, 44)
        Me.Panel44.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(150, 21)
        Me.Panel44.TabIndex = 176
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(81, 8)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(21, 11)
        Me.Label83.TabIndex = 157
        Me.Label83.Text = "cd"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(112, 1)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(34, 15)
        Me.Label84.TabIndex = 129
        Me.Label84.Text = "(kN)"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(67, 2)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 15)
        Me.Label85.TabIndex = 3
        Me.Label85.Text = "V"
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.Label86)
        Me.Panel45.Controls.Add(Me.Label87)
        Me.Panel45.Controls.Add(Me.Label88)
        Me.Panel45.Location = New System.Drawing.Point(2, 24)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(150, 21)
        Me.Panel45.TabIndex = 175
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(81, 8)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(11, 11)
        Me.Label86.TabIndex = 157
        Me.Label86.Text = "d"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(112, 1)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(34, 15)
        Me.Label87.TabIndex = 129
        Me.Label87.Text = "(kN)"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(2, 2)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(81, 15)
        Me.Label88.TabIndex = 3
        Me.Label88.Text = "設計用値 V"
        '
        'Panel46
        '
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Controls.Add(Me.Label89)
        Me.Panel46.Location = New System.Drawing.Point(2, 2)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(150, 23)
        Me.Panel46.TabIndex = 174
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(32, 3)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(89, 15)
        Me.Label89.TabIndex = 3
        Me.Label89.Text = "せん断の検討"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.GridofTK_RnH00)
        Me.Panel19.Controls.Add(Me.GridofTK_Rn00)
        Me.Panel19.Controls.Add(Me.Panel14)
        Me.Panel19.Controls.Add(Me.Panel16)
        Me.Panel19.Controls.Add(Me.Panel17)
        Me.Panel19.Controls.Add(Me.Panel18)
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.Panel21)
        Me.Panel19.Controls.Add(Me.Panel22)
        Me.Panel19.Controls.Add(Me.Panel38)
        Me.Panel19.Controls.Add(Me.Cmb_EdR010)
        Me.Panel19.Controls.Add(Me.Cmb_EdR000)
        Me.Panel19.Controls.Add(Me.Txt_EdR000)
        Me.Panel19.Controls.Add(Me.Cmb_Rn000)
        Me.Panel19.Controls.Add(Me.Btn_HR100)
        Me.Panel19.Controls.Add(Me.Btn_HR101)
        Me.Panel19.Controls.Add(Me.Btn_HR102)
        Me.Panel19.Controls.Add(Me.Btn_HR103)
        Me.Panel19.Location = New System.Drawing.Point(2, 5)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(289, 233)
        Me.Panel19.TabIndex = 29
        '
        'GridofTK_RnH00
        '
        Me.GridofTK_RnH00.AEC_Cell_Col_Flg = True
        Me.GridofTK_RnH00.AEC_Cell_EditFlg = True
        Me.GridofTK_RnH00.AEC_Cell_MAX_Value = 0
        Me.GridofTK_RnH00.AEC_Cell_MIN_Value = 0
        Me.GridofTK_RnH00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_RnH00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_RnH00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_RnH00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_RnH00.AEC_EnterFlg = False
        Me.GridofTK_RnH00.AEC_GridName = ""
        Me.GridofTK_RnH00.AEC_Gyo_CFlg = False
        Me.GridofTK_RnH00.AEC_Gyo_Nmax = 0
        Me.GridofTK_RnH00.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_RnH00.AEC_HelpMsgFlag = False
        Me.GridofTK_RnH00.Aec_Img_Click_Flg = True
        Me.GridofTK_RnH00.AEC_Img_Enb_Change = 0
        Me.GridofTK_RnH00.AEC_KeyCmdDelFlg = False
        Me.GridofTK_RnH00.AEC_LeaveEv_Flg = 0
        Me.GridofTK_RnH00.AEC_LineMenuFlag = False
        Me.GridofTK_RnH00.AEC_LineNoFlag = False
        Me.GridofTK_RnH00.AEC_ReadOnly_Flg = False
        Me.GridofTK_RnH00.AEC_RowCount = 0
        Me.GridofTK_RnH00.AEC_SelectCellColor_Flg = False
        Me.GridofTK_RnH00.AEC_Txt_Enb_Change = 0
        Me.GridofTK_RnH00.AllowUserToAddRows = False
        Me.GridofTK_RnH00.AllowUserToDeleteRows = False
        Me.GridofTK_RnH00.AllowUserToResizeColumns = False
        Me.GridofTK_RnH00.AllowUserToResizeRows = False
        Me.GridofTK_RnH00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_RnH00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofTK_RnH00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_RnH00.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_RnH00.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofTK_RnH00.Location = New System.Drawing.Point(143, 205)
        Me.GridofTK_RnH00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_RnH00.Name = "GridofTK_RnH00"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_RnH00.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofTK_RnH00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_RnH00.RowTemplate.Height = 18
        Me.GridofTK_RnH00.ShowCellToolTips = False
        Me.GridofTK_RnH00.Size = New System.Drawing.Size(144, 23)
        Me.GridofTK_RnH00.StandardTab = True
        Me.GridofTK_RnH00.TabIndex = 30
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn1.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GridofTK_Rn00
        '
        Me.GridofTK_Rn00.AEC_Cell_Col_Flg = True
        Me.GridofTK_Rn00.AEC_Cell_EditFlg = True
        Me.GridofTK_Rn00.AEC_Cell_MAX_Value = 0
        Me.GridofTK_Rn00.AEC_Cell_MIN_Value = 0
        Me.GridofTK_Rn00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_Rn00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_Rn00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_Rn00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_Rn00.AEC_EnterFlg = False
        Me.GridofTK_Rn00.AEC_GridName = ""
        Me.GridofTK_Rn00.AEC_Gyo_CFlg = False
        Me.GridofTK_Rn00.AEC_Gyo_Nmax = 0
        Me.GridofTK_Rn00.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_Rn00.AEC_HelpMsgFlag = False
        Me.GridofTK_Rn00.Aec_Img_Click_Flg = True
        Me.GridofTK_Rn00.AEC_Img_Enb_Change = 0
        Me.GridofTK_Rn00.AEC_KeyCmdDelFlg = False
        Me.GridofTK_Rn00.AEC_LeaveEv_Flg = 0
        Me.GridofTK_Rn00.AEC_LineMenuFlag = False
        Me.GridofTK_Rn00.AEC_LineNoFlag = False
        Me.GridofTK_Rn00.AEC_ReadOnly_Flg = False
        Me.GridofTK_Rn00.AEC_RowCount = 0
        Me.GridofTK_Rn00.AEC_SelectCellColor_Flg = False
        Me.GridofTK_Rn00.AEC_Txt_Enb_Change = 0
        Me.GridofTK_Rn00.AllowUserToAddRows = False
        Me.GridofTK_Rn00.AllowUserToDeleteRows = False
        Me.GridofTK_Rn00.AllowUserToResizeColumns = False
        Me.GridofTK_Rn00.AllowUserToResizeRows = False
        Me.GridofTK_Rn00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Rn00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.GridofTK_Rn00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_Rn00.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column4})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_Rn00.DefaultCellStyle = DataGridViewCellStyle15
        Me.GridofTK_Rn00.Location = New System.Drawing.Point(143, 3)
        Me.GridofTK_Rn00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_Rn00.Name = "GridofTK_Rn00"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Rn00.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.GridofTK_Rn00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_Rn00.RowTemplate.Height = 18
        Me.GridofTK_Rn00.ShowCellToolTips = False
        Me.GridofTK_Rn00.Size = New System.Drawing.Size(144, 203)
        Me.GridofTK_Rn00.StandardTab = True
        Me.GridofTK_Rn00.TabIndex = 10
        '
        'Column3
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column4
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label20)
        Me.Panel14.Controls.Add(Me.Label21)
        Me.Panel14.Location = New System.Drawing.Point(2, 51)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(142, 23)
        Me.Panel14.TabIndex = 192
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(96, 3)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(39, 15)
        Me.Label20.TabIndex = 128
        Me.Label20.Text = "(mm)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(3, 4)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 15)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "有効高さ"
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label23)
        Me.Panel16.Controls.Add(Me.Label24)
        Me.Panel16.Location = New System.Drawing.Point(2, 73)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(142, 23)
        Me.Panel16.TabIndex = 193
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(96, 3)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(39, 15)
        Me.Label23.TabIndex = 128
        Me.Label23.Text = "(mm)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(3, 4)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(62, 15)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "鉄筋径１"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label25)
        Me.Panel17.Controls.Add(Me.Label26)
        Me.Panel17.Location = New System.Drawing.Point(2, 95)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(142, 23)
        Me.Panel17.TabIndex = 194
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(96, 3)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(32, 15)
        Me.Label25.TabIndex = 128
        Me.Label25.Text = "(本)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 4)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 15)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "鉄筋本数１"
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label27)
        Me.Panel18.Controls.Add(Me.Label28)
        Me.Panel18.Location = New System.Drawing.Point(2, 117)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(142, 23)
        Me.Panel18.TabIndex = 195
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(96, 3)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(39, 15)
        Me.Label27.TabIndex = 128
        Me.Label27.Text = "(mm)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(3, 4)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(62, 15)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "鉄筋径２"
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label30)
        Me.Panel20.Controls.Add(Me.Label31)
        Me.Panel20.Location = New System.Drawing.Point(2, 205)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(142, 23)
        Me.Panel20.TabIndex = 199
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(96, 3)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(39, 15)
        Me.Label30.TabIndex = 128
        Me.Label30.Text = "(mm)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(3, 5)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(97, 12)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "せん断補強鉄筋径"
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label32)
        Me.Panel21.Controls.Add(Me.Label33)
        Me.Panel21.Location = New System.Drawing.Point(2, 139)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(142, 23)
        Me.Panel21.TabIndex = 196
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(96, 3)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(32, 15)
        Me.Label32.TabIndex = 128
        Me.Label32.Text = "(本)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(3, 4)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(77, 15)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "鉄筋本数２"
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label34)
        Me.Panel22.Controls.Add(Me.Label35)
        Me.Panel22.Location = New System.Drawing.Point(2, 183)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(142, 23)
        Me.Panel22.TabIndex = 198
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(96, 3)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(32, 15)
        Me.Label34.TabIndex = 128
        Me.Label34.Text = "(本)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(3, 4)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(77, 15)
        Me.Label35.TabIndex = 3
        Me.Label35.Text = "鉄筋本数３"
        '
        'Panel38
        '
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.Label65)
        Me.Panel38.Controls.Add(Me.Label66)
        Me.Panel38.Location = New System.Drawing.Point(2, 161)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(142, 23)
        Me.Panel38.TabIndex = 197
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(96, 3)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(39, 15)
        Me.Label65.TabIndex = 128
        Me.Label65.Text = "(mm)"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(3, 4)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(62, 15)
        Me.Label66.TabIndex = 3
        Me.Label66.Text = "鉄筋径３"
        '
        'Cmb_EdR010
        '
        Me.Cmb_EdR010.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdR010.FormattingEnabled = True
        Me.Cmb_EdR010.ItemHeight = 16
        Me.Cmb_EdR010.Location = New System.Drawing.Point(159, 118)
    End Sub

End Class

Partial Class frmRslt
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRslt))
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GridofGnk_Uk101.AEC_RowCount = 0
        Me.GridofGnk_Uk101.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Uk101.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Uk101.AllowUserToAddRows = False
        Me.GridofGnk_Uk101.AllowUserToDeleteRows = False
        Me.GridofGnk_Uk101.AllowUserToResizeColumns = False
        Me.GridofGnk_Uk101.AllowUserToResizeRows = False
        Me.GridofGnk_Uk101.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle79.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle79.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle79.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle79.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle79.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk101.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle79
        Me.GridofGnk_Uk101.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle80.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle80.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle80.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle80.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle80.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle80.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Uk101.DefaultCellStyle = DataGridViewCellStyle80
        Me.GridofGnk_Uk101.Location = New System.Drawing.Point(151, 2)
        Me.GridofGnk_Uk101.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Uk101.Name = "GridofGnk_Uk101"
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle81.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle81.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle81.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle81.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle81.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle81.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Uk101.RowHeadersDefaultCellStyle = DataGridViewCellStyle81
        Me.GridofGnk_Uk101.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Uk101.RowTemplate.Height = 18
        Me.GridofGnk_Uk101.ShowCellToolTips = False
        Me.GridofGnk_Uk101.Size = New System.Drawing.Size(161, 124)
        Me.GridofGnk_Uk101.StandardTab = True
        Me.GridofGnk_Uk101.TabIndex = 164
        '
        'Panel381
        '
        Me.Panel381.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel381.Controls.Add(Me.Label720)
        Me.Panel381.Controls.Add(Me.Label721)
        Me.Panel381.Controls.Add(Me.Label722)
        Me.Panel381.Controls.Add(Me.Label723)
        Me.Panel381.Location = New System.Drawing.Point(2, 144)
        Me.Panel381.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel381.Name = "Panel381"
        Me.Panel381.Size = New System.Drawing.Size(150, 21)
        Me.Panel381.TabIndex = 173
        '
        'Label720
        '
        Me.Label720.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label720.Location = New System.Drawing.Point(92, 8)
        Me.Label720.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(31, 11)
        Me.Label720.TabIndex = 159
        Me.Label720.Text = "wcd"
        '
        'Label721
        '
        Me.Label721.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label721.Location = New System.Drawing.Point(62, 9)
        Me.Label721.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(11, 11)
        Me.Label721.TabIndex = 158
        Me.Label721.Text = "d"
        '
        'Label722
        '
        Me.Label722.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label722.Location = New System.Drawing.Point(37, 8)
        Me.Label722.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(11, 11)
        Me.Label722.TabIndex = 157
        Me.Label722.Text = "i"
        '
        'Label723
        '
        Me.Label723.AutoSize = True
        Me.Label723.Location = New System.Drawing.Point(24, 2)
        Me.Label723.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(71, 15)
        Me.Label723.TabIndex = 3
        Me.Label723.Text = "γ ・V  /V"
        '
        'Panel382
        '
        Me.Panel382.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel382.Controls.Add(Me.Label724)
        Me.Panel382.Controls.Add(Me.Label725)
        Me.Panel382.Controls.Add(Me.Label726)
        Me.Panel382.Location = New System.Drawing.Point(2, 124)
        Me.Panel382.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel382.Name = "Panel382"
        Me.Panel382.Size = New System.Drawing.Size(150, 21)
        Me.Panel382.TabIndex = 172
        '
        'Label724
        '
        Me.Label724.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label724.Location = New System.Drawing.Point(81, 8)
        Me.Label724.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(24, 11)
        Me.Label724.TabIndex = 157
        Me.Label724.Text = "wcd"
        '
        'Label725
        '
        Me.Label725.AutoSize = True
        Me.Label725.Location = New System.Drawing.Point(112, 1)
        Me.Label725.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(34, 15)
        Me.Label725.TabIndex = 129
        Me.Label725.Text = "(kN)"
        '
        'Label726
        '
        Me.Label726.AutoSize = True
        Me.Label726.Location = New System.Drawing.Point(67, 2)
        Me.Label726.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(16, 15)
        Me.Label726.TabIndex = 3
        Me.Label726.Text = "V"
        '
        'Panel383
        '
        Me.Panel383.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel383.Controls.Add(Me.Label727)
        Me.Panel383.Controls.Add(Me.Label728)
        Me.Panel383.Controls.Add(Me.Label729)
        Me.Panel383.Controls.Add(Me.Label730)
        Me.Panel383.Location = New System.Drawing.Point(2, 104)
        Me.Panel383.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel383.Name = "Panel383"
        Me.Panel383.Size = New System.Drawing.Size(150, 21)
        Me.Panel383.TabIndex = 171
        '
        'Label727
        '
        Me.Label727.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label727.Location = New System.Drawing.Point(92, 8)
        Me.Label727.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(21, 11)
        Me.Label727.TabIndex = 159
        Me.Label727.Text = "cd"
        '
        'Label728
        '
        Me.Label728.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label728.Location = New System.Drawing.Point(62, 9)
        Me.Label728.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(11, 11)
        Me.Label728.TabIndex = 158
        Me.Label728.Text = "d"
        '
        'Label729
        '
        Me.Label729.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label729.Location = New System.Drawing.Point(37, 8)
        Me.Label729.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(11, 11)
        Me.Label729.TabIndex = 157
        Me.Label729.Text = "i"
        '
        'Label730
        '
        Me.Label730.AutoSize = True
        Me.Label730.Location = New System.Drawing.Point(24, 2)
        Me.Label730.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(71, 15)
        Me.Label730.TabIndex = 3
        Me.Label730.Text = "γ ・V  /V"
        '
        'Panel384
        '
        Me.Panel384.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel384.Controls.Add(Me.Label731)
        Me.Panel384.Controls.Add(Me.Label732)
        Me.Panel384.Controls.Add(Me.Label733)
        Me.Panel384.Location = New System.Drawing.Point(2, 84)
        Me.Panel384.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel384.Name = "Panel384"
        Me.Panel384.Size = New System.Drawing.Size(150, 21)
        Me.Panel384.TabIndex = 170
        '
        'Label731
        '
        Me.Label731.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label731.Location = New System.Drawing.Point(81, 8)
        Me.Label731.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(21, 11)
        Me.Label731.TabIndex = 157
        Me.Label731.Text = "yd"
        '
        'Label732
        '
        Me.Label732.AutoSize = True
        Me.Label732.Location = New System.Drawing.Point(112, 1)
        Me.Label732.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(34, 15)
        Me.Label732.TabIndex = 129
        Me.Label732.Text = "(kN)"
        '
        'Label733
        '
        Me.Label733.AutoSize = True
        Me.Label733.Location = New System.Drawing.Point(67, 2)
        Me.Label733.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(16, 15)
        Me.Label733.TabIndex = 3
        Me.Label733.Text = "V"
        '
        'Panel385
        '
        Me.Panel385.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel385.Controls.Add(Me.Label734)
        Me.Panel385.Controls.Add(Me.Label735)
        Me.Panel385.Controls.Add(Me.Label736)
        Me.Panel385.Location = New System.Drawing.Point(2, 64)
        Me.Panel385.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel385.Name = "Panel385"
        Me.Panel385.Size = New System.Drawing.Size(150, 21)
        Me.Panel385.TabIndex = 169
        '
        'Label734
        '
        Me.Label734.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label734.Location = New System.Drawing.Point(81, 8)
        Me.Label734.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(21, 11)
        Me.Label734.TabIndex = 157
        Me.Label734.Text = "sd"
        '
        'Label735
        '
        Me.Label735.AutoSize = True
        Me.Label735.Location = New System.Drawing.Point(112, 1)
        Me.Label735.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(34, 15)
        Me.Label735.TabIndex = 129
        Me.Label735.Text = "(kN)"
        '
        'Label736
        '
        Me.Label736.AutoSize = True
        Me.Label736.Location = New System.Drawing.Point(67, 2)
        Me.Label736.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(16, 15)
        Me.Label736.TabIndex = 3
        Me.Label736.Text = "V"
        '
        'Panel386
        '
        Me.Panel386.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel386.Controls.Add(Me.Label737)
        Me.Panel386.Controls.Add(Me.Label738)
        Me.Panel386.Controls.Add(Me.Label739)
        Me.Panel386.Location = New System.Drawing.Point(2, 44)
        Me.Panel386.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel386.Name = "Panel386"
        Me.Panel386.Size = New System.Drawing.Size(150, 21)
        Me.Panel386.TabIndex = 168
        '
        'Label737
        '
        Me.Label737.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label737.Location = New System.Drawing.Point(81, 8)
        Me.Label737.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(21, 11)
        Me.Label737.TabIndex = 157
        Me.Label737.Text = "cd"
        '
        'Label738
        '
        Me.Label738.AutoSize = True
        Me.Label738.Location = New System.Drawing.Point(112, 1)
        Me.Label738.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(34, 15)
        Me.Label738.TabIndex = 129
        Me.Label738.Text = "(kN)"
        '
        'Label739
        '
        Me.Label739.AutoSize = True
        Me.Label739.Location = New System.Drawing.Point(67, 2)
        Me.Label739.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(16, 15)
        Me.Label739.TabIndex = 3
        Me.Label739.Text = "V"
        '
        'Panel387
        '
        Me.Panel387.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel387.Controls.Add(Me.Label740)
        Me.Panel387.Controls.Add(Me.Label741)
        Me.Panel387.Controls.Add(Me.Label742)
        Me.Panel387.Location = New System.Drawing.Point(2, 24)
        Me.Panel387.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel387.Name = "Panel387"
        Me.Panel387.Size = New System.Drawing.Size(150, 21)
        Me.Panel387.TabIndex = 167
        '
        'Label740
        '
        Me.Label740.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label740.Location = New System.Drawing.Point(81, 8)
        Me.Label740.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(11, 11)
        Me.Label740.TabIndex = 157
        Me.Label740.Text = "d"
        '
        'Label741
        '
        Me.Label741.AutoSize = True
        Me.Label741.Location = New System.Drawing.Point(112, 1)
        Me.Label741.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(34, 15)
        Me.Label741.TabIndex = 129
        Me.Label741.Text = "(kN)"
        '
        'Label742
        '
        Me.Label742.AutoSize = True
        Me.Label742.Location = New System.Drawing.Point(2, 2)
        Me.Label742.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(81, 15)
        Me.Label742.TabIndex = 3
        Me.Label742.Text = "設計用値 V"
        '
        'Panel388
        '
        Me.Panel388.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel388.Controls.Add(Me.Label743)
        Me.Panel388.Location = New System.Drawing.Point(2, 2)
        Me.Panel388.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel388.Name = "Panel388"
        Me.Panel388.Size = New System.Drawing.Size(150, 23)
        Me.Panel388.TabIndex = 166
        '
        'Label743
        '
        Me.Label743.AutoSize = True
        Me.Label743.Location = New System.Drawing.Point(32, 3)
        Me.Label743.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(89, 15)
        Me.Label743.TabIndex = 3
        Me.Label743.Text = "せん断の検討"
        '
        'Panel389
        '
        Me.Panel389.Controls.Add(Me.GridofTK_UkH01)
        Me.Panel389.Controls.Add(Me.GridofTK_Uk01)
        Me.Panel389.Controls.Add(Me.Panel390)
        Me.Panel389.Controls.Add(Me.Panel391)
        Me.Panel389.Controls.Add(Me.Panel392)
        Me.Panel389.Controls.Add(Me.Panel393)
        Me.Panel389.Controls.Add(Me.Panel394)
        Me.Panel389.Controls.Add(Me.Panel395)
        Me.Panel389.Controls.Add(Me.Panel396)
        Me.Panel389.Controls.Add(Me.Panel397)
        Me.Panel389.Controls.Add(Me.Cmb_EdU011)
        Me.Panel389.Controls.Add(Me.Cmb_EdU001)
        Me.Panel389.Controls.Add(Me.Txt_EdU001)
        Me.Panel389.Controls.Add(Me.Cmb_Uk001)
        Me.Panel389.Controls.Add(Me.Btn_HR010)
        Me.Panel389.Controls.Add(Me.Btn_HR011)
        Me.Panel389.Controls.Add(Me.Btn_HR012)
        Me.Panel389.Controls.Add(Me.Btn_HR013)
        Me.Panel389.Location = New System.Drawing.Point(2, 5)
        Me.Panel389.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel389.Name = "Panel389"
        Me.Panel389.Size = New System.Drawing.Size(289, 233)
        Me.Panel389.TabIndex = 184
        '
        'GridofTK_UkH01
        '
        Me.GridofTK_UkH01.AEC_Cell_Col_Flg = True
        Me.GridofTK_UkH01.AEC_Cell_EditFlg = True
        Me.GridofTK_UkH01.AEC_Cell_MAX_Value = 0
        Me.GridofTK_UkH01.AEC_Cell_MIN_Value = 0
        Me.GridofTK_UkH01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_UkH01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_UkH01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_UkH01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_UkH01.AEC_EnterFlg = False
        Me.GridofTK_UkH01.AEC_GridName = ""
        Me.GridofTK_UkH01.AEC_Gyo_CFlg = False
        Me.GridofTK_UkH01.AEC_Gyo_Nmax = 0
        Me.GridofTK_UkH01.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_UkH01.AEC_HelpMsgFlag = False
        Me.GridofTK_UkH01.Aec_Img_Click_Flg = True
        Me.GridofTK_UkH01.AEC_Img_Enb_Change = 0
        Me.GridofTK_UkH01.AEC_KeyCmdDelFlg = False
        Me.GridofTK_UkH01.AEC_LeaveEv_Flg = 0
        Me.GridofTK_UkH01.AEC_LineMenuFlag = False
        Me.GridofTK_UkH01.AEC_LineNoFlag = False
        Me.GridofTK_UkH01.AEC_ReadOnly_Flg = False
        Me.GridofTK_UkH01.AEC_RowCount = 0
        Me.GridofTK_UkH01.AEC_SelectCellColor_Flg = False
        Me.GridofTK_UkH01.AEC_Txt_Enb_Change = 0
        Me.GridofTK_UkH01.AllowUserToAddRows = False
        Me.GridofTK_UkH01.AllowUserToDeleteRows = False
        Me.GridofTK_UkH01.AllowUserToResizeColumns = False
        Me.GridofTK_UkH01.AllowUserToResizeRows = False
        Me.GridofTK_UkH01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle82.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle82.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle82.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle82.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle82.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle82.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_UkH01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle82
        Me.GridofTK_UkH01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_UkH01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8})
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle83.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle83.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle83.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle83.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle83.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle83.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_UkH01.DefaultCellStyle = DataGridViewCellStyle83
        Me.GridofTK_UkH01.Location = New System.Drawing.Point(143, 205)
        Me.GridofTK_UkH01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_UkH01.Name = "GridofTK_UkH01"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle84.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle84.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle84.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_UkH01.RowHeadersDefaultCellStyle = DataGridViewCellStyle84
        Me.GridofTK_UkH01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_UkH01.RowTemplate.Height = 18
        Me.GridofTK_UkH01.ShowCellToolTips = False
        Me.GridofTK_UkH01.Size = New System.Drawing.Size(144, 23)
        Me.GridofTK_UkH01.StandardTab = True
        Me.GridofTK_UkH01.TabIndex = 30
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle85
        Me.DataGridViewTextBoxColumn8.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GridofTK_Uk01
        '
        Me.GridofTK_Uk01.AEC_Cell_Col_Flg = True
        Me.GridofTK_Uk01.AEC_Cell_EditFlg = True
        Me.GridofTK_Uk01.AEC_Cell_MAX_Value = 0
        Me.GridofTK_Uk01.AEC_Cell_MIN_Value = 0
        Me.GridofTK_Uk01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTK_Uk01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTK_Uk01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTK_Uk01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTK_Uk01.AEC_EnterFlg = False
        Me.GridofTK_Uk01.AEC_GridName = ""
        Me.GridofTK_Uk01.AEC_Gyo_CFlg = False
        Me.GridofTK_Uk01.AEC_Gyo_Nmax = 0
        Me.GridofTK_Uk01.AEC_HelpMsgCtl = Nothing
        Me.GridofTK_Uk01.AEC_HelpMsgFlag = False
        Me.GridofTK_Uk01.Aec_Img_Click_Flg = True
        Me.GridofTK_Uk01.AEC_Img_Enb_Change = 0
        Me.GridofTK_Uk01.AEC_KeyCmdDelFlg = False
        Me.GridofTK_Uk01.AEC_LeaveEv_Flg = 0
        Me.GridofTK_Uk01.AEC_LineMenuFlag = False
        Me.GridofTK_Uk01.AEC_LineNoFlag = False
        Me.GridofTK_Uk01.AEC_ReadOnly_Flg = False
        Me.GridofTK_Uk01.AEC_RowCount = 0
        Me.GridofTK_Uk01.AEC_SelectCellColor_Flg = False
        Me.GridofTK_Uk01.AEC_Txt_Enb_Change = 0
        Me.GridofTK_Uk01.AllowUserToAddRows = False
        Me.GridofTK_Uk01.AllowUserToDeleteRows = False
        Me.GridofTK_Uk01.AllowUserToResizeColumns = False
        Me.GridofTK_Uk01.AllowUserToResizeRows = False
        Me.GridofTK_Uk01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle86.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle86.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle86.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle86.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle86.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle86.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Uk01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle86
        Me.GridofTK_Uk01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofTK_Uk01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle87.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle87.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle87.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle87.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTK_Uk01.DefaultCellStyle = DataGridViewCellStyle87
        Me.GridofTK_Uk01.Location = New System.Drawing.Point(143, 3)
        Me.GridofTK_Uk01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTK_Uk01.Name = "GridofTK_Uk01"
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle88.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle88.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle88.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle88.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle88.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle88.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTK_Uk01.RowHeadersDefaultCellStyle = DataGridViewCellStyle88
        Me.GridofTK_Uk01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTK_Uk01.RowTemplate.Height = 18
        Me.GridofTK_Uk01.ShowCellToolTips = False
        Me.GridofTK_Uk01.Size = New System.Drawing.Size(144, 203)
        Me.GridofTK_Uk01.StandardTab = True
        Me.GridofTK_Uk01.TabIndex = 10
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle89
        Me.DataGridViewTextBoxColumn9.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle90
        Me.DataGridViewTextBoxColumn10.HeaderText = "Column4"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Panel390
        '
        Me.Panel390.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel390.Controls.Add(Me.Label744)
        Me.Panel390.Controls.Add(Me.Label745)
        Me.Panel390.Location = New System.Drawing.Point(2, 51)
        Me.Panel390.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel390.Name = "Panel390"
        Me.Panel390.Size = New System.Drawing.Size(142, 23)
        Me.Panel390.TabIndex = 184
        '
        'Label744
        '
        Me.Label744.AutoSize = True
        Me.Label744.Location = New System.Drawing.Point(96, 3)
        Me.Label744.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(39, 15)
        Me.Label744.TabIndex = 128
        Me.Label744.Text = "(mm)"
        '
        'Label745
        '
        Me.Label745.AutoSize = True
        Me.Label745.Location = New System.Drawing.Point(3, 4)
        Me.Label745.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(62, 15)
        Me.Label745.TabIndex = 3
        Me.Label745.Text = "有効高さ"
        '
        'Panel391
        '
        Me.Panel391.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel391.Controls.Add(Me.Label746)
        Me.Panel391.Controls.Add(Me.Label747)
        Me.Panel391.Location = New System.Drawing.Point(2, 73)
        Me.Panel391.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel391.Name = "Panel391"
        Me.Panel391.Size = New System.Drawing.Size(142, 23)
        Me.Panel391.TabIndex = 185
        '
        'Label746
        '
        Me.Label746.AutoSize = True
        Me.Label746.Location = New System.Drawing.Point(96, 3)
        Me.Label746.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(39, 15)
        Me.Label746.TabIndex = 128
        Me.Label746.Text = "(mm)"
        '
        'Label747
        '
        Me.Label747.AutoSize = True
        Me.Label747.Location = New System.Drawing.Point(3, 4)
        Me.Label747.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(62, 15)
        Me.Label747.TabIndex = 3
        Me.Label747.Text = "鉄筋径１"
        '
        'Panel392
        '
        Me.Panel392.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel392.Controls.Add(Me.Label748)
        Me.Panel392.Controls.Add(Me.Label749)
        Me.Panel392.Location = New System.Drawing.Point(2, 95)
        Me.Panel392.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel392.Name = "Panel392"
        Me.Panel392.Size = New System.Drawing.Size(142, 23)
        Me.Panel392.TabIndex = 186
        '
        'Label748
        '
        Me.Label748.AutoSize = True
        Me.Label748.Location = New System.Drawing.Point(96, 3)
        Me.Label748.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(32, 15)
        Me.Label748.TabIndex = 128
        Me.Label748.Text = "(本)"
        '
        'Label749
        '
        Me.Label749.AutoSize = True
        Me.Label749.Location = New System.Drawing.Point(3, 4)
        Me.Label749.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(77, 15)
        Me.Label749.TabIndex = 3
        Me.Label749.Text = "鉄筋本数１"
        '
        'Panel393
        '
        Me.Panel393.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel393.Controls.Add(Me.Label750)
        Me.Panel393.Controls.Add(Me.Label751)
        Me.Panel393.Location = New System.Drawing.Point(2, 117)
        Me.Panel393.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel393.Name = "Panel393"
        Me.Panel393.Size = New System.Drawing.Size(142, 23)
        Me.Panel393.TabIndex = 187
        '
        'Label750
        '
        Me.Label750.AutoSize = True
        Me.Label750.Location = New System.Drawing.Point(96, 3)
        Me.Label750.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(39, 15)
        Me.Label750.TabIndex = 128
        Me.Label750.Text = "(mm)"
        '
        'Label751
        '
        Me.Label751.AutoSize = True
        Me.Label751.Location = New System.Drawing.Point(3, 4)
        Me.Label751.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(62, 15)
        Me.Label751.TabIndex = 3
        Me.Label751.Text = "鉄筋径２"
        '
        'Panel394
        '
        Me.Panel394.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel394.Controls.Add(Me.Label752)
        Me.Panel394.Controls.Add(Me.Label753)
        Me.Panel394.Location = New System.Drawing.Point(2, 205)
        Me.Panel394.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel394.Name = "Panel394"
        Me.Panel394.Size = New System.Drawing.Size(142, 23)
        Me.Panel394.TabIndex = 191
        '
        'Label752
        '
        Me.Label752.AutoSize = True
        Me.Label752.Location = New System.Drawing.Point(96, 3)
        Me.Label752.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(39, 15)
        Me.Label752.TabIndex = 128
        Me.Label752.Text = "(mm)"
        '
        'Label753
        '
        Me.Label753.AutoSize = True
        Me.Label753.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label753.Location = New System.Drawing.Point(3, 5)
        Me.Label753.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(97, 12)
        Me.Label753.TabIndex = 3
        Me.Label753.Text = "せん断補強鉄筋径"
        '
        'Panel395
        '
        Me.Panel395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel395.Controls.Add(Me.Label754)
        Me.Panel395.Controls.Add(Me.Label755)
        Me.Panel395.Location = New System.Drawing.Point(2, 139)
        Me.Panel395.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel395.Name = "Panel395"
        Me.Panel395.Size = New System.Drawing.Size(142, 23)
        Me.Panel395.TabIndex = 188
        '
        'Label754
        '
        Me.Label754.AutoSize = True
        Me.Label754.Location = New System.Drawing.Point(96, 3)
        Me.Label754.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label754.Name = "Label754"
        Me.Label754.Size = New System.Drawing.Size(32, 15)
        Me.Label754.TabIndex = 128
        Me.Label754.Text = "(本)"
        '
        'Label755
        '
        Me.Label755.AutoSize = True
        Me.Label755.Location = New System.Drawing.Point(3, 4)
        Me.Label755.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(77, 15)
        Me.Label755.TabIndex = 3
        Me.Label755.Text = "鉄筋本数２"
        '
        'Panel396
        '
        Me.Panel396.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel396.Controls.Add(Me.Label756)
        Me.Panel396.Controls.Add(Me.Label757)
        Me.Panel396.Location = New System.Drawing.Point(2, 183)
        Me.Panel396.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel396.Name = "Panel396"
        Me.Panel396.Size = New System.Drawing.Size(142, 23)
        Me.Panel396.TabIndex = 190
        '
        'Label756
        '
        Me.Label756.AutoSize = True
        Me.Label756.Location = New System.Drawing.Point(96, 3)
        Me.Label756.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label756.Name = "Label756"
        Me.Label756.Size = New System.Drawing.Size(32, 15)
        Me.Label756.TabIndex = 128
        Me.Label756.Text = "(本)"
        '
        'Label757
        '
        Me.Label757.AutoSize = True
        Me.Label757.Location = New System.Drawing.Point(3, 4)
        Me.Label757.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label757.Name = "Label757"
        Me.Label757.Size = New System.Drawing.Size(77, 15)
        Me.Label757.TabIndex = 3
        Me.Label757.Text = "鉄筋本数３"
        '
        'Panel397
        '
        Me.Panel397.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel397.Controls.Add(Me.Label758)
        Me.Panel397.Controls.Add(Me.Label759)
        Me.Panel397.Location = New System.Drawing.Point(2, 161)
        Me.Panel397.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel397.Name = "Panel397"
        Me.Panel397.Size = New System.Drawing.Size(142, 23)
        Me.Panel397.TabIndex = 189
        '
        'Label758
        '
        Me.Label758.AutoSize = True
        Me.Label758.Location = New System.Drawing.Point(96, 3)
        Me.Label758.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label758.Name = "Label758"
        Me.Label758.Size = New System.Drawing.Size(39, 15)
        Me.Label758.TabIndex = 128
        Me.Label758.Text = "(mm)"
        '
        'Label759
        '
        Me.Label759.AutoSize = True
        Me.Label759.Location = New System.Drawing.Point(3, 4)
        Me.Label759.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(62, 15)
        Me.Label759.TabIndex = 3
        Me.Label759.Text = "鉄筋径３"
        '
        'Cmb_EdU011
        '
        Me.Cmb_EdU011.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdU011.FormattingEnabled = True
        Me.Cmb_EdU011.ItemHeight = 16
        Me.Cmb_EdU011.Location = New System.Drawing.Point(166, 116)
        Me.Cmb_EdU011.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdU011.Name = "Cmb_EdU011"
        Me.Cmb_EdU011.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdU011.TabIndex = 183
        '
        'Cmb_EdU001
        '
        Me.Cmb_EdU001.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_EdU001.FormattingEnabled = True
        Me.Cmb_EdU001.ItemHeight = 16
        Me.Cmb_EdU001.Location = New System.Drawing.Point(166, 91)
        Me.Cmb_EdU001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_EdU001.Name = "Cmb_EdU001"
        Me.Cmb_EdU001.Size = New System.Drawing.Size(84, 22)
        Me.Cmb_EdU001.TabIndex = 30
        '
        'Txt_EdU001
        '
        Me.Txt_EdU001.Location = New System.Drawing.Point(166, 65)
        Me.Txt_EdU001.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_EdU001.Name = "Txt_EdU001"
        Me.Txt_EdU001.Size = New System.Drawing.Size(88, 22)
        Me.Txt_EdU001.TabIndex = 182
        '
        'Cmb_Uk001
        '
        Me.Cmb_Uk001.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Uk001.FormattingEnabled = True
        Me.Cmb_Uk001.Location = New System.Drawing.Point(3, 4)
        Me.Cmb_Uk001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_Uk001.Name = "Cmb_Uk001"
        Me.Cmb_Uk001.Size = New System.Drawing.Size(139, 23)
        Me.Cmb_Uk001.TabIndex = 0
        '
        'Btn_HR010
        '
        Me.Btn_HR010.Location = New System.Drawing.Point(2, 27)
        Me.Btn_HR010.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR010.Name = "Btn_HR010"
        Me.Btn_HR010.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR010.TabIndex = 1
        Me.Btn_HR010.Text = "<<"
        Me.Btn_HR010.UseVisualStyleBackColor = True
        '
        'Btn_HR011
        '
        Me.Btn_HR011.Location = New System.Drawing.Point(37, 27)
        Me.Btn_HR011.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR011.Name = "Btn_HR011"
        Me.Btn_HR011.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR011.TabIndex = 2
        Me.Btn_HR011.Text = "<"
        Me.Btn_HR011.UseVisualStyleBackColor = True
        '
        'Btn_HR012
        '
        Me.Btn_HR012.Location = New System.Drawing.Point(72, 27)
        Me.Btn_HR012.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR012.Name = "Btn_HR012"
        Me.Btn_HR012.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR012.TabIndex = 3
        Me.Btn_HR012.Text = ">"
        Me.Btn_HR012.UseVisualStyleBackColor = True
        '
        'Btn_HR013
        '
        Me.Btn_HR013.Location = New System.Drawing.Point(107, 27)
        Me.Btn_HR013.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_HR013.Name = "Btn_HR013"
        Me.Btn_HR013.Size = New System.Drawing.Size(36, 24)
        Me.Btn_HR013.TabIndex = 4
        Me.Btn_HR013.Text = ">>"
        Me.Btn_HR013.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_Bt00, Me.Tool_Bt01, Me.Tool_Bt02, Me.Tool_Bt03})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1633, 43)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Tool_Bt00
        '
        Me.Tool_Bt00.AutoSize = False
        Me.Tool_Bt00.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt00.Image = CType(resources.GetObject("Tool_Bt00.Image"), System.Drawing.Image)
        Me.Tool_Bt00.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt00.Name = "Tool_Bt00"
        Me.Tool_Bt00.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt00.Text = "受梁"
        Me.Tool_Bt00.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt01
        '
        Me.Tool_Bt01.AutoSize = False
        Me.Tool_Bt01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt01.Image = CType(resources.GetObject("Tool_Bt01.Image"), System.Drawing.Image)
        Me.Tool_Bt01.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt01.Name = "Tool_Bt01"
        Me.Tool_Bt01.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt01.Text = "連結部"
        Me.Tool_Bt01.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt02
        '
        Me.Tool_Bt02.AutoSize = False
        Me.Tool_Bt02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt02.Image = CType(resources.GetObject("Tool_Bt02.Image"), System.Drawing.Image)
        Me.Tool_Bt02.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt02.Name = "Tool_Bt02"
        Me.Tool_Bt02.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt02.Text = "主桁"
        Me.Tool_Bt02.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt03
        '
        Me.Tool_Bt03.AutoSize = False
        Me.Tool_Bt03.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt03.Image = CType(resources.GetObject("Tool_Bt03.Image"), System.Drawing.Image)
        Me.Tool_Bt03.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt03.Name = "Tool_Bt03"
        Me.Tool_Bt03.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt03.Text = "横桁"
        Me.Tool_Bt03.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tab_C001
        '
        Me.Tab_C001.Controls.Add(Me.Tab_P010)
        Me.Tab_C001.Controls.Add(Me.Tab_P011)
        Me.Tab_C001.ItemSize = New System.Drawing.Size(139, 23)
        Me.Tab_C001.Location = New System.Drawing.Point(32, 810)
        Me.Tab_C001.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C001.Name = "Tab_C001"
        Me.Tab_C001.SelectedIndex = 0
        Me.Tab_C001.Size = New System.Drawing.Size(944, 600)
        Me.Tab_C001.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C001.TabIndex = 2
        '
        'Tab_P010
        '
        Me.Tab_P010.Controls.Add(Me.Gpb_gm103)
        Me.Tab_P010.Controls.Add(Me.Gpb_gm102)
        Me.Tab_P010.Controls.Add(Me.Gpb_gm101)
        Me.Tab_P010.Controls.Add(Me.Gpb_gm100)
        Me.Tab_P010.Controls.Add(Me.Panel19)
        Me.Tab_P010.Location = New System.Drawing.Point(4, 27)
        Me.Tab_P010.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P010.Name = "Tab_P010"
        Me.Tab_P010.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P010.Size = New System.Drawing.Size(936, 569)
        Me.Tab_P010.TabIndex = 0
        Me.Tab_P010.Text = "耳桁部"
        Me.Tab_P010.UseVisualStyleBackColor = True
        '
        'Gpb_gm103
        '
        Me.Gpb_gm103.Controls.Add(Me.Pnl_Hr007)
        Me.Gpb_gm103.Controls.Add(Me.Pnl_Hr008)
        Me.Gpb_gm103.Location = New System.Drawing.Point(615, 4)
        Me.Gpb_gm103.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm103.Name = "Gpb_gm103"
        Me.Gpb_gm103.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm103.Size = New System.Drawing.Size(317, 240)
        Me.Gpb_gm103.TabIndex = 178
        Me.Gpb_gm103.TabStop = False
        Me.Gpb_gm103.Text = "疲労限界状態の検討"
        '
        'Pnl_Hr007
        '
        Me.Pnl_Hr007.Controls.Add(Me.GridofGnk_Rn007)
        Me.Pnl_Hr007.Controls.Add(Me.Panel65)
        Me.Pnl_Hr007.Controls.Add(Me.Panel66)
        Me.Pnl_Hr007.Controls.Add(Me.Panel73)
        Me.Pnl_Hr007.Controls.Add(Me.Panel74)
        Me.Pnl_Hr007.Controls.Add(Me.Panel75)
        Me.Pnl_Hr007.Location = New System.Drawing.Point(2, 16)
        Me.Pnl_Hr007.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_Hr007.Name = "Pnl_Hr007"
        Me.Pnl_Hr007.Size = New System.Drawing.Size(313, 109)
        Me.Pnl_Hr007.TabIndex = 169
        '
        'GridofGnk_Rn007
        '
        Me.GridofGnk_Rn007.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Rn007.AEC_Cell_EditFlg = True
        Me.GridofGnk_Rn007.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Rn007.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Rn007.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Rn007.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Rn007.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Rn007.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Rn007.AEC_EnterFlg = False
        Me.GridofGnk_Rn007.AEC_GridName = ""
        Me.GridofGnk_Rn007.AEC_Gyo_CFlg = False
        Me.GridofGnk_Rn007.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Rn007.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Rn007.AEC_HelpMsgFlag = False
        Me.GridofGnk_Rn007.Aec_Img_Click_Flg = True
        Me.GridofGnk_Rn007.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Rn007.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Rn007.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Rn007.AEC_LineMenuFlag = False
        Me.GridofGnk_Rn007.AEC_LineNoFlag = False
        Me.GridofGnk_Rn007.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Rn007.AEC_RowCount = 0
        Me.GridofGnk_Rn007.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Rn007.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Rn007.AllowUserToAddRows = False
        Me.GridofGnk_Rn007.AllowUserToDeleteRows = False
        Me.GridofGnk_Rn007.AllowUserToResizeColumns = False
        Me.GridofGnk_Rn007.AllowUserToResizeRows = False
        Me.GridofGnk_Rn007.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle91.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle91.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle91.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle91.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle91.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle91.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn007.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle91
        Me.GridofGnk_Rn007.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle92.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle92.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle92.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle92.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle92.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle92.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Rn007.DefaultCellStyle = DataGridViewCellStyle92
        Me.GridofGnk_Rn007.Location = New System.Drawing.Point(149, 2)
        Me.GridofGnk_Rn007.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Rn007.Name = "GridofGnk_Rn007"
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle93.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle93.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle93.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle93.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle93.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle93.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Rn007.RowHeadersDefaultCellStyle = DataGridViewCellStyle93
        Me.GridofGnk_Rn007.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Rn007.RowTemplate.Height = 18
        Me.GridofGnk_Rn007.ShowCellToolTips = False
        Me.GridofGnk_Rn007.Size = New System.Drawing.Size(161, 103)
        Me.GridofGnk_Rn007.StandardTab = True
        Me.GridofGnk_Rn007.TabIndex = 168
        '
        'Panel65
        '
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Controls.Add(Me.Label109)
        Me.Panel65.Controls.Add(Me.Label110)
        Me.Panel65.Controls.Add(Me.Label125)
        Me.Panel65.Controls.Add(Me.Label126)
        Me.Panel65.Controls.Add(Me.Label127)
        Me.Panel65.Location = New System.Drawing.Point(2, 84)
        Me.Panel65.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(148, 21)
        Me.Panel65.TabIndex = 178
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(118, 8)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(7, 11)
        Me.Label109.TabIndex = 166
        Me.Label109.Text = "b"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(78, 8)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(20, 11)
        Me.Label110.TabIndex = 159
        Me.Label110.Text = "crd"
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(42, 8)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(14, 11)
        Me.Label125.TabIndex = 158
        Me.Label125.Text = "rd"
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(13, 8)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(7, 11)
        Me.Label126.TabIndex = 157
        Me.Label126.Text = "i"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(0, 1)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(136, 15)
        Me.Label127.TabIndex = 3
        Me.Label127.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel66
        '
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Controls.Add(Me.Label128)
        Me.Panel66.Controls.Add(Me.Label129)
        Me.Panel66.Location = New System.Drawing.Point(2, 64)
        Me.Panel66.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(148, 21)
        Me.Panel66.TabIndex = 177
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(118, 8)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(27, 11)
        Me.Label128.TabIndex = 157
        Me.Label128.Text = "crd"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(15, 2)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(107, 15)
        Me.Label129.TabIndex = 3
        Me.Label129.Text = "設計疲労強度 f"
        '
        'Panel73
        '
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel73.Controls.Add(Me.Label130)
        Me.Panel73.Controls.Add(Me.Label131)
        Me.Panel73.Controls.Add(Me.Label132)
        Me.Panel73.Controls.Add(Me.Label133)
        Me.Panel73.Controls.Add(Me.Label134)
        Me.Panel73.Location = New System.Drawing.Point(2, 44)
        Me.Panel73.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(148, 21)
        Me.Panel73.TabIndex = 176
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(118, 8)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(7, 11)
        Me.Label130.TabIndex = 166
        Me.Label130.Text = "b"
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(78, 8)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(20, 11)
        Me.Label131.TabIndex = 159
        Me.Label131.Text = "srd"
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(42, 8)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(14, 11)
        Me.Label132.TabIndex = 158
        Me.Label132.Text = "rd"
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(13, 8)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(7, 11)
        Me.Label133.TabIndex = 157
        Me.Label133.Text = "i"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(0, 1)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(136, 15)
        Me.Label134.TabIndex = 3
        Me.Label134.Text = "γ ・σ   /(f    /γ )"
        '
        'Panel74
        '
        Me.Panel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel74.Controls.Add(Me.Label135)
        Me.Panel74.Controls.Add(Me.Label136)
        Me.Panel74.Location = New System.Drawing.Point(2, 24)
        Me.Panel74.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(148, 21)
        Me.Panel74.TabIndex = 175
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(118, 8)
    End Sub

#End Region
End Class

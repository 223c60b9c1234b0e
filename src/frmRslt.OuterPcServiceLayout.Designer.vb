Option Explicit On

Imports System.Math
Imports AS_MSGBOX

Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

#Region "プロシージャー"

#Region "プロシージャー・フォーム"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim DataGridViewCellStyle453 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle454 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle455 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle456 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle457 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle458 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle459 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle460 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle461 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle462 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle463 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle464 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle465 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle466 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle467 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle468 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle469 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle470 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle471 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle472 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle473 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel194.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel194.Name = "Panel194"
        Me.Panel194.Size = New System.Drawing.Size(374, 107)
        Me.Panel194.TabIndex = 165
        '
        'GridofGnk_Sk004
        '
        Me.GridofGnk_Sk004.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk004.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk004.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk004.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk004.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk004.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk004.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk004.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk004.AEC_EnterFlg = False
        Me.GridofGnk_Sk004.AEC_GridName = ""
        Me.GridofGnk_Sk004.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk004.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk004.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk004.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk004.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk004.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk004.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk004.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk004.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk004.AEC_LineNoFlag = False
        Me.GridofGnk_Sk004.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk004.AEC_RowCount = 0
        Me.GridofGnk_Sk004.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk004.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk004.AllowUserToAddRows = False
        Me.GridofGnk_Sk004.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk004.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk004.AllowUserToResizeRows = False
        Me.GridofGnk_Sk004.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle453.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle453.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle453.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle453.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle453.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle453.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle453.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk004.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle453
        Me.GridofGnk_Sk004.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle454.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle454.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle454.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle454.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle454.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle454.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle454.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk004.DefaultCellStyle = DataGridViewCellStyle454
        Me.GridofGnk_Sk004.Location = New System.Drawing.Point(279, 64)
        Me.GridofGnk_Sk004.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk004.Name = "GridofGnk_Sk004"
        DataGridViewCellStyle455.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle455.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle455.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle455.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle455.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle455.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle455.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk004.RowHeadersDefaultCellStyle = DataGridViewCellStyle455
        Me.GridofGnk_Sk004.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk004.RowTemplate.Height = 18
        Me.GridofGnk_Sk004.ShowCellToolTips = False
        Me.GridofGnk_Sk004.Size = New System.Drawing.Size(81, 41)
        Me.GridofGnk_Sk004.StandardTab = True
        Me.GridofGnk_Sk004.TabIndex = 163
        '
        'Label1004
        '
        Me.Label1004.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1004.Location = New System.Drawing.Point(2, 2)
        Me.Label1004.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1004.Name = "Label1004"
        Me.Label1004.Size = New System.Drawing.Size(72, 103)
        Me.Label1004.TabIndex = 166
        Me.Label1004.Text = "永続荷重作用時"
        Me.Label1004.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label443
        '
        Me.Label443.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label443.Location = New System.Drawing.Point(131, 84)
        Me.Label443.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(149, 21)
        Me.Label443.TabIndex = 3
        Me.Label443.Text = "引張応力度限界値"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridofGnk_Sk003
        '
        Me.GridofGnk_Sk003.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk003.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk003.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk003.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk003.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk003.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk003.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk003.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk003.AEC_EnterFlg = False
        Me.GridofGnk_Sk003.AEC_GridName = ""
        Me.GridofGnk_Sk003.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk003.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk003.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk003.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk003.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk003.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk003.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk003.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk003.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk003.AEC_LineNoFlag = False
        Me.GridofGnk_Sk003.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk003.AEC_RowCount = 0
        Me.GridofGnk_Sk003.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk003.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk003.AllowUserToAddRows = False
        Me.GridofGnk_Sk003.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk003.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk003.AllowUserToResizeRows = False
        Me.GridofGnk_Sk003.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle456.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle456.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle456.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle456.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle456.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle456.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle456.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk003.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle456
        Me.GridofGnk_Sk003.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle457.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle457.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle457.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle457.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle457.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle457.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle457.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk003.DefaultCellStyle = DataGridViewCellStyle457
        Me.GridofGnk_Sk003.Location = New System.Drawing.Point(199, 2)
        Me.GridofGnk_Sk003.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk003.Name = "GridofGnk_Sk003"
        DataGridViewCellStyle458.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle458.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle458.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle458.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle458.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle458.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle458.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk003.RowHeadersDefaultCellStyle = DataGridViewCellStyle458
        Me.GridofGnk_Sk003.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk003.RowTemplate.Height = 18
        Me.GridofGnk_Sk003.ShowCellToolTips = False
        Me.GridofGnk_Sk003.Size = New System.Drawing.Size(161, 63)
        Me.GridofGnk_Sk003.StandardTab = True
        Me.GridofGnk_Sk003.TabIndex = 163
        '
        'Label444
        '
        Me.Label444.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label444.Location = New System.Drawing.Point(131, 64)
        Me.Label444.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(149, 21)
        Me.Label444.TabIndex = 3
        Me.Label444.Text = "各増分の合計"
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label427
        '
        Me.Label427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label427.Location = New System.Drawing.Point(73, 24)
        Me.Label427.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(128, 21)
        Me.Label427.TabIndex = 3
        Me.Label427.Text = "各自重の合計"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label426
        '
        Me.Label426.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label426.Location = New System.Drawing.Point(73, 44)
        Me.Label426.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(128, 21)
        Me.Label426.TabIndex = 3
        Me.Label426.Text = "0.4・f'ck/γc"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel199
        '
        Me.Panel199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel199.Controls.Add(Me.Label431)
        Me.Panel199.Location = New System.Drawing.Point(73, 2)
        Me.Panel199.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel199.Name = "Panel199"
        Me.Panel199.Size = New System.Drawing.Size(128, 23)
        Me.Panel199.TabIndex = 156
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Location = New System.Drawing.Point(11, 4)
        Me.Label431.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(70, 15)
        Me.Label431.TabIndex = 3
        Me.Label431.Text = "コンクリート"
        '
        'Label448
        '
        Me.Label448.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label448.Location = New System.Drawing.Point(73, 64)
        Me.Label448.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(59, 41)
        Me.Label448.TabIndex = 3
        Me.Label448.Text = "PC鋼材"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel200
        '
        Me.Panel200.Controls.Add(Me.GridofGnk_Sk007)
        Me.Panel200.Controls.Add(Me.Label433)
        Me.Panel200.Controls.Add(Me.Label435)
        Me.Panel200.Controls.Add(Me.Panel205)
        Me.Panel200.Controls.Add(Me.Label437)
        Me.Panel200.Location = New System.Drawing.Point(386, 23)
        Me.Panel200.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel200.Name = "Panel200"
        Me.Panel200.Size = New System.Drawing.Size(204, 91)
        Me.Panel200.TabIndex = 166
        '
        'GridofGnk_Sk007
        '
        Me.GridofGnk_Sk007.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk007.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk007.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk007.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk007.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk007.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk007.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk007.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk007.AEC_EnterFlg = False
        Me.GridofGnk_Sk007.AEC_GridName = ""
        Me.GridofGnk_Sk007.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk007.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk007.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk007.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk007.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk007.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk007.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk007.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk007.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk007.AEC_LineNoFlag = False
        Me.GridofGnk_Sk007.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk007.AEC_RowCount = 0
        Me.GridofGnk_Sk007.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk007.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk007.AllowUserToAddRows = False
        Me.GridofGnk_Sk007.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk007.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk007.AllowUserToResizeRows = False
        Me.GridofGnk_Sk007.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle459.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle459.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle459.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle459.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle459.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle459.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle459.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk007.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle459
        Me.GridofGnk_Sk007.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle460.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle460.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle460.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle460.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle460.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle460.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle460.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk007.DefaultCellStyle = DataGridViewCellStyle460
        Me.GridofGnk_Sk007.Location = New System.Drawing.Point(121, 24)
        Me.GridofGnk_Sk007.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk007.Name = "GridofGnk_Sk007"
        DataGridViewCellStyle461.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle461.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle461.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle461.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle461.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle461.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle461.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk007.RowHeadersDefaultCellStyle = DataGridViewCellStyle461
        Me.GridofGnk_Sk007.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk007.RowTemplate.Height = 18
        Me.GridofGnk_Sk007.ShowCellToolTips = False
        Me.GridofGnk_Sk007.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Sk007.StandardTab = True
        Me.GridofGnk_Sk007.TabIndex = 165
        '
        'Label433
        '
        Me.Label433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label433.Location = New System.Drawing.Point(2, 64)
        Me.Label433.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(120, 21)
        Me.Label433.TabIndex = 3
        Me.Label433.Text = "限界値"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label435
        '
        Me.Label435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label435.Location = New System.Drawing.Point(2, 44)
        Me.Label435.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(120, 21)
        Me.Label435.TabIndex = 3
        Me.Label435.Text = "斜め引張応力度"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel205
        '
        Me.Panel205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel205.Controls.Add(Me.Label441)
        Me.Panel205.Location = New System.Drawing.Point(2, 2)
        Me.Panel205.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel205.Name = "Panel205"
        Me.Panel205.Size = New System.Drawing.Size(200, 23)
        Me.Panel205.TabIndex = 160
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Location = New System.Drawing.Point(7, 4)
        Me.Label441.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(128, 15)
        Me.Label441.TabIndex = 3
        Me.Label441.Text = "せん断に対する検討"
        '
        'Label437
        '
        Me.Label437.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label437.Location = New System.Drawing.Point(2, 24)
        Me.Label437.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(120, 21)
        Me.Label437.TabIndex = 3
        Me.Label437.Text = "せん断応力度"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel212
        '
        Me.Panel212.Controls.Add(Me.GridofGnk_Sk006)
        Me.Panel212.Controls.Add(Me.GridofGnk_Sk005)
        Me.Panel212.Controls.Add(Me.Label1003)
        Me.Panel212.Controls.Add(Me.Label1002)
        Me.Panel212.Controls.Add(Me.Label1001)
        Me.Panel212.Controls.Add(Me.Label449)
        Me.Panel212.Controls.Add(Me.Label450)
        Me.Panel212.Controls.Add(Me.Label451)
        Me.Panel212.Controls.Add(Me.Panel217)
        Me.Panel212.Location = New System.Drawing.Point(4, 123)
        Me.Panel212.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel212.Name = "Panel212"
        Me.Panel212.Size = New System.Drawing.Size(561, 108)
        Me.Panel212.TabIndex = 165
        '
        'GridofGnk_Sk006
        '
        Me.GridofGnk_Sk006.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk006.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk006.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk006.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk006.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk006.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk006.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk006.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk006.AEC_EnterFlg = False
        Me.GridofGnk_Sk006.AEC_GridName = ""
        Me.GridofGnk_Sk006.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk006.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk006.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk006.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk006.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk006.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk006.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk006.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk006.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk006.AEC_LineNoFlag = False
        Me.GridofGnk_Sk006.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk006.AEC_RowCount = 0
        Me.GridofGnk_Sk006.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk006.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk006.AllowUserToAddRows = False
        Me.GridofGnk_Sk006.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk006.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk006.AllowUserToResizeRows = False
        Me.GridofGnk_Sk006.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle462.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle462.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle462.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle462.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle462.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle462.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle462.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk006.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle462
        Me.GridofGnk_Sk006.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle463.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle463.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle463.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle463.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle463.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle463.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle463.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk006.DefaultCellStyle = DataGridViewCellStyle463
        Me.GridofGnk_Sk006.Location = New System.Drawing.Point(360, 22)
        Me.GridofGnk_Sk006.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk006.Name = "GridofGnk_Sk006"
        DataGridViewCellStyle464.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle464.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle464.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle464.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle464.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle464.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle464.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk006.RowHeadersDefaultCellStyle = DataGridViewCellStyle464
        Me.GridofGnk_Sk006.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk006.RowTemplate.Height = 18
        Me.GridofGnk_Sk006.ShowCellToolTips = False
        Me.GridofGnk_Sk006.Size = New System.Drawing.Size(161, 83)
        Me.GridofGnk_Sk006.StandardTab = True
        Me.GridofGnk_Sk006.TabIndex = 163
        '
        'GridofGnk_Sk005
        '
        Me.GridofGnk_Sk005.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk005.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk005.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk005.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk005.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk005.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk005.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk005.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk005.AEC_EnterFlg = False
        Me.GridofGnk_Sk005.AEC_GridName = ""
        Me.GridofGnk_Sk005.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk005.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk005.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk005.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk005.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk005.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk005.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk005.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk005.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk005.AEC_LineNoFlag = False
        Me.GridofGnk_Sk005.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk005.AEC_RowCount = 0
        Me.GridofGnk_Sk005.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk005.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk005.AllowUserToAddRows = False
        Me.GridofGnk_Sk005.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk005.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk005.AllowUserToResizeRows = False
        Me.GridofGnk_Sk005.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle465.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle465.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle465.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle465.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle465.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle465.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle465.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk005.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle465
        Me.GridofGnk_Sk005.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle466.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle466.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle466.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle466.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle466.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle466.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle466.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk005.DefaultCellStyle = DataGridViewCellStyle466
        Me.GridofGnk_Sk005.Location = New System.Drawing.Point(200, 22)
        Me.GridofGnk_Sk005.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk005.Name = "GridofGnk_Sk005"
        DataGridViewCellStyle467.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle467.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle467.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle467.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle467.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle467.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle467.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk005.RowHeadersDefaultCellStyle = DataGridViewCellStyle467
        Me.GridofGnk_Sk005.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk005.RowTemplate.Height = 18
        Me.GridofGnk_Sk005.ShowCellToolTips = False
        Me.GridofGnk_Sk005.Size = New System.Drawing.Size(161, 83)
        Me.GridofGnk_Sk005.StandardTab = True
        Me.GridofGnk_Sk005.TabIndex = 163
        '
        'Label1003
        '
        Me.Label1003.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1003.Location = New System.Drawing.Point(2, 2)
        Me.Label1003.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1003.Name = "Label1003"
        Me.Label1003.Size = New System.Drawing.Size(72, 103)
        Me.Label1003.TabIndex = 165
        Me.Label1003.Text = "変動荷重作用時"
        Me.Label1003.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1002
        '
        Me.Label1002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1002.Location = New System.Drawing.Point(360, 2)
        Me.Label1002.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1002.Name = "Label1002"
        Me.Label1002.Size = New System.Drawing.Size(161, 21)
        Me.Label1002.TabIndex = 164
        Me.Label1002.Text = "M-"
        Me.Label1002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1001
        '
        Me.Label1001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1001.Location = New System.Drawing.Point(200, 2)
        Me.Label1001.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1001.Name = "Label1001"
        Me.Label1001.Size = New System.Drawing.Size(161, 21)
        Me.Label1001.TabIndex = 3
        Me.Label1001.Text = "M+"
        Me.Label1001.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label449
        '
        Me.Label449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label449.Location = New System.Drawing.Point(73, 84)
        Me.Label449.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(128, 21)
        Me.Label449.TabIndex = 3
        Me.Label449.Text = "曲げ応力度の合計"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label450
        '
        Me.Label450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label450.Location = New System.Drawing.Point(73, 64)
        Me.Label450.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(128, 21)
        Me.Label450.TabIndex = 3
        Me.Label450.Text = "変動荷重の合計"
        Me.Label450.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label451
        '
        Me.Label451.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label451.Location = New System.Drawing.Point(73, 44)
        Me.Label451.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(128, 21)
        Me.Label451.TabIndex = 3
        Me.Label451.Text = "永久荷重の合計"
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel217
        '
        Me.Panel217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel217.Controls.Add(Me.Label455)
        Me.Panel217.Location = New System.Drawing.Point(73, 2)
        Me.Panel217.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel217.Name = "Panel217"
        Me.Panel217.Size = New System.Drawing.Size(128, 43)
        Me.Panel217.TabIndex = 156
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Location = New System.Drawing.Point(11, 4)
        Me.Label455.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(70, 15)
        Me.Label455.TabIndex = 3
        Me.Label455.Text = "コンクリート"
        '
        'Gpb_gm202
        '
        Me.Gpb_gm202.Controls.Add(Me.Panel181)
        Me.Gpb_gm202.Controls.Add(Me.Pnl_Cl020)
        Me.Gpb_gm202.Controls.Add(Me.Panel210)
        Me.Gpb_gm202.Location = New System.Drawing.Point(326, 243)
        Me.Gpb_gm202.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm202.Name = "Gpb_gm202"
        Me.Gpb_gm202.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm202.Size = New System.Drawing.Size(605, 320)
        Me.Gpb_gm202.TabIndex = 180
        Me.Gpb_gm202.TabStop = False
        Me.Gpb_gm202.Text = "性能の経時変化の検討"
        '
        'Panel181
        '
        Me.Panel181.Controls.Add(Me.GridofGnk_Sk009)
        Me.Panel181.Controls.Add(Me.Panel182)
        Me.Panel181.Controls.Add(Me.Panel195)
        Me.Panel181.Controls.Add(Me.Panel198)
        Me.Panel181.Controls.Add(Me.Panel204)
        Me.Panel181.Controls.Add(Me.Lbl_Hr020)
        Me.Panel181.Controls.Add(Me.Lbl_Cn020)
        Me.Panel181.Location = New System.Drawing.Point(2, 105)
        Me.Panel181.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel181.Name = "Panel181"
        Me.Panel181.Size = New System.Drawing.Size(211, 129)
        Me.Panel181.TabIndex = 175
        '
        'GridofGnk_Sk009
        '
        Me.GridofGnk_Sk009.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk009.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk009.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk009.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk009.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk009.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk009.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk009.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk009.AEC_EnterFlg = False
        Me.GridofGnk_Sk009.AEC_GridName = ""
        Me.GridofGnk_Sk009.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk009.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk009.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk009.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk009.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk009.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk009.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk009.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk009.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk009.AEC_LineNoFlag = False
        Me.GridofGnk_Sk009.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk009.AEC_RowCount = 0
        Me.GridofGnk_Sk009.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk009.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk009.AllowUserToAddRows = False
        Me.GridofGnk_Sk009.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk009.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk009.AllowUserToResizeRows = False
        Me.GridofGnk_Sk009.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle468.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle468.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle468.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle468.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle468.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle468.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle468.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk009.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle468
        Me.GridofGnk_Sk009.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle469.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle469.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle469.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle469.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle469.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle469.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle469.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk009.DefaultCellStyle = DataGridViewCellStyle469
        Me.GridofGnk_Sk009.Location = New System.Drawing.Point(128, 24)
        Me.GridofGnk_Sk009.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk009.Name = "GridofGnk_Sk009"
        DataGridViewCellStyle470.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle470.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle470.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle470.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle470.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle470.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle470.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk009.RowHeadersDefaultCellStyle = DataGridViewCellStyle470
        Me.GridofGnk_Sk009.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk009.RowTemplate.Height = 18
        Me.GridofGnk_Sk009.ShowCellToolTips = False
        Me.GridofGnk_Sk009.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Sk009.StandardTab = True
        Me.GridofGnk_Sk009.TabIndex = 181
        '
        'Panel182
        '
        Me.Panel182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel182.Controls.Add(Me.Label394)
        Me.Panel182.Controls.Add(Me.Label395)
        Me.Panel182.Location = New System.Drawing.Point(2, 24)
        Me.Panel182.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel182.Name = "Panel182"
        Me.Panel182.Size = New System.Drawing.Size(127, 21)
        Me.Panel182.TabIndex = 186
        '
        'Label394
        '
        Me.Label394.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label394.Location = New System.Drawing.Point(62, 8)
        Me.Label394.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(12, 11)
        Me.Label394.TabIndex = 157
        Me.Label394.Text = "d"
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Location = New System.Drawing.Point(50, 1)
        Me.Label395.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(17, 15)
        Me.Label395.TabIndex = 3
        Me.Label395.Text = "C"
        '
        'Panel195
        '
        Me.Panel195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel195.Controls.Add(Me.Label396)
        Me.Panel195.Controls.Add(Me.Label425)
        Me.Panel195.Location = New System.Drawing.Point(2, 44)
        Me.Panel195.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel195.Name = "Panel195"
        Me.Panel195.Size = New System.Drawing.Size(127, 21)
        Me.Panel195.TabIndex = 187
        '
        'Label396
        '
        Me.Label396.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label396.Location = New System.Drawing.Point(62, 8)
        Me.Label396.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(23, 11)
        Me.Label396.TabIndex = 157
        Me.Label396.Text = "lim"
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Location = New System.Drawing.Point(50, 1)
        Me.Label425.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(17, 15)
        Me.Label425.TabIndex = 3
        Me.Label425.Text = "C"
        '
        'Panel198
        '
        Me.Panel198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel198.Controls.Add(Me.Label428)
        Me.Panel198.Controls.Add(Me.Label429)
        Me.Panel198.Controls.Add(Me.Label430)
        Me.Panel198.Location = New System.Drawing.Point(2, 64)
        Me.Panel198.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel198.Name = "Panel198"
        Me.Panel198.Size = New System.Drawing.Size(127, 21)
        Me.Panel198.TabIndex = 188
        '
        'Label428
        '
        Me.Label428.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label428.Location = New System.Drawing.Point(78, 8)
        Me.Label428.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(23, 11)
        Me.Label428.TabIndex = 161
        Me.Label428.Text = "lim"
        '
        'Label429
        '
        Me.Label429.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label429.Location = New System.Drawing.Point(45, 8)
        Me.Label429.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(7, 11)
        Me.Label429.TabIndex = 159
        Me.Label429.Text = "d"
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Location = New System.Drawing.Point(33, 1)
        Me.Label430.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(50, 15)
        Me.Label430.TabIndex = 158
        Me.Label430.Text = "C  / C"
        '
        'Panel204
        '
        Me.Panel204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel204.Controls.Add(Me.Label432)
        Me.Panel204.Location = New System.Drawing.Point(2, 2)
        Me.Panel204.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel204.Name = "Panel204"
        Me.Panel204.Size = New System.Drawing.Size(207, 23)
        Me.Panel204.TabIndex = 185
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Location = New System.Drawing.Point(7, 2)
        Me.Label432.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(127, 15)
        Me.Label432.TabIndex = 3
        Me.Label432.Text = "塩化物イオンの検討"
        '
        'Lbl_Hr020
        '
        Me.Lbl_Hr020.AutoSize = True
        Me.Lbl_Hr020.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Hr020.Location = New System.Drawing.Point(139, 106)
        Me.Lbl_Hr020.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Hr020.Name = "Lbl_Hr020"
        Me.Lbl_Hr020.Size = New System.Drawing.Size(64, 15)
        Me.Lbl_Hr020.TabIndex = 180
        Me.Lbl_Hr020.Text = "77.7年後"
        '
        'Lbl_Cn020
        '
        Me.Lbl_Cn020.AutoSize = True
        Me.Lbl_Cn020.Location = New System.Drawing.Point(2, 89)
        Me.Lbl_Cn020.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Cn020.Name = "Lbl_Cn020"
        Me.Lbl_Cn020.Size = New System.Drawing.Size(207, 15)
        Me.Lbl_Cn020.TabIndex = 179
        Me.Lbl_Cn020.Text = "鉄筋の腐食限界濃度発生時期："
        '
        'Pnl_Cl020
        '
        Me.Pnl_Cl020.Controls.Add(Me.Label434)
        Me.Pnl_Cl020.Controls.Add(Me.Label436)
        Me.Pnl_Cl020.Controls.Add(Me.Label438)
        Me.Pnl_Cl020.Controls.Add(Me.Label439)
        Me.Pnl_Cl020.Controls.Add(Me.Pic_Hr020)
        Me.Pnl_Cl020.Location = New System.Drawing.Point(214, 10)
        Me.Pnl_Cl020.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_Cl020.Name = "Pnl_Cl020"
        Me.Pnl_Cl020.Size = New System.Drawing.Size(387, 306)
        Me.Pnl_Cl020.TabIndex = 168
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Location = New System.Drawing.Point(167, 289)
        Me.Label434.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(98, 15)
        Me.Label434.TabIndex = 178
        Me.Label434.Text = "経過年数（年）"
        '
        'Label436
        '
        Me.Label436.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label436.Location = New System.Drawing.Point(41, 155)
        Me.Label436.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(8, 9)
        Me.Label436.TabIndex = 177
        Me.Label436.Text = "3"
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Location = New System.Drawing.Point(1, 159)
        Me.Label438.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(55, 15)
        Me.Label438.TabIndex = 176
        Me.Label438.Text = "(kg/m )"
        '
        'Label439
        '
        Me.Label439.Location = New System.Drawing.Point(23, 11)
        Me.Label439.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(19, 132)
        Me.Label439.TabIndex = 169
        Me.Label439.Text = "塩化物イオン濃度"
        Me.Label439.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pic_Hr020
        '
        Me.Pic_Hr020.BackColor = System.Drawing.Color.Black
        Me.Pic_Hr020.Location = New System.Drawing.Point(56, 5)
        Me.Pic_Hr020.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_Hr020.Name = "Pic_Hr020"
        Me.Pic_Hr020.Size = New System.Drawing.Size(328, 280)
        Me.Pic_Hr020.TabIndex = 175
        Me.Pic_Hr020.TabStop = False
        '
        'Panel210
        '
        Me.Panel210.Controls.Add(Me.GridofGnk_Sk008)
        Me.Panel210.Controls.Add(Me.Panel216)
        Me.Panel210.Controls.Add(Me.Panel221)
        Me.Panel210.Controls.Add(Me.Panel222)
        Me.Panel210.Controls.Add(Me.Panel224)
        Me.Panel210.Location = New System.Drawing.Point(2, 16)
        Me.Panel210.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel210.Name = "Panel210"
        Me.Panel210.Size = New System.Drawing.Size(211, 90)
        Me.Panel210.TabIndex = 167
        '
        'GridofGnk_Sk008
        '
        Me.GridofGnk_Sk008.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk008.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk008.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk008.AEC_Cell_MIN_Value = 0
        Me.GridofGnk_Sk008.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk_Sk008.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk_Sk008.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk_Sk008.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk_Sk008.AEC_EnterFlg = False
        Me.GridofGnk_Sk008.AEC_GridName = ""
        Me.GridofGnk_Sk008.AEC_Gyo_CFlg = False
        Me.GridofGnk_Sk008.AEC_Gyo_Nmax = 0
        Me.GridofGnk_Sk008.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk_Sk008.AEC_HelpMsgFlag = False
        Me.GridofGnk_Sk008.Aec_Img_Click_Flg = True
        Me.GridofGnk_Sk008.AEC_Img_Enb_Change = 0
        Me.GridofGnk_Sk008.AEC_KeyCmdDelFlg = False
        Me.GridofGnk_Sk008.AEC_LeaveEv_Flg = 0
        Me.GridofGnk_Sk008.AEC_LineMenuFlag = False
        Me.GridofGnk_Sk008.AEC_LineNoFlag = False
        Me.GridofGnk_Sk008.AEC_ReadOnly_Flg = False
        Me.GridofGnk_Sk008.AEC_RowCount = 0
        Me.GridofGnk_Sk008.AEC_SelectCellColor_Flg = False
        Me.GridofGnk_Sk008.AEC_Txt_Enb_Change = 0
        Me.GridofGnk_Sk008.AllowUserToAddRows = False
        Me.GridofGnk_Sk008.AllowUserToDeleteRows = False
        Me.GridofGnk_Sk008.AllowUserToResizeColumns = False
        Me.GridofGnk_Sk008.AllowUserToResizeRows = False
        Me.GridofGnk_Sk008.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle471.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle471.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle471.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle471.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle471.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle471.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle471.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk008.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle471
        Me.GridofGnk_Sk008.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle472.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle472.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle472.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle472.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle472.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle472.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle472.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk_Sk008.DefaultCellStyle = DataGridViewCellStyle472
        Me.GridofGnk_Sk008.Location = New System.Drawing.Point(128, 24)
        Me.GridofGnk_Sk008.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk_Sk008.Name = "GridofGnk_Sk008"
        DataGridViewCellStyle473.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle473.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle473.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle473.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle473.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle473.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle473.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk_Sk008.RowHeadersDefaultCellStyle = DataGridViewCellStyle473
        Me.GridofGnk_Sk008.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk_Sk008.RowTemplate.Height = 18
        Me.GridofGnk_Sk008.ShowCellToolTips = False
        Me.GridofGnk_Sk008.Size = New System.Drawing.Size(81, 61)
        Me.GridofGnk_Sk008.StandardTab = True
        Me.GridofGnk_Sk008.TabIndex = 167
        '
        'Panel216
        '
        Me.Panel216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel216.Controls.Add(Me.Label440)
        Me.Panel216.Controls.Add(Me.Label442)
        Me.Panel216.Controls.Add(Me.Label445)
        Me.Panel216.Location = New System.Drawing.Point(2, 64)
        Me.Panel216.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel216.Name = "Panel216"
        Me.Panel216.Size = New System.Drawing.Size(127, 21)
        Me.Panel216.TabIndex = 174
        '
        'Label440
        '
        Me.Label440.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label440.Location = New System.Drawing.Point(72, 8)
        Me.Label440.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(23, 11)
        Me.Label440.TabIndex = 161
        Me.Label440.Text = "lim"
        '
        'Label442
        '
        Me.Label442.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label442.Location = New System.Drawing.Point(42, 8)
        Me.Label442.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(7, 11)
        Me.Label442.TabIndex = 159
        Me.Label442.Text = "d"
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Location = New System.Drawing.Point(33, 1)
        Me.Label445.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(44, 15)
        Me.Label445.TabIndex = 158
        Me.Label445.Text = "y  / y"
        '
        'Panel221
        '
        Me.Panel221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel221.Controls.Add(Me.Label446)
        Me.Panel221.Controls.Add(Me.Label447)
        Me.Panel221.Location = New System.Drawing.Point(2, 44)
        Me.Panel221.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel221.Name = "Panel221"
        Me.Panel221.Size = New System.Drawing.Size(127, 21)
        Me.Panel221.TabIndex = 173
        '
        'Label446
        '
        Me.Label446.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label446.Location = New System.Drawing.Point(59, 8)
        Me.Label446.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(23, 11)
        Me.Label446.TabIndex = 157
        Me.Label446.Text = "lim"
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Location = New System.Drawing.Point(50, 1)
        Me.Label447.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(14, 15)
        Me.Label447.TabIndex = 3
        Me.Label447.Text = "y"
        '
        'Panel222
        '
        Me.Panel222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel222.Controls.Add(Me.Label452)
        Me.Panel222.Controls.Add(Me.Label453)
        Me.Panel222.Location = New System.Drawing.Point(2, 24)
        Me.Panel222.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel222.Name = "Panel222"
        Me.Panel222.Size = New System.Drawing.Size(127, 21)
        Me.Panel222.TabIndex = 172
        '
        'Label452
        '
        Me.Label452.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label452.Location = New System.Drawing.Point(59, 8)
        Me.Label452.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(23, 11)
        Me.Label452.TabIndex = 157
        Me.Label452.Text = "d"
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Location = New System.Drawing.Point(50, 1)
        Me.Label453.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(14, 15)
        Me.Label453.TabIndex = 3
        Me.Label453.Text = "y"
        '
        'Panel224
        '
        Me.Panel224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel224.Controls.Add(Me.Label454)
        Me.Panel224.Location = New System.Drawing.Point(2, 2)
        Me.Panel224.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel224.Name = "Panel224"
        Me.Panel224.Size = New System.Drawing.Size(207, 23)
        Me.Panel224.TabIndex = 171
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Location = New System.Drawing.Point(32, 3)
        Me.Label454.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(94, 15)
        Me.Label454.TabIndex = 3
        Me.Label454.Text = "中性化の検討"
        '
        'Gpb_gm203
        '
        Me.Gpb_gm203.Controls.Add(Me.Panel218)
        Me.Gpb_gm203.Location = New System.Drawing.Point(3, 457)
        Me.Gpb_gm203.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm203.Name = "Gpb_gm203"
        Me.Gpb_gm203.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm203.Size = New System.Drawing.Size(318, 90)
        Me.Gpb_gm203.TabIndex = 179
        Me.Gpb_gm203.TabStop = False
        Me.Gpb_gm203.Text = "疲労限界状態の検討"
        '
        'Panel218
        '
        Me.Panel218.Controls.Add(Me.GridofGnk_Sk010)
        Me.Panel218.Controls.Add(Me.Panel219)
        Me.Panel218.Controls.Add(Me.Panel220)
        Me.Panel218.Controls.Add(Me.Panel223)
        Me.Panel218.Location = New System.Drawing.Point(3, 16)
        Me.Panel218.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel218.Name = "Panel218"
        Me.Panel218.Size = New System.Drawing.Size(312, 70)
        Me.Panel218.TabIndex = 169
        '
        'GridofGnk_Sk010
        '
        Me.GridofGnk_Sk010.AEC_Cell_Col_Flg = True
        Me.GridofGnk_Sk010.AEC_Cell_EditFlg = True
        Me.GridofGnk_Sk010.AEC_Cell_MAX_Value = 0
        Me.GridofGnk_Sk010.AEC_Cell_MIN_Value = 0
    End Sub


#End Region

#End Region

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHoroList
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHoroList))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Pic_gm = New System.Windows.Forms.PictureBox()
        Me.Bt_OK = New System.Windows.Forms.Button()
        Me.Bt_Cancel = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Chk_gm0200 = New System.Windows.Forms.CheckBox()
        Me.GridofHoroSunChk1 = New AEC_GRID()
        Me.GridofHoroSunChk0 = New AEC_GRID()
        Me.GridofPCKList = New AEC_GRID()
        Me.GridofHoroSunpo = New AEC_GRID()
        Me.Btn_gm00 = New System.Windows.Forms.Button()
        Me.Cmb_gm00 = New System.Windows.Forms.ComboBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Cmb_gm01 = New System.Windows.Forms.ComboBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Pnl_gm00 = New System.Windows.Forms.Panel()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.Pic_gm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.GridofHoroSunChk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofHoroSunChk0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofPCKList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofHoroSunpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_gm00.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 503)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(869, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'Pic_gm
        '
        Me.Pic_gm.BackColor = System.Drawing.Color.Black
        Me.Pic_gm.Location = New System.Drawing.Point(455, 4)
        Me.Pic_gm.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm.Name = "Pic_gm"
        Me.Pic_gm.Size = New System.Drawing.Size(408, 438)
        Me.Pic_gm.TabIndex = 12
        Me.Pic_gm.TabStop = False
        '
        'Bt_OK
        '
        Me.Bt_OK.Location = New System.Drawing.Point(624, 470)
        Me.Bt_OK.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_OK.Name = "Bt_OK"
        Me.Bt_OK.Size = New System.Drawing.Size(120, 30)
        Me.Bt_OK.TabIndex = 7
        Me.Bt_OK.Text = "OK"
        Me.Bt_OK.UseVisualStyleBackColor = True
        '
        'Bt_Cancel
        '
        Me.Bt_Cancel.Location = New System.Drawing.Point(744, 470)
        Me.Bt_Cancel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Cancel.Name = "Bt_Cancel"
        Me.Bt_Cancel.Size = New System.Drawing.Size(120, 30)
        Me.Bt_Cancel.TabIndex = 8
        Me.Bt_Cancel.Text = "キャンセル"
        Me.Bt_Cancel.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(98, 4)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(353, 22)
        Me.TextBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 15)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "ホロー桁名称"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(0, 4)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(271, 15)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "※PC鋼材換算断面はホロー桁のヤング係数"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(292, 5)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 18)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "33.000"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(339, 5)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 18)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "kN/mm²"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(399, 5)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 15)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "を用いて算定しております"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(222, 444)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(641, 24)
        Me.Panel1.TabIndex = 24
        '
        'Chk_gm0200
        '
        Me.Chk_gm0200.AutoSize = True
        Me.Chk_gm0200.Location = New System.Drawing.Point(225, 413)
        Me.Chk_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0200.Name = "Chk_gm0200"
        Me.Chk_gm0200.Size = New System.Drawing.Size(128, 19)
        Me.Chk_gm0200.TabIndex = 5
        Me.Chk_gm0200.Text = "桁長の入力判定"
        Me.Chk_gm0200.UseVisualStyleBackColor = True
        '
        'GridofHoroSunChk1
        '
        Me.GridofHoroSunChk1.AEC_Cell_Col_Flg = True
        Me.GridofHoroSunChk1.AEC_Cell_EditFlg = True
        Me.GridofHoroSunChk1.AEC_Cell_MAX_Value = 0.0R
        Me.GridofHoroSunChk1.AEC_Cell_MIN_Value = 0.0R
        Me.GridofHoroSunChk1.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofHoroSunChk1.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofHoroSunChk1.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofHoroSunChk1.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofHoroSunChk1.AEC_EnterFlg = False
        Me.GridofHoroSunChk1.AEC_GridName = ""
        Me.GridofHoroSunChk1.AEC_Gyo_CFlg = False
        Me.GridofHoroSunChk1.AEC_Gyo_Nmax = 0
        Me.GridofHoroSunChk1.AEC_HelpMsgCtl = Nothing
        Me.GridofHoroSunChk1.AEC_HelpMsgFlag = False
        Me.GridofHoroSunChk1.Aec_Img_Click_Flg = True
        Me.GridofHoroSunChk1.AEC_Img_Enb_Change = 0
        Me.GridofHoroSunChk1.AEC_KeyCmdDelFlg = False
        Me.GridofHoroSunChk1.AEC_LeaveEv_Flg = 0
        Me.GridofHoroSunChk1.AEC_LineMenuFlag = False
        Me.GridofHoroSunChk1.AEC_LineNoFlag = False
        Me.GridofHoroSunChk1.AEC_ReadOnly_Flg = False
        Me.GridofHoroSunChk1.AEC_RowCount = 0
        Me.GridofHoroSunChk1.AEC_SelectCellColor_Flg = False
        Me.GridofHoroSunChk1.AEC_Txt_Enb_Change = 0
        Me.GridofHoroSunChk1.AllowUserToAddRows = False
        Me.GridofHoroSunChk1.AllowUserToDeleteRows = False
        Me.GridofHoroSunChk1.AllowUserToResizeColumns = False
        Me.GridofHoroSunChk1.AllowUserToResizeRows = False
        Me.GridofHoroSunChk1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoroSunChk1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofHoroSunChk1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofHoroSunChk1.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofHoroSunChk1.Location = New System.Drawing.Point(221, 140)
        Me.GridofHoroSunChk1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofHoroSunChk1.Name = "GridofHoroSunChk1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoroSunChk1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofHoroSunChk1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofHoroSunChk1.RowTemplate.Height = 18
        Me.GridofHoroSunChk1.ShowCellToolTips = False
        Me.GridofHoroSunChk1.Size = New System.Drawing.Size(213, 170)
        Me.GridofHoroSunChk1.TabIndex = 4
        '
        'GridofHoroSunChk0
        '
        Me.GridofHoroSunChk0.AEC_Cell_Col_Flg = True
        Me.GridofHoroSunChk0.AEC_Cell_EditFlg = True
        Me.GridofHoroSunChk0.AEC_Cell_MAX_Value = 0.0R
        Me.GridofHoroSunChk0.AEC_Cell_MIN_Value = 0.0R
        Me.GridofHoroSunChk0.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofHoroSunChk0.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofHoroSunChk0.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofHoroSunChk0.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofHoroSunChk0.AEC_EnterFlg = False
        Me.GridofHoroSunChk0.AEC_GridName = ""
        Me.GridofHoroSunChk0.AEC_Gyo_CFlg = False
        Me.GridofHoroSunChk0.AEC_Gyo_Nmax = 0
        Me.GridofHoroSunChk0.AEC_HelpMsgCtl = Nothing
        Me.GridofHoroSunChk0.AEC_HelpMsgFlag = False
        Me.GridofHoroSunChk0.Aec_Img_Click_Flg = True
        Me.GridofHoroSunChk0.AEC_Img_Enb_Change = 0
        Me.GridofHoroSunChk0.AEC_KeyCmdDelFlg = False
        Me.GridofHoroSunChk0.AEC_LeaveEv_Flg = 0
        Me.GridofHoroSunChk0.AEC_LineMenuFlag = False
        Me.GridofHoroSunChk0.AEC_LineNoFlag = False
        Me.GridofHoroSunChk0.AEC_ReadOnly_Flg = False
        Me.GridofHoroSunChk0.AEC_RowCount = 0
        Me.GridofHoroSunChk0.AEC_SelectCellColor_Flg = False
        Me.GridofHoroSunChk0.AEC_Txt_Enb_Change = 0
        Me.GridofHoroSunChk0.AllowUserToAddRows = False
        Me.GridofHoroSunChk0.AllowUserToDeleteRows = False
        Me.GridofHoroSunChk0.AllowUserToResizeColumns = False
        Me.GridofHoroSunChk0.AllowUserToResizeRows = False
        Me.GridofHoroSunChk0.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoroSunChk0.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofHoroSunChk0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofHoroSunChk0.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofHoroSunChk0.Location = New System.Drawing.Point(221, 31)
        Me.GridofHoroSunChk0.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofHoroSunChk0.Name = "GridofHoroSunChk0"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoroSunChk0.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofHoroSunChk0.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofHoroSunChk0.RowTemplate.Height = 18
        Me.GridofHoroSunChk0.ShowCellToolTips = False
        Me.GridofHoroSunChk0.Size = New System.Drawing.Size(213, 107)
        Me.GridofHoroSunChk0.TabIndex = 3
        '
        'GridofPCKList
        '
        Me.GridofPCKList.AEC_Cell_Col_Flg = True
        Me.GridofPCKList.AEC_Cell_EditFlg = True
        Me.GridofPCKList.AEC_Cell_MAX_Value = 0.0R
        Me.GridofPCKList.AEC_Cell_MIN_Value = 0.0R
        Me.GridofPCKList.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofPCKList.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofPCKList.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofPCKList.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofPCKList.AEC_EnterFlg = False
        Me.GridofPCKList.AEC_GridName = ""
        Me.GridofPCKList.AEC_Gyo_CFlg = False
        Me.GridofPCKList.AEC_Gyo_Nmax = 0
        Me.GridofPCKList.AEC_HelpMsgCtl = Nothing
        Me.GridofPCKList.AEC_HelpMsgFlag = False
        Me.GridofPCKList.Aec_Img_Click_Flg = True
        Me.GridofPCKList.AEC_Img_Enb_Change = 0
        Me.GridofPCKList.AEC_KeyCmdDelFlg = False
        Me.GridofPCKList.AEC_LeaveEv_Flg = 0
        Me.GridofPCKList.AEC_LineMenuFlag = False
        Me.GridofPCKList.AEC_LineNoFlag = False
        Me.GridofPCKList.AEC_ReadOnly_Flg = False
        Me.GridofPCKList.AEC_RowCount = 0
        Me.GridofPCKList.AEC_SelectCellColor_Flg = False
        Me.GridofPCKList.AEC_Txt_Enb_Change = 0
        Me.GridofPCKList.AllowUserToAddRows = False
        Me.GridofPCKList.AllowUserToDeleteRows = False
        Me.GridofPCKList.AllowUserToResizeColumns = False
        Me.GridofPCKList.AllowUserToResizeRows = False
        Me.GridofPCKList.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofPCKList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofPCKList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofPCKList.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofPCKList.Location = New System.Drawing.Point(221, 31)
        Me.GridofPCKList.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofPCKList.Name = "GridofPCKList"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofPCKList.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofPCKList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofPCKList.RowTemplate.Height = 18
        Me.GridofPCKList.ShowCellToolTips = False
        Me.GridofPCKList.Size = New System.Drawing.Size(230, 378)
        Me.GridofPCKList.TabIndex = 2
        '
        'GridofHoroSunpo
        '
        Me.GridofHoroSunpo.AEC_Cell_Col_Flg = True
        Me.GridofHoroSunpo.AEC_Cell_EditFlg = True
        Me.GridofHoroSunpo.AEC_Cell_MAX_Value = 0.0R
        Me.GridofHoroSunpo.AEC_Cell_MIN_Value = 0.0R
        Me.GridofHoroSunpo.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofHoroSunpo.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofHoroSunpo.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofHoroSunpo.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofHoroSunpo.AEC_EnterFlg = False
        Me.GridofHoroSunpo.AEC_GridName = ""
        Me.GridofHoroSunpo.AEC_Gyo_CFlg = False
        Me.GridofHoroSunpo.AEC_Gyo_Nmax = 0
        Me.GridofHoroSunpo.AEC_HelpMsgCtl = Nothing
        Me.GridofHoroSunpo.AEC_HelpMsgFlag = False
        Me.GridofHoroSunpo.Aec_Img_Click_Flg = True
        Me.GridofHoroSunpo.AEC_Img_Enb_Change = 0
        Me.GridofHoroSunpo.AEC_KeyCmdDelFlg = False
        Me.GridofHoroSunpo.AEC_LeaveEv_Flg = 0
        Me.GridofHoroSunpo.AEC_LineMenuFlag = False
        Me.GridofHoroSunpo.AEC_LineNoFlag = False
        Me.GridofHoroSunpo.AEC_ReadOnly_Flg = False
        Me.GridofHoroSunpo.AEC_RowCount = 0
        Me.GridofHoroSunpo.AEC_SelectCellColor_Flg = False
        Me.GridofHoroSunpo.AEC_Txt_Enb_Change = 0
        Me.GridofHoroSunpo.AllowUserToAddRows = False
        Me.GridofHoroSunpo.AllowUserToDeleteRows = False
        Me.GridofHoroSunpo.AllowUserToResizeColumns = False
        Me.GridofHoroSunpo.AllowUserToResizeRows = False
        Me.GridofHoroSunpo.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoroSunpo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofHoroSunpo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofHoroSunpo.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofHoroSunpo.Location = New System.Drawing.Point(4, 31)
        Me.GridofHoroSunpo.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofHoroSunpo.Name = "GridofHoroSunpo"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoroSunpo.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofHoroSunpo.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofHoroSunpo.RowTemplate.Height = 18
        Me.GridofHoroSunpo.ShowCellToolTips = False
        Me.GridofHoroSunpo.Size = New System.Drawing.Size(213, 404)
        Me.GridofHoroSunpo.TabIndex = 1
        '
        'Btn_gm00
        '
        Me.Btn_gm00.Location = New System.Drawing.Point(504, 470)
        Me.Btn_gm00.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm00.Name = "Btn_gm00"
        Me.Btn_gm00.Size = New System.Drawing.Size(120, 30)
        Me.Btn_gm00.TabIndex = 6
        Me.Btn_gm00.Text = "標準部寸法"
        Me.Btn_gm00.UseVisualStyleBackColor = True
        '
        'Cmb_gm00
        '
        Me.Cmb_gm00.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm00.FormattingEnabled = True
        Me.Cmb_gm00.Location = New System.Drawing.Point(4, 21)
        Me.Cmb_gm00.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm00.Name = "Cmb_gm00"
        Me.Cmb_gm00.Size = New System.Drawing.Size(99, 23)
        Me.Cmb_gm00.TabIndex = 25
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(19, 2)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(67, 15)
        Me.Label63.TabIndex = 26
        Me.Label63.Text = "鋼材種類"
        '
        'Cmb_gm01
        '
        Me.Cmb_gm01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm01.FormattingEnabled = True
        Me.Cmb_gm01.Location = New System.Drawing.Point(105, 21)
        Me.Cmb_gm01.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm01.Name = "Cmb_gm01"
        Me.Cmb_gm01.Size = New System.Drawing.Size(99, 23)
        Me.Cmb_gm01.TabIndex = 27
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(129, 2)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(52, 15)
        Me.Label64.TabIndex = 74
        Me.Label64.Text = "鋼材径"
        '
        'Pnl_gm00
        '
        Me.Pnl_gm00.Controls.Add(Me.Label63)
        Me.Pnl_gm00.Controls.Add(Me.Label64)
        Me.Pnl_gm00.Controls.Add(Me.Cmb_gm00)
        Me.Pnl_gm00.Controls.Add(Me.Cmb_gm01)
        Me.Pnl_gm00.Location = New System.Drawing.Point(3, 439)
        Me.Pnl_gm00.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm00.Name = "Pnl_gm00"
        Me.Pnl_gm00.Size = New System.Drawing.Size(215, 49)
        Me.Pnl_gm00.TabIndex = 75
        '
        'frmHoroList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 525)
        Me.ControlBox = False
        Me.Controls.Add(Me.Pnl_gm00)
        Me.Controls.Add(Me.Btn_gm00)
        Me.Controls.Add(Me.GridofHoroSunChk1)
        Me.Controls.Add(Me.GridofHoroSunChk0)
        Me.Controls.Add(Me.Chk_gm0200)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GridofPCKList)
        Me.Controls.Add(Me.GridofHoroSunpo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Bt_OK)
        Me.Controls.Add(Me.Bt_Cancel)
        Me.Controls.Add(Me.Pic_gm)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmHoroList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ホロー桁編集"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.Pic_gm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GridofHoroSunChk1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofHoroSunChk0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofPCKList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofHoroSunpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_gm00.ResumeLayout(False)
        Me.Pnl_gm00.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Pic_gm As System.Windows.Forms.PictureBox
    Friend WithEvents Bt_OK As System.Windows.Forms.Button
    Friend WithEvents Bt_Cancel As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GridofHoroSunpo As AEC_GRID
    Friend WithEvents GridofPCKList As AEC_GRID
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Chk_gm0200 As System.Windows.Forms.CheckBox
    Friend WithEvents GridofHoroSunChk0 As AEC_GRID
    Friend WithEvents GridofHoroSunChk1 As AEC_GRID
    Friend WithEvents Btn_gm00 As System.Windows.Forms.Button
    Friend WithEvents Cmb_gm00 As System.Windows.Forms.ComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Cmb_gm01 As System.Windows.Forms.ComboBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm00 As System.Windows.Forms.Panel
End Class

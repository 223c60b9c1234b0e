<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRTList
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRTList))
        Me.Tab_C000 = New System.Windows.Forms.TabControl()
        Me.Tab_P000 = New System.Windows.Forms.TabPage()
        Me.Pnl_gm000 = New System.Windows.Forms.Panel()
        Me.Lbl_gm000 = New System.Windows.Forms.Label()
        Me.Lbl_gm002 = New System.Windows.Forms.Label()
        Me.Lbl_gm001 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GridofRTList000 = New TALLALOR.AEC_GRID()
        Me.Tab_P001 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Lbl_gm100 = New System.Windows.Forms.Label()
        Me.Lbl_gm102 = New System.Windows.Forms.Label()
        Me.Lbl_gm101 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GridofRTList001 = New TALLALOR.AEC_GRID()
        Me.Tab_P002 = New System.Windows.Forms.TabPage()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Lbl_gm200 = New System.Windows.Forms.Label()
        Me.Lbl_gm202 = New System.Windows.Forms.Label()
        Me.Lbl_gm201 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GridofRTList002 = New TALLALOR.AEC_GRID()
        Me.Tab_P003 = New System.Windows.Forms.TabPage()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Lbl_gm300 = New System.Windows.Forms.Label()
        Me.Lbl_gm301 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.GridofRTList003 = New TALLALOR.AEC_GRID()
        Me.Bt_OK = New System.Windows.Forms.Button()
        Me.GridofRTAllList = New TALLALOR.AEC_GRID()
        Me.Tab_C000.SuspendLayout()
        Me.Tab_P000.SuspendLayout()
        Me.Pnl_gm000.SuspendLayout()
        CType(Me.GridofRTList000, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P001.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GridofRTList001, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P002.SuspendLayout()
        Me.Panel28.SuspendLayout()
        CType(Me.GridofRTList002, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P003.SuspendLayout()
        Me.Panel42.SuspendLayout()
        CType(Me.GridofRTList003, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofRTAllList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_C000
        '
        Me.Tab_C000.Controls.Add(Me.Tab_P000)
        Me.Tab_C000.Controls.Add(Me.Tab_P001)
        Me.Tab_C000.Controls.Add(Me.Tab_P002)
        Me.Tab_C000.Controls.Add(Me.Tab_P003)
        Me.Tab_C000.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C000.Location = New System.Drawing.Point(1, 28)
        Me.Tab_C000.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C000.Name = "Tab_C000"
        Me.Tab_C000.SelectedIndex = 0
        Me.Tab_C000.Size = New System.Drawing.Size(809, 450)
        Me.Tab_C000.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C000.TabIndex = 0
        '
        'Tab_P000
        '
        Me.Tab_P000.Controls.Add(Me.Pnl_gm000)
        Me.Tab_P000.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P000.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P000.Name = "Tab_P000"
        Me.Tab_P000.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P000.Size = New System.Drawing.Size(801, 418)
        Me.Tab_P000.TabIndex = 0
        Me.Tab_P000.Text = "受梁"
        Me.Tab_P000.UseVisualStyleBackColor = True
        '
        'Pnl_gm000
        '
        Me.Pnl_gm000.Controls.Add(Me.Lbl_gm000)
        Me.Pnl_gm000.Controls.Add(Me.Lbl_gm002)
        Me.Pnl_gm000.Controls.Add(Me.Lbl_gm001)
        Me.Pnl_gm000.Controls.Add(Me.Label9)
        Me.Pnl_gm000.Controls.Add(Me.Label12)
        Me.Pnl_gm000.Controls.Add(Me.Label11)
        Me.Pnl_gm000.Controls.Add(Me.Label8)
        Me.Pnl_gm000.Controls.Add(Me.Label5)
        Me.Pnl_gm000.Controls.Add(Me.Label4)
        Me.Pnl_gm000.Controls.Add(Me.Label7)
        Me.Pnl_gm000.Controls.Add(Me.Label2)
        Me.Pnl_gm000.Controls.Add(Me.Label3)
        Me.Pnl_gm000.Controls.Add(Me.Panel6)
        Me.Pnl_gm000.Controls.Add(Me.GridofRTList000)
        Me.Pnl_gm000.Location = New System.Drawing.Point(3, 6)
        Me.Pnl_gm000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm000.Name = "Pnl_gm000"
        Me.Pnl_gm000.Size = New System.Drawing.Size(793, 404)
        Me.Pnl_gm000.TabIndex = 142
        '
        'Lbl_gm000
        '
        Me.Lbl_gm000.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm000.Location = New System.Drawing.Point(164, 4)
        Me.Lbl_gm000.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm000.Name = "Lbl_gm000"
        Me.Lbl_gm000.Size = New System.Drawing.Size(199, 25)
        Me.Lbl_gm000.TabIndex = 152
        Me.Lbl_gm000.Text = "終局限界状態"
        Me.Lbl_gm000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm002
        '
        Me.Lbl_gm002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm002.Location = New System.Drawing.Point(626, 4)
        Me.Lbl_gm002.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm002.Name = "Lbl_gm002"
        Me.Lbl_gm002.Size = New System.Drawing.Size(133, 25)
        Me.Lbl_gm002.TabIndex = 154
        Me.Lbl_gm002.Text = "疲労限界状態"
        Me.Lbl_gm002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm001
        '
        Me.Lbl_gm001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm001.Location = New System.Drawing.Point(362, 4)
        Me.Lbl_gm001.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm001.Name = "Lbl_gm001"
        Me.Lbl_gm001.Size = New System.Drawing.Size(265, 25)
        Me.Lbl_gm001.TabIndex = 155
        Me.Lbl_gm001.Text = "使用限界状態"
        Me.Lbl_gm001.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(692, 28)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 48)
        Me.Label9.TabIndex = 156
        Me.Label9.Text = "せん断"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(626, 28)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 48)
        Me.Label12.TabIndex = 157
        Me.Label12.Text = "曲げ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(560, 28)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 48)
        Me.Label11.TabIndex = 158
        Me.Label11.Text = "塩化物" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "イオン"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(494, 28)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 48)
        Me.Label8.TabIndex = 159
        Me.Label8.Text = "中性化"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(428, 28)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 48)
        Me.Label5.TabIndex = 160
        Me.Label5.Text = "せん断"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(296, 28)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 48)
        Me.Label4.TabIndex = 161
        Me.Label4.Text = "せん断"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(362, 28)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 48)
        Me.Label7.TabIndex = 162
        Me.Label7.Text = "　曲げ　ひび割れ"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(230, 28)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 48)
        Me.Label2.TabIndex = 163
        Me.Label2.Text = "押し抜きせん断"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(164, 28)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 48)
        Me.Label3.TabIndex = 164
        Me.Label3.Text = "曲げ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(4, 4)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(161, 72)
        Me.Panel6.TabIndex = 165
        '
        'GridofRTList000
        '
        Me.GridofRTList000.AEC_Cell_Col_Flg = True
        Me.GridofRTList000.AEC_Cell_EditFlg = True
        Me.GridofRTList000.AEC_Cell_MAX_Value = 0.0R
        Me.GridofRTList000.AEC_Cell_MIN_Value = 0.0R
        Me.GridofRTList000.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofRTList000.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofRTList000.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofRTList000.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofRTList000.AEC_EnterFlg = False
        Me.GridofRTList000.AEC_GridName = ""
        Me.GridofRTList000.AEC_Gyo_CFlg = False
        Me.GridofRTList000.AEC_Gyo_Nmax = 0
        Me.GridofRTList000.AEC_HelpMsgCtl = Nothing
        Me.GridofRTList000.AEC_HelpMsgFlag = False
        Me.GridofRTList000.Aec_Img_Click_Flg = True
        Me.GridofRTList000.AEC_Img_Enb_Change = 0
        Me.GridofRTList000.AEC_KeyCmdDelFlg = False
        Me.GridofRTList000.AEC_LeaveEv_Flg = 0
        Me.GridofRTList000.AEC_LineMenuFlag = False
        Me.GridofRTList000.AEC_LineNoFlag = False
        Me.GridofRTList000.AEC_ReadOnly_Flg = False
        Me.GridofRTList000.AEC_RowCount = 0
        Me.GridofRTList000.AEC_SelectCellColor_Flg = False
        Me.GridofRTList000.AEC_Txt_Enb_Change = 0
        Me.GridofRTList000.AllowUserToAddRows = False
        Me.GridofRTList000.AllowUserToDeleteRows = False
        Me.GridofRTList000.AllowUserToResizeColumns = False
        Me.GridofRTList000.AllowUserToResizeRows = False
        Me.GridofRTList000.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRTList000.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofRTList000.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofRTList000.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofRTList000.Location = New System.Drawing.Point(4, 75)
        Me.GridofRTList000.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofRTList000.Name = "GridofRTList000"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRTList000.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofRTList000.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofRTList000.RowTemplate.Height = 18
        Me.GridofRTList000.ShowCellToolTips = False
        Me.GridofRTList000.Size = New System.Drawing.Size(755, 325)
        Me.GridofRTList000.TabIndex = 151
        '
        'Tab_P001
        '
        Me.Tab_P001.Controls.Add(Me.Panel1)
        Me.Tab_P001.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P001.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P001.Name = "Tab_P001"
        Me.Tab_P001.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P001.Size = New System.Drawing.Size(801, 418)
        Me.Tab_P001.TabIndex = 1
        Me.Tab_P001.Text = "連結部"
        Me.Tab_P001.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Lbl_gm100)
        Me.Panel1.Controls.Add(Me.Lbl_gm102)
        Me.Panel1.Controls.Add(Me.Lbl_gm101)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.GridofRTList001)
        Me.Panel1.Location = New System.Drawing.Point(3, 6)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(793, 404)
        Me.Panel1.TabIndex = 143
        '
        'Lbl_gm100
        '
        Me.Lbl_gm100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm100.Location = New System.Drawing.Point(164, 4)
        Me.Lbl_gm100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm100.Name = "Lbl_gm100"
        Me.Lbl_gm100.Size = New System.Drawing.Size(199, 25)
        Me.Lbl_gm100.TabIndex = 166
        Me.Lbl_gm100.Text = "終局限界状態"
        Me.Lbl_gm100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm102
        '
        Me.Lbl_gm102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm102.Location = New System.Drawing.Point(626, 4)
        Me.Lbl_gm102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm102.Name = "Lbl_gm102"
        Me.Lbl_gm102.Size = New System.Drawing.Size(133, 25)
        Me.Lbl_gm102.TabIndex = 167
        Me.Lbl_gm102.Text = "疲労限界状態"
        Me.Lbl_gm102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm101
        '
        Me.Lbl_gm101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm101.Location = New System.Drawing.Point(362, 4)
        Me.Lbl_gm101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm101.Name = "Lbl_gm101"
        Me.Lbl_gm101.Size = New System.Drawing.Size(265, 25)
        Me.Lbl_gm101.TabIndex = 169
        Me.Lbl_gm101.Text = "使用限界状態"
        Me.Lbl_gm101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(692, 28)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 48)
        Me.Label14.TabIndex = 170
        Me.Label14.Text = "せん断"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(626, 28)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 48)
        Me.Label15.TabIndex = 171
        Me.Label15.Text = "曲げ"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(560, 28)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 48)
        Me.Label16.TabIndex = 172
        Me.Label16.Text = "塩化物" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "イオン"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(494, 28)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(67, 48)
        Me.Label17.TabIndex = 173
        Me.Label17.Text = "中性化"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(428, 28)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 48)
        Me.Label18.TabIndex = 174
        Me.Label18.Text = "せん断"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(296, 28)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 48)
        Me.Label19.TabIndex = 175
        Me.Label19.Text = "せん断"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(362, 28)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(67, 48)
        Me.Label20.TabIndex = 176
        Me.Label20.Text = "　曲げ　ひび割れ"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(230, 28)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 48)
        Me.Label21.TabIndex = 177
        Me.Label21.Text = "押し抜きせん断"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(164, 28)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(67, 48)
        Me.Label22.TabIndex = 178
        Me.Label22.Text = "曲げ"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(4, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(161, 72)
        Me.Panel2.TabIndex = 179
        '
        'GridofRTList001
        '
        Me.GridofRTList001.AEC_Cell_Col_Flg = True
        Me.GridofRTList001.AEC_Cell_EditFlg = True
        Me.GridofRTList001.AEC_Cell_MAX_Value = 0.0R
        Me.GridofRTList001.AEC_Cell_MIN_Value = 0.0R
        Me.GridofRTList001.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofRTList001.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofRTList001.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofRTList001.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofRTList001.AEC_EnterFlg = False
        Me.GridofRTList001.AEC_GridName = ""
        Me.GridofRTList001.AEC_Gyo_CFlg = False
        Me.GridofRTList001.AEC_Gyo_Nmax = 0
        Me.GridofRTList001.AEC_HelpMsgCtl = Nothing
        Me.GridofRTList001.AEC_HelpMsgFlag = False
        Me.GridofRTList001.Aec_Img_Click_Flg = True
        Me.GridofRTList001.AEC_Img_Enb_Change = 0
        Me.GridofRTList001.AEC_KeyCmdDelFlg = False
        Me.GridofRTList001.AEC_LeaveEv_Flg = 0
        Me.GridofRTList001.AEC_LineMenuFlag = False
        Me.GridofRTList001.AEC_LineNoFlag = False
        Me.GridofRTList001.AEC_ReadOnly_Flg = False
        Me.GridofRTList001.AEC_RowCount = 0
        Me.GridofRTList001.AEC_SelectCellColor_Flg = False
        Me.GridofRTList001.AEC_Txt_Enb_Change = 0
        Me.GridofRTList001.AllowUserToAddRows = False
        Me.GridofRTList001.AllowUserToDeleteRows = False
        Me.GridofRTList001.AllowUserToResizeColumns = False
        Me.GridofRTList001.AllowUserToResizeRows = False
        Me.GridofRTList001.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRTList001.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofRTList001.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofRTList001.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofRTList001.Location = New System.Drawing.Point(4, 75)
        Me.GridofRTList001.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofRTList001.Name = "GridofRTList001"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRTList001.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofRTList001.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofRTList001.RowTemplate.Height = 18
        Me.GridofRTList001.ShowCellToolTips = False
        Me.GridofRTList001.Size = New System.Drawing.Size(761, 325)
        Me.GridofRTList001.TabIndex = 151
        '
        'Tab_P002
        '
        Me.Tab_P002.Controls.Add(Me.Panel28)
        Me.Tab_P002.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P002.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P002.Name = "Tab_P002"
        Me.Tab_P002.Size = New System.Drawing.Size(801, 418)
        Me.Tab_P002.TabIndex = 2
        Me.Tab_P002.Text = "主桁"
        Me.Tab_P002.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Label30)
        Me.Panel28.Controls.Add(Me.Lbl_gm200)
        Me.Panel28.Controls.Add(Me.Lbl_gm202)
        Me.Panel28.Controls.Add(Me.Lbl_gm201)
        Me.Panel28.Controls.Add(Me.Label37)
        Me.Panel28.Controls.Add(Me.Label38)
        Me.Panel28.Controls.Add(Me.Label39)
        Me.Panel28.Controls.Add(Me.Label40)
        Me.Panel28.Controls.Add(Me.Label42)
        Me.Panel28.Controls.Add(Me.Label43)
        Me.Panel28.Controls.Add(Me.Label45)
        Me.Panel28.Controls.Add(Me.Panel3)
        Me.Panel28.Controls.Add(Me.GridofRTList002)
        Me.Panel28.Location = New System.Drawing.Point(3, 6)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(793, 404)
        Me.Panel28.TabIndex = 143
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(428, 28)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(67, 48)
        Me.Label30.TabIndex = 180
        Me.Label30.Text = "曲げ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変動"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm200
        '
        Me.Lbl_gm200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm200.Location = New System.Drawing.Point(164, 4)
        Me.Lbl_gm200.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm200.Name = "Lbl_gm200"
        Me.Lbl_gm200.Size = New System.Drawing.Size(199, 25)
        Me.Lbl_gm200.TabIndex = 166
        Me.Lbl_gm200.Text = "終局限界状態"
        Me.Lbl_gm200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm202
        '
        Me.Lbl_gm202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm202.Location = New System.Drawing.Point(692, 4)
        Me.Lbl_gm202.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm202.Name = "Lbl_gm202"
        Me.Lbl_gm202.Size = New System.Drawing.Size(67, 72)
        Me.Lbl_gm202.TabIndex = 167
        Me.Lbl_gm202.Text = "疲労" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "限界" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "状態"
        Me.Lbl_gm202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm201
        '
        Me.Lbl_gm201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm201.Location = New System.Drawing.Point(362, 4)
        Me.Lbl_gm201.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm201.Name = "Lbl_gm201"
        Me.Lbl_gm201.Size = New System.Drawing.Size(331, 25)
        Me.Lbl_gm201.TabIndex = 169
        Me.Lbl_gm201.Text = "使用限界状態"
        Me.Lbl_gm201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(626, 28)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(67, 48)
        Me.Label37.TabIndex = 172
        Me.Label37.Text = "塩化物" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "イオン"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(560, 28)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(67, 48)
        Me.Label38.TabIndex = 173
        Me.Label38.Text = "中性化"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(494, 28)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(67, 48)
        Me.Label39.TabIndex = 174
        Me.Label39.Text = "せん断"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(296, 28)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(67, 48)
        Me.Label40.TabIndex = 175
        Me.Label40.Text = "せん断"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(362, 28)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(67, 48)
        Me.Label42.TabIndex = 176
        Me.Label42.Text = "曲げ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "永久"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(230, 28)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(67, 48)
        Me.Label43.TabIndex = 177
        Me.Label43.Text = "押し抜きせん断"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(164, 28)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(67, 48)
        Me.Label45.TabIndex = 178
        Me.Label45.Text = "曲げ"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(4, 4)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(161, 72)
        Me.Panel3.TabIndex = 179
        '
        'GridofRTList002
        '
        Me.GridofRTList002.AEC_Cell_Col_Flg = True
        Me.GridofRTList002.AEC_Cell_EditFlg = True
        Me.GridofRTList002.AEC_Cell_MAX_Value = 0.0R
        Me.GridofRTList002.AEC_Cell_MIN_Value = 0.0R
        Me.GridofRTList002.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofRTList002.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofRTList002.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofRTList002.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofRTList002.AEC_EnterFlg = False
        Me.GridofRTList002.AEC_GridName = ""
        Me.GridofRTList002.AEC_Gyo_CFlg = False
        Me.GridofRTList002.AEC_Gyo_Nmax = 0
        Me.GridofRTList002.AEC_HelpMsgCtl = Nothing
        Me.GridofRTList002.AEC_HelpMsgFlag = False
        Me.GridofRTList002.Aec_Img_Click_Flg = True
        Me.GridofRTList002.AEC_Img_Enb_Change = 0
        Me.GridofRTList002.AEC_KeyCmdDelFlg = False
        Me.GridofRTList002.AEC_LeaveEv_Flg = 0
        Me.GridofRTList002.AEC_LineMenuFlag = False
        Me.GridofRTList002.AEC_LineNoFlag = False
        Me.GridofRTList002.AEC_ReadOnly_Flg = False
        Me.GridofRTList002.AEC_RowCount = 0
        Me.GridofRTList002.AEC_SelectCellColor_Flg = False
        Me.GridofRTList002.AEC_Txt_Enb_Change = 0
        Me.GridofRTList002.AllowUserToAddRows = False
        Me.GridofRTList002.AllowUserToDeleteRows = False
        Me.GridofRTList002.AllowUserToResizeColumns = False
        Me.GridofRTList002.AllowUserToResizeRows = False
        Me.GridofRTList002.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRTList002.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofRTList002.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofRTList002.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofRTList002.Location = New System.Drawing.Point(4, 75)
        Me.GridofRTList002.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofRTList002.Name = "GridofRTList002"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRTList002.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofRTList002.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofRTList002.RowTemplate.Height = 18
        Me.GridofRTList002.ShowCellToolTips = False
        Me.GridofRTList002.Size = New System.Drawing.Size(755, 325)
        Me.GridofRTList002.TabIndex = 151
        '
        'Tab_P003
        '
        Me.Tab_P003.Controls.Add(Me.Panel42)
        Me.Tab_P003.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P003.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P003.Name = "Tab_P003"
        Me.Tab_P003.Size = New System.Drawing.Size(801, 418)
        Me.Tab_P003.TabIndex = 3
        Me.Tab_P003.Text = "横桁"
        Me.Tab_P003.UseVisualStyleBackColor = True
        '
        'Panel42
        '
        Me.Panel42.Controls.Add(Me.Lbl_gm300)
        Me.Panel42.Controls.Add(Me.Lbl_gm301)
        Me.Panel42.Controls.Add(Me.Label29)
        Me.Panel42.Controls.Add(Me.Label31)
        Me.Panel42.Controls.Add(Me.Panel4)
        Me.Panel42.Controls.Add(Me.GridofRTList003)
        Me.Panel42.Location = New System.Drawing.Point(3, 6)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(793, 404)
        Me.Panel42.TabIndex = 143
        '
        'Lbl_gm300
        '
        Me.Lbl_gm300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm300.Location = New System.Drawing.Point(164, 4)
        Me.Lbl_gm300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm300.Name = "Lbl_gm300"
        Me.Lbl_gm300.Size = New System.Drawing.Size(151, 72)
        Me.Lbl_gm300.TabIndex = 180
        Me.Lbl_gm300.Text = "終局限界状態"
        Me.Lbl_gm300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm301
        '
        Me.Lbl_gm301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm301.Location = New System.Drawing.Point(314, 4)
        Me.Lbl_gm301.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm301.Name = "Lbl_gm301"
        Me.Lbl_gm301.Size = New System.Drawing.Size(151, 25)
        Me.Lbl_gm301.TabIndex = 181
        Me.Lbl_gm301.Text = "使用限界状態"
        Me.Lbl_gm301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(389, 28)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(76, 48)
        Me.Label29.TabIndex = 182
        Me.Label29.Text = "せん断"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(314, 28)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(76, 48)
        Me.Label31.TabIndex = 183
        Me.Label31.Text = "曲げ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "永久"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(4, 4)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(161, 72)
        Me.Panel4.TabIndex = 184
        '
        'GridofRTList003
        '
        Me.GridofRTList003.AEC_Cell_Col_Flg = True
        Me.GridofRTList003.AEC_Cell_EditFlg = True
        Me.GridofRTList003.AEC_Cell_MAX_Value = 0.0R
        Me.GridofRTList003.AEC_Cell_MIN_Value = 0.0R
        Me.GridofRTList003.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofRTList003.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofRTList003.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofRTList003.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofRTList003.AEC_EnterFlg = False
        Me.GridofRTList003.AEC_GridName = ""
        Me.GridofRTList003.AEC_Gyo_CFlg = False
        Me.GridofRTList003.AEC_Gyo_Nmax = 0
        Me.GridofRTList003.AEC_HelpMsgCtl = Nothing
        Me.GridofRTList003.AEC_HelpMsgFlag = False
        Me.GridofRTList003.Aec_Img_Click_Flg = True
        Me.GridofRTList003.AEC_Img_Enb_Change = 0
        Me.GridofRTList003.AEC_KeyCmdDelFlg = False
        Me.GridofRTList003.AEC_LeaveEv_Flg = 0
        Me.GridofRTList003.AEC_LineMenuFlag = False
        Me.GridofRTList003.AEC_LineNoFlag = False
        Me.GridofRTList003.AEC_ReadOnly_Flg = False
        Me.GridofRTList003.AEC_RowCount = 0
        Me.GridofRTList003.AEC_SelectCellColor_Flg = False
        Me.GridofRTList003.AEC_Txt_Enb_Change = 0
        Me.GridofRTList003.AllowUserToAddRows = False
        Me.GridofRTList003.AllowUserToDeleteRows = False
        Me.GridofRTList003.AllowUserToResizeColumns = False
        Me.GridofRTList003.AllowUserToResizeRows = False
        Me.GridofRTList003.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRTList003.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofRTList003.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofRTList003.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofRTList003.Location = New System.Drawing.Point(4, 75)
        Me.GridofRTList003.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofRTList003.Name = "GridofRTList003"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRTList003.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofRTList003.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofRTList003.RowTemplate.Height = 18
        Me.GridofRTList003.ShowCellToolTips = False
        Me.GridofRTList003.Size = New System.Drawing.Size(461, 325)
        Me.GridofRTList003.TabIndex = 151
        '
        'Bt_OK
        '
        Me.Bt_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_OK.Location = New System.Drawing.Point(690, 478)
        Me.Bt_OK.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_OK.Name = "Bt_OK"
        Me.Bt_OK.Size = New System.Drawing.Size(120, 30)
        Me.Bt_OK.TabIndex = 10
        Me.Bt_OK.Text = "OK"
        Me.Bt_OK.UseVisualStyleBackColor = True
        '
        'GridofRTAllList
        '
        Me.GridofRTAllList.AEC_Cell_Col_Flg = True
        Me.GridofRTAllList.AEC_Cell_EditFlg = True
        Me.GridofRTAllList.AEC_Cell_MAX_Value = 0.0R
        Me.GridofRTAllList.AEC_Cell_MIN_Value = 0.0R
        Me.GridofRTAllList.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofRTAllList.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofRTAllList.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofRTAllList.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofRTAllList.AEC_EnterFlg = False
        Me.GridofRTAllList.AEC_GridName = ""
        Me.GridofRTAllList.AEC_Gyo_CFlg = False
        Me.GridofRTAllList.AEC_Gyo_Nmax = 0
        Me.GridofRTAllList.AEC_HelpMsgCtl = Nothing
        Me.GridofRTAllList.AEC_HelpMsgFlag = False
        Me.GridofRTAllList.Aec_Img_Click_Flg = True
        Me.GridofRTAllList.AEC_Img_Enb_Change = 0
        Me.GridofRTAllList.AEC_KeyCmdDelFlg = False
        Me.GridofRTAllList.AEC_LeaveEv_Flg = 0
        Me.GridofRTAllList.AEC_LineMenuFlag = False
        Me.GridofRTAllList.AEC_LineNoFlag = False
        Me.GridofRTAllList.AEC_ReadOnly_Flg = False
        Me.GridofRTAllList.AEC_RowCount = 0
        Me.GridofRTAllList.AEC_SelectCellColor_Flg = False
        Me.GridofRTAllList.AEC_Txt_Enb_Change = 0
        Me.GridofRTAllList.AllowUserToAddRows = False
        Me.GridofRTAllList.AllowUserToDeleteRows = False
        Me.GridofRTAllList.AllowUserToResizeColumns = False
        Me.GridofRTAllList.AllowUserToResizeRows = False
        Me.GridofRTAllList.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRTAllList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.GridofRTAllList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofRTAllList.DefaultCellStyle = DataGridViewCellStyle14
        Me.GridofRTAllList.Location = New System.Drawing.Point(2, 2)
        Me.GridofRTAllList.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofRTAllList.Name = "GridofRTAllList"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRTAllList.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.GridofRTAllList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofRTAllList.RowTemplate.Height = 18
        Me.GridofRTAllList.ShowCellToolTips = False
        Me.GridofRTAllList.Size = New System.Drawing.Size(641, 24)
        Me.GridofRTAllList.TabIndex = 152
        '
        'frmRTList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 509)
        Me.ControlBox = False
        Me.Controls.Add(Me.GridofRTAllList)
        Me.Controls.Add(Me.Bt_OK)
        Me.Controls.Add(Me.Tab_C000)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRTList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "検討結果一覧"
        Me.Tab_C000.ResumeLayout(False)
        Me.Tab_P000.ResumeLayout(False)
        Me.Pnl_gm000.ResumeLayout(False)
        CType(Me.GridofRTList000, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P001.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.GridofRTList001, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P002.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        CType(Me.GridofRTList002, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P003.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        CType(Me.GridofRTList003, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofRTAllList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tab_C000 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P000 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_P001 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_P002 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_P003 As System.Windows.Forms.TabPage
    Friend WithEvents Pnl_gm000 As System.Windows.Forms.Panel
    Friend WithEvents GridofRTList000 As TALLALOR.AEC_GRID
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GridofRTList001 As TALLALOR.AEC_GRID
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents GridofRTList002 As TALLALOR.AEC_GRID
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents GridofRTList003 As TALLALOR.AEC_GRID
    Friend WithEvents Bt_OK As System.Windows.Forms.Button
    Friend WithEvents GridofRTAllList As TALLALOR.AEC_GRID
    Friend WithEvents Lbl_gm000 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm002 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm001 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm100 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm102 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm101 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm200 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm202 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm201 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm300 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm301 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class

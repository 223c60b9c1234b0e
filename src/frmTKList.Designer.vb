<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTKList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTKList))
        Me.Pic_gm03 = New System.Windows.Forms.PictureBox()
        Me.Bt_Rvs = New System.Windows.Forms.Button()
        Me.Bt_gm1 = New System.Windows.Forms.Button()
        Me.Bt_gm0 = New System.Windows.Forms.Button()
        Me.Cmb_gm001 = New System.Windows.Forms.ComboBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Tab_C001 = New System.Windows.Forms.TabControl()
        Me.Tab_P000 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Bt_Cancel0 = New System.Windows.Forms.Button()
        Me.Bt_Save0 = New System.Windows.Forms.Button()
        Me.Bt_OK0 = New System.Windows.Forms.Button()
        Me.Bt_Read0 = New System.Windows.Forms.Button()
        Me.Pnl_gm000 = New System.Windows.Forms.Panel()
        Me.Pic_gm00 = New System.Windows.Forms.PictureBox()
        Me.Pic_gm01 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GridofTKLpc00 = New AEC_GRID()
        Me.GridofTKLpc01 = New AEC_GRID()
        Me.Bt_Help0000 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm007 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm006 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm002 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm005 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm004 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm003 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm002 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm003 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm011 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm010 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm001 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm001 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm000 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm001 = New System.Windows.Forms.Panel()
        Me.Pic_gm02 = New System.Windows.Forms.PictureBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Txt_gm008 = New System.Windows.Forms.TextBox()
        Me.Txt_gm007 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Txt_gm006 = New System.Windows.Forms.TextBox()
        Me.Txt_gm005 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm000 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm009 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm008 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Txt_gm004 = New System.Windows.Forms.TextBox()
        Me.Txt_gm003 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Cmb_gm000 = New System.Windows.Forms.ComboBox()
        Me.Bt_RvsPC = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Txt_gm002 = New System.Windows.Forms.TextBox()
        Me.Txt_gm001 = New System.Windows.Forms.TextBox()
        Me.Txt_gm000 = New System.Windows.Forms.TextBox()
        Me.Tab_P001 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Bt_Read1 = New System.Windows.Forms.Button()
        Me.Bt_Save1 = New System.Windows.Forms.Button()
        Me.Bt_OK1 = New System.Windows.Forms.Button()
        Me.Bt_Cancel1 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GridofTKLst = New AEC_GRID()
        Me.Bt_Help0001 = New System.Windows.Forms.Button()
        Me.Pnl_gm002 = New System.Windows.Forms.Panel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        CType(Me.Pic_gm03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_C001.SuspendLayout()
        Me.Tab_P000.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Pnl_gm000.SuspendLayout()
        CType(Me.Pic_gm00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_gm01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.GridofTKLpc00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofTKLpc01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Gpb_gm002.SuspendLayout()
        Me.Gpb_gm003.SuspendLayout()
        Me.Gpb_gm001.SuspendLayout()
        Me.Pnl_gm001.SuspendLayout()
        CType(Me.Pic_gm02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Gpb_gm000.SuspendLayout()
        Me.Tab_P001.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GridofTKLst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_gm002.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pic_gm03
        '
        Me.Pic_gm03.BackColor = System.Drawing.Color.Black
        Me.Pic_gm03.Location = New System.Drawing.Point(4, 6)
        Me.Pic_gm03.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm03.Name = "Pic_gm03"
        Me.Pic_gm03.Size = New System.Drawing.Size(911, 336)
        Me.Pic_gm03.TabIndex = 0
        Me.Pic_gm03.TabStop = False
        '
        'Bt_Rvs
        '
        Me.Bt_Rvs.Location = New System.Drawing.Point(39, 105)
        Me.Bt_Rvs.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Rvs.Name = "Bt_Rvs"
        Me.Bt_Rvs.Size = New System.Drawing.Size(135, 49)
        Me.Bt_Rvs.TabIndex = 3
        Me.Bt_Rvs.Text = "左右反転"
        Me.Bt_Rvs.UseVisualStyleBackColor = True
        '
        'Bt_gm1
        '
        Me.Bt_gm1.Location = New System.Drawing.Point(107, 75)
        Me.Bt_gm1.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_gm1.Name = "Bt_gm1"
        Me.Bt_gm1.Size = New System.Drawing.Size(67, 26)
        Me.Bt_gm1.TabIndex = 2
        Me.Bt_gm1.Text = ">"
        Me.Bt_gm1.UseVisualStyleBackColor = True
        '
        'Bt_gm0
        '
        Me.Bt_gm0.Location = New System.Drawing.Point(40, 75)
        Me.Bt_gm0.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_gm0.Name = "Bt_gm0"
        Me.Bt_gm0.Size = New System.Drawing.Size(67, 26)
        Me.Bt_gm0.TabIndex = 1
        Me.Bt_gm0.Text = "<"
        Me.Bt_gm0.UseVisualStyleBackColor = True
        '
        'Cmb_gm001
        '
        Me.Cmb_gm001.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm001.FormattingEnabled = True
        Me.Cmb_gm001.Location = New System.Drawing.Point(40, 48)
        Me.Cmb_gm001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm001.Name = "Cmb_gm001"
        Me.Cmb_gm001.Size = New System.Drawing.Size(132, 23)
        Me.Cmb_gm001.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Tab_C001
        '
        Me.Tab_C001.Controls.Add(Me.Tab_P000)
        Me.Tab_C001.Controls.Add(Me.Tab_P001)
        Me.Tab_C001.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C001.Location = New System.Drawing.Point(0, 2)
        Me.Tab_C001.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C001.Multiline = True
        Me.Tab_C001.Name = "Tab_C001"
        Me.Tab_C001.SelectedIndex = 0
        Me.Tab_C001.Size = New System.Drawing.Size(944, 681)
        Me.Tab_C001.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C001.TabIndex = 0
        '
        'Tab_P000
        '
        Me.Tab_P000.Controls.Add(Me.TableLayoutPanel1)
        Me.Tab_P000.Controls.Add(Me.Pnl_gm000)
        Me.Tab_P000.Controls.Add(Me.Panel2)
        Me.Tab_P000.Controls.Add(Me.Bt_Help0000)
        Me.Tab_P000.Controls.Add(Me.GroupBox4)
        Me.Tab_P000.Controls.Add(Me.Pnl_gm001)
        Me.Tab_P000.Controls.Add(Me.GroupBox8)
        Me.Tab_P000.Controls.Add(Me.GroupBox3)
        Me.Tab_P000.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P000.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P000.Name = "Tab_P000"
        Me.Tab_P000.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P000.Size = New System.Drawing.Size(936, 649)
        Me.Tab_P000.TabIndex = 0
        Me.Tab_P000.Text = "基本"
        Me.Tab_P000.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Bt_Cancel0, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Bt_Save0, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Bt_OK0, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Bt_Read0, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(429, 606)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(506, 38)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Bt_Cancel0
        '
        Me.Bt_Cancel0.Location = New System.Drawing.Point(382, 4)
        Me.Bt_Cancel0.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Cancel0.Name = "Bt_Cancel0"
        Me.Bt_Cancel0.Size = New System.Drawing.Size(118, 30)
        Me.Bt_Cancel0.TabIndex = 3
        Me.Bt_Cancel0.Text = "キャンセル"
        Me.Bt_Cancel0.UseVisualStyleBackColor = True
        '
        'Bt_Save0
        '
        Me.Bt_Save0.Location = New System.Drawing.Point(130, 4)
        Me.Bt_Save0.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Save0.Name = "Bt_Save0"
        Me.Bt_Save0.Size = New System.Drawing.Size(118, 30)
        Me.Bt_Save0.TabIndex = 1
        Me.Bt_Save0.Text = "荷重データ書込"
        Me.Bt_Save0.UseVisualStyleBackColor = True
        '
        'Bt_OK0
        '
        Me.Bt_OK0.Location = New System.Drawing.Point(256, 4)
        Me.Bt_OK0.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_OK0.Name = "Bt_OK0"
        Me.Bt_OK0.Size = New System.Drawing.Size(118, 30)
        Me.Bt_OK0.TabIndex = 2
        Me.Bt_OK0.Text = "OK"
        Me.Bt_OK0.UseVisualStyleBackColor = True
        '
        'Bt_Read0
        '
        Me.Bt_Read0.Location = New System.Drawing.Point(4, 4)
        Me.Bt_Read0.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Read0.Name = "Bt_Read0"
        Me.Bt_Read0.Size = New System.Drawing.Size(118, 30)
        Me.Bt_Read0.TabIndex = 0
        Me.Bt_Read0.Text = "荷重データ読込"
        Me.Bt_Read0.UseVisualStyleBackColor = True
        '
        'Pnl_gm000
        '
        Me.Pnl_gm000.Controls.Add(Me.Pic_gm00)
        Me.Pnl_gm000.Controls.Add(Me.Pic_gm01)
        Me.Pnl_gm000.Location = New System.Drawing.Point(953, 21)
        Me.Pnl_gm000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm000.Name = "Pnl_gm000"
        Me.Pnl_gm000.Size = New System.Drawing.Size(926, 347)
        Me.Pnl_gm000.TabIndex = 16
        '
        'Pic_gm00
        '
        Me.Pic_gm00.BackColor = System.Drawing.Color.Black
        Me.Pic_gm00.Location = New System.Drawing.Point(4, 6)
        Me.Pic_gm00.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm00.Name = "Pic_gm00"
        Me.Pic_gm00.Size = New System.Drawing.Size(273, 336)
        Me.Pic_gm00.TabIndex = 7
        Me.Pic_gm00.TabStop = False
        '
        'Pic_gm01
        '
        Me.Pic_gm01.BackColor = System.Drawing.Color.Black
        Me.Pic_gm01.Location = New System.Drawing.Point(284, 6)
        Me.Pic_gm01.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm01.Name = "Pic_gm01"
        Me.Pic_gm01.Size = New System.Drawing.Size(631, 336)
        Me.Pic_gm01.TabIndex = 1
        Me.Pic_gm01.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GridofTKLpc00)
        Me.Panel2.Controls.Add(Me.GridofTKLpc01)
        Me.Panel2.Location = New System.Drawing.Point(219, 350)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(369, 257)
        Me.Panel2.TabIndex = 15
        '
        'GridofTKLpc00
        '
        Me.GridofTKLpc00.AEC_Cell_Col_Flg = True
        Me.GridofTKLpc00.AEC_Cell_EditFlg = True
        Me.GridofTKLpc00.AEC_Cell_MAX_Value = 0
        Me.GridofTKLpc00.AEC_Cell_MIN_Value = 0
        Me.GridofTKLpc00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTKLpc00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTKLpc00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTKLpc00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTKLpc00.AEC_EnterFlg = False
        Me.GridofTKLpc00.AEC_GridName = ""
        Me.GridofTKLpc00.AEC_Gyo_CFlg = False
        Me.GridofTKLpc00.AEC_Gyo_Nmax = 0
        Me.GridofTKLpc00.AEC_HelpMsgCtl = Nothing
        Me.GridofTKLpc00.AEC_HelpMsgFlag = False
        Me.GridofTKLpc00.Aec_Img_Click_Flg = True
        Me.GridofTKLpc00.AEC_Img_Enb_Change = 0
        Me.GridofTKLpc00.AEC_KeyCmdDelFlg = False
        Me.GridofTKLpc00.AEC_LeaveEv_Flg = 0
        Me.GridofTKLpc00.AEC_LineMenuFlag = False
        Me.GridofTKLpc00.AEC_LineNoFlag = False
        Me.GridofTKLpc00.AEC_ReadOnly_Flg = False
        Me.GridofTKLpc00.AEC_RowCount = 0
        Me.GridofTKLpc00.AEC_SelectCellColor_Flg = False
        Me.GridofTKLpc00.AEC_Txt_Enb_Change = 0
        Me.GridofTKLpc00.AllowUserToAddRows = False
        Me.GridofTKLpc00.AllowUserToDeleteRows = False
        Me.GridofTKLpc00.AllowUserToResizeColumns = False
        Me.GridofTKLpc00.AllowUserToResizeRows = False
        Me.GridofTKLpc00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKLpc00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofTKLpc00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTKLpc00.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofTKLpc00.Location = New System.Drawing.Point(4, 4)
        Me.GridofTKLpc00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTKLpc00.Name = "GridofTKLpc00"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKLpc00.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofTKLpc00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTKLpc00.RowTemplate.Height = 18
        Me.GridofTKLpc00.ShowCellToolTips = False
        Me.GridofTKLpc00.Size = New System.Drawing.Size(142, 250)
        Me.GridofTKLpc00.TabIndex = 1
        '
        'GridofTKLpc01
        '
        Me.GridofTKLpc01.AEC_Cell_Col_Flg = True
        Me.GridofTKLpc01.AEC_Cell_EditFlg = True
        Me.GridofTKLpc01.AEC_Cell_MAX_Value = 0
        Me.GridofTKLpc01.AEC_Cell_MIN_Value = 0
        Me.GridofTKLpc01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTKLpc01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTKLpc01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTKLpc01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTKLpc01.AEC_EnterFlg = False
        Me.GridofTKLpc01.AEC_GridName = ""
        Me.GridofTKLpc01.AEC_Gyo_CFlg = False
        Me.GridofTKLpc01.AEC_Gyo_Nmax = 0
        Me.GridofTKLpc01.AEC_HelpMsgCtl = Nothing
        Me.GridofTKLpc01.AEC_HelpMsgFlag = False
        Me.GridofTKLpc01.Aec_Img_Click_Flg = True
        Me.GridofTKLpc01.AEC_Img_Enb_Change = 0
        Me.GridofTKLpc01.AEC_KeyCmdDelFlg = False
        Me.GridofTKLpc01.AEC_LeaveEv_Flg = 0
        Me.GridofTKLpc01.AEC_LineMenuFlag = False
        Me.GridofTKLpc01.AEC_LineNoFlag = False
        Me.GridofTKLpc01.AEC_ReadOnly_Flg = False
        Me.GridofTKLpc01.AEC_RowCount = 0
        Me.GridofTKLpc01.AEC_SelectCellColor_Flg = False
        Me.GridofTKLpc01.AEC_Txt_Enb_Change = 0
        Me.GridofTKLpc01.AllowUserToAddRows = False
        Me.GridofTKLpc01.AllowUserToDeleteRows = False
        Me.GridofTKLpc01.AllowUserToResizeColumns = False
        Me.GridofTKLpc01.AllowUserToResizeRows = False
        Me.GridofTKLpc01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKLpc01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofTKLpc01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTKLpc01.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofTKLpc01.Location = New System.Drawing.Point(148, 4)
        Me.GridofTKLpc01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTKLpc01.Name = "GridofTKLpc01"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKLpc01.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofTKLpc01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTKLpc01.RowTemplate.Height = 18
        Me.GridofTKLpc01.ShowCellToolTips = False
        Me.GridofTKLpc01.Size = New System.Drawing.Size(217, 250)
        Me.GridofTKLpc01.TabIndex = 2
        '
        'Bt_Help0000
        '
        Me.Bt_Help0000.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0000.Location = New System.Drawing.Point(983, 1)
        Me.Bt_Help0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0000.Name = "Bt_Help0000"
        Me.Bt_Help0000.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0000.TabIndex = 17
        Me.Bt_Help0000.Text = "ヘルプ"
        Me.Bt_Help0000.UseVisualStyleBackColor = True
        Me.Bt_Help0000.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox10)
        Me.GroupBox4.Controls.Add(Me.Gpb_gm002)
        Me.GroupBox4.Controls.Add(Me.Gpb_gm003)
        Me.GroupBox4.Controls.Add(Me.Gpb_gm001)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 351)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(215, 258)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Opt_gm007)
        Me.GroupBox10.Controls.Add(Me.Opt_gm006)
        Me.GroupBox10.Location = New System.Drawing.Point(9, 14)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Size = New System.Drawing.Size(196, 49)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "受梁に作用する移動荷重"
        '
        'Opt_gm007
        '
        Me.Opt_gm007.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm007.Location = New System.Drawing.Point(100, 19)
        Me.Opt_gm007.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm007.Name = "Opt_gm007"
        Me.Opt_gm007.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm007.TabIndex = 1
        Me.Opt_gm007.TabStop = True
        Me.Opt_gm007.Text = "直接入力"
        Me.Opt_gm007.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm007.UseVisualStyleBackColor = True
        '
        'Opt_gm006
        '
        Me.Opt_gm006.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm006.Location = New System.Drawing.Point(13, 19)
        Me.Opt_gm006.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm006.Name = "Opt_gm006"
        Me.Opt_gm006.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm006.TabIndex = 0
        Me.Opt_gm006.TabStop = True
        Me.Opt_gm006.Text = "自動計算"
        Me.Opt_gm006.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm006.UseVisualStyleBackColor = True
        '
        'Gpb_gm002
        '
        Me.Gpb_gm002.Controls.Add(Me.Opt_gm005)
        Me.Gpb_gm002.Controls.Add(Me.Opt_gm004)
        Me.Gpb_gm002.Controls.Add(Me.Opt_gm003)
        Me.Gpb_gm002.Controls.Add(Me.Opt_gm002)
        Me.Gpb_gm002.Location = New System.Drawing.Point(9, 176)
        Me.Gpb_gm002.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm002.Name = "Gpb_gm002"
        Me.Gpb_gm002.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm002.Size = New System.Drawing.Size(196, 73)
        Me.Gpb_gm002.TabIndex = 2
        Me.Gpb_gm002.TabStop = False
        Me.Gpb_gm002.Text = "影響線の使用方法"
        '
        'Opt_gm005
        '
        Me.Opt_gm005.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm005.Location = New System.Drawing.Point(100, 44)
        Me.Opt_gm005.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm005.Name = "Opt_gm005"
        Me.Opt_gm005.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm005.TabIndex = 3
        Me.Opt_gm005.TabStop = True
        Me.Opt_gm005.Text = "パターン４"
        Me.Opt_gm005.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm005.UseVisualStyleBackColor = True
        '
        'Opt_gm004
        '
        Me.Opt_gm004.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm004.Location = New System.Drawing.Point(100, 19)
        Me.Opt_gm004.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm004.Name = "Opt_gm004"
        Me.Opt_gm004.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm004.TabIndex = 2
        Me.Opt_gm004.TabStop = True
        Me.Opt_gm004.Text = "パターン３"
        Me.Opt_gm004.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm004.UseVisualStyleBackColor = True
        '
        'Opt_gm003
        '
        Me.Opt_gm003.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm003.Location = New System.Drawing.Point(13, 44)
        Me.Opt_gm003.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm003.Name = "Opt_gm003"
        Me.Opt_gm003.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm003.TabIndex = 1
        Me.Opt_gm003.TabStop = True
        Me.Opt_gm003.Text = "パターン２"
        Me.Opt_gm003.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm003.UseVisualStyleBackColor = True
        '
        'Opt_gm002
        '
        Me.Opt_gm002.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm002.Location = New System.Drawing.Point(13, 19)
        Me.Opt_gm002.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm002.Name = "Opt_gm002"
        Me.Opt_gm002.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm002.TabIndex = 0
        Me.Opt_gm002.TabStop = True
        Me.Opt_gm002.Text = "パターン１"
        Me.Opt_gm002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm002.UseVisualStyleBackColor = True
        '
        'Gpb_gm003
        '
        Me.Gpb_gm003.Controls.Add(Me.Opt_gm011)
        Me.Gpb_gm003.Controls.Add(Me.Opt_gm010)
        Me.Gpb_gm003.Location = New System.Drawing.Point(9, 67)
        Me.Gpb_gm003.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm003.Name = "Gpb_gm003"
        Me.Gpb_gm003.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm003.Size = New System.Drawing.Size(196, 49)
        Me.Gpb_gm003.TabIndex = 2
        Me.Gpb_gm003.TabStop = False
        Me.Gpb_gm003.Text = "自動計算－載荷方法"
        '
        'Opt_gm011
        '
        Me.Opt_gm011.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm011.Location = New System.Drawing.Point(100, 19)
        Me.Opt_gm011.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm011.Name = "Opt_gm011"
        Me.Opt_gm011.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm011.TabIndex = 1
        Me.Opt_gm011.Text = "道路橋"
        Me.Opt_gm011.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm011.UseVisualStyleBackColor = True
        '
        'Opt_gm010
        '
        Me.Opt_gm010.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm010.Location = New System.Drawing.Point(13, 19)
        Me.Opt_gm010.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm010.Name = "Opt_gm010"
        Me.Opt_gm010.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm010.TabIndex = 0
        Me.Opt_gm010.Text = "港湾基準"
        Me.Opt_gm010.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm010.UseVisualStyleBackColor = True
        '
        'Gpb_gm001
        '
        Me.Gpb_gm001.Controls.Add(Me.Opt_gm001)
        Me.Gpb_gm001.Controls.Add(Me.Opt_gm000)
        Me.Gpb_gm001.Location = New System.Drawing.Point(9, 122)
        Me.Gpb_gm001.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm001.Name = "Gpb_gm001"
        Me.Gpb_gm001.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm001.Size = New System.Drawing.Size(196, 49)
        Me.Gpb_gm001.TabIndex = 1
        Me.Gpb_gm001.TabStop = False
        Me.Gpb_gm001.Text = "移動荷重の載荷方法"
        '
        'Opt_gm001
        '
        Me.Opt_gm001.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm001.Location = New System.Drawing.Point(100, 19)
        Me.Opt_gm001.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm001.Name = "Opt_gm001"
        Me.Opt_gm001.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm001.TabIndex = 1
        Me.Opt_gm001.Text = "パターン２"
        Me.Opt_gm001.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm001.UseVisualStyleBackColor = True
        '
        'Opt_gm000
        '
        Me.Opt_gm000.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm000.Location = New System.Drawing.Point(13, 19)
        Me.Opt_gm000.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm000.Name = "Opt_gm000"
        Me.Opt_gm000.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm000.TabIndex = 0
        Me.Opt_gm000.Text = "パターン１"
        Me.Opt_gm000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm000.UseVisualStyleBackColor = True
        '
        'Pnl_gm001
        '
        Me.Pnl_gm001.Controls.Add(Me.Pic_gm02)
        Me.Pnl_gm001.Location = New System.Drawing.Point(3, 4)
        Me.Pnl_gm001.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm001.Name = "Pnl_gm001"
        Me.Pnl_gm001.Size = New System.Drawing.Size(926, 347)
        Me.Pnl_gm001.TabIndex = 15
        '
        'Pic_gm02
        '
        Me.Pic_gm02.BackColor = System.Drawing.Color.Black
        Me.Pic_gm02.Location = New System.Drawing.Point(4, 6)
        Me.Pic_gm02.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm02.Name = "Pic_gm02"
        Me.Pic_gm02.Size = New System.Drawing.Size(911, 336)
        Me.Pic_gm02.TabIndex = 14
        Me.Pic_gm02.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.Label12)
        Me.GroupBox8.Controls.Add(Me.Txt_gm008)
        Me.GroupBox8.Controls.Add(Me.Txt_gm007)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.Txt_gm006)
        Me.GroupBox8.Controls.Add(Me.Txt_gm005)
        Me.GroupBox8.Location = New System.Drawing.Point(591, 522)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Size = New System.Drawing.Size(338, 84)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "載荷台数"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(266, 12)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 15)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "影響線"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(170, 12)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 15)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "影響線縦距"
        '
        'Txt_gm008
        '
        Me.Txt_gm008.Location = New System.Drawing.Point(253, 55)
        Me.Txt_gm008.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm008.Name = "Txt_gm008"
        Me.Txt_gm008.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm008.TabIndex = 3
        '
        'Txt_gm007
        '
        Me.Txt_gm007.Location = New System.Drawing.Point(253, 30)
        Me.Txt_gm007.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm007.Name = "Txt_gm007"
        Me.Txt_gm007.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm007.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(15, 59)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 15)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "全長方向(台)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(15, 34)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(92, 15)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "全幅方向(台)"
        '
        'Txt_gm006
        '
        Me.Txt_gm006.Location = New System.Drawing.Point(169, 55)
        Me.Txt_gm006.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm006.Name = "Txt_gm006"
        Me.Txt_gm006.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm006.TabIndex = 1
        '
        'Txt_gm005
        '
        Me.Txt_gm005.Location = New System.Drawing.Point(169, 30)
        Me.Txt_gm005.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm005.Name = "Txt_gm005"
        Me.Txt_gm005.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm005.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Gpb_gm000)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Txt_gm004)
        Me.GroupBox3.Controls.Add(Me.Txt_gm003)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Cmb_gm000)
        Me.GroupBox3.Controls.Add(Me.Bt_RvsPC)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Txt_gm002)
        Me.GroupBox3.Controls.Add(Me.Txt_gm001)
        Me.GroupBox3.Controls.Add(Me.Txt_gm000)
        Me.GroupBox3.Location = New System.Drawing.Point(591, 347)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(338, 170)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'Gpb_gm000
        '
        Me.Gpb_gm000.Controls.Add(Me.Opt_gm009)
        Me.Gpb_gm000.Controls.Add(Me.Opt_gm008)
        Me.Gpb_gm000.Location = New System.Drawing.Point(3, 65)
        Me.Gpb_gm000.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm000.Name = "Gpb_gm000"
        Me.Gpb_gm000.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm000.Size = New System.Drawing.Size(177, 47)
        Me.Gpb_gm000.TabIndex = 3
        Me.Gpb_gm000.TabStop = False
        Me.Gpb_gm000.Text = "検討条件"
        '
        'Opt_gm009
        '
        Me.Opt_gm009.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm009.Location = New System.Drawing.Point(87, 17)
        Me.Opt_gm009.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm009.Name = "Opt_gm009"
        Me.Opt_gm009.Size = New System.Drawing.Size(80, 24)
        Me.Opt_gm009.TabIndex = 1
        Me.Opt_gm009.Text = "地 震 時"
        Me.Opt_gm009.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm009.UseVisualStyleBackColor = True
        '
        'Opt_gm008
        '
        Me.Opt_gm008.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm008.Location = New System.Drawing.Point(6, 17)
        Me.Opt_gm008.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm008.Name = "Opt_gm008"
        Me.Opt_gm008.Size = New System.Drawing.Size(80, 24)
        Me.Opt_gm008.TabIndex = 0
        Me.Opt_gm008.Text = "永続状態"
        Me.Opt_gm008.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm008.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(156, 143)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 15)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "定格荷重(kN)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(171, 118)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(79, 15)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "全荷重(kN)"
        '
        'Txt_gm004
        '
        Me.Txt_gm004.Location = New System.Drawing.Point(253, 139)
        Me.Txt_gm004.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm004.Name = "Txt_gm004"
        Me.Txt_gm004.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm004.TabIndex = 7
        '
        'Txt_gm003
        '
        Me.Txt_gm003.Location = New System.Drawing.Point(253, 114)
        Me.Txt_gm003.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm003.Name = "Txt_gm003"
        Me.Txt_gm003.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm003.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(3, 41)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 15)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "系列"
        '
        'Cmb_gm000
        '
        Me.Cmb_gm000.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm000.FormattingEnabled = True
        Me.Cmb_gm000.Location = New System.Drawing.Point(44, 38)
        Me.Cmb_gm000.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm000.Name = "Cmb_gm000"
        Me.Cmb_gm000.Size = New System.Drawing.Size(290, 23)
        Me.Cmb_gm000.TabIndex = 1
        '
        'Bt_RvsPC
        '
        Me.Bt_RvsPC.Location = New System.Drawing.Point(9, 115)
        Me.Bt_RvsPC.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_RvsPC.Name = "Bt_RvsPC"
        Me.Bt_RvsPC.Size = New System.Drawing.Size(153, 24)
        Me.Bt_RvsPC.TabIndex = 2
        Me.Bt_RvsPC.Text = "左右反転（側面方向）"
        Me.Bt_RvsPC.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(193, 93)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 15)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "全長(m)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(193, 68)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 15)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "全幅(m)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 16)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 15)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "名称"
        '
        'Txt_gm002
        '
        Me.Txt_gm002.Location = New System.Drawing.Point(253, 89)
        Me.Txt_gm002.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm002.Name = "Txt_gm002"
        Me.Txt_gm002.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm002.TabIndex = 5
        '
        'Txt_gm001
        '
        Me.Txt_gm001.Location = New System.Drawing.Point(253, 64)
        Me.Txt_gm001.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm001.Name = "Txt_gm001"
        Me.Txt_gm001.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm001.TabIndex = 4
        '
        'Txt_gm000
        '
        Me.Txt_gm000.Location = New System.Drawing.Point(44, 12)
        Me.Txt_gm000.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm000.Name = "Txt_gm000"
        Me.Txt_gm000.Size = New System.Drawing.Size(290, 22)
        Me.Txt_gm000.TabIndex = 0
        '
        'Tab_P001
        '
        Me.Tab_P001.Controls.Add(Me.TableLayoutPanel2)
        Me.Tab_P001.Controls.Add(Me.Panel3)
        Me.Tab_P001.Controls.Add(Me.Bt_Help0001)
        Me.Tab_P001.Controls.Add(Me.Pnl_gm002)
        Me.Tab_P001.Controls.Add(Me.GroupBox9)
        Me.Tab_P001.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P001.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P001.Name = "Tab_P001"
        Me.Tab_P001.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P001.Size = New System.Drawing.Size(936, 649)
        Me.Tab_P001.TabIndex = 1
        Me.Tab_P001.Text = "受梁"
        Me.Tab_P001.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Bt_Read1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Bt_Save1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Bt_OK1, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Bt_Cancel1, 3, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(429, 606)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(506, 38)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'Bt_Read1
        '
        Me.Bt_Read1.Location = New System.Drawing.Point(4, 4)
        Me.Bt_Read1.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Read1.Name = "Bt_Read1"
        Me.Bt_Read1.Size = New System.Drawing.Size(118, 30)
        Me.Bt_Read1.TabIndex = 0
        Me.Bt_Read1.Text = "荷重データ読込"
        Me.Bt_Read1.UseVisualStyleBackColor = True
        '
        'Bt_Save1
        '
        Me.Bt_Save1.Location = New System.Drawing.Point(130, 4)
        Me.Bt_Save1.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Save1.Name = "Bt_Save1"
        Me.Bt_Save1.Size = New System.Drawing.Size(118, 30)
        Me.Bt_Save1.TabIndex = 1
        Me.Bt_Save1.Text = "荷重データ書込"
        Me.Bt_Save1.UseVisualStyleBackColor = True
        '
        'Bt_OK1
        '
        Me.Bt_OK1.Location = New System.Drawing.Point(256, 4)
        Me.Bt_OK1.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_OK1.Name = "Bt_OK1"
        Me.Bt_OK1.Size = New System.Drawing.Size(118, 30)
        Me.Bt_OK1.TabIndex = 2
        Me.Bt_OK1.Text = "OK"
        Me.Bt_OK1.UseVisualStyleBackColor = True
        '
        'Bt_Cancel1
        '
        Me.Bt_Cancel1.Location = New System.Drawing.Point(382, 4)
        Me.Bt_Cancel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Cancel1.Name = "Bt_Cancel1"
        Me.Bt_Cancel1.Size = New System.Drawing.Size(119, 30)
        Me.Bt_Cancel1.TabIndex = 3
        Me.Bt_Cancel1.Text = "キャンセル"
        Me.Bt_Cancel1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GridofTKLst)
        Me.Panel3.Location = New System.Drawing.Point(219, 350)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(230, 257)
        Me.Panel3.TabIndex = 19
        '
        'GridofTKLst
        '
        Me.GridofTKLst.AEC_Cell_Col_Flg = True
        Me.GridofTKLst.AEC_Cell_EditFlg = True
        Me.GridofTKLst.AEC_Cell_MAX_Value = 0
        Me.GridofTKLst.AEC_Cell_MIN_Value = 0
        Me.GridofTKLst.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTKLst.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTKLst.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTKLst.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTKLst.AEC_EnterFlg = False
        Me.GridofTKLst.AEC_GridName = ""
        Me.GridofTKLst.AEC_Gyo_CFlg = False
        Me.GridofTKLst.AEC_Gyo_Nmax = 0
        Me.GridofTKLst.AEC_HelpMsgCtl = Nothing
        Me.GridofTKLst.AEC_HelpMsgFlag = False
        Me.GridofTKLst.Aec_Img_Click_Flg = True
        Me.GridofTKLst.AEC_Img_Enb_Change = 0
        Me.GridofTKLst.AEC_KeyCmdDelFlg = False
        Me.GridofTKLst.AEC_LeaveEv_Flg = 0
        Me.GridofTKLst.AEC_LineMenuFlag = False
        Me.GridofTKLst.AEC_LineNoFlag = False
        Me.GridofTKLst.AEC_ReadOnly_Flg = False
        Me.GridofTKLst.AEC_RowCount = 0
        Me.GridofTKLst.AEC_SelectCellColor_Flg = False
        Me.GridofTKLst.AEC_Txt_Enb_Change = 0
        Me.GridofTKLst.AllowUserToAddRows = False
        Me.GridofTKLst.AllowUserToDeleteRows = False
        Me.GridofTKLst.AllowUserToResizeColumns = False
        Me.GridofTKLst.AllowUserToResizeRows = False
        Me.GridofTKLst.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKLst.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofTKLst.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTKLst.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofTKLst.Location = New System.Drawing.Point(4, 4)
        Me.GridofTKLst.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTKLst.Name = "GridofTKLst"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKLst.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofTKLst.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTKLst.RowTemplate.Height = 18
        Me.GridofTKLst.ShowCellToolTips = False
        Me.GridofTKLst.Size = New System.Drawing.Size(217, 250)
        Me.GridofTKLst.TabIndex = 0
        '
        'Bt_Help0001
        '
        Me.Bt_Help0001.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0001.Location = New System.Drawing.Point(983, 1)
        Me.Bt_Help0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0001.Name = "Bt_Help0001"
        Me.Bt_Help0001.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0001.TabIndex = 18
        Me.Bt_Help0001.Text = "ヘルプ"
        Me.Bt_Help0001.UseVisualStyleBackColor = True
        Me.Bt_Help0001.Visible = False
        '
        'Pnl_gm002
        '
        Me.Pnl_gm002.Controls.Add(Me.Pic_gm03)
        Me.Pnl_gm002.Location = New System.Drawing.Point(3, 4)
        Me.Pnl_gm002.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm002.Name = "Pnl_gm002"
        Me.Pnl_gm002.Size = New System.Drawing.Size(926, 347)
        Me.Pnl_gm002.TabIndex = 14
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Cmb_gm001)
        Me.GroupBox9.Controls.Add(Me.Bt_gm0)
        Me.GroupBox9.Controls.Add(Me.Bt_Rvs)
        Me.GroupBox9.Controls.Add(Me.Bt_gm1)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 351)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Size = New System.Drawing.Size(210, 215)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "荷重方向"
        '
        'frmTKList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.Tab_C001)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTKList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "移動荷重データ"
        CType(Me.Pic_gm03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_C001.ResumeLayout(False)
        Me.Tab_P000.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Pnl_gm000.ResumeLayout(False)
        CType(Me.Pic_gm00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_gm01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.GridofTKLpc00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofTKLpc01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.Gpb_gm002.ResumeLayout(False)
        Me.Gpb_gm003.ResumeLayout(False)
        Me.Gpb_gm001.ResumeLayout(False)
        Me.Pnl_gm001.ResumeLayout(False)
        CType(Me.Pic_gm02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Gpb_gm000.ResumeLayout(False)
        Me.Tab_P001.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.GridofTKLst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_gm002.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Cmb_gm001 As System.Windows.Forms.ComboBox
    Friend WithEvents Bt_Rvs As System.Windows.Forms.Button
    Friend WithEvents Bt_gm1 As System.Windows.Forms.Button
    Friend WithEvents Bt_gm0 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GridofTKLst As TALLALOR.AEC_GRID
    Friend WithEvents Tab_C001 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P000 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_P001 As System.Windows.Forms.TabPage
    Friend WithEvents Pic_gm01 As System.Windows.Forms.PictureBox
    Friend WithEvents Bt_OK0 As System.Windows.Forms.Button
    Friend WithEvents Bt_Cancel0 As System.Windows.Forms.Button
    Friend WithEvents Bt_Save0 As System.Windows.Forms.Button
    Friend WithEvents Bt_Read0 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Bt_RvsPC As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm002 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm001 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm000 As System.Windows.Forms.TextBox
    Friend WithEvents GridofTKLpc00 As TALLALOR.AEC_GRID
    Friend WithEvents Pic_gm00 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Gpb_gm001 As System.Windows.Forms.GroupBox
    Friend WithEvents Gpb_gm002 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm004 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm003 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm002 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm001 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm000 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm008 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm007 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm006 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm005 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Cmb_gm000 As System.Windows.Forms.ComboBox
    Friend WithEvents Opt_gm005 As System.Windows.Forms.RadioButton
    Friend WithEvents Pic_gm03 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_gm02 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm007 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm006 As System.Windows.Forms.RadioButton
    Friend WithEvents Pnl_gm000 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_gm001 As System.Windows.Forms.Panel
    Friend WithEvents Gpb_gm000 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm009 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm008 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm004 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm003 As System.Windows.Forms.TextBox
    Friend WithEvents GridofTKLpc01 As TALLALOR.AEC_GRID
    Friend WithEvents Pnl_gm002 As System.Windows.Forms.Panel
    Friend WithEvents Gpb_gm003 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm011 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm010 As System.Windows.Forms.RadioButton
    Friend WithEvents Bt_Help0000 As System.Windows.Forms.Button
    Friend WithEvents Bt_Help0001 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Bt_Read1 As System.Windows.Forms.Button
    Friend WithEvents Bt_Save1 As System.Windows.Forms.Button
    Friend WithEvents Bt_OK1 As System.Windows.Forms.Button
    Friend WithEvents Bt_Cancel1 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class

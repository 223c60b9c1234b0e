Partial Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()>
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
        Me.Tab_C008 = New System.Windows.Forms.TabControl()
        Me.Tab_P080 = New System.Windows.Forms.TabPage()
        Me.Pnl_gm0801 = New System.Windows.Forms.Panel()
        Me.GridofKuiSeko = New TALLALOR.AEC_GRID()
        Me.Chk_gm0805 = New System.Windows.Forms.CheckBox()
        Me.Pnl_gm0800 = New System.Windows.Forms.Panel()
        Me.Cmb_gm0800 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm0805 = New System.Windows.Forms.Button()
        Me.Btn_gm0808 = New System.Windows.Forms.Button()
        Me.Btn_gm0806 = New System.Windows.Forms.Button()
        Me.Btn_gm0804 = New System.Windows.Forms.Button()
        Me.Btn_gm0807 = New System.Windows.Forms.Button()
        Me.Gpb_gm0800 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0805 = New System.Windows.Forms.GroupBox()
        Me.Btn_gm0800 = New System.Windows.Forms.Button()
        Me.Opt_gm0818 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0819 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0826 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0887 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0886 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0885 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0884 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0729 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0883 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0882 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0801 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0802 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0801 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0800 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0802 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Opt_gm0804 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Opt_gm0803 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0803 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0881 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0805 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0806 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0804 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0809 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0808 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0807 = New System.Windows.Forms.RadioButton()
        Me.Bt_Help0800 = New System.Windows.Forms.Button()
        Me.Gpb_gm0806 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0811 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0810 = New System.Windows.Forms.RadioButton()
        Me.Tab_P081 = New System.Windows.Forms.TabPage()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0878 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0877 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0807 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0813 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0812 = New System.Windows.Forms.RadioButton()
        Me.Chk_gm0810 = New System.Windows.Forms.CheckBox()
        Me.Gpb_gm0812 = New System.Windows.Forms.GroupBox()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Cmb_gm0811 = New System.Windows.Forms.ComboBox()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Cmb_gm0810 = New System.Windows.Forms.ComboBox()
        Me.Bt_Help0801 = New System.Windows.Forms.Button()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Panel162 = New System.Windows.Forms.Panel()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0864 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0863 = New System.Windows.Forms.RadioButton()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0866 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0865 = New System.Windows.Forms.RadioButton()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0862 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0861 = New System.Windows.Forms.RadioButton()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0872 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0871 = New System.Windows.Forms.RadioButton()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0870 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0869 = New System.Windows.Forms.RadioButton()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0868 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0867 = New System.Windows.Forms.RadioButton()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0858 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0857 = New System.Windows.Forms.RadioButton()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0860 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0859 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0825 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0852 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0851 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0819 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0836 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0835 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0834 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0820 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0831 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0830 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0813 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0829 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0828 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0827 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0814 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0826 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0825 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0811 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0821 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0820 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0818 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0824 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0823 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0822 = New System.Windows.Forms.RadioButton()
        Me.Tab_P082 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0802 = New System.Windows.Forms.Button()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0876 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0875 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0817 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0846 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0845 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0823 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0840 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0839 = New System.Windows.Forms.RadioButton()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0850 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0849 = New System.Windows.Forms.RadioButton()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0874 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0873 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0808 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0810 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0817 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0816 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0809 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0815 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0814 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0824 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0838 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0837 = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0848 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0847 = New System.Windows.Forms.RadioButton()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0856 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0855 = New System.Windows.Forms.RadioButton()
        Me.Tab_P083 = New System.Windows.Forms.TabPage()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Opt_gm0880 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0879 = New System.Windows.Forms.RadioButton()
        Me.Panel563 = New System.Windows.Forms.Panel()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.GridofTKK = New TALLALOR.AEC_GRID()
        Me.Panel564 = New System.Windows.Forms.Panel()
        Me.Label725 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0853 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0854 = New System.Windows.Forms.RadioButton()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Chk_gm0802 = New System.Windows.Forms.CheckBox()
        Me.Chk_gm0801 = New System.Windows.Forms.CheckBox()
        Me.Chk_gm0800 = New System.Windows.Forms.CheckBox()
        Me.Gpb_gm0822 = New System.Windows.Forms.GroupBox()
        Me.GridofCaseName = New TALLALOR.AEC_GRID()
        Me.Bt_Help0803 = New System.Windows.Forms.Button()
        Me.Gpb_gm0821 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0833 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0832 = New System.Windows.Forms.RadioButton()
        Me.Tab_C008.SuspendLayout()
        Me.Tab_P080.SuspendLayout()
        Me.Pnl_gm0801.SuspendLayout()
        CType(Me.GridofKuiSeko, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_gm0800.SuspendLayout()
        Me.Gpb_gm0800.SuspendLayout()
        Me.Gpb_gm0805.SuspendLayout()
        Me.Gpb_gm0826.SuspendLayout()
        Me.Gpb_gm0729.SuspendLayout()
        Me.Gpb_gm0801.SuspendLayout()
        Me.Gpb_gm0802.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Gpb_gm0803.SuspendLayout()
        Me.Gpb_gm0804.SuspendLayout()
        Me.Gpb_gm0806.SuspendLayout()
        Me.Tab_P081.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.Gpb_gm0807.SuspendLayout()
        Me.Gpb_gm0812.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.Panel162.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.Gpb_gm0825.SuspendLayout()
        Me.Gpb_gm0819.SuspendLayout()
        Me.Gpb_gm0820.SuspendLayout()
        Me.Gpb_gm0813.SuspendLayout()
        Me.Gpb_gm0814.SuspendLayout()
        Me.Gpb_gm0811.SuspendLayout()
        Me.Gpb_gm0818.SuspendLayout()
        Me.Tab_P082.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.Gpb_gm0817.SuspendLayout()
        Me.Gpb_gm0823.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.Gpb_gm0808.SuspendLayout()
        Me.Gpb_gm0810.SuspendLayout()
        Me.Gpb_gm0809.SuspendLayout()
        Me.Gpb_gm0824.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.Tab_P083.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel563.SuspendLayout()
        CType(Me.GridofTKK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel564.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.Gpb_gm0822.SuspendLayout()
        CType(Me.GridofCaseName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0821.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C008
        '
        Me.Tab_C008.Controls.Add(Me.Tab_P080)
        Me.Tab_C008.Controls.Add(Me.Tab_P081)
        Me.Tab_C008.Controls.Add(Me.Tab_P082)
        Me.Tab_C008.Controls.Add(Me.Tab_P083)
        Me.Tab_C008.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C008.Location = New System.Drawing.Point(55, 33)
        Me.Tab_C008.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C008.Name = "Tab_C008"
        Me.Tab_C008.SelectedIndex = 0
        Me.Tab_C008.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C008.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C008.TabIndex = 26
        '
        'Tab_P080
        '
        Me.Tab_P080.Controls.Add(Me.Pnl_gm0801)
        Me.Tab_P080.Controls.Add(Me.Gpb_gm0800)
        Me.Tab_P080.Controls.Add(Me.Bt_Help0800)
        Me.Tab_P080.Controls.Add(Me.Gpb_gm0806)
        Me.Tab_P080.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P080.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P080.Name = "Tab_P080"
        Me.Tab_P080.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P080.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P080.TabIndex = 0
        Me.Tab_P080.Text = "計算条件１"
        Me.Tab_P080.UseVisualStyleBackColor = True
        '
        'Pnl_gm0801
        '
        Me.Pnl_gm0801.Controls.Add(Me.GridofKuiSeko)
        Me.Pnl_gm0801.Controls.Add(Me.Chk_gm0805)
        Me.Pnl_gm0801.Controls.Add(Me.Pnl_gm0800)
        Me.Pnl_gm0801.Location = New System.Drawing.Point(3, 349)
        Me.Pnl_gm0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0801.Name = "Pnl_gm0801"
        Me.Pnl_gm0801.Size = New System.Drawing.Size(925, 182)
        Me.Pnl_gm0801.TabIndex = 22
        '
        'GridofKuiSeko
        '
        Me.GridofKuiSeko.AEC_Cell_Col_Flg = True
        Me.GridofKuiSeko.AEC_Cell_EditFlg = True
        Me.GridofKuiSeko.AEC_Cell_MAX_Value = 0
        Me.GridofKuiSeko.AEC_Cell_MIN_Value = 0
        Me.GridofKuiSeko.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKuiSeko.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKuiSeko.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKuiSeko.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKuiSeko.AEC_EnterFlg = False
        Me.GridofKuiSeko.AEC_GridName = ""
        Me.GridofKuiSeko.AEC_Gyo_CFlg = False
        Me.GridofKuiSeko.AEC_Gyo_Nmax = 0
        Me.GridofKuiSeko.AEC_HelpMsgCtl = Nothing
        Me.GridofKuiSeko.AEC_HelpMsgFlag = False
        Me.GridofKuiSeko.Aec_Img_Click_Flg = True
        Me.GridofKuiSeko.AEC_Img_Enb_Change = 0
        Me.GridofKuiSeko.AEC_KeyCmdDelFlg = False
        Me.GridofKuiSeko.AEC_LeaveEv_Flg = 0
        Me.GridofKuiSeko.AEC_LineMenuFlag = False
        Me.GridofKuiSeko.AEC_LineNoFlag = False
        Me.GridofKuiSeko.AEC_ReadOnly_Flg = False
        Me.GridofKuiSeko.AEC_RowCount = 0
        Me.GridofKuiSeko.AEC_SelectCellColor_Flg = False
        Me.GridofKuiSeko.AEC_Txt_Enb_Change = 0
        Me.GridofKuiSeko.AllowUserToAddRows = False
        Me.GridofKuiSeko.AllowUserToDeleteRows = False
        Me.GridofKuiSeko.AllowUserToResizeColumns = False
        Me.GridofKuiSeko.AllowUserToResizeRows = False
        Me.GridofKuiSeko.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKuiSeko.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofKuiSeko.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofKuiSeko.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofKuiSeko.Location = New System.Drawing.Point(3, 36)
        Me.GridofKuiSeko.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofKuiSeko.Name = "GridofKuiSeko"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKuiSeko.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofKuiSeko.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKuiSeko.RowTemplate.Height = 18
        Me.GridofKuiSeko.ShowCellToolTips = False
        Me.GridofKuiSeko.Size = New System.Drawing.Size(920, 138)
        Me.GridofKuiSeko.TabIndex = 2
        '
        'Chk_gm0805
        '
        Me.Chk_gm0805.Location = New System.Drawing.Point(3, 12)
        Me.Chk_gm0805.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0805.Name = "Chk_gm0805"
        Me.Chk_gm0805.Size = New System.Drawing.Size(189, 20)
        Me.Chk_gm0805.TabIndex = 0
        Me.Chk_gm0805.Text = "法線平行方向毎に設定"
        Me.Chk_gm0805.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Chk_gm0805.UseVisualStyleBackColor = True
        '
        'Pnl_gm0800
        '
        Me.Pnl_gm0800.Controls.Add(Me.Cmb_gm0800)
        Me.Pnl_gm0800.Controls.Add(Me.Btn_gm0805)
        Me.Pnl_gm0800.Controls.Add(Me.Btn_gm0808)
        Me.Pnl_gm0800.Controls.Add(Me.Btn_gm0806)
        Me.Pnl_gm0800.Controls.Add(Me.Btn_gm0804)
        Me.Pnl_gm0800.Controls.Add(Me.Btn_gm0807)
        Me.Pnl_gm0800.Location = New System.Drawing.Point(196, 4)
        Me.Pnl_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0800.Name = "Pnl_gm0800"
        Me.Pnl_gm0800.Size = New System.Drawing.Size(688, 29)
        Me.Pnl_gm0800.TabIndex = 1
        '
        'Cmb_gm0800
        '
        Me.Cmb_gm0800.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0800.FormattingEnabled = True
        Me.Cmb_gm0800.Location = New System.Drawing.Point(3, 3)
        Me.Cmb_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0800.Name = "Cmb_gm0800"
        Me.Cmb_gm0800.Size = New System.Drawing.Size(256, 23)
        Me.Cmb_gm0800.TabIndex = 0
        '
        'Btn_gm0805
        '
        Me.Btn_gm0805.Location = New System.Drawing.Point(304, 2)
        Me.Btn_gm0805.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0805.Name = "Btn_gm0805"
        Me.Btn_gm0805.Size = New System.Drawing.Size(46, 25)
        Me.Btn_gm0805.TabIndex = 2
        Me.Btn_gm0805.Text = "<"
        Me.Btn_gm0805.UseVisualStyleBackColor = True
        '
        'Btn_gm0808
        '
        Me.Btn_gm0808.Location = New System.Drawing.Point(439, 2)
        Me.Btn_gm0808.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0808.Name = "Btn_gm0808"
        Me.Btn_gm0808.Size = New System.Drawing.Size(223, 25)
        Me.Btn_gm0808.TabIndex = 5
        Me.Btn_gm0808.Text = "法線平行方向一括コピー"
        Me.Btn_gm0808.UseVisualStyleBackColor = True
        '
        'Btn_gm0806
        '
        Me.Btn_gm0806.Location = New System.Drawing.Point(349, 2)
        Me.Btn_gm0806.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0806.Name = "Btn_gm0806"
        Me.Btn_gm0806.Size = New System.Drawing.Size(46, 25)
        Me.Btn_gm0806.TabIndex = 3
        Me.Btn_gm0806.Text = ">"
        Me.Btn_gm0806.UseVisualStyleBackColor = True
        '
        'Btn_gm0804
        '
        Me.Btn_gm0804.Location = New System.Drawing.Point(259, 2)
        Me.Btn_gm0804.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0804.Name = "Btn_gm0804"
        Me.Btn_gm0804.Size = New System.Drawing.Size(46, 25)
        Me.Btn_gm0804.TabIndex = 1
        Me.Btn_gm0804.Text = "<<"
        Me.Btn_gm0804.UseVisualStyleBackColor = True
        '
        'Btn_gm0807
        '
        Me.Btn_gm0807.Location = New System.Drawing.Point(394, 2)
        Me.Btn_gm0807.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0807.Name = "Btn_gm0807"
        Me.Btn_gm0807.Size = New System.Drawing.Size(46, 25)
        Me.Btn_gm0807.TabIndex = 4
        Me.Btn_gm0807.Text = ">>"
        Me.Btn_gm0807.UseVisualStyleBackColor = True
        '
        'Gpb_gm0800
        '
        Me.Gpb_gm0800.Controls.Add(Me.Gpb_gm0805)
        Me.Gpb_gm0800.Controls.Add(Me.Gpb_gm0826)
        Me.Gpb_gm0800.Controls.Add(Me.Gpb_gm0729)
        Me.Gpb_gm0800.Controls.Add(Me.Gpb_gm0801)
        Me.Gpb_gm0800.Controls.Add(Me.Gpb_gm0802)
        Me.Gpb_gm0800.Controls.Add(Me.Gpb_gm0803)
        Me.Gpb_gm0800.Controls.Add(Me.Gpb_gm0804)
        Me.Gpb_gm0800.Location = New System.Drawing.Point(6, 29)
        Me.Gpb_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0800.Name = "Gpb_gm0800"
        Me.Gpb_gm0800.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0800.Size = New System.Drawing.Size(920, 312)
        Me.Gpb_gm0800.TabIndex = 0
        Me.Gpb_gm0800.TabStop = False
        Me.Gpb_gm0800.Text = "フレーム計算"
        '
        'Gpb_gm0805
        '
        Me.Gpb_gm0805.Controls.Add(Me.Btn_gm0800)
        Me.Gpb_gm0805.Controls.Add(Me.Opt_gm0818)
        Me.Gpb_gm0805.Controls.Add(Me.Opt_gm0819)
        Me.Gpb_gm0805.Location = New System.Drawing.Point(11, 97)
        Me.Gpb_gm0805.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0805.Name = "Gpb_gm0805"
        Me.Gpb_gm0805.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0805.Size = New System.Drawing.Size(275, 79)
        Me.Gpb_gm0805.TabIndex = 4
        Me.Gpb_gm0805.TabStop = False
        Me.Gpb_gm0805.Text = "杭本数の設定"
        '
        'Btn_gm0800
        '
        Me.Btn_gm0800.Location = New System.Drawing.Point(122, 43)
        Me.Btn_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0800.Name = "Btn_gm0800"
        Me.Btn_gm0800.Size = New System.Drawing.Size(130, 24)
        Me.Btn_gm0800.TabIndex = 2
        Me.Btn_gm0800.Text = "杭本数設定"
        Me.Btn_gm0800.UseVisualStyleBackColor = True
        '
        'Opt_gm0818
        '
        Me.Opt_gm0818.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0818.Location = New System.Drawing.Point(34, 19)
        Me.Opt_gm0818.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0818.Name = "Opt_gm0818"
        Me.Opt_gm0818.Size = New System.Drawing.Size(85, 24)
        Me.Opt_gm0818.TabIndex = 0
        Me.Opt_gm0818.TabStop = True
        Me.Opt_gm0818.Text = "自動設定"
        Me.Opt_gm0818.UseVisualStyleBackColor = True
        '
        'Opt_gm0819
        '
        Me.Opt_gm0819.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0819.Location = New System.Drawing.Point(34, 44)
        Me.Opt_gm0819.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0819.Name = "Opt_gm0819"
        Me.Opt_gm0819.Size = New System.Drawing.Size(85, 24)
        Me.Opt_gm0819.TabIndex = 1
        Me.Opt_gm0819.TabStop = True
        Me.Opt_gm0819.Text = "直接入力"
        Me.Opt_gm0819.UseVisualStyleBackColor = True
        '
        'Gpb_gm0826
        '
        Me.Gpb_gm0826.Controls.Add(Me.Opt_gm0887)
        Me.Gpb_gm0826.Controls.Add(Me.Opt_gm0886)
        Me.Gpb_gm0826.Controls.Add(Me.Opt_gm0885)
        Me.Gpb_gm0826.Controls.Add(Me.Opt_gm0884)
        Me.Gpb_gm0826.Location = New System.Drawing.Point(592, 16)
        Me.Gpb_gm0826.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0826.Name = "Gpb_gm0826"
        Me.Gpb_gm0826.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0826.Size = New System.Drawing.Size(313, 118)
        Me.Gpb_gm0826.TabIndex = 6
        Me.Gpb_gm0826.TabStop = False
        Me.Gpb_gm0826.Text = "中堀鋼管（平成29年道路橋示方書）"
        '
        'Opt_gm0887
        '
        Me.Opt_gm0887.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0887.Location = New System.Drawing.Point(17, 88)
        Me.Opt_gm0887.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0887.Name = "Opt_gm0887"
        Me.Opt_gm0887.Size = New System.Drawing.Size(272, 24)
        Me.Opt_gm0887.TabIndex = 3
        Me.Opt_gm0887.TabStop = True
        Me.Opt_gm0887.Text = "セメントミルク噴出撹拌方式（先端砂礫層）"
        Me.Opt_gm0887.UseVisualStyleBackColor = True
        '
        'Opt_gm0886
        '
        Me.Opt_gm0886.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0886.Location = New System.Drawing.Point(17, 65)
        Me.Opt_gm0886.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0886.Name = "Opt_gm0886"
        Me.Opt_gm0886.Size = New System.Drawing.Size(272, 24)
        Me.Opt_gm0886.TabIndex = 2
        Me.Opt_gm0886.TabStop = True
        Me.Opt_gm0886.Text = "セメントミルク噴出攪拌方式（先端砂層）"
        Me.Opt_gm0886.UseVisualStyleBackColor = True
        '
        'Opt_gm0885
        '
        Me.Opt_gm0885.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0885.Location = New System.Drawing.Point(17, 42)
        Me.Opt_gm0885.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0885.Name = "Opt_gm0885"
        Me.Opt_gm0885.Size = New System.Drawing.Size(272, 24)
        Me.Opt_gm0885.TabIndex = 1
        Me.Opt_gm0885.TabStop = True
        Me.Opt_gm0885.Text = "最終打撃方式（先端砂層及び砂礫層）"
        Me.Opt_gm0885.UseVisualStyleBackColor = True
        '
        'Opt_gm0884
        '
        Me.Opt_gm0884.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0884.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0884.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0884.Name = "Opt_gm0884"
        Me.Opt_gm0884.Size = New System.Drawing.Size(272, 24)
        Me.Opt_gm0884.TabIndex = 0
        Me.Opt_gm0884.TabStop = True
        Me.Opt_gm0884.Text = "最終打撃方式（先端粘性土層）"
        Me.Opt_gm0884.UseVisualStyleBackColor = True
        '
        'Gpb_gm0729
        '
        Me.Gpb_gm0729.Controls.Add(Me.Opt_gm0883)
        Me.Gpb_gm0729.Controls.Add(Me.Opt_gm0882)
        Me.Gpb_gm0729.Location = New System.Drawing.Point(592, 252)
        Me.Gpb_gm0729.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0729.Name = "Gpb_gm0729"
        Me.Gpb_gm0729.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0729.Size = New System.Drawing.Size(313, 52)
        Me.Gpb_gm0729.TabIndex = 5
        Me.Gpb_gm0729.TabStop = False
        Me.Gpb_gm0729.Text = "周面摩擦の算出に用いる長さ"
        '
        'Opt_gm0883
        '
        Me.Opt_gm0883.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0883.Location = New System.Drawing.Point(179, 19)
        Me.Opt_gm0883.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0883.Name = "Opt_gm0883"
        Me.Opt_gm0883.Size = New System.Drawing.Size(110, 24)
        Me.Opt_gm0883.TabIndex = 1
        Me.Opt_gm0883.TabStop = True
        Me.Opt_gm0883.Text = "鉛直方向長さ"
        Me.Opt_gm0883.UseVisualStyleBackColor = True
        '
        'Opt_gm0882
        '
        Me.Opt_gm0882.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0882.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0882.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0882.Name = "Opt_gm0882"
        Me.Opt_gm0882.Size = New System.Drawing.Size(110, 24)
        Me.Opt_gm0882.TabIndex = 0
        Me.Opt_gm0882.TabStop = True
        Me.Opt_gm0882.Text = "実寸長"
        Me.Opt_gm0882.UseVisualStyleBackColor = True
        '
        'Gpb_gm0801
        '
        Me.Gpb_gm0801.Controls.Add(Me.Opt_gm0802)
        Me.Gpb_gm0801.Controls.Add(Me.Opt_gm0801)
        Me.Gpb_gm0801.Controls.Add(Me.Opt_gm0800)
        Me.Gpb_gm0801.Location = New System.Drawing.Point(11, 16)
        Me.Gpb_gm0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0801.Name = "Gpb_gm0801"
        Me.Gpb_gm0801.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0801.Size = New System.Drawing.Size(275, 73)
        Me.Gpb_gm0801.TabIndex = 0
        Me.Gpb_gm0801.TabStop = False
        Me.Gpb_gm0801.Text = "杭先端支持条件"
        '
        'Opt_gm0802
        '
        Me.Opt_gm0802.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0802.Location = New System.Drawing.Point(180, 19)
        Me.Opt_gm0802.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0802.Name = "Opt_gm0802"
        Me.Opt_gm0802.Size = New System.Drawing.Size(72, 46)
        Me.Opt_gm0802.TabIndex = 2
        Me.Opt_gm0802.TabStop = True
        Me.Opt_gm0802.Text = "水平" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ローラー"
        Me.Opt_gm0802.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0802.UseVisualStyleBackColor = True
        '
        'Opt_gm0801
        '
        Me.Opt_gm0801.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0801.Location = New System.Drawing.Point(107, 19)
        Me.Opt_gm0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0801.Name = "Opt_gm0801"
        Me.Opt_gm0801.Size = New System.Drawing.Size(72, 46)
        Me.Opt_gm0801.TabIndex = 1
        Me.Opt_gm0801.TabStop = True
        Me.Opt_gm0801.Text = "ピン"
        Me.Opt_gm0801.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0801.UseVisualStyleBackColor = True
        '
        'Opt_gm0800
        '
        Me.Opt_gm0800.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0800.Location = New System.Drawing.Point(34, 19)
        Me.Opt_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0800.Name = "Opt_gm0800"
        Me.Opt_gm0800.Size = New System.Drawing.Size(72, 46)
        Me.Opt_gm0800.TabIndex = 0
        Me.Opt_gm0800.TabStop = True
        Me.Opt_gm0800.Text = "固定"
        Me.Opt_gm0800.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0800.UseVisualStyleBackColor = True
        '
        'Gpb_gm0802
        '
        Me.Gpb_gm0802.Controls.Add(Me.Panel1)
        Me.Gpb_gm0802.Location = New System.Drawing.Point(300, 116)
        Me.Gpb_gm0802.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0802.Name = "Gpb_gm0802"
        Me.Gpb_gm0802.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0802.Size = New System.Drawing.Size(275, 60)
        Me.Gpb_gm0802.TabIndex = 1
        Me.Gpb_gm0802.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Opt_gm0804)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Opt_gm0803)
        Me.Panel1.Location = New System.Drawing.Point(4, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(268, 40)
        Me.Panel1.TabIndex = 7
        '
        'Opt_gm0804
        '
        Me.Opt_gm0804.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0804.Location = New System.Drawing.Point(204, 5)
        Me.Opt_gm0804.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0804.Name = "Opt_gm0804"
        Me.Opt_gm0804.Size = New System.Drawing.Size(60, 31)
        Me.Opt_gm0804.TabIndex = 1
        Me.Opt_gm0804.TabStop = True
        Me.Opt_gm0804.Text = "する"
        Me.Opt_gm0804.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0804.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "杭自重の考慮"
        '
        'Opt_gm0803
        '
        Me.Opt_gm0803.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0803.Location = New System.Drawing.Point(144, 5)
        Me.Opt_gm0803.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0803.Name = "Opt_gm0803"
        Me.Opt_gm0803.Size = New System.Drawing.Size(60, 31)
        Me.Opt_gm0803.TabIndex = 0
        Me.Opt_gm0803.TabStop = True
        Me.Opt_gm0803.Text = "しない"
        Me.Opt_gm0803.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0803.UseVisualStyleBackColor = True
        '
        'Gpb_gm0803
        '
        Me.Gpb_gm0803.Controls.Add(Me.Opt_gm0881)
        Me.Gpb_gm0803.Controls.Add(Me.Opt_gm0805)
        Me.Gpb_gm0803.Controls.Add(Me.Opt_gm0806)
        Me.Gpb_gm0803.Location = New System.Drawing.Point(300, 16)
        Me.Gpb_gm0803.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0803.Name = "Gpb_gm0803"
        Me.Gpb_gm0803.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0803.Size = New System.Drawing.Size(275, 94)
        Me.Gpb_gm0803.TabIndex = 2
        Me.Gpb_gm0803.TabStop = False
        Me.Gpb_gm0803.Text = "杭の軸方向バネ定数の係数aの設定"
        '
        'Opt_gm0881
        '
        Me.Opt_gm0881.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0881.Location = New System.Drawing.Point(17, 64)
        Me.Opt_gm0881.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0881.Name = "Opt_gm0881"
        Me.Opt_gm0881.Size = New System.Drawing.Size(240, 24)
        Me.Opt_gm0881.TabIndex = 2
        Me.Opt_gm0881.TabStop = True
        Me.Opt_gm0881.Text = "平成29年道路橋示方書による算定"
        Me.Opt_gm0881.UseVisualStyleBackColor = True
        '
        'Opt_gm0805
        '
        Me.Opt_gm0805.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0805.Location = New System.Drawing.Point(17, 41)
        Me.Opt_gm0805.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0805.Name = "Opt_gm0805"
        Me.Opt_gm0805.Size = New System.Drawing.Size(240, 24)
        Me.Opt_gm0805.TabIndex = 1
        Me.Opt_gm0805.TabStop = True
        Me.Opt_gm0805.Text = "平成24年道路橋示方書による算定"
        Me.Opt_gm0805.UseVisualStyleBackColor = True
        '
        'Opt_gm0806
        '
        Me.Opt_gm0806.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0806.Location = New System.Drawing.Point(17, 18)
        Me.Opt_gm0806.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0806.Name = "Opt_gm0806"
        Me.Opt_gm0806.Size = New System.Drawing.Size(240, 24)
        Me.Opt_gm0806.TabIndex = 0
        Me.Opt_gm0806.TabStop = True
        Me.Opt_gm0806.Text = "a = 1.0 として算定"
        Me.Opt_gm0806.UseVisualStyleBackColor = True
        '
        'Gpb_gm0804
        '
        Me.Gpb_gm0804.Controls.Add(Me.Opt_gm0809)
        Me.Gpb_gm0804.Controls.Add(Me.Opt_gm0808)
        Me.Gpb_gm0804.Controls.Add(Me.Opt_gm0807)
        Me.Gpb_gm0804.Location = New System.Drawing.Point(592, 137)
        Me.Gpb_gm0804.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0804.Name = "Gpb_gm0804"
        Me.Gpb_gm0804.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0804.Size = New System.Drawing.Size(313, 94)
        Me.Gpb_gm0804.TabIndex = 3
        Me.Gpb_gm0804.TabStop = False
        Me.Gpb_gm0804.Text = "鋼管杭の打設工法（平成24年道路橋示方書）"
        '
        'Opt_gm0809
        '
        Me.Opt_gm0809.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0809.Location = New System.Drawing.Point(17, 65)
        Me.Opt_gm0809.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0809.Name = "Opt_gm0809"
        Me.Opt_gm0809.Size = New System.Drawing.Size(272, 24)
        Me.Opt_gm0809.TabIndex = 2
        Me.Opt_gm0809.TabStop = True
        Me.Opt_gm0809.Text = "中堀鋼管（道路橋示方書）"
        Me.Opt_gm0809.UseVisualStyleBackColor = True
        '
        'Opt_gm0808
        '
        Me.Opt_gm0808.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0808.Location = New System.Drawing.Point(17, 42)
        Me.Opt_gm0808.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0808.Name = "Opt_gm0808"
        Me.Opt_gm0808.Size = New System.Drawing.Size(272, 24)
        Me.Opt_gm0808.TabIndex = 1
        Me.Opt_gm0808.TabStop = True
        Me.Opt_gm0808.Text = "打込鋼管（バイブロハンマ工法）"
        Me.Opt_gm0808.UseVisualStyleBackColor = True
        '
        'Opt_gm0807
        '
        Me.Opt_gm0807.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0807.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0807.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0807.Name = "Opt_gm0807"
        Me.Opt_gm0807.Size = New System.Drawing.Size(272, 24)
        Me.Opt_gm0807.TabIndex = 0
        Me.Opt_gm0807.TabStop = True
        Me.Opt_gm0807.Text = "打込鋼管（打撃工法）"
        Me.Opt_gm0807.UseVisualStyleBackColor = True
        '
        'Bt_Help0800
        '
        Me.Bt_Help0800.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0800.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0800.Name = "Bt_Help0800"
        Me.Bt_Help0800.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0800.TabIndex = 21
        Me.Bt_Help0800.Text = "ヘルプ"
        Me.Bt_Help0800.UseVisualStyleBackColor = True
        '
        'Gpb_gm0806
        '
        Me.Gpb_gm0806.Controls.Add(Me.Opt_gm0811)
        Me.Gpb_gm0806.Controls.Add(Me.Opt_gm0810)
        Me.Gpb_gm0806.Location = New System.Drawing.Point(996, 368)
        Me.Gpb_gm0806.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0806.Name = "Gpb_gm0806"
        Me.Gpb_gm0806.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0806.Size = New System.Drawing.Size(227, 75)
        Me.Gpb_gm0806.TabIndex = 1
        Me.Gpb_gm0806.TabStop = False
        Me.Gpb_gm0806.Text = "梁－上載荷重の計算"
        '
        'Opt_gm0811
        '
        Me.Opt_gm0811.AutoSize = True
        Me.Opt_gm0811.Location = New System.Drawing.Point(20, 44)
        Me.Opt_gm0811.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0811.Name = "Opt_gm0811"
        Me.Opt_gm0811.Size = New System.Drawing.Size(132, 19)
        Me.Opt_gm0811.TabIndex = 1
        Me.Opt_gm0811.TabStop = True
        Me.Opt_gm0811.Text = "影響線により計算"
        Me.Opt_gm0811.UseVisualStyleBackColor = True
        '
        'Opt_gm0810
        '
        Me.Opt_gm0810.AutoSize = True
        Me.Opt_gm0810.Location = New System.Drawing.Point(20, 19)
        Me.Opt_gm0810.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0810.Name = "Opt_gm0810"
        Me.Opt_gm0810.Size = New System.Drawing.Size(153, 19)
        Me.Opt_gm0810.TabIndex = 0
        Me.Opt_gm0810.TabStop = True
        Me.Opt_gm0810.Text = "ﾌﾚｰﾑ解析により計算"
        Me.Opt_gm0810.UseVisualStyleBackColor = True
        '
        'Tab_P081
        '
        Me.Tab_P081.Controls.Add(Me.GroupBox36)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0807)
        Me.Tab_P081.Controls.Add(Me.Chk_gm0810)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0812)
        Me.Tab_P081.Controls.Add(Me.Bt_Help0801)
        Me.Tab_P081.Controls.Add(Me.GroupBox18)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0825)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0819)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0820)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0813)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0814)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0811)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0818)
        Me.Tab_P081.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P081.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P081.Name = "Tab_P081"
        Me.Tab_P081.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P081.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P081.TabIndex = 1
        Me.Tab_P081.Text = "計算条件２"
        Me.Tab_P081.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Opt_gm0878)
        Me.GroupBox36.Controls.Add(Me.Opt_gm0877)
        Me.GroupBox36.Location = New System.Drawing.Point(322, 217)
        Me.GroupBox36.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox36.Size = New System.Drawing.Size(379, 50)
        Me.GroupBox36.TabIndex = 6
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "設計用値－せん断力の算定方法"
        '
        'Opt_gm0878
        '
        Me.Opt_gm0878.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0878.Location = New System.Drawing.Point(192, 18)
        Me.Opt_gm0878.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0878.Name = "Opt_gm0878"
        Me.Opt_gm0878.Size = New System.Drawing.Size(173, 24)
        Me.Opt_gm0878.TabIndex = 1
        Me.Opt_gm0878.TabStop = True
        Me.Opt_gm0878.Text = "絶対値で最大のせん断力"
        Me.Opt_gm0878.UseVisualStyleBackColor = True
        '
        'Opt_gm0877
        '
        Me.Opt_gm0877.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0877.Location = New System.Drawing.Point(17, 18)
        Me.Opt_gm0877.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0877.Name = "Opt_gm0877"
        Me.Opt_gm0877.Size = New System.Drawing.Size(173, 24)
        Me.Opt_gm0877.TabIndex = 0
        Me.Opt_gm0877.TabStop = True
        Me.Opt_gm0877.Text = "各符号で最大のせん断力"
        Me.Opt_gm0877.UseVisualStyleBackColor = True
        '
        'Gpb_gm0807
        '
        Me.Gpb_gm0807.Controls.Add(Me.Opt_gm0813)
        Me.Gpb_gm0807.Controls.Add(Me.Opt_gm0812)
        Me.Gpb_gm0807.Location = New System.Drawing.Point(35, 85)
        Me.Gpb_gm0807.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0807.Name = "Gpb_gm0807"
        Me.Gpb_gm0807.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0807.Size = New System.Drawing.Size(274, 50)
        Me.Gpb_gm0807.TabIndex = 6
        Me.Gpb_gm0807.TabStop = False
        Me.Gpb_gm0807.Text = "梁－揚圧力の計算"
        '
        'Opt_gm0813
        '
        Me.Opt_gm0813.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0813.Location = New System.Drawing.Point(140, 18)
        Me.Opt_gm0813.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0813.Name = "Opt_gm0813"
        Me.Opt_gm0813.Size = New System.Drawing.Size(123, 24)
        Me.Opt_gm0813.TabIndex = 1
        Me.Opt_gm0813.TabStop = True
        Me.Opt_gm0813.Text = "影響線"
        Me.Opt_gm0813.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0813.UseVisualStyleBackColor = True
        '
        'Opt_gm0812
        '
        Me.Opt_gm0812.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0812.Location = New System.Drawing.Point(17, 18)
        Me.Opt_gm0812.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0812.Name = "Opt_gm0812"
        Me.Opt_gm0812.Size = New System.Drawing.Size(123, 24)
        Me.Opt_gm0812.TabIndex = 0
        Me.Opt_gm0812.TabStop = True
        Me.Opt_gm0812.Text = "全載荷"
        Me.Opt_gm0812.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0812.UseVisualStyleBackColor = True
        '
        'Chk_gm0810
        '
        Me.Chk_gm0810.AutoSize = True
        Me.Chk_gm0810.Location = New System.Drawing.Point(72, 222)
        Me.Chk_gm0810.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0810.Name = "Chk_gm0810"
        Me.Chk_gm0810.Size = New System.Drawing.Size(237, 19)
        Me.Chk_gm0810.TabIndex = 4
        Me.Chk_gm0810.Text = "最大純かぶり(100mm)の制限を行う"
        Me.Chk_gm0810.UseVisualStyleBackColor = True
        '
        'Gpb_gm0812
        '
        Me.Gpb_gm0812.Controls.Add(Me.Label310)
        Me.Gpb_gm0812.Controls.Add(Me.Cmb_gm0811)
        Me.Gpb_gm0812.Controls.Add(Me.Label305)
        Me.Gpb_gm0812.Controls.Add(Me.Cmb_gm0810)
        Me.Gpb_gm0812.Location = New System.Drawing.Point(35, 143)
        Me.Gpb_gm0812.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0812.Name = "Gpb_gm0812"
        Me.Gpb_gm0812.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0812.Size = New System.Drawing.Size(274, 79)
        Me.Gpb_gm0812.TabIndex = 3
        Me.Gpb_gm0812.TabStop = False
        Me.Gpb_gm0812.Text = "使用鉄筋径"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(125, 49)
        Me.Label310.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(52, 15)
        Me.Label310.TabIndex = 3
        Me.Label310.Text = "下限値"
        '
        'Cmb_gm0811
        '
        Me.Cmb_gm0811.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0811.FormattingEnabled = True
        Me.Cmb_gm0811.Location = New System.Drawing.Point(189, 44)
        Me.Cmb_gm0811.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0811.Name = "Cmb_gm0811"
        Me.Cmb_gm0811.Size = New System.Drawing.Size(72, 23)
        Me.Cmb_gm0811.TabIndex = 2
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(125, 20)
        Me.Label305.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(52, 15)
        Me.Label305.TabIndex = 1
        Me.Label305.Text = "上限値"
        '
        'Cmb_gm0810
        '
        Me.Cmb_gm0810.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0810.FormattingEnabled = True
        Me.Cmb_gm0810.Location = New System.Drawing.Point(189, 15)
        Me.Cmb_gm0810.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0810.Name = "Cmb_gm0810"
        Me.Cmb_gm0810.Size = New System.Drawing.Size(72, 23)
        Me.Cmb_gm0810.TabIndex = 0
        '
        'Bt_Help0801
        '
        Me.Bt_Help0801.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0801.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0801.Name = "Bt_Help0801"
        Me.Bt_Help0801.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0801.TabIndex = 21
        Me.Bt_Help0801.Text = "ヘルプ"
        Me.Bt_Help0801.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Panel162)
        Me.GroupBox18.Location = New System.Drawing.Point(35, 285)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox18.Size = New System.Drawing.Size(524, 209)
        Me.GroupBox18.TabIndex = 7
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "主桁－連結部" & Global.Microsoft.VisualBasic.ChrW(12288) & "検討断面"
        '
        'Panel162
        '
        Me.Panel162.Controls.Add(Me.GroupBox29)
        Me.Panel162.Controls.Add(Me.GroupBox24)
        Me.Panel162.Controls.Add(Me.GroupBox30)
        Me.Panel162.Controls.Add(Me.GroupBox22)
        Me.Panel162.Controls.Add(Me.GroupBox23)
        Me.Panel162.Location = New System.Drawing.Point(8, 16)
        Me.Panel162.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(512, 190)
        Me.Panel162.TabIndex = 0
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.GroupBox28)
        Me.GroupBox29.Controls.Add(Me.GroupBox27)
        Me.GroupBox29.Location = New System.Drawing.Point(340, 5)
        Me.GroupBox29.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox29.Size = New System.Drawing.Size(169, 181)
        Me.GroupBox29.TabIndex = 1
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "割増厚の考慮"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Opt_gm0864)
        Me.GroupBox28.Controls.Add(Me.Opt_gm0863)
        Me.GroupBox28.Location = New System.Drawing.Point(4, 19)
        Me.GroupBox28.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox28.Size = New System.Drawing.Size(161, 50)
        Me.GroupBox28.TabIndex = 0
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "連結部A"
        '
        'Opt_gm0864
        '
        Me.Opt_gm0864.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0864.Location = New System.Drawing.Point(81, 19)
        Me.Opt_gm0864.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0864.Name = "Opt_gm0864"
        Me.Opt_gm0864.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0864.TabIndex = 1
        Me.Opt_gm0864.TabStop = True
        Me.Opt_gm0864.Text = "する"
        Me.Opt_gm0864.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0864.UseVisualStyleBackColor = True
        '
        'Opt_gm0863
        '
        Me.Opt_gm0863.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0863.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0863.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0863.Name = "Opt_gm0863"
        Me.Opt_gm0863.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0863.TabIndex = 0
        Me.Opt_gm0863.TabStop = True
        Me.Opt_gm0863.Text = "しない"
        Me.Opt_gm0863.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0863.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Opt_gm0866)
        Me.GroupBox27.Controls.Add(Me.Opt_gm0865)
        Me.GroupBox27.Location = New System.Drawing.Point(4, 71)
        Me.GroupBox27.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox27.Size = New System.Drawing.Size(161, 50)
        Me.GroupBox27.TabIndex = 1
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "連結部B"
        '
        'Opt_gm0866
        '
        Me.Opt_gm0866.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0866.Location = New System.Drawing.Point(81, 19)
        Me.Opt_gm0866.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0866.Name = "Opt_gm0866"
        Me.Opt_gm0866.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0866.TabIndex = 1
        Me.Opt_gm0866.TabStop = True
        Me.Opt_gm0866.Text = "する"
        Me.Opt_gm0866.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0866.UseVisualStyleBackColor = True
        '
        'Opt_gm0865
        '
        Me.Opt_gm0865.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0865.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0865.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0865.Name = "Opt_gm0865"
        Me.Opt_gm0865.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0865.TabIndex = 0
        Me.Opt_gm0865.TabStop = True
        Me.Opt_gm0865.Text = "しない"
        Me.Opt_gm0865.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0865.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Opt_gm0862)
        Me.GroupBox24.Controls.Add(Me.Opt_gm0861)
        Me.GroupBox24.Location = New System.Drawing.Point(4, 128)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox24.Size = New System.Drawing.Size(161, 50)
        Me.GroupBox24.TabIndex = 2
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "連結部C"
        '
        'Opt_gm0862
        '
        Me.Opt_gm0862.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0862.Location = New System.Drawing.Point(81, 19)
        Me.Opt_gm0862.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0862.Name = "Opt_gm0862"
        Me.Opt_gm0862.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0862.TabIndex = 1
        Me.Opt_gm0862.TabStop = True
        Me.Opt_gm0862.Text = "標準部"
        Me.Opt_gm0862.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0862.UseVisualStyleBackColor = True
        '
        'Opt_gm0861
        '
        Me.Opt_gm0861.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0861.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0861.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0861.Name = "Opt_gm0861"
        Me.Opt_gm0861.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0861.TabIndex = 0
        Me.Opt_gm0861.TabStop = True
        Me.Opt_gm0861.Text = "支点部"
        Me.Opt_gm0861.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0861.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.GroupBox35)
        Me.GroupBox30.Controls.Add(Me.GroupBox34)
        Me.GroupBox30.Controls.Add(Me.GroupBox26)
        Me.GroupBox30.Location = New System.Drawing.Point(168, 5)
        Me.GroupBox30.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox30.Size = New System.Drawing.Size(169, 181)
        Me.GroupBox30.TabIndex = 2
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "中空部の考慮"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Opt_gm0872)
        Me.GroupBox35.Controls.Add(Me.Opt_gm0871)
        Me.GroupBox35.Location = New System.Drawing.Point(4, 123)
        Me.GroupBox35.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox35.Size = New System.Drawing.Size(161, 50)
        Me.GroupBox35.TabIndex = 2
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "連結部C"
        '
        'Opt_gm0872
        '
        Me.Opt_gm0872.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0872.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0872.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0872.Name = "Opt_gm0872"
        Me.Opt_gm0872.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0872.TabIndex = 0
        Me.Opt_gm0872.TabStop = True
        Me.Opt_gm0872.Text = "しない"
        Me.Opt_gm0872.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0872.UseVisualStyleBackColor = True
        '
        'Opt_gm0871
        '
        Me.Opt_gm0871.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0871.Location = New System.Drawing.Point(81, 19)
        Me.Opt_gm0871.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0871.Name = "Opt_gm0871"
        Me.Opt_gm0871.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0871.TabIndex = 1
        Me.Opt_gm0871.TabStop = True
        Me.Opt_gm0871.Text = "する"
        Me.Opt_gm0871.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0871.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Opt_gm0870)
        Me.GroupBox34.Controls.Add(Me.Opt_gm0869)
        Me.GroupBox34.Location = New System.Drawing.Point(4, 71)
        Me.GroupBox34.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox34.Size = New System.Drawing.Size(161, 50)
        Me.GroupBox34.TabIndex = 1
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "連結部B"
        '
        'Opt_gm0870
        '
        Me.Opt_gm0870.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0870.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0870.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0870.Name = "Opt_gm0870"
        Me.Opt_gm0870.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0870.TabIndex = 0
        Me.Opt_gm0870.TabStop = True
        Me.Opt_gm0870.Text = "しない"
        Me.Opt_gm0870.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0870.UseVisualStyleBackColor = True
        '
        'Opt_gm0869
        '
        Me.Opt_gm0869.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0869.Location = New System.Drawing.Point(81, 19)
        Me.Opt_gm0869.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0869.Name = "Opt_gm0869"
        Me.Opt_gm0869.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0869.TabIndex = 1
        Me.Opt_gm0869.TabStop = True
        Me.Opt_gm0869.Text = "する"
        Me.Opt_gm0869.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0869.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Opt_gm0868)
        Me.GroupBox26.Controls.Add(Me.Opt_gm0867)
        Me.GroupBox26.Location = New System.Drawing.Point(4, 19)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox26.Size = New System.Drawing.Size(161, 50)
        Me.GroupBox26.TabIndex = 0
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "連結部A"
        '
        'Opt_gm0868
        '
        Me.Opt_gm0868.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0868.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0868.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0868.Name = "Opt_gm0868"
        Me.Opt_gm0868.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0868.TabIndex = 0
        Me.Opt_gm0868.TabStop = True
        Me.Opt_gm0868.Text = "しない"
        Me.Opt_gm0868.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0868.UseVisualStyleBackColor = True
        '
        'Opt_gm0867
        '
        Me.Opt_gm0867.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0867.Location = New System.Drawing.Point(81, 19)
        Me.Opt_gm0867.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0867.Name = "Opt_gm0867"
        Me.Opt_gm0867.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0867.TabIndex = 1
        Me.Opt_gm0867.TabStop = True
        Me.Opt_gm0867.Text = "する"
        Me.Opt_gm0867.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0867.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Opt_gm0858)
        Me.GroupBox22.Controls.Add(Me.Opt_gm0857)
        Me.GroupBox22.Location = New System.Drawing.Point(4, 25)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox22.Size = New System.Drawing.Size(161, 50)
        Me.GroupBox22.TabIndex = 0
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "連結部A"
        '
        'Opt_gm0858
        '
        Me.Opt_gm0858.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0858.Location = New System.Drawing.Point(81, 19)
        Me.Opt_gm0858.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0858.Name = "Opt_gm0858"
        Me.Opt_gm0858.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0858.TabIndex = 1
        Me.Opt_gm0858.TabStop = True
        Me.Opt_gm0858.Text = "標準部"
        Me.Opt_gm0858.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0858.UseVisualStyleBackColor = True
        '
        'Opt_gm0857
        '
        Me.Opt_gm0857.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0857.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0857.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0857.Name = "Opt_gm0857"
        Me.Opt_gm0857.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0857.TabIndex = 0
        Me.Opt_gm0857.TabStop = True
        Me.Opt_gm0857.Text = "支点部"
        Me.Opt_gm0857.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0857.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Opt_gm0860)
        Me.GroupBox23.Controls.Add(Me.Opt_gm0859)
        Me.GroupBox23.Location = New System.Drawing.Point(4, 76)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Size = New System.Drawing.Size(161, 50)
        Me.GroupBox23.TabIndex = 1
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "連結部B"
        '
        'Opt_gm0860
        '
        Me.Opt_gm0860.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0860.Location = New System.Drawing.Point(81, 19)
        Me.Opt_gm0860.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0860.Name = "Opt_gm0860"
        Me.Opt_gm0860.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0860.TabIndex = 1
        Me.Opt_gm0860.TabStop = True
        Me.Opt_gm0860.Text = "標準部"
        Me.Opt_gm0860.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0860.UseVisualStyleBackColor = True
        '
        'Opt_gm0859
        '
        Me.Opt_gm0859.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0859.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0859.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0859.Name = "Opt_gm0859"
        Me.Opt_gm0859.Size = New System.Drawing.Size(64, 24)
        Me.Opt_gm0859.TabIndex = 0
        Me.Opt_gm0859.TabStop = True
        Me.Opt_gm0859.Text = "支点部"
        Me.Opt_gm0859.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0859.UseVisualStyleBackColor = True
        '
        'Gpb_gm0825
        '
        Me.Gpb_gm0825.Controls.Add(Me.Opt_gm0852)
        Me.Gpb_gm0825.Controls.Add(Me.Opt_gm0851)
        Me.Gpb_gm0825.Location = New System.Drawing.Point(997, 110)
        Me.Gpb_gm0825.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0825.Name = "Gpb_gm0825"
        Me.Gpb_gm0825.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0825.Size = New System.Drawing.Size(248, 71)
        Me.Gpb_gm0825.TabIndex = 9
        Me.Gpb_gm0825.TabStop = False
        Me.Gpb_gm0825.Text = "せん断耐力算定に用いる有効高さ"
        '
        'Opt_gm0852
        '
        Me.Opt_gm0852.AutoSize = True
        Me.Opt_gm0852.Location = New System.Drawing.Point(24, 42)
        Me.Opt_gm0852.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0852.Name = "Opt_gm0852"
        Me.Opt_gm0852.Size = New System.Drawing.Size(150, 19)
        Me.Opt_gm0852.TabIndex = 1
        Me.Opt_gm0852.TabStop = True
        Me.Opt_gm0852.Text = "常に上側の値を使用"
        Me.Opt_gm0852.UseVisualStyleBackColor = True
        '
        'Opt_gm0851
        '
        Me.Opt_gm0851.AutoSize = True
        Me.Opt_gm0851.Location = New System.Drawing.Point(24, 18)
        Me.Opt_gm0851.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0851.Name = "Opt_gm0851"
        Me.Opt_gm0851.Size = New System.Drawing.Size(138, 19)
        Me.Opt_gm0851.TabIndex = 0
        Me.Opt_gm0851.TabStop = True
        Me.Opt_gm0851.Text = "上下毎の値を使用"
        Me.Opt_gm0851.UseVisualStyleBackColor = True
        '
        'Gpb_gm0819
        '
        Me.Gpb_gm0819.Controls.Add(Me.Opt_gm0836)
        Me.Gpb_gm0819.Controls.Add(Me.Opt_gm0835)
        Me.Gpb_gm0819.Controls.Add(Me.Opt_gm0834)
        Me.Gpb_gm0819.Location = New System.Drawing.Point(520, 30)
        Me.Gpb_gm0819.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0819.Name = "Gpb_gm0819"
        Me.Gpb_gm0819.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0819.Size = New System.Drawing.Size(181, 95)
        Me.Gpb_gm0819.TabIndex = 12
        Me.Gpb_gm0819.TabStop = False
        Me.Gpb_gm0819.Text = "主桁－部材の照査方法"
        '
        'Opt_gm0836
        '
        Me.Opt_gm0836.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0836.Location = New System.Drawing.Point(17, 67)
        Me.Opt_gm0836.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0836.Name = "Opt_gm0836"
        Me.Opt_gm0836.Size = New System.Drawing.Size(136, 24)
        Me.Opt_gm0836.TabIndex = 3
        Me.Opt_gm0836.TabStop = True
        Me.Opt_gm0836.Text = "各連結部"
        Me.Opt_gm0836.UseVisualStyleBackColor = True
        '
        'Opt_gm0835
        '
        Me.Opt_gm0835.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0835.Location = New System.Drawing.Point(17, 43)
        Me.Opt_gm0835.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0835.Name = "Opt_gm0835"
        Me.Opt_gm0835.Size = New System.Drawing.Size(136, 24)
        Me.Opt_gm0835.TabIndex = 2
        Me.Opt_gm0835.TabStop = True
        Me.Opt_gm0835.Text = "各受梁"
        Me.Opt_gm0835.UseVisualStyleBackColor = True
        '
        'Opt_gm0834
        '
        Me.Opt_gm0834.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0834.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0834.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0834.Name = "Opt_gm0834"
        Me.Opt_gm0834.Size = New System.Drawing.Size(136, 24)
        Me.Opt_gm0834.TabIndex = 1
        Me.Opt_gm0834.TabStop = True
        Me.Opt_gm0834.Text = "梁全体"
        Me.Opt_gm0834.UseVisualStyleBackColor = True
        '
        'Gpb_gm0820
        '
        Me.Gpb_gm0820.Controls.Add(Me.Opt_gm0831)
        Me.Gpb_gm0820.Controls.Add(Me.Opt_gm0830)
        Me.Gpb_gm0820.Location = New System.Drawing.Point(997, 206)
        Me.Gpb_gm0820.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0820.Name = "Gpb_gm0820"
        Me.Gpb_gm0820.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0820.Size = New System.Drawing.Size(203, 72)
        Me.Gpb_gm0820.TabIndex = 11
        Me.Gpb_gm0820.TabStop = False
        Me.Gpb_gm0820.Text = "鉄筋本数の考え方"
        '
        'Opt_gm0831
        '
        Me.Opt_gm0831.AutoSize = True
        Me.Opt_gm0831.Location = New System.Drawing.Point(20, 42)
        Me.Opt_gm0831.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0831.Name = "Opt_gm0831"
        Me.Opt_gm0831.Size = New System.Drawing.Size(112, 19)
        Me.Opt_gm0831.TabIndex = 1
        Me.Opt_gm0831.TabStop = True
        Me.Opt_gm0831.Text = "小数点桁丸め"
        Me.Opt_gm0831.UseVisualStyleBackColor = True
        '
        'Opt_gm0830
        '
        Me.Opt_gm0830.AutoSize = True
        Me.Opt_gm0830.Location = New System.Drawing.Point(20, 19)
        Me.Opt_gm0830.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0830.Name = "Opt_gm0830"
        Me.Opt_gm0830.Size = New System.Drawing.Size(136, 19)
        Me.Opt_gm0830.TabIndex = 0
        Me.Opt_gm0830.TabStop = True
        Me.Opt_gm0830.Text = "小数点桁切り捨て"
        Me.Opt_gm0830.UseVisualStyleBackColor = True
        '
        'Gpb_gm0813
        '
        Me.Gpb_gm0813.Controls.Add(Me.Opt_gm0829)
        Me.Gpb_gm0813.Controls.Add(Me.Opt_gm0828)
        Me.Gpb_gm0813.Controls.Add(Me.Opt_gm0827)
        Me.Gpb_gm0813.Location = New System.Drawing.Point(722, 31)
        Me.Gpb_gm0813.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0813.Name = "Gpb_gm0813"
        Me.Gpb_gm0813.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0813.Size = New System.Drawing.Size(144, 95)
        Me.Gpb_gm0813.TabIndex = 2
        Me.Gpb_gm0813.TabStop = False
        Me.Gpb_gm0813.Text = "純かぶりの計算方法"
        '
        'Opt_gm0829
        '
        Me.Opt_gm0829.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0829.Location = New System.Drawing.Point(17, 67)
        Me.Opt_gm0829.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0829.Name = "Opt_gm0829"
        Me.Opt_gm0829.Size = New System.Drawing.Size(78, 24)
        Me.Opt_gm0829.TabIndex = 2
        Me.Opt_gm0829.TabStop = True
        Me.Opt_gm0829.Text = "パターン3"
        Me.Opt_gm0829.UseVisualStyleBackColor = True
        '
        'Opt_gm0828
        '
        Me.Opt_gm0828.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0828.Location = New System.Drawing.Point(17, 43)
        Me.Opt_gm0828.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0828.Name = "Opt_gm0828"
        Me.Opt_gm0828.Size = New System.Drawing.Size(78, 24)
        Me.Opt_gm0828.TabIndex = 1
        Me.Opt_gm0828.TabStop = True
        Me.Opt_gm0828.Text = "パターン2"
        Me.Opt_gm0828.UseVisualStyleBackColor = True
        '
        'Opt_gm0827
        '
        Me.Opt_gm0827.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0827.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0827.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0827.Name = "Opt_gm0827"
        Me.Opt_gm0827.Size = New System.Drawing.Size(78, 24)
        Me.Opt_gm0827.TabIndex = 0
        Me.Opt_gm0827.TabStop = True
        Me.Opt_gm0827.Text = "パターン1"
        Me.Opt_gm0827.UseVisualStyleBackColor = True
        '
        'Gpb_gm0814
        '
        Me.Gpb_gm0814.Controls.Add(Me.Opt_gm0826)
        Me.Gpb_gm0814.Controls.Add(Me.Opt_gm0825)
        Me.Gpb_gm0814.Location = New System.Drawing.Point(322, 133)
        Me.Gpb_gm0814.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0814.Name = "Gpb_gm0814"
        Me.Gpb_gm0814.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0814.Size = New System.Drawing.Size(379, 72)
        Me.Gpb_gm0814.TabIndex = 5
        Me.Gpb_gm0814.TabStop = False
        Me.Gpb_gm0814.Text = "梁－設計用値の設定方法"
        '
        'Opt_gm0826
        '
        Me.Opt_gm0826.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0826.Location = New System.Drawing.Point(17, 43)
        Me.Opt_gm0826.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0826.Name = "Opt_gm0826"
        Me.Opt_gm0826.Size = New System.Drawing.Size(348, 24)
        Me.Opt_gm0826.TabIndex = 1
        Me.Opt_gm0826.TabStop = True
        Me.Opt_gm0826.Text = "各caseの設計用値×部材係数×構造物係数を比較"
        Me.Opt_gm0826.UseVisualStyleBackColor = True
        '
        'Opt_gm0825
        '
        Me.Opt_gm0825.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0825.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0825.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0825.Name = "Opt_gm0825"
        Me.Opt_gm0825.Size = New System.Drawing.Size(348, 24)
        Me.Opt_gm0825.TabIndex = 0
        Me.Opt_gm0825.TabStop = True
        Me.Opt_gm0825.Text = "各caseの設計用値を比較"
        Me.Opt_gm0825.UseVisualStyleBackColor = True
        '
        'Gpb_gm0811
        '
        Me.Gpb_gm0811.Controls.Add(Me.Opt_gm0821)
        Me.Gpb_gm0811.Controls.Add(Me.Opt_gm0820)
        Me.Gpb_gm0811.Location = New System.Drawing.Point(35, 30)
        Me.Gpb_gm0811.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0811.Name = "Gpb_gm0811"
        Me.Gpb_gm0811.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0811.Size = New System.Drawing.Size(274, 50)
        Me.Gpb_gm0811.TabIndex = 0
        Me.Gpb_gm0811.TabStop = False
        Me.Gpb_gm0811.Text = "多段配筋の照査方法"
        '
        'Opt_gm0821
        '
        Me.Opt_gm0821.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0821.Location = New System.Drawing.Point(140, 19)
        Me.Opt_gm0821.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0821.Name = "Opt_gm0821"
        Me.Opt_gm0821.Size = New System.Drawing.Size(123, 24)
        Me.Opt_gm0821.TabIndex = 1
        Me.Opt_gm0821.TabStop = True
        Me.Opt_gm0821.Text = "異なる鉄筋径"
        Me.Opt_gm0821.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0821.UseVisualStyleBackColor = True
        '
        'Opt_gm0820
        '
        Me.Opt_gm0820.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0820.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0820.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0820.Name = "Opt_gm0820"
        Me.Opt_gm0820.Size = New System.Drawing.Size(123, 24)
        Me.Opt_gm0820.TabIndex = 0
        Me.Opt_gm0820.TabStop = True
        Me.Opt_gm0820.Text = "同一の鉄筋径"
        Me.Opt_gm0820.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0820.UseVisualStyleBackColor = True
        '
        'Gpb_gm0818
        '
        Me.Gpb_gm0818.Controls.Add(Me.Opt_gm0824)
        Me.Gpb_gm0818.Controls.Add(Me.Opt_gm0823)
        Me.Gpb_gm0818.Controls.Add(Me.Opt_gm0822)
        Me.Gpb_gm0818.Location = New System.Drawing.Point(323, 30)
        Me.Gpb_gm0818.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0818.Name = "Gpb_gm0818"
        Me.Gpb_gm0818.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0818.Size = New System.Drawing.Size(181, 95)
        Me.Gpb_gm0818.TabIndex = 11
        Me.Gpb_gm0818.TabStop = False
        Me.Gpb_gm0818.Text = "受梁－部材の照査方法"
        '
        'Opt_gm0824
        '
        Me.Opt_gm0824.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0824.Location = New System.Drawing.Point(17, 67)
        Me.Opt_gm0824.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0824.Name = "Opt_gm0824"
        Me.Opt_gm0824.Size = New System.Drawing.Size(136, 24)
        Me.Opt_gm0824.TabIndex = 3
        Me.Opt_gm0824.TabStop = True
        Me.Opt_gm0824.Text = "各支点部・支間部"
        Me.Opt_gm0824.UseVisualStyleBackColor = True
        '
        'Opt_gm0823
        '
        Me.Opt_gm0823.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0823.Location = New System.Drawing.Point(17, 43)
        Me.Opt_gm0823.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0823.Name = "Opt_gm0823"
        Me.Opt_gm0823.Size = New System.Drawing.Size(136, 24)
        Me.Opt_gm0823.TabIndex = 2
        Me.Opt_gm0823.TabStop = True
        Me.Opt_gm0823.Text = "支点部・支間部"
        Me.Opt_gm0823.UseVisualStyleBackColor = True
        '
        'Opt_gm0822
        '
        Me.Opt_gm0822.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0822.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0822.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0822.Name = "Opt_gm0822"
        Me.Opt_gm0822.Size = New System.Drawing.Size(136, 24)
        Me.Opt_gm0822.TabIndex = 1
        Me.Opt_gm0822.TabStop = True
        Me.Opt_gm0822.Text = "梁全体"
        Me.Opt_gm0822.UseVisualStyleBackColor = True
        '
        'Tab_P082
        '
        Me.Tab_P082.Controls.Add(Me.Bt_Help0802)
        Me.Tab_P082.Controls.Add(Me.GroupBox32)
        Me.Tab_P082.Controls.Add(Me.GroupBox31)
        Me.Tab_P082.Controls.Add(Me.Gpb_gm0808)
        Me.Tab_P082.Controls.Add(Me.Gpb_gm0824)
        Me.Tab_P082.Controls.Add(Me.GroupBox10)
        Me.Tab_P082.Controls.Add(Me.GroupBox20)
        Me.Tab_P082.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P082.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P082.Name = "Tab_P082"
        Me.Tab_P082.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P082.TabIndex = 4
        Me.Tab_P082.Text = "計算条件３"
        Me.Tab_P082.UseVisualStyleBackColor = True
        '
        'Bt_Help0802
        '
        Me.Bt_Help0802.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0802.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0802.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0802.Name = "Bt_Help0802"
        Me.Bt_Help0802.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0802.TabIndex = 22
        Me.Bt_Help0802.Text = "ヘルプ"
        Me.Bt_Help0802.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.GroupBox33)
        Me.GroupBox32.Controls.Add(Me.Gpb_gm0823)
        Me.GroupBox32.Controls.Add(Me.GroupBox12)
        Me.GroupBox32.Location = New System.Drawing.Point(94, 184)
        Me.GroupBox32.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox32.Size = New System.Drawing.Size(403, 133)
        Me.GroupBox32.TabIndex = 1
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "主桁－影響線縦距"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Opt_gm0876)
        Me.GroupBox33.Controls.Add(Me.Opt_gm0875)
        Me.GroupBox33.Controls.Add(Me.Gpb_gm0817)
        Me.GroupBox33.Location = New System.Drawing.Point(199, 20)
        Me.GroupBox33.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox33.Size = New System.Drawing.Size(199, 108)
        Me.GroupBox33.TabIndex = 2
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "主桁の選定方法"
        '
        'Opt_gm0876
        '
        Me.Opt_gm0876.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0876.Location = New System.Drawing.Point(101, 19)
        Me.Opt_gm0876.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0876.Name = "Opt_gm0876"
        Me.Opt_gm0876.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0876.TabIndex = 1
        Me.Opt_gm0876.TabStop = True
        Me.Opt_gm0876.Text = "直接選定"
        Me.Opt_gm0876.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0876.UseVisualStyleBackColor = True
        '
        'Opt_gm0875
        '
        Me.Opt_gm0875.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0875.Location = New System.Drawing.Point(16, 19)
        Me.Opt_gm0875.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0875.Name = "Opt_gm0875"
        Me.Opt_gm0875.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0875.TabIndex = 0
        Me.Opt_gm0875.TabStop = True
        Me.Opt_gm0875.Text = "自動選定"
        Me.Opt_gm0875.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0875.UseVisualStyleBackColor = True
        '
        'Gpb_gm0817
        '
        Me.Gpb_gm0817.Controls.Add(Me.Opt_gm0846)
        Me.Gpb_gm0817.Controls.Add(Me.Opt_gm0845)
        Me.Gpb_gm0817.Location = New System.Drawing.Point(4, 53)
        Me.Gpb_gm0817.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0817.Name = "Gpb_gm0817"
        Me.Gpb_gm0817.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0817.Size = New System.Drawing.Size(190, 50)
        Me.Gpb_gm0817.TabIndex = 2
        Me.Gpb_gm0817.TabStop = False
        Me.Gpb_gm0817.Text = "主桁の選定"
        '
        'Opt_gm0846
        '
        Me.Opt_gm0846.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0846.Location = New System.Drawing.Point(97, 19)
        Me.Opt_gm0846.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0846.Name = "Opt_gm0846"
        Me.Opt_gm0846.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0846.TabIndex = 1
        Me.Opt_gm0846.TabStop = True
        Me.Opt_gm0846.Text = "陸→海"
        Me.Opt_gm0846.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0846.UseVisualStyleBackColor = True
        '
        'Opt_gm0845
        '
        Me.Opt_gm0845.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0845.Location = New System.Drawing.Point(12, 19)
        Me.Opt_gm0845.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0845.Name = "Opt_gm0845"
        Me.Opt_gm0845.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0845.TabIndex = 0
        Me.Opt_gm0845.TabStop = True
        Me.Opt_gm0845.Text = "海→陸"
        Me.Opt_gm0845.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0845.UseVisualStyleBackColor = True
        '
        'Gpb_gm0823
        '
        Me.Gpb_gm0823.Controls.Add(Me.Opt_gm0840)
        Me.Gpb_gm0823.Controls.Add(Me.Opt_gm0839)
        Me.Gpb_gm0823.Location = New System.Drawing.Point(5, 20)
        Me.Gpb_gm0823.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0823.Name = "Gpb_gm0823"
        Me.Gpb_gm0823.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0823.Size = New System.Drawing.Size(190, 50)
        Me.Gpb_gm0823.TabIndex = 0
        Me.Gpb_gm0823.TabStop = False
        Me.Gpb_gm0823.Text = "影響線縦距の分割ピッチ"
        '
        'Opt_gm0840
        '
        Me.Opt_gm0840.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0840.Location = New System.Drawing.Point(97, 19)
        Me.Opt_gm0840.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0840.Name = "Opt_gm0840"
        Me.Opt_gm0840.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0840.TabIndex = 1
        Me.Opt_gm0840.Text = "1/4ピッチ"
        Me.Opt_gm0840.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0840.UseVisualStyleBackColor = True
        '
        'Opt_gm0839
        '
        Me.Opt_gm0839.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0839.Location = New System.Drawing.Point(12, 19)
        Me.Opt_gm0839.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0839.Name = "Opt_gm0839"
        Me.Opt_gm0839.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0839.TabIndex = 0
        Me.Opt_gm0839.Text = "1/8ピッチ"
        Me.Opt_gm0839.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0839.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Opt_gm0850)
        Me.GroupBox12.Controls.Add(Me.Opt_gm0849)
        Me.GroupBox12.Location = New System.Drawing.Point(5, 73)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Size = New System.Drawing.Size(190, 50)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "影響線縦距開始位置"
        '
        'Opt_gm0850
        '
        Me.Opt_gm0850.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0850.Location = New System.Drawing.Point(97, 19)
        Me.Opt_gm0850.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0850.Name = "Opt_gm0850"
        Me.Opt_gm0850.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0850.TabIndex = 1
        Me.Opt_gm0850.TabStop = True
        Me.Opt_gm0850.Text = "主桁端部"
        Me.Opt_gm0850.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0850.UseVisualStyleBackColor = True
        '
        'Opt_gm0849
        '
        Me.Opt_gm0849.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0849.Location = New System.Drawing.Point(12, 19)
        Me.Opt_gm0849.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0849.Name = "Opt_gm0849"
        Me.Opt_gm0849.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0849.TabIndex = 0
        Me.Opt_gm0849.TabStop = True
        Me.Opt_gm0849.Text = "地覆端部"
        Me.Opt_gm0849.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0849.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Opt_gm0874)
        Me.GroupBox31.Controls.Add(Me.Opt_gm0873)
        Me.GroupBox31.Location = New System.Drawing.Point(572, 242)
        Me.GroupBox31.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox31.Size = New System.Drawing.Size(223, 75)
        Me.GroupBox31.TabIndex = 5
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "プレストレス算定箇所(連結部A)"
        '
        'Opt_gm0874
        '
        Me.Opt_gm0874.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0874.Location = New System.Drawing.Point(17, 43)
        Me.Opt_gm0874.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0874.Name = "Opt_gm0874"
        Me.Opt_gm0874.Size = New System.Drawing.Size(190, 24)
        Me.Opt_gm0874.TabIndex = 1
        Me.Opt_gm0874.TabStop = True
        Me.Opt_gm0874.Text = "主桁端部から桁高÷2位置"
        Me.Opt_gm0874.UseVisualStyleBackColor = True
        '
        'Opt_gm0873
        '
        Me.Opt_gm0873.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0873.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0873.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0873.Name = "Opt_gm0873"
        Me.Opt_gm0873.Size = New System.Drawing.Size(190, 24)
        Me.Opt_gm0873.TabIndex = 0
        Me.Opt_gm0873.TabStop = True
        Me.Opt_gm0873.Text = "主桁端部"
        Me.Opt_gm0873.UseVisualStyleBackColor = True
        '
        'Gpb_gm0808
        '
        Me.Gpb_gm0808.Controls.Add(Me.Gpb_gm0810)
        Me.Gpb_gm0808.Controls.Add(Me.Gpb_gm0809)
        Me.Gpb_gm0808.Location = New System.Drawing.Point(94, 69)
        Me.Gpb_gm0808.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0808.Name = "Gpb_gm0808"
        Me.Gpb_gm0808.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0808.Size = New System.Drawing.Size(403, 105)
        Me.Gpb_gm0808.TabIndex = 0
        Me.Gpb_gm0808.TabStop = False
        Me.Gpb_gm0808.Text = "剛性係数の修正"
        '
        'Gpb_gm0810
        '
        Me.Gpb_gm0810.Controls.Add(Me.Opt_gm0817)
        Me.Gpb_gm0810.Controls.Add(Me.Opt_gm0816)
        Me.Gpb_gm0810.Location = New System.Drawing.Point(247, 21)
        Me.Gpb_gm0810.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0810.Name = "Gpb_gm0810"
        Me.Gpb_gm0810.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0810.Size = New System.Drawing.Size(151, 75)
        Me.Gpb_gm0810.TabIndex = 1
        Me.Gpb_gm0810.TabStop = False
        Me.Gpb_gm0810.Text = "連結桁－結合条件"
        '
        'Opt_gm0817
        '
        Me.Opt_gm0817.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0817.Location = New System.Drawing.Point(12, 19)
        Me.Opt_gm0817.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0817.Name = "Opt_gm0817"
        Me.Opt_gm0817.Size = New System.Drawing.Size(130, 24)
        Me.Opt_gm0817.TabIndex = 1
        Me.Opt_gm0817.TabStop = True
        Me.Opt_gm0817.Text = "受梁でピン結合"
        Me.Opt_gm0817.UseVisualStyleBackColor = True
        '
        'Opt_gm0816
        '
        Me.Opt_gm0816.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0816.Location = New System.Drawing.Point(12, 43)
        Me.Opt_gm0816.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0816.Name = "Opt_gm0816"
        Me.Opt_gm0816.Size = New System.Drawing.Size(130, 24)
        Me.Opt_gm0816.TabIndex = 0
        Me.Opt_gm0816.TabStop = True
        Me.Opt_gm0816.Text = "連結部でピン結合"
        Me.Opt_gm0816.UseVisualStyleBackColor = True
        '
        'Gpb_gm0809
        '
        Me.Gpb_gm0809.Controls.Add(Me.Opt_gm0815)
        Me.Gpb_gm0809.Controls.Add(Me.Opt_gm0814)
        Me.Gpb_gm0809.Location = New System.Drawing.Point(12, 21)
        Me.Gpb_gm0809.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0809.Name = "Gpb_gm0809"
        Me.Gpb_gm0809.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0809.Size = New System.Drawing.Size(151, 75)
        Me.Gpb_gm0809.TabIndex = 0
        Me.Gpb_gm0809.TabStop = False
        Me.Gpb_gm0809.Text = "断面諸元"
        '
        'Opt_gm0815
        '
        Me.Opt_gm0815.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0815.Location = New System.Drawing.Point(12, 43)
        Me.Opt_gm0815.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0815.Name = "Opt_gm0815"
        Me.Opt_gm0815.Size = New System.Drawing.Size(127, 24)
        Me.Opt_gm0815.TabIndex = 1
        Me.Opt_gm0815.TabStop = True
        Me.Opt_gm0815.Text = "桁１本当りの諸元"
        Me.Opt_gm0815.UseVisualStyleBackColor = True
        '
        'Opt_gm0814
        '
        Me.Opt_gm0814.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0814.Location = New System.Drawing.Point(12, 19)
        Me.Opt_gm0814.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0814.Name = "Opt_gm0814"
        Me.Opt_gm0814.Size = New System.Drawing.Size(127, 24)
        Me.Opt_gm0814.TabIndex = 0
        Me.Opt_gm0814.TabStop = True
        Me.Opt_gm0814.Text = "桁本数分の諸元"
        Me.Opt_gm0814.UseVisualStyleBackColor = True
        '
        'Gpb_gm0824
        '
        Me.Gpb_gm0824.Controls.Add(Me.Opt_gm0838)
        Me.Gpb_gm0824.Controls.Add(Me.Opt_gm0837)
        Me.Gpb_gm0824.Location = New System.Drawing.Point(94, 325)
        Me.Gpb_gm0824.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0824.Name = "Gpb_gm0824"
        Me.Gpb_gm0824.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0824.Size = New System.Drawing.Size(403, 75)
        Me.Gpb_gm0824.TabIndex = 2
        Me.Gpb_gm0824.TabStop = False
        Me.Gpb_gm0824.Text = "中桁・耳桁に作用する主桁・桁間荷重の考え方"
        '
        'Opt_gm0838
        '
        Me.Opt_gm0838.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0838.Location = New System.Drawing.Point(17, 43)
        Me.Opt_gm0838.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0838.Name = "Opt_gm0838"
        Me.Opt_gm0838.Size = New System.Drawing.Size(286, 24)
        Me.Opt_gm0838.TabIndex = 1
        Me.Opt_gm0838.TabStop = True
        Me.Opt_gm0838.Text = "中桁：主桁＋桁間，耳桁：主桁＋桁間÷２"
        Me.Opt_gm0838.UseVisualStyleBackColor = True
        '
        'Opt_gm0837
        '
        Me.Opt_gm0837.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0837.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0837.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0837.Name = "Opt_gm0837"
        Me.Opt_gm0837.Size = New System.Drawing.Size(286, 24)
        Me.Opt_gm0837.TabIndex = 0
        Me.Opt_gm0837.TabStop = True
        Me.Opt_gm0837.Text = "中桁：主桁＋桁間×２，耳桁：主桁＋桁間"
        Me.Opt_gm0837.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Opt_gm0848)
        Me.GroupBox10.Controls.Add(Me.Opt_gm0847)
        Me.GroupBox10.Location = New System.Drawing.Point(572, 155)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Size = New System.Drawing.Size(223, 50)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "プレストレス力の低減の考慮"
        '
        'Opt_gm0848
        '
        Me.Opt_gm0848.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0848.Location = New System.Drawing.Point(102, 19)
        Me.Opt_gm0848.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0848.Name = "Opt_gm0848"
        Me.Opt_gm0848.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0848.TabIndex = 1
        Me.Opt_gm0848.TabStop = True
        Me.Opt_gm0848.Text = "する"
        Me.Opt_gm0848.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0848.UseVisualStyleBackColor = True
        '
        'Opt_gm0847
        '
        Me.Opt_gm0847.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0847.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0847.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0847.Name = "Opt_gm0847"
        Me.Opt_gm0847.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0847.TabIndex = 0
        Me.Opt_gm0847.TabStop = True
        Me.Opt_gm0847.Text = "しない"
        Me.Opt_gm0847.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0847.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Opt_gm0856)
        Me.GroupBox20.Controls.Add(Me.Opt_gm0855)
        Me.GroupBox20.Location = New System.Drawing.Point(572, 69)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox20.Size = New System.Drawing.Size(223, 50)
        Me.GroupBox20.TabIndex = 3
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "横桁－支点部着目位置"
        '
        'Opt_gm0856
        '
        Me.Opt_gm0856.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0856.Location = New System.Drawing.Point(102, 19)
        Me.Opt_gm0856.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0856.Name = "Opt_gm0856"
        Me.Opt_gm0856.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0856.TabIndex = 1
        Me.Opt_gm0856.TabStop = True
        Me.Opt_gm0856.Text = "主桁位置"
        Me.Opt_gm0856.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0856.UseVisualStyleBackColor = True
        '
        'Opt_gm0855
        '
        Me.Opt_gm0855.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0855.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0855.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0855.Name = "Opt_gm0855"
        Me.Opt_gm0855.Size = New System.Drawing.Size(84, 24)
        Me.Opt_gm0855.TabIndex = 0
        Me.Opt_gm0855.TabStop = True
        Me.Opt_gm0855.Text = "桁間位置"
        Me.Opt_gm0855.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0855.UseVisualStyleBackColor = True
        '
        'Tab_P083
        '
        Me.Tab_P083.Controls.Add(Me.GroupBox37)
        Me.Tab_P083.Controls.Add(Me.GroupBox19)
        Me.Tab_P083.Controls.Add(Me.GroupBox25)
        Me.Tab_P083.Controls.Add(Me.Gpb_gm0822)
        Me.Tab_P083.Controls.Add(Me.Bt_Help0803)
        Me.Tab_P083.Controls.Add(Me.Gpb_gm0821)
        Me.Tab_P083.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P083.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P083.Name = "Tab_P083"
        Me.Tab_P083.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P083.TabIndex = 3
        Me.Tab_P083.Text = "その他"
        Me.Tab_P083.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Panel2)
        Me.GroupBox37.Controls.Add(Me.Panel563)
        Me.GroupBox37.Location = New System.Drawing.Point(732, 62)
        Me.GroupBox37.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox37.Size = New System.Drawing.Size(199, 393)
        Me.GroupBox37.TabIndex = 22
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "公称断面積－桁丸め方法"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Opt_gm0880)
        Me.Panel2.Controls.Add(Me.Opt_gm0879)
        Me.Panel2.Location = New System.Drawing.Point(2, 325)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(195, 52)
        Me.Panel2.TabIndex = 6
        '
        'Opt_gm0880
        '
        Me.Opt_gm0880.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0880.Location = New System.Drawing.Point(6, 25)
        Me.Opt_gm0880.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0880.Name = "Opt_gm0880"
        Me.Opt_gm0880.Size = New System.Drawing.Size(186, 24)
        Me.Opt_gm0880.TabIndex = 1
        Me.Opt_gm0880.TabStop = True
        Me.Opt_gm0880.Text = "小数点３桁丸め"
        Me.Opt_gm0880.UseVisualStyleBackColor = True
        '
        'Opt_gm0879
        '
        Me.Opt_gm0879.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0879.Location = New System.Drawing.Point(6, 2)
        Me.Opt_gm0879.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0879.Name = "Opt_gm0879"
        Me.Opt_gm0879.Size = New System.Drawing.Size(186, 24)
        Me.Opt_gm0879.TabIndex = 0
        Me.Opt_gm0879.TabStop = True
        Me.Opt_gm0879.Text = "有効数字４桁丸め"
        Me.Opt_gm0879.UseVisualStyleBackColor = True
        '
        'Panel563
        '
        Me.Panel563.Controls.Add(Me.Label260)
        Me.Panel563.Controls.Add(Me.GridofTKK)
        Me.Panel563.Controls.Add(Me.Panel564)
        Me.Panel563.Location = New System.Drawing.Point(2, 18)
        Me.Panel563.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel563.Name = "Panel563"
        Me.Panel563.Size = New System.Drawing.Size(195, 306)
        Me.Panel563.TabIndex = 5
        '
        'Label260
        '
        Me.Label260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label260.Location = New System.Drawing.Point(2, 1)
        Me.Label260.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(58, 26)
        Me.Label260.TabIndex = 24
        Me.Label260.Text = "呼名"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridofTKK
        '
        Me.GridofTKK.AEC_Cell_Col_Flg = True
        Me.GridofTKK.AEC_Cell_EditFlg = True
        Me.GridofTKK.AEC_Cell_MAX_Value = 0
        Me.GridofTKK.AEC_Cell_MIN_Value = 0
        Me.GridofTKK.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTKK.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTKK.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTKK.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTKK.AEC_EnterFlg = False
        Me.GridofTKK.AEC_GridName = ""
        Me.GridofTKK.AEC_Gyo_CFlg = False
        Me.GridofTKK.AEC_Gyo_Nmax = 0
        Me.GridofTKK.AEC_HelpMsgCtl = Nothing
        Me.GridofTKK.AEC_HelpMsgFlag = False
        Me.GridofTKK.Aec_Img_Click_Flg = True
        Me.GridofTKK.AEC_Img_Enb_Change = 0
        Me.GridofTKK.AEC_KeyCmdDelFlg = False
        Me.GridofTKK.AEC_LeaveEv_Flg = 0
        Me.GridofTKK.AEC_LineMenuFlag = False
        Me.GridofTKK.AEC_LineNoFlag = False
        Me.GridofTKK.AEC_ReadOnly_Flg = False
        Me.GridofTKK.AEC_RowCount = 0
        Me.GridofTKK.AEC_SelectCellColor_Flg = False
        Me.GridofTKK.AEC_Txt_Enb_Change = 0
        Me.GridofTKK.AllowUserToAddRows = False
        Me.GridofTKK.AllowUserToDeleteRows = False
        Me.GridofTKK.AllowUserToResizeColumns = False
        Me.GridofTKK.AllowUserToResizeRows = False
        Me.GridofTKK.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKK.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofTKK.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTKK.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofTKK.Location = New System.Drawing.Point(2, 26)
        Me.GridofTKK.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTKK.Name = "GridofTKK"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKK.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofTKK.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTKK.RowTemplate.Height = 21
        Me.GridofTKK.ShowCellToolTips = False
        Me.GridofTKK.Size = New System.Drawing.Size(191, 274)
        Me.GridofTKK.TabIndex = 23
        '
        'Panel564
        '
        Me.Panel564.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel564.Controls.Add(Me.Label725)
        Me.Panel564.Location = New System.Drawing.Point(59, 1)
        Me.Panel564.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel564.Name = "Panel564"
        Me.Panel564.Size = New System.Drawing.Size(134, 26)
        Me.Panel564.TabIndex = 11
        '
        'Label725
        '
        Me.Label725.AutoSize = True
        Me.Label725.Location = New System.Drawing.Point(7, 5)
        Me.Label725.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(118, 15)
        Me.Label725.TabIndex = 10
        Me.Label725.Text = "公称断面積(mm²)"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Opt_gm0853)
        Me.GroupBox19.Controls.Add(Me.Opt_gm0854)
        Me.GroupBox19.Location = New System.Drawing.Point(265, 62)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox19.Size = New System.Drawing.Size(303, 72)
        Me.GroupBox19.TabIndex = 3
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "主桁（コンクリート総断面・PC鋼材換算断面）"
        Me.GroupBox19.Visible = False
        '
        'Opt_gm0853
        '
        Me.Opt_gm0853.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0853.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0853.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0853.Name = "Opt_gm0853"
        Me.Opt_gm0853.Size = New System.Drawing.Size(153, 24)
        Me.Opt_gm0853.TabIndex = 1
        Me.Opt_gm0853.TabStop = True
        Me.Opt_gm0853.Text = "cm・mm単位で桁丸め"
        Me.Opt_gm0853.UseVisualStyleBackColor = True
        '
        'Opt_gm0854
        '
        Me.Opt_gm0854.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0854.Location = New System.Drawing.Point(17, 43)
        Me.Opt_gm0854.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0854.Name = "Opt_gm0854"
        Me.Opt_gm0854.Size = New System.Drawing.Size(153, 24)
        Me.Opt_gm0854.TabIndex = 0
        Me.Opt_gm0854.TabStop = True
        Me.Opt_gm0854.Text = "有効桁丸め"
        Me.Opt_gm0854.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Chk_gm0802)
        Me.GroupBox25.Controls.Add(Me.Chk_gm0801)
        Me.GroupBox25.Controls.Add(Me.Chk_gm0800)
        Me.GroupBox25.Location = New System.Drawing.Point(4, 153)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox25.Size = New System.Drawing.Size(253, 95)
        Me.GroupBox25.TabIndex = 1
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "出力項目ー帳票印刷"
        '
        'Chk_gm0802
        '
        Me.Chk_gm0802.AutoSize = True
        Me.Chk_gm0802.Location = New System.Drawing.Point(13, 65)
        Me.Chk_gm0802.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0802.Name = "Chk_gm0802"
        Me.Chk_gm0802.Size = New System.Drawing.Size(116, 19)
        Me.Chk_gm0802.TabIndex = 2
        Me.Chk_gm0802.Text = "影響線載荷図"
        Me.Chk_gm0802.UseVisualStyleBackColor = True
        '
        'Chk_gm0801
        '
        Me.Chk_gm0801.AutoSize = True
        Me.Chk_gm0801.Location = New System.Drawing.Point(13, 42)
        Me.Chk_gm0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0801.Name = "Chk_gm0801"
        Me.Chk_gm0801.Size = New System.Drawing.Size(191, 19)
        Me.Chk_gm0801.TabIndex = 1
        Me.Chk_gm0801.Text = "横桁－影響線縦距載荷図"
        Me.Chk_gm0801.UseVisualStyleBackColor = True
        '
        'Chk_gm0800
        '
        Me.Chk_gm0800.AutoSize = True
        Me.Chk_gm0800.Location = New System.Drawing.Point(13, 20)
        Me.Chk_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0800.Name = "Chk_gm0800"
        Me.Chk_gm0800.Size = New System.Drawing.Size(191, 19)
        Me.Chk_gm0800.TabIndex = 0
        Me.Chk_gm0800.Text = "主桁－影響線縦距載荷図"
        Me.Chk_gm0800.UseVisualStyleBackColor = True
        '
        'Gpb_gm0822
        '
        Me.Gpb_gm0822.Controls.Add(Me.GridofCaseName)
        Me.Gpb_gm0822.Location = New System.Drawing.Point(4, 306)
        Me.Gpb_gm0822.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0822.Name = "Gpb_gm0822"
        Me.Gpb_gm0822.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0822.Size = New System.Drawing.Size(564, 158)
        Me.Gpb_gm0822.TabIndex = 2
        Me.Gpb_gm0822.TabStop = False
        Me.Gpb_gm0822.Text = "梁－外力名称の変更－帳票印刷"
        '
        'GridofCaseName
        '
        Me.GridofCaseName.AEC_Cell_Col_Flg = True
        Me.GridofCaseName.AEC_Cell_EditFlg = True
        Me.GridofCaseName.AEC_Cell_MAX_Value = 0
        Me.GridofCaseName.AEC_Cell_MIN_Value = 0
        Me.GridofCaseName.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofCaseName.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofCaseName.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofCaseName.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofCaseName.AEC_EnterFlg = False
        Me.GridofCaseName.AEC_GridName = ""
        Me.GridofCaseName.AEC_Gyo_CFlg = False
        Me.GridofCaseName.AEC_Gyo_Nmax = 0
        Me.GridofCaseName.AEC_HelpMsgCtl = Nothing
        Me.GridofCaseName.AEC_HelpMsgFlag = False
        Me.GridofCaseName.Aec_Img_Click_Flg = True
        Me.GridofCaseName.AEC_Img_Enb_Change = 0
        Me.GridofCaseName.AEC_KeyCmdDelFlg = False
        Me.GridofCaseName.AEC_LeaveEv_Flg = 0
        Me.GridofCaseName.AEC_LineMenuFlag = False
        Me.GridofCaseName.AEC_LineNoFlag = False
        Me.GridofCaseName.AEC_ReadOnly_Flg = False
        Me.GridofCaseName.AEC_RowCount = 0
        Me.GridofCaseName.AEC_SelectCellColor_Flg = False
        Me.GridofCaseName.AEC_Txt_Enb_Change = 0
        Me.GridofCaseName.AllowUserToAddRows = False
        Me.GridofCaseName.AllowUserToDeleteRows = False
        Me.GridofCaseName.AllowUserToResizeColumns = False
        Me.GridofCaseName.AllowUserToResizeRows = False
        Me.GridofCaseName.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCaseName.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofCaseName.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofCaseName.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofCaseName.Location = New System.Drawing.Point(13, 22)
        Me.GridofCaseName.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofCaseName.Name = "GridofCaseName"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCaseName.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofCaseName.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofCaseName.RowTemplate.Height = 21
        Me.GridofCaseName.ShowCellToolTips = False
        Me.GridofCaseName.Size = New System.Drawing.Size(533, 125)
        Me.GridofCaseName.TabIndex = 0
        '
        'Bt_Help0803
        '
        Me.Bt_Help0803.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0803.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0803.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0803.Name = "Bt_Help0803"
        Me.Bt_Help0803.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0803.TabIndex = 21
        Me.Bt_Help0803.Text = "ヘルプ"
        Me.Bt_Help0803.UseVisualStyleBackColor = True
        '
        'Gpb_gm0821
        '
        Me.Gpb_gm0821.Controls.Add(Me.Opt_gm0833)
        Me.Gpb_gm0821.Controls.Add(Me.Opt_gm0832)
        Me.Gpb_gm0821.Location = New System.Drawing.Point(4, 62)
        Me.Gpb_gm0821.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0821.Name = "Gpb_gm0821"
        Me.Gpb_gm0821.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0821.Size = New System.Drawing.Size(253, 72)
        Me.Gpb_gm0821.TabIndex = 0
        Me.Gpb_gm0821.TabStop = False
        Me.Gpb_gm0821.Text = "桁丸め"
        '
        'Opt_gm0833
        '
        Me.Opt_gm0833.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0833.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0833.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0833.Name = "Opt_gm0833"
        Me.Opt_gm0833.Size = New System.Drawing.Size(211, 24)
        Me.Opt_gm0833.TabIndex = 1
        Me.Opt_gm0833.TabStop = True
        Me.Opt_gm0833.Text = "五捨五入（JIS Z8401 規則A）"
        Me.Opt_gm0833.UseVisualStyleBackColor = True
        '
        'Opt_gm0832
        '
        Me.Opt_gm0832.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0832.Location = New System.Drawing.Point(17, 43)
        Me.Opt_gm0832.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0832.Name = "Opt_gm0832"
        Me.Opt_gm0832.Size = New System.Drawing.Size(211, 24)
        Me.Opt_gm0832.TabIndex = 0
        Me.Opt_gm0832.TabStop = True
        Me.Opt_gm0832.Text = "四捨五入（JIS Z8401 規則B）"
        Me.Opt_gm0832.UseVisualStyleBackColor = True
        '
        'FrmM_CalJkn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1561, 1274)
        Me.Controls.Add(Me.Tab_C008)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_CalJkn"
        Me.Text = "FrmM_CalJkn"
        Me.Tab_C008.ResumeLayout(False)
        Me.Tab_P080.ResumeLayout(False)
        Me.Pnl_gm0801.ResumeLayout(False)
        CType(Me.GridofKuiSeko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_gm0800.ResumeLayout(False)
        Me.Gpb_gm0800.ResumeLayout(False)
        Me.Gpb_gm0805.ResumeLayout(False)
        Me.Gpb_gm0826.ResumeLayout(False)
        Me.Gpb_gm0729.ResumeLayout(False)
        Me.Gpb_gm0801.ResumeLayout(False)
        Me.Gpb_gm0802.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Gpb_gm0803.ResumeLayout(False)
        Me.Gpb_gm0804.ResumeLayout(False)
        Me.Gpb_gm0806.ResumeLayout(False)
        Me.Gpb_gm0806.PerformLayout()
        Me.Tab_P081.ResumeLayout(False)
        Me.Tab_P081.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.Gpb_gm0807.ResumeLayout(False)
        Me.Gpb_gm0812.ResumeLayout(False)
        Me.Gpb_gm0812.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.Panel162.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.Gpb_gm0825.ResumeLayout(False)
        Me.Gpb_gm0825.PerformLayout()
        Me.Gpb_gm0819.ResumeLayout(False)
        Me.Gpb_gm0820.ResumeLayout(False)
        Me.Gpb_gm0820.PerformLayout()
        Me.Gpb_gm0813.ResumeLayout(False)
        Me.Gpb_gm0814.ResumeLayout(False)
        Me.Gpb_gm0811.ResumeLayout(False)
        Me.Gpb_gm0818.ResumeLayout(False)
        Me.Tab_P082.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.Gpb_gm0817.ResumeLayout(False)
        Me.Gpb_gm0823.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.Gpb_gm0808.ResumeLayout(False)
        Me.Gpb_gm0810.ResumeLayout(False)
        Me.Gpb_gm0809.ResumeLayout(False)
        Me.Gpb_gm0824.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.Tab_P083.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel563.ResumeLayout(False)
        CType(Me.GridofTKK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel564.ResumeLayout(False)
        Me.Panel564.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.Gpb_gm0822.ResumeLayout(False)
        CType(Me.GridofCaseName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0821.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class

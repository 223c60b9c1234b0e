<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_KuiDos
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
        Me.Tab_C005 = New System.Windows.Forms.TabControl()
        Me.Tab_P050 = New System.Windows.Forms.TabPage()
        Me.Pnl_gm0503 = New System.Windows.Forms.Panel()
        Me.Txt_gm0502 = New System.Windows.Forms.TextBox()
        Me.GridofDoso = New TALLALOR.AEC_GRID()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Gpb_gm0501 = New System.Windows.Forms.GroupBox()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Gpb_gm0500 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm0501 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0500 = New System.Windows.Forms.TextBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Pnl_gm0502 = New System.Windows.Forms.Panel()
        Me.Chk_gm0500 = New System.Windows.Forms.CheckBox()
        Me.Pnl_gm0501 = New System.Windows.Forms.Panel()
        Me.Cmb_gm0501 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm0510 = New System.Windows.Forms.Button()
        Me.Btn_gm0511 = New System.Windows.Forms.Button()
        Me.Btn_gm0512 = New System.Windows.Forms.Button()
        Me.Btn_gm0513 = New System.Windows.Forms.Button()
        Me.Btn_gm0522 = New System.Windows.Forms.Button()
        Me.Chk_gm0501 = New System.Windows.Forms.CheckBox()
        Me.Pnl_gm0500 = New System.Windows.Forms.Panel()
        Me.Cmb_gm0500 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm0500 = New System.Windows.Forms.Button()
        Me.Btn_gm0501 = New System.Windows.Forms.Button()
        Me.Btn_gm0502 = New System.Windows.Forms.Button()
        Me.Btn_gm0503 = New System.Windows.Forms.Button()
        Me.Btn_gm0521 = New System.Windows.Forms.Button()
        Me.Bt_Help0500 = New System.Windows.Forms.Button()
        Me.Btn_gm0520 = New System.Windows.Forms.Button()
        Me.Tab_C005.SuspendLayout()
        Me.Tab_P050.SuspendLayout()
        Me.Pnl_gm0503.SuspendLayout()
        CType(Me.GridofDoso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0501.SuspendLayout()
        Me.Gpb_gm0500.SuspendLayout()
        Me.Pnl_gm0502.SuspendLayout()
        Me.Pnl_gm0501.SuspendLayout()
        Me.Pnl_gm0500.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C005
        '
        Me.Tab_C005.Controls.Add(Me.Tab_P050)
        Me.Tab_C005.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C005.Location = New System.Drawing.Point(66, 108)
        Me.Tab_C005.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C005.Name = "Tab_C005"
        Me.Tab_C005.SelectedIndex = 0
        Me.Tab_C005.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C005.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C005.TabIndex = 23
        '
        'Tab_P050
        '
        Me.Tab_P050.Controls.Add(Me.Pnl_gm0503)
        Me.Tab_P050.Controls.Add(Me.Pnl_gm0502)
        Me.Tab_P050.Controls.Add(Me.Bt_Help0500)
        Me.Tab_P050.Controls.Add(Me.Btn_gm0520)
        Me.Tab_P050.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P050.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P050.Name = "Tab_P050"
        Me.Tab_P050.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P050.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P050.TabIndex = 0
        Me.Tab_P050.Text = "土質条件"
        Me.Tab_P050.UseVisualStyleBackColor = True
        '
        'Pnl_gm0503
        '
        Me.Pnl_gm0503.Controls.Add(Me.Txt_gm0502)
        Me.Pnl_gm0503.Controls.Add(Me.GridofDoso)
        Me.Pnl_gm0503.Controls.Add(Me.Label110)
        Me.Pnl_gm0503.Controls.Add(Me.Gpb_gm0501)
        Me.Pnl_gm0503.Controls.Add(Me.Gpb_gm0500)
        Me.Pnl_gm0503.Location = New System.Drawing.Point(4, 60)
        Me.Pnl_gm0503.Name = "Pnl_gm0503"
        Me.Pnl_gm0503.Size = New System.Drawing.Size(923, 470)
        Me.Pnl_gm0503.TabIndex = 31
        '
        'Txt_gm0502
        '
        Me.Txt_gm0502.Location = New System.Drawing.Point(828, 45)
        Me.Txt_gm0502.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0502.Name = "Txt_gm0502"
        Me.Txt_gm0502.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0502.TabIndex = 3
        Me.Txt_gm0502.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GridofDoso
        '
        Me.GridofDoso.AEC_Cell_Col_Flg = True
        Me.GridofDoso.AEC_Cell_EditFlg = True
        Me.GridofDoso.AEC_Cell_MAX_Value = 0.0R
        Me.GridofDoso.AEC_Cell_MIN_Value = 0.0R
        Me.GridofDoso.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDoso.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDoso.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDoso.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDoso.AEC_EnterFlg = False
        Me.GridofDoso.AEC_GridName = ""
        Me.GridofDoso.AEC_Gyo_CFlg = False
        Me.GridofDoso.AEC_Gyo_Nmax = 0
        Me.GridofDoso.AEC_HelpMsgCtl = Nothing
        Me.GridofDoso.AEC_HelpMsgFlag = False
        Me.GridofDoso.Aec_Img_Click_Flg = True
        Me.GridofDoso.AEC_Img_Enb_Change = 0
        Me.GridofDoso.AEC_KeyCmdDelFlg = False
        Me.GridofDoso.AEC_LeaveEv_Flg = 0
        Me.GridofDoso.AEC_LineMenuFlag = False
        Me.GridofDoso.AEC_LineNoFlag = False
        Me.GridofDoso.AEC_ReadOnly_Flg = False
        Me.GridofDoso.AEC_RowCount = 0
        Me.GridofDoso.AEC_SelectCellColor_Flg = False
        Me.GridofDoso.AEC_Txt_Enb_Change = 0
        Me.GridofDoso.AllowUserToAddRows = False
        Me.GridofDoso.AllowUserToDeleteRows = False
        Me.GridofDoso.AllowUserToResizeColumns = False
        Me.GridofDoso.AllowUserToResizeRows = False
        Me.GridofDoso.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofDoso.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDoso.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofDoso.Location = New System.Drawing.Point(3, 2)
        Me.GridofDoso.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDoso.Name = "GridofDoso"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofDoso.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDoso.RowTemplate.Height = 21
        Me.GridofDoso.ShowCellToolTips = False
        Me.GridofDoso.Size = New System.Drawing.Size(725, 460)
        Me.GridofDoso.StandardTab = True
        Me.GridofDoso.TabIndex = 2
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(732, 4)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(203, 48)
        Me.Label110.TabIndex = 28
        Me.Label110.Text = "粘性土C→N値計算時に使用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "する式[qu(N/mm" & Global.Microsoft.VisualBasic.ChrW(178) & ")=N/X]の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分母の値(X)"
        '
        'Gpb_gm0501
        '
        Me.Gpb_gm0501.Controls.Add(Me.Label264)
        Me.Gpb_gm0501.Controls.Add(Me.Label259)
        Me.Gpb_gm0501.Controls.Add(Me.Label263)
        Me.Gpb_gm0501.Controls.Add(Me.Label130)
        Me.Gpb_gm0501.Controls.Add(Me.Label131)
        Me.Gpb_gm0501.Controls.Add(Me.Label128)
        Me.Gpb_gm0501.Controls.Add(Me.Label129)
        Me.Gpb_gm0501.Controls.Add(Me.Label127)
        Me.Gpb_gm0501.Controls.Add(Me.Label126)
        Me.Gpb_gm0501.Controls.Add(Me.Label125)
        Me.Gpb_gm0501.Controls.Add(Me.Label28)
        Me.Gpb_gm0501.ForeColor = System.Drawing.Color.Blue
        Me.Gpb_gm0501.Location = New System.Drawing.Point(732, 193)
        Me.Gpb_gm0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0501.Name = "Gpb_gm0501"
        Me.Gpb_gm0501.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0501.Size = New System.Drawing.Size(186, 191)
        Me.Gpb_gm0501.TabIndex = 16
        Me.Gpb_gm0501.TabStop = False
        Me.Gpb_gm0501.Text = "Kh値の計算方法"
        '
        'Label264
        '
        Me.Label264.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.Location = New System.Drawing.Point(119, 166)
        Me.Label264.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(43, 12)
        Me.Label264.TabIndex = 10
        Me.Label264.Text = "0.733"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(39, 170)
        Me.Label259.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(84, 15)
        Me.Label259.TabIndex = 9
        Me.Label259.Text = "Kh = 3910N"
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(20, 155)
        Me.Label263.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(68, 15)
        Me.Label263.TabIndex = 8
        Me.Label263.Text = "6：相関式"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(39, 137)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(113, 15)
        Me.Label130.TabIndex = 7
        Me.Label130.Text = "（道路橋示方書）"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(20, 122)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(101, 15)
        Me.Label131.TabIndex = 6
        Me.Label131.Text = "5：E0値→Kh値"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(39, 104)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(113, 15)
        Me.Label128.TabIndex = 5
        Me.Label128.Text = "（道路橋示方書）"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(20, 89)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(95, 15)
        Me.Label129.TabIndex = 4
        Me.Label129.Text = "4：N値→Kh値"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(39, 71)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(80, 15)
        Me.Label127.TabIndex = 3
        Me.Label127.Text = "（横山の図）"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(20, 56)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(95, 15)
        Me.Label126.TabIndex = 2
        Me.Label126.Text = "3：N値→Kh値"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(20, 38)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(108, 15)
        Me.Label125.TabIndex = 1
        Me.Label125.Text = "2：Kh = 1500・N"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(20, 19)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(115, 15)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "1：Kh値直接入力"
        '
        'Gpb_gm0500
        '
        Me.Gpb_gm0500.Controls.Add(Me.Txt_gm0501)
        Me.Gpb_gm0500.Controls.Add(Me.Txt_gm0500)
        Me.Gpb_gm0500.Controls.Add(Me.Label133)
        Me.Gpb_gm0500.Controls.Add(Me.Label132)
        Me.Gpb_gm0500.Location = New System.Drawing.Point(733, 86)
        Me.Gpb_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0500.Name = "Gpb_gm0500"
        Me.Gpb_gm0500.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0500.Size = New System.Drawing.Size(186, 91)
        Me.Gpb_gm0500.TabIndex = 4
        Me.Gpb_gm0500.TabStop = False
        Me.Gpb_gm0500.Text = "地盤反力係数の推定に用いる係数α"
        '
        'Txt_gm0501
        '
        Me.Txt_gm0501.Location = New System.Drawing.Point(90, 62)
        Me.Txt_gm0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0501.Name = "Txt_gm0501"
        Me.Txt_gm0501.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0501.TabIndex = 1
        Me.Txt_gm0501.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0500
        '
        Me.Txt_gm0500.Location = New System.Drawing.Point(90, 37)
        Me.Txt_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0500.Name = "Txt_gm0500"
        Me.Txt_gm0500.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0500.TabIndex = 0
        Me.Txt_gm0500.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(1, 67)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(85, 15)
        Me.Label133.TabIndex = 1
        Me.Label133.Text = "E0値→Kh値"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(5, 41)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(79, 15)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "N値→Kh値"
        '
        'Pnl_gm0502
        '
        Me.Pnl_gm0502.Controls.Add(Me.Chk_gm0500)
        Me.Pnl_gm0502.Controls.Add(Me.Pnl_gm0501)
        Me.Pnl_gm0502.Controls.Add(Me.Chk_gm0501)
        Me.Pnl_gm0502.Controls.Add(Me.Pnl_gm0500)
        Me.Pnl_gm0502.Location = New System.Drawing.Point(78, 4)
        Me.Pnl_gm0502.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0502.Name = "Pnl_gm0502"
        Me.Pnl_gm0502.Size = New System.Drawing.Size(766, 56)
        Me.Pnl_gm0502.TabIndex = 1
        '
        'Chk_gm0500
        '
        Me.Chk_gm0500.Location = New System.Drawing.Point(3, 6)
        Me.Chk_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0500.Name = "Chk_gm0500"
        Me.Chk_gm0500.Size = New System.Drawing.Size(188, 20)
        Me.Chk_gm0500.TabIndex = 0
        Me.Chk_gm0500.Text = "法線平行方向毎に設定"
        Me.Chk_gm0500.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Chk_gm0500.UseVisualStyleBackColor = True
        '
        'Pnl_gm0501
        '
        Me.Pnl_gm0501.Controls.Add(Me.Cmb_gm0501)
        Me.Pnl_gm0501.Controls.Add(Me.Btn_gm0510)
        Me.Pnl_gm0501.Controls.Add(Me.Btn_gm0511)
        Me.Pnl_gm0501.Controls.Add(Me.Btn_gm0512)
        Me.Pnl_gm0501.Controls.Add(Me.Btn_gm0513)
        Me.Pnl_gm0501.Controls.Add(Me.Btn_gm0522)
        Me.Pnl_gm0501.Location = New System.Drawing.Point(193, 28)
        Me.Pnl_gm0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0501.Name = "Pnl_gm0501"
        Me.Pnl_gm0501.Size = New System.Drawing.Size(565, 28)
        Me.Pnl_gm0501.TabIndex = 3
        '
        'Cmb_gm0501
        '
        Me.Cmb_gm0501.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0501.FormattingEnabled = True
        Me.Cmb_gm0501.Location = New System.Drawing.Point(1, 2)
        Me.Cmb_gm0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0501.Name = "Cmb_gm0501"
        Me.Cmb_gm0501.Size = New System.Drawing.Size(225, 23)
        Me.Cmb_gm0501.TabIndex = 7
        '
        'Btn_gm0510
        '
        Me.Btn_gm0510.Location = New System.Drawing.Point(228, 1)
        Me.Btn_gm0510.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0510.Name = "Btn_gm0510"
        Me.Btn_gm0510.Size = New System.Drawing.Size(33, 25)
        Me.Btn_gm0510.TabIndex = 8
        Me.Btn_gm0510.Text = "<<"
        Me.Btn_gm0510.UseVisualStyleBackColor = True
        '
        'Btn_gm0511
        '
        Me.Btn_gm0511.Location = New System.Drawing.Point(260, 1)
        Me.Btn_gm0511.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0511.Name = "Btn_gm0511"
        Me.Btn_gm0511.Size = New System.Drawing.Size(33, 25)
        Me.Btn_gm0511.TabIndex = 9
        Me.Btn_gm0511.Text = "<"
        Me.Btn_gm0511.UseVisualStyleBackColor = True
        '
        'Btn_gm0512
        '
        Me.Btn_gm0512.Location = New System.Drawing.Point(292, 1)
        Me.Btn_gm0512.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0512.Name = "Btn_gm0512"
        Me.Btn_gm0512.Size = New System.Drawing.Size(33, 25)
        Me.Btn_gm0512.TabIndex = 10
        Me.Btn_gm0512.Text = ">"
        Me.Btn_gm0512.UseVisualStyleBackColor = True
        '
        'Btn_gm0513
        '
        Me.Btn_gm0513.Location = New System.Drawing.Point(324, 1)
        Me.Btn_gm0513.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0513.Name = "Btn_gm0513"
        Me.Btn_gm0513.Size = New System.Drawing.Size(33, 25)
        Me.Btn_gm0513.TabIndex = 11
        Me.Btn_gm0513.Text = ">>"
        Me.Btn_gm0513.UseVisualStyleBackColor = True
        '
        'Btn_gm0522
        '
        Me.Btn_gm0522.Location = New System.Drawing.Point(356, 1)
        Me.Btn_gm0522.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0522.Name = "Btn_gm0522"
        Me.Btn_gm0522.Size = New System.Drawing.Size(201, 25)
        Me.Btn_gm0522.TabIndex = 12
        Me.Btn_gm0522.Text = "法線直角方向一括コピー"
        Me.Btn_gm0522.UseVisualStyleBackColor = True
        '
        'Chk_gm0501
        '
        Me.Chk_gm0501.Location = New System.Drawing.Point(3, 32)
        Me.Chk_gm0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0501.Name = "Chk_gm0501"
        Me.Chk_gm0501.Size = New System.Drawing.Size(188, 20)
        Me.Chk_gm0501.TabIndex = 2
        Me.Chk_gm0501.Text = "法線直角方向毎に設定"
        Me.Chk_gm0501.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Chk_gm0501.UseVisualStyleBackColor = True
        '
        'Pnl_gm0500
        '
        Me.Pnl_gm0500.Controls.Add(Me.Cmb_gm0500)
        Me.Pnl_gm0500.Controls.Add(Me.Btn_gm0500)
        Me.Pnl_gm0500.Controls.Add(Me.Btn_gm0501)
        Me.Pnl_gm0500.Controls.Add(Me.Btn_gm0502)
        Me.Pnl_gm0500.Controls.Add(Me.Btn_gm0503)
        Me.Pnl_gm0500.Controls.Add(Me.Btn_gm0521)
        Me.Pnl_gm0500.Location = New System.Drawing.Point(193, 1)
        Me.Pnl_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0500.Name = "Pnl_gm0500"
        Me.Pnl_gm0500.Size = New System.Drawing.Size(565, 28)
        Me.Pnl_gm0500.TabIndex = 1
        '
        'Cmb_gm0500
        '
        Me.Cmb_gm0500.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0500.FormattingEnabled = True
        Me.Cmb_gm0500.Location = New System.Drawing.Point(1, 2)
        Me.Cmb_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0500.Name = "Cmb_gm0500"
        Me.Cmb_gm0500.Size = New System.Drawing.Size(225, 23)
        Me.Cmb_gm0500.TabIndex = 1
        '
        'Btn_gm0500
        '
        Me.Btn_gm0500.Location = New System.Drawing.Point(228, 1)
        Me.Btn_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0500.Name = "Btn_gm0500"
        Me.Btn_gm0500.Size = New System.Drawing.Size(33, 25)
        Me.Btn_gm0500.TabIndex = 2
        Me.Btn_gm0500.Text = "<<"
        Me.Btn_gm0500.UseVisualStyleBackColor = True
        '
        'Btn_gm0501
        '
        Me.Btn_gm0501.Location = New System.Drawing.Point(260, 1)
        Me.Btn_gm0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0501.Name = "Btn_gm0501"
        Me.Btn_gm0501.Size = New System.Drawing.Size(33, 25)
        Me.Btn_gm0501.TabIndex = 3
        Me.Btn_gm0501.Text = "<"
        Me.Btn_gm0501.UseVisualStyleBackColor = True
        '
        'Btn_gm0502
        '
        Me.Btn_gm0502.Location = New System.Drawing.Point(292, 1)
        Me.Btn_gm0502.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0502.Name = "Btn_gm0502"
        Me.Btn_gm0502.Size = New System.Drawing.Size(33, 25)
        Me.Btn_gm0502.TabIndex = 4
        Me.Btn_gm0502.Text = ">"
        Me.Btn_gm0502.UseVisualStyleBackColor = True
        '
        'Btn_gm0503
        '
        Me.Btn_gm0503.Location = New System.Drawing.Point(324, 1)
        Me.Btn_gm0503.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0503.Name = "Btn_gm0503"
        Me.Btn_gm0503.Size = New System.Drawing.Size(33, 25)
        Me.Btn_gm0503.TabIndex = 5
        Me.Btn_gm0503.Text = ">>"
        Me.Btn_gm0503.UseVisualStyleBackColor = True
        '
        'Btn_gm0521
        '
        Me.Btn_gm0521.Location = New System.Drawing.Point(356, 1)
        Me.Btn_gm0521.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0521.Name = "Btn_gm0521"
        Me.Btn_gm0521.Size = New System.Drawing.Size(201, 25)
        Me.Btn_gm0521.TabIndex = 6
        Me.Btn_gm0521.Text = "法線平行方向一括コピー"
        Me.Btn_gm0521.UseVisualStyleBackColor = True
        '
        'Bt_Help0500
        '
        Me.Bt_Help0500.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0500.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0500.Name = "Bt_Help0500"
        Me.Bt_Help0500.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0500.TabIndex = 30
        Me.Bt_Help0500.Text = "ヘルプ"
        Me.Bt_Help0500.UseVisualStyleBackColor = True
        '
        'Btn_gm0520
        '
        Me.Btn_gm0520.Location = New System.Drawing.Point(6, 5)
        Me.Btn_gm0520.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0520.Name = "Btn_gm0520"
        Me.Btn_gm0520.Size = New System.Drawing.Size(70, 54)
        Me.Btn_gm0520.TabIndex = 0
        Me.Btn_gm0520.Text = "地表面計算"
        Me.Btn_gm0520.UseVisualStyleBackColor = True
        '
        'FrmM_KuiDos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1457, 1149)
        Me.Controls.Add(Me.Tab_C005)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_KuiDos"
        Me.Text = "frmM_KuiDos"
        Me.Tab_C005.ResumeLayout(False)
        Me.Tab_P050.ResumeLayout(False)
        Me.Pnl_gm0503.ResumeLayout(False)
        Me.Pnl_gm0503.PerformLayout()
        CType(Me.GridofDoso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0501.ResumeLayout(False)
        Me.Gpb_gm0501.PerformLayout()
        Me.Gpb_gm0500.ResumeLayout(False)
        Me.Gpb_gm0500.PerformLayout()
        Me.Pnl_gm0502.ResumeLayout(False)
        Me.Pnl_gm0501.ResumeLayout(False)
        Me.Pnl_gm0500.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tab_C005 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P050 As System.Windows.Forms.TabPage
    Friend WithEvents Pnl_gm0503 As System.Windows.Forms.Panel
    Friend WithEvents Txt_gm0502 As System.Windows.Forms.TextBox
    Friend WithEvents GridofDoso As TALLALOR.AEC_GRID
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Gpb_gm0501 As System.Windows.Forms.GroupBox
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Gpb_gm0500 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_gm0501 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0500 As System.Windows.Forms.TextBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0502 As System.Windows.Forms.Panel
    Friend WithEvents Chk_gm0500 As System.Windows.Forms.CheckBox
    Friend WithEvents Pnl_gm0501 As System.Windows.Forms.Panel
    Friend WithEvents Cmb_gm0501 As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_gm0510 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0511 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0512 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0513 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0522 As System.Windows.Forms.Button
    Friend WithEvents Chk_gm0501 As System.Windows.Forms.CheckBox
    Friend WithEvents Pnl_gm0500 As System.Windows.Forms.Panel
    Friend WithEvents Cmb_gm0500 As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_gm0500 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0501 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0502 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0503 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0521 As System.Windows.Forms.Button
    Friend WithEvents Bt_Help0500 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0520 As System.Windows.Forms.Button
End Class

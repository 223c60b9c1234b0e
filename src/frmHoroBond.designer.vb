<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHoroBond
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHoroBond))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GridofPCKList = New TALLALOR.AEC_GRID()
        Me.Pic_gm = New System.Windows.Forms.PictureBox()
        Me.Bt_OK = New System.Windows.Forms.Button()
        Me.Bt_Cancel = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.GridofPCKList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_gm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 15)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "ホロー桁名称"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(113, 15)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(388, 22)
        Me.TextBox1.TabIndex = 17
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofPCKList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofPCKList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofPCKList.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofPCKList.Location = New System.Drawing.Point(472, 46)
        Me.GridofPCKList.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GridofPCKList.Name = "GridofPCKList"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofPCKList.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofPCKList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofPCKList.RowTemplate.Height = 18
        Me.GridofPCKList.ShowCellToolTips = False
        Me.GridofPCKList.Size = New System.Drawing.Size(349, 400)
        Me.GridofPCKList.TabIndex = 19
        '
        'Pic_gm
        '
        Me.Pic_gm.BackColor = System.Drawing.Color.Black
        Me.Pic_gm.Location = New System.Drawing.Point(7, 46)
        Me.Pic_gm.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Pic_gm.Name = "Pic_gm"
        Me.Pic_gm.Size = New System.Drawing.Size(459, 438)
        Me.Pic_gm.TabIndex = 20
        Me.Pic_gm.TabStop = False
        '
        'Bt_OK
        '
        Me.Bt_OK.Location = New System.Drawing.Point(581, 454)
        Me.Bt_OK.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Bt_OK.Name = "Bt_OK"
        Me.Bt_OK.Size = New System.Drawing.Size(120, 30)
        Me.Bt_OK.TabIndex = 21
        Me.Bt_OK.Text = "OK"
        Me.Bt_OK.UseVisualStyleBackColor = True
        '
        'Bt_Cancel
        '
        Me.Bt_Cancel.Location = New System.Drawing.Point(701, 454)
        Me.Bt_Cancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Bt_Cancel.Name = "Bt_Cancel"
        Me.Bt_Cancel.Size = New System.Drawing.Size(120, 30)
        Me.Bt_Cancel.TabIndex = 22
        Me.Bt_Cancel.Text = "キャンセル"
        Me.Bt_Cancel.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 494)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(829, 22)
        Me.StatusStrip1.TabIndex = 23
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'frmHoroBond
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 516)
        Me.ControlBox = False
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Bt_OK)
        Me.Controls.Add(Me.Bt_Cancel)
        Me.Controls.Add(Me.Pic_gm)
        Me.Controls.Add(Me.GridofPCKList)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHoroBond"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ホロー桁－ボンドレス区間の設定"
        CType(Me.GridofPCKList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_gm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GridofPCKList As AEC_GRID
    Friend WithEvents Pic_gm As System.Windows.Forms.PictureBox
    Friend WithEvents Bt_OK As System.Windows.Forms.Button
    Friend WithEvents Bt_Cancel As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class

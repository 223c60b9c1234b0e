<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPYat
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Overloads Sub Dispose(ByVal disposing As Boolean)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPYat))
        Me.Bt_OK = New System.Windows.Forms.Button()
        Me.Bt_Cancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GridofPYat0 = New AEC_GRID()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GridofPYat1 = New AEC_GRID()
        CType(Me.GridofPYat0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofPYat1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bt_OK
        '
        Me.Bt_OK.Location = New System.Drawing.Point(201, 516)
        Me.Bt_OK.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_OK.Name = "Bt_OK"
        Me.Bt_OK.Size = New System.Drawing.Size(98, 30)
        Me.Bt_OK.TabIndex = 12
        Me.Bt_OK.Text = "OK"
        Me.Bt_OK.UseVisualStyleBackColor = True
        '
        'Bt_Cancel
        '
        Me.Bt_Cancel.Location = New System.Drawing.Point(299, 516)
        Me.Bt_Cancel.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Cancel.Name = "Bt_Cancel"
        Me.Bt_Cancel.Size = New System.Drawing.Size(98, 30)
        Me.Bt_Cancel.TabIndex = 11
        Me.Bt_Cancel.Text = "キャンセル"
        Me.Bt_Cancel.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 5)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 15)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "法線平行方向"
        '
        'GridofPYat0
        '
        Me.GridofPYat0.AEC_Cell_Col_Flg = True
        Me.GridofPYat0.AEC_Cell_EditFlg = True
        Me.GridofPYat0.AEC_Cell_MAX_Value = 0R
        Me.GridofPYat0.AEC_Cell_MIN_Value = 0R
        Me.GridofPYat0.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofPYat0.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofPYat0.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofPYat0.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofPYat0.AEC_EnterFlg = False
        Me.GridofPYat0.AEC_GridName = ""
        Me.GridofPYat0.AEC_Gyo_CFlg = False
        Me.GridofPYat0.AEC_Gyo_Nmax = 0
        Me.GridofPYat0.AEC_HelpMsgCtl = Nothing
        Me.GridofPYat0.AEC_HelpMsgFlag = False
        Me.GridofPYat0.Aec_Img_Click_Flg = True
        Me.GridofPYat0.AEC_Img_Enb_Change = 0
        Me.GridofPYat0.AEC_KeyCmdDelFlg = False
        Me.GridofPYat0.AEC_LeaveEv_Flg = 0
        Me.GridofPYat0.AEC_LineMenuFlag = False
        Me.GridofPYat0.AEC_LineNoFlag = False
        Me.GridofPYat0.AEC_ReadOnly_Flg = False
        Me.GridofPYat0.AEC_RowCount = 0
        Me.GridofPYat0.AEC_SelectCellColor_Flg = False
        Me.GridofPYat0.AEC_Txt_Enb_Change = 0
        Me.GridofPYat0.AllowUserToAddRows = False
        Me.GridofPYat0.AllowUserToDeleteRows = False
        Me.GridofPYat0.AllowUserToResizeColumns = False
        Me.GridofPYat0.AllowUserToResizeRows = False
        Me.GridofPYat0.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofPYat0.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofPYat0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofPYat0.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofPYat0.Location = New System.Drawing.Point(9, 24)
        Me.GridofPYat0.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofPYat0.Name = "GridofPYat0"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofPYat0.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofPYat0.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofPYat0.RowTemplate.Height = 21
        Me.GridofPYat0.ShowCellToolTips = False
        Me.GridofPYat0.Size = New System.Drawing.Size(191, 487)
        Me.GridofPYat0.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(202, 5)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 15)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "法線直角方向"
        '
        'GridofPYat1
        '
        Me.GridofPYat1.AEC_Cell_Col_Flg = True
        Me.GridofPYat1.AEC_Cell_EditFlg = True
        Me.GridofPYat1.AEC_Cell_MAX_Value = 0R
        Me.GridofPYat1.AEC_Cell_MIN_Value = 0R
        Me.GridofPYat1.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofPYat1.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofPYat1.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofPYat1.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofPYat1.AEC_EnterFlg = False
        Me.GridofPYat1.AEC_GridName = ""
        Me.GridofPYat1.AEC_Gyo_CFlg = False
        Me.GridofPYat1.AEC_Gyo_Nmax = 0
        Me.GridofPYat1.AEC_HelpMsgCtl = Nothing
        Me.GridofPYat1.AEC_HelpMsgFlag = False
        Me.GridofPYat1.Aec_Img_Click_Flg = True
        Me.GridofPYat1.AEC_Img_Enb_Change = 0
        Me.GridofPYat1.AEC_KeyCmdDelFlg = False
        Me.GridofPYat1.AEC_LeaveEv_Flg = 0
        Me.GridofPYat1.AEC_LineMenuFlag = False
        Me.GridofPYat1.AEC_LineNoFlag = False
        Me.GridofPYat1.AEC_ReadOnly_Flg = False
        Me.GridofPYat1.AEC_RowCount = 0
        Me.GridofPYat1.AEC_SelectCellColor_Flg = False
        Me.GridofPYat1.AEC_Txt_Enb_Change = 0
        Me.GridofPYat1.AllowUserToAddRows = False
        Me.GridofPYat1.AllowUserToDeleteRows = False
        Me.GridofPYat1.AllowUserToResizeColumns = False
        Me.GridofPYat1.AllowUserToResizeRows = False
        Me.GridofPYat1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofPYat1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofPYat1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofPYat1.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofPYat1.Location = New System.Drawing.Point(205, 24)
        Me.GridofPYat1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofPYat1.Name = "GridofPYat1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofPYat1.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofPYat1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofPYat1.RowTemplate.Height = 21
        Me.GridofPYat1.ShowCellToolTips = False
        Me.GridofPYat1.Size = New System.Drawing.Size(191, 487)
        Me.GridofPYat1.TabIndex = 14
        '
        'frmPYat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(405, 551)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GridofPYat1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Bt_OK)
        Me.Controls.Add(Me.Bt_Cancel)
        Me.Controls.Add(Me.GridofPYat0)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPYat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "揚圧力係数"
        CType(Me.GridofPYat0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofPYat1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridofPYat0 As AEC_GRID
    Friend WithEvents Bt_OK As System.Windows.Forms.Button
    Friend WithEvents Bt_Cancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GridofPYat1 As AEC_GRID
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYHnsn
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYHnsn))
        Me.GridofHnsn = New TALLALOR.AEC_GRID()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Bt_OK = New System.Windows.Forms.Button()
        Me.Bt_Cancel = New System.Windows.Forms.Button()
        CType(Me.GridofHnsn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridofHnsn
        '
        Me.GridofHnsn.AEC_Cell_Col_Flg = True
        Me.GridofHnsn.AEC_Cell_EditFlg = True
        Me.GridofHnsn.AEC_Cell_MAX_Value = 0.0R
        Me.GridofHnsn.AEC_Cell_MIN_Value = 0.0R
        Me.GridofHnsn.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofHnsn.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofHnsn.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofHnsn.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofHnsn.AEC_EnterFlg = False
        Me.GridofHnsn.AEC_GridName = ""
        Me.GridofHnsn.AEC_Gyo_CFlg = False
        Me.GridofHnsn.AEC_Gyo_Nmax = 0
        Me.GridofHnsn.AEC_HelpMsgCtl = Nothing
        Me.GridofHnsn.AEC_HelpMsgFlag = False
        Me.GridofHnsn.Aec_Img_Click_Flg = True
        Me.GridofHnsn.AEC_Img_Enb_Change = 0
        Me.GridofHnsn.AEC_KeyCmdDelFlg = False
        Me.GridofHnsn.AEC_LeaveEv_Flg = 0
        Me.GridofHnsn.AEC_LineMenuFlag = False
        Me.GridofHnsn.AEC_LineNoFlag = False
        Me.GridofHnsn.AEC_ReadOnly_Flg = False
        Me.GridofHnsn.AEC_RowCount = 0
        Me.GridofHnsn.AEC_SelectCellColor_Flg = False
        Me.GridofHnsn.AEC_Txt_Enb_Change = 0
        Me.GridofHnsn.AllowUserToAddRows = False
        Me.GridofHnsn.AllowUserToDeleteRows = False
        Me.GridofHnsn.AllowUserToResizeColumns = False
        Me.GridofHnsn.AllowUserToResizeRows = False
        Me.GridofHnsn.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHnsn.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofHnsn.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofHnsn.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofHnsn.Location = New System.Drawing.Point(6, 6)
        Me.GridofHnsn.Name = "GridofHnsn"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHnsn.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofHnsn.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofHnsn.RowTemplate.Height = 18
        Me.GridofHnsn.ShowCellToolTips = False
        Me.GridofHnsn.Size = New System.Drawing.Size(218, 200)
        Me.GridofHnsn.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Bt_OK, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Bt_Cancel, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(48, 210)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(180, 27)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Bt_OK
        '
        Me.Bt_OK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Bt_OK.Location = New System.Drawing.Point(3, 3)
        Me.Bt_OK.Name = "Bt_OK"
        Me.Bt_OK.Size = New System.Drawing.Size(84, 21)
        Me.Bt_OK.TabIndex = 0
        Me.Bt_OK.Text = "OK"
        '
        'Bt_Cancel
        '
        Me.Bt_Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Bt_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bt_Cancel.Location = New System.Drawing.Point(93, 3)
        Me.Bt_Cancel.Name = "Bt_Cancel"
        Me.Bt_Cancel.Size = New System.Drawing.Size(84, 21)
        Me.Bt_Cancel.TabIndex = 1
        Me.Bt_Cancel.Text = "キャンセル"
        '
        'frmYHnsn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(231, 239)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GridofHnsn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmYHnsn"
        Me.Text = "frmYHnsn"
        CType(Me.GridofHnsn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridofHnsn As TALLALOR.AEC_GRID
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Bt_OK As System.Windows.Forms.Button
    Friend WithEvents Bt_Cancel As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChinka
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
        Me.Lbl_gm0000 = New System.Windows.Forms.Label()
        Me.Txt_gm0000 = New System.Windows.Forms.TextBox()
        Me.Lbl_gm0001 = New System.Windows.Forms.Label()
        Me.Bt_OK = New System.Windows.Forms.Button()
        Me.Bt_Cancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Lbl_gm0000
        '
        Me.Lbl_gm0000.AutoSize = True
        Me.Lbl_gm0000.Location = New System.Drawing.Point(12, 19)
        Me.Lbl_gm0000.Name = "Lbl_gm0000"
        Me.Lbl_gm0000.Size = New System.Drawing.Size(60, 15)
        Me.Lbl_gm0000.TabIndex = 0
        Me.Lbl_gm0000.Text = "沈下量"
        '
        'Txt_gm0000
        '
        Me.Txt_gm0000.Location = New System.Drawing.Point(90, 16)
        Me.Txt_gm0000.Name = "Txt_gm0000"
        Me.Txt_gm0000.Size = New System.Drawing.Size(90, 22)
        Me.Txt_gm0000.TabIndex = 1
        Me.Txt_gm0000.Text = "0.000"
        Me.Txt_gm0000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_gm0001
        '
        Me.Lbl_gm0001.AutoSize = True
        Me.Lbl_gm0001.Location = New System.Drawing.Point(186, 19)
        Me.Lbl_gm0001.Name = "Lbl_gm0001"
        Me.Lbl_gm0001.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_gm0001.TabIndex = 2
        Me.Lbl_gm0001.Text = "(m)"
        '
        'Bt_OK
        '
        Me.Bt_OK.Location = New System.Drawing.Point(30, 52)
        Me.Bt_OK.Name = "Bt_OK"
        Me.Bt_OK.Size = New System.Drawing.Size(84, 24)
        Me.Bt_OK.TabIndex = 3
        Me.Bt_OK.Text = "OK"
        Me.Bt_OK.UseVisualStyleBackColor = True
        '
        'Bt_Cancel
        '
        Me.Bt_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bt_Cancel.Location = New System.Drawing.Point(120, 52)
        Me.Bt_Cancel.Name = "Bt_Cancel"
        Me.Bt_Cancel.Size = New System.Drawing.Size(84, 24)
        Me.Bt_Cancel.TabIndex = 4
        Me.Bt_Cancel.Text = "キャンセル"
        Me.Bt_Cancel.UseVisualStyleBackColor = True
        '
        'frmChinka
        '
        Me.AcceptButton = Me.Bt_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Bt_Cancel
        Me.ClientSize = New System.Drawing.Size(234, 88)
        Me.Controls.Add(Me.Bt_Cancel)
        Me.Controls.Add(Me.Bt_OK)
        Me.Controls.Add(Me.Lbl_gm0001)
        Me.Controls.Add(Me.Txt_gm0000)
        Me.Controls.Add(Me.Lbl_gm0000)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmChinka"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "沈下量の設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_gm0000 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0000 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_gm0001 As System.Windows.Forms.Label
    Friend WithEvents Bt_OK As System.Windows.Forms.Button
    Friend WithEvents Bt_Cancel As System.Windows.Forms.Button
End Class

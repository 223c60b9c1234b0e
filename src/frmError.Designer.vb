<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmError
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
        Me.Lbl_ErMsg = New System.Windows.Forms.Label()
        Me.Lbl_ErDtl = New System.Windows.Forms.Label()
        Me.Lst_ErPos = New System.Windows.Forms.ListBox()
        Me.Lnk_ErHlp = New System.Windows.Forms.LinkLabel()
        Me.Bt_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Lbl_ErMsg
        '
        Me.Lbl_ErMsg.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ErMsg.ForeColor = System.Drawing.Color.Red
        Me.Lbl_ErMsg.Location = New System.Drawing.Point(8, 8)
        Me.Lbl_ErMsg.Name = "Lbl_ErMsg"
        Me.Lbl_ErMsg.Size = New System.Drawing.Size(464, 40)
        Me.Lbl_ErMsg.TabIndex = 0
        '
        'Lbl_ErDtl
        '
        Me.Lbl_ErDtl.Location = New System.Drawing.Point(8, 50)
        Me.Lbl_ErDtl.Name = "Lbl_ErDtl"
        Me.Lbl_ErDtl.Size = New System.Drawing.Size(464, 60)
        Me.Lbl_ErDtl.TabIndex = 1
        '
        'Lst_ErPos
        '
        Me.Lst_ErPos.FormattingEnabled = True
        Me.Lst_ErPos.ItemHeight = 15
        Me.Lst_ErPos.Location = New System.Drawing.Point(8, 112)
        Me.Lst_ErPos.Name = "Lst_ErPos"
        Me.Lst_ErPos.Size = New System.Drawing.Size(464, 64)
        Me.Lst_ErPos.TabIndex = 2
        '
        'Lnk_ErHlp
        '
        Me.Lnk_ErHlp.AutoSize = True
        Me.Lnk_ErHlp.Location = New System.Drawing.Point(8, 186)
        Me.Lnk_ErHlp.Name = "Lnk_ErHlp"
        Me.Lnk_ErHlp.Size = New System.Drawing.Size(120, 15)
        Me.Lnk_ErHlp.TabIndex = 3
        Me.Lnk_ErHlp.TabStop = True
        Me.Lnk_ErHlp.Text = "エラーの説明を表示"
        '
        'Bt_Close
        '
        Me.Bt_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bt_Close.Location = New System.Drawing.Point(388, 182)
        Me.Bt_Close.Name = "Bt_Close"
        Me.Bt_Close.Size = New System.Drawing.Size(84, 24)
        Me.Bt_Close.TabIndex = 4
        Me.Bt_Close.Text = "閉じる"
        Me.Bt_Close.UseVisualStyleBackColor = True
        '
        'frmError
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Bt_Close
        Me.ClientSize = New System.Drawing.Size(480, 214)
        Me.Controls.Add(Me.Bt_Close)
        Me.Controls.Add(Me.Lnk_ErHlp)
        Me.Controls.Add(Me.Lst_ErPos)
        Me.Controls.Add(Me.Lbl_ErDtl)
        Me.Controls.Add(Me.Lbl_ErMsg)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmError"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "エラー"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_ErMsg As System.Windows.Forms.Label
    Friend WithEvents Lbl_ErDtl As System.Windows.Forms.Label
    Friend WithEvents Lst_ErPos As System.Windows.Forms.ListBox
    Friend WithEvents Lnk_ErHlp As System.Windows.Forms.LinkLabel
    Friend WithEvents Bt_Close As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMSK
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMSK))
        Me.Pic_gm = New System.Windows.Forms.PictureBox()
        Me.Sb_V_gm = New System.Windows.Forms.VScrollBar()
        Me.Sb_H_gm = New System.Windows.Forms.HScrollBar()
        Me.Btn_gm0610 = New System.Windows.Forms.Button()
        Me.Opt_gm0603 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0602 = New System.Windows.Forms.RadioButton()
        Me.Btn_gm0603 = New System.Windows.Forms.Button()
        Me.Btn_gm0602 = New System.Windows.Forms.Button()
        Me.Btn_gm0601 = New System.Windows.Forms.Button()
        Me.Btn_gm0600 = New System.Windows.Forms.Button()
        Me.Cmb_gm0600 = New System.Windows.Forms.ComboBox()
        Me.Opt_gm0601 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0600 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm = New System.Windows.Forms.Panel()
        Me.Bt_Help = New System.Windows.Forms.Button()
        Me.Pnl_gm0 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Pnl_gm1 = New System.Windows.Forms.Panel()
        Me.Btn_gm000 = New System.Windows.Forms.Button()
        CType(Me.Pic_gm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_gm.SuspendLayout()
        Me.Pnl_gm0.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Pnl_gm1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pic_gm
        '
        Me.Pic_gm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pic_gm.BackColor = System.Drawing.Color.Black
        Me.Pic_gm.Location = New System.Drawing.Point(3, 1)
        Me.Pic_gm.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm.Name = "Pic_gm"
        Me.Pic_gm.Size = New System.Drawing.Size(938, 651)
        Me.Pic_gm.TabIndex = 16
        Me.Pic_gm.TabStop = False
        '
        'Sb_V_gm
        '
        Me.Sb_V_gm.Location = New System.Drawing.Point(230, 185)
        Me.Sb_V_gm.Minimum = -100
        Me.Sb_V_gm.Name = "Sb_V_gm"
        Me.Sb_V_gm.Size = New System.Drawing.Size(473, 521)
        Me.Sb_V_gm.TabIndex = 0
        Me.Sb_V_gm.Visible = False
        '
        'Sb_H_gm
        '
        Me.Sb_H_gm.Location = New System.Drawing.Point(33, 119)
        Me.Sb_H_gm.Minimum = -100
        Me.Sb_H_gm.Name = "Sb_H_gm"
        Me.Sb_H_gm.Size = New System.Drawing.Size(673, 386)
        Me.Sb_H_gm.TabIndex = 1
        Me.Sb_H_gm.Visible = False
        '
        'Btn_gm0610
        '
        Me.Btn_gm0610.BackColor = System.Drawing.Color.Black
        Me.Btn_gm0610.Image = CType(resources.GetObject("Btn_gm0610.Image"), System.Drawing.Image)
        Me.Btn_gm0610.Location = New System.Drawing.Point(49, 1)
        Me.Btn_gm0610.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0610.Name = "Btn_gm0610"
        Me.Btn_gm0610.Size = New System.Drawing.Size(24, 24)
        Me.Btn_gm0610.TabIndex = 6
        Me.Btn_gm0610.UseVisualStyleBackColor = True
        '
        'Opt_gm0603
        '
        Me.Opt_gm0603.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0603.AutoEllipsis = True
        Me.Opt_gm0603.BackColor = System.Drawing.Color.Black
        Me.Opt_gm0603.Image = CType(resources.GetObject("Opt_gm0603.Image"), System.Drawing.Image)
        Me.Opt_gm0603.Location = New System.Drawing.Point(25, 1)
        Me.Opt_gm0603.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0603.Name = "Opt_gm0603"
        Me.Opt_gm0603.Size = New System.Drawing.Size(24, 24)
        Me.Opt_gm0603.TabIndex = 5
        Me.Opt_gm0603.TabStop = True
        Me.Opt_gm0603.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0603.UseVisualStyleBackColor = True
        '
        'Opt_gm0602
        '
        Me.Opt_gm0602.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0602.AutoEllipsis = True
        Me.Opt_gm0602.BackColor = System.Drawing.Color.Black
        Me.Opt_gm0602.Image = CType(resources.GetObject("Opt_gm0602.Image"), System.Drawing.Image)
        Me.Opt_gm0602.Location = New System.Drawing.Point(1, 1)
        Me.Opt_gm0602.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0602.Name = "Opt_gm0602"
        Me.Opt_gm0602.Size = New System.Drawing.Size(24, 24)
        Me.Opt_gm0602.TabIndex = 4
        Me.Opt_gm0602.TabStop = True
        Me.Opt_gm0602.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0602.UseVisualStyleBackColor = True
        '
        'Btn_gm0603
        '
        Me.Btn_gm0603.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_gm0603.Location = New System.Drawing.Point(409, 0)
        Me.Btn_gm0603.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0603.Name = "Btn_gm0603"
        Me.Btn_gm0603.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm0603.TabIndex = 4
        Me.Btn_gm0603.Text = ">>"
        Me.Btn_gm0603.UseVisualStyleBackColor = False
        '
        'Btn_gm0602
        '
        Me.Btn_gm0602.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_gm0602.Location = New System.Drawing.Point(374, 0)
        Me.Btn_gm0602.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0602.Name = "Btn_gm0602"
        Me.Btn_gm0602.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm0602.TabIndex = 3
        Me.Btn_gm0602.Text = ">"
        Me.Btn_gm0602.UseVisualStyleBackColor = False
        '
        'Btn_gm0601
        '
        Me.Btn_gm0601.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_gm0601.Location = New System.Drawing.Point(339, 0)
        Me.Btn_gm0601.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0601.Name = "Btn_gm0601"
        Me.Btn_gm0601.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm0601.TabIndex = 2
        Me.Btn_gm0601.Text = "<"
        Me.Btn_gm0601.UseVisualStyleBackColor = False
        '
        'Btn_gm0600
        '
        Me.Btn_gm0600.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_gm0600.Location = New System.Drawing.Point(304, 0)
        Me.Btn_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0600.Name = "Btn_gm0600"
        Me.Btn_gm0600.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm0600.TabIndex = 1
        Me.Btn_gm0600.Text = "<<"
        Me.Btn_gm0600.UseVisualStyleBackColor = False
        '
        'Cmb_gm0600
        '
        Me.Cmb_gm0600.BackColor = System.Drawing.SystemColors.Control
        Me.Cmb_gm0600.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0600.FormattingEnabled = True
        Me.Cmb_gm0600.Location = New System.Drawing.Point(0, 0)
        Me.Cmb_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0600.Name = "Cmb_gm0600"
        Me.Cmb_gm0600.Size = New System.Drawing.Size(297, 23)
        Me.Cmb_gm0600.TabIndex = 0
        '
        'Opt_gm0601
        '
        Me.Opt_gm0601.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0601.BackColor = System.Drawing.Color.Black
        Me.Opt_gm0601.Location = New System.Drawing.Point(4, 1)
        Me.Opt_gm0601.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0601.Name = "Opt_gm0601"
        Me.Opt_gm0601.Size = New System.Drawing.Size(128, 25)
        Me.Opt_gm0601.TabIndex = 1
        Me.Opt_gm0601.TabStop = True
        Me.Opt_gm0601.Text = "法線平行方向"
        Me.Opt_gm0601.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0601.UseVisualStyleBackColor = True
        '
        'Opt_gm0600
        '
        Me.Opt_gm0600.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0600.BackColor = System.Drawing.Color.Black
        Me.Opt_gm0600.Location = New System.Drawing.Point(132, 1)
        Me.Opt_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0600.Name = "Opt_gm0600"
        Me.Opt_gm0600.Size = New System.Drawing.Size(128, 25)
        Me.Opt_gm0600.TabIndex = 0
        Me.Opt_gm0600.TabStop = True
        Me.Opt_gm0600.Text = "法線直角方向"
        Me.Opt_gm0600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0600.UseVisualStyleBackColor = True
        '
        'Pnl_gm
        '
        Me.Pnl_gm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pnl_gm.Controls.Add(Me.Bt_Help)
        Me.Pnl_gm.Controls.Add(Me.Pnl_gm0)
        Me.Pnl_gm.Controls.Add(Me.Pic_gm)
        Me.Pnl_gm.Controls.Add(Me.Sb_H_gm)
        Me.Pnl_gm.Controls.Add(Me.Sb_V_gm)
        Me.Pnl_gm.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pnl_gm.Location = New System.Drawing.Point(1, 1)
        Me.Pnl_gm.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm.Name = "Pnl_gm"
        Me.Pnl_gm.Size = New System.Drawing.Size(943, 680)
        Me.Pnl_gm.TabIndex = 22
        '
        'Bt_Help
        '
        Me.Bt_Help.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_Help.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help.Location = New System.Drawing.Point(879, 3)
        Me.Bt_Help.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help.Name = "Bt_Help"
        Me.Bt_Help.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help.TabIndex = 25
        Me.Bt_Help.Text = "ヘルプ"
        Me.Bt_Help.UseVisualStyleBackColor = True
        '
        'Pnl_gm0
        '
        Me.Pnl_gm0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pnl_gm0.BackColor = System.Drawing.Color.Black
        Me.Pnl_gm0.Controls.Add(Me.Panel2)
        Me.Pnl_gm0.Controls.Add(Me.Panel1)
        Me.Pnl_gm0.Controls.Add(Me.Pnl_gm1)
        Me.Pnl_gm0.Location = New System.Drawing.Point(3, 652)
        Me.Pnl_gm0.Name = "Pnl_gm0"
        Me.Pnl_gm0.Size = New System.Drawing.Size(938, 26)
        Me.Pnl_gm0.TabIndex = 24
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Btn_gm0603)
        Me.Panel2.Controls.Add(Me.Btn_gm0602)
        Me.Panel2.Controls.Add(Me.Btn_gm0600)
        Me.Panel2.Controls.Add(Me.Btn_gm0601)
        Me.Panel2.Location = New System.Drawing.Point(493, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(445, 26)
        Me.Panel2.TabIndex = 25
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.Cmb_gm0600)
        Me.Panel3.Location = New System.Drawing.Point(6, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(297, 23)
        Me.Panel3.TabIndex = 25
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Opt_gm0601)
        Me.Panel1.Controls.Add(Me.Opt_gm0600)
        Me.Panel1.Location = New System.Drawing.Point(225, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(265, 26)
        Me.Panel1.TabIndex = 25
        '
        'Pnl_gm1
        '
        Me.Pnl_gm1.BackColor = System.Drawing.Color.Black
        Me.Pnl_gm1.Controls.Add(Me.Opt_gm0602)
        Me.Pnl_gm1.Controls.Add(Me.Btn_gm000)
        Me.Pnl_gm1.Controls.Add(Me.Opt_gm0603)
        Me.Pnl_gm1.Controls.Add(Me.Btn_gm0610)
        Me.Pnl_gm1.Location = New System.Drawing.Point(1, 0)
        Me.Pnl_gm1.Name = "Pnl_gm1"
        Me.Pnl_gm1.Size = New System.Drawing.Size(220, 26)
        Me.Pnl_gm1.TabIndex = 23
        '
        'Btn_gm000
        '
        Me.Btn_gm000.BackColor = System.Drawing.Color.Black
        Me.Btn_gm000.Location = New System.Drawing.Point(73, 1)
        Me.Btn_gm000.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm000.Name = "Btn_gm000"
        Me.Btn_gm000.Size = New System.Drawing.Size(141, 24)
        Me.Btn_gm000.TabIndex = 19
        Me.Btn_gm000.Text = "表示"
        Me.Btn_gm000.UseVisualStyleBackColor = True
        '
        'frmMSK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 681)
        Me.Controls.Add(Me.Pnl_gm)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmMSK"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "検討模式図"
        CType(Me.Pic_gm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_gm.ResumeLayout(False)
        Me.Pnl_gm0.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Pnl_gm1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Pic_gm As System.Windows.Forms.PictureBox
    Friend WithEvents Sb_V_gm As System.Windows.Forms.VScrollBar
    Friend WithEvents Sb_H_gm As System.Windows.Forms.HScrollBar
    Friend WithEvents Btn_gm0610 As System.Windows.Forms.Button
    Friend WithEvents Opt_gm0603 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0602 As System.Windows.Forms.RadioButton
    Friend WithEvents Btn_gm0603 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0602 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0601 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0600 As System.Windows.Forms.Button
    Friend WithEvents Cmb_gm0600 As System.Windows.Forms.ComboBox
    Friend WithEvents Opt_gm0601 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0600 As System.Windows.Forms.RadioButton
    Friend WithEvents Pnl_gm As System.Windows.Forms.Panel
    Friend WithEvents Btn_gm000 As System.Windows.Forms.Button
    Friend WithEvents Pnl_gm0 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_gm1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Bt_Help As System.Windows.Forms.Button
End Class

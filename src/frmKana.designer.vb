<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmKana
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents optBoth As System.Windows.Forms.RadioButton
	Public WithEvents optKatakana As System.Windows.Forms.RadioButton
	Public WithEvents optHirakana As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.optBoth = New System.Windows.Forms.RadioButton
		Me.optKatakana = New System.Windows.Forms.RadioButton
		Me.optHirakana = New System.Windows.Forms.RadioButton
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(112, 87)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
		Me.cmdReturn.TabIndex = 0
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		Me.Frame1.BackColor = System.Drawing.Color.White
		Me.Frame1.Controls.Add(Me.optBoth)
		Me.Frame1.Controls.Add(Me.optKatakana)
		Me.Frame1.Controls.Add(Me.optHirakana)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(8, 8)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(161, 73)
		Me.Frame1.TabIndex = 1
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "変換の方向"
		Me.optBoth.BackColor = System.Drawing.Color.White
		Me.optBoth.Cursor = System.Windows.Forms.Cursors.Default
		Me.optBoth.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBoth.Location = New System.Drawing.Point(16, 48)
		Me.optBoth.Name = "optBoth"
		Me.optBoth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optBoth.Size = New System.Drawing.Size(129, 17)
		Me.optBoth.TabIndex = 4
		Me.optBoth.TabStop = True
		Me.optBoth.Text = "相互に変換"
		Me.optBoth.UseVisualStyleBackColor = False
		Me.optKatakana.BackColor = System.Drawing.Color.White
		Me.optKatakana.Cursor = System.Windows.Forms.Cursors.Default
		Me.optKatakana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optKatakana.Location = New System.Drawing.Point(16, 32)
		Me.optKatakana.Name = "optKatakana"
		Me.optKatakana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optKatakana.Size = New System.Drawing.Size(129, 17)
		Me.optKatakana.TabIndex = 3
		Me.optKatakana.TabStop = True
		Me.optKatakana.Text = "ひらがな → カタカナ"
		Me.optKatakana.UseVisualStyleBackColor = False
		Me.optHirakana.BackColor = System.Drawing.Color.White
		Me.optHirakana.Checked = True
		Me.optHirakana.Cursor = System.Windows.Forms.Cursors.Default
		Me.optHirakana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optHirakana.Location = New System.Drawing.Point(16, 16)
		Me.optHirakana.Name = "optHirakana"
		Me.optHirakana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optHirakana.Size = New System.Drawing.Size(129, 17)
		Me.optHirakana.TabIndex = 2
		Me.optHirakana.TabStop = True
		Me.optHirakana.Text = "カタカナ → ひらがな"
		Me.optHirakana.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(181, 120)
		Me.ControlBox = False
		Me.Controls.Add(Me.cmdReturn)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(90, 208)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(187, 148)
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(187, 148)
		Me.Name = "frmKana"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "ひらがな・カタカナ変換の設定"
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
End Class

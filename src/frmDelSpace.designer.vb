<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDelSpace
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
	Public WithEvents chkMidSpace As System.Windows.Forms.CheckBox
	Public WithEvents chkTailSpace As System.Windows.Forms.CheckBox
	Public WithEvents chkHeadSpace As System.Windows.Forms.CheckBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.chkMidSpace = New System.Windows.Forms.CheckBox
		Me.chkTailSpace = New System.Windows.Forms.CheckBox
		Me.chkHeadSpace = New System.Windows.Forms.CheckBox
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(112, 86)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
		Me.cmdReturn.TabIndex = 0
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		Me.Frame1.BackColor = System.Drawing.Color.White
		Me.Frame1.Controls.Add(Me.chkMidSpace)
		Me.Frame1.Controls.Add(Me.chkTailSpace)
		Me.Frame1.Controls.Add(Me.chkHeadSpace)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(8, 8)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(161, 73)
		Me.Frame1.TabIndex = 1
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "空白の位置"
		Me.chkMidSpace.BackColor = System.Drawing.Color.White
		Me.chkMidSpace.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkMidSpace.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMidSpace.Location = New System.Drawing.Point(16, 48)
		Me.chkMidSpace.Name = "chkMidSpace"
		Me.chkMidSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkMidSpace.Size = New System.Drawing.Size(137, 17)
		Me.chkMidSpace.TabIndex = 4
		Me.chkMidSpace.Text = "行頭・行末以外の空白"
		Me.chkMidSpace.UseVisualStyleBackColor = False
		Me.chkTailSpace.BackColor = System.Drawing.Color.White
		Me.chkTailSpace.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkTailSpace.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTailSpace.Location = New System.Drawing.Point(16, 32)
		Me.chkTailSpace.Name = "chkTailSpace"
		Me.chkTailSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkTailSpace.Size = New System.Drawing.Size(113, 17)
		Me.chkTailSpace.TabIndex = 3
		Me.chkTailSpace.Text = "行末の空白"
		Me.chkTailSpace.UseVisualStyleBackColor = False
		Me.chkHeadSpace.BackColor = System.Drawing.Color.White
		Me.chkHeadSpace.Checked = True
		Me.chkHeadSpace.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkHeadSpace.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHeadSpace.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHeadSpace.Location = New System.Drawing.Point(16, 16)
		Me.chkHeadSpace.Name = "chkHeadSpace"
		Me.chkHeadSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHeadSpace.Size = New System.Drawing.Size(121, 17)
		Me.chkHeadSpace.TabIndex = 2
		Me.chkHeadSpace.Text = "行頭の空白"
		Me.chkHeadSpace.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(181, 120)
		Me.ControlBox = False
		Me.Controls.Add(Me.cmdReturn)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(187, 188)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(187, 148)
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(187, 148)
		Me.Name = "frmDelSpace"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "空白除去の設定"
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmQKanji
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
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
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	Public WithEvents optToOld As System.Windows.Forms.RadioButton
	Public WithEvents optToNew As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.optToOld = New System.Windows.Forms.RadioButton
		Me.optToNew = New System.Windows.Forms.RadioButton
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdReturn
		'
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(93, 72)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
		Me.cmdReturn.TabIndex = 0
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.White
		Me.Frame1.Controls.Add(Me.optToOld)
		Me.Frame1.Controls.Add(Me.optToNew)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(8, 8)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(142, 57)
		Me.Frame1.TabIndex = 1
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "変換の方向"
		'
		'optToOld
		'
		Me.optToOld.BackColor = System.Drawing.Color.White
		Me.optToOld.Cursor = System.Windows.Forms.Cursors.Default
		Me.optToOld.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optToOld.Location = New System.Drawing.Point(16, 32)
		Me.optToOld.Name = "optToOld"
		Me.optToOld.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optToOld.Size = New System.Drawing.Size(115, 17)
		Me.optToOld.TabIndex = 3
		Me.optToOld.TabStop = True
		Me.optToOld.Text = "新漢字 → 旧漢字"
		Me.optToOld.UseVisualStyleBackColor = False
		'
		'optToNew
		'
		Me.optToNew.BackColor = System.Drawing.Color.White
		Me.optToNew.Checked = True
		Me.optToNew.Cursor = System.Windows.Forms.Cursors.Default
		Me.optToNew.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optToNew.Location = New System.Drawing.Point(16, 16)
		Me.optToNew.Name = "optToNew"
		Me.optToNew.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optToNew.Size = New System.Drawing.Size(115, 17)
		Me.optToNew.TabIndex = 2
		Me.optToNew.TabStop = True
		Me.optToNew.Text = "旧漢字 → 新漢字"
		Me.optToNew.UseVisualStyleBackColor = False
		'
		'frmQKanji
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(162, 106)
		Me.ControlBox = False
		Me.Controls.Add(Me.cmdReturn)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(4, 23)
		Me.MaximumSize = New System.Drawing.Size(168, 134)
		Me.MinimumSize = New System.Drawing.Size(168, 134)
		Me.Name = "frmQKanji"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "旧漢字⇔新漢字の設定"
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class

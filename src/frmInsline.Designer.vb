<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmInsLine
#Region "Windows フォーム デザイナで生成されたコード "
	Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents optStart1 As System.Windows.Forms.RadioButton
	Public WithEvents optStart0 As System.Windows.Forms.RadioButton
	Public WithEvents frmStartPosition As System.Windows.Forms.GroupBox
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	Public WithEvents txtInsertStep As System.Windows.Forms.TextBox
	Public WithEvents txtInsertLine As System.Windows.Forms.TextBox
	Public WithEvents chkMetaCheracter As System.Windows.Forms.CheckBox
	Public WithEvents txtInsertNum As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.frmStartPosition = New System.Windows.Forms.GroupBox
		Me.optStart1 = New System.Windows.Forms.RadioButton
		Me.optStart0 = New System.Windows.Forms.RadioButton
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.txtInsertStep = New System.Windows.Forms.TextBox
		Me.txtInsertLine = New System.Windows.Forms.TextBox
		Me.chkMetaCheracter = New System.Windows.Forms.CheckBox
		Me.txtInsertNum = New System.Windows.Forms.TextBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.frmStartPosition.SuspendLayout()
		Me.SuspendLayout()
		Me.frmStartPosition.BackColor = System.Drawing.Color.White
		Me.frmStartPosition.Controls.Add(optStart1)
		Me.frmStartPosition.Controls.Add(optStart0)
		Me.frmStartPosition.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmStartPosition.Location = New System.Drawing.Point(10, 111)
		Me.frmStartPosition.Name = "frmStartPosition"
		Me.frmStartPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmStartPosition.Size = New System.Drawing.Size(233, 41)
		Me.frmStartPosition.TabIndex = 10
		Me.frmStartPosition.TabStop = False
		Me.frmStartPosition.Text = "挿入開始位置"
		Me.optStart1.BackColor = System.Drawing.Color.White
		Me.optStart1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optStart1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optStart1.Location = New System.Drawing.Point(128, 16)
		Me.optStart1.Name = "optStart1"
		Me.optStart1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optStart1.Size = New System.Drawing.Size(97, 17)
		Me.optStart1.TabIndex = 7
		Me.optStart1.TabStop = True
		Me.optStart1.Text = "1行目以降から"
		Me.optStart1.UseVisualStyleBackColor = False
		Me.optStart0.BackColor = System.Drawing.Color.White
		Me.optStart0.Checked = True
		Me.optStart0.Cursor = System.Windows.Forms.Cursors.Default
		Me.optStart0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optStart0.Location = New System.Drawing.Point(16, 16)
		Me.optStart0.Name = "optStart0"
		Me.optStart0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optStart0.Size = New System.Drawing.Size(97, 17)
		Me.optStart0.TabIndex = 6
		Me.optStart0.TabStop = True
		Me.optStart0.Text = "1行目の前から"
		Me.optStart0.UseVisualStyleBackColor = False
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(186, 158)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
		Me.cmdReturn.TabIndex = 0
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		Me.txtInsertStep.AcceptsReturn = True
		Me.txtInsertStep.BackColor = System.Drawing.SystemColors.Window
		Me.txtInsertStep.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtInsertStep.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtInsertStep.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInsertStep.Location = New System.Drawing.Point(72, 80)
		Me.txtInsertStep.MaxLength = 3
		Me.txtInsertStep.Name = "txtInsertStep"
		Me.txtInsertStep.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtInsertStep.Size = New System.Drawing.Size(33, 19)
		Me.txtInsertStep.TabIndex = 5
		Me.txtInsertStep.Text = "1"
		Me.txtInsertLine.AcceptsReturn = True
		Me.txtInsertLine.BackColor = System.Drawing.SystemColors.Window
		Me.txtInsertLine.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtInsertLine.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtInsertLine.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInsertLine.Location = New System.Drawing.Point(72, 8)
		Me.txtInsertLine.MaxLength = 0
		Me.txtInsertLine.Name = "txtInsertLine"
		Me.txtInsertLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtInsertLine.Size = New System.Drawing.Size(171, 19)
		Me.txtInsertLine.TabIndex = 1
		Me.txtInsertLine.Text = "１２３"
		Me.chkMetaCheracter.BackColor = System.Drawing.Color.White
		Me.chkMetaCheracter.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkMetaCheracter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMetaCheracter.Location = New System.Drawing.Point(72, 32)
		Me.chkMetaCheracter.Name = "chkMetaCheracter"
		Me.chkMetaCheracter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkMetaCheracter.Size = New System.Drawing.Size(161, 18)
		Me.chkMetaCheracter.TabIndex = 2
		Me.chkMetaCheracter.Text = "\n=改行  \t=TAB  \\=""\"""
		Me.chkMetaCheracter.UseVisualStyleBackColor = False
		Me.txtInsertNum.AcceptsReturn = True
		Me.txtInsertNum.BackColor = System.Drawing.SystemColors.Window
		Me.txtInsertNum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtInsertNum.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtInsertNum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInsertNum.Location = New System.Drawing.Point(72, 56)
		Me.txtInsertNum.MaxLength = 3
		Me.txtInsertNum.Name = "txtInsertNum"
		Me.txtInsertNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtInsertNum.Size = New System.Drawing.Size(33, 19)
		Me.txtInsertNum.TabIndex = 4
		Me.txtInsertNum.Text = "1"
		Me.Label2.BackColor = System.Drawing.Color.White
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(8, 59)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(58, 17)
		Me.Label2.TabIndex = 9
		Me.Label2.Text = "挿入数"
		Me.Label1.BackColor = System.Drawing.Color.White
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(8, 11)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(65, 17)
		Me.Label1.TabIndex = 8
		Me.Label1.Text = "挿入文字列"
		Me.Label4.BackColor = System.Drawing.Color.White
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(8, 83)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(58, 17)
		Me.Label4.TabIndex = 3
		Me.Label4.Text = "挿入間隔"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(255, 192)
		Me.ControlBox = False
		Me.Controls.Add(frmStartPosition)
		Me.Controls.Add(cmdReturn)
		Me.Controls.Add(txtInsertStep)
		Me.Controls.Add(txtInsertLine)
		Me.Controls.Add(chkMetaCheracter)
		Me.Controls.Add(txtInsertNum)
		Me.Controls.Add(Label2)
		Me.Controls.Add(Label1)
		Me.Controls.Add(Label4)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(133, 185)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(261, 220)
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(261, 220)
		Me.Name = "frmInsLine"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "行挿入の設定"
		Me.frmStartPosition.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class

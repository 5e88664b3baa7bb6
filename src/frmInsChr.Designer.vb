<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmInsChr
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームは、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
	Public WithEvents chkMetacharacter As System.Windows.Forms.CheckBox
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	Public WithEvents optStart0 As System.Windows.Forms.RadioButton
	Public WithEvents optStart1 As System.Windows.Forms.RadioButton
	Public WithEvents frmStartPosition As System.Windows.Forms.GroupBox
	Public WithEvents txtInsStep As System.Windows.Forms.TextBox
	Public WithEvents txtInsString As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.chkMetacharacter = New System.Windows.Forms.CheckBox
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.frmStartPosition = New System.Windows.Forms.GroupBox
		Me.optStart0 = New System.Windows.Forms.RadioButton
		Me.optStart1 = New System.Windows.Forms.RadioButton
		Me.txtInsStep = New System.Windows.Forms.TextBox
		Me.txtInsString = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.frmStartPosition.SuspendLayout()
		Me.SuspendLayout()
		Me.chkMetacharacter.BackColor = System.Drawing.Color.White
		Me.chkMetacharacter.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkMetacharacter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMetacharacter.Location = New System.Drawing.Point(72, 32)
		Me.chkMetacharacter.Name = "chkMetacharacter"
		Me.chkMetacharacter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkMetacharacter.Size = New System.Drawing.Size(161, 18)
		Me.chkMetacharacter.TabIndex = 8
		Me.chkMetacharacter.Text = "\n=改行  \t=TAB  \\=""\"""
		Me.chkMetacharacter.UseVisualStyleBackColor = False
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(176, 129)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
		Me.cmdReturn.TabIndex = 0
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		Me.frmStartPosition.BackColor = System.Drawing.Color.White
		Me.frmStartPosition.Controls.Add(Me.optStart0)
		Me.frmStartPosition.Controls.Add(Me.optStart1)
		Me.frmStartPosition.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmStartPosition.Location = New System.Drawing.Point(8, 80)
		Me.frmStartPosition.Name = "frmStartPosition"
		Me.frmStartPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmStartPosition.Size = New System.Drawing.Size(225, 41)
		Me.frmStartPosition.TabIndex = 6
		Me.frmStartPosition.TabStop = False
		Me.frmStartPosition.Text = "挿入開始位置"
		Me.optStart0.BackColor = System.Drawing.Color.White
		Me.optStart0.Checked = True
		Me.optStart0.Cursor = System.Windows.Forms.Cursors.Default
		Me.optStart0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optStart0.Location = New System.Drawing.Point(16, 16)
		Me.optStart0.Name = "optStart0"
		Me.optStart0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optStart0.Size = New System.Drawing.Size(73, 17)
		Me.optStart0.TabIndex = 4
		Me.optStart0.TabStop = True
		Me.optStart0.Text = "行頭から"
		Me.optStart0.UseVisualStyleBackColor = False
		Me.optStart1.BackColor = System.Drawing.Color.White
		Me.optStart1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optStart1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optStart1.Location = New System.Drawing.Point(96, 16)
		Me.optStart1.Name = "optStart1"
		Me.optStart1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optStart1.Size = New System.Drawing.Size(113, 17)
		Me.optStart1.TabIndex = 5
		Me.optStart1.TabStop = True
		Me.optStart1.Text = "２文字目以降から"
		Me.optStart1.UseVisualStyleBackColor = False
		Me.txtInsStep.AcceptsReturn = True
		Me.txtInsStep.BackColor = System.Drawing.SystemColors.Window
		Me.txtInsStep.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtInsStep.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtInsStep.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInsStep.Location = New System.Drawing.Point(72, 56)
		Me.txtInsStep.MaxLength = 3
		Me.txtInsStep.Name = "txtInsStep"
		Me.txtInsStep.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtInsStep.Size = New System.Drawing.Size(33, 19)
		Me.txtInsStep.TabIndex = 3
		Me.txtInsStep.Text = "1"
		Me.txtInsString.AcceptsReturn = True
		Me.txtInsString.BackColor = System.Drawing.SystemColors.Window
		Me.txtInsString.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtInsString.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtInsString.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInsString.Location = New System.Drawing.Point(72, 8)
		Me.txtInsString.MaxLength = 0
		Me.txtInsString.Name = "txtInsString"
		Me.txtInsString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtInsString.Size = New System.Drawing.Size(161, 19)
		Me.txtInsString.TabIndex = 2
		Me.txtInsString.Text = "あいう"
		Me.Label4.BackColor = System.Drawing.Color.White
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(8, 60)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(58, 17)
		Me.Label4.TabIndex = 7
		Me.Label4.Text = "挿入間隔"
		Me.Label1.BackColor = System.Drawing.Color.White
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(8, 12)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(65, 17)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "挿入文字列"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(245, 163)
		Me.ControlBox = False
		Me.Controls.Add(Me.chkMetacharacter)
		Me.Controls.Add(Me.cmdReturn)
		Me.Controls.Add(Me.frmStartPosition)
		Me.Controls.Add(Me.txtInsStep)
		Me.Controls.Add(Me.txtInsString)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(4, 30)
		Me.MaximumSize = New System.Drawing.Size(251, 191)
		Me.MinimumSize = New System.Drawing.Size(251, 191)
		Me.Name = "frmInsChr"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "字間挿入の設定"
		Me.frmStartPosition.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class

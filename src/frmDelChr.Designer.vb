<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDelChr
#Region "Windows フォーム デザイナーで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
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
	Public WithEvents optStart1 As System.Windows.Forms.RadioButton
	Public WithEvents optStart0 As System.Windows.Forms.RadioButton
	Public WithEvents frmStartPosition As System.Windows.Forms.GroupBox
	Public WithEvents txtDelStep As System.Windows.Forms.TextBox
	Public WithEvents txtDelNum As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.frmStartPosition = New System.Windows.Forms.GroupBox
		Me.optStart1 = New System.Windows.Forms.RadioButton
		Me.optStart0 = New System.Windows.Forms.RadioButton
		Me.txtDelStep = New System.Windows.Forms.TextBox
		Me.txtDelNum = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.frmStartPosition.SuspendLayout()
		Me.SuspendLayout()
		cmdReturn.BackColor = System.Drawing.SystemColors.Control
		cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		cmdReturn.Location = New System.Drawing.Point(181, 102)
		cmdReturn.Name = "cmdReturn"
		cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		CmdReturn.Size = New System.Drawing.Size(57, 22)
		cmdReturn.TabIndex = 0
		cmdReturn.Text = "閉じる"
		cmdReturn.UseVisualStyleBackColor = False
		frmStartPosition.BackColor = System.Drawing.Color.White
		frmStartPosition.Controls.Add(optStart1)
		frmStartPosition.Controls.Add(optStart0)
		frmStartPosition.ForeColor = System.Drawing.SystemColors.ControlText
		frmStartPosition.Location = New System.Drawing.Point(8, 56)
		frmStartPosition.Name = "frmStartPosition"
		frmStartPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
		FrmStartPosition.Size = New System.Drawing.Size(233, 41)
		frmStartPosition.TabIndex = 7
		frmStartPosition.TabStop = False
		frmStartPosition.Text = "削除開始位置"
		OptStart1.BackColor = System.Drawing.Color.White
		OptStart1.Cursor = System.Windows.Forms.Cursors.Default
		OptStart1.ForeColor = System.Drawing.SystemColors.ControlText
		OptStart1.Location = New System.Drawing.Point(112, 16)
		OptStart1.Name = "optStart1"
		OptStart1.RightToLeft = System.Windows.Forms.RightToLeft.No
		OptStart1.Size = New System.Drawing.Size(113, 17)
		OptStart1.TabIndex = 5
		OptStart1.TabStop = True
		OptStart1.Text = "2文字目以降から"
		OptStart1.UseVisualStyleBackColor = False
		OptStart0.BackColor = System.Drawing.Color.White
		OptStart0.Checked = True
		OptStart0.Cursor = System.Windows.Forms.Cursors.Default
		OptStart0.ForeColor = System.Drawing.SystemColors.ControlText
		OptStart0.Location = New System.Drawing.Point(16, 16)
		OptStart0.Name = "optStart0"
		OptStart0.RightToLeft = System.Windows.Forms.RightToLeft.No
		OptStart0.Size = New System.Drawing.Size(97, 17)
		OptStart0.TabIndex = 4
		OptStart0.TabStop = True
		OptStart0.Text = "1文字目から"
		OptStart0.UseVisualStyleBackColor = False
		txtDelStep.AcceptsReturn = True
		txtDelStep.BackColor = System.Drawing.SystemColors.Window
		txtDelStep.Cursor = System.Windows.Forms.Cursors.IBeam
		txtDelStep.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		txtDelStep.ForeColor = System.Drawing.SystemColors.WindowText
		txtDelStep.Location = New System.Drawing.Point(80, 32)
		txtDelStep.MaxLength = 3
		txtDelStep.Name = "txtDelStep"
		txtDelStep.RightToLeft = System.Windows.Forms.RightToLeft.No
		TxtDelStep.Size = New System.Drawing.Size(33, 19)
		txtDelStep.TabIndex = 3
		txtDelStep.Text = "1"
		txtDelNum.AcceptsReturn = True
		txtDelNum.BackColor = System.Drawing.SystemColors.Window
		txtDelNum.Cursor = System.Windows.Forms.Cursors.IBeam
		txtDelNum.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		txtDelNum.ForeColor = System.Drawing.SystemColors.WindowText
		txtDelNum.Location = New System.Drawing.Point(80, 8)
		txtDelNum.MaxLength = 3
		txtDelNum.Name = "txtDelNum"
		txtDelNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		TxtDelNum.Size = New System.Drawing.Size(33, 19)
		txtDelNum.TabIndex = 2
		txtDelNum.Text = "1"
		Label4.BackColor = System.Drawing.Color.White
		Label4.Cursor = System.Windows.Forms.Cursors.Default
		Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Label4.Location = New System.Drawing.Point(8, 32)
		Label4.Name = "Label4"
		Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label4.Size = New System.Drawing.Size(56, 17)
		Label4.TabIndex = 6
		Label4.Text = "削除間隔"
		Label2.BackColor = System.Drawing.Color.White
		Label2.Cursor = System.Windows.Forms.Cursors.Default
		Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Label2.Location = New System.Drawing.Point(8, 8)
		Label2.Name = "Label2"
		Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2.Size = New System.Drawing.Size(65, 17)
		Label2.TabIndex = 1
		Label2.Text = "削除文字数"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(250, 136)
		Me.ControlBox = False
		Me.Controls.Add(cmdReturn)
		Me.Controls.Add(frmStartPosition)
		Me.Controls.Add(txtDelStep)
		Me.Controls.Add(txtDelNum)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label2)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(4, 30)
		Me.MaximumSize = New System.Drawing.Size(256, 164)
		Me.MinimumSize = New System.Drawing.Size(256, 164)
		Me.Name = "frmDelChr"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "字間削除の設定"
		Me.frmStartPosition.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class

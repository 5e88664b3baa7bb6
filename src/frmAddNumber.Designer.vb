<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmAddNumber
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents optWide As System.Windows.Forms.RadioButton
	Public WithEvents optNarrow As System.Windows.Forms.RadioButton
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents optAddBottom As System.Windows.Forms.RadioButton
	Public WithEvents optAddTop As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents optFillZero As System.Windows.Forms.RadioButton
	Public WithEvents optFillSpace As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.Panel
	Public WithEvents txtNumberFormat As System.Windows.Forms.TextBox
	Public WithEvents txtStepNumber As System.Windows.Forms.TextBox
	Public WithEvents txtAddNumber As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtNumberFormat = New System.Windows.Forms.TextBox
		Me.txtStepNumber = New System.Windows.Forms.TextBox
		Me.txtAddNumber = New System.Windows.Forms.TextBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.optWide = New System.Windows.Forms.RadioButton
		Me.optNarrow = New System.Windows.Forms.RadioButton
		Me.Command1 = New System.Windows.Forms.Button
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.optAddBottom = New System.Windows.Forms.RadioButton
		Me.optAddTop = New System.Windows.Forms.RadioButton
		Me.Frame1 = New System.Windows.Forms.Panel
		Me.optFillZero = New System.Windows.Forms.RadioButton
		Me.optFillSpace = New System.Windows.Forms.RadioButton
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'txtNumberFormat
		'
		Me.txtNumberFormat.AcceptsReturn = True
		Me.txtNumberFormat.BackColor = System.Drawing.SystemColors.Window
		Me.txtNumberFormat.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNumberFormat.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNumberFormat.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNumberFormat.Location = New System.Drawing.Point(48, 64)
		Me.txtNumberFormat.MaxLength = 2
		Me.txtNumberFormat.Name = "txtNumberFormat"
		Me.txtNumberFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNumberFormat.Size = New System.Drawing.Size(26, 19)
		Me.txtNumberFormat.TabIndex = 4
		Me.txtNumberFormat.Text = "3"
		Me.ToolTip1.SetToolTip(Me.txtNumberFormat, "右詰め表記の桁数を指定します。1とすると左詰めになります")
		'
		'txtStepNumber
		'
		Me.txtStepNumber.AcceptsReturn = True
		Me.txtStepNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtStepNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtStepNumber.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtStepNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStepNumber.Location = New System.Drawing.Point(48, 32)
		Me.txtStepNumber.MaxLength = 0
		Me.txtStepNumber.Name = "txtStepNumber"
		Me.txtStepNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtStepNumber.Size = New System.Drawing.Size(89, 19)
		Me.txtStepNumber.TabIndex = 3
		Me.txtStepNumber.Text = "1"
		Me.ToolTip1.SetToolTip(Me.txtStepNumber, "連番の増加値を指定します")
		'
		'txtAddNumber
		'
		Me.txtAddNumber.AcceptsReturn = True
		Me.txtAddNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtAddNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAddNumber.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtAddNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAddNumber.Location = New System.Drawing.Point(48, 8)
		Me.txtAddNumber.MaxLength = 0
		Me.txtAddNumber.Name = "txtAddNumber"
		Me.txtAddNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAddNumber.Size = New System.Drawing.Size(89, 19)
		Me.txtAddNumber.TabIndex = 2
		Me.txtAddNumber.Text = "1"
		Me.ToolTip1.SetToolTip(Me.txtAddNumber, "連番の初期値を指定します")
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.Color.White
		Me.Frame3.Controls.Add(Me.optWide)
		Me.Frame3.Controls.Add(Me.optNarrow)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(8, 149)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(137, 40)
		Me.Frame3.TabIndex = 15
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "数字の字種"
		'
		'optWide
		'
		Me.optWide.BackColor = System.Drawing.Color.White
		Me.optWide.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWide.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWide.Location = New System.Drawing.Point(72, 16)
		Me.optWide.Name = "optWide"
		Me.optWide.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWide.Size = New System.Drawing.Size(57, 17)
		Me.optWide.TabIndex = 10
		Me.optWide.TabStop = True
		Me.optWide.Text = "全角"
		Me.optWide.UseVisualStyleBackColor = False
		'
		'optNarrow
		'
		Me.optNarrow.BackColor = System.Drawing.Color.White
		Me.optNarrow.Checked = True
		Me.optNarrow.Cursor = System.Windows.Forms.Cursors.Default
		Me.optNarrow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optNarrow.Location = New System.Drawing.Point(16, 16)
		Me.optNarrow.Name = "optNarrow"
		Me.optNarrow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optNarrow.Size = New System.Drawing.Size(57, 17)
		Me.optNarrow.TabIndex = 9
		Me.optNarrow.TabStop = True
		Me.optNarrow.Text = "半角"
		Me.optNarrow.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(165, 166)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(57, 22)
		Me.Command1.TabIndex = 0
		Me.Command1.Text = "閉じる"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.Color.White
		Me.Frame2.Controls.Add(Me.optAddBottom)
		Me.Frame2.Controls.Add(Me.optAddTop)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(8, 104)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(137, 39)
		Me.Frame2.TabIndex = 14
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "挿入位置"
		'
		'optAddBottom
		'
		Me.optAddBottom.BackColor = System.Drawing.Color.White
		Me.optAddBottom.Cursor = System.Windows.Forms.Cursors.Default
		Me.optAddBottom.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optAddBottom.Location = New System.Drawing.Point(72, 16)
		Me.optAddBottom.Name = "optAddBottom"
		Me.optAddBottom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optAddBottom.Size = New System.Drawing.Size(57, 17)
		Me.optAddBottom.TabIndex = 8
		Me.optAddBottom.TabStop = True
		Me.optAddBottom.Text = "行末"
		Me.optAddBottom.UseVisualStyleBackColor = False
		'
		'optAddTop
		'
		Me.optAddTop.BackColor = System.Drawing.Color.White
		Me.optAddTop.Checked = True
		Me.optAddTop.Cursor = System.Windows.Forms.Cursors.Default
		Me.optAddTop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optAddTop.Location = New System.Drawing.Point(16, 16)
		Me.optAddTop.Name = "optAddTop"
		Me.optAddTop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optAddTop.Size = New System.Drawing.Size(65, 17)
		Me.optAddTop.TabIndex = 7
		Me.optAddTop.TabStop = True
		Me.optAddTop.Text = "行頭"
		Me.optAddTop.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.White
		Me.Frame1.Controls.Add(Me.optFillZero)
		Me.Frame1.Controls.Add(Me.optFillSpace)
		Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(80, 64)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(137, 33)
		Me.Frame1.TabIndex = 13
		'
		'optFillZero
		'
		Me.optFillZero.BackColor = System.Drawing.Color.White
		Me.optFillZero.Cursor = System.Windows.Forms.Cursors.Default
		Me.optFillZero.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optFillZero.Location = New System.Drawing.Point(8, 17)
		Me.optFillZero.Name = "optFillZero"
		Me.optFillZero.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optFillZero.Size = New System.Drawing.Size(113, 17)
		Me.optFillZero.TabIndex = 6
		Me.optFillZero.TabStop = True
		Me.optFillZero.Text = "0で桁を埋める"
		Me.optFillZero.UseVisualStyleBackColor = False
		'
		'optFillSpace
		'
		Me.optFillSpace.BackColor = System.Drawing.Color.White
		Me.optFillSpace.Checked = True
		Me.optFillSpace.Cursor = System.Windows.Forms.Cursors.Default
		Me.optFillSpace.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optFillSpace.Location = New System.Drawing.Point(8, 0)
		Me.optFillSpace.Name = "optFillSpace"
		Me.optFillSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optFillSpace.Size = New System.Drawing.Size(137, 17)
		Me.optFillSpace.TabIndex = 5
		Me.optFillSpace.TabStop = True
		Me.optFillSpace.Text = "スペースで桁を埋める"
		Me.optFillSpace.UseVisualStyleBackColor = False
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.White
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(8, 67)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(41, 17)
		Me.Label3.TabIndex = 12
		Me.Label3.Text = "桁揃え"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.White
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(8, 35)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(41, 17)
		Me.Label2.TabIndex = 11
		Me.Label2.Text = "増加値"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.White
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(8, 11)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(41, 17)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "初期値"
		'
		'frmAddNumber
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(234, 200)
		Me.ControlBox = False
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.txtNumberFormat)
		Me.Controls.Add(Me.txtStepNumber)
		Me.Controls.Add(Me.txtAddNumber)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(303, 238)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(240, 228)
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(240, 228)
		Me.Name = "frmAddNumber"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "連番挿入の設定"
		Me.Frame3.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class

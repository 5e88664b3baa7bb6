<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDelString
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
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
	Public WithEvents txtDelStr2X As System.Windows.Forms.TextBox
    Public WithEvents optDelStr2X As System.Windows.Forms.RadioButton
    Public WithEvents txtDelStr1X As System.Windows.Forms.TextBox
    Public WithEvents optDelStr1X As System.Windows.Forms.RadioButton
    Public WithEvents txtDelNumberX As System.Windows.Forms.TextBox
    Public WithEvents optDelNumX As System.Windows.Forms.RadioButton
    Public WithEvents txtDelStr2 As System.Windows.Forms.TextBox
    Public WithEvents txtDelStr1 As System.Windows.Forms.TextBox
    Public WithEvents optDelStr2 As System.Windows.Forms.RadioButton
    Public WithEvents optDelStr1 As System.Windows.Forms.RadioButton
    Public WithEvents txtDelNumber As System.Windows.Forms.TextBox
    Public WithEvents optDelNum As System.Windows.Forms.RadioButton
    Public WithEvents lblDelNumberX As System.Windows.Forms.Label
    Public WithEvents lblDelNumber As System.Windows.Forms.Label
    Public WithEvents fra1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdReturn As System.Windows.Forms.Button
    Public WithEvents optDelTop As System.Windows.Forms.RadioButton
    Public WithEvents optDelBottom As System.Windows.Forms.RadioButton
    Public WithEvents fra2 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.fra1 = New System.Windows.Forms.GroupBox
		Me.txtDelStr2X = New System.Windows.Forms.TextBox
		Me.optDelStr2X = New System.Windows.Forms.RadioButton
		Me.txtDelStr1X = New System.Windows.Forms.TextBox
		Me.optDelStr1X = New System.Windows.Forms.RadioButton
		Me.txtDelNumberX = New System.Windows.Forms.TextBox
		Me.optDelNumX = New System.Windows.Forms.RadioButton
		Me.txtDelStr2 = New System.Windows.Forms.TextBox
		Me.txtDelStr1 = New System.Windows.Forms.TextBox
		Me.optDelStr2 = New System.Windows.Forms.RadioButton
		Me.optDelStr1 = New System.Windows.Forms.RadioButton
		Me.txtDelNumber = New System.Windows.Forms.TextBox
		Me.optDelNum = New System.Windows.Forms.RadioButton
		Me.lblDelNumberX = New System.Windows.Forms.Label
		Me.lblDelNumber = New System.Windows.Forms.Label
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.fra2 = New System.Windows.Forms.GroupBox
		Me.optDelTop = New System.Windows.Forms.RadioButton
		Me.optDelBottom = New System.Windows.Forms.RadioButton
		Me.fra1.SuspendLayout()
		Me.fra2.SuspendLayout()
		Me.SuspendLayout()
		'
		'fra1
		'
		Me.fra1.BackColor = System.Drawing.Color.White
		Me.fra1.Controls.Add(txtDelStr2X)
		Me.fra1.Controls.Add(optDelStr2X)
		Me.fra1.Controls.Add(txtDelStr1X)
		Me.fra1.Controls.Add(optDelStr1X)
		Me.fra1.Controls.Add(txtDelNumberX)
		Me.fra1.Controls.Add(optDelNumX)
		Me.fra1.Controls.Add(txtDelStr2)
		Me.fra1.Controls.Add(txtDelStr1)
		Me.fra1.Controls.Add(optDelStr2)
		Me.fra1.Controls.Add(optDelStr1)
		Me.fra1.Controls.Add(txtDelNumber)
		Me.fra1.Controls.Add(optDelNum)
		Me.fra1.Controls.Add(lblDelNumberX)
		Me.fra1.Controls.Add(lblDelNumber)
		Me.fra1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fra1.Location = New System.Drawing.Point(8, 72)
		Me.fra1.Name = "fra1"
		Me.fra1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fra1.Size = New System.Drawing.Size(295, 287)
		Me.fra1.TabIndex = 16
		Me.fra1.TabStop = False
		Me.fra1.Text = "削除の方法"
		'
		'txtDelStr2X
		'
		Me.txtDelStr2X.AcceptsReturn = True
		Me.txtDelStr2X.BackColor = System.Drawing.SystemColors.Window
		Me.txtDelStr2X.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDelStr2X.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtDelStr2X.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDelStr2X.Location = New System.Drawing.Point(56, 256)
		Me.txtDelStr2X.MaxLength = 0
		Me.txtDelStr2X.Name = "txtDelStr2X"
		Me.txtDelStr2X.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDelStr2X.Size = New System.Drawing.Size(219, 19)
		Me.txtDelStr2X.TabIndex = 15
		Me.txtDelStr2X.Text = "」"
		'
		'optDelStr2X
		'
		Me.optDelStr2X.BackColor = System.Drawing.Color.White
		Me.optDelStr2X.Cursor = System.Windows.Forms.Cursors.Default
		Me.optDelStr2X.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDelStr2X.Location = New System.Drawing.Point(16, 240)
		Me.optDelStr2X.Name = "optDelStr2X"
		Me.optDelStr2X.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDelStr2X.Size = New System.Drawing.Size(249, 17)
		Me.optDelStr2X.TabIndex = 14
		Me.optDelStr2X.TabStop = True
		Me.optDelStr2X.Text = "指定した文字列を含めて残して削除する"
		Me.optDelStr2X.UseVisualStyleBackColor = False
		'
		'txtDelStr1X
		'
		Me.txtDelStr1X.AcceptsReturn = True
		Me.txtDelStr1X.BackColor = System.Drawing.SystemColors.Window
		Me.txtDelStr1X.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDelStr1X.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtDelStr1X.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDelStr1X.Location = New System.Drawing.Point(56, 216)
		Me.txtDelStr1X.MaxLength = 0
		Me.txtDelStr1X.Name = "txtDelStr1X"
		Me.txtDelStr1X.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDelStr1X.Size = New System.Drawing.Size(219, 19)
		Me.txtDelStr1X.TabIndex = 13
		Me.txtDelStr1X.Text = "「"
		'
		'optDelStr1X
		'
		Me.optDelStr1X.BackColor = System.Drawing.Color.White
		Me.optDelStr1X.Cursor = System.Windows.Forms.Cursors.Default
		Me.optDelStr1X.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDelStr1X.Location = New System.Drawing.Point(16, 199)
		Me.optDelStr1X.Name = "optDelStr1X"
		Me.optDelStr1X.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDelStr1X.Size = New System.Drawing.Size(273, 18)
		Me.optDelStr1X.TabIndex = 12
		Me.optDelStr1X.TabStop = True
		Me.optDelStr1X.Text = "指定した文字列が現れる直前までを残して削除する"
		Me.optDelStr1X.UseVisualStyleBackColor = False
		'
		'txtDelNumberX
		'
		Me.txtDelNumberX.AcceptsReturn = True
		Me.txtDelNumberX.BackColor = System.Drawing.SystemColors.Window
		Me.txtDelNumberX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDelNumberX.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtDelNumberX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDelNumberX.Location = New System.Drawing.Point(144, 176)
		Me.txtDelNumberX.MaxLength = 4
		Me.txtDelNumberX.Name = "txtDelNumberX"
		Me.txtDelNumberX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDelNumberX.Size = New System.Drawing.Size(33, 19)
		Me.txtDelNumberX.TabIndex = 11
		Me.txtDelNumberX.Text = "3"
		'
		'optDelNumX
		'
		Me.optDelNumX.BackColor = System.Drawing.Color.White
		Me.optDelNumX.Cursor = System.Windows.Forms.Cursors.Default
		Me.optDelNumX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDelNumX.Location = New System.Drawing.Point(16, 160)
		Me.optDelNumX.Name = "optDelNumX"
		Me.optDelNumX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDelNumX.Size = New System.Drawing.Size(201, 17)
		Me.optDelNumX.TabIndex = 10
		Me.optDelNumX.TabStop = True
		Me.optDelNumX.Text = "指定した文字数を残して削除する"
		Me.optDelNumX.UseVisualStyleBackColor = False
		'
		'txtDelStr2
		'
		Me.txtDelStr2.AcceptsReturn = True
		Me.txtDelStr2.BackColor = System.Drawing.SystemColors.Window
		Me.txtDelStr2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDelStr2.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtDelStr2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDelStr2.Location = New System.Drawing.Point(56, 112)
		Me.txtDelStr2.MaxLength = 0
		Me.txtDelStr2.Name = "txtDelStr2"
		Me.txtDelStr2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDelStr2.Size = New System.Drawing.Size(219, 19)
		Me.txtDelStr2.TabIndex = 9
		Me.txtDelStr2.Text = "）"
		'
		'txtDelStr1
		'
		Me.txtDelStr1.AcceptsReturn = True
		Me.txtDelStr1.BackColor = System.Drawing.SystemColors.Window
		Me.txtDelStr1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDelStr1.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtDelStr1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDelStr1.Location = New System.Drawing.Point(56, 72)
		Me.txtDelStr1.MaxLength = 0
		Me.txtDelStr1.Name = "txtDelStr1"
		Me.txtDelStr1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDelStr1.Size = New System.Drawing.Size(219, 19)
		Me.txtDelStr1.TabIndex = 7
		Me.txtDelStr1.Text = "（"
		'
		'optDelStr2
		'
		Me.optDelStr2.BackColor = System.Drawing.Color.White
		Me.optDelStr2.Cursor = System.Windows.Forms.Cursors.Default
		Me.optDelStr2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDelStr2.Location = New System.Drawing.Point(16, 96)
		Me.optDelStr2.Name = "optDelStr2"
		Me.optDelStr2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDelStr2.Size = New System.Drawing.Size(193, 17)
		Me.optDelStr2.TabIndex = 8
		Me.optDelStr2.TabStop = True
		Me.optDelStr2.Text = "指定した文字列を含めて削除する"
		Me.optDelStr2.UseVisualStyleBackColor = False
		'
		'optDelStr1
		'
		Me.optDelStr1.BackColor = System.Drawing.Color.White
		Me.optDelStr1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optDelStr1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDelStr1.Location = New System.Drawing.Point(16, 56)
		Me.optDelStr1.Name = "optDelStr1"
		Me.optDelStr1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDelStr1.Size = New System.Drawing.Size(241, 17)
		Me.optDelStr1.TabIndex = 6
		Me.optDelStr1.TabStop = True
		Me.optDelStr1.Text = "指定した文字列が現れる直前まで削除する"
		Me.optDelStr1.UseVisualStyleBackColor = False
		'
		'txtDelNumber
		'
		Me.txtDelNumber.AcceptsReturn = True
		Me.txtDelNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtDelNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDelNumber.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtDelNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDelNumber.Location = New System.Drawing.Point(144, 32)
		Me.txtDelNumber.MaxLength = 4
		Me.txtDelNumber.Name = "txtDelNumber"
		Me.txtDelNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDelNumber.Size = New System.Drawing.Size(33, 19)
		Me.txtDelNumber.TabIndex = 5
		Me.txtDelNumber.Text = "4"
		'
		'optDelNum
		'
		Me.optDelNum.BackColor = System.Drawing.Color.White
		Me.optDelNum.Checked = True
		Me.optDelNum.Cursor = System.Windows.Forms.Cursors.Default
		Me.optDelNum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDelNum.Location = New System.Drawing.Point(16, 16)
		Me.optDelNum.Name = "optDelNum"
		Me.optDelNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDelNum.Size = New System.Drawing.Size(161, 17)
		Me.optDelNum.TabIndex = 4
		Me.optDelNum.TabStop = True
		Me.optDelNum.Text = "指定した文字数を削除する"
		Me.optDelNum.UseVisualStyleBackColor = False
		'
		'lblDelNumberX
		'
		Me.lblDelNumberX.BackColor = System.Drawing.Color.White
		Me.lblDelNumberX.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDelNumberX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDelNumberX.Location = New System.Drawing.Point(54, 179)
		Me.lblDelNumberX.Name = "lblDelNumberX"
		Me.lblDelNumberX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDelNumberX.Size = New System.Drawing.Size(89, 17)
		Me.lblDelNumberX.TabIndex = 18
		Me.lblDelNumberX.Text = "残す文字数"
		'
		'lblDelNumber
		'
		Me.lblDelNumber.BackColor = System.Drawing.Color.White
		Me.lblDelNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDelNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDelNumber.Location = New System.Drawing.Point(54, 35)
		Me.lblDelNumber.Name = "lblDelNumber"
		Me.lblDelNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDelNumber.Size = New System.Drawing.Size(89, 17)
		Me.lblDelNumber.TabIndex = 17
		Me.lblDelNumber.Text = "削除する文字数"
		'
		'cmdReturn
		'
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(246, 365)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
		Me.cmdReturn.TabIndex = 0
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		'
		'fra2
		'
		Me.fra2.BackColor = System.Drawing.Color.White
		Me.fra2.Controls.Add(optDelTop)
		Me.fra2.Controls.Add(optDelBottom)
		Me.fra2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fra2.Location = New System.Drawing.Point(8, 8)
		Me.fra2.Name = "fra2"
		Me.fra2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fra2.Size = New System.Drawing.Size(81, 53)
		Me.fra2.TabIndex = 1
		Me.fra2.TabStop = False
		Me.fra2.Text = "削除の位置"
		'
		'optDelTop
		'
		Me.optDelTop.BackColor = System.Drawing.Color.White
		Me.optDelTop.Checked = True
		Me.optDelTop.Cursor = System.Windows.Forms.Cursors.Default
		Me.optDelTop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDelTop.Location = New System.Drawing.Point(16, 16)
		Me.optDelTop.Name = "optDelTop"
		Me.optDelTop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDelTop.Size = New System.Drawing.Size(49, 17)
		Me.optDelTop.TabIndex = 2
		Me.optDelTop.TabStop = True
		Me.optDelTop.Text = "行頭"
		Me.optDelTop.UseVisualStyleBackColor = False
		'
		'optDelBottom
		'
		Me.optDelBottom.BackColor = System.Drawing.Color.White
		Me.optDelBottom.Cursor = System.Windows.Forms.Cursors.Default
		Me.optDelBottom.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDelBottom.Location = New System.Drawing.Point(16, 32)
		Me.optDelBottom.Name = "optDelBottom"
		Me.optDelBottom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDelBottom.Size = New System.Drawing.Size(49, 17)
		Me.optDelBottom.TabIndex = 3
		Me.optDelBottom.TabStop = True
		Me.optDelBottom.Text = "行末"
		Me.optDelBottom.UseVisualStyleBackColor = False
		'
		'frmDelString
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(311, 399)
		Me.ControlBox = False
		Me.Controls.Add(fra1)
		Me.Controls.Add(cmdReturn)
		Me.Controls.Add(fra2)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(4, 30)
		Me.MaximumSize = New System.Drawing.Size(317, 427)
		Me.MinimumSize = New System.Drawing.Size(317, 427)
		Me.Name = "frmDelString"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "文字列削除の設定"
		Me.fra1.ResumeLayout(False)
		Me.fra1.PerformLayout()
		Me.fra2.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class

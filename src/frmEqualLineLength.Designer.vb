<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmEqualLineLength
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
	Public WithEvents optCenter As System.Windows.Forms.RadioButton
	Public WithEvents optLeft As System.Windows.Forms.RadioButton
	Public WithEvents optRight As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	Public WithEvents txtAddChr As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.optCenter = New System.Windows.Forms.RadioButton
        Me.optLeft = New System.Windows.Forms.RadioButton
        Me.optRight = New System.Windows.Forms.RadioButton
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.txtAddChr = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.optCenter)
        Me.Frame1.Controls.Add(Me.optLeft)
        Me.Frame1.Controls.Add(Me.optRight)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(127, 70)
        Me.Frame1.TabIndex = 6
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "文字揃えの方法"
        '
        'optCenter
        '
        Me.optCenter.BackColor = System.Drawing.Color.White
        Me.optCenter.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCenter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCenter.Location = New System.Drawing.Point(16, 48)
        Me.optCenter.Name = "optCenter"
        Me.optCenter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCenter.Size = New System.Drawing.Size(95, 17)
        Me.optCenter.TabIndex = 4
        Me.optCenter.TabStop = True
        Me.optCenter.Text = "中央"
        Me.optCenter.UseVisualStyleBackColor = False
        '
        'optLeft
        '
        Me.optLeft.BackColor = System.Drawing.Color.White
        Me.optLeft.Checked = True
        Me.optLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLeft.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLeft.Location = New System.Drawing.Point(16, 32)
        Me.optLeft.Name = "optLeft"
        Me.optLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLeft.Size = New System.Drawing.Size(95, 17)
        Me.optLeft.TabIndex = 3
        Me.optLeft.TabStop = True
        Me.optLeft.Text = "左揃え"
        Me.optLeft.UseVisualStyleBackColor = False
        '
        'optRight
        '
        Me.optRight.BackColor = System.Drawing.Color.White
        Me.optRight.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRight.Location = New System.Drawing.Point(16, 16)
        Me.optRight.Name = "optRight"
        Me.optRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRight.Size = New System.Drawing.Size(95, 17)
        Me.optRight.TabIndex = 2
        Me.optRight.TabStop = True
        Me.optRight.Text = "右揃え"
        Me.optRight.UseVisualStyleBackColor = False
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(109, 131)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
        Me.cmdReturn.TabIndex = 0
        Me.cmdReturn.Text = "閉じる"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'txtAddChr
        '
        Me.txtAddChr.AcceptsReturn = True
        Me.txtAddChr.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddChr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddChr.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddChr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddChr.Location = New System.Drawing.Point(129, 84)
        Me.txtAddChr.MaxLength = 1
        Me.txtAddChr.Name = "txtAddChr"
        Me.txtAddChr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddChr.Size = New System.Drawing.Size(25, 19)
        Me.txtAddChr.TabIndex = 5
        Me.txtAddChr.Text = "@"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(158, 19)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "(無指定の場合は 半角空白に)"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(129, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "行長差を補填する文字"
        '
        'frmEqualLineLength
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(175, 165)
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.txtAddChr)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximumSize = New System.Drawing.Size(181, 193)
        Me.MinimumSize = New System.Drawing.Size(181, 193)
        Me.Name = "frmEqualLineLength"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "文字揃えの設定"
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class

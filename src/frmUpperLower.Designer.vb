<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmUpperLower
#Region "Windows フォーム デザイナによって生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
	    'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームは Dispose をオーバーライドしてコンポーネントリストをクリーンアップします。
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
	Public WithEvents optHan As System.Windows.Forms.RadioButton
	Public WithEvents optZenHan As System.Windows.Forms.RadioButton
	Public WithEvents optZen As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	Public WithEvents optBoth As System.Windows.Forms.RadioButton
	Public WithEvents optToLower As System.Windows.Forms.RadioButton
	Public WithEvents optToUpper As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Friend WithEvents optHeadLower As System.Windows.Forms.RadioButton
	Friend WithEvents optHeadUpper As System.Windows.Forms.RadioButton
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.optHan = New System.Windows.Forms.RadioButton
        Me.optZenHan = New System.Windows.Forms.RadioButton
        Me.optZen = New System.Windows.Forms.RadioButton
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.optHeadLower = New System.Windows.Forms.RadioButton
        Me.optHeadUpper = New System.Windows.Forms.RadioButton
        Me.optBoth = New System.Windows.Forms.RadioButton
        Me.optToLower = New System.Windows.Forms.RadioButton
        Me.optToUpper = New System.Windows.Forms.RadioButton
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.White
        Me.Frame2.Controls.Add(Me.optHan)
        Me.Frame2.Controls.Add(Me.optZenHan)
        Me.Frame2.Controls.Add(Me.optZen)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(6, 128)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(145, 73)
        Me.Frame2.TabIndex = 8
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "変換の対象"
        '
        'optHan
        '
        Me.optHan.BackColor = System.Drawing.Color.White
        Me.optHan.Cursor = System.Windows.Forms.Cursors.Default
        Me.optHan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optHan.Location = New System.Drawing.Point(16, 16)
        Me.optHan.Name = "optHan"
        Me.optHan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optHan.Size = New System.Drawing.Size(121, 17)
        Me.optHan.TabIndex = 2
        Me.optHan.TabStop = True
        Me.optHan.Text = "半角アルファベット"
        Me.optHan.UseVisualStyleBackColor = False
        '
        'optZenHan
        '
        Me.optZenHan.BackColor = System.Drawing.Color.White
        Me.optZenHan.Checked = True
        Me.optZenHan.Cursor = System.Windows.Forms.Cursors.Default
        Me.optZenHan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optZenHan.Location = New System.Drawing.Point(16, 48)
        Me.optZenHan.Name = "optZenHan"
        Me.optZenHan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optZenHan.Size = New System.Drawing.Size(113, 17)
        Me.optZenHan.TabIndex = 4
        Me.optZenHan.TabStop = True
        Me.optZenHan.Text = "両方"
        Me.optZenHan.UseVisualStyleBackColor = False
        '
        'optZen
        '
        Me.optZen.BackColor = System.Drawing.Color.White
        Me.optZen.Cursor = System.Windows.Forms.Cursors.Default
        Me.optZen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optZen.Location = New System.Drawing.Point(16, 32)
        Me.optZen.Name = "optZen"
        Me.optZen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optZen.Size = New System.Drawing.Size(121, 17)
        Me.optZen.TabIndex = 3
        Me.optZen.TabStop = True
        Me.optZen.Text = "全角アルファベット"
        Me.optZen.UseVisualStyleBackColor = False
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(94, 207)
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
        Me.Frame1.Controls.Add(Me.optHeadLower)
        Me.Frame1.Controls.Add(Me.optHeadUpper)
        Me.Frame1.Controls.Add(Me.optBoth)
        Me.Frame1.Controls.Add(Me.optToLower)
        Me.Frame1.Controls.Add(Me.optToUpper)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(6, 7)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(145, 115)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "変換の方向"
        '
        'optHeadLower
        '
        Me.optHeadLower.AutoSize = True
        Me.optHeadLower.Location = New System.Drawing.Point(16, 87)
        Me.optHeadLower.Name = "optHeadLower"
        Me.optHeadLower.Size = New System.Drawing.Size(116, 16)
        Me.optHeadLower.TabIndex = 9
        Me.optHeadLower.TabStop = True
        Me.optHeadLower.Text = "頭文字のみ小文字"
        Me.optHeadLower.UseVisualStyleBackColor = True
        '
        'optHeadUpper
        '
        Me.optHeadUpper.AutoSize = True
        Me.optHeadUpper.Location = New System.Drawing.Point(16, 71)
        Me.optHeadUpper.Name = "optHeadUpper"
        Me.optHeadUpper.Size = New System.Drawing.Size(116, 16)
        Me.optHeadUpper.TabIndex = 8
        Me.optHeadUpper.TabStop = True
        Me.optHeadUpper.Text = "頭文字のみ大文字"
        Me.optHeadUpper.UseVisualStyleBackColor = True
        '
        'optBoth
        '
        Me.optBoth.BackColor = System.Drawing.Color.White
        Me.optBoth.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBoth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBoth.Location = New System.Drawing.Point(16, 48)
        Me.optBoth.Name = "optBoth"
        Me.optBoth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBoth.Size = New System.Drawing.Size(97, 17)
        Me.optBoth.TabIndex = 7
        Me.optBoth.TabStop = True
        Me.optBoth.Text = "相互に変換"
        Me.optBoth.UseVisualStyleBackColor = False
        '
        'optToLower
        '
        Me.optToLower.BackColor = System.Drawing.Color.White
        Me.optToLower.Cursor = System.Windows.Forms.Cursors.Default
        Me.optToLower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optToLower.Location = New System.Drawing.Point(16, 32)
        Me.optToLower.Name = "optToLower"
        Me.optToLower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optToLower.Size = New System.Drawing.Size(121, 17)
        Me.optToLower.TabIndex = 6
        Me.optToLower.TabStop = True
        Me.optToLower.Text = "大文字 → 小文字"
        Me.optToLower.UseVisualStyleBackColor = False
        '
        'optToUpper
        '
        Me.optToUpper.BackColor = System.Drawing.Color.White
        Me.optToUpper.Checked = True
        Me.optToUpper.Cursor = System.Windows.Forms.Cursors.Default
        Me.optToUpper.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optToUpper.Location = New System.Drawing.Point(16, 16)
        Me.optToUpper.Name = "optToUpper"
        Me.optToUpper.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optToUpper.Size = New System.Drawing.Size(121, 17)
        Me.optToUpper.TabIndex = 5
        Me.optToUpper.TabStop = True
        Me.optToUpper.Text = "小文字 → 大文字"
        Me.optToUpper.UseVisualStyleBackColor = False
        '
        'frmUpperLower
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(163, 241)
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(68, 216)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(169, 269)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(169, 269)
        Me.Name = "frmUpperLower"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "小文字大文字変換の設定"
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDupString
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
	Public WithEvents txtDupNumber As System.Windows.Forms.TextBox
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	Public WithEvents Label4 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtDupNumber = New System.Windows.Forms.TextBox
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtDupNumber
        '
        Me.txtDupNumber.AcceptsReturn = True
        Me.txtDupNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtDupNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDupNumber.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDupNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDupNumber.Location = New System.Drawing.Point(82, 9)
        Me.txtDupNumber.MaximumSize = New System.Drawing.Size(33, 19)
        Me.txtDupNumber.MaxLength = 3
        Me.txtDupNumber.MinimumSize = New System.Drawing.Size(33, 19)
        Me.txtDupNumber.Name = "txtDupNumber"
        Me.txtDupNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDupNumber.Size = New System.Drawing.Size(33, 19)
        Me.txtDupNumber.TabIndex = 1
        Me.txtDupNumber.Text = "1"
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(58, 34)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
        Me.cmdReturn.TabIndex = 0
        Me.cmdReturn.Text = "閉じる"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(73, 17)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "複製する数"
        '
        'frmDupString
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(127, 68)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtDupNumber)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.Label4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "frmDupString"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "文字列複製の設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmUniqueDelimit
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
    Public WithEvents chkUniqueDelimit As System.Windows.Forms.CheckBox
    Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents txtUniqueDelimitString As System.Windows.Forms.TextBox
	Public WithEvents lblUniqueDelimitString As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.chkUniqueDelimit = New System.Windows.Forms.CheckBox
        Me.Command1 = New System.Windows.Forms.Button
        Me.txtUniqueDelimitString = New System.Windows.Forms.TextBox
        Me.lblUniqueDelimitString = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'chkUniqueDelimit
        '
        Me.chkUniqueDelimit.BackColor = System.Drawing.Color.White
        Me.chkUniqueDelimit.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkUniqueDelimit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUniqueDelimit.Location = New System.Drawing.Point(8, 8)
        Me.chkUniqueDelimit.Name = "chkUniqueDelimit"
        Me.chkUniqueDelimit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkUniqueDelimit.Size = New System.Drawing.Size(113, 17)
        Me.chkUniqueDelimit.TabIndex = 3
        Me.chkUniqueDelimit.Text = "区切り文字を使用"
        Me.ToolTip1.SetToolTip(Me.chkUniqueDelimit, "文字列の先頭から区切り文字までを比較して、同一性を決定します")
        Me.chkUniqueDelimit.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(151, 89)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(57, 22)
        Me.Command1.TabIndex = 0
        Me.Command1.Text = "閉じる"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'txtUniqueDelimitString
        '
        Me.txtUniqueDelimitString.AcceptsReturn = True
        Me.txtUniqueDelimitString.BackColor = System.Drawing.SystemColors.Window
        Me.txtUniqueDelimitString.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUniqueDelimitString.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUniqueDelimitString.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUniqueDelimitString.Location = New System.Drawing.Point(32, 64)
        Me.txtUniqueDelimitString.MaxLength = 0
        Me.txtUniqueDelimitString.Name = "txtUniqueDelimitString"
        Me.txtUniqueDelimitString.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUniqueDelimitString.Size = New System.Drawing.Size(177, 19)
        Me.txtUniqueDelimitString.TabIndex = 2
        Me.txtUniqueDelimitString.Text = "（"
        '
        'lblUniqueDelimitString
        '
        Me.lblUniqueDelimitString.BackColor = System.Drawing.Color.White
        Me.lblUniqueDelimitString.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUniqueDelimitString.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUniqueDelimitString.Location = New System.Drawing.Point(32, 32)
        Me.lblUniqueDelimitString.Name = "lblUniqueDelimitString"
        Me.lblUniqueDelimitString.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUniqueDelimitString.Size = New System.Drawing.Size(177, 33)
        Me.lblUniqueDelimitString.TabIndex = 1
        Me.lblUniqueDelimitString.Text = "下記の文字(文字列)が現れる直前までを比較の対象とする"
        '
        'frmUniqueDelimit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(220, 123)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkUniqueDelimit)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.txtUniqueDelimitString)
        Me.Controls.Add(Me.lblUniqueDelimitString)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(173, 190)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(226, 151)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(226, 151)
        Me.Name = "frmUniqueDelimit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "同一行除去の設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class

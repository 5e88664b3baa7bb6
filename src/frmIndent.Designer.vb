<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIndent
#Region "Windows フォーム デザイナで生成されたコード "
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
	Public WithEvents chkZenkaku As System.Windows.Forms.CheckBox
	Public WithEvents chkTAB As System.Windows.Forms.CheckBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents txtIndentNum As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.chkZenkaku = New System.Windows.Forms.CheckBox
        Me.chkTAB = New System.Windows.Forms.CheckBox
        Me.txtIndentNum = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(112, 112)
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
        Me.Frame1.Controls.Add(Me.chkZenkaku)
        Me.Frame1.Controls.Add(Me.chkTAB)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 40)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(161, 65)
        Me.Frame1.TabIndex = 5
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "整列後の行頭空白の処理"
        '
        'chkZenkaku
        '
        Me.chkZenkaku.BackColor = System.Drawing.Color.White
        Me.chkZenkaku.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkZenkaku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkZenkaku.Location = New System.Drawing.Point(16, 40)
        Me.chkZenkaku.Name = "chkZenkaku"
        Me.chkZenkaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkZenkaku.Size = New System.Drawing.Size(129, 17)
        Me.chkZenkaku.TabIndex = 4
        Me.chkZenkaku.Text = "全角スペースに変換"
        Me.chkZenkaku.UseVisualStyleBackColor = False
        '
        'chkTAB
        '
        Me.chkTAB.BackColor = System.Drawing.Color.White
        Me.chkTAB.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkTAB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTAB.Location = New System.Drawing.Point(16, 19)
        Me.chkTAB.Name = "chkTAB"
        Me.chkTAB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTAB.Size = New System.Drawing.Size(113, 17)
        Me.chkTAB.TabIndex = 3
        Me.chkTAB.Text = "TAB(8桁)に変換"
        Me.chkTAB.UseVisualStyleBackColor = False
        '
        'txtIndentNum
        '
        Me.txtIndentNum.AcceptsReturn = True
        Me.txtIndentNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtIndentNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIndentNum.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIndentNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIndentNum.Location = New System.Drawing.Point(72, 8)
        Me.txtIndentNum.MaximumSize = New System.Drawing.Size(33, 19)
        Me.txtIndentNum.MaxLength = 3
        Me.txtIndentNum.MinimumSize = New System.Drawing.Size(33, 19)
        Me.txtIndentNum.Name = "txtIndentNum"
        Me.txtIndentNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIndentNum.Size = New System.Drawing.Size(33, 19)
        Me.txtIndentNum.TabIndex = 2
        Me.txtIndentNum.Text = "4"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(57, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "字下げ幅"
        '
        'frmIndent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(181, 146)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.txtIndentNum)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "frmIndent"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "字下げ整列の設定"
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class

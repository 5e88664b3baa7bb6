<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmZenHanSpace
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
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
    Public WithEvents chkZenHanSpace As System.Windows.Forms.CheckBox
    Public WithEvents cmdReturn As System.Windows.Forms.Button
    Public WithEvents txtSpaceChrs As System.Windows.Forms.TextBox
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更可能です。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkZenHanSpace = New System.Windows.Forms.CheckBox
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.txtSpaceChrs = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'chkZenHanSpace
        '
        Me.chkZenHanSpace.BackColor = System.Drawing.Color.White
        Me.chkZenHanSpace.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkZenHanSpace.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkZenHanSpace.Location = New System.Drawing.Point(8, 8)
        Me.chkZenHanSpace.Name = "chkZenHanSpace"
        Me.chkZenHanSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkZenHanSpace.Size = New System.Drawing.Size(257, 17)
        Me.chkZenHanSpace.TabIndex = 1
        Me.chkZenHanSpace.Text = "下記の文字の前後にはスペースを挿入しない"
        Me.chkZenHanSpace.UseVisualStyleBackColor = False
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(205, 58)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
        Me.cmdReturn.TabIndex = 0
        Me.cmdReturn.Text = "閉じる"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'txtSpaceChrs
        '
        Me.txtSpaceChrs.AcceptsReturn = True
        Me.txtSpaceChrs.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpaceChrs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpaceChrs.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpaceChrs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSpaceChrs.Location = New System.Drawing.Point(32, 32)
        Me.txtSpaceChrs.MaxLength = 0
        Me.txtSpaceChrs.Name = "txtSpaceChrs"
        Me.txtSpaceChrs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSpaceChrs.Size = New System.Drawing.Size(230, 19)
        Me.txtSpaceChrs.TabIndex = 2
        Me.txtSpaceChrs.Text = "。、，．！？「」（）""､｡!?｢｣,.()"
        '
        'frmZenHanSpace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(274, 92)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkZenHanSpace)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.txtSpaceChrs)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(20, 212)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(280, 120)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(280, 120)
        Me.Name = "frmZenHanSpace"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "全角半角分離の設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class

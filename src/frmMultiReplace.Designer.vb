<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMultiReplace
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	Public WithEvents cmdClearList As System.Windows.Forms.Button
	Public WithEvents cmdDispList As System.Windows.Forms.Button
	Public WithEvents chkReplaceMetacharacterMulti As System.Windows.Forms.CheckBox
	Public WithEvents txtReplaceSeparator As System.Windows.Forms.TextBox
	Public WithEvents txtReplaceList As System.Windows.Forms.TextBox
	Public WithEvents lblReplaceSeparator As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.cmdClearList = New System.Windows.Forms.Button
		Me.cmdDispList = New System.Windows.Forms.Button
		Me.chkReplaceMetacharacterMulti = New System.Windows.Forms.CheckBox
		Me.txtReplaceSeparator = New System.Windows.Forms.TextBox
		Me.txtReplaceList = New System.Windows.Forms.TextBox
		Me.lblReplaceSeparator = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'cmdReturn
		'
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(242, 301)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
		Me.cmdReturn.TabIndex = 39
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		'
		'cmdClearList
		'
		Me.cmdClearList.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClearList.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClearList.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClearList.Location = New System.Drawing.Point(234, 255)
		Me.cmdClearList.Name = "cmdClearList"
		Me.cmdClearList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClearList.Size = New System.Drawing.Size(65, 22)
		Me.cmdClearList.TabIndex = 46
		Me.cmdClearList.Text = "リスト消去"
		Me.cmdClearList.UseVisualStyleBackColor = False
		'
		'cmdDispList
		'
		Me.cmdDispList.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDispList.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDispList.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDispList.Location = New System.Drawing.Point(234, 227)
		Me.cmdDispList.Name = "cmdDispList"
		Me.cmdDispList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDispList.Size = New System.Drawing.Size(65, 22)
		Me.cmdDispList.TabIndex = 45
		Me.cmdDispList.Text = "リスト整理"
		Me.cmdDispList.UseVisualStyleBackColor = False
		'
		'chkReplaceMetacharacterMulti
		'
		Me.chkReplaceMetacharacterMulti.BackColor = System.Drawing.Color.White
		Me.chkReplaceMetacharacterMulti.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkReplaceMetacharacterMulti.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReplaceMetacharacterMulti.Location = New System.Drawing.Point(12, 283)
		Me.chkReplaceMetacharacterMulti.Name = "chkReplaceMetacharacterMulti"
		Me.chkReplaceMetacharacterMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkReplaceMetacharacterMulti.Size = New System.Drawing.Size(157, 18)
		Me.chkReplaceMetacharacterMulti.TabIndex = 42
		Me.chkReplaceMetacharacterMulti.Text = "\n=改行  \t=TAB  \\=""\"""
		Me.chkReplaceMetacharacterMulti.UseVisualStyleBackColor = False
		'
		'txtReplaceSeparator
		'
		Me.txtReplaceSeparator.AcceptsReturn = True
		Me.txtReplaceSeparator.BackColor = System.Drawing.SystemColors.Window
		Me.txtReplaceSeparator.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtReplaceSeparator.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtReplaceSeparator.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtReplaceSeparator.Location = New System.Drawing.Point(83, 301)
		Me.txtReplaceSeparator.MaxLength = 1
		Me.txtReplaceSeparator.Name = "txtReplaceSeparator"
		Me.txtReplaceSeparator.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtReplaceSeparator.Size = New System.Drawing.Size(23, 19)
		Me.txtReplaceSeparator.TabIndex = 43
		Me.txtReplaceSeparator.Text = "/"
		'
		'txtReplaceList
		'
		Me.txtReplaceList.AcceptsReturn = True
		Me.txtReplaceList.BackColor = System.Drawing.SystemColors.Window
		Me.txtReplaceList.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtReplaceList.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtReplaceList.Location = New System.Drawing.Point(12, 12)
		Me.txtReplaceList.MaxLength = 0
		Me.txtReplaceList.Multiline = True
		Me.txtReplaceList.Name = "txtReplaceList"
		Me.txtReplaceList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtReplaceList.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtReplaceList.Size = New System.Drawing.Size(216, 265)
		Me.txtReplaceList.TabIndex = 41
		Me.txtReplaceList.WordWrap = False
		'
		'lblReplaceSeparator
		'
		Me.lblReplaceSeparator.BackColor = System.Drawing.Color.White
		Me.lblReplaceSeparator.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblReplaceSeparator.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblReplaceSeparator.Location = New System.Drawing.Point(12, 304)
		Me.lblReplaceSeparator.Name = "lblReplaceSeparator"
		Me.lblReplaceSeparator.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblReplaceSeparator.Size = New System.Drawing.Size(65, 17)
		Me.lblReplaceSeparator.TabIndex = 44
		Me.lblReplaceSeparator.Text = "区切り文字"
		'
		'frmMultiReplace
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(309, 331)
		Me.ControlBox = False
		Me.Controls.Add(Me.cmdReturn)
		Me.Controls.Add(Me.cmdClearList)
		Me.Controls.Add(Me.cmdDispList)
		Me.Controls.Add(Me.chkReplaceMetacharacterMulti)
		Me.Controls.Add(Me.txtReplaceSeparator)
		Me.Controls.Add(Me.txtReplaceList)
		Me.Controls.Add(Me.lblReplaceSeparator)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(315, 359)
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(315, 359)
		Me.Name = "frmMultiReplace"
		Me.ShowInTaskbar = False
		Me.Text = "一括置換の設定"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class

Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmSort
#Region "Windows フォーム デザイナによって生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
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
	Public WithEvents optSortModeColumn As System.Windows.Forms.RadioButton
	Public WithEvents optSortModeLength As System.Windows.Forms.RadioButton
	Public WithEvents optSortModeStringJIS As System.Windows.Forms.RadioButton
	Public WithEvents optSortModeString0 As System.Windows.Forms.RadioButton
	Public WithEvents optSortModeString1 As System.Windows.Forms.RadioButton
	Public WithEvents fraSetSrtingMode As System.Windows.Forms.GroupBox
	Public WithEvents optSortModeString As System.Windows.Forms.RadioButton
	Public WithEvents optSortModeNumber As System.Windows.Forms.RadioButton
	Public WithEvents optSortMode As System.Windows.Forms.GroupBox
	Public WithEvents optSortDirectUp As System.Windows.Forms.RadioButton
	Public WithEvents optSortDirectDown As System.Windows.Forms.RadioButton
	Public WithEvents sortDirect As System.Windows.Forms.GroupBox
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.optSortMode = New System.Windows.Forms.GroupBox
		Me.optSortModeColumn = New System.Windows.Forms.RadioButton
		Me.optSortModeLength = New System.Windows.Forms.RadioButton
		Me.fraSetSrtingMode = New System.Windows.Forms.GroupBox
		Me.optSortModeStringJIS = New System.Windows.Forms.RadioButton
		Me.optSortModeString0 = New System.Windows.Forms.RadioButton
		Me.optSortModeString1 = New System.Windows.Forms.RadioButton
		Me.optSortModeString = New System.Windows.Forms.RadioButton
		Me.optSortModeNumber = New System.Windows.Forms.RadioButton
		Me.sortDirect = New System.Windows.Forms.GroupBox
		Me.optSortDirectUp = New System.Windows.Forms.RadioButton
		Me.optSortDirectDown = New System.Windows.Forms.RadioButton
		Me.optSortMode.SuspendLayout()
		Me.fraSetSrtingMode.SuspendLayout()
		Me.sortDirect.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(233, 260)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(65, 22)
		Me.cmdReturn.TabIndex = 0
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		Me.optSortMode.BackColor = System.Drawing.Color.White
		Me.optSortMode.Controls.Add(Me.optSortModeColumn)
		Me.optSortMode.Controls.Add(Me.optSortModeLength)
		Me.optSortMode.Controls.Add(Me.fraSetSrtingMode)
		Me.optSortMode.Controls.Add(Me.optSortModeString)
		Me.optSortMode.Controls.Add(Me.optSortModeNumber)
		Me.optSortMode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSortMode.Location = New System.Drawing.Point(12, 8)
		Me.optSortMode.Name = "optSortMode"
		Me.optSortMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortMode.Size = New System.Drawing.Size(288, 214)
		Me.optSortMode.TabIndex = 11
		Me.optSortMode.TabStop = False
		Me.optSortMode.Text = "比較の方法"
		Me.optSortModeColumn.BackColor = System.Drawing.Color.White
		Me.optSortModeColumn.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortModeColumn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSortModeColumn.Location = New System.Drawing.Point(16, 186)
		Me.optSortModeColumn.Name = "optSortModeColumn"
		Me.optSortModeColumn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortModeColumn.Size = New System.Drawing.Size(105, 17)
		Me.optSortModeColumn.TabIndex = 8
		Me.optSortModeColumn.TabStop = True
		Me.optSortModeColumn.Text = "行長（カラム数）"
		Me.optSortModeColumn.UseVisualStyleBackColor = False
		Me.optSortModeLength.BackColor = System.Drawing.Color.White
		Me.optSortModeLength.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortModeLength.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSortModeLength.Location = New System.Drawing.Point(16, 170)
		Me.optSortModeLength.Name = "optSortModeLength"
		Me.optSortModeLength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortModeLength.Size = New System.Drawing.Size(121, 17)
		Me.optSortModeLength.TabIndex = 7
		Me.optSortModeLength.TabStop = True
		Me.optSortModeLength.Text = "行長（文字数）"
		Me.optSortModeLength.UseVisualStyleBackColor = False
		Me.fraSetSrtingMode.BackColor = System.Drawing.Color.White
		Me.fraSetSrtingMode.Controls.Add(Me.optSortModeStringJIS)
		Me.fraSetSrtingMode.Controls.Add(Me.optSortModeString0)
		Me.fraSetSrtingMode.Controls.Add(Me.optSortModeString1)
		Me.fraSetSrtingMode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetSrtingMode.Location = New System.Drawing.Point(38, 41)
		Me.fraSetSrtingMode.Name = "fraSetSrtingMode"
		Me.fraSetSrtingMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSetSrtingMode.Size = New System.Drawing.Size(241, 107)
		Me.fraSetSrtingMode.TabIndex = 12
		Me.fraSetSrtingMode.TabStop = False
		Me.fraSetSrtingMode.Text = "文字列比較の方法"
		Me.optSortModeStringJIS.BackColor = System.Drawing.Color.White
		Me.optSortModeStringJIS.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortModeStringJIS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSortModeStringJIS.Location = New System.Drawing.Point(16, 85)
		Me.optSortModeStringJIS.Name = "optSortModeStringJIS"
		Me.optSortModeStringJIS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortModeStringJIS.Size = New System.Drawing.Size(209, 17)
		Me.optSortModeStringJIS.TabIndex = 5
		Me.optSortModeStringJIS.TabStop = True
		Me.optSortModeStringJIS.Text = "JISコードによる比較を行う"
		Me.optSortModeStringJIS.UseVisualStyleBackColor = False
		Me.optSortModeString0.BackColor = System.Drawing.Color.White
		Me.optSortModeString0.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortModeString0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSortModeString0.Location = New System.Drawing.Point(16, 45)
		Me.optSortModeString0.Name = "optSortModeString0"
		Me.optSortModeString0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortModeString0.Size = New System.Drawing.Size(219, 37)
		Me.optSortModeString0.TabIndex = 4
		Me.optSortModeString0.TabStop = True
		Me.optSortModeString0.Text = "大文字/小文字、全角/半角、ひらがな/カタカナ を区別する"
		Me.optSortModeString0.UseVisualStyleBackColor = False
		Me.optSortModeString1.BackColor = System.Drawing.Color.White
		Me.optSortModeString1.Checked = True
		Me.optSortModeString1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortModeString1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSortModeString1.Location = New System.Drawing.Point(16, 16)
		Me.optSortModeString1.Name = "optSortModeString1"
		Me.optSortModeString1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortModeString1.Size = New System.Drawing.Size(217, 34)
		Me.optSortModeString1.TabIndex = 3
		Me.optSortModeString1.TabStop = True
		Me.optSortModeString1.Text = "大文字/小文字、全角/半角、ひらがな/カタカナ を区別しない"
		Me.optSortModeString1.UseVisualStyleBackColor = False
		Me.optSortModeString.BackColor = System.Drawing.Color.White
		Me.optSortModeString.Checked = True
		Me.optSortModeString.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortModeString.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSortModeString.Location = New System.Drawing.Point(16, 18)
		Me.optSortModeString.Name = "optSortModeString"
		Me.optSortModeString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortModeString.Size = New System.Drawing.Size(61, 17)
		Me.optSortModeString.TabIndex = 2
		Me.optSortModeString.TabStop = True
		Me.optSortModeString.Text = "文字列"
		Me.optSortModeString.UseVisualStyleBackColor = False
		Me.optSortModeNumber.BackColor = System.Drawing.Color.White
		Me.optSortModeNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortModeNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSortModeNumber.Location = New System.Drawing.Point(16, 154)
		Me.optSortModeNumber.Name = "optSortModeNumber"
		Me.optSortModeNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortModeNumber.Size = New System.Drawing.Size(49, 17)
		Me.optSortModeNumber.TabIndex = 6
		Me.optSortModeNumber.TabStop = True
		Me.optSortModeNumber.Text = "数値"
		Me.optSortModeNumber.UseVisualStyleBackColor = False
		Me.sortDirect.BackColor = System.Drawing.Color.White
		Me.sortDirect.Controls.Add(Me.optSortDirectUp)
		Me.sortDirect.Controls.Add(Me.optSortDirectDown)
		Me.sortDirect.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sortDirect.Location = New System.Drawing.Point(12, 228)
		Me.sortDirect.Name = "sortDirect"
		Me.sortDirect.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sortDirect.Size = New System.Drawing.Size(117, 54)
		Me.sortDirect.TabIndex = 1
		Me.sortDirect.TabStop = False
		Me.sortDirect.Text = "並べ替えの方向"
		Me.optSortDirectUp.BackColor = System.Drawing.Color.White
		Me.optSortDirectUp.Checked = True
		Me.optSortDirectUp.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortDirectUp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSortDirectUp.Location = New System.Drawing.Point(16, 16)
		Me.optSortDirectUp.Name = "optSortDirectUp"
		Me.optSortDirectUp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortDirectUp.Size = New System.Drawing.Size(49, 17)
		Me.optSortDirectUp.TabIndex = 9
		Me.optSortDirectUp.TabStop = True
		Me.optSortDirectUp.Text = "昇順"
		Me.optSortDirectUp.UseVisualStyleBackColor = False
		Me.optSortDirectDown.BackColor = System.Drawing.Color.White
		Me.optSortDirectDown.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortDirectDown.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSortDirectDown.Location = New System.Drawing.Point(16, 32)
		Me.optSortDirectDown.Name = "optSortDirectDown"
		Me.optSortDirectDown.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortDirectDown.Size = New System.Drawing.Size(49, 17)
		Me.optSortDirectDown.TabIndex = 10
		Me.optSortDirectDown.TabStop = True
		Me.optSortDirectDown.Text = "降順"
		Me.optSortDirectDown.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(310, 294)
		Me.ControlBox = False
		Me.Controls.Add(Me.cmdReturn)
		Me.Controls.Add(Me.optSortMode)
		Me.Controls.Add(Me.sortDirect)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "frmSort"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "行ソートの設定"
		Me.optSortMode.ResumeLayout(False)
		Me.fraSetSrtingMode.ResumeLayout(False)
		Me.sortDirect.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class

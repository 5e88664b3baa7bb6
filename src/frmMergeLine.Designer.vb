<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmMergeLine
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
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
	Public WithEvents optMergeLinePost As System.Windows.Forms.RadioButton
	Public WithEvents optMergeLinePre As System.Windows.Forms.RadioButton
	Public WithEvents optMergeLineSelectHistoryX As System.Windows.Forms.RadioButton
	Public WithEvents optMergeLineSelectHistory As System.Windows.Forms.RadioButton
	Public WithEvents optMergeLineOverWriteX As System.Windows.Forms.RadioButton
	Public WithEvents optMergeLineOverWrite As System.Windows.Forms.RadioButton
	Public WithEvents optMergeLineHead As System.Windows.Forms.RadioButton
	Public WithEvents optMergeLineBefore As System.Windows.Forms.RadioButton
	Public WithEvents optMergeLineAfter As System.Windows.Forms.RadioButton
	Public WithEvents optMergeLineTail As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.optMergeLinePost = New System.Windows.Forms.RadioButton
		Me.optMergeLinePre = New System.Windows.Forms.RadioButton
		Me.optMergeLineSelectHistoryX = New System.Windows.Forms.RadioButton
		Me.optMergeLineSelectHistory = New System.Windows.Forms.RadioButton
		Me.optMergeLineOverWriteX = New System.Windows.Forms.RadioButton
		Me.optMergeLineOverWrite = New System.Windows.Forms.RadioButton
		Me.optMergeLineHead = New System.Windows.Forms.RadioButton
		Me.optMergeLineBefore = New System.Windows.Forms.RadioButton
		Me.optMergeLineAfter = New System.Windows.Forms.RadioButton
		Me.optMergeLineTail = New System.Windows.Forms.RadioButton
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(157, 228)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
		Me.cmdReturn.TabIndex = 0
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		Me.Frame1.BackColor = System.Drawing.Color.White
		Me.Frame1.Controls.Add(Me.optMergeLinePost)
		Me.Frame1.Controls.Add(Me.optMergeLinePre)
		Me.Frame1.Controls.Add(Me.optMergeLineSelectHistoryX)
		Me.Frame1.Controls.Add(Me.optMergeLineSelectHistory)
		Me.Frame1.Controls.Add(Me.optMergeLineOverWriteX)
		Me.Frame1.Controls.Add(Me.optMergeLineOverWrite)
		Me.Frame1.Controls.Add(Me.optMergeLineHead)
		Me.Frame1.Controls.Add(Me.optMergeLineBefore)
		Me.Frame1.Controls.Add(Me.optMergeLineAfter)
		Me.Frame1.Controls.Add(Me.optMergeLineTail)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(8, 8)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(206, 217)
		Me.Frame1.TabIndex = 11
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "融合の方法"
		Me.optMergeLinePost.BackColor = System.Drawing.Color.White
		Me.optMergeLinePost.Cursor = System.Windows.Forms.Cursors.Default
		Me.optMergeLinePost.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMergeLinePost.Location = New System.Drawing.Point(16, 112)
		Me.optMergeLinePost.Name = "optMergeLinePost"
		Me.optMergeLinePost.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optMergeLinePost.Size = New System.Drawing.Size(185, 17)
		Me.optMergeLinePost.TabIndex = 6
		Me.optMergeLinePost.TabStop = True
		Me.optMergeLinePost.Text = "２文字目から文字間に織り込む"
		Me.optMergeLinePost.UseVisualStyleBackColor = False
		Me.optMergeLinePre.BackColor = System.Drawing.Color.White
		Me.optMergeLinePre.Cursor = System.Windows.Forms.Cursors.Default
		Me.optMergeLinePre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMergeLinePre.Location = New System.Drawing.Point(16, 96)
		Me.optMergeLinePre.Name = "optMergeLinePre"
		Me.optMergeLinePre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optMergeLinePre.Size = New System.Drawing.Size(185, 17)
		Me.optMergeLinePre.TabIndex = 5
		Me.optMergeLinePre.TabStop = True
		Me.optMergeLinePre.Text = "１文字目から文字間に織り込む"
		Me.optMergeLinePre.UseVisualStyleBackColor = False
		Me.optMergeLineSelectHistoryX.BackColor = System.Drawing.Color.White
		Me.optMergeLineSelectHistoryX.Cursor = System.Windows.Forms.Cursors.Default
		Me.optMergeLineSelectHistoryX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMergeLineSelectHistoryX.Location = New System.Drawing.Point(16, 192)
		Me.optMergeLineSelectHistoryX.Name = "optMergeLineSelectHistoryX"
		Me.optMergeLineSelectHistoryX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optMergeLineSelectHistoryX.Size = New System.Drawing.Size(137, 17)
		Me.optMergeLineSelectHistoryX.TabIndex = 10
		Me.optMergeLineSelectHistoryX.TabStop = True
		Me.optMergeLineSelectHistoryX.Text = "非選択行のみを上書き"
		Me.optMergeLineSelectHistoryX.UseVisualStyleBackColor = False
		Me.optMergeLineSelectHistory.BackColor = System.Drawing.Color.White
		Me.optMergeLineSelectHistory.Cursor = System.Windows.Forms.Cursors.Default
		Me.optMergeLineSelectHistory.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMergeLineSelectHistory.Location = New System.Drawing.Point(16, 176)
		Me.optMergeLineSelectHistory.Name = "optMergeLineSelectHistory"
		Me.optMergeLineSelectHistory.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optMergeLineSelectHistory.Size = New System.Drawing.Size(129, 17)
		Me.optMergeLineSelectHistory.TabIndex = 9
		Me.optMergeLineSelectHistory.TabStop = True
		Me.optMergeLineSelectHistory.Text = "選択行のみを上書き"
		Me.optMergeLineSelectHistory.UseVisualStyleBackColor = False
		Me.optMergeLineOverWriteX.BackColor = System.Drawing.Color.White
		Me.optMergeLineOverWriteX.Cursor = System.Windows.Forms.Cursors.Default
		Me.optMergeLineOverWriteX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMergeLineOverWriteX.Location = New System.Drawing.Point(16, 152)
		Me.optMergeLineOverWriteX.Name = "optMergeLineOverWriteX"
		Me.optMergeLineOverWriteX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optMergeLineOverWriteX.Size = New System.Drawing.Size(129, 17)
		Me.optMergeLineOverWriteX.TabIndex = 8
		Me.optMergeLineOverWriteX.TabStop = True
		Me.optMergeLineOverWriteX.Text = "空行のみを上書き"
		Me.optMergeLineOverWriteX.UseVisualStyleBackColor = False
		Me.optMergeLineOverWrite.BackColor = System.Drawing.Color.White
		Me.optMergeLineOverWrite.Cursor = System.Windows.Forms.Cursors.Default
		Me.optMergeLineOverWrite.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMergeLineOverWrite.Location = New System.Drawing.Point(16, 136)
		Me.optMergeLineOverWrite.Name = "optMergeLineOverWrite"
		Me.optMergeLineOverWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optMergeLineOverWrite.Size = New System.Drawing.Size(137, 17)
		Me.optMergeLineOverWrite.TabIndex = 7
		Me.optMergeLineOverWrite.TabStop = True
		Me.optMergeLineOverWrite.Text = "空行以外の行を上書き"
		Me.optMergeLineOverWrite.UseVisualStyleBackColor = False
		Me.optMergeLineHead.BackColor = System.Drawing.Color.White
		Me.optMergeLineHead.Cursor = System.Windows.Forms.Cursors.Default
		Me.optMergeLineHead.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMergeLineHead.Location = New System.Drawing.Point(16, 56)
		Me.optMergeLineHead.Name = "optMergeLineHead"
		Me.optMergeLineHead.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optMergeLineHead.Size = New System.Drawing.Size(129, 17)
		Me.optMergeLineHead.TabIndex = 3
		Me.optMergeLineHead.TabStop = True
		Me.optMergeLineHead.Text = "各行の前に続ける"
		Me.optMergeLineHead.UseVisualStyleBackColor = False
		Me.optMergeLineBefore.BackColor = System.Drawing.Color.White
		Me.optMergeLineBefore.Checked = True
		Me.optMergeLineBefore.Cursor = System.Windows.Forms.Cursors.Default
		Me.optMergeLineBefore.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMergeLineBefore.Location = New System.Drawing.Point(16, 16)
		Me.optMergeLineBefore.Name = "optMergeLineBefore"
		Me.optMergeLineBefore.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optMergeLineBefore.Size = New System.Drawing.Size(129, 17)
		Me.optMergeLineBefore.TabIndex = 1
		Me.optMergeLineBefore.TabStop = True
		Me.optMergeLineBefore.Text = "前の行間に挟み込む"
		Me.optMergeLineBefore.UseVisualStyleBackColor = False
		Me.optMergeLineAfter.BackColor = System.Drawing.Color.White
		Me.optMergeLineAfter.Cursor = System.Windows.Forms.Cursors.Default
		Me.optMergeLineAfter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMergeLineAfter.Location = New System.Drawing.Point(16, 32)
		Me.optMergeLineAfter.Name = "optMergeLineAfter"
		Me.optMergeLineAfter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optMergeLineAfter.Size = New System.Drawing.Size(129, 17)
		Me.optMergeLineAfter.TabIndex = 2
		Me.optMergeLineAfter.TabStop = True
		Me.optMergeLineAfter.Text = "後の行間に挟み込む"
		Me.optMergeLineAfter.UseVisualStyleBackColor = False
		Me.optMergeLineTail.BackColor = System.Drawing.Color.White
		Me.optMergeLineTail.Cursor = System.Windows.Forms.Cursors.Default
		Me.optMergeLineTail.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMergeLineTail.Location = New System.Drawing.Point(16, 72)
		Me.optMergeLineTail.Name = "optMergeLineTail"
		Me.optMergeLineTail.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optMergeLineTail.Size = New System.Drawing.Size(129, 17)
		Me.optMergeLineTail.TabIndex = 4
		Me.optMergeLineTail.TabStop = True
		Me.optMergeLineTail.Text = "各行の後に続ける"
		Me.optMergeLineTail.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(226, 262)
		Me.ControlBox = False
		Me.Controls.Add(Me.cmdReturn)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(4, 30)
		Me.MaximumSize = New System.Drawing.Size(232, 290)
		Me.MinimumSize = New System.Drawing.Size(232, 290)
		Me.Name = "frmMergeLine"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "行融合の設定"
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class

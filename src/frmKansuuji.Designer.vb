<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmKansuuji
#Region "Windows フォーム デザイナで生成されたコード "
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
	Public WithEvents chkIncludeDifficult As System.Windows.Forms.CheckBox
	Public WithEvents chkIncludeArabic As System.Windows.Forms.CheckBox
	Public WithEvents chkKamma As System.Windows.Forms.CheckBox
	Public WithEvents optArabic2 As System.Windows.Forms.RadioButton
	Public WithEvents optArabic1 As System.Windows.Forms.RadioButton
	Public WithEvents fraMethod As System.Windows.Forms.GroupBox
	Public WithEvents optHanArabic As System.Windows.Forms.RadioButton
	Public WithEvents optZenArabic As System.Windows.Forms.RadioButton
	Public WithEvents fraResultArabic As System.Windows.Forms.GroupBox
	Public WithEvents optArabicKansuuji As System.Windows.Forms.RadioButton
	Public WithEvents optKansuujiArabic As System.Windows.Forms.RadioButton
	Public WithEvents optBoth As System.Windows.Forms.RadioButton
	Public WithEvents optHankaku As System.Windows.Forms.RadioButton
	Public WithEvents optZenkaku As System.Windows.Forms.RadioButton
	Public WithEvents fraZenHan As System.Windows.Forms.GroupBox
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	Public WithEvents chkOkKamma As System.Windows.Forms.CheckBox
	Public WithEvents chkDifficult As System.Windows.Forms.CheckBox
	Public WithEvents optKansuuji2 As System.Windows.Forms.RadioButton
	Public WithEvents optKansuuji1 As System.Windows.Forms.RadioButton
	Public WithEvents fraResult As System.Windows.Forms.GroupBox
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.fraMethod = New System.Windows.Forms.GroupBox
		Me.chkIncludeDifficult = New System.Windows.Forms.CheckBox
		Me.chkIncludeArabic = New System.Windows.Forms.CheckBox
		Me.chkKamma = New System.Windows.Forms.CheckBox
		Me.optArabic2 = New System.Windows.Forms.RadioButton
		Me.optArabic1 = New System.Windows.Forms.RadioButton
		Me.fraResultArabic = New System.Windows.Forms.GroupBox
		Me.optHanArabic = New System.Windows.Forms.RadioButton
		Me.optZenArabic = New System.Windows.Forms.RadioButton
		Me.optArabicKansuuji = New System.Windows.Forms.RadioButton
		Me.optKansuujiArabic = New System.Windows.Forms.RadioButton
		Me.fraZenHan = New System.Windows.Forms.GroupBox
		Me.optBoth = New System.Windows.Forms.RadioButton
		Me.optHankaku = New System.Windows.Forms.RadioButton
		Me.optZenkaku = New System.Windows.Forms.RadioButton
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.fraResult = New System.Windows.Forms.GroupBox
		Me.chkOkKamma = New System.Windows.Forms.CheckBox
		Me.chkDifficult = New System.Windows.Forms.CheckBox
		Me.optKansuuji2 = New System.Windows.Forms.RadioButton
		Me.optKansuuji1 = New System.Windows.Forms.RadioButton
		Me.fraMethod.SuspendLayout()
		Me.fraResultArabic.SuspendLayout()
		Me.fraZenHan.SuspendLayout()
		Me.fraResult.SuspendLayout()
		Me.SuspendLayout()
		'
		'fraMethod
		'
		Me.fraMethod.BackColor = System.Drawing.Color.White
		Me.fraMethod.Controls.Add(Me.chkIncludeDifficult)
		Me.fraMethod.Controls.Add(Me.chkIncludeArabic)
		Me.fraMethod.Controls.Add(Me.chkKamma)
		Me.fraMethod.Controls.Add(Me.optArabic2)
		Me.fraMethod.Controls.Add(Me.optArabic1)
		Me.fraMethod.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMethod.Location = New System.Drawing.Point(24, 32)
		Me.fraMethod.Name = "fraMethod"
		Me.fraMethod.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMethod.Size = New System.Drawing.Size(145, 137)
		Me.fraMethod.TabIndex = 20
		Me.fraMethod.TabStop = False
		Me.fraMethod.Text = "変換の方式"
		'
		'chkIncludeDifficult
		'
		Me.chkIncludeDifficult.BackColor = System.Drawing.Color.White
		Me.chkIncludeDifficult.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkIncludeDifficult.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIncludeDifficult.Location = New System.Drawing.Point(40, 80)
		Me.chkIncludeDifficult.Name = "chkIncludeDifficult"
		Me.chkIncludeDifficult.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkIncludeDifficult.Size = New System.Drawing.Size(97, 33)
		Me.chkIncludeDifficult.TabIndex = 13
		Me.chkIncludeDifficult.Text = "「壱弐参拾」も対象にする"
		Me.chkIncludeDifficult.UseVisualStyleBackColor = False
		'
		'chkIncludeArabic
		'
		Me.chkIncludeArabic.BackColor = System.Drawing.Color.White
		Me.chkIncludeArabic.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkIncludeArabic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIncludeArabic.Location = New System.Drawing.Point(40, 48)
		Me.chkIncludeArabic.Name = "chkIncludeArabic"
		Me.chkIncludeArabic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkIncludeArabic.Size = New System.Drawing.Size(97, 33)
		Me.chkIncludeArabic.TabIndex = 12
		Me.chkIncludeArabic.Text = "アラビア数字も対象にする"
		Me.chkIncludeArabic.UseVisualStyleBackColor = False
		'
		'chkKamma
		'
		Me.chkKamma.BackColor = System.Drawing.Color.White
		Me.chkKamma.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkKamma.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkKamma.Location = New System.Drawing.Point(40, 114)
		Me.chkKamma.Name = "chkKamma"
		Me.chkKamma.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkKamma.Size = New System.Drawing.Size(97, 17)
		Me.chkKamma.TabIndex = 14
		Me.chkKamma.Text = "カンマで区切る"
		Me.chkKamma.UseVisualStyleBackColor = False
		'
		'optArabic2
		'
		Me.optArabic2.BackColor = System.Drawing.Color.White
		Me.optArabic2.Cursor = System.Windows.Forms.Cursors.Default
		Me.optArabic2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArabic2.Location = New System.Drawing.Point(16, 32)
		Me.optArabic2.Name = "optArabic2"
		Me.optArabic2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optArabic2.Size = New System.Drawing.Size(57, 17)
		Me.optArabic2.TabIndex = 11
		Me.optArabic2.TabStop = True
		Me.optArabic2.Text = "数値"
		Me.optArabic2.UseVisualStyleBackColor = False
		'
		'optArabic1
		'
		Me.optArabic1.BackColor = System.Drawing.Color.White
		Me.optArabic1.Checked = True
		Me.optArabic1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optArabic1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArabic1.Location = New System.Drawing.Point(16, 16)
		Me.optArabic1.Name = "optArabic1"
		Me.optArabic1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optArabic1.Size = New System.Drawing.Size(57, 17)
		Me.optArabic1.TabIndex = 10
		Me.optArabic1.TabStop = True
		Me.optArabic1.Text = "単純"
		Me.optArabic1.UseVisualStyleBackColor = False
		'
		'fraResultArabic
		'
		Me.fraResultArabic.BackColor = System.Drawing.Color.White
		Me.fraResultArabic.Controls.Add(Me.optHanArabic)
		Me.fraResultArabic.Controls.Add(Me.optZenArabic)
		Me.fraResultArabic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraResultArabic.Location = New System.Drawing.Point(24, 176)
		Me.fraResultArabic.Name = "fraResultArabic"
		Me.fraResultArabic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraResultArabic.Size = New System.Drawing.Size(145, 57)
		Me.fraResultArabic.TabIndex = 19
		Me.fraResultArabic.TabStop = False
		Me.fraResultArabic.Text = "変換の結果"
		'
		'optHanArabic
		'
		Me.optHanArabic.BackColor = System.Drawing.Color.White
		Me.optHanArabic.Checked = True
		Me.optHanArabic.Cursor = System.Windows.Forms.Cursors.Default
		Me.optHanArabic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optHanArabic.Location = New System.Drawing.Point(16, 32)
		Me.optHanArabic.Name = "optHanArabic"
		Me.optHanArabic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optHanArabic.Size = New System.Drawing.Size(73, 17)
		Me.optHanArabic.TabIndex = 16
		Me.optHanArabic.TabStop = True
		Me.optHanArabic.Text = "半角数字"
		Me.optHanArabic.UseVisualStyleBackColor = False
		'
		'optZenArabic
		'
		Me.optZenArabic.BackColor = System.Drawing.Color.White
		Me.optZenArabic.Cursor = System.Windows.Forms.Cursors.Default
		Me.optZenArabic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optZenArabic.Location = New System.Drawing.Point(16, 16)
		Me.optZenArabic.Name = "optZenArabic"
		Me.optZenArabic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optZenArabic.Size = New System.Drawing.Size(73, 17)
		Me.optZenArabic.TabIndex = 15
		Me.optZenArabic.TabStop = True
		Me.optZenArabic.Text = "全角数字"
		Me.optZenArabic.UseVisualStyleBackColor = False
		'
		'optArabicKansuuji
		'
		Me.optArabicKansuuji.BackColor = System.Drawing.Color.White
		Me.optArabicKansuuji.Cursor = System.Windows.Forms.Cursors.Default
		Me.optArabicKansuuji.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArabicKansuuji.Location = New System.Drawing.Point(184, 8)
		Me.optArabicKansuuji.Name = "optArabicKansuuji"
		Me.optArabicKansuuji.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optArabicKansuuji.Size = New System.Drawing.Size(145, 17)
		Me.optArabicKansuuji.TabIndex = 18
		Me.optArabicKansuuji.TabStop = True
		Me.optArabicKansuuji.Text = "アラビア数字 → 漢数字"
		Me.optArabicKansuuji.UseVisualStyleBackColor = False
		'
		'optKansuujiArabic
		'
		Me.optKansuujiArabic.BackColor = System.Drawing.Color.White
		Me.optKansuujiArabic.Checked = True
		Me.optKansuujiArabic.Cursor = System.Windows.Forms.Cursors.Default
		Me.optKansuujiArabic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optKansuujiArabic.Location = New System.Drawing.Point(8, 8)
		Me.optKansuujiArabic.Name = "optKansuujiArabic"
		Me.optKansuujiArabic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optKansuujiArabic.Size = New System.Drawing.Size(153, 17)
		Me.optKansuujiArabic.TabIndex = 9
		Me.optKansuujiArabic.TabStop = True
		Me.optKansuujiArabic.Text = "漢数字 → アラビア数字"
		Me.optKansuujiArabic.UseVisualStyleBackColor = False
		'
		'fraZenHan
		'
		Me.fraZenHan.BackColor = System.Drawing.Color.White
		Me.fraZenHan.Controls.Add(Me.optBoth)
		Me.fraZenHan.Controls.Add(Me.optHankaku)
		Me.fraZenHan.Controls.Add(Me.optZenkaku)
		Me.fraZenHan.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraZenHan.Location = New System.Drawing.Point(200, 32)
		Me.fraZenHan.Name = "fraZenHan"
		Me.fraZenHan.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraZenHan.Size = New System.Drawing.Size(168, 73)
		Me.fraZenHan.TabIndex = 17
		Me.fraZenHan.TabStop = False
		Me.fraZenHan.Text = "変換の対象"
		'
		'optBoth
		'
		Me.optBoth.BackColor = System.Drawing.Color.White
		Me.optBoth.Cursor = System.Windows.Forms.Cursors.Default
		Me.optBoth.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBoth.Location = New System.Drawing.Point(16, 48)
		Me.optBoth.Name = "optBoth"
		Me.optBoth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optBoth.Size = New System.Drawing.Size(65, 17)
		Me.optBoth.TabIndex = 4
		Me.optBoth.TabStop = True
		Me.optBoth.Text = "両方"
		Me.optBoth.UseVisualStyleBackColor = False
		'
		'optHankaku
		'
		Me.optHankaku.BackColor = System.Drawing.Color.White
		Me.optHankaku.Cursor = System.Windows.Forms.Cursors.Default
		Me.optHankaku.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optHankaku.Location = New System.Drawing.Point(16, 32)
		Me.optHankaku.Name = "optHankaku"
		Me.optHankaku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optHankaku.Size = New System.Drawing.Size(73, 17)
		Me.optHankaku.TabIndex = 3
		Me.optHankaku.TabStop = True
		Me.optHankaku.Text = "半角数字"
		Me.optHankaku.UseVisualStyleBackColor = False
		'
		'optZenkaku
		'
		Me.optZenkaku.BackColor = System.Drawing.Color.White
		Me.optZenkaku.Cursor = System.Windows.Forms.Cursors.Default
		Me.optZenkaku.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optZenkaku.Location = New System.Drawing.Point(16, 16)
		Me.optZenkaku.Name = "optZenkaku"
		Me.optZenkaku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optZenkaku.Size = New System.Drawing.Size(73, 17)
		Me.optZenkaku.TabIndex = 2
		Me.optZenkaku.TabStop = True
		Me.optZenkaku.Text = "全角数字"
		Me.optZenkaku.UseVisualStyleBackColor = False
		'
		'cmdReturn
		'
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(311, 216)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
		Me.cmdReturn.TabIndex = 0
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		'
		'fraResult
		'
		Me.fraResult.BackColor = System.Drawing.Color.White
		Me.fraResult.Controls.Add(Me.chkOkKamma)
		Me.fraResult.Controls.Add(Me.chkDifficult)
		Me.fraResult.Controls.Add(Me.optKansuuji2)
		Me.fraResult.Controls.Add(Me.optKansuuji1)
		Me.fraResult.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraResult.Location = New System.Drawing.Point(200, 112)
		Me.fraResult.Name = "fraResult"
		Me.fraResult.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraResult.Size = New System.Drawing.Size(168, 89)
		Me.fraResult.TabIndex = 1
		Me.fraResult.TabStop = False
		Me.fraResult.Text = "変換の方式"
		'
		'chkOkKamma
		'
		Me.chkOkKamma.BackColor = System.Drawing.Color.White
		Me.chkOkKamma.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkOkKamma.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOkKamma.Location = New System.Drawing.Point(40, 48)
		Me.chkOkKamma.Name = "chkOkKamma"
		Me.chkOkKamma.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkOkKamma.Size = New System.Drawing.Size(121, 17)
		Me.chkOkKamma.TabIndex = 7
		Me.chkOkKamma.Text = "カンマ区切りに対応"
		Me.chkOkKamma.UseVisualStyleBackColor = False
		'
		'chkDifficult
		'
		Me.chkDifficult.BackColor = System.Drawing.Color.White
		Me.chkDifficult.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDifficult.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDifficult.Location = New System.Drawing.Point(40, 64)
		Me.chkDifficult.Name = "chkDifficult"
		Me.chkDifficult.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDifficult.Size = New System.Drawing.Size(121, 17)
		Me.chkDifficult.TabIndex = 8
		Me.chkDifficult.Text = "「壱弐参拾」を使用"
		Me.chkDifficult.UseVisualStyleBackColor = False
		'
		'optKansuuji2
		'
		Me.optKansuuji2.BackColor = System.Drawing.Color.White
		Me.optKansuuji2.Checked = True
		Me.optKansuuji2.Cursor = System.Windows.Forms.Cursors.Default
		Me.optKansuuji2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optKansuuji2.Location = New System.Drawing.Point(16, 32)
		Me.optKansuuji2.Name = "optKansuuji2"
		Me.optKansuuji2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optKansuuji2.Size = New System.Drawing.Size(49, 17)
		Me.optKansuuji2.TabIndex = 6
		Me.optKansuuji2.TabStop = True
		Me.optKansuuji2.Text = "読み"
		Me.optKansuuji2.UseVisualStyleBackColor = False
		'
		'optKansuuji1
		'
		Me.optKansuuji1.BackColor = System.Drawing.Color.White
		Me.optKansuuji1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optKansuuji1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optKansuuji1.Location = New System.Drawing.Point(16, 16)
		Me.optKansuuji1.Name = "optKansuuji1"
		Me.optKansuuji1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optKansuuji1.Size = New System.Drawing.Size(49, 17)
		Me.optKansuuji1.TabIndex = 5
		Me.optKansuuji1.TabStop = True
		Me.optKansuuji1.Text = "単純"
		Me.optKansuuji1.UseVisualStyleBackColor = False
		'
		'frmKansuuji
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(380, 250)
		Me.ControlBox = False
		Me.Controls.Add(Me.fraMethod)
		Me.Controls.Add(Me.fraResultArabic)
		Me.Controls.Add(Me.optArabicKansuuji)
		Me.Controls.Add(Me.optKansuujiArabic)
		Me.Controls.Add(Me.fraZenHan)
		Me.Controls.Add(Me.cmdReturn)
		Me.Controls.Add(Me.fraResult)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(330, 238)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(386, 278)
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(386, 278)
		Me.Name = "frmKansuuji"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "漢数字変換の設定"
		Me.fraMethod.ResumeLayout(False)
		Me.fraResultArabic.ResumeLayout(False)
		Me.fraZenHan.ResumeLayout(False)
		Me.fraResult.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class

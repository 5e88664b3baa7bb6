<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZenkakuHankaku
#Region "Windows フォーム デザイナが生成したコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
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
	Public WithEvents chkChouon As System.Windows.Forms.CheckBox
	Public WithEvents optToHirakana As System.Windows.Forms.RadioButton
	Public WithEvents optToKatakana As System.Windows.Forms.RadioButton
	Public WithEvents FraKana As System.Windows.Forms.GroupBox
	Public WithEvents chkHankakuNumber As System.Windows.Forms.CheckBox
	Public WithEvents chkHankakuAlpha As System.Windows.Forms.CheckBox
	Public WithEvents chkHankakuSpace As System.Windows.Forms.CheckBox
	Public WithEvents chkHankakuKana As System.Windows.Forms.CheckBox
	Public WithEvents chkHankakuKigou As System.Windows.Forms.CheckBox
	Public WithEvents txtHankakuKigou As System.Windows.Forms.TextBox
	Public WithEvents fraHZ As System.Windows.Forms.GroupBox
	Public WithEvents chkZenkakuHirakana As System.Windows.Forms.CheckBox
	Public WithEvents chkZenkakuNumber As System.Windows.Forms.CheckBox
	Public WithEvents chkZenkakuAlpha As System.Windows.Forms.CheckBox
	Public WithEvents chkZenkakuSpace As System.Windows.Forms.CheckBox
	Public WithEvents chkZenkakuKana As System.Windows.Forms.CheckBox
	Public WithEvents chkZenkakuKigou As System.Windows.Forms.CheckBox
	Public WithEvents txtZenkakuKigou As System.Windows.Forms.TextBox
	Public WithEvents fraZH As System.Windows.Forms.GroupBox
	Public WithEvents optHankaku As System.Windows.Forms.RadioButton
	Public WithEvents optZenkaku As System.Windows.Forms.RadioButton
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないで下さい。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.fraHZ = New System.Windows.Forms.GroupBox
		Me.FraKana = New System.Windows.Forms.GroupBox
		Me.chkChouon = New System.Windows.Forms.CheckBox
		Me.optToHirakana = New System.Windows.Forms.RadioButton
		Me.optToKatakana = New System.Windows.Forms.RadioButton
		Me.chkHankakuNumber = New System.Windows.Forms.CheckBox
		Me.chkHankakuAlpha = New System.Windows.Forms.CheckBox
		Me.chkHankakuSpace = New System.Windows.Forms.CheckBox
		Me.chkHankakuKana = New System.Windows.Forms.CheckBox
		Me.chkHankakuKigou = New System.Windows.Forms.CheckBox
		Me.txtHankakuKigou = New System.Windows.Forms.TextBox
		Me.fraZH = New System.Windows.Forms.GroupBox
		Me.chkZenkakuHirakana = New System.Windows.Forms.CheckBox
		Me.chkZenkakuNumber = New System.Windows.Forms.CheckBox
		Me.chkZenkakuAlpha = New System.Windows.Forms.CheckBox
		Me.chkZenkakuSpace = New System.Windows.Forms.CheckBox
		Me.chkZenkakuKana = New System.Windows.Forms.CheckBox
		Me.chkZenkakuKigou = New System.Windows.Forms.CheckBox
		Me.txtZenkakuKigou = New System.Windows.Forms.TextBox
		Me.optHankaku = New System.Windows.Forms.RadioButton
		Me.optZenkaku = New System.Windows.Forms.RadioButton
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.fraHZ.SuspendLayout()
		Me.FraKana.SuspendLayout()
		Me.fraZH.SuspendLayout()
		Me.SuspendLayout()
		'
		'fraHZ
		'
		Me.fraHZ.BackColor = System.Drawing.Color.White
		Me.fraHZ.Controls.Add(Me.FraKana)
		Me.fraHZ.Controls.Add(Me.chkHankakuNumber)
		Me.fraHZ.Controls.Add(Me.chkHankakuAlpha)
		Me.fraHZ.Controls.Add(Me.chkHankakuSpace)
		Me.fraHZ.Controls.Add(Me.chkHankakuKana)
		Me.fraHZ.Controls.Add(Me.chkHankakuKigou)
		Me.fraHZ.Controls.Add(Me.txtHankakuKigou)
		Me.fraHZ.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraHZ.Location = New System.Drawing.Point(32, 173)
		Me.fraHZ.Name = "fraHZ"
		Me.fraHZ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraHZ.Size = New System.Drawing.Size(313, 135)
		Me.fraHZ.TabIndex = 10
		Me.fraHZ.TabStop = False
		Me.fraHZ.Text = "変換する字種"
		'
		'FraKana
		'
		Me.FraKana.BackColor = System.Drawing.Color.White
		Me.FraKana.Controls.Add(Me.chkChouon)
		Me.FraKana.Controls.Add(Me.optToHirakana)
		Me.FraKana.Controls.Add(Me.optToKatakana)
		Me.FraKana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FraKana.Location = New System.Drawing.Point(88, 32)
		Me.FraKana.Name = "FraKana"
		Me.FraKana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FraKana.Size = New System.Drawing.Size(217, 45)
		Me.FraKana.TabIndex = 18
		Me.FraKana.TabStop = False
		'
		'chkChouon
		'
		Me.chkChouon.BackColor = System.Drawing.Color.White
		Me.chkChouon.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkChouon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkChouon.Location = New System.Drawing.Point(8, 25)
		Me.chkChouon.Name = "chkChouon"
		Me.chkChouon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkChouon.Size = New System.Drawing.Size(177, 17)
		Me.chkChouon.TabIndex = 21
		Me.chkChouon.Text = "半角カナの直後の""-""を""ー""に"
		Me.chkChouon.UseVisualStyleBackColor = False
		'
		'optToHirakana
		'
		Me.optToHirakana.BackColor = System.Drawing.Color.White
		Me.optToHirakana.Cursor = System.Windows.Forms.Cursors.Default
		Me.optToHirakana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optToHirakana.Location = New System.Drawing.Point(104, 8)
		Me.optToHirakana.Name = "optToHirakana"
		Me.optToHirakana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optToHirakana.Size = New System.Drawing.Size(81, 17)
		Me.optToHirakana.TabIndex = 20
		Me.optToHirakana.TabStop = True
		Me.optToHirakana.Text = "→ ひらかな"
		Me.optToHirakana.UseVisualStyleBackColor = False
		'
		'optToKatakana
		'
		Me.optToKatakana.BackColor = System.Drawing.Color.White
		Me.optToKatakana.Cursor = System.Windows.Forms.Cursors.Default
		Me.optToKatakana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optToKatakana.Location = New System.Drawing.Point(8, 8)
		Me.optToKatakana.Name = "optToKatakana"
		Me.optToKatakana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optToKatakana.Size = New System.Drawing.Size(97, 17)
		Me.optToKatakana.TabIndex = 19
		Me.optToKatakana.TabStop = True
		Me.optToKatakana.Text = "→ カタカナ"
		Me.optToKatakana.UseVisualStyleBackColor = False
		'
		'chkHankakuNumber
		'
		Me.chkHankakuNumber.BackColor = System.Drawing.Color.White
		Me.chkHankakuNumber.Checked = True
		Me.chkHankakuNumber.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkHankakuNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHankakuNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHankakuNumber.Location = New System.Drawing.Point(16, 16)
		Me.chkHankakuNumber.Name = "chkHankakuNumber"
		Me.chkHankakuNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHankakuNumber.Size = New System.Drawing.Size(49, 17)
		Me.chkHankakuNumber.TabIndex = 16
		Me.chkHankakuNumber.Text = "数字"
		Me.chkHankakuNumber.UseVisualStyleBackColor = False
		'
		'chkHankakuAlpha
		'
		Me.chkHankakuAlpha.BackColor = System.Drawing.Color.White
		Me.chkHankakuAlpha.Checked = True
		Me.chkHankakuAlpha.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkHankakuAlpha.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHankakuAlpha.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHankakuAlpha.Location = New System.Drawing.Point(75, 16)
		Me.chkHankakuAlpha.Name = "chkHankakuAlpha"
		Me.chkHankakuAlpha.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHankakuAlpha.Size = New System.Drawing.Size(90, 17)
		Me.chkHankakuAlpha.TabIndex = 15
		Me.chkHankakuAlpha.Text = "アルファベット"
		Me.chkHankakuAlpha.UseVisualStyleBackColor = False
		'
		'chkHankakuSpace
		'
		Me.chkHankakuSpace.BackColor = System.Drawing.Color.White
		Me.chkHankakuSpace.Checked = True
		Me.chkHankakuSpace.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkHankakuSpace.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHankakuSpace.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHankakuSpace.Location = New System.Drawing.Point(168, 16)
		Me.chkHankakuSpace.Name = "chkHankakuSpace"
		Me.chkHankakuSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHankakuSpace.Size = New System.Drawing.Size(65, 17)
		Me.chkHankakuSpace.TabIndex = 14
		Me.chkHankakuSpace.Text = "スペース"
		Me.chkHankakuSpace.UseVisualStyleBackColor = False
		'
		'chkHankakuKana
		'
		Me.chkHankakuKana.BackColor = System.Drawing.Color.White
		Me.chkHankakuKana.Checked = True
		Me.chkHankakuKana.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkHankakuKana.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHankakuKana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHankakuKana.Location = New System.Drawing.Point(16, 40)
		Me.chkHankakuKana.Name = "chkHankakuKana"
		Me.chkHankakuKana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHankakuKana.Size = New System.Drawing.Size(74, 17)
		Me.chkHankakuKana.TabIndex = 13
		Me.chkHankakuKana.Text = "半角カナ"
		Me.chkHankakuKana.UseVisualStyleBackColor = False
		'
		'chkHankakuKigou
		'
		Me.chkHankakuKigou.BackColor = System.Drawing.Color.White
		Me.chkHankakuKigou.Checked = True
		Me.chkHankakuKigou.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkHankakuKigou.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHankakuKigou.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHankakuKigou.Location = New System.Drawing.Point(16, 80)
		Me.chkHankakuKigou.Name = "chkHankakuKigou"
		Me.chkHankakuKigou.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHankakuKigou.Size = New System.Drawing.Size(137, 17)
		Me.chkHankakuKigou.TabIndex = 12
		Me.chkHankakuKigou.Text = "下記の半角記号"
		Me.chkHankakuKigou.UseVisualStyleBackColor = False
		'
		'txtHankakuKigou
		'
		Me.txtHankakuKigou.AcceptsReturn = True
		Me.txtHankakuKigou.BackColor = System.Drawing.SystemColors.Window
		Me.txtHankakuKigou.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHankakuKigou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtHankakuKigou.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHankakuKigou.Location = New System.Drawing.Point(16, 98)
		Me.txtHankakuKigou.MaxLength = 0
		Me.txtHankakuKigou.Multiline = True
		Me.txtHankakuKigou.Name = "txtHankakuKigou"
		Me.txtHankakuKigou.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHankakuKigou.Size = New System.Drawing.Size(289, 31)
		Me.txtHankakuKigou.TabIndex = 11
		Me.txtHankakuKigou.Text = "(),.（）、。「」#$%&（）、。「」#$%&#$%&#$%&（）、。「」#$%&#$%&#$%&#$%'#$%'#" & _
			"$%&#$%&#$%'"
		'
		'fraZH
		'
		Me.fraZH.BackColor = System.Drawing.Color.White
		Me.fraZH.Controls.Add(Me.chkZenkakuHirakana)
		Me.fraZH.Controls.Add(Me.chkZenkakuNumber)
		Me.fraZH.Controls.Add(Me.chkZenkakuAlpha)
		Me.fraZH.Controls.Add(Me.chkZenkakuSpace)
		Me.fraZH.Controls.Add(Me.chkZenkakuKana)
		Me.fraZH.Controls.Add(Me.chkZenkakuKigou)
		Me.fraZH.Controls.Add(Me.txtZenkakuKigou)
		Me.fraZH.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraZH.Location = New System.Drawing.Point(32, 32)
		Me.fraZH.Name = "fraZH"
		Me.fraZH.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraZH.Size = New System.Drawing.Size(313, 109)
		Me.fraZH.TabIndex = 3
		Me.fraZH.TabStop = False
		Me.fraZH.Text = "変換する字種"
		'
		'chkZenkakuHirakana
		'
		Me.chkZenkakuHirakana.BackColor = System.Drawing.Color.White
		Me.chkZenkakuHirakana.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZenkakuHirakana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZenkakuHirakana.Location = New System.Drawing.Point(87, 35)
		Me.chkZenkakuHirakana.Name = "chkZenkakuHirakana"
		Me.chkZenkakuHirakana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZenkakuHirakana.Size = New System.Drawing.Size(137, 17)
		Me.chkZenkakuHirakana.TabIndex = 17
		Me.chkZenkakuHirakana.Text = "ひらかな(→ 半角カナ)"
		Me.chkZenkakuHirakana.UseVisualStyleBackColor = False
		'
		'chkZenkakuNumber
		'
		Me.chkZenkakuNumber.BackColor = System.Drawing.Color.White
		Me.chkZenkakuNumber.Checked = True
		Me.chkZenkakuNumber.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkZenkakuNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZenkakuNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZenkakuNumber.Location = New System.Drawing.Point(16, 16)
		Me.chkZenkakuNumber.Name = "chkZenkakuNumber"
		Me.chkZenkakuNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZenkakuNumber.Size = New System.Drawing.Size(49, 17)
		Me.chkZenkakuNumber.TabIndex = 9
		Me.chkZenkakuNumber.Text = "数字"
		Me.chkZenkakuNumber.UseVisualStyleBackColor = False
		'
		'chkZenkakuAlpha
		'
		Me.chkZenkakuAlpha.BackColor = System.Drawing.Color.White
		Me.chkZenkakuAlpha.Checked = True
		Me.chkZenkakuAlpha.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkZenkakuAlpha.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZenkakuAlpha.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZenkakuAlpha.Location = New System.Drawing.Point(75, 16)
		Me.chkZenkakuAlpha.Name = "chkZenkakuAlpha"
		Me.chkZenkakuAlpha.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZenkakuAlpha.Size = New System.Drawing.Size(90, 17)
		Me.chkZenkakuAlpha.TabIndex = 8
		Me.chkZenkakuAlpha.Text = "アルファベット"
		Me.chkZenkakuAlpha.UseVisualStyleBackColor = False
		'
		'chkZenkakuSpace
		'
		Me.chkZenkakuSpace.BackColor = System.Drawing.Color.White
		Me.chkZenkakuSpace.Checked = True
		Me.chkZenkakuSpace.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkZenkakuSpace.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZenkakuSpace.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZenkakuSpace.Location = New System.Drawing.Point(168, 16)
		Me.chkZenkakuSpace.Name = "chkZenkakuSpace"
		Me.chkZenkakuSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZenkakuSpace.Size = New System.Drawing.Size(65, 17)
		Me.chkZenkakuSpace.TabIndex = 7
		Me.chkZenkakuSpace.Text = "スペース"
		Me.chkZenkakuSpace.UseVisualStyleBackColor = False
		'
		'chkZenkakuKana
		'
		Me.chkZenkakuKana.BackColor = System.Drawing.Color.White
		Me.chkZenkakuKana.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZenkakuKana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZenkakuKana.Location = New System.Drawing.Point(16, 35)
		Me.chkZenkakuKana.Name = "chkZenkakuKana"
		Me.chkZenkakuKana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZenkakuKana.Size = New System.Drawing.Size(65, 17)
		Me.chkZenkakuKana.TabIndex = 6
		Me.chkZenkakuKana.Text = "カタカナ"
		Me.chkZenkakuKana.UseVisualStyleBackColor = False
		'
		'chkZenkakuKigou
		'
		Me.chkZenkakuKigou.BackColor = System.Drawing.Color.White
		Me.chkZenkakuKigou.Checked = True
		Me.chkZenkakuKigou.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkZenkakuKigou.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZenkakuKigou.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZenkakuKigou.Location = New System.Drawing.Point(16, 54)
		Me.chkZenkakuKigou.Name = "chkZenkakuKigou"
		Me.chkZenkakuKigou.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZenkakuKigou.Size = New System.Drawing.Size(118, 16)
		Me.chkZenkakuKigou.TabIndex = 5
		Me.chkZenkakuKigou.Text = "下記の全角記号"
		Me.chkZenkakuKigou.UseVisualStyleBackColor = False
		'
		'txtZenkakuKigou
		'
		Me.txtZenkakuKigou.AcceptsReturn = True
		Me.txtZenkakuKigou.BackColor = System.Drawing.SystemColors.Window
		Me.txtZenkakuKigou.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtZenkakuKigou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtZenkakuKigou.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtZenkakuKigou.Location = New System.Drawing.Point(16, 72)
		Me.txtZenkakuKigou.MaxLength = 0
		Me.txtZenkakuKigou.Multiline = True
		Me.txtZenkakuKigou.Name = "txtZenkakuKigou"
		Me.txtZenkakuKigou.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtZenkakuKigou.Size = New System.Drawing.Size(289, 31)
		Me.txtZenkakuKigou.TabIndex = 4
		Me.txtZenkakuKigou.Text = "（）、。「」#$%&（）、。「」#$%&#$%&#$%&（）、。「」#$%&#$%&#$%&#$%'#$%'#$%&#$" & _
			"%&#$%'"
		'
		'optHankaku
		'
		Me.optHankaku.BackColor = System.Drawing.Color.White
		Me.optHankaku.Cursor = System.Windows.Forms.Cursors.Default
		Me.optHankaku.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optHankaku.Location = New System.Drawing.Point(8, 150)
		Me.optHankaku.Name = "optHankaku"
		Me.optHankaku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optHankaku.Size = New System.Drawing.Size(105, 17)
		Me.optHankaku.TabIndex = 2
		Me.optHankaku.TabStop = True
		Me.optHankaku.Text = "半角 → 全角"
		Me.optHankaku.UseVisualStyleBackColor = False
		'
		'optZenkaku
		'
		Me.optZenkaku.BackColor = System.Drawing.Color.White
		Me.optZenkaku.Checked = True
		Me.optZenkaku.Cursor = System.Windows.Forms.Cursors.Default
		Me.optZenkaku.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optZenkaku.Location = New System.Drawing.Point(8, 8)
		Me.optZenkaku.Name = "optZenkaku"
		Me.optZenkaku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optZenkaku.Size = New System.Drawing.Size(105, 17)
		Me.optZenkaku.TabIndex = 1
		Me.optZenkaku.TabStop = True
		Me.optZenkaku.Text = "全角 → 半角"
		Me.optZenkaku.UseVisualStyleBackColor = False
		'
		'cmdReturn
		'
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(285, 312)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
		Me.cmdReturn.TabIndex = 0
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		'
		'frmZenkakuHankaku
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(354, 346)
		Me.ControlBox = False
		Me.Controls.Add(Me.fraHZ)
		Me.Controls.Add(Me.fraZH)
		Me.Controls.Add(Me.optHankaku)
		Me.Controls.Add(Me.optZenkaku)
		Me.Controls.Add(Me.cmdReturn)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(16, 347)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(360, 374)
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(360, 374)
		Me.Name = "frmZenkakuHankaku"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "全角半角変換の設定"
		Me.fraHZ.ResumeLayout(False)
		Me.fraHZ.PerformLayout()
		Me.FraKana.ResumeLayout(False)
		Me.fraZH.ResumeLayout(False)
		Me.fraZH.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class

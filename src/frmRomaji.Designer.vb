<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRomaji
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
	Public WithEvents chkHyphen As System.Windows.Forms.CheckBox
	Public WithEvents chkPeriodR As System.Windows.Forms.CheckBox
	Public WithEvents chkQuoteR As System.Windows.Forms.CheckBox
	Public WithEvents fraB6 As System.Windows.Forms.GroupBox
	Public WithEvents optWo1 As System.Windows.Forms.RadioButton
	Public WithEvents optWo2 As System.Windows.Forms.RadioButton
	Public WithEvents optWo3 As System.Windows.Forms.RadioButton
	Public WithEvents fraB4 As System.Windows.Forms.GroupBox
	Public WithEvents optWe1 As System.Windows.Forms.RadioButton
	Public WithEvents optWe2 As System.Windows.Forms.RadioButton
	Public WithEvents optWe3 As System.Windows.Forms.RadioButton
	Public WithEvents fraB3 As System.Windows.Forms.GroupBox
	Public WithEvents optTiTu_H As System.Windows.Forms.RadioButton
	Public WithEvents optTiTu_K As System.Windows.Forms.RadioButton
	Public WithEvents fraB5 As System.Windows.Forms.GroupBox
	Public WithEvents optWi3 As System.Windows.Forms.RadioButton
	Public WithEvents optWi2 As System.Windows.Forms.RadioButton
	Public WithEvents optWi1 As System.Windows.Forms.RadioButton
	Public WithEvents fraB2 As System.Windows.Forms.GroupBox
	Public WithEvents optToKatakana As System.Windows.Forms.RadioButton
	Public WithEvents optToHirakana As System.Windows.Forms.RadioButton
	Public WithEvents fraB1 As System.Windows.Forms.GroupBox
	Public WithEvents chkPeriod As System.Windows.Forms.CheckBox
	Public WithEvents chkQuote As System.Windows.Forms.CheckBox
	Public WithEvents fraA7 As System.Windows.Forms.GroupBox
	Public WithEvents optN As System.Windows.Forms.RadioButton
	Public WithEvents optM As System.Windows.Forms.RadioButton
	Public WithEvents fraA6 As System.Windows.Forms.GroupBox
	Public WithEvents optNeg As System.Windows.Forms.RadioButton
	Public WithEvents optH As RadioButton
	Public WithEvents optBoin As System.Windows.Forms.RadioButton
	Public WithEvents optMinus As System.Windows.Forms.RadioButton
	Public WithEvents fraA5 As System.Windows.Forms.GroupBox
	Public WithEvents optWoO As System.Windows.Forms.RadioButton
	Public WithEvents optWoWo As System.Windows.Forms.RadioButton
	Public WithEvents fraA4 As System.Windows.Forms.GroupBox
	Public WithEvents optHepburn As System.Windows.Forms.RadioButton
	Public WithEvents optKunrei As System.Windows.Forms.RadioButton
	Public WithEvents fraA3 As System.Windows.Forms.GroupBox
	Public WithEvents optLower As System.Windows.Forms.RadioButton
	Public WithEvents optUpper As System.Windows.Forms.RadioButton
	Public WithEvents fraA2 As System.Windows.Forms.GroupBox
	Public WithEvents optBoth As System.Windows.Forms.RadioButton
	Public WithEvents optKatakana As System.Windows.Forms.RadioButton
	Public WithEvents optHirakana As System.Windows.Forms.RadioButton
	Public WithEvents fraA1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	Public WithEvents optFromRomaji As System.Windows.Forms.RadioButton
	Public WithEvents optToRomaji As System.Windows.Forms.RadioButton
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame7 As System.Windows.Forms.Panel
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.fraB6 = New System.Windows.Forms.GroupBox
		Me.chkHyphen = New System.Windows.Forms.CheckBox
		Me.chkPeriodR = New System.Windows.Forms.CheckBox
		Me.chkQuoteR = New System.Windows.Forms.CheckBox
		Me.fraB4 = New System.Windows.Forms.GroupBox
		Me.optWo1 = New System.Windows.Forms.RadioButton
		Me.optWo2 = New System.Windows.Forms.RadioButton
		Me.optWo3 = New System.Windows.Forms.RadioButton
		Me.fraB3 = New System.Windows.Forms.GroupBox
		Me.optWe1 = New System.Windows.Forms.RadioButton
		Me.optWe2 = New System.Windows.Forms.RadioButton
		Me.optWe3 = New System.Windows.Forms.RadioButton
		Me.fraB5 = New System.Windows.Forms.GroupBox
		Me.optTiTu_H = New System.Windows.Forms.RadioButton
		Me.optTiTu_K = New System.Windows.Forms.RadioButton
		Me.fraB2 = New System.Windows.Forms.GroupBox
		Me.optWi3 = New System.Windows.Forms.RadioButton
		Me.optWi2 = New System.Windows.Forms.RadioButton
		Me.optWi1 = New System.Windows.Forms.RadioButton
		Me.fraB1 = New System.Windows.Forms.GroupBox
		Me.optToKatakana = New System.Windows.Forms.RadioButton
		Me.optToHirakana = New System.Windows.Forms.RadioButton
		Me.fraA7 = New System.Windows.Forms.GroupBox
		Me.chkPeriod = New System.Windows.Forms.CheckBox
		Me.chkQuote = New System.Windows.Forms.CheckBox
		Me.fraA6 = New System.Windows.Forms.GroupBox
		Me.optN = New System.Windows.Forms.RadioButton
		Me.optM = New System.Windows.Forms.RadioButton
		Me.fraA5 = New System.Windows.Forms.GroupBox
		Me.optNeg = New System.Windows.Forms.RadioButton
		Me.optH = New System.Windows.Forms.RadioButton
		Me.optBoin = New System.Windows.Forms.RadioButton
		Me.optMinus = New System.Windows.Forms.RadioButton
		Me.fraA4 = New System.Windows.Forms.GroupBox
		Me.optWoO = New System.Windows.Forms.RadioButton
		Me.optWoWo = New System.Windows.Forms.RadioButton
		Me.fraA3 = New System.Windows.Forms.GroupBox
		Me.optHepburn = New System.Windows.Forms.RadioButton
		Me.optKunrei = New System.Windows.Forms.RadioButton
		Me.fraA2 = New System.Windows.Forms.GroupBox
		Me.optLower = New System.Windows.Forms.RadioButton
		Me.optUpper = New System.Windows.Forms.RadioButton
		Me.fraA1 = New System.Windows.Forms.GroupBox
		Me.optBoth = New System.Windows.Forms.RadioButton
		Me.optKatakana = New System.Windows.Forms.RadioButton
		Me.optHirakana = New System.Windows.Forms.RadioButton
		Me.Frame7 = New System.Windows.Forms.Panel
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.optFromRomaji = New System.Windows.Forms.RadioButton
		Me.optToRomaji = New System.Windows.Forms.RadioButton
		Me.Label1 = New System.Windows.Forms.Label
		Me.fraB6.SuspendLayout()
		Me.fraB4.SuspendLayout()
		Me.fraB3.SuspendLayout()
		Me.fraB5.SuspendLayout()
		Me.fraB2.SuspendLayout()
		Me.fraB1.SuspendLayout()
		Me.fraA7.SuspendLayout()
		Me.fraA6.SuspendLayout()
		Me.fraA5.SuspendLayout()
		Me.fraA4.SuspendLayout()
		Me.fraA3.SuspendLayout()
		Me.fraA2.SuspendLayout()
		Me.fraA1.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.SuspendLayout()
		'
		'fraB6
		'
		Me.fraB6.BackColor = System.Drawing.Color.White
		Me.fraB6.Controls.Add(Me.chkHyphen)
		Me.fraB6.Controls.Add(Me.chkPeriodR)
		Me.fraB6.Controls.Add(Me.chkQuoteR)
		Me.fraB6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraB6.Location = New System.Drawing.Point(184, 376)
		Me.fraB6.Name = "fraB6"
		Me.fraB6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraB6.Size = New System.Drawing.Size(145, 65)
		Me.fraB6.TabIndex = 49
		Me.fraB6.TabStop = False
		Me.fraB6.Text = "記号の変換"
		'
		'chkHyphen
		'
		Me.chkHyphen.BackColor = System.Drawing.Color.White
		Me.chkHyphen.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHyphen.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHyphen.Location = New System.Drawing.Point(16, 46)
		Me.chkHyphen.Name = "chkHyphen"
		Me.chkHyphen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHyphen.Size = New System.Drawing.Size(73, 17)
		Me.chkHyphen.TabIndex = 36
		Me.chkHyphen.Text = "-  →　ー"
		Me.chkHyphen.UseVisualStyleBackColor = False
		'
		'chkPeriodR
		'
		Me.chkPeriodR.BackColor = System.Drawing.Color.White
		Me.chkPeriodR.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPeriodR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeriodR.Location = New System.Drawing.Point(16, 30)
		Me.chkPeriodR.Name = "chkPeriodR"
		Me.chkPeriodR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPeriodR.Size = New System.Drawing.Size(121, 17)
		Me.chkPeriodR.TabIndex = 35
		Me.chkPeriodR.Text = ", . ? ! →  、。？！"
		Me.chkPeriodR.UseVisualStyleBackColor = False
		'
		'chkQuoteR
		'
		Me.chkQuoteR.BackColor = System.Drawing.Color.White
		Me.chkQuoteR.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkQuoteR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQuoteR.Location = New System.Drawing.Point(16, 14)
		Me.chkQuoteR.Name = "chkQuoteR"
		Me.chkQuoteR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkQuoteR.Size = New System.Drawing.Size(113, 17)
		Me.chkQuoteR.TabIndex = 34
		Me.chkQuoteR.Text = """ """ & "   →  「 」"
		Me.chkQuoteR.UseVisualStyleBackColor = False
		'
		'fraB4
		'
		Me.fraB4.BackColor = System.Drawing.Color.White
		Me.fraB4.Controls.Add(Me.optWo1)
		Me.fraB4.Controls.Add(Me.optWo2)
		Me.fraB4.Controls.Add(Me.optWo3)
		Me.fraB4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraB4.Location = New System.Drawing.Point(32, 416)
		Me.fraB4.Name = "fraB4"
		Me.fraB4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraB4.Size = New System.Drawing.Size(145, 33)
		Me.fraB4.TabIndex = 48
		Me.fraB4.TabStop = False
		Me.fraB4.Text = "wo の変換"
		'
		'optWo1
		'
		Me.optWo1.BackColor = System.Drawing.Color.White
		Me.optWo1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWo1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWo1.Location = New System.Drawing.Point(16, 14)
		Me.optWo1.Name = "optWo1"
		Me.optWo1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWo1.Size = New System.Drawing.Size(26, 17)
		Me.optWo1.TabIndex = 29
		Me.optWo1.TabStop = True
		Me.optWo1.Text = "オ"
		Me.optWo1.UseVisualStyleBackColor = False
		'
		'optWo2
		'
		Me.optWo2.BackColor = System.Drawing.Color.White
		Me.optWo2.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWo2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWo2.Location = New System.Drawing.Point(57, 14)
		Me.optWo2.Name = "optWo2"
		Me.optWo2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWo2.Size = New System.Drawing.Size(38, 17)
		Me.optWo2.TabIndex = 30
		Me.optWo2.TabStop = True
		Me.optWo2.Text = "ウォ"
		Me.optWo2.UseVisualStyleBackColor = False
		'
		'optWo3
		'
		Me.optWo3.BackColor = System.Drawing.Color.White
		Me.optWo3.Checked = True
		Me.optWo3.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWo3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWo3.Location = New System.Drawing.Point(98, 14)
		Me.optWo3.Name = "optWo3"
		Me.optWo3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWo3.Size = New System.Drawing.Size(33, 17)
		Me.optWo3.TabIndex = 31
		Me.optWo3.TabStop = True
		Me.optWo3.Text = "ヲ"
		Me.optWo3.UseVisualStyleBackColor = False
		'
		'fraB3
		'
		Me.fraB3.BackColor = System.Drawing.Color.White
		Me.fraB3.Controls.Add(Me.optWe1)
		Me.fraB3.Controls.Add(Me.optWe2)
		Me.fraB3.Controls.Add(Me.optWe3)
		Me.fraB3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraB3.Location = New System.Drawing.Point(32, 376)
		Me.fraB3.Name = "fraB3"
		Me.fraB3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraB3.Size = New System.Drawing.Size(145, 33)
		Me.fraB3.TabIndex = 47
		Me.fraB3.TabStop = False
		Me.fraB3.Text = "we の変換"
		'
		'optWe1
		'
		Me.optWe1.BackColor = System.Drawing.Color.White
		Me.optWe1.Checked = True
		Me.optWe1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWe1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWe1.Location = New System.Drawing.Point(16, 14)
		Me.optWe1.Name = "optWe1"
		Me.optWe1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWe1.Size = New System.Drawing.Size(26, 18)
		Me.optWe1.TabIndex = 26
		Me.optWe1.TabStop = True
		Me.optWe1.Text = "エ"
		Me.optWe1.UseVisualStyleBackColor = False
		'
		'optWe2
		'
		Me.optWe2.BackColor = System.Drawing.Color.White
		Me.optWe2.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWe2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWe2.Location = New System.Drawing.Point(57, 14)
		Me.optWe2.Name = "optWe2"
		Me.optWe2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWe2.Size = New System.Drawing.Size(34, 17)
		Me.optWe2.TabIndex = 27
		Me.optWe2.TabStop = True
		Me.optWe2.Text = "ウェ"
		Me.optWe2.UseVisualStyleBackColor = False
		'
		'optWe3
		'
		Me.optWe3.BackColor = System.Drawing.Color.White
		Me.optWe3.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWe3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWe3.Location = New System.Drawing.Point(98, 14)
		Me.optWe3.Name = "optWe3"
		Me.optWe3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWe3.Size = New System.Drawing.Size(33, 17)
		Me.optWe3.TabIndex = 28
		Me.optWe3.TabStop = True
		Me.optWe3.Text = "ヱ"
		Me.optWe3.UseVisualStyleBackColor = False
		'
		'fraB5
		'
		Me.fraB5.BackColor = System.Drawing.Color.White
		Me.fraB5.Controls.Add(Me.optTiTu_H)
		Me.fraB5.Controls.Add(Me.optTiTu_K)
		Me.fraB5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraB5.Location = New System.Drawing.Point(184, 336)
		Me.fraB5.Name = "fraB5"
		Me.fraB5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraB5.Size = New System.Drawing.Size(145, 33)
		Me.fraB5.TabIndex = 46
		Me.fraB5.TabStop = False
		Me.fraB5.Text = "ti tu の変換"
		'
		'optTiTu_H
		'
		Me.optTiTu_H.BackColor = System.Drawing.Color.White
		Me.optTiTu_H.Checked = True
		Me.optTiTu_H.Cursor = System.Windows.Forms.Cursors.Default
		Me.optTiTu_H.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optTiTu_H.Location = New System.Drawing.Point(72, 14)
		Me.optTiTu_H.Name = "optTiTu_H"
		Me.optTiTu_H.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optTiTu_H.Size = New System.Drawing.Size(65, 17)
		Me.optTiTu_H.TabIndex = 33
		Me.optTiTu_H.TabStop = True
		Me.optTiTu_H.Text = "ティ　トゥ"
		Me.optTiTu_H.UseVisualStyleBackColor = False
		'
		'optTiTu_K
		'
		Me.optTiTu_K.BackColor = System.Drawing.Color.White
		Me.optTiTu_K.Cursor = System.Windows.Forms.Cursors.Default
		Me.optTiTu_K.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optTiTu_K.Location = New System.Drawing.Point(16, 14)
		Me.optTiTu_K.Name = "optTiTu_K"
		Me.optTiTu_K.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optTiTu_K.Size = New System.Drawing.Size(49, 17)
		Me.optTiTu_K.TabIndex = 32
		Me.optTiTu_K.TabStop = True
		Me.optTiTu_K.Text = "チ　ツ"
		Me.optTiTu_K.UseVisualStyleBackColor = False
		'
		'fraB2
		'
		Me.fraB2.BackColor = System.Drawing.Color.White
		Me.fraB2.Controls.Add(Me.optWi3)
		Me.fraB2.Controls.Add(Me.optWi2)
		Me.fraB2.Controls.Add(Me.optWi1)
		Me.fraB2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraB2.Location = New System.Drawing.Point(32, 336)
		Me.fraB2.Name = "fraB2"
		Me.fraB2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraB2.Size = New System.Drawing.Size(145, 33)
		Me.fraB2.TabIndex = 45
		Me.fraB2.TabStop = False
		Me.fraB2.Text = "wi の変換"
		'
		'optWi3
		'
		Me.optWi3.BackColor = System.Drawing.Color.White
		Me.optWi3.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWi3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWi3.Location = New System.Drawing.Point(98, 14)
		Me.optWi3.Name = "optWi3"
		Me.optWi3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWi3.Size = New System.Drawing.Size(33, 17)
		Me.optWi3.TabIndex = 25
		Me.optWi3.TabStop = True
		Me.optWi3.Text = "ヰ"
		Me.optWi3.UseVisualStyleBackColor = False
		'
		'optWi2
		'
		Me.optWi2.BackColor = System.Drawing.Color.White
		Me.optWi2.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWi2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWi2.Location = New System.Drawing.Point(57, 14)
		Me.optWi2.Name = "optWi2"
		Me.optWi2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWi2.Size = New System.Drawing.Size(41, 17)
		Me.optWi2.TabIndex = 24
		Me.optWi2.TabStop = True
		Me.optWi2.Text = "ウィ"
		Me.optWi2.UseVisualStyleBackColor = False
		'
		'optWi1
		'
		Me.optWi1.BackColor = System.Drawing.Color.White
		Me.optWi1.Checked = True
		Me.optWi1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWi1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWi1.Location = New System.Drawing.Point(16, 14)
		Me.optWi1.Name = "optWi1"
		Me.optWi1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWi1.Size = New System.Drawing.Size(33, 17)
		Me.optWi1.TabIndex = 23
		Me.optWi1.TabStop = True
		Me.optWi1.Text = "イ"
		Me.optWi1.UseVisualStyleBackColor = False
		'
		'fraB1
		'
		Me.fraB1.BackColor = System.Drawing.Color.White
		Me.fraB1.Controls.Add(Me.optToKatakana)
		Me.fraB1.Controls.Add(Me.optToHirakana)
		Me.fraB1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraB1.Location = New System.Drawing.Point(32, 296)
		Me.fraB1.Name = "fraB1"
		Me.fraB1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraB1.Size = New System.Drawing.Size(161, 33)
		Me.fraB1.TabIndex = 44
		Me.fraB1.TabStop = False
		Me.fraB1.Text = "結果"
		'
		'optToKatakana
		'
		Me.optToKatakana.BackColor = System.Drawing.Color.White
		Me.optToKatakana.Checked = True
		Me.optToKatakana.Cursor = System.Windows.Forms.Cursors.Default
		Me.optToKatakana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optToKatakana.Location = New System.Drawing.Point(88, 14)
		Me.optToKatakana.Name = "optToKatakana"
		Me.optToKatakana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optToKatakana.Size = New System.Drawing.Size(65, 17)
		Me.optToKatakana.TabIndex = 22
		Me.optToKatakana.TabStop = True
		Me.optToKatakana.Text = "カタカナ"
		Me.optToKatakana.UseVisualStyleBackColor = False
		'
		'optToHirakana
		'
		Me.optToHirakana.BackColor = System.Drawing.Color.White
		Me.optToHirakana.Cursor = System.Windows.Forms.Cursors.Default
		Me.optToHirakana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optToHirakana.Location = New System.Drawing.Point(16, 14)
		Me.optToHirakana.Name = "optToHirakana"
		Me.optToHirakana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optToHirakana.Size = New System.Drawing.Size(65, 17)
		Me.optToHirakana.TabIndex = 21
		Me.optToHirakana.TabStop = True
		Me.optToHirakana.Text = "ひらがな"
		Me.optToHirakana.UseVisualStyleBackColor = False
		'
		'fraA7
		'
		Me.fraA7.BackColor = System.Drawing.Color.White
		Me.fraA7.Controls.Add(Me.chkPeriod)
		Me.fraA7.Controls.Add(Me.chkQuote)
		Me.fraA7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraA7.Location = New System.Drawing.Point(32, 224)
		Me.fraA7.Name = "fraA7"
		Me.fraA7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraA7.Size = New System.Drawing.Size(233, 33)
		Me.fraA7.TabIndex = 43
		Me.fraA7.TabStop = False
		Me.fraA7.Text = "記号の変換"
		'
		'chkPeriod
		'
		Me.chkPeriod.BackColor = System.Drawing.Color.White
		Me.chkPeriod.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPeriod.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeriod.Location = New System.Drawing.Point(104, 14)
		Me.chkPeriod.Name = "chkPeriod"
		Me.chkPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPeriod.Size = New System.Drawing.Size(113, 17)
		Me.chkPeriod.TabIndex = 19
		Me.chkPeriod.Text = " 、 。？！→ , . ? !"
		Me.chkPeriod.UseVisualStyleBackColor = False
		'
		'chkQuote
		'
		Me.chkQuote.BackColor = System.Drawing.Color.White
		Me.chkQuote.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkQuote.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQuote.Location = New System.Drawing.Point(16, 14)
		Me.chkQuote.Name = "chkQuote"
		Me.chkQuote.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkQuote.Size = New System.Drawing.Size(81, 17)
		Me.chkQuote.TabIndex = 18
		Me.chkQuote.Text = "「  」→"" """
		Me.chkQuote.UseVisualStyleBackColor = False
		'
		'fraA6
		'
		Me.fraA6.BackColor = System.Drawing.Color.White
		Me.fraA6.Controls.Add(Me.optN)
		Me.fraA6.Controls.Add(Me.optM)
		Me.fraA6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraA6.Location = New System.Drawing.Point(32, 184)
		Me.fraA6.Name = "fraA6"
		Me.fraA6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraA6.Size = New System.Drawing.Size(297, 33)
		Me.fraA6.TabIndex = 42
		Me.fraA6.TabStop = False
		Me.fraA6.Text = "「ん」の変換"
		'
		'optN
		'
		Me.optN.BackColor = System.Drawing.Color.White
		Me.optN.Checked = True
		Me.optN.Cursor = System.Windows.Forms.Cursors.Default
		Me.optN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optN.Location = New System.Drawing.Point(16, 14)
		Me.optN.Name = "optN"
		Me.optN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optN.Size = New System.Drawing.Size(105, 17)
		Me.optN.TabIndex = 16
		Me.optN.TabStop = True
		Me.optN.Text = "b p m の前は n"
		Me.optN.UseVisualStyleBackColor = False
		'
		'optM
		'
		Me.optM.BackColor = System.Drawing.Color.White
		Me.optM.Cursor = System.Windows.Forms.Cursors.Default
		Me.optM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optM.Location = New System.Drawing.Point(162, 14)
		Me.optM.Name = "optM"
		Me.optM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optM.Size = New System.Drawing.Size(105, 17)
		Me.optM.TabIndex = 17
		Me.optM.TabStop = True
		Me.optM.Text = "b p m の前は m"
		Me.optM.UseVisualStyleBackColor = False
		'
		'fraA5
		'
		Me.fraA5.BackColor = System.Drawing.Color.White
		Me.fraA5.Controls.Add(Me.optNeg)
		Me.fraA5.Controls.Add(Me.optH)
		Me.fraA5.Controls.Add(Me.optBoin)
		Me.fraA5.Controls.Add(Me.optMinus)
		Me.fraA5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraA5.Location = New System.Drawing.Point(32, 144)
		Me.fraA5.Name = "fraA5"
		Me.fraA5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraA5.Size = New System.Drawing.Size(297, 33)
		Me.fraA5.TabIndex = 41
		Me.fraA5.TabStop = False
		Me.fraA5.Text = "長音の変換"
		'
		'optNeg
		'
		Me.optNeg.BackColor = System.Drawing.Color.White
		Me.optNeg.Cursor = System.Windows.Forms.Cursors.Default
		Me.optNeg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optNeg.Location = New System.Drawing.Point(232, 14)
		Me.optNeg.Name = "optNeg"
		Me.optNeg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optNeg.Size = New System.Drawing.Size(57, 17)
		Me.optNeg.TabIndex = 15
		Me.optNeg.TabStop = True
		Me.optNeg.Text = "無視"
		Me.optNeg.UseVisualStyleBackColor = False
		'
		'optH
		'
		Me.optH.BackColor = System.Drawing.Color.White
		Me.optH.Cursor = System.Windows.Forms.Cursors.Default
		Me.optH.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optH.Location = New System.Drawing.Point(96, 14)
		Me.optH.Name = "optH"
		Me.optH.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optH.Size = New System.Drawing.Size(65, 17)
		Me.optH.TabIndex = 13
		Me.optH.TabStop = True
		Me.optH.Text = "hを付加"
		Me.optH.UseVisualStyleBackColor = False
		'
		'optBoin
		'
		Me.optBoin.BackColor = System.Drawing.Color.White
		Me.optBoin.Checked = True
		Me.optBoin.Cursor = System.Windows.Forms.Cursors.Default
		Me.optBoin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBoin.Location = New System.Drawing.Point(16, 14)
		Me.optBoin.Name = "optBoin"
		Me.optBoin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optBoin.Size = New System.Drawing.Size(81, 17)
		Me.optBoin.TabIndex = 12
		Me.optBoin.TabStop = True
		Me.optBoin.Text = "母音を重複"
		Me.optBoin.UseVisualStyleBackColor = False
		'
		'optMinus
		'
		Me.optMinus.BackColor = System.Drawing.Color.White
		Me.optMinus.Cursor = System.Windows.Forms.Cursors.Default
		Me.optMinus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMinus.Location = New System.Drawing.Point(162, 14)
		Me.optMinus.Name = "optMinus"
		Me.optMinus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optMinus.Size = New System.Drawing.Size(65, 17)
		Me.optMinus.TabIndex = 14
		Me.optMinus.TabStop = True
		Me.optMinus.Text = "-を付加"
		Me.optMinus.UseVisualStyleBackColor = False
		'
		'fraA4
		'
		Me.fraA4.BackColor = System.Drawing.Color.White
		Me.fraA4.Controls.Add(Me.optWoO)
		Me.fraA4.Controls.Add(Me.optWoWo)
		Me.fraA4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraA4.Location = New System.Drawing.Point(184, 104)
		Me.fraA4.Name = "fraA4"
		Me.fraA4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraA4.Size = New System.Drawing.Size(145, 33)
		Me.fraA4.TabIndex = 40
		Me.fraA4.TabStop = False
		Me.fraA4.Text = "「を」の変換"
		'
		'optWoO
		'
		Me.optWoO.BackColor = System.Drawing.Color.White
		Me.optWoO.Checked = True
		Me.optWoO.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWoO.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWoO.Location = New System.Drawing.Point(16, 14)
		Me.optWoO.Name = "optWoO"
		Me.optWoO.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWoO.Size = New System.Drawing.Size(49, 17)
		Me.optWoO.TabIndex = 10
		Me.optWoO.TabStop = True
		Me.optWoO.Text = "o"
		Me.optWoO.UseVisualStyleBackColor = False
		'
		'optWoWo
		'
		Me.optWoWo.BackColor = System.Drawing.Color.White
		Me.optWoWo.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWoWo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWoWo.Location = New System.Drawing.Point(80, 14)
		Me.optWoWo.Name = "optWoWo"
		Me.optWoWo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWoWo.Size = New System.Drawing.Size(41, 17)
		Me.optWoWo.TabIndex = 11
		Me.optWoWo.TabStop = True
		Me.optWoWo.Text = "wo"
		Me.optWoWo.UseVisualStyleBackColor = False
		'
		'fraA3
		'
		Me.fraA3.BackColor = System.Drawing.Color.White
		Me.fraA3.Controls.Add(Me.optHepburn)
		Me.fraA3.Controls.Add(Me.optKunrei)
		Me.fraA3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraA3.Location = New System.Drawing.Point(32, 104)
		Me.fraA3.Name = "fraA3"
		Me.fraA3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraA3.Size = New System.Drawing.Size(145, 33)
		Me.fraA3.TabIndex = 39
		Me.fraA3.TabStop = False
		Me.fraA3.Text = "表記法"
		'
		'optHepburn
		'
		Me.optHepburn.BackColor = System.Drawing.Color.White
		Me.optHepburn.Checked = True
		Me.optHepburn.Cursor = System.Windows.Forms.Cursors.Default
		Me.optHepburn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optHepburn.Location = New System.Drawing.Point(16, 14)
		Me.optHepburn.Name = "optHepburn"
		Me.optHepburn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optHepburn.Size = New System.Drawing.Size(65, 17)
		Me.optHepburn.TabIndex = 8
		Me.optHepburn.TabStop = True
		Me.optHepburn.Text = "ヘボン式"
		Me.optHepburn.UseVisualStyleBackColor = False
		'
		'optKunrei
		'
		Me.optKunrei.BackColor = System.Drawing.Color.White
		Me.optKunrei.Cursor = System.Windows.Forms.Cursors.Default
		Me.optKunrei.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optKunrei.Location = New System.Drawing.Point(85, 12)
		Me.optKunrei.Name = "optKunrei"
		Me.optKunrei.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optKunrei.Size = New System.Drawing.Size(59, 20)
		Me.optKunrei.TabIndex = 9
		Me.optKunrei.TabStop = True
		Me.optKunrei.Text = "訓令式"
		Me.optKunrei.UseVisualStyleBackColor = False
		'
		'fraA2
		'
		Me.fraA2.BackColor = System.Drawing.Color.White
		Me.fraA2.Controls.Add(Me.optLower)
		Me.fraA2.Controls.Add(Me.optUpper)
		Me.fraA2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraA2.Location = New System.Drawing.Point(167, 32)
		Me.fraA2.Name = "fraA2"
		Me.fraA2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraA2.Size = New System.Drawing.Size(97, 49)
		Me.fraA2.TabIndex = 38
		Me.fraA2.TabStop = False
		Me.fraA2.Text = "結果"
		'
		'optLower
		'
		Me.optLower.BackColor = System.Drawing.Color.White
		Me.optLower.Cursor = System.Windows.Forms.Cursors.Default
		Me.optLower.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLower.Location = New System.Drawing.Point(16, 30)
		Me.optLower.Name = "optLower"
		Me.optLower.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optLower.Size = New System.Drawing.Size(73, 17)
		Me.optLower.TabIndex = 7
		Me.optLower.TabStop = True
		Me.optLower.Text = "小文字"
		Me.optLower.UseVisualStyleBackColor = False
		'
		'optUpper
		'
		Me.optUpper.BackColor = System.Drawing.Color.White
		Me.optUpper.Checked = True
		Me.optUpper.Cursor = System.Windows.Forms.Cursors.Default
		Me.optUpper.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optUpper.Location = New System.Drawing.Point(16, 14)
		Me.optUpper.Name = "optUpper"
		Me.optUpper.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optUpper.Size = New System.Drawing.Size(73, 17)
		Me.optUpper.TabIndex = 6
		Me.optUpper.TabStop = True
		Me.optUpper.Text = "大文字"
		Me.optUpper.UseVisualStyleBackColor = False
		'
		'fraA1
		'
		Me.fraA1.BackColor = System.Drawing.Color.White
		Me.fraA1.Controls.Add(Me.optBoth)
		Me.fraA1.Controls.Add(Me.optKatakana)
		Me.fraA1.Controls.Add(Me.optHirakana)
		Me.fraA1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraA1.Location = New System.Drawing.Point(32, 32)
		Me.fraA1.Name = "fraA1"
		Me.fraA1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraA1.Size = New System.Drawing.Size(105, 65)
		Me.fraA1.TabIndex = 37
		Me.fraA1.TabStop = False
		Me.fraA1.Text = "変換の対象"
		'
		'optBoth
		'
		Me.optBoth.BackColor = System.Drawing.Color.White
		Me.optBoth.Checked = True
		Me.optBoth.Cursor = System.Windows.Forms.Cursors.Default
		Me.optBoth.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBoth.Location = New System.Drawing.Point(16, 46)
		Me.optBoth.Name = "optBoth"
		Me.optBoth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optBoth.Size = New System.Drawing.Size(57, 17)
		Me.optBoth.TabIndex = 5
		Me.optBoth.TabStop = True
		Me.optBoth.Text = "両方"
		Me.optBoth.UseVisualStyleBackColor = False
		'
		'optKatakana
		'
		Me.optKatakana.BackColor = System.Drawing.Color.White
		Me.optKatakana.Cursor = System.Windows.Forms.Cursors.Default
		Me.optKatakana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optKatakana.Location = New System.Drawing.Point(16, 30)
		Me.optKatakana.Name = "optKatakana"
		Me.optKatakana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optKatakana.Size = New System.Drawing.Size(65, 17)
		Me.optKatakana.TabIndex = 4
		Me.optKatakana.TabStop = True
		Me.optKatakana.Text = "カタカナ"
		Me.optKatakana.UseVisualStyleBackColor = False
		'
		'optHirakana
		'
		Me.optHirakana.BackColor = System.Drawing.Color.White
		Me.optHirakana.Cursor = System.Windows.Forms.Cursors.Default
		Me.optHirakana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optHirakana.Location = New System.Drawing.Point(16, 14)
		Me.optHirakana.Name = "optHirakana"
		Me.optHirakana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optHirakana.Size = New System.Drawing.Size(73, 17)
		Me.optHirakana.TabIndex = 3
		Me.optHirakana.TabStop = True
		Me.optHirakana.Text = "ひらがな"
		Me.optHirakana.UseVisualStyleBackColor = False
		'
		'Frame7
		'
		Me.Frame7.BackColor = System.Drawing.Color.White
		Me.Frame7.Controls.Add(Me.cmdReturn)
		Me.Frame7.Controls.Add(Me.optFromRomaji)
		Me.Frame7.Controls.Add(Me.optToRomaji)
		Me.Frame7.Controls.Add(Me.Label1)
		Me.Frame7.Controls.Add(Me.fraA2)
		Me.Frame7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.Location = New System.Drawing.Point(0, 0)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Size = New System.Drawing.Size(338, 477)
		Me.Frame7.TabIndex = 1
		Me.Frame7.Text = "変換の方向と方式"
		'
		'cmdReturn
		'
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(271, 447)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
		Me.cmdReturn.TabIndex = 0
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		'
		'optFromRomaji
		'
		Me.optFromRomaji.BackColor = System.Drawing.Color.White
		Me.optFromRomaji.Cursor = System.Windows.Forms.Cursors.Default
		Me.optFromRomaji.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optFromRomaji.Location = New System.Drawing.Point(8, 272)
		Me.optFromRomaji.Name = "optFromRomaji"
		Me.optFromRomaji.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optFromRomaji.Size = New System.Drawing.Size(137, 17)
		Me.optFromRomaji.TabIndex = 20
		Me.optFromRomaji.TabStop = True
		Me.optFromRomaji.Text = "ローマ字 → かな/カナ"
		Me.optFromRomaji.UseVisualStyleBackColor = False
		'
		'optToRomaji
		'
		Me.optToRomaji.BackColor = System.Drawing.Color.White
		Me.optToRomaji.Checked = True
		Me.optToRomaji.Cursor = System.Windows.Forms.Cursors.Default
		Me.optToRomaji.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optToRomaji.Location = New System.Drawing.Point(8, 8)
		Me.optToRomaji.Name = "optToRomaji"
		Me.optToRomaji.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optToRomaji.Size = New System.Drawing.Size(145, 17)
		Me.optToRomaji.TabIndex = 2
		Me.optToRomaji.TabStop = True
		Me.optToRomaji.Text = "かな/カナ → ローマ字"
		Me.optToRomaji.UseVisualStyleBackColor = False
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.White
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(144, 56)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(17, 17)
		Me.Label1.TabIndex = 50
		Me.Label1.Text = "→"
		'
		'frmRomaji
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(340, 481)
		Me.ControlBox = False
		Me.Controls.Add(Me.fraB6)
		Me.Controls.Add(Me.fraB4)
		Me.Controls.Add(Me.fraB3)
		Me.Controls.Add(Me.fraB5)
		Me.Controls.Add(Me.fraB2)
		Me.Controls.Add(Me.fraB1)
		Me.Controls.Add(Me.fraA7)
		Me.Controls.Add(Me.fraA6)
		Me.Controls.Add(Me.fraA5)
		Me.Controls.Add(Me.fraA4)
		Me.Controls.Add(Me.fraA3)
		Me.Controls.Add(Me.fraA1)
		Me.Controls.Add(Me.Frame7)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(299, 38)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(346, 509)
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(346, 509)
		Me.Name = "frmRomaji"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "ローマ字変換の設定"
		Me.fraB6.ResumeLayout(False)
		Me.fraB4.ResumeLayout(False)
		Me.fraB3.ResumeLayout(False)
		Me.fraB5.ResumeLayout(False)
		Me.fraB2.ResumeLayout(False)
		Me.fraB1.ResumeLayout(False)
		Me.fraA7.ResumeLayout(False)
		Me.fraA6.ResumeLayout(False)
		Me.fraA5.ResumeLayout(False)
		Me.fraA4.ResumeLayout(False)
		Me.fraA3.ResumeLayout(False)
		Me.fraA2.ResumeLayout(False)
		Me.fraA1.ResumeLayout(False)
		Me.Frame7.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class

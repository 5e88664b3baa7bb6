<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSelectChr
#Region "Windows フォーム デザイナーで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナーで必要です。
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
	'Windows フォーム デザイナーで必要です
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents chkSpaceHan As System.Windows.Forms.CheckBox
	Public WithEvents chkSpaceZen As System.Windows.Forms.CheckBox
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents optPositive As System.Windows.Forms.RadioButton
	Public WithEvents optNegative As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents chkPostMetacharacter As System.Windows.Forms.CheckBox
	Public WithEvents chkPreMetacharacter As System.Windows.Forms.CheckBox
	Public WithEvents chkReplaceMetacharacter As System.Windows.Forms.CheckBox
	Public WithEvents txtPost As System.Windows.Forms.TextBox
	Public WithEvents chkPost As System.Windows.Forms.CheckBox
	Public WithEvents txtPre As System.Windows.Forms.TextBox
	Public WithEvents chkPre As System.Windows.Forms.CheckBox
	Public WithEvents chkReplace As System.Windows.Forms.CheckBox
	Public WithEvents txtReplace As System.Windows.Forms.TextBox
	Public WithEvents lblReplace As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents chkSpecial As System.Windows.Forms.CheckBox
	Public WithEvents chkJinmei As System.Windows.Forms.CheckBox
	Public WithEvents chkJouyou As System.Windows.Forms.CheckBox
	Public WithEvents chkSchool6 As System.Windows.Forms.CheckBox
	Public WithEvents chkSchool5 As System.Windows.Forms.CheckBox
	Public WithEvents chkSchool4 As System.Windows.Forms.CheckBox
	Public WithEvents chkSchool3 As System.Windows.Forms.CheckBox
	Public WithEvents chkSchool2 As System.Windows.Forms.CheckBox
	Public WithEvents chkSchool1 As System.Windows.Forms.CheckBox
	Public WithEvents chkRussian As System.Windows.Forms.CheckBox
	Public WithEvents chkGreek As System.Windows.Forms.CheckBox
	Public WithEvents txtOthers As System.Windows.Forms.TextBox
	Public WithEvents chkOthers As System.Windows.Forms.CheckBox
	Public WithEvents chkKanji2 As System.Windows.Forms.CheckBox
	Public WithEvents chkKanji1 As System.Windows.Forms.CheckBox
	Public WithEvents chkZenKatakana As System.Windows.Forms.CheckBox
	Public WithEvents chkZenHirakana As System.Windows.Forms.CheckBox
	Public WithEvents chkZenLower As System.Windows.Forms.CheckBox
	Public WithEvents chkZenUpper As System.Windows.Forms.CheckBox
	Public WithEvents chkZenNumber As System.Windows.Forms.CheckBox
	Public WithEvents chkZenAll As System.Windows.Forms.CheckBox
	Public WithEvents chkHanKana As System.Windows.Forms.CheckBox
	Public WithEvents chkHanLower As System.Windows.Forms.CheckBox
	Public WithEvents chkHanUpper As System.Windows.Forms.CheckBox
	Public WithEvents chkHanNumber As System.Windows.Forms.CheckBox
	Public WithEvents chkHanAll As System.Windows.Forms.CheckBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
	'Windows フォーム デザイナーを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.chkSpaceHan = New System.Windows.Forms.CheckBox
		Me.chkSpaceZen = New System.Windows.Forms.CheckBox
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.optPositive = New System.Windows.Forms.RadioButton
		Me.optNegative = New System.Windows.Forms.RadioButton
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.chkPostMetacharacter = New System.Windows.Forms.CheckBox
		Me.chkPreMetacharacter = New System.Windows.Forms.CheckBox
		Me.chkReplaceMetacharacter = New System.Windows.Forms.CheckBox
		Me.txtPost = New System.Windows.Forms.TextBox
		Me.chkPost = New System.Windows.Forms.CheckBox
		Me.txtPre = New System.Windows.Forms.TextBox
		Me.chkPre = New System.Windows.Forms.CheckBox
		Me.chkReplace = New System.Windows.Forms.CheckBox
		Me.txtReplace = New System.Windows.Forms.TextBox
		Me.lblReplace = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.chkSpecial = New System.Windows.Forms.CheckBox
		Me.chkJinmei = New System.Windows.Forms.CheckBox
		Me.chkJouyou = New System.Windows.Forms.CheckBox
		Me.chkSchool6 = New System.Windows.Forms.CheckBox
		Me.chkSchool5 = New System.Windows.Forms.CheckBox
		Me.chkSchool4 = New System.Windows.Forms.CheckBox
		Me.chkSchool3 = New System.Windows.Forms.CheckBox
		Me.chkSchool2 = New System.Windows.Forms.CheckBox
		Me.chkSchool1 = New System.Windows.Forms.CheckBox
		Me.chkRussian = New System.Windows.Forms.CheckBox
		Me.chkGreek = New System.Windows.Forms.CheckBox
		Me.txtOthers = New System.Windows.Forms.TextBox
		Me.chkOthers = New System.Windows.Forms.CheckBox
		Me.chkKanji2 = New System.Windows.Forms.CheckBox
		Me.chkKanji1 = New System.Windows.Forms.CheckBox
		Me.chkZenKatakana = New System.Windows.Forms.CheckBox
		Me.chkZenHirakana = New System.Windows.Forms.CheckBox
		Me.chkZenLower = New System.Windows.Forms.CheckBox
		Me.chkZenUpper = New System.Windows.Forms.CheckBox
		Me.chkZenNumber = New System.Windows.Forms.CheckBox
		Me.chkZenAll = New System.Windows.Forms.CheckBox
		Me.chkHanKana = New System.Windows.Forms.CheckBox
		Me.chkHanLower = New System.Windows.Forms.CheckBox
		Me.chkHanUpper = New System.Windows.Forms.CheckBox
		Me.chkHanNumber = New System.Windows.Forms.CheckBox
		Me.chkHanAll = New System.Windows.Forms.CheckBox
		Me.cmdReturn = New System.Windows.Forms.Button
		Me.Frame4.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.Frame4.BackColor = System.Drawing.Color.White
		Me.Frame4.Controls.Add(Me.chkSpaceHan)
		Me.Frame4.Controls.Add(Me.chkSpaceZen)
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(225, 199)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(177, 57)
		Me.Frame4.TabIndex = 41
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "空白の処理"
		Me.chkSpaceHan.BackColor = System.Drawing.Color.White
		Me.chkSpaceHan.Checked = True
		Me.chkSpaceHan.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkSpaceHan.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSpaceHan.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpaceHan.Location = New System.Drawing.Point(16, 16)
		Me.chkSpaceHan.Name = "chkSpaceHan"
		Me.chkSpaceHan.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSpaceHan.Size = New System.Drawing.Size(145, 17)
		Me.chkSpaceHan.TabIndex = 35
		Me.chkSpaceHan.Text = "半角空白は対象としない"
		Me.chkSpaceHan.UseVisualStyleBackColor = False
		Me.chkSpaceZen.BackColor = System.Drawing.Color.White
		Me.chkSpaceZen.Checked = True
		Me.chkSpaceZen.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkSpaceZen.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSpaceZen.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpaceZen.Location = New System.Drawing.Point(16, 32)
		Me.chkSpaceZen.Name = "chkSpaceZen"
		Me.chkSpaceZen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSpaceZen.Size = New System.Drawing.Size(145, 17)
		Me.chkSpaceZen.TabIndex = 36
		Me.chkSpaceZen.Text = "全角空白は対象としない"
		Me.chkSpaceZen.UseVisualStyleBackColor = False
		Me.Frame2.BackColor = System.Drawing.Color.White
		Me.Frame2.Controls.Add(Me.optPositive)
		Me.Frame2.Controls.Add(Me.optNegative)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(9, 199)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(209, 57)
		Me.Frame2.TabIndex = 40
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "選別の方法"
		Me.optPositive.BackColor = System.Drawing.Color.White
		Me.optPositive.Checked = True
		Me.optPositive.Cursor = System.Windows.Forms.Cursors.Default
		Me.optPositive.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optPositive.Location = New System.Drawing.Point(8, 16)
		Me.optPositive.Name = "optPositive"
		Me.optPositive.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optPositive.Size = New System.Drawing.Size(177, 17)
		Me.optPositive.TabIndex = 27
		Me.optPositive.TabStop = True
		Me.optPositive.Text = "指定した字種を対象とする"
		Me.optPositive.UseVisualStyleBackColor = False
		Me.optNegative.BackColor = System.Drawing.Color.White
		Me.optNegative.Cursor = System.Windows.Forms.Cursors.Default
		Me.optNegative.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optNegative.Location = New System.Drawing.Point(8, 32)
		Me.optNegative.Name = "optNegative"
		Me.optNegative.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optNegative.Size = New System.Drawing.Size(177, 17)
		Me.optNegative.TabIndex = 28
		Me.optNegative.TabStop = True
		Me.optNegative.Text = "指定した字種以外を対象とする"
		Me.optNegative.UseVisualStyleBackColor = False
		Me.Frame3.BackColor = System.Drawing.Color.White
		Me.Frame3.Controls.Add(Me.lblReplace)
		Me.Frame3.Controls.Add(Me.chkPostMetacharacter)
		Me.Frame3.Controls.Add(Me.chkPreMetacharacter)
		Me.Frame3.Controls.Add(Me.chkReplaceMetacharacter)
		Me.Frame3.Controls.Add(Me.txtPost)
		Me.Frame3.Controls.Add(Me.chkPost)
		Me.Frame3.Controls.Add(Me.txtPre)
		Me.Frame3.Controls.Add(Me.chkPre)
		Me.Frame3.Controls.Add(Me.chkReplace)
		Me.Frame3.Controls.Add(Me.txtReplace)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(9, 263)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(281, 209)
		Me.Frame3.TabIndex = 38
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "対象とする字種の処理方法"
		Me.chkPostMetacharacter.BackColor = System.Drawing.Color.White
		Me.chkPostMetacharacter.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPostMetacharacter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPostMetacharacter.Location = New System.Drawing.Point(112, 184)
		Me.chkPostMetacharacter.Name = "chkPostMetacharacter"
		Me.chkPostMetacharacter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPostMetacharacter.Size = New System.Drawing.Size(163, 17)
		Me.chkPostMetacharacter.TabIndex = 44
		Me.chkPostMetacharacter.Text = "\n=改行  \t=TAB  \\=""\"""
		Me.chkPostMetacharacter.UseVisualStyleBackColor = False
		Me.chkPreMetacharacter.BackColor = System.Drawing.Color.White
		Me.chkPreMetacharacter.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPreMetacharacter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPreMetacharacter.Location = New System.Drawing.Point(112, 128)
		Me.chkPreMetacharacter.Name = "chkPreMetacharacter"
		Me.chkPreMetacharacter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPreMetacharacter.Size = New System.Drawing.Size(163, 17)
		Me.chkPreMetacharacter.TabIndex = 43
		Me.chkPreMetacharacter.Text = "\n=改行  \t=TAB  \\=""\"""
		Me.chkPreMetacharacter.UseVisualStyleBackColor = False
		Me.chkReplaceMetacharacter.BackColor = System.Drawing.Color.White
		Me.chkReplaceMetacharacter.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkReplaceMetacharacter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReplaceMetacharacter.Location = New System.Drawing.Point(112, 72)
		Me.chkReplaceMetacharacter.Name = "chkReplaceMetacharacter"
		Me.chkReplaceMetacharacter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkReplaceMetacharacter.Size = New System.Drawing.Size(163, 17)
		Me.chkReplaceMetacharacter.TabIndex = 42
		Me.chkReplaceMetacharacter.Text = "\n=改行  \t=TAB  \\=""\"""
		Me.chkReplaceMetacharacter.UseVisualStyleBackColor = False
		Me.txtPost.AcceptsReturn = True
		Me.txtPost.BackColor = System.Drawing.SystemColors.Window
		Me.txtPost.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPost.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtPost.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPost.Location = New System.Drawing.Point(40, 160)
		Me.txtPost.MaxLength = 0
		Me.txtPost.Name = "txtPost"
		Me.txtPost.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPost.Size = New System.Drawing.Size(225, 19)
		Me.txtPost.TabIndex = 34
		Me.txtPost.Text = "１２３"
		Me.chkPost.BackColor = System.Drawing.Color.White
		Me.chkPost.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPost.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPost.Location = New System.Drawing.Point(8, 144)
		Me.chkPost.Name = "chkPost"
		Me.chkPost.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPost.Size = New System.Drawing.Size(129, 17)
		Me.chkPost.TabIndex = 33
		Me.chkPost.Text = "後方に文字列を付加"
		Me.chkPost.UseVisualStyleBackColor = False
		Me.txtPre.AcceptsReturn = True
		Me.txtPre.BackColor = System.Drawing.SystemColors.Window
		Me.txtPre.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPre.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtPre.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPre.Location = New System.Drawing.Point(40, 104)
		Me.txtPre.MaxLength = 0
		Me.txtPre.Name = "txtPre"
		Me.txtPre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPre.Size = New System.Drawing.Size(225, 19)
		Me.txtPre.TabIndex = 32
		Me.txtPre.Text = "１２３"
		Me.chkPre.BackColor = System.Drawing.Color.White
		Me.chkPre.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPre.Location = New System.Drawing.Point(8, 88)
		Me.chkPre.Name = "chkPre"
		Me.chkPre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPre.Size = New System.Drawing.Size(129, 17)
		Me.chkPre.TabIndex = 31
		Me.chkPre.Text = "前方に文字列を付加"
		Me.chkPre.UseVisualStyleBackColor = False
		Me.chkReplace.BackColor = System.Drawing.Color.White
		Me.chkReplace.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkReplace.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReplace.Location = New System.Drawing.Point(8, 16)
		Me.chkReplace.Name = "chkReplace"
		Me.chkReplace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkReplace.Size = New System.Drawing.Size(105, 17)
		Me.chkReplace.TabIndex = 29
		Me.chkReplace.Text = "置換または削除"
		Me.chkReplace.UseVisualStyleBackColor = False
		Me.txtReplace.AcceptsReturn = True
		Me.txtReplace.BackColor = System.Drawing.SystemColors.Window
		Me.txtReplace.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtReplace.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtReplace.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtReplace.Location = New System.Drawing.Point(40, 48)
		Me.txtReplace.MaxLength = 0
		Me.txtReplace.Name = "txtReplace"
		Me.txtReplace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtReplace.Size = New System.Drawing.Size(225, 19)
		Me.txtReplace.TabIndex = 30
		Me.txtReplace.Text = "１２３"
		Me.lblReplace.BackColor = System.Drawing.Color.White
		Me.lblReplace.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblReplace.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblReplace.Location = New System.Drawing.Point(38, 32)
		Me.lblReplace.Name = "lblReplace"
		Me.lblReplace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblReplace.Size = New System.Drawing.Size(185, 13)
		Me.lblReplace.TabIndex = 39
		Me.lblReplace.Text = "置換文字列(無指定の場合は削除)"
		Me.Frame1.BackColor = System.Drawing.Color.White
		Me.Frame1.Controls.Add(Me.chkSpecial)
		Me.Frame1.Controls.Add(Me.chkJinmei)
		Me.Frame1.Controls.Add(Me.chkJouyou)
		Me.Frame1.Controls.Add(Me.chkSchool6)
		Me.Frame1.Controls.Add(Me.chkSchool5)
		Me.Frame1.Controls.Add(Me.chkSchool4)
		Me.Frame1.Controls.Add(Me.chkSchool3)
		Me.Frame1.Controls.Add(Me.chkSchool2)
		Me.Frame1.Controls.Add(Me.chkSchool1)
		Me.Frame1.Controls.Add(Me.chkRussian)
		Me.Frame1.Controls.Add(Me.chkGreek)
		Me.Frame1.Controls.Add(Me.txtOthers)
		Me.Frame1.Controls.Add(Me.chkOthers)
		Me.Frame1.Controls.Add(Me.chkKanji2)
		Me.Frame1.Controls.Add(Me.chkKanji1)
		Me.Frame1.Controls.Add(Me.chkZenKatakana)
		Me.Frame1.Controls.Add(Me.chkZenHirakana)
		Me.Frame1.Controls.Add(Me.chkZenLower)
		Me.Frame1.Controls.Add(Me.chkZenUpper)
		Me.Frame1.Controls.Add(Me.chkZenNumber)
		Me.Frame1.Controls.Add(Me.chkZenAll)
		Me.Frame1.Controls.Add(Me.chkHanKana)
		Me.Frame1.Controls.Add(Me.chkHanLower)
		Me.Frame1.Controls.Add(Me.chkHanUpper)
		Me.Frame1.Controls.Add(Me.chkHanNumber)
		Me.Frame1.Controls.Add(Me.chkHanAll)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(8, 8)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(393, 185)
		Me.Frame1.TabIndex = 37
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "字種の指定"
		Me.chkSpecial.BackColor = System.Drawing.Color.White
		Me.chkSpecial.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSpecial.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpecial.Location = New System.Drawing.Point(8, 96)
		Me.chkSpecial.Name = "chkSpecial"
		Me.chkSpecial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSpecial.Size = New System.Drawing.Size(96, 17)
		Me.chkSpecial.TabIndex = 6
		Me.chkSpecial.Text = "全角特殊文字"
		Me.chkSpecial.UseVisualStyleBackColor = False
		Me.chkJinmei.BackColor = System.Drawing.Color.White
		Me.chkJinmei.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkJinmei.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkJinmei.Location = New System.Drawing.Point(200, 64)
		Me.chkJinmei.Name = "chkJinmei"
		Me.chkJinmei.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkJinmei.Size = New System.Drawing.Size(89, 17)
		Me.chkJinmei.TabIndex = 16
		Me.chkJinmei.Text = "人名漢字"
		Me.chkJinmei.UseVisualStyleBackColor = False
		Me.chkJouyou.BackColor = System.Drawing.Color.White
		Me.chkJouyou.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkJouyou.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkJouyou.Location = New System.Drawing.Point(200, 48)
		Me.chkJouyou.Name = "chkJouyou"
		Me.chkJouyou.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkJouyou.Size = New System.Drawing.Size(89, 17)
		Me.chkJouyou.TabIndex = 15
		Me.chkJouyou.Text = "常用漢字"
		Me.chkJouyou.UseVisualStyleBackColor = False
		Me.chkSchool6.BackColor = System.Drawing.Color.White
		Me.chkSchool6.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSchool6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSchool6.Location = New System.Drawing.Point(296, 96)
		Me.chkSchool6.Name = "chkSchool6"
		Me.chkSchool6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSchool6.Size = New System.Drawing.Size(89, 17)
		Me.chkSchool6.TabIndex = 24
		Me.chkSchool6.Text = "教育漢字６年"
		Me.chkSchool6.UseVisualStyleBackColor = False
		Me.chkSchool5.BackColor = System.Drawing.Color.White
		Me.chkSchool5.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSchool5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSchool5.Location = New System.Drawing.Point(296, 80)
		Me.chkSchool5.Name = "chkSchool5"
		Me.chkSchool5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSchool5.Size = New System.Drawing.Size(89, 17)
		Me.chkSchool5.TabIndex = 23
		Me.chkSchool5.Text = "教育漢字５年"
		Me.chkSchool5.UseVisualStyleBackColor = False
		Me.chkSchool4.BackColor = System.Drawing.Color.White
		Me.chkSchool4.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSchool4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSchool4.Location = New System.Drawing.Point(296, 64)
		Me.chkSchool4.Name = "chkSchool4"
		Me.chkSchool4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSchool4.Size = New System.Drawing.Size(89, 17)
		Me.chkSchool4.TabIndex = 22
		Me.chkSchool4.Text = "教育漢字４年"
		Me.chkSchool4.UseVisualStyleBackColor = False
		Me.chkSchool3.BackColor = System.Drawing.Color.White
		Me.chkSchool3.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSchool3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSchool3.Location = New System.Drawing.Point(296, 48)
		Me.chkSchool3.Name = "chkSchool3"
		Me.chkSchool3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSchool3.Size = New System.Drawing.Size(89, 17)
		Me.chkSchool3.TabIndex = 21
		Me.chkSchool3.Text = "教育漢字３年"
		Me.chkSchool3.UseVisualStyleBackColor = False
		Me.chkSchool2.BackColor = System.Drawing.Color.White
		Me.chkSchool2.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSchool2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSchool2.Location = New System.Drawing.Point(296, 32)
		Me.chkSchool2.Name = "chkSchool2"
		Me.chkSchool2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSchool2.Size = New System.Drawing.Size(89, 17)
		Me.chkSchool2.TabIndex = 20
		Me.chkSchool2.Text = "教育漢字２年"
		Me.chkSchool2.UseVisualStyleBackColor = False
		Me.chkSchool1.BackColor = System.Drawing.Color.White
		Me.chkSchool1.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSchool1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSchool1.Location = New System.Drawing.Point(296, 16)
		Me.chkSchool1.Name = "chkSchool1"
		Me.chkSchool1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSchool1.Size = New System.Drawing.Size(89, 17)
		Me.chkSchool1.TabIndex = 19
		Me.chkSchool1.Text = "教育漢字１年"
		Me.chkSchool1.UseVisualStyleBackColor = False
		Me.chkRussian.BackColor = System.Drawing.Color.White
		Me.chkRussian.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkRussian.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRussian.Location = New System.Drawing.Point(200, 96)
		Me.chkRussian.Name = "chkRussian"
		Me.chkRussian.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkRussian.Size = New System.Drawing.Size(81, 17)
		Me.chkRussian.TabIndex = 18
		Me.chkRussian.Text = "ロシア文字"
		Me.chkRussian.UseVisualStyleBackColor = False
		Me.chkGreek.BackColor = System.Drawing.Color.White
		Me.chkGreek.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGreek.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGreek.Location = New System.Drawing.Point(200, 80)
		Me.chkGreek.Name = "chkGreek"
		Me.chkGreek.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGreek.Size = New System.Drawing.Size(89, 17)
		Me.chkGreek.TabIndex = 17
		Me.chkGreek.Text = "ギリシャ文字"
		Me.chkGreek.UseVisualStyleBackColor = False
		Me.txtOthers.AcceptsReturn = True
		Me.txtOthers.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOthers.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtOthers.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOthers.Location = New System.Drawing.Point(9, 137)
		Me.txtOthers.MaxLength = 0
		Me.txtOthers.Multiline = True
		Me.txtOthers.Name = "txtOthers"
		Me.txtOthers.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOthers.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtOthers.Size = New System.Drawing.Size(376, 42)
		Me.txtOthers.TabIndex = 26
		Me.txtOthers.Text = "ｑうぇｑうぇｑｑうぇｑうぇｑうぇｑうぇｌっｋｊｈｋｊｈｋｊｈｋｊうぇｒｋｊｈｗけｊｒｈｋｗじぇｈｒｋｗじぇｈｒうぇｑうぇｌっｋｊｈｋｊｈｋｊｈｋｊうぇｒｋｊｈｗけｊｒｈｋｗじぇｑうぇｑうぇｑうぇｑうぇｌっｋｊｈｋｊｈｋｊｈｋｊうぇｒｋｊｈｗけｊｒｈｋｗじぇｈｒｋｗじぇｈｒｈｒｋｗじぇｈｒ"
		Me.chkOthers.BackColor = System.Drawing.Color.White
		Me.chkOthers.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkOthers.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOthers.Location = New System.Drawing.Point(8, 120)
		Me.chkOthers.Name = "chkOthers"
		Me.chkOthers.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkOthers.Size = New System.Drawing.Size(137, 17)
		Me.chkOthers.TabIndex = 25
		Me.chkOthers.Text = "下に指定した文字群"
		Me.chkOthers.UseVisualStyleBackColor = False
		Me.chkKanji2.BackColor = System.Drawing.Color.White
		Me.chkKanji2.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkKanji2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkKanji2.Location = New System.Drawing.Point(200, 32)
		Me.chkKanji2.Name = "chkKanji2"
		Me.chkKanji2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkKanji2.Size = New System.Drawing.Size(100, 17)
		Me.chkKanji2.TabIndex = 14
		Me.chkKanji2.Text = "第２水準漢字"
		Me.chkKanji2.UseVisualStyleBackColor = False
		Me.chkKanji1.BackColor = System.Drawing.Color.White
		Me.chkKanji1.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkKanji1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkKanji1.Location = New System.Drawing.Point(200, 16)
		Me.chkKanji1.Name = "chkKanji1"
		Me.chkKanji1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkKanji1.Size = New System.Drawing.Size(100, 17)
		Me.chkKanji1.TabIndex = 13
		Me.chkKanji1.Text = "第１水準漢字"
		Me.chkKanji1.UseVisualStyleBackColor = False
		Me.chkZenKatakana.BackColor = System.Drawing.Color.White
		Me.chkZenKatakana.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZenKatakana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZenKatakana.Location = New System.Drawing.Point(104, 96)
		Me.chkZenKatakana.Name = "chkZenKatakana"
		Me.chkZenKatakana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZenKatakana.Size = New System.Drawing.Size(89, 17)
		Me.chkZenKatakana.TabIndex = 12
		Me.chkZenKatakana.Text = "全角カタカナ"
		Me.chkZenKatakana.UseVisualStyleBackColor = False
		Me.chkZenHirakana.BackColor = System.Drawing.Color.White
		Me.chkZenHirakana.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZenHirakana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZenHirakana.Location = New System.Drawing.Point(104, 80)
		Me.chkZenHirakana.Name = "chkZenHirakana"
		Me.chkZenHirakana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZenHirakana.Size = New System.Drawing.Size(97, 17)
		Me.chkZenHirakana.TabIndex = 11
		Me.chkZenHirakana.Text = "全角ひらかな"
		Me.chkZenHirakana.UseVisualStyleBackColor = False
		Me.chkZenLower.BackColor = System.Drawing.Color.White
		Me.chkZenLower.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZenLower.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZenLower.Location = New System.Drawing.Point(104, 64)
		Me.chkZenLower.Name = "chkZenLower"
		Me.chkZenLower.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZenLower.Size = New System.Drawing.Size(89, 17)
		Me.chkZenLower.TabIndex = 10
		Me.chkZenLower.Text = "全角小文字"
		Me.chkZenLower.UseVisualStyleBackColor = False
		Me.chkZenUpper.BackColor = System.Drawing.Color.White
		Me.chkZenUpper.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZenUpper.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZenUpper.Location = New System.Drawing.Point(104, 48)
		Me.chkZenUpper.Name = "chkZenUpper"
		Me.chkZenUpper.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZenUpper.Size = New System.Drawing.Size(89, 17)
		Me.chkZenUpper.TabIndex = 9
		Me.chkZenUpper.Text = "全角大文字"
		Me.chkZenUpper.UseVisualStyleBackColor = False
		Me.chkZenNumber.BackColor = System.Drawing.Color.White
		Me.chkZenNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZenNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZenNumber.Location = New System.Drawing.Point(104, 32)
		Me.chkZenNumber.Name = "chkZenNumber"
		Me.chkZenNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZenNumber.Size = New System.Drawing.Size(89, 17)
		Me.chkZenNumber.TabIndex = 8
		Me.chkZenNumber.Text = "全角数字"
		Me.chkZenNumber.UseVisualStyleBackColor = False
		Me.chkZenAll.BackColor = System.Drawing.Color.White
		Me.chkZenAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZenAll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZenAll.Location = New System.Drawing.Point(104, 16)
		Me.chkZenAll.Name = "chkZenAll"
		Me.chkZenAll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZenAll.Size = New System.Drawing.Size(105, 17)
		Me.chkZenAll.TabIndex = 7
		Me.chkZenAll.Text = "全角のすべて"
		Me.chkZenAll.UseVisualStyleBackColor = False
		Me.chkHanKana.BackColor = System.Drawing.Color.White
		Me.chkHanKana.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHanKana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHanKana.Location = New System.Drawing.Point(8, 80)
		Me.chkHanKana.Name = "chkHanKana"
		Me.chkHanKana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHanKana.Size = New System.Drawing.Size(81, 17)
		Me.chkHanKana.TabIndex = 5
		Me.chkHanKana.Text = "半角カナ"
		Me.chkHanKana.UseVisualStyleBackColor = False
		Me.chkHanLower.BackColor = System.Drawing.Color.White
		Me.chkHanLower.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHanLower.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHanLower.Location = New System.Drawing.Point(8, 64)
		Me.chkHanLower.Name = "chkHanLower"
		Me.chkHanLower.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHanLower.Size = New System.Drawing.Size(97, 17)
		Me.chkHanLower.TabIndex = 4
		Me.chkHanLower.Text = "半角小文字"
		Me.chkHanLower.UseVisualStyleBackColor = False
		Me.chkHanUpper.BackColor = System.Drawing.Color.White
		Me.chkHanUpper.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHanUpper.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHanUpper.Location = New System.Drawing.Point(8, 48)
		Me.chkHanUpper.Name = "chkHanUpper"
		Me.chkHanUpper.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHanUpper.Size = New System.Drawing.Size(81, 17)
		Me.chkHanUpper.TabIndex = 3
		Me.chkHanUpper.Text = "半角大文字"
		Me.chkHanUpper.UseVisualStyleBackColor = False
		Me.chkHanNumber.BackColor = System.Drawing.Color.White
		Me.chkHanNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHanNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHanNumber.Location = New System.Drawing.Point(8, 32)
		Me.chkHanNumber.Name = "chkHanNumber"
		Me.chkHanNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHanNumber.Size = New System.Drawing.Size(73, 17)
		Me.chkHanNumber.TabIndex = 2
		Me.chkHanNumber.Text = "半角数字"
		Me.chkHanNumber.UseVisualStyleBackColor = False
		Me.chkHanAll.BackColor = System.Drawing.Color.White
		Me.chkHanAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHanAll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHanAll.Location = New System.Drawing.Point(8, 16)
		Me.chkHanAll.Name = "chkHanAll"
		Me.chkHanAll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHanAll.Size = New System.Drawing.Size(97, 17)
		Me.chkHanAll.TabIndex = 1
		Me.chkHanAll.Text = "半角のすべて"
		Me.chkHanAll.UseVisualStyleBackColor = False
		Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReturn.Location = New System.Drawing.Point(343, 443)
		Me.cmdReturn.Name = "cmdReturn"
		Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
		Me.cmdReturn.TabIndex = 0
		Me.cmdReturn.Text = "閉じる"
		Me.cmdReturn.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(412, 477)
		Me.ControlBox = False
		Me.Controls.Add(Me.Frame4)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.cmdReturn)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "frmSelectChr"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "字種選別の設定"
		Me.Frame4.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class

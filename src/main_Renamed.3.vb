Option Strict Off
Option Explicit On
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	
	'*****************************************************************************************************************
	'** Design
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main_Renamed))
		Me.cmdDelChr = New System.Windows.Forms.Button
		Me.cmdInsChr = New System.Windows.Forms.Button
		Me.cmdQKanji = New System.Windows.Forms.Button
		Me.cmdSelectChr = New System.Windows.Forms.Button
		Me.cmdDupString = New System.Windows.Forms.Button
		Me.cmdEqualLineLength = New System.Windows.Forms.Button
		Me.cmdIndent = New System.Windows.Forms.Button
		Me.cmdDelLine = New System.Windows.Forms.Button
		Me.cmdMergeLine = New System.Windows.Forms.Button
		Me.cmdCountLine = New System.Windows.Forms.Button
		Me.cmdInsertLine = New System.Windows.Forms.Button
		Me.cmdZenkakuHankaku = New System.Windows.Forms.Button
		Me.cmdRomaji = New System.Windows.Forms.Button
		Me.cmdKana = New System.Windows.Forms.Button
		Me.cmdRemoveSpace = New System.Windows.Forms.Button
		Me.cmdFix = New System.Windows.Forms.Button
		Me.cmdClear = New System.Windows.Forms.Button
		Me.cmdDupLine = New System.Windows.Forms.Button
		Me.cmdTABConvert = New System.Windows.Forms.Button
		Me.cmdAddNumber = New System.Windows.Forms.Button
		Me.cmdDelNulLine = New System.Windows.Forms.Button
		Me.cmdHTML = New System.Windows.Forms.Button
		Me.cmdSelectLine = New System.Windows.Forms.Button
		Me.cmdUnique = New System.Windows.Forms.Button
		Me.cmdReverse = New System.Windows.Forms.Button
		Me.cmdSort = New System.Windows.Forms.Button
		Me.cmdGyoujunHanten = New System.Windows.Forms.Button
		Me.cmdUpperLower = New System.Windows.Forms.Button
		Me.cmdUndo = New System.Windows.Forms.Button
		Me.cmdKansuuji = New System.Windows.Forms.Button
		Me.cmdZenHanSpace = New System.Windows.Forms.Button
		Me.cmdSetClip = New System.Windows.Forms.Button
		Me.cmmGetNewClip = New System.Windows.Forms.Button
		Me.cmdDelString = New System.Windows.Forms.Button
		Me.cmdInsString = New System.Windows.Forms.Button
		Me.cmdReplaceString = New System.Windows.Forms.Button
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.cmdSetEnd = New System.Windows.Forms.Button
		Me.cmdNECgaiji = New System.Windows.Forms.Button
		Me.cmdSplitLine = New System.Windows.Forms.Button
		Me.cmdJoinLine = New System.Windows.Forms.Button
		Me.cmdSetDelChr = New System.Windows.Forms.Button
		Me.cmdSetInsChr = New System.Windows.Forms.Button
		Me.cmdSetQKanji = New System.Windows.Forms.Button
		Me.cmdSetSelectChr = New System.Windows.Forms.Button
		Me.cmdSetIndent = New System.Windows.Forms.Button
		Me.cmdSetDupString = New System.Windows.Forms.Button
		Me.cmdSetEqualLineLength = New System.Windows.Forms.Button
		Me.cmdSetDelLine = New System.Windows.Forms.Button
		Me.cmdSetMergeLine = New System.Windows.Forms.Button
		Me.cmdSetReplaceString = New System.Windows.Forms.Button
		Me.cmdSetInsString = New System.Windows.Forms.Button
		Me.cmdSetDelString = New System.Windows.Forms.Button
		Me.cmdSetSelectLine = New System.Windows.Forms.Button
		Me.cmdSetSort = New System.Windows.Forms.Button
		Me.cmdSetInsertLine = New System.Windows.Forms.Button
		Me.cmdSetDupNum = New System.Windows.Forms.Button
		Me.cmdSetDelNum = New System.Windows.Forms.Button
		Me.cmdSelectZenkakuHankaku = New System.Windows.Forms.Button
		Me.cmdSelectRomaji = New System.Windows.Forms.Button
		Me.cmdSelectKana = New System.Windows.Forms.Button
		Me.cmdSelectRemoveSpace = New System.Windows.Forms.Button
		Me.cmdSelectUpperLower = New System.Windows.Forms.Button
		Me.cmdSetSplit = New System.Windows.Forms.Button
		Me.cmdSetTAB = New System.Windows.Forms.Button
		Me.cmdSetAddNumber = New System.Windows.Forms.Button
		Me.cmdSetUniqueDelimit = New System.Windows.Forms.Button
		Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
		Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog
		Me.CommonDialog1Font = New System.Windows.Forms.FontDialog
		Me.CommonDialog1Color = New System.Windows.Forms.ColorDialog
		Me.CommonDialog1Print = New System.Windows.Forms.PrintDialog
		Me.cmdSetKansuuji = New System.Windows.Forms.Button
		Me.cmdSetDanraku = New System.Windows.Forms.Button
		Me.cmdSetSpaceChrs = New System.Windows.Forms.Button
		Me.txtEdit = New System.Windows.Forms.TextBox
		Me.Shape3 = New System.Windows.Forms.Label
		Me.Shape1 = New System.Windows.Forms.Label
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
		Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSaveUser1 = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuLoadUser1 = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuInitialize = New System.Windows.Forms.ToolStripMenuItem
		Me.クリップボードの内容と行数の表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.起動時自動読み込みの設定RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuCBText = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuShowHistory = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
		Me.今回使用したボタンの色NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.前回使用したボタンの色BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuVersion = New System.Windows.Forms.ToolStripMenuItem
		Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
		Me.cmdMultiReplace = New System.Windows.Forms.Button
		Me.cmdDelKakko = New System.Windows.Forms.Button
		Me.cmdWakukakoi = New System.Windows.Forms.Button
		Me.cmdRuby = New System.Windows.Forms.Button
		Me.cmdSetRuby = New System.Windows.Forms.Button
		Me.cmdSetWakukakoi = New System.Windows.Forms.Button
		Me.cmdSetMultiReplace = New System.Windows.Forms.Button
		Me.cmdSetDelKakko = New System.Windows.Forms.Button
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
		Me.MenuStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdDelChr
		'
		Me.cmdDelChr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdDelChr.BackColor = System.Drawing.Color.White
		Me.cmdDelChr.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDelChr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDelChr.Location = New System.Drawing.Point(176, 117)
		Me.cmdDelChr.Name = "cmdDelChr"
		Me.cmdDelChr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDelChr.Size = New System.Drawing.Size(73, 22)
		Me.cmdDelChr.TabIndex = 32
		Me.cmdDelChr.Text = "字間削除"
		Me.cmdDelChr.UseVisualStyleBackColor = False
		'
		'cmdInsChr
		'
		Me.cmdInsChr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdInsChr.BackColor = System.Drawing.Color.White
		Me.cmdInsChr.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdInsChr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdInsChr.Location = New System.Drawing.Point(176, 93)
		Me.cmdInsChr.Name = "cmdInsChr"
		Me.cmdInsChr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdInsChr.Size = New System.Drawing.Size(73, 22)
		Me.cmdInsChr.TabIndex = 30
		Me.cmdInsChr.Text = "字間挿入"
		Me.cmdInsChr.UseVisualStyleBackColor = False
		'
		'cmdQKanji
		'
		Me.cmdQKanji.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdQKanji.BackColor = System.Drawing.Color.White
		Me.cmdQKanji.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdQKanji.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdQKanji.Location = New System.Drawing.Point(48, 189)
		Me.cmdQKanji.Name = "cmdQKanji"
		Me.cmdQKanji.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdQKanji.Size = New System.Drawing.Size(73, 22)
		Me.cmdQKanji.TabIndex = 17
		Me.cmdQKanji.Text = "旧⇔新漢字"
		Me.cmdQKanji.UseVisualStyleBackColor = False
		'
		'cmdSelectChr
		'
		Me.cmdSelectChr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSelectChr.BackColor = System.Drawing.Color.White
		Me.cmdSelectChr.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSelectChr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelectChr.Location = New System.Drawing.Point(304, 237)
		Me.cmdSelectChr.Name = "cmdSelectChr"
		Me.cmdSelectChr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSelectChr.Size = New System.Drawing.Size(73, 22)
		Me.cmdSelectChr.TabIndex = 42
		Me.cmdSelectChr.Text = "字種選別"
		Me.cmdSelectChr.UseVisualStyleBackColor = False
		'
		'cmdDupString
		'
		Me.cmdDupString.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdDupString.BackColor = System.Drawing.Color.White
		Me.cmdDupString.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDupString.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDupString.Location = New System.Drawing.Point(176, 213)
		Me.cmdDupString.Name = "cmdDupString"
		Me.cmdDupString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDupString.Size = New System.Drawing.Size(73, 22)
		Me.cmdDupString.TabIndex = 40
		Me.cmdDupString.Text = "文字列複製"
		Me.cmdDupString.UseVisualStyleBackColor = False
		'
		'cmdEqualLineLength
		'
		Me.cmdEqualLineLength.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdEqualLineLength.BackColor = System.Drawing.Color.White
		Me.cmdEqualLineLength.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdEqualLineLength.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdEqualLineLength.Location = New System.Drawing.Point(432, 237)
		Me.cmdEqualLineLength.Name = "cmdEqualLineLength"
		Me.cmdEqualLineLength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdEqualLineLength.Size = New System.Drawing.Size(73, 22)
		Me.cmdEqualLineLength.TabIndex = 60
		Me.cmdEqualLineLength.Text = "文字揃え"
		Me.cmdEqualLineLength.UseVisualStyleBackColor = False
		'
		'cmdIndent
		'
		Me.cmdIndent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdIndent.BackColor = System.Drawing.Color.White
		Me.cmdIndent.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdIndent.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdIndent.Location = New System.Drawing.Point(432, 261)
		Me.cmdIndent.Name = "cmdIndent"
		Me.cmdIndent.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdIndent.Size = New System.Drawing.Size(73, 22)
		Me.cmdIndent.TabIndex = 78
		Me.cmdIndent.Text = "字下げ整列"
		Me.cmdIndent.UseVisualStyleBackColor = False
		'
		'cmdDelLine
		'
		Me.cmdDelLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdDelLine.BackColor = System.Drawing.Color.White
		Me.cmdDelLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDelLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDelLine.Location = New System.Drawing.Point(176, 165)
		Me.cmdDelLine.Name = "cmdDelLine"
		Me.cmdDelLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDelLine.Size = New System.Drawing.Size(73, 22)
		Me.cmdDelLine.TabIndex = 36
		Me.cmdDelLine.Text = "行削除"
		Me.cmdDelLine.UseVisualStyleBackColor = False
		'
		'cmdMergeLine
		'
		Me.cmdMergeLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdMergeLine.BackColor = System.Drawing.Color.White
		Me.cmdMergeLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMergeLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMergeLine.Location = New System.Drawing.Point(304, 165)
		Me.cmdMergeLine.Name = "cmdMergeLine"
		Me.cmdMergeLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMergeLine.Size = New System.Drawing.Size(73, 22)
		Me.cmdMergeLine.TabIndex = 54
		Me.cmdMergeLine.Text = "行融合"
		Me.cmdMergeLine.UseVisualStyleBackColor = False
		'
		'cmdCountLine
		'
		Me.cmdCountLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdCountLine.BackColor = System.Drawing.Color.White
		Me.cmdCountLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCountLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCountLine.Location = New System.Drawing.Point(8, 333)
		Me.cmdCountLine.Name = "cmdCountLine"
		Me.cmdCountLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCountLine.Size = New System.Drawing.Size(113, 22)
		Me.cmdCountLine.TabIndex = 28
		Me.cmdCountLine.Text = "行数計算"
		Me.cmdCountLine.UseVisualStyleBackColor = False
		'
		'cmdInsertLine
		'
		Me.cmdInsertLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdInsertLine.BackColor = System.Drawing.Color.White
		Me.cmdInsertLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdInsertLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdInsertLine.Location = New System.Drawing.Point(176, 141)
		Me.cmdInsertLine.Name = "cmdInsertLine"
		Me.cmdInsertLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdInsertLine.Size = New System.Drawing.Size(73, 22)
		Me.cmdInsertLine.TabIndex = 34
		Me.cmdInsertLine.Text = "行挿入"
		Me.cmdInsertLine.UseVisualStyleBackColor = False
		'
		'cmdZenkakuHankaku
		'
		Me.cmdZenkakuHankaku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdZenkakuHankaku.BackColor = System.Drawing.Color.White
		Me.cmdZenkakuHankaku.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdZenkakuHankaku.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdZenkakuHankaku.Location = New System.Drawing.Point(48, 141)
		Me.cmdZenkakuHankaku.Name = "cmdZenkakuHankaku"
		Me.cmdZenkakuHankaku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdZenkakuHankaku.Size = New System.Drawing.Size(73, 22)
		Me.cmdZenkakuHankaku.TabIndex = 13
		Me.cmdZenkakuHankaku.Text = "全角⇔半角"
		Me.cmdZenkakuHankaku.UseVisualStyleBackColor = False
		'
		'cmdRomaji
		'
		Me.cmdRomaji.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdRomaji.BackColor = System.Drawing.Color.White
		Me.cmdRomaji.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRomaji.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRomaji.Location = New System.Drawing.Point(48, 213)
		Me.cmdRomaji.Name = "cmdRomaji"
		Me.cmdRomaji.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRomaji.Size = New System.Drawing.Size(73, 22)
		Me.cmdRomaji.TabIndex = 19
		Me.cmdRomaji.Text = "ﾛｰﾏ字変換"
		Me.cmdRomaji.UseVisualStyleBackColor = False
		'
		'cmdKana
		'
		Me.cmdKana.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdKana.BackColor = System.Drawing.Color.White
		Me.cmdKana.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdKana.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdKana.Location = New System.Drawing.Point(48, 93)
		Me.cmdKana.Name = "cmdKana"
		Me.cmdKana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdKana.Size = New System.Drawing.Size(73, 22)
		Me.cmdKana.TabIndex = 9
		Me.cmdKana.Text = "かな⇔カナ"
		Me.cmdKana.UseVisualStyleBackColor = False
		'
		'cmdRemoveSpace
		'
		Me.cmdRemoveSpace.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdRemoveSpace.BackColor = System.Drawing.Color.White
		Me.cmdRemoveSpace.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRemoveSpace.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRemoveSpace.Location = New System.Drawing.Point(432, 189)
		Me.cmdRemoveSpace.Name = "cmdRemoveSpace"
		Me.cmdRemoveSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRemoveSpace.Size = New System.Drawing.Size(73, 22)
		Me.cmdRemoveSpace.TabIndex = 74
		Me.cmdRemoveSpace.Text = "空白除去"
		Me.cmdRemoveSpace.UseVisualStyleBackColor = False
		'
		'cmdFix
		'
		Me.cmdFix.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdFix.BackColor = System.Drawing.Color.Lavender
		Me.cmdFix.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFix.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFix.Location = New System.Drawing.Point(320, 293)
		Me.cmdFix.Name = "cmdFix"
		Me.cmdFix.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFix.Size = New System.Drawing.Size(41, 22)
		Me.cmdFix.TabIndex = 6
		Me.cmdFix.Text = "FIX"
		Me.cmdFix.UseVisualStyleBackColor = False
		'
		'cmdClear
		'
		Me.cmdClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdClear.BackColor = System.Drawing.Color.Lavender
		Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClear.Location = New System.Drawing.Point(272, 293)
		Me.cmdClear.Name = "cmdClear"
		Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClear.Size = New System.Drawing.Size(41, 22)
		Me.cmdClear.TabIndex = 7
		Me.cmdClear.Text = "CLR"
		Me.cmdClear.UseVisualStyleBackColor = False
		'
		'cmdDupLine
		'
		Me.cmdDupLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdDupLine.BackColor = System.Drawing.Color.White
		Me.cmdDupLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDupLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDupLine.Location = New System.Drawing.Point(176, 189)
		Me.cmdDupLine.Name = "cmdDupLine"
		Me.cmdDupLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDupLine.Size = New System.Drawing.Size(73, 22)
		Me.cmdDupLine.TabIndex = 38
		Me.cmdDupLine.Text = "行複製"
		Me.cmdDupLine.UseVisualStyleBackColor = False
		'
		'cmdTABConvert
		'
		Me.cmdTABConvert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdTABConvert.BackColor = System.Drawing.Color.White
		Me.cmdTABConvert.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTABConvert.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTABConvert.Location = New System.Drawing.Point(48, 261)
		Me.cmdTABConvert.Name = "cmdTABConvert"
		Me.cmdTABConvert.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTABConvert.Size = New System.Drawing.Size(73, 22)
		Me.cmdTABConvert.TabIndex = 23
		Me.cmdTABConvert.Text = "TAB変換"
		Me.cmdTABConvert.UseVisualStyleBackColor = False
		'
		'cmdAddNumber
		'
		Me.cmdAddNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdAddNumber.BackColor = System.Drawing.Color.White
		Me.cmdAddNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAddNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAddNumber.Location = New System.Drawing.Point(48, 285)
		Me.cmdAddNumber.Name = "cmdAddNumber"
		Me.cmdAddNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAddNumber.Size = New System.Drawing.Size(73, 22)
		Me.cmdAddNumber.TabIndex = 25
		Me.cmdAddNumber.Text = "連番挿入"
		Me.cmdAddNumber.UseVisualStyleBackColor = False
		'
		'cmdDelNulLine
		'
		Me.cmdDelNulLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdDelNulLine.BackColor = System.Drawing.Color.White
		Me.cmdDelNulLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDelNulLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDelNulLine.Location = New System.Drawing.Point(432, 213)
		Me.cmdDelNulLine.Name = "cmdDelNulLine"
		Me.cmdDelNulLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDelNulLine.Size = New System.Drawing.Size(73, 22)
		Me.cmdDelNulLine.TabIndex = 76
		Me.cmdDelNulLine.Text = "空行除去"
		Me.cmdDelNulLine.UseVisualStyleBackColor = False
		'
		'cmdHTML
		'
		Me.cmdHTML.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdHTML.BackColor = System.Drawing.Color.White
		Me.cmdHTML.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHTML.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHTML.Location = New System.Drawing.Point(136, 333)
		Me.cmdHTML.Name = "cmdHTML"
		Me.cmdHTML.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHTML.Size = New System.Drawing.Size(113, 22)
		Me.cmdHTML.TabIndex = 46
		Me.cmdHTML.Text = "HTMLタグ除去"
		Me.cmdHTML.UseVisualStyleBackColor = False
		'
		'cmdSelectLine
		'
		Me.cmdSelectLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSelectLine.BackColor = System.Drawing.Color.White
		Me.cmdSelectLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSelectLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelectLine.Location = New System.Drawing.Point(304, 141)
		Me.cmdSelectLine.Name = "cmdSelectLine"
		Me.cmdSelectLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSelectLine.Size = New System.Drawing.Size(73, 22)
		Me.cmdSelectLine.TabIndex = 52
		Me.cmdSelectLine.Text = "行選別"
		Me.cmdSelectLine.UseVisualStyleBackColor = False
		'
		'cmdUnique
		'
		Me.cmdUnique.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdUnique.BackColor = System.Drawing.Color.White
		Me.cmdUnique.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUnique.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnique.Location = New System.Drawing.Point(304, 213)
		Me.cmdUnique.Name = "cmdUnique"
		Me.cmdUnique.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUnique.Size = New System.Drawing.Size(73, 22)
		Me.cmdUnique.TabIndex = 58
		Me.cmdUnique.Text = "同一行除去"
		Me.cmdUnique.UseVisualStyleBackColor = False
		'
		'cmdReverse
		'
		Me.cmdReverse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdReverse.BackColor = System.Drawing.Color.White
		Me.cmdReverse.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReverse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReverse.Location = New System.Drawing.Point(136, 285)
		Me.cmdReverse.Name = "cmdReverse"
		Me.cmdReverse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReverse.Size = New System.Drawing.Size(113, 22)
		Me.cmdReverse.TabIndex = 44
		Me.cmdReverse.Text = "文字列反転"
		Me.cmdReverse.UseVisualStyleBackColor = False
		'
		'cmdSort
		'
		Me.cmdSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSort.BackColor = System.Drawing.Color.White
		Me.cmdSort.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSort.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSort.Location = New System.Drawing.Point(304, 189)
		Me.cmdSort.Name = "cmdSort"
		Me.cmdSort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSort.Size = New System.Drawing.Size(73, 22)
		Me.cmdSort.TabIndex = 56
		Me.cmdSort.Text = "行ソート"
		Me.cmdSort.UseVisualStyleBackColor = False
		'
		'cmdGyoujunHanten
		'
		Me.cmdGyoujunHanten.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdGyoujunHanten.BackColor = System.Drawing.Color.White
		Me.cmdGyoujunHanten.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGyoujunHanten.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGyoujunHanten.Location = New System.Drawing.Point(136, 261)
		Me.cmdGyoujunHanten.Name = "cmdGyoujunHanten"
		Me.cmdGyoujunHanten.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGyoujunHanten.Size = New System.Drawing.Size(113, 22)
		Me.cmdGyoujunHanten.TabIndex = 43
		Me.cmdGyoujunHanten.Text = "行順反転"
		Me.cmdGyoujunHanten.UseVisualStyleBackColor = False
		'
		'cmdUpperLower
		'
		Me.cmdUpperLower.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdUpperLower.BackColor = System.Drawing.Color.White
		Me.cmdUpperLower.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUpperLower.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUpperLower.Location = New System.Drawing.Point(48, 117)
		Me.cmdUpperLower.Name = "cmdUpperLower"
		Me.cmdUpperLower.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUpperLower.Size = New System.Drawing.Size(73, 22)
		Me.cmdUpperLower.TabIndex = 11
		Me.cmdUpperLower.Text = "小⇔大文字"
		Me.cmdUpperLower.UseVisualStyleBackColor = False
		'
		'cmdUndo
		'
		Me.cmdUndo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdUndo.BackColor = System.Drawing.Color.Lavender
		Me.cmdUndo.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUndo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUndo.Location = New System.Drawing.Point(440, 293)
		Me.cmdUndo.Name = "cmdUndo"
		Me.cmdUndo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUndo.Size = New System.Drawing.Size(65, 22)
		Me.cmdUndo.TabIndex = 4
		Me.cmdUndo.Text = "UNDO"
		Me.cmdUndo.UseVisualStyleBackColor = False
		'
		'cmdKansuuji
		'
		Me.cmdKansuuji.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdKansuuji.BackColor = System.Drawing.Color.White
		Me.cmdKansuuji.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdKansuuji.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdKansuuji.Location = New System.Drawing.Point(48, 237)
		Me.cmdKansuuji.Name = "cmdKansuuji"
		Me.cmdKansuuji.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdKansuuji.Size = New System.Drawing.Size(73, 22)
		Me.cmdKansuuji.TabIndex = 21
		Me.cmdKansuuji.Text = "漢数字変換"
		Me.cmdKansuuji.UseVisualStyleBackColor = False
		'
		'cmdZenHanSpace
		'
		Me.cmdZenHanSpace.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdZenHanSpace.BackColor = System.Drawing.Color.White
		Me.cmdZenHanSpace.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdZenHanSpace.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdZenHanSpace.Location = New System.Drawing.Point(48, 165)
		Me.cmdZenHanSpace.Name = "cmdZenHanSpace"
		Me.cmdZenHanSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdZenHanSpace.Size = New System.Drawing.Size(73, 22)
		Me.cmdZenHanSpace.TabIndex = 15
		Me.cmdZenHanSpace.Text = "全半角分離"
		Me.cmdZenHanSpace.UseVisualStyleBackColor = False
		'
		'cmdSetClip
		'
		Me.cmdSetClip.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetClip.BackColor = System.Drawing.Color.White
		Me.cmdSetClip.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetClip.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetClip.Location = New System.Drawing.Point(352, 317)
		Me.cmdSetClip.Name = "cmdSetClip"
		Me.cmdSetClip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetClip.Size = New System.Drawing.Size(81, 38)
		Me.cmdSetClip.TabIndex = 2
		Me.cmdSetClip.Text = "クリップボードへの書込み"
		Me.cmdSetClip.UseVisualStyleBackColor = False
		'
		'cmmGetNewClip
		'
		Me.cmmGetNewClip.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmmGetNewClip.BackColor = System.Drawing.Color.White
		Me.cmmGetNewClip.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmmGetNewClip.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmmGetNewClip.Location = New System.Drawing.Point(264, 317)
		Me.cmmGetNewClip.Name = "cmmGetNewClip"
		Me.cmmGetNewClip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmmGetNewClip.Size = New System.Drawing.Size(81, 38)
		Me.cmmGetNewClip.TabIndex = 3
		Me.cmmGetNewClip.Text = "クリップボードからの読込み"
		Me.cmmGetNewClip.UseVisualStyleBackColor = False
		'
		'cmdDelString
		'
		Me.cmdDelString.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdDelString.BackColor = System.Drawing.Color.White
		Me.cmdDelString.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDelString.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDelString.Location = New System.Drawing.Point(432, 165)
		Me.cmdDelString.Name = "cmdDelString"
		Me.cmdDelString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDelString.Size = New System.Drawing.Size(73, 22)
		Me.cmdDelString.TabIndex = 70
		Me.cmdDelString.Text = "文字列削除"
		Me.cmdDelString.UseVisualStyleBackColor = False
		'
		'cmdInsString
		'
		Me.cmdInsString.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdInsString.BackColor = System.Drawing.Color.White
		Me.cmdInsString.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdInsString.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdInsString.Location = New System.Drawing.Point(432, 141)
		Me.cmdInsString.Name = "cmdInsString"
		Me.cmdInsString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdInsString.Size = New System.Drawing.Size(73, 22)
		Me.cmdInsString.TabIndex = 68
		Me.cmdInsString.Text = "文字列挿入"
		Me.cmdInsString.UseVisualStyleBackColor = False
		'
		'cmdReplaceString
		'
		Me.cmdReplaceString.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdReplaceString.BackColor = System.Drawing.Color.White
		Me.cmdReplaceString.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReplaceString.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReplaceString.Location = New System.Drawing.Point(432, 93)
		Me.cmdReplaceString.Name = "cmdReplaceString"
		Me.cmdReplaceString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReplaceString.Size = New System.Drawing.Size(73, 22)
		Me.cmdReplaceString.TabIndex = 64
		Me.cmdReplaceString.Text = "文字列置換"
		Me.cmdReplaceString.UseVisualStyleBackColor = False
		'
		'cmdCancel
		'
		Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdCancel.BackColor = System.Drawing.Color.Lavender
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Location = New System.Drawing.Point(368, 293)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(65, 22)
		Me.cmdCancel.TabIndex = 5
		Me.cmdCancel.Text = "CANCEL"
		Me.cmdCancel.UseVisualStyleBackColor = False
		'
		'cmdSetEnd
		'
		Me.cmdSetEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetEnd.BackColor = System.Drawing.Color.White
		Me.cmdSetEnd.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetEnd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetEnd.Location = New System.Drawing.Point(440, 317)
		Me.cmdSetEnd.Name = "cmdSetEnd"
		Me.cmdSetEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetEnd.Size = New System.Drawing.Size(65, 38)
		Me.cmdSetEnd.TabIndex = 0
		Me.cmdSetEnd.Text = "終了"
		Me.cmdSetEnd.UseVisualStyleBackColor = False
		'
		'cmdNECgaiji
		'
		Me.cmdNECgaiji.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdNECgaiji.BackColor = System.Drawing.Color.White
		Me.cmdNECgaiji.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNECgaiji.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNECgaiji.Location = New System.Drawing.Point(136, 309)
		Me.cmdNECgaiji.Name = "cmdNECgaiji"
		Me.cmdNECgaiji.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNECgaiji.Size = New System.Drawing.Size(113, 22)
		Me.cmdNECgaiji.TabIndex = 45
		Me.cmdNECgaiji.Text = "NEC特殊文字置換"
		Me.cmdNECgaiji.UseVisualStyleBackColor = False
		'
		'cmdSplitLine
		'
		Me.cmdSplitLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSplitLine.BackColor = System.Drawing.Color.White
		Me.cmdSplitLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSplitLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSplitLine.Location = New System.Drawing.Point(304, 93)
		Me.cmdSplitLine.Name = "cmdSplitLine"
		Me.cmdSplitLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSplitLine.Size = New System.Drawing.Size(73, 22)
		Me.cmdSplitLine.TabIndex = 48
		Me.cmdSplitLine.TabStop = False
		Me.cmdSplitLine.Text = "行分割"
		Me.cmdSplitLine.UseVisualStyleBackColor = False
		'
		'cmdJoinLine
		'
		Me.cmdJoinLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdJoinLine.BackColor = System.Drawing.Color.White
		Me.cmdJoinLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdJoinLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdJoinLine.Location = New System.Drawing.Point(304, 117)
		Me.cmdJoinLine.Name = "cmdJoinLine"
		Me.cmdJoinLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdJoinLine.Size = New System.Drawing.Size(73, 22)
		Me.cmdJoinLine.TabIndex = 50
		Me.cmdJoinLine.Text = "行連結"
		Me.cmdJoinLine.UseVisualStyleBackColor = False
		'
		'cmdSetDelChr
		'
		Me.cmdSetDelChr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetDelChr.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetDelChr.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetDelChr.ForeColor = System.Drawing.Color.White
		Me.cmdSetDelChr.Location = New System.Drawing.Point(136, 117)
		Me.cmdSetDelChr.Name = "cmdSetDelChr"
		Me.cmdSetDelChr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetDelChr.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetDelChr.TabIndex = 31
		Me.cmdSetDelChr.Text = "設定"
		Me.cmdSetDelChr.UseVisualStyleBackColor = False
		'
		'cmdSetInsChr
		'
		Me.cmdSetInsChr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetInsChr.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetInsChr.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetInsChr.ForeColor = System.Drawing.Color.White
		Me.cmdSetInsChr.Location = New System.Drawing.Point(136, 93)
		Me.cmdSetInsChr.Name = "cmdSetInsChr"
		Me.cmdSetInsChr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetInsChr.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetInsChr.TabIndex = 29
		Me.cmdSetInsChr.Text = "設定"
		Me.cmdSetInsChr.UseVisualStyleBackColor = False
		'
		'cmdSetQKanji
		'
		Me.cmdSetQKanji.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetQKanji.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetQKanji.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetQKanji.ForeColor = System.Drawing.Color.White
		Me.cmdSetQKanji.Location = New System.Drawing.Point(8, 189)
		Me.cmdSetQKanji.Name = "cmdSetQKanji"
		Me.cmdSetQKanji.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetQKanji.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetQKanji.TabIndex = 16
		Me.cmdSetQKanji.Text = "設定"
		Me.cmdSetQKanji.UseVisualStyleBackColor = False
		'
		'cmdSetSelectChr
		'
		Me.cmdSetSelectChr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetSelectChr.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetSelectChr.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetSelectChr.ForeColor = System.Drawing.Color.White
		Me.cmdSetSelectChr.Location = New System.Drawing.Point(264, 237)
		Me.cmdSetSelectChr.Name = "cmdSetSelectChr"
		Me.cmdSetSelectChr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetSelectChr.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetSelectChr.TabIndex = 41
		Me.cmdSetSelectChr.Text = "設定"
		Me.cmdSetSelectChr.UseVisualStyleBackColor = False
		'
		'cmdSetIndent
		'
		Me.cmdSetIndent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetIndent.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetIndent.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetIndent.ForeColor = System.Drawing.Color.White
		Me.cmdSetIndent.Location = New System.Drawing.Point(392, 261)
		Me.cmdSetIndent.Name = "cmdSetIndent"
		Me.cmdSetIndent.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetIndent.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetIndent.TabIndex = 77
		Me.cmdSetIndent.Text = "設定"
		Me.cmdSetIndent.UseVisualStyleBackColor = False
		'
		'cmdSetDupString
		'
		Me.cmdSetDupString.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetDupString.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetDupString.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetDupString.ForeColor = System.Drawing.Color.White
		Me.cmdSetDupString.Location = New System.Drawing.Point(136, 213)
		Me.cmdSetDupString.Name = "cmdSetDupString"
		Me.cmdSetDupString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetDupString.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetDupString.TabIndex = 39
		Me.cmdSetDupString.Text = "設定"
		Me.cmdSetDupString.UseVisualStyleBackColor = False
		'
		'cmdSetEqualLineLength
		'
		Me.cmdSetEqualLineLength.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetEqualLineLength.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetEqualLineLength.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetEqualLineLength.ForeColor = System.Drawing.Color.White
		Me.cmdSetEqualLineLength.Location = New System.Drawing.Point(392, 237)
		Me.cmdSetEqualLineLength.Name = "cmdSetEqualLineLength"
		Me.cmdSetEqualLineLength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetEqualLineLength.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetEqualLineLength.TabIndex = 59
		Me.cmdSetEqualLineLength.Text = "設定"
		Me.cmdSetEqualLineLength.UseVisualStyleBackColor = False
		'
		'cmdSetDelLine
		'
		Me.cmdSetDelLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetDelLine.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetDelLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetDelLine.ForeColor = System.Drawing.Color.White
		Me.cmdSetDelLine.Location = New System.Drawing.Point(136, 165)
		Me.cmdSetDelLine.Name = "cmdSetDelLine"
		Me.cmdSetDelLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetDelLine.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetDelLine.TabIndex = 35
		Me.cmdSetDelLine.Text = "設定"
		Me.cmdSetDelLine.UseVisualStyleBackColor = False
		'
		'cmdSetMergeLine
		'
		Me.cmdSetMergeLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetMergeLine.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetMergeLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetMergeLine.ForeColor = System.Drawing.Color.White
		Me.cmdSetMergeLine.Location = New System.Drawing.Point(264, 165)
		Me.cmdSetMergeLine.Name = "cmdSetMergeLine"
		Me.cmdSetMergeLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetMergeLine.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetMergeLine.TabIndex = 53
		Me.cmdSetMergeLine.Text = "設定"
		Me.cmdSetMergeLine.UseVisualStyleBackColor = False
		'
		'cmdSetReplaceString
		'
		Me.cmdSetReplaceString.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetReplaceString.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetReplaceString.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetReplaceString.ForeColor = System.Drawing.Color.White
		Me.cmdSetReplaceString.Location = New System.Drawing.Point(392, 93)
		Me.cmdSetReplaceString.Name = "cmdSetReplaceString"
		Me.cmdSetReplaceString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetReplaceString.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetReplaceString.TabIndex = 63
		Me.cmdSetReplaceString.Text = "設定"
		Me.cmdSetReplaceString.UseVisualStyleBackColor = False
		'
		'cmdSetInsString
		'
		Me.cmdSetInsString.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetInsString.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetInsString.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetInsString.ForeColor = System.Drawing.Color.White
		Me.cmdSetInsString.Location = New System.Drawing.Point(392, 141)
		Me.cmdSetInsString.Name = "cmdSetInsString"
		Me.cmdSetInsString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetInsString.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetInsString.TabIndex = 67
		Me.cmdSetInsString.Text = "設定"
		Me.cmdSetInsString.UseVisualStyleBackColor = False
		'
		'cmdSetDelString
		'
		Me.cmdSetDelString.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetDelString.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetDelString.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetDelString.ForeColor = System.Drawing.Color.White
		Me.cmdSetDelString.Location = New System.Drawing.Point(392, 165)
		Me.cmdSetDelString.Name = "cmdSetDelString"
		Me.cmdSetDelString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetDelString.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetDelString.TabIndex = 69
		Me.cmdSetDelString.Text = "設定"
		Me.cmdSetDelString.UseVisualStyleBackColor = False
		'
		'cmdSetSelectLine
		'
		Me.cmdSetSelectLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetSelectLine.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetSelectLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetSelectLine.ForeColor = System.Drawing.Color.White
		Me.cmdSetSelectLine.Location = New System.Drawing.Point(264, 141)
		Me.cmdSetSelectLine.Name = "cmdSetSelectLine"
		Me.cmdSetSelectLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetSelectLine.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetSelectLine.TabIndex = 51
		Me.cmdSetSelectLine.Text = "設定"
		Me.cmdSetSelectLine.UseVisualStyleBackColor = False
		'
		'cmdSetSort
		'
		Me.cmdSetSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetSort.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetSort.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetSort.ForeColor = System.Drawing.Color.White
		Me.cmdSetSort.Location = New System.Drawing.Point(264, 189)
		Me.cmdSetSort.Name = "cmdSetSort"
		Me.cmdSetSort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetSort.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetSort.TabIndex = 55
		Me.cmdSetSort.Text = "設定"
		Me.cmdSetSort.UseVisualStyleBackColor = False
		'
		'cmdSetInsertLine
		'
		Me.cmdSetInsertLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetInsertLine.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetInsertLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetInsertLine.ForeColor = System.Drawing.Color.White
		Me.cmdSetInsertLine.Location = New System.Drawing.Point(136, 141)
		Me.cmdSetInsertLine.Name = "cmdSetInsertLine"
		Me.cmdSetInsertLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetInsertLine.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetInsertLine.TabIndex = 33
		Me.cmdSetInsertLine.Text = "設定"
		Me.cmdSetInsertLine.UseVisualStyleBackColor = False
		'
		'cmdSetDupNum
		'
		Me.cmdSetDupNum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetDupNum.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetDupNum.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetDupNum.ForeColor = System.Drawing.Color.White
		Me.cmdSetDupNum.Location = New System.Drawing.Point(136, 189)
		Me.cmdSetDupNum.Name = "cmdSetDupNum"
		Me.cmdSetDupNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetDupNum.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetDupNum.TabIndex = 37
		Me.cmdSetDupNum.Text = "設定"
		Me.cmdSetDupNum.UseVisualStyleBackColor = False
		'
		'cmdSetDelNum
		'
		Me.cmdSetDelNum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetDelNum.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetDelNum.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetDelNum.ForeColor = System.Drawing.Color.White
		Me.cmdSetDelNum.Location = New System.Drawing.Point(392, 213)
		Me.cmdSetDelNum.Name = "cmdSetDelNum"
		Me.cmdSetDelNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetDelNum.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetDelNum.TabIndex = 75
		Me.cmdSetDelNum.Text = "設定"
		Me.cmdSetDelNum.UseVisualStyleBackColor = False
		'
		'cmdSelectZenkakuHankaku
		'
		Me.cmdSelectZenkakuHankaku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSelectZenkakuHankaku.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSelectZenkakuHankaku.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSelectZenkakuHankaku.ForeColor = System.Drawing.Color.White
		Me.cmdSelectZenkakuHankaku.Location = New System.Drawing.Point(8, 141)
		Me.cmdSelectZenkakuHankaku.Name = "cmdSelectZenkakuHankaku"
		Me.cmdSelectZenkakuHankaku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSelectZenkakuHankaku.Size = New System.Drawing.Size(41, 22)
		Me.cmdSelectZenkakuHankaku.TabIndex = 12
		Me.cmdSelectZenkakuHankaku.Text = "設定"
		Me.cmdSelectZenkakuHankaku.UseVisualStyleBackColor = False
		'
		'cmdSelectRomaji
		'
		Me.cmdSelectRomaji.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSelectRomaji.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSelectRomaji.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSelectRomaji.ForeColor = System.Drawing.Color.White
		Me.cmdSelectRomaji.Location = New System.Drawing.Point(8, 213)
		Me.cmdSelectRomaji.Name = "cmdSelectRomaji"
		Me.cmdSelectRomaji.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSelectRomaji.Size = New System.Drawing.Size(41, 22)
		Me.cmdSelectRomaji.TabIndex = 18
		Me.cmdSelectRomaji.Text = "設定"
		Me.cmdSelectRomaji.UseVisualStyleBackColor = False
		'
		'cmdSelectKana
		'
		Me.cmdSelectKana.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSelectKana.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSelectKana.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSelectKana.ForeColor = System.Drawing.Color.White
		Me.cmdSelectKana.Location = New System.Drawing.Point(8, 93)
		Me.cmdSelectKana.Name = "cmdSelectKana"
		Me.cmdSelectKana.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSelectKana.Size = New System.Drawing.Size(41, 22)
		Me.cmdSelectKana.TabIndex = 8
		Me.cmdSelectKana.Text = "設定"
		Me.cmdSelectKana.UseVisualStyleBackColor = False
		'
		'cmdSelectRemoveSpace
		'
		Me.cmdSelectRemoveSpace.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSelectRemoveSpace.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSelectRemoveSpace.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSelectRemoveSpace.ForeColor = System.Drawing.Color.White
		Me.cmdSelectRemoveSpace.Location = New System.Drawing.Point(392, 189)
		Me.cmdSelectRemoveSpace.Name = "cmdSelectRemoveSpace"
		Me.cmdSelectRemoveSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSelectRemoveSpace.Size = New System.Drawing.Size(41, 22)
		Me.cmdSelectRemoveSpace.TabIndex = 73
		Me.cmdSelectRemoveSpace.Text = "設定"
		Me.cmdSelectRemoveSpace.UseVisualStyleBackColor = False
		'
		'cmdSelectUpperLower
		'
		Me.cmdSelectUpperLower.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSelectUpperLower.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSelectUpperLower.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSelectUpperLower.ForeColor = System.Drawing.Color.White
		Me.cmdSelectUpperLower.Location = New System.Drawing.Point(8, 117)
		Me.cmdSelectUpperLower.Name = "cmdSelectUpperLower"
		Me.cmdSelectUpperLower.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSelectUpperLower.Size = New System.Drawing.Size(41, 22)
		Me.cmdSelectUpperLower.TabIndex = 10
		Me.cmdSelectUpperLower.Text = "設定"
		Me.cmdSelectUpperLower.UseVisualStyleBackColor = False
		'
		'cmdSetSplit
		'
		Me.cmdSetSplit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetSplit.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetSplit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetSplit.ForeColor = System.Drawing.Color.White
		Me.cmdSetSplit.Location = New System.Drawing.Point(264, 93)
		Me.cmdSetSplit.Name = "cmdSetSplit"
		Me.cmdSetSplit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetSplit.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetSplit.TabIndex = 47
		Me.cmdSetSplit.Text = "設定"
		Me.cmdSetSplit.UseVisualStyleBackColor = False
		'
		'cmdSetTAB
		'
		Me.cmdSetTAB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetTAB.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetTAB.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetTAB.ForeColor = System.Drawing.Color.White
		Me.cmdSetTAB.Location = New System.Drawing.Point(8, 261)
		Me.cmdSetTAB.Name = "cmdSetTAB"
		Me.cmdSetTAB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetTAB.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetTAB.TabIndex = 22
		Me.cmdSetTAB.Text = "設定"
		Me.cmdSetTAB.UseVisualStyleBackColor = False
		'
		'cmdSetAddNumber
		'
		Me.cmdSetAddNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetAddNumber.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetAddNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetAddNumber.ForeColor = System.Drawing.Color.White
		Me.cmdSetAddNumber.Location = New System.Drawing.Point(8, 285)
		Me.cmdSetAddNumber.Name = "cmdSetAddNumber"
		Me.cmdSetAddNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetAddNumber.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetAddNumber.TabIndex = 24
		Me.cmdSetAddNumber.Text = "設定"
		Me.cmdSetAddNumber.UseVisualStyleBackColor = False
		'
		'cmdSetUniqueDelimit
		'
		Me.cmdSetUniqueDelimit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetUniqueDelimit.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetUniqueDelimit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetUniqueDelimit.ForeColor = System.Drawing.Color.White
		Me.cmdSetUniqueDelimit.Location = New System.Drawing.Point(264, 213)
		Me.cmdSetUniqueDelimit.Name = "cmdSetUniqueDelimit"
		Me.cmdSetUniqueDelimit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetUniqueDelimit.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetUniqueDelimit.TabIndex = 57
		Me.cmdSetUniqueDelimit.Text = "設定"
		Me.cmdSetUniqueDelimit.UseVisualStyleBackColor = False
		'
		'cmdSetKansuuji
		'
		Me.cmdSetKansuuji.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetKansuuji.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetKansuuji.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetKansuuji.ForeColor = System.Drawing.Color.White
		Me.cmdSetKansuuji.Location = New System.Drawing.Point(8, 237)
		Me.cmdSetKansuuji.Name = "cmdSetKansuuji"
		Me.cmdSetKansuuji.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetKansuuji.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetKansuuji.TabIndex = 20
		Me.cmdSetKansuuji.Text = "設定"
		Me.cmdSetKansuuji.UseVisualStyleBackColor = False
		'
		'cmdSetDanraku
		'
		Me.cmdSetDanraku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetDanraku.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetDanraku.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetDanraku.ForeColor = System.Drawing.Color.White
		Me.cmdSetDanraku.Location = New System.Drawing.Point(264, 117)
		Me.cmdSetDanraku.Name = "cmdSetDanraku"
		Me.cmdSetDanraku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetDanraku.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetDanraku.TabIndex = 49
		Me.cmdSetDanraku.Text = "設定"
		Me.cmdSetDanraku.UseVisualStyleBackColor = False
		'
		'cmdSetSpaceChrs
		'
		Me.cmdSetSpaceChrs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetSpaceChrs.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetSpaceChrs.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetSpaceChrs.ForeColor = System.Drawing.Color.White
		Me.cmdSetSpaceChrs.Location = New System.Drawing.Point(8, 165)
		Me.cmdSetSpaceChrs.Name = "cmdSetSpaceChrs"
		Me.cmdSetSpaceChrs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetSpaceChrs.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetSpaceChrs.TabIndex = 14
		Me.cmdSetSpaceChrs.Text = "設定"
		Me.cmdSetSpaceChrs.UseVisualStyleBackColor = False
		'
		'txtEdit
		'
		Me.txtEdit.AcceptsReturn = True
		Me.txtEdit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtEdit.BackColor = System.Drawing.SystemColors.Window
		Me.txtEdit.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtEdit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtEdit.Location = New System.Drawing.Point(2, 27)
		Me.txtEdit.MaxLength = 0
		Me.txtEdit.Multiline = True
		Me.txtEdit.Name = "txtEdit"
		Me.txtEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtEdit.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtEdit.Size = New System.Drawing.Size(510, 60)
		Me.txtEdit.TabIndex = 1
		'
		'Shape3
		'
		Me.Shape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Shape3.Location = New System.Drawing.Point(192, 56)
		Me.Shape3.Name = "Shape3"
		Me.Shape3.Size = New System.Drawing.Size(17, 25)
		Me.Shape3.TabIndex = 71
		'
		'Shape1
		'
		Me.Shape1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Shape1.BackColor = System.Drawing.Color.Lavender
		Me.Shape1.Location = New System.Drawing.Point(259, 287)
		Me.Shape1.Name = "Shape1"
		Me.Shape1.Size = New System.Drawing.Size(248, 72)
		Me.Shape1.TabIndex = 72
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.クリップボードの内容と行数の表示ToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(514, 26)
		Me.MenuStrip1.TabIndex = 73
		Me.MenuStrip1.Text = "MenuStrip1"
		'
		'ファイルFToolStripMenuItem
		'
		Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveUser1, Me.mnuLoadUser1, Me.ToolStripSeparator1, Me.mnuInitialize})
		Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
		Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(85, 22)
		Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
		'
		'mnuSaveUser1
		'
		Me.mnuSaveUser1.Name = "mnuSaveUser1"
		Me.mnuSaveUser1.Size = New System.Drawing.Size(262, 22)
		Me.mnuSaveUser1.Text = "ユーザ設定ファイルに保存する(&S)"
		'
		'mnuLoadUser1
		'
		Me.mnuLoadUser1.Name = "mnuLoadUser1"
		Me.mnuLoadUser1.Size = New System.Drawing.Size(262, 22)
		Me.mnuLoadUser1.Text = "ユーザ設定ファイルを読み込む(&L)"
		'
		'ToolStripSeparator1
		'
		Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
		Me.ToolStripSeparator1.Size = New System.Drawing.Size(259, 6)
		'
		'mnuInitialize
		'
		Me.mnuInitialize.Name = "mnuInitialize"
		Me.mnuInitialize.Size = New System.Drawing.Size(262, 22)
		Me.mnuInitialize.Text = "設定を初期化する(&I)"
		'
		'クリップボードの内容と行数の表示ToolStripMenuItem
		'
		Me.クリップボードの内容と行数の表示ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.起動時自動読み込みの設定RToolStripMenuItem, Me.ToolStripSeparator3, Me.mnuCBText, Me.mnuShowHistory, Me.ToolStripSeparator2, Me.今回使用したボタンの色NToolStripMenuItem, Me.前回使用したボタンの色BToolStripMenuItem})
		Me.クリップボードの内容と行数の表示ToolStripMenuItem.Name = "クリップボードの内容と行数の表示ToolStripMenuItem"
		Me.クリップボードの内容と行数の表示ToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
		Me.クリップボードの内容と行数の表示ToolStripMenuItem.Text = "オプション(&O)"
		'
		'起動時自動読み込みの設定RToolStripMenuItem
		'
		Me.起動時自動読み込みの設定RToolStripMenuItem.Name = "起動時自動読み込みの設定RToolStripMenuItem"
		Me.起動時自動読み込みの設定RToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
		Me.起動時自動読み込みの設定RToolStripMenuItem.Text = "起動時自動読み込みの設定(&R)"
		'
		'ToolStripSeparator3
		'
		Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
		Me.ToolStripSeparator3.Size = New System.Drawing.Size(283, 6)
		'
		'mnuCBText
		'
		Me.mnuCBText.Name = "mnuCBText"
		Me.mnuCBText.Size = New System.Drawing.Size(286, 22)
		Me.mnuCBText.Text = "クリップボードの内容と行数の表示(&C)"
		'
		'mnuShowHistory
		'
		Me.mnuShowHistory.Name = "mnuShowHistory"
		Me.mnuShowHistory.Size = New System.Drawing.Size(286, 22)
		Me.mnuShowHistory.Text = "最後の行選別の記録表示(&S)"
		'
		'ToolStripSeparator2
		'
		Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
		Me.ToolStripSeparator2.Size = New System.Drawing.Size(283, 6)
		'
		'今回使用したボタンの色NToolStripMenuItem
		'
		Me.今回使用したボタンの色NToolStripMenuItem.Name = "今回使用したボタンの色NToolStripMenuItem"
		Me.今回使用したボタンの色NToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
		Me.今回使用したボタンの色NToolStripMenuItem.Text = "今回使用したボタンの色(&N)"
		'
		'前回使用したボタンの色BToolStripMenuItem
		'
		Me.前回使用したボタンの色BToolStripMenuItem.Name = "前回使用したボタンの色BToolStripMenuItem"
		Me.前回使用したボタンの色BToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
		Me.前回使用したボタンの色BToolStripMenuItem.Text = "前回使用したボタンの色(&B)"
		'
		'ヘルプHToolStripMenuItem
		'
		Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelp, Me.mnuVersion})
		Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
		Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(75, 22)
		Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
		'
		'mnuHelp
		'
		Me.mnuHelp.Name = "mnuHelp"
		Me.mnuHelp.Size = New System.Drawing.Size(178, 22)
		Me.mnuHelp.Text = "ヘルプ(&H)"
		'
		'mnuVersion
		'
		Me.mnuVersion.Name = "mnuVersion"
		Me.mnuVersion.Size = New System.Drawing.Size(178, 22)
		Me.mnuVersion.Text = "バージョン情報(&V)"
		'
		'cmdMultiReplace
		'
		Me.cmdMultiReplace.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdMultiReplace.BackColor = System.Drawing.Color.White
		Me.cmdMultiReplace.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMultiReplace.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMultiReplace.Location = New System.Drawing.Point(432, 117)
		Me.cmdMultiReplace.Name = "cmdMultiReplace"
		Me.cmdMultiReplace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMultiReplace.Size = New System.Drawing.Size(73, 22)
		Me.cmdMultiReplace.TabIndex = 79
		Me.cmdMultiReplace.Text = "一括置換"
		Me.cmdMultiReplace.UseVisualStyleBackColor = False
		'
		'cmdDelKakko
		'
		Me.cmdDelKakko.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdDelKakko.BackColor = System.Drawing.Color.White
		Me.cmdDelKakko.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDelKakko.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDelKakko.Location = New System.Drawing.Point(176, 237)
		Me.cmdDelKakko.Name = "cmdDelKakko"
		Me.cmdDelKakko.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDelKakko.Size = New System.Drawing.Size(73, 22)
		Me.cmdDelKakko.TabIndex = 80
		Me.cmdDelKakko.Text = "区間削除"
		Me.cmdDelKakko.UseVisualStyleBackColor = False
		'
		'cmdWakukakoi
		'
		Me.cmdWakukakoi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdWakukakoi.BackColor = System.Drawing.Color.White
		Me.cmdWakukakoi.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdWakukakoi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdWakukakoi.Location = New System.Drawing.Point(304, 261)
		Me.cmdWakukakoi.Name = "cmdWakukakoi"
		Me.cmdWakukakoi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdWakukakoi.Size = New System.Drawing.Size(73, 22)
		Me.cmdWakukakoi.TabIndex = 81
		Me.cmdWakukakoi.Text = "枠囲い"
		Me.cmdWakukakoi.UseVisualStyleBackColor = False
		'
		'cmdRuby
		'
		Me.cmdRuby.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdRuby.BackColor = System.Drawing.Color.White
		Me.cmdRuby.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRuby.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRuby.Location = New System.Drawing.Point(48, 309)
		Me.cmdRuby.Name = "cmdRuby"
		Me.cmdRuby.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRuby.Size = New System.Drawing.Size(73, 22)
		Me.cmdRuby.TabIndex = 82
		Me.cmdRuby.Text = "ルビ変換"
		Me.cmdRuby.UseVisualStyleBackColor = False
		'
		'cmdSetRuby
		'
		Me.cmdSetRuby.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetRuby.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetRuby.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetRuby.ForeColor = System.Drawing.Color.White
		Me.cmdSetRuby.Location = New System.Drawing.Point(8, 309)
		Me.cmdSetRuby.Name = "cmdSetRuby"
		Me.cmdSetRuby.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetRuby.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetRuby.TabIndex = 83
		Me.cmdSetRuby.Text = "設定"
		Me.cmdSetRuby.UseVisualStyleBackColor = False
		'
		'cmdSetWakukakoi
		'
		Me.cmdSetWakukakoi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetWakukakoi.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetWakukakoi.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetWakukakoi.ForeColor = System.Drawing.Color.White
		Me.cmdSetWakukakoi.Location = New System.Drawing.Point(264, 261)
		Me.cmdSetWakukakoi.Name = "cmdSetWakukakoi"
		Me.cmdSetWakukakoi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetWakukakoi.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetWakukakoi.TabIndex = 84
		Me.cmdSetWakukakoi.Text = "設定"
		Me.cmdSetWakukakoi.UseVisualStyleBackColor = False
		'
		'cmdSetMultiReplace
		'
		Me.cmdSetMultiReplace.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetMultiReplace.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetMultiReplace.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetMultiReplace.ForeColor = System.Drawing.Color.White
		Me.cmdSetMultiReplace.Location = New System.Drawing.Point(392, 117)
		Me.cmdSetMultiReplace.Name = "cmdSetMultiReplace"
		Me.cmdSetMultiReplace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetMultiReplace.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetMultiReplace.TabIndex = 85
		Me.cmdSetMultiReplace.Text = "設定"
		Me.cmdSetMultiReplace.UseVisualStyleBackColor = False
		'
		'cmdSetDelKakko
		'
		Me.cmdSetDelKakko.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSetDelKakko.BackColor = System.Drawing.Color.DarkGray
		Me.cmdSetDelKakko.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetDelKakko.ForeColor = System.Drawing.Color.White
		Me.cmdSetDelKakko.Location = New System.Drawing.Point(136, 237)
		Me.cmdSetDelKakko.Name = "cmdSetDelKakko"
		Me.cmdSetDelKakko.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetDelKakko.Size = New System.Drawing.Size(41, 22)
		Me.cmdSetDelKakko.TabIndex = 86
		Me.cmdSetDelKakko.Text = "設定"
		Me.cmdSetDelKakko.UseVisualStyleBackColor = False
		'
		'OpenFileDialog1
		'
		Me.OpenFileDialog1.FileName = "OpenFileDialog1"
		'
		'main_Renamed
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(514, 362)
		Me.Controls.Add(Me.cmdSetDelKakko)
		Me.Controls.Add(Me.cmdSetMultiReplace)
		Me.Controls.Add(Me.cmdSetWakukakoi)
		Me.Controls.Add(Me.cmdSetRuby)
		Me.Controls.Add(Me.cmdRuby)
		Me.Controls.Add(Me.cmdWakukakoi)
		Me.Controls.Add(Me.cmdDelKakko)
		Me.Controls.Add(Me.cmdMultiReplace)
		Me.Controls.Add(Me.cmdSetDelChr)
		Me.Controls.Add(Me.cmdDelChr)
		Me.Controls.Add(Me.cmdSetInsChr)
		Me.Controls.Add(Me.cmdInsChr)
		Me.Controls.Add(Me.cmdSetQKanji)
		Me.Controls.Add(Me.cmdQKanji)
		Me.Controls.Add(Me.cmdSetSelectChr)
		Me.Controls.Add(Me.cmdSelectChr)
		Me.Controls.Add(Me.cmdSetIndent)
		Me.Controls.Add(Me.cmdSetDupString)
		Me.Controls.Add(Me.cmdDupString)
		Me.Controls.Add(Me.cmdSetEqualLineLength)
		Me.Controls.Add(Me.cmdEqualLineLength)
		Me.Controls.Add(Me.cmdIndent)
		Me.Controls.Add(Me.cmdSetDelLine)
		Me.Controls.Add(Me.cmdDelLine)
		Me.Controls.Add(Me.cmdSetMergeLine)
		Me.Controls.Add(Me.cmdMergeLine)
		Me.Controls.Add(Me.cmdSetReplaceString)
		Me.Controls.Add(Me.cmdSetInsString)
		Me.Controls.Add(Me.cmdSetDelString)
		Me.Controls.Add(Me.cmdSetSelectLine)
		Me.Controls.Add(Me.cmdSetSort)
		Me.Controls.Add(Me.cmdCountLine)
		Me.Controls.Add(Me.cmdSetInsertLine)
		Me.Controls.Add(Me.cmdInsertLine)
		Me.Controls.Add(Me.cmdSetDupNum)
		Me.Controls.Add(Me.cmdSetDelNum)
		Me.Controls.Add(Me.cmdSelectZenkakuHankaku)
		Me.Controls.Add(Me.cmdZenkakuHankaku)
		Me.Controls.Add(Me.cmdSelectRomaji)
		Me.Controls.Add(Me.cmdRomaji)
		Me.Controls.Add(Me.cmdSelectKana)
		Me.Controls.Add(Me.cmdKana)
		Me.Controls.Add(Me.cmdSelectRemoveSpace)
		Me.Controls.Add(Me.cmdRemoveSpace)
		Me.Controls.Add(Me.cmdSelectUpperLower)
		Me.Controls.Add(Me.cmdFix)
		Me.Controls.Add(Me.cmdClear)
		Me.Controls.Add(Me.cmdSetSplit)
		Me.Controls.Add(Me.cmdDupLine)
		Me.Controls.Add(Me.cmdSetTAB)
		Me.Controls.Add(Me.cmdTABConvert)
		Me.Controls.Add(Me.cmdSetAddNumber)
		Me.Controls.Add(Me.cmdAddNumber)
		Me.Controls.Add(Me.cmdDelNulLine)
		Me.Controls.Add(Me.cmdSetUniqueDelimit)
		Me.Controls.Add(Me.cmdHTML)
		Me.Controls.Add(Me.cmdSelectLine)
		Me.Controls.Add(Me.cmdUnique)
		Me.Controls.Add(Me.cmdReverse)
		Me.Controls.Add(Me.cmdSort)
		Me.Controls.Add(Me.cmdGyoujunHanten)
		Me.Controls.Add(Me.cmdUpperLower)
		Me.Controls.Add(Me.cmdSetKansuuji)
		Me.Controls.Add(Me.cmdSetDanraku)
		Me.Controls.Add(Me.cmdSetSpaceChrs)
		Me.Controls.Add(Me.cmdUndo)
		Me.Controls.Add(Me.cmdKansuuji)
		Me.Controls.Add(Me.cmdZenHanSpace)
		Me.Controls.Add(Me.cmdSetClip)
		Me.Controls.Add(Me.cmmGetNewClip)
		Me.Controls.Add(Me.cmdDelString)
		Me.Controls.Add(Me.cmdInsString)
		Me.Controls.Add(Me.cmdReplaceString)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.cmdSetEnd)
		Me.Controls.Add(Me.cmdNECgaiji)
		Me.Controls.Add(Me.cmdSplitLine)
		Me.Controls.Add(Me.txtEdit)
		Me.Controls.Add(Me.cmdJoinLine)
		Me.Controls.Add(Me.Shape3)
		Me.Controls.Add(Me.Shape1)
		Me.Controls.Add(Me.MenuStrip1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(12, 68)
		Me.MaximizeBox = False
		Me.MinimumSize = New System.Drawing.Size(530, 400)
		Me.Name = "main_Renamed"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "CLIPFAN ver3.30"
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class

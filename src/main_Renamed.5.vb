' Handlers for the form's line-reshaping commands: equal line width, indentation, inserting a
' string every N characters, inserting lines every N lines, and hiragana/katakana conversion, plus
' committing the current text. Each handler reads the edit box when editEnable is 1 and
' clipBoardText otherwise. It shows a busy title, hides its option dialog and disables the
' buttons. Line handlers split on CRLF, append each result line plus CRLF to a StringBuilder, and
' drop the final CRLF when the source did not end with one. The result goes to RewriteText and the
' button's slot in newButtonClick is updated. On invalid input, RecoverAllButton restores the
' buttons and the text is left unchanged.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Text
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Pads every line to the byte width of the longest line, using two passes over the same CRLF
	''' splitting: the first only measures and the second rewrites.
	''' </summary>
	Private Sub cmdEqualLineLength_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEqualLineLength.Click
		' Setting the title and calling DoEvents lets the busy marker repaint before the long loop
		' holds the UI thread.
		Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		frmEqualLineLength.Hide()

		DisableAllButton()

		Dim txt, addStr As String

		Dim first, LF As Integer
		Dim LastLineNothing As Short

		Dim i As Integer
		Dim y As String

		Dim intMaxLength, intLineLen As Integer
		Dim newStr As StringBuilder
		Dim expandStr As String
		Dim lineStr As String
		Dim linestartfirst As Integer
		Dim strLinesfirst As Integer

		'最長行の長さを調べる
		If editEnable = 1 Then
			txt = txtEdit.Text
		Else
			txt = clipBoardText
		End If
		addStr = frmEqualLineLength.txtAddChr.Text
		' An empty fill string falls back to one space, so CChar below always has a character;
		' only the first character of addStr is ever repeated.
		If VB.Len(addStr) = 0 Then addStr = " "

		intMaxLength = 0

		LastLineNothing = 0
		first = 1
		LF = 1

		linestartfirst = VB.Len(txt)
		' InStr finds the next CRLF, the text before it is the line, and first skips both CRLF
		' characters. With no CRLF left, the rest is the last line and LastLineNothing records
		' that the text had no trailing newline. Text ending in CRLF yields no extra empty line,
		' and empty text runs no iterations.
		Do While first <= linestartfirst
			LF = InStr(first, txt, vbCrLf)
			If LF Then
				lineStr = Mid(txt, first, LF - first)
				first = LF + 2
			Else
				lineStr = Mid(txt, first)
				first = linestartfirst + 1
				LastLineNothing = 1
			End If

			strLinesfirst = VB.Len(lineStr)
			expandStr = ""
			For i = 1 To strLinesfirst
				y = Mid(lineStr, i, 1)
				If y = vbTab Then
					' Tabs advance to the next multiple of 8 bytes: after 3 bytes a tab adds 5
					' spaces, and after exactly 8 it adds a full 8.
					expandStr = expandStr & Space(8 - (fCountStringBytes(expandStr) Mod 8))
				Else
					expandStr = expandStr & y
				End If
			Next
			If fCountStringBytes(expandStr) > intMaxLength Then intMaxLength = fCountStringBytes(expandStr)
		Loop

		If editEnable = 1 Then
			txt = txtEdit.Text
		Else
			txt = clipBoardText
		End If

		newStr = New StringBuilder
		LastLineNothing = 0
		first = 1
		LF = 1

		linestartfirst = VB.Len(txt)
		Do While first <= linestartfirst
			LF = InStr(first, txt, vbCrLf)
			If LF Then
				lineStr = Mid(txt, first, LF - first)
				first = LF + 2
			Else
				lineStr = Mid(txt, first)
				first = linestartfirst + 1
				LastLineNothing = 1
			End If

			' The longest line was measured with its tabs expanded, so each line is written so too.
			lineStr = fExpandTab(lineStr)
			' intLineLen is the byte shortfall. A line already as wide as the maximum is kept
			' unchanged.
			intLineLen = intMaxLength - fCountStringBytes(lineStr)
			If intLineLen > 0 Then
				' optLeft keeps the text at the left and pads after it, while optRight pads before
				' it.
				If frmEqualLineLength.optLeft.Checked Then
					' When the fill string counts as more than one byte, only intLineLen \ 2
					' copies are added, so a shortfall of 5 gets 2 copies.
					If fCountStringBytes(addStr) = 1 Then
						lineStr = lineStr & New String(CChar(addStr), intLineLen)
					Else
						lineStr = lineStr & New String(CChar(addStr), intLineLen \ 2)
					End If
				End If

				If frmEqualLineLength.optRight.Checked Then
					If fCountStringBytes(addStr) = 1 Then
						lineStr = New String(CChar(addStr), intLineLen) & lineStr
					Else
						lineStr = New String(CChar(addStr), intLineLen \ 2) & lineStr
					End If
				End If

				If frmEqualLineLength.optCenter.Checked Then
					' Centering puts the odd byte before the text: a shortfall of 5 gives 3 copies
					' before and 2 after.
					If fCountStringBytes(addStr) = 1 Then
						lineStr = New String(CChar(addStr), (intLineLen + 1) \ 2) & _
							   lineStr & New String(CChar(addStr), intLineLen \ 2)
					Else
						' For a multi-byte fill, a shortfall of 6 gives 3 copies, split as (3+1)\2
						' = 2 before and 6\2\2 = 1 after.
						lineStr = New String(CChar(addStr), ((intLineLen \ 2) + 1) \ 2) & _
									lineStr & New String(CChar(addStr), intLineLen \ 2 \ 2)
					End If
				End If
			End If

			'最後に改行コードを付加
			newStr.Append(lineStr & vbCrLf)
		Loop

		'最終行に空行が無ければ改行コードを削除（元の状態に）
		If LastLineNothing Then
			If newStr.Length >= 2 Then
				newStr.Remove(newStr.Length - 2, 2)
			End If
		End If
		RewriteText(newStr.ToString())

		' Counts uses of this command and records it as the last button before recoloring slot 37.
		newButtonClick(37) = newButtonClick(37) + 1
		lastButton = 37
		ChangeButtonColor(37)

	End Sub
	''' <summary>
	''' Commits the current text: it becomes clipBoardText, is saved, and becomes the new backup.
	''' </summary>
	Private Sub cmdFix_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFix.Click
		If editEnable = 1 Then
			clipBoardText = txtEdit.Text
		End If
		saveClipBoardText()
		BackupText = clipBoardText
		' Undo is disabled because the backup now equals the committed text.
		cmdUndo.Enabled = False
	End Sub
	Private Sub cmdIndent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIndent.Click
		Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		frmIndent.Hide()

		Dim y, chrStr As String
		Dim LineLength, changeLineLength As Integer

		Dim first, LF As Integer
		Dim LastLineNothing As Short

		Dim i As Integer

		DisableAllButton()

		If editEnable = 1 Then
			y = txtEdit.Text
		Else
			y = clipBoardText
		End If

		Dim PreeditText As New StringBuilder
		' Val reads the leading number. Any width outside 1 to 999 shows a message and exits
		' before the text is touched.
		changeLineLength = Val(frmIndent.txtIndentNum.Text)
		If changeLineLength < 1 Or changeLineLength > 999 Then
			Beep()
			MessageBox.Show("「字下げ幅」に1～999の数値を入れてください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			RecoverAllButton()
			Exit Sub
		End If

		Dim strable As String
		Dim strAddChr As String

		Dim preStr, afterStr As String
		Dim intStrChr As Integer

		' The leading characters treated as indentation are the ASCII space, tab and full-width
		' space.
		strable = " " & vbTab & "　"
		LastLineNothing = 0
		first = 1
		LF = 1
		LineLength = VB.Len(y)
		Do While first <= LineLength
			LF = InStr(first, y, vbCrLf)
			If LF Then
				afterStr = Mid(y, first, LF - first)
				first = LF + 2
			Else
				afterStr = Mid(y, first)
				first = LineLength + 1
				LastLineNothing = 1
			End If
			' Empty lines are passed through without indentation.
			If Not VB.Len(afterStr) = 0 Then
				preStr = ""
				' And does not short-circuit, so the length test is what stops the loop once a
				' whitespace-only line has been used up.
				Do While (Not InStr(strable, VB.Left(afterStr, 1)) = 0) And _
						 (Not VB.Len(afterStr) = 0)
					preStr = preStr & VB.Left(afterStr, 1)
					afterStr = Mid(afterStr, 2)
				Loop
				If Not VB.Len(preStr) = 0 Then
					intStrChr = VB.Len(preStr)
					strAddChr = ""
					For i = 1 To intStrChr
						chrStr = Mid(preStr, i, 1)
						If chrStr = vbTab Then
							strAddChr = strAddChr & Space(8 - fCountStringBytes(strAddChr) Mod 8)
						Else
							strAddChr = strAddChr & chrStr
						End If
					Next
					' The old indent width is rounded to the nearest multiple of the step: with a
					' step of 4, a width of 5 gives (5+2)\4 = 1, so 4 spaces, and 6 gives 8
					' spaces. A width of 1 rounds to no indent.
					preStr = Space(((fCountStringBytes(strAddChr) + changeLineLength \ 2) \ changeLineLength) * changeLineLength)
					If frmIndent.chkTAB.CheckState = System.Windows.Forms.CheckState.Checked Then
						' Tab mode writes whole 8-column tabs plus the remainder: 12 spaces become
						' one tab and 4 spaces.
						preStr = New String(CChar(vbTab), Len(preStr) \ 8) & Space(Len(preStr) Mod 8)
					End If
					If frmIndent.chkZenkaku.CheckState = System.Windows.Forms.CheckState.Checked Then
						' Pairs of spaces become one full-width space, and an odd last space stays
						' as it is.
						preStr = Replace(preStr, "  ", "　")
					End If

					' A whitespace-only line ends up holding only the new indent.
					afterStr = preStr & afterStr
				End If
			End If
			PreeditText.Append(afterStr & vbCrLf)

		Loop

		'最終行に空行が無ければ改行コードを削除（元の状態に）
		If LastLineNothing Then
			If PreeditText.Length >= 2 Then
				PreeditText.Remove(PreeditText.Length - 2, 2)
			End If
		End If
		RewriteText(PreeditText.ToString())

		newButtonClick(38) = newButtonClick(38) + 1
		lastButton = 38
		ChangeButtonColor(38)

	End Sub
	Private Sub cmdInsChr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInsChr.Click
		Dim strChar As String
		Dim NewString As String

		Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		frmInsChr.Hide()

		DisableAllButton()

		Dim y, StepChangeChar As String
		Dim intStepNum As Double

		Dim first, LF As Integer
		Dim LastLineNothing As Short

		If editEnable = 1 Then
			y = txtEdit.Text
		Else
			y = clipBoardText
		End If

		Dim rewritestring As New StringBuilder

		StepChangeChar = frmInsChr.txtInsString.Text
		If frmInsChr.chkMetacharacter.CheckState = System.Windows.Forms.CheckState.Checked Then
			' The escaped backslash is swapped for a placeholder first, so "\\n" becomes a literal
			' "\n" rather than a line break.
			StepChangeChar = Replace(StepChangeChar, "\\", "≡‡≡")
			StepChangeChar = Replace(StepChangeChar, "\n", vbCrLf)
			StepChangeChar = Replace(StepChangeChar, "\t", vbTab)
			StepChangeChar = Replace(StepChangeChar, "≡‡≡", "\")
		End If
		' Int truncates fractional input before the 1 to 999 range check.
		intStepNum = Int(Val(frmInsChr.txtInsStep.Text))
		If intStepNum < 1 Or intStepNum > 999 Then
			Beep()
			MessageBox.Show("「挿入間隔」に1～999の数値を入れてください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			RecoverAllButton()
			Exit Sub
		ElseIf StepChangeChar = "" Then
			Beep()
			MessageBox.Show("挿入文字列を入れてください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			RecoverAllButton()
			Exit Sub
		End If

		Dim lineStr As String
		Dim i2 As Integer

		LastLineNothing = 0
		first = 1
		LF = 1
		Do While first <= VB.Len(y)
			LF = InStr(first, y, vbCrLf)
			If LF Then
				lineStr = Mid(y, first, LF - first)
				first = LF + 2
			Else
				lineStr = Mid(y, first)
				first = VB.Len(y) + 1
				LastLineNothing = 1
			End If
			NewString = ""
			' optStart0 also puts the string before the first character of each non-empty line.
			If frmInsChr.optStart0.Checked Then NewString = StepChangeChar
			Do While Not VB.Len(lineStr) = 0
				' Left on an exhausted line returns "", so the last chunk may take fewer
				' characters and leave strChar empty.
				For i2 = 1 To intStepNum
					strChar = VB.Left(lineStr, 1)
					NewString = NewString & strChar
					lineStr = Mid(lineStr, 2)
				Next
				' With a step of 3, "abcdef" becomes "abc+def+" because the last chunk ended on a
				' real character, while "abcde" becomes "abc+de".
				If Not VB.Len(lineStr) = 0 Or _
						(VB.Len(lineStr) = 0 And Not VB.Len(strChar) = 0) Then
					NewString = NewString & StepChangeChar
				End If
			Loop
			rewritestring.Append(NewString & vbCrLf)
		Loop

		'最終行に空行が無ければ改行コードを削除（元の状態に）
		If LastLineNothing Then
			If rewritestring.Length >= 2 Then
				rewritestring.Remove(rewritestring.Length - 2, 2)
			End If
		End If
		RewriteText(rewritestring.ToString())

		newButtonClick(12) = newButtonClick(12) + 1
		lastButton = 12
		ChangeButtonColor(12)
	End Sub
	Private Sub cmdInsertLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInsertLine.Click
		Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		frmInsLine.Hide()

		DisableAllButton()

		Dim i As Integer
		Dim InsertChangeChar As String
		Dim LineLength As Integer
		Dim intStepNum, intInsertNum As Double, intLine As Short

		Dim first, LF As Integer
		Dim LastLineNothing As Short

		Dim lineStr As String
		Dim y As String
		If editEnable = 1 Then
			y = txtEdit.Text
		Else
			y = clipBoardText
		End If
		Dim PreeditText As New StringBuilder

		InsertChangeChar = frmInsLine.txtInsertLine.Text
		intStepNum = Int(Val(frmInsLine.txtInsertStep.Text))
		intInsertNum = Int(Val(frmInsLine.txtInsertNum.Text))

		If intStepNum < 1 Or intStepNum > 999 Or intInsertNum < 1 Or intInsertNum > 999 Then
			Beep()
			MessageBox.Show("「挿入数」と「挿入間隔」に1～999の数値を入れてください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			RecoverAllButton()
			Exit Sub
		ElseIf frmInsLine.chkMetaCheracter.CheckState = System.Windows.Forms.CheckState.Checked Then
			' Escape sequences are expanded only after the counts pass validation, using the same
			' placeholder handling as character insertion.
			InsertChangeChar = Replace(InsertChangeChar, "\\", "≡‡≡")
			InsertChangeChar = Replace(InsertChangeChar, "\n", vbCrLf)
			InsertChangeChar = Replace(InsertChangeChar, "\t", vbTab)
			InsertChangeChar = Replace(InsertChangeChar, "≡‡≡", "\")
		End If

		' optStart0 puts one block of inserted lines before the first line.
		If frmInsLine.optStart0.Checked Then
			For i = 1 To intInsertNum
				PreeditText.Append(InsertChangeChar & vbCrLf)
			Next
		End If

		intLine = 0
		LastLineNothing = 0

		first = 1
		LF = 1

		LineLength = VB.Len(y)
		Do While first <= LineLength
			LF = InStr(first, y, vbCrLf)
			If LF Then
				'vbCrLFのあたり
				lineStr = Mid(y, first, LF - first)
				first = LF + 2
			Else
				'vbCrLFのないあたり
				lineStr = Mid(y, first)
				first = LineLength + 1
				LastLineNothing = 1
			End If
			PreeditText.Append(lineStr & vbCrLf)
			intLine = intLine + 1
			If intLine = intStepNum Then
				intLine = 0
				For i = 1 To intInsertNum
					PreeditText.Append(InsertChangeChar & vbCrLf)
				Next
			End If
		Loop

		'最終行に空行が無ければ改行コードを削除（元の状態に）
		If LastLineNothing Then
			' When a block follows the final line, the CRLF removed here is the one after the last
			' inserted line.
			If PreeditText.Length >= 2 Then
				PreeditText.Remove(PreeditText.Length - 2, 2)
			End If
		End If
		RewriteText(PreeditText.ToString())
		newButtonClick(14) = newButtonClick(14) + 1
		lastButton = 14
		ChangeButtonColor(14)

	End Sub
	Private Sub cmdKana_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKana.Click
		Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()

		Dim i As Integer
		Dim y1, y2 As String
		Dim strhirakana, strKataKana As String

		' The two tables are parallel, so a kana and its counterpart sit at the same position.
		strhirakana = "ぁあぃいぅうぇえぉおかがきぎくぐけげこごさざしじすずせぜそぞただちぢっつづてでとどなにぬねのはばぱひびぴふぶぷへべぺほぼぽまみむめもゃやゅゆょよらりるれろゎわゐゑをん"
		strKataKana = "ァアィイゥウェエォオカガキギクグケゲコゴサザシジスズセゼソゾタダチヂッツヅテデトドナニヌネノハバパヒビピフブプヘベペホボポマミムメモャヤュユョヨラリルレロヮワヰヱヲン"

		frmKana.Hide()

		DisableAllButton()
		Dim lineStr As String

		If editEnable = 1 Then
			lineStr = txtEdit.Text
		Else
			lineStr = clipBoardText
		End If
		Dim LineLength As Integer
		Dim PreeditText As New StringBuilder

		Dim newString As String
		LineLength = VB.Len(lineStr)
		For i = 1 To LineLength
			newString = Mid(lineStr, i, 1)
			' y2 looks ahead one character to catch a separate voiced mark after う, and is empty
			' at the last character.
			If i >= LineLength Then
				y2 = ""
			Else
				y2 = Mid(lineStr, i + 1, 1)
			End If
			y1 = newString
			' Both branches test the original character, so optBoth swaps each kana: katakana
			' becomes hiragana and hiragana becomes katakana.
			If frmKana.optHirakana.Checked Or _
					frmKana.optBoth.Checked Then
				' ヴ has no single hiragana form, so it becomes two characters, う followed by a
				' separate voiced mark.
				If newString = "ヴ" Then
					y1 = "う゛"
				ElseIf ("ァ" <= newString) And (newString <= "ン") Then
					' InStr gives the position in the katakana table, and Mid takes the hiragana
					' at that same position.
					y1 = Mid(strhirakana, (InStr(strKataKana, newString)), 1)
				End If
			End If
			If frmKana.optKatakana.Checked Or _
					frmKana.optBoth.Checked Then
				If (newString = "う") And (y2 = "゛") Then
					y1 = "ヴ"
					' Advancing the loop counter skips the voiced mark already merged into ヴ.
					i = i + 1
				ElseIf ("ぁ" <= newString) And (newString <= "ん") Then
					y1 = Mid(strKataKana, (InStr(strhirakana, newString)), 1)
				End If
			End If
			PreeditText.Append(y1)
		Next

		' The whole text is converted as one string, so line breaks pass through unchanged and no
		' trailing CRLF needs fixing.
		RewriteText(PreeditText.ToString())

		newButtonClick(1) = newButtonClick(1) + 1
		lastButton = 1
		ChangeButtonColor(1)

	End Sub
End Class

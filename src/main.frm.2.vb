Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The conversion direction comes from optToRomaji on frmRomaji, and the options form is hidden
    ''' before the work starts. toRomaji and fromRomaji do the actual conversion.
    ''' </summary>
    Private Sub cmdRomaji_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRomaji.Click
		
		Me.Text = titleText & " <処理中>"
		' DoEvents lets the window repaint the busy title before the conversion ties up the UI
		' thread; without it the title would not change until the work finished.
		System.Windows.Forms.Application.DoEvents()
		
		frmRomaji.Hide()
		
		If frmRomaji.optToRomaji.Checked = True Then
			Call toRomaji()
		Else
			Call fromRomaji()
		End If
		
	End Sub
	
	
    ''' <summary>
    ''' This handler and the similar ones below toggle their options form: a click shows it when
    ''' hidden and hides it when visible, so the same button opens and closes it.
    ''' </summary>
    Private Sub cmdSelectRemoveSpace_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelectRemoveSpace.Click
		
		If frmDelSpace.Visible = False Then
			frmDelSpace.Show()
		Else
			frmDelSpace.Hide()
		End If
		
	End Sub
	
	
    Private Sub cmdSelectKana_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelectKana.Click
		
		If frmKana.Visible = False Then
			frmKana.Show()
		Else
			frmKana.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSelectRomaji_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelectRomaji.Click
		
		If frmRomaji.Visible = False Then
			frmRomaji.Show()
		Else
			frmRomaji.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSelectUpperLower_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelectUpperLower.Click
		
		If frmUpperLower.Visible = False Then
			frmUpperLower.Show()
		Else
			frmUpperLower.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSelectZenkakuHankaku_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelectZenkakuHankaku.Click
		
		If frmZenkakuHankaku.Visible = False Then
			frmZenkakuHankaku.Show()
		Else
			frmZenkakuHankaku.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetDelChr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDelChr.Click
		
		If frmDelChr.Visible = False Then
			frmDelChr.Show()
		Else
			frmDelChr.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetDelLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDelLine.Click
		
		If frmDelLine.Visible = False Then
			frmDelLine.Show()
		Else
			frmDelLine.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetDelNum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDelNum.Click
		
		If frmDelNulLine.Visible = False Then
			frmDelNulLine.Show()
		Else
			frmDelNulLine.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetDelString_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDelString.Click
		
		If frmDelString.Visible = False Then
			frmDelString.Show()
		Else
			frmDelString.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetDupNum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDupNum.Click
		
		If frmDupLine.Visible = False Then
			frmDupLine.Show()
		Else
			frmDupLine.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetDupString_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDupString.Click
		
		If frmDupString.Visible = False Then
			frmDupString.Show()
		Else
			frmDupString.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetEqualLineLength_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetEqualLineLength.Click
		
		If frmEqualLineLength.Visible = False Then
			frmEqualLineLength.Show()
		Else
			frmEqualLineLength.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetIndent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetIndent.Click
		
		If frmIndent.Visible = False Then
			frmIndent.Show()
		Else
			frmIndent.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetInsChr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetInsChr.Click
		
		If frmInsChr.Visible = False Then
			frmInsChr.Show()
		Else
			frmInsChr.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetInsertLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetInsertLine.Click
		
		If frmInsLine.Visible = False Then
			frmInsLine.Show()
		Else
			frmInsLine.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetInsString_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetInsString.Click
		
		If frmInsString.Visible = False Then
			frmInsString.Show()
		Else
			frmInsString.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetMergeLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetMergeLine.Click
		
		If frmMergeLine.Visible = False Then
			frmMergeLine.Show()
		Else
			frmMergeLine.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetQKanji_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetQKanji.Click
		
		If frmQKanji.Visible = False Then
			frmQKanji.Show()
		Else
			frmQKanji.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetSelectChr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetSelectChr.Click
		
		If frmSelectChr.Visible = False Then
			frmSelectChr.Show()
		Else
			frmSelectChr.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetReplaceString_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetReplaceString.Click
		
		If frmReplaceString.Visible = False Then
			frmReplaceString.Show()
		Else
			frmReplaceString.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetSelectLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetSelectLine.Click
		
		If frmSelectLine.Visible = False Then
			frmSelectLine.Show()
		Else
			frmSelectLine.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetSort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetSort.Click
		
		If frmSort.Visible = False Then
			frmSort.Show()
		Else
			frmSort.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetSplit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetSplit.Click
		
		If frmSplitLine.Visible = False Then
			frmSplitLine.Show()
			' moveSplit stays 0 until the dialog has been placed once, so the automatic position
			' is applied only on the first open; after that, wherever the user moves the dialog is
			' kept. The top offset below txtEdit works out to 18*4-14 = 58 pixels, and the left
			' edge sits half of mainWidth in from the main form's right edge, minus the dialog's
			' own width.
			If moveSplit = 0 Then
				frmSplitLine.Location = New System.Drawing.Point(CInt(Me.Right - mainWidth / 2 - frmSplitLine.Width), Me.Top + txtEdit.Height + (18 * 4 - 14))
				moveSplit = 1
			End If
		Else
			frmSplitLine.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetTAB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTAB.Click
		If frmTAB.Visible = False Then
			frmTAB.Show()
		Else
			frmTAB.Hide()
		End If
		
	End Sub
	
	Private Sub chkDanraku_Click()
		
		If moveDanraku = 0 Then
			' The offsets are in twips, so Top is converted to twips, offset, and converted back;
			' at 96 DPI (15 twips per pixel), 2800 twips is about 187 pixels.
			frmJoinLine.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Top) + 2800)
			frmJoinLine.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Left) + 3900)
			moveTAB = 1
		End If
		
		If frmJoinLine.Visible = False Then
			frmJoinLine.Show()
		Else
			frmJoinLine.Hide()
		End If
		
	End Sub
	
	
	
	Private Sub chkGyoumatsu_Click()
		' The gyoumatsu character box can be edited only while its checkbox is ticked, and it is
		' disabled again when the box is cleared; the two handlers below follow the same rule for
		' their own checkbox and text box.
		If frmSplitLine.chkGyoumatsu.CheckState = System.Windows.Forms.CheckState.Checked Then
			frmSplitLine.txtGyoumatsuChrs.Enabled = True
		Else
			frmSplitLine.txtGyoumatsuChrs.Enabled = False
		End If
	End Sub
	Private Sub chkGyoutou_Click()
		If frmSplitLine.chkGyoutou.CheckState = System.Windows.Forms.CheckState.Checked Then
			frmSplitLine.txtGyoutouChrs.Enabled = True
		Else
			frmSplitLine.txtGyoutouChrs.Enabled = False
		End If
	End Sub
	
    Private Sub chkZenkakuKigou_Click()
		If frmZenkakuHankaku.chkZenkakuKigou.CheckState = System.Windows.Forms.CheckState.Checked Then
			frmZenkakuHankaku.txtZenkakuKigou.Enabled = True
		Else
			frmZenkakuHankaku.txtZenkakuKigou.Enabled = False
		End If
	End Sub
	
    Private Sub cmdEnd_Click()
    End Sub
	
	''' <summary>
	''' Numbers every line with a running counter, placed at the start or the end of the line,
	''' padded to a fixed width and optionally converted to full-width.
	''' </summary>
	Private Sub cmdAddNumber_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAddNumber.Click
		Dim i, nPos, oPos, NumberFormat As Integer
		Dim nFlg As Short
		Dim Number, NumberString, NumberSpace As String
		Dim Add, Step_Renamed As Integer
		Dim leftData, rightData, newString, currentString As String
		Dim outputText, inputText As String
		Dim outputBuffer As New Text.StringBuilder
		Dim outputlen As Integer
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmAddNumber.Hide()
		
		DisableAllButton()
		
		If editEnable = 1 Then
			inputText = txtEdit.Text
		Else
			inputText = clipBoardText
		End If
		
		' Val reads only the leading number, so blank or non-numeric boxes give 0 for the start,
		' the step and the width.
		Add = Val(frmAddNumber.txtAddNumber.Text)
		Step_Renamed = Val(frmAddNumber.txtStepNumber.Text)
		NumberFormat = Val(frmAddNumber.txtNumberFormat.Text)
		If frmAddNumber.optFillSpace.Checked = True Then
			' A width of 0 gives an empty padding string, so numbers are written unpadded.
			NumberSpace = New String(" "c, NumberFormat)
		Else
			NumberSpace = New String("0"c, NumberFormat)
		End If
		
		nFlg = vbFalse
		i = 1
		nPos = 1
		outputlen = Len(inputText)
		
		While i <= outputlen
			
			' InStr finds the next CRLF at or after i; the line is the text before it, and i jumps
			' two characters past it. When no CRLF is left, the rest is the last, unterminated
			' line, and nFlg records that.
			nPos = InStr(i, inputText, vbCrLf, CompareMethod.Binary)
			If nPos Then
				newString = Mid(inputText, i, nPos - i)
				i = nPos + 2
			Else 
				newString = Mid(inputText, i)
				i = outputlen + 1
				nFlg = 1
			End If
			
			' Str puts a leading space before non-negative numbers, so the value is trimmed before
			' padding; a negative value keeps its minus sign, e.g. "-3".
			NumberString = LTrim(RTrim(Str(Add)))
			
			' Example with zero fill: Add=7 and NumberFormat=3 give "000"&"7"="0007", and
			' Right(...,3) is "007". A number already as wide as the format or wider, such as
			' 1234, is kept whole.
			If NumberFormat > Len(NumberString) Then
				rightData = Microsoft.VisualBasic.Right(NumberSpace & NumberString, NumberFormat)
			Else 
				rightData = NumberString
			End If
			
			If frmAddNumber.optWide.Checked = True Then
				' StrConv with vbWide turns the digits, and any minus sign or padding spaces, into
				' their full-width forms.
				rightData = StrConv(rightData, vbWide)
			End If
			If frmAddNumber.optAddTop.Checked = True Then
				newString = rightData & newString
			Else 
				newString = newString & rightData
			End If
			
			' The step is added after each line, so with start 10 and step -5 the lines get 10, 5,
			' 0, -5 and so on.
			Add = Add + Step_Renamed
			
			outputBuffer.Append(newString & vbCrLf)
			
		End While
		
		outputText = outputBuffer.ToString()
		
		If nFlg Then
			' Every line was appended with CRLF, so the final one is removed only when the input's
			' last line had none; input ending in CRLF keeps its terminator, and no extra numbered
			' empty line is created.
			If outputBuffer.Length >= 2 Then outputBuffer.Remove(outputBuffer.Length - 2, 2)
		End If
		RewriteText(outputBuffer.ToString)
		
		' Index 9 identifies this button in the click counters and in ChangeButtonColor.
		newButtonClick(9) = newButtonClick(9) + 1
		
		lastButton = 9
		
		Call ChangeButtonColor(9)
		
	End Sub
	
    ''' <summary>
    ''' Lowercases the whole input in one StrConv call and writes it back. It does not split lines
    ''' or update the title, counters or button colour as the other handlers do.
    ''' </summary>
    Private Sub cmdLower_Click()
        Dim outputText, inputText As String

        DisableAllButton()

        If editEnable = 1 Then
            inputText = txtEdit.Text
        Else
            inputText = clipBoardText
        End If

        outputText = StrConv(inputText, vbLowerCase)

        RewriteText(outputText)

    End Sub
	
	''' <summary>
	''' Limits every run of consecutive empty lines to at most maxCount lines and leaves non-empty
	''' lines untouched.
	''' </summary>
	Private Sub cmdDelNulLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelNulLine.Click
		Dim i, nPos, outputlen, oPos, nCount As Integer
		Dim maxCount As Double, nulCount As Short
		Dim outputText, inputText As String
		Dim sourceText As String
		Dim newString As String
		Dim outputBuffer As New Text.StringBuilder
		Dim mflg As Short
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmDelNulLine.Hide()
		
		DisableAllButton()
		
		' Int truncates fractions, so "2.7" becomes 2.
		maxCount = Int(Val(frmDelNulLine.txtNulLineMax.Text))
		
		' A value that parses to 0 is accepted only when the text really starts with "0"; blank or
		' non-numeric text, which Val also reads as 0, is rejected. RecoverAllButton is needed
		' here because DisableAllButton has already run.
		If maxCount < 0 Or maxCount > 9999 Or (Microsoft.VisualBasic.Left(LTrim(frmDelNulLine.txtNulLineMax.Text), 1) <> "0" And maxCount = 0) Then
			Beep()
			MessageBox.Show("0～9999の数値を入れてください　　", "Clipfan", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		If editEnable = 1 Then
			sourceText = txtEdit.Text
		Else
			sourceText = clipBoardText
		End If
		
		nulCount = 0
		mflg = 0
		
		oPos = 1
		nPos = 1
		outputlen = Len(sourceText)
		
		While oPos <= outputlen
			nPos = InStr(oPos, sourceText, vbCrLf, CompareMethod.Binary)
			If nPos Then
				newString = Mid(sourceText, oPos, nPos - oPos)
				oPos = nPos + 2
			Else 
				newString = Mid(sourceText, oPos)
				oPos = outputlen + 1
				mflg = 1
			End If
			
			' Only a line that is exactly empty counts; a line holding spaces is kept and resets
			' the run. Example with maxCount=1 and three empty lines in a row: the first is kept
			' (0<1), and the second and third are dropped. With maxCount=0 every empty line is
			' removed.
			If newString <> "" Then
				outputBuffer.Append(newString & vbCrLf)
				nulCount = 0
			Else 
				If nulCount < maxCount Then
					outputBuffer.Append(newString & vbCrLf)
				End If
				nulCount = nulCount + 1
			End If
		End While
		
		' Same trailing-CRLF rule as in cmdAddNumber: the final CRLF is removed only when the
		' input's last line was unterminated.
		If mflg Then
			If outputBuffer.Length >= 2 Then outputBuffer.Remove(outputBuffer.Length - 2, 2)
		End If
		RewriteText(outputBuffer.ToString)
		
		newButtonClick(36) = newButtonClick(36) + 1
		
		lastButton = 36
		
		Call ChangeButtonColor(36)
		
	End Sub
	
	''' <summary>
	''' Keeps or drops lines by whether they contain a marker string and records each line's result
	''' in SelectHistory, so later runs can narrow (AND) or widen (OR) the previous selection.
	''' </summary>
	Private Sub cmdSelectLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelectLine.Click
		Dim i, nPos, outputlen, oPos, count, index, flg As Integer
		Dim xFlg, sFlg As Boolean
		Dim SelectCheckData, outputText, inputText As String
		Dim inputtext2 As String
        Dim newString As String
		Dim outputBuffer As New Text.StringBuilder
		Dim newSelectHistory As String
		Dim mFlg As Short
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmSelectLine.Hide()
		
		DisableAllButton()
		
		If frmSelectLine.txtSelect.Text = "" Then
			Beep()
			MessageBox.Show("標識文字列を指定してください　　", "Clipfan", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		If editEnable = 1 Then
			inputText = txtEdit.Text
		Else
			inputText = clipBoardText
		End If
		
		' Empty text is rejected, which also keeps an empty history from being stored.
		If inputText = "" Then
			Beep()
			MessageBox.Show("テキストが空です　　", "Clipfan", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		outputBuffer = New Text.StringBuilder
		count = 0
		newSelectHistory = ""
		mFlg = 0
		
		oPos = 1
		nPos = 1
		outputlen = Len(inputText)
		
		While oPos <= outputlen
			nPos = InStr(oPos, inputText, vbCrLf, CompareMethod.Binary)
			If nPos Then
				inputtext2 = Mid(inputText, oPos, nPos - oPos)
				oPos = nPos + 2
			Else 
				inputtext2 = Mid(inputText, oPos)
				oPos = outputlen + 1
				mFlg = 1
			End If
			
			If frmSelectLine.optNormal.Checked = True Then
				If frmSelectLine.optSelectLineRemain.Checked = True Then
					
					' And binds tighter than Or, so each option's test pairs only with its own
					' check, and only the checked position option (any, head or tail) decides.
					' Left and Right return the whole line when it is shorter than the marker, so
					' such a line never matches at the head or the tail.
					xFlg = frmSelectLine.optAny.Checked And InStr(inputtext2, frmSelectLine.txtSelect.Text, CompareMethod.Binary) > 0 Or frmSelectLine.optHead.Checked And (Microsoft.VisualBasic.Left(inputtext2, Len(frmSelectLine.txtSelect.Text)) = frmSelectLine.txtSelect.Text) Or frmSelectLine.optTail.Checked And (Microsoft.VisualBasic.Right(inputtext2, Len(frmSelectLine.txtSelect.Text)) = frmSelectLine.txtSelect.Text)
					If xFlg Then
						outputBuffer.Append(inputtext2 & vbCrLf)
						newSelectHistory = newSelectHistory & "1"
					Else
						newSelectHistory = newSelectHistory & "0"
						' With optNulLine, a dropped line becomes an empty line, so the output
						' keeps the input's line count and line positions.
						If frmSelectLine.optNulLine.Checked = True Then
							outputBuffer.Append(vbCrLf)
						End If
					End If
					
				Else
					
					' The remove mode is the exact negation of the keep test above: non-matching
					' lines are kept and marked "1".
					xFlg = frmSelectLine.optAny.Checked And InStr(inputtext2, frmSelectLine.txtSelect.Text, CompareMethod.Binary) = 0 Or frmSelectLine.optHead.Checked And (Microsoft.VisualBasic.Left(inputtext2, Len(frmSelectLine.txtSelect.Text)) <> frmSelectLine.txtSelect.Text) Or frmSelectLine.optTail.Checked And (Microsoft.VisualBasic.Right(inputtext2, Len(frmSelectLine.txtSelect.Text)) <> frmSelectLine.txtSelect.Text)
					If xFlg Then
						outputBuffer.Append(inputtext2 & vbCrLf)
						newSelectHistory = newSelectHistory & "1"
					Else
						newSelectHistory = newSelectHistory & "0"
						If frmSelectLine.optNulLine.Checked = True Then
							outputBuffer.Append(vbCrLf)
						End If
					End If
					
				End If
			End If
			
			If frmSelectLine.optAND.Checked = True Then
				count = count + 1
				' AND mode checks the previous pass's flag for the same line: a line already
				' dropped ("0"), or one past the end of the old history (""), stays dropped.
				' Otherwise only plain containment is tested, not head or tail. Example: with
				' history "101" and every line containing the marker, the new history is again
				' "101".
				SelectCheckData = Mid(SelectHistory, count, 1)
				If SelectCheckData = "0" Or SelectCheckData = "" Then
					newSelectHistory = newSelectHistory & "0"
					If frmSelectLine.optNulLine.Checked = True Then
						outputBuffer.Append(vbCrLf)
					End If
				ElseIf frmSelectLine.optSelectLineRemain.Checked = True Then 
					sFlg = InStr(inputtext2, frmSelectLine.txtSelect.Text, CompareMethod.Binary) > 0
					If sFlg Then
						outputBuffer.Append(inputtext2 & vbCrLf)
						newSelectHistory = newSelectHistory & "1"
					Else
						newSelectHistory = newSelectHistory & "0"
						If frmSelectLine.optNulLine.Checked = True Then
							outputBuffer.Append(vbCrLf)
						End If
					End If
				Else 
					sFlg = InStr(inputtext2, frmSelectLine.txtSelect.Text, CompareMethod.Binary) = 0
					If sFlg Then
						outputBuffer.Append(inputtext2 & vbCrLf)
						newSelectHistory = newSelectHistory & "1"
					Else
						newSelectHistory = newSelectHistory & "0"
						If frmSelectLine.optNulLine.Checked = True Then
							outputBuffer.Append(vbCrLf)
						End If
					End If
				End If
			End If
			
			If frmSelectLine.optOR.Checked = True Then
				count = count + 1
				' OR mode keeps every line flagged "1" before and tests only the others, so the
				' selection can only grow.
				SelectCheckData = Mid(SelectHistory, count, 1)
				If SelectCheckData = "1" Then
					outputBuffer.Append(inputtext2 & vbCrLf)
					newSelectHistory = newSelectHistory & "1"
				ElseIf frmSelectLine.optSelectLineRemain.Checked = True Then 
					sFlg = InStr(inputtext2, frmSelectLine.txtSelect.Text, CompareMethod.Binary) > 0
					If sFlg Then
						outputBuffer.Append(inputtext2 & vbCrLf)
						newSelectHistory = newSelectHistory & "1"
					Else
						newSelectHistory = newSelectHistory & "0"
						If frmSelectLine.optNulLine.Checked = True Then
							outputBuffer.Append(vbCrLf)
						End If
					End If
				Else 
					sFlg = InStr(inputtext2, frmSelectLine.txtSelect.Text, CompareMethod.Binary) = 0
					If sFlg Then
						outputBuffer.Append(inputtext2 & vbCrLf)
						newSelectHistory = newSelectHistory & "1"
					Else
						newSelectHistory = newSelectHistory & "0"
						If frmSelectLine.optNulLine.Checked = True Then
							outputBuffer.Append(vbCrLf)
						End If
					End If
				End If
			End If
			
		End While
		
		If mFlg Then
			If outputBuffer.Length >= 2 Then outputBuffer.Remove(outputBuffer.Length - 2, 2)
		End If
		
		' count advances only in AND/OR mode, so this check compares the current line count with
		' the stored history. Example: history "101" covers three lines, and text with four lines
		' is refused. The check runs before SelectHistory or the text is written, so both stay
		' unchanged on refusal.
		If (frmSelectLine.optAND.Checked Or frmSelectLine.optOR.Checked) And (count <> Len(SelectHistory)) Then
			MessageBox.Show("行数が一致しないため、多重処理はできません　　", "Clipfan", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		' Once a history exists, the AND/OR modes and the merge-line options that read it are
		' enabled.
		SelectHistory = newSelectHistory
		frmSelectLine.optAND.Enabled = True
		frmSelectLine.optOR.Enabled = True
		frmMergeLine.optMergeLineSelectHistory.Enabled = True
		frmMergeLine.optMergeLineSelectHistoryX.Enabled = True
		
		RewriteText(outputBuffer.ToString)
		
		newButtonClick(25) = newButtonClick(25) + 1
		
		lastButton = 25
		
		Call ChangeButtonColor(25)
		
	End Sub
	
    Private Sub cmdSetAddNumber_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetAddNumber.Click
		If frmAddNumber.Visible = False Then
			frmAddNumber.Show()
		Else
			frmAddNumber.Hide()
		End If
	End Sub
	
    Private Sub cmdSetDanraku_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDanraku.Click
		
		If frmJoinLine.Visible = False Then
			frmJoinLine.Show()
		Else
			frmJoinLine.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetKansuuji_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetKansuuji.Click
		
		If frmKansuuji.Visible = False Then
			frmKansuuji.Show()
		Else
			frmKansuuji.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetSpaceChrs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetSpaceChrs.Click
		
		If frmZenHanSpace.Visible = False Then
			frmZenHanSpace.Show()
		Else
			frmZenHanSpace.Hide()
		End If
		
	End Sub
	
    Private Sub cmdSetUniqueDelimit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetUniqueDelimit.Click
		
		If frmUniqueDelimit.Visible = False Then
			frmUniqueDelimit.Show()
		Else
			frmUniqueDelimit.Hide()
		End If
		
	End Sub
	
    ''' <summary>
    ''' Only shows frmTAB; it never hides it, unlike the toggle handlers.
    ''' </summary>
    Private Sub cmdTAB_Click()

        frmTAB.Show()

		
	End Sub
	
    ''' <summary>
    ''' Direction comes from optTabSpace: TabSpace when it is checked, otherwise SpaceTab. Those
    ''' routines do the conversion after the buttons have been disabled here.
    ''' </summary>
    Private Sub cmdTABConvert_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTABConvert.Click
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmTAB.Hide()
		
		DisableAllButton()
		
		If frmTAB.optTabSpace.Checked = True Then
			Call TabSpace()
		Else
			Call SpaceTab()
		End If
		
	End Sub
End Class

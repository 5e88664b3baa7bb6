' These handlers rewrite the working text line by line. The text is the edit box when editEnable
' is 1, otherwise clipBoardText. Each handler shows a busy title and calls DoEvents so it paints,
' hides its option dialog, and disables the buttons. It then checks its numeric input; on bad
' input it beeps, calls RecoverAllButton and exits. Otherwise it splits on CRLF with the same
' InStr/Mid loop, builds output in a StringBuilder, passes it to RewriteText, counts the click in
' newButtonClick and recolors that button. saveClipBoardText instead writes clipBoardText to the
' backup file and records in noCrLfClipboard whether it ended without CRLF.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	
	
	Private Sub saveClipBoardText()
		Dim saveFile As Short
		' The title shows a loading marker, and DoEvents lets the form repaint it before the file
		' work blocks the UI thread.
		Me.Text = titleText & " <クリップボード読み込み中>"
		System.Windows.Forms.Application.DoEvents()
		
		'------ バックアップファイルオープン
		saveFile = FreeFile
		' OpenMode.Output truncates any existing backup, so the file always holds only the current
		' clipboard text.
		FileOpen(saveFile, backupFile, OpenMode.Output)
		Dim tmpText As String
		Dim tmpStart As Integer
		Dim tmpInt As Integer
		Dim tmpEnd As Integer
		Dim tmpLine As String
		Dim readEnd As Short
		
		tmpText = clipBoardText
		readEnd = 0
		
		tmpStart = 1
		tmpInt = 1
		tmpEnd = Len(tmpText)
		
		' A line is split at each CRLF. When no CRLF remains, the rest is the last line and
		' readEnd is set. For "a" CRLF "b" (length 4), the first pass yields "a" and moves
		' tmpStart to 4, and the second yields "b" with readEnd = 1. Text ending in CRLF leaves
		' the loop with readEnd 0 and no extra empty line, and empty text never enters it.
		Do While tmpStart <= tmpEnd
			tmpInt = InStr(tmpStart, tmpText, vbCrLf, CompareMethod.Binary)
			If tmpInt Then
				tmpLine = Mid(tmpText, tmpStart, tmpInt - tmpStart)
				tmpStart = tmpInt + 2
			Else
				tmpLine = Mid(tmpText, tmpStart)
				tmpStart = tmpEnd + 1
				readEnd = 1
			End If
			' PrintLine appends a line terminator even after the final piece, so the file always
			' ends in a newline; noCrLfClipboard keeps the fact that the source did not.
			PrintLine(saveFile, tmpLine)
		Loop 
		
		'------ クリップボードのデータ末尾が改行コードで終わっていない場合の処理
		
		If readEnd Then
			noCrLfClipboard = 1
		Else
			noCrLfClipboard = 0
		End If
		
		'------ バックアップファイルクローズ
		FileClose(saveFile)
		Me.Text = titleText
	End Sub
	
	Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
		Dim i As Integer
		
		' Clearing goes through RewriteText like every other edit, so the display and its
		' bookkeeping are updated in one place.
		Call RewriteText("")
		
		'---- クリックカウントをゼロクリア
		For i = 1 To 38
			' The counts for all 38 button slots are zeroed before the color routines run, so they
			' repaint from a fresh state.
			newButtonClick(i) = 0
		Next i
		
		Call resetButtonColor()
		Call setOldButtonColor()
		Call setNewButtonColor()
		' lastButton 0 means no transform is marked as the most recent one.
		lastButton = 0
	End Sub
	
	
	Private Sub cmdCountLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCountLine.Click
		Dim strLen As String
		Dim totalString As Integer
		Dim totalLine As Integer
		Dim totalSpace As Integer
		Dim spaceLine As Integer
		Dim maxString As Integer
		Dim minString As Integer
		Dim maxColumn As Integer
		Dim column As String
		Dim minColumn As Integer
		Dim readEnd As Short
		Dim tmpChr As String
		Dim work As String
		Dim workX1 As Integer
		Dim tmpText As String
		Dim tmpStart As Integer
		Dim tmpInt As Integer
		Dim tmpEnd As Integer
		Dim i As Integer
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		'------ べた表示中のクリックは無効にする
		Call DisableAllButton()
		
		'----- クリップボード読み込み
		If editEnable = 1 Then
			tmpText = txtEdit.Text
		Else
			tmpText = clipBoardText
		End If
		
		totalLine = 0
		totalString = 0
		spaceLine = 0
		totalSpace = 0
		maxString = 0
		minString = 2147483647
		maxColumn = 0
		minColumn = 2147483647
		
		readEnd = 0
		tmpStart = 1
		tmpInt = 1
		tmpEnd = Len(tmpText)
		
		Do While tmpStart <= tmpEnd
			tmpInt = InStr(tmpStart, tmpText, vbCrLf, CompareMethod.Binary)
			If tmpInt Then
				strLen = Mid(tmpText, tmpStart, tmpInt - tmpStart)
				tmpStart = tmpInt + 2
			Else
				strLen = Mid(tmpText, tmpStart)
				tmpStart = tmpEnd + 1
				readEnd = 1
			End If
			
			'----- 総行数
			totalLine = totalLine + 1
			'----- 総文字数
			totalString = totalString + Len(strLen)
			'----- 空行数
			If Len(strLen) = 0 Then
				spaceLine = spaceLine + 1
			End If
			'----- 最大文字数
			If Len(strLen) > maxString Then
				maxString = Len(strLen)
			End If
			'----- 最小文字数
			If Len(strLen) < minString Then
				minString = Len(strLen)
			End If
			'----- 空白文字数カウント
			work = strLen
			work = Replace(work, " ", "")
			work = Replace(work, "　", "")
			work = Replace(work, vbTab, "")
			totalSpace = totalSpace + Len(strLen) - Len(work)
			
			
			'----- カラム計算
			
			workX1 = Len(strLen)
			column = ""
			' Tabs are expanded to the next multiple of 8, measured by fCountStringBytes on the
			' expanded text so far. After "abc" (width 3) a tab adds 8 - 3 Mod 8 = 5 spaces,
			' giving width 8. A tab at width 8 adds a full 8.
			For i = 1 To workX1
				tmpChr = Mid(strLen, i, 1)
				If tmpChr = vbTab Then
					column = column & Space(8 - fCountStringBytes(column) Mod 8)
				Else
					column = column & tmpChr
				End If
			Next i
			
			If fCountStringBytes(column) > maxColumn Then
				maxColumn = fCountStringBytes(column)
			End If
			If fCountStringBytes(column) < minColumn Then
				minColumn = fCountStringBytes(column)
			End If
		Loop 
		
		If totalLine = 0 Then
			minString = 0
			minColumn = 0
		End If
		
		MessageBox.Show("　総行数 " & Str(totalLine) & " 行" & vbCrLf & "　空行数 " & Str(spaceLine) & " 行" & vbCrLf & vbCrLf & "　総文字数    " & Str(totalString) & vbCrLf & "　空白文字数 " & Str(totalSpace) & vbCrLf & vbCrLf & "　最大文字数行 " & Str(maxString) & " 文字　　" & vbCrLf & "　最小文字数行 " & Str(minString) & " 文字　　" & vbCrLf & vbCrLf & "　最大カラム数行 " & Str(maxColumn) & " カラム　　" & vbCrLf & "　最小カラム数行 " & Str(minColumn) & " カラム　　" & vbCrLf, "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button2)
		
		' The statistics change no text and RewriteText is not called, so the buttons are restored
		' here. lastButton is left unchanged.
		Call RecoverAllButton()
		
		newButtonClick(11) = newButtonClick(11) + 1
		Call ChangeButtonColor(11)
		Me.Text = titleText
	End Sub
	
	
	Private Sub cmdDelChr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelChr.Click
		Dim tmpText As String
		Dim delNum As Double
		Dim delStep As Double
		Dim strBuf As String
		Dim newStr As New System.Text.StringBuilder
		Dim tmpItem As String
		Dim tmpStart As Integer
		Dim tmpInt As Integer
		Dim tmpEnd As Integer
		Dim readEnd As Short
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmDelChr.Hide()
		Call DisableAllButton()
		
		If editEnable = 1 Then
			tmpText = txtEdit.Text
		Else
			tmpText = clipBoardText
		End If
		
		
		' Val of non-numeric text is 0 and Int drops fractions, so bad or empty input fails the
		' 1..999 check below.
		delNum = Int(Val(frmDelChr.txtDelNum.Text))
		delStep = Int(Val(frmDelChr.txtDelStep.Text))
		
		If delNum < 1 Or delNum > 999 Then
			Beep()
			MessageBox.Show("「削除数」に1～999の数値を入れてください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		If delStep < 1 Or delStep > 999 Then
			Beep()
			MessageBox.Show("「削除間隔」に1～999の数値を入れてください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		
		readEnd = 0
		tmpStart = 1
		tmpInt = 1
		tmpEnd = Len(tmpText)
		
		Do While tmpStart <= tmpEnd
			tmpInt = InStr(tmpStart, tmpText, vbCrLf, CompareMethod.Binary)
			If tmpInt Then
				tmpItem = Mid(tmpText, tmpStart, tmpInt - tmpStart)
				tmpStart = tmpInt + 2
			Else
				tmpItem = Mid(tmpText, tmpStart)
				tmpStart = tmpEnd + 1
				readEnd = 1
			End If
			
			strBuf = tmpItem
			tmpItem = ""
			' With optStart1 checked, the first delStep characters of each line are kept before
			' deleting starts. Otherwise deleting starts at the first character.
			If frmDelChr.optStart1.Checked = True Then
				tmpItem = VB.Left(strBuf, delStep)
				strBuf = VB.Mid(strBuf, delStep + 1)
			End If
			
			' Each pass takes the next delNum+delStep characters, drops the first delNum and keeps
			' the rest. With delNum 2 and delStep 3, "abcdefghij" becomes "cde" plus "hij". With
			' optStart1 checked it becomes "abc" plus "fgh", and the final "ij" contributes
			' nothing.
			Do While Not (Len(strBuf) = 0)
				tmpItem = tmpItem & VB.Mid(VB.Left(strBuf, delNum + delStep), delNum + 1)
				strBuf = VB.Mid(strBuf, delNum + delStep + 1)
			Loop 
			
			newStr.Append(tmpItem & vbCrLf)
		Loop 
		
		
		' Every line is appended with CRLF. If the source's last line had none, the final CRLF is
		' removed so the output ends the way the input did. The length check keeps Remove within
		' range.
		If readEnd Then
			If newStr.Length >= 2 Then
				newStr.Remove(newStr.Length - 2, 2)
			End If
		End If
		
		Call RewriteText(newStr.ToString)
		
		newButtonClick(13) = newButtonClick(13) + 1
		lastButton = 13
		Call ChangeButtonColor(13)
	End Sub
	
	Private Sub cmdDelLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelLine.Click
		Dim delStep As Double
		Dim delNum As Double
		Dim tmpText As String
		Dim newStr As New System.Text.StringBuilder
		Dim tmpStart As Integer
		Dim tmpInt As Integer
		Dim tmpEnd As Integer
		Dim tmpLine As String
		Dim listPos As Short
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmDelLine.Hide()
		Call DisableAllButton()
		
		If editEnable = 1 Then
			tmpText = txtEdit.Text
		Else
			tmpText = clipBoardText
		End If
		
		
		delStep = Int(Val(frmDelLine.txtDelStep.Text))
		delNum = Int(Val(frmDelLine.txtDelNum.Text))
		
		
		If delStep < 1 Or delStep > 999 Or delNum < 1 Or delNum > 999 Then
			Beep()
			MessageBox.Show("「削除数」と「削除間隔」に1～999の数値を入れてください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		
		' listPos 0 is the deleting phase and 1 is the keeping phase. optStart0 makes the first
		' lines fall into the deleting phase.
		If frmDelLine.optStart0.Checked = True Then
			listPos = 0
		Else
			listPos = 1
		End If
		
		Dim counter As Short
		Dim listCount As Short
		Dim readEndFlag As Short
		
		listCount = 0
		counter = 0
		readEndFlag = 0
		
		tmpStart = 1
		tmpInt = 1
		tmpEnd = Len(tmpText)
		
		Do While tmpStart <= tmpEnd
			tmpInt = InStr(tmpStart, tmpText, vbCrLf, CompareMethod.Binary)
			If tmpInt Then
				tmpLine = Mid(tmpText, tmpStart, tmpInt - tmpStart)
				tmpStart = tmpInt + 2
			Else
				tmpLine = Mid(tmpText, tmpStart)
				tmpStart = tmpEnd + 1
				readEndFlag = 1
			End If
			
			If listPos = 0 Then
				counter = counter + 1
				If counter = delNum Then
					listPos = 1
					listCount = 0
				End If
			Else
				newStr.Append(tmpLine & vbCrLf)
				listCount = listCount + 1
				If listCount = delStep Then
					listPos = 0
					counter = 0
				End If
			End If
		Loop
		
		If readEndFlag Then
			If newStr.Length >= 2 Then
				newStr.Remove(newStr.Length - 2, 2)
			End If
		End If
		
		Call RewriteText(newStr.ToString)
		
		newButtonClick(15) = newButtonClick(15) + 1
		lastButton = 15
		Call ChangeButtonColor(15)
	End Sub
	
	Private Sub cmdDelString_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelString.Click
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		' The two count-based options go to DelStringNumber. Any other choice goes to
		' DelStringString.
		If frmDelString.optDelNum.Checked = True Or frmDelString.optDelNumX.Checked = True Then
			Call DelStringNumber()
		Else
			Call DelStringString()
		End If
	End Sub
	
	Private Sub DelStringString()
		Dim delStr As String
		Dim tmpText As String
		Dim newStr As New System.Text.StringBuilder
		Dim tmpItem As String
		Dim tmpStart As Integer
		Dim tmpInt As Integer
		Dim tmpEnd As Integer
		Dim readEnd As Short
		Dim convId As Short
		
		frmDelString.Hide()
		Call DisableAllButton()
		
		If editEnable = 1 Then
			tmpText = txtEdit.Text
		Else
			tmpText = clipBoardText
		End If
		
		
		' delStr comes from the text box of whichever option is checked. If none is checked it
		' stays Nothing, whose Len is 0, so the check below rejects it.
		If frmDelString.optDelStr1.Checked = True Then
			delStr = frmDelString.txtDelStr1.Text
		End If
		If frmDelString.optDelStr2.Checked = True Then
			delStr = frmDelString.txtDelStr2.Text
		End If
		If frmDelString.optDelStr1X.Checked = True Then
			delStr = frmDelString.txtDelStr1X.Text
		End If
		If frmDelString.optDelStr2X.Checked = True Then
			delStr = frmDelString.txtDelStr2X.Text
		End If
		
		If Len(delStr) = 0 Then
			Beep()
			MessageBox.Show("文字列を指定してください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		
		readEnd = 0
		tmpStart = 1
		tmpInt = 1
		tmpEnd = Len(tmpText)
		
		Do While tmpStart <= tmpEnd
			tmpInt = InStr(tmpStart, tmpText, vbCrLf, CompareMethod.Binary)
			If tmpInt Then
				tmpItem = Mid(tmpText, tmpStart, tmpInt - tmpStart)
				tmpStart = tmpInt + 2
			Else
				tmpItem = Mid(tmpText, tmpStart)
				tmpStart = tmpEnd + 1
				readEnd = 1
			End If
			
			' Non-X modes keep text from a match. With optDelTop checked, the first occurrence is
			' used: optDelStr1 keeps the match and what follows, and optDelStr2 keeps only what
			' follows. For "ab:cd:ef" with ":", these give ":cd:ef" and "cd:ef". Lines with no
			' match are unchanged.
			If frmDelString.optDelStr1.Checked = True Or frmDelString.optDelStr2.Checked = True Then
				If frmDelString.optDelTop.Checked = True Then
					convId = InStr(tmpItem, delStr, CompareMethod.Binary)
					If convId <> 0 Then
						If frmDelString.optDelStr1.Checked = True Then
							tmpItem = VB.Mid(tmpItem, convId)
						Else
							tmpItem = VB.Mid(tmpItem, convId + Len(delStr))
						End If
					End If
				Else
					' Reversing the line and delStr makes InStr find the last occurrence. Keeping
					' from the reversed match then trims text after it. For "ab:cd:ef", optDelStr1
					' gives "ab:cd:" and optDelStr2 gives "ab:cd".
					tmpItem = StrReverse(tmpItem)
					delStr = StrReverse(delStr)
					convId = InStr(tmpItem, delStr, CompareMethod.Binary)
					If convId <> 0 Then
						If frmDelString.optDelStr1.Checked = True Then
							tmpItem = VB.Mid(tmpItem, convId)
						Else
							tmpItem = VB.Mid(tmpItem, convId + Len(delStr))
						End If
					End If
					tmpItem = StrReverse(tmpItem)
					' delStr is reversed back because it is reused on the next line. Skipping this
					' would make every other line search for the reversed string.
					delStr = StrReverse(delStr)
				End If
			Else
				' X modes keep text before a match. With optDelTop checked, the reversal targets
				' the last occurrence, and Left on the reversed line keeps what followed it. For
				' "ab:cd:ef", optDelStr1X gives "ef" and optDelStr2X gives ":ef", which includes
				' the match.
				If frmDelString.optDelTop.Checked = True Then
					tmpItem = StrReverse(tmpItem)
					delStr = StrReverse(delStr)
					convId = InStr(tmpItem, delStr, CompareMethod.Binary)
					If convId <> 0 Then
						If (frmDelString.optDelStr1X.Checked = True) Then
							tmpItem = VB.Left(tmpItem, convId - 1)
						Else
							tmpItem = VB.Left(tmpItem, convId + Len(delStr) - 1)
						End If
					End If
					tmpItem = StrReverse(tmpItem)
					delStr = StrReverse(delStr)
				Else
					' Without optDelTop, the first occurrence is used: optDelStr1X keeps "ab" and
					' optDelStr2X keeps "ab:" from "ab:cd:ef".
					convId = InStr(tmpItem, delStr, CompareMethod.Binary)
					If convId <> 0 Then
						If (frmDelString.optDelStr1X.Checked = True) Then
							tmpItem = VB.Left(tmpItem, convId - 1)
						Else
							tmpItem = VB.Left(tmpItem, convId + Len(delStr) - 1)
						End If
					End If
				End If
			End If
			newStr.Append(tmpItem & vbCrLf)
		Loop 
		
		If readEnd Then
			If newStr.Length >= 2 Then
				newStr.Remove(newStr.Length - 2, 2)
			End If
		End If
		
		Call RewriteText(newStr.ToString)
		
		' Deleting by string and deleting by count both record their click under the same slot,
		' 34.
		newButtonClick(34) = newButtonClick(34) + 1
		lastButton = 34
		Call ChangeButtonColor(34)
	End Sub
	
	Private Sub DelStringNumber()
		Dim delLeng As Double
		Dim tmpText As String
		Dim newStr As New System.Text.StringBuilder
		Dim tmpItem As String
		Dim tmpStart As Integer
		Dim tmpInt As Integer
		Dim tmpEnd As Integer
		Dim readEnd As Short
		
		frmDelString.Hide()
		Call DisableAllButton()
		
		If editEnable = 1 Then
			tmpText = txtEdit.Text
		Else
			tmpText = clipBoardText
		End If
		
		
		If frmDelString.optDelNum.Checked = True Then
			' Unlike the other dialogs, this value is not passed through Int, so only the range
			' 1..9999 is checked.
			delLeng = Val(frmDelString.txtDelNumber.Text)
		Else
			delLeng = Val(frmDelString.txtDelNumberX.Text)
		End If
		
		
		If delLeng < 1 Or delLeng > 9999 Then
			Beep()
			MessageBox.Show("1～9999の数値を入れてください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		readEnd = 0
		tmpStart = 1
		tmpInt = 1
		tmpEnd = Len(tmpText)
		
		Do While tmpStart <= tmpEnd
			tmpInt = InStr(tmpStart, tmpText, vbCrLf, CompareMethod.Binary)
			If tmpInt Then
				tmpItem = Mid(tmpText, tmpStart, tmpInt - tmpStart)
				tmpStart = tmpInt + 2
			Else
				tmpItem = Mid(tmpText, tmpStart)
				tmpStart = tmpEnd + 1
				readEnd = 1
			End If
			
			
			' For "abcdef" with a count of 2: optDelNum drops the first 2 ("cdef") or the last 2
			' ("abcd"). The X options instead keep the last 2 ("ef") or the first 2 ("ab").
			If frmDelString.optDelNum.Checked = True Then
				If frmDelString.optDelTop.Checked = True Then
					tmpItem = VB.Mid(tmpItem, delLeng + 1)
				Else
					' A line no longer than the count becomes empty here rather than passing a
					' zero or negative length to Left.
					If Len(tmpItem) - delLeng <= 0 Then
						tmpItem = ""
					Else
						tmpItem = VB.Left(tmpItem, Len(tmpItem) - delLeng)
					End If
				End If
			Else
				If frmDelString.optDelTop.Checked = True Then
					tmpItem = VB.Right(tmpItem, delLeng)
				Else
					tmpItem = VB.Left(tmpItem, delLeng)
				End If
			End If
			newStr.Append(tmpItem & vbCrLf)
		Loop 
		
		If readEnd Then
			If newStr.Length >= 2 Then
				newStr.Remove(newStr.Length - 2, 2)
			End If
		End If
		
		Call RewriteText(newStr.ToString)
		
		newButtonClick(34) = newButtonClick(34) + 1
		lastButton = 34
		Call ChangeButtonColor(34)
	End Sub
	
	Private Sub cmdDupLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDupLine.Click
		Dim dupNum As Double
		Dim i As Integer
		Dim tmpText As String
		Dim newStr As New System.Text.StringBuilder
		Dim tmpStart As Integer
		Dim tmpInt As Integer
		Dim tmpEnd As Integer
		Dim tmpLine As String
		Dim readEnd As Short
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmDupLine.Hide()
		Call DisableAllButton()
		
		If editEnable = 1 Then
			tmpText = txtEdit.Text
		Else
			tmpText = clipBoardText
		End If
		
		
		dupNum = Int(Val(frmDupLine.txtDupNumber.Text))
		
		If dupNum < 1 Or dupNum > 999 Then
			Beep()
			MessageBox.Show("1～999の数値を入れてください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		readEnd = 0
		tmpStart = 1
		tmpInt = 1
		tmpEnd = Len(tmpText)
		
		Do While tmpStart <= tmpEnd
			tmpInt = InStr(tmpStart, tmpText, vbCrLf, CompareMethod.Binary)
			If tmpInt Then
				tmpLine = Mid(tmpText, tmpStart, tmpInt - tmpStart)
				tmpStart = tmpInt + 2
			Else
				tmpLine = Mid(tmpText, tmpStart)
				tmpStart = tmpEnd + 1
				readEnd = 1
			End If
			
			' Each line is written dupNum+1 times, each copy followed by CRLF. With dupNum 2, "a"
			' becomes three "a" lines.
			For i = 1 To dupNum + 1
				newStr.Append(tmpLine & vbCrLf)
			Next i
		Loop 
		
		If readEnd Then
			If newStr.Length >= 2 Then
				newStr.Remove(newStr.Length - 2, 2)
			End If
		End If
		
		Call RewriteText(newStr.ToString)
		
		newButtonClick(16) = newButtonClick(16) + 1
		lastButton = 16
		Call ChangeButtonColor(16)
	End Sub
	
	Private Sub cmdDupString_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDupString.Click
		Dim dupNum As Double
		Dim i As Integer
		Dim tmpText As String
		Dim newStr As New System.Text.StringBuilder
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmDupString.Hide()
		Call DisableAllButton()
		
		If editEnable = 1 Then
			tmpText = txtEdit.Text
		Else
			tmpText = clipBoardText
		End If
		
		dupNum = Int(Val(frmDupString.txtDupNumber.Text))
		
		If dupNum < 1 Or dupNum > 999 Then
			Beep()
			MessageBox.Show("1～999の数値を入れてください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		Dim tmpStart As Integer
		Dim tmpInt As Integer
		Dim tmpEnd As Integer
		Dim tmpLine As String
		Dim readEnd As Short
		readEnd = 0
		tmpStart = 1
		tmpInt = 1
		tmpEnd = Len(tmpText)
		
		Do While tmpStart <= tmpEnd
			tmpInt = InStr(tmpStart, tmpText, vbCrLf, CompareMethod.Binary)
			If tmpInt Then
				tmpLine = Mid(tmpText, tmpStart, tmpInt - tmpStart)
				tmpStart = tmpInt + 2
			Else
				tmpLine = Mid(tmpText, tmpStart)
				tmpStart = tmpEnd + 1
				readEnd = 1
			End If
			
			' The line's content is repeated dupNum+1 times within the same line before a single
			' CRLF. With dupNum 2, "ab" becomes "ababab".
			For i = 1 To dupNum + 1
				newStr.Append(tmpLine)
			Next i
			newStr.Append(vbCrLf)
		Loop 
		
		' As in the other handlers, the final CRLF is dropped when the source's last line had
		' none, so the line count matches the input.
		If readEnd Then
			If newStr.Length >= 2 Then
				newStr.Remove(newStr.Length - 2, 2)
			End If
		End If
		
		Call RewriteText(newStr.ToString)
		
		newButtonClick(17) = newButtonClick(17) + 1
		lastButton = 17
		Call ChangeButtonColor(17)
	End Sub
End Class

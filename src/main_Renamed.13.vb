' Three click handlers of the main form transform a working text, taken from the edit box when
' editEnable is 1 and from clipBoardText otherwise, and hand the result to RewriteText. Each of
' the three first puts a processing marker in the title and calls DoEvents so the marker is
' painted, then calls DisableAllButton before reading its input. After rewriting, each raises its
' own slot in newButtonClick, stores that index in lastButton and passes it to ChangeButtonColor.
' Line joining and string replacement read their settings from the frmJoinLine and
' frmReplaceString dialogs, which they hide first.
Option Strict Off
Option Explicit On
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdJoinLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdJoinLine.Click
		Dim JoinChrs As String
		Dim i As Integer
		Dim joinNo As Short
		Dim JoinedText As String
		Dim length, pos1, pos2 As Integer
		Dim JoinSts As System.Text.StringBuilder
		Dim kore, head1 As String
		
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmJoinLine.Hide()
		
		Call DisableAllButton()
		
		If editEnable = 1 Then
			JoinedText = txtEdit.Text
		Else
			JoinedText = clipBoardText
		End If
		
		JoinSts = New System.Text.StringBuilder
		
		JoinChrs = ""
		' The chosen characters mark a paragraph start: a line beginning with any of them keeps
		' the line break before it. If chkDanraku is unchecked the set is emptied, so InStr never
		' matches and every non-blank line is joined to the previous one.
		If frmJoinLine.chkOtherChrs.CheckState = 1 Then
			JoinChrs = JoinChrs & frmJoinLine.txtOtherChrs.Text
		End If
		
		If frmJoinLine.chkBlanc.CheckState = 1 Then
			JoinChrs = JoinChrs & "　"
		End If
		
		If frmJoinLine.chkBlancHan.CheckState = 1 Then
			JoinChrs = JoinChrs & " "
		End If
		
		If frmJoinLine.chkBlancTab.CheckState = 1 Then
			JoinChrs = JoinChrs & vbTab
		End If
		
		If frmJoinLine.chkDanraku.CheckState = 0 Then
			JoinChrs = ""
		End If
		
		' Lines are split on CRLF only: pos2 is the start of the current line and pos1 is the next
		' CRLF. joinNo records that the last line had no trailing CRLF.
		i = 0
		joinNo = 0
		pos2 = 1
		pos1 = 1
		length = Len(JoinedText)
		
		Do While pos2 <= length
			i = i + 1
			pos1 = InStr(pos2, JoinedText, vbCrLf)
			
			If pos1 Then
				kore = Mid(JoinedText, pos2, pos1 - pos2)
				pos2 = pos1 + 2
			Else
				kore = Mid(JoinedText, pos2)
				pos2 = length + 1
				joinNo = 1
			End If
			
			' The first line is stored as it is even when blank, so a leading blank line is lost
			' when a text line follows it.
			If i = 1 Then  '最初の行のとき
				JoinSts.Length = 0
				JoinSts.Append(kore)
			Else
				' A blank line appends a CRLF, and the check below then starts the next line on a
				' new line as well, so blank lines survive. For example, "ab CRLF cd CRLF CRLF ef"
				' becomes "abcd CRLF CRLF ef".
				If kore = "" Then
					JoinSts.Append(vbCrLf)
				Else
					head1 = Microsoft.VisualBasic.Left(kore, 1)
					
					'１番目の検査 行の先頭文字が連結文字なら改行しない
					If InStr(JoinChrs, head1) Then
						JoinSts.Append(vbCrLf & kore)
					Else
						'最後の文字が改行なら強制的に改行
						If JoinSts.Length >= 2 Then
							If JoinSts.Chars(JoinSts.Length - 2) = vbCr And JoinSts.Chars(JoinSts.Length - 1) = vbLf Then
								JoinSts.Append(vbCrLf & kore)
							Else
								JoinSts.Append(kore)
							End If
						Else
							JoinSts.Append(kore)
						End If
					End If
				End If
			End If
		Loop 
		
		' The result is made to end in CRLF. When the input lacked a final CRLF, joinNo removes
		' those two characters again, so the output also ends without one. Empty input skips the
		' loop and yields an empty string.
		If JoinSts.Length >= 2 Then
			If Not (JoinSts.Chars(JoinSts.Length - 2) = vbCr And JoinSts.Chars(JoinSts.Length - 1) = vbLf) Then
				JoinSts.Append(vbCrLf)
			End If
		End If
		
		If joinNo Then
			If JoinSts.Length >= 2 Then
				JoinSts.Remove(JoinSts.Length - 2, 2)
			End If
		End If
		
		Call RewriteText(JoinSts.ToString)
		
		newButtonClick(24) = newButtonClick(24) + 1
		lastButton = 24
		Call ChangeButtonColor(24)
	End Sub
	
	Private Sub cmdNECgaiji_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNECgaiji.Click
		Dim RepalceStr As String 'NEC定義外字のキャラクタコード
		Dim RepalceMoji As Object 'NEC定義外字の変換後の文字
		Dim j As Integer
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		' Each character here is paired by position with the element of RepalceMoji at the same
		' index, so both lists must keep the same length and order. For example, ⑫ is the 12th
		' character, so it becomes element 11, "(12)".
		RepalceStr = "①②③④⑤⑥⑦⑧⑨⑩⑪⑫⑬⑭⑮⑯⑰⑱⑲⑳ⅠⅡⅢⅣⅤⅥⅦⅧⅨⅩ㍉㌔㌢㍍㌘㌧㌃㌶㍑㍗㌍㌦㌣㌫㍊㌻㎜㎝㎞㎎㎏㏄㎡㍻〝〟№㏍℡㊤㊥㊦㊧㊨㈱㈲㈹㍾㍽㍼"
		
		Call DisableAllButton()
		
		Dim TextAfterReplace As String
		Dim originalText As String
		
		If editEnable = 1 Then
			originalText = txtEdit.Text
		Else
			originalText = clipBoardText
		End If
		
		' 〝 and 〟 map to characters computed from the code of "（" minus 2 and minus 1 rather than
		' to literals.
		RepalceMoji = New Object() {"(1)", "(2)", "(3)", "(4)", "(5)", "(6)", "(7)", "(8)", "(9)", "(10)", "(11)", "(12)", "(13)", "(14)", "(15)", "(16)", "(17)", "(18)", "(19)", "(20)", "I", "II", "III", "IV", "V", "VI", "VII", "VIII", "IX", "X", "ミリ", "キロ", "センチ", "メートル", "グラム", "トン", "アール", "ヘクタール", "リットル", "ワット", "カロリー", "ドル", "セント", "パーセント", "ミリバール", "ページ", "mm", "cm", "km", "mg", "kg", "cc", "m2", "平成", Chr(Asc("（") - 2), Chr(Asc("（") - 1), "No.", "KK", "TEL", "(上)", "(中)", "(下)", "(左)", "(右)", "(株)", "(有)", "(代)", "明治", "大正", "昭和"}
		
		TextAfterReplace = originalText
		
		' Mid is 1-based and the array is 0-based, hence j - 1. Each pass runs Replace over the
		' whole text, once per listed character.
		For j = 1 To Len(RepalceStr)
			TextAfterReplace = Replace(TextAfterReplace, Mid(RepalceStr, j, 1), RepalceMoji(j - 1))
		Next 
		
		Call RewriteText(TextAfterReplace)
		
		newButtonClick(21) = newButtonClick(21) + 1
		lastButton = 21
		Call ChangeButtonColor(21)
	End Sub
	
	Private Sub cmdReplaceString_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReplaceString.Click
		
		Dim TextAfterReplace As String
		Dim originalText As String
		Dim metacharacter As Short
		Dim kensakuStr, henkanStr As String
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmReplaceString.Hide()
		
		Call DisableAllButton()
		
		If editEnable = 1 Then
			originalText = txtEdit.Text
		Else
			originalText = clipBoardText
		End If
		
		'置換条件１の場合
		If frmReplaceString.optReplaceString1.Checked Then
			kensakuStr = frmReplaceString.txtReplaceStringX1.Text
			henkanStr = frmReplaceString.txtReplaceStringY1.Text
			metacharacter = frmReplaceString.chkReplaceMetacharacter1.CheckState
		End If
		
		'置換条件2の場合
		If frmReplaceString.optReplaceString2.Checked Then
			kensakuStr = frmReplaceString.txtReplaceStringX2.Text
			henkanStr = frmReplaceString.txtReplaceStringY2.Text
			metacharacter = frmReplaceString.chkReplaceMetacharacter2.CheckState
		End If
		
		'置換条件3の場合
		If frmReplaceString.optReplaceString3.Checked Then
			kensakuStr = frmReplaceString.txtReplaceStringX3.Text
			henkanStr = frmReplaceString.txtReplaceStringY3.Text
			metacharacter = frmReplaceString.chkReplaceMetacharacter3.CheckState
		End If
		
		'置換条件4の場合
		If frmReplaceString.optReplaceString4.Checked Then
			kensakuStr = frmReplaceString.txtReplaceStringX4.Text
			henkanStr = frmReplaceString.txtReplaceStringY4.Text
			metacharacter = frmReplaceString.chkReplaceMetacharacter4.CheckState
		End If
		
		'置換条件5の場合
		If frmReplaceString.optReplaceString5.Checked Then
			kensakuStr = frmReplaceString.txtReplaceStringX5.Text
			henkanStr = frmReplaceString.txtReplaceStringY5.Text
			metacharacter = frmReplaceString.chkReplaceMetacharacter5.CheckState
		End If
		
		' An empty search string is refused with a warning. The early return calls
		' RecoverAllButton after the earlier DisableAllButton and skips RewriteText and the click
		' count.
		If kensakuStr = "" Then
			Beep()
			MessageBox.Show("検索文字列を入力してください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		
		' With escapes enabled, \\ is parked in a placeholder first so that its second backslash
		' cannot start \n or \t. For example, a\\nb ends as the literal a\nb, while a\nb becomes
		' a, CRLF, b.
		If metacharacter = 1 Then
			kensakuStr = Replace(kensakuStr, "\\", "≡‡≡") 'ダミー文字と入れ換え
			kensakuStr = Replace(kensakuStr, "\n", vbCrLf)
			kensakuStr = Replace(kensakuStr, "\t", vbTab)
			kensakuStr = Replace(kensakuStr, "≡‡≡", "\") 'もとに戻す
			
			henkanStr = Replace(henkanStr, "\\", "≡‡≡") 'ダミー文字と入れ換え
			henkanStr = Replace(henkanStr, "\n", vbCrLf)
			henkanStr = Replace(henkanStr, "\t", vbTab)
			henkanStr = Replace(henkanStr, "≡‡≡", "\") 'もとに戻す
		End If
		
		' Replace substitutes every occurrence as a plain substring, not as a pattern.
		TextAfterReplace = Replace(originalText, kensakuStr, henkanStr)
		
		Call RewriteText(TextAfterReplace)
		
		newButtonClick(31) = newButtonClick(31) + 1
		lastButton = 31
		Call ChangeButtonColor(31)
		
	End Sub
	
	
	''' <summary>
	''' Has no Handles clause, so it runs only when called directly and just forwards to SaveOption.
	''' </summary>
	Private Sub cmdSaveOption_Click()
		
		Call SaveOption()
	End Sub
End Class

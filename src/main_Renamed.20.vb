' Rewrites the working text (the edit box when editing is enabled, otherwise the stored clipboard
' text) and hands the result to RewriteText. The ruby handler splits the text on CRLF and runs
' each line through a fixed order of optional passes set on frmRuby: turning （…） into 《…》,
' swapping non-ruby brackets for substitute marks, deleting ruby, deleting spaces inside ruby,
' merging neighbouring ruby groups and dropping needless ｜ markers. The multi-replace handler
' parses a separator-delimited rule list from frmMultiReplace and applies the rules in order. Both
' action handlers disable the buttons first, and the multi-replace error paths restore them before
' returning; the other handlers only show or hide option windows.
Option Strict Off
Option Explicit On
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	
	
	'0020 ルビ
	Private Sub cmdRuby_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRuby.Click
		' Break characters: a bracket standing right after one of these is not taken as following
		' a word, so it never becomes ruby.
		Const kyoto2 As String = " 　、。，．・：；？！〕｝〉》」』】≫…‥―" & vbTab
		' Characters allowed in a reading: a （…） group becomes ruby only if all its characters are
		' listed here, and a 《…》 group stays ruby only if all are. Besides kana it holds
		' full-width letters, some marks and spaces.
		Const hiragana As String = "ぁあぃいぅうぇえぉおかがきぎくぐけげこごさざしじすずせぜそぞただちぢっつづてでとどなにぬねのはばぱひびぴふぶぷへべぺほぼぽまみむめもゃやゅゆょよらりるれろゎわゐゑをん" & "ァアィイゥウェエォオカガキギクグケゲコゴサザシジスズセゼソゾタダチヂッツヅテデトドナニヌネノハバパヒビピフブプヘベペホボポマミムメモャヤュユョヨラリルレロヮワヰヱヲンヴ" & "ａｂｃｄｅｆｇｈｉｊｋｌｍｎｏｐｑｒｓｔｕｖｗｘｙｚ" & "ＡＢＣＤＥＦＧＨＩＪＫＬＭＮＯＰＱＲＳＴＵＶＷＸＹＺ" & "ー・ヽヾゝゞ丶／″＼　 " & vbTab
		Dim hostText As String
		Dim dummyString As String
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmRuby.Hide()
		
		Call DisableAllButton()
		
		If editEnable = 1 Then
			hostText = txtEdit.Text
		Else
			hostText = clipBoardText
		End If
		
		Dim tempString As New System.Text.StringBuilder
		
		' Set to 1 when the last line had no trailing CRLF, so the CRLF appended after it can be
		' taken off at the end.
		Dim in_text_end As Short = 0
		Dim start_point As Integer = 1
		Dim crlf_pos As Integer = 1
		Dim line_length As Integer = Len(hostText)
		
		Dim stock_text As String
		Dim space_pos As Integer
		Dim ruby_close_pos As Integer
		Dim ruby_col_inner, i_counter, ruby_space_count As Integer
		Dim ruby_open_mark As String
		Dim tag_jump, bar_pos As Integer
		Dim char_temp As String
		Dim hen1 As String
		Dim key_string, ruby_close_mark As String
		
		' Each pass takes one CRLF-terminated line. If the text ends with CRLF the loop stops
		' there, so no empty extra line is produced; empty input gives empty output.
		Do While start_point <= line_length
			crlf_pos = InStr(start_point, hostText, vbNewLine, CompareMethod.Binary)
			If crlf_pos <> 0 Then
				stock_text = Mid(hostText, start_point, crlf_pos - start_point)
				start_point = crlf_pos + 2
			Else
				stock_text = Mid(hostText, start_point)
				start_point = line_length + 1
				in_text_end = 1
			End If
			
			' Substitute marks for brackets judged not to be ruby. Each is one character, so
			' writing one over a 《 or 》 with Mid leaves every position in the line unchanged.
			If frmRuby.optKakko2.Checked = True Then
				ruby_open_mark = "〈"
				ruby_close_mark = "〉"
			Else
				ruby_open_mark = "≪"
				ruby_close_mark = "≫"
			End If
			
			hen1 = stock_text
			
			If frmRuby.chkChangeRuby.Checked = True Then
				'これは置きかえるために作る空文字
				dummyString = ""
				ruby_col_inner = 0
				ruby_space_count = 0
				
				' Copies hen1 into dummyString piece by piece; the copy grows in step with the
				' source, so a position in hen1 is the same position in dummyString, which lets
				' the Mid assignments below patch the copy in place.
				Do While ruby_col_inner <= Len(hen1)
					ruby_space_count = ruby_col_inner
					ruby_col_inner = ruby_col_inner + 1
					ruby_col_inner = InStr(ruby_col_inner, hen1, "（")
					If ruby_col_inner = 0 Then
						dummyString = dummyString & Mid(hen1, ruby_space_count + 1)
						Exit Do
					End If
					
					dummyString = dummyString & Mid(hen1, ruby_space_count + 1, ruby_col_inner - ruby_space_count)
					
					ruby_space_count = ruby_col_inner
					ruby_col_inner = ruby_col_inner + 1
					
					' If another （ comes before the next ）, the inner one becomes the opening
					' bracket, so only the innermost pair can turn into ruby.
					i_counter = InStr(ruby_col_inner, hen1, "（")
					ruby_col_inner = InStr(ruby_col_inner, hen1, "）")
					
					If i_counter > 0 And i_counter < ruby_col_inner Then
						dummyString = dummyString & Mid(hen1, ruby_space_count + 1, i_counter - ruby_space_count)
						ruby_space_count = i_counter
					End If
					
					If ruby_col_inner <> 0 Then
						dummyString = dummyString & Mid(hen1, ruby_space_count + 1, ruby_col_inner - ruby_space_count)
						
						' The （ must not start the line and must follow a non-break character.
						' Example: 漢字（かんじ） has （ at 3 and ） at 7; 字 is no break and かんじ is all
						' listed, so positions 3 and 7 become 《 and 》. An empty （） is never
						' converted because the For loop does not run.
						If ruby_space_count > 1 Then
							If InStr(kyoto2, Mid(hen1, ruby_space_count - 1, 1)) = 0 Then
								key_string = Mid(hen1, ruby_space_count + 1, ruby_col_inner - ruby_space_count - 1)
								For tag_jump = 1 To Len(key_string)
									If InStr(hiragana, Mid(key_string, tag_jump, 1)) Then
										If tag_jump = Len(key_string) Then
											Mid(dummyString, ruby_space_count, 1) = "《"
											Mid(dummyString, ruby_col_inner, 1) = "》"
											ruby_space_count = ruby_space_count + 1
										End If
									Else
										Exit For
									End If
								Next 
							End If
						End If
					Else
						' An unclosed （ copies the rest of the line unchanged.
						dummyString = dummyString & Mid(hen1, ruby_space_count + 1)
						Exit Do
					End If
				Loop 
				hen1 = dummyString
			End If
			
			'■ポイント２：ルビ部分の外側に括弧を入れる
			If frmRuby.chkCheckRuby.Checked = True Then
				dummyString = ""
				ruby_col_inner = 0
				ruby_space_count = 0
				dummyString = hen1
				' ruby_sign is 1 while a 《 is pending with no 》 yet; ruby_space_count then holds
				' that 《's position.
				Dim ruby_sign As Integer
				ruby_sign = 0
				
				Do While ruby_col_inner < Len(hen1)
					ruby_space_count = ruby_col_inner
					ruby_col_inner = ruby_col_inner + 1
					space_pos = InStr(ruby_col_inner, hen1, "《")
					ruby_close_pos = InStr(ruby_col_inner, hen1, "》")
					
					If space_pos = 0 And ruby_close_pos = 0 Then
						hen1 = dummyString
						Exit Do
					End If
					
					' Only a 》 remains: with nothing pending it is a stray close; otherwise it
					' closes the pending pair.
					If space_pos = 0 Then
						If ruby_sign = 0 Then
							Mid(dummyString, ruby_close_pos, 1) = ruby_close_mark
							tag_jump = tag_jump + 0.5
						Else
							ruby_sign = 0
						End If
						ruby_col_inner = ruby_close_pos
					ElseIf ruby_close_pos = 0 Then 
						Mid(dummyString, space_pos, 1) = ruby_open_mark
						tag_jump = tag_jump + 0.5
						ruby_space_count = space_pos
						ruby_col_inner = space_pos
						ruby_sign = 1
					Else
						' A second 《 before any 》 means the pending one was never closed, so that
						' earlier one is replaced and the new one becomes pending.
						If space_pos < ruby_close_pos Then
							If ruby_sign = 1 Then
								Mid(dummyString, ruby_space_count, 1) = ruby_open_mark
								tag_jump = tag_jump + 0.5
							Else
								ruby_sign = 1
							End If
							ruby_space_count = space_pos
							ruby_col_inner = space_pos
						Else
							If ruby_sign = 0 Then
								Mid(dummyString, ruby_close_pos, 1) = ruby_close_mark
								tag_jump = tag_jump + 0.5
							Else
								ruby_sign = 0
							End If
							ruby_col_inner = ruby_close_pos
						End If
					End If
				Loop 
				hen1 = dummyString
				
				'■ポイント３：ルビの中が平仮名でない場合は単語の括弧と合わせて外す
				dummyString = ""
				ruby_col_inner = 0
				ruby_space_count = 0
				dummyString = hen1
				
				' Demotes each 《…》 pair to the substitute marks when it cannot be a reading: the 《
				' starts the line, follows a break character, encloses nothing, or holds a
				' character outside the hiragana list. 字《かんじ》 keeps its pair; 字《ABC》 loses it
				' because half-width A is not listed.
				Do While ruby_col_inner < Len(hen1)
					ruby_col_inner = ruby_col_inner + 1
					space_pos = InStr(ruby_col_inner, hen1, "《")
					ruby_close_pos = InStr(ruby_col_inner, hen1, "》")
					
					If space_pos = 0 Then
						Exit Do
					ElseIf space_pos = 1 Then
						Mid(dummyString, space_pos, 1) = ruby_open_mark
						Mid(dummyString, ruby_close_pos, 1) = ruby_close_mark
						tag_jump = tag_jump + 1
					ElseIf InStr(kyoto2, Mid(hen1, space_pos - 1, 1)) > 0 Then
						Mid(dummyString, space_pos, 1) = ruby_open_mark
						Mid(dummyString, ruby_close_pos, 1) = ruby_close_mark
						tag_jump = tag_jump + 1
					ElseIf ruby_close_pos = space_pos + 1 Then
						Mid(dummyString, space_pos, 1) = ruby_open_mark
						Mid(dummyString, ruby_close_pos, 1) = ruby_close_mark
						tag_jump = tag_jump + 1
					Else
						key_string = Mid(hen1, space_pos + 1, ruby_close_pos - space_pos - 1)
						For tag_jump = 1 To Len(key_string)
							If InStr(hiragana, Mid(key_string, tag_jump, 1)) = 0 Then
								Mid(dummyString, space_pos, 1) = ruby_open_mark
								Mid(dummyString, ruby_close_pos, 1) = ruby_close_mark
								tag_jump = tag_jump + 1
								Exit For
							End If
						Next 
					End If
					' Resumes the search after the closing mark just handled.
					ruby_col_inner = ruby_close_pos
				Loop 
				
				hen1 = dummyString
			End If
			
			If frmRuby.chkDelRuby.Checked = True Then
				dummyString = ""
				ruby_col_inner = 1
				ruby_space_count = 0
				
				' Drops each 《, each 》 and everything between them; ruby_space_count is 1 inside a
				' group. 漢字《かんじ》 becomes 漢字.
				Do While ruby_col_inner <= Len(hen1)
					char_temp = Mid(hen1, ruby_col_inner, 1)
					ruby_col_inner = ruby_col_inner + 1
					If char_temp = "《" Then
						ruby_space_count = 1
						char_temp = ""
						tag_jump = tag_jump + 1
					End If
					If char_temp = "》" Then
						ruby_space_count = 0
						char_temp = ""
					End If
					If ruby_space_count = 1 Then
						char_temp = ""
					End If
					'プラスオプション「ルビ部分の「｜」も削除する」
					If char_temp = "｜" And frmRuby.chkDelRubyBar.Checked = True Then
						char_temp = ""
						bar_pos = bar_pos + 1
					End If
					
					dummyString = dummyString & char_temp
				Loop 
				hen1 = dummyString
			End If
			
			' Runs only when ruby is kept; removes half- and full-width spaces inside 《…》 but
			' keeps the brackets, so 《か ん》 becomes 《かん》.
			If frmRuby.chkDelSpace.Checked = True And frmRuby.chkDelRuby.Checked = False Then
				dummyString = ""
				ruby_col_inner = 1
				ruby_space_count = 0
				
				Do While ruby_col_inner <= Len(hen1)
					char_temp = Mid(hen1, ruby_col_inner, 1)
					ruby_col_inner = ruby_col_inner + 1
					If char_temp = "《" Then ruby_space_count = 1
					If char_temp = "》" Then ruby_space_count = 0
					If ruby_space_count = 1 Then
						If char_temp = " " Or char_temp = "　" Then
							char_temp = ""
							tag_jump = tag_jump + 1
						End If
					End If
					
					dummyString = dummyString & char_temp
				Loop 
				hen1 = dummyString
			End If
			
			'■ポイント２：単語の括弧を取る
			If frmRuby.chkJoinRuby.Checked = True And frmRuby.chkDelRuby.Checked = False Then
				dummyString = ""
				ruby_col_inner = 1
				ruby_space_count = 0
				
				Dim ruby_bracket_string As String
				Dim ruby_bracket_sign, ruby_bracket_count As Integer
				Dim before_string, now_string As String
				
				Dim ruby_tag_start, ruby_tag_end As Integer
				
				ruby_bracket_string = ""
				ruby_bracket_count = 0
				ruby_tag_end = 0
				now_string = ""
				ruby_tag_start = 0
				char_temp = ""
				
				Do While ruby_col_inner <= Len(hen1)
					char_temp = Mid(hen1, ruby_col_inner, 1)
					ruby_col_inner = ruby_col_inner + 1
					If ruby_space_count = 0 Then
						If char_temp <> "《" Then
							ruby_bracket_count = ruby_bracket_count + 1
							before_string = now_string
							now_string = char_temp
							dummyString = dummyString & char_temp
							char_temp = ""
						End If
					Else
						' A 《 inside an open group means the earlier 《 was not a ruby start, so it
						' is written out as plain text with the reading gathered so far, and the
						' new 《 starts the group.
						If char_temp = "《" Then
							dummyString = dummyString & "《" & ruby_bracket_string
							ruby_space_count = 0
							ruby_tag_end = 0
							ruby_bracket_string = ""
							ruby_bracket_count = ruby_bracket_count + 1
							before_string = now_string
							now_string = char_temp
						Else
							If char_temp <> "》" Then
								ruby_bracket_string = ruby_bracket_string & char_temp
								char_temp = ""
							End If
						End If
					End If
					If char_temp = "《" Then
						ruby_space_count = 1
						' ruby_tag_end counts 《 since the line start or the last flush above;
						' above 1 means an earlier group exists to merge into.
						ruby_tag_end = ruby_tag_end + 1
					End If
					
					If char_temp = "》" Then
						ruby_space_count = 0
						' Example: 漢《かん》字《じ》. The first group is written as is with ruby_tag_start
						' = 1, giving 漢《かん》字. At the second 》, 字 is inserted at 1 (漢字《かん》字), the
						' last two characters 》字 are cut and じ》 appended, giving 漢字《かんじ》;
						' ruby_tag_start moves to 2 for a further merge.
						If ruby_bracket_count = 1 And ruby_tag_end > 1 Then
							dummyString = Strings.Left(dummyString, ruby_tag_start) & now_string & Mid(dummyString, ruby_tag_start + 1)
							dummyString = Strings.Left(dummyString, Len(dummyString) - 2) & ruby_bracket_string & "》"
							ruby_bracket_sign = ruby_bracket_sign + 1
							ruby_tag_start = ruby_tag_start + 1
							char_temp = ""
						ElseIf before_string = "｜" And ruby_bracket_count = 2 And ruby_tag_end > 1 Then 'テキスト｜（テキスト）→ 《テキストテキスト》
							dummyString = Strings.Left(dummyString, ruby_tag_start) & now_string & Mid(dummyString, ruby_tag_start + 1)
							' Same merge, but three characters (》, ｜ and the base character) are
							' cut, so the ｜ disappears.
							dummyString = Strings.Left(dummyString, Len(dummyString) - 3) & ruby_bracket_string & "》"
							ruby_bracket_sign = ruby_bracket_sign + 1
							ruby_tag_start = ruby_tag_start + 1
							char_temp = ""
						Else
							' No merge: remember where this group's 《 begins, then write the whole
							' group.
							ruby_tag_start = Len(dummyString)
							dummyString = dummyString & "《" & ruby_bracket_string & "》"
							char_temp = ""
						End If
						ruby_bracket_string = ""
						ruby_bracket_count = 0
					End If
				Loop 
				hen1 = dummyString & char_temp
			End If
			
			' Removes a ｜ not needed to mark where base text begins: it follows a non-kanji
			' character or starts the line, and only kanji lie between it and the next 《. Kanji
			' means 一 to 龠 compared as strings, plus 々, 〆, 〇 and 仝. カナ｜漢字《かんじ》 becomes カナ漢字《かんじ》;
			' 日本｜漢字《かんじ》 keeps its ｜.
			If frmRuby.chkDelBar.Checked = True And frmRuby.chkDelRuby.Checked = False Then
				dummyString = ""
				ruby_col_inner = 1
				ruby_space_count = 0
				Dim ruby_counter, ruby_found, ruby_replace_text, ruby_before_space As Integer
				Dim after_string As String
				ruby_before_space = 0
				ruby_found = 0
				char_temp = ""
				
				Do While ruby_col_inner <= Len(hen1)
					' after_string holds the previous character; it is empty for the first one,
					' which compares as non-kanji.
					after_string = char_temp
					
					char_temp = Mid(hen1, ruby_col_inner, 1)
					ruby_col_inner = ruby_col_inner + 1
					' Any non-kanji character other than 《 cancels dropping a pending ｜.
					If char_temp <> "《" And (char_temp < "一" And char_temp <> "々" And char_temp <> "〆" And char_temp <> "〇" And char_temp <> "仝" Or char_temp > "龠") Then
						ruby_found = 1
					End If
					
					If char_temp = "｜" And ruby_space_count = 0 And (after_string < "一" And after_string <> "々" And after_string <> "〆" And after_string <> "〇" And after_string <> "仝" Or after_string > "龠") Then
						' Position the ｜ will take in dummyString once appended below; ruby_found
						' is reset because the ｜ itself just set it.
						ruby_counter = Len(dummyString) + 1
						ruby_before_space = 1
						ruby_found = 0
					End If
					If char_temp = "《" Then
						ruby_space_count = 1
						If ruby_before_space = 1 And ruby_found = 0 Then
							' Cuts the recorded ｜ out of the copy before the 《 is appended.
							dummyString = Strings.Left(dummyString, ruby_counter - 1) & Mid(dummyString, ruby_counter + 1)
							ruby_replace_text = ruby_replace_text + 1
						End If
						ruby_before_space = 0
					End If
					If char_temp = "》" Then
						ruby_space_count = 0
						ruby_found = 0
						ruby_before_space = 0
					End If
					dummyString = dummyString & char_temp
				Loop 
				hen1 = dummyString
			End If
			stock_text = hen1
			
			' Every line is written back with a CRLF, the last one included.
			tempString.Append(stock_text & vbNewLine)
		Loop 
		Dim outputString As String
		outputString = tempString.ToString
		
		' Takes off the CRLF added after a final line that had none, so the output ends as the
		' input did.
		If in_text_end <> 0 Then
			If tempString.Length >= 2 Then
				tempString.Remove(tempString.Length - 2, 2)
			End If
		End If
		
		RewriteText(tempString.ToString)
		
		newButtonClick(10) = newButtonClick(10) + 1
		lastButton = 10
		Call ChangeButtonColor(10)
	End Sub
	
	Private Sub cmdSetRuby_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetRuby.Click
		If frmRuby.Visible = False Then
			frmRuby.Show()
		Else
			frmRuby.Hide()
		End If
	End Sub
	
	
	'00002B 複数置換
	Private Sub cmdMultiReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMultiReplace.Click
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmMultiReplace.Hide()
		
		Call DisableAllButton()
		
		Dim textString, tempString1, tempString2, hostText As String
		
		If editEnable = 1 Then
			hostText = txtEdit.Text
		Else
			hostText = clipBoardText
		End If
		
		textString = hostText
		Dim kugiri As String
		' Only the first character of the separator box counts; empty or a half-width space stops
		' with a message and the buttons restored.
		kugiri = Strings.Left(frmMultiReplace.txtReplaceSeparator.Text, 1)
		If kugiri = "" Or kugiri = " " Then
			Call Beep()
			MessageBox.Show("区切り文字を指定してください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		tempString1 = frmMultiReplace.txtReplaceList.Text
		' Turns CRLF, lone LF and lone CR into CRLF; CRLF must first become CR or the last step
		' would double it. Tabs are removed, so a rule can only hold a tab through \t.
		tempString1 = Replace(tempString1, vbCrLf, vbCr)
		tempString1 = Replace(tempString1, vbLf, vbCr)
		tempString1 = Replace(tempString1, vbCr, vbCrLf)
		tempString1 = Replace(tempString1, vbTab, "")
		
		If tempString1 = "" Then
			Call Beep()
			MessageBox.Show("置換リストを入力してください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			Call RecoverAllButton()
			Exit Sub
		End If
		
		' A final CRLF lets the loop below always find one, so the last rule is read too.
		If Strings.Right(tempString1, 2) <> vbCrLf Then tempString1 = tempString1 & vbCrLf
		
		Dim tempString4, tempString3 As String
		Dim loop_counter As Integer
		
		' Rules run one after another on the whole text, so a later rule also sees what earlier
		' ones produced. loop_counter is the list line number shown in error messages.
		Do While tempString1 <> ""
			tempString4 = Strings.Left(tempString1, InStr(tempString1, vbCrLf) - 1)
			tempString1 = Mid(tempString1, InStr(tempString1, vbCrLf) + 2)
			
			loop_counter = loop_counter + 1
			If Strings.Left(tempString4, 2) = kugiri & kugiri Then
				'区切り文字は二個重なっていたら無視
			Else
				' Lines of only half- or full-width spaces are skipped.
				If Replace(Replace(tempString4, " ", ""), "　", "") = "" Then
					tempString4 = ""
				Else
					' With / as separator, /abc/xyz/ loses its leading / to give abc/xyz/; the
					' search text is abc, and the rest xyz/ loses one trailing / to give xyz. abc/
					' gives an empty replacement, deleting abc. A missing separator or empty
					' search text stops the run before the text is rewritten.
					If Strings.Left(tempString4, 1) = kugiri Then tempString4 = Mid(tempString4, 2)
					If InStr(tempString4, kugiri) = 0 Then
						Call Beep()
						MessageBox.Show("区切り文字がありません　　" & vbCrLf & "[" & Str(loop_counter) & " ] " & tempString4, "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
						Call RecoverAllButton()
						Exit Sub
					End If
					tempString3 = Strings.Left(tempString4, InStr(tempString4, kugiri) - 1)
					If tempString3 = "" Then
						Call Beep()
						MessageBox.Show("検索文字列がありません　　" & vbCrLf & "[" & Str(loop_counter) & " ] " & tempString4, "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
						Call RecoverAllButton()
						Exit Sub
					End If
					tempString2 = Mid(tempString4, InStr(tempString4, kugiri) + 1)
					If Strings.Right(tempString2, 1) = kugiri Then tempString2 = Strings.Left(tempString2, Len(tempString2) - 1)
					
					' \\ is parked on a placeholder first so \\n stays a backslash and n; then \n
					' becomes CRLF, \t a tab and the placeholder one backslash.
					If frmMultiReplace.chkReplaceMetacharacterMulti.Checked = True Then
						tempString3 = Replace(tempString3, "\\", "≡‡≡")
						tempString3 = Replace(tempString3, "\n", vbCrLf)
						tempString3 = Replace(tempString3, "\t", vbTab)
						tempString3 = Replace(tempString3, "≡‡≡", "\")
						tempString2 = Replace(tempString2, "\\", "≡‡≡")
						tempString2 = Replace(tempString2, "\n", vbCrLf)
						tempString2 = Replace(tempString2, "\t", vbTab)
						tempString2 = Replace(tempString2, "≡‡≡", "\")
					End If
					' Replaces every occurrence, case-sensitively by default.
					textString = Replace(textString, tempString3, tempString2)
				End If
			End If
		Loop 
		
		RewriteText(textString)
		
		newButtonClick(32) = newButtonClick(32) + 1
		lastButton = 32
		Call ChangeButtonColor(32)
	End Sub
	
	''' <summary>
	''' Toggles the rule-list window without running any replacement.
	''' </summary>
	Private Sub cmdSetMultiReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetMultiReplace.Click
		If frmMultiReplace.Visible = False Then
			frmMultiReplace.Show()
		Else
			frmMultiReplace.Hide()
		End If
	End Sub
	
	Private Sub cmdSetDelKakko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetDelKakko.Click
		If frmDelKakko.Visible = False Then
			frmDelKakko.Show()
		Else
			frmDelKakko.Hide()
		End If
	End Sub
End Class

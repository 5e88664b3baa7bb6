' Implements the main form's text commands: adding a string to the start or end of every line,
' putting spaces between half-width and full-width runs, converting full-width to half-width,
' wrapping lines to a width with line-start and line-end character rules, reversing line order,
' paging the clipboard in message boxes, and reloading the clipboard. The editing handlers share
' one path: they disable the buttons, read txtEdit when editEnable is 1 or clipBoardText
' otherwise, build a new string, pass it to RewriteText, then count the click in newButtonClick,
' store lastButton and recolor that button. The line-based editors split on CRLF only, and they
' remove the final CRLF they add when the source's last line had none, so a trailing break stays
' as it was. renewClipBoardText sets editEnable from the clipboard text's length, and that choice
' decides which source every editor reads.
Imports VB = Microsoft.VisualBasic

Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdInsString_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInsString.Click
		Dim tw_meta As Short
		Dim tw_text As String
		Dim tw_align As Short
		
		' The title change followed by DoEvents lets the form repaint the busy marker before the
		' loops below hold the UI thread.
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		frmInsString.Hide()
		DisableAllButton()
		
		Dim j As Short
		Dim w_text As String
		Dim w_pos1 As Integer
		Dim w_pos2 As Integer
		Dim w_loop As Integer
		Dim w_buff As System.Text.StringBuilder
		Dim w_txt1 As String
		
		If CInt(editEnable) = 1 Then
			w_text = txtEdit.Text
		Else 
			w_text = clipBoardText
		End If
		w_buff = New System.Text.StringBuilder()
		
		' The five option rows are tested in turn, so the last checked row wins; if none is
		' checked, tw_text stays Nothing, which compares equal to "" and raises the warning below.
		If frmInsString.optInsString1.Checked = True Then
			tw_text = frmInsString.txtInsString1.Text
			' CShort of a Boolean gives -1 for True and 0 for False, so tw_align is -1 exactly
			' when the row's "top" option is selected, and the loop prefixes only on -1.
			tw_align = CShort(frmInsString.optInsTop1.Checked)
			'UPGRADE_WARNING: ﾃﾞﾌｫﾙﾄ ﾌﾟﾛﾊﾟﾃｨ Checkbox.Value は新しい Me.chkInsMetacharacter.CheckState プロパティーに更新されました。 新しい動作を選択するためにフィールドを更新します。
			tw_meta = CShort(frmInsString.chkInsMetacharacter1.CheckState)
		End If
		If frmInsString.optInsString2.Checked = True Then
			tw_text = frmInsString.txtInsString2.Text
			tw_align = CShort(frmInsString.optInsTop2.Checked)
			'UPGRADE_WARNING: ﾃﾞﾌｫﾙﾄ ﾌﾟﾛﾊﾟﾃｨ Checkbox.Value は新しい Me.chkInsMetacharacter.CheckState プロパティーに更新されました。 新しい動作を選択するためにフィールドを更新します。
			tw_meta = CShort(frmInsString.chkInsMetacharacter2.CheckState)
		End If
		If frmInsString.optInsString3.Checked = True Then
			tw_text = frmInsString.txtInsString3.Text
			tw_align = CShort(frmInsString.optInsTop3.Checked)
			'UPGRADE_WARNING: ﾃﾞﾌｫﾙﾄ ﾌﾟﾛﾊﾟﾃｨ Checkbox.Value は新しい Me.chkInsMetacharacter.CheckState プロパティーに更新されました。 新しい動作を選択するためにフィールドを更新します。
			tw_meta = CShort(frmInsString.chkInsMetacharacter3.CheckState)
		End If
		If frmInsString.optInsString4.Checked = True Then
			tw_text = frmInsString.txtInsString4.Text
			tw_align = CShort(frmInsString.optInsTop4.Checked)
			'UPGRADE_WARNING: ﾃﾞﾌｫﾙﾄ ﾌﾟﾛﾊﾟﾃｨ Checkbox.Value は新しい Me.chkInsMetacharacter.CheckState プロパティーに更新されました。 新しい動作を選択するためにフィールドを更新します。
			tw_meta = CShort(frmInsString.chkInsMetacharacter4.CheckState)
		End If
		If frmInsString.optInsString5.Checked = True Then
			tw_text = frmInsString.txtInsString5.Text
			tw_align = CShort(frmInsString.optInsTop5.Checked)
			'UPGRADE_WARNING: ﾃﾞﾌｫﾙﾄ ﾌﾟﾛﾊﾟﾃｨ Checkbox.Value は新しい Me.chkInsMetacharacter.CheckState プロパティーに更新されました。 新しい動作を選択するためにフィールドを更新します。
			tw_meta = CShort(frmInsString.chkInsMetacharacter5.CheckState)
		End If
		If tw_text = "" Then
			Beep()
			MessageBox.Show("文字列が設定されていません　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
			RecoverAllButton()
			Exit Sub
		End If
		' tw_meta holds the CheckState, whose Checked value is 1.
		If tw_meta = 1 Then
			'メタ文字を変換する
			tw_text = Replace(tw_text, "\\", "≡‡≡")
			' Escaped backslashes were parked in a placeholder first, so "\\n" ends as a literal
			' backslash and n, not a line break; e.g. "a\nb\\t" becomes "a", CRLF, "b\t".
			tw_text = Replace(tw_text, "\n", vbCrLf)
			tw_text = Replace(tw_text, "\t", vbTab)
			tw_text = Replace(tw_text, "≡‡≡", "\")
		End If
		
		' w_pos2 is the 1-based start of the current line and w_loop the text length; j records
		' that the last segment had no CRLF after it.
		j = 0
		w_pos2 = 1
		w_pos1 = 1
		w_loop = Len(w_text)
		Do While w_pos2 <= w_loop
			' Lines are split on CRLF only, so a lone CR or LF stays inside a line; a CRLF at the
			' very end leaves nothing after it, so no extra empty line gets the string.
			w_pos1 = InStr(w_pos2, w_text, vbCrLf)
			If w_pos1 <> 0 Then
				w_txt1 = Mid(w_text, w_pos2, w_pos1 - w_pos2)
				w_pos2 = w_pos1 + 2
			Else
				w_txt1 = Mid(w_text, w_pos2)
				w_pos2 = w_loop + 1
				j = 1
			End If
			If tw_align = -1 Then
				w_txt1 = tw_text & w_txt1
			Else
				w_txt1 = w_txt1 & tw_text
			End If
            ' Each line, empty ones included, gets the string and a CRLF; with prefix "> ", "ab"
            ' CRLF "cd" becomes "> ab" CRLF "> cd", because the CRLF after "cd" is dropped below.
            ' Empty source skips the loop and gives an empty result.
            w_buff.Append(w_txt1 & vbCrLf)
		Loop 
		If j <> 0 Then
			If w_buff.Length >= 2 Then w_buff.Remove(w_buff.Length - 2, 2)
		End If
		RewriteText(w_buff.ToString())
		newButtonClick(33) = newButtonClick(33) + 1
		lastButton = 33
        ChangeButtonColor(33)
    End Sub
	
	
	''' <summary>
	''' Inserts a half-width space wherever a half-width and a full-width character meet directly.
	''' </summary>
	Private Sub cmdZenHanSpace_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdZenHanSpace.Click
		Dim w_char1 As String
		Dim w_flg As Short
		Dim length1 As Integer
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		frmZenHanSpace.Hide()
		DisableAllButton()
		
		Dim w_chars As String
		Dim w_text As String
		Dim w_buff As System.Text.StringBuilder
		Dim modIndex As Integer
		
		' Characters in w_chars separate runs and reset w_flg, so no space is added beside them;
		' the checkbox adds the user's own separators from txtSpaceChrs.
		w_chars = " " & "　" & vbTab & vbCr & vbLf
		If frmZenHanSpace.chkZenHanSpace.CheckState = System.Windows.Forms.CheckState.Checked Then
			w_chars = w_chars & frmZenHanSpace.txtSpaceChrs.Text
		End If
		If CInt(editEnable) = 1 Then
			w_text = txtEdit.Text
		Else 
			w_text = clipBoardText
		End If
		w_buff = New System.Text.StringBuilder()
		' w_flg is the class of the previous character: 0 for none or a separator, 1 for
		' half-width, 2 for full-width.
		w_flg = 0
		
		length1 = Len(w_text)
		
		For modIndex = 1 To length1
			w_char1 = Mid(w_text, modIndex, 1)
			If InStr(w_chars, w_char1) <> 0 Then
				w_flg = 0
			Else
				' 文字コードが0から255なら半角文字
				If Asc(w_char1) >= 0 And Asc(w_char1) <= 255 Then
					If w_flg = 2 Then w_buff.Append(" ") '全角の後の半角の前に半角スペース
					w_flg = 1
				Else
					If w_flg = 1 Then w_buff.Append(" ") '半角の後の全角の前に半角スペース
					w_flg = 2
				End If
			End If
			' The current character is always copied, so the output differs from the input only by
			' the inserted spaces.
			w_buff.Append(w_char1)
		Next 
		
		RewriteText(w_buff.ToString())
		newButtonClick(4) = newButtonClick(4) + 1
		lastButton = 4
        ChangeButtonColor(4)
    End Sub
	
	
	'全角→半角
	Private Sub Zenkaku()
		' Builds two lookup strings from the frmZenkakuHankaku checkboxes, then converts the
		' source one character at a time and passes the result to RewriteText.
		Dim w_Char1 As String
		Dim w_Hankaku As String
		Dim w_ZenkakuEx As String
		Dim length1 As Integer
		Dim modIndex As Integer
		
		Dim w_ZenkakuSet1 As String
		Dim w_ZenkakuSet2 As String
		Dim w_ZenkakuSet3 As String
		
		'全角カタカナ
		w_ZenkakuSet1 = "アイウエオカキクケコサシスセソタチツテトナニヌネノハヒフヘホマミムメモヤユヨラリルレロワヲンガギグゲゴザジズゼゾダヂヅデドバビブベボパピプペポァィゥェォャュョッー゜゛"
		'ひらがな
		w_ZenkakuSet2 = "ぁあぃいぅうぇえぉおかがきぎくぐけげこごさざしじすずせぜそぞただちぢっつづてでとどなにぬねのはばぱひびぴふぶぷへべぺほぼぽまみむめもゃやゅゆょよらりるれろゎわをんー゜゛"
		'ひらがなに対応する全角カタカナ
		w_ZenkakuSet3 = "ァアィイゥウェエォオカガキギクグケゲコゴサザシジスズセゼソゾタダチヂッツヅテデトドナニヌネノハバパヒビピフブプヘベペホボポマミムメモャヤュユョヨラリルレロヮワヲンー゜゛"
		
		' w_ZenkakuEx collects the full-width characters that StrConv narrows directly; each
		' checked option appends its group, and the symbol option appends whatever the user typed.
		w_ZenkakuEx = ""
		If frmZenkakuHankaku.chkZenkakuNumber.CheckState = System.Windows.Forms.CheckState.Checked Then
			w_ZenkakuEx = w_ZenkakuEx & "０１２３４５６７８９"
		End If
		If frmZenkakuHankaku.chkZenkakuAlpha.CheckState = System.Windows.Forms.CheckState.Checked Then
			w_ZenkakuEx = w_ZenkakuEx & "ＡＢＣＤＥＦＧＨＩＪＫＬＭＮＯＰＱＲＳＴＵＶＷＸＹＺａｂｃｄｅｆｇｈｉｊｋｌｍｎｏｐｑｒｓｔｕｖｗｘｙｚ"
		End If
		If frmZenkakuHankaku.chkZenkakuSpace.CheckState = System.Windows.Forms.CheckState.Checked Then
			w_ZenkakuEx = w_ZenkakuEx & "　"
		End If
		If frmZenkakuHankaku.chkZenkakuKana.CheckState = System.Windows.Forms.CheckState.Checked Then
			w_ZenkakuEx = w_ZenkakuEx & "アイウエオカキクケコサシスセソタチツテトナニヌネノハヒフヘホマミムメモヤユヨラリルレロワヲンガギグゲゴザジズゼゾダヂヅデドバビブベボパピプペポァィゥェォャュョッー゜゛ヴ"
		End If
		If frmZenkakuHankaku.chkZenkakuKigou.CheckState = System.Windows.Forms.CheckState.Checked Then
			w_ZenkakuEx = w_ZenkakuEx & frmZenkakuHankaku.txtZenkakuKigou.Text
		End If
		
		' w_Hankaku lists the hiragana to convert through the aligned sets above; each of its
		' characters must also appear in w_ZenkakuSet2, or the lookup below gets position 0 and
		' Mid raises an error.
		w_Hankaku = ""
		If frmZenkakuHankaku.chkZenkakuHirakana.CheckState = System.Windows.Forms.CheckState.Checked Then
			w_Hankaku = w_Hankaku & "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほまみむめもやゆよらりるれろわをんがぎぐげござじずぜぞだぢづでどばびぶべぼぱぴぷぺぽぁぃぅぇぉゃゅょっー゜゛"
		End If
		
		DisableAllButton()
		
		Dim w_text As String
		Dim w_buff As System.Text.StringBuilder
		Dim w_KanaFlg As Short
		
		If CInt(editEnable) = 1 Then
			w_text = txtEdit.Text
		Else 
			w_text = clipBoardText
		End If
		w_buff = New System.Text.StringBuilder()
		
		length1 = Len(w_text)
		' w_KanaFlg is 1 while the scan is inside a katakana run.
		w_KanaFlg = 0
		
		For modIndex = 1 To length1
			w_Char1 = Mid(w_text, modIndex, 1)
			'半角連続のカタカナ二文字目の「ー」か？
			If frmZenkakuHankaku.chkZenkakuKana.CheckState = System.Windows.Forms.CheckState.Checked And w_Char1 = "ー" And w_KanaFlg = 1 Then
				' With the katakana option on, a prolonged sound mark directly after katakana
				' becomes the half-width mark before the set lookups below.
				w_Char1 = "ｰ"
			End If
			' The range test covers the katakana block from ァ to ヴ; both prolonged marks are
			' tested separately.
			If w_Char1 >= "ァ" And w_Char1 <= "ヴ" Or w_Char1 = "ー" Or w_Char1 = "ｰ" Then
				'「ー」はカタカナに続く場合のみカタカナとみなす
				If (w_Char1 = "ー" Or w_Char1 = "ｰ") And w_KanaFlg = 0 Then
					' A prolonged mark only continues a run that already started: in "ーア" the flag
					' stays 0 for ー and is set by ア, while in "アー" it stays 1.
					w_KanaFlg = 0
				Else
					w_KanaFlg = 1
				End If
				'全角カタカナ以外(改行を除く)は、w_KanaFlg=0にして続行
			ElseIf w_Char1 <> vbCr And w_Char1 <> vbLf Then 
				w_KanaFlg = 0
			End If
			' Each step overwrites w_Char1, so a character the katakana step already changed to ｰ
			' is looked up in its new form.
			If InStr(w_ZenkakuEx, w_Char1) <> 0 Then
				w_Char1 = StrConv(w_Char1, VbStrConv.Narrow)
				If w_Char1 = "￥" Then w_Char1 = "\"
			End If
			If InStr(w_Hankaku, w_Char1) <> 0 Then
				' The hiragana's position in w_ZenkakuSet2 selects the katakana at the same
				' position in w_ZenkakuSet3: が is 12th in both and becomes ガ, which is then
				' narrowed.
				w_Char1 = Mid(w_ZenkakuSet3, InStr(w_ZenkakuSet2, w_Char1), 1)
				w_Char1 = StrConv(w_Char1, VbStrConv.Narrow)
				If w_Char1 = "￥" Then w_Char1 = "\"
			End If
			w_buff.Append(w_Char1)
		Next 
		
		RewriteText(w_buff.ToString())
		newButtonClick(3) = newButtonClick(3) + 1
		lastButton = 3
        ChangeButtonColor(3)
    End Sub
	
	
    ''' <summary>
    ''' Reloads the clipboard text and, if an operation was applied since the last reload, clears
    ''' the click counts and button colors.
    ''' </summary>
    Private Sub cmmGetNewClip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmmGetNewClip.Click
        clipBoardText = My.Computer.Clipboard.GetText
        ' saveClipBoardText runs before renewClipBoardText, which then decides from the new text's
        ' length whether txtEdit is editable.
        saveClipBoardText()
        renewClipBoardText()
        ' lastButton is left at 0 after a reset, so a second reload with no operation in between
        ' skips the resets.
        If lastButton <> 0 Then
            ' ボタンの押下状態をリセット
            clearButtonClickArray()
            resetButtonColor()
            setOldButtonColor()
            setNewButtonColor()
            lastButton = 0
        End If
    End Sub


    ''' <summary>
    ''' Shows clipBoardText and sets editEnable: 1 makes the handlers read txtEdit, 0 makes them
    ''' read clipBoardText, which happens for text longer than maxTextLength.
    ''' </summary>
    Private Sub renewClipBoardText()
        cmdUndo.Enabled = False
        ' A length equal to maxTextLength is still editable; only longer text disables the box.
        If Len(clipBoardText) > maxTextLength Then
            editEnable = 0
            editEnableOld = 0
            txtEdit.Enabled = False
            txtEdit.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000A)
            ' The box then holds only a notice, padded with ideographic spaces (ChrW(12288)); the
            ' edit buttons still work, on clipBoardText.
            txtEdit.Text = vbCrLf & vbCrLf & vbCrLf & _
            New String(ChrW(12288), 10) & _
            "テキストが大きすぎるので編集窓は使用できません" & vbCrLf & _
            vbCrLf & _
            New String(ChrW(12288), 16) & _
            "(編集ボタンは有効です)"
        Else
            editEnable = 1
            editEnableOld = 1
            txtEdit.Enabled = True
            txtEdit.BackColor = System.Drawing.Color.White
            txtEdit.Text = clipBoardText
        End If
    End Sub

    ''' <summary>
    ''' Wraps each line to a width counted with fCountStringBytes, with options to drop leading
    ''' blanks on wrapped lines and to apply line-end and line-start character rules.
    ''' </summary>
    Private Sub cmdSplitLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSplitLine.Click
        Dim w_chars, w_text As String
        Dim w_length1 As Integer
        Dim w_sp_position As Integer
        Dim w_char1 As String
        Dim w_byte1 As Integer
        Dim w_txt1 As String
        Dim pos1 As Integer
        Dim pos2 As Integer
        Dim w_dummy As String
        Dim w_lastCode As System.Text.StringBuilder
        Dim w_lastLength As Integer
        Dim w_linelen As Integer
        Dim w_char2 As String
        Dim w_byte2 As Integer
        Dim mode_index As Integer
        Dim w_adjust2 As Short

        Me.Text = titleText & " <処理中>"
        System.Windows.Forms.Application.DoEvents()
        frmSplitLine.Hide()
        DisableAllButton()

        ' Only space, ideographic space and tab count as blanks for the leading-blank option.
        w_chars = " " & "　" & vbTab

        If editEnable = 1 Then
            w_text = txtEdit.Text
        Else
            w_text = clipBoardText
        End If
        ' w_lastCode is the whole output buffer; w_lastLength is its length just after the most
        ' recent line break added at the end of a chunk.
        w_lastCode = New System.Text.StringBuilder

        ' Val reads the leading number and Int drops the fraction, so "12.7" gives 12 and
        ' non-numeric text gives 0, which fails the 1 to 9999 check.
        w_linelen = CInt(Int(CDbl(Val(frmSplitLine.txtColumn.Text))))
        If w_linelen < 1 Or w_linelen > 9999 Then
            Beep()
            MessageBox.Show("「1行の文字数」に1～9999の数値を入れてください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            RecoverAllButton()
            Exit Sub
        End If

        ' w_adjust2 marks a last source line without CRLF, so the final CRLF added for it is
        ' removed at the end.
        w_adjust2 = 0
        pos1 = 1
        pos2 = 1
        w_length1 = Len(w_text)
        Do While pos1 <= w_length1
            pos2 = InStr(pos1, w_text, vbCrLf)
            If pos2 <> 0 Then
                w_txt1 = Mid(w_text, pos1, pos2 - pos1)
                pos1 = pos2 + 2
            Else
                w_txt1 = Mid(w_text, pos1)
                pos1 = w_length1 + 1
                w_adjust2 = 1
            End If

            ' Empty source lines are kept as bare CRLFs and never wrapped.
            If w_txt1 = "" Then
                w_lastCode.Append(vbCrLf) '空行はそのまま追加
            Else
                ' mode_index counts characters taken from the current source line and is reset
                ' only here, so it is 1 only for that line's first character.
                mode_index = 0

                Do
                    w_sp_position = 0

                    ' Each pass takes one character, so a chunk always consumes at least one, even
                    ' a character wider than the limit on its own.
                    Do '左から切り出した1文字をバッファに追加するループ
                        w_char1 = VB.Left(w_txt1, 1)
                        mode_index = mode_index + 1

                        ' w_char2 and w_byte2 look ahead so the loop can stop before a character
                        ' that would not fit.
                        If Len(w_txt1) = 1 Then
                            w_txt1 = ""
                            w_char2 = ""
                            w_byte2 = 0
                        Else
                            w_txt1 = Mid(w_txt1, 2)
                            w_char2 = VB.Left(w_txt1, 1)
                            w_byte2 = fCountStringBytes(w_char2)
                        End If
                        ' If fCountStringBytes gives 2 for each kana and the width is 4: after あ
                        ' the width is 2 and い fits (2+2 < 5); after い it is 4 and the loop stops,
                        ' so "あいう" splits into "あい" and "う".
                        w_byte1 = fCountStringBytes(w_char1)
                        '行頭が空白か？それに続く全ての空白であれば、次の文字へ
                        If Not (frmSplitLine.chkDelTopSpace.CheckState = System.Windows.Forms.CheckState.Checked And w_sp_position = 0 And Not (mode_index = 1) And InStr(w_chars, w_char1) <> 0) Then
                            ' A blank is dropped only at the start of a wrapped continuation: the
                            ' option is on, this chunk is still empty, and it is not the source
                            ' line's first character, so original indentation is kept.
                            w_sp_position = w_sp_position + w_byte1
                            w_lastCode.Append(w_char1)
                        End If
                    Loop While w_sp_position < w_linelen And _
                               w_sp_position + w_byte2 < w_linelen + 1 And _
                               w_txt1 <> "" '行の長さに達するまで、本文がまだ残っていれば繰り返し

                    '追加した文字が無ければパス
                    If w_lastCode.Length <> w_lastLength Then
                        ' The enclosing check skips the line break when a continuation chunk added
                        ' nothing, for instance when only dropped blanks were left.
                        If w_txt1 <> "" Then '本文が残っていれば
                            ' A character banned at line end goes back to the front of the
                            ' remaining text and opens the next line. This can happen twice, and
                            ' only where the tool breaks the line, never at the line's own end. The
                            ' first move needs a width above 5, the second a width above 4.
                            If w_linelen > 5 Then
                                '行末禁則文字は次の行へ送る
                                If frmSplitLine.chkGyoumatsu.CheckState = System.Windows.Forms.CheckState.Checked And InStr(frmSplitLine.txtGyoumatsuChrs.Text, CStr(w_lastCode.Chars(w_lastCode.Length - 1))) <> 0 Then
                                    ' The moved character is put at the front of w_txt1, so it
                                    ' opens the next chunk and counts toward that chunk's width.
                                    w_txt1 = w_lastCode.Chars(w_lastCode.Length - 1) & w_txt1
                                    w_lastCode.Remove(w_lastCode.Length - 1, 1)
                                End If
                            End If
                        End If
                        ' The buffer length is checked again because the first move may have
                        ' shortened it.
                        If w_linelen > 4 And w_lastCode.Length <> 0 And w_txt1 <> "" Then
                            '行末禁則文字は次の行へ送る
                            If frmSplitLine.chkGyoumatsu.CheckState = System.Windows.Forms.CheckState.Checked And InStr(frmSplitLine.txtGyoumatsuChrs.Text, CStr(w_lastCode.Chars(w_lastCode.Length - 1))) <> 0 Then
                                w_txt1 = w_lastCode.Chars(w_lastCode.Length - 1) & w_txt1
                                w_lastCode.Remove(w_lastCode.Length - 1, 1)
                            End If
                        End If

                        '行頭禁則文字は前の行の最後にいれる
                        If frmSplitLine.chkGyoutou.CheckState = System.Windows.Forms.CheckState.Checked And frmSplitLine.optGyoutou1.Checked Then
                            If w_txt1 <> "" Then '本文が残っていれば
                                If InStr(frmSplitLine.txtGyoutouChrs.Text, VB.Left(w_txt1, 1)) <> 0 Then
                                    w_lastCode.Append(VB.Left(w_txt1, 1))
                                    w_txt1 = Mid(w_txt1, 2)
                                End If
                            End If

                            If w_txt1 <> "" Then '本文が残っていれば
                                If InStr(frmSplitLine.txtGyoutouChrs.Text, VB.Left(w_txt1, 1)) <> 0 Then
                                    w_lastCode.Append(VB.Left(w_txt1, 1))
                                    w_txt1 = Mid(w_txt1, 2)
                                End If
                            End If
                        End If
                        '行頭禁則文字の前の文字を次の行へ送る
                        If frmSplitLine.chkGyoutou.CheckState = System.Windows.Forms.CheckState.Checked And frmSplitLine.optGyoutou2.Checked Then
                            If w_txt1 <> "" Then '本文が残っていれば
                                If InStr(frmSplitLine.txtGyoutouChrs.Text, VB.Left(w_txt1, 1)) <> 0 And w_lastCode.Length >= 2 Then
                                    If w_lastCode.Length >= 2 Then
                                        ' An LF before the last character means that character is
                                        ' the chunk's only one, so it stays rather than leave an
                                        ' empty line; the length check covers the very first chunk
                                        ' the same way.
                                        If w_lastCode.Chars(w_lastCode.Length - 2) <> vbLf Then
                                            '改行の直後でなければ
                                            w_dummy = CStr(w_lastCode.Chars(w_lastCode.Length - 1))
                                            w_lastCode.Remove(w_lastCode.Length - 1, 1)
                                            w_txt1 = w_dummy & w_txt1
                                        End If
                                    End If
                                End If
                                ' This second pass covers a moved character that is itself
                                ' forbidden: with 」 and 。 listed, chunk "ab」" before "。" moves 」
                                ' and then b, leaving "a" and "b」。".
                                If InStr(frmSplitLine.txtGyoutouChrs.Text, VB.Left(w_txt1, 1)) <> 0 And w_lastCode.Length >= 2 Then
                                    If w_lastCode.Length >= 2 Then
                                        If w_lastCode.Chars(w_lastCode.Length - 2) <> vbLf Then
                                            '改行の直後でなければ
                                            w_dummy = CStr(w_lastCode.Chars(w_lastCode.Length - 1))
                                            w_lastCode.Remove(w_lastCode.Length - 1, 1)
                                            w_txt1 = w_dummy & w_txt1
                                        End If
                                    End If
                                End If
                            End If
                        End If

                        ' Every chunk ends with CRLF, including the last piece of a source line,
                        ' which is how each source line break is reproduced.
                        w_lastCode.Append(vbCrLf)
                        w_lastLength = w_lastCode.Length
                    End If

                Loop While w_txt1 <> "" '本文がまだ残っていれば繰り返し
            End If
        Loop
        ' Removing the final CRLF only when the source's last line lacked one keeps a trailing
        ' break as it was.
        If w_adjust2 <> 0 Then
            If w_lastCode.Length >= 2 Then w_lastCode.Remove(w_lastCode.Length - 2, 2)
        End If
        RewriteText(w_lastCode.ToString())
        newButtonClick(23) = newButtonClick(23) + 1
        lastButton = 23
        ChangeButtonColor(23)
    End Sub

    Private Sub optGyoutou1_Click()
    End Sub

    Private Sub FraKansuuji_DragDrop(ByRef Source As System.Windows.Forms.Control, ByRef X As Single, ByRef Y As Single)

    End Sub

    ''' <summary>
    ''' Reverses the order of the lines.
    ''' </summary>
    Private Sub cmdGyoujunHanten_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGyoujunHanten.Click
        Dim w_rows As Integer
        Dim w_array() As String
        Dim w_flg As Short
        Dim pos1 As Integer
        Dim pos2 As Integer
        Dim w_length1 As Integer
        Dim w_buff As System.Text.StringBuilder
        Dim w_txt1 As String
        Dim w_lineIdx As Integer
        
        Me.Text = titleText & " <処理中>"
        System.Windows.Forms.Application.DoEvents()
        DisableAllButton()

        Dim w_text As String

        If editEnable = 1 Then
            w_text = txtEdit.Text
        Else
            w_text = clipBoardText
        End If

        ' The first pass only counts lines so the array can be sized; the second pass fills it.
        w_rows = 0
        w_flg = 0
        pos2 = 1
        pos1 = 1
        w_length1 = Len(w_text)
        Do While pos2 <= w_length1
            pos1 = InStr(pos2, w_text, vbCrLf)
            If pos1 <> 0 Then
                pos2 = pos1 + 2
            Else
                pos2 = w_length1 + 1
                w_flg = 1
            End If
            w_rows = w_rows + 1
        Loop
        ' ReDim gives indices 0 to w_rows; lines are stored from 1 and index 0 stays unused. Empty
        ' text gives 0 rows and an empty result.
        ReDim w_array(w_rows)

        ' The second pass must split the same text in the same way, or w_rows could run past the
        ' array bound.
        If editEnable = 1 Then
            w_text = txtEdit.Text
        Else
            w_text = clipBoardText
        End If
        w_buff = New System.Text.StringBuilder()
        w_rows = 0
        w_flg = 0
        pos2 = 1
        pos1 = 1
        w_length1 = Len(w_text)
        Do While pos2 <= w_length1
            pos1 = InStr(pos2, w_text, vbCrLf)
            If pos1 <> 0 Then
                w_txt1 = Mid(w_text, pos2, pos1 - pos2)
                pos2 = pos1 + 2
            Else
                w_txt1 = Mid(w_text, pos2)
                pos2 = w_length1 + 1
                w_flg = 1
            End If
            w_rows = w_rows + 1
            w_array(w_rows) = w_txt1
        Loop
        ' "a" CRLF "b" CRLF "c" becomes "c" CRLF "b" CRLF "a"; "a" CRLF "b" CRLF becomes "b" CRLF
        ' "a" CRLF, because w_flg stays 0 and the last break is kept.
        For w_lineIdx = w_rows To 1 Step -1
            w_buff.Append(w_array(w_lineIdx) & vbCrLf)
        Next

        If w_flg <> 0 Then
            If w_buff.Length >= 2 Then w_buff.Remove(w_buff.Length - 2, 2)
        End If

        RewriteText(w_buff.ToString())
        newButtonClick(19) = newButtonClick(19) + 1
        lastButton = 19
        ChangeButtonColor(19)
    End Sub

    ''' <summary>
    ''' Shows the clipboard text in message boxes of ten numbered lines each, with each line cut
    ''' short for display.
    ''' </summary>
    Sub mnuCBText_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCBText.Click
        Dim w_length1 As Integer
        Dim w_pos2 As Integer
        Dim w_max_rows As Integer
        Dim w_buff As String
        Dim w_flg As Short

        Dim w_title As String
        Dim w_text As String
        Dim w_rows As Integer
        Dim i As Integer
        Dim w_flg2 As Short

        DisableAllButton()

        ' Reads the clipboard directly rather than txtEdit or clipBoardText; this first pass only
        ' counts lines into w_max_rows for the "i / total" footer.
        w_text = My.Computer.Clipboard.GetText
        '最大行数のカウント

        w_max_rows = 0
        w_flg2 = 0
        w_pos2 = 1
        w_length1 = Len(w_text)
        Dim w_linecount_pos As Integer
        Dim w_line As String
        Do While w_pos2 <= w_length1
            w_linecount_pos = InStr(w_pos2, w_text, vbCrLf)
            If w_linecount_pos <> 0 Then
                w_line = Mid(w_text, w_pos2, w_linecount_pos - w_pos2)
                w_pos2 = w_linecount_pos + 2
            Else
                w_line = Mid(w_text, w_pos2)
                w_pos2 = w_length1 + 1
                w_flg2 = 1
            End If

            w_max_rows = w_max_rows + 1
        Loop

        ' The footer compares i with w_max_rows, so this second read is expected to return the
        ' same text as the first.
        w_text = My.Computer.Clipboard.GetText


        w_rows = 0
        w_title = ""
        i = 0
        w_flg2 = 0

        w_pos2 = 1
        w_linecount_pos = 1


        w_length1 = Len(w_text)
        Do While w_pos2 <= w_length1
            w_linecount_pos = InStr(w_pos2, w_text, vbCrLf)
            If w_linecount_pos <> 0 Then
                w_line = Mid(w_text, w_pos2, w_linecount_pos - w_pos2)
                w_pos2 = w_linecount_pos + 2
            Else
                w_line = Mid(w_text, w_pos2)
                w_pos2 = w_length1 + 1
                w_flg2 = 1
            End If
            w_rows = w_rows + 1
            i = i + 1

            w_buff = ""
            ' Characters are added until the line ends or fCountStringBytes of the shown part
            ' reaches 80, so the last character added can take it past 80; an empty line shows as
            ' its number only.
            If w_line <> "" Then
                Do
                    w_buff = w_buff & VB.Left(w_line, 1)
                    w_line = Mid(w_line, 2)
                Loop While w_line <> "" And fCountStringBytes(w_buff) < 80
            End If

            ' Str puts a leading space before a non-negative number, so the prefix reads " 1: ".
            w_title = w_title & Str(i) & ": " & w_buff & vbCrLf

            ' Every tenth line shows the batch: on the last line the box offers only OK and the
            ' handler ends; otherwise Cancel stops, and OK starts a new batch.
            If w_rows = 10 Then
                ' Ending here when the total is a multiple of ten keeps the box after the loop
                ' from showing an empty batch.
                If i = w_max_rows Then

                    MessageBox.Show(w_title & vbCrLf & Str(i) & "/" & Str(w_max_rows) & "　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button2)
                    RecoverAllButton()
                    Exit Sub
                Else
                    If MessageBox.Show(w_title & vbCrLf & Str(i) & "/" & Str(w_max_rows) & " 続きがあります　　", "Clipfan", MessageBoxButtons.OKCancel, MessageBoxIcon.None, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Cancel Then
                        RecoverAllButton()
                        Exit Sub
                    End If

                    w_flg = 0
                    w_rows = 0
                    w_title = ""

                End If
            End If
        Loop

        ' Zero lines means the text was empty; otherwise the last box shows the remaining lines,
        ' fewer than ten.
        If w_max_rows = 0 Then
            MessageBox.Show("クリップボードは空です　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button2)
        Else

            MessageBox.Show(w_title & vbCrLf & Str(i) & "/" & Str(w_max_rows), "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button2)
        End If
        RecoverAllButton()
    End Sub


End Class

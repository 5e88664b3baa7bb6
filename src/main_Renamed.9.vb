' Transforms the current text with the main form's button handlers: each handler hides its option
' form, disables the buttons, reads the text from the edit box or from clipBoardText, builds the
' result in a StringBuilder and hands it to RewriteText. RewriteText keeps the previous text in
' BackupText, stores the new one in clipBoardText and decides from maxTextLength whether the edit
' box can show it. After rewriting, each handler adds one to its own slot of
' Module1.newButtonClick and passes the same index to lastButton and ChangeButtonColor. Kansuuji2
' splits lines into digit runs and converts each run through KanjiStr, while Arabic1 maps kanji
' digits back one character at a time. Closing the form optionally saves the options, closes the
' option forms and deletes backupFile.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports System.Text

Partial Friend Class main_Renamed
    Inherits System.Windows.Forms.Form

#Region "変数"
#End Region

#Region " TEXT書き換えフォーム "
	''' <summary>
	''' Removes adjacent duplicate lines. A line is kept when it differs from the last kept line,
	''' or, with the delimiter option on, when its part before the first delimiter differs from the
	''' last kept key. For example, with delimiter "," the lines "a,1", "a,2", "b,1" become "a,1",
	''' "b,1". Duplicates that are not next to each other are kept.
	''' </summary>
	Private Sub cmdUnique_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUnique.Click
		Me.Text = titleText & " <処理中>"
		' DoEvents lets the changed title repaint before the long loop blocks the UI thread.
		System.Windows.Forms.Application.DoEvents()

        '隠してあるフォームを閉じる
        frmUniqueDelimit.Hide()
		' RewriteText calls RecoverAllButton at its end, so every exit from this handler must
		' either reach RewriteText or re-enable the buttons itself, as the early exit below does.
		DisableAllButton()

		Dim delimit As String
		Dim lineFirst As Short
		Dim length As Integer
		Dim num As Integer

        Dim currentLine As String
		Dim lastLine, lastString As String
		Dim i, j As Integer

        Dim tmpStr As String

		Dim myStringBuilder As StringBuilder
		Dim currentString As String

        Dim newButtonClick() As Integer

		'テキストボックスの文字列を読み込む
		If editEnable = 1 Then
            tmpStr = txtEdit.Text
        Else
            tmpStr = clipBoardText
        End If

        myStringBuilder = New StringBuilder

        delimit = frmUniqueDelimit.txtUniqueDelimitString.Text
        ' An empty delimiter only counts as an error when the delimiter option is checked; with
        ' the option unchecked an empty delimiter just selects whole-line comparison below.
        If (delimit = "") And (frmUniqueDelimit.chkUniqueDelimit.CheckState = System.Windows.Forms.CheckState.Checked) Then
            Beep()
            MessageBox.Show("区切り文字が設定されていません　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            RecoverAllButton()

            Exit Sub
        End If

        num = 0
		' lineFirst is set to 1 only when the last line has no trailing CRLF, so the extra CRLF
		' appended after it can be removed at the end.
		lineFirst = 0
		i = 1
		j = 1
		length = Len(tmpStr)
		Do While i <= length
			' InStr searches for the next CRLF from position i; the line is the text between i and
			' it, and i jumps past the two separator characters. For "ab" CRLF "cd": i=1, j=3,
			' line "ab", i=5; then no CRLF is found, line "cd", i=7 and lineFirst=1.
			j = InStr(i, tmpStr, vbCrLf)
			If j <> 0 Then
				currentLine = Mid(tmpStr, i, j - i)
				i = j + 2
			Else
				currentLine = Mid(tmpStr, i)
				i = length + 1
				lineFirst = 1
			End If

            ' num counts lines read so far; num = 1 forces the first line to be kept, because
            ' lastLine and lastString start as Nothing, which VB compares as equal to an empty
            ' string, and an empty first line would otherwise be dropped.
            num = num + 1

            '現在の行を出力するか判定
            If (frmUniqueDelimit.chkUniqueDelimit.CheckState = System.Windows.Forms.CheckState.Unchecked) Or (delimit = "") Then
                If (currentLine <> lastLine) Or (num = 1) Then
                    myStringBuilder.Append(currentLine & vbCrLf)
                    lastLine = currentLine
                End If
            Else
                ' The key is the text before the first delimiter, or the whole line when there is
                ' none. With delimiter ",", "a,1" and a bare "a" both have key "a", so the second
                ' one is dropped when it follows the first.
                If (InStr(currentLine, delimit) = 0) Then
                    currentString = currentLine
                Else
                    currentString = Strings.Left(currentLine, InStr(currentLine, delimit) - 1)
                End If
                If (currentString <> lastString) Or (num = 1) Then
                    ' The full line is written, not the key; only the comparison uses the key.
                    myStringBuilder.Append(currentLine & vbCrLf)
                    lastString = currentString
                End If
            End If
        Loop

        ' Each kept line got a CRLF, so when the input did not end with one, the last two
        ' characters are removed to keep the input's ending. Input that ends in CRLF leaves
        ' lineFirst at 0 and keeps it.
        If lineFirst Then
            If myStringBuilder.Length >= 2 Then
                myStringBuilder.Remove(myStringBuilder.Length - 2, 2)
            End If
        End If

        RewriteText(myStringBuilder.ToString)

        '処理ボタンが押されたカウントとボタン色を変更
        newButtonClick = Module1.newButtonClick
        newButtonClick(28) = newButtonClick(28) + 1
        lastButton = 28
        ChangeButtonColor(28)
    End Sub
	''' <summary>
	''' Changes letter case in two modes. Without a head option, each letter is converted on its
	''' own: optToUpper, optToLower, or optBoth, which swaps case because the second test still
	''' reads the original character ("aB" becomes "Ab"). With a head option, the first letter of
	''' each run of letters gets one case and the rest of the run the other. optHan, optZen and
	''' optZenHan pick ASCII letters, full-width letters or both.
	''' </summary>
	Private Sub cmdUpperLower_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUpperLower.Click
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		Dim tmpLength As Integer

        '隠してあるフォームを閉じる
        frmUpperLower.Hide()
		DisableAllButton()

        Dim buf, buf1, tmpStr As String
		Dim myStringBuilder As StringBuilder
		Dim tmpAlpha, tmpNumber As String
        Dim tmpAlphaB, tmpNumberB As String
        Dim j As Integer
        Dim newButtonClick() As Integer

		'テキストボックスの文字列を読み込む
		If editEnable = 1 Then
			tmpStr = txtEdit.Text
		Else
			tmpStr = clipBoardText
		End If

        myStringBuilder = New StringBuilder
		tmpLength = Len(tmpStr)

        '大文字小文字処理無し(アルファベット、数字が全角の場合も)
        If Not frmUpperLower.optHeadUpper.Checked And Not frmUpperLower.optHeadLower.Checked Then
            For j = 1 To tmpLength
                buf = Mid(tmpStr, j, 1)
                buf1 = buf

                ' Both blocks test buf, the original character, so with optBoth a character
                ' converted to upper case here is not converted back by the lower-case block.
                If frmUpperLower.optToUpper.Checked Or frmUpperLower.optBoth.Checked Then
                    If frmUpperLower.optHan.Checked Or frmUpperLower.optZenHan.Checked Then
                        If (buf >= "a" And buf <= "z") Then
                            buf1 = UCase(buf)
                        End If
                    End If
                    If frmUpperLower.optZen.Checked Or frmUpperLower.optZenHan.Checked Then
                        If (buf >= "ａ" And buf <= "ｚ") Then
                            buf1 = UCase(buf)
                        End If
                    End If
                End If
                If frmUpperLower.optToLower.Checked Or frmUpperLower.optBoth.Checked Then
                    If frmUpperLower.optHan.Checked Or frmUpperLower.optZenHan.Checked Then
                        If (buf >= "A" And buf <= "Z") Then
                            buf1 = LCase(buf)
                        End If
                    End If
                    If frmUpperLower.optZen.Checked Or frmUpperLower.optZenHan.Checked Then
                        If (buf >= "Ａ" And buf <= "Ｚ") Then
                            buf1 = LCase(buf)
                        End If
                    End If
                End If

                myStringBuilder.Append(buf1)
            Next
        Else
            ' These String flags hold "0" or "1"; with Option Strict Off the assignments convert
            ' the numbers to strings and comparisons such as tmpAlpha = 0 convert back to numbers.
            tmpAlpha = 0
            tmpNumber = 0
            tmpNumberB = 0
            tmpAlphaB = 0

            ' tmpAlpha says whether the previous character was an ASCII letter and tmpNumber
            ' whether it was a full-width letter, so each width starts its own run. With
            ' optHeadUpper and ASCII selected, "hELLO wORLD" becomes "Hello World".
            For j = 1 To tmpLength
                buf = Mid(tmpStr, j, 1)
                buf1 = buf
                tmpNumberB = 0
                tmpAlphaB = 0

                ' The flags are set even when this letter width is not selected for conversion, so
                ' unselected letters pass through unchanged but still count for run tracking.
                If ((buf >= "A" And buf <= "Z") Or (buf >= "a" And buf <= "z")) Then
                    tmpNumberB = 1
                    If frmUpperLower.optHan.Checked Or frmUpperLower.optZenHan.Checked Then
                        If frmUpperLower.optHeadUpper.Checked Then
                            If tmpAlpha = 0 Then
                                buf1 = UCase(buf)
                            Else
                                buf1 = LCase(buf)
                            End If
                        Else
                            If tmpAlpha = 0 Then
                                buf1 = LCase(buf)
                            Else
                                buf1 = UCase(buf)
                            End If
                        End If
                    End If
                ElseIf ((buf >= "Ａ" And buf <= "Ｚ") Or (buf >= "ａ" And buf <= "ｚ")) Then
                    tmpAlphaB = 1
                    If frmUpperLower.optZen.Checked Or frmUpperLower.optZenHan.Checked Then
                        If frmUpperLower.optHeadUpper.Checked Then
                            If tmpNumber = 0 Then
                                buf1 = UCase(buf)
                            Else
                                buf1 = LCase(buf)
                            End If
                        Else
                            If tmpNumber = 0 Then
                                buf1 = LCase(buf)
                            Else
                                buf1 = UCase(buf)
                            End If
                        End If
                    End If
                Else
                End If

                myStringBuilder.Append(buf1)
                ' The flags for the next character are taken from this character's classification;
                ' any non-letter sets both to 0 and so starts a new run.
                tmpAlpha = tmpNumberB
                tmpNumber = tmpAlphaB
            Next
        End If

        RewriteText(myStringBuilder.ToString)

        '処理ボタンが押されたカウントとボタンの色を変更
        newButtonClick = Module1.newButtonClick
        newButtonClick(2) = newButtonClick(2) + 1
        lastButton = 2
        ChangeButtonColor(2)
    End Sub
	''' <summary>
	''' Runs Zenkaku when optZenkaku is checked and Hankaku otherwise; buttons and rewriting are
	''' left to those routines.
	''' </summary>
	Private Sub cmdZenkakuHankaku_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdZenkakuHankaku.Click
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()

        frmZenkakuHankaku.Hide()

        If frmZenkakuHankaku.optZenkaku.Checked Then
            Zenkaku()
        Else
            Hankaku()
        End If
    End Sub

    ''' <summary>
    ''' With optArabicKansuuji checked, kansuuji1 or Kansuuji2 runs (Kansuuji2 turns digit runs into
    ''' kanji numerals); otherwise Arabic1 or Arabic2 runs (Arabic1 maps kanji digits back to
    ''' digits).
    ''' </summary>
    Private Sub cmdKansuuji_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKansuuji.Click
        Me.Text = titleText & " <処理中>"
        System.Windows.Forms.Application.DoEvents()

        frmKansuuji.Hide()

        If frmKansuuji.optArabicKansuuji.Checked Then
            If frmKansuuji.optKansuuji1.Checked Then
                kansuuji1()
            Else
                Kansuuji2()
            End If
        Else
            If frmKansuuji.optArabic1.Checked Then
                Arabic1()
            Else
                Arabic2()
            End If
        End If
    End Sub
#End Region


	''' <summary>
	''' The flag makes main_FormClosing save the options without asking.
	''' </summary>
	Private Sub cmdSetEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetEnd.Click
        '下から２番目のテキストをクリップボードに登録して終了
		endButtonClickFlag = True                           '下から２番目にセットするフラグON

        ' The clipboard is cleared first so that empty text leaves it empty; Clipboard.SetText
        ' rejects an empty string, which the check below avoids.
        My.Computer.Clipboard.Clear()
        If txtEdit.Text <> "" Then
            If editEnable = 1 Then
                My.Computer.Clipboard.SetText(txtEdit.Text) '下から２番目のテキストをセット
            Else
                ' When editEnable is not 1 the edit box only holds a notice, so the real text
                ' comes from clipBoardText.
                My.Computer.Clipboard.SetText(clipBoardText) '下から２番目のテキストをセット
            End If
        End If

        Me.Close()
    End Sub

    Private Sub main_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any exception ends the remaining steps silently; Cancel is never set, so the form still
        ' closes.
        Try
            Dim Cancel As Boolean = eventArgs.Cancel
            Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
            Dim resp As Boolean
            Dim CntNewButton, CntLbl As Integer

            If endButtonClickFlag = False Then
                If MessageBox.Show("設定の変更を保存しますか？", "Clipfan", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes Then
                    resp = True
                Else
                    resp = False
                End If
            Else
                resp = True
            End If

            If resp = True Then
                'オプション変更時の値保存判定処理
                CntNewButton = 0
                ' Counts the nonzero entries in slots 1 to 38; if none are nonzero, oldButtonClick
                ' is copied into newButtonClick before saving, so the saved counts are the old
                ' ones.
                For CntLbl = 1 To 38
                    If newButtonClick(CntLbl) <> 0 Then
                        CntNewButton = CntNewButton + 1
                    End If
                Next
                'オプション変更が無い場合は入れ替え処理をしない
                If CntNewButton = 0 Then
                    For CntLbl = 1 To 38
                        newButtonClick(CntLbl) = oldButtonClick(CntLbl)
                    Next
                End If
                ' optionFile is pointed at configFile before SaveOption is called.
                optionFile = configFile
                SaveOption()
            End If

            '隠してあるフォームを閉じる
            frmJoinLine.Close()
            frmKansuuji.Close()
            frmRomaji.Close()
            frmKana.Close()
            frmDelSpace.Close()
            frmUpperLower.Close()
            frmAddNumber.Close()
            frmDelNulLine.Close()
            frmDupLine.Close()
            frmInsLine.Close()
            frmSort.Close()
            frmSplitLine.Close()
            frmTAB.Close()
            frmUniqueDelimit.Close()
            frmZenHanSpace.Close()
            frmZenkakuHankaku.Close()
            frmSelectLine.Close()
            frmDelString.Close()
            frmInsString.Close()
            frmReplaceString.Close()
            frmMergeLine.Close()
            frmDelLine.Close()
            frmEqualLineLength.Close()
            frmDupString.Close()
            frmIndent.Close()
            frmQKanji.Close()
            frmSelectChr.Close()
            frmInsChr.Close()
            frmDelChr.Close()
            ' Kill raises an error when backupFile does not exist, which the Catch absorbs as the
            ' last step.
            Kill(backupFile)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' BackupText receives the previous clipBoardText before it is replaced, and the undo button is
    ''' enabled afterwards. When the edit box is on and the new text is longer than maxTextLength,
    ''' it is switched off and shows a notice while clipBoardText keeps the real text; when it is
    ''' off and the new text fits, it is switched back on. With maxTextLength 100, a 150-character
    ''' result sets editEnable to 0.
    ''' </summary>
    Sub RewriteText(ByRef tmpNewText As String)
        Me.Text = titleText & " <テキストボックスの書き換え中>"
        System.Windows.Forms.Application.DoEvents()

        ' editEnableOld records the mode before this rewrite, since the length checks below can
        ' change editEnable.
        editEnableOld = editEnable

        BackupText = clipBoardText
        clipBoardText = tmpNewText

        If editEnable = 1 Then
            txtEdit.Text = tmpNewText
            If Len(clipBoardText) > maxTextLength Then
                editEnable = 0
                txtEdit.Enabled = False
                ' FromOle turns the OLE color value into a Color for the disabled box.
                txtEdit.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000A)
                txtEdit.Text = vbCrLf & vbCrLf & vbCrLf & "　　　　　　　　　　テキストが大きすぎるので編集窓は使用できません" & vbCrLf & vbCrLf & "　　　　　　　　　　　　　　　　(編集ボタンは有効です)"
            End If
        Else
            If Len(clipBoardText) <= maxTextLength Then
                editEnable = 1
                txtEdit.Enabled = True
                txtEdit.BackColor = System.Drawing.Color.White
                txtEdit.Text = clipBoardText
            End If
        End If

        txtEdit.SelectionLength = 0         '「テキストの設定」とすると「テキストの選択」が解除されるが
        '一応
        cmdUndo.Enabled = True
        ' This re-enables the buttons every handler disabled before calling here.
        RecoverAllButton()
        Me.Text = titleText
    End Sub

    '半角数字のまま漢数字に変換(万は大字のまま)
    Function KanjiStr(ByRef NumStr As String) As String
        ' Converts a digit string to kanji numerals in groups of four digits marked with 万, 億, 兆
        ' and 京. Leading zeros are stripped first, keeping at least one character. Tracing "1234":
        ' 1 with three digits left gives 千 (一 dropped when chkDifficult is unchecked), then 二百,
        ' 三十, 四, giving 千二百三十四. NumStr is passed ByRef and is consumed here.
        Dim i As Integer
        Dim NumChr As Integer
        Dim KanjiLists, ZenNumList, ZenZeroList As String
        Dim tmpChr As String
        Dim tmpOutStr As String
        Dim preZero As Short
        Dim tmpShort As Short
        Dim tmpDouble As Double

        If frmKansuuji.optZenkaku.Checked Then
            ZenNumList = "０１２３４５６７８９"
            ZenZeroList = "０"
        End If
        If frmKansuuji.optHankaku.Checked Then
            ZenNumList = "0123456789"
            ZenZeroList = "0"
        End If
        If frmKansuuji.optBoth.Checked Then
            ZenNumList = "０１２３４５６７８９0123456789"
            ZenZeroList = "０0"
        End If

        KanjiLists = "〇一二三四五六七八九"
        NumChr = Len(NumStr)

        For i = 1 To NumChr - 1                                 '先頭が0のものを消す
            If InStr(ZenZeroList, Strings.Left(NumStr, 1)) <> 0 Then
                NumStr = Mid(NumStr, 2)
            Else
                Exit For
            End If
        Next

        ' After stripping, a zero value is left as a single zero character, which this InStr finds
        ' in ZenZeroList.
        If InStr(ZenZeroList, NumStr) <> 0 Then                 '値が0なら"零"に変換(先頭0の消去ルーチンでNumStr=""になるのを防止)
            tmpOutStr = "零"
        Else
            preZero = 0                                             '不要な"0"は打ち消した
            ' The loop runs for the original length even after leading zeros were removed; once
            ' NumStr is empty, InStr finds the empty string at position 1, giving 〇, which adds
            ' nothing.
            For i = 1 To NumChr
                tmpShort = InStr(ZenNumList, Strings.Left(NumStr, 1))
                ' In the combined list the half-width digits sit at positions 11 to 20, so
                ' subtracting 10 maps them onto the same kanji as the full-width ones.
                If tmpShort > 10 Then
                    tmpShort = tmpShort - 10
                End If
                tmpChr = Mid(KanjiLists, tmpShort, 1)
                NumStr = Mid(NumStr, 2)
                ' Zeros output nothing themselves; the position is taken from the number of digits
                ' still left in NumStr.
                If tmpChr <> "〇" Then                                  '0のときは"0"の前の"0"が桁が上がるときに余分に置かれる
                    Select Case Len(NumStr) Mod 4
                        Case 3
                            If tmpChr = "一" And frmKansuuji.chkDifficult.CheckState = 0 Then tmpChr = ""
                            tmpOutStr = tmpOutStr & tmpChr & "千"
                            preZero = 1
                        Case 2
                            If tmpChr = "一" And frmKansuuji.chkDifficult.CheckState = 0 Then tmpChr = ""
                            tmpOutStr = tmpOutStr & tmpChr & "百"
                            preZero = 1
                        Case 1
                            If tmpChr = "一" And frmKansuuji.chkDifficult.CheckState = 0 Then tmpChr = ""
                            tmpOutStr = tmpOutStr & tmpChr & "十"
                            preZero = 1
                        Case 0
                            tmpOutStr = tmpOutStr & tmpChr
                            preZero = 1
                    End Select
                End If
                '万以上の表現方法
                If Len(NumStr) Mod 4 = 0 Then
                    If preZero <> 0 Then
                        tmpDouble = Int((Len(NumStr) + 1) / 4)
                        Select Case tmpDouble
                            Case 4
                                tmpOutStr = tmpOutStr & "京"
                            Case 3
                                tmpOutStr = tmpOutStr & "兆"
                            Case 2
                                tmpOutStr = tmpOutStr & "億"
                            Case 1
                                tmpOutStr = tmpOutStr & "万"
                            Case 0
                            ' More than 20 digits reach group 5 or above, where "？" is written
                            ' instead of a unit.
                            Case Else
                                tmpOutStr = tmpOutStr & "？"
                        End Select
                    End If
                    preZero = 0
                End If
            Next
            ' With the option checked, the leading 一 before 千, 百 and 十 was kept above, and these
            ' characters are then replaced by 壱, 弐, 参 and 拾.
            If frmKansuuji.chkDifficult.CheckState = 1 Then
                tmpOutStr = Replace(tmpOutStr, "一", "壱")
                tmpOutStr = Replace(tmpOutStr, "二", "弐")
                tmpOutStr = Replace(tmpOutStr, "三", "参")
                tmpOutStr = Replace(tmpOutStr, "十", "拾")
            End If
        End If

        KanjiStr = tmpOutStr
    End Function

    '数字を漢字に
    Sub Kansuuji2()
        ' Kigou holds the last digit or comma of the current run, so a comma that ends a run can
        ' be written back after the kanji.
        Dim Kigou As String
        Dim currentString, currentChr As String
        Dim tmpNum As Integer
        Dim chrLists As String
        Dim endFlag As Short                'テキストの最後の半角数字が変換されないバグのFIX

        Dim newButtonClick() As Integer
        Dim currentLine As String
        Dim num, currentLastNum, lastNum As Integer
        Dim currentNum As Integer
        Dim myStringBuilder As StringBuilder
        Dim firstFlag As Short
        Dim readText As String


        '隠してあるフォームを閉じる
        frmKansuuji.Hide()
        DisableAllButton()

        If frmKansuuji.optZenkaku.Checked Then
            chrLists = "０１２３４５６７８９"
        End If
        If frmKansuuji.optHankaku.Checked Then
            chrLists = "0123456789"
        End If
        If frmKansuuji.optBoth.Checked Then
            chrLists = "０１２３４５６７８９0123456789"
        End If

        ' With chkOkKamma checked, commas inside a number are accepted but not passed to KanjiStr,
        ' so "1,234" is converted as 1234.
        If frmKansuuji.chkOkKamma.CheckState = System.Windows.Forms.CheckState.Checked Then
            chrLists = chrLists & ",，"
        End If

        If editEnable = 1 Then
            readText = txtEdit.Text
        Else
            readText = clipBoardText
        End If

        myStringBuilder = New StringBuilder
        endFlag = 0
        num = 1
        tmpNum = 1
        currentLastNum = Len(readText)
        Do While num <= currentLastNum
            ' Lines are split on CRLF as in cmdUnique; endFlag marks a last line with no trailing
            ' CRLF.
            tmpNum = InStr(num, readText, vbCrLf)
            If tmpNum <> 0 Then
                currentLine = Mid(readText, num, tmpNum - num)
                num = tmpNum + 2
            Else
                currentLine = Mid(readText, num)
                num = currentLastNum + 1
                endFlag = 1
            End If

            firstFlag = 0
            currentString = ""
            lastNum = Len(currentLine)
            For currentNum = 1 To lastNum
                currentChr = Mid(currentLine, currentNum, 1)
                If InStr(chrLists, currentChr) = 0 Then                                     '数字でなかったら
                    If firstFlag = 0 Then
                        myStringBuilder.Append(currentChr)
                    Else
                        If Kigou = "," Or Kigou = "，" Then
                            ' KanjiStr receives currentString ByRef and empties it for a nonzero
                            ' run, so the next run starts fresh; a zero run leaves its zero
                            ' behind, which the next call strips as a leading zero.
                            myStringBuilder.Append(KanjiStr(currentString) & Kigou & currentChr)
                        Else
                            myStringBuilder.Append(KanjiStr(currentString) & currentChr)
                        End If
                    End If
                    firstFlag = 0
                Else
                    If (currentChr = "," Or currentChr = "，") Then
                        ' A comma that does not follow a digit is copied unchanged and does not
                        ' start a run.
                        If firstFlag = 0 Then                             'Begin of Line
                            myStringBuilder.Append(currentChr)
                            firstFlag = 0
                        Else
                            Kigou = currentChr
                            firstFlag = 1
                        End If
                    Else
                        currentString = currentString & currentChr
                        ' Kigou is updated on every digit, so a comma counts only when it is the
                        ' last character before the run ends: "12,a" gives 十二,a, but "1,2a" gives
                        ' 十二a.
                        Kigou = currentChr                                  'Cashing for "," at End of Line
                        firstFlag = 1
                    End If
                End If
            Next
            ' A run reaching the end of the line has not been flushed by a following character, so
            ' it is converted here.
            If firstFlag = 1 Then
                myStringBuilder.Append(KanjiStr(currentString))
                If Kigou = "," Or Kigou = "，" Then myStringBuilder.Append(Kigou)
            End If
            myStringBuilder.Append(vbCrLf)
        Loop

        If myStringBuilder.Length >= 2 Then
            If Not ((myStringBuilder.Chars(myStringBuilder.Length - 2) = vbCr) And (myStringBuilder.Chars(myStringBuilder.Length - 1) = vbLf)) Then
                myStringBuilder.Append(vbCrLf)
            End If
        End If

        ' Each line, including the last, got a CRLF; when the input's last line had none, it is
        ' removed again, so "12" gives 十二 with no line break.
        If endFlag Then
            If myStringBuilder.Length >= 2 Then
                myStringBuilder.Remove(myStringBuilder.Length - 2, 2)
            End If
        End If

        RewriteText(myStringBuilder.ToString)

        newButtonClick = Module1.newButtonClick
        newButtonClick(7) = newButtonClick(7) + 1
        lastButton = 7
        ChangeButtonColor(7)
    End Sub
    ''' <summary>
    ''' Replaces each kanji digit 〇 to 九 with the digit at the same position in Dim2, full-width
    ''' when optZenArabic is checked. Other characters, including 十, 百 and 千, pass through
    ''' unchanged, so "二〇一" becomes "201" but "二百一" becomes "2百1".
    ''' </summary>
    Sub Arabic1()
        Dim i As Integer
        Dim TmpNum1, TmpNum2 As Integer
        Dim Dim2, Dim3 As String
        Dim OutChr As String
        Dim newButtonClick() As Integer
        Dim readText As String
        Dim myStringBuilder As StringBuilder

        '隠してあるフォームを閉じる
        frmKansuuji.Hide()
        DisableAllButton()

        If frmKansuuji.optZenArabic.Checked Then
            Dim2 = "０１２３４５６７８９"
        Else
            Dim2 = "0123456789"
        End If
        Dim3 = "〇一二三四五六七八九"

        'テキストボックスの文字列を読み込む
        If editEnable = 1 Then
            readText = txtEdit.Text
        Else
            readText = clipBoardText
        End If

        myStringBuilder = New StringBuilder
        TmpNum2 = Len(readText)

        For i = 1 To TmpNum2
            OutChr = Mid(readText, i, 1)
            TmpNum1 = InStr(Dim3, OutChr)
            ' InStr returns 0 for characters that are not kanji digits, which If treats as False.
            If TmpNum1 Then
                OutChr = Mid(Dim2, TmpNum1, 1)
            End If
            myStringBuilder.Append(OutChr)
        Next

        RewriteText(myStringBuilder.ToString)

        newButtonClick = Module1.newButtonClick
        ' This button shares count slot 7 with Kansuuji2.
        newButtonClick(7) = newButtonClick(7) + 1
        lastButton = 7
        ChangeButtonColor(7)
    End Sub
End Class

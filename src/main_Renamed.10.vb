' Converts text in several ways: kanji numerals to Arabic digits and back, tabs to spaces and runs
' of spaces back to tabs. It also handles undo, cancel and clipboard writing. Each conversion
' reads its source from txtEdit when editEnable is 1 and from clipBoardText otherwise, builds the
' result in a StringBuilder and passes it to RewriteText. The conversions then add one to
' newButtonClick for their button number and set lastButton, and cmdUndo_Click uses that to take
' back one count when it restores BackupText. SpaceTab calls TabSpace first and then reads the
' source again, so its space-to-tab pass works on what the tab expansion wrote back.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.ControlChars
Partial Friend Class main_Renamed
    Inherits System.Windows.Forms.Form

    '漢数字を算用数字に
    Sub Arabic2()
        ' The option dialog is hidden here, but its check boxes and option buttons are still read
        ' further down.
        frmKansuuji.Hide()
        DisableAllButton()

        ' This string is a lookup table. The first 20 characters are the digit kanji in two runs
        ' of ten, so (position - 1) Mod 10 gives a digit's value, and the unit kanji come after
        ' position 20.
        Dim normalKS As String = "〇一二三四五六七八九零一二三四五六七八九十百千万億兆京"
        ' The layout is the same, with the formal forms in the second run of ten. This table also
        ' adds 拾, which is recognised only when it is chosen.
        Dim diffKS As String = "〇一二三四五六七八九零壱弐参四五六七八九十拾百千万億兆京"
        Dim ArabicN As String = "0123456789０１２３４５６７８９"
        Dim readPosition, ksPosition, textLength As Integer
        ' Three buffers build one number. textBuffer holds a run of plain digits. jishoKS holds
        ' the value below 万, built from 十, 百 and 千. textResult holds the whole number, built from
        ' the 万, 億, 兆 and 京 groups.
        Dim jishoKS, fullText, textResult As String
        ' ksBuffer is 1 while a number is pending and 0 when none is.
        Dim ksBuffer As Short
        Dim textBuffer As String
        Dim kammaResult, ch As String
        Dim kcount As Integer
        Dim ksCompare As Short

        If editEnable = 1 Then
            fullText = txtEdit.Text
        Else
            fullText = clipBoardText
        End If
        If frmKansuuji.chkIncludeDifficult.CheckState = System.Windows.Forms.CheckState.Checked Then
            normalKS = diffKS
        End If
        ' Here the 20 Arabic characters go in front, so the digit region grows to 40. Every digit,
        ' kanji or Arabic and half- or full-width, still maps by (position - 1) Mod 10. For
        ' example, full-width ５ sits at position 16 and gives 5.
        If frmKansuuji.chkIncludeArabic.CheckState = System.Windows.Forms.CheckState.Checked Then
            ksCompare = 40
            normalKS = ArabicN & normalKS
        Else
            ksCompare = 20
        End If

        Dim sb As New System.Text.StringBuilder

        textResult = ""
        jishoKS = ""
        textBuffer = ""
        ksBuffer = 0
        textLength = Len(fullText)
        ' A character that is not a numeral ends the pending number. The number is then merged,
        ' formatted and written just before that character.
        For readPosition = 1 To textLength
            ch = Mid(fullText, readPosition, 1)

            ksPosition = InStr(normalKS, ch)
            If ksPosition = 0 Then
                '文字が漢数字でない場合
                If ksBuffer = 0 Then
                    'バッファにいれていない場合はその文字をそのまま挿入
                    sb.Append(ch)
                Else
                    '各桁のバッファが空でなければその桁を挿入してから各桁のバッファ及び数字のバッファを挿入
                    If textBuffer <> "" Then
                        ' The Mid statement overwrites characters without changing the string's
                        ' length. So jishoKS is first padded with leading zeros until the digit
                        ' run fits at its units end.
                        If Len(jishoKS) < Len(textBuffer) Then
                            jishoKS = New String("0", Len(textBuffer) - Len(jishoKS) + 0) & jishoKS
                        End If
                        Mid(jishoKS, Len(jishoKS) - Len(textBuffer) + 1) = textBuffer 'MID文を使ってそのケタの数字を入れる
                    End If
                    ' At this point textResult holds only higher groups with zeros below them, so
                    ' jishoKS is laid over its low end.
                    If jishoKS <> "" Then
                        If Len(textResult) < Len(jishoKS) Then
                            textResult = New String("0", Len(jishoKS) - Len(textResult) + 0) & textResult
                        End If
                        Mid(textResult, Len(textResult) - Len(jishoKS) + 1) = jishoKS 'その桁以上のバッファを挿入
                    End If
                    '先頭の0を消す
                    If Len(textResult) > 1 Then
                        ' This strips leading zeros but keeps the final one, so 00300 becomes 300
                        ' and a lone 〇 stays 0.
                        Do
                            If VB.Left(textResult, 1) = "0" Then
                                textResult = Mid(textResult, 2)
                            End If
                        Loop While Len(textResult) > 1 And VB.Left(textResult, 1) = "0"
                    End If
                    'もし三桁ごとコンマならコンマをつける
                    If frmKansuuji.chkKamma.CheckState = System.Windows.Forms.CheckState.Checked Then
                        kammaResult = ""
                        ' The loop walks backwards from the last digit and adds a comma after each
                        ' digit that sits a multiple of three places before the end. For example,
                        ' 35000 becomes 35,000.
                        For kcount = Len(textResult) To 1 Step -1
                            If kcount <> Len(textResult) And ((Len(textResult) - kcount) Mod 3) = 0 Then
                                kammaResult = Mid(textResult, kcount, 1) & "," & kammaResult
                            Else
                                kammaResult = Mid(textResult, kcount, 1) & kammaResult
                            End If

                        Next kcount
                        textResult = kammaResult
                    End If
                    '全角指定なら全角にする
                    '--------------
                    If frmKansuuji.optZenArabic.Checked Then
                        ' StrConv with vbWide widens the commas as well as the digits.
                        textResult = StrConv(textResult, vbWide)
                    End If
                    ' The character that ended the number is written right after it. Then every
                    ' buffer is reset for the next number.
                    sb.Append(textResult & ch)

                    ksBuffer = 0
                    textResult = ""
                    jishoKS = ""
                    textBuffer = ""
                End If
            Else
                '以下漢数字である場合
                '各桁のバッファに加える
                If ksPosition <= ksCompare Then
                    textBuffer = textBuffer & LTrim(Str((ksPosition - 1) Mod 10))
                    ksBuffer = 1
                End If
                ''数値用バッファが空なら壱にしておく
                If (ch = "十" Or ch = "拾") Then
                    If textBuffer = "" Then
                        textBuffer = "1"
                    End If
                    If Len(jishoKS) < (Len(textBuffer) + 1) Then
                        jishoKS = New String("0", Len(textBuffer) - Len(jishoKS) + 1) & jishoKS
                    End If
                    ' The start position is Len(jishoKS) - Len(textBuffer), one place left of
                    ' where units would go. With jishoKS 00 and textBuffer 3, it writes at
                    ' position 1.
                    Mid(jishoKS, Len(jishoKS) - Len(textBuffer) - 0) = textBuffer 'MID文を使ってそのケタの数字を入れる
                    textBuffer = ""
                    ksBuffer = 1
                End If
                ' This is the same pattern two places up. For 二百三十, this step gives 200, and the
                ' later 十 overwrites the tens to make 230.
                If ch = "百" Then
                    If textBuffer = "" Then
                        textBuffer = "1"
                    End If
                    If Len(jishoKS) < (Len(textBuffer) + 2) Then
                        jishoKS = New String("0", Len(textBuffer) - Len(jishoKS) + 2) & jishoKS
                    End If
                    Mid(jishoKS, Len(jishoKS) - Len(textBuffer) - 1) = textBuffer 'MID文を使ってそのケタの数字を入れる
                    textBuffer = ""
                    ksBuffer = 1
                End If
                ' This is the same pattern three places up, so 五千 gives jishoKS 5000.
                If ch = "千" Then
                    If textBuffer = "" Then
                        textBuffer = "1"
                    End If
                    If Len(jishoKS) < (Len(textBuffer) + 3) Then
                        jishoKS = New String("0", Len(textBuffer) - Len(jishoKS) + 3) & jishoKS
                    End If
                    Mid(jishoKS, Len(jishoKS) - Len(textBuffer) - 2) = textBuffer 'MID文を使ってそのケタの数字を入れる
                    textBuffer = ""
                    ksBuffer = 1
                End If
                ' A 万 with no pending number is kept as plain text. Otherwise the digit run is
                ' merged into jishoKS, a bare 万 counts as one, and the group is placed four places
                ' up in textResult. For example, 三万 gives 30000, and at the flush 五千 fills the low
                ' four places to make 35000.
                If ch = "万" Then
                    If ksBuffer = 0 Then
                        sb.Append(ch)
                    Else
                        '数値用バッファがあれば桁上げ
                        If textBuffer <> "" Then
                            If Len(jishoKS) < Len(textBuffer) Then
                                jishoKS = New String("0", Len(textBuffer) - Len(jishoKS) + 0) & jishoKS
                            End If
                            Mid(jishoKS, Len(jishoKS) - Len(textBuffer) + 1) = textBuffer 'MID文を使ってそのケタの数字を入れる
                        End If
                        If jishoKS = "" Then
                            jishoKS = "1"
                        End If
                        If Len(textResult) < (Len(jishoKS) + 4) Then
                            textResult = New String("0", Len(jishoKS) - Len(textResult) + 4) & textResult
                        End If
                        ' A group written after a higher one fits into the zeros already there.
                        ' For 一億二万, the value 2 lands at position 5 of 100000000, giving
                        ' 100020000.
                        Mid(textResult, Len(textResult) - Len(jishoKS) - 3) = jishoKS  'MID文を使ってそのケタの数字を入れる
                        textBuffer = ""
                        jishoKS = ""
                    End If
                End If
                ' This works like 万 with an eight-place shift, so 二億 starts textResult as
                ' 200000000.
                If ch = "億" Then
                    If ksBuffer = 0 Then
                        sb.Append(ch)
                    Else
                        '数値用バッファがあれば桁上げ
                        If textBuffer <> "" Then
                            If Len(jishoKS) < Len(textBuffer) Then
                                jishoKS = New String("0", Len(textBuffer) - Len(jishoKS) + 0) & jishoKS
                            End If
                            Mid(jishoKS, Len(jishoKS) - Len(textBuffer) + 1) = textBuffer 'MID文を使ってそのケタの数字を入れる
                        End If
                        If jishoKS = "" Then
                            jishoKS = "1"
                        End If
                        If Len(textResult) < (Len(jishoKS) + 8) Then
                            textResult = New String("0", Len(jishoKS) - Len(textResult) + 8) & textResult
                        End If
                        Mid(textResult, Len(textResult) - Len(jishoKS) - 7) = jishoKS  'MID文を使ってそのケタの数字を入れる
                        textBuffer = ""
                        jishoKS = ""
                    End If
                End If
                ' This works like 万 with a twelve-place shift.
                If ch = "兆" Then
                    If ksBuffer = 0 Then
                        sb.Append(ch)
                    Else
                        '数値用バッファがあれば桁上げ
                        If textBuffer <> "" Then
                            If Len(jishoKS) < Len(textBuffer) Then
                                jishoKS = New String("0", Len(textBuffer) - Len(jishoKS) + 0) & jishoKS
                            End If
                            Mid(jishoKS, Len(jishoKS) - Len(textBuffer) + 1) = textBuffer 'MID文を使ってそのケタの数字を入れる
                        End If
                        If jishoKS = "" Then
                            jishoKS = "1"
                        End If
                        If Len(textResult) < (Len(jishoKS) + 12) Then
                            textResult = New String("0", Len(jishoKS) - Len(textResult) + 12) & textResult
                        End If
                        Mid(textResult, Len(textResult) - Len(jishoKS) - 11) = jishoKS  'MID文を使ってそのケタの数字を入れる
                        textBuffer = ""
                        jishoKS = ""
                    End If
                End If
                ' This works like 万 with a sixteen-place shift.
                If ch = "京" Then
                    If ksBuffer = 0 Then
                        sb.Append(ch)
                    Else
                        '数値用バッファがあれば桁上げ
                        If textBuffer <> "" Then
                            If Len(jishoKS) < Len(textBuffer) Then
                                jishoKS = New String("0", Len(textBuffer) - Len(jishoKS) + 0) & jishoKS
                            End If
                            Mid(jishoKS, Len(jishoKS) - Len(textBuffer) + 1) = textBuffer 'MID文を使ってそのケタの数字を入れる
                        End If
                        If jishoKS = "" Then
                            jishoKS = "1"
                        End If
                        If Len(textResult) < (Len(jishoKS) + 16) Then
                            textResult = New String("0", Len(jishoKS) - Len(textResult) + 16) & textResult
                        End If
                        Mid(textResult, Len(textResult) - Len(jishoKS) - 15) = jishoKS  'MID文を使ってそのケタの数字を入れる
                        textBuffer = ""
                        jishoKS = ""
                    End If
                End If
            End If
        Next readPosition

        '残った文字を出力
        '各桁のバッファ及び数字の挿入
        If textResult <> "" Or jishoKS <> "" Or textBuffer <> "" Then
            If textBuffer <> "" Then
                If Len(jishoKS) < Len(textBuffer) Then
                    jishoKS = New String("0", Len(textBuffer) - Len(jishoKS) + 0) & jishoKS
                End If
                Mid(jishoKS, Len(jishoKS) - Len(textBuffer) + 1) = textBuffer 'MID文を使ってそのケタの数字を入れる
            End If
            If jishoKS <> "" Then
                If Len(textResult) < Len(jishoKS) Then
                    textResult = New String("0", Len(jishoKS) - Len(textResult) + 0) & textResult
                End If
                Mid(textResult, Len(textResult) - Len(jishoKS) + 1) = jishoKS 'その桁以上のバッファを挿入
            End If
            '先頭の0を消す
            If Len(textResult) > 1 Then
                Do
                    If VB.Left(textResult, 1) = "0" Then
                        textResult = Mid(textResult, 2)
                    End If
                Loop While Len(textResult) > 1 And VB.Left(textResult, 1) = "0"
            End If
            'もし三桁ごとコンマならコンマをつける
            If frmKansuuji.chkKamma.CheckState = System.Windows.Forms.CheckState.Checked Then
                kammaResult = ""
                For kcount = Len(textResult) To 1 Step -1
                    If kcount <> Len(textResult) And ((Len(textResult) - kcount) Mod 3) = 0 Then
                        kammaResult = Mid(textResult, kcount, 1) & "," & kammaResult
                    Else
                        kammaResult = Mid(textResult, kcount, 1) & kammaResult
                    End If

                Next kcount
                textResult = kammaResult
            End If
            'もし全角（算用数字）指定であれば全角に変換
            If frmKansuuji.optZenArabic.Checked Then
                textResult = StrConv(textResult, vbWide)
            End If
            sb.Append(textResult)
        End If
        RewriteText(sb.ToString)
        newButtonClick(7) += 1
        ' cmdUndo_Click reads lastButton to know which counter to take back.
        lastButton = 7
        Call ChangeButtonColor(7)
    End Sub

    '算用数字を漢数字に
    Sub kansuuji1()
        frmKansuuji.Hide()
        DisableAllButton()
        Dim ArabicN As String
        Dim AfterS As String
        ' The same ten kanji appear twice, so a position in any of the three ArabicN tables maps
        ' straight across. With both widths, ０ at position 1 and 0 at position 11 both give 〇.
        Dim normalKS As String = "〇一二三四五六七八九〇一二三四五六七八九"
        Dim readPosition, textLength As Integer
        Dim fullKS As String
        Dim sb As New System.Text.StringBuilder
        Dim Chk As Integer
        If frmKansuuji.optZenkaku.Checked Then
            ArabicN = "０１２３４５６７８９"
        End If
        If frmKansuuji.optHankaku.Checked Then
            ArabicN = "0123456789"
        End If
        If frmKansuuji.optBoth.Checked Then
            ArabicN = "０１２３４５６７８９0123456789"
        End If
        If editEnable = 1 Then
            fullKS = txtEdit.Text
        Else
            fullKS = clipBoardText
        End If

        textLength = Len(fullKS)
        For readPosition = 1 To textLength
            AfterS = Mid(fullKS, readPosition, 1)
            ' The conversion goes digit by digit and inserts no 十, 百 or 千, so 2024 becomes 二〇二四.
            ' Characters that are not digits pass through unchanged.
            Chk = InStr(ArabicN, AfterS)
            If Chk <> 0 Then
                AfterS = Mid(normalKS, Chk, 1)
            End If
            sb.Append(AfterS)
        Next readPosition

        '結果を出力
        RewriteText(sb.ToString)
        ' This shares button number 7 with Arabic2.
        newButtonClick(7) += 1
        lastButton = 7
        Call ChangeButtonColor(7)
    End Sub

    'タブスペース変換２
    Private Sub SpaceTab()
        ' The tab-to-space pass runs first, including its RewriteText call and its button 8 count.
        ' The text read below comes from txtEdit or clipBoardText after that pass.
        TabSpace()
        Dim spc As Integer 'spc は空白の位置（LOOP用）
        Dim lastLine As Short '行末を越えていたら（元の文章末にタブがあった場合）
        Dim text, SPX As String 'text はもとの元データ、SPXはスペースとタブを入れたのを入れる後書き元
        Dim i, iPosition, eod As Integer '行数、行の位置、元データ総行数
        Dim sb As New System.Text.StringBuilder
        Dim jTab, ooeat As Short
        Dim Line As String
        Dim topOnly As Short
        Dim tNum As Integer
        If editEnable = 1 Then
            text = txtEdit.Text
        Else
            text = clipBoardText
        End If
        ' The CheckState is used as a number. Any value other than 0 limits the conversion to the
        ' leading whitespace of each line.
        topOnly = frmTAB.chkTopOnly.CheckState
        If frmTAB.optTAB8.Checked Then
            jTab = 8
        Else
            jTab = 4
        End If
        lastLine = 0
        iPosition = 1
        i = 1
        eod = Len(text)
        ' Lines are split on CrLf only, and each line gets its CrLf back. lastLine records that
        ' the source did not end with CrLf, so the extra pair can be removed after the loop.
        While iPosition <= eod
            ' ooeat stays 0 until the line has shown a character that is neither a space nor a
            ' tab.
            ooeat = 0
            i = InStr(iPosition, text, vbCrLf, CompareMethod.Binary)
            If i <> 0 Then
                Line = Mid(text, iPosition, i - iPosition)
                iPosition = i + 2
            Else
                Line = Mid(text, iPosition)
                iPosition = eod + 1
                lastLine = 1
            End If
            SPX = ""
            tNum = Len(Line)
            For spc = 1 To tNum
                If (Mid(Line, spc, 1) = " ") And (ooeat = 0 Or (ooeat = 1 And topOnly = 0)) Then 'スペースで空白食い物中ではないか先頭ならば
                    ' The count covers the original line up to and including this space. A whole
                    ' number of tab widths means this space closes a tab stop, so the trailing
                    ' spaces in SPX are dropped and one tab replaces them. With jTab 4, the line
                    ' "ab  x" becomes ab, a tab, then x.
                    If Module1.fCountStringBytes(VB.Left(Line, spc)) Mod jTab = 0 Then 'そこがタブ位置ならば
                        Do While VB.Right(SPX, 1) = " " '前スペース全削除
                            SPX = VB.Left(SPX, Len(SPX) - 1)
                        Loop
                        SPX = SPX & vbTab 'タブつける
                    Else  'スペースならば
                        ' A space that does not reach a tab stop is kept. For example, "a " keeps
                        ' its single space.
                        SPX = SPX & " "
                    End If
                Else
                    SPX = SPX & Mid(Line, spc, 1)
                    If Mid(Line, spc, 1) <> vbTab Then
                        ooeat = 1
                    End If
                End If
            Next
            sb.Append(SPX & vbCrLf)
        End While
        If lastLine <> 0 Then
            ' If the source had no final CrLf, the pair added after the last line is removed, so
            ' the output ends the same way the source did.
            If sb.Length >= 2 Then
                sb.Remove(sb.Length - 2, 2) '最後だけvbcrlfとる
            End If
        End If
        RewriteText(sb.ToString)
    End Sub
    Sub TabSpace()
        Dim spc As Integer 'spc は空白の位置（LOOP用）
        Dim lastLine As Short '行末を越えていたら（元の文章末にタブがあった場合）
        Dim text, SPX, ch As String 'text はもとの元データ、SPXは後書き元、ch:現在調査中の一文字
        Dim i, eod As Integer '行数、元データ総行数
        Dim sb As New System.Text.StringBuilder
        Dim jTab, ooeat As Short
        Dim Line As String
        Dim iPosition As Integer
        Dim topOnly As Short
        Dim tNum As Integer
        If editEnable = 1 Then
            text = txtEdit.Text
        Else
            text = clipBoardText
        End If
        topOnly = frmTAB.chkTopOnly.CheckState
        If frmTAB.optTAB8.Checked Then
            jTab = 8
        Else
            jTab = 4
        End If
        lastLine = 0
        iPosition = 1
        i = 1
        eod = Len(text)
        While iPosition <= eod
            ooeat = 0
            i = InStr(iPosition, text, vbCrLf, CompareMethod.Binary)
            If i <> 0 Then
                Line = Mid(text, iPosition, i - iPosition)
                iPosition = i + 2
            Else
                Line = Mid(text, iPosition)
                iPosition = eod + 1
                lastLine = 1
            End If
            tNum = Len(Line)
            SPX = ""
            For spc = 1 To tNum
                ch = Mid(Line, spc, 1)
                ' A tab becomes enough spaces to reach the next multiple of jTab, measured with
                ' fCountStringBytes over the expanded line. With jTab 8 and abc before the tab,
                ' that is 8 - 3 = 5 spaces, and a tab sitting exactly on a stop gives a full 8.
                If (ch = vbTab) And (ooeat = 0 Or (ooeat = 1 And topOnly = 0)) Then 'タブであれば
                    sb.Append(Space(jTab - (Module1.fCountStringBytes(SPX) Mod jTab)))
                    ' SPX mirrors only the current expanded line. sb also holds the earlier lines,
                    ' so it cannot give the column.
                    SPX = SPX & Space(jTab - (Module1.fCountStringBytes(SPX) Mod jTab))
                Else
                    sb.Append(ch)
                    SPX = SPX & ch
                    ' Any character except a space ends the leading run. After that, with topOnly
                    ' set, later tabs are copied unchanged.
                    If ch <> " " Then
                        ooeat = 1 'それ以外ならお食べターム入る空白食い物中ではないと立てる
                    End If
                End If
            Next
            sb.Append(vbCrLf)
        End While
        ' The output ends with CrLf only if the source did. Empty text skips the loop and writes
        ' an empty string.
        If lastLine <> 0 Then
            If sb.Length >= 2 Then
                sb.Remove(sb.Length - 2, 2) '最後だけvbcrlfとる
            End If
        End If
        RewriteText(sb.ToString)
        newButtonClick(8) += 1
        lastButton = 8
        Call ChangeButtonColor(8)
    End Sub

    Private Sub cmdUndo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUndo.Click
        ' Enabled is set to False at the end, so a second click does nothing until other code
        ' enables the button again.
        If (cmdUndo.Enabled) Then
            ' editEnableOld holds the edit mode from before the last change. Depending on the two
            ' flags, the code restores the box, returns to the disabled box with a notice,
            ' re-enables the box, or only restores clipBoardText.
            If editEnable = 1 Then
                If editEnableOld = 1 Then
                    txtEdit.Text = BackupText
                Else '編集有効でない場合でも一度だけ戻せる１回戻すと無効になる
                    editEnable = 0
                    txtEdit.Enabled = False
                    txtEdit.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000A)
                    txtEdit.Text = vbCrLf & vbCrLf & vbCrLf & "　　　　　　　　　　テキストが大きすぎるので編集窓は使用できません" & vbCrLf & vbCrLf & "　　　　　　　　　　　　　　　　(編集ボタンは有効です)"
                End If
            Else
                If editEnableOld = 1 Then
                    editEnable = 1
                    txtEdit.Text = BackupText
                    txtEdit.Enabled = True
                    txtEdit.BackColor = System.Drawing.Color.White
                End If
            End If
            ' clipBoardText is restored in every mode, so it matches the restored text.
            clipBoardText = BackupText
            cmdUndo.Enabled = False
            ' lastButton is 0 after a cancel, so no counter is taken back then.
            If lastButton >= 1 Then
                newButtonClick(lastButton) -= 1
            End If
            Call resetButtonColor()
            Call setOldButtonColor()
            Call setNewButtonColor()
        End If
    End Sub
    Private Sub chkKinsoku_Click()
    End Sub
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Dim ReText As String
        Dim readTextLine As String
        Dim backupFileNum As Short
        Dim i As Integer
        Dim textCancel(0) As Integer
        ' The backup file is read line by line. LineInput drops the line ending, so CrLf is
        ' appended after every line.
        backupFileNum = FreeFile()
        FileOpen(backupFileNum, backupFile, OpenMode.Input)

        ReText = ""
        While Not EOF(backupFileNum)
            readTextLine = LineInput(backupFileNum)
            ReText &= readTextLine & vbCrLf
        End While
        ' noCrLfClipboard marks text that had no final line break, so the CrLf added after the
        ' last line is removed.
        If noCrLfClipboard Then
            ReText = VB.Left(ReText, VB.Len(ReText) - 2)
        End If
        textCancel(0) = backupFileNum
        ' FileClose takes an array of file numbers, so the single handle is passed inside one.
        FileClose(textCancel)
        RewriteText(ReText)

        ' All counters from 1 to 38 are cleared and lastButton is set to 0, so a later undo takes
        ' back no count.
        For i = 1 To 38
            newButtonClick(i) = 0
        Next i
        resetButtonColor()
        setOldButtonColor()
        setNewButtonColor()
        lastButton = 0


    End Sub
    Private Sub cmdSetClip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetClip.Click
        ' The title shows that the write is in progress, and DoEvents lets it repaint before the
        ' clipboard work blocks.
        Me.Text = titleText & " <クリップボード書き込み中>"
        Application.DoEvents()
        My.Computer.Clipboard.Clear()
        ' Clipboard.SetText rejects an empty string, so when the edit box is empty the clipboard
        ' is only cleared.
        If txtEdit.Text <> "" Then
            If editEnable = 1 Then
                My.Computer.Clipboard.SetText(txtEdit.Text)
            Else
                My.Computer.Clipboard.SetText(clipBoardText)
            End If
        End If
        Me.Text = titleText
    End Sub
End Class

' Handles the main form's menu and button commands: help, resetting settings, showing the
' line-selection history, loading and saving user setting files, reversing each line, and sorting
' lines. Reverse and sort read from txtEdit when editEnable is 1, otherwise from clipBoardText.
' They split the text at CRLF, transform the lines, rejoin them while keeping whether the input
' ended with a newline, and pass the result to RewriteText. Each then increments its counter in
' newButtonClick, sets lastButton and calls ChangeButtonColor with its index (20 for reverse, 27
' for sort). Sorting reads its options from frmSort and dispatches to one of five recursive
' quicksorts that share one partition scheme and differ only in the comparison key.
Option Strict Off
Option Explicit On

Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	
	
	' 日本語のソートに使用する文字の配列
	
    Public Sub mnuHelp_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuHelp.Click

        ' The relative path is resolved against the process's current directory, so the help file
        ' is found only when the working directory holds it.
        If System.IO.File.Exists("clipfan.chm") = False Then
            MessageBox.Show("ヘルプファイル (clipfan.chm) がありません　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            Exit Sub
        End If

        ' The file passed to ShowHelp is whatever HelpProvider1.HelpNamespace holds, not
        ' necessarily the clipfan.chm checked above.
        Help.ShowHelp(CType(Me, Control), HelpProvider1.HelpNamespace, HelpNavigator.Topic)

    End Sub

    Public Sub mnuInitialize_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuInitialize.Click

        Dim MsgBoxResult As DialogResult

        MsgBoxResult = MessageBox.Show("チェックボックスなどの諸設定を初期化します　　" + vbCrLf + "（保存したユーザ設定ファイルは変化しません）　　", "Clipfan", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)

        ' Only OK resets the settings; Cancel leaves them as they are.
        If MsgBoxResult = DialogResult.OK Then
            initialize()
        End If

        ' Runs whether or not the user confirmed, so button states are refreshed in both cases.
        Call EnableButton()

    End Sub

    Public Sub mnuShowHistory_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuShowHistory.Click

        ' SelectHistory holds one "1" or "0" character per line, so its length is reported as the
        ' number of lines.
        If SelectHistory <> "" Then
            MessageBox.Show("行数" + Str(Len(SelectHistory)) + vbCrLf + vbCrLf + SelectHistory + vbCrLf + vbCrLf + "(1は選択された行、0は選択されなかった行を示します)", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button2)
        Else
            MessageBox.Show("まだ行選別が実行されていません　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        End If

    End Sub

    Private Sub cmdReverse_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdReverse.Click

        ' 本体の表示を変える
        Me.Text = titleText + " <処理中>"

        ' Lets the form repaint the "<処理中>" title before the long loop below blocks the UI thread.
        System.Windows.Forms.Application.DoEvents()

        Dim startpoint As Integer
        Dim endPoint As Integer
        Dim sData As String
        Dim Data As String
        Dim ClipLen As Integer
        Dim sb As System.Text.StringBuilder

        ' 最後の行
        Dim finalLine As Short

        ' テキストボックスを使用しているかどうか
        Dim UseTextBoxFlag As Boolean

        ' editEnable equal to 1 means txtEdit is the source and target; any other value works on
        ' clipBoardText.
        UseTextBoxFlag = (editEnable = 1)

        ' バッファの内容をコピー
        If UseTextBoxFlag = True Then
            sData = txtEdit.Text
        Else
            sData = clipBoardText
        End If

        sb = New System.Text.StringBuilder

        Call DisableAllButton() ' すべてのボタンを無効にする

        ' 最後の行
        finalLine = 0

        startpoint = 1
        endPoint = 1

        ' バッファ内に漢字があることがある !!
        ' （漢字１バイトを１文字と数えた）クリップボードの内容の文字数
        ClipLen = Len(sData)

        ' Empty input skips the loop, so RewriteText receives an empty string.
        Do While startpoint <= ClipLen

            ' 現在位置からバッファを走査して改行を探す
            endPoint = InStr(startpoint, sData, vbCrLf)

            ' 改行が見つかったとき
            If endPoint <> 0 Then

                ' 行をデータに切り出す
                Data = Mid(sData, startpoint, endPoint - startpoint)

                ' Skips the two characters CR and LF so the next line starts right after the
                ' break.
                startpoint = endPoint + 2

            Else ' 改行が見つからないとき

                ' 行をデータに切り出す
                Data = Mid(sData, startpoint)

                ' Moving past the end ends the loop; finalLine records that the text did not end
                ' with CRLF.
                startpoint = ClipLen + 1

                ' 最終行
                finalLine = 1

            End If

            ' 反転する
            Data = StrReverse(Data)

            ' 処理した行をバッファに書き込む
            sb.Append(Data + vbCrLf)

        Loop

        ' Every line, including the last, got a CRLF appended, so the extra one is dropped when
        ' the input had none; e.g. "ab" CRLF "cd" becomes "ba" CRLF "dc", while "ab" CRLF becomes
        ' "ba" CRLF.
        If finalLine <> 0 Then
            If sb.Length >= 2 Then
                sb.Remove(sb.Length - 2, 2)
            End If
        End If

        ' クリップボードを書き換える
        Call RewriteText(sb.ToString)

        ' ボタンクリックの記録
        newButtonClick(20) = newButtonClick(20) + 1

        ' ボタンクリックの記録
        lastButton = 20
        ChangeButtonColor((20))

    End Sub

    Private Sub cmdSort_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdSort.Click

        Dim direct As Short

        ' 本体の表示を変える
        Me.Text = titleText + " <処理中>"

        ' Lets the form repaint the "<処理中>" title before sorting starts.
        System.Windows.Forms.Application.DoEvents()

        ' コモンダイアログコントロールの共有を解除
        Call frmSort.Hide()

        ' すべてのボタンを無効にする
        Call DisableAllButton()

        ' 行数（フォーマットしておいた行は含まず）
        Dim lineCount As Integer

        ' 行ループカウンタ
        Dim lineLoop As Integer

        ' 行データ
        Dim lineData As String
        Dim lngDataIn() As String
        Dim srcData As String
        Dim newData As String

        ' 計測用変数
        Dim intStart As Integer
        Dim intLimit As Integer
        Dim intDx As Integer

        ' テキストボックスを使用しているかどうか
        Dim UseTextBoxFlag As Boolean

        Dim sortMode As Short

        UseTextBoxFlag = (editEnable = 1)

        ' バッファの内容をコピー
        If UseTextBoxFlag = True Then
            srcData = txtEdit.Text
        Else
            srcData = clipBoardText
        End If

        ' A first pass only counts lines so the array can be sized; the second pass below fills
        ' it. "a" CRLF CRLF "b" counts three lines, the middle one empty.
        lineCount = 0

        Dim yy As Short

        yy = 0

        intStart = 1

        intDx = 1

        intLimit = Len(srcData)

        ' A trailing CRLF does not add an empty line: for "a" CRLF the loop runs once and ends
        ' with intStart beyond intLimit.
        Do While intStart <= intLimit

            ' 現在位置からバッファを走査して改行を探す
            intDx = InStr(intStart, srcData, vbCrLf)

            ' 改行が見つかったとき
            If intDx <> 0 Then

                intStart = intDx + 2

            Else ' 改行が見つからないとき

                intStart = intLimit + 1

                ' 最終行
                yy = 1

            End If

            lineCount = lineCount + 1

        Loop

        ' 文字列を格納する配列を用意
        ReDim lngDataIn(lineCount)

        ' バッファの内容をコピー
        If UseTextBoxFlag = True Then
            ' Reads the same source again so the second pass sees the same text the count was
            ' taken from.
            srcData = txtEdit.Text
        Else
            srcData = clipBoardText
        End If

        newData = ""

        lineCount = 0

        ' 最後の行
        yy = 0

        intStart = 1

        intDx = 1

        intLimit = Len(srcData)

        Do While intStart <= intLimit

            ' 現在位置からバッファを走査して改行を探す
            intDx = InStr(intStart, srcData, vbCrLf)

            ' 改行が見つかったとき
            If intDx <> 0 Then

                ' 行をデータに切り出す
                lineData = Mid(srcData, intStart, intDx - intStart)

                intStart = intDx + 2

            Else ' 改行が見つからないとき

                ' 行をデータに切り出す
                lineData = Mid(srcData, intStart)

                intStart = intLimit + 1

                ' 最終行
                yy = 1

            End If

            lineCount = lineCount + 1
            ' Lines are stored from index 1; index 0 of the array stays unused, and the sort calls
            ' use the range 1 to lineCount.
            lngDataIn(lineCount) = lineData

        Loop

        ' If none of these three options is checked, sortMode keeps its default of 0.
        If frmSort.optSortModeString0.Checked = True Then
            sortMode = 0
        End If

        If frmSort.optSortModeString1.Checked = True Then
            sortMode = 1
        End If

        If frmSort.optSortModeStringJIS.Checked = True Then
            sortMode = 2
        End If

        Select Case lineCount

            ' Empty input leaves newData empty, so the text is rewritten as an empty string.
            Case 0

                ' 処理なし

            Case 1

                newData = lngDataIn(1)
                ' intDx holds the last InStr result, which is nonzero only if the single line
                ' ended with CRLF; "abc" CRLF keeps its break, while "abc" is written unchanged.
                If intDx <> 0 Then
                    newData = newData + vbCrLf
                End If

            ' direct is 1 for ascending and -1 for descending; every quicksort below reads it the
            ' same way.
            Case Else ' 行が複数の時！

                ' 方向
                If frmSort.optSortDirectUp.Checked = True Then
                    direct = 1
                Else
                    direct = -1
                End If

                ' ソートする
                If frmSort.optSortModeNumber.Checked = True Then
                    QuickSortNumber(lngDataIn, 1, lineCount, direct)
                End If
                If frmSort.optSortModeLength.Checked = True Then
                    QuickSortLength(lngDataIn, 1, lineCount, direct)
                End If
                If frmSort.optSortModeColumn.Checked = True Then
                    QuickSortColumn(lngDataIn, 1, lineCount, direct)
                End If
                If frmSort.optSortModeString.Checked = True Then
                    If sortMode = 0 Or sortMode = 1 Then
                        ' sortMode 0 or 1 is passed as the StrComp compare method: 0 is binary
                        ' (character-code) comparison and 1 is text comparison.
                        QuickSortUnicode(lngDataIn, 1, lineCount, direct, sortMode)
                    Else
                        QuickSortJIS(lngDataIn, 1, lineCount, direct)
                    End If
                End If

                'バッファにソートされた文字列をコピー
                Dim counter As Integer

                For counter = 1 To lineCount
                    ' Every line gets a CRLF appended, including the last; the step below removes
                    ' it when the input did not end with one.
                    newData = newData + lngDataIn(counter) + vbCrLf
                Next counter

                ' 最後の行だったら改行を削除
                If yy <> 0 Then

                    ' yy was set in the second pass when the last line had no CRLF, so only then
                    ' is the added trailing break removed.
                    If Len(newData) <> 0 Then
                        newData = Microsoft.VisualBasic.Left(newData, Len(newData) - 2)
                    End If
                End If

        End Select

        'クリップボードを書き換える
        Call RewriteText(newData)

        ' ボタンクリックの記録
        newButtonClick(27) = newButtonClick(27) + 1

        ' ボタンクリックの記録
        lastButton = 27
        ChangeButtonColor((27))

    End Sub

    ''' <summary>
    ''' Orders lines by the position of each character in JISchr, comparing character by character
    ''' until the lines differ. A character not found in JISchr gets rank 9999, so two different
    ''' characters both missing from JISchr count as equal and comparison moves on. A line that is a
    ''' prefix of the pivot ranks before it.
    ''' </summary>
    Public Sub QuickSortJIS(ByRef lngArray() As String, ByVal lngStart As Integer, ByVal lngEnd As Integer, ByVal direct As Short)

        Dim i As Integer
        Dim j As Integer
        Dim x As String
        Dim w As String
        Dim k As Integer
        Dim t As String
        Dim temp As String
        Dim boolPrior As Short
        Dim moji1 As String
        Dim moji2 As String

        If lngStart >= lngEnd Then
            Exit Sub
        End If

        ' The pivot is taken from the middle slot, and that slot is filled with the first element.
        ' lngStart then acts as a free slot that receives the partition boundary element at the
        ' end.
        x = lngArray((lngStart + lngEnd) \ 2)
        lngArray((lngStart + lngEnd) \ 2) = lngArray(lngStart)
        ' j marks the last slot holding an element that belongs before the pivot; elements equal
        ' to the pivot stay on the right side.
        j = lngStart

        If direct = 1 Then

            For i = lngStart + 1 To lngEnd

                k = 0

                Do

                    boolPrior = 0

                    k = k + 1

                    moji1 = Mid(lngArray(i), k, 1)
                    moji2 = Mid(x, k, 1)

                    ' Both lines ended together with no difference found, so they compare equal
                    ' and the element is not moved.
                    If Len(moji1) = 0 And Len(moji2) = 0 Then
                        boolPrior = 0
                        Exit Do
                    End If

                    ' The element ran out first, so it sorts before the pivot; e.g. "あ" against
                    ' pivot "あい" gives 1.
                    If Len(moji1) = 0 Then
                        boolPrior = 1
                        Exit Do
                    End If

                    If Len(moji2) = 0 Then
                        boolPrior = -1
                        Exit Do
                    End If

                    ' w and t are strings holding positions; with Option Strict Off they are
                    ' converted back to numbers for the zero test and the subtraction.
                    w = CStr(InStr(JISchr, moji1))
                    If w = 0 Then
                        w = CStr(9999)
                    End If

                    t = CStr(InStr(JISchr, moji2))
                    If t = 0 Then
                        t = CStr(9999)
                    End If

                    ' The sign is 1 when the element's character ranks earlier than the pivot's,
                    ' -1 when later, and 0 when they rank the same, which moves on to the next
                    ' character.
                    boolPrior = Math.Sign(CDbl(t) - CDbl(w))

                Loop Until boolPrior <> 0

                ' Ascending: elements that rank earlier are swapped into the left block at j.
                If boolPrior = 1 Then
                    j = j + 1
                    temp = lngArray(j)
                    lngArray(j) = lngArray(i)
                    lngArray(i) = temp
                End If

            Next i

        Else

            For i = lngStart + 1 To lngEnd

                k = 0

                Do

                    boolPrior = 0

                    k = k + 1

                    moji1 = Mid(lngArray(i), k, 1)
                    moji2 = Mid(x, k, 1)

                    If Len(moji1) = 0 And Len(moji2) = 0 Then
                        boolPrior = 0
                        Exit Do
                    End If

                    If Len(moji1) = 0 Then
                        boolPrior = 1
                        Exit Do
                    End If

                    If Len(moji2) = 0 Then
                        boolPrior = -1
                        Exit Do
                    End If

                    w = CStr(InStr(JISchr, moji1))
                    If w = 0 Then
                        w = CStr(9999)
                    End If

                    t = CStr(InStr(JISchr, moji2))
                    If t = 0 Then
                        t = CStr(9999)
                    End If

                    boolPrior = Math.Sign(CDbl(t) - CDbl(w))

                Loop Until boolPrior <> 0

                ' Descending: elements that rank later are moved to the left block instead.
                If boolPrior = -1 Then
                    j = j + 1
                    temp = lngArray(j)
                    lngArray(j) = lngArray(i)
                    lngArray(i) = temp
                End If

            Next i

        End If

        ' Puts the boundary element into the free start slot and the pivot at j, its final
        ' position, before recursing on both sides.
        lngArray(lngStart) = lngArray(j)
        lngArray(j) = x

        QuickSortJIS(lngArray, lngStart, j - 1, direct)
        QuickSortJIS(lngArray, j + 1, lngEnd, direct)

    End Sub

    ''' <summary>
    ''' Same partition scheme as the other sorts, ordered by StrComp. mode is 0 for binary or 1 for
    ''' text comparison; only results of exactly -1 or 1 move an element, so equal lines stay right
    ''' of the pivot.
    ''' </summary>
    Public Sub QuickSortUnicode(ByRef lngArray() As String, ByVal lngStart As Integer, ByVal lngEnd As Integer, ByVal direct As Short, ByVal mode As Short)

        Dim i As Integer
        Dim j As Integer
        Dim x As String
        Dim t As String

        If lngStart >= lngEnd Then
            Exit Sub
        End If

        x = lngArray((lngStart + lngEnd) \ 2)
        lngArray((lngStart + lngEnd) \ 2) = lngArray(lngStart)
        j = lngStart

        If direct = 1 Then

            For i = lngStart + 1 To lngEnd
                If StrComp(lngArray(i), x, mode) = -1 Then
                    j = j + 1
                    t = lngArray(j)
                    lngArray(j) = lngArray(i)
                    lngArray(i) = t
                End If
            Next i

        Else

            For i = lngStart + 1 To lngEnd
                If StrComp(lngArray(i), x, mode) = 1 Then
                    j = j + 1
                    t = lngArray(j)
                    lngArray(j) = lngArray(i)
                    lngArray(i) = t
                End If
            Next i

        End If

        lngArray(lngStart) = lngArray(j)
        lngArray(j) = x
        QuickSortUnicode(lngArray, lngStart, j - 1, direct, mode)
        QuickSortUnicode(lngArray, j + 1, lngEnd, direct, mode)

    End Sub

    ''' <summary>
    ''' Orders lines by Val, which reads the leading number: "12abc" counts as 12 and a line with no
    ''' leading number as 0. E.g. "3","1","2" takes pivot "1", places it at index 1, then sorts the
    ''' rest to "1","2","3".
    ''' </summary>
    Public Sub QuickSortNumber(ByRef lngArray() As String, ByVal lngStart As Integer, ByVal lngEnd As Integer, ByVal direct As Short)

        Dim i As Integer
        Dim j As Integer
        Dim x As String
        Dim t As String

        If lngStart >= lngEnd Then
            Exit Sub
        End If

        x = lngArray((lngStart + lngEnd) \ 2)
        lngArray((lngStart + lngEnd) \ 2) = lngArray(lngStart)
        j = lngStart

        If direct = 1 Then

            For i = lngStart + 1 To lngEnd

                If Val(lngArray(i)) < Val(x) Then
                    j = j + 1
                    t = lngArray(j)
                    lngArray(j) = lngArray(i)
                    lngArray(i) = t
                End If

            Next i

        Else

            For i = lngStart + 1 To lngEnd

                If Val(lngArray(i)) > Val(x) Then
                    j = j + 1
                    t = lngArray(j)
                    lngArray(j) = lngArray(i)
                    lngArray(i) = t
                End If

            Next i

        End If

        lngArray(lngStart) = lngArray(j)
        lngArray(j) = x
        QuickSortNumber(lngArray, lngStart, j - 1, direct)
        QuickSortNumber(lngArray, j + 1, lngEnd, direct)

    End Sub

    ''' <summary>
    ''' Orders lines by Len, their character count; lines of equal length keep no guaranteed
    ''' relative order.
    ''' </summary>
    Public Sub QuickSortLength(ByRef lngArray() As String, ByVal lngStart As Integer, ByVal lngEnd As Integer, ByVal direct As Short)

        Dim i As Integer
        Dim j As Integer
        Dim x As String
        Dim t As String

        If lngStart >= lngEnd Then
            Exit Sub
        End If

        x = lngArray((lngStart + lngEnd) \ 2)
        lngArray((lngStart + lngEnd) \ 2) = lngArray(lngStart)
        j = lngStart

        If direct = 1 Then

            For i = lngStart + 1 To lngEnd

                If Len(lngArray(i)) < Len(x) Then
                    j = j + 1
                    t = lngArray(j)
                    lngArray(j) = lngArray(i)
                    lngArray(i) = t
                End If

            Next i

        Else

            For i = lngStart + 1 To lngEnd

                If Len(lngArray(i)) > Len(x) Then
                    j = j + 1
                    t = lngArray(j)
                    lngArray(j) = lngArray(i)
                    lngArray(i) = t
                End If

            Next i

        End If

        lngArray(lngStart) = lngArray(j)
        lngArray(j) = x
        QuickSortLength(lngArray, lngStart, j - 1, direct)
        QuickSortLength(lngArray, j + 1, lngEnd, direct)

    End Sub

    ''' <summary>
    ''' Orders lines by the value fCountStringBytes returns for each line, with the same partition
    ''' and direction rules as the other sorts.
    ''' </summary>
    Public Sub QuickSortColumn(ByRef lngArray() As String, ByVal lngStart As Integer, ByVal lngEnd As Integer, ByVal direct As Short)

        Dim i As Integer
        Dim j As Integer
        Dim x As String
        Dim t As String

        If lngStart >= lngEnd Then
            Exit Sub
        End If

        x = lngArray((lngStart + lngEnd) \ 2)
        lngArray((lngStart + lngEnd) \ 2) = lngArray(lngStart)
        j = lngStart

        If direct = 1 Then

            For i = lngStart + 1 To lngEnd
                If fCountStringBytes(lngArray(i)) < fCountStringBytes(x) Then
                    j = j + 1
                    t = lngArray(j)
                    lngArray(j) = lngArray(i)
                    lngArray(i) = t
                End If
            Next i

        Else

            For i = lngStart + 1 To lngEnd
                If fCountStringBytes(lngArray(i)) > fCountStringBytes(x) Then
                    j = j + 1
                    t = lngArray(j)
                    lngArray(j) = lngArray(i)
                    lngArray(i) = t
                End If
            Next i

        End If

        lngArray(lngStart) = lngArray(j)
        lngArray(j) = x
        QuickSortColumn(lngArray, lngStart, j - 1, direct)
        QuickSortColumn(lngArray, j + 1, lngEnd, direct)

    End Sub

    Public Sub mnuLoadUser1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuLoadUser1.Click

        OpenFileDialog1.Filter = "ユーザ設定ファイル(*.usr)|*.usr"

        ' CurDir is the process's current directory, which the help check above also depends on.
        OpenFileDialog1.InitialDirectory = CurDir()

        '[開く]ダイアログボックスの[ファイル名]を指定する
        OpenFileDialog1.FileName = ""

        OpenFileDialog1.Title = "設定の読み込み"

        Dim Result As System.Windows.Forms.DialogResult

        Result = OpenFileDialog1.ShowDialog()

        ' キャンセルされたか？
        If Result = DialogResult.OK Then
            Console.WriteLine(OpenFileDialog1.FileName)
            optionFile = OpenFileDialog1.FileName
            ' Dir returning an empty string means the chosen file was not found, so nothing is
            ' loaded.
            If Dir(optionFile) = "" Then
                Beep()
                MessageBox.Show("保存ファイルがありません　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            Else
                ' loadMode is set before LoadOption runs, which reads it along with optionFile.
                loadMode = 1
                Call LoadOption()
            End If
        End If

        ' Runs after Cancel too, so button states are refreshed either way.
        Call EnableButton()

    End Sub

    Public Sub mnuSaveUser1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuSaveUser1.Click

        SaveFileDialog1.Filter = "ユーザ設定ファイル(*.usr)|*.usr"

        SaveFileDialog1.InitialDirectory = CurDir()

        '[開く]ダイアログボックスの[ファイル名]を指定する
        SaveFileDialog1.FileName = ""

        SaveFileDialog1.Title = "設定の保存"

        Dim Result As System.Windows.Forms.DialogResult

        Result = SaveFileDialog1.ShowDialog()

        ' キャンセルされたか？
        If Result = DialogResult.OK Then
            Console.WriteLine(SaveFileDialog1.FileName)
            ' optionFile is shared with LoadOption and SaveOption; saving replaces the path the
            ' next load would otherwise use.
            optionFile = SaveFileDialog1.FileName
            Call SaveOption()
        End If

        Call EnableButton()

    End Sub

    Private Sub txtColumn_Change()

        ' Val of non-numeric text is 0, so "abc" or "0" disables the button, while "80" enables
        ' it; only 1 to 9999 is accepted.
        If Val(frmSplitLine.txtColumn.Text) < 1 Or Val(frmSplitLine.txtColumn.Text) > 9999 Then
            cmdSplitLine.Enabled = False
        Else
            cmdSplitLine.Enabled = True
        End If

    End Sub

    Private Sub txtColumn_KeyPress(ByRef KeyAscii As Short)

        ' Keys other than control characters and digits come back as 0.
        KeyAscii = fNumericInput(KeyAscii)

    End Sub

    Private Sub txtZenkakuHankaku_Change()
    End Sub

    Private Sub txtGyoutouChrs_Change()
    End Sub

    Private Sub txtOtherChrs_Change()
    End Sub

    Private Sub txtDupNumber_Change()
    End Sub

    Private Sub txtDupNumber_KeyPress(ByRef KeyAscii As Short)

        KeyAscii = fNumericInput(KeyAscii)

    End Sub

    Private Sub txtNulLineMax_Change()
    End Sub

    Private Sub txtNulLineMax_KeyPress(ByRef KeyAscii As Short)

        KeyAscii = fNumericInput(KeyAscii)

    End Sub

    Private Sub txtTopDel_KeyPress(ByRef KeyAscii As Short)

        KeyAscii = fNumericInput(KeyAscii)

    End Sub

    ''' <summary>
    ''' Codes 0 to 31 (control keys such as Backspace 8, Enter 13 and Esc 27) and 48 to 57 (the
    ''' digits 0 to 9) are returned unchanged. Any other code, such as "-" (45), returns 0. The
    ''' argument is ByRef but is never changed.
    ''' </summary>
    Public Function fNumericInput(ByRef intKeyCode As Short) As Short

        Dim allowKey As Integer

        ' Enter,ESC,Backspaceを許可する
        Select Case intKeyCode
            Case 0 To 31, 48 To 57 '数字の場合は許可
                allowKey = 1

            Case Else '数値以外の場合，何もしない
                allowKey = 0

        End Select

        If allowKey <> 0 Then
            Return (intKeyCode)
        Else
            Return (0)
        End If

    End Function

    Private Sub mnuversion_Click(sender As Object, e As EventArgs) Handles mnuVersion.Click

        ' A new dialog is created on each click; it is disposed after closing because ShowDialog
        ' does not dispose a modal form.
        Dim Frm As New frmVer()

        Frm.StartPosition = FormStartPosition.CenterParent

        Frm.ShowDialog()
        Frm.Dispose()

    End Sub

End Class

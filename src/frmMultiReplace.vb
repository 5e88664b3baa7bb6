' Normalizes the replace list typed into txtReplaceList. Each line is split at the first separator
' character into a search string and a replacement, checked, and rebuilt in one uniform form. The
' list is written back only if every line passes the checks. The clear button empties the list
' after confirmation, the return button hides the form, and the shared moveMultiReplace flag makes
' the load handler position the form only once.
Imports VB = Microsoft.VisualBasic
Public Class frmMultiReplace

    Private Sub cmdDispList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDispList.Click
        Dim retStr, fromStr, beforeStr, afterStr, wkStr As String
        Dim indexInList As Short

        '区切り文字
        Dim separator As String
        ' Only the first character of the separator box counts; an empty or single-space separator
        ' stops everything.
        separator = VB.Left(txtReplaceSeparator.Text, 1)
        '区切り文字の値チェック
        If separator = "" Or separator = " " Then
            Beep()
            MsgBox("区切り文字を指定してください。", MsgBoxStyle.OkOnly, "Clipfan")
            Exit Sub
        End If

        '置換リストの最後に改行がなかったら追加
        fromStr = txtReplaceList.Text
        ' A trailing CRLF makes every item, the last one included, end with CRLF, so the InStr
        ' calls below always find one and the loop ends when fromStr is empty.
        If VB.Right(fromStr, 2) <> vbCrLf Then
            fromStr = fromStr & vbCrLf
        End If

        '置換リストの１項目ごとの処理
        indexInList = 0
        Do Until fromStr = ""
            '置換リストの１つの項目を wkStr に取り込む
            wkStr = VB.Left(fromStr, InStr(fromStr, vbCrLf) - 1)
            fromStr = VB.Mid(fromStr, InStr(fromStr, vbCrLf) + 2)
            ' indexInList is the 1-based line number shown in the error messages.
            indexInList = indexInList + 1

            '行頭文字が区切り文字２回の場合はコメントとする。
            '無処理で次の項目に移る。
            If VB.Left(wkStr, 2) = separator & separator Then
                GoTo continueEach
            End If
            '空白のみの場合はリストから削除する。
            If VB.Replace(VB.Replace(wkStr, " ", ""), "　", "") = "" Then
                wkStr = ""
                GoTo continueEach
            End If

            '置換の区切りごとに before after の２項目に分けて保存
            If VB.Left(wkStr, 1) = separator Then
                '先頭の余計な区切り文字は削除
                wkStr = VB.Mid(wkStr, 2)
            End If

            '最初の区切り文字を探す
            If InStr(wkStr, separator) = 0 Then
                Beep()
                ' Leaving here skips the write-back, so the text box keeps all lines unchanged.
                MsgBox("区切り文字がありません。" & vbCrLf & _
                    "[" & Str(indexInList) & " ] " & wkStr, _
                    MsgBoxStyle.OkOnly, "Clipfan")
                Exit Sub
            End If
            ' Example with "/": "/abc/xyz/" loses its leading "/", giving before "abc" and after
            ' "xyz/", which is trimmed to "xyz", so the line becomes "abc/xyz".
            beforeStr = VB.Left(wkStr, InStr(wkStr, separator) - 1)
            If beforeStr = "" Then
                Beep()
                MsgBox("検索文字列がありません。" & vbCrLf & _
                    "[" & Str(indexInList) & " ] " & wkStr, _
                    MsgBoxStyle.OkOnly, "Clipfan")
                Exit Sub
            End If

            '後方の区切り文字を削除し置換後文字列を得る
            afterStr = VB.Mid(wkStr, InStr(wkStr, separator) + 1)
            If VB.Right(afterStr, 1) = separator Then
                afterStr = VB.Left(afterStr, Len(afterStr) - 1)
            End If

            '２つが揃う場合にのみ置換リストを作る
            wkStr = beforeStr & separator & afterStr
            '置換後文字列が空白等の場合は区切り文字を１つ追加し空白等を
            '消す
            If afterStr = "" Or VB.Right(afterStr, 1) = " " Or _
                    VB.Right(afterStr, 1) = "　" Then
                ' Example: "abc/" becomes "abc//", so an empty replacement, or one ending in
                ' spaces, is closed by an explicit separator.
                wkStr = wkStr & separator
            End If

' Comment and blank lines jump here and are appended as they are.
continueEach:
            '１項目ごとの結果を集める
            retStr = retStr & wkStr & vbCrLf

        Loop

        '置換リストに反映
        txtReplaceList.Text = retStr


    End Sub

    Private Sub cmdClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearList.Click
        '置換リスト消去ボタン
        Dim msgVal As MsgBoxResult

        msgVal = MsgBox("　　　　置換リストを消去します。", _
                        MsgBoxStyle.OkCancel, "Clipfan")
        If msgVal = MsgBoxResult.Ok Then
            txtReplaceList.Text = ""
        End If

    End Sub


    Private Sub cmdReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturn.Click
        ' Hide keeps the form instance and its text for the next show.
        Me.Hide()
    End Sub

    Private Sub frmMultiReplace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If moveMultiReplace = 0 Then
            Me.Location = New System.Drawing.Point(CInt((main_Renamed.Right - mainWidth / 2) - Me.Width), (main_Renamed.Top + main_Renamed.txtEdit.Height) + 58)
            moveMultiReplace = 1
        End If
    End Sub

End Class

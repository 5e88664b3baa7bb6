' Merges the working text with the clipboard text line by line, pairing the Nth line of each. The
' working text comes from txtEdit when editEnable is 1 and from clipBoardText otherwise, while the
' clipboard is read afresh with GetText for each pass. Every option on frmMergeLine is tested for
' each line pair, and the checked one decides how the pair is combined. Lines left over on either
' side are handled after the pair loop. The result is built in a StringBuilder and passed to
' RewriteText, and then the counter and colour for button 26 are updated.
Option Strict Off
Option Explicit On
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Source text used in place of txtEdit whenever editEnable is not 1.
	''' </summary>
	Private clipBoardText As String
	''' <summary>
	''' 1 makes the handlers read and process txtEdit.Text; any other value makes them use
	''' clipBoardText.
	''' </summary>
	Private editEnable As Short

#Region "メニュー「マージ&分割」"

#Region "行マージ"
	Private Sub cmdMergeLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMergeLine.Click
		
		' The busy marker goes into the title, and DoEvents lets it repaint before the loops below
		' hold the UI thread.
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmMergeLine.Hide()
		
		DisableAllButton()
		
		Dim EditText As String
		Dim ClipText As String
		
		Dim Buffer As String
		Dim BufferText As String
		
		Dim PointerBase As Integer
		Dim PointerClip As Integer
		
		Dim ch1 As String
		Dim ch2 As String
		Dim index As String
		
		Dim LineCount As Integer
		
		Dim i As Integer
		
		If editEnable = 1 Then
			EditText = txtEdit.Text
		Else
			EditText = clipBoardText
		End If
		ClipText = My.Computer.Clipboard.GetText()
		' An empty clipboard aborts with a warning, and RecoverAllButton restores the buttons that
		' DisableAllButton turned off before the handler exits.
		If ClipText = "" Then
			Beep()
			MessageBox.Show("クリップボードが空です　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			RecoverAllButton()
			Exit Sub
		Else
			
			' The history modes need one SelectHistory character per clipboard line. A trailing
			' CRLF does not count as a line, so "a\r\nb" and "a\r\nb\r\n" both count 2, while
			' "\r\nb" counts 2 because its leading empty line is counted.
			If frmMergeLine.optMergeLineSelectHistory.Checked = True Or frmMergeLine.optMergeLineSelectHistoryX.Checked = True Then
				'パターンと行数が合わない時はエラー
				ClipText = My.Computer.Clipboard.GetText()
				LineCount = 0
				Do While Len(ClipText) <> 0
					PointerClip = InStr(ClipText, vbCrLf, CompareMethod.Binary)
					
					If PointerClip = 0 Then
						ch2 = ClipText
						ClipText = ""
					ElseIf PointerClip = 1 Then 
						ch2 = ""
						ClipText = Mid(ClipText, PointerClip + 2)
					Else
						ch2 = Microsoft.VisualBasic.Left(ClipText, PointerClip - 1)
						ClipText = Mid(ClipText, PointerClip + 2)
					End If
					LineCount = LineCount + 1
				Loop 
				If Len(SelectHistory) <> LineCount Then
					MessageBox.Show("行選別時の行数と、クリップボード内のテキストの行数が一致しないため、" & "実行できません　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
					RecoverAllButton()
					Exit Sub
				End If
			End If
			
			' The clipboard is re-read here because the counting loop consumed ClipText.
			ClipText = My.Computer.Clipboard.GetText()
			With New System.Text.StringBuilder
				i = 0
				' Each pass cuts one line off the front of both strings at the first CRLF, with a
				' leading CRLF yielding an empty line. The loop stops as soon as either side runs
				' out.
				Do While Len(EditText) <> 0 And Len(ClipText) <> 0
					PointerBase = InStr(EditText, vbCrLf, CompareMethod.Binary)
					If PointerBase = 0 Then
						ch1 = EditText
						EditText = ""
					ElseIf PointerBase = 1 Then 
						ch1 = ""
						EditText = Mid(EditText, PointerBase + 2)
					Else
						ch1 = Microsoft.VisualBasic.Left(EditText, PointerBase - 1)
						EditText = Mid(EditText, PointerBase + 2)
					End If
					PointerClip = InStr(ClipText, vbCrLf, CompareMethod.Binary)
					If PointerClip = 0 Then
						ch2 = ClipText
						ClipText = ""
					ElseIf PointerClip = 1 Then 
						ch2 = ""
						ClipText = Mid(ClipText, PointerClip + 2)
					Else
						ch2 = Microsoft.VisualBasic.Left(ClipText, PointerClip - 1)
						ClipText = Mid(ClipText, PointerClip + 2)
					End If
					' Tail example: edit "ab\r\ncd" and clipboard "X\r\nY" give "abX\r\ncdY\r\n".
					If frmMergeLine.optMergeLineTail.Checked = True Then
						.Append(ch1 & ch2 & vbCrLf)
					End If
					If frmMergeLine.optMergeLineHead.Checked = True Then
						.Append(ch2 & ch1 & vbCrLf)
					End If
					If frmMergeLine.optMergeLineAfter.Checked = True Then
						.Append(ch1 & vbCrLf & ch2 & vbCrLf)
					End If
					If frmMergeLine.optMergeLineBefore.Checked = True Then
						.Append(ch2 & vbCrLf & ch1 & vbCrLf)
					End If
					' The clipboard line replaces the edit line unless the clipboard line is
					' empty, in which case the edit line is kept.
					If frmMergeLine.optMergeLineOverWrite.Checked = True Then
						If Len(ch2) = 0 Then '上書きマージ　上書き内容=前半マージ文字列
							.Append(ch1 & vbCrLf)
						Else
							.Append(ch2 & vbCrLf)
						End If
					End If
					If frmMergeLine.optMergeLineOverWriteX.Checked = True Then
						If Len(ch2) = 0 Then
							.Append(ch2 & vbCrLf)
						Else
							.Append(ch1 & vbCrLf)
						End If
					End If
					' i counts the paired lines, and the i-th SelectHistory character picks the
					' clipboard line ("1") or the edit line (anything else).
					If frmMergeLine.optMergeLineSelectHistory.Checked = True Then
						i = i + 1
						If Mid(SelectHistory, i, 1) = "1" Then
							.Append(ch2 & vbCrLf)
						Else
							.Append(ch1 & vbCrLf)
						End If
					End If
					If frmMergeLine.optMergeLineSelectHistoryX.Checked = True Then
						i = i + 1
						If Mid(SelectHistory, i, 1) = "0" Then
							.Append(ch2 & vbCrLf)
						Else
							.Append(ch1 & vbCrLf)
						End If
					End If
					
					'１文字づつマージ（偶数行）
					If frmMergeLine.optMergeLinePre.Checked = True Then
						index = 0
						Do
							index = index + 1
							Buffer = Mid(ch1, index, 1)
							BufferText = Mid(ch2, index, 1)
							.Append(BufferText & Buffer)
						Loop While Len(Buffer) <> 0 Or Len(BufferText) <> 0
						.Append(vbCrLf)
					End If
					'１文字づつマージ（奇数行）
					If frmMergeLine.optMergeLinePost.Checked = True Then
						index = 0
						Do
							index = index + 1
							Buffer = Mid(ch1, index, 1)
							BufferText = Mid(ch2, index, 1)
							.Append(Buffer & BufferText)
						Loop While Len(Buffer) <> 0 Or Len(BufferText) <> 0
						.Append(vbCrLf)
					End If
				Loop 
				' Leftover edit text is appended unchanged, including any trailing CRLF.
				If Len(EditText) <> 0 Then .Append(EditText) '基になるテキストのほうが多いとき
				' Most modes append the leftover clipboard text raw, and OverWriteX drops it.
				If Len(ClipText) <> 0 Then
					If frmMergeLine.optMergeLineTail.Checked = True Then
						.Append(ClipText)
					End If
					If frmMergeLine.optMergeLineHead.Checked = True Then
						.Append(ClipText)
					End If
					If frmMergeLine.optMergeLineAfter.Checked = True Then
						.Append(ClipText)
					End If
					If frmMergeLine.optMergeLineBefore.Checked = True Then
						.Append(ClipText)
					End If
					If frmMergeLine.optMergeLinePre.Checked = True Then
						.Append(ClipText)
					End If
					If frmMergeLine.optMergeLinePost.Checked = True Then
						.Append(ClipText)
					End If
					If frmMergeLine.optMergeLineOverWrite.Checked = True Then
						.Append(ClipText)
					End If
					If frmMergeLine.optMergeLineOverWriteX.Checked = True Then
					End If
					' This continues with the same i, so SelectHistory positions stay aligned with
					' clipboard lines. An unselected clipboard line becomes an empty line, which
					' keeps the line count intact.
					If frmMergeLine.optMergeLineSelectHistory.Checked = True Then
						'残り部分を処理
						Do While Len(ClipText) <> 0
							PointerClip = InStr(ClipText, vbCrLf, CompareMethod.Binary)
							If PointerClip = 0 Then
								ch2 = ClipText
								ClipText = ""
							ElseIf PointerClip = 1 Then 
								ch2 = ""
								ClipText = Mid(ClipText, PointerClip + 2)
							Else
								ch2 = Microsoft.VisualBasic.Left(ClipText, PointerClip - 1)
								ClipText = Mid(ClipText, PointerClip + 2)
							End If
							i = i + 1
							
							If Mid(SelectHistory, i, 1) = "1" Then
								.Append(ch2 & vbCrLf)
							Else
								.Append(vbCrLf)
							End If
						Loop 
					End If
					If frmMergeLine.optMergeLineSelectHistoryX.Checked = True Then
						'残り部分を処理
						Do While Len(ClipText) <> 0
							PointerClip = InStr(ClipText, vbCrLf, CompareMethod.Binary)
							If PointerClip = 0 Then
								ch2 = ClipText
								ClipText = ""
							ElseIf PointerClip = 1 Then 
								ch2 = ""
								ClipText = Mid(ClipText, PointerClip + 2)
							Else
								ch2 = Microsoft.VisualBasic.Left(ClipText, PointerClip - 1)
								ClipText = Mid(ClipText, PointerClip + 2)
							End If
							i = i + 1
							
							If Mid(SelectHistory, i, 1) = "0" Then
								.Append(ch2 & vbCrLf)
							Else
								.Append(vbCrLf)
							End If
						Loop 
					End If
				End If
				Call RewriteText(.ToString)
				' Slot 26 of newButtonClick counts uses of this merge, and 26 is recorded as the
				' last button before its colour is changed.
				newButtonClick(26) = newButtonClick(26) + 1
				lastButton = 26
				ChangeButtonColor(26)
			End With
		End If
	End Sub
#End Region
#End Region
End Class

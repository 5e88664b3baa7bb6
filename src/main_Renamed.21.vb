' Implements main-form actions that rewrite the working text, plus the handlers for button colours
' and the startup dialog. The text comes from txtEdit when editEnable is 1 and from clipBoardText
' otherwise. One action deletes text between a start and an end boundary string, with an optional
' nesting mode. Another draws a box around every line, using fExpandTab and fCountStringBytes to
' measure line widths. Both actions put "<処理中>" in the title and call DisableAllButton. They build
' the result in a StringBuilder and pass it to RewriteText. Then they bump their counter in
' newButtonClick, set lastButton and call ChangeButtonColor.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Text

Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	
	
	Private Sub cmdDelKakko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelKakko.Click
		Dim kakkoA, kakkoB As String
		Dim delSelfFlag As Boolean
		Dim length1, length2 As Integer
		Dim newText As String
		Dim sbNewText As StringBuilder
		Dim orgLength As Integer
		Dim sPnt1, sEnd1, sPnt2, sEnd2 As Integer
		Dim nextPntA, innerPnt, nextPntB As Integer
		Dim buttonPattern() As Integer

		Me.Text = titleText & " " & "<処理中>"
		' DoEvents lets the form repaint the changed title before the long string work blocks the
		' UI thread.
		System.Windows.Forms.Application.DoEvents()

		frmDelKakko.Hide()
		DisableAllButton()
		
		If editEnable = 1 Then
			newText = txtEdit.Text
		Else
			newText = clipBoardText
		End If
		
		kakkoA = frmDelKakko.txtKakkoA.Text
		kakkoB = frmDelKakko.txtKakkoB.Text
		
		' Both boundaries must be non-empty; otherwise the buttons are restored and nothing is
		' rewritten.
		If kakkoA = "" Or kakkoB = "" Then
			Beep()
			MessageBox.Show("前後の境界文字列を入力してください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			RecoverAllButton()
			Exit Sub
		End If
		
		'エスケープ文字の処理
		
		If frmDelKakko.chkMetacharacter.CheckState = System.Windows.Forms.CheckState.Checked Then
			'まず英字バックスラッシュを別の記号に一旦置き換え
			kakkoA = Replace(kakkoA, "\\", "≡‡≡")
			' Doubled backslashes are parked in a placeholder first, so "\\n" becomes a literal
			' backslash followed by n rather than a backslash and a line break.
			kakkoA = Replace(kakkoA, "\n", vbCrLf)
			kakkoA = Replace(kakkoA, "\t", vbTab)
			kakkoA = Replace(kakkoA, "≡‡≡", "\")
			
			kakkoB = Replace(kakkoB, "\\", "≡‡≡")
			kakkoB = Replace(kakkoB, "\n", vbCrLf)
			kakkoB = Replace(kakkoB, "\t", vbTab)
			kakkoB = Replace(kakkoB, "≡‡≡", "\")
		End If
		
		delSelfFlag = (frmDelKakko.chkDelSelf.CheckState = System.Windows.Forms.CheckState.Checked)
		length1 = Len(kakkoA)
		length2 = Len(kakkoB)
		
		sbNewText = New StringBuilder
		
		' sEnd2 is the last character of the previous end boundary (0 before any match), and sPnt2
		' is its start (1 before any match). Copying and the next start search both resume from
		' sEnd2 + 1. Empty text skips the loop and yields an empty result.
		orgLength = Len(newText)
		sPnt1 = 1
		sPnt2 = 1
		sEnd2 = 0
		
		'入れ子の処理がオフ、または2つの境界文字列が同じ場合
		If Not frmDelKakko.chkIreko.CheckState = System.Windows.Forms.CheckState.Checked Or kakkoA = kakkoB Then
			' Each match is found, so sPnt1 stays within the text at this check; the loop ends
			' only through Exit Do. Example: "a(b)c(d)e" with "(" and ")" gives "ace" when
			' boundaries are deleted and "a()c()e" when they are kept.
			Do While sPnt1 <= orgLength
				sPnt1 = InStr(sEnd2 + 1, newText, kakkoA)		'開始文字列の探索
				sEnd1 = sPnt1 + length1 - 1
				
				If sPnt1 = 0 Then
					If delSelfFlag Then
						sbNewText.Append(Mid(newText, sEnd2 + 1))
					Else
						'境界文字列を残す場合
						sbNewText.Append(Mid(newText, sPnt2))
						'あるとしたらここまで残ってる分の文字列を保存してから抜ける
					End If
					Exit Do
				Else
					If delSelfFlag Then
						sbNewText.Append(Mid(newText, sEnd2 + 1, sPnt1 - sEnd2 - 1))
					Else
						'境界文字列を残す場合
						sbNewText.Append(Mid(newText, sPnt2, sPnt1 - sPnt2 + length1))
					End If
				End If
				
				sPnt2 = InStr(sEnd1 + 1, newText, kakkoB)		'終了文字列の探索
				sEnd2 = sPnt2 + length2 - 1
				
				' A start boundary with no end after it is not removed. Everything from that start
				' boundary onward is copied unchanged.
				If sPnt2 = 0 Then
					If delSelfFlag Then
						sbNewText.Append(Mid(newText, sPnt1))
					Else
						'境界文字列を残す場合
						sbNewText.Append(Mid(newText, sEnd1 + 1))
						'あるとしたらここまで残ってる分の文字列を保存してから抜ける
					End If
					Exit Do
				End If
			Loop
		Else
			'入れ子の処理がオンで、2つの境界文字列が違う場合
			Do While sPnt1 <= orgLength
				'開始文字列を探す
				sPnt1 = InStr(sEnd2 + 1, newText, kakkoA)
				sEnd1 = sPnt1 + length1 - 1
				
				If sPnt1 = 0 Then
					If delSelfFlag Then
						sbNewText.Append(Mid(newText, sEnd2 + 1))
					Else
						'境界文字列を残す場合
						sbNewText.Append(Mid(newText, sPnt2))
					End If
					Exit Do
				End If
				
				'【終了文字列より手前にまだ開始文字列があれば、最も内側の開始文字列まで進める】
				innerPnt = sPnt1
				' Moves to the innermost start boundary while another start occurs before the next
				' end. For "a(b(c)d)e", sPnt1 moves from 2 to 4, so only "(c)" is removed and the
				' result is "a(bd)e". Outer levels need another run.
				Do
					nextPntA = InStr(sEnd1 + 1, newText, kakkoA)
					nextPntB = InStr(sEnd1 + 1, newText, kakkoB)
					' The loop stops when either boundary is absent further on, or when the end
					' comes first.
					If Not (nextPntA < nextPntB And Not nextPntA = 0 And Not nextPntB = 0) Then
						Exit Do
					End If
					innerPnt = nextPntA
					sEnd1 = nextPntA + length1 - 1
				Loop
				sPnt1 = innerPnt
				
				'【対応する開始文字列から、対応する終了文字列までの文字列を削除】
				If delSelfFlag Then
					' This copies from the previous end up to the innermost start. Any outer start
					' boundary and its text before the inner one are kept.
					sbNewText.Append(Mid(newText, sEnd2 + 1, sPnt1 - sEnd2 - 1))
				Else
					'境界文字列を残す場合
					sbNewText.Append(Mid(newText, sPnt2, sPnt1 - sPnt2 + length1))
				End If
				
				sPnt2 = InStr(sEnd1 + 1, newText, kakkoB)		'終了文字列の探索
				sEnd2 = sPnt2 + length2 - 1
				
				If sPnt2 = 0 Then
					If delSelfFlag Then
						sbNewText.Append(Mid(newText, sPnt1))
					Else
						'境界文字列を残す場合
						sbNewText.Append(Mid(newText, sEnd1 + 1))
					End If
					Exit Do
				End If
			Loop
		End If
		
		RewriteText(sbNewText.ToString)
		
		'前に使用したボタンを記録
		buttonPattern = newButtonClick
		' Arrays are reference types, so this increments the shared newButtonClick counter itself.
		' Index 18 belongs to this button.
		buttonPattern(18) += 1
		lastButton = 18
		
		ChangeButtonColor(18)
	End Sub
	
	Private Sub cmdSetWakukakoi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetWakukakoi.Click
		' The button toggles the box options form on and off.
		If frmWakukakoi.Visible = False Then
			frmWakukakoi.Show()
		Else
			frmWakukakoi.Hide()
		End If
	End Sub
	
	Private Sub cmdWakukakoi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWakukakoi.Click
		
		Dim buttonPattern() As Integer

		Me.Text = titleText & " " & "<処理中>"
		System.Windows.Forms.Application.DoEvents()

		frmWakukakoi.Hide()
		DisableAllButton()
		
		'行末の空白埋めに使う文字
		Dim padChar, bottomLineChar, bottomLeftChar, bottomRightChar, topLineChar, topLeftChar As String
		Dim topRightChar, LeftSideChar, rightSideChar As String
		
		Dim newText As String
		If editEnable = 1 Then
			newText = txtEdit.Text
		Else
			newText = clipBoardText
		End If
		
		padChar = " "
		
		If frmWakukakoi.optThin.Checked Then
			topLeftChar = "┌"
			topLineChar = "─"
			topRightChar = "┐"
			LeftSideChar = "│"
			rightSideChar = "│"
			bottomLeftChar = "└"
			bottomLineChar = "─"
			bottomRightChar = "┘"
		End If
		
		If frmWakukakoi.optThick.Checked Then
			topLeftChar = "┏"
			topLineChar = "━"
			topRightChar = "┓"
			LeftSideChar = "┃"
			rightSideChar = "┃"
			bottomLeftChar = "┗"
			bottomLineChar = "━"
			bottomRightChar = "┛"
		End If
		
		If frmWakukakoi.optCustom.Checked Then
			topLeftChar = frmWakukakoi.txtTL.Text
			topLineChar = frmWakukakoi.txtTP.Text
			topRightChar = frmWakukakoi.txtTR.Text
			LeftSideChar = frmWakukakoi.txtLT.Text
			rightSideChar = frmWakukakoi.txtRT.Text
			bottomLeftChar = frmWakukakoi.txtBL.Text
			bottomLineChar = frmWakukakoi.txtBM.Text
			bottomRightChar = frmWakukakoi.txtBR.Text
			
			'文字が無ければ空白で
			If topLeftChar = "" Then
				topLeftChar = " "
			End If
			If topLineChar = "" Then
				topLineChar = " "
			End If
			If topRightChar = "" Then
				topRightChar = " "
			End If
			If LeftSideChar = "" Then
				LeftSideChar = " "
			End If
			If rightSideChar = "" Then
				rightSideChar = " "
			End If
			If bottomLeftChar = "" Then
				bottomLeftChar = " "
			End If
			If bottomLineChar = "" Then
				bottomLineChar = " "
			End If
			If bottomRightChar = "" Then
				bottomRightChar = " "
			End If
		End If
		
		' 基本設計
		' 1. 最長行を探す(タブは8桁単位で展開して数える)
		' 2. 最長行のバイト数に左右の枠のバイト数を足して枠の幅とする
		' 3. 上下の枠線に必要な文字数を算出する(全角なら半分、端数は切り上げ)
		' 4. 各行の左右に枠の文字を付け、足りない分を空白で埋める
		
		Dim length1 As Integer							'文字列の長さ
		
		Dim maxLength As Integer						'最長行のバイト数
		maxLength = 0
		Dim garbageFlag As Short						'最終行が改行で終わっていないとき1
		garbageFlag = 0
		Dim sPnt1, sEnd1 As Integer						'文字ポインタ
		sPnt1 = 1										'一行目の初期化
		sEnd1 = 1
		length1 = Len(newText)
		Dim oneLine As String							'一行分の文字列
		Dim writeLine As Integer
		
		' 1.  最長行をさがす -------------------------------------------------
		
		'改行が有る限り下を繰り返し
		
		While sPnt1 <= length1
			'改行の位置を検索し、sEnd1に保存(存在しない場合は残り全部を一行とする)
			sEnd1 = InStr(sPnt1, newText, vbCrLf)
			' Lines split only on CR LF. Text ending in CR LF yields no extra empty line, because
			' sPnt1 passes length1. garbageFlag records that the last line has no line break.
			If sEnd1 <> 0 Then
				oneLine = Mid(newText, sPnt1, sEnd1 - sPnt1)
				sPnt1 = sEnd1 + 2							'2文字は改行記号
			Else
				oneLine = Mid(newText, sPnt1)
				sPnt1 = length1 + 1							'繰り返し終了
				garbageFlag = 1
			End If
			
			Dim oneLineChar As String				'タブを空白に展開したoneLine
			oneLineChar = fExpandTab(oneLine)
			
			' Widths are measured after tab expansion, so tabs count toward the box width.
			If fCountStringBytes(oneLineChar) > maxLength Then
				maxLength = fCountStringBytes(oneLineChar)
			End If
		End While
		
		' 2.  枠の幅(バイト数)を設定 -------------------------------------------------
		Dim newLength As Integer				'枠の幅(バイト数)
		' newLength is the inner width in bytes plus both side borders. Every body line is padded
		' to this width.
		newLength = maxLength + fCountStringBytes(LeftSideChar) + fCountStringBytes(rightSideChar)
		
		' 3.  上下の枠線に必要な文字数を算出する
		
		Dim topLineLoop As Integer              '上部の枠線の文字数
		If Not frmWakukakoi.chkNoTop.CheckState = System.Windows.Forms.CheckState.Checked Then
			If fCountStringBytes(topLineChar) = 1 Then				'半角文字
				' A line character of 1 byte fills the span one-for-one. Otherwise the span is
				' halved and rounded up.
				topLineLoop = (newLength - fCountStringBytes(topLeftChar) - fCountStringBytes(topRightChar))
			Else
				'全角文字なら半分(切り上げ)
				topLineLoop = (newLength - fCountStringBytes(topLeftChar) - fCountStringBytes(topRightChar) + 1) \ 2
			End If
			'枠線がはみ出す場合は幅を1広げる
			If (topLineLoop * fCountStringBytes(topLineChar) + fCountStringBytes(topLeftChar) + fCountStringBytes(topRightChar)) > newLength Then
				newLength = newLength + 1
			End If
		End If
		
		Dim bottomLineLoop As Integer           '下部の枠線の文字数
		If Not frmWakukakoi.chkNoBottom.CheckState = System.Windows.Forms.CheckState.Checked Then
			If fCountStringBytes(bottomLineChar) = 1 Then			'半角文字
				' This uses newLength after any widening done for the top border.
				bottomLineLoop = (newLength - fCountStringBytes(bottomLeftChar) - fCountStringBytes(bottomRightChar))
			Else
				bottomLineLoop = (newLength - fCountStringBytes(bottomLeftChar) - fCountStringBytes(bottomRightChar) + 1) \ 2
			End If
			If (bottomLineLoop * fCountStringBytes(bottomLineChar) + fCountStringBytes(bottomLeftChar) + fCountStringBytes(bottomRightChar)) > newLength Then
				newLength = newLength + 1
			End If
		End If
		
		' 4.  枠で囲んだ文字列を作る
		
		If editEnable = 1 Then
			newText = txtEdit.Text
		Else
			newText = clipBoardText
		End If
		
		Dim sbNewText As New System.Text.StringBuilder
		' The text is read again and scanned from the start, now to emit the lines.
		garbageFlag = 0
		sPnt1 = 1								'一行目の初期化
		sEnd1 = 1
		length1 = Len(newText)

		'上の枠線
		If Not frmWakukakoi.chkNoTop.CheckState = System.Windows.Forms.CheckState.Checked Then
			' CType of a String to Char takes only its first character, so only the first
			' character of a custom line string is repeated.
			sbNewText.Append(topLeftChar & New String(CType(topLineChar, Char), topLineLoop) & topRightChar & vbCrLf)
		End If
		
		While sPnt1 <= length1
			sEnd1 = InStr(sPnt1, newText, vbCrLf)					'改行の位置を検索
			If sEnd1 Then
				oneLine = Mid(newText, sPnt1, sEnd1 - sPnt1)
				sPnt1 = sEnd1 + 2								'2文字は改行記号
			Else
				oneLine = Mid(newText, sPnt1)
				sPnt1 = length1 + 1
				garbageFlag = 1									'最終行が改行で終わっていない
			End If
			
			'タブを空白に展開してから幅を数える
			oneLine = fExpandTab(oneLine)
			
			' writeLine counts the padding to add after the line. When it is zero or negative, no
			' padding is added.
			writeLine = newLength - fCountStringBytes(LeftSideChar) - fCountStringBytes(rightSideChar) - fCountStringBytes(oneLine)		'行末にスペースを入れる数を計算
			oneLine = LeftSideChar & oneLine
			
			If writeLine > 0 Then
				oneLine = oneLine & New String(CType(padChar, Char), writeLine)
			End If
			
			oneLine = oneLine & rightSideChar
			sbNewText.Append(oneLine & vbCrLf)
		End While
		'下の枠線
		If Not frmWakukakoi.chkNoBottom.CheckState = System.Windows.Forms.CheckState.Checked Then
			sbNewText.Append(bottomLeftChar & New String(CType(bottomLineChar, Char), bottomLineLoop) & bottomRightChar & vbCrLf)
		End If
		' If the source did not end with CR LF, the final CR LF is removed so the output ends the
		' same way.
		If garbageFlag Then
			'最終行の改行を削る
			If sbNewText.Length >= 2 Then
				sbNewText.Remove(sbNewText.Length - 2, 2)
			End If
		End If
		
		RewriteText(sbNewText.ToString)
		
		'前に使用したボタンを記録
		buttonPattern = newButtonClick
		buttonPattern(30) += 1
		lastButton = 30
		
		ChangeButtonColor(30)

	End Sub
	
	' タブを8桁単位の空白に展開する
	Private Function fExpandTab(ByVal oneLine As String) As String
		Dim oneLineChar As String = ""
		Dim temp As String						'一時文字列
		Dim i As Integer
		
		'一行ずつ先頭から調べる
		
		i = 1
		While i <= Len(oneLine)
			temp = Mid(oneLine, i, 1)			'一文字ずつ取り出す
			If temp = VB.vbTab Then
				' A tab pads to the next multiple of 8, counted in bytes of the expanded text so
				' far. For "ab<TAB>c", 6 spaces are added and c lands at byte 8. A tab at an exact
				' multiple adds a full 8 spaces.
				oneLineChar = oneLineChar & Space(8 - (fCountStringBytes(oneLineChar) Mod 8))
			Else
				oneLineChar = oneLineChar & temp
			End If
			i = i + 1
		End While
		fExpandTab = oneLineChar
	End Function
	
	Private Sub 前回使用したボタンの色BToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 前回使用したボタンの色BToolStripMenuItem.Click
		If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
			' The stored colour changes only when the dialog returns OK, but setOldButtonColor is
			' called in either case.
			oldButtonColor_R = ColorDialog1.Color.R
			oldButtonColor_G = ColorDialog1.Color.G
			oldButtonColor_B = ColorDialog1.Color.B
		End If
		
		Call setOldButtonColor()
	End Sub
	
	Private Sub 今回使用したボタンの色NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 今回使用したボタンの色NToolStripMenuItem.Click
		If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
			newButtonColor_R = ColorDialog1.Color.R
			newButtonColor_G = ColorDialog1.Color.G
			newButtonColor_B = ColorDialog1.Color.B
		End If
		
		' The last used button is repainted with the current new-button colour.
		Call ChangeButtonColor(lastButton)
	End Sub
	
	Private Sub 起動時自動読み込みの設定RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 起動時自動読み込みの設定RToolStripMenuItem.Click
		Dim frmStartI As New frmStartingOption
		
		frmStartI.StartPosition = Windows.Forms.FormStartPosition.CenterScreen
		' The options dialog runs modally and is disposed once it closes.
		frmStartI.ShowDialog()
		frmStartI.Dispose()
	End Sub
End Class

' Lets the user pick one of six exclusive deletion modes (by character count, start string or end
' string, each also in an "X" variant) and type the value the chosen mode needs. Each radio
' button's CheckedChanged handler enables only that mode's own box, plus its label for the two
' count modes, and disables the rest. The two count boxes filter keystrokes through fNumericInput,
' which returns 0 for anything but digits and control codes; a 0 result makes the handler swallow
' the key. The close button only hides the form, and the first Load places it beside main_Renamed
' using the shared moveDelString flag.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Friend Class frmDelString
	Inherits System.Windows.Forms.Form
	'****************************************************************
	'   クリップボード蓄積プログラム
	'
	'   Form        ：フォーム
	'   作成日      ：2002/04/01
	'   最終更新日  ：2002/09/24
	'****************************************************************

	'----------------------------------------------------------------
	' 閉じる
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		' Hide rather than Close keeps this instance and the text typed into its boxes, so they
		' are still there the next time the form is shown.
		Me.Hide()
	End Sub

	'----------------------------------------------------------------
	' 文字数指定切り替え
	Private Sub optDelNum_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDelNum.CheckedChanged
		' eventSender is Object, so reading Checked works only through late binding under Option
		' Strict Off. CheckedChanged fires on the button losing its check as well as the one
		' gaining it, so only the newly checked button changes the Enabled states.
		If eventSender.Checked Then
			txtDelNumber.Enabled = True
			lblDelNumber.Enabled = True
			txtDelStr1.Enabled = False
			txtDelStr2.Enabled = False
			txtDelNumberX.Enabled = False
			lblDelNumberX.Enabled = False
			txtDelStr1X.Enabled = False
			txtDelStr2X.Enabled = False
		End If
	End Sub

	'---------------------------------------------------------------
	' 開始文字列指定
	Private Sub optDelStr1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDelStr1.CheckedChanged
		If eventSender.Checked Then
			txtDelNumber.Enabled = False
			lblDelNumber.Enabled = False
			txtDelStr1.Enabled = True
			txtDelStr2.Enabled = False
			txtDelNumberX.Enabled = False
			lblDelNumberX.Enabled = False
			txtDelStr1X.Enabled = False
			txtDelStr2X.Enabled = False
		End If
	End Sub

	'---------------------------------------------------------------
	' 終了文字列指定
	Private Sub optDelStr2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDelStr2.CheckedChanged
		If eventSender.Checked Then
			txtDelNumber.Enabled = False
			lblDelNumber.Enabled = False
			txtDelStr1.Enabled = False
			txtDelStr2.Enabled = True
			txtDelNumberX.Enabled = False
			lblDelNumberX.Enabled = False
			txtDelStr1X.Enabled = False
			txtDelStr2X.Enabled = False
		End If
	End Sub

	'----------------------------------------------------------------
	' 文字数指定残し削除
	Private Sub optDelNumX_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDelNumX.CheckedChanged
		' Like optDelNum, this count mode enables its label along with the box; the four string
		' modes have no label to toggle.
		If eventSender.Checked Then
			txtDelNumber.Enabled = False
			lblDelNumber.Enabled = False
			txtDelStr1.Enabled = False
			txtDelStr2.Enabled = False
			txtDelNumberX.Enabled = True
			lblDelNumberX.Enabled = True
			txtDelStr1X.Enabled = False
			txtDelStr2X.Enabled = False
		End If
	End Sub

	'---------------------------------------------------------------
	' 開始文字列指定残し削除
	Private Sub optDelStr1X_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDelStr1X.CheckedChanged
		If eventSender.Checked Then
			txtDelNumber.Enabled = False
			lblDelNumber.Enabled = False
			txtDelStr1.Enabled = False
			txtDelStr2.Enabled = False
			txtDelNumberX.Enabled = False
			lblDelNumberX.Enabled = False
			txtDelStr1X.Enabled = True
			txtDelStr2X.Enabled = False
		End If
	End Sub

	'---------------------------------------------------------------
	' 終了文字列指定残し削除
	Private Sub optDelStr2X_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDelStr2X.CheckedChanged
		If eventSender.Checked Then
			txtDelNumber.Enabled = False
			lblDelNumber.Enabled = False
			txtDelStr1.Enabled = False
			txtDelStr2.Enabled = False
			txtDelNumberX.Enabled = False
			lblDelNumberX.Enabled = False
			txtDelStr1X.Enabled = False
            txtDelStr2X.Enabled = True
		End If
	End Sub

	'---------------------------------------------------------------
	' 入力制限(数値のみ)
	Private Sub txtDelNumberX_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDelNumberX.KeyPress
		Dim KeyAscii As Short = 0
		' Characters at code 128 or above, such as full-width digits, leave KeyAscii at 0, so they
		' are rejected just like any other invalid key.
		If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
        KeyAscii = fNumericInput(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		' Example: '5' is 53, which passes, so KeyChar stays '5'; 'a' is 97, which comes back as
		' 0, so Handled is set and nothing is inserted.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	'---------------------------------------------------------------
	' 入力制限(数値のみ)
	Private Sub txtDelNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDelNumber.KeyPress
		Dim KeyAscii As Short = 0
		If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
		KeyAscii = fNumericInput(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
    End Sub

#Region "入力制限(数値のみ)"

    '---------------------------------------------------------------
    ' 入力制限(数値のみ)
    '
    ' 入力：(In)入力コード
    ' 戻値：出力コード

    Public Function fNumericInput( _
        ByRef intKeyCode As Short _
    ) As Short

        ' 入力判定
        Select Case intKeyCode
            ' The empty Case bodies fall through to Succeed; letting codes 0 to 31 through keeps
            ' Backspace (8) working in the box.
            Case 0 To 31                ' コントロールコード
            Case 48 To 57               ' 0 ～ 9
            Case Else
                ' Jumps past Exit Function, so the result becomes 0 instead of the key code.
                GoTo ErrGate
        End Select

Succeed:
        ' intKeyCode is ByRef but is never changed here; the accepted code is only returned.
        fNumericInput = intKeyCode

Exit Function
ErrGate:

        ' 入力コードおよびビープ音を無効とする
        fNumericInput = 0

    End Function


#End Region


    Private Sub frmDelString_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' moveDelString is set to 1 after the first placement, so later loads leave the form
        ' wherever it is.
        If moveDelString = 0 Then
            ' The form's right edge lands half of mainWidth to the left of main's right edge, and
            ' its top is aligned with main's top. Example: Right 1000, mainWidth 400, Width 300
            ' gives X = 1000 - 200 - 300 = 500.
            Me.Location = New System.Drawing.Point(CInt(main_Renamed.Right - mainWidth / 2 - Me.Width), main_Renamed.Top)
            moveDelString = 1
        End If

    End Sub
End Class

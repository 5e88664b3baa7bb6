' Input dialog that hides rather than closes, accepts only digits and control keys in its step
' box, and places itself near the main window on its first load.
Option Strict Off
Option Explicit On
Friend Class frmInsChr
	Inherits System.Windows.Forms.Form
	
	'終了ボタン
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		'UPGRADE_ICASTE: Unload 動きが見えません。 ヘルプをクリックしてください。
		Me.Hide()
	End Sub
	'数値入力時に呼び出される関数
	
	Private Sub txtInsStep_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtInsStep.KeyPress
		Dim KeyAscii As Short = 0
		' Non-ASCII characters keep KeyAscii at 0 and are swallowed.
		If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
		KeyAscii = fNumericInput(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Public Function fNumericInput(ByRef intKeyCode As Short) As Short
		Select Case intKeyCode
			' Control codes pass so Backspace still works; "a" (97) returns 0.
			Case 0 To 31, Asc("0") To Asc("9")
				'通過
			Case Else
				fNumericInput = 0
				Exit Function
		End Select
		fNumericInput = intKeyCode
	End Function
	Private Sub frmInsChr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		'初めて呼び出される時に、位置を決める
		If moveInsChr = 0 Then
			Me.Location = New System.Drawing.Point((main_Renamed.Right - mainWidth / 2.0), main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			' The flag keeps later loads from moving the form again.
			moveInsChr = 1
		End If
	End Sub
End Class

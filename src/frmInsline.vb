''' <summary>
''' Dialog for entering two numbers (an insert number and a step), which limits both text boxes to
''' digits and control keys, places itself once beside the main form, and hides rather than closes
''' on Return.
''' </summary>
Friend Class frmInsLine
	Inherits System.Windows.Forms.Form

	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		' Hiding keeps this form instance alive, so it can be shown again.
		Me.Hide()
	End Sub

	Private Sub txtInsertNum_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtInsertNum.KeyPress
		Dim KeyAscii As Short = 0
		' A character at or above 128 leaves KeyAscii at 0, so the filter rejects it.
		If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
		KeyAscii = fNumericInput(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		' A zero result marks the keystroke handled, so the character is dropped.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub txtInsertStep_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtInsertStep.KeyPress
		Dim KeyAscii As Short = 0
		If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
		KeyAscii = fNumericInput(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Public Function fNumericInput(ByRef intKeyCode As Short) As Short
		Select Case intKeyCode
			' Allow control keys such as BS, and digits
			Case 0 To 31, Asc("0") To Asc("9")
				' For example '5' (53) passes unchanged, while 'a' (97) returns 0.
				fNumericInput = intKeyCode
			Case Else
				fNumericInput = 0
		End Select
	End Function

	Private Sub frmInsLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' The position is set only while moveInsLine is 0; setting it to 1 lets later loads keep
		' the current location.
		If moveInsLine = 0 Then
			Me.Location = New Point(CInt(main_Renamed.Right - mainWidth / 2), main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			moveInsLine = 1
		End If
	End Sub
End Class

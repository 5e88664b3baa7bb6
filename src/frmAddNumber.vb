' Dialog form that restricts three text boxes to digits and control keys, and hides itself when
' its button is clicked. Each KeyPress handler turns the typed character into a code, passes it
' through fNumericInput, and suppresses the key when the result is zero. On load, the form is
' placed beside main_Renamed only while the shared flag moveAddNumber is zero.
Option Strict Off
Option Explicit On
Friend Class frmAddNumber
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Hiding rather than closing keeps the form instance and its text box contents.
		Me.Hide()
	End Sub
	
	Private Sub txtAddNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAddNumber.KeyPress
		Dim KeyAscii As Short = 0
		' Characters at code 128 or above leave KeyAscii at zero, so they are suppressed.
		If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
		KeyAscii = fNumericInput(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Public Function fNumericInput(ByRef intKeyCode As Short) As Short
		
		Select Case intKeyCode
			' Control codes such as backspace (8) pass so editing still works; '5' (53) is kept,
			' while '.' (46) returns zero.
			Case 0 To 31, 48 To 57
			Case Else
				fNumericInput = 0
				Exit Function
		End Select 
		fNumericInput = intKeyCode
	End Function
	
	Private Sub txtNumberFormat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNumberFormat.KeyPress
		Dim KeyAscii As Short = 0
		If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
		KeyAscii = fNumericInput(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtStepNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtStepNumber.KeyPress
		Dim KeyAscii As Short = 0
		If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
		KeyAscii = fNumericInput(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub frmAddNumber_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Setting the flag afterwards means later loads leave the form's location unchanged.
		If moveAddNumber = 0 Then
			Me.Location = New Point(main_Renamed.Right - mainWidth / 2, main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			moveAddNumber = 1
		End If
	End Sub
End Class

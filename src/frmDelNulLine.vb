' Dialog for a line-count value: Return only hides it, its text box accepts only digits and
' control keys, and the first load places it beside the main editor.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmDelNulLine
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		Me.Hide()
	End Sub
	
	
	Private Sub txtNulLineMax_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNulLineMax.KeyPress
		Dim KeyAscii As Short = 0
		' Non-ASCII keys keep KeyAscii at 0, so they are rejected.
		If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
		KeyAscii = fNumericInput(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	''' <summary>
	''' Codes 0–31 (backspace and other control keys) and digits 48–57 pass unchanged; anything else
	''' returns 0.
	''' </summary>
	Function fNumericInput(ByRef intKeyCode As Short) As Short
		
		Select Case intKeyCode
			Case 0 To 31
			Case 48 To 57
			Case Else
				fNumericInput = 0
				Exit Function
		End Select
		
		fNumericInput = intKeyCode
		
	End Function
	
	
	Private Sub frmDelNulLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If moveDelNulLine = 0 Then
			' The right edge sits mainWidth/2 left of the main window's right edge: Right 1000 and
			' mainWidth 800 give x = 600 - Width.
			Me.Location = New System.Drawing.Point(main_Renamed.Right - mainWidth / 2 - Me.Width, main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			moveDelNulLine = 1
		End If
	End Sub
End Class

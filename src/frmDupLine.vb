' Dialog for a duplicate count: Return only hides it, its text box accepts only digits and control
' keys, and the first load positions it once beside the main editor.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmDupLine
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		Me.Hide()
	End Sub
	
	
	Private Sub txtDupNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDupNumber.KeyPress
		Dim KeyAscii As Short = 0
		If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
		KeyAscii = fNumericInput(KeyAscii)
		' A rejected key becomes Chr(0) and is marked handled, so nothing reaches the text box.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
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
	
	
	Private Sub frmDupLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' The flag becomes 1 after the first placement, so later loads leave the location alone.
		If moveDupLine = 0 Then
			' Here the left edge sits at the main window's right minus mainWidth/2, where
			' frmDelNulLine's right edge sits at the same height, so the two dialogs meet side by
			' side.
			Me.Location = New System.Drawing.Point(main_Renamed.Right - mainWidth / 2, main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			moveDupLine = 1
		End If
	End Sub
End Class

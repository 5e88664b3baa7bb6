''' <summary>
''' Dialog whose text box accepts only digits and control keys, hidden rather than closed on return,
''' and placed beside the main form on its first load.
''' </summary>
Friend Class frmIndent
	Inherits System.Windows.Forms.Form

	
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		
		Me.Hide()
		
	End Sub
	
	Private Sub txtIndentNum_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtIndentNum.KeyPress
		Dim KeyAscii As Short = 0
		' Characters at or above 128 leave KeyAscii at 0, so they are rejected.
		If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
		KeyAscii = fNumericInput(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Function fNumericInput(ByRef intKeyCode As Short) As Short
		
		Select Case intKeyCode
			' Control codes such as Backspace pass; anything else returns 0, which the caller
			' marks handled.
			Case 0 To 31, 48 To 57
				fNumericInput = intKeyCode
			Case Else
				fNumericInput = 0
		End Select
		
	End Function

    Private Sub frmIndent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '開始位置
        If moveIndent = 0 Then
            ' Setting moveIndent to 1 stops later loads from repositioning the dialog.
            Location = New Point(main_Renamed.Right - mainWidth / 2 - Width, main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
            moveIndent = 1
        End If
    End Sub
End Class

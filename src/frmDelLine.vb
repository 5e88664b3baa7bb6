' A dialog whose two text boxes accept only digits and control keys. It hides itself when the
' Return button is clicked, and it positions itself next to the main form the first time it loads.
' Both keystroke handlers share the filter in fNumericInput.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmDelLine
	Inherits System.Windows.Forms.Form

    Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
        Me.Hide()
    End Sub

    Private Sub txtDelNum_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDelNum.KeyPress
        Dim KeyCode As Short = 0
        ' Non-ASCII characters leave KeyCode at 0, so they are rejected like letters.
        If AscW(eventArgs.KeyChar) < 128 Then KeyCode = AscW(eventArgs.KeyChar)
        KeyCode = fNumericInput(KeyCode)
        ' A rejected key becomes Chr(0) and is marked handled, so it never reaches the box.
        eventArgs.KeyChar = Chr(KeyCode)
        If KeyCode = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtDelStep_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDelStep.KeyPress
        Dim KeyCode As Short = 0
        If AscW(eventArgs.KeyChar) < 128 Then KeyCode = AscW(eventArgs.KeyChar)
        KeyCode = fNumericInput(KeyCode)
        eventArgs.KeyChar = Chr(KeyCode)
        If KeyCode = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Public Function fNumericInput(ByRef intKeyCode As Short) As Short

        Select Case intKeyCode
            ' 0–31 keeps control keys such as backspace (8); 48–57 are the digits '0' to '9'.
            Case 0 To 31, 48 To 57
                fNumericInput = intKeyCode
            Case Else
                fNumericInput = 0
        End Select

    End Function

    Private Sub frmDelLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' moveDelLine works as a once-only flag, so later loads skip repositioning.
        If moveDelLine = 0 Then
            ' For example, main Right 800 and mainWidth 600 give x = 500, and the top sits 58
            ' below the edit box's height.
            Me.Location = New Point(CInt(main_Renamed.Right - mainWidth / 2), main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
            moveDelLine = 1
        End If
    End Sub
End Class

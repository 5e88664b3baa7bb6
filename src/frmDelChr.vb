' Dialog that hides on return, limits two text boxes to digits and control keys, and places itself
' beside the main window on its first load. Both key handlers share fNumericInput, and a shared
' flag stops the form from being placed again.
Option Strict Off
Option Explicit On
Friend Class frmDelChr
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		Me.Hide()
	End Sub


    Private Sub txtDelNum_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDelNum.KeyPress
        Dim KeyAscii As Short = 0
        ' Characters at code 128 or above keep KeyAscii at 0, so they are rejected.
        If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
        KeyAscii = fNumericInput(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' Rejected keys become Chr(0) and are marked handled, so nothing is inserted.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtDelStep_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDelStep.KeyPress
        Dim KeyAscii As Short = 0
        If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
        KeyAscii = fNumericInput(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Public Function fNumericInput(ByRef intKeyCode As Short) As Short

        ' For example, '5' (53) and backspace (8) pass unchanged, while 'a' (97) returns 0.
        Select Case intKeyCode
            '数値入力
            Case 48 To 57
                '制御キー入力
            Case 0 To 31
            Case Else
                Return 0

        End Select

        Return intKeyCode

    End Function

    Private Sub frmDelChr_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Setting moveDelChr to 1 means later loads keep the form where it is.
        If moveDelChr = 0 Then
            Me.Location = New Point(main_Renamed.Right - mainWidth / 2, main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
            moveDelChr = 1
        End If
    End Sub


End Class

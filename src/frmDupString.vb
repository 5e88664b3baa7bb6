' Settings dialog whose number box accepts only digits and control keys. Return hides the dialog
' instead of closing it, so the same instance and its typed value persist. On first load it places
' itself relative to the main window and sets a shared flag.
Option Strict Off
Option Explicit On
Friend Class frmDupString
    Inherits System.Windows.Forms.Form

	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
        Me.Hide()
    End Sub

    Private Sub txtDupNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDupNumber.KeyPress
        Dim KeyAscii As Short = 0
        ' Non-ASCII characters leave KeyAscii at 0, so they are rejected too.
        If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
        KeyAscii = fNumericInput(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' A zero result marks the key as handled, so the text box never receives it.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    '数字のみに制限する関数
    Function fNumericInput(ByRef intKeyCode As Short) As Short

        ' For example, '7' (55) and Backspace (8) pass through unchanged, while 'a' (97) yields 0.
        Select Case intKeyCode

            '制御文字と数字
            Case 0 To 31, 48 To 57
                'OK

            Case Else
                GoTo InputNumberError
        End Select

        fNumericInput = intKeyCode

        Exit Function

InputNumberError:
        fNumericInput = 0
    End Function


    Private Sub frmDupString_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '複製の設定ウィンドウと主ウィンドウとの関連づけを行う
        If moveDupString = 0 Then
            '設定ウィンドウの位置を設定
            Me.Location = New Point(main_Renamed.Right - mainWidth / 2, main_Renamed.Top + main_Renamed.txtEDIT.Height + 58)
            '設定ウィンドウを移動可能に設定
            moveDupString = 1
        End If
    End Sub
End Class

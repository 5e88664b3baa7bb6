''' <summary>
''' Controls the option states of a line-splitting settings form and filters what may be typed into
''' its column field. The value in txtColumn decides whether any of the option controls are usable,
''' and the two checkboxes then gate the controls that belong to them, so the TextChanged handler
''' repeats the checkbox handlers' rules. Key presses in txtColumn pass through fNumericInput, which
''' keeps control codes and digits and turns everything else into zero, which marks the key as
''' rejected. On load, the form is placed relative to main_Renamed only while the shared flag
''' moveSplit is 0.
''' </summary>
Friend Class frmSplitLine

    Private Sub frmSplitLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting moveSplit to 1 means later loads leave the form wherever it already is.
        If moveSplit = 0 Then
            ' For example, Right 1000, mainWidth 800 and Width 300 give x = 1000 - 400 - 300 =
            ' 300.
            Me.Location = _
                New System.Drawing.Point( _
                    main_Renamed.Right - (mainWidth / 2) - Me.Width, _
                    main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
            moveSplit = 1
        End If
    End Sub

    Private Sub chkGyoumatsu_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGyoumatsu.CheckStateChanged

        If chkGyoumatsu.CheckState = System.Windows.Forms.CheckState.Checked Then
            txtGyoumatsuChrs.Enabled = True
        Else
            txtGyoumatsuChrs.Enabled = False
        End If

    End Sub

    Private Sub chkGyoutou_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGyoutou.CheckStateChanged

        If chkGyoutou.CheckState = System.Windows.Forms.CheckState.Checked Then
            txtGyoutouChrs.Enabled = True
            optGyoutou1.Enabled = True
            optGyoutou2.Enabled = True
            fraGyoutou.Enabled = True
        Else
            txtGyoutouChrs.Enabled = False
            optGyoutou1.Enabled = False
            optGyoutou2.Enabled = False
            fraGyoutou.Enabled = False
        End If

    End Sub

    Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click

        ' Hiding keeps the instance, so the entered values remain for the next time it is shown.
        Me.Hide()

    End Sub

    Private Sub txtColumn_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtColumn.TextChanged
        ' Val gives 0 for empty or non-numeric text, so a blank field disables every option, while
        ' "12abc" reads as 12 and enables them.
        If Val(Me.txtColumn.Text) < 1 Or Val(Me.txtColumn.Text) > 9999 Then
            chkDelTopSpace.Enabled = False
            chkGyoutou.Enabled = False
            chkGyoumatsu.Enabled = False
            txtGyoutouChrs.Enabled = False
            optGyoutou1.Enabled = False
            optGyoutou2.Enabled = False
            txtGyoumatsuChrs.Enabled = False
            fraGyoutou.Enabled = False
        Else
            chkDelTopSpace.Enabled = True
            chkGyoutou.Enabled = True
            chkGyoumatsu.Enabled = True
            ' Dependent controls come back only when their checkbox is checked, matching the
            ' CheckStateChanged handlers.
            txtGyoutouChrs.Enabled = (chkGyoutou.CheckState = System.Windows.Forms.CheckState.Checked)
            optGyoutou1.Enabled = (chkGyoutou.CheckState = System.Windows.Forms.CheckState.Checked)
            optGyoutou2.Enabled = (chkGyoutou.CheckState = System.Windows.Forms.CheckState.Checked)
            txtGyoumatsuChrs.Enabled = (chkGyoumatsu.CheckState = System.Windows.Forms.CheckState.Checked)
            fraGyoutou.Enabled = (chkGyoutou.CheckState = System.Windows.Forms.CheckState.Checked)
        End If
    End Sub

    Private Sub txtColumn_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtColumn.KeyPress
        Dim KeyAscii As Short = 0
        ' Characters with codes of 128 or above leave KeyAscii at 0, so they are rejected.
        If AscW(eventArgs.KeyChar) < 128 Then KeyAscii = AscW(eventArgs.KeyChar)
        KeyAscii = fNumericInput(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' Marking the event handled drops the key, so nothing is inserted.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Public Function fNumericInput(ByRef intKeyCode As Short) As Short

        ' Codes 0 to 31, such as backspace 8, and digits 48 to 57 return unchanged; any other code
        ' returns 0.
        Select Case intKeyCode
            Case 0 To 31
            Case 48 To 57
            Case Else
                fNumericInput = 0
                ' The jump skips the line that would return the original code.
                GoTo EXIT_FUNCTION
        End Select

        fNumericInput = intKeyCode

EXIT_FUNCTION:
    End Function
End Class

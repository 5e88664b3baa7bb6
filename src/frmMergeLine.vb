' Form that places itself beside the main window on its first load, and whose return button hides
' it instead of closing it.
Option Explicit On
Option Strict Off

Partial Friend Class frmMergeLine
    Inherits System.Windows.Forms.Form

    Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
        Me.Hide()
    End Sub

    Private Sub frmMergeLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The shared flag limits placement to the first load.
        If Module1.moveMergeLine = 0 Then
            ' Sets the left edge to the main form's right minus half of mainWidth and this form's
            ' width; sets the top to 58 pixels below the edit box height.
            Me.Location = New System.Drawing.Point(CInt(My.Forms.main_Renamed.Right - CDbl(mainWidth) / 2 - Me.Width), My.Forms.main_Renamed.Top + My.Forms.main_Renamed.txtEdit.Height + 58)
            moveMergeLine = 1
        End If
    End Sub
End Class

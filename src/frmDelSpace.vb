''' <summary>
''' Hides itself when Return is clicked. On load, only while moveDelSpace is 0, it places its right
''' edge at main_Renamed.Right minus half of mainWidth, 58 pixels below txtEdit, then sets the flag.
''' </summary>
Friend Class frmDelSpace
	Inherits System.Windows.Forms.Form
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		Me.Hide()
	End Sub
	Private Sub frmDelSpace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If moveDelSpace = 0 Then
			Me.Location = New System.Drawing.Point(CInt(main_Renamed.Right - mainWidth / 2 - Me.Width), main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			moveDelSpace = 1
		End If
	End Sub
End Class

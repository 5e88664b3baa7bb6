''' <summary>
''' Hides itself when Return is clicked. On load, only while moveKana is 0, it places its left edge
''' at main_Renamed.Right minus half of mainWidth, beside frmDelSpace, then sets the flag.
''' </summary>
Friend Class frmKana
	Inherits System.Windows.Forms.Form
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		Me.Hide()
	End Sub
	Private Sub frmKana_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If moveKana = 0 Then
			Me.Location = New System.Drawing.Point(CInt(main_Renamed.Right - mainWidth / 2), main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			moveKana = 1
		End If
	End Sub
End Class

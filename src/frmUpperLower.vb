' A form that hides itself on return and places itself beside main_Renamed only on first load,
' tracked by moveUpperLower.
Option Strict Off
Option Explicit On
Friend Class frmUpperLower
	Inherits System.Windows.Forms.Form
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		Me.Hide()
	End Sub
	
	Private Sub frmUpperLower_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If moveUpperLower = 0 Then
			' Me.Width is not subtracted here, so this point is the left edge: Right 1000 and
			' mainWidth 600 give X 700.
			Me.Location = New System.Drawing.Point(main_Renamed.Right - mainWidth / 2, main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			moveUpperLower = 1
		End If
	End Sub
End Class

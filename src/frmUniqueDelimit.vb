' A dialog form whose checkbox switches the delimiter text box and its label on or off. Its button
' hides the form instead of closing it. On its first load only, it places itself relative to
' main_Renamed, and the shared flag moveUniqueDelimit records that this has happened.
Option Strict Off
Option Explicit On
Friend Class frmUniqueDelimit
	Inherits System.Windows.Forms.Form
	Private Sub chkUniqueDelimit_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkUniqueDelimit.CheckStateChanged
		' Only Unchecked disables the box and its label; both Checked and Indeterminate enable
		' them.
		If chkUniqueDelimit.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtUniqueDelimitString.Enabled = False
			lblUniqueDelimitString.Enabled = False
		Else
			txtUniqueDelimitString.Enabled = True
			lblUniqueDelimitString.Enabled = True
		End If
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Hide()
	End Sub
	
	Private Sub frmUniqueDelimit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Setting the flag to 1 after the first placement means later loads leave the location
		' alone.
		If moveUniqueDelimit = 0 Then
			' The form's right edge goes at main_Renamed.Right minus half of mainWidth, so Right
			' 1000, mainWidth 600 and Width 200 give X 500.
			Me.Location = New System.Drawing.Point(main_Renamed.Right - mainWidth / 2 - Me.Width, main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			moveUniqueDelimit = 1
		End If
	End Sub
End Class

' Dialog form that enables dependent options from its checkboxes, hides instead of closing on
' return, and positions itself relative to the main window only while moveDanraku is 0.
Option Strict Off
Option Explicit On
Friend Class frmJoinLine
	Inherits System.Windows.Forms.Form
	
	
	Private Sub Text1_Change()
		
	End Sub
	
	Private Sub chkDanraku_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDanraku.CheckStateChanged
		If chkDanraku.CheckState = System.Windows.Forms.CheckState.Checked Then
			chkBlanc.Enabled = True
			chkBlancHan.Enabled = True
			chkBlancTab.Enabled = True
			chkOtherChrs.Enabled = True
			' The text box follows its own checkbox rather than simply turning on, so re-enabling
			' the group keeps it consistent.
			txtOtherChrs.Enabled = (chkOtherChrs.CheckState = System.Windows.Forms.CheckState.Checked)
		Else
			chkBlanc.Enabled = False
			chkBlancHan.Enabled = False
			chkBlancTab.Enabled = False
			chkOtherChrs.Enabled = False
			txtOtherChrs.Enabled = False
		End If
	End Sub
	
	Private Sub chkOtherChrs_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOtherChrs.CheckStateChanged
		If chkOtherChrs.CheckState = System.Windows.Forms.CheckState.Checked Then
			txtOtherChrs.Enabled = True
		Else
			txtOtherChrs.Enabled = False
		End If
	End Sub
	
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		' Hiding keeps the form instance, so checkbox states remain for the next showing.
		Me.Hide()
	End Sub
	
	Private Sub frmJoinLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If moveDanraku = 0 Then
			' mainWidth / 2 yields a Double, hence CInt; e.g. Right 1000, mainWidth 400, Width 300
			' gives x = 500.
			Me.Location = New Point(CInt(main_Renamed.Right - mainWidth / 2 - Me.Width), main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			' Setting the flag means later loads leave the location unchanged.
			moveDanraku = 1
		End If
	End Sub
End Class

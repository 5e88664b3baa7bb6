' Dialog form that enables its selection options only while its text box holds input, and places
' itself beside the main window on first load. Editing the text toggles option buttons and frames
' as a group, and closing only hides the form.
Option Strict Off
Option Explicit On
Friend Class frmSelectLine
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		
        ' Hiding instead of closing keeps the default form instance, so the typed text and chosen
        ' options survive until the next show.
        Me.Hide()
		
	End Sub
	
	Private Sub txtSelect_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSelect.TextChanged
		
		If txtSelect.Text = "" Then
			
			optSelectLineRemain.Enabled = False
			optSelectLineRemove.Enabled = False
			optDelete.Enabled = False
			optNulLine.Enabled = False
			optNormal.Enabled = False
			optAND.Enabled = False
			optOR.Enabled = False
			fra1.Enabled = False
			fra2.Enabled = False
			fra3.Enabled = False
			fra4.Enabled = False
			optAny.Enabled = False
			optHead.Enabled = False
			optTail.Enabled = False
			
		Else
			
			optSelectLineRemain.Enabled = True
			optSelectLineRemove.Enabled = True
			optDelete.Enabled = True
			optNulLine.Enabled = True
			optNormal.Enabled = True
			optAny.Enabled = True
			optHead.Enabled = True
			optTail.Enabled = True
			
			' AND/OR, plus the two history options on frmMergeLine, are enabled only when
			' SelectHistory is non-empty.
			If mdlClipfan.SelectHistory <> "" Then
				optAND.Enabled = True
				optOR.Enabled = True
				My.Forms.frmMergeLine.optMergeLineSelectHistory.Enabled = True
				My.Forms.frmMergeLine.optMergeLineSelectHistoryX.Enabled = True
			Else
				optAND.Enabled = False
				optOR.Enabled = False
				My.Forms.frmMergeLine.optMergeLineSelectHistory.Enabled = False
				My.Forms.frmMergeLine.optMergeLineSelectHistoryX.Enabled = False
			End If
			
			fra1.Enabled = True
			fra2.Enabled = True
			fra3.Enabled = True
			fra4.Enabled = True
			
		End If
		
	End Sub
	
	Private Sub frmSelectLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
		' moveSelectLine works as a one-time flag, so the position is set on the first load only.
		' For example, with Right 1000, mainWidth 600 and Width 300, X becomes 400.
		If Module1.moveSelectLine = 0 Then
          Me.Location = New System.Drawing.Point(CInt(My.Forms.main_Renamed.Right - Module1.mainWidth / 2 - Me.Width), My.Forms.main_Renamed.Top + My.Forms.main_Renamed.txtEdit.Height + 58)
			Module1.moveSelectLine = 1
		End If
		
	End Sub
End Class

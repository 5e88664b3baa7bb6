' Holds the sort-mode options and keeps the string sub-options usable only while string mode is
' selected. The four mode handlers share one rule: when a button becomes checked, the JIS, String0
' and String1 options and their frame are enabled if optSortModeString is checked and disabled
' otherwise. The return button hides the form rather than closing it. The first load places the
' form beside the main form, guarded by moveSort.
Option Strict Off
Option Explicit On
Partial Friend Class frmSort
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		' Hiding keeps the form instance and its selections for the next time it is shown.
		Me.Hide()
	End Sub
	
	Private Sub optSortModeNumber_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSortModeNumber.CheckedChanged
		' CheckedChanged fires for both the button being cleared and the one being set, so only
		' the newly checked one acts.
		If eventSender.Checked Then
			If optSortModeString.Checked Then
				optSortModeStringJIS.Enabled = True
				optSortModeString0.Enabled = True
				optSortModeString1.Enabled = True
				fraSetSrtingMode.Enabled = True
			Else
				optSortModeStringJIS.Enabled = False
				optSortModeString0.Enabled = False
				optSortModeString1.Enabled = False
				fraSetSrtingMode.Enabled = False
			End If
		End If
	End Sub
	
	Private Sub optSortModeString_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSortModeString.CheckedChanged
		If eventSender.Checked Then
			If optSortModeString.Checked Then
				optSortModeStringJIS.Enabled = True
				optSortModeString0.Enabled = True
				optSortModeString1.Enabled = True
				fraSetSrtingMode.Enabled = True
			Else
				optSortModeStringJIS.Enabled = False
				optSortModeString0.Enabled = False
				optSortModeString1.Enabled = False
				fraSetSrtingMode.Enabled = False
			End If
		End If
	End Sub
	
	Private Sub optSortModeLength_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSortModeLength.CheckedChanged
		If eventSender.Checked Then
			' Whichever button raised the event, the result depends only on whether
			' optSortModeString is checked.
			If optSortModeString.Checked Then
				optSortModeStringJIS.Enabled = True
				optSortModeString0.Enabled = True
				optSortModeString1.Enabled = True
				fraSetSrtingMode.Enabled = True
			Else
				optSortModeStringJIS.Enabled = False
				optSortModeString0.Enabled = False
				optSortModeString1.Enabled = False
				fraSetSrtingMode.Enabled = False
			End If
		End If
	End Sub
	
	Private Sub optSortModeColumn_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSortModeColumn.CheckedChanged
		If eventSender.Checked Then
			If optSortModeString.Checked Then
				optSortModeStringJIS.Enabled = True
				optSortModeString0.Enabled = True
				optSortModeString1.Enabled = True
				fraSetSrtingMode.Enabled = True
			Else
				optSortModeStringJIS.Enabled = False
				optSortModeString0.Enabled = False
				optSortModeString1.Enabled = False
				fraSetSrtingMode.Enabled = False
			End If
		End If
	End Sub

    Private Sub frmSort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Once moveSort is 1, later loads keep the form where it already is.
        If moveSort = 0 Then '次回一度のみ

            ' For example, main Right 1000, mainWidth 800 and Width 300 give x = 1000 - 400 - 300
            ' = 300; y is 58 pixels below the main form's top plus the edit box height.
            Me.Location = New System.Drawing.Point(CInt(main_Renamed.Right - mainWidth / 2 - Me.Width), main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
            moveSort = 1 '初回起動用
        End If

    End Sub
End Class

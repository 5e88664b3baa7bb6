' Lets the user pick one of five replacement slots, each a pair of text boxes with a metacharacter
' check box and two labels, or a multi-string mode. Each option button's CheckedChanged handler
' enables only its own slot's controls and disables the other four, so at most one slot is
' editable at a time. The Return button hides the form rather than closing it, so typed strings
' and the selected option survive between showings. On load the form places itself once beside the
' main window, using the shared moveReplaceString flag so later loads keep their location.
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmReplaceString
	Inherits System.Windows.Forms.Form
	'置換文字列を入力するフォーム
	'置換文字列
	
	
	Private Sub cmdClearList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
	End Sub
	
	Private Sub cmdDispList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
	End Sub
	
	''' <summary>
	''' Hide keeps this instance and its control values alive for the code that reads them. Close on
	''' a modeless form would dispose it and lose the entered strings.
	''' </summary>
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		Me.Hide()
	End Sub
	
	Private Sub File1_Click()
	End Sub
	
	''' <summary>
	''' Disables every control in all five slots, leaving none editable while the multi-string
	''' option is chosen.
	''' </summary>
	Private Sub optReplaceMultiStrings_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' eventSender is typed Object, so Checked is resolved by late binding, which needs Option
		' Strict Off. CheckedChanged fires both for the button being checked and the one being
		' unchecked; this guard lets only the newly checked button change the controls.
		If eventSender.Checked Then
			txtReplaceStringX1.Enabled = False
			txtReplaceStringY1.Enabled = False
			chkReplaceMetacharacter1.Enabled = False
			lblReplaceStringX1.Enabled = False
			lblReplaceStringY1.Enabled = False
			
			
			txtReplaceStringX2.Enabled = False
			txtReplaceStringY2.Enabled = False
			chkReplaceMetacharacter2.Enabled = False
			lblReplaceStringX2.Enabled = False
			lblReplaceStringY2.Enabled = False
			
			
			txtReplaceStringX3.Enabled = False
			txtReplaceStringY3.Enabled = False
			chkReplaceMetacharacter3.Enabled = False
			lblReplaceStringX3.Enabled = False
			lblReplaceStringY3.Enabled = False
			
			
			txtReplaceStringX4.Enabled = False
			txtReplaceStringY4.Enabled = False
			chkReplaceMetacharacter4.Enabled = False
			lblReplaceStringX4.Enabled = False
			lblReplaceStringY4.Enabled = False
			
			txtReplaceStringX5.Enabled = False
			txtReplaceStringY5.Enabled = False
			chkReplaceMetacharacter5.Enabled = False
			lblReplaceStringX5.Enabled = False
			lblReplaceStringY5.Enabled = False
		End If
	End Sub
	
	''' <summary>
	''' Enables slot 1 and disables slots 2 to 5. Sibling handlers follow the same pattern for their
	''' own slot. Because each handler sets all five slots, the result never depends on which option
	''' was checked before. The guard below skips the unchecked button's event, so it cannot undo
	''' this one.
	''' </summary>
	Private Sub optReplaceString1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optReplaceString1.CheckedChanged
		If eventSender.Checked Then
			txtReplaceStringX1.Enabled = True
			txtReplaceStringY1.Enabled = True
			chkReplaceMetacharacter1.Enabled = True
			lblReplaceStringX1.Enabled = True
			lblReplaceStringY1.Enabled = True
			
			txtReplaceStringX2.Enabled = False
			txtReplaceStringY2.Enabled = False
			chkReplaceMetacharacter2.Enabled = False
			lblReplaceStringX2.Enabled = False
			lblReplaceStringY2.Enabled = False
			
			txtReplaceStringX3.Enabled = False
			txtReplaceStringY3.Enabled = False
			chkReplaceMetacharacter3.Enabled = False
			lblReplaceStringX3.Enabled = False
			lblReplaceStringY3.Enabled = False
			
			txtReplaceStringX4.Enabled = False
			txtReplaceStringY4.Enabled = False
			chkReplaceMetacharacter4.Enabled = False
			lblReplaceStringX4.Enabled = False
			lblReplaceStringY4.Enabled = False
			
			txtReplaceStringX5.Enabled = False
			txtReplaceStringY5.Enabled = False
			chkReplaceMetacharacter5.Enabled = False
			lblReplaceStringX5.Enabled = False
			lblReplaceStringY5.Enabled = False
		End If
	End Sub
	
	''' <summary>
	''' Same pattern as the slot 1 handler, with only slot 2's text boxes, check box and labels
	''' enabled.
	''' </summary>
	Private Sub optReplaceString2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optReplaceString2.CheckedChanged
		If eventSender.Checked Then
			txtReplaceStringX1.Enabled = False
			txtReplaceStringY1.Enabled = False
			chkReplaceMetacharacter1.Enabled = False
			lblReplaceStringX1.Enabled = False
			lblReplaceStringY1.Enabled = False
			
			
			txtReplaceStringX2.Enabled = True
			txtReplaceStringY2.Enabled = True
			chkReplaceMetacharacter2.Enabled = True
			lblReplaceStringX2.Enabled = True
			lblReplaceStringY2.Enabled = True
			
			txtReplaceStringX3.Enabled = False
			txtReplaceStringY3.Enabled = False
			chkReplaceMetacharacter3.Enabled = False
			lblReplaceStringX3.Enabled = False
			lblReplaceStringY3.Enabled = False
			
			txtReplaceStringX4.Enabled = False
			txtReplaceStringY4.Enabled = False
			chkReplaceMetacharacter4.Enabled = False
			lblReplaceStringX4.Enabled = False
			lblReplaceStringY4.Enabled = False
			
			txtReplaceStringX5.Enabled = False
			txtReplaceStringY5.Enabled = False
			chkReplaceMetacharacter5.Enabled = False
			lblReplaceStringX5.Enabled = False
			lblReplaceStringY5.Enabled = False
		End If
	End Sub
	
	''' <summary>
	''' Same pattern, with only slot 3 enabled and slots 1, 2, 4 and 5 disabled.
	''' </summary>
	Private Sub optReplaceString3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optReplaceString3.CheckedChanged
		If eventSender.Checked Then
			txtReplaceStringX1.Enabled = False
			txtReplaceStringY1.Enabled = False
			chkReplaceMetacharacter1.Enabled = False
			lblReplaceStringX1.Enabled = False
			lblReplaceStringY1.Enabled = False
			
			
			txtReplaceStringX2.Enabled = False
			txtReplaceStringY2.Enabled = False
			chkReplaceMetacharacter2.Enabled = False
			lblReplaceStringX2.Enabled = False
			lblReplaceStringY2.Enabled = False
			
			txtReplaceStringX3.Enabled = True
			txtReplaceStringY3.Enabled = True
			chkReplaceMetacharacter3.Enabled = True
			lblReplaceStringX3.Enabled = True
			lblReplaceStringY3.Enabled = True
			
			txtReplaceStringX4.Enabled = False
			txtReplaceStringY4.Enabled = False
			chkReplaceMetacharacter4.Enabled = False
			lblReplaceStringX4.Enabled = False
			lblReplaceStringY4.Enabled = False
			
			txtReplaceStringX5.Enabled = False
			txtReplaceStringY5.Enabled = False
			chkReplaceMetacharacter5.Enabled = False
			lblReplaceStringX5.Enabled = False
			lblReplaceStringY5.Enabled = False
		End If
	End Sub
	
	''' <summary>
	''' Same pattern, with only slot 4 enabled and the other four slots disabled.
	''' </summary>
	Private Sub optReplaceString4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optReplaceString4.CheckedChanged
		If eventSender.Checked Then
			txtReplaceStringX1.Enabled = False
			txtReplaceStringY1.Enabled = False
			chkReplaceMetacharacter1.Enabled = False
			lblReplaceStringX1.Enabled = False
			lblReplaceStringY1.Enabled = False
			
			
			txtReplaceStringX2.Enabled = False
			txtReplaceStringY2.Enabled = False
			chkReplaceMetacharacter2.Enabled = False
			lblReplaceStringX2.Enabled = False
			lblReplaceStringY2.Enabled = False
			
			txtReplaceStringX3.Enabled = False
			txtReplaceStringY3.Enabled = False
			chkReplaceMetacharacter3.Enabled = False
			lblReplaceStringX3.Enabled = False
			lblReplaceStringY3.Enabled = False
			
			txtReplaceStringX4.Enabled = True
			txtReplaceStringY4.Enabled = True
			chkReplaceMetacharacter4.Enabled = True
			lblReplaceStringX4.Enabled = True
			lblReplaceStringY4.Enabled = True
			
			txtReplaceStringX5.Enabled = False
			txtReplaceStringY5.Enabled = False
			chkReplaceMetacharacter5.Enabled = False
			lblReplaceStringX5.Enabled = False
			lblReplaceStringY5.Enabled = False
		End If
	End Sub
	
	''' <summary>
	''' Same pattern, with only slot 5 enabled and slots 1 to 4 disabled.
	''' </summary>
	Private Sub optReplaceString5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optReplaceString5.CheckedChanged
		If eventSender.Checked Then
			txtReplaceStringX1.Enabled = False
			txtReplaceStringY1.Enabled = False
			chkReplaceMetacharacter1.Enabled = False
			lblReplaceStringX1.Enabled = False
			lblReplaceStringY1.Enabled = False
			
			
			txtReplaceStringX2.Enabled = False
			txtReplaceStringY2.Enabled = False
			chkReplaceMetacharacter2.Enabled = False
			lblReplaceStringX2.Enabled = False
			lblReplaceStringY2.Enabled = False
			
			txtReplaceStringX3.Enabled = False
			txtReplaceStringY3.Enabled = False
			chkReplaceMetacharacter3.Enabled = False
			lblReplaceStringX3.Enabled = False
			lblReplaceStringY3.Enabled = False
			
			txtReplaceStringX4.Enabled = False
			txtReplaceStringY4.Enabled = False
			chkReplaceMetacharacter4.Enabled = False
			lblReplaceStringX4.Enabled = False
			lblReplaceStringY4.Enabled = False
			
			txtReplaceStringX5.Enabled = True
			txtReplaceStringY5.Enabled = True
			chkReplaceMetacharacter5.Enabled = True
			lblReplaceStringX5.Enabled = True
			lblReplaceStringY5.Enabled = True
		End If
	End Sub
	
	''' <summary>
	''' Positions the form relative to main_Renamed only while moveReplaceString is 0. After that,
	''' Load leaves Location as it is.
	''' </summary>
	Private Sub frmReplaceString_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If moveReplaceString = 0 Then
			With Me
				' X is the main window's right edge, minus half of mainWidth, minus this form's
				' width. For example, Right 1000, mainWidth 800 and Width 300 give 1000 - 400 -
				' 300 = 300. The / operator yields a Double, which is implicitly rounded to
				' Integer for Point. Y sits 58 pixels below the main window's top plus the edit
				' box height. For example, Top 100 and txtEdit.Height 400 give 558.
				.Location = New System.Drawing.Point(main_Renamed.Right - mainWidth / 2 - Me.Width, main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			End With
			' Setting the flag to 1 makes every later load skip the repositioning above.
			moveReplaceString = 1
		End If
	End Sub
End Class

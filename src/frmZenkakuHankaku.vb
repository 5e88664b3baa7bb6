' Option dialog with two mutually exclusive modes, chosen by optHankaku and optZenkaku, each
' enabling its own group of check boxes and frame while disabling the other group. Some controls
' are nested: the kana options follow chkHankakuKana, and each symbol text box follows its check
' box, both when the check box changes and when a mode is selected. The Return button hides the
' form, so the form and its settings stay in place for the next showing.
Option Strict Off
Option Explicit On
Friend Class frmZenkakuHankaku
	Inherits System.Windows.Forms.Form
	
	Private Sub chkHankakuKana_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkHankakuKana.CheckStateChanged
		
		' The same enabling rule is repeated in optHankaku_CheckedChanged, so a change here must
		' be matched there.
		If chkHankakuKana.CheckState = System.Windows.Forms.CheckState.Checked Then
			optToKatakana.Enabled = True
			optToHirakana.Enabled = True
			chkChouon.Enabled = True
		Else
			optToKatakana.Enabled = False
			optToHirakana.Enabled = False
			chkChouon.Enabled = False
		End If
		
	End Sub
	
	Private Sub chkHankakuKigou_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkHankakuKigou.CheckStateChanged
		
		' The text box is editable only while its check box is checked.
		If chkHankakuKigou.CheckState = System.Windows.Forms.CheckState.Checked Then
			txtHankakuKigou.Enabled = True
		Else
			txtHankakuKigou.Enabled = False
		End If
		
	End Sub
	
	Private Sub chkZenkakuKigou_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkZenkakuKigou.CheckStateChanged
		
		If chkZenkakuKigou.CheckState = System.Windows.Forms.CheckState.Checked Then
			txtZenkakuKigou.Enabled = True
		Else
			txtZenkakuKigou.Enabled = False
		End If
		
	End Sub
	
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		' Hide keeps the form instance, so selections survive; Load does not run again when the
		' form is shown later.
		Me.Hide()
	End Sub
	
	Private Sub optHankaku_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optHankaku.CheckedChanged
		
		' CheckedChanged also fires on the button being cleared, so this late-bound test (allowed
		' by Option Strict Off) handles only the newly selected button.
		If eventSender.Checked Then
			
			If optHankaku.Checked = True Then
				
				chkZenkakuNumber.Enabled = False
				chkZenkakuAlpha.Enabled = False
				chkZenkakuSpace.Enabled = False
				chkZenkakuKana.Enabled = False
				chkZenkakuHirakana.Enabled = False
				chkZenkakuKigou.Enabled = False
				txtZenkakuKigou.Enabled = False
				fraZH.Enabled = False
				
				chkHankakuNumber.Enabled = True
				chkHankakuAlpha.Enabled = True
				chkHankakuSpace.Enabled = True
				chkHankakuKana.Enabled = True
				' Nested controls follow the current check box state instead of being enabled
				' outright, matching chkHankakuKana_CheckStateChanged.
				If chkHankakuKana.CheckState = System.Windows.Forms.CheckState.Checked Then
					optToKatakana.Enabled = True
					optToHirakana.Enabled = True
					chkChouon.Enabled = True
				Else
					optToKatakana.Enabled = False
					optToHirakana.Enabled = False
					chkChouon.Enabled = False
				End If
				chkHankakuKigou.Enabled = True
				If chkHankakuKigou.CheckState = System.Windows.Forms.CheckState.Checked Then
					txtHankakuKigou.Enabled = True
				Else
					txtHankakuKigou.Enabled = False
				End If
				fraHZ.Enabled = True
				
			End If
			
		End If
		
	End Sub
	
	Private Sub optZenkaku_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optZenkaku.CheckedChanged
		
		If eventSender.Checked Then
			
			If optZenkaku.Checked = True Then
				
				chkZenkakuNumber.Enabled = True
				chkZenkakuAlpha.Enabled = True
				chkZenkakuSpace.Enabled = True
				chkZenkakuKana.Enabled = True
				chkZenkakuHirakana.Enabled = True
				chkZenkakuKigou.Enabled = True
				If chkZenkakuKigou.CheckState = System.Windows.Forms.CheckState.Checked Then
					txtZenkakuKigou.Enabled = True
				Else
					txtZenkakuKigou.Enabled = False
				End If
				fraZH.Enabled = True
				
				chkHankakuNumber.Enabled = False
				chkHankakuAlpha.Enabled = False
				chkHankakuSpace.Enabled = False
				chkHankakuKana.Enabled = False
				' When switching modes, every nested control of the other group is disabled,
				' whatever its check box state.
				optToKatakana.Enabled = False
				optToHirakana.Enabled = False
				chkChouon.Enabled = False
				chkHankakuKigou.Enabled = False
				txtHankakuKigou.Enabled = False
				fraHZ.Enabled = False
				
			End If
			
		End If
		
	End Sub
	
	Private Sub frmZenkakuHankaku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
		' moveZenkakuHankaku at 0 means the form has not been placed yet. With Right 1000 and
		' mainWidth 600, the form's left edge is 700, and its top sits 58 pixels below txtEdit's
		' height added to main's top. Setting the flag to 1 stops this placement from running
		' again.
		If moveZenkakuHankaku = 0 Then
			Me.Location = New System.Drawing.Point(CInt(main_Renamed.Right - (mainWidth / 2)), main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			moveZenkakuHankaku = 1
		End If
		
	End Sub
End Class

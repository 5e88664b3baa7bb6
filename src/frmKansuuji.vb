' Keeps the option controls consistent with the chosen conversion direction. Choosing
' optArabicKansuuji or optKansuujiArabic enables that direction's group of controls and disables
' the other group. The sub-options inside each group then turn their dependent checkboxes on or
' off. Closing only hides the form, and the first load places it next to the main form.
Option Strict Off
Option Explicit On
Friend Class frmKansuuji
	Inherits System.Windows.Forms.Form
	
	Private Sub Option1_Click()
		
	End Sub
	
	Private Sub Command1_Click()
		
	End Sub
	
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		' Hide keeps this instance and every control's state, so the choices are still there the
		' next time the form is shown.
		Me.Hide()
	End Sub
	
	Private Sub optArabic1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArabic1.CheckedChanged
		' eventSender is typed Object, so .Checked is resolved at run time, which Option Strict
		' Off permits. CheckedChanged also fires on the button being unchecked, and this test acts
		' only on the newly selected one.
		If eventSender.Checked Then
			
			chkIncludeArabic.Enabled = False
			chkIncludeDifficult.Enabled = False
			chkKamma.Enabled = False
			
		End If
	End Sub
	
	Private Sub optArabic2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArabic2.CheckedChanged
		If eventSender.Checked Then
			
			chkIncludeArabic.Enabled = True
			chkIncludeDifficult.Enabled = True
			chkKamma.Enabled = True
			
		End If
	End Sub
	
	Private Sub optArabicKansuuji_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArabicKansuuji.CheckedChanged
		If eventSender.Checked Then
			
			optKansuuji1.Enabled = True
			optKansuuji2.Enabled = True
			optZenkaku.Enabled = True
			optHankaku.Enabled = True
			optBoth.Enabled = True
			fraZenHan.Enabled = True
			fraResult.Enabled = True
			' The checkbox state is taken from the current sub-option rather than set to True, so
			' returning to this direction keeps the rule set by optKansuuji1 and optKansuuji2.
			If optKansuuji2.Checked Then
				chkOkKamma.Enabled = True
				chkDifficult.Enabled = True
			Else
				chkOkKamma.Enabled = False
				chkDifficult.Enabled = False
			End If
			
			' The other direction's controls are disabled, so only one group can be edited.
			optArabic1.Enabled = False
			optArabic2.Enabled = False
			chkIncludeArabic.Enabled = False
			chkIncludeDifficult.Enabled = False
			chkKamma.Enabled = False
			optZenArabic.Enabled = False
			optHanArabic.Enabled = False
			fraMethod.Enabled = False
			fraResultArabic.Enabled = False
			
		End If
	End Sub
	
	Private Sub optKansuuji1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optKansuuji1.CheckedChanged
		If eventSender.Checked Then
			
			chkOkKamma.Enabled = False
			chkDifficult.Enabled = False
			
		End If
	End Sub
	
	Private Sub optKansuuji2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optKansuuji2.CheckedChanged
		If eventSender.Checked Then
			
			chkOkKamma.Enabled = True
			chkDifficult.Enabled = True
			
		End If
	End Sub
	
	Private Sub optKansuujiArabic_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optKansuujiArabic.CheckedChanged
		If eventSender.Checked Then
			
			optKansuuji1.Enabled = False
			optKansuuji2.Enabled = False
			optZenkaku.Enabled = False
			optHankaku.Enabled = False
			optBoth.Enabled = False
			fraZenHan.Enabled = False
			fraResult.Enabled = False
			chkOkKamma.Enabled = False
			chkDifficult.Enabled = False
			
			optArabic1.Enabled = True
			optArabic2.Enabled = True
			optZenArabic.Enabled = True
			optHanArabic.Enabled = True
			fraMethod.Enabled = True
			fraResultArabic.Enabled = True
			' This mirrors the branch in optArabicKansuuji_CheckedChanged, restoring the
			' checkboxes as optArabic1 and optArabic2 left them.
			If optArabic2.Checked Then
				chkIncludeArabic.Enabled = True
				chkIncludeDifficult.Enabled = True
				chkKamma.Enabled = True
			Else
				chkIncludeArabic.Enabled = False
				chkIncludeDifficult.Enabled = False
				chkKamma.Enabled = False
			End If
			
		End If
	End Sub
	
	Private Sub frmKansuuji_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' moveKansuuji is held outside this form. After the first placement it is 1, so later
		' loads keep the current position. For example, with a main Right of 800 and a mainWidth
		' of 600, X is 800 - 300 = 500.
		If moveKansuuji = 0 Then
			Me.Location = New System.Drawing.Point(CInt(My.Forms.main_Renamed.Right - mainWidth / 2), My.Forms.main_Renamed.Top + My.Forms.main_Renamed.txtEdit.Height + 58)
			moveKansuuji = 1
		End If
	End Sub
End Class

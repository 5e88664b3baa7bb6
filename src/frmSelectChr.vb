''' <summary>
''' Enables or disables the prefix, suffix and replacement inputs to match their checkboxes, hides
''' itself on close, and places itself beside the main form on load. The placement runs only while
''' the shared flag moveSelectChr is 0.
''' </summary>
Friend Class frmSelectChr
    Inherits System.Windows.Forms.Form

	Private Sub chkPost_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPost.CheckStateChanged
		' Only the Checked state enables the inputs, so an Indeterminate box disables them just as
		' Unchecked does.
		If chkPost.CheckState = System.Windows.Forms.CheckState.Checked Then
			txtPost.Enabled = True
			chkPostMetacharacter.Enabled = True
		Else
			txtPost.Enabled = False
			chkPostMetacharacter.Enabled = False
		End If
	End Sub

	Private Sub chkPre_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPre.CheckStateChanged
		If chkPre.CheckState = System.Windows.Forms.CheckState.Checked Then
			txtPre.Enabled = True
			chkPreMetacharacter.Enabled = True
		Else
			txtPre.Enabled = False
			chkPreMetacharacter.Enabled = False
		End If
	End Sub

	Private Sub chkReplace_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReplace.CheckStateChanged
		If chkReplace.CheckState = System.Windows.Forms.CheckState.Checked Then
			txtReplace.Enabled = True
			lblReplace.Enabled = True
			chkReplaceMetacharacter.Enabled = True
		Else
			txtReplace.Enabled = False
			lblReplace.Enabled = False
			chkReplaceMetacharacter.Enabled = False
		End If
	End Sub

	'閉じる
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		' Hiding instead of closing keeps the form instance and its control values for the next
		' time it is shown.
		Me.Hide()
	End Sub

	'字種選別の設定画面をメイン画面の右隣に表示する－－－－－－－－－－－－－－－
	Private Sub frmSelectChr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If moveSelectChr = 0 Then
            ' Example: main Right 1000, mainWidth 400, Width 300 gives x = 1000 - 200 - 300 = 500,
            ' with the top aligned to the main form.
            Me.Location = New System.Drawing.Point(CInt(My.Forms.main_Renamed.Right - mainWidth / 2 - Me.Width), My.Forms.main_Renamed.Top)
            ' Setting the flag to 1 keeps later loads from moving the form again.
            moveSelectChr = 1
		End If
	End Sub

End Class

' Lets the user turn the space-character text box on or off, hides itself on return, and on its
' first load places itself below the main form's edit box.
Option Strict Off
Option Explicit On
Friend Class frmZenHanSpace
	Inherits System.Windows.Forms.Form
	
	Private Sub chkZenHanSpace_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkZenHanSpace.CheckStateChanged
		
		'CheckStateがCheckedの時、テキストボックスを有効にする
		If chkZenHanSpace.CheckState = System.Windows.Forms.CheckState.Checked Then
			txtSpaceChrs.Enabled = True
		Else
			txtSpaceChrs.Enabled = False
		End If
		
	End Sub
	
	
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		
		'隠す
		Me.Hide()
		
	End Sub
	
	
	Private Sub frmZenHanSpace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
		'移動されていない時
		If moveZenHanSpace = 0 Then
			
			'関連する他のフォームの移動
			Me.Location = New System.Drawing.Point(CInt(main_Renamed.Right - mainWidth / 2), main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
			
			'移動済みフラグ設定
			moveZenHanSpace = 1
			
		End If
		
	End Sub
End Class

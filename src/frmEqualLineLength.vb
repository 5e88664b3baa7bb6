' Settings dialog that hides on Return. On its first load, while the shared flag is 0, it places
' itself beside the main window.
Option Strict Off
Option Explicit On
Friend Class frmEqualLineLength
    Inherits System.Windows.Forms.Form

	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
        Me.Hide()
	End Sub

    Private Sub frmEqualLineLength_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '行長設定ウィンドウと主ウィンドウとの関連づけを行う
        If moveEqualLineLength = 0 Then
            '設定ウィンドウの位置を設定
            Me.Location = New Point(main_Renamed.Right - mainWidth / 2 - Me.Width, main_Renamed.Top + main_Renamed.txtEDIT.Height + 58)
            '設定ウィンドウを移動可能に設定
            moveEqualLineLength = 1
        End If
    End Sub
End Class

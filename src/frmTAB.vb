' Hides instead of closing on cmdReturn, so the form can be shown again; on first load it is
' positioned relative to the main form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmTAB
    Inherits System.Windows.Forms.Form

    Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
        Me.Hide()
    End Sub

    Private Sub frmTAB_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Setting moveTAB to 1 stops later loads from moving the form again.
        If moveTAB = 0 Then
            Me.Location = New Point( _
                main_Renamed.Right - mainWidth / 2, _
                main_Renamed.Top + main_Renamed.txtEdit.Height + 58 _
                )
            moveTAB = 1

        End If



    End Sub

End Class

' Dialog form that enables its two checkboxes only when both text boxes hold text, hides itself on
' return, and places itself below the main window's edit box while moveDelKakko is 0.
Imports VB = Microsoft.VisualBasic

Public Class frmDelKakko

    Private Sub txtKakkoA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKakkoA.TextChanged
        ' Both text boxes run this same test, so the checkboxes stay in step whichever box
        ' changes, and clearing either box disables both.
        If txtKakkoA.Text = "" Or txtKakkoB.Text = "" Then
            chkDelSelf.Enabled = False
            chkIreko.Enabled = False
        Else
            chkDelSelf.Enabled = True
            chkIreko.Enabled = True
        End If
    End Sub

    Private Sub txtKakkoB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKakkoB.TextChanged
        If txtKakkoA.Text = "" Or txtKakkoB.Text = "" Then
            chkDelSelf.Enabled = False
            chkIreko.Enabled = False
        Else
            chkDelSelf.Enabled = True
            chkIreko.Enabled = True
        End If
    End Sub

    Private Sub cmdReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturn.Click
        Me.Hide()
    End Sub

    Private Sub frmDelKakko_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting moveDelKakko to 1 stops later loads from moving the form again.
        If moveDelKakko = 0 Then
            Me.Location = New System.Drawing.Point(CInt(main_Renamed.Right - mainWidth / 2), _
                                                   (main_Renamed.Top + main_Renamed.txtEdit.Height + 58))
            moveDelKakko = 1
        End If
    End Sub

End Class

' Edits the shared notStartRead flag with a checkbox: it is loaded when the form opens and saved
' only by Button1.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Public Class frmStartingOption

    Private Sub frmStartingOption_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        chkNotAutoRead.Checked = notStartRead

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing the form any other way leaves the flag unchanged.
        notStartRead = chkNotAutoRead.Checked
        Me.Close()
    End Sub
End Class

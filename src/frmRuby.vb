''' <summary>
''' Options dialog that hides instead of closing, enables optKakko1 and optKakko2 only while
''' chkCheckRuby is ticked and chkDelRubyBar only while chkDelRuby is ticked, and positions itself
''' beside the main form only the first time it loads.
''' </summary>
Public Class frmRuby

    Private Sub cmdReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturn.Click
        ' Hiding keeps the form instance, so control states persist until it is shown again.
        Me.Hide()
    End Sub

    Private Sub chkCheckRuby_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCheckRuby.CheckedChanged
        If chkCheckRuby.Checked = True Then
            optKakko2.Enabled = True
            optKakko1.Enabled = True
        Else
            optKakko2.Enabled = False
            optKakko1.Enabled = False
        End If
    End Sub

    Private Sub chkDelRuby_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelRuby.CheckedChanged
        If chkDelRuby.Checked = True Then
            chkDelRubyBar.Enabled = True
        Else
            chkDelRubyBar.Enabled = False
        End If
    End Sub

    Private Sub frmRuby_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Once moveRuby is 1, later loads keep the current position.
        If moveRuby = 0 Then
            ' For example, with Right 800 and mainWidth 600, x is 500.
            Me.Location = New Point(main_Renamed.Right - mainWidth / 2, main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
            moveRuby = 1
        End If
    End Sub
End Class

Option Strict Off
Option Explicit On

Friend Class frmVer

    ''' <summary>
    ''' Filled on Load, so the label follows whatever titleText holds rather than a string fixed in
    ''' the designer.
    ''' </summary>
    Private Sub frmVer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 名前と版はメイン画面のタイトルと同じ
        lblVersion.Text = titleText
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class

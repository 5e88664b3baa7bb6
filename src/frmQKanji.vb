Imports VB = Microsoft.VisualBasic
Friend Class frmQKanji

    Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
        Me.Hide()
    End Sub

    Private Sub frmQKanji_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If moveQKanji = 0 Then
            ' Hides itself on return and, only while moveQKanji is 0, places itself relative to
            ' the main window, so later loads keep its position.
            Me.Location = New System.Drawing.Point(CInt(main_Renamed.Right - mainWidth / 2), (main_Renamed.Top + main_Renamed.txtEdit.Height) + 58)
            moveQKanji = 1
        End If
    End Sub
End Class

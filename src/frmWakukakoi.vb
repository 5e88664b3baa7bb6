Imports VB = Microsoft.VisualBasic
Public Class frmWakukakoi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides rather than closes, so the instance and anything typed into its boxes stay with it,
    ''' and showing the same instance again does not raise Load a second time.
    ''' </summary>
    Private Sub cmdReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturn.Click
        Me.Hide()

    End Sub
    ''' <summary>
    ''' CheckedChanged fires for the option that loses its check as well as the one that gains it,
    ''' so only a sender that is now checked acts. Whether the custom fields are enabled depends on
    ''' optCustom's current state, not on which button fired.
    ''' </summary>
    Private Sub optThin_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optThin.CheckedChanged

        ' eventSender is declared as Object, so Checked here is resolved by late binding at run
        ' time.
        If eventSender.Checked Then

            If optCustom.Checked Then
                ' The eight text boxes and Label7 to Label16 are switched together, so the fields
                ' and their labels are always enabled or disabled as one set.
                txtTL.Enabled = True
                txtTP.Enabled = True
                txtTR.Enabled = True
                txtLT.Enabled = True
                txtRT.Enabled = True
                txtBL.Enabled = True
                txtBM.Enabled = True
                txtBR.Enabled = True
                Label7.Enabled = True
                Label8.Enabled = True
                Label9.Enabled = True
                Label10.Enabled = True
                Label11.Enabled = True
                Label12.Enabled = True
                Label13.Enabled = True
                Label14.Enabled = True
                Label15.Enabled = True
                Label16.Enabled = True

            Else
                ' When any option other than custom is selected, the same eighteen controls are
                ' disabled together.
                txtTL.Enabled = False
                txtTP.Enabled = False
                txtTR.Enabled = False
                txtLT.Enabled = False
                txtRT.Enabled = False
                txtBL.Enabled = False
                txtBM.Enabled = False
                txtBR.Enabled = False
                Label7.Enabled = False
                Label8.Enabled = False
                Label9.Enabled = False
                Label10.Enabled = False
                Label11.Enabled = False
                Label12.Enabled = False
                Label13.Enabled = False
                Label14.Enabled = False
                Label15.Enabled = False
                Label16.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Repeats the logic of optThin_CheckedChanged, so any change to the set of custom controls has
    ''' to be made in all three handlers to keep them consistent.
    ''' </summary>
    Private Sub optThick_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optThick.CheckedChanged

        If eventSender.Checked Then
            If optCustom.Checked Then
                txtTL.Enabled = True
                txtTP.Enabled = True
                txtTR.Enabled = True
                txtLT.Enabled = True
                txtRT.Enabled = True
                txtBL.Enabled = True
                txtBM.Enabled = True
                txtBR.Enabled = True
                Label7.Enabled = True
                Label8.Enabled = True
                Label9.Enabled = True
                Label10.Enabled = True
                Label11.Enabled = True
                Label12.Enabled = True
                Label13.Enabled = True
                Label14.Enabled = True
                Label15.Enabled = True
                Label16.Enabled = True

            Else
                txtTL.Enabled = False
                txtTP.Enabled = False
                txtTR.Enabled = False
                txtLT.Enabled = False
                txtRT.Enabled = False
                txtBL.Enabled = False
                txtBM.Enabled = False
                txtBR.Enabled = False
                Label7.Enabled = False
                Label8.Enabled = False
                Label9.Enabled = False
                Label10.Enabled = False
                Label11.Enabled = False
                Label12.Enabled = False
                Label13.Enabled = False
                Label14.Enabled = False
                Label15.Enabled = False
                Label16.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Here the sender is optCustom itself, so once it reports Checked, the inner test also holds
    ''' and the custom fields are enabled.
    ''' </summary>
    Private Sub optCustom_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCustom.CheckedChanged

        If eventSender.Checked Then
            If optCustom.Checked Then
                txtTL.Enabled = True
                txtTP.Enabled = True
                txtTR.Enabled = True
                txtLT.Enabled = True
                txtRT.Enabled = True
                txtBL.Enabled = True
                txtBM.Enabled = True
                txtBR.Enabled = True
                Label7.Enabled = True
                Label8.Enabled = True
                Label9.Enabled = True
                Label10.Enabled = True
                Label11.Enabled = True
                Label12.Enabled = True
                Label13.Enabled = True
                Label14.Enabled = True
                Label15.Enabled = True
                Label16.Enabled = True

            Else
                txtTL.Enabled = False
                txtTP.Enabled = False
                txtTR.Enabled = False
                txtLT.Enabled = False
                txtRT.Enabled = False
                txtBL.Enabled = False
                txtBM.Enabled = False
                txtBR.Enabled = False
                Label7.Enabled = False
                Label8.Enabled = False
                Label9.Enabled = False
                Label10.Enabled = False
                Label11.Enabled = False
                Label12.Enabled = False
                Label13.Enabled = False
                Label14.Enabled = False
                Label15.Enabled = False
                Label16.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' On the first load, places the form relative to the main window. X is main.Right minus half
    ''' of mainWidth minus this form's width, for example 1000 - 600/2 - 200 = 500. Y is main.Top
    ''' plus the edit box height plus 58, for example 100 + 300 + 58 = 458. mainWidth / 2 is a
    ''' Double, and CInt rounds half to even, so 1000 - 300.5 - 200 = 499.5 becomes 500.
    ''' </summary>
    Private Sub frmWakukakoi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' moveWakukakoi is a flag kept outside this class. A value of 0 means the form has not
        ' been positioned yet.
        If moveWakukakoi = 0 Then
            '初回表示
            'ボタンのちょうど真下に表示
            Me.Location = New Point(CInt(main_Renamed.Right - mainWidth / 2 - Me.Width), main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
            ' Setting the flag means later loads skip the positioning step entirely and keep
            ' whatever position the form already has.
            moveWakukakoi = 1
        End If

    End Sub
End Class

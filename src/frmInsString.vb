' Lets the user pick one of five insertion-string slots, each with a text box, a top/bottom option
' pair, a label and a metacharacter check box. Each slot has its own selector option. Selecting it
' enables that slot's five controls and disables the other twenty, so only one slot can be edited
' at a time. The return button hides the form. On load the form is placed beside main_Renamed
' once, and the shared moveInsString flag stops later loads from moving it again.
Option Strict Off
Option Explicit On
Partial Friend Class frmInsString
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Hiding instead of closing keeps this form instance and its controls alive. When it is shown
    ''' again, the typed strings, top/bottom choices and check boxes appear as they were left.
    ''' </summary>
    Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the option being cleared as well as the one being set, so the
    ''' Checked test limits the work to the newly selected slot. eventSender.Checked is late-bound
    ''' on an Object, which compiles only because Option Strict is Off.
    ''' </summary>
    Private Sub optInsString1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optInsString1.CheckedChanged
        If eventSender.Checked Then
            If optInsString1.Checked Then
                ' Slot 1's controls are enabled together so its string, position and metacharacter
                ' setting can be edited as one unit.
                txtInsString1.Enabled = True
                optInsTop1.Enabled = True
                optInsBottom1.Enabled = True
                lblInsString1.Enabled = True
                chkInsMetacharacter1.Enabled = True
                ' Disabling the other slots does not clear them. Their text, option and check
                ' states stay as they were and reappear when their slot is selected again.
                txtInsString2.Enabled = False
                optInsTop2.Enabled = False
                optInsBottom2.Enabled = False
                lblInsString2.Enabled = False
                chkInsMetacharacter2.Enabled = False
                txtInsString3.Enabled = False
                optInsTop3.Enabled = False
                optInsBottom3.Enabled = False
                lblInsString3.Enabled = False
                chkInsMetacharacter3.Enabled = False
                txtInsString4.Enabled = False
                optInsTop4.Enabled = False
                optInsBottom4.Enabled = False
                lblInsString4.Enabled = False
                chkInsMetacharacter4.Enabled = False
                txtInsString5.Enabled = False
                optInsTop5.Enabled = False
                optInsBottom5.Enabled = False
                lblInsString5.Enabled = False
                chkInsMetacharacter5.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for slot 2. Every selector writes all twenty-five Enabled flags, so the result
    ''' does not depend on which slot was active before.
    ''' </summary>
    Private Sub optInsString2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optInsString2.CheckedChanged
        If eventSender.Checked Then
            If optInsString2.Checked Then
                txtInsString1.Enabled = False
                optInsTop1.Enabled = False
                optInsBottom1.Enabled = False
                lblInsString1.Enabled = False
                chkInsMetacharacter1.Enabled = False
                ' For example, moving from slot 1 to slot 2 leaves only this group of five
                ' controls enabled and disables slot 1's group.
                txtInsString2.Enabled = True
                optInsTop2.Enabled = True
                optInsBottom2.Enabled = True
                lblInsString2.Enabled = True
                chkInsMetacharacter2.Enabled = True
                txtInsString3.Enabled = False
                optInsTop3.Enabled = False
                optInsBottom3.Enabled = False
                lblInsString3.Enabled = False
                chkInsMetacharacter3.Enabled = False
                txtInsString4.Enabled = False
                optInsTop4.Enabled = False
                optInsBottom4.Enabled = False
                lblInsString4.Enabled = False
                chkInsMetacharacter4.Enabled = False
                txtInsString5.Enabled = False
                optInsTop5.Enabled = False
                optInsBottom5.Enabled = False
                lblInsString5.Enabled = False
                chkInsMetacharacter5.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 3 handler, following the same enable-one, disable-four rule as the other selectors.
    ''' </summary>
    Private Sub optInsString3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optInsString3.CheckedChanged
        If eventSender.Checked Then
            If optInsString3.Checked Then
                txtInsString1.Enabled = False
                optInsTop1.Enabled = False
                optInsBottom1.Enabled = False
                lblInsString1.Enabled = False
                chkInsMetacharacter1.Enabled = False
                txtInsString2.Enabled = False
                optInsTop2.Enabled = False
                optInsBottom2.Enabled = False
                lblInsString2.Enabled = False
                chkInsMetacharacter2.Enabled = False
                ' Only slot 3's text box, top/bottom options, label and metacharacter box become
                ' editable here.
                txtInsString3.Enabled = True
                optInsTop3.Enabled = True
                optInsBottom3.Enabled = True
                lblInsString3.Enabled = True
                chkInsMetacharacter3.Enabled = True
                txtInsString4.Enabled = False
                optInsTop4.Enabled = False
                optInsBottom4.Enabled = False
                lblInsString4.Enabled = False
                chkInsMetacharacter4.Enabled = False
                txtInsString5.Enabled = False
                optInsTop5.Enabled = False
                optInsBottom5.Enabled = False
                lblInsString5.Enabled = False
                chkInsMetacharacter5.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 4 handler. A new slot added to the form would need its own handler, plus a disable line
    ''' in each existing handler.
    ''' </summary>
    Private Sub optInsString4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optInsString4.CheckedChanged
        If eventSender.Checked Then
            If optInsString4.Checked Then
                txtInsString1.Enabled = False
                optInsTop1.Enabled = False
                optInsBottom1.Enabled = False
                lblInsString1.Enabled = False
                chkInsMetacharacter1.Enabled = False
                txtInsString2.Enabled = False
                optInsTop2.Enabled = False
                optInsBottom2.Enabled = False
                lblInsString2.Enabled = False
                chkInsMetacharacter2.Enabled = False
                txtInsString3.Enabled = False
                optInsTop3.Enabled = False
                optInsBottom3.Enabled = False
                lblInsString3.Enabled = False
                chkInsMetacharacter3.Enabled = False
                ' Enables slot 4's group while the groups before and after it are disabled.
                txtInsString4.Enabled = True
                optInsTop4.Enabled = True
                optInsBottom4.Enabled = True
                lblInsString4.Enabled = True
                chkInsMetacharacter4.Enabled = True
                txtInsString5.Enabled = False
                optInsTop5.Enabled = False
                optInsBottom5.Enabled = False
                lblInsString5.Enabled = False
                chkInsMetacharacter5.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 5 handler, the last of the five selectors.
    ''' </summary>
    Private Sub optInsString5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optInsString5.CheckedChanged
        If eventSender.Checked Then
            If optInsString5.Checked Then
                txtInsString1.Enabled = False
                optInsTop1.Enabled = False
                optInsBottom1.Enabled = False
                lblInsString1.Enabled = False
                chkInsMetacharacter1.Enabled = False
                txtInsString2.Enabled = False
                optInsTop2.Enabled = False
                optInsBottom2.Enabled = False
                lblInsString2.Enabled = False
                chkInsMetacharacter2.Enabled = False
                txtInsString3.Enabled = False
                optInsTop3.Enabled = False
                optInsBottom3.Enabled = False
                lblInsString3.Enabled = False
                chkInsMetacharacter3.Enabled = False
                txtInsString4.Enabled = False
                optInsTop4.Enabled = False
                optInsBottom4.Enabled = False
                lblInsString4.Enabled = False
                chkInsMetacharacter4.Enabled = False
                ' Slot 5's controls come after the other four disables, so the final state has
                ' this group alone enabled.
                txtInsString5.Enabled = True
                optInsTop5.Enabled = True
                optInsBottom5.Enabled = True
                lblInsString5.Enabled = True
                chkInsMetacharacter5.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The position depends on main_Renamed's bounds at the moment this form first loads.
    ''' </summary>
    Private Sub frmInsString_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '移動中でなく、未移動状態なら移動させる
        If moveInsString = 0 Then
            ' X is main_Renamed.Right minus half of mainWidth minus this form's width. Y is 58
            ' pixels below the top plus the height of txtEdit. For example, Right 1000, mainWidth
            ' 600 and Width 300 give X = 1000 - 300 - 300 = 400. Top 100 and txtEdit.Height 400
            ' give Y = 558. The division by 2 gives a Double, and CInt rounds it to the nearest
            ' integer, with halves going to the even value.
            Me.Location = New Point(CInt(main_Renamed.Right - mainWidth / 2 - Me.Width), main_Renamed.Top + main_Renamed.txtEdit.Height + 58)
            ' Setting the flag means any later Load leaves Location unchanged. The flag must be
            ' reset to 0 for the form to be placed again.
            moveInsString = 1
        End If

    End Sub

End Class

''' <summary>
''' Options dialog for converting between kana and romaji, where two direction option buttons decide
''' which of two control groups can be used. Picking the to-romaji direction enables the A frames
''' and their kana, case, Hepburn/Kunrei, wo, long-vowel, n/m and punctuation options, and disables
''' the B frames. Picking the from-romaji direction does the reverse and enables the B frames'
''' target-kana, wi/we/wo, ti/tu and punctuation options. The return button only hides the form. On
''' Load the form places itself beside the main form, using the shared moveRomaji flag so that this
''' happens only once.
''' </summary>
Friend Class frmRomaji
	Inherits System.Windows.Forms.Form
	
    Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
        ' Hide keeps this instance and its control states alive, so the chosen options are still
        ' set when the form is shown again.
        Me.Hide()
    End Sub

    Private Sub optFromRomaji_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFromRomaji.CheckedChanged
        ' CheckedChanged fires both when the button gains and when it loses its check, so only the
        ' gaining case changes the groups. Checked is read late-bound through the Object
        ' parameter.
        If (eventSender.Checked) Then
            ' The groups are switched only while optToRomaji is unchecked, so the A group is never
            ' disabled while to-romaji is still selected.
            If (optToRomaji.Checked = False) Then
                fraA1.Enabled = False
                fraA2.Enabled = False
                fraA3.Enabled = False
                fraA4.Enabled = False
                fraA5.Enabled = False
                fraA6.Enabled = False
                fraA7.Enabled = False

                optHirakana.Enabled = False
                optKatakana.Enabled = False
                optBoth.Enabled = False
                optUpper.Enabled = False
                optLower.Enabled = False
                optHepburn.Enabled = False
                optKunrei.Enabled = False
                optWoO.Enabled = False
                optWoWo.Enabled = False
                optBoin.Enabled = False
                optH.Enabled = False
                optMinus.Enabled = False
                optNeg.Enabled = False
                optN.Enabled = False
                optM.Enabled = False
                chkQuote.Enabled = False
                chkPeriod.Enabled = False

                fraB1.Enabled = True
                fraB2.Enabled = True
                fraB3.Enabled = True
                fraB4.Enabled = True
                fraB5.Enabled = True
                fraB6.Enabled = True

                optToHirakana.Enabled = True
                optToKatakana.Enabled = True
                optWi1.Enabled = True
                optWi2.Enabled = True
                optWi3.Enabled = True
                optWe1.Enabled = True
                optWe2.Enabled = True
                optWe3.Enabled = True
                optWo1.Enabled = True
                optWo2.Enabled = True
                optWo3.Enabled = True
                optTiTu_K.Enabled = True
                optTiTu_H.Enabled = True
                chkQuoteR.Enabled = True
                chkPeriodR.Enabled = True
                chkHyphen.Enabled = True
            End If
        End If
    End Sub

    Private Sub optToRomaji_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optToRomaji.CheckedChanged
        If (eventSender.Checked) Then
            ' This mirrors the from-romaji handler, with every Enabled value inverted. Any control
            ' added to one list needs its opposite entry in the other handler.
            If (optToRomaji.Checked) Then
                fraA1.Enabled = True
                fraA2.Enabled = True
                fraA3.Enabled = True
                fraA4.Enabled = True
                fraA5.Enabled = True
                fraA6.Enabled = True
                fraA7.Enabled = True

                optHirakana.Enabled = True
                optKatakana.Enabled = True
                optBoth.Enabled = True
                optUpper.Enabled = True
                optLower.Enabled = True
                optHepburn.Enabled = True
                optKunrei.Enabled = True
                optWoO.Enabled = True
                optWoWo.Enabled = True
                optBoin.Enabled = True
                optH.Enabled = True
                optMinus.Enabled = True
                optNeg.Enabled = True
                optN.Enabled = True
                optM.Enabled = True
                chkQuote.Enabled = True
                chkPeriod.Enabled = True

                fraB1.Enabled = False
                fraB2.Enabled = False
                fraB3.Enabled = False
                fraB4.Enabled = False
                fraB5.Enabled = False
                fraB6.Enabled = False

                optToHirakana.Enabled = False
                optToKatakana.Enabled = False
                optWi1.Enabled = False
                optWi2.Enabled = False
                optWi3.Enabled = False
                optWe1.Enabled = False
                optWe2.Enabled = False
                optWe3.Enabled = False
                optWo1.Enabled = False
                optWo2.Enabled = False
                optWo3.Enabled = False
                optTiTu_K.Enabled = False
                optTiTu_H.Enabled = False
                chkQuoteR.Enabled = False
                chkPeriodR.Enabled = False
                chkHyphen.Enabled = False
            End If
        End If
    End Sub


    Private Sub optWo1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optWo1.CheckedChanged

    End Sub

    Private Sub frmRomaji_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If moveRomaji = 0 Then
            ' The form's left edge goes half of mainWidth to the left of the main form's right
            ' edge, and its top lines up with the main form's top. For example, with Right = 800
            ' and mainWidth = 601, the sum is 800 − 300.5 = 499.5, and CInt rounds half to even,
            ' giving 500.
            Me.Location = New Point(CInt(My.Forms.main_Renamed.Right - mainWidth / 2), My.Forms.main_Renamed.Top)
            ' Setting the flag makes every later Load skip this placement.
            moveRomaji = 1
        End If

    End Sub
End Class

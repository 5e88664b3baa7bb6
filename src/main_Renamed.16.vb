' Keeps the Enabled state of controls on many option dialogs in line with the choices currently
' made on them. It reads check boxes, radio buttons, text fields and the shared SelectHistory
' value, and it writes only Enabled properties, so the user's choices are never changed. Each
' dialog is handled by its own block in one method. The blocks do not depend on one another,
' except that frmJoinLine is visited twice and frmMultiReplace is disabled and then re-enabled
' within the same call.
Partial Friend Class main_Renamed
    Inherits Form

    ''' <summary>
    ''' Recomputes every dependent Enabled flag from the present state, not from the last change, so
    ''' calling it after any single edit, or several times in a row, gives the same result. Several
    ''' groups are disabled first and then selectively re-enabled, so a control whose governing
    ''' option is now off ends disabled even if an earlier call had enabled it.
    ''' </summary>
    Public Sub EnableButton()
        With frmJoinLine
            ' Only Checked turns the dependent options on. Unchecked and Indeterminate both take
            ' the Else branch.
            If .chkDanraku.CheckState = CheckState.Checked Then
                .chkBlanc.Enabled = True
                .chkBlancHan.Enabled = True
                .chkBlancTab.Enabled = True
                .chkOtherChrs.Enabled = True
                ' txtOtherChrs needs both chkDanraku and chkOtherChrs checked. With chkDanraku
                ' off, the Else branch disables it whatever chkOtherChrs holds.
                If .chkOtherChrs.CheckState = CheckState.Checked Then
                    .txtOtherChrs.Enabled = True
                Else
                    .txtOtherChrs.Enabled = False
                End If
            Else
                ' With chkDanraku off, the four check boxes and txtOtherChrs are all disabled,
                ' regardless of their own states.
                .chkBlanc.Enabled = False
                .chkBlancHan.Enabled = False
                .chkBlancTab.Enabled = False
                .chkOtherChrs.Enabled = False
                .txtOtherChrs.Enabled = False
            End If
        End With

        ' Val reads the leading number of the text and yields 0 when the text does not start with
        ' one, so an empty or non-numeric column disables the group. For example, "80" and "12abc"
        ' (read as 12) enable it. "0" and "abc" fall below 1 and "10000" is above 9999, so those
        ' disable it.
        If Val(frmSplitLine.txtColumn.Text) < 1 Or Val(frmSplitLine.txtColumn.Text) > 9999 Then
            With frmSplitLine
                .chkDelTopSpace.Enabled = False
                .chkGyoutou.Enabled = False
                .chkGyoumatsu.Enabled = False
                .txtGyoutouChrs.Enabled = False
                .optGyoutou1.Enabled = False
                .optGyoutou2.Enabled = False
                .txtGyoumatsuChrs.Enabled = False
                .fraGyoutou.Enabled = False
            End With
        Else
            ' All eight controls are enabled first, and the ones tied to an unchecked box are then
            ' switched back off. As a result, txtGyoutouChrs, optGyoutou1, optGyoutou2 and
            ' fraGyoutou follow chkGyoutou, and txtGyoumatsuChrs follows chkGyoumatsu.
            With frmSplitLine
                .chkDelTopSpace.Enabled = True
                .chkGyoutou.Enabled = True
                .chkGyoumatsu.Enabled = True
                .txtGyoutouChrs.Enabled = True
                .optGyoutou1.Enabled = True
                .optGyoutou2.Enabled = True
                .txtGyoumatsuChrs.Enabled = True
                .fraGyoutou.Enabled = True
                ' This compares against Unchecked, so an Indeterminate chkGyoutou or chkGyoumatsu
                ' leaves its controls enabled. The chkDanraku test above does the opposite and
                ' treats Indeterminate as off.
                If frmSplitLine.chkGyoutou.CheckState = CheckState.Unchecked Then
                    .txtGyoutouChrs.Enabled = False
                    .optGyoutou1.Enabled = False
                    .optGyoutou2.Enabled = False
                    .fraGyoutou.Enabled = False
                End If
                If frmSplitLine.chkGyoumatsu.CheckState = CheckState.Unchecked Then .txtGyoumatsuChrs.Enabled = False
            End With
        End If

        With frmSort
            ' The three string sort sub-modes and their frame are usable only while
            ' optSortModeString is selected.
            If .optSortModeString.Checked Then
                .optSortModeStringJIS.Enabled = True
                .optSortModeString0.Enabled = True
                .optSortModeString1.Enabled = True
                .fraSetSrtingMode.Enabled = True
            Else
                .optSortModeStringJIS.Enabled = False
                .optSortModeString0.Enabled = False
                .optSortModeString1.Enabled = False
                .fraSetSrtingMode.Enabled = False
            End If
        End With

        ' Sets chkBlanc and chkOtherChrs from chkDanraku again, to the same values the first
        ' frmJoinLine block gave them. chkBlancHan, chkBlancTab and txtOtherChrs are not written
        ' here.
        With frmJoinLine
            If .chkDanraku.CheckState = CheckState.Checked Then
                .chkBlanc.Enabled = True
                .chkOtherChrs.Enabled = True
            Else
                .chkBlanc.Enabled = False
                .chkOtherChrs.Enabled = False
            End If
        End With

        ' An empty txtSelect disables every selection option and all four frames. This branch does
        ' not write the two frmMergeLine history options, so they keep whatever state they had
        ' before.
        If frmSelectLine.txtSelect.Text = "" Then
            With frmSelectLine
                .optSelectLineRemain.Enabled = False
                .optSelectLineRemove.Enabled = False
                .optDelete.Enabled = False
                .optNulLine.Enabled = False
                .optNormal.Enabled = False
                .optAND.Enabled = False
                .optOR.Enabled = False
                .fra1.Enabled = False
                .fra2.Enabled = False
                .fra3.Enabled = False
                .fra4.Enabled = False
                .optAny.Enabled = False
                .optHead.Enabled = False
                .optTail.Enabled = False
            End With
        Else
            ' Any text in txtSelect enables the remain/remove, delete, blank-line, match-position
            ' options and the frames. Only the AND/OR pair and the frmMergeLine options also
            ' depend on SelectHistory.
            With frmSelectLine
                .optSelectLineRemain.Enabled = True
                .optSelectLineRemove.Enabled = True
                .optDelete.Enabled = True
                .optNulLine.Enabled = True
                .optNormal.Enabled = True
                .optAny.Enabled = True
                .optHead.Enabled = True
                .optTail.Enabled = True
                ' optAND, optOR and the two frmMergeLine history options are enabled only when
                ' SelectHistory holds text, so they stay off until something has been stored in
                ' it.
                If SelectHistory <> "" Then
                    .optAND.Enabled = True
                    .optOR.Enabled = True
                    frmMergeLine.optMergeLineSelectHistory.Enabled = True
                    frmMergeLine.optMergeLineSelectHistoryX.Enabled = True
                Else
                    .optAND.Enabled = False
                    .optOR.Enabled = False
                    frmMergeLine.optMergeLineSelectHistory.Enabled = False
                    frmMergeLine.optMergeLineSelectHistoryX.Enabled = False
                End If
                .fra1.Enabled = True
                .fra2.Enabled = True
                .fra3.Enabled = True
                .fra4.Enabled = True
            End With
        End If

        ' The two groups are exclusive. When optToRomaji is not selected, the A frames and their
        ' options are disabled and the B frames and their options are enabled. Selecting
        ' optToRomaji swaps every one of these flags.
        If frmRomaji.optToRomaji.Checked = False Then
            With frmRomaji
                .fraA1.Enabled = False
                .fraA2.Enabled = False
                .fraA3.Enabled = False
                .fraA4.Enabled = False
                .fraA5.Enabled = False
                .fraA6.Enabled = False
                .fraA7.Enabled = False
                .optHirakana.Enabled = False
                .optKatakana.Enabled = False
                .optBoth.Enabled = False
                .optUpper.Enabled = False
                .optLower.Enabled = False
                .optHepburn.Enabled = False
                .optKunrei.Enabled = False
                .optWoO.Enabled = False
                .optWoWo.Enabled = False
                .optBoin.Enabled = False
                .optH.Enabled = False
                .optMinus.Enabled = False
                .optNeg.Enabled = False
                .optN.Enabled = False
                .optM.Enabled = False
                .chkQuote.Enabled = False
                .chkPeriod.Enabled = False
                .fraB1.Enabled = True
                .fraB2.Enabled = True
                .fraB3.Enabled = True
                .fraB4.Enabled = True
                .fraB5.Enabled = True
                .fraB6.Enabled = True
                .optToHirakana.Enabled = True
                .optToKatakana.Enabled = True
                .optWi1.Enabled = True
                .optWi2.Enabled = True
                .optWi3.Enabled = True
                .optWe1.Enabled = True
                .optWe2.Enabled = True
                .optWe3.Enabled = True
                .optWo1.Enabled = True
                .optWo2.Enabled = True
                .optWo3.Enabled = True
                .optTiTu_K.Enabled = True
                .optTiTu_H.Enabled = True
                .chkQuoteR.Enabled = True
                .chkPeriodR.Enabled = True
                .chkHyphen.Enabled = True
            End With
        Else
            ' Every control set in the other branch is set here with the opposite value, so no
            ' control in either group keeps a stale state after the call.
            With frmRomaji
                .fraA1.Enabled = True
                .fraA2.Enabled = True
                .fraA3.Enabled = True
                .fraA4.Enabled = True
                .fraA5.Enabled = True
                .fraA6.Enabled = True
                .fraA7.Enabled = True
                .optHirakana.Enabled = True
                .optKatakana.Enabled = True
                .optBoth.Enabled = True
                .optUpper.Enabled = True
                .optLower.Enabled = True
                .optHepburn.Enabled = True
                .optKunrei.Enabled = True
                .optWoO.Enabled = True
                .optWoWo.Enabled = True
                .optBoin.Enabled = True
                .optH.Enabled = True
                .optMinus.Enabled = True
                .optNeg.Enabled = True
                .optN.Enabled = True
                .optM.Enabled = True
                .chkQuote.Enabled = True
                .chkPeriod.Enabled = True
                .fraB1.Enabled = False
                .fraB2.Enabled = False
                .fraB3.Enabled = False
                .fraB4.Enabled = False
                .fraB5.Enabled = False
                .fraB6.Enabled = False
                .optToHirakana.Enabled = False
                .optToKatakana.Enabled = False
                .optWi1.Enabled = False
                .optWi2.Enabled = False
                .optWi3.Enabled = False
                .optWe1.Enabled = False
                .optWe2.Enabled = False
                .optWe3.Enabled = False
                .optWo1.Enabled = False
                .optWo2.Enabled = False
                .optWo3.Enabled = False
                .optTiTu_K.Enabled = False
                .optTiTu_H.Enabled = False
                .chkQuoteR.Enabled = False
                .chkPeriodR.Enabled = False
                .chkHyphen.Enabled = False
            End With
        End If

        ' The optHankaku and optZenkaku tests are separate If statements, not an If/Else. When
        ' neither is checked, no control on frmZenkakuHankaku changes. When both report checked,
        ' the optZenkaku block runs second and its settings stand.
        If frmZenkakuHankaku.optHankaku.Checked = True Then
            With frmZenkakuHankaku
                .chkZenkakuNumber.Enabled = False
                .chkZenkakuAlpha.Enabled = False
                .chkZenkakuSpace.Enabled = False
                .chkZenkakuKana.Enabled = False
                .chkZenkakuHirakana.Enabled = False
                .chkZenkakuKigou.Enabled = False
                .txtZenkakuKigou.Enabled = False
                .fraZH.Enabled = False

                .chkHankakuNumber.Enabled = True
                .chkHankakuAlpha.Enabled = True
                .chkHankakuSpace.Enabled = True
                .chkHankakuKana.Enabled = True
                ' optToKatakana, optToHirakana and chkChouon need chkHankakuKana to be Checked.
                ' This is a second level of gating under optHankaku.
                If .chkHankakuKana.CheckState = CheckState.Checked Then
                    .optToKatakana.Enabled = True
                    .optToHirakana.Enabled = True
                    .chkChouon.Enabled = True
                Else
                    .optToKatakana.Enabled = False
                    .optToHirakana.Enabled = False
                    .chkChouon.Enabled = False
                End If
                .chkHankakuKigou.Enabled = True
                ' txtHankakuKigou is editable only while chkHankakuKigou is Checked.
                If .chkHankakuKigou.CheckState = CheckState.Checked Then
                    .txtHankakuKigou.Enabled = True
                Else
                    .txtHankakuKigou.Enabled = False
                End If
                .fraHZ.Enabled = True
            End With
        End If
        ' Mirrors the block above: it enables the Zenkaku side and disables the whole Hankaku
        ' side.
        If frmZenkakuHankaku.optZenkaku.Checked = True Then
            With frmZenkakuHankaku
                .chkZenkakuNumber.Enabled = True
                .chkZenkakuAlpha.Enabled = True
                .chkZenkakuSpace.Enabled = True
                .chkZenkakuKana.Enabled = True
                .chkZenkakuHirakana.Enabled = True
                .chkZenkakuKigou.Enabled = True
                ' txtZenkakuKigou follows chkZenkakuKigou, with Indeterminate counting as off.
                If .chkZenkakuKigou.CheckState = CheckState.Checked Then
                    .txtZenkakuKigou.Enabled = True
                Else
                    .txtZenkakuKigou.Enabled = False
                End If
                .fraZH.Enabled = True

                ' The entire Hankaku side, including the nested kana options and txtHankakuKigou,
                ' is disabled without looking at its own check boxes.
                .chkHankakuNumber.Enabled = False
                .chkHankakuAlpha.Enabled = False
                .chkHankakuSpace.Enabled = False
                .chkHankakuKana.Enabled = False
                .optToKatakana.Enabled = False
                .optToHirakana.Enabled = False
                .chkChouon.Enabled = False
                .chkHankakuKigou.Enabled = False
                .txtHankakuKigou.Enabled = False
                .fraHZ.Enabled = False
            End With
        End If
        ' txtSpaceChrs follows chkZenHanSpace, with Indeterminate counting as off.
        If frmZenHanSpace.chkZenHanSpace.CheckState = CheckState.Checked Then
            frmZenHanSpace.txtSpaceChrs.Enabled = True
        Else
            frmZenHanSpace.txtSpaceChrs.Enabled = False
        End If

        ' This tests for Unchecked, so an Indeterminate chkUniqueDelimit enables the text box and
        ' its label, the reverse of the chkZenHanSpace test just above.
        If frmUniqueDelimit.chkUniqueDelimit.CheckState = CheckState.Unchecked Then
            frmUniqueDelimit.txtUniqueDelimitString.Enabled = False
            frmUniqueDelimit.lblUniqueDelimitString.Enabled = False
        Else
            frmUniqueDelimit.txtUniqueDelimitString.Enabled = True
            frmUniqueDelimit.lblUniqueDelimitString.Enabled = True
        End If

        ' All five replacement rows and the frmMultiReplace controls are disabled first. The If
        ' blocks below then re-enable each row whose optReplaceStringN is checked. For example,
        ' with only optReplaceString3 checked, rows 1, 2, 4 and 5 end disabled and row 3 ends
        ' enabled.
        frmReplaceString.txtReplaceStringX1.Enabled = False
        frmReplaceString.txtReplaceStringY1.Enabled = False
        frmReplaceString.chkReplaceMetacharacter1.Enabled = False
        frmReplaceString.lblReplaceStringX1.Enabled = False
        frmReplaceString.lblReplaceStringY1.Enabled = False
        frmReplaceString.txtReplaceStringX2.Enabled = False
        frmReplaceString.txtReplaceStringY2.Enabled = False
        frmReplaceString.chkReplaceMetacharacter2.Enabled = False
        frmReplaceString.lblReplaceStringX2.Enabled = False
        frmReplaceString.lblReplaceStringY2.Enabled = False
        frmReplaceString.txtReplaceStringX3.Enabled = False
        frmReplaceString.txtReplaceStringY3.Enabled = False
        frmReplaceString.chkReplaceMetacharacter3.Enabled = False
        frmReplaceString.lblReplaceStringX3.Enabled = False
        frmReplaceString.lblReplaceStringY3.Enabled = False
        frmReplaceString.txtReplaceStringX4.Enabled = False
        frmReplaceString.txtReplaceStringY4.Enabled = False
        frmReplaceString.chkReplaceMetacharacter4.Enabled = False
        frmReplaceString.lblReplaceStringX4.Enabled = False
        frmReplaceString.lblReplaceStringY4.Enabled = False
        frmReplaceString.txtReplaceStringX5.Enabled = False
        frmReplaceString.txtReplaceStringY5.Enabled = False
        frmReplaceString.chkReplaceMetacharacter5.Enabled = False
        frmReplaceString.lblReplaceStringX5.Enabled = False
        frmReplaceString.lblReplaceStringY5.Enabled = False
        ' These six frmMultiReplace controls do not stay disabled. The block near the end of the
        ' method sets all of them back to True unconditionally, so they are enabled after every
        ' call.
        frmMultiReplace.txtReplaceList.Enabled = False
        frmMultiReplace.txtReplaceSeparator.Enabled = False
        frmMultiReplace.chkReplaceMetacharacterMulti.Enabled = False
        frmMultiReplace.lblReplaceSeparator.Enabled = False
        frmMultiReplace.cmdDispList.Enabled = False
        frmMultiReplace.cmdClearList.Enabled = False

        ' Each row is tested independently. A row whose option reports checked gets its text
        ' fields, labels and metacharacter box back, and the rows are not checked against each
        ' other.
        If frmReplaceString.optReplaceString1.Checked Then
            frmReplaceString.txtReplaceStringX1.Enabled = True
            frmReplaceString.txtReplaceStringY1.Enabled = True
            frmReplaceString.chkReplaceMetacharacter1.Enabled = True
            frmReplaceString.lblReplaceStringX1.Enabled = True
            frmReplaceString.lblReplaceStringY1.Enabled = True
        End If
        If frmReplaceString.optReplaceString2.Checked Then
            frmReplaceString.txtReplaceStringX2.Enabled = True
            frmReplaceString.txtReplaceStringY2.Enabled = True
            frmReplaceString.chkReplaceMetacharacter2.Enabled = True
            frmReplaceString.lblReplaceStringX2.Enabled = True
            frmReplaceString.lblReplaceStringY2.Enabled = True
        End If
        If frmReplaceString.optReplaceString3.Checked Then
            frmReplaceString.txtReplaceStringX3.Enabled = True
            frmReplaceString.txtReplaceStringY3.Enabled = True
            frmReplaceString.chkReplaceMetacharacter3.Enabled = True
            frmReplaceString.lblReplaceStringX3.Enabled = True
            frmReplaceString.lblReplaceStringY3.Enabled = True
        End If
        If frmReplaceString.optReplaceString4.Checked Then
            frmReplaceString.txtReplaceStringX4.Enabled = True
            frmReplaceString.txtReplaceStringY4.Enabled = True
            frmReplaceString.chkReplaceMetacharacter4.Enabled = True
            frmReplaceString.lblReplaceStringX4.Enabled = True
            frmReplaceString.lblReplaceStringY4.Enabled = True
        End If
        If frmReplaceString.optReplaceString5.Checked Then
            frmReplaceString.txtReplaceStringX5.Enabled = True
            frmReplaceString.txtReplaceStringY5.Enabled = True
            frmReplaceString.chkReplaceMetacharacter5.Enabled = True
            frmReplaceString.lblReplaceStringX5.Enabled = True
            frmReplaceString.lblReplaceStringY5.Enabled = True
        End If

        ' The five insertion rows follow the same pattern. The text field, top/bottom choice,
        ' label and metacharacter box of row N become usable only while optInsStringN is checked.
        frmInsString.txtInsString1.Enabled = False
        frmInsString.optInsTop1.Enabled = False
        frmInsString.optInsBottom1.Enabled = False
        frmInsString.lblInsString1.Enabled = False
        frmInsString.chkInsMetacharacter1.Enabled = False
        frmInsString.txtInsString2.Enabled = False
        frmInsString.optInsTop2.Enabled = False
        frmInsString.optInsBottom2.Enabled = False
        frmInsString.lblInsString2.Enabled = False
        frmInsString.chkInsMetacharacter2.Enabled = False
        frmInsString.txtInsString3.Enabled = False
        frmInsString.optInsTop3.Enabled = False
        frmInsString.optInsBottom3.Enabled = False
        frmInsString.lblInsString3.Enabled = False
        frmInsString.chkInsMetacharacter3.Enabled = False
        frmInsString.txtInsString4.Enabled = False
        frmInsString.optInsTop4.Enabled = False
        frmInsString.optInsBottom4.Enabled = False
        frmInsString.lblInsString4.Enabled = False
        frmInsString.chkInsMetacharacter4.Enabled = False
        frmInsString.txtInsString5.Enabled = False
        frmInsString.optInsTop5.Enabled = False
        frmInsString.optInsBottom5.Enabled = False
        frmInsString.lblInsString5.Enabled = False
        frmInsString.chkInsMetacharacter5.Enabled = False

        ' As with the replacement rows, the five tests are independent, and a row is unlocked only
        ' by its own option.
        If frmInsString.optInsString1.Checked Then
            frmInsString.txtInsString1.Enabled = True
            frmInsString.optInsTop1.Enabled = True
            frmInsString.optInsBottom1.Enabled = True
            frmInsString.lblInsString1.Enabled = True
            frmInsString.chkInsMetacharacter1.Enabled = True
        End If
        If frmInsString.optInsString2.Checked Then
            frmInsString.txtInsString2.Enabled = True
            frmInsString.optInsTop2.Enabled = True
            frmInsString.optInsBottom2.Enabled = True
            frmInsString.lblInsString2.Enabled = True
            frmInsString.chkInsMetacharacter2.Enabled = True
        End If
        If frmInsString.optInsString3.Checked Then
            frmInsString.txtInsString3.Enabled = True
            frmInsString.optInsTop3.Enabled = True
            frmInsString.optInsBottom3.Enabled = True
            frmInsString.lblInsString3.Enabled = True
            frmInsString.chkInsMetacharacter3.Enabled = True
        End If
        If frmInsString.optInsString4.Checked Then
            frmInsString.txtInsString4.Enabled = True
            frmInsString.optInsTop4.Enabled = True
            frmInsString.optInsBottom4.Enabled = True
            frmInsString.lblInsString4.Enabled = True
            frmInsString.chkInsMetacharacter4.Enabled = True
        End If
        If frmInsString.optInsString5.Checked Then
            frmInsString.txtInsString5.Enabled = True
            frmInsString.optInsTop5.Enabled = True
            frmInsString.optInsBottom5.Enabled = True
            frmInsString.chkInsMetacharacter5.Enabled = True
            frmInsString.lblInsString5.Enabled = True
        End If

        ' Each deletion option unlocks only its own input, and the two numeric options also unlock
        ' their labels. If only optDelNum is checked, for instance, txtDelNumber and lblDelNumber
        ' end enabled, while txtDelStr1, txtDelStr2 and all the X fields end disabled.
        frmDelString.txtDelNumber.Enabled = False
        frmDelString.lblDelNumber.Enabled = False
        frmDelString.txtDelStr1.Enabled = False
        frmDelString.txtDelStr2.Enabled = False
        frmDelString.txtDelNumberX.Enabled = False
        frmDelString.lblDelNumberX.Enabled = False
        frmDelString.txtDelStr1X.Enabled = False
        frmDelString.txtDelStr2X.Enabled = False

        If frmDelString.optDelNum.Checked Then
            frmDelString.txtDelNumber.Enabled = True
            frmDelString.lblDelNumber.Enabled = True
        End If
        If frmDelString.optDelStr1.Checked Then frmDelString.txtDelStr1.Enabled = True
        If frmDelString.optDelStr2.Checked Then frmDelString.txtDelStr2.Enabled = True
        If frmDelString.optDelNumX.Checked Then
            frmDelString.txtDelNumberX.Enabled = True
            frmDelString.lblDelNumberX.Enabled = True
        End If
        If frmDelString.optDelStr1X.Checked Then frmDelString.txtDelStr1X.Enabled = True
        If frmDelString.optDelStr2X.Checked Then frmDelString.txtDelStr2X.Enabled = True

        ' The three text inputs on frmSelectChr and their metacharacter boxes start disabled.
        ' chkReplace, chkPre and chkPost each re-enable their own text field and metacharacter
        ' box, and chkReplace also re-enables lblReplace. Each test requires CheckState.Checked.
        frmSelectChr.lblReplace.Enabled = False
        frmSelectChr.txtReplace.Enabled = False
        frmSelectChr.txtPre.Enabled = False
        frmSelectChr.txtPost.Enabled = False
        frmSelectChr.chkReplaceMetacharacter.Enabled = False
        frmSelectChr.chkPreMetacharacter.Enabled = False
        frmSelectChr.chkPostMetacharacter.Enabled = False
        If frmSelectChr.chkReplace.CheckState = CheckState.Checked Then
            frmSelectChr.txtReplace.Enabled = True
            frmSelectChr.lblReplace.Enabled = True
            frmSelectChr.chkReplaceMetacharacter.Enabled = True
        End If
        If frmSelectChr.chkPre.CheckState = CheckState.Checked Then
            frmSelectChr.txtPre.Enabled = True
            frmSelectChr.chkPreMetacharacter.Enabled = True
        End If
        If frmSelectChr.chkPost.CheckState = CheckState.Checked Then
            frmSelectChr.txtPost.Enabled = True
            frmSelectChr.chkPostMetacharacter.Enabled = True
        End If

        ' optArabicKansuuji decides which side of frmKansuuji is active, and the other side is
        ' fully disabled. Within each side, a second choice gates extra check boxes: optKansuuji2
        ' for chkOkKamma and chkDifficult, and optArabic2 for chkIncludeArabic,
        ' chkIncludeDifficult and chkKamma.
        If frmKansuuji.optArabicKansuuji.Checked = True Then
            With frmKansuuji
                .optKansuuji1.Enabled = True
                .optKansuuji2.Enabled = True
                .optZenkaku.Enabled = True
                .optHankaku.Enabled = True
                .optBoth.Enabled = True
                .fraZenHan.Enabled = True
                .fraResult.Enabled = True
                ' chkOkKamma and chkDifficult need optKansuuji2 in addition to this side being
                ' active. When optKansuuji2 is not checked, they are disabled.
                If .optKansuuji2.Checked Then
                    .chkOkKamma.Enabled = True
                    .chkDifficult.Enabled = True
                Else
                    .chkOkKamma.Enabled = False
                    .chkDifficult.Enabled = False
                End If
                .optArabic1.Enabled = False
                .optArabic2.Enabled = False
                .chkIncludeArabic.Enabled = False
                .chkIncludeDifficult.Enabled = False
                .chkKamma.Enabled = False
                .optZenArabic.Enabled = False
                .optHanArabic.Enabled = False
                .fraMethod.Enabled = False
                .fraResultArabic.Enabled = False
            End With
        Else
            ' Any state other than optArabicKansuuji checked lands here, including neither option
            ' being selected, and activates the optArabic side.
            With frmKansuuji
                .optKansuuji1.Enabled = False
                .optKansuuji2.Enabled = False
                .optZenkaku.Enabled = False
                .optHankaku.Enabled = False
                .optBoth.Enabled = False
                .fraZenHan.Enabled = False
                .fraResult.Enabled = False
                .chkOkKamma.Enabled = False
                .chkDifficult.Enabled = False
                .optArabic1.Enabled = True
                .optArabic2.Enabled = True
                .optZenArabic.Enabled = True
                .optHanArabic.Enabled = True
                .fraMethod.Enabled = True
                .fraResultArabic.Enabled = True
                ' chkIncludeArabic, chkIncludeDifficult and chkKamma need optArabic2 in addition
                ' to this side being active. When optArabic2 is not checked, they are disabled.
                If .optArabic2.Checked Then
                    .chkIncludeArabic.Enabled = True
                    .chkIncludeDifficult.Enabled = True
                    .chkKamma.Enabled = True
                Else
                    .chkIncludeArabic.Enabled = False
                    .chkIncludeDifficult.Enabled = False
                    .chkKamma.Enabled = False
                End If
            End With
        End If

        ' This uses the Checked property, which for a WinForms CheckBox is True for both Checked
        ' and Indeterminate. An Indeterminate chkCheckRuby therefore enables optKakko1 and
        ' optKakko2, unlike the CheckState tests used elsewhere.
        If frmRuby.chkCheckRuby.Checked Then
            frmRuby.optKakko2.Enabled = True
            frmRuby.optKakko1.Enabled = True
        Else
            frmRuby.optKakko2.Enabled = False
            frmRuby.optKakko1.Enabled = False
        End If

        ' chkDelRubyBar is available only while chkDelRuby is on, under the same Checked rule.
        If frmRuby.chkDelRuby.Checked = True Then
            frmRuby.chkDelRubyBar.Enabled = True
        Else
            frmRuby.chkDelRubyBar.Enabled = False
        End If

        ' Undoes the disabling done before the replacement rows, so every frmMultiReplace control
        ' is enabled at the end of each call regardless of other settings.
        frmMultiReplace.txtReplaceList.Enabled = True
        frmMultiReplace.txtReplaceSeparator.Enabled = True
        frmMultiReplace.chkReplaceMetacharacterMulti.Enabled = True
        frmMultiReplace.lblReplaceSeparator.Enabled = True
        frmMultiReplace.cmdDispList.Enabled = True
        frmMultiReplace.cmdClearList.Enabled = True

        ' chkDelSelf and chkIreko need both txtKakkoA and txtKakkoB to hold text, and if either is
        ' empty both are disabled. VB's Or evaluates both sides, which here only reads two Text
        ' properties.
        If frmDelKakko.txtKakkoA.Text = "" Or frmDelKakko.txtKakkoB.Text = "" Then
            frmDelKakko.chkDelSelf.Enabled = False
            frmDelKakko.chkIreko.Enabled = False
        Else
            frmDelKakko.chkDelSelf.Enabled = True
            frmDelKakko.chkIreko.Enabled = True
        End If
    End Sub

End Class

' Restores the application to its default settings. It pushes a fixed default into each option
' control on many separate tool forms, then resets the main window's button colors and click
' tracking, and finally sizes and places the main window. The other forms are reached through
' their Visual Basic default instances, so each one is created on first access here without being
' shown. Every step runs once, top to bottom, with no branching.
Partial Friend Class main_Renamed
Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Only writes defaults and reads nothing back from the controls, so calling it again discards
    ''' the user's choices and gives the same state each time. Setting Text, Checked or CheckState
    ''' raises the controls' change events, so any handlers on those forms run during this method.
    ''' </summary>
    Public Sub initialize()
        ' CStr turns the integer into its decimal text, so the box holds the string "76"; later
        ' readers get text, not a number.
        frmSplitLine.txtColumn.Text = CStr(76)
        frmSplitLine.chkDelTopSpace.CheckState = System.Windows.Forms.CheckState.Checked
        frmSplitLine.chkGyoutou.CheckState = System.Windows.Forms.CheckState.Checked
        ' When AutoCheck is on, setting one radio button to True unchecks the others in its
        ' container, so the explicit False on the next line only repeats that. The same
        ' True-then-False pattern recurs for the option groups below.
        frmSplitLine.optGyoutou1.Checked = True
        frmSplitLine.optGyoutou2.Checked = False
        ' The default list holds full-width and half-width forms of punctuation and closing
        ' brackets side by side.
        frmSplitLine.txtGyoutouChrs.Text = "。、．，；：！？」』）〕］｝〉》】｡､.,;:!?｣)]}"
        frmSplitLine.chkGyoumatsu.CheckState = System.Windows.Forms.CheckState.Checked
        ' Counterpart list of opening brackets, again in full-width and half-width forms.
        frmSplitLine.txtGyoumatsuChrs.Text = "「『（〔［｛〈《【｢([{"

        ' On frmJoinLine the blank-related boxes are checked, both here and for chkBlancHan and
        ' chkBlancTab further down. The extra-character list holds a single opening bracket.
        frmJoinLine.chkBlanc.CheckState = System.Windows.Forms.CheckState.Checked
        frmJoinLine.chkOtherChrs.CheckState = System.Windows.Forms.CheckState.Checked
        frmJoinLine.txtOtherChrs.Text = "「"

        ' frmZenkakuHankaku starts with its categories checked in both directions, except
        ' chkZenkakuKana and, later, chkZenkakuHirakana.
        frmZenkakuHankaku.chkZenkakuNumber.CheckState = System.Windows.Forms.CheckState.Checked
        frmZenkakuHankaku.chkZenkakuAlpha.CheckState = System.Windows.Forms.CheckState.Checked
        frmZenkakuHankaku.chkZenkakuSpace.CheckState = System.Windows.Forms.CheckState.Checked
        frmZenkakuHankaku.chkZenkakuKana.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmZenkakuHankaku.chkZenkakuKigou.CheckState = System.Windows.Forms.CheckState.Checked
        ' Full-width symbol set. Compare txtHankakuKigou below, whose list holds ASCII symbols
        ' plus a few half-width punctuation marks.
        frmZenkakuHankaku.txtZenkakuKigou.Text = "，．：；？！－／（）［］｛｝＋＝＜＞＄％＃＆＊＠￥＾～｜"
        frmZenkakuHankaku.chkHankakuNumber.CheckState = System.Windows.Forms.CheckState.Checked
        frmZenkakuHankaku.chkHankakuAlpha.CheckState = System.Windows.Forms.CheckState.Checked
        frmZenkakuHankaku.chkHankakuSpace.CheckState = System.Windows.Forms.CheckState.Checked
        frmZenkakuHankaku.chkHankakuKana.CheckState = System.Windows.Forms.CheckState.Checked
        frmZenkakuHankaku.chkHankakuKigou.CheckState = System.Windows.Forms.CheckState.Checked
        frmZenkakuHankaku.txtHankakuKigou.Text = ",.:;?!-/()[]{}+=<>$%#&*@\^~|｢｣｡､･"

        ' On frmTAB, optTAB8 ends up selected. optTabSpace is set further down, and chkTopOnly is
        ' left unchecked near the end.
        frmTAB.OptTAB4.Checked = False
        frmTAB.optTAB8.Checked = True

        ' frmKansuuji defaults are split between this block and a second one further down, so a
        ' change to its defaults may need both.
        frmKansuuji.optKansuuji1.Checked = True
        frmKansuuji.optKansuuji2.Checked = False
        frmKansuuji.optZenkaku.Checked = False
        frmKansuuji.optHankaku.Checked = False
        frmKansuuji.optBoth.Checked = True

        ' In a Visual Basic string literal a doubled quote stands for one quote character, so the
        ' stored text contains a single " among the punctuation and brackets.
        frmZenHanSpace.txtSpaceChrs.Text = "。、，．！？「」（）""､｡!?｢｣,.()"
        frmZenHanSpace.chkZenHanSpace.CheckState = System.Windows.Forms.CheckState.Checked

        frmJoinLine.chkDanraku.CheckState = System.Windows.Forms.CheckState.Checked

        ' frmDelString has a plain group and an X-suffixed group. Only optDelNum starts selected,
        ' both number boxes start at "1", and all four string boxes start empty.
        frmDelString.optDelNum.Checked = True
        frmDelString.optDelStr1.Checked = False
        frmDelString.optDelStr2.Checked = False
        frmDelString.txtDelNumber.Text = "1"
        frmDelString.txtDelStr1.Text = ""
        frmDelString.txtDelStr2.Text = ""
        ' Setting an option to False never selects a sibling, so the X group can be left with no
        ' option selected.
        frmDelString.optDelNumX.Checked = False
        frmDelString.optDelStr1X.Checked = False
        frmDelString.optDelStr2X.Checked = False
        frmDelString.txtDelNumberX.Text = "1"
        frmDelString.txtDelStr1X.Text = ""
        frmDelString.txtDelStr2X.Text = ""
        frmDelString.optDelTop.Checked = True
        frmDelString.optDelBottom.Checked = False
        frmTAB.optTabSpace.Checked = True
        frmTAB.optSpaceTab.Checked = False
        ' The box receives the text "0" through CStr, not an empty string.
        frmDelNulLine.txtNulLineMax.Text = CStr(0)
        ' frmSelectLine starts with empty selection text. optSelectLineRemain and optDelete are
        ' selected here, and optAny is selected further down.
        frmSelectLine.txtSelect.Text = ""
        frmSelectLine.optSelectLineRemain.Checked = True
        frmSelectLine.optSelectLineRemove.Checked = False
        frmSelectLine.optDelete.Checked = True
        frmSelectLine.optNulLine.Checked = False

        ' The check box starts unchecked, but its delimiter box is still filled with a comma.
        frmUniqueDelimit.chkUniqueDelimit.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmUniqueDelimit.txtUniqueDelimitString.Text = ","

        ' Sort defaults select string mode, optSortDirectUp, and optSortModeString0 rather than
        ' String1 or the JIS variant.
        frmSort.optSortModeString.Checked = True
        frmSort.optSortModeNumber.Checked = False
        frmSort.optSortModeLength.Checked = False
        frmSort.optSortModeColumn.Checked = False
        frmSort.optSortDirectUp.Checked = True
        frmSort.optSortDirectDown.Checked = False
        frmSort.optSortModeString1.Checked = False
        frmSort.optSortModeString0.Checked = True
        frmSort.optSortModeStringJIS.Checked = False

        ' frmAddNumber starts at "1" with step "1", and txtNumberFormat holds the text "3".
        ' optFillSpace, optAddTop and optNarrow are the selected options.
        frmAddNumber.txtAddNumber.Text = "1"
        frmAddNumber.txtStepNumber.Text = "1"
        frmAddNumber.txtNumberFormat.Text = "3"
        frmAddNumber.optFillSpace.Checked = True
        frmAddNumber.optFillZero.Checked = False
        frmAddNumber.optAddTop.Checked = True
        frmAddNumber.optAddBottom.Checked = False
        frmAddNumber.optNarrow.Checked = True
        frmAddNumber.optWide.Checked = False

        ' frmDupLine, and frmDupString further down, both default their count box to "1".
        frmDupLine.txtDupNumber.Text = "1"

        frmUpperLower.optToUpper.Checked = True
        frmUpperLower.optToLower.Checked = False
        frmUpperLower.optBoth.Checked = False

        ' Only the tail-space box is checked, so only one of the three space options is active by
        ' default.
        frmDelSpace.chkHeadSpace.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmDelSpace.chkTailSpace.CheckState = System.Windows.Forms.CheckState.Checked
        frmDelSpace.chkMidSpace.CheckState = System.Windows.Forms.CheckState.Unchecked
        ' frmUpperLower's options are set in three separate places in this method, the last being
        ' optHeadUpper and optHeadLower near the end.
        frmKana.optHirakana.Checked = True
        frmKana.optKatakana.Checked = False
        frmKana.optBoth.Checked = False

        frmUpperLower.optHan.Checked = False
        frmUpperLower.optZen.Checked = False
        frmUpperLower.optZenHan.Checked = True
        frmZenkakuHankaku.optZenkaku.Checked = True
        frmZenkakuHankaku.optHankaku.Checked = False

        ' frmRomaji has a to-direction set first and an R-suffixed set after optToHirakana. All
        ' four of its check boxes here start unchecked.
        frmRomaji.optToRomaji.Checked = True
        frmRomaji.optFromRomaji.Checked = False
        frmRomaji.optHirakana.Checked = False
        frmRomaji.optKatakana.Checked = False
        frmRomaji.optBoth.Checked = True
        frmRomaji.optUpper.Checked = False
        frmRomaji.optLower.Checked = True
        frmRomaji.optHepburn.Checked = True
        frmRomaji.optKunrei.Checked = False
        frmRomaji.optWoO.Checked = True
        frmRomaji.optWoWo.Checked = False
        frmRomaji.optBoin.Checked = True
        frmRomaji.optH.Checked = False
        frmRomaji.optMinus.Checked = False
        frmRomaji.optN.Checked = True
        frmRomaji.optM.Checked = False
        frmRomaji.chkQuote.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmRomaji.chkPeriod.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmRomaji.optToHirakana.Checked = True
        frmRomaji.optToKatakana.Checked = False
        frmRomaji.optWi1.Checked = True
        frmRomaji.optWi2.Checked = False
        frmRomaji.optWi3.Checked = False
        frmRomaji.optWe1.Checked = True
        frmRomaji.optWe2.Checked = False
        frmRomaji.optWe3.Checked = False
        frmRomaji.optWo1.Checked = False
        frmRomaji.optWo2.Checked = False
        frmRomaji.optWo3.Checked = True
        frmRomaji.optTiTu_H.Checked = False
        frmRomaji.optTiTu_K.Checked = True
        frmRomaji.chkQuoteR.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmRomaji.chkPeriodR.CheckState = System.Windows.Forms.CheckState.Unchecked
        ' frmInsLine, frmDelLine, frmInsChr and frmDelChr share one pattern: count and step boxes
        ' at 1, with optStart0 chosen over optStart1. CStr(1) yields the same text "1" as the
        ' string literals used elsewhere.
        frmInsLine.txtInsertLine.Text = ""
        frmInsLine.chkMetaCheracter.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmInsLine.txtInsertNum.Text = CStr(1)
        frmInsLine.txtInsertStep.Text = CStr(1)
        frmInsLine.optStart0.Checked = True
        frmInsLine.optStart1.Checked = False

        ' frmInsString has five numbered slots. Only slot 1 is selected, every slot's text is
        ' empty, and every slot has optInsTop chosen. Their metacharacter boxes are cleared in a
        ' separate block below.
        frmInsString.optInsString1.Checked = True
        frmInsString.txtInsString1.Text = ""
        frmInsString.optInsTop1.Checked = True
        frmInsString.optInsBottom1.Checked = False
        frmInsString.optInsString2.Checked = False
        frmInsString.txtInsString2.Text = ""
        frmInsString.optInsTop2.Checked = True
        frmInsString.optInsBottom2.Checked = False
        frmInsString.optInsString3.Checked = False
        frmInsString.txtInsString3.Text = ""
        frmInsString.optInsTop3.Checked = True
        frmInsString.optInsBottom3.Checked = False
        frmInsString.optInsString4.Checked = False
        frmInsString.txtInsString4.Text = ""
        frmInsString.optInsTop4.Checked = True
        frmInsString.optInsBottom4.Checked = False
        frmInsString.optInsString5.Checked = False
        frmInsString.txtInsString5.Text = ""
        frmInsString.optInsTop5.Checked = True
        frmInsString.optInsBottom5.Checked = False

        ' frmReplaceString has the same five-slot layout: five pairs of X/Y text boxes, all empty,
        ' only the first slot selected, and every metacharacter box unchecked.
        frmReplaceString.optReplaceString1.Checked = True
        frmReplaceString.txtReplaceStringX1.Text = ""
        frmReplaceString.txtReplaceStringY1.Text = ""
        frmReplaceString.chkReplaceMetacharacter1.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmReplaceString.optReplaceString2.Checked = False
        frmReplaceString.txtReplaceStringX2.Text = ""
        frmReplaceString.txtReplaceStringY2.Text = ""
        frmReplaceString.chkReplaceMetacharacter2.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmReplaceString.optReplaceString3.Checked = False
        frmReplaceString.txtReplaceStringX3.Text = ""
        frmReplaceString.txtReplaceStringY3.Text = ""
        frmReplaceString.chkReplaceMetacharacter3.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmReplaceString.optReplaceString4.Checked = False
        frmReplaceString.txtReplaceStringX4.Text = ""
        frmReplaceString.txtReplaceStringY4.Text = ""
        frmReplaceString.chkReplaceMetacharacter4.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmReplaceString.optReplaceString5.Checked = False
        frmReplaceString.txtReplaceStringX5.Text = ""
        frmReplaceString.txtReplaceStringY5.Text = ""
        frmReplaceString.chkReplaceMetacharacter5.CheckState = System.Windows.Forms.CheckState.Unchecked

        ' Of the ten merge options, only optMergeLineBefore is set True; the other nine are
        ' explicitly False.
        frmMergeLine.optMergeLineTail.Checked = False
        frmMergeLine.optMergeLineHead.Checked = False
        frmMergeLine.optMergeLineBefore.Checked = True
        frmMergeLine.optMergeLineAfter.Checked = False
        frmMergeLine.optMergeLineOverWrite.Checked = False
        frmMergeLine.optMergeLineOverWriteX.Checked = False
        frmMergeLine.optMergeLineSelectHistory.Checked = False
        frmMergeLine.optMergeLineSelectHistoryX.Checked = False
        frmMergeLine.optMergeLinePre.Checked = False
        frmMergeLine.optMergeLinePost.Checked = False

        frmDelLine.txtDelNum.Text = "1"
        frmDelLine.txtDelStep.Text = "1"
        frmDelLine.optStart0.Checked = True
        frmDelLine.optStart1.Checked = False

        ' frmEqualLineLength starts with an empty fill-character box and optRight selected.
        ' frmIndent starts at "4" with both of its check boxes unchecked.
        frmEqualLineLength.txtAddChr.Text = ""
        frmEqualLineLength.optLeft.Checked = False
        frmEqualLineLength.optRight.Checked = True
        frmEqualLineLength.optCenter.Checked = False
        frmDupString.txtDupNumber.Text = "1"
        frmIndent.txtIndentNum.Text = "4"
        frmIndent.chkTAB.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmIndent.chkZenkaku.CheckState = System.Windows.Forms.CheckState.Unchecked

        ' Every character-category box on frmSelectChr starts unchecked, so no category is
        ' selected until the user picks one. chkReplace is the only box in this block left
        ' checked, while the replace, pre and post texts stay empty.
        frmSelectChr.chkHanAll.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkHanNumber.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkHanUpper.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkHanLower.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkHanKana.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkZenAll.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkZenNumber.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkZenUpper.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkZenLower.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkZenHirakana.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkZenKatakana.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkKanji1.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkKanji2.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkJouyou.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkJinmei.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkGreek.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkRussian.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkSchool1.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkSchool2.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkSchool3.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkSchool4.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkSchool5.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkSchool6.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkSpecial.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkOthers.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.txtOthers.Text = ""
        frmSelectChr.optPositive.Checked = True
        frmSelectChr.optNegative.Checked = False
        frmSelectChr.chkReplace.CheckState = System.Windows.Forms.CheckState.Checked
        frmSelectChr.txtReplace.Text = ""
        frmSelectChr.chkPre.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.txtPre.Text = ""
        frmSelectChr.chkPost.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.txtPost.Text = ""
        frmSelectChr.chkSpaceHan.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkSpaceZen.CheckState = System.Windows.Forms.CheckState.Unchecked

        frmQKanji.optToNew.Checked = True
        frmQKanji.optToOld.Checked = False

        frmInsChr.txtInsString.Text = ""
        frmInsChr.txtInsStep.Text = "1"
        frmInsChr.optStart0.Checked = True
        frmInsChr.optStart1.Checked = False

        frmDelChr.txtDelNum.Text = "1"
        frmDelChr.txtDelStep.Text = "1"
        frmDelChr.optStart0.Checked = True
        frmDelChr.optStart1.Checked = False

        frmInsString.chkInsMetacharacter1.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmInsString.chkInsMetacharacter2.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmInsString.chkInsMetacharacter3.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmInsString.chkInsMetacharacter4.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmInsString.chkInsMetacharacter5.CheckState = System.Windows.Forms.CheckState.Unchecked

        ' Second frmKansuuji block. optArabicKansuuji, optArabic2 and optZenArabic are selected,
        ' and chkOkKamma is the only check box here left checked.
        frmKansuuji.optArabicKansuuji.Checked = True
        frmKansuuji.optKansuujiArabic.Checked = False
        frmKansuuji.chkOkKamma.CheckState = System.Windows.Forms.CheckState.Checked
        frmKansuuji.chkDifficult.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmKansuuji.optArabic1.Checked = False
        frmKansuuji.optArabic2.Checked = True
        frmKansuuji.chkIncludeArabic.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmKansuuji.chkIncludeDifficult.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmKansuuji.chkKamma.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmKansuuji.optZenArabic.Checked = True
        frmKansuuji.optHanArabic.Checked = False

        ' The multi-replace list starts empty, with "/" as its separator text.
        frmMultiReplace.txtReplaceList.Text = ""
        frmMultiReplace.txtReplaceSeparator.Text = "/"
        frmMultiReplace.chkReplaceMetacharacterMulti.CheckState = System.Windows.Forms.CheckState.Unchecked

        ' These metacharacter boxes belong to frmSelectChr and frmInsChr but are set here, apart
        ' from those forms' main blocks.
        frmSelectChr.chkReplaceMetacharacter.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkPreMetacharacter.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmSelectChr.chkPostMetacharacter.CheckState = System.Windows.Forms.CheckState.Unchecked

        frmInsChr.chkMetacharacter.CheckState = System.Windows.Forms.CheckState.Unchecked

        frmTAB.chkTopOnly.CheckState = System.Windows.Forms.CheckState.Unchecked

        frmSelectLine.optAny.Checked = True
        frmSelectLine.optHead.Checked = False
        frmSelectLine.optTail.Checked = False

        ' More frmZenkakuHankaku defaults: optToKatakana is chosen and chkChouon is checked.
        frmZenkakuHankaku.chkZenkakuHirakana.CheckState = System.Windows.Forms.CheckState.Unchecked
        frmZenkakuHankaku.optToKatakana.Checked = True
        frmZenkakuHankaku.optToHirakana.Checked = False
        frmZenkakuHankaku.chkChouon.CheckState = System.Windows.Forms.CheckState.Checked

        frmJoinLine.chkBlancHan.CheckState = System.Windows.Forms.CheckState.Checked
        frmJoinLine.chkBlancTab.CheckState = System.Windows.Forms.CheckState.Checked

        ' frmRuby uses the Checked property rather than CheckState; for a CheckBox, Checked =
        ' False leaves CheckState at Unchecked. Only optKakko2 is True in this block.
        frmRuby.chkChangeRuby.Checked = False
        frmRuby.chkCheckRuby.Checked = False
        frmRuby.optKakko2.Checked = True
        frmRuby.optKakko1.Checked = False
        frmRuby.chkDelRuby.Checked = False
        frmRuby.chkDelRubyBar.Checked = False
        frmRuby.chkDelSpace.Checked = False
        frmRuby.chkJoinRuby.Checked = False
        frmRuby.chkDelBar.Checked = False

        ' frmDelKakko starts with both text boxes empty and only chkIreko checked.
        frmDelKakko.txtKakkoA.Text = ""
        frmDelKakko.txtKakkoB.Text = ""
        frmDelKakko.chkMetacharacter.Checked = False
        frmDelKakko.chkDelSelf.Checked = False
        frmDelKakko.chkIreko.Checked = True

        ' frmWakukakoi starts with optThin selected and all eight border text boxes filled with
        ' "*".
        frmWakukakoi.optThin.Checked = True
        frmWakukakoi.optThick.Checked = False
        frmWakukakoi.optCustom.Checked = False
        frmWakukakoi.chkNoTop.Checked = False
        frmWakukakoi.chkNoBottom.Checked = False
        frmWakukakoi.txtTL.Text = "*"
        frmWakukakoi.txtTP.Text = "*"
        frmWakukakoi.txtTR.Text = "*"
        frmWakukakoi.txtLT.Text = "*"
        frmWakukakoi.txtRT.Text = "*"
        frmWakukakoi.txtBL.Text = "*"
        frmWakukakoi.txtBM.Text = "*"
        frmWakukakoi.txtBR.Text = "*"

        ' Both options are set False, which never selects a sibling, so the frmUpperLower
        ' selection made earlier is kept.
        frmUpperLower.optHeadUpper.Checked = False
        frmUpperLower.optHeadLower.Checked = False

        ' Current colors are copied from the fields ending in 0, which this method only reads, so
        ' those defaults survive for the next reset. These copies must come before the calls below
        ' so that any of those calls that read the color fields see the restored values.
        oldButtonColor_R = oldButtonColor_R0
        oldButtonColor_G = oldButtonColor_G0
        oldButtonColor_B = oldButtonColor_B0

        newButtonColor_R = newButtonColor_R0
        newButtonColor_G = newButtonColor_G0
        newButtonColor_B = newButtonColor_B0

        ' The click array is cleared and the colors reset before setOldButtonColor and
        ' setNewButtonColor run.
        clearButtonClickArray()
        resetButtonColor()
        setOldButtonColor()
        setNewButtonColor()

        ' lastButton goes back to 0 together with the cleared click array.
        lastButton = 0

        ' Default geometry is 530 by 460 at position 0,0. It is stored in the me* fields as well
        ' as applied to the window, so the fields and the form agree after a reset.
        meWidth = 530
        meHeight = 460
        meTop = 0
        meLeft = 0

        ' For a top-level form, Top and Left are screen coordinates, so 0,0 places the window at
        ' the top-left corner of the primary screen.
        Me.Width = meWidth
        Me.Height = meHeight
        Me.Top = meTop
        Me.Left = meLeft

        ' Cleared last, after every control, color and geometry change, so event handlers raised
        ' by those assignments still see the earlier value of notStartRead.
        notStartRead = False
    End Sub

End Class

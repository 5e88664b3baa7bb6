' Writes the current settings of the program's option dialogs, plus two button colours, a 38-entry
' newButtonClick array and this form's size and position, to the path held in optionFile as plain
' text with one value per line. A fixed header line comes first, then the controls' Text,
' CheckState or Checked values in a fixed sequence. No line carries a label, so a value is
' identified only by its position, and any code that reads the file must walk exactly the same
' sequence. Two multi-line text boxes are flattened so that each takes one line. The file number
' is obtained, opened, written and closed within this one call, so nothing but the file itself
' outlives it.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Reads each control through the form references as they stand, so it records whatever those
	''' controls hold at the moment of the call.
	''' </summary>
	Sub SaveOption()
		'オプションの保存（ver3.30より変更
		'を初期化してからオープン
		Dim blnNullLineX As Boolean
		' FreeFile hands out a file number not currently in use, so this routine does not collide
		' with another file opened through the same Visual Basic file functions.
		Dim fileNumber As Short = FreeFile
		Dim i As Integer
		Dim stringBuffer As String
		' Output mode creates the file if it is absent and truncates it if it exists, so the
		' previous settings are gone as soon as this line runs; the new contents exist only as far
		' as the writes below get.
		FileOpen(fileNumber, optionFile, OpenMode.Output)
		'ヘッダー：このオプションの構造になっていないとき他人の入れたオプション内容になっている時、警告を出す
		PrintLine(fileNumber, "~~~~~ for CLIPFAN Ver3.30 ~~~~~")
		' From here each PrintLine adds exactly one line, the value's text followed by a line
		' break. Only txtOthers and txtReplaceList below are stripped of line breaks first; the
		' other text boxes are written as their Text stands.
		PrintLine(fileNumber, frmSplitLine.txtColumn.Text)
		' CheckState is the three-state value of a check box (Unchecked, Checked, Indeterminate),
		' unlike the Boolean Checked written for option buttons, so the two kinds of line differ
		' in form.
		PrintLine(fileNumber, frmSplitLine.chkDelTopSpace.CheckState)
		PrintLine(fileNumber, frmSplitLine.chkGyoutou.CheckState)
		' Option buttons of one group are written one line each rather than as a single index, so
		' this pair gives two Boolean lines.
		PrintLine(fileNumber, frmSplitLine.optGyoutou1.Checked)
		PrintLine(fileNumber, frmSplitLine.optGyoutou2.Checked)
		PrintLine(fileNumber, frmSplitLine.txtGyoutouChrs.Text)
		PrintLine(fileNumber, frmSplitLine.chkGyoumatsu.CheckState)
		PrintLine(fileNumber, frmSplitLine.txtGyoumatsuChrs.Text)
		' Only part of frmJoinLine is written here; its chkDanraku, chkBlancHan and chkBlancTab
		' values appear later in the sequence.
		PrintLine(fileNumber, frmJoinLine.chkBlanc.CheckState)
		PrintLine(fileNumber, frmJoinLine.chkOtherChrs.CheckState)
		PrintLine(fileNumber, frmJoinLine.txtOtherChrs.Text)
		' The frmZenkakuHankaku block is two parallel runs of five check boxes followed by a text
		' box, twelve lines in all: first the Zenkaku controls, then the Hankaku controls.
		PrintLine(fileNumber, frmZenkakuHankaku.chkZenkakuNumber.CheckState)
		PrintLine(fileNumber, frmZenkakuHankaku.chkZenkakuAlpha.CheckState)
		PrintLine(fileNumber, frmZenkakuHankaku.chkZenkakuSpace.CheckState)
		PrintLine(fileNumber, frmZenkakuHankaku.chkZenkakuKana.CheckState)
		PrintLine(fileNumber, frmZenkakuHankaku.chkZenkakuKigou.CheckState)
		PrintLine(fileNumber, frmZenkakuHankaku.txtZenkakuKigou.Text)
		PrintLine(fileNumber, frmZenkakuHankaku.chkHankakuNumber.CheckState)
		PrintLine(fileNumber, frmZenkakuHankaku.chkHankakuAlpha.CheckState)
		PrintLine(fileNumber, frmZenkakuHankaku.chkHankakuSpace.CheckState)
		PrintLine(fileNumber, frmZenkakuHankaku.chkHankakuKana.CheckState)
		PrintLine(fileNumber, frmZenkakuHankaku.chkHankakuKigou.CheckState)
		PrintLine(fileNumber, frmZenkakuHankaku.txtHankakuKigou.Text)
		' frmTAB values are not contiguous: this pair, the optTabSpace/optSpaceTab pair and
		' chkTopOnly sit in three separate places. A new setting therefore cannot be inserted
		' beside them without moving the position of everything after it.
		PrintLine(fileNumber, frmTAB.OptTAB4.Checked)
		PrintLine(fileNumber, frmTAB.optTAB8.Checked)
		' Five frmKansuuji options here; eleven more frmKansuuji values come much later.
		PrintLine(fileNumber, frmKansuuji.optKansuuji1.Checked)
		PrintLine(fileNumber, frmKansuuji.optKansuuji2.Checked)
		PrintLine(fileNumber, frmKansuuji.optZenkaku.Checked)
		PrintLine(fileNumber, frmKansuuji.optHankaku.Checked)
		PrintLine(fileNumber, frmKansuuji.optBoth.Checked)
		PrintLine(fileNumber, frmZenHanSpace.txtSpaceChrs.Text)
		PrintLine(fileNumber, frmZenHanSpace.chkZenHanSpace.CheckState)
		PrintLine(fileNumber, frmJoinLine.chkDanraku.CheckState)
		' frmDelString is written as the three plain options, their three text boxes, then the
		' three X options and their three text boxes, then optDelTop and optDelBottom: fourteen
		' lines.
		PrintLine(fileNumber, frmDelString.optDelNum.Checked)
		PrintLine(fileNumber, frmDelString.optDelStr1.Checked)
		PrintLine(fileNumber, frmDelString.optDelStr2.Checked) '12 oct 2005
		PrintLine(fileNumber, frmDelString.txtDelNumber.Text)
		PrintLine(fileNumber, frmDelString.txtDelStr1.Text)
		PrintLine(fileNumber, frmDelString.txtDelStr2.Text) '12 oct 2005
		PrintLine(fileNumber, frmDelString.optDelNumX.Checked)
		PrintLine(fileNumber, frmDelString.optDelStr1X.Checked)
		PrintLine(fileNumber, frmDelString.optDelStr2X.Checked) '12 oct 2005
		PrintLine(fileNumber, frmDelString.txtDelNumberX.Text)
		PrintLine(fileNumber, frmDelString.txtDelStr1X.Text)
		PrintLine(fileNumber, frmDelString.txtDelStr2X.Text) '12 Oct 2005
		PrintLine(fileNumber, frmDelString.optDelTop.Checked)
		PrintLine(fileNumber, frmDelString.optDelBottom.Checked)
		PrintLine(fileNumber, frmTAB.optTabSpace.Checked)
		PrintLine(fileNumber, frmTAB.optSpaceTab.Checked)
		PrintLine(fileNumber, frmDelNulLine.txtNulLineMax.Text)
		' frmSelectLine contributes a text box and four options here; its optAny, optHead and
		' optTail come later.
		PrintLine(fileNumber, frmSelectLine.txtSelect.Text)
		PrintLine(fileNumber, frmSelectLine.optSelectLineRemain.Checked)
		PrintLine(fileNumber, frmSelectLine.optSelectLineRemove.Checked)
		PrintLine(fileNumber, frmSelectLine.optDelete.Checked)
		PrintLine(fileNumber, frmSelectLine.optNulLine.Checked)
		PrintLine(fileNumber, frmUniqueDelimit.chkUniqueDelimit.CheckState)
		PrintLine(fileNumber, frmUniqueDelimit.txtUniqueDelimitString.Text)
		' frmSort writes nine option buttons in three runs: four mode options, two direction
		' options, then three string-mode options.
		PrintLine(fileNumber, frmSort.optSortModeString.Checked)
		PrintLine(fileNumber, frmSort.optSortModeNumber.Checked)
		PrintLine(fileNumber, frmSort.optSortModeLength.Checked)
		PrintLine(fileNumber, frmSort.optSortModeColumn.Checked)
		PrintLine(fileNumber, frmSort.optSortDirectUp.Checked)
		PrintLine(fileNumber, frmSort.optSortDirectDown.Checked)
		PrintLine(fileNumber, frmSort.optSortModeString1.Checked)
		PrintLine(fileNumber, frmSort.optSortModeString0.Checked)
		PrintLine(fileNumber, frmSort.optSortModeStringJIS.Checked)
		' frmAddNumber writes its three text boxes first, then three pairs of options.
		PrintLine(fileNumber, frmAddNumber.txtAddNumber.Text)
		PrintLine(fileNumber, frmAddNumber.txtStepNumber.Text)
		PrintLine(fileNumber, frmAddNumber.txtNumberFormat.Text)
		PrintLine(fileNumber, frmAddNumber.optFillSpace.Checked)
		PrintLine(fileNumber, frmAddNumber.optFillZero.Checked)
		PrintLine(fileNumber, frmAddNumber.optAddTop.Checked)
		PrintLine(fileNumber, frmAddNumber.optAddBottom.Checked)
		PrintLine(fileNumber, frmAddNumber.optNarrow.Checked)
		PrintLine(fileNumber, frmAddNumber.optWide.Checked)
		PrintLine(fileNumber, frmDupLine.txtDupNumber.Text)
		PrintLine(fileNumber, frmUpperLower.optToUpper.Checked)
		PrintLine(fileNumber, frmUpperLower.optToLower.Checked)
		PrintLine(fileNumber, frmUpperLower.optBoth.Checked)
		PrintLine(fileNumber, frmUpperLower.optHan.Checked)
		PrintLine(fileNumber, frmUpperLower.optZen.Checked)
		PrintLine(fileNumber, frmUpperLower.optZenHan.Checked)
		PrintLine(fileNumber, frmDelSpace.chkHeadSpace.CheckState)
		PrintLine(fileNumber, frmDelSpace.chkTailSpace.CheckState)
		PrintLine(fileNumber, frmDelSpace.chkMidSpace.CheckState)
		PrintLine(fileNumber, frmKana.optHirakana.Checked)
		PrintLine(fileNumber, frmKana.optKatakana.Checked)
		PrintLine(fileNumber, frmKana.optBoth.Checked)
		PrintLine(fileNumber, frmZenkakuHankaku.optZenkaku.Checked)
		PrintLine(fileNumber, frmZenkakuHankaku.optHankaku.Checked)
		' frmRomaji contributes the longest single run, thirty-three lines from optToRomaji
		' through chkPeriodR, mixing Boolean option values and CheckState values.
		PrintLine(fileNumber, frmRomaji.optToRomaji.Checked)
		PrintLine(fileNumber, frmRomaji.optFromRomaji.Checked)
		PrintLine(fileNumber, frmRomaji.optHirakana.Checked)
		PrintLine(fileNumber, frmRomaji.optKatakana.Checked)
		PrintLine(fileNumber, frmRomaji.optBoth.Checked)
		PrintLine(fileNumber, frmRomaji.optUpper.Checked)
		PrintLine(fileNumber, frmRomaji.optLower.Checked)
		PrintLine(fileNumber, frmRomaji.optHepburn.Checked)
		PrintLine(fileNumber, frmRomaji.optKunrei.Checked)
		PrintLine(fileNumber, frmRomaji.optWoO.Checked)
		PrintLine(fileNumber, frmRomaji.optWoWo.Checked)
		PrintLine(fileNumber, frmRomaji.optBoin.Checked)
		PrintLine(fileNumber, frmRomaji.optH.Checked)
		PrintLine(fileNumber, frmRomaji.optMinus.Checked)
		PrintLine(fileNumber, frmRomaji.optN.Checked)
		PrintLine(fileNumber, frmRomaji.optM.Checked)
		PrintLine(fileNumber, frmRomaji.chkQuote.CheckState)
		PrintLine(fileNumber, frmRomaji.chkPeriod.CheckState)
		PrintLine(fileNumber, frmRomaji.optToHirakana.Checked)
		PrintLine(fileNumber, frmRomaji.optToKatakana.Checked)
		PrintLine(fileNumber, frmRomaji.optWi1.Checked)
		PrintLine(fileNumber, frmRomaji.optWi2.Checked)
		PrintLine(fileNumber, frmRomaji.optWi3.Checked)
		PrintLine(fileNumber, frmRomaji.optWe1.Checked)
		PrintLine(fileNumber, frmRomaji.optWe2.Checked)
		PrintLine(fileNumber, frmRomaji.optWe3.Checked)
		PrintLine(fileNumber, frmRomaji.optWo1.Checked)
		PrintLine(fileNumber, frmRomaji.optWo2.Checked)
		PrintLine(fileNumber, frmRomaji.optWo3.Checked)
		PrintLine(fileNumber, frmRomaji.optTiTu_H.Checked)
		PrintLine(fileNumber, frmRomaji.optTiTu_K.Checked)
		PrintLine(fileNumber, frmRomaji.chkQuoteR.CheckState)
		PrintLine(fileNumber, frmRomaji.chkPeriodR.CheckState)
		' frmInsLine writes two check/text values and two step values, then a pair of start
		' options.
		PrintLine(fileNumber, frmInsLine.txtInsertLine.Text)
		PrintLine(fileNumber, frmInsLine.chkMetaCheracter.CheckState)
		PrintLine(fileNumber, frmInsLine.txtInsertNum.Text)
		PrintLine(fileNumber, frmInsLine.txtInsertStep.Text)
		PrintLine(fileNumber, frmInsLine.optStart0.Checked)
		PrintLine(fileNumber, frmInsLine.optStart1.Checked)
		' frmInsString is stored as five slots of four lines each, in the order option, text, top
		' option, bottom option, for slots 1 to 5. The slots' metacharacter check boxes are
		' written separately further down.
		PrintLine(fileNumber, frmInsString.optInsString1.Checked)
		PrintLine(fileNumber, frmInsString.txtInsString1.Text)
		PrintLine(fileNumber, frmInsString.optInsTop1.Checked)
		PrintLine(fileNumber, frmInsString.optInsBottom1.Checked)
		PrintLine(fileNumber, frmInsString.optInsString2.Checked)
		PrintLine(fileNumber, frmInsString.txtInsString2.Text)
		PrintLine(fileNumber, frmInsString.optInsTop2.Checked)
		PrintLine(fileNumber, frmInsString.optInsBottom2.Checked)
		PrintLine(fileNumber, frmInsString.optInsString3.Checked)
		PrintLine(fileNumber, frmInsString.txtInsString3.Text)
		PrintLine(fileNumber, frmInsString.optInsTop3.Checked)
		PrintLine(fileNumber, frmInsString.optInsBottom3.Checked)
		PrintLine(fileNumber, frmInsString.optInsString4.Checked)
		PrintLine(fileNumber, frmInsString.txtInsString4.Text)
		PrintLine(fileNumber, frmInsString.optInsTop4.Checked)
		PrintLine(fileNumber, frmInsString.optInsBottom4.Checked)
		PrintLine(fileNumber, frmInsString.optInsString5.Checked)
		PrintLine(fileNumber, frmInsString.txtInsString5.Text)
		PrintLine(fileNumber, frmInsString.optInsTop5.Checked)
		PrintLine(fileNumber, frmInsString.optInsBottom5.Checked)
		' frmReplaceString is stored as five slots of four lines each: option, X text, Y text,
		' metacharacter check state; twenty lines in all.
		PrintLine(fileNumber, frmReplaceString.optReplaceString1.Checked)
		PrintLine(fileNumber, frmReplaceString.txtReplaceStringX1.Text)
		PrintLine(fileNumber, frmReplaceString.txtReplaceStringY1.Text)
		PrintLine(fileNumber, frmReplaceString.chkReplaceMetacharacter1.CheckState)
		PrintLine(fileNumber, frmReplaceString.optReplaceString2.Checked)
		PrintLine(fileNumber, frmReplaceString.txtReplaceStringX2.Text)
		PrintLine(fileNumber, frmReplaceString.txtReplaceStringY2.Text)
		PrintLine(fileNumber, frmReplaceString.chkReplaceMetacharacter2.CheckState)
		PrintLine(fileNumber, frmReplaceString.optReplaceString3.Checked)
		PrintLine(fileNumber, frmReplaceString.txtReplaceStringX3.Text)
		PrintLine(fileNumber, frmReplaceString.txtReplaceStringY3.Text)
		PrintLine(fileNumber, frmReplaceString.chkReplaceMetacharacter3.CheckState)
		PrintLine(fileNumber, frmReplaceString.optReplaceString4.Checked)
		PrintLine(fileNumber, frmReplaceString.txtReplaceStringX4.Text)
		PrintLine(fileNumber, frmReplaceString.txtReplaceStringY4.Text)
		PrintLine(fileNumber, frmReplaceString.chkReplaceMetacharacter4.CheckState)
		PrintLine(fileNumber, frmReplaceString.optReplaceString5.Checked)
		PrintLine(fileNumber, frmReplaceString.txtReplaceStringX5.Text)
		PrintLine(fileNumber, frmReplaceString.txtReplaceStringY5.Text)
		PrintLine(fileNumber, frmReplaceString.chkReplaceMetacharacter5.CheckState)
		' frmMergeLine writes ten option buttons, as five consecutive pairs.
		PrintLine(fileNumber, frmMergeLine.optMergeLineTail.Checked)
		PrintLine(fileNumber, frmMergeLine.optMergeLineHead.Checked)
		PrintLine(fileNumber, frmMergeLine.optMergeLineBefore.Checked)
		PrintLine(fileNumber, frmMergeLine.optMergeLineAfter.Checked)
		PrintLine(fileNumber, frmMergeLine.optMergeLineOverWrite.Checked)
		PrintLine(fileNumber, frmMergeLine.optMergeLineOverWriteX.Checked)
		PrintLine(fileNumber, frmMergeLine.optMergeLineSelectHistory.Checked)
		PrintLine(fileNumber, frmMergeLine.optMergeLineSelectHistoryX.Checked)
		PrintLine(fileNumber, frmMergeLine.optMergeLinePre.Checked)
		PrintLine(fileNumber, frmMergeLine.optMergeLinePost.Checked)
		' frmDelLine, frmInsChr and frmDelChr share the same four-line shape: two text boxes then
		' optStart0 and optStart1.
		PrintLine(fileNumber, frmDelLine.txtDelNum.Text)
		PrintLine(fileNumber, frmDelLine.txtDelStep.Text)
		PrintLine(fileNumber, frmDelLine.optStart0.Checked)
		PrintLine(fileNumber, frmDelLine.optStart1.Checked)
		PrintLine(fileNumber, frmEqualLineLength.txtAddChr.Text)
		PrintLine(fileNumber, frmEqualLineLength.optLeft.Checked)
		PrintLine(fileNumber, frmEqualLineLength.optRight.Checked)
		PrintLine(fileNumber, frmEqualLineLength.optCenter.Checked)
		PrintLine(fileNumber, frmDupString.txtDupNumber.Text)
		PrintLine(fileNumber, frmIndent.txtIndentNum.Text)
		PrintLine(fileNumber, frmIndent.chkTAB.CheckState)
		PrintLine(fileNumber, frmIndent.chkZenkaku.CheckState)
		' frmSelectChr writes twenty-five check box states in a row, from chkHanAll through
		' chkOthers.
		PrintLine(fileNumber, frmSelectChr.chkHanAll.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkHanNumber.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkHanUpper.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkHanLower.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkHanKana.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkZenAll.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkZenNumber.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkZenUpper.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkZenLower.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkZenHirakana.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkZenKatakana.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkKanji1.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkKanji2.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkJouyou.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkJinmei.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkGreek.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkRussian.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkSchool1.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkSchool2.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkSchool3.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkSchool4.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkSchool5.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkSchool6.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkSpecial.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkOthers.CheckState)
		' txtOthers is cleaned in a copy so its whole content fits on one line. CRLF pairs are
		' removed before lone CR and LF, then tabs are removed. Example: "ab", CR, LF, "c", TAB,
		' "d" becomes "abcd". The control's own Text is not changed.
		stringBuffer = frmSelectChr.txtOthers.Text
		stringBuffer = Replace(stringBuffer, vbCrLf, "")
		stringBuffer = Replace(stringBuffer, vbCr, "")
		stringBuffer = Replace(stringBuffer, vbLf, "")
		stringBuffer = Replace(stringBuffer, vbTab, "") '03 Aug 2010
		PrintLine(fileNumber, stringBuffer)
		' The remaining frmSelectChr values follow: two options, three check/text pairs, and two
		' space check boxes.
		PrintLine(fileNumber, frmSelectChr.optPositive.Checked)
		PrintLine(fileNumber, frmSelectChr.optNegative.Checked)
		PrintLine(fileNumber, frmSelectChr.chkReplace.CheckState)
		PrintLine(fileNumber, frmSelectChr.txtReplace.Text)
		PrintLine(fileNumber, frmSelectChr.chkPre.CheckState)
		PrintLine(fileNumber, frmSelectChr.txtPre.Text)
		PrintLine(fileNumber, frmSelectChr.chkPost.CheckState)
		PrintLine(fileNumber, frmSelectChr.txtPost.Text)
		PrintLine(fileNumber, frmSelectChr.chkSpaceHan.CheckState)
		PrintLine(fileNumber, frmSelectChr.chkSpaceZen.CheckState)
		PrintLine(fileNumber, frmQKanji.optToNew.Checked)
		PrintLine(fileNumber, frmQKanji.optToOld.Checked)
		PrintLine(fileNumber, frmInsChr.txtInsString.Text)
		PrintLine(fileNumber, frmInsChr.txtInsStep.Text)
		PrintLine(fileNumber, frmInsChr.optStart0.Checked)
		PrintLine(fileNumber, frmInsChr.optStart1.Checked)
		PrintLine(fileNumber, frmDelChr.txtDelNum.Text)
		PrintLine(fileNumber, frmDelChr.txtDelStep.Text)
		PrintLine(fileNumber, frmDelChr.optStart0.Checked)
		PrintLine(fileNumber, frmDelChr.optStart1.Checked)
		' These five metacharacter states belong to the frmInsString slots written earlier, in
		' slot order 1 to 5.
		PrintLine(fileNumber, frmInsString.chkInsMetacharacter1.CheckState)
		PrintLine(fileNumber, frmInsString.chkInsMetacharacter2.CheckState)
		PrintLine(fileNumber, frmInsString.chkInsMetacharacter3.CheckState)
		PrintLine(fileNumber, frmInsString.chkInsMetacharacter4.CheckState)
		PrintLine(fileNumber, frmInsString.chkInsMetacharacter5.CheckState)
		' The second frmKansuuji block: eleven lines of options and check box states.
		PrintLine(fileNumber, frmKansuuji.optArabicKansuuji.Checked)
		PrintLine(fileNumber, frmKansuuji.optKansuujiArabic.Checked)
		PrintLine(fileNumber, frmKansuuji.chkOkKamma.CheckState)
		PrintLine(fileNumber, frmKansuuji.chkDifficult.CheckState)
		PrintLine(fileNumber, frmKansuuji.optArabic1.Checked)
		PrintLine(fileNumber, frmKansuuji.optArabic2.Checked)
		PrintLine(fileNumber, frmKansuuji.chkIncludeArabic.CheckState)
		PrintLine(fileNumber, frmKansuuji.chkIncludeDifficult.CheckState)
		PrintLine(fileNumber, frmKansuuji.chkKamma.CheckState)
		PrintLine(fileNumber, frmKansuuji.optZenArabic.Checked)
		PrintLine(fileNumber, frmKansuuji.optHanArabic.Checked)
		' The value written here comes from no control; it is always True.
		blnNullLineX = True
		PrintLine(fileNumber, blnNullLineX)
		' The replace list is packed into one line with TAB as the row separator. Existing tabs
		' are removed first, so every tab in the written line marks a former line break. CRLF is
		' replaced before lone CR and LF so a Windows line break becomes one tab, not two.
		' Example: "a=b", CR, LF, "c=d", LF, "e", TAB, "f" becomes "a=b", TAB, "c=d", TAB, "ef". A
		' blank row yields two tabs in a row; an empty list writes an empty line.
		stringBuffer = frmMultiReplace.txtReplaceList.Text '置換リストに入れた文字列
		stringBuffer = Replace(stringBuffer, vbTab, "") '先ずタブコードを削除する
		stringBuffer = Replace(stringBuffer, vbCrLf, vbTab) 'Windows形式の改行コードをタブコードに置換する
		stringBuffer = Replace(stringBuffer, vbCr, vbTab) 'Mac形式の改行コードをタブコードに置換する
		stringBuffer = Replace(stringBuffer, vbLf, vbTab) 'Unix形式の改行コードをタブコードに置換する
		PrintLine(fileNumber, stringBuffer)
		PrintLine(fileNumber, frmMultiReplace.txtReplaceSeparator.Text) '一括置換の場合のセパレータ文字列
		PrintLine(fileNumber, frmMultiReplace.chkReplaceMetacharacterMulti.CheckState) '複数置換の場合メタキャラクタ使用有無
		PrintLine(fileNumber, frmSelectChr.chkReplaceMetacharacter.CheckState) '文字列選択（頭と尻を残す）の場合のメタキャラクタ使用有無
		PrintLine(fileNumber, frmSelectChr.chkPreMetacharacter.CheckState) '文字列選択（前を除く後ろを残す）の場合のメタキャラクタ使用有無
		PrintLine(fileNumber, frmSelectChr.chkPostMetacharacter.CheckState) '文字列選択（前を残し後を除く）の場合のメタキャラクタ使用有無
		PrintLine(fileNumber, frmInsChr.chkMetacharacter.CheckState) '文字挿入の場合のメタキャラクタ使用有無
		' Third and last place where a frmTAB value is stored.
		PrintLine(fileNumber, frmTAB.chkTopOnly.CheckState) '05 Mar 2012
		PrintLine(fileNumber, frmSelectLine.optAny.Checked)
		PrintLine(fileNumber, frmSelectLine.optHead.Checked)
		PrintLine(fileNumber, frmSelectLine.optTail.Checked)
		' Four further frmZenkakuHankaku values, separate from its earlier twelve-line block.
		PrintLine(fileNumber, frmZenkakuHankaku.chkZenkakuHirakana.CheckState)
		PrintLine(fileNumber, frmZenkakuHankaku.optToKatakana.Checked)
		PrintLine(fileNumber, frmZenkakuHankaku.optToHirakana.Checked)
		PrintLine(fileNumber, frmZenkakuHankaku.chkChouon.CheckState)
		PrintLine(fileNumber, frmJoinLine.chkBlancHan.CheckState)
		PrintLine(fileNumber, frmJoinLine.chkBlancTab.CheckState) '09 Apr 2016
		' From frmRuby on, several check boxes are written through Checked rather than CheckState,
		' giving True or False lines like the option buttons instead of CheckState values.
		PrintLine(fileNumber, frmRuby.chkChangeRuby.Checked)
		PrintLine(fileNumber, frmRuby.chkCheckRuby.Checked)
		PrintLine(fileNumber, frmRuby.optKakko2.Checked)
		PrintLine(fileNumber, frmRuby.optKakko1.Checked)
		PrintLine(fileNumber, frmRuby.chkDelRuby.Checked)
		PrintLine(fileNumber, frmRuby.chkDelRubyBar.Checked)
		PrintLine(fileNumber, frmRuby.chkDelSpace.Checked)
		PrintLine(fileNumber, frmRuby.chkJoinRuby.Checked)
		PrintLine(fileNumber, frmRuby.chkDelBar.Checked)
		' frmDelKakko writes its two text boxes first, then three Boolean check box values.
		PrintLine(fileNumber, frmDelKakko.txtKakkoA.Text)
		PrintLine(fileNumber, frmDelKakko.txtKakkoB.Text)
		PrintLine(fileNumber, frmDelKakko.chkMetacharacter.Checked)
		PrintLine(fileNumber, frmDelKakko.chkDelSelf.Checked)
		PrintLine(fileNumber, frmDelKakko.chkIreko.Checked)
		' frmWakukakoi writes three options and two check boxes, then eight text boxes in the
		' order TL, TP, TR, LT, RT, BL, BM, BR.
		PrintLine(fileNumber, frmWakukakoi.optThin.Checked)
		PrintLine(fileNumber, frmWakukakoi.optThick.Checked)
		PrintLine(fileNumber, frmWakukakoi.optCustom.Checked)
		PrintLine(fileNumber, frmWakukakoi.chkNoTop.Checked)
		PrintLine(fileNumber, frmWakukakoi.chkNoBottom.Checked)
		PrintLine(fileNumber, frmWakukakoi.txtTL.Text)
		PrintLine(fileNumber, frmWakukakoi.txtTP.Text)
		PrintLine(fileNumber, frmWakukakoi.txtTR.Text)
		PrintLine(fileNumber, frmWakukakoi.txtLT.Text)
		PrintLine(fileNumber, frmWakukakoi.txtRT.Text)
		PrintLine(fileNumber, frmWakukakoi.txtBL.Text)
		PrintLine(fileNumber, frmWakukakoi.txtBM.Text)
		PrintLine(fileNumber, frmWakukakoi.txtBR.Text)
		PrintLine(fileNumber, frmUpperLower.optHeadUpper.Checked)
		PrintLine(fileNumber, frmUpperLower.optHeadLower.Checked)
		' Exactly 38 entries of newButtonClick are written, indices 1 to 38, one per line; index 0
		' is not written and nothing past 38 is saved. Changing this count shifts the position of
		' every value after the loop.
		For i = 1 To 38 '03 Apr 2018
			PrintLine(fileNumber, newButtonClick(i))
		Next 
		' Two colours follow, each as three separate R, G and B lines, old colour first then new:
		' six lines.
		PrintLine(fileNumber, oldButtonColor_R)
		PrintLine(fileNumber, oldButtonColor_G)
		PrintLine(fileNumber, oldButtonColor_B)
		PrintLine(fileNumber, newButtonColor_R)
		PrintLine(fileNumber, newButtonColor_G)
		PrintLine(fileNumber, newButtonColor_B)
		' The form's size and position are taken as they are at save time, in the order Width,
		' Height, Top, Left; Top comes before Left.
		PrintLine(fileNumber, Me.Width)
		PrintLine(fileNumber, Me.Height)
		PrintLine(fileNumber, Me.Top)
		PrintLine(fileNumber, Me.Left)
		' notStartRead is the last value in the sequence; nothing else is written before the file
		' is closed.
		PrintLine(fileNumber, notStartRead)
		
		' This releases file number fileNumber and completes the file. It is reached only if every write
		' above succeeded.
		FileClose(fileNumber)
	End Sub
End Class

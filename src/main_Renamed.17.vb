Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Writes every dialog option to optionFile as a positional list with one value per line and no
	''' keys. A value is identified only by its place in the file, so anything that reads the file
	''' back must use exactly this order. Inserting, removing or reordering a line here shifts every
	''' value that follows it.
	''' </summary>
	Sub SaveOption()
		'オプションの保存（ver3.30より変更
		'を初期化してからオープン
		Dim blnNullLineX As Boolean
		Dim fff As Short = FreeFile
		Dim i As Integer
		Dim stringBuffer As String
		' Output mode creates or empties the file at once, so the earlier settings are gone from
		' this point on. If any later line throws, the file keeps only the lines written before
		' the failure.
		FileOpen(fff, optionFile, OpenMode.Output)
		'ヘッダー：このオプションの構造になっていないとき他人の入れたオプション内容になっている時、警告を出す
		PrintLine(fff, "~~~~~ for CLIPFAN Ver3.30 ~~~~~")
		' Text box contents are written as typed, with no check that they are numbers. A line
		' break inside one of these boxes would take up extra lines and push every later value out
		' of place. Only txtOthers and txtReplaceList are flattened further down.
		PrintLine(fff, frmSplitLine.txtColumn.Text)
		' Check boxes up to here are written through CheckState, not Checked. Each line therefore
		' keeps the form its property produces, and a reader must expect that form for this
		' position.
		PrintLine(fff, frmSplitLine.chkDelTopSpace.CheckState)
		PrintLine(fff, frmSplitLine.chkGyoutou.CheckState)
		PrintLine(fff, frmSplitLine.optGyoutou1.Checked)
		PrintLine(fff, frmSplitLine.optGyoutou2.Checked)
		PrintLine(fff, frmSplitLine.txtGyoutouChrs.Text)
		PrintLine(fff, frmSplitLine.chkGyoumatsu.CheckState)
		PrintLine(fff, frmSplitLine.txtGyoumatsuChrs.Text)
		PrintLine(fff, frmJoinLine.chkBlanc.CheckState)
		PrintLine(fff, frmJoinLine.chkOtherChrs.CheckState)
		PrintLine(fff, frmJoinLine.txtOtherChrs.Text)
		PrintLine(fff, frmZenkakuHankaku.chkZenkakuNumber.CheckState)
		PrintLine(fff, frmZenkakuHankaku.chkZenkakuAlpha.CheckState)
		PrintLine(fff, frmZenkakuHankaku.chkZenkakuSpace.CheckState)
		PrintLine(fff, frmZenkakuHankaku.chkZenkakuKana.CheckState)
		PrintLine(fff, frmZenkakuHankaku.chkZenkakuKigou.CheckState)
		PrintLine(fff, frmZenkakuHankaku.txtZenkakuKigou.Text)
		PrintLine(fff, frmZenkakuHankaku.chkHankakuNumber.CheckState)
		PrintLine(fff, frmZenkakuHankaku.chkHankakuAlpha.CheckState)
		PrintLine(fff, frmZenkakuHankaku.chkHankakuSpace.CheckState)
		PrintLine(fff, frmZenkakuHankaku.chkHankakuKana.CheckState)
		PrintLine(fff, frmZenkakuHankaku.chkHankakuKigou.CheckState)
		PrintLine(fff, frmZenkakuHankaku.txtHankakuKigou.Text)
		PrintLine(fff, frmTAB.OptTAB4.Checked)
		PrintLine(fff, frmTAB.optTAB8.Checked)
		PrintLine(fff, frmKansuuji.optKansuuji1.Checked)
		PrintLine(fff, frmKansuuji.optKansuuji2.Checked)
		PrintLine(fff, frmKansuuji.optZenkaku.Checked)
		PrintLine(fff, frmKansuuji.optHankaku.Checked)
		PrintLine(fff, frmKansuuji.optBoth.Checked)
		PrintLine(fff, frmZenHanSpace.txtSpaceChrs.Text)
		PrintLine(fff, frmZenHanSpace.chkZenHanSpace.CheckState)
		PrintLine(fff, frmJoinLine.chkDanraku.CheckState)
		PrintLine(fff, frmDelString.optDelNum.Checked)
		PrintLine(fff, frmDelString.optDelStr1.Checked)
		PrintLine(fff, frmDelString.optDelStr2.Checked) '12 oct 2005
		PrintLine(fff, frmDelString.txtDelNumber.Text)
		PrintLine(fff, frmDelString.txtDelStr1.Text)
		PrintLine(fff, frmDelString.txtDelStr2.Text) '12 oct 2005
		PrintLine(fff, frmDelString.optDelNumX.Checked)
		PrintLine(fff, frmDelString.optDelStr1X.Checked)
		PrintLine(fff, frmDelString.optDelStr2X.Checked) '12 oct 2005
		PrintLine(fff, frmDelString.txtDelNumberX.Text)
		PrintLine(fff, frmDelString.txtDelStr1X.Text)
		PrintLine(fff, frmDelString.txtDelStr2X.Text) '12 Oct 2005
		PrintLine(fff, frmDelString.optDelTop.Checked)
		PrintLine(fff, frmDelString.optDelBottom.Checked)
		PrintLine(fff, frmTAB.optTabSpace.Checked)
		PrintLine(fff, frmTAB.optSpaceTab.Checked)
		PrintLine(fff, frmDelNulLine.txtNulLineMax.Text)
		PrintLine(fff, frmSelectLine.txtSelect.Text)
		PrintLine(fff, frmSelectLine.optSelectLineRemain.Checked)
		PrintLine(fff, frmSelectLine.optSelectLineRemove.Checked)
		PrintLine(fff, frmSelectLine.optDelete.Checked)
		PrintLine(fff, frmSelectLine.optNulLine.Checked)
		PrintLine(fff, frmUniqueDelimit.chkUniqueDelimit.CheckState)
		PrintLine(fff, frmUniqueDelimit.txtUniqueDelimitString.Text)
		PrintLine(fff, frmSort.optSortModeString.Checked)
		PrintLine(fff, frmSort.optSortModeNumber.Checked)
		PrintLine(fff, frmSort.optSortModeLength.Checked)
		PrintLine(fff, frmSort.optSortModeColumn.Checked)
		PrintLine(fff, frmSort.optSortDirectUp.Checked)
		PrintLine(fff, frmSort.optSortDirectDown.Checked)
		PrintLine(fff, frmSort.optSortModeString1.Checked)
		PrintLine(fff, frmSort.optSortModeString0.Checked)
		PrintLine(fff, frmSort.optSortModeStringJIS.Checked)
		PrintLine(fff, frmAddNumber.txtAddNumber.Text)
		PrintLine(fff, frmAddNumber.txtStepNumber.Text)
		PrintLine(fff, frmAddNumber.txtNumberFormat.Text)
		PrintLine(fff, frmAddNumber.optFillSpace.Checked)
		PrintLine(fff, frmAddNumber.optFillZero.Checked)
		PrintLine(fff, frmAddNumber.optAddTop.Checked)
		PrintLine(fff, frmAddNumber.optAddBottom.Checked)
		PrintLine(fff, frmAddNumber.optNarrow.Checked)
		PrintLine(fff, frmAddNumber.optWide.Checked)
		PrintLine(fff, frmDupLine.txtDupNumber.Text)
		PrintLine(fff, frmUpperLower.optToUpper.Checked)
		PrintLine(fff, frmUpperLower.optToLower.Checked)
		PrintLine(fff, frmUpperLower.optBoth.Checked)
		PrintLine(fff, frmUpperLower.optHan.Checked)
		PrintLine(fff, frmUpperLower.optZen.Checked)
		PrintLine(fff, frmUpperLower.optZenHan.Checked)
		PrintLine(fff, frmDelSpace.chkHeadSpace.CheckState)
		PrintLine(fff, frmDelSpace.chkTailSpace.CheckState)
		PrintLine(fff, frmDelSpace.chkMidSpace.CheckState)
		PrintLine(fff, frmKana.optHirakana.Checked)
		PrintLine(fff, frmKana.optKatakana.Checked)
		PrintLine(fff, frmKana.optBoth.Checked)
		PrintLine(fff, frmZenkakuHankaku.optZenkaku.Checked)
		PrintLine(fff, frmZenkakuHankaku.optHankaku.Checked)
		PrintLine(fff, frmRomaji.optToRomaji.Checked)
		PrintLine(fff, frmRomaji.optFromRomaji.Checked)
		PrintLine(fff, frmRomaji.optHirakana.Checked)
		PrintLine(fff, frmRomaji.optKatakana.Checked)
		PrintLine(fff, frmRomaji.optBoth.Checked)
		PrintLine(fff, frmRomaji.optUpper.Checked)
		PrintLine(fff, frmRomaji.optLower.Checked)
		PrintLine(fff, frmRomaji.optHepburn.Checked)
		PrintLine(fff, frmRomaji.optKunrei.Checked)
		PrintLine(fff, frmRomaji.optWoO.Checked)
		PrintLine(fff, frmRomaji.optWoWo.Checked)
		PrintLine(fff, frmRomaji.optBoin.Checked)
		PrintLine(fff, frmRomaji.optH.Checked)
		PrintLine(fff, frmRomaji.optMinus.Checked)
		PrintLine(fff, frmRomaji.optN.Checked)
		PrintLine(fff, frmRomaji.optM.Checked)
		PrintLine(fff, frmRomaji.chkQuote.CheckState)
		PrintLine(fff, frmRomaji.chkPeriod.CheckState)
		PrintLine(fff, frmRomaji.optToHirakana.Checked)
		PrintLine(fff, frmRomaji.optToKatakana.Checked)
		PrintLine(fff, frmRomaji.optWi1.Checked)
		PrintLine(fff, frmRomaji.optWi2.Checked)
		PrintLine(fff, frmRomaji.optWi3.Checked)
		PrintLine(fff, frmRomaji.optWe1.Checked)
		PrintLine(fff, frmRomaji.optWe2.Checked)
		PrintLine(fff, frmRomaji.optWe3.Checked)
		PrintLine(fff, frmRomaji.optWo1.Checked)
		PrintLine(fff, frmRomaji.optWo2.Checked)
		PrintLine(fff, frmRomaji.optWo3.Checked)
		PrintLine(fff, frmRomaji.optTiTu_H.Checked)
		PrintLine(fff, frmRomaji.optTiTu_K.Checked)
		PrintLine(fff, frmRomaji.chkQuoteR.CheckState)
		PrintLine(fff, frmRomaji.chkPeriodR.CheckState)
		PrintLine(fff, frmInsLine.txtInsertLine.Text)
		PrintLine(fff, frmInsLine.chkMetaCheracter.CheckState)
		PrintLine(fff, frmInsLine.txtInsertNum.Text)
		PrintLine(fff, frmInsLine.txtInsertStep.Text)
		PrintLine(fff, frmInsLine.optStart0.Checked)
		PrintLine(fff, frmInsLine.optStart1.Checked)
		PrintLine(fff, frmInsString.optInsString1.Checked)
		PrintLine(fff, frmInsString.txtInsString1.Text)
		PrintLine(fff, frmInsString.optInsTop1.Checked)
		PrintLine(fff, frmInsString.optInsBottom1.Checked)
		PrintLine(fff, frmInsString.optInsString2.Checked)
		PrintLine(fff, frmInsString.txtInsString2.Text)
		PrintLine(fff, frmInsString.optInsTop2.Checked)
		PrintLine(fff, frmInsString.optInsBottom2.Checked)
		PrintLine(fff, frmInsString.optInsString3.Checked)
		PrintLine(fff, frmInsString.txtInsString3.Text)
		PrintLine(fff, frmInsString.optInsTop3.Checked)
		PrintLine(fff, frmInsString.optInsBottom3.Checked)
		PrintLine(fff, frmInsString.optInsString4.Checked)
		PrintLine(fff, frmInsString.txtInsString4.Text)
		PrintLine(fff, frmInsString.optInsTop4.Checked)
		PrintLine(fff, frmInsString.optInsBottom4.Checked)
		PrintLine(fff, frmInsString.optInsString5.Checked)
		PrintLine(fff, frmInsString.txtInsString5.Text)
		PrintLine(fff, frmInsString.optInsTop5.Checked)
		PrintLine(fff, frmInsString.optInsBottom5.Checked)
		PrintLine(fff, frmReplaceString.optReplaceString1.Checked)
		PrintLine(fff, frmReplaceString.txtReplaceStringX1.Text)
		PrintLine(fff, frmReplaceString.txtReplaceStringY1.Text)
		PrintLine(fff, frmReplaceString.chkReplaceMetacharacter1.CheckState)
		PrintLine(fff, frmReplaceString.optReplaceString2.Checked)
		PrintLine(fff, frmReplaceString.txtReplaceStringX2.Text)
		PrintLine(fff, frmReplaceString.txtReplaceStringY2.Text)
		PrintLine(fff, frmReplaceString.chkReplaceMetacharacter2.CheckState)
		PrintLine(fff, frmReplaceString.optReplaceString3.Checked)
		PrintLine(fff, frmReplaceString.txtReplaceStringX3.Text)
		PrintLine(fff, frmReplaceString.txtReplaceStringY3.Text)
		PrintLine(fff, frmReplaceString.chkReplaceMetacharacter3.CheckState)
		PrintLine(fff, frmReplaceString.optReplaceString4.Checked)
		PrintLine(fff, frmReplaceString.txtReplaceStringX4.Text)
		PrintLine(fff, frmReplaceString.txtReplaceStringY4.Text)
		PrintLine(fff, frmReplaceString.chkReplaceMetacharacter4.CheckState)
		PrintLine(fff, frmReplaceString.optReplaceString5.Checked)
		PrintLine(fff, frmReplaceString.txtReplaceStringX5.Text)
		PrintLine(fff, frmReplaceString.txtReplaceStringY5.Text)
		PrintLine(fff, frmReplaceString.chkReplaceMetacharacter5.CheckState)
		PrintLine(fff, frmMergeLine.optMergeLineTail.Checked)
		PrintLine(fff, frmMergeLine.optMergeLineHead.Checked)
		PrintLine(fff, frmMergeLine.optMergeLineBefore.Checked)
		PrintLine(fff, frmMergeLine.optMergeLineAfter.Checked)
		PrintLine(fff, frmMergeLine.optMergeLineOverWrite.Checked)
		PrintLine(fff, frmMergeLine.optMergeLineOverWriteX.Checked)
		PrintLine(fff, frmMergeLine.optMergeLineSelectHistory.Checked)
		PrintLine(fff, frmMergeLine.optMergeLineSelectHistoryX.Checked)
		PrintLine(fff, frmMergeLine.optMergeLinePre.Checked)
		PrintLine(fff, frmMergeLine.optMergeLinePost.Checked)
		PrintLine(fff, frmDelLine.txtDelNum.Text)
		PrintLine(fff, frmDelLine.txtDelStep.Text)
		PrintLine(fff, frmDelLine.optStart0.Checked)
		PrintLine(fff, frmDelLine.optStart1.Checked)
		PrintLine(fff, frmEqualLineLength.txtAddChr.Text)
		PrintLine(fff, frmEqualLineLength.optLeft.Checked)
		PrintLine(fff, frmEqualLineLength.optRight.Checked)
		PrintLine(fff, frmEqualLineLength.optCenter.Checked)
		PrintLine(fff, frmDupString.txtDupNumber.Text)
		PrintLine(fff, frmIndent.txtIndentNum.Text)
		PrintLine(fff, frmIndent.chkTAB.CheckState)
		PrintLine(fff, frmIndent.chkZenkaku.CheckState)
		PrintLine(fff, frmSelectChr.chkHanAll.CheckState)
		PrintLine(fff, frmSelectChr.chkHanNumber.CheckState)
		PrintLine(fff, frmSelectChr.chkHanUpper.CheckState)
		PrintLine(fff, frmSelectChr.chkHanLower.CheckState)
		PrintLine(fff, frmSelectChr.chkHanKana.CheckState)
		PrintLine(fff, frmSelectChr.chkZenAll.CheckState)
		PrintLine(fff, frmSelectChr.chkZenNumber.CheckState)
		PrintLine(fff, frmSelectChr.chkZenUpper.CheckState)
		PrintLine(fff, frmSelectChr.chkZenLower.CheckState)
		PrintLine(fff, frmSelectChr.chkZenHirakana.CheckState)
		PrintLine(fff, frmSelectChr.chkZenKatakana.CheckState)
		PrintLine(fff, frmSelectChr.chkKanji1.CheckState)
		PrintLine(fff, frmSelectChr.chkKanji2.CheckState)
		PrintLine(fff, frmSelectChr.chkJouyou.CheckState)
		PrintLine(fff, frmSelectChr.chkJinmei.CheckState)
		PrintLine(fff, frmSelectChr.chkGreek.CheckState)
		PrintLine(fff, frmSelectChr.chkRussian.CheckState)
		PrintLine(fff, frmSelectChr.chkSchool1.CheckState)
		PrintLine(fff, frmSelectChr.chkSchool2.CheckState)
		PrintLine(fff, frmSelectChr.chkSchool3.CheckState)
		PrintLine(fff, frmSelectChr.chkSchool4.CheckState)
		PrintLine(fff, frmSelectChr.chkSchool5.CheckState)
		PrintLine(fff, frmSelectChr.chkSchool6.CheckState)
		PrintLine(fff, frmSelectChr.chkSpecial.CheckState)
		PrintLine(fff, frmSelectChr.chkOthers.CheckState)
		' txtOthers can hold several lines. Every line break and tab is stripped so its content
		' stays on one physical line. The order of these replacements does not matter because each
		' one removes its characters outright.
		stringBuffer = frmSelectChr.txtOthers.Text
		stringBuffer = Replace(stringBuffer, vbCrLf, "")
		stringBuffer = Replace(stringBuffer, vbCr, "")
		stringBuffer = Replace(stringBuffer, vbLf, "")
		stringBuffer = Replace(stringBuffer, vbTab, "") '03 Aug 2010
		PrintLine(fff, stringBuffer)
		PrintLine(fff, frmSelectChr.optPositive.Checked)
		PrintLine(fff, frmSelectChr.optNegative.Checked)
		PrintLine(fff, frmSelectChr.chkReplace.CheckState)
		PrintLine(fff, frmSelectChr.txtReplace.Text)
		PrintLine(fff, frmSelectChr.chkPre.CheckState)
		PrintLine(fff, frmSelectChr.txtPre.Text)
		PrintLine(fff, frmSelectChr.chkPost.CheckState)
		PrintLine(fff, frmSelectChr.txtPost.Text)
		PrintLine(fff, frmSelectChr.chkSpaceHan.CheckState)
		PrintLine(fff, frmSelectChr.chkSpaceZen.CheckState)
		PrintLine(fff, frmQKanji.optToNew.Checked)
		PrintLine(fff, frmQKanji.optToOld.Checked)
		PrintLine(fff, frmInsChr.txtInsString.Text)
		PrintLine(fff, frmInsChr.txtInsStep.Text)
		PrintLine(fff, frmInsChr.optStart0.Checked)
		PrintLine(fff, frmInsChr.optStart1.Checked)
		PrintLine(fff, frmDelChr.txtDelNum.Text)
		PrintLine(fff, frmDelChr.txtDelStep.Text)
		PrintLine(fff, frmDelChr.optStart0.Checked)
		PrintLine(fff, frmDelChr.optStart1.Checked)
		PrintLine(fff, frmInsString.chkInsMetacharacter1.CheckState)
		PrintLine(fff, frmInsString.chkInsMetacharacter2.CheckState)
		PrintLine(fff, frmInsString.chkInsMetacharacter3.CheckState)
		PrintLine(fff, frmInsString.chkInsMetacharacter4.CheckState)
		PrintLine(fff, frmInsString.chkInsMetacharacter5.CheckState)
		PrintLine(fff, frmKansuuji.optArabicKansuuji.Checked)
		PrintLine(fff, frmKansuuji.optKansuujiArabic.Checked)
		PrintLine(fff, frmKansuuji.chkOkKamma.CheckState)
		PrintLine(fff, frmKansuuji.chkDifficult.CheckState)
		PrintLine(fff, frmKansuuji.optArabic1.Checked)
		PrintLine(fff, frmKansuuji.optArabic2.Checked)
		PrintLine(fff, frmKansuuji.chkIncludeArabic.CheckState)
		PrintLine(fff, frmKansuuji.chkIncludeDifficult.CheckState)
		PrintLine(fff, frmKansuuji.chkKamma.CheckState)
		PrintLine(fff, frmKansuuji.optZenArabic.Checked)
		PrintLine(fff, frmKansuuji.optHanArabic.Checked)
		' This line always writes True, whatever the state of the forms, so the slot always holds
		' the same constant value.
		blnNullLineX = True
		PrintLine(fff, blnNullLineX)
		stringBuffer = frmMultiReplace.txtReplaceList.Text '置換リストに入れた文字列
		' Tabs are removed first because tabs are about to become the separator between list
		' entries. A tab the user typed would otherwise look like an extra entry break.
		stringBuffer = Replace(stringBuffer, vbTab, "") '先ずタブコードを削除する
		' CrLf must be replaced before the lone Cr and Lf. For example, "a" CrLf "b" gives "a" Tab
		' "b". If Cr were replaced first, the result would be "a" Tab Lf "b" and then "a" Tab Tab
		' "b", which adds an empty entry.
		stringBuffer = Replace(stringBuffer, vbCrLf, vbTab) 'Windows形式の改行コードをタブコードに置換する
		stringBuffer = Replace(stringBuffer, vbCr, vbTab) 'Mac形式の改行コードをタブコードに置換する
		stringBuffer = Replace(stringBuffer, vbLf, vbTab) 'Unix形式の改行コードをタブコードに置換する
		PrintLine(fff, stringBuffer)
		' The separator text is written without stripping. If it contained a line break, the
		' values after it would be shifted.
		PrintLine(fff, frmMultiReplace.txtReplaceSeparator.Text) '一括置換の場合のセパレータ文字列
		PrintLine(fff, frmMultiReplace.chkReplaceMetacharacterMulti.CheckState) '複数置換の場合メタキャラクタ使用有無
		PrintLine(fff, frmSelectChr.chkReplaceMetacharacter.CheckState) '文字列選択（頭と尻を残す）の場合のメタキャラクタ使用有無
		PrintLine(fff, frmSelectChr.chkPreMetacharacter.CheckState) '文字列選択（前を除く後ろを残す）の場合のメタキャラクタ使用有無
		PrintLine(fff, frmSelectChr.chkPostMetacharacter.CheckState) '文字列選択（前を残し後を除く）の場合のメタキャラクタ使用有無
		PrintLine(fff, frmInsChr.chkMetacharacter.CheckState) '文字挿入の場合のメタキャラクタ使用有無
		PrintLine(fff, frmTAB.chkTopOnly.CheckState) '05 Mar 2012
		PrintLine(fff, frmSelectLine.optAny.Checked)
		PrintLine(fff, frmSelectLine.optHead.Checked)
		PrintLine(fff, frmSelectLine.optTail.Checked)
		PrintLine(fff, frmZenkakuHankaku.chkZenkakuHirakana.CheckState)
		PrintLine(fff, frmZenkakuHankaku.optToKatakana.Checked)
		PrintLine(fff, frmZenkakuHankaku.optToHirakana.Checked)
		PrintLine(fff, frmZenkakuHankaku.chkChouon.CheckState)
		PrintLine(fff, frmJoinLine.chkBlancHan.CheckState)
		PrintLine(fff, frmJoinLine.chkBlancTab.CheckState) '09 Apr 2016
		' From here the ruby, bracket and frame check boxes are written through Checked, not
		' CheckState. These lines therefore take a different form from the earlier check box
		' lines, even though they come from the same kind of control.
		PrintLine(fff, frmRuby.chkChangeRuby.Checked)
		PrintLine(fff, frmRuby.chkCheckRuby.Checked)
		PrintLine(fff, frmRuby.optKakko2.Checked)
		PrintLine(fff, frmRuby.optKakko1.Checked)
		PrintLine(fff, frmRuby.chkDelRuby.Checked)
		PrintLine(fff, frmRuby.chkDelRubyBar.Checked)
		PrintLine(fff, frmRuby.chkDelSpace.Checked)
		PrintLine(fff, frmRuby.chkJoinRuby.Checked)
		PrintLine(fff, frmRuby.chkDelBar.Checked)
		PrintLine(fff, frmDelKakko.txtKakkoA.Text)
		PrintLine(fff, frmDelKakko.txtKakkoB.Text)
		PrintLine(fff, frmDelKakko.chkMetacharacter.Checked)
		PrintLine(fff, frmDelKakko.chkDelSelf.Checked)
		PrintLine(fff, frmDelKakko.chkIreko.Checked)
		PrintLine(fff, frmWakukakoi.optThin.Checked)
		PrintLine(fff, frmWakukakoi.optThick.Checked)
		PrintLine(fff, frmWakukakoi.optCustom.Checked)
		PrintLine(fff, frmWakukakoi.chkNoTop.Checked)
		PrintLine(fff, frmWakukakoi.chkNoBottom.Checked)
		PrintLine(fff, frmWakukakoi.txtTL.Text)
		PrintLine(fff, frmWakukakoi.txtTP.Text)
		PrintLine(fff, frmWakukakoi.txtTR.Text)
		PrintLine(fff, frmWakukakoi.txtLT.Text)
		PrintLine(fff, frmWakukakoi.txtRT.Text)
		PrintLine(fff, frmWakukakoi.txtBL.Text)
		PrintLine(fff, frmWakukakoi.txtBM.Text)
		PrintLine(fff, frmWakukakoi.txtBR.Text)
		PrintLine(fff, frmUpperLower.optHeadUpper.Checked)
		PrintLine(fff, frmUpperLower.optHeadLower.Checked)
		' Writes exactly 38 entries, newButtonClick(1) through newButtonClick(38). Element 0 is
		' never written. Changing the bound changes the number of lines and moves the colour and
		' window values that follow. The array must have an index of at least 38 or this loop
		' throws.
		For i = 1 To 38 '03 Apr 2018
			PrintLine(fff, newButtonClick(i))
		Next 
		' The colours are written one component per line: the old button colour R, G, B first,
		' then the new button colour R, G, B.
		PrintLine(fff, oldButtonColor_R)
		PrintLine(fff, oldButtonColor_G)
		PrintLine(fff, oldButtonColor_B)
		PrintLine(fff, newButtonColor_R)
		PrintLine(fff, newButtonColor_G)
		PrintLine(fff, newButtonColor_B)
		' The window is saved in the order Width, Height, Top, Left, with Top before Left. The
		' values are taken as they stand, with no check of the window state.
		PrintLine(fff, Me.Width)
		PrintLine(fff, Me.Height)
		PrintLine(fff, Me.Top)
		PrintLine(fff, Me.Left)
		' notStartRead is the final line of the file, so anything added after it stays clear of
		' the fixed positions above.
		PrintLine(fff, notStartRead)
		
		' This releases file number fff and completes the file. It is reached only if every write
		' above succeeded.
		FileClose(fff)
	End Sub
End Class

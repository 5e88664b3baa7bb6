' Restores the saved state of many dialog forms' controls, and some main-window globals, from a
' text settings file with one value per line. The first line carries a version marker. Files below
' 2.40 are rejected. Later lines are read in a fixed order, and extra blocks for 2.50, 2.51, 3.10,
' 3.20 and 3.30 are read only when the file's version reaches that value. Text boxes take lines
' unchanged, CheckState values go through CShort, Checked flags through CBool, and the 3.20 block
' fills numeric globals through CInt. Any read or conversion failure jumps to loadError, which
' either resets everything through initialize or just stops, depending on loadMode.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports Microsoft.Win32
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Reads the file named by optionFile from top to bottom in one pass. On success the file is
	''' closed and clearButtonClickArray is called. The rejection path and both error paths close
	''' the file but never make that call.
	''' </summary>
	Public Sub LoadOption()
		Dim readData As String
		Dim i As Integer
		' strVer holds the four-character version text that every version gate below compares
		' against. strWork holds the one separator character used when the replacement list is
		' rebuilt.
		Dim strVer, strWork As String
		Dim blnOkNumber As Boolean
		
		Dim myNumber As Short
		' FreeFile hands out a file number that is not currently open, so this read does not
		' collide with other numbered files the program may hold open.
		myNumber = FreeFile
		
		' Opened for sequential text input. Each later LineInput returns the next line without its
		' line terminator.
		FileOpen(myNumber, optionFile, OpenMode.Input)
		' The handler is armed before the first read, so an empty file, which fails at end of file
		' on the first LineInput, is reported through loadError rather than raised to the caller.
		On Error GoTo loadError
		readData = LineInput(myNumber)
		' For a first line such as "Settings Ver3.20", InStr finds "Ver" at position 10, so Mid
		' starts at 13 and takes four characters, giving "3.20". If "Ver" is absent, InStr returns
		' 0 and Mid takes characters 3 to 6 instead.
		strVer = Mid(readData, InStr(readData, "Ver") + 3, 4)
		
		' Version gates here and below compare strings character by character, not numbers. "2.39"
		' is below "2.40" and is rejected, while "3.30" passes because '3' sorts after '2' at the
		' first character.
		If strVer < "2.40" Then
			VB.Beep()
			' Nothing has been assigned to any control or global yet on this path, so the current
			' settings stay exactly as they were.
			Call MessageBox.Show("バージョンが異なるため、" & vbCrLf & "この設定保存ファイルは利用できません　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			' Closes the file before leaving, since this path does not go through the error
			' handler.
			FileClose(myNumber)
			Exit Sub
		End If
		
		' From here on, any failed conversion (CShort or CBool on unexpected text, CInt on a
		' non-number) or a read past the end of the file jumps to loadError. Controls already
		' filled before the failure keep their new values. A missing file at FileOpen raises
		' before this handler is set up and goes to the caller.
		On Error GoTo loadError
		
		' Base block, present in every accepted file. Each LineInput consumes one line and feeds
		' one control, so a line's position alone decides which control it sets. Adding, removing
		' or reordering any read shifts every value after it.
		readData = LineInput(myNumber)
		' Text values go in as read, with no trimming or numeric check. A count or number stays
		' plain text until the owning form uses it.
		frmSplitLine.txtColumn.Text = readData '分割文字数
		readData = LineInput(myNumber)
		' CShort turns the stored number into a CheckState value (0 unchecked, 1 checked, 2
		' indeterminate). Option Strict Off lets the Short go into the enum property without a
		' cast. Non-numeric text raises here.
		frmSplitLine.chkDelTopSpace.CheckState = CShort(readData) '分割時先頭スペース削除
		readData = LineInput(myNumber)
		frmSplitLine.chkGyoutou.CheckState = CShort(readData) '行頭条件指定
		readData = LineInput(myNumber)
		' CBool accepts "True" or "False" in any letter case, and also numeric text where "0"
		' gives False and any other number True. Any other text raises and ends the load.
		frmSplitLine.optGyoutou1.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmSplitLine.optGyoutou2.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmSplitLine.txtGyoutouChrs.Text = readData '行頭文字
		readData = LineInput(myNumber)
		frmSplitLine.chkGyoumatsu.CheckState = CShort(readData) '行末条件指定
		readData = LineInput(myNumber)
		frmSplitLine.txtGyoumatsuChrs.Text = readData '行末文字
		
		' frmJoinLine values are not contiguous in the file. These three come first, chkDanraku
		' follows the frmZenHanSpace pair, and chkBlancHan and chkBlancTab come only in the 2.51
		' block.
		readData = LineInput(myNumber)
		frmJoinLine.chkBlanc.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmJoinLine.chkOtherChrs.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmJoinLine.txtOtherChrs.Text = readData '結合文字
		
		' Six lines for the Zenkaku side of frmZenkakuHankaku: five check states, then the
		' txtZenkakuKigou text.
		readData = LineInput(myNumber)
		frmZenkakuHankaku.chkZenkakuNumber.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmZenkakuHankaku.chkZenkakuAlpha.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmZenkakuHankaku.chkZenkakuSpace.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmZenkakuHankaku.chkZenkakuKana.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmZenkakuHankaku.chkZenkakuKigou.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmZenkakuHankaku.txtZenkakuKigou.Text = readData '全角記号文字
		
		' Mirrors the previous group line for line for the Hankaku side, so the two groups must
		' stay the same length and order.
		readData = LineInput(myNumber)
		frmZenkakuHankaku.chkHankakuNumber.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmZenkakuHankaku.chkHankakuAlpha.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmZenkakuHankaku.chkHankakuSpace.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmZenkakuHankaku.chkHankakuKana.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmZenkakuHankaku.chkHankakuKigou.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmZenkakuHankaku.txtHankakuKigou.Text = readData '半角記号文字
		
		' Only the first two frmTAB flags are here. optTabSpace and optSpaceTab come later in the
		' base block, and chkTopOnly comes in the 2.50 block.
		readData = LineInput(myNumber)
		frmTAB.OptTAB4.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmTAB.optTAB8.Checked = CBool(readData)
		
		' Five frmKansuuji flags. The 2.50 block adds further frmKansuuji options and check boxes
		' after these.
		readData = LineInput(myNumber)
        frmKansuuji.optKansuuji1.Checked = CBool(readData)
        readData = LineInput(myNumber)
        frmKansuuji.optKansuuji2.Checked = CBool(readData)
        readData = LineInput(myNumber)
        frmKansuuji.optZenkaku.Checked = CBool(readData)
        readData = LineInput(myNumber)
        frmKansuuji.optHankaku.Checked = CBool(readData)
        readData = LineInput(myNumber)
        frmKansuuji.optBoth.Checked = CBool(readData)
		
		' One text line, then one check state, for frmZenHanSpace.
		readData = LineInput(myNumber)
		frmZenHanSpace.txtSpaceChrs.Text = readData '空白区切文字
		readData = LineInput(myNumber)
		frmZenHanSpace.chkZenHanSpace.CheckState = CShort(readData) '全半区切
		
		' This frmJoinLine check box sits between the frmZenHanSpace and frmDelString groups
		' rather than with the other frmJoinLine values.
		readData = LineInput(myNumber)
		frmJoinLine.chkDanraku.CheckState = CShort(readData) '段落のみ行結合
		
		' frmDelString uses two parallel sets of six lines each, a plain one and an X-suffixed
		' one. Each set has three flags followed by three texts in the same order, so both sets
		' must change together.
		readData = LineInput(myNumber)
		frmDelString.optDelNum.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmDelString.optDelStr1.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmDelString.optDelStr2.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmDelString.txtDelNumber.Text = readData '削除文字数
		readData = LineInput(myNumber)
		frmDelString.txtDelStr1.Text = readData '削除文字列1
		readData = LineInput(myNumber)
		frmDelString.txtDelStr2.Text = readData '削除文字列2
		
		readData = LineInput(myNumber)
		frmDelString.optDelNumX.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmDelString.optDelStr1X.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmDelString.optDelStr2X.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmDelString.txtDelNumberX.Text = readData '削除文字数
		readData = LineInput(myNumber)
		frmDelString.txtDelStr1X.Text = readData '削除文字列1
		readData = LineInput(myNumber)
		frmDelString.txtDelStr2X.Text = readData '削除文字列2
		
		' Two more frmDelString flags follow the X set, making fourteen frmDelString lines in all.
		readData = LineInput(myNumber)
		frmDelString.optDelTop.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmDelString.optDelBottom.Checked = CBool(readData)
		
		' Second pair of frmTAB flags, separated in the file from OptTAB4 and optTAB8.
		readData = LineInput(myNumber)
		frmTAB.optTabSpace.Checked = CBool(readData) 'TABをスペースに
        readData = LineInput(myNumber)
		frmTAB.optSpaceTab.Checked = CBool(readData) 'スペースをTABに
		
		' A single text line for frmDelNulLine, taken as read.
		readData = LineInput(myNumber)
		frmDelNulLine.txtNulLineMax.Text = readData '連続空白行制限数
		
		' One text and four flags for frmSelectLine. The 2.50 block later adds optAny, optHead and
		' optTail.
		readData = LineInput(myNumber)
		frmSelectLine.txtSelect.Text = readData
		readData = LineInput(myNumber)
		frmSelectLine.optSelectLineRemain.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmSelectLine.optSelectLineRemove.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmSelectLine.optDelete.Checked = CBool(readData)
        readData = LineInput(myNumber)
        frmSelectLine.optNulLine.Checked = CBool(readData)
		
		' One check state and one text for frmUniqueDelimit.
		readData = LineInput(myNumber)
		frmUniqueDelimit.chkUniqueDelimit.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmUniqueDelimit.txtUniqueDelimitString.Text = readData
		
		' Six frmSort flags: four mode flags, then two direction flags.
		readData = LineInput(myNumber)
		frmSort.optSortModeString.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmSort.optSortModeNumber.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmSort.optSortModeLength.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmSort.optSortModeColumn.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmSort.optSortDirectUp.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmSort.optSortDirectDown.Checked = CBool(readData)
		
		' Three more frmSort flags for the string mode, read right after the direction pair.
		readData = LineInput(myNumber)
		frmSort.optSortModeString1.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmSort.optSortModeString0.Checked = CBool(readData)
		readData = LineInput(myNumber)
        frmSort.optSortModeStringJIS.Checked = CBool(readData)
		
		' Three frmAddNumber text lines taken verbatim, followed by four flags.
		readData = LineInput(myNumber)
		frmAddNumber.txtAddNumber.Text = readData
		readData = LineInput(myNumber)
		frmAddNumber.txtStepNumber.Text = readData
		readData = LineInput(myNumber)
		frmAddNumber.txtNumberFormat.Text = readData
		readData = LineInput(myNumber)
		frmAddNumber.optFillSpace.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmAddNumber.optFillZero.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmAddNumber.optAddTop.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmAddNumber.optAddBottom.Checked = CBool(readData)
		
		' Two further frmAddNumber flags, optNarrow then optWide.
		readData = LineInput(myNumber)
		frmAddNumber.optNarrow.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmAddNumber.optWide.Checked = CBool(readData)
		
		' A single text line for frmDupLine.
		readData = LineInput(myNumber)
		frmDupLine.txtDupNumber.Text = readData
		
		' Six frmUpperLower flags. The 3.10 block adds optHeadUpper and optHeadLower at the end of
		' the file.
		readData = LineInput(myNumber)
		frmUpperLower.optToUpper.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmUpperLower.optToLower.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmUpperLower.optBoth.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmUpperLower.optHan.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmUpperLower.optZen.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmUpperLower.optZenHan.Checked = CBool(readData)
		
		' Three frmDelSpace check states, converted with CShort.
		readData = LineInput(myNumber)
		frmDelSpace.chkHeadSpace.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmDelSpace.chkTailSpace.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmDelSpace.chkMidSpace.CheckState = CShort(readData)
		
		' Three frmKana flags come first. Two frmZenkakuHankaku flags follow before the frmRomaji
		' run starts, so this stretch mixes three forms.
		readData = LineInput(myNumber)
		frmKana.optHirakana.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmKana.optKatakana.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmKana.optBoth.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmZenkakuHankaku.optZenkaku.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmZenkakuHankaku.optHankaku.Checked = CBool(readData)
		readData = LineInput(myNumber)
		' frmRomaji takes 33 consecutive lines. Most are flags read with CBool, but chkQuote,
		' chkPeriod, chkQuoteR and chkPeriodR are check states read with CShort, so their lines
		' must hold numbers.
		frmRomaji.optToRomaji.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optFromRomaji.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optHirakana.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optKatakana.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optBoth.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optUpper.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optLower.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optHepburn.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optKunrei.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optWoO.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optWoWo.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optBoin.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optH.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optMinus.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optN.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optM.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.chkQuote.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmRomaji.chkPeriod.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmRomaji.optToHirakana.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optToKatakana.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optWi1.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optWi2.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optWi3.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optWe1.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optWe2.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optWe3.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optWo1.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optWo2.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optWo3.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optTiTu_H.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.optTiTu_K.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmRomaji.chkQuoteR.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmRomaji.chkPeriodR.CheckState = CShort(readData)
		
		' Six frmInsLine lines: a text, a check state, two texts, then two flags.
		readData = LineInput(myNumber)
		frmInsLine.txtInsertLine.Text = readData
		readData = LineInput(myNumber)
		frmInsLine.chkMetaCheracter.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmInsLine.txtInsertNum.Text = readData
		readData = LineInput(myNumber)
		frmInsLine.txtInsertStep.Text = readData
		readData = LineInput(myNumber)
		frmInsLine.optStart0.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsLine.optStart1.Checked = CBool(readData)
		
		' frmInsString has five slots of four lines each: option flag, text, top flag, bottom
		' flag. The metacharacter check box for each slot is read only in the 2.50 block.
		readData = LineInput(myNumber)
		frmInsString.optInsString1.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.txtInsString1.Text = readData
		readData = LineInput(myNumber)
		frmInsString.optInsTop1.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.optInsBottom1.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.optInsString2.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.txtInsString2.Text = readData
		readData = LineInput(myNumber)
		frmInsString.optInsTop2.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.optInsBottom2.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.optInsString3.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.txtInsString3.Text = readData
		readData = LineInput(myNumber)
		frmInsString.optInsTop3.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.optInsBottom3.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.optInsString4.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.txtInsString4.Text = readData
		readData = LineInput(myNumber)
		frmInsString.optInsTop4.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.optInsBottom4.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.optInsString5.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.txtInsString5.Text = readData
		readData = LineInput(myNumber)
		frmInsString.optInsTop5.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsString.optInsBottom5.Checked = CBool(readData)
		
		' frmReplaceString has five slots of four lines each: option flag, X text, Y text and a
		' metacharacter check state. A file that drops a slot shifts all later reads.
		readData = LineInput(myNumber)
		frmReplaceString.optReplaceString1.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmReplaceString.txtReplaceStringX1.Text = readData
		readData = LineInput(myNumber)
		frmReplaceString.txtReplaceStringY1.Text = readData
		readData = LineInput(myNumber)
		frmReplaceString.chkReplaceMetacharacter1.CheckState = CShort(readData)
		
		readData = LineInput(myNumber)
		frmReplaceString.optReplaceString2.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmReplaceString.txtReplaceStringX2.Text = readData
		readData = LineInput(myNumber)
		frmReplaceString.txtReplaceStringY2.Text = readData
		readData = LineInput(myNumber)
		frmReplaceString.chkReplaceMetacharacter2.CheckState = CShort(readData)
		
		readData = LineInput(myNumber)
		frmReplaceString.optReplaceString3.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmReplaceString.txtReplaceStringX3.Text = readData
		readData = LineInput(myNumber)
		frmReplaceString.txtReplaceStringY3.Text = readData
		readData = LineInput(myNumber)
		frmReplaceString.chkReplaceMetacharacter3.CheckState = CShort(readData)
		
		readData = LineInput(myNumber)
		frmReplaceString.optReplaceString4.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmReplaceString.txtReplaceStringX4.Text = readData
		readData = LineInput(myNumber)
		frmReplaceString.txtReplaceStringY4.Text = readData
		readData = LineInput(myNumber)
		frmReplaceString.chkReplaceMetacharacter4.CheckState = CShort(readData)
		
		readData = LineInput(myNumber)
		frmReplaceString.optReplaceString5.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmReplaceString.txtReplaceStringX5.Text = readData
		readData = LineInput(myNumber)
		frmReplaceString.txtReplaceStringY5.Text = readData
		readData = LineInput(myNumber)
		frmReplaceString.chkReplaceMetacharacter5.CheckState = CShort(readData)
		
		' Ten frmMergeLine flags, read in pairs of related options.
		readData = LineInput(myNumber)
		frmMergeLine.optMergeLineTail.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmMergeLine.optMergeLineHead.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmMergeLine.optMergeLineBefore.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmMergeLine.optMergeLineAfter.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmMergeLine.optMergeLineOverWrite.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmMergeLine.optMergeLineOverWriteX.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmMergeLine.optMergeLineSelectHistory.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmMergeLine.optMergeLineSelectHistoryX.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmMergeLine.optMergeLinePre.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmMergeLine.optMergeLinePost.Checked = CBool(readData)
		
		' frmDelLine uses two texts followed by two flags. frmInsChr and frmDelChr below use the
		' same four-line shape.
		readData = LineInput(myNumber)
		frmDelLine.txtDelNum.Text = readData
		readData = LineInput(myNumber)
		frmDelLine.txtDelStep.Text = readData
		readData = LineInput(myNumber)
		frmDelLine.optStart0.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmDelLine.optStart1.Checked = CBool(readData)
		
		' One text then three alignment flags for frmEqualLineLength.
		readData = LineInput(myNumber)
		frmEqualLineLength.txtAddChr.Text = readData
		readData = LineInput(myNumber)
		frmEqualLineLength.optLeft.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmEqualLineLength.optRight.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmEqualLineLength.optCenter.Checked = CBool(readData)
		
		' A single text line for frmDupString.
		readData = LineInput(myNumber)
		frmDupString.txtDupNumber.Text = readData
		
		' One text and two check states for frmIndent.
		readData = LineInput(myNumber)
		frmIndent.txtIndentNum.Text = readData
		readData = LineInput(myNumber)
		frmIndent.chkTAB.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmIndent.chkZenkaku.CheckState = CShort(readData)
		
		' frmSelectChr takes 37 lines. Check states, texts and the optPositive and optNegative
		' flags are interleaved, so each line's conversion depends on its exact position. Its
		' metacharacter check boxes come only in the 2.50 block.
		readData = LineInput(myNumber)
		frmSelectChr.chkHanAll.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkHanNumber.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkHanUpper.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkHanLower.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkHanKana.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkZenAll.CheckState = CShort(readData)
		
		readData = LineInput(myNumber)
		frmSelectChr.chkZenNumber.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkZenUpper.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkZenLower.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkZenHirakana.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkZenKatakana.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkKanji1.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkKanji2.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkJouyou.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkJinmei.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkGreek.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkRussian.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkSchool1.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkSchool2.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkSchool3.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkSchool4.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkSchool5.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkSchool6.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkSpecial.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkOthers.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.txtOthers.Text = readData
		readData = LineInput(myNumber)
		frmSelectChr.optPositive.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmSelectChr.optNegative.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkReplace.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.txtReplace.Text = readData
		readData = LineInput(myNumber)
		frmSelectChr.chkPre.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.txtPre.Text = readData
		readData = LineInput(myNumber)
		frmSelectChr.chkPost.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.txtPost.Text = readData
		readData = LineInput(myNumber)
		frmSelectChr.chkSpaceHan.CheckState = CShort(readData)
		readData = LineInput(myNumber)
		frmSelectChr.chkSpaceZen.CheckState = CShort(readData)
		
		' Two frmQKanji flags.
		readData = LineInput(myNumber)
		frmQKanji.optToNew.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmQKanji.optToOld.Checked = CBool(readData)
		
		' Four frmInsChr lines: two texts, then two flags.
		readData = LineInput(myNumber)
		frmInsChr.txtInsString.Text = readData
		readData = LineInput(myNumber)
		frmInsChr.txtInsStep.Text = readData
		readData = LineInput(myNumber)
		frmInsChr.optStart0.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmInsChr.optStart1.Checked = CBool(readData)
		
		' Four frmDelChr lines. These are the last values of the base block, so a 2.40-level file
		' ends its data here.
		readData = LineInput(myNumber)
		frmDelChr.txtDelNum.Text = readData
		readData = LineInput(myNumber)
		frmDelChr.txtDelStep.Text = readData
		readData = LineInput(myNumber)
		frmDelChr.optStart0.Checked = CBool(readData)
		readData = LineInput(myNumber)
		frmDelChr.optStart1.Checked = CBool(readData)
		
        ' The blocks are cumulative. For strVer "2.51", the code reads the base block, this block
        ' and the 2.51 block, skips 3.10, takes the 3.20 defaults and sets notStartRead False. For
        ' "3.10", it also reads the 3.10 block but still uses the 3.20 defaults.
        If strVer >= "2.50" Then
            readData = LineInput(myNumber)
            ' Five frmInsString metacharacter check states, one per slot, in slot order.
            frmInsString.chkInsMetacharacter1.CheckState = CShort(readData) '挿入文字1メタ文字
            readData = LineInput(myNumber)
            frmInsString.chkInsMetacharacter2.CheckState = CShort(readData) '挿入文字2メタ文字
            readData = LineInput(myNumber)
            frmInsString.chkInsMetacharacter3.CheckState = CShort(readData) '挿入文字3メタ文字
            readData = LineInput(myNumber)
            frmInsString.chkInsMetacharacter4.CheckState = CShort(readData) '挿入文字4メタ文字
            readData = LineInput(myNumber)
            frmInsString.chkInsMetacharacter5.CheckState = CShort(readData) '挿入文字5メタ文字
            ' Further frmKansuuji settings, mixing flags read with CBool and check states read
            ' with CShort.
            readData = LineInput(myNumber)
            frmKansuuji.optArabicKansuuji.Checked = CBool(readData) '漢数字アラビヤ数字変換
            readData = LineInput(myNumber)
            frmKansuuji.optKansuujiArabic.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmKansuuji.chkOkKamma.CheckState = CShort(readData)
            readData = LineInput(myNumber)
            frmKansuuji.chkDifficult.CheckState = CShort(readData)
            readData = LineInput(myNumber)
            frmKansuuji.optArabic1.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmKansuuji.optArabic2.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmKansuuji.chkIncludeArabic.CheckState = CShort(readData)
            readData = LineInput(myNumber)
            frmKansuuji.chkIncludeDifficult.CheckState = CShort(readData)
            readData = LineInput(myNumber)
            frmKansuuji.chkKamma.CheckState = CShort(readData)
            readData = LineInput(myNumber)
            frmKansuuji.optZenArabic.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmKansuuji.optHanArabic.Checked = CBool(readData)

            readData = LineInput(myNumber)
            blnOkNumber = CBool(readData)

            ' The replacement list is read as a single line, so entries on several lines must be
            ' packed into that one line. The conversion after the 2.51 block turns it back into
            ' separate lines.
            readData = LineInput(myNumber)
            frmMultiReplace.txtReplaceList.Text = readData
            readData = LineInput(myNumber)
            frmMultiReplace.txtReplaceSeparator.Text = readData
            readData = LineInput(myNumber)
            frmMultiReplace.chkReplaceMetacharacterMulti.CheckState = CShort(readData)
            ' Three frmSelectChr metacharacter check states, one frmInsChr check state, then the
            ' frmTAB check box in the next group.
            readData = LineInput(myNumber)
		    frmSelectChr.chkReplaceMetacharacter.CheckState = CShort(readData)
		    readData = LineInput(myNumber)
		    frmSelectChr.chkPreMetacharacter.CheckState = CShort(readData)
		    readData = LineInput(myNumber)
		    frmSelectChr.chkPostMetacharacter.CheckState = CShort(readData)
            readData = LineInput(myNumber)
            frmInsChr.chkMetacharacter.CheckState = CShort(readData)

            readData = LineInput(myNumber)
            frmTAB.chkTopOnly.CheckState = CShort(readData)

            ' The three frmSelectLine flags that end the 2.50 block.
            readData = LineInput(myNumber)
            frmSelectLine.optAny.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmSelectLine.optHead.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmSelectLine.optTail.Checked = CBool(readData)
        End If

        ' The 2.51 block adds four frmZenkakuHankaku values and two frmJoinLine check states.
        If strVer >= "2.51" Then
            readData = LineInput(myNumber)
            frmZenkakuHankaku.chkZenkakuHirakana.CheckState = CShort(readData)
            readData = LineInput(myNumber)
            frmZenkakuHankaku.optToKatakana.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmZenkakuHankaku.optToHirakana.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmZenkakuHankaku.chkChouon.CheckState = CShort(readData)

            readData = LineInput(myNumber)
            frmJoinLine.chkBlancHan.CheckState = CShort(readData)
            readData = LineInput(myNumber)
            frmJoinLine.chkBlancTab.CheckState = CShort(readData)
        End If
        ' Runs for every accepted version. Below 2.60, each doubled separator character marks a
        ' break. With separator "," the list "a,b,,c,d" becomes "a,b," then a line break, then
        ' ",c,d". Only the first character of txtReplaceSeparator is used.
        If strVer < "2.60" Then
            strWork = VB.Left(frmMultiReplace.txtReplaceSeparator.Text, 1)
            frmMultiReplace.txtReplaceList.Text = Replace(frmMultiReplace.txtReplaceList.Text, strWork & strWork, strWork & vbCrLf & strWork)
        Else
            strWork = VB.Left(frmMultiReplace.txtReplaceSeparator.Text, 1)
            ' From 2.60 on, every tab in the stored line becomes a line break, so "a,b" TAB "c,d"
            ' is restored as two lines.
            frmMultiReplace.txtReplaceList.Text = Replace(frmMultiReplace.txtReplaceList.Text, vbTab, vbCrLf)
        End If

        ' The 3.10 block fills frmRuby, frmDelKakko, frmWakukakoi and frmUpperLower. Its check
        ' boxes are set through Checked with CBool, not through CheckState with CShort.
        If strVer >= "3.10" Then
            readData = LineInput(myNumber)
            frmRuby.chkChangeRuby.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmRuby.chkCheckRuby.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmRuby.optKakko2.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmRuby.optKakko1.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmRuby.chkDelRuby.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmRuby.chkDelRubyBar.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmRuby.chkDelSpace.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmRuby.chkJoinRuby.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmRuby.chkDelBar.Checked = CBool(readData)
            ' Two frmDelKakko texts, then three frmDelKakko flags.
            readData = LineInput(myNumber)
            frmDelKakko.txtKakkoA.Text = readData
            readData = LineInput(myNumber)
            frmDelKakko.txtKakkoB.Text = readData
            readData = LineInput(myNumber)
            frmDelKakko.chkMetacharacter.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmDelKakko.chkDelSelf.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmDelKakko.chkIreko.Checked = CBool(readData)

            ' frmWakukakoi has five flags, then eight text lines in the fixed order TL, TP, TR,
            ' LT, RT, BL, BM, BR.
            readData = LineInput(myNumber)
            frmWakukakoi.optThin.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmWakukakoi.optThick.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmWakukakoi.optCustom.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmWakukakoi.chkNoTop.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmWakukakoi.chkNoBottom.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmWakukakoi.txtTL.Text = readData
            readData = LineInput(myNumber)
            frmWakukakoi.txtTP.Text = readData
            readData = LineInput(myNumber)
            frmWakukakoi.txtTR.Text = readData
            readData = LineInput(myNumber)
            frmWakukakoi.txtLT.Text = readData
            readData = LineInput(myNumber)
            frmWakukakoi.txtRT.Text = readData
            readData = LineInput(myNumber)
            frmWakukakoi.txtBL.Text = readData
            readData = LineInput(myNumber)
            frmWakukakoi.txtBM.Text = readData
            readData = LineInput(myNumber)
            frmWakukakoi.txtBR.Text = readData

            ' The last two frmUpperLower flags, stored well after the other six.
            readData = LineInput(myNumber)
            frmUpperLower.optHeadUpper.Checked = CBool(readData)
            readData = LineInput(myNumber)
            frmUpperLower.optHeadLower.Checked = CBool(readData)
        End If
        ' From 3.20 on, the file also holds main-window state in globals, not in form controls.
        ' Every one of these lines is converted with CInt, so non-numeric text raises.
        If strVer >= "3.20" Then
            ' Exactly 38 lines go into indices 1 through 38 of newButtonClick. Index 0 is not
            ' touched here.
            For i = 1 To 38
                newButtonClick(i) = CInt(LineInput(myNumber))
            Next

            ' Six lines hold two RGB triples, old colour first and then new, one component per
            ' line.
            oldButtonColor_R = CInt(LineInput(myNumber))
            oldButtonColor_G = CInt(LineInput(myNumber))
            oldButtonColor_B = CInt(LineInput(myNumber))
            newButtonColor_R = CInt(LineInput(myNumber))
            newButtonColor_G = CInt(LineInput(myNumber))
            newButtonColor_B = CInt(LineInput(myNumber))

            ' Four lines in the order width, height, top, left, with top stored before left.
            meWidth = CInt(LineInput(myNumber))
            meHeight = CInt(LineInput(myNumber))
            meTop = CInt(LineInput(myNumber))
            meLeft = CInt(LineInput(myNumber))
        Else
            ' Files before 3.20 carry no per-button values, so all 38 entries are reset to 0
            ' instead of keeping values from an earlier load.
            For i = 1 To 38
                newButtonClick(i) = 0
            Next

            ' Each colour component falls back to the matching R0, G0 or B0 global.
            oldButtonColor_R = oldButtonColor_R0
            oldButtonColor_G = oldButtonColor_G0
            oldButtonColor_B = oldButtonColor_B0
            newButtonColor_R = newButtonColor_R0
            newButtonColor_G = newButtonColor_G0
            newButtonColor_B = newButtonColor_B0

            ' Default window is 530 by 460 at position 0, 0.
            meWidth = 530
            meHeight = 460
            meTop = 0
            meLeft = 0
        End If
        ' 3.30 adds one flag line. Older files force notStartRead to False, so a value left by a
        ' previous load does not carry over.
        If strVer >= "3.30" Then
            notStartRead = CBool(LineInput(myNumber))
        Else
            notStartRead = False
        End If
        ' Applies after either branch. A stored width of 400 is raised to 530, while height, top
        ' and left have no such floor.
        If meWidth < 530 Then
            meWidth = 530
        End If

        ' Success path. Any lines after the last read are ignored, and the file is closed before
        ' clearButtonClickArray runs.
        FileClose(myNumber)
        Call clearButtonClickArray()
        Exit Sub

' Reached from any runtime error raised after the handler was armed. Leaving through End Sub
' clears the error, so the caller sees no exception after either message.
loadError:
		' loadMode chooses the recovery. 0 warns that settings will be reset, closes the file and
		' calls initialize. Any other value warns that loading is stopped and closes the file, and
		' nothing undoes the values already applied.
		If loadMode = 0 Then
			Beep()
			MessageBox.Show("内容に異常があるため、" & vbCrLf & "この設定保存ファイルは利用できません　　" & vbCrLf & vbCrLf & "設定を初期化します　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			FileClose(myNumber)
			' initialize runs only after the file number has been released by FileClose.
			Call initialize()
		Else
            Beep()
            MessageBox.Show("内容に異常があるため、" & vbCrLf & "この設定保存ファイルは利用できません　　" & vbCrLf & vbCrLf & "読み込みを中断します　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			FileClose(myNumber)
		End If
	End Sub
End Class

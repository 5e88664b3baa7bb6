' Builds a string of the characters available in code page 932 (Shift JIS), in code order, and
' stores it in the class field JISchr. The other two methods switch the form's command buttons
' between usable and unusable. DisableAllButton sets the wait cursor and then disables the
' buttons. RecoverAllButton re-enables them, calls EnableButton, and then restores the default
' cursor.
Imports VB = Microsoft.VisualBasic
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
#End Region 
	''' <summary>
	''' The result goes into JISchr rather than being returned, so callers must run this before they
	''' read that field.
	''' </summary>
	Public Sub orderList()
		' JIS（シフトJIS）コード順の文字列：1バイト文字（&H20～&H7E、&HA1～&HDF）に続けて
		' 2バイト文字（&H8140～&HFC4B）のうち文字のあるもの。同じ文字は最初の位置だけに置く
		Dim sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
		' Collects the characters in the order the two loops visit their codes, so a character's
		' position in JISchr follows its first code value.
		Dim chrList As New System.Text.StringBuilder
		' HashSet.Add returns False for a string it already holds, which lets the second loop use
		' it as both the duplicate test and the record of what has been added.
		Dim used As New System.Collections.Generic.HashSet(Of String)
		Dim code As Integer
		Dim moji As String
		' Codes &H7F to &HA0 are skipped by the test below, so only the two single-byte ranges
		' described above are decoded.
		For code = &H20 To &HDF
			If code <= &H7E Or code >= &HA1 Then
				' The Integer is converted implicitly to a Byte, which works because every code
				' here lies between &H20 and &HDF.
				moji = sjis.GetString(New Byte() {code})
				used.Add(moji)
				chrList.Append(moji)
			End If
		Next code
		' Every code in the range is tried, including ones whose trail byte cannot form a
		' character, and the filter below removes those.
		For code = &H8140 To &HFC4B
			' Splits the code into a lead byte and a trail byte. For example, &H8140 becomes &H81
			' and &H40.
			moji = sjis.GetString(New Byte() {code \ 256, code Mod 256})
			' A pair with no character mapping decodes to "?" or U+FFFD, or to more than one char,
			' so it is skipped. A side effect is that a pair which genuinely maps to "?" is also
			' dropped, but the single-byte loop has already added "?".
			If moji.Length = 1 And moji <> "?" And moji <> ChrW(&HFFFD) Then
				' If a double-byte code decodes to a character that is already present, for
				' example one produced by a single-byte code, it is not appended again. This keeps
				' only the first position of each character.
				If used.Add(moji) Then chrList.Append(moji)
			End If
		Next code
		JISchr = chrList.ToString
	End Sub
	'-------------------------------------------------
	'全てのボタンを使用可能に戻す
	'-------------------------------------------------
	Public Sub RecoverAllButton()
		cmdSplitLine.Enabled = True
		cmdJoinLine.Enabled = True
		cmdSort.Enabled = True
		cmdZenHanSpace.Enabled = True
		cmdAddNumber.Enabled = True
		cmdTABConvert.Enabled = True
		cmdKansuuji.Enabled = True
		cmdUpperLower.Enabled = True
		cmdNECgaiji.Enabled = True
		cmdHTML.Enabled = True
		cmdRemoveSpace.Enabled = True
		cmdGyoujunHanten.Enabled = True
		cmdReverse.Enabled = True
		cmdReplaceString.Enabled = True
		cmdInsString.Enabled = True
		cmdDelString.Enabled = True
		cmdUnique.Enabled = True
		cmdSelectLine.Enabled = True
		cmdClear.Enabled = True
		cmdCancel.Enabled = True
		cmdUndo.Enabled = True
		cmmGetNewClip.Enabled = True
		cmdSetClip.Enabled = True
		cmdSetEnd.Enabled = True
		cmdFix.Enabled = True
		cmdRomaji.Enabled = True
		cmdKana.Enabled = True
		cmdZenkakuHankaku.Enabled = True
		cmdDelNulLine.Enabled = True
		cmdDupLine.Enabled = True
		cmdInsertLine.Enabled = True
		cmdCountLine.Enabled = True
		cmdMergeLine.Enabled = True
		cmdDelLine.Enabled = True
		cmdIndent.Enabled = True
		cmdEqualLineLength.Enabled = True
		cmdDupString.Enabled = True
		cmdSelectChr.Enabled = True
		cmdQKanji.Enabled = True
		cmdInsChr.Enabled = True
		cmdDelChr.Enabled = True
		cmdSelectKana.Enabled = True
		cmdSelectUpperLower.Enabled = True
		cmdSelectZenkakuHankaku.Enabled = True
		cmdSetSpaceChrs.Enabled = True
		cmdSetQKanji.Enabled = True
		cmdSelectRomaji.Enabled = True
		cmdSetKansuuji.Enabled = True
		cmdSetTAB.Enabled = True
		cmdSetAddNumber.Enabled = True
		cmdSetInsChr.Enabled = True
		cmdSetDelChr.Enabled = True
		cmdSetInsertLine.Enabled = True
		cmdSetDelLine.Enabled = True
		cmdSetDupNum.Enabled = True
		cmdSetDupString.Enabled = True
		cmdSetSplit.Enabled = True
		cmdSetDanraku.Enabled = True
		cmdSetSelectLine.Enabled = True
		cmdSetMergeLine.Enabled = True
		cmdSetSort.Enabled = True
		cmdSetUniqueDelimit.Enabled = True
		cmdSetSelectChr.Enabled = True
		cmdSetReplaceString.Enabled = True
		cmdSetInsString.Enabled = True
		cmdSetDelString.Enabled = True
		cmdSelectRemoveSpace.Enabled = True
		cmdSetDelNum.Enabled = True
		cmdSetEqualLineLength.Enabled = True
		cmdSetIndent.Enabled = True
		
		cmdSetRuby.Enabled = True
		cmdRuby.Enabled = True
		cmdSetMultiReplace.Enabled = True
		cmdMultiReplace.Enabled = True
		cmdSetDelKakko.Enabled = True
		cmdDelKakko.Enabled = True
		cmdSetWakukakoi.Enabled = True
		cmdWakukakoi.Enabled = True
		' EnableButton runs after the blanket enabling, so any Enabled values it sets override the
		' True values assigned above.
		EnableButton()
		' Restoring the cursor last mirrors DisableAllButton, which sets the wait cursor first.
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
	'-------------------------------------------------
	'全てのボタンを使用不能にする
	'-------------------------------------------------
	Public Sub DisableAllButton()
		' The wait cursor is set before any button is disabled. Code that calls this method is
		' expected to call RecoverAllButton afterwards, or the cursor and buttons stay in this
		' state.
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		cmdSplitLine.Enabled = False
		cmdJoinLine.Enabled = False
		cmdSort.Enabled = False
		cmdZenHanSpace.Enabled = False
		cmdAddNumber.Enabled = False
		cmdTABConvert.Enabled = False
		cmdKansuuji.Enabled = False
		cmdUpperLower.Enabled = False
		cmdNECgaiji.Enabled = False
		cmdHTML.Enabled = False
		cmdRemoveSpace.Enabled = False
		cmdGyoujunHanten.Enabled = False
		cmdReverse.Enabled = False
		cmdReplaceString.Enabled = False
		cmdInsString.Enabled = False
		cmdDelString.Enabled = False
		cmdUnique.Enabled = False
		cmdSelectLine.Enabled = False
		cmdClear.Enabled = False
		' The cancel and undo buttons are disabled along with the rest, so nothing on these
		' buttons can be clicked until RecoverAllButton runs.
		cmdCancel.Enabled = False
		cmdUndo.Enabled = False
		cmmGetNewClip.Enabled = False
		cmdSetClip.Enabled = False
		cmdSetEnd.Enabled = False
		cmdFix.Enabled = False
		cmdRomaji.Enabled = False
		cmdKana.Enabled = False
		cmdZenkakuHankaku.Enabled = False
		cmdDelNulLine.Enabled = False
		cmdDupLine.Enabled = False
		cmdInsertLine.Enabled = False
		cmdCountLine.Enabled = False
		cmdMergeLine.Enabled = False
		cmdDelLine.Enabled = False
		cmdIndent.Enabled = False
		cmdEqualLineLength.Enabled = False
		cmdDupString.Enabled = False
		cmdSelectChr.Enabled = False
		cmdQKanji.Enabled = False
		cmdInsChr.Enabled = False
		cmdDelChr.Enabled = False
		cmdSelectKana.Enabled = False
		cmdSelectUpperLower.Enabled = False
		cmdSelectZenkakuHankaku.Enabled = False
		cmdSetSpaceChrs.Enabled = False
		cmdSetQKanji.Enabled = False
		cmdSelectRomaji.Enabled = False
		cmdSetKansuuji.Enabled = False
		cmdSetTAB.Enabled = False
		cmdSetAddNumber.Enabled = False
		cmdSetInsChr.Enabled = False
		cmdSetDelChr.Enabled = False
		cmdSetInsertLine.Enabled = False
		cmdSetDelLine.Enabled = False
		cmdSetDupNum.Enabled = False
		cmdSetDupString.Enabled = False
		cmdSetSplit.Enabled = False
		cmdSetDanraku.Enabled = False
		cmdSetSelectLine.Enabled = False
		cmdSetMergeLine.Enabled = False
		cmdSetSort.Enabled = False
		cmdSetUniqueDelimit.Enabled = False
		cmdSetSelectChr.Enabled = False
		cmdSetReplaceString.Enabled = False
		cmdSetInsString.Enabled = False
		cmdSetDelString.Enabled = False
		cmdSelectRemoveSpace.Enabled = False
		cmdSetDelNum.Enabled = False
		cmdSetEqualLineLength.Enabled = False
		cmdSetIndent.Enabled = False
		cmdSetRuby.Enabled = False
		cmdRuby.Enabled = False
		cmdSetMultiReplace.Enabled = False
		cmdMultiReplace.Enabled = False
		cmdSetDelKakko.Enabled = False
		cmdDelKakko.Enabled = False
		cmdSetWakukakoi.Enabled = False
		cmdWakukakoi.Enabled = False
	End Sub
End Class

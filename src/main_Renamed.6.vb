' Converts romaji text into hiragana or katakana, depending on a radio option on frmRomaji, and
' passes the result to RewriteText. The input is txtEdit's text when editEnable is 1 and the
' stored clipboard text otherwise. One pass over the text tries the longest match first: three
' letters, then two, then one. Each match is looked up in a "≡"-separated key table, and the key's
' position maps into a fixed-width kana string built for the chosen script. Letters with no match
' fall through to rules for doubled consonants, punctuation, quotes, long-vowel marks and
' apostrophes, or are copied unchanged; afterwards button 6 is recorded in newButtonClick and
' lastButton.
Option Strict Off
Option Explicit On
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	'クリップボードのテキスト(変換後も保持)
	'編集が優先なら1、クリップボードから直接なら0

	Private Sub fromRomaji()

        '入力行　（クリップボード または エディットボックスから）
        Dim inputLine As String
		Dim inputLetter1, inputLetter2, inputLetter3 As String 'ローマ字入力文字列*3
		Dim inputLetters, inputBuffer1 As String '出力する文字、直前に処理したローマ字
		Dim kranaLine As String '3文字ローマ字に対応する仮名
		Dim execRow As String '2文字ローマ字に対応する仮名
		Dim vowelKana As String '1文字ローマ字に対応する仮名
		Dim s As String '促音
		Dim prevCommit As String
		Dim vowels As String
        Dim textLength As Integer
        ' quoteState flips between 0 and 1, so successive double quotes alternate between opening
        ' and closing brackets across the whole text.
        Dim outCount, quoteState As Short
		Dim execCount, xPos As Integer
		' Each key is followed by "≡", so InStr matches only whole keys and a key's position
		' divided by its entry width gives its index in the matching kana string.
		Dim otherConsonants, katakanaTable2, hiraganaTable As String 'ローマ字>カナ変換表
		Dim outputBuilder As System.Text.StringBuilder
		Dim outputText As String

		DisableAllButton()

        '促音になる子音
		prevCommit = "bcdfghjkmnprstvwyz"
		vowels = "aiueo" '母音

		otherConsonants = "shi≡chi≡tsu≡kya≡kyu≡kyo≡sha≡shu≡sho≡cha≡chu≡cho≡hya≡hyu≡hyo≡rya≡ryu≡ryo≡gya≡gyu≡gyo≡nya≡nyu≡nyo≡bya≡byu≡byo≡pya≡pyu≡pyo≡mya≡myu≡myo≡kwa≡kwi≡kwe≡kwo≡gwa≡gwi≡gwe≡gwo≡she≡che≡tsa≡tsi≡tse≡tso≡dyu≡hyi≡hye≡fya≡fyu≡fyo≡kyi≡kye≡nyi≡nye≡ryi≡rye≡gyi≡gye≡byi≡bye≡pyi≡pye≡myi≡mye≡jyi≡hwe≡sya≡syu≡syo≡tya≡tyu≡tyo≡zya≡zyi≡zyu≡zye≡zyo≡syi≡sye≡tyi≡tye≡zyi≡zye≡swi≡swe≡"
		katakanaTable2 = "ka≡ki≡ku≡ke≡ko≡sa≡si≡su≡se≡so≡ta≡te≡to≡na≡ni≡nu≡ne≡no≡ha≡hi≡hu≡fu≡he≡ho≡ma≡mi≡mu≡me≡mo≡ya≡yu≡yo≡ra≡ri≡ru≡re≡ro≡wa≡ga≡gi≡gu≡ge≡go≡za≡ji≡zi≡zu≡ze≡zo≡da≡de≡do≡ba≡bi≡bu≡be≡bo≡pa≡pi≡pu≡pe≡po≡ja≡ju≡je≡jo≡di≡du≡fa≡fi≡fe≡fo≡yi≡ye≡va≡vi≡vu≡ve≡vo≡"
		hiraganaTable = "a≡i≡u≡e≡o≡n≡m≡"

        If frmRomaji.optToHirakana.Checked = True Then '平仮名

            s = "っ"
            ' kranaLine uses 2 characters per entry, execRow 3 per entry padded with full-width
            ' spaces, and vowelKana 1 per entry; the katakana branch keeps the same layout, so the
            ' index arithmetic below serves both scripts.
            kranaLine = "し　ち　つ　きゃきゅきょしゃしゅしょちゃちゅちょひゃひゅひょりゃりゅりょぎゃぎゅぎょにゃにゅにょびゃびゅびょぴゃぴゅぴょみゃみゅみょくぁくぃくぇくぉぐぁぐいぐぇぐぉしぇちぇつぁつぃつぇつぉでゅひぃひぇふゃふゅふょきぃきぇにぃにぇりぃりぇぎぃぎぇびぃびぇぴぃぴぇみぃみぇじぃほぇしゃしゅしょちゃちゅちょじゃじぃじゅじぇじょしぃしぇちぃちぇじぃじぇすぃすぇ"
            execRow = "か　　き　　く　　け　　こ　　さ　　し　　す　　せ　　そ　　た　　て　　と　　な　　に　　ぬ　　ね　　の　　は　　ひ　　ふ　　ふ　　へ　　ほ　　ま　　み　　む　　め　　も　　や　　ゆ　　よ　　ら　　り　　る　　れ　　ろ　　わ　　が　　ぎ　　ぐ　　げ　　ご　　ざ　　じ　　じ　　ず　　ぜ　　ぞ　　だ　　で　　ど　　ば　　び　　ぶ　　べ　　ぼ　　ぱ　　ぴ　　ぷ　　ぺ　　ぽ　　じゃ　じゅ　じぇ　じょ　でぃ　どぅ　ふぁ　ふぃ　ふぇ　ふぉ　いぃ　いぇ　う゛ぁう゛ぃう゛　う゛ぇう゛ぉ"
            vowelKana = "あいうえおんん"

            ' Keys appended to katakanaTable2 must stay in step with what is appended to execRow:
            ' each "xx≡" added here is paired with one 3-character kana entry picked by the
            ' options, so "ti", "tu", "wi", "we" and "wo" keep matching indexes.
            katakanaTable2 &= "ti≡tu≡"

			If frmRomaji.optTiTu_H.Checked = True Then
				execRow = execRow & "てぃ　とぅ　"
			Else
				execRow = execRow & "ち　　つ　　"
			End If
			katakanaTable2 &= "wi≡"
			If frmRomaji.optWi1.Checked = True Then
				execRow = execRow & "い　　"
			End If
			If frmRomaji.optWi2.Checked = True Then
				execRow = execRow & "うぃ　"
			End If
			If frmRomaji.optWi3.Checked = True Then
				execRow = execRow & "ゐ　　"
			End If
			katakanaTable2 &= "we≡"
			If frmRomaji.optWe1.Checked = True Then
				execRow = execRow & "え　　"
			End If
			If frmRomaji.optWe2.Checked = True Then
				execRow = execRow & "うぇ　"
			End If
			If frmRomaji.optWe3.Checked = True Then
				execRow = execRow & "ゑ　　"
			End If
			katakanaTable2 &= "wo≡"
			If frmRomaji.optWo1.Checked = True Then
				execRow = execRow & "お　　"
			End If
			If frmRomaji.optWo2.Checked = True Then
				execRow = execRow & "うぉ　"
			End If
			If frmRomaji.optWo3.Checked = True Then
				execRow = execRow & "を　　"
			End If
        Else '片仮名

            s = "ッ"
			kranaLine = "シ　チ　ツ　キャキュキョシャシュショチャチュチョヒャヒュヒョリャリュリョギャギュギョニャニュニョビャビュビョピャピュピョミャミュミョクァクィクェクォグァグイグェグォシェチェツァツィツェツォデュヒィヒェフャフュフョキィキェニィニェリィリェギィギェビィビェピィピェミィミェジィホェシャシュショチャチュチョジャジィジュジェジョシィシェチィチェジィジェスィスェ"
			execRow = "カ　　キ　　ク　　ケ　　コ　　サ　　シ　　ス　　セ　　ソ　　タ　　テ　　ト　　ナ　　ニ　　ヌ　　ネ　　ノ　　ハ　　ヒ　　フ　　フ　　ヘ　　ホ　　マ　　ミ　　ム　　メ　　モ　　ヤ　　ユ　　ヨ　　ラ　　リ　　ル　　レ　　ロ　　ワ　　ガ　　ギ　　グ　　ゲ　　ゴ　　ザ　　ジ　　ジ　　ズ　　ゼ　　ゾ　　ダ　　デ　　ド　　バ　　ビ　　ブ　　ベ　　ボ　　パ　　ピ　　プ　　ペ　　ポ　　ジャ　ジュ　ジェ　ジョ　ディ　ドゥ　ファ　フィ　フェ　フォ　イィ　イェ　ヴァ　ヴィ　ヴ　　ヴェ　ヴォ　"
			vowelKana = "アイウエオンン"

            katakanaTable2 &= "ti≡tu≡"
            If frmRomaji.optTiTu_H.Checked = True Then
                execRow &= "ティ　トゥ　"
            Else
                execRow &= "チ　　ツ　　"
            End If
            katakanaTable2 &= "wi≡"
            If frmRomaji.optWi1.Checked = True Then
                execRow &= "イ　　"
            End If
            If frmRomaji.optWi2.Checked = True Then
                execRow &= "ウィ　"
            End If
            If frmRomaji.optWi3.Checked = True Then
                execRow &= "ヰ　　"
            End If
            katakanaTable2 &= "we≡"
            If frmRomaji.optWe1.Checked = True Then
                execRow &= "エ　　"
            End If
            If frmRomaji.optWe2.Checked = True Then
                execRow &= "ウェ　"
            End If
            If frmRomaji.optWe3.Checked = True Then
                execRow &= "ヱ　　"
            End If
            katakanaTable2 &= "wo≡"
            If frmRomaji.optWo1.Checked = True Then
                execRow &= "オ　　"
            End If
            If frmRomaji.optWo2.Checked = True Then
                execRow &= "ウォ　"
            End If
            If frmRomaji.optWo3.Checked = True Then
                execRow &= "ヲ　　"
            End If
        End If


        ' editEnable 1 takes the edit box; any other value takes clipBoardText.
        If editEnable = 1 Then
            inputLine = txtEdit.Text
        Else
            inputLine = clipBoardText
        End If

		outputBuilder = New System.Text.StringBuilder()
		textLength = Len(inputLine)

        outCount = 0
        quoteState = 0
        ' execCount is advanced inside the loop to skip letters consumed by a 2- or 3-letter
        ' match, and Next then adds one more.
        For execCount = 1 To textLength
            inputLetter1 = Mid(inputLine, execCount, 1)

            ' A lookahead past the end becomes a space, which is in no key, so near the end of the
            ' text only shorter matches can succeed.
            If execCount < textLength Then
                inputLetter2 = Mid(inputLine, execCount + 1, 1) '二番目
                If execCount < textLength - 1 Then
                    inputLetter3 = Mid(inputLine, execCount + 2, 1) '三番目を取得
                Else
                    inputLetter3 = " "
                End If
            Else '先読み用がなくなったとき
                inputLetter2 = " "
            End If
            inputLetters = inputLetter1

            '3文字のローマ字
			xPos = InStr(otherConsonants, LCase(inputLetter1 & inputLetter2 & inputLetter3 & "≡"))
            If xPos <> 0 Then
                ' For "kya", xPos is 13, and (13-1)/4*2+1 = 7 selects "きゃ" from kranaLine.
                inputLetters = RTrim(Mid(kranaLine, (xPos - 1) / 4 * 2 + 1, 2))
                ' inputBuffer1 holds the last romaji letter consumed; the apostrophe rule after n
                ' or h reads it as the previous letter.
                inputBuffer1 = inputLetter3
                ' Plus Next's own step, this moves past all three consumed letters.
                execCount = execCount + 2
            Else
                '2文字のローマ字
                xPos = InStr(katakanaTable2, LCase(inputLetter1 & inputLetter2 & "≡"))
                If xPos <> 0 Then
                    ' For "ki", xPos is 4, and (4-1)/3*3+1 = 4 selects "き" with its padding; since
                    ' both tables use 3-character entries, the offset equals xPos.
                    inputLetters = RTrim(Mid(execRow, (xPos - 1) / 3 * 3 + 1, 3))
                    inputBuffer1 = inputLetter2
                    execCount = execCount + 1
                Else
                    '1文字のローマ字
                    xPos = InStr(hiraganaTable, LCase(inputLetter1 & "≡"))
                    If xPos <> 0 Then
                        ' For "n", xPos is 11, and 10/2+1 = 6 selects "ん"; "m" at 13 selects the
                        ' seventh, also "ん".
                        inputLetters = RTrim(Mid(vowelKana, (xPos - 1) / 2 + 1, 1))
                        inputBuffer1 = inputLetter1
                    ElseIf LCase(inputLetter1) = LCase(inputLetter2) And InStr(prevCommit, LCase(inputLetter1)) <> 0 Then
                        inputBuffer1 = inputLetter1
                        inputLetters = s '子音重複
                    ElseIf LCase(inputLetter1) = "t" And LCase(inputLetter2) = "c" And LCase(inputLetter3) = "h" Then
                        inputBuffer1 = inputLetter1
                        inputLetters = s
                    Else
                        ' Each punctuation rule appends its own symbol and jumps to ContinueHere,
                        ' skipping the final append of inputLetters.
                        If frmRomaji.chkHyphen.CheckState = CheckState.Checked And inputLetter1 = "-" Then
                            inputBuffer1 = inputLetter1
                            outputBuilder.Append("ー")
                            GoTo ContinueHere
                        End If
                        ' With chkQuoteR unchecked, a double quote falls through and is copied
                        ' unchanged.
                        If frmRomaji.chkQuoteR.CheckState = CheckState.Checked And inputLetter1 = """" Then
                            If quoteState = 0 Then
                                outputBuilder.Append("「")
                                quoteState = 1
                                inputBuffer1 = inputLetter1
                                GoTo ContinueHere
                            End If
                            If quoteState = 1 Then
                                outputBuilder.Append("」")
                                quoteState = 0
                                inputBuffer1 = inputLetter1
                                GoTo ContinueHere
                            End If
                        End If
                        ' Comma, period, question mark and exclamation mark become full-width
                        ' Japanese forms only when chkPeriodR is checked.
                        If frmRomaji.chkPeriodR.CheckState = CheckState.Checked Then
                            If inputLetter1 = "," Then
                                inputBuffer1 = inputLetter1
                                outputBuilder.Append("、")
                                GoTo ContinueHere
                            End If
                            If inputLetter1 = "." Then
                                inputBuffer1 = inputLetter1
                                outputBuilder.Append("。")
                                GoTo ContinueHere
                            End If
                            If inputLetter1 = "?" Then
                                inputBuffer1 = inputLetter1
                                outputBuilder.Append("？")
                                GoTo ContinueHere
                            End If
                            If inputLetter1 = "!" Then
                                inputBuffer1 = inputLetter1
                                outputBuilder.Append("！")
                                GoTo ContinueHere
                            End If
                        End If
                        'h⇔ー
                        If execCount > 1 AndAlso InStr(vowels, LCase(Mid(inputLine, execCount - 1, 1))) <> 0 And LCase(inputLetter1) = "h" And InStr(vowels, LCase(inputLetter2)) = 0 Then
                            inputBuffer1 = inputLetter1
                            outputBuilder.Append("ー")
                            GoTo ContinueHere
                        End If
                        If inputLetter1 = "'" Then
                            '変則処理
                            If ((LCase(inputBuffer1) = "n") Or (LCase(inputBuffer1) = "h")) And InStr("aiueoy", LCase(inputLetter2)) > 0 Then
                                inputBuffer1 = inputLetter1
                                GoTo ContinueHere
                            End If
                            ' An apostrophe right after a vowel, as in "a'ta", stands for the
                            ' small tsu; in any other position it falls through and is copied as
                            ' is.
                            If execCount > 1 AndAlso InStr("aiueo", LCase(Mid(inputLine, execCount - 1, 1))) > 0 Then
                                inputBuffer1 = inputLetter1
                                outputBuilder.Append(s)
                                GoTo ContinueHere
                            End If
                        End If
                    End If
                End If
            End If

            ' Reached for table matches, the small-tsu cases and unmatched characters; for the
            ' latter, inputLetters still holds the original letter, so it is copied unchanged.
            outputBuilder.Append(inputLetters)
ContinueHere:

        Next execCount

        ' The full result is handed over once, and only after that is button 6 counted in
        ' newButtonClick, stored in lastButton and passed to ChangeButtonColor.
        outputText = outputBuilder.ToString()
        RewriteText(outputText)
        newButtonClick(6) += 1
        lastButton = 6
		ChangeButtonColor(6)

	End Sub

End Class

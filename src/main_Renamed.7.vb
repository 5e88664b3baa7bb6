' Converts kana text into romaji according to the options on frmRomaji, reading from txtEdit when
' editing is enabled and from clipBoardText otherwise. toRomaji builds parallel lookup strings in
' which the position of a kana match maps by fixed-width arithmetic to a romanization. It then
' walks the input one character at a time, trying three-kana, then two-kana, then single-kana
' matches. Unmatched characters pass through unchanged, and small tsu, the long-vowel mark and
' syllabic n are reworked by looking back into the output buffer. The result goes to RewriteText
' and button 6 is recorded as the last one pressed.
Partial Class main_Renamed
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disables the buttons, converts the whole text in one pass through a StringBuilder, then
    ''' hands the result to RewriteText and marks button 6.
    ''' </summary>
    Private Sub toRomaji()
        DisableAllButton()
        Dim a, b, c, f, g, h, i As String
        Dim romaji As String
        romaji = ""
        Dim convstr As String
        Dim convtbl As String
        Dim postn, len_Renamed, il As Integer
        Dim konnum As String
        Dim eat As String
        Dim vs, vn, vn3, vw As String
        ' Reset to 0 for each character, so the kukan = 0 test in the long-vowel rule holds
        ' whenever it is reached.
        Dim kukan As Short
        Dim vsp As String
        ' Counts LF characters seen since the last visible output character, which lets the small
        ' tsu, long-vowel and n rules reach across a single line break.
        Dim k_out As Integer
        Dim rest As String
        ' Holds the last character written to the output; it is set at retv and used by the
        ' look-back rules.
        Dim ys As String

        Dim tatk As String
        Dim sukn As String
        Dim tohk As String

        vs = ""
        vn = ""
        vn3 = ""
        vw = ""
        convtbl = ""
        '変換形式の設定
        If frmRomaji.optHirakana.Checked Or frmRomaji.optBoth.Checked Then 'ひらがな
            ' Single-kana lookup: the Nth character of romaji maps to characters 3N-2 to 3N of
            ' convtbl. For example, か is the 11th character, so (11-1)*3+1 = 31 selects "ka ", and
            ' RTrim gives "ka".
            romaji = romaji & "ぁあぃいぅうぇえぉおかがきぎくぐけげこごさざしじすずせぜそぞただちぢつづてでとどな" & "にぬねのはばぱひびぴふぶぷへべぺほぼぽまみむめもゃやゅゆょよらりるれろゎわゐゑん"
            ' Entries in vn3 are four characters long (three kana plus the ≡ separator), and each
            ' one maps to a two-character slot in vw.
            vn3 = vn3 & "う゛ぁ≡う゛ぃ≡う゛ぇ≡う゛ぉ≡"
            vw = vw & "vavivevo"
            If frmRomaji.optHepburn.Checked Then 'ヘボン式
                convtbl = convtbl & "a  a  i  i  u  u  e  e  o  o  ka ga ki gi ku gu ke ge ko go sa " & "za shiji su zu se ze so zo ta da chiji tsuzu te de to do na ni nu ne no ha ba pa " & "hi bi pi fu bu pu he be pe ho bo po ma mi mu me mo ya ya yu yu " & "yo yo ra ri ru re ro wa wa i  e  n  "
                ' Entries in vn are two kana plus ≡, which is three characters, and each maps to a
                ' three-character slot in vs. The ≡ in the search key forces every match to end on
                ' an entry boundary.
                vn = vn & "う゛≡きゃ≡きゅ≡きょ≡ぎゃ≡ぎゅ≡ぎょ≡しゃ≡しゅ≡しょ≡じゃ≡じゅ≡じょ≡ちゃ≡ちゅ" & "≡ちょ≡ぢゃ≡ぢゅ≡ぢょ≡にゃ≡にゅ≡にょ≡ひゃ≡ひゅ≡ひょ≡びゃ≡びゅ≡びょ≡ぴゃ≡ぴゅ≡ぴょ≡りゃ" & "≡りゅ≡りょ≡みゃ≡みゅ≡みょ≡ふぁ≡ふぃ≡ふぇ≡ふぉ≡きぃ≡にぃ≡ひぃ≡みぃ≡いぃ≡りぃ≡ぎぃ" & "≡じぃ≡ぢぃ≡びぃ≡ぴぃ≡きぇ≡しぇ≡ちぇ≡にぇ≡ひぇ≡みぇ≡いぇ≡りぇ≡ぎぇ≡じぇ≡ぢぇ≡びぇ≡ぴぇ" & "≡てぃ≡でぃ≡とぅ≡どぅ≡つぁ≡つぃ≡つぇ≡つぉ≡くぁ≡くぃ≡くぇ≡くぉ≡ぐぁ≡ぐぃ≡ぐぇ≡ぐぉ" & "≡すぃ≡すぇ≡うぃ≡うぇ≡うぉ≡"
                vs = vs & "vu kyakyukyogyagyugyo" & "shashushoja ju jo chachuchoja ju jo nyanyunyo" & "hyahyuhyobyabyubyopyapyupyoryaryuryomyamyumyo" & "fa fi fe fo kyinyihyimyiyi ryigyijiijiibyipyikye" & "shechenyehyemyeye ryegyeje je byepyeti di tu du " & "tsatsitsetsokwakwikwekwogwagwigwegwoswiswewi we wo "
            Else 'nipponn式
                convtbl = convtbl & "a  a  i  i  u  u  e  e  o  o  ka ga ki gi ku gu ke ge ko go sa " & "za si zi su zu se ze so zo ta da ti zi tu zu te de to do na ni nu ne no ha ba pa " & "hi bi pi hu bu pu he be pe ho bo po ma mi mu me mo ya ya yu yu " & "yo yo ra ri ru re ro wa wa i  e  n  "
                vn = vn & "う゛≡きゃ≡きゅ≡きょ≡ぎゃ≡ぎゅ≡ぎょ≡しゃ≡しゅ≡しょ≡じゃ≡じゅ≡じょ≡ちゃ≡ちゅ" & "≡ちょ≡ぢゃ≡ぢゅ≡ぢょ≡にゃ≡にゅ≡にょ≡ひゃ≡ひゅ≡ひょ≡びゃ≡びゅ≡びょ≡ぴゃ≡ぴゅ≡ぴょ≡りゃ" & "≡りゅ≡りょ≡みゃ≡みゅ≡みょ≡ふぁ≡ふぃ≡ふぇ≡ふぉ≡きぃ≡しぃ≡ちぃ≡にぃ≡ひぃ≡みぃ≡いぃ≡りぃ" & "≡ぎぃ≡じぃ≡ぢぃ≡びぃ≡ぴぃ≡きぇ≡しぇ≡ちぇ≡にぇ≡ひぇ≡みぇ≡いぇ≡りぇ≡ぎぇ≡じぇ≡ぢぇ≡び" & "ぇ≡ぴぇ≡てぃ≡でぃ≡とぅ≡どぅ≡つぁ≡つぃ≡つぇ≡つぉ≡くぁ≡くぃ≡くぇ≡くぉ≡ぐぁ≡ぐぃ≡ぐぇ≡" & "ぐぉ≡すぃ≡すぇ≡うぃ≡うぇ≡うぉ≡"
                vs = vs & "vu kyakyukyogyagyugyo" & "syasyusyozyazyuzyo" & "tyatyutyozyazyuzyo" & "nyanyunyohyahyuhyobyabyubyopyapyupyoryaryuryomyamyumyo" & "fa fi fe fo kyisyityinyihyimyiyi ryigyizyizyibyipyikye" & "syetyenyehyemyeye ryegyezyezyebyepyeteideitoudoutsatsitsetsokwakwikwekwogwagwigwegwoswiswewi we wo "
            End If
            ' を is appended after the main list, and its convtbl slot is appended next, so the two
            ' strings stay index-aligned.
            romaji = romaji & "を"
            If frmRomaji.optWoO.Checked Then
                convtbl = convtbl & "o  "
            Else
                convtbl = convtbl & "wo "
            End If
        End If

        ' When both scripts are chosen, the katakana tables are concatenated after the hiragana
        ' ones in the same order, so positions in every pair of tables stay aligned.
        If frmRomaji.optKatakana.Checked Or frmRomaji.optBoth.Checked Then 'カタカナ
            romaji = romaji & "ァアィイゥウェエォオカガキギクグケゲコゴサザシジスズセゼソゾタダチヂツヅテデトドナニヌネノハバパヒビピフブプヘベペホボポマミムメモャヤュユョヨラリルレロヮワヰヱンヴ"
            vn3 = vn3 & "ウ゛ァ≡ウ゛ィ≡ウ゛ェ≡ウ゛ォ≡"
            vw = vw & "vavivevo"
            If frmRomaji.optHepburn.Checked Then 'ヘボン式
                convtbl = convtbl & "a  a  i  i  u  u  e  e  o  o  ka ga ki gi ku gu ke ge ko go sa " & "za shiji su zu se ze so zo ta da chiji tsuzu te de to do na ni nu ne no ha ba pa " & "hi bi pi fu bu pu he be pe ho bo po ma mi mu me mo ya ya yu yu " & "yo yo ra ri ru re ro wa wa i  e  n  vu "
                vn = vn & "ウ゛≡キャ≡キュ≡キョ≡ギャ≡ギュ≡ギョ≡シャ≡シュ≡ショ≡ジャ≡ジュ≡ジョ≡チャ≡チュ≡" & "チョ≡ヂャ≡ヂュ≡ヂョ≡ニャ≡ニュ≡ニョ≡ヒャ≡ヒュ≡ヒョ≡ビャ≡ビュ≡ビョ≡ピャ≡ピュ≡ピョ≡リャ≡リュ" & "≡リョ≡ミャ≡ミュ≡ミョ≡ファ≡フィ≡フェ≡フォ≡キィ≡ニィ≡ヒィ≡ミィ≡イィ≡リィ≡ギィ≡ジィ≡ヂィ≡ビィ≡" & "ピィ≡キェ≡シェ≡チェ≡ニェ≡ヒェ≡ミェ≡イェ≡リェ≡ギェ≡ジェ≡ヂェ≡ビェ≡ピェ≡ティ≡ディ≡トゥ≡ドゥ≡ツァ" & "≡ツィ≡ツェ≡ツォ≡クァ≡クィ≡クェ≡クォ≡グァ≡グィ≡グェ≡グォ≡スィ≡スェ≡ウィ≡ウェ≡ウォ≡ヴァ≡ヴィ≡ヴェ≡ヴォ≡"
                vs = vs & "vu kyakyukyogyagyugyo" & "shashushoja ju jo chachuchoja ju jo nyanyunyo" & "hyahyuhyobyabyubyopyapyupyoryaryuryomyamyumyo" & "fa fi fe fo kyinyihyimyiyi ryigyijiijiibyipyikye" & "shechenyehyemyeye ryegyeje je byepyeti di tu du " & "tsatsitsetsokwakwikwekwogwagwigwegwoswiswewi we wo va vi ve vo "
            Else 'nipponn式
                convtbl = convtbl & "a  a  i  i  u  u  e  e  o  o  ka ga ki gi ku gu ke ge ko go sa " & "za si zi su zu se ze so zo ta da ti zi tu zu te de to do na ni nu ne no ha ba pa " & "hi bi pi hu bu pu he be pe ho bo po ma mi mu me mo ya ya yu yu " & "yo yo ra ri ru re ro wa wa i  e  n  vu "
                vn = vn & "ウ゛≡キャ≡キュ≡キョ≡ギャ≡ギュ≡ギョ≡シャ≡シュ≡ショ≡ジャ≡ジュ≡ジョ≡チャ≡チュ≡" & "チョ≡ヂャ≡ヂュ≡ヂョ≡ニャ≡ニュ≡ニョ≡ヒャ≡ヒュ≡ヒョ≡ビャ≡ビュ≡ビョ≡ピャ≡ピュ≡ピョ≡リャ≡リュ" & "≡リョ≡ミャ≡ミュ≡ミョ≡ファ≡フィ≡フェ≡フォ≡キィ≡シィ≡チィ≡ニィ≡ヒィ≡ミィ≡イィ≡リィ≡ギィ≡ジィ≡" & "ヂィ≡ビィ≡ピィ≡キェ≡シェ≡チェ≡ニェ≡ヒェ≡ミェ≡イェ≡リェ≡ギェ≡ジェ≡ヂェ≡ビェ≡ピェ≡ティ≡ディ≡" & "トゥ≡ドゥ≡ツァ≡ツィ≡ツェ≡ツォ≡クァ≡クィ≡クェ≡クォ≡グァ≡グィ≡グェ≡グォ≡スィ≡スェ≡ウィ≡ウ" & "ェ≡ウォ≡ヴァ≡ヴィ≡ヴェ≡ヴォ≡"
                vs = vs & "vu kyakyukyogyagyugyo" & "syasyusyozyazyuzyo" & "tyatyutyozyazyuzyo" & "nyanyunyohyahyuhyobyabyubyopyapyupyoryaryuryomyamyumyo" & "fa fi fe fo kyisyityinyihyimyiyi ryigyizyizyibyipyikye" & "syetyenyehyemyeye ryegyezyezyebyepyeteideitoudoutsa" & "tsitsetsokwakwikwekwogwagwigwegwoswiswewi we wo va vi ve vo "
            End If
            romaji = romaji & "ヲ"
            If frmRomaji.optWoO.Checked Then
                convtbl = convtbl & "o  "
            Else
                convtbl = convtbl & "wo "
            End If
        End If
        ' The n rule and the h rule use these letters to decide when to insert an apostrophe, as
        ' in kin'en.
        vsp = "aiueoy"

        a = "aiueo" '小文字母音
        i = "bcdfghjkmnprstvwyz" '小文字子音
        rest = "n" 'ン
        tohk = "m"
        tatk = "h"
        sukn = "t"
        ' Romanizations that start with this letter are doubled with sukn instead of by repeating
        ' it, so っち becomes "tchi".
        b = "c" '子音のうち、他の文字列の連結処理に使われるもの
        '大文字変換---------------
        If frmRomaji.optUpper.Checked Then
            ' Only the Latin-side tables and marker letters are uppercased. The kana search
            ' strings romaji, vn and vn3 must stay as they are.
            convtbl = UCase(convtbl)
            vs = UCase(vs)
            vw = UCase(vw)
            vsp = UCase(vsp)
            a = UCase(a)
            i = UCase(i)
            rest = "N"
            tohk = "M"
            tatk = "H"
            sukn = "T"
            b = "C"
        End If
        '-------------------------

        '編集可能だったら
        If editEnable = 1 Then
            ' When editing is enabled the current box text is used; otherwise the saved
            ' clipBoardText is used.
            konnum = txtEdit.Text
        Else
            konnum = clipBoardText
        End If

        Dim growStc As System.Text.StringBuilder = New System.Text.StringBuilder()

        ys = ""
        len_Renamed = Len(konnum)
        k_out = 0

        ' The loop variable is advanced inside the body when a two- or three-kana match consumes
        ' extra characters.
        For il = 1 To len_Renamed
            eat = Mid(konnum, il, 1)
            ' f, g and h look one, two and three characters ahead. Past the end, f and the checked
            ' ones become a space so that no lookup matches.
            If il < len_Renamed Then
                f = Mid(konnum, il + 1, 1)
                If il < len_Renamed - 1 Then
                    g = Mid(konnum, il + 2, 1)
                Else
                    g = " "
                End If
                If il < len_Renamed - 2 Then
                    h = Mid(konnum, il + 3, 1)
                Else
                    h = " "
                End If
            Else
                f = " "
            End If

            convstr = eat
            kukan = 0
            ' This handles a kana split from its small kana by a CRLF. The pair is looked up using
            ' the character that follows the line break.
            If f = vbCr And g = vbLf Then
                postn = InStr(vn, eat + h, CompareMethod.Binary)
                If postn <> 0 Then
                    convstr = RTrim(Mid(vs, (postn - 1) / 2 * 3 + 1, 3))
                    ' This rewrites the input so the small kana comes first and the CRLF follows
                    ' it. For example, "キ\r\nャ" becomes "キャ\r\n". The local lookahead values are
                    ' rotated to match, so the vn lookup below finds the pair.
                    Mid(konnum, il + 1, 1) = h
                    Mid(konnum, il + 2, 1) = f
                    Mid(konnum, il + 3, 1) = g
                    c = f
                    f = h
                    h = g
                    g = c
                    ' When another CRLF comes straight after the moved one, the index is pushed
                    ' forward by two more characters.
                    If il < len_Renamed - 4 Then If Mid(konnum, il + 4, 1) = vbCr And Mid(konnum, il + 5, 1) = vbLf Then il = il + 2
                End If
            End If

            ' Example: う゛ぃ starts at position 5 of vn3, so (5-1)/4*2+1 = 3 selects "vi". The two
            ' extra characters are consumed.
            postn = InStr(vn3, eat + f + g + "≡", CompareMethod.Binary)
            If postn <> 0 Then
                convstr = RTrim(Mid(vw, (postn - 1) / 4 * 2 + 1, 2))
                il = il + 2
            Else
                ' Example: きゃ starts at position 4 of vn, so (4-1)/3*3+1 = 4 selects "kya" from
                ' vs.
                postn = InStr(vn, eat + f + "≡", CompareMethod.Binary)
                If postn <> 0 Then
                    convstr = RTrim(Mid(vs, (postn - 1) / 3 * 3 + 1, 3))
                    il = il + 1
                Else
                    ' っ, ッ and ー are not in romaji, so they reach the fallback branch below.
                    postn = InStr(romaji, eat, CompareMethod.Binary)
                    If postn <> 0 Then
                        convstr = RTrim(Mid(convtbl, (postn - 1) * 3 + 1, 3))
                    Else
                        '長音処理
                        If kukan = 0 And eat = "ー" And ys <> "" And InStr(a, ys, CompareMethod.Binary) > 0 And (k_out <= 1) Then

                            '未出力母音出力
                            If frmRomaji.optBoin.Checked Then growStc.Append(ys)
                            If frmRomaji.optH.Checked Then growStc.Append(tatk)
                            If frmRomaji.optMinus.Checked Then growStc.Append("-")
                            If frmRomaji.optNeg.Checked Then
                                '無処理、「ーをカット」
                            End If
                            GoTo retv
                        End If

                        ' Unmatched characters are written unchanged, apart from the optional
                        ' mapping of brackets to quotes and of Japanese punctuation to ASCII.
                        If (frmRomaji.chkQuote.CheckState = Windows.Forms.CheckState.Checked And (eat = "「" Or eat = "」")) Then
                            convstr = Chr(34)
                        End If
                        If frmRomaji.chkPeriod.CheckState = Windows.Forms.CheckState.Checked Then
                            If eat = "、" Then convstr = ","
                            If eat = "。" Then convstr = "."
                            If eat = "？" Then convstr = "?"
                            If eat = "！" Then convstr = "!"
                        End If
                        'そのまま出力
                        growStc.Append(convstr)
                        kukan = 1

                        ' A small tsu was written literally in the previous step. Before a
                        ' non-kana character it becomes an apostrophe instead.
                        If ys = "っ" Or ys = "ッ" Then  '促音処理
                            Select Case k_out
                                Case 0
                                    ' This removes the っ and the one-character convstr just
                                    ' appended, then rewrites them as an apostrophe plus convstr.
                                    growStc.Remove(growStc.Length - 2, 2)
                                    growStc.Append("'" + convstr)
                                Case 1
                                    If growStc.Length > 5 Then
                                        If growStc.Chars(growStc.Length - 6) = ControlChars.Cr And _
                                            growStc.Chars(growStc.Length - 5) = ControlChars.Lf Then
                                            growStc.Remove(growStc.Length - 2, 2)
                                        End If
                                    End If
                                    ' Four characters are removed here: the っ, the CR and LF, and
                                    ' convstr. When a CRLF also sits just before the っ, two more
                                    ' characters are dropped first.
                                    growStc.Remove(growStc.Length - 4, 4)
                                    growStc.Append("'" + convstr)
                                Case Is >= 2
                                    growStc.Append(convstr)
                            End Select

                            GoTo retv
                        End If
                        GoTo retv
                    End If
                End If
            End If

            'M入り口----------------------
            If frmRomaji.optM.Checked Then
                ' With optM, an n at the end of a line changes to tohk when the next syllable
                ' starts with p or b, and the line break stays in place. After removing the n, the
                ' insert at Length-2 lands just before the CR.
                If growStc.Length >= 3 Then
                    If growStc.Chars(growStc.Length - 1) = ControlChars.Lf And growStc.Chars(growStc.Length - 2) = ControlChars.Cr And (growStc.Chars(growStc.Length - 3) = "n" Or growStc.Chars(growStc.Length - 3) = "N") And InStr("pbPB", Strings.Left(convstr, 1), CompareMethod.Binary) > 0 Then
                        growStc.Remove(growStc.Length - 3, 1)
                        growStc.Insert(growStc.Length - 2, tohk)
                    End If
                End If
                ' Example: しんぶん gives "shimbun", because the trailing n is replaced by tohk before
                ' "bu".
                If growStc.Length > 0 AndAlso (growStc.Chars(growStc.Length - 1) = "N" Or growStc.Chars(growStc.Length - 1) = "n") And InStr("pbm", LCase(Strings.Left(convstr, 1)), CompareMethod.Binary) > 0 Then
                    growStc.Remove(growStc.Length - 1, 1)
                    growStc.Append(tohk)
                End If
            End If
            'M入り口--------------------------
            '促音処理
            If (ys = "っ" Or ys = "ッ") And InStr(i, Strings.Left(convstr, 1), CompareMethod.Binary) > 0 Then
                ' For a small tsu followed by a consonant, the literal っ is replaced by a doubled
                ' first letter. For example, かった gives "katta".
                Select Case k_out
                    Case 0
                        ' With no line break in between, the last buffer character is the っ
                        ' itself.
                        If Strings.Left(convstr, 1) = b Then
                            growStc.Remove(growStc.Length - 1, 1)
                            growStc.Append(sukn + convstr)
                        Else
                            growStc.Remove(growStc.Length - 1, 1)
                            growStc.Append(Strings.Left(convstr, 1) + convstr)
                        End If
                    Case 1
                        ' With one line break after the っ, the doubled syllable is written on a
                        ' fresh CRLF. The trailing two characters are dropped first when the
                        ' characters five and four back form a CRLF.
                        If growStc.Length >= 5 Then
                            If growStc.Chars(growStc.Length - 5) = ControlChars.Cr And growStc.Chars(growStc.Length - 4) = ControlChars.Lf Then _
                                growStc.Remove(growStc.Length - 2, 2)
                        End If
                        If Strings.Left(convstr, 1) = b Then
                            growStc.Append(vbCrLf + sukn + convstr)
                        Else
                            If growStc.Length >= 3 Then
                                'かなづかい「バッカン」の手当て
                                If growStc.Chars(growStc.Length - 1) = "'" Then growStc.Length = growStc.Length - 3
                            End If
                            growStc.Append(vbCrLf + Strings.Left(convstr, 1) + convstr)
                        End If
                    Case Is >= 2
                        growStc.Append(convstr)
                End Select
            Else
                'ンの処理
                If ys = rest And InStr(vsp, Strings.Left(convstr, 1), CompareMethod.Binary) > 0 And k_out = 0 Then
                    ' An n followed by a vowel or y gets an apostrophe, so きんえん gives "kin'en"
                    ' rather than "kinen".
                    growStc.Append("'" + convstr)
                ElseIf ys = tatk And InStr(vsp, Strings.Left(convstr, 1), CompareMethod.Binary) > 0 And k_out = 0 Then
                    ' This uses the same separation after an h written by the long-vowel rule, so
                    ' with optH, ほーえ gives "hoh'e".
                    growStc.Append("'" + convstr)
                Else
                    growStc.Append(convstr)
                End If

            End If
retv:
            ' A visible character resets the line-break count and updates ys. An LF increments the
            ' count, and a CR changes neither value.
            If convstr <> vbLf And convstr <> vbCr Then
                ys = growStc.Chars(growStc.Length - 1)
                k_out = 0
            ElseIf convstr = vbLf Then
                k_out = k_out + 1
            End If
        Next

        ' The finished text replaces the current text, and button 6 is recorded as pressed and
        ' recolored.
        RewriteText(growStc.ToString())
        newButtonClick(6) += 1
        lastButton = 6
        ChangeButtonColor(6)
    End Sub
End Class

Imports Xunit
Imports clipfan.Tests.UiThread

''' <summary>The conversions that work on the characters of the text.</summary>
Public Class TextTests
    <Fact>
    Public Sub KanaTurnsKatakanaIntoHiragana()
        Run(Sub() Assert.Equal("かなかな", Convert(Defaults().cmdKana, "かなカナ")))
    End Sub

    <Fact>
    Public Sub UpperLowerUpperCasesBothWidths()
        ' Lower-case letters are raised in both half- and full-width forms, and each keeps its
        ' width.
        Run(Sub() Assert.Equal("HELLO WORLD ＨＥＬＬＯ", Convert(Defaults().cmdUpperLower, "hello World ｈｅｌｌｏ")))
    End Sub

    <Fact>
    Public Sub ZenkakuHankakuNarrowsFullWidthCharacters()
        ' The full-width space is narrowed along with the letters and digits.
        Run(Sub() Assert.Equal("abc 123", Convert(Defaults().cmdZenkakuHankaku, "ａｂｃ　１２３")))
    End Sub

    <Fact>
    Public Sub ZenHanSpaceSeparatesTheWidths()
        ' A space goes in wherever the text switches between half- and full-width, but not between
        ' kana and kanji.
        Run(Sub() Assert.Equal("abc あいう漢字 ABC", Convert(Defaults().cmdZenHanSpace, "abcあいう漢字ABC")))
    End Sub

    <Fact>
    Public Sub QKanjiTurnsOldFormsIntoNew()
        Run(Sub() Assert.Equal("旧字体", Convert(Defaults().cmdQKanji, "舊字體")))
    End Sub

    <Fact>
    Public Sub RomajiConvertsKanaWithTheDefaultOptions()
        ' With the defaults, を gives o and し gives shi.
        Run(Sub() Assert.Equal("okashi", Convert(Defaults().cmdRomaji, "をかし")))
    End Sub

    <Fact>
    Public Sub RomajiRulesAtTheEdgesOfTheText()
        Run(Sub()
                Dim f = Defaults()
                ' A long-vowel mark with no vowel before it is passed on, and the buttons come back.
                Assert.Equal("ーaiu", Convert(f.cmdRomaji, "ーあいう"))
                ' The check comes after the odd input, to show that the conversion finished and
                ' re-enabled its buttons.
                Assert.True(f.cmdRomaji.Enabled)
                ' A three-kana sequence at the very end of the text.
                Assert.Equal("va va", Convert(f.cmdRomaji, "ウ゛ァ ウ゛ァ"))
                ' Back to kana, an apostrophe or h stays as it is when no vowel stands just before it.
                Forms.frmRomaji.optFromRomaji.Checked = True
                ' ka'ta gives かった, so an apostrophe after a vowel becomes a small tsu. The leading
                ' apostrophe and the h before the full stop stay as they are.
                Assert.Equal("'た かった h.", Convert(f.cmdRomaji, "'ta ka'ta h."))
                ' The direction is set back to kana-to-romaji, and upper case is then tried on the
                ' same three-kana sequence.
                Forms.frmRomaji.optToRomaji.Checked = True
                Forms.frmRomaji.optUpper.Checked = True
                Assert.Equal("VA", Convert(f.cmdRomaji, "ウ゛ァ"))
            End Sub)
    End Sub

    <Fact>
    Public Sub KansuujiWritesDigitsAsKanji()
        ' Digits are written one by one, so 2024 becomes 二〇二四 and 15 becomes 一五 rather than a
        ' spoken reading.
        Run(Sub() Assert.Equal("二〇二四年一月一五日", Convert(Defaults().cmdKansuuji, "2024年1月15日")))
    End Sub

    <Fact>
    Public Sub KansuujiReadingTakesCommasInsideANumberAndKeepsOneAfterIt()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmKansuuji.optKansuuji2.Checked = True
                ' The reading mode writes the number as spoken, and the comma inside 1,000 is
                ' taken as a digit separator.
                Assert.Equal("千円", Convert(f.cmdKansuuji, "1,000円"))
                ' A comma that ends a number stays, at the end of a line too.
                Assert.Equal(Lines("五,", "六，x"), Convert(f.cmdKansuuji, Lines("5,", "6，x")))
            End Sub)
    End Sub

    <Fact>
    Public Sub TabConvertTurnsTabsIntoSpaces()
        ' ab fills two columns, so the tab becomes six spaces to reach column 8.
        Run(Sub() Assert.Equal("ab      c", Convert(Defaults().cmdTABConvert, "ab" & vbTab & "c")))
    End Sub

    <Fact>
    Public Sub RubyConvertsTheRubyNotation()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmRuby.chkChangeRuby.Checked = True
                ' With the change option on, full-width parentheses after the base text become
                ' double angle brackets.
                Assert.Equal("漢字《かんじ》", Convert(f.cmdRuby, "漢字（かんじ）"))
            End Sub)
    End Sub

    <Fact>
    Public Sub InsChrPutsTheStringBeforeEachCharacterAndAtTheEnd()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmInsChr.txtInsString.Text = "-"
                ' Three characters get four copies of the string: one before each character and
                ' one after the last.
                Assert.Equal("-a-b-c-", Convert(f.cmdInsChr, "abc"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DelChrDeletesEverySecondCharacter()
        ' With the defaults, the second, fourth and every later even-placed character are kept.
        Run(Sub() Assert.Equal("bdfh", Convert(Defaults().cmdDelChr, "abcdefgh")))
    End Sub

    <Fact>
    Public Sub DupStringDoublesEachLine()
        ' Each line is repeated within itself, unlike DupLine, which repeats it as a new line.
        Run(Sub() Assert.Equal(Lines("abab", "cdcd"), Convert(Defaults().cmdDupString, Lines("ab", "cd"))))
    End Sub

    <Fact>
    Public Sub DelKakkoDeletesTheSpanBetweenTheBoundaries()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmDelKakko.txtKakkoA.Text = "("
                Forms.frmDelKakko.txtKakkoB.Text = ")"
                ' The boundary strings themselves stay; only what lies between them goes.
                Assert.Equal("a()c", Convert(f.cmdDelKakko, "a(b)c"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ReverseReversesEachLine()
        ' Characters are reversed within each line, while the order of the lines is kept.
        Run(Sub() Assert.Equal(Lines("cba", "ナカなか"), Convert(Defaults().cmdReverse, Lines("abc", "かなカナ"))))
    End Sub

    <Fact>
    Public Sub NecGaijiSpellsOutNecCharacters()
        ' The circled digit, the Roman numeral and the square and parenthesized symbols are spelt
        ' out in plain characters.
        Run(Sub() Assert.Equal("(1)IIキロ(株)", Convert(Defaults().cmdNECgaiji, "①Ⅱ㌔㈱")))
    End Sub

    <Fact>
    Public Sub HtmlTagsGiveLineBreaksAndScriptsGoWithTheirBody()
        Run(Sub()
                Dim f = Defaults()
                ' P gives an empty line between paragraphs, while BR gives a single break.
                Assert.Equal("Para one." & vbCrLf & vbCrLf & "Para two." & vbCrLf & "Line two.", Convert(f.cmdHTML, "<P>Para one.<P>Para two.<BR>Line two."))
                ' Both the end and the start of a div break the line, so text outside the divs
                ' gets lines of its own.
                Assert.Equal(Lines("abc", "def", "ghi", "jkl"), Convert(f.cmdHTML, "<div>abc</div>def<div>ghi</div>jkl"))
                ' A script tag with attributes goes with its body, as a bare one does.
                Assert.Equal("本文", Convert(f.cmdHTML, "<script type=""text/javascript"">var x = ""<b>"";</script>本文"))
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectChrDeletesTheChosenKinds()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmSelectChr.chkHanNumber.Checked = True
                ' Half-width digits are the chosen kind here, and they are deleted.
                Assert.Equal("abc", Convert(f.cmdSelectChr, "a1b2c3"))
                ' A character beyond the BMP counts as one full-width character and takes the prefix whole.
                Dim yoshi = Char.ConvertFromUtf32(&H20BB7)
                Forms.frmSelectChr.chkZenAll.Checked = True
                Forms.frmSelectChr.chkReplace.Checked = False
                Forms.frmSelectChr.chkPre.Checked = True
                Forms.frmSelectChr.txtPre.Text = "["
                ' With replacement off the character stays, and the prefix is inserted before the
                ' whole pair rather than between its halves.
                Assert.Equal("a[" & yoshi, Convert(f.cmdSelectChr, "a" & yoshi))
            End Sub)
    End Sub

    <Fact>
    Public Sub ReplaceStringReplacesTheChosenPair()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmReplaceString.txtReplaceStringX1.Text = "cat"
                Forms.frmReplaceString.txtReplaceStringY1.Text = "dog"
                ' Every occurrence of the pair is replaced, not just the first one.
                Assert.Equal("a dog, a dog", Convert(f.cmdReplaceString, "a cat, a cat"))
            End Sub)
    End Sub

    <Fact>
    Public Sub MultiReplaceReplacesEveryListedPair()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmMultiReplace.txtReplaceList.Text = Lines("a/x", "b/y")
                ' Each list line holds one pair, the source and then its replacement, separated by
                ' a slash.
                Assert.Equal("xyc", Convert(f.cmdMultiReplace, "abc"))
            End Sub)
    End Sub

    <Fact>
    Public Sub InsStringPutsTheStringAtEachLineHead()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmInsString.txtInsString1.Text = "> "
                Assert.Equal(Lines("> a", "> b"), Convert(f.cmdInsString, Lines("a", "b")))
            End Sub)
    End Sub

    <Fact>
    Public Sub DelStringDeletesTheFirstCharacterOfEachLine()
        ' With the defaults, one character is deleted from the head of each line.
        Run(Sub() Assert.Equal(Lines("bc", "ef"), Convert(Defaults().cmdDelString, Lines("abc", "def"))))
    End Sub

    <Fact>
    Public Sub RemoveSpaceDeletesTrailingBlanks()
        ' Trailing half- and full-width spaces are deleted, while the leading space stays.
        Run(Sub() Assert.Equal(Lines(" a", "b"), Convert(Defaults().cmdRemoveSpace, Lines(" a  ", "b　"))))
    End Sub
End Class

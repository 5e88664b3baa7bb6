Imports Xunit
Imports clipfan.Tests.UiThread

''' <summary>The conversions that work on whole lines.</summary>
Public Class LineTests
    <Fact>
    Public Sub AddNumberNumbersTheLines()
        ' Numbers are right-aligned in three columns directly before the text, so 1 becomes two
        ' spaces and then 1.
        Run(Sub() Assert.Equal(Lines("  1alpha", "  2beta"), Convert(Defaults().cmdAddNumber, Lines("alpha", "beta"))))
    End Sub

    <Fact>
    Public Sub CountLineReportsLinesAndCharacters()
        Run(Sub()
                Dim f = Defaults()
                ' A tab and a full-width space count as one character each, so 3 + 0 + 5 + 3 gives
                ' the total of 11. The one empty line is also counted separately.
                f.txtEdit.Text = Lines("abc", "", "a" & vbTab & "b　c", "あいう")
                Dim text = WithMessageBox(Sub() f.cmdCountLine.PerformClick())
                Assert.Contains("総行数  4 行", text)
                Assert.Contains("空行数  1 行", text)
                Assert.Contains("総文字数     11", text)
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertLinePutsEmptyLinesAroundEachLine()
        ' An empty line goes before, between and after the lines, so three lines become seven.
        Run(Sub() Assert.Equal(Lines("", "a", "", "b", "", "c", ""), Convert(Defaults().cmdInsertLine, Lines("a", "b", "c"))))
    End Sub

    <Fact>
    Public Sub DelLineDeletesEverySecondLine()
        ' Every second line is kept, starting with the second, so of seven lines the odd-numbered
        ' ones go, the last one included.
        Run(Sub() Assert.Equal(Lines("2", "4", "6"), Convert(Defaults().cmdDelLine, Lines("1", "2", "3", "4", "5", "6", "7"))))
    End Sub

    <Fact>
    Public Sub DupLineDoublesEachLine()
        Run(Sub() Assert.Equal(Lines("ab", "ab", "cd", "cd"), Convert(Defaults().cmdDupLine, Lines("ab", "cd"))))
    End Sub

    <Fact>
    Public Sub GyoujunHantenReversesTheLineOrder()
        Run(Sub() Assert.Equal(Lines("c", "b", "a"), Convert(Defaults().cmdGyoujunHanten, Lines("a", "b", "c"))))
    End Sub

    <Fact>
    Public Sub SplitLineLeavesABannedCharacterAtTheLineEnd()
        Run(Sub()
                Dim f = Defaults()
                Dim text = Lines("彼は言った「", "次の行", "")
                ' At the default width, a line ending in an opening bracket passes through
                ' unchanged.
                Assert.Equal(text, Convert(f.cmdSplitLine, text))
                Forms.frmSplitLine.txtColumn.Text = "10"
                ' At width 10, twelve opening brackets come out as four lines of three, which pins
                ' down the layout that the banned-character rule produces.
                Assert.Equal(Lines("「「「", "「「「", "「「「", "「「「"), Convert(f.cmdSplitLine, New String("「"c, 12)))
            End Sub)
    End Sub

    <Fact>
    Public Sub JoinLineJoinsTheLinesOfAParagraph()
        ' A line that starts with an opening bracket begins a new paragraph, so only the first two
        ' lines are joined.
        Run(Sub() Assert.Equal(Lines("abcdef", "「ghi"), Convert(Defaults().cmdJoinLine, Lines("abc", "def", "「ghi"))))
    End Sub

    <Fact>
    Public Sub SelectLineKeepsTheLinesThatHoldTheString()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmSelectLine.txtSelect.Text = "b"
                ' Matching is by substring, so abc is kept along with b and only xyz goes.
                Assert.Equal(Lines("abc", "b"), Convert(f.cmdSelectLine, Lines("abc", "xyz", "b")))
            End Sub)
    End Sub

    <Fact>
    Public Sub MergeLinePutsClipboardLinesBeforeEachLine()
        Run(Sub()
                Dim f = Defaults()
                Windows.Forms.Clipboard.SetText(Lines("x", "y"))
                ' Clipboard lines are interleaved before each edit line, and the result ends with
                ' a line break.
                Assert.Equal(Lines("x", "a", "y", "b", ""), Convert(f.cmdMergeLine, Lines("a", "b")))
            End Sub)
    End Sub

    <Fact>
    Public Sub SortSortsTheLines()
        Run(Sub() Assert.Equal(Lines("apple", "banana", "pear"), Convert(Defaults().cmdSort, Lines("pear", "apple", "banana"))))
    End Sub

    <Fact>
    Public Sub UniqueDeletesRepeatedNeighbours()
        ' Only neighbouring repeats go, so the final a, which comes after b, stays.
        Run(Sub() Assert.Equal(Lines("a", "b", "a"), Convert(Defaults().cmdUnique, Lines("a", "a", "b", "b", "a"))))
    End Sub

    <Fact>
    Public Sub WakukakoiDrawsAFrame()
        Run(Sub()
                ' The frame bar is full-width, one bar for every two columns, so ab spans two
                ' columns and gets one bar.
                Assert.Equal(Lines("┌─┐", "│ab│", "└─┘"), Convert(Defaults().cmdWakukakoi, "ab"))
                ' A tab is written out as the spaces that the width was counted with.
                Assert.Equal(Lines("┌─────┐", "│a       b │", "└─────┘"), Convert(Defaults().cmdWakukakoi, "a" & vbTab & "b"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DelNulLineDeletesEmptyLines()
        Run(Sub() Assert.Equal(Lines("a", "b"), Convert(Defaults().cmdDelNulLine, Lines("a", "", "", "b"))))
    End Sub

    <Fact>
    Public Sub EqualLineLengthAlignsToTheRight()
        Run(Sub()
                Dim f = Defaults()
                ' Shorter lines get leading spaces up to the length of the longest, so a gets two
                ' to match abc.
                Assert.Equal(Lines("  a", "abc"), Convert(f.cmdEqualLineLength, Lines("a", "abc")))
                ' A tab counts as far as the next multiple of 8, and is written as those spaces.
                Assert.Equal(Lines("   a       b", "abcdefghijkl"), Convert(f.cmdEqualLineLength, Lines("a" & vbTab & "b", "abcdefghijkl")))
            End Sub)
    End Sub

    <Fact>
    Public Sub IndentRoundsIndentsToTheStep()
        ' Indents of 1, 3 and one tab become 0, 4 and 8 spaces, rounding to the nearest multiple
        ' of four.
        Run(Sub() Assert.Equal(Lines("a", "    b", "        c"), Convert(Defaults().cmdIndent, Lines(" a", "   b", vbTab & "c"))))
    End Sub
End Class

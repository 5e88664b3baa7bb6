Imports System.IO
Imports System.Windows.Forms
Imports Xunit
Imports clipfan.Tests.UiThread

''' <summary>The edit box and the buttons that read, write, undo and reset it.</summary>
Public Class EditTests
    <Fact>
    Public Sub GetNewClipReadsTheClipboard()
        Run(Sub()
                Dim f = MainForm()
                Clipboard.SetText("new text")
                ' The menu item is clicked directly rather than through Convert, because the input
                ' comes from the clipboard and not from the edit box.
                f.cmmGetNewClip.PerformClick()
                Assert.Equal("new text", f.txtEdit.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SetClipWritesTheEditBoxToTheClipboard()
        Run(Sub()
                Dim f = MainForm()
                f.txtEdit.Text = Lines("written", "back")
                ' The CRLF line breaks in the edit text must reach the clipboard unchanged.
                f.cmdSetClip.PerformClick()
                Assert.Equal(Lines("written", "back"), Clipboard.GetText())
            End Sub)
    End Sub

    <Fact>
    Public Sub SetEndWritesTheClipboardSavesAndCloses()
        Run(Sub()
                Dim f = Restart("x")
                ' With the settings file deleted first, the header check below can only pass if
                ' this click wrote the file again.
                File.Delete(ConfigFile)
                f.txtEdit.Text = "result"
                f.cmdSetEnd.PerformClick()
                ' Pumping messages lets the close finish, so IsDisposed is tested only once the
                ' form is really gone.
                Application.DoEvents()
                Assert.True(f.IsDisposed)
                Assert.Equal("result", Clipboard.GetText())
                Assert.StartsWith("~~~~~ for CLIPFAN Ver3.30 ~~~~~", File.ReadAllText(ConfigFile))
            End Sub)
    End Sub

    <Fact>
    Public Sub UndoGoesBackOneStepOnly()
        Run(Sub()
                Dim f = Defaults()
                ' The text starts as cd/ab and Reverse makes it dc/ba. One Undo restores cd/ab and
                ' disables itself, and a second click changes nothing.
                Convert(f.cmdGyoujunHanten, Lines("ab", "cd"))
                f.cmdReverse.PerformClick()
                f.cmdUndo.PerformClick()
                Assert.Equal(Lines("cd", "ab"), f.txtEdit.Text)
                Assert.False(f.cmdUndo.Enabled)
                f.cmdUndo.PerformClick()
                Assert.Equal(Lines("cd", "ab"), f.txtEdit.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelGoesBackToTheTextFirstRead()
        Run(Sub()
                ' The trailing empty line shows that Cancel restores the text first read exactly,
                ' including its final line break.
                Dim f = Restart(Lines("first", "read", ""))
                f.cmdGyoujunHanten.PerformClick()
                f.cmdReverse.PerformClick()
                f.cmdCancel.PerformClick()
                Assert.Equal(Lines("first", "read", ""), f.txtEdit.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub FixMakesTheEditedTextTheOneToGoBackTo()
        Run(Sub()
                Dim f = Restart("read")
                f.txtEdit.Text = "typed"
                ' Fix clears the undo step and makes the typed text the one that Cancel goes back
                ' to, in place of the text read at start.
                f.cmdFix.PerformClick()
                Assert.False(f.cmdUndo.Enabled)
                f.cmdReverse.PerformClick()
                f.cmdCancel.PerformClick()
                Assert.Equal("typed", f.txtEdit.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheBoxAndTheCounts()
        Run(Sub()
                Dim f = Defaults()
                Convert(f.cmdReverse, "abc")
                f.cmdClear.PerformClick()
                Assert.Equal("", f.txtEdit.Text)
                ' Clear resets the per-button click counts as well as the box, so this entry of
                ' newButtonClick is checked at zero after the Reverse click.
                Assert.Equal(0, clipfan.Module1.newButtonClick(20))
            End Sub)
    End Sub

    <Fact>
    Public Sub TooLargeTextSwitchesTheBoxOffAndTheButtonsWorkOnTheStoredText()
        Run(Sub()
                Dim f = Defaults()
                ' One character over a million, plus a second line, is enough to switch the box
                ' off. GyoujunHanten and SetClip still work on the full stored text, which gives b
                ' followed by the big line.
                Dim big = New String("x"c, 1000001)
                Clipboard.SetText(Lines(big, "b"))
                f.cmmGetNewClip.PerformClick()
                Assert.False(f.txtEdit.Enabled)
                Assert.Contains("テキストが大きすぎるので編集窓は使用できません", f.txtEdit.Text)
                f.cmdGyoujunHanten.PerformClick()
                f.cmdSetClip.PerformClick()
                Assert.Equal(Lines("b", big), Clipboard.GetText())
                ' A result that fits switches the box back on.
                f.cmdClear.PerformClick()
                Assert.True(f.txtEdit.Enabled)
            End Sub)
    End Sub
End Class

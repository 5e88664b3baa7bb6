Imports Xunit

''' <summary>The conversions that work on the characters of the text.</summary>
Public Class TextTests
    <Fact>
    Public Sub HtmlTagsGiveLineBreaksForBlocksAndParagraphs()
        UiThread.Run(Sub()
                         Dim f = UiThread.Defaults()
                         Assert.Equal("Para one." & vbCrLf & vbCrLf & "Para two." & vbCrLf & "Line two.", UiThread.Convert(f.cmdHTML, "<P>Para one.<P>Para two.<BR>Line two."))
                         Assert.Equal(String.Join(vbCrLf, "abc", "def", "ghi", "jkl"), UiThread.Convert(f.cmdHTML, "<div>abc</div>def<div>ghi</div>jkl"))
                     End Sub)
    End Sub
    <Fact>
    Public Sub RomajiConvertsKanaWithTheDefaultOptions()
        UiThread.Run(Sub()
                         Dim f = UiThread.Defaults()
                         Assert.Equal("okashi", UiThread.Convert(f.cmdRomaji, "をかし"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub RomajiRulesAtTheEdgesOfTheText()
        UiThread.Run(Sub()
                         Dim f = UiThread.Defaults()
                         ' A long-vowel mark with no vowel before it is passed on, and the buttons come back.
                         Assert.Equal("ーaiu", UiThread.Convert(f.cmdRomaji, "ーあいう"))
                         Assert.True(f.cmdRomaji.Enabled)
                         ' A three-kana sequence at the very end of the text.
                         Assert.Equal("va va", UiThread.Convert(f.cmdRomaji, "ウ゛ァ ウ゛ァ"))
                         UiThread.Forms.frmRomaji.optUpper.Checked = True
                         Assert.Equal("VA", UiThread.Convert(f.cmdRomaji, "ウ゛ァ"))
                     End Sub)
    End Sub
End Class

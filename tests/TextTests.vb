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
End Class

Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub MainFormOpensWithItsButtons()
        UiThread.Run(Sub()
                         Dim f = UiThread.MainForm()
                         Assert.True(f.Visible)
                         Assert.Equal("かな⇔カナ", f.cmdKana.Text)
                         Assert.Equal("字下げ整列", f.cmdIndent.Text)
                     End Sub)
    End Sub
End Class

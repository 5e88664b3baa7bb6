Imports Xunit

''' <summary>The conversions that work on whole lines.</summary>
Public Class LineTests
    <Fact>
    Public Sub SplitLineLeavesABannedCharacterAtTheLineEnd()
        UiThread.Run(Sub()
                         Dim f = UiThread.Defaults()
                         Dim text = "彼は言った「" & vbCrLf & "次の行" & vbCrLf
                         Assert.Equal(text, UiThread.Convert(f.cmdSplitLine, text))
                         UiThread.Forms.frmSplitLine.txtColumn.Text = "10"
                         Assert.Equal(String.Join(vbCrLf, "「「「", "「「「", "「「「", "「「「"), UiThread.Convert(f.cmdSplitLine, New String("「"c, 12)))
                     End Sub)
    End Sub
End Class

Imports Xunit
Imports clipfan.Tests.UiThread

''' <summary>The rules and error paths that the conversions rest on.</summary>
Public Class RuleTests
    ''' <summary>Clicks button on input; the text stays, the buttons come back, and the warning is returned.</summary>
    Private Shared Function Refused(ByVal button As Windows.Forms.Button, ByVal input As String) As String
        Dim f = MainForm()
        f.txtEdit.Text = input
        Dim text = WithMessageBox(Sub() button.PerformClick())
        Assert.Equal(input, f.txtEdit.Text)
        Assert.True(button.Enabled)
        Return text
    End Function

    <Fact>
    Public Sub AMissingOptionGivesAWarningAndLeavesTheText()
        Run(Sub()
                Dim f = Defaults()
                Assert.Contains("挿入文字列を入れてください", Refused(f.cmdInsChr, "abc"))
                Assert.Contains("前後の境界文字列を入力してください", Refused(f.cmdDelKakko, "a(b)c"))
                Forms.frmUniqueDelimit.chkUniqueDelimit.Checked = True
                Forms.frmUniqueDelimit.txtUniqueDelimitString.Text = ""
                Assert.Contains("区切り文字が設定されていません", Refused(f.cmdUnique, Lines("a", "a")))
                Forms.frmSplitLine.txtColumn.Text = "0"
                Assert.Contains("1～9999の数値", Refused(f.cmdSplitLine, "abc"))
                ' A pasted number too large for a Short gets the same warning.
                Forms.frmDelNulLine.txtNulLineMax.Text = "9E99"
                Assert.Contains("0～9999の数値", Refused(f.cmdDelNulLine, "a"))
                Forms.frmDelString.txtDelNumber.Text = "9E9"
                Assert.Contains("1～9999の数値", Refused(f.cmdDelString, "a"))
                ' A pasted negative count is refused too.
                Forms.frmDelChr.txtDelNum.Text = "-1"
                Assert.Contains("「削除数」に1～999の数値", Refused(f.cmdDelChr, "abc"))
            End Sub)
    End Sub

    <Fact>
    Public Sub UniqueWithADelimiterComparesTheTextBeforeIt()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmUniqueDelimit.chkUniqueDelimit.Checked = True
                Assert.Equal(Lines("a,1", "b,3"), Convert(f.cmdUnique, Lines("a,1", "a,2", "b,3")))
            End Sub)
    End Sub

    <Fact>
    Public Sub JisSortFollowsTheJisCodeOrder()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmSort.optSortModeStringJIS.Checked = True
                ' 亜 (JIS 889F) comes before 一 (88EA), the other way round from Unicode.
                Assert.Equal(Lines("a", "ア", "亜", "一"), Convert(f.cmdSort, Lines("一", "亜", "ア", "a")))
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectChrTellsLevelOneKanjiByTheirJisPlace()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmSelectChr.chkKanji1.Checked = True
                Assert.Equal("弌a", Convert(f.cmdSelectChr, "亜弌腕a"))
            End Sub)
    End Sub
End Class

Imports System.IO
Imports System.Windows.Forms
Imports Xunit
Imports clipfan.Tests.UiThread

''' <summary>The menus, and the 設定 buttons that show the dialogs.</summary>
Public Class MenuTests
    <Fact>
    Public Sub SettingsButtonShowsAndHidesItsDialog()
        Run(Sub()
                Dim f = MainForm()
                ' The same button both shows and hides its dialog, so two clicks leave it hidden.
                f.cmdSetSort.PerformClick()
                Assert.True(Forms.frmSort.Visible)
                f.cmdSetSort.PerformClick()
                Assert.False(Forms.frmSort.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AConversionButtonHidesItsOwnDialog()
        Run(Sub()
                Dim f = Defaults()
                Dim pairs As New Dictionary(Of Button, Form) From {
                    {f.cmdRuby, Forms.frmRuby}, {f.cmdDelKakko, Forms.frmDelKakko}, {f.cmdWakukakoi, Forms.frmWakukakoi},
                    {f.cmdDelChr, Forms.frmDelChr}, {f.cmdInsChr, Forms.frmInsChr}, {f.cmdSelectChr, Forms.frmSelectChr},
                    {f.cmdQKanji, Forms.frmQKanji}}
                ' Each dialog is shown first so the click has something to hide. WithMessageBox
                ' answers any warning a button gives, so the loop never blocks.
                For Each pair In pairs
                    pair.Value.Show()
                    f.txtEdit.Text = "abc"
                    WithMessageBox(Sub() pair.Key.PerformClick())
                    ' The button text is passed as the failure message, so a failure names the
                    ' pair that broke.
                    Assert.False(pair.Value.Visible, pair.Key.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub UserSettingsFileSavesAndLoadsTheOptions()
        Run(Sub()
                Dim f = Defaults()
                Dim userFile = Path.Combine(Path.GetTempPath(), "clipfan-test.usr")
                File.Delete(userFile)
                Forms.frmSplitLine.txtColumn.Text = "55"
                ' The file dialog is answered by typing the path into it and pressing Save.
                WithFileDialog(Sub() f.mnuSaveUser1.PerformClick(), userFile)
                Assert.True(File.Exists(userFile))
                Forms.frmSplitLine.txtColumn.Text = "20"
                ' The column is changed between save and load, which proves that the 55 came back
                ' from the file.
                WithFileDialog(Sub() f.mnuLoadUser1.PerformClick(), userFile)
                Assert.Equal("55", Forms.frmSplitLine.txtColumn.Text)
                File.WriteAllText(userFile, "")
                ' An empty user file stops the load with a warning. That warning is caught by the
                ' message box wrapper around the file dialog call.
                Dim text = WithMessageBox(Sub() WithFileDialog(Sub() f.mnuLoadUser1.PerformClick(), userFile))
                Assert.Contains("読み込みを中断します", text)
            End Sub)
    End Sub

    <Fact>
    Public Sub InitializeRestoresTheDefaultsAfterAsking()
        Run(Sub()
                Dim f = MainForm()
                Forms.frmSplitLine.txtColumn.Text = "20"
                ' Answering Cancel to the question must leave the option at 20.
                Assert.Contains("諸設定を初期化します", WithMessageBox(Sub() f.mnuInitialize.PerformClick(), DialogResult.Cancel))
                Assert.Equal("20", Forms.frmSplitLine.txtColumn.Text)
                ' Answering OK restores the default column of 76.
                WithMessageBox(Sub() f.mnuInitialize.PerformClick())
                Assert.Equal("76", Forms.frmSplitLine.txtColumn.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartingOptionDialogTurnsTheAutomaticReadOff()
        Run(Sub()
                Dim f = MainForm()
                ' The dialog is modal, so its checkbox and button can only be worked from the
                ' timer inside WithModal.
                WithModal(Sub() f.起動時自動読み込みの設定RToolStripMenuItem.PerformClick(), Function(box) TypeOf box Is clipfan.frmStartingOption,
                          Sub(box)
                              Dim dialog = DirectCast(box, clipfan.frmStartingOption)
                              dialog.chkNotAutoRead.Checked = True
                              dialog.Button1.PerformClick()
                          End Sub)
                Assert.True(clipfan.Module1.notStartRead)
                ' notStartRead is shared module state. Resetting it keeps later restarts reading
                ' the clipboard.
                clipfan.Module1.notStartRead = False
            End Sub)
    End Sub

    <Fact>
    Public Sub CBTextShowsTheClipboardWithLineNumbers()
        Run(Sub()
                Dim f = MainForm()
                Clipboard.SetText(Lines("one", "two"))
                ' The clipboard lines are listed with numbers two columns wide, each followed by a
                ' colon.
                Dim text = WithMessageBox(Sub() f.mnuCBText.PerformClick())
                Assert.Contains(" 1: one", text)
                Assert.Contains(" 2: two", text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ShowHistoryShowsTheLastSelectLine()
        Run(Sub()
                Dim f = Defaults()
                Forms.frmSelectLine.txtSelect.Text = "b"
                Convert(f.cmdSelectLine, Lines("abc", "xyz", "b"))
                ' After the SelectLine conversion, the history message must contain 101.
                Assert.Contains("101", WithMessageBox(Sub() f.mnuShowHistory.PerformClick()))
            End Sub)
    End Sub

    <Fact>
    Public Sub ButtonColourComesFromTheColourDialog()
        Run(Sub()
                Dim f = Defaults()
                Convert(f.cmdReverse, "abc")
                ' The colour dialog's form is found by its type name. Setting ColorDialog1.Color
                ' before OK gives the colour the dialog hands back.
                WithModal(Sub() f.今回使用したボタンの色NToolStripMenuItem.PerformClick(), Function(box) box.GetType().Name = "DialogForm",
                          Sub(box)
                              f.ColorDialog1.Color = Drawing.Color.FromArgb(200, 10, 20)
                              box.DialogResult = DialogResult.OK
                          End Sub)
                ' The chosen colour goes to the button used in this session, which here is
                ' Reverse.
                Assert.Equal(Drawing.Color.FromArgb(200, 10, 20).ToArgb(), f.cmdReverse.BackColor.ToArgb())
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpSaysWhenTheHelpFileIsMissing()
        ' No help file sits beside the test runner, so the message is expected to name
        ' clipfan.chm.
        Run(Sub() Assert.Contains("clipfan.chm", WithMessageBox(Sub() MainForm().mnuHelp.PerformClick())))
    End Sub

    <Fact>
    Public Sub VersionDialogShowsTheNameAndVersion()
        Run(Sub()
                Dim shown As String = Nothing
                ' The version dialog is modal, so its label is read from the timer before OK
                ' closes it.
                WithModal(Sub() MainForm().mnuVersion.PerformClick(), Function(box) TypeOf box Is clipfan.frmVer,
                          Sub(box)
                              Dim dialog = DirectCast(box, clipfan.frmVer)
                              shown = dialog.lblVersion.Text
                              dialog.cmdOK.PerformClick()
                          End Sub)
                ' This is the same caption that the start test expects as the main window title.
                Assert.Equal("CLIPFAN ver3.30", shown)
            End Sub)
    End Sub
End Class

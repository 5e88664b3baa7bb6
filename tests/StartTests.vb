Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test reopens or restarts the main form so that its Load, which reads the settings and the
''' clipboard, runs again.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartReadsTheClipboardIntoTheEditBox()
        UiThread.Run(Sub()
                         Dim f = UiThread.Restart("alpha" & vbCrLf & "beta")
                         Assert.Equal("alpha" & vbCrLf & "beta", f.txtEdit.Text)
                         Assert.Equal("CLIPFAN ver3.30", f.Text)
                         Assert.True(f.txtEdit.Enabled)
                     End Sub)
    End Sub

    <Fact>
    Public Sub SettingsSurviveARestart()
        UiThread.Run(Sub()
                         Dim f = UiThread.Restart("b" & vbCrLf & "a")
                         ' The 40 is set before the close inside the next Restart, which saves it
                         ' for the new Load to read.
                         Forms.frmSplitLine.txtColumn.Text = "40"
                         f.cmdGyoujunHanten.PerformClick()
                         f = UiThread.Restart("x")
                         Assert.Equal("40", Forms.frmSplitLine.txtColumn.Text)
                         ' Last time's button keeps its count and colour.
                         Assert.Equal(1, clipfan.Module1.oldButtonClick(19))
                         Assert.Equal(Drawing.Color.FromArgb(165, 248, 177).ToArgb(), f.cmdGyoujunHanten.BackColor.ToArgb())
                         ' Initializing at the end keeps the saved 40 from carrying over into
                         ' later tests.
                         UiThread.WithMessageBox(Sub() f.mnuInitialize.PerformClick())
                     End Sub)
    End Sub

    <Fact>
    Public Sub NotStartReadLeavesTheBoxEmpty()
        UiThread.Run(Sub()
                         ' Making sure a form is open means Restart really closes it, so a fresh
                         ' Load sees the flag.
                         UiThread.MainForm()
                         clipfan.Module1.notStartRead = True
                         Dim f = UiThread.Restart("not read")
                         ' The flag is cleared before the assert, so a failing assert cannot leave
                         ' later tests starting without the read.
                         clipfan.Module1.notStartRead = False
                         Assert.Equal("", f.txtEdit.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub BadSettingsFilesDoNotStopTheStart()
        UiThread.Run(Sub()
                         ' Closing first means the next MainForm runs Load against the file
                         ' written below.
                         UiThread.CloseMain()
                         File.WriteAllText(UiThread.ConfigFile, "")
                         Clipboard.SetText("empty file")
                         ' An empty settings file brings up a warning, yet the clipboard is still
                         ' read afterwards.
                         Dim text = UiThread.WithMessageBox(Sub() UiThread.MainForm())
                         Assert.Contains("設定を初期化します", text)
                         Assert.Equal("empty file", UiThread.MainForm().txtEdit.Text)

                         UiThread.CloseMain()
                         ' A header for another version is refused as a whole: the 40 after it is
                         ' not taken, and the column stays at 76.
                         File.WriteAllText(UiThread.ConfigFile, "~~~~~ for CLIPFAN Ver2.30 ~~~~~" & vbCrLf & "40" & vbCrLf)
                         text = UiThread.WithMessageBox(Sub() UiThread.MainForm())
                         Assert.Contains("バージョンが異なるため", text)
                         Assert.Equal("76", Forms.frmSplitLine.txtColumn.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ClosingAsksWhetherToSave()
        UiThread.Run(Sub()
                         Dim f = UiThread.Restart("x")
                         Dim before = File.ReadAllText(UiThread.ConfigFile)
                         Forms.frmSplitLine.txtColumn.Text = "33"
                         ' Restart's CloseMain left the flag set, which skips the question, so
                         ' clearing it makes Close ask.
                         clipfan.Module1.endButtonClickFlag = False
                         Dim text = UiThread.WithMessageBox(Sub() f.Close(), DialogResult.No)
                         Assert.Equal("設定の変更を保存しますか？", text)
                         ' Answering No leaves the file exactly as the last save wrote it, without
                         ' the 33.
                         Assert.Equal(before, File.ReadAllText(UiThread.ConfigFile))
                     End Sub)
    End Sub
End Class

Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's forms are default instances (My.Forms), kept per thread, so every test runs its
''' body on this one thread, where the main form is shown as the program shows it.
''' </summary>
Module UiThread
    Private ReadOnly work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        ' Settings left by an earlier run would change what the program starts with.
        File.Delete(ConfigFile)
        Dim t As New Thread(Sub()
                                For Each a As Action In work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>The settings file that the program keeps beside itself (here the runner's folder).</summary>
    Public ReadOnly Property ConfigFile As String
        Get
            Return Path.Combine(Application.StartupPath, "clipfan.cfg")
        End Get
    End Property

    ''' <summary>Runs body on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            If Not done.Wait(TimeSpan.FromSeconds(60)) Then failure = New TimeoutException("the UI thread did not return")
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The program's default form instances (My.Forms), dialogs included.</summary>
    Public ReadOnly Property Forms As clipfan.My.MyProject.MyForms
        Get
            Return clipfan.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The main form, shown (its Load run) if it is not yet.</summary>
    Public Function MainForm() As clipfan.main_Renamed
        Dim f As clipfan.main_Renamed = clipfan.My.MyProject.Forms.main_Renamed
        If Not f.Visible Then f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>The main form with every option at the default of 設定を初期化する.</summary>
    Public Function Defaults() As clipfan.main_Renamed
        Dim f = MainForm()
        f.initialize()
        Return f
    End Function

    ''' <summary>Puts input in the edit box, clicks button and returns what the edit box then holds.</summary>
    Public Function Convert(ByVal button As Button, ByVal input As String) As String
        Dim f = MainForm()
        f.txtEdit.Text = input
        Dim shown = WithMessageBox(Sub() button.PerformClick())
        If shown IsNot Nothing Then Throw New Xunit.Sdk.XunitException("unexpected message: " & shown)
        Return f.txtEdit.Text
    End Function

    ''' <summary>Lines joined by CRLF, as the program writes them.</summary>
    Public Function Lines(ByVal ParamArray parts() As String) As String
        Return String.Join(vbCrLf, parts)
    End Function

    ''' <summary>Closes the main form as 終了 does, without the question, saving the settings.</summary>
    Public Sub CloseMain()
        Dim f As clipfan.main_Renamed = clipfan.My.MyProject.Forms.main_Renamed
        If f.Visible Then
            clipfan.Module1.endButtonClickFlag = True
            f.Close()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>Starts the program anew with text on the clipboard, so that its Load runs again.</summary>
    Public Function Restart(ByVal clipText As String) As clipfan.main_Renamed
        CloseMain()
        Clipboard.SetText(clipText)
        Return MainForm()
    End Function

    ''' <summary>
    ''' Runs action and, from a timer tick, hands answer the first open form that isModal picks
    ''' (a modal dialog blocks this thread until answer closes it).
    ''' </summary>
    Public Sub WithModal(ByVal action As Action, ByVal isModal As Func(Of Form, Boolean), ByVal answer As Action(Of Form))
        Using t As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       If isModal(box) Then
                                           t.Stop()
                                           answer(box)
                                           Exit For
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
    End Sub

    ''' <summary>Runs action, answers its message box with answer and returns the box's text (Nothing when none was shown).</summary>
    Public Function WithMessageBox(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As String
        Dim text As String = Nothing
        WithModal(action, Function(box) box.GetType().Name.Contains("MessageBox"),
                  Sub(box)
                      text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                      box.DialogResult = answer
                  End Sub)
        Return text
    End Function

    ''' <summary>Runs action and types path into the file dialog that it opens, then presses Save or Open.</summary>
    Public Sub WithFileDialog(ByVal action As Action, ByVal path As String)
        WithModal(action, Function(box) box.GetType().Name = "DialogForm",
                  Sub(box)
                      box.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso Not c.Text.Contains("*.usr")).Text = path
                      box.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                  End Sub)
    End Sub
End Module

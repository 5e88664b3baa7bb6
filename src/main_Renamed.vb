' Declares the main window as a partial Windows Forms form, with a constructor and Dispose
' override followed by a long run of button, dialog and menu fields plus a few private string and
' number fields. Construction runs the base Form constructor and then InitializeComponent. Dispose
' releases the components container before handing cleanup to the base form. Option Strict Off
' allows late binding and implicit narrowing conversions in this file, so mismatched assignments
' compile and fail only at run time.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	''' <summary>
	''' MyBase.New runs first so the Form base is fully constructed before InitializeComponent works
	''' on it. DebuggerNonUserCode makes the debugger step over this constructor by default.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True when called through Dispose() and False when called from the
		' finalizer, where managed objects such as the components container must not be touched.
		If Disposing Then
			' The components container can be Nothing, so the check avoids a
			' NullReferenceException when there is nothing to release.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs whatever the value of Disposing, so the Form always gets to release
		' its own window handle and child controls.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
#End Region

    ''' <summary>
    ''' WithEvents lets methods attach to these buttons' events through Handles clauses. Assigning a
    ''' different Button to one of these fields moves those bindings to the new instance. Public
    ''' access means any code holding the form can reach each button directly.
    ''' </summary>
    Public WithEvents cmdSetDelChr As System.Windows.Forms.Button
    Public WithEvents cmdDelChr As System.Windows.Forms.Button
    Public WithEvents cmdSetInsChr As System.Windows.Forms.Button
    Public WithEvents cmdInsChr As System.Windows.Forms.Button
    Public WithEvents cmdSetQKanji As System.Windows.Forms.Button
    Public WithEvents cmdQKanji As System.Windows.Forms.Button
    Public WithEvents cmdSetSelectChr As System.Windows.Forms.Button
    Public WithEvents cmdSelectChr As System.Windows.Forms.Button
    Public WithEvents cmdSetIndent As System.Windows.Forms.Button
    Public WithEvents cmdSetDupString As System.Windows.Forms.Button
    Public WithEvents cmdDupString As System.Windows.Forms.Button
    Public WithEvents cmdSetEqualLineLength As System.Windows.Forms.Button
    Public WithEvents cmdEqualLineLength As System.Windows.Forms.Button
    Public WithEvents cmdIndent As System.Windows.Forms.Button
    Public WithEvents cmdSetDelLine As System.Windows.Forms.Button
    Public WithEvents cmdDelLine As System.Windows.Forms.Button
    Public WithEvents cmdSetMergeLine As System.Windows.Forms.Button
    Public WithEvents cmdMergeLine As System.Windows.Forms.Button
    Public WithEvents cmdSetReplaceString As System.Windows.Forms.Button
    Public WithEvents cmdSetInsString As System.Windows.Forms.Button
    Public WithEvents cmdSetDelString As System.Windows.Forms.Button
    Public WithEvents cmdSetSelectLine As System.Windows.Forms.Button
    Public WithEvents cmdSetSort As System.Windows.Forms.Button
    Public WithEvents cmdCountLine As System.Windows.Forms.Button
    Public WithEvents cmdSetInsertLine As System.Windows.Forms.Button
    Public WithEvents cmdInsertLine As System.Windows.Forms.Button
    Public WithEvents cmdSetDupNum As System.Windows.Forms.Button
    Public WithEvents cmdSetDelNum As System.Windows.Forms.Button
    Public WithEvents cmdSelectZenkakuHankaku As System.Windows.Forms.Button
    Public WithEvents cmdZenkakuHankaku As System.Windows.Forms.Button
    Public WithEvents cmdSelectRomaji As System.Windows.Forms.Button
    Public WithEvents cmdRomaji As System.Windows.Forms.Button
    Public WithEvents cmdSelectKana As System.Windows.Forms.Button
    Public WithEvents cmdKana As System.Windows.Forms.Button
    Public WithEvents cmdSelectRemoveSpace As System.Windows.Forms.Button
    Public WithEvents cmdRemoveSpace As System.Windows.Forms.Button
    Public WithEvents cmdSelectUpperLower As System.Windows.Forms.Button
    Public WithEvents cmdFix As System.Windows.Forms.Button
    Public WithEvents cmdClear As System.Windows.Forms.Button
    Public WithEvents cmdSetSplit As System.Windows.Forms.Button
    Public WithEvents cmdDupLine As System.Windows.Forms.Button
    Public WithEvents cmdSetTAB As System.Windows.Forms.Button
    Public WithEvents cmdTABConvert As System.Windows.Forms.Button
    Public WithEvents cmdSetAddNumber As System.Windows.Forms.Button
    Public WithEvents cmdAddNumber As System.Windows.Forms.Button
    Public WithEvents cmdDelNulLine As System.Windows.Forms.Button
    Public WithEvents cmdSetUniqueDelimit As System.Windows.Forms.Button
    Public WithEvents cmdHTML As System.Windows.Forms.Button
    Public WithEvents cmdSelectLine As System.Windows.Forms.Button
    Public WithEvents cmdUnique As System.Windows.Forms.Button
    Public WithEvents cmdReverse As System.Windows.Forms.Button
    Public WithEvents cmdSort As System.Windows.Forms.Button
    Public WithEvents cmdGyoujunHanten As System.Windows.Forms.Button
    Public WithEvents cmdUpperLower As System.Windows.Forms.Button
    ''' <summary>
    ''' These five dialog fields lack WithEvents, so their events cannot be bound with Handles
    ''' clauses, only with AddHandler.
    ''' </summary>
    Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
    Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
    Public CommonDialog1Font As System.Windows.Forms.FontDialog
    Public CommonDialog1Color As System.Windows.Forms.ColorDialog
    Public CommonDialog1Print As System.Windows.Forms.PrintDialog
    Public WithEvents cmdSetKansuuji As System.Windows.Forms.Button
    Public WithEvents cmdSetDanraku As System.Windows.Forms.Button
    Public WithEvents cmdSetSpaceChrs As System.Windows.Forms.Button
    Public WithEvents cmdUndo As System.Windows.Forms.Button
    Public WithEvents cmdKansuuji As System.Windows.Forms.Button
    Public WithEvents cmdZenHanSpace As System.Windows.Forms.Button
    Public WithEvents cmdSetClip As System.Windows.Forms.Button
    Public WithEvents cmmGetNewClip As System.Windows.Forms.Button
    Public WithEvents cmdDelString As System.Windows.Forms.Button
    Public WithEvents cmdInsString As System.Windows.Forms.Button
    Public WithEvents cmdReplaceString As System.Windows.Forms.Button
    ''' <summary>
    ''' Class-level Dim makes these fields Private, so they are visible only inside main_Renamed,
    ''' including its other partial parts.
    ''' </summary>
    Dim optionFile As String
    Dim configFile As String
    Dim backupFile As String
    Dim BackupText As String
    ''' <summary>
    ''' Short is 16-bit, with a range of -32768 to 32767. Under Option Strict Off, an Integer
    ''' outside that range is implicitly narrowed here and throws OverflowException at run time.
    ''' </summary>
    Dim editEnableOld As Short
    Dim JISchr As String
    Dim noCrLfClipboard As Short
    ''' <summary>
    ''' Integer is 32-bit, so this field can hold values up to 2147483647.
    ''' </summary>
    Dim maxTextLength As Integer
    ''' <summary>
    ''' The menu strip and its items are declared WithEvents. The Japanese identifiers are valid
    ''' Visual Basic names and must be written exactly as they appear here in any Handles clause.
    ''' </summary>
    Public WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Public WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSaveUser1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuLoadUser1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuInitialize As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents クリップボードの内容と行数の表示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuCBText As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuShowHistory As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuVersion As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' Unlike CommonDialog1Open and CommonDialog1Save, this second save and open dialog pair is
    ''' declared WithEvents, so events such as FileOk can be handled with Handles clauses.
    ''' </summary>
    Public WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Public WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public WithEvents 前回使用したボタンの色BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Declared WithEvents, unlike CommonDialog1Color, so this color dialog's events can be bound
    ''' through Handles.
    ''' </summary>
    Public WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Public WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents 今回使用したボタンの色NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents 起動時自動読み込みの設定RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
End Class

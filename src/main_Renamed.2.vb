Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs in a fixed order: file paths and text limit first, then options (defaults, then the
	''' file), then window layout, then the clipboard.
	''' </summary>
	Private Sub main_Renamed_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		titleText = Me.Text
		' 設定ファイルとクリップボードのバックアップはプログラムと同じフォルダに置く
		configFile = System.IO.Path.Combine(Application.StartupPath, "clipfan.cfg")
		backupFile = System.IO.Path.Combine(Application.StartupPath, "clipfan.bak")
		' Windows 95/98/Me のテキストボックスは 64KB までしか持てない
		If isOldOs() Then
			' 30000 characters keeps the text well under the 64KB limit noted above; newer systems
			' get 1000000.
			maxTextLength = 30000
		Else
			maxTextLength = 1000000
		End If
		Call orderList()
		HelpProvider1.HelpNamespace = "clipfan.chm"

		'------ 設定の読み込み（設定ファイルが無ければ初期値）
		loadMode = 0
		optionFile = configFile
		' Defaults are set before LoadOption, so any value not read from the file keeps its
		' initial value.
		Call initialize()
		If System.IO.File.Exists(configFile) Then
			Try
				Call LoadOption()
			Catch ex As Exception
				' 読めない設定ファイルでも起動は続ける（初期値のまま）
				FileClose()
			End Try
		End If

		'------ ウィンドウの大きさと位置、ボタンの色
		Me.StartPosition = FormStartPosition.Manual
		' These sizes come from the options just loaded, so this must follow the loading step.
		Me.Width = meWidth
		Me.Height = meHeight
		Me.Top = meTop
		Me.Left = meLeft
		mainWidth = Me.Width
		Call resetButtonColor()
		Call setOldButtonColor()
		Call setNewButtonColor()
		Call EnableButton()

		'------ クリップボードの読み込み
		If notStartRead Then
			clipBoardText = ""
		Else
			clipBoardText = My.Computer.Clipboard.GetText
		End If
		' Both calls run even when notStartRead left the text empty.
		Call saveClipBoardText()
		Call renewClipBoardText()
	End Sub
End Class

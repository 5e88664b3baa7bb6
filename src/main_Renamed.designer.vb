Option Strict Off
Option Explicit On
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdSetEnd As System.Windows.Forms.Button
	Public WithEvents cmdNECgaiji As System.Windows.Forms.Button
	Public WithEvents cmdSplitLine As System.Windows.Forms.Button
	Public WithEvents txtEdit As System.Windows.Forms.TextBox
	Public WithEvents cmdJoinLine As System.Windows.Forms.Button
	Public WithEvents Shape3 As System.Windows.Forms.Label
	Public WithEvents Shape1 As System.Windows.Forms.Label
#End Region
End Class

Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
End Class

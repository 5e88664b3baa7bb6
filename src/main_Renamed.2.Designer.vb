Partial Class main_Renamed
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

    Public WithEvents cmdMultiReplace As System.Windows.Forms.Button
    Public WithEvents cmdDelKakko As System.Windows.Forms.Button
    Public WithEvents cmdWakukakoi As System.Windows.Forms.Button
    Public WithEvents cmdRuby As System.Windows.Forms.Button
    Public WithEvents cmdSetRuby As System.Windows.Forms.Button
    Public WithEvents cmdSetWakukakoi As System.Windows.Forms.Button
    Public WithEvents cmdSetMultiReplace As System.Windows.Forms.Button
    Public WithEvents cmdSetDelKakko As System.Windows.Forms.Button
#End Region
End Class

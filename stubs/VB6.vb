' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which can't be
' had here: only the four conversions between twips and pixels that main.frm.2.vb calls, at the
' screen's resolution (1440 twips to the inch).
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Module Support
        Private Const TwipsPerInch As Double = 1440

        Private Function ScreenDpi(ByVal vertical As Boolean) As Double
            Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromHwnd(System.IntPtr.Zero)
                If vertical Then Return g.DpiY
                Return g.DpiX
            End Using
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X * ScreenDpi(False) / TwipsPerInch
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y * ScreenDpi(True) / TwipsPerInch
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * TwipsPerInch / ScreenDpi(False)
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * TwipsPerInch / ScreenDpi(True)
        End Function
    End Module
End Namespace

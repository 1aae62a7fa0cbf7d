' Stand-in for the twips conversions of the VB6 compatibility library
' (Microsoft.VisualBasic.Compatibility), which is not to be had here: 1440 twips an inch, at the
' screen's real DPI.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Friend Module Support

        Private Function ScreenDpi(ByVal horizontal As Boolean) As Single
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                If horizontal Then Return g.DpiX
                Return g.DpiY
            End Using
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * 1440 / ScreenDpi(True)
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * 1440 / ScreenDpi(False)
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X * ScreenDpi(True) / 1440
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y * ScreenDpi(False) / 1440
        End Function

    End Module

End Namespace

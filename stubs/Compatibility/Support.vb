' Stand-in for the twips/pixel conversions of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility),
' which is not to be had here: a twip is 1/1440 inch, converted at the screen's resolution.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Module Support
        Private Function DotsPerInch(ByVal horizontal As Boolean) As Single
            Using screen As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return If(horizontal, screen.DpiX, screen.DpiY)
            End Using
        End Function

        Public Function TwipsToPixelsX(ByVal twips As Double) As Double
            Return twips * DotsPerInch(True) / 1440
        End Function

        Public Function TwipsToPixelsY(ByVal twips As Double) As Double
            Return twips * DotsPerInch(False) / 1440
        End Function

        Public Function PixelsToTwipsX(ByVal pixels As Double) As Double
            Return pixels * 1440 / DotsPerInch(True)
        End Function

        Public Function PixelsToTwipsY(ByVal pixels As Double) As Double
            Return pixels * 1440 / DotsPerInch(False)
        End Function
    End Module
End Namespace

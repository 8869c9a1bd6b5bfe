' Stand-in for the module functions of Microsoft.VisualBasic.Compatibility.VB6, the VB6
' compatibility library, which is not to be had here: Format, handed on to Strings.Format (a
' string that is not a number comes back as it is, a numeric string is formatted as its number), and
' the twip / pixel conversions by the screen's DPI (1440 twips to the inch).
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        Public Function Format(ByVal expression As Object, Optional ByVal style As String = "") As String
            If TypeOf expression Is String Then
                If Not IsNumeric(expression) Then Return CStr(expression)
                expression = CDbl(expression)
            End If
            Return Strings.Format(expression, style)
        End Function

        Private Function Dpi(ByVal horizontal As Boolean) As Single
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return If(horizontal, g.DpiX, g.DpiY)
            End Using
        End Function

        Public Function TwipsToPixelsX(ByVal x As Double) As Integer
            Return CInt(x * Dpi(True) / 1440)
        End Function

        Public Function TwipsToPixelsY(ByVal y As Double) As Integer
            Return CInt(y * Dpi(False) / 1440)
        End Function

        Public Function PixelsToTwipsX(ByVal x As Double) As Double
            Return x * 1440 / Dpi(True)
        End Function

        Public Function PixelsToTwipsY(ByVal y As Double) As Double
            Return y * 1440 / Dpi(False)
        End Function

    End Module

End Namespace

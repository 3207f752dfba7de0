' Stand-in for the Visual Basic 6 compatibility library (Microsoft.VisualBasic.Compatibility,
' not on this machine): the twips conversions the forms call. A twip is 1/1440 inch.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        Private ReadOnly mDpi As SizeF = ScreenDpi()

        Private Function ScreenDpi() As SizeF
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return New SizeF(g.DpiX, g.DpiY)
            End Using
        End Function

        ''' <summary>
        ''' A read-only property here but a function in the compatibility library; VB calls either
        ''' with or without empty parentheses.
        ''' </summary>
        Public ReadOnly Property TwipsPerPixelX() As Single
            Get
                Return 1440.0F / mDpi.Width
            End Get
        End Property

        Public ReadOnly Property TwipsPerPixelY() As Single
            Get
                Return 1440.0F / mDpi.Height
            End Get
        End Property

        Public Function PixelsToTwipsX(ByVal x As Double) As Double
            Return x * TwipsPerPixelX
        End Function

        Public Function PixelsToTwipsY(ByVal y As Double) As Double
            Return y * TwipsPerPixelY
        End Function

        Public Function TwipsToPixelsX(ByVal x As Double) As Double
            Return x / TwipsPerPixelX
        End Function

        Public Function TwipsToPixelsY(ByVal y As Double) As Double
            Return y / TwipsPerPixelY
        End Function
    End Module
End Namespace

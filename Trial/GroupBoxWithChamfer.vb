Imports System.Drawing.Drawing2D

''' <summary>
''' The rounded group box with its corners cut off at 45 degrees instead of rounded. The inside's
''' gradient goes by the names InteriorGradientTopColor and InteriorGradientBottomColor here.
''' </summary>
Public Class GroupBoxWithChamfer
    Inherits RoundedRectangularGroupbox

    Public Property InteriorGradientTopColor() As Color
        Get
            Return BackGroundGradientTopColor
        End Get
        Set(ByVal value As Color)
            BackGroundGradientTopColor = value
        End Set
    End Property

    Public Property InteriorGradientBottomColor() As Color
        Get
            Return BackGroundGradientBottomColor
        End Get
        Set(ByVal value As Color)
            BackGroundGradientBottomColor = value
        End Set
    End Property

    Protected Overrides Function Outline(ByVal r As Rectangle) As GraphicsPath
        Dim c As Integer = Math.Min(8, Math.Min(r.Width, r.Height) \ 2)
        Dim path As New GraphicsPath
        path.AddPolygon(New Point() {New Point(r.X + c, r.Y), New Point(r.Right - c, r.Y), New Point(r.Right, r.Y + c), New Point(r.Right, r.Bottom - c), _
                                     New Point(r.Right - c, r.Bottom), New Point(r.X + c, r.Bottom), New Point(r.X, r.Bottom - c), New Point(r.X, r.Y + c)})
        Return path
    End Function
End Class

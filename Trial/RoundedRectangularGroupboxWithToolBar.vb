Imports System.Drawing.Drawing2D

''' <summary>
''' The rounded group box with a toolbar strip ToolbarWidth pixels wide at the right of its header,
''' where the form puts its small buttons, and a shadow in ShadowColor to the bottom right.
''' </summary>
Public Class RoundedRectangularGroupboxWithToolBar
    Inherits RoundedRectangularGroupbox

    Private Const ShadowLength As Integer = 3

    Public Property ToolbarWidth As Integer = 50
    Public Property ShadowColor As Color = Color.Gray

    Protected Overrides Function BodyBounds() As Rectangle
        Return New Rectangle(0, 0, Width - 1 - ShadowLength, Height - 1 - ShadowLength)
    End Function

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        MyBase.OnPaintBackground(e)
        Dim body As Rectangle = BodyBounds()
        body.Offset(ShadowLength, ShadowLength)
        Using shadow As GraphicsPath = Outline(body), b As New SolidBrush(ShadowColor)
            e.Graphics.FillPath(b, shadow)
        End Using
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim body As Rectangle = BodyBounds()
        Dim strip As New Rectangle(body.Right - BorderWidth - ToolbarWidth, body.Y + BorderWidth \ 2, ToolbarWidth, HeaderHeight - BorderWidth)
        If strip.Width < 2 OrElse strip.Height < 2 Then Exit Sub
        Using path As GraphicsPath = Outline(strip), fill As New SolidBrush(BackGroundGradientTopColor), pen As New Pen(GradientBottomColor)
            e.Graphics.FillPath(fill, path)
            e.Graphics.DrawPath(pen, path)
        End Using
    End Sub
End Class

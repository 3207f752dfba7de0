Imports System.Drawing.Drawing2D

''' <summary>
''' A label drawn as a trapezium, wide at the bottom, filled with a diagonal gradient from the top
''' left to the bottom right. ShadowLength moves a darker copy of the shape down and right.
''' </summary>
Public Class TrapeziumLabel
    Inherits System.Windows.Forms.Label

    Public Property GradientTopLeftColor As Color = Color.White
    Public Property GradientBottomRightColor As Color = Color.Gray
    Public Property ShadowLength As Integer = 0

    Public Sub New()
        MyBase.New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.Clear(BackColor)
        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim w As Integer = Width - 1 - ShadowLength
        Dim h As Integer = Height - 1 - ShadowLength
        If w < 2 OrElse h < 2 Then Exit Sub
        ' The slanted sides rise one pixel across for each pixel up.
        Dim shape() As Point = {New Point(h, 0), New Point(w - h, 0), New Point(w, h), New Point(0, h)}
        If ShadowLength > 0 Then
            Dim shadow() As Point = Array.ConvertAll(shape, Function(p) New Point(p.X + ShadowLength, p.Y + ShadowLength))
            Using b As New SolidBrush(GradientBottomRightColor)
                g.FillPolygon(b, shadow)
            End Using
        End If
        Using fill As New LinearGradientBrush(New Rectangle(0, 0, w, h), GradientTopLeftColor, GradientBottomRightColor, LinearGradientMode.ForwardDiagonal)
            g.FillPolygon(fill, shape)
        End Using
        TextRenderer.DrawText(g, Text, Font, New Rectangle(0, 0, w, h), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
    End Sub
End Class

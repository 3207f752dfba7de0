Imports System.Drawing.Drawing2D

''' <summary>
''' A group box with rounded corners. A frame BorderWidth pixels wide and the header band behind
''' the caption take the header gradient; the inside takes the background gradient.
''' </summary>
Public Class RoundedRectangularGroupbox
    Inherits System.Windows.Forms.GroupBox

    Private mScheme As EnmColorScheme

    Public Property BorderWidth As Integer = 6
    Public Property GradientTopColor As Color
    Public Property GradientBottomColor As Color
    Public Property HeaderTextColor As Color
    Public Property BackGroundGradientTopColor As Color
    Public Property BackGroundGradientBottomColor As Color

    Public Sub New()
        MyBase.New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        ColorScheme = EnmColorScheme.Green
    End Sub

    Public Property ColorScheme() As EnmColorScheme
        Get
            Return mScheme
        End Get
        Set(ByVal value As EnmColorScheme)
            mScheme = value
            Select Case value
                Case EnmColorScheme.Yellow
                    SetPalette(Color.FromArgb(248, 245, 224), Color.FromArgb(194, 168, 120), Color.FromArgb(96, 83, 43), Color.FromArgb(250, 248, 232), Color.FromArgb(229, 219, 196))
                Case EnmColorScheme.Green
                    SetPalette(Color.FromArgb(225, 225, 183), Color.FromArgb(167, 168, 127), Color.FromArgb(57, 66, 1), Color.FromArgb(245, 243, 219), Color.FromArgb(214, 209, 153))
                Case EnmColorScheme.Purple
                    SetPalette(Color.FromArgb(234, 218, 245), Color.FromArgb(191, 161, 211), Color.FromArgb(137, 101, 163), Color.FromArgb(251, 246, 255), Color.FromArgb(241, 229, 249))
                Case EnmColorScheme.Blue
                    SetPalette(Color.FromArgb(227, 239, 255), Color.FromArgb(135, 173, 228), Color.FromArgb(21, 66, 139), Color.FromArgb(246, 250, 255), Color.FromArgb(214, 228, 247))
            End Select
            Invalidate()
        End Set
    End Property

    Private Sub SetPalette(ByVal headerTop As Color, ByVal headerBottom As Color, ByVal headerText As Color, ByVal insideTop As Color, ByVal insideBottom As Color)
        GradientTopColor = headerTop
        GradientBottomColor = headerBottom
        HeaderTextColor = headerText
        BackGroundGradientTopColor = insideTop
        BackGroundGradientBottomColor = insideBottom
    End Sub

    ''' <summary>
    ''' The caption's band: the font's height and the frame's width above and below it.
    ''' </summary>
    Protected ReadOnly Property HeaderHeight() As Integer
        Get
            Return Font.Height + 2 * BorderWidth
        End Get
    End Property

    ''' <summary>
    ''' The rectangle the box is drawn in. A box that casts a shadow leaves room for it.
    ''' </summary>
    Protected Overridable Function BodyBounds() As Rectangle
        Return New Rectangle(0, 0, Width - 1, Height - 1)
    End Function

    ''' <summary>
    ''' The box's outline in r: a rectangle whose corners are quarter circles.
    ''' </summary>
    Protected Overridable Function Outline(ByVal r As Rectangle) As GraphicsPath
        Dim d As Integer = Math.Max(2, Math.Min(16, Math.Min(r.Width, r.Height)))
        Dim path As New GraphicsPath
        path.AddArc(r.X, r.Y, d, d, 180, 90)
        path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
        path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
        path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
        path.CloseFigure()
        Return path
    End Function

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        e.Graphics.Clear(If(Parent Is Nothing, BackColor, Parent.BackColor))
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim body As Rectangle = BodyBounds()
        Dim header As New Rectangle(body.X, body.Y, body.Width, HeaderHeight)
        Dim inside As New Rectangle(body.X + BorderWidth, header.Bottom, body.Width - 2 * BorderWidth, body.Bottom - header.Bottom - BorderWidth)
        If inside.Width < 2 OrElse inside.Height < 2 Then Exit Sub

        Using outer As GraphicsPath = Outline(body), inner As GraphicsPath = Outline(inside)
            ' The frame takes the header's lower colour, and the band's gradient is clipped to the
            ' outline so the rounded corners stay clear.
            Using frame As New SolidBrush(GradientBottomColor)
                g.FillPath(frame, outer)
            End Using
            g.SetClip(outer)
            Using band As New LinearGradientBrush(header, GradientTopColor, GradientBottomColor, LinearGradientMode.Vertical)
                g.FillRectangle(band, header)
            End Using
            g.ResetClip()
            Using fill As New LinearGradientBrush(inside, BackGroundGradientTopColor, BackGroundGradientBottomColor, LinearGradientMode.Vertical)
                g.FillPath(fill, inner)
            End Using
            Using pen As New Pen(HeaderTextColor)
                g.DrawPath(pen, outer)
            End Using
        End Using
        TextRenderer.DrawText(g, Text, Font, New Point(body.X + BorderWidth + 4, body.Y + BorderWidth), HeaderTextColor)
    End Sub
End Class

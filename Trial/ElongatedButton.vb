Imports System.Drawing.Drawing2D

''' <summary>
''' A button whose ends are half circles, so it looks like an elongated pill. The body is a top to
''' bottom gradient, and the border turns DefaultBorderColor while the button has the focus or is
''' the form's default button.
''' </summary>
Public Class ElongatedButton
    Inherits System.Windows.Forms.Button

    ''' <summary>
    ''' Holds the last scheme chosen. Colour properties set one by one afterwards keep their own
    ''' values, so this value no longer fully describes the palette.
    ''' </summary>
    Private mScheme As EnmColorScheme
    ''' <summary>
    ''' True only from a left-button press until the next mouse-up. While it is set, OnPaint turns
    ''' the gradient upside down and uses PressedFontColor.
    ''' </summary>
    Private mPressed As Boolean = False

    Public Property BackgroundTopColor As Color
    Public Property BackgroundBottomColor As Color
    Public Property BorderTopColor As Color
    Public Property BorderBottomColor As Color
    Public Property DefaultBorderColor As Color
    Public Property FontColor As Color
    ''' <summary>
    ''' SetPalette never assigns this colour, so changing schemes leaves it at Black unless it is
    ''' set directly.
    ''' </summary>
    Public Property PressedFontColor As Color = Color.Black
    Public Property DisabledTopColor As Color
    Public Property DisbaledBottomColor As Color
    Public Property DisabledFontColor As Color

    Public Sub New()
        MyBase.New()
        ' UserPaint with AllPaintingInWmPaint sends all drawing through OnPaint. ResizeRedraw is
        ' needed because the end caps are sized from Height, so every resize must repaint.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        ' Setting the scheme through the property rather than mScheme runs SetPalette. Without
        ' that call, every colour would stay at its default empty value.
        ColorScheme = EnmColorScheme.Yellow
    End Sub

    Public Property ColorScheme() As EnmColorScheme
        Get
            Return mScheme
        End Get
        Set(ByVal value As EnmColorScheme)
            mScheme = value
            ' A value outside the four cases is stored in mScheme but leaves every colour as it
            ' was.
            Select Case value
                Case EnmColorScheme.Yellow
                    ' The arguments follow SetPalette's order: background top and bottom, border
                    ' top and bottom, default border, font, then disabled top, bottom and font.
                    SetPalette(Color.FromArgb(248, 245, 224), Color.FromArgb(194, 168, 120), Color.FromArgb(194, 168, 120), Color.FromArgb(229, 219, 196), Color.FromArgb(189, 153, 74), Color.FromArgb(96, 83, 43), Color.FromArgb(241, 236, 212), Color.FromArgb(216, 198, 159), Color.FromArgb(156, 147, 113))
                Case EnmColorScheme.Green
                    SetPalette(Color.FromArgb(230, 233, 208), Color.FromArgb(193, 201, 140), Color.FromArgb(193, 201, 140), Color.FromArgb(230, 233, 208), Color.FromArgb(167, 168, 127), Color.FromArgb(105, 110, 26), Color.FromArgb(241, 236, 212), Color.FromArgb(216, 198, 159), Color.FromArgb(156, 147, 113))
                Case EnmColorScheme.Purple
                    SetPalette(Color.FromArgb(231, 222, 239), Color.FromArgb(183, 157, 206), Color.FromArgb(193, 157, 206), Color.FromArgb(224, 215, 233), Color.FromArgb(132, 100, 161), Color.FromArgb(74, 30, 115), Color.FromArgb(237, 231, 230), Color.FromArgb(209, 192, 210), Color.FromArgb(143, 116, 156))
                Case EnmColorScheme.Blue
                    SetPalette(Color.FromArgb(227, 239, 255), Color.FromArgb(135, 173, 228), Color.FromArgb(135, 173, 228), Color.FromArgb(214, 228, 247), Color.FromArgb(59, 97, 156), Color.FromArgb(21, 66, 139), Color.FromArgb(236, 242, 250), Color.FromArgb(200, 212, 230), Color.FromArgb(128, 146, 174))
            End Select
            Invalidate()
        End Set
    End Property

    Private Sub SetPalette(ByVal top As Color, ByVal bottom As Color, ByVal borderTop As Color, ByVal borderBottom As Color, ByVal defaultBorder As Color, ByVal font As Color, ByVal disabledTop As Color, ByVal disabledBottom As Color, ByVal disabledFont As Color)
        BackgroundTopColor = top
        BackgroundBottomColor = bottom
        BorderTopColor = borderTop
        BorderBottomColor = borderBottom
        DefaultBorderColor = defaultBorder
        FontColor = font
        DisabledTopColor = disabledTop
        DisbaledBottomColor = disabledBottom
        DisabledFontColor = disabledFont
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        ' A right or middle press sets mPressed to False, so only the left button gives the pushed
        ' look.
        mPressed = (e.Button = MouseButtons.Left)
        Invalidate()
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        ' Cleared on any button release, even one made after the pointer has left the button.
        mPressed = False
        Invalidate()
        MyBase.OnMouseUp(e)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        ' Clearing with the parent's colour lets the corners outside the half circles blend into
        ' the container.
        g.Clear(If(Parent Is Nothing, BackColor, Parent.BackColor))
        g.SmoothingMode = SmoothingMode.AntiAlias
        ' One pixel short so the pen's right and bottom edges stay inside the client area.
        Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
        If r.Width < 2 OrElse r.Height < 2 Then Exit Sub

        ' Two half circles of the button's height joined by straight edges.
        Dim path As New GraphicsPath
        ' The left cap sweeps from the bottom through the left to the top. For a 100 by 30 button,
        ' r is 99 by 29, so this cap spans x 0 to 29 and the right one starts at 99 - 29 = 70.
        path.AddArc(r.X, r.Y, r.Height, r.Height, 90, 180)
        path.AddArc(r.Right - r.Height, r.Y, r.Height, r.Height, 270, 180)
        path.CloseFigure()

        Dim top As Color = If(Enabled, BackgroundTopColor, DisabledTopColor)
        Dim bottom As Color = If(Enabled, BackgroundBottomColor, DisbaledBottomColor)
        ' Pressed, the gradient turns upside down so the button looks pushed in.
        If mPressed Then
            Dim swap As Color = top : top = bottom : bottom = swap
        End If
        Using fill As New LinearGradientBrush(r, top, bottom, LinearGradientMode.Vertical)
            g.FillPath(fill, path)
        End Using

        ' Focus or being the default button gives one solid border; otherwise the border is a
        ' gradient.
        If Enabled AndAlso (Focused OrElse IsDefault) Then
            Using pen As New Pen(DefaultBorderColor)
                g.DrawPath(pen, path)
            End Using
        Else
            ' When disabled, the border takes the disabled colours bottom-first, the reverse of
            ' the fill.
            Using border As New LinearGradientBrush(r, If(Enabled, BorderTopColor, DisbaledBottomColor), If(Enabled, BorderBottomColor, DisabledTopColor), LinearGradientMode.Vertical), pen As New Pen(border)
                g.DrawPath(pen, path)
            End Using
        End If

        ' Being disabled outranks being pressed: a disabled button never shows PressedFontColor.
        Dim fore As Color = If(Not Enabled, DisabledFontColor, If(mPressed, PressedFontColor, FontColor))
        TextRenderer.DrawText(g, Text, Font, r, fore, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
        ' The early exit above returns before path is built, so this is the only place it needs
        ' disposing.
        path.Dispose()
    End Sub
End Class

' Stand-in for the SplitProgressBar control library (not to be had here): one control holding two
' progress bars, a top one and a bottom one, that step and draw. Only the members the splash
' screen uses.
Namespace SplitProgressBar

    ''' <summary>One bar's range, step and value.</summary>
    Public Class BarClass
        Public Property BarMin As Integer
        Public Property BarMax As Integer = 100
        Public Property BarStep As Integer = 10
        Public Property BarValue As Integer
    End Class

    ''' <summary>The text panel beside the bars.</summary>
    Public Class TextClass
        Public Property TextLabel As String = ""
        Public Property TextPanelAutoSize As Boolean
        Public Property TextPanelWidth As Integer
    End Class

    Public Class SplitProgressBar
        Inherits Control

        Public Property BarTop As New BarClass
        Public Property BarBottom As New BarClass
        Public Property PanelText As New TextClass
        Public Property BarTopColor As Color = Color.SteelBlue
        Public Property BarBottomColor As Color = Color.SteelBlue
        Public Property BarBackColor As Color = SystemColors.Window
        Public Property BorderColor As Color = SystemColors.ActiveBorder
        Public Property TextBackColor As Color = SystemColors.Control
        Public Property TextColor As Color = Color.Black
        Public Property GradientBars As Boolean
        ''' <summary>When set, a step of either bar steps both.</summary>
        Public Property SyncTopAndBottom As Boolean

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Private Shared Sub StepBar(ByVal bar As BarClass)
            bar.BarValue = Math.Min(bar.BarMax, bar.BarValue + bar.BarStep)
        End Sub

        Public Sub PerformTopStep()
            StepBar(BarTop)
            If SyncTopAndBottom Then StepBar(BarBottom)
            Invalidate()
        End Sub

        Public Sub PerformBottomStep()
            StepBar(BarBottom)
            If SyncTopAndBottom Then StepBar(BarTop)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim textWidth As Integer = If(PanelText.TextLabel = "", 0, If(PanelText.TextPanelAutoSize, TextRenderer.MeasureText(PanelText.TextLabel, Font).Width + 4, PanelText.TextPanelWidth))
            Dim bars As New Rectangle(textWidth, 0, Width - textWidth - 1, Height - 1)
            If textWidth > 0 Then
                Using back As New SolidBrush(TextBackColor)
                    g.FillRectangle(back, 0, 0, textWidth, Height)
                End Using
                TextRenderer.DrawText(g, PanelText.TextLabel, Font, New Rectangle(0, 0, textWidth, Height), TextColor, TextFormatFlags.VerticalCenter)
            End If
            Using back As New SolidBrush(BarBackColor)
                g.FillRectangle(back, bars)
            End Using
            Dim half As Integer = bars.Height \ 2
            DrawBar(g, BarTop, BarTopColor, New Rectangle(bars.X + 1, bars.Y + 1, bars.Width - 1, half - 1))
            DrawBar(g, BarBottom, BarBottomColor, New Rectangle(bars.X + 1, bars.Y + half + 1, bars.Width - 1, bars.Height - half - 1))
            Using border As New Pen(BorderColor)
                g.DrawRectangle(border, bars)
            End Using
        End Sub

        Private Sub DrawBar(ByVal g As Graphics, ByVal bar As BarClass, ByVal colour As Color, ByVal r As Rectangle)
            Dim range As Integer = bar.BarMax - bar.BarMin
            If range <= 0 OrElse r.Height <= 0 Then Return
            Dim filled As New Rectangle(r.X, r.Y, CInt(r.Width * Math.Min(1.0, Math.Max(0.0, (bar.BarValue - bar.BarMin) / range))), r.Height)
            If filled.Width <= 0 Then Return
            Using b As Brush = If(GradientBars, CType(New Drawing2D.LinearGradientBrush(r, BarBackColor, colour, Drawing2D.LinearGradientMode.Horizontal), Brush), New SolidBrush(colour))
                g.FillRectangle(b, filled)
            End Using
        End Sub
    End Class
End Namespace

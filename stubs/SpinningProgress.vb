' Stand-in for the CircularProgress control library (not to be had here): a ring of segments in
' which the active one turns round, with TransistionSegment segments fading behind it.
Namespace CircularProgress.SpinningProgress

    Public Class SpinningProgress
        Inherits Control

        Private Const Segments As Integer = 12
        Private WithEvents mTimer As New Timer With {.Interval = 100}
        Private mActive As Integer

        Public Property ActiveSegmentColour As Color = Color.DarkGray
        Public Property InactiveSegmentColour As Color = Color.LightGray
        Public Property TransistionSegmentColour As Color = Color.Gray
        Public Property TransistionSegment As Integer

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            mTimer.Start()
        End Sub

        Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
            mActive = (mActive + 1) Mod Segments
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim centre As New PointF(Width / 2.0F, Height / 2.0F)
            Dim outer As Single = Math.Min(Width, Height) / 2.0F - 1
            For i As Integer = 0 To Segments - 1
                ' How many steps this segment lies behind the active one.
                Dim behind As Integer = (mActive - i + Segments) Mod Segments
                Dim colour As Color = If(behind = 0, ActiveSegmentColour, If(behind <= TransistionSegment, TransistionSegmentColour, InactiveSegmentColour))
                Dim angle As Double = 2 * Math.PI * i / Segments
                Using pen As New Pen(colour, Math.Max(1.0F, outer / 4))
                    g.DrawLine(pen, centre.X + CSng(Math.Cos(angle) * outer / 2), centre.Y + CSng(Math.Sin(angle) * outer / 2), centre.X + CSng(Math.Cos(angle) * outer), centre.Y + CSng(Math.Sin(angle) * outer))
                End Using
            Next
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then mTimer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace

''' <summary>
''' A label whose text casts a shadow ShadowLength pixels down and to the right.
''' </summary>
Public Class ShadowLabels
    Inherits System.Windows.Forms.Label

    Public Property ShadowLength As Integer = 2

    Public Sub New()
        MyBase.New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        ' The shadow is the text's own colour, faded, drawn first so the text stands on it.
        Using shadow As New SolidBrush(Color.FromArgb(90, ForeColor)), fore As New SolidBrush(ForeColor)
            e.Graphics.DrawString(Text, Font, shadow, ShadowLength, ShadowLength)
            e.Graphics.DrawString(Text, Font, fore, 0, 0)
        End Using
    End Sub
End Class

''' <summary>
''' A flat button that draws itself: Caption, with Image beside it (Left) or behind it (Center).
''' Popup looks flat until the mouse is over it, Normal is always raised and Flat keeps a thin
''' border; pressed, it looks sunk. ContrastRed, ContrastGreen and ContrastBlue are how much
''' lighter and darker than BackColor its raised and sunk edges are. A click raises ClickButton.
''' </summary>
Public Class UFlatButton
    Inherits System.Windows.Forms.Control

    Public Enum ImagePosition
        Left
        Center
    End Enum

    Public Enum ButtonStyle
        Normal
        Popup
        Flat
    End Enum

    Public Event ClickButton(ByVal sender As Object, ByVal e As System.EventArgs)

    Private mHover As Boolean = False
    Private mPressed As Boolean = False

    Public Property Image As Image
    Public Property ImageAlign As ImagePosition = ImagePosition.Left
    Public Property ImageSize As Size = New Size(32, 32)
    Public Property Style As ButtonStyle = ButtonStyle.Popup
    Public Property ContrastRed As Integer = 100
    Public Property ContrastGreen As Integer = 100
    Public Property ContrastBlue As Integer = 100
    Public Property DialogResult As DialogResult = DialogResult.None

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property Caption() As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The click is the button's ClickButton; a DialogResult other than None is handed to the form.
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        If DialogResult <> DialogResult.None AndAlso FindForm() IsNot Nothing Then FindForm().DialogResult = DialogResult
        RaiseEvent ClickButton(Me, e)
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)
        mHover = True
        Invalidate()
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        mHover = False
        mPressed = False
        Invalidate()
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        mPressed = (e.Button = MouseButtons.Left)
        Invalidate()
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        mPressed = False
        Invalidate()
        MyBase.OnMouseUp(e)
    End Sub

    Private Function Shade(ByVal sign As Integer) As Color
        Return Color.FromArgb(Math.Max(0, Math.Min(255, BackColor.R + sign * ContrastRed)), Math.Max(0, Math.Min(255, BackColor.G + sign * ContrastGreen)), Math.Max(0, Math.Min(255, BackColor.B + sign * ContrastBlue)))
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.Clear(BackColor)
        Dim r As New Rectangle(0, 0, Width - 1, Height - 1)

        ' Raised: light edges top and left, dark ones bottom and right; sunk the other way round.
        Dim raised As Boolean = Style = ButtonStyle.Normal OrElse (Style = ButtonStyle.Popup AndAlso mHover)
        If mPressed OrElse raised Then
            Dim light As Color = Shade(If(mPressed, -1, 1))
            Dim dark As Color = Shade(If(mPressed, 1, -1))
            Using lp As New Pen(light), dp As New Pen(dark)
                g.DrawLine(lp, r.Left, r.Top, r.Right, r.Top)
                g.DrawLine(lp, r.Left, r.Top, r.Left, r.Bottom)
                g.DrawLine(dp, r.Left, r.Bottom, r.Right, r.Bottom)
                g.DrawLine(dp, r.Right, r.Top, r.Right, r.Bottom)
            End Using
        ElseIf Style = ButtonStyle.Flat Then
            Using p As New Pen(Shade(-1))
                g.DrawRectangle(p, r)
            End Using
        End If

        Dim textArea As Rectangle = Rectangle.Inflate(r, -2, -2)
        If Image IsNot Nothing Then
            Dim imgTop As Integer = (Height - ImageSize.Height) \ 2
            If ImageAlign = ImagePosition.Left Then
                g.DrawImage(Image, New Rectangle(3, imgTop, ImageSize.Width, ImageSize.Height))
                textArea = New Rectangle(ImageSize.Width + 5, 2, Math.Max(1, Width - ImageSize.Width - 7), Height - 4)
            Else
                g.DrawImage(Image, New Rectangle((Width - ImageSize.Width) \ 2, imgTop, ImageSize.Width, ImageSize.Height))
            End If
        End If
        If mPressed Then textArea.Offset(1, 1)
        TextRenderer.DrawText(g, Text, Font, textArea, If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
    End Sub
End Class

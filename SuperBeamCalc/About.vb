' Shows an About form with two timer-driven animations and a draggable window. OnResize sizes a
' red ball from the client area and screen DPI, pre-renders it into a bitmap with a blank border,
' and recenters it. On each tick, TimerOnTick stamps that bitmap at the ball's position, then
' moves the ball and reverses it at the client borders. TimerOnTick2 redraws the credit text with
' a gradient brush whose endpoint sweeps back and forth. Pressing the mouse on the form lets
' Windows drag it.
Imports Microsoft.VisualBasic.Compatibility

Public Class About
    ''' <summary>
    ''' Declared without a type, so it holds Object; DragWindow subtracts it from the X value it
    ''' receives.
    ''' </summary>
    Private CurrX
    Private CurrY As Single
#Region "Spinning Globes animation variables"
    ' Current simulation stage.
    Protected currentImage As Integer = 0
    Protected animationStep As Integer = 1

    ' Sizes of bitmaps and moving balls
    Const BallTimerInterval As Integer = 25
    ''' <summary>
    ''' Divisor in OnResize: the radius is the smaller client dimension in inches, divided by this,
    ''' times DPI.
    ''' </summary>
    Dim ballSize As Integer = 16
    ''' <summary>
    ''' Divisor turning the radius into the per-tick step, which OnResize keeps at 1 pixel or more.
    ''' </summary>
    Dim moveSize As Integer = 4

    ' Ball bitmap and its position.
    Dim bitmap As Bitmap
    Dim ballPositionX As Integer
    Dim ballPositionY As Integer
    Dim ballRadiusX As Integer
    Dim ballRadiusY As Integer
    Dim ballMoveX As Integer
    Dim ballMoveY As Integer
    Dim ballBitmapWidth As Integer
    Dim ballBitmapHeight As Integer
    Dim bitmapWidthMargin As Integer
    Dim bitmapHeightMargin As Integer
#End Region

#Region "Rotating Rand text animation variables"
    ''' <summary>
    ''' X end of the gradient line, swept between -50 and 500 by gradiantStep on each text tick.
    ''' </summary>
    Protected currentGradientShift As Integer = 10
    Protected gradiantStep As Integer = 5
#End Region

#Region "Rotating Smiley eye animation variables"
    Const WinkTimerInterval As Integer = 150

    ' Eye images.
    Protected eyeImages(4) As Image
#End Region

#Region "Some more variables"
    Const TextTimerInterval As Integer = 15
    Private WithEvents tt As New CBalloonToolTipNotify
#End Region

    Private Sub RadioButtons_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Set new interval and force a redraw.
        tmrAnimation.Interval = TextTimerInterval
        Call OnResize(EventArgs.Empty)
    End Sub
    Protected Overridable Sub TimerOnTick2(ByVal obj As Object, ByVal ea As EventArgs) Handles tmranimation2.Tick

        ' Obtain display graphics for main form.
        Dim grfx As Graphics = Me.CreateGraphics()

        ' Create a Font object for Microsoft Sans Serif 12-point bold.
        Dim font As New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point)

        ' String to display.
        Const str As String = "                    ~~~ Beam Analysis Tool ~~~" & vbCrLf & vbCrLf & vbCrLf & _
           "                    Programmers are" & vbCrLf & _
           "==> Author One, Deptt. of Civil Engg., Example University" & vbCrLf & "author.one@mail.example" & vbCrLf & vbCrLf & _
           "==> Author Two, Deptt. of Civil Engg., Example University " & vbCrLf & _
           "author.two@mail.example" & vbCrLf & vbCrLf & "(Example Group of Programmers)" & vbCrLf & _
           vbCrLf & vbCrLf & "                All Rights Reserved" & vbCrLf & "                           2008"
        ' Find where to center the text.
        Dim maxSize As SizeF = grfx.MeasureString(str, font)
        ' Centered horizontally but placed near the top: with a client height of 300 and text 220
        ' high, y is (300-220)/40 = 2.
        Dim pointCenter As New PointF((Me.ClientSize.Width - maxSize.Width) / 2, (Me.ClientSize.Height - maxSize.Height) / 40)

        ' Create the gradient brushes
        Dim pt1 As New PointF(0, 0)
        ' Moving this end point shifts the blue-to-background bands across the text on each tick.
        Dim pt2 As New PointF(currentGradientShift, 10)

        Dim grad As New Drawing2D.LinearGradientBrush(pt1, pt2, Color.Blue, Me.BackColor)
        grfx.DrawString(str, font, grad, pointCenter)
        grfx.Dispose()
        font.Dispose()
        grad.Dispose()

        ' Change the gradient.
        currentGradientShift += gradiantStep

        ' Change direction when hitting either end.
        If (currentGradientShift = 500) Then
            ' Exact equality suffices because the shift starts at 10 and changes by 5, so it lands
            ' on 500 and -50 exactly.
            gradiantStep = -5
        ElseIf (currentGradientShift = -50) Then
            gradiantStep = 5
        End If


    End Sub


    ' ===============================================================
    ' OnResize and OnPaint override
    ' ===============================================================
    Protected Sub OnResize2(ByVal e As EventArgs)


        Dim grfx As Graphics = Me.CreateGraphics()

        ' Erase old display.
        grfx.Clear(Me.BackColor)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Ball ticks run every 25 ms.
        tmrAnimation.Interval = BallTimerInterval
    End Sub
    Protected Overridable Sub TimerOnTick(ByVal obj As Object, ByVal ea As EventArgs) Handles tmrAnimation.Tick

        ' Copy bitmap to client area.
        Dim grfx As Graphics = Me.CreateGraphics()
        ' Offsetting by half the bitmap size centers the bitmap on the ball position.
        grfx.DrawImage(bitmap,
        CInt(ballPositionX - ballBitmapWidth / 2),
        CInt(ballPositionY - ballBitmapHeight / 2),
        ballBitmapWidth, ballBitmapHeight)
        grfx.Dispose()

        ' Move the ball.
        ballPositionX += ballMoveX
        ballPositionY += ballMoveY

        ' Reverse directions if the ball touches a border.
        If ballPositionX + ballRadiusX >= Me.ClientSize.Width * 1 Or ballPositionX - ballRadiusX <= 0 Then
            ' Reverses once the ball's edge reaches or passes the left or right border.
            ballMoveX = -ballMoveX
        End If

        If ballPositionY + ballRadiusY >= Me.ClientSize.Height * 1 Or ballPositionY - ballRadiusY <= 0 Then
            ballMoveY = -ballMoveY
        End If

    End Sub


    Protected Overrides Sub OnResize(ByVal ea As EventArgs)

        ' Create the Graphics object for main form.
        Dim grfx As Graphics = Me.CreateGraphics()

        ' Erase old display.
        grfx.Clear(Me.BackColor)

        ' Calculate the size of the bitmap.
        '////////////////////////////////////////////////////////////////////////////////
        Dim sizeRatio As Double = Math.Min(Me.ClientSize.Width / grfx.DpiX, _
        Me.ClientSize.Height / grfx.DpiY) / ballSize
        ' At 96 DPI with a 400x300 client, min(4.17, 3.125)/16 = 0.195, so both radii are
        ' CInt(18.75) = 19.
        ballRadiusX = CInt(sizeRatio * grfx.DpiX)
        ballRadiusY = CInt(sizeRatio * grfx.DpiY)

        grfx.Dispose()


        ' With radius 19, the step is CInt(19/4) = 5 pixels per tick.
        ballMoveX = CInt(Math.Max(1, ballRadiusX / moveSize))
        ballMoveY = CInt(Math.Max(1, ballRadiusY / moveSize))

        bitmapWidthMargin = ballMoveX
        bitmapHeightMargin = ballMoveY

        ' Radius 19 plus margin 5 gives a 48-pixel bitmap. The margin equals the step, so each
        ' stamp paints over the previous ball's trailing edge in BackColor.
        ballBitmapWidth = 2 * (ballRadiusX + bitmapWidthMargin)
        ballBitmapHeight = 2 * (ballRadiusY + bitmapHeightMargin)


        bitmap = New Bitmap(ballBitmapWidth, ballBitmapHeight)
        grfx = Graphics.FromImage(bitmap)
        With grfx
            .Clear(Me.BackColor)
            ' The ellipse is inset by the margin, leaving a background-colored border on every
            ' side.
            .FillEllipse(Brushes.Red, New Rectangle(ballMoveX, ballMoveY,
            2 * ballRadiusX, 2 * ballRadiusY))
        End With
        grfx.Dispose()
        grfx = Nothing

        ' The ball restarts at the client center after every resize.
        ballPositionX = CInt(Me.ClientSize.Width / 2)
        ballPositionY = CInt(Me.ClientSize.Height / 2)

    End Sub
    ' ===============================================================
    ' End of OnResize and OnPaint override
    ' ===============================================================

    Private Sub UFlatButton1_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton1.ClickButton

        ' Shows an info balloon for 2000 ms before the form closes.
        tt.ShowNotifyBalloonTip("Beam Analysis Tool" & vbCrLf & "Program minimized to sys tray.", "BAT Closing stopped!", CBalloonToolTipNotify.enumIconType.ICON_INFO, 2000)
        Me.Close()

    End Sub
    Private Sub About_MouseDown(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ReleaseCapture()
        ' &HA1 is WM_NCLBUTTONDOWN and 2 is HTCAPTION, so Windows treats the press as a title-bar
        ' drag. ReleaseCapture first drops the mouse capture the form took on the press.
        SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
    End Sub
    Private Declare Function ReleaseCapture Lib "user32" Alias "ReleaseCapture" () As Integer
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Integer) As Integer

    Private Function DragWindow(ByRef Button As Short, ByRef X As Single, ByRef Y As Single)
        If Button = 1 Then
            ' Only for button 1, moves the form by the offset from CurrX and CurrY, converting
            ' through twips with the VB6 compatibility helpers.
            Me.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Left) + (X - CurrX))
            Me.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Top) + (Y - CurrY))
        End If
    End Function
End Class

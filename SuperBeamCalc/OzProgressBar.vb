' A progress bar control that paints its own bar, border and text, and can sit over one panel of a
' status bar. Every property setter stores its field and calls Invalidate. The Paint handler then
' rebuilds the whole picture in an off-screen bitmap from those fields: it turns Value into a
' fraction of the Minimum to Maximum range, draws the style chosen by BarType, then the border,
' then the percentage, value and prompt text, and copies the bitmap to the screen. Paint writes
' the fraction to a field, and the Value setter also sets it when Value reaches Maximum. The
' Minimum, Maximum and Value setters check each new value against the other two, so callers must
' assign them in an order that keeps Minimum ≤ Value ≤ Maximum at every step. Assigning
' StatusBarPanel moves the control over that panel and hooks the status bar's Resize so the
' control follows later layout changes.
#Region "Libraries"
Imports System.Windows.Forms.Themes
Imports System.Drawing.Drawing2D
#End Region

''' <summary>
''' Most properties below follow one pattern. Each has a private field and a ShouldSerialize
''' function, which the Windows Forms designer calls to decide whether to write the property into
''' generated code. Each setter stores the value and calls Invalidate, which only schedules a
''' repaint.
''' </summary>
Public Class OzProgressBar

    ''' <summary>
    ''' Declared WithEvents so that assigning it in RepositionProgressBar also connects
    ''' _StatusBar_Resize to that status bar; it is only ever set from the panel's Parent.
    ''' </summary>
    Private WithEvents _StatusBar As StatusBar
    ''' <summary>
    ''' Minimum, Maximum and Value start at 0, 100 and 0, and the ShouldSerialize functions compare
    ''' against these same starting values, so the literals in both places must change together.
    ''' </summary>
    Dim _Minimum As Integer = 0
    Dim _Maximum As Integer = 100
    Dim _Value As Integer = 0
    Dim _ShowValue As Boolean = False
    ''' <summary>
    ''' Starts as Nothing, which ShouldSerializePromptText treats as unset.
    ''' </summary>
    Dim _PromptText As String
    Dim _ShowText As Boolean = True
    Dim _ShowPercentage As Boolean = False
    Dim _BarType As BarTypeConstants = BarTypeConstants.Solid
    Dim _TextPosition As PositionConstants = PositionConstants.Center
    ''' <summary>
    ''' Paint substitutes the literal token {0} in these templates with String.Replace rather than
    ''' String.Format, so any other braces are printed as written.
    ''' </summary>
    Dim _ValueDisplay As String = "Value: {0}"
    Dim _PercentageDisplay As String = "{0}%"
    Dim _PercentagePosition As PositionConstants = PositionConstants.Right
    Dim _ValuePosition As PositionConstants = PositionConstants.Left
    Dim _BlinkText As Boolean = False
    ''' <summary>
    ''' Read once when the instance is created, so the prompt color does not follow later ForeColor
    ''' changes.
    ''' </summary>
    Dim _PromptTextColor As Color = Me.ForeColor
    Dim _BarColor As Color = System.Drawing.SystemColors.Highlight
    ''' <summary>
    ''' Fraction of the range from 0 to 1, written by each paint and by the Value setter when Value
    ''' reaches Maximum; ActualPercentage scales it to 0 through 100.
    ''' </summary>
    Dim _ActualPercentage As Double = 0
    Dim _BarWidth As Integer = 5
    Dim _BorderType As BorderTypeConstants = BorderTypeConstants.None
    Dim _StatusBarPanel As StatusBarPanel
    ''' <summary>
    ''' _ThemeInfo supplies the visual-style parts drawn for WindowsStandard; _TextIsVisible gates
    ''' the prompt text and is set True again whenever Value reaches Maximum.
    ''' </summary>
    Dim _ThemeInfo As New ThemeInfo, _TextIsVisible As Boolean = True

#Region "Public Methods"
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

#Region "Properties"

    ''' <summary>
    ''' Each member selects one drawing branch in Paint; the BarType setter accepts WindowsStandard
    ''' only while both UxTheme checks pass.
    ''' </summary>
    Public Enum BarTypeConstants
        WindowsStandard
        RoundedSolid
        Solid
        Segmented
        Segmented3D
        Gradient
        Bar
        Bar3D
        Wave
        LED
        MovablePoint
        BlinkingMovablePoint
        MovablePoint3D
    End Enum
    ''' <summary>
    ''' Mapped in Paint to StringAlignment Near, Center and Far inside the text rectangle that all
    ''' three texts share.
    ''' </summary>
    Public Enum PositionConstants
        Left
        Center
        Right
    End Enum
    ''' <summary>
    ''' Mapped in Paint to ControlPaint.DrawBorder3D styles: Sunken and Raised use the outer-only
    ''' styles, DeepSunken and DeepRaised use the full two-line styles, and None draws nothing.
    ''' </summary>
    Public Enum BorderTypeConstants
        None
        Flat
        Sunken
        Raised
        DeepSunken
        DeepRaised
        Bump
        Etched
    End Enum

    ''' <summary>
    ''' Returns True only when a panel is assigned, so otherwise the designer leaves the property
    ''' out of generated code.
    ''' </summary>
    Private Function ShouldSerializeStatusBarPanel() As Boolean
        Return Not IsNothing(_StatusBarPanel)
    End Function

    <System.ComponentModel.Category("Design"), System.ComponentModel.Description("Target StatusbarPanel for the ProgressBar")> _
    Public Property StatusBarPanel() As StatusBarPanel
        Get
            Return _StatusBarPanel
        End Get
        Set(ByVal Value As StatusBarPanel)
            _StatusBarPanel = Value
            ' Repositions at once; assigning Nothing leaves the control where it is, because
            ' RepositionProgressBar does nothing without a panel.
            RepositionProgressBar()
        End Set
    End Property


    Private Function ShouldSerializeBorderType() As Boolean
        Return Not _BorderType = BorderTypeConstants.None
    End Function

    <System.ComponentModel.Category("Design"), System.ComponentModel.Description("Determines the border type for the ProgressBar")> _
    Public Property BorderType() As BorderTypeConstants
        Get
            Return _BorderType
        End Get
        Set(ByVal Value As BorderTypeConstants)
            _BorderType = Value
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializeBarWidth() As Boolean
        Return Not _BarWidth = 5
    End Function

    <System.ComponentModel.Category("Design"), System.ComponentModel.Description("Determines the width of the bar when BarType is BarFlat or Bar3D")> _
    Public Property BarWidth() As Integer
        Get
            Return _BarWidth
        End Get
        Set(ByVal Value As Integer)
            ' Accepts 1 through 100 inclusive. An out-of-range value throws before the field
            ' changes, so the previous width stays in effect. Only the Bar and Bar3D branches of
            ' Paint read it.
            If Value < 1 Or Value > 100 Then Throw New Exception("Bar width must be between 1 and 100")
            _BarWidth = Value

            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public ReadOnly Property ActualPercentage() As Double
        Get
            ' Reports the fraction from the last paint as a percentage: with Minimum 0, Maximum
            ' 200 and Value 50, the fraction 0.25 becomes 25. Between a Value change and the next
            ' paint it still holds the old figure, except that setting Value to Maximum makes it
            ' 100 immediately.
            Return _ActualPercentage * 100
        End Get
    End Property

    Private Function ShouldSerializeBarColor() As Boolean
        Return Not _BarColor.Equals(SystemColors.Highlight)
    End Function

    <System.ComponentModel.Category("Design"), System.ComponentModel.Description("Determines the color of the bar when BarType is not WindowsStandard")> _
    Public Property BarColor() As Color
        Get
            Return _BarColor
        End Get
        Set(ByVal Value As Color)
            _BarColor = Value
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializePromptTextColor() As Boolean
        Return Not _PromptTextColor.Equals(SystemColors.ControlText)
    End Function

    <System.ComponentModel.Category("Design"), System.ComponentModel.Description("Color of the prompt text")> _
    Public Property PromptTextColor() As Color
        Get
            Return _PromptTextColor
        End Get
        Set(ByVal Value As Color)
            _PromptTextColor = Value
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializeValuePosition() As Boolean
        Return Not _ValuePosition = PositionConstants.Left
    End Function

    <System.ComponentModel.Description("Determines the position of the value in the ProgressBar")> _
    <System.ComponentModel.Category("Design")> _
    Public Property ValuePosition() As PositionConstants
        Get
            Return _ValuePosition
        End Get
        Set(ByVal Value As PositionConstants)
            _ValuePosition = Value
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializePercentagePosition() As Boolean
        Return Not _PercentagePosition = PositionConstants.Right
    End Function

    <System.ComponentModel.Category("Design"), System.ComponentModel.Description("Determines the position of the percentage complete in the ProgressBar")> _
    Public Property PercentagePosition() As PositionConstants
        Get
            Return _PercentagePosition
        End Get
        Set(ByVal Value As PositionConstants)
            _PercentagePosition = Value
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializePercentageDisplay() As Boolean
        Return Not _PercentageDisplay.Equals("{0}%")
    End Function

    <System.ComponentModel.Category("Design"), System.ComponentModel.Description("Determines the display format for the percentage complete")> _
    Public Property PercentageDisplay() As String
        Get
            Return _PercentageDisplay
        End Get
        Set(ByVal Value As String)
            _PercentageDisplay = Value
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializeValueDisplay() As Boolean
        Return Not _ValueDisplay.Equals("Value: {0}")
    End Function

    <System.ComponentModel.Description("Determines the display format of the value property")> _
    <System.ComponentModel.Category("Design")> _
    Public Property ValueDisplay() As String
        Get
            Return _ValueDisplay
        End Get
        Set(ByVal Value As String)
            _ValueDisplay = Value
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializeTextPosition() As Boolean
        Return Not _TextPosition = PositionConstants.Center
    End Function

    <System.ComponentModel.Description("Determines the position of the text in the ProgressBar")> _
    <System.ComponentModel.Category("Design")> _
    Public Property TextPosition() As PositionConstants
        Get
            Return _TextPosition
        End Get
        Set(ByVal Value As PositionConstants)
            _TextPosition = Value
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializeBarType() As Boolean
        Return Not _BarType = BarTypeConstants.Solid
    End Function

    <System.ComponentModel.Description("Determines the type of bar to be displayed on the ProgressBar")> _
    <System.ComponentModel.Category("Design")> _
    Public Property BarType() As BarTypeConstants
        Get
            Return _BarType
        End Get
        Set(ByVal Value As BarTypeConstants)
            ' VB's And evaluates both theme checks here, and WindowsStandard is refused unless
            ' both are true; the exception leaves the old BarType in place. Paint's filled branch
            ' checks the theme again, so if themes are switched off later that branch simply draws
            ' nothing.
            If Value = BarTypeConstants.WindowsStandard And Not (UxTheme.IsAppThemed And UxTheme.IsThemeActive) Then
                Throw New Exception("Themes are not enabled for this application")
            End If
            _BarType = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Serialized only when True, since False is the initial value; ShouldSerializeShowValue
    ''' follows the same rule and ShouldSerializeShowText the reverse.
    ''' </summary>
    Private Function ShouldSerializeShowPercentage() As Boolean
        Return _ShowPercentage
    End Function

    <System.ComponentModel.Category("Design"), System.ComponentModel.Description("Determines if percentage complete is shown on the ProgressBar")> _
    Public Property ShowPercentage() As Boolean
        Get
            Return _ShowPercentage
        End Get
        Set(ByVal Value As Boolean)
            _ShowPercentage = Value
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializeMinimum() As Boolean
        Return Not _Minimum = 0
    End Function

    <System.ComponentModel.Description("Minimum value for the ProgressBar")> _
    <System.ComponentModel.Category("Design")> _
    Public Property Minimum() As Integer
        Get
            Return _Minimum
        End Get
        Set(ByVal Value As Integer)
            ' Both checks run before the assignment, so a rejected Minimum leaves the state
            ' untouched. Because Value is checked too, the three properties must be moved in a
            ' workable order. To shift the range from 0–100 to 200–300, set Maximum to 300, then
            ' Value to 200, then Minimum to 200. Setting Minimum first throws because 200 exceeds
            ' Value.
            If Value > _Maximum Then
                Throw New Exception("ProgressBar Minimum cannot be greater than the Maximum : Value is " & Value)
            End If
            If Value > _Value Then
                Throw New Exception("ProgressBar Minimum cannot be greater than the Value : Value is " & Value)
            End If
            _Minimum = Value
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializeMaximum() As Boolean
        Return Not _Maximum = 100
    End Function

    <System.ComponentModel.Description("Maximum value for the ProgressBar")> _
    <System.ComponentModel.Category("Design")> _
    Public Property Maximum() As Integer
        Get
            Return _Maximum
        End Get
        Set(ByVal Value As Integer)
            ' Mirror of the Minimum checks. To shrink 0–100 with Value 80 down to 0–50, set Value
            ' to 50 or less before setting Maximum, or the second check throws.
            If Value < _Minimum Then
                Throw New Exception("ProgressBar Maximum cannot be less than the Minimum : Value is " & Value)
            End If
            If Value < _Value Then
                Throw New Exception("ProgressBar Maximum cannot be less than the Value : Value is " & Value)
            End If
            _Maximum = Value
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializeValue() As Boolean
        Return Not _Value = 0
    End Function

    <System.ComponentModel.Category("Design"), System.ComponentModel.Description("Value for the ProgressBar")> _
    Public Property Value() As Integer
        Get
            Return _Value
        End Get
        Set(ByVal Value As Integer)
            ' Minimum and Maximum themselves are allowed. The Throw leaves the setter, so a
            ' rejected value also skips the Invalidate below.
            If Value < _Minimum Or Value > _Maximum Then
                Throw New Exception("ProgressBar value must be between " & _Minimum & " and " & _Maximum & " : Value is " & Value)
            Else
                _Value = Value
                ' At Maximum the fraction is set to exactly 1 without waiting for the paint, and
                ' the prompt text is made visible. Below Maximum both fields are left for Paint to
                ' manage.
                If _Value = _Maximum Then
                    _TextIsVisible = True
                    _ActualPercentage = 1
                End If
            End If
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializeShowValue() As Boolean
        Return _ShowValue
    End Function

    <System.ComponentModel.Description("Determines if the value is shown on the ProgressBar")> _
    <System.ComponentModel.Category("Design")> _
    Public Property ShowValue() As Boolean
        Get
            Return _ShowValue
        End Get
        Set(ByVal Value As Boolean)
            _ShowValue = Value
            Me.Invalidate()
        End Set
    End Property

    Private Function ShouldSerializePromptText() As Boolean
        Return Not IsNothing(_PromptText)
    End Function

    <System.ComponentModel.Category("Design"), System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.Description("Text for the ProgressBar")> _
    Public Property PromptText() As String
        Get
            Return _PromptText
        End Get
        Set(ByVal Value As String)
            _PromptText = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Serialized only when False, the reverse of ShowValue and ShowPercentage, because ShowText
    ''' starts True.
    ''' </summary>
    Private Function ShouldSerializeShowText() As Boolean
        Return Not _ShowText
    End Function

    <System.ComponentModel.Description("Determines if the text is shown on the ProgressBar")> _
    <System.ComponentModel.Category("Design")> _
    Public Property ShowText() As Boolean
        Get
            Return _ShowText
        End Get
        Set(ByVal Value As Boolean)
            _ShowText = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The accessors are empty: the getter returns the type's default, here Nothing, and the setter
    ''' discards its argument. Browsable(False) hides the property from the Properties window.
    ''' AutoScroll and ContextMenu below follow the same pattern.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> Overrides Property BackgroundImage() As Image
        Get

        End Get
        Set(ByVal Value As Image)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Overrides Property AutoScroll() As Boolean
        Get

        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Without Overrides this declaration hides the base property. The empty accessors therefore
    ''' apply when the control is used through its own type, while code holding a base-class
    ''' reference reaches the base property. The same holds for AutoScrollMinSize.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> Property AutoScrollMargin() As Size
        Get

        End Get
        Set(ByVal Value As Size)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Property AutoScrollMinSize() As Size
        Get

        End Get
        Set(ByVal Value As Size)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Overrides Property ContextMenu() As ContextMenu
        Get

        End Get
        Set(ByVal Value As ContextMenu)

        End Set
    End Property

#End Region

#Region "Methods"
    ''' <summary>
    ''' Lays the control over the assigned panel. Left is the sum of the widths of the panels ahead
    ''' of it in the Panels collection; the width is the panel's less 4 and the height the status
    ''' bar's less 6. With panels 100, 150 and 200 wide and the third one targeted, a bar 22 high at
    ''' Top 400 gives Left 250, Top 403, Width 196 and Height 16.
    ''' </summary>
    Private Sub RepositionProgressBar()
        If Not IsNothing(_StatusBarPanel) Then
            Dim _pnlWidth As Integer
            ' Assigning the WithEvents field attaches _StatusBar_Resize to this status bar, so
            ' later resizes of the bar call back here.
            _StatusBar = _StatusBarPanel.Parent

            ' Stops at the target panel by reference; if the panel is not in the collection, the
            ' loop sums the width of every panel.
            For Each _od As StatusBarPanel In _StatusBar.Panels
                If _od Is _StatusBarPanel Then Exit For
                _pnlWidth += _od.Width
            Next

            ' Left uses only the panel offset and does not add the status bar's Left, while Top is
            ' offset from the status bar's Top.
            Me.Left = _pnlWidth
            Me.Top = _StatusBar.Top + 3
            Me.Width = _StatusBarPanel.Width - 4
            Me.Height = _StatusBar.Height - 6
        End If
    End Sub
#End Region

#Region "Events"

    ''' <summary>
    ''' Renders the whole control into a new bitmap on each paint and copies it to the screen in one
    ''' call. The fraction is (Value - Minimum) / (Maximum - Minimum), and the filled width is the
    ''' bitmap width times that fraction. With Minimum 0, Maximum 200, Value 50 and width 300, that
    ''' is 0.25 and 75 pixels. Any exception inside is caught and discarded, and that paint shows
    ''' nothing new.
    ''' </summary>
    Private Sub OzProgressBar_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim _bmp As Bitmap, _g As Graphics
            Dim _width As Integer
            Dim _1CharWidth As Integer
            Dim _range As Integer
            Dim _barWidth As Integer
            Dim _rectF As RectangleF
            Dim _rect As Rectangle
            Dim _rect2 As Rectangle
            Dim _sf As StringFormat
            Dim _startPos As Integer, _endPos As Integer
            Dim _yPos As Integer
            ' The pen and brushes of a paint are disposed with its bitmap at the end.
            Dim _pen As New Pen(_BarColor), _brush As New SolidBrush(_BarColor)
            Dim _textBrush As New SolidBrush(Me.ForeColor), _promptBrush As New SolidBrush(_PromptTextColor)

            'set up the graphics object
            _bmp = New Bitmap(Me.Width, Me.Height)
            ' The bitmap matches the control's current size; Resize invalidates, so a resized
            ' control gets a bitmap of the new size on its next paint.
            _g = Graphics.FromImage(_bmp)
            _g.Clear(Me.BackColor)
            _g.SmoothingMode = SmoothingMode.AntiAlias

            'get 1 character width for centering
            _1CharWidth = _g.MeasureString("Xy", Me.Font).Width

            'set up the string format
            _sf = StringFormat.GenericDefault
            ' LineAlignment Center centers every text vertically. The horizontal Alignment is set
            ' again before each DrawString below, because the three texts share this one
            ' StringFormat.
            _sf.LineAlignment = StringAlignment.Center

            'set up the progress bar background
            _rect = New Rectangle(0, 0, _bmp.Width, _bmp.Height)

            'retrieve the range in values
            _range = _Maximum - _Minimum

            'calculate the percentage
            _ActualPercentage = (_Value - _Minimum) / _range

            'calculate the width to be drawn
            _width = _bmp.Width * _ActualPercentage

            'set up the percentage area
            _rect2 = New Rectangle(1, 1, _width, _bmp.Height - 2)

            'check if we can safely draw the bar
            If _width > 0 Then
                ' The filled width is the control width times the fraction (Value - Minimum) /
                ' (Maximum - Minimum), converted to Integer by rounding. For example, Minimum
                ' -50, Maximum 50 and Value 0 give 0.5. Width 313 at 40% gives 125, but 313 at
                ' 0.1% gives 0, which draws as the empty track below. Skipping the zero width keeps
                ' the gradient brushes from being built on an empty rectangle, which would throw.
                If _width > 0 Then
                    'draw the bar
                    Select Case _BarType
                        ' Draws the themed empty track over the whole control, then the themed
                        ' chunk over the filled width only. If the theme checks fail here, nothing
                        ' is drawn and the cleared background remains.
                        Case BarTypeConstants.WindowsStandard
                            If UxTheme.IsAppThemed And UxTheme.IsThemeActive Then
                                _ThemeInfo("PROGRESS").Parts("BAR").DrawBackground(_g, _rect)
                                _rect2 = New Rectangle(1, 1, _width, _bmp.Height - 2)
                                _ThemeInfo("PROGRESS").Parts("CHUNK").DrawBackground(_g, _rect2)
                            End If

                        Case BarTypeConstants.Solid
                            _g.FillRectangle(_brush, _rect2)

                        ' Segments are spaced one control height apart, and each is 70 percent of
                        ' that wide. With height 20 and fill 125, the loop limit 125 / 20 - 1 =
                        ' 5.25 rounds to 5, giving six 14-pixel segments starting at x 0, 20, ...
                        ' 100.
                        Case BarTypeConstants.Segmented
                            _barWidth = _bmp.Height
                            For _idx As Integer = 0 To _width / _barWidth - 1
                                _rect2 = New Rectangle(_idx * _barWidth, 2, _barWidth * 0.7, _bmp.Height - 2)
                                _g.FillRectangle(_brush, _rect2)
                            Next

                        Case BarTypeConstants.Gradient
                            ' The gradient runs from the background color at the left of the
                            ' filled area to BarColor at its right edge, so the fill always ends
                            ' in full bar color whatever its width.
                            Dim _grad As New LinearGradientBrush(_rect2, Me.BackColor, _BarColor, LinearGradientMode.Horizontal)
                            _g.FillRectangle(_grad, _rect2)
                            _grad.Dispose()

                        Case BarTypeConstants.Bar
                            ' Only a marker BarWidth pixels wide is drawn, ending at the fill
                            ' edge: a fill of 125 with BarWidth 5 covers x 120 to 125.
                            _rect2 = New Rectangle(_width - Me._BarWidth, 2, Me._BarWidth, _bmp.Height - 2)
                            _g.FillRectangle(_brush, _rect2)

                        Case BarTypeConstants.Bar3D
                            _rect2 = New Rectangle(_width - Me._BarWidth, 2, Me._BarWidth, _bmp.Height - 2)
                            _g.FillRectangle(_brush, _rect2)
                            ' The same marker as Bar, with a raised 3D edge drawn around it.
                            ControlPaint.DrawBorder3D(_g, _rect2, Border3DStyle.RaisedOuter)

                        Case BarTypeConstants.Wave
                            ' At a fraction of exactly 1 only a flat line is drawn; otherwise the
                            ' midline is broken at the fill edge by a single spike.
                            If _ActualPercentage = 1 Then
                                'if we hit the top, don't waste time drawing the straigh line
                                _g.DrawLine(_pen, New PointF(2, _bmp.Height / 2), New PointF(_bmp.Width, _bmp.Height / 2))
                            Else
                                'draw the straight lines and the wave (as many as possible)
                                _g.DrawLine(_pen, New PointF(2, _bmp.Height / 2), New PointF(_width - 5, _bmp.Height / 2))
                                ' The spike drops to near the bottom, rises to near the top and
                                ' returns to the midline, spanning 10 pixels around the fill edge.
                                ' With height 20 and fill 100, the points are (95,10), (98,17),
                                ' (102,3) and (105,10).
                                _g.DrawLine(_pen, New PointF(_width - 5, _bmp.Height / 2), New PointF(_width - 2, _bmp.Height - 3))
                                _g.DrawLine(_pen, New PointF(_width - 2, _bmp.Height - 3), New PointF(_width + 2, 3))
                                _g.DrawLine(_pen, New PointF(_width + 2, 3), New PointF(_width + 5, _bmp.Height / 2))
                                _g.DrawLine(_pen, New PointF(_width + 5, _bmp.Height / 2), New PointF(_bmp.Width, _bmp.Height / 2))
                            End If

                        Case BarTypeConstants.BlinkingMovablePoint
                            'draw the line
                            _g.DrawLine(_pen, New PointF(2, _bmp.Height / 2), New PointF(_bmp.Width, _bmp.Height / 2))

                            'set up the movable point
                            Dim _halfHeight As Integer = _bmp.Height - 15
                            ' The disc's diameter is the height less 15 and its top is at y 7. Its
                            ' left edge is the fill width minus half the diameter, so the disc is
                            ' centered on the fill edge. With height 31 the disc is 16 across and
                            ' spans y 7 to 23.
                            Dim _splitter = 7
                            Dim gp As New GraphicsPath
                            Static _blinkOn As Boolean
                            ' A Static local keeps its value between paints of this instance. It
                            ' flips on every paint in which Value is a multiple of 25, so a value
                            ' held at 50 and repainted twice flips twice. The off state draws the
                            ' disc inset by 2 pixels on each side.
                            If _Value Mod 25 = 0 Then _blinkOn = Not _blinkOn
                            If _blinkOn Then
                                'blink the point
                                _rect2 = New Rectangle((_width - _halfHeight / 2), _splitter, _halfHeight, _halfHeight)
                            Else
                                'blink the point
                                _rect2 = New Rectangle((_width - _halfHeight / 2) + 2, _splitter + 2, _halfHeight - 4, _halfHeight - 4)
                            End If
                            gp.AddEllipse(_rect2)
                            ' A PathGradientBrush colors only inside its path, so filling the
                            ' bounding rectangle paints a disc. The disc is shaded from white at
                            ' the one-third point toward BarColor at the rim, and the ellipse
                            ' outline is then drawn over it.
                            Dim pgb As New PathGradientBrush(gp)
                            pgb.CenterPoint = New PointF(((_rect2.Right - _rect2.Left) / 3 + _rect2.Left), ((_rect2.Bottom - _rect2.Top) / 3 + _rect2.Top))
                            pgb.CenterColor = Color.White
                            pgb.SurroundColors = New Color() {_BarColor}
                            _g.FillRectangle(pgb, _rect2)
                            _g.DrawEllipse(_pen, _rect2)
                            pgb.Dispose() : gp.Dispose()

                        Case BarTypeConstants.MovablePoint
                            'draw the line
                            _g.DrawLine(_pen, New PointF(2, _bmp.Height / 2), New PointF(_bmp.Width, _bmp.Height / 2))

                            'set up the movable point
                            Dim _halfHeight As Integer = _bmp.Height - 15
                            Dim _splitter = 7
                            Dim gp As New GraphicsPath

                            'draw the point
                            _rect2 = New Rectangle((_width - _halfHeight / 2), _splitter, _halfHeight, _halfHeight)
                            ' The same shaded disc as BlinkingMovablePoint, always at full size.
                            gp.AddEllipse(_rect2)
                            Dim pgb As New PathGradientBrush(gp)
                            pgb.CenterPoint = New PointF(((_rect2.Right - _rect2.Left) / 3 + _rect2.Left), ((_rect2.Bottom - _rect2.Top) / 3 + _rect2.Top))
                            pgb.CenterColor = Color.White
                            pgb.SurroundColors = New Color() {_BarColor}
                            _g.FillRectangle(pgb, _rect2)
                            _g.DrawEllipse(_pen, _rect2)
                            pgb.Dispose() : gp.Dispose()

                        Case BarTypeConstants.MovablePoint3D
                            'draw horizontal 3D part
                            Dim _Rect3D1 As Rectangle, _Rect3D2 As Rectangle
                            ' Draws an etched line across the middle of the control and a 2-pixel
                            ' etched vertical mark at the fill edge; nothing is filled.
                            _Rect3D1 = New Rectangle(1, _bmp.Height / 2, _bmp.Width, 2)
                            _Rect3D2 = New Rectangle(_width, 1, 2, _bmp.Height - 2)
                            'draw 3D effect on the straight line
                            ControlPaint.DrawBorder3D(_g, _Rect3D1, Border3DStyle.Etched, Border3DSide.Top)
                            ControlPaint.DrawBorder3D(_g, _Rect3D2, Border3DStyle.Etched, Border3DSide.Left)

                        Case BarTypeConstants.RoundedSolid
                            'some percentage factor to create a shade
                            Dim _prcFactor As Double = 0.7
                            'set up the color of the upper extreme
                            Dim _colort As Color = _BarColor
                            'caclulate the color of the shade for the lower extreme
                            Dim _colorb As Color = Color.FromArgb(_BarColor.R * _prcFactor, _BarColor.G * _prcFactor, _BarColor.B * _prcFactor)

                            'get a rectangle for the top part
                            Dim _rect3D1 As New Rectangle(1, 1, _width, _bmp.Height / 2)
                            'get a rectangle for the bottom part
                            Dim _rect3D2 As New Rectangle(1, _bmp.Height / 2, _width, _bmp.Height - 2)

                            'draw the top part double-color filled (from top to bottom)
                            Dim _gradTop As New LinearGradientBrush(_rect3D1, _colort, _colorb, LinearGradientMode.Vertical)
                            ' The shade color is BarColor with each channel scaled by 0.7 and kept
                            ' opaque, so (200, 100, 50) becomes (140, 70, 35). The top half shades
                            ' from BarColor down to that darker color, and the bottom part shades
                            ' back up to BarColor, so the darkest line runs along the middle.
                            _g.FillRectangle(_gradTop, _rect3D1)
                            'draw the bottom part double-color filled (from bottom to top)
                            Dim _gradBottom As New LinearGradientBrush(_rect3D2, _colorb, _colort, LinearGradientMode.Vertical)
                            _g.FillRectangle(_gradBottom, _rect3D2)
                            _gradTop.Dispose() : _gradBottom.Dispose()
                        Case BarTypeConstants.LED
                            'get the size of the bitmaps to be drawn
                            Dim _sz As Integer = _bmp.Height - 5
                            'get the container bitmap for the disabled and enabled bitmaps
                            Dim _bmp1 As New Bitmap(_sz - 4, _sz - 4), _bmp2 As New Bitmap(_sz - 4, _sz - 4)
                            'setup graphics objects
                            Dim _g1 As Graphics = Graphics.FromImage(_bmp1), _g2 As Graphics = Graphics.FromImage(_bmp2)

                            'draw a disabled led
                            Dim gp As New GraphicsPath
                            ' Builds one gray and one BarColor LED image, each (height - 9) pixels
                            ' square. These are then stamped in a row: gray across the whole
                            ' width, then colored ones over them up to the fill edge.
                            Dim rect As New Rectangle(0, 0, _bmp1.Width, _bmp2.Height)
                            gp.AddEllipse(rect)
                            Dim pgb As New PathGradientBrush(gp)
                            pgb.CenterPoint = New PointF(((rect.Right - rect.Left) / 3 + rect.Left), ((rect.Bottom - rect.Top) / 3 + rect.Top))
                            pgb.CenterColor = Color.White
                            pgb.SurroundColors = New Color() {SystemColors.GrayText}
                            _g1.FillRectangle(pgb, rect)

                            'draw an enabled led
                            Dim gp2 As New GraphicsPath
                            Dim rect2 As New Rectangle(0, 0, _bmp2.Width, _bmp2.Height)
                            gp2.AddEllipse(rect2)
                            Dim pgb2 As New PathGradientBrush(gp2)
                            pgb2.CenterPoint = New PointF(((rect2.Right - rect2.Left) / 3 + rect2.Left), ((rect2.Bottom - rect2.Top) / 3 + rect2.Top))
                            pgb2.CenterColor = Color.White
                            pgb2.SurroundColors = New Color() {_BarColor}
                            _g2.FillRectangle(pgb2, rect2)

                            'set up painting tools
                            _yPos = 2
                            ' Both loop limits are width / pitch - 1, rounded to Integer. With
                            ' height 25, the pitch is 20 and each LED is 16 pixels. Width 200
                            ' gives limit 9, so ten gray LEDs sit at x 2, 22, ... 182. Fill 125
                            ' gives 5.25, rounding to 5, so the first six are lit.
                            _endPos = _width / _sz - 1
                            _startPos = _bmp.Width / _sz - 1

                            'draw the disabled leds
                            For _idx As Integer = 0 To _startPos
                                ' Each LED is 4 pixels narrower than the pitch, which leaves a
                                ' 4-pixel gap to the next, and sits at y 4.
                                _rect2 = New Rectangle(_idx * _sz + 2, _yPos + 2, _sz - 4, _sz - 4)
                                _g.DrawImage(_bmp1, _rect2)
                            Next

                            'draw the enabled leds
                            For _idx As Integer = 0 To _endPos
                                _rect2 = New Rectangle(_idx * _sz + 2, _yPos + 2, _sz - 4, _sz - 4)
                                _g.DrawImage(_bmp2, _rect2)
                            Next
                            pgb.Dispose() : gp.Dispose() : pgb2.Dispose() : gp2.Dispose()
                            _g1.Dispose() : _g2.Dispose() : _bmp1.Dispose() : _bmp2.Dispose()

                        Case BarTypeConstants.Segmented3D
                            'get the size of the segment to be drawn
                            Dim _sz As Integer = _bmp.Height - 3

                            'create the solid segment to be drawn
                            Dim _bmp1 As New Bitmap(_sz - 4, _sz - 4)
                            ' One segment image is built with a rectangular path gradient and a
                            ' BarColor outline, then repeated at a pitch of height - 3 up to the
                            ' fill edge. Unlike LED, no unlit segments are drawn.
                            Dim _g1 As Graphics = Graphics.FromImage(_bmp1)
                            Dim gp2 As New GraphicsPath
                            Dim rect2 As New Rectangle(0, 0, _bmp1.Width, _bmp1.Height)
                            gp2.AddRectangle(rect2)
                            Dim pgb2 As New PathGradientBrush(gp2)
                            pgb2.CenterPoint = New PointF(((rect2.Right - rect2.Left) / 3 + rect2.Left), ((rect2.Bottom - rect2.Top) / 3 + rect2.Top))
                            pgb2.CenterColor = Color.White
                            pgb2.SurroundColors = New Color() {_BarColor}
                            _g1.FillRectangle(pgb2, rect2)
                            _g1.DrawRectangle(_pen, rect2)

                            'draw the solid segments
                            _yPos = 1
                            ' With height 25 the pitch is 22 and each segment is 18 pixels square.
                            ' Fill 125 gives 125 / 22 - 1, about 4.68, which rounds to 5, so six
                            ' segments start at x 2, 24, ... 112.
                            _endPos = _width / _sz - 1
                            For _idx As Integer = 0 To _endPos
                                _rect2 = New Rectangle(_idx * _sz + 2, _yPos + 2, _sz - 4, _sz - 4)
                                _g.DrawImage(_bmp1, _rect2)
                            Next
                            pgb2.Dispose() : gp2.Dispose() : _g1.Dispose() : _bmp1.Dispose()
                    End Select
                End If
            Else
                ' At zero width only the empty track is drawn. RoundedSolid, Solid, Segmented,
                ' Segmented3D, Gradient, Bar, Bar3D and BlinkingMovablePoint draw nothing here.
                Select Case _BarType
                    Case BarTypeConstants.WindowsStandard
                        ' Only the themed empty track is drawn; the chunk part is left out because
                        ' nothing is filled.
                        _ThemeInfo("PROGRESS").Parts("BAR").DrawBackground(_g, _rect)
                    Case BarTypeConstants.LED
                        Dim _sz As Integer = _bmp.Height - 5
                        _yPos = 2
                        'calculate position counters
                        _endPos = _width / _sz
                        _startPos = _bmp.Width / _sz
                        ' Gray LEDs are drawn straight onto the bitmap, each with its own path and
                        ' brush, which are disposed at the end of each pass.
                        For _idx As Integer = 0 To _startPos
                            'create the disabled led
                            Dim gp As New GraphicsPath
                            Dim rect As New Rectangle(_idx * _sz + 2, _yPos + 2, _sz - 4, _sz - 4)
                            gp.AddEllipse(rect)
                            Dim pgb As New PathGradientBrush(gp)
                            pgb.CenterPoint = New PointF(((rect.Right - rect.Left) / 3 + rect.Left), ((rect.Bottom - rect.Top) / 3 + rect.Top))
                            pgb.CenterColor = Color.White
                            pgb.SurroundColors = New Color() {SystemColors.GrayText}
                            _g.FillRectangle(pgb, rect)
                            pgb.Dispose() : gp.Dispose()
                        Next
                    ' Both styles show just the midline, with no spike or point at zero.
                    Case BarTypeConstants.Wave, BarTypeConstants.MovablePoint
                        'draw the line
                        _g.DrawLine(_pen, New PointF(2, _bmp.Height / 2), New PointF(_bmp.Width, _bmp.Height / 2))
                    Case BarTypeConstants.MovablePoint3D
                        'draw horizontal 3D part
                        Dim _Rect3D1 As Rectangle
                        _Rect3D1 = New Rectangle(1, _bmp.Height / 2, _bmp.Width, 2)
                        'draw 3D effect on the straight line
                        ControlPaint.DrawBorder3D(_g, _Rect3D1, Border3DStyle.Etched, Border3DSide.Top)
                End Select
            End If

            'draw the border
            Select Case _BorderType
                ' The border is drawn after the bar, so it sits on top of the bar along the
                ' control's edges.
                Case BorderTypeConstants.None
                Case BorderTypeConstants.Flat
                    ControlPaint.DrawBorder3D(_g, _rect, Border3DStyle.Flat)
                Case BorderTypeConstants.Sunken
                    ControlPaint.DrawBorder3D(_g, _rect, Border3DStyle.SunkenOuter)
                Case BorderTypeConstants.Raised
                    ControlPaint.DrawBorder3D(_g, _rect, Border3DStyle.RaisedOuter)
                Case BorderTypeConstants.DeepSunken
                    ControlPaint.DrawBorder3D(_g, _rect, Border3DStyle.Sunken)
                Case BorderTypeConstants.DeepRaised
                    ControlPaint.DrawBorder3D(_g, _rect, Border3DStyle.Raised)
                Case BorderTypeConstants.Bump
                    ControlPaint.DrawBorder3D(_g, _rect, Border3DStyle.Bump)
                Case BorderTypeConstants.Etched
                    ControlPaint.DrawBorder3D(_g, _rect, Border3DStyle.Etched)
            End Select

            'retrieve the rectangle for alignment 
            _rectF = New RectangleF(10, 1, _bmp.Width - 22, _bmp.Height - 2)

            'draw the text
            If _ShowPercentage Then
                ' All three texts share one rectangle inset 10 pixels from the left and 12 from
                ' the right, so texts given the same position overlap.
                Select Case _PercentagePosition
                    Case PositionConstants.Left
                        _sf.Alignment = StringAlignment.Near
                    Case PositionConstants.Center
                        _sf.Alignment = StringAlignment.Center
                    Case PositionConstants.Right
                        _sf.Alignment = StringAlignment.Far
                End Select
                ' The fraction times 100 is formatted with no decimals, so 0.404 shows as 40, or
                ' as 40% with the default template.
                _g.DrawString(_PercentageDisplay.Replace("{0}", (_ActualPercentage * 100).ToString("0")), Me.Font, _textBrush, _rectF, _sf)
            End If
            If _ShowValue Then
                Select Case _ValuePosition
                    Case PositionConstants.Left
                        _sf.Alignment = StringAlignment.Near
                    Case PositionConstants.Center
                        _sf.Alignment = StringAlignment.Center
                    Case PositionConstants.Right
                        _sf.Alignment = StringAlignment.Far
                End Select
                ' Value is converted to its plain string form before replacing the token, so with
                ' the default template Value 75 shows as Value: 75.
                _g.DrawString(_ValueDisplay.Replace("{0}", _Value), Me.Font, _textBrush, _rectF, _sf)
            End If
            ' The prompt is drawn in PromptTextColor, while the percentage and value use
            ' ForeColor.
            If _ShowText And _TextIsVisible Then
                Select Case _TextPosition
                    Case PositionConstants.Left
                        _sf.Alignment = StringAlignment.Near
                    Case PositionConstants.Center
                        _sf.Alignment = StringAlignment.Center
                    Case PositionConstants.Right
                        _sf.Alignment = StringAlignment.Far
                End Select
                _g.DrawString(_PromptText, Me.Font, _promptBrush, _rectF, _sf)
            End If

            'paint the control
            e.Graphics.DrawImage(_bmp, 0, 0)
            _pen.Dispose() : _brush.Dispose() : _textBrush.Dispose() : _promptBrush.Dispose()
            _g.Dispose() : _bmp.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The paint bitmap is sized from the control, so any size change needs a full repaint.
    ''' </summary>
    Private Sub OzProgressBar_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.Invalidate()
    End Sub

    Private Sub OzProgressBar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default styles apply until Load runs. UserPaint with AllPaintingInWmPaint puts all
        ' drawing in the Paint handler with no separate background erase. DoubleBuffer buffers the
        ' result, which reduces flicker from the frequent Invalidate calls, and UpdateStyles
        ' applies the change.
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.DoubleBuffer, True)
        Me.UpdateStyles()
    End Sub

    ''' <summary>
    ''' Every text is drawn with Me.Font, so a font change needs a repaint.
    ''' </summary>
    Private Sub OzProgressBar_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FontChanged
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Connected through the WithEvents field, so it follows whichever status bar the last
    ''' RepositionProgressBar call found.
    ''' </summary>
    Private Sub _StatusBar_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles _StatusBar.Resize
        RepositionProgressBar()
    End Sub
#End Region
End Class

Imports Super_Beam_Calc
Imports Forms = Super_Beam_Calc.My.MyProject

''' <summary>
''' The calculator as the menu opens it, keyed from its buttons, and the rules of its evaluator.
''' </summary>
Public Class CalciTests
    Implements IDisposable

    ''' <summary>
    ''' The Calci default instance, opened in the constructor from Design_beam's Calculator menu
    ''' item as the program opens it.
    ''' </summary>
    Private ReadOnly calci As Calci

    Public Sub New()
        Dim beam As Design_beam = Forms.Forms.Design_beam
        beam.Show()
        beam.CalculatorToolStripMenuItem2.PerformClick()
        calci = Forms.Forms.Calci
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Output and Input reach the form's private text boxes by name.
    ''' </summary>
    Private ReadOnly Property Output As String
        Get
            Return CType(Field(calci, "txtOutput"), TextBox).Text
        End Get
    End Property

    Private ReadOnly Property Input As TextBox
        Get
            Return CType(Field(calci, "txtInput"), TextBox)
        End Get
    End Property

    ''' <summary>Presses the keys whose texts make up keys, then "=".</summary>
    Private Sub Key(ByVal ParamArray keys() As String)
        ' Each key is looked up by its exact text among groupBox1's buttons. Single throws if no
        ' button or more than one carries that text, so a misspelt key fails the test.
        Dim pad As Button() = calci.groupBox1.Controls.OfType(Of Button)().ToArray()
        For Each k As String In keys
            pad.Single(Function(b) b.Text = k).PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub KeyedSumsFollowPrecedenceAndParentheses()
        ' Multiplication binds first: 2 + 12 = 14.
        Key("2", "+", "3", "*", "4", "=")
        Assert.Equal("14", Output)
        Key("Clear", "(", "2", "+", "3", ")", "*", "4", "=")
        Assert.Equal("20", Output)
        ' Keyed digit by digit, 1 then 0, the exponent is 10.
        Key("Clear", "2", "^", "1", "0", "=")
        Assert.Equal("1024", Output)
    End Sub

    <Fact>
    Public Sub SinTakesDegreesOrRadiansAsTheButtonsSay()
        calci.cbo_key1.SelectedItem = "sin"
        ' btn_key3 puts the function picked in cbo_key1, with its opening parenthesis, into the
        ' input.
        calci.btn_key3.PerformClick()
        Key("3", "0", ")", "=")
        Assert.Equal("sin(30)", Input.Text)
        ' Degrees are the default, so sin 30° = 0.5. Checking RadioButton2 recomputes the output
        ' in radians without pressing = again.
        Assert.Equal("0.5", Output)
        calci.RadioButton2.Checked = True
        Assert.Equal(Math.Sin(30).ToString, Output)
    End Sub

    <Fact>
    Public Sub TranslateLetsAConstantsNameStandForItsValue()
        ' Typed straight into Input and then worked out with =. The constant's name and value also
        ' fill the constants boxes.
        Input.Text = "pi*2"
        Key("=")
        Assert.StartsWith("6.2831853", Output)
        Assert.Equal("Pi", calci.c_txtName.Text)
        Assert.StartsWith("3.14159265", calci.c_txtValue.Text)
    End Sub

    <Fact>
    Public Sub ConstantsPickedInTheListShowTheirValues()
        For Each pair As KeyValuePair(Of String, String) In New Dictionary(Of String, String) From {
                {"Gas Constant", "8.314472"}, {"Planck Temperature", "1.41679E+32"}, {"Earth's Avg Distance from the Sun", "149600000000"}}
            ' Each pair is a list entry and the value text Button2 writes for it. Large values
            ' appear as the Double prints them.
            calci.c_listbox.SelectedItem = pair.Key
            calci.Button2.PerformClick()
            Assert.Equal(pair.Value, calci.c_txtValue.Text)
        Next
    End Sub

    <Fact>
    Public Sub DeleteClearLogsAndReturnDoWhatTheySay()
        ' Delete removes the last character only.
        Key("1", "2", "Delete")
        Assert.Equal("1", Input.Text)
        Key("+", "x", "=")
        Assert.Equal("1", Output)
        ' With EQtxt1 empty, 1+x gives 1. Setting it to 4 updates the output to 5 at once.
        calci.EQtxt1.Text = "4"
        Assert.Equal("5", Output)
        calci.log_btnAdd.PerformClick()
        ' The log line is the input, " = " and the result, ending in CR LF.
        Assert.Equal("1+x = 5" & vbCrLf, calci.txtLog.Text)
        calci.log_btnClear.PerformClick()
        Assert.Equal("", calci.txtLog.Text)
        Key("Clear")
        Assert.Equal("", Input.Text & Output)
        calci.Button27.PerformClick()
        Assert.True(calci.IsDisposed)
        Assert.True(Forms.Forms.Design_beam.Visible)
    End Sub

    <Fact>
    Public Sub ViewConstantsShowsEveryControlOnScreenThenTheOpeningSizeAgain()
        ' Button1 toggles the constants view, and three presses give expanded, collapsed,
        ' expanded. Expanded, every control must fit; collapsed, only the three shown controls
        ' must fit, and the form returns to its opening size.
        Dim opening As Size = calci.Size
        For Each expanded As Boolean In {True, False, True}
            calci.Button1.PerformClick()
            Dim shown As Control() = If(expanded, calci.Controls.Cast(Of Control)().ToArray(), {calci.Button1, calci.Button27, calci.cboEQ_UnitSystem})
            For Each c As Control In shown
                Assert.True(calci.ClientRectangle.Contains(c.Bounds), c.Name)
            Next
            Assert.True(Screen.FromControl(calci).WorkingArea.Contains(calci.Bounds))
            If Not expanded Then Assert.Equal(opening, calci.Size)
        Next
    End Sub

    <Fact>
    Public Sub AnExpressionThatCantBeWorkedOutSaysSoAndTheCalculatorGoesOn()
        Using boxes As New ModalWatcher
            ' Two operators in a row give a message and leave Output empty.
            Key("2", "+", "*", "3", "=")
            Assert.Equal("", Output)
            ' The unclosed parenthesis gives the second message. The input is kept, so ")" and "="
            ' then complete it to (2), which gives 2.
            Key("Clear", "(", "2", "=")
            Assert.Equal(2, boxes.Messages.Count)
            Assert.Contains("Missing ')'", boxes.Messages(1))
        End Using
        Key(")", "=")
        Assert.Equal("2", Output)
    End Sub

    <Fact>
    Public Sub EvaluatorRules()
        Dim calc As New Calci.clsCalculator
        Dim none As New Dictionary(Of String, Double)
        ' The first True works angles in degrees: asin gives 30, or π/6 with False. The second
        ' allows named constants: pi is unknown without it, and c is 299792458 with it. none
        ' supplies no variables.
        Dim eval As Func(Of String, Double) = Function(s) calc.Evaluate(s, True, True, none)
        Assert.Equal(-1.0, eval("2-3*4/4"))
        ' Powers group from the right, 2^(3^2) = 512, and accept a signed exponent.
        Assert.Equal(512.0, eval("2^3^2"))
        Assert.Equal(0.5, eval("2^-1"))
        ' % is the remainder and log is base 10.
        Assert.Equal(1.0, eval("7%3"))
        Assert.Equal(4.0, eval("sqrt(16)"))
        Assert.Equal(2.0, eval("log(100)"))
        Assert.Equal(30.0, eval("asin(0.5)"), 9)
        Assert.Equal(Math.PI / 6, calc.Evaluate("asin(0.5)", False, True, none), 12)
        Assert.Equal(299792458.0, eval("c"))
        Assert.Equal(0.0015, eval("1.5E-3"))
        ' Tokenize drops spaces and keeps a decimal number as one token.
        Assert.Equal({"sin", "(", "2.5", "*", "x", ")"}, calc.Tokenize("sin(2.5 * x)"))
        Assert.Contains("Unknown name 'pi'", Assert.Throws(Of FormatException)(Function() calc.Evaluate("pi", True, False, none)).Message)
        ' An unbalanced ")", an unknown symbol and a function without parentheses each give
        ' FormatException.
        Assert.Throws(Of FormatException)(Function() eval("2+3)"))
        Assert.Throws(Of FormatException)(Function() eval("2#3"))
        Assert.Throws(Of FormatException)(Function() eval("sin 30"))
        ' Division by zero throws rather than giving infinity.
        Assert.Throws(Of DivideByZeroException)(Function() eval("5/0"))
        ' A system's list after another's keeps none of the other's units.
        For Each system As String In {"CGS", "FPS"}
            ' Slot 0 names the system and UnitSystems fills in the rest. After MKS(SI), a CGS or
            ' FPS call must leave all 16 slots from 6 to 21 as "".
            Dim units(21) As String
            units(0) = "MKS(SI)"
            calc.UnitSystems(units)
            units(0) = system
            calc.UnitSystems(units)
            Assert.Equal(Enumerable.Repeat("", 16), units.Skip(6))
        Next
    End Sub
End Class

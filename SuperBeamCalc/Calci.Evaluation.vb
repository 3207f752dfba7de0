Partial Public Class Calci
    Inherits System.Windows.Forms.Form

    Partial Public Class clsCalculator

#Region "Evaluation"
        ''' <summary>
        ''' The functions Evaluate knows, as the Functions list offers them. Each takes one
        ''' argument in parentheses.
        ''' </summary>
        Public Shared ReadOnly FunctionNames() As String = {"sin", "cos", "tan", "asin", "acos", "atan", "sinh", "cosh", "tanh", "sqrt", "log", "ln", "exp", "abs"}

        ''' <summary>
        ''' State of the current Evaluate call. Evaluate sets all five fields before parsing, and
        ''' the Parse functions below read them. A second Evaluate on the same instance replaces
        ''' them.
        ''' </summary>
        Private mTokens As List(Of String)
        Private mPos As Integer
        Private mDegrees As Boolean
        Private mTranslate As Boolean
        Private mVariables As Dictionary(Of String, Double)

        ''' <summary>
        ''' The first parse: the expression cut into numbers, names, operators and parentheses, in
        ''' order. A character that is none of these is an error.
        ''' </summary>
        Public Function Tokenize(ByVal expression As String) As List(Of String)
            Dim tokens As New List(Of String)
            Dim i As Integer = 0
            While i < expression.Length
                Dim ch As Char = expression(i)
                Dim start As Integer = i
                If Char.IsWhiteSpace(ch) Then
                    i += 1
                    Continue While
                ElseIf Char.IsDigit(ch) OrElse ch = "."c Then
                    ' Digits and dots are gathered with no count of dots, so "1.2.3" becomes one
                    ' token. It fails only later, in ParseAtom's Double.TryParse.
                    While i < expression.Length AndAlso (Char.IsDigit(expression(i)) OrElse expression(i) = "."c)
                        i += 1
                    End While
                    ' An exponent: E or e, an optional sign, then digits, as in 1.5E-3.
                    If i + 1 < expression.Length AndAlso "Ee".Contains(expression(i)) Then
                        ' The check i + 1 < Length makes sure expression(j) exists. When no digit
                        ' follows the E and its optional sign, i stays on the E, so the E begins a
                        ' separate name token. For example, "1.5E-3" is one token, but "2ex" gives
                        ' "2" and "ex".
                        Dim j As Integer = i + 1
                        If "+-".Contains(expression(j)) Then j += 1
                        If j < expression.Length AndAlso Char.IsDigit(expression(j)) Then
                            i = j
                            While i < expression.Length AndAlso Char.IsDigit(expression(i))
                                i += 1
                            End While
                        End If
                    End If
                ElseIf Char.IsLetter(ch) Then
                    ' A name starts with a letter and may go on with letters, digits and
                    ' underscores, so "x2" is one name, not x times 2.
                    While i < expression.Length AndAlso (Char.IsLetterOrDigit(expression(i)) OrElse expression(i) = "_"c)
                        i += 1
                    End While
                ElseIf "+-*/^%()".Contains(ch) Then
                    i += 1
                Else
                    ' The position in the message counts from 1.
                    Throw New FormatException("Unknown character '" & ch & "' at position " & (i + 1))
                End If
                ' Every token added has at least one character, because whitespace leaves through
                ' Continue While. That is why Peek can use "" to mean the end.
                tokens.Add(expression.Substring(start, i - start))
            End While
            Return tokens
        End Function

        ''' <summary>
        ''' The value of expression. Precedence from low to high: + and -, then *, / and % (the
        ''' remainder), then ^ (to the right), then a sign, then numbers, names, functions and
        ''' parentheses. Angles are in degrees when degrees is set. A name is one of variables (x,
        ''' y, z), or with translate set a constant's name or alias as TransAlpha knows it.
        ''' </summary>
        Public Function Evaluate(ByVal expression As String, ByVal degrees As Boolean, ByVal translate As Boolean, ByVal variables As Dictionary(Of String, Double)) As Double
            mTokens = Tokenize(expression)
            ' An empty or all-whitespace expression gives no tokens.
            If mTokens.Count = 0 Then Throw New FormatException("Nothing to calculate")
            mPos = 0
            mDegrees = degrees
            mTranslate = translate
            mVariables = variables
            Dim result As Double = ParseSum()
            ' Any token left over is an error. For example, "2 3" parses 2 and then stops at "3".
            If mPos < mTokens.Count Then Throw New FormatException("Unexpected '" & mTokens(mPos) & "'")
            Return result
        End Function

        ''' <summary>
        ''' Returns "" past the last token, and ParseAtom reads that as an early end.
        ''' </summary>
        Private Function Peek() As String
            Return If(mPos < mTokens.Count, mTokens(mPos), "")
        End Function

        ''' <summary>
        ''' The loop makes + and - left-associative: "8-3-2" is (8-3)-2 = 3.
        ''' </summary>
        Private Function ParseSum() As Double
            Dim value As Double = ParseProduct()
            While Peek() = "+" OrElse Peek() = "-"
                mPos += 1
                ' mPos has already moved past the operator, so the operator is at mPos - 1.
                If mTokens(mPos - 1) = "+" Then value += ParseProduct() Else value -= ParseProduct()
            End While
            Return value
        End Function

        Private Function ParseProduct() As Double
            Dim value As Double = ParsePower()
            While Peek() = "*" OrElse Peek() = "/" OrElse Peek() = "%"
                mPos += 1
                Dim op As String = mTokens(mPos - 1)
                Dim right As Double = ParsePower()
                ' Without this check, dividing Doubles by zero would give Infinity or NaN instead
                ' of an error.
                If op <> "*" AndAlso right = 0 Then Throw New DivideByZeroException("Division by zero")
                If op = "*" Then
                    value *= right
                ElseIf op = "/" Then
                    value /= right
                Else
                    ' Mod on Doubles keeps the sign of the left side: -7 % 3 gives -1.
                    value = value Mod right
                End If
            End While
            Return value
        End Function

        ''' <summary>
        ''' The right side recurses into ParsePower, so ^ groups to the right: 2^3^2 = 2^9 = 512.
        ''' The left side comes from ParseSign, so "-2^2" is (-2)^2 = 4, and "2^-1" is 0.5.
        ''' </summary>
        Private Function ParsePower() As Double
            Dim value As Double = ParseSign()
            If Peek() = "^" Then
                mPos += 1
                value = Math.Pow(value, ParsePower())
            End If
            Return value
        End Function

        ''' <summary>
        ''' Recursion allows repeated signs: "--3" is 3.
        ''' </summary>
        Private Function ParseSign() As Double
            If Peek() = "-" Then
                mPos += 1
                Return -ParseSign()
            ElseIf Peek() = "+" Then
                mPos += 1
                Return ParseSign()
            End If
            Return ParseAtom()
        End Function

        Private Function ParseAtom() As Double
            Dim token As String = Peek()
            If token = "" Then Throw New FormatException("The expression ends too soon")
            mPos += 1
            If token = "(" Then
                Dim value As Double = ParseSum()
                If Peek() <> ")" Then Throw New FormatException("Missing ')'")
                mPos += 1
                Return value
            ElseIf Char.IsDigit(token(0)) OrElse token(0) = "."c Then
                Dim number As Double
                ' The invariant culture makes "." the decimal point whatever the machine's
                ' settings are.
                If Not Double.TryParse(token, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) Then Throw New FormatException("'" & token & "' is not a number")
                Return number
            ElseIf Char.IsLetter(token(0)) Then
                ' Array.IndexOf compares exactly, so "SIN" is not a function and is looked up as a
                ' name instead.
                If Array.IndexOf(FunctionNames, token) >= 0 Then
                    If Peek() <> "(" Then Throw New FormatException(token & " needs '('")
                    ' ParseAtom reads only the parenthesised argument, so whatever follows applies
                    ' to the result. With degrees set, "sin(30)^2" is 0.5^2 = 0.25.
                    Return ApplyFunction(token, ParseAtom())
                End If
                ' Variables are checked before constants, so a variable shadows a constant alias
                ' of the same name. Whenever a name reaches this line, variables must not be
                ' Nothing.
                If mVariables.ContainsKey(token) Then Return mVariables(token)
                If mTranslate Then
                    ' TransAlpha formats with CStr and CDbl parses with the same current culture,
                    ' so the text round-trips. "e" gives Math.E. "E" only has a quantity name, so
                    ' its value is "none" and it ends as an unknown name.
                    Dim constant As String = TransAlpha(token, "Value")
                    If constant <> "none" Then Return CDbl(constant)
                End If
                Throw New FormatException("Unknown name '" & token & "'")
            End If
            Throw New FormatException("Unexpected '" & token & "'")
        End Function

        Private Function ApplyFunction(ByVal name As String, ByVal arg As Double) As Double
            ' An angle in: degrees become radians. An angle out: radians become degrees.
            Dim toRadians As Double = If(mDegrees, Math.PI / 180, 1)
            Select Case name
                Case "sin" : Return Math.Sin(arg * toRadians)
                Case "cos" : Return Math.Cos(arg * toRadians)
                Case "tan" : Return Math.Tan(arg * toRadians)
                Case "asin" : Return Math.Asin(arg) / toRadians
                Case "acos" : Return Math.Acos(arg) / toRadians
                Case "atan" : Return Math.Atan(arg) / toRadians
                Case "sinh" : Return Math.Sinh(arg)
                Case "cosh" : Return Math.Cosh(arg)
                Case "tanh" : Return Math.Tanh(arg)
                Case "sqrt" : Return Math.Sqrt(arg)
                ' log is base 10 and ln is base e.
                Case "log" : Return Math.Log10(arg)
                Case "ln" : Return Math.Log(arg)
                Case "exp" : Return Math.Exp(arg)
                ' Only names in FunctionNames reach ApplyFunction, so abs is the one name left for
                ' Case Else.
                Case Else : Return Math.Abs(arg)
            End Select
        End Function
#End Region

    End Class
End Class

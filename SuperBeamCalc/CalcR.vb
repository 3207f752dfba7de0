''' <summary>
''' Reactions of a simply supported beam, load by load: taking moments about the left support, a
''' load P at x gives the right support P * x / L, and the left support the rest.
''' </summary>
Module CalcR

    Friend Function Rec2(ByVal P() As Double, ByVal x() As Double, ByVal L As Double, ByVal n As Integer) As Double()
        Dim R(n - 1) As Double
        For i As Integer = 0 To n - 1
            R(i) = P(i) * x(i) / L
        Next
        Return R
    End Function

    ''' <summary>
    ''' Needs R2 from Rec2.
    ''' </summary>
    Friend Function Rec1(ByVal R2() As Double, ByVal P() As Double, ByVal n As Integer) As Double()
        Dim R(n - 1) As Double
        For i As Integer = 0 To n - 1
            R(i) = P(i) - R2(i)
        Next
        Return R
    End Function

    Friend Function RoundArr(ByVal A() As Double, ByVal n As Integer, ByVal digits As Integer) As Double()
        Dim R(n - 1) As Double
        For i As Integer = 0 To n - 1
            R(i) = Math.Round(A(i), digits)
        Next
        Return R
    End Function

    Friend Function TotR(ByVal R() As Double, ByVal n As Integer) As Double
        Dim sum As Double = 0
        For i As Integer = 0 To n - 1
            sum += R(i)
        Next
        Return Math.Round(sum, 3)
    End Function

    ''' <summary>
    ''' The first count values, one a line.
    ''' </summary>
    Friend Function PrintArray(ByVal A() As Double, ByVal count As Integer) As String
        Dim ret As String = ""
        For i As Integer = 0 To count - 1
            ret &= A(i).ToString & vbCrLf
        Next
        Return ret
    End Function
End Module

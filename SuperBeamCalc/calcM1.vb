Module calcM1
    ''' <summary>
    ''' The moment each stretch adds: its shear times its length. The stretches run from 0 to x(0),
    ''' between the loads, and from x(n - 1) to L, so there are n + 1.
    ''' </summary>
    Friend Function SMom(ByVal S() As Double, ByVal x() As Double, ByVal n As Integer) As Double()
        Dim SM(n) As Double
        Dim start As Double = 0
        For i As Integer = 0 To n
            SM(i) = S(i) * (x(i) - start)
            start = x(i)
        Next
        Return SM
    End Function

    ''' <summary>
    ''' The moment at each station, 0 at the left support and each stretch's share added on: n + 2
    ''' values, the last at L. The largest is kept in maxMomentVal for the diagram's scale.
    ''' </summary>
    Friend Function Moment(ByVal SM() As Double, ByVal n As Integer) As Double()
        Dim M(n + 1) As Double
        M(0) = 0
        For i As Integer = 1 To n + 1
            M(i) = Math.Round(M(i - 1) + SM(i - 1), 3)
        Next
        CalcPX1.maxMomentVal = M.Max()
        Return M
    End Function
End Module

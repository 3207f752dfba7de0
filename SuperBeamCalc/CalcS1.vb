Module CalcS1
    ''' <summary>
    ''' Shear along the beam: R1 from the left support to the first load, less each load in turn,
    ''' and last the sum with R2, which closes it to 0. n + 2 values. For example R1 = 16, loads 10
    ''' and 20 and R2 = 14 give 16, 6, -14, 0.
    ''' </summary>
    Friend Function Shear(ByVal P() As Double, ByVal totR1 As Double, ByVal totR2 As Double, ByVal n As Integer) As Double()
        Dim S(n + 1) As Double
        S(0) = totR1
        For i As Integer = 1 To n
            S(i) = Math.Round(S(i - 1) - P(i - 1), 3)
        Next
        S(n + 1) = Math.Round(S(n) + totR2, 3)
        Return S
    End Function
End Module

Module calcPts1
    ''' <summary>
    ''' The shear diagram's outline: from (0, 0) up to R1, a step at each load, down to (L, 0).
    ''' Each of the n + 1 stretches gives two points, so 2n + 4 in all.
    ''' </summary>
    Friend Function getSPts(ByVal S() As Double, ByVal x() As Double, ByVal n As Integer) As PointF()
        Dim pts(2 * n + 3) As PointF
        pts(0) = New PointF(0, 0)
        Dim start As Double = 0
        For i As Integer = 0 To n
            pts(2 * i + 1) = New PointF(CSng(start), CSng(S(i)))
            pts(2 * i + 2) = New PointF(CSng(x(i)), CSng(S(i)))
            start = x(i)
        Next
        pts(2 * n + 3) = New PointF(CSng(x(n)), 0)
        Return pts
    End Function

    ''' <summary>
    ''' The moment diagram's outline: the moment at each of the n + 2 stations.
    ''' </summary>
    Friend Function getMPts(ByVal Mom() As Double, ByVal x() As Double, ByVal n As Integer) As PointF()
        Dim pts(n + 1) As PointF
        pts(0) = New PointF(0, CSng(Mom(0)))
        For i As Integer = 1 To n + 1
            pts(i) = New PointF(CSng(x(i - 1)), CSng(Mom(i)))
        Next
        Return pts
    End Function
End Module

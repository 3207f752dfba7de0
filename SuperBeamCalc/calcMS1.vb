''' <summary>
''' Shear and moment between the stations. The stations are 0, the load positions x(0) .. x(n - 1)
''' and L; station i is 0 for i = 0 and x(i - 1) after it.
''' </summary>
Module calcMS1

    Private Function Station(ByVal x() As Double, ByVal i As Integer) As Double
        Return If(i = 0, 0, x(i - 1))
    End Function

    ''' <summary>
    ''' Under point loads the shear changes sign at a load: the first x(i) with positive shear
    ''' before it and none after. 0 when the shear never turns.
    ''' </summary>
    Friend Function ZeroShearX(ByVal S() As Double, ByVal x() As Double, ByVal n As Integer) As Double
        For i As Integer = 0 To n - 1
            If S(i) > 0 And S(i + 1) <= 0 Then Return x(i)
        Next
        Return 0
    End Function

    ''' <summary>
    ''' The stations either side of xv and their moments: {x1, x2, M1, M2}.
    ''' </summary>
    Friend Function getMBound(ByVal Mom() As Double, ByVal x() As Double, ByVal xv As Double, ByVal n As Integer) As Double()
        Dim i As Integer = 0
        While i < n AndAlso Station(x, i + 1) < xv
            i += 1
        End While
        Return New Double() {Station(x, i), Station(x, i + 1), Mom(i), Mom(i + 1)}
    End Function

    ''' <summary>
    ''' The moment at xv, straight between M1 at x1 and M2 at x2: under point loads the moment is
    ''' linear between stations.
    ''' </summary>
    Friend Function getMomentVal(ByVal M1 As Double, ByVal M2 As Double, ByVal x1 As Double, ByVal x2 As Double, ByVal xv As Double) As Double
        If x2 = x1 Then Return M1
        Return Math.Round(M1 + (M2 - M1) * (xv - x1) / (x2 - x1), 3)
    End Function

    ''' <summary>
    ''' The shear at xv: that of the stretch xv lies in, the one after a load standing at xv.
    ''' </summary>
    Friend Function getShearVal(ByVal S() As Double, ByVal x() As Double, ByVal xv As Double, ByVal n As Integer) As Double
        Dim i As Integer = 0
        While i < n AndAlso x(i) <= xv
            i += 1
        End While
        Return S(i)
    End Function
End Module

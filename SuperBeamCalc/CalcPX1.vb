''' <summary>
''' The values of a simply supported beam of length L with n point loads, shared by frmMain and the
''' calc modules. P(i) stands at x(i); x has n + 1 entries, with L last.
''' </summary>
Module CalcPX1
    Friend n As Integer = 0
    Friend L As Double = 0
    Friend P() As Double 'Loads
    Friend x() As Double 'Load positions, then L
    Friend R1() As Double 'Each load's share of the left reaction
    Friend R2() As Double 'Each load's share of the right reaction
    Friend S() As Double 'Shear in each stretch between stations, then 0 past R2
    Friend SM() As Double 'Moment gained over each stretch
    Friend Mom() As Double 'Moment at each station: 0, x(0) .. x(n - 1), L
    Friend ptShear() As PointF
    Friend ptMoment() As PointF
    Friend xval As Double = 0
    Friend MB() As Double
    Friend maxMomentVal As Double = 0

    ''' <summary>
    ''' Sizes the arrays from n.
    ''' </summary>
    Friend Sub DimArr()
        ReDim P(n - 1)
        ReDim x(n)
        ReDim R1(n - 1)
        ReDim R2(n - 1)
    End Sub

    ''' <summary>
    ''' Sorts the loads by position, each P moving with its x. x(n), the length, stays last.
    ''' </summary>
    Friend Sub ArrSort()
        Dim keys(n - 1) As Double
        System.Array.Copy(x, keys, n)
        System.Array.Sort(keys, P, 0, n)
        System.Array.Copy(keys, x, n)
    End Sub
End Module

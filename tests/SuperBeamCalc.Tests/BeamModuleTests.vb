Imports Super_Beam_Calc

''' <summary>
''' The rules of the simply supported beam's modules, on L = 10 with 10 at x = 2 and 20 at x = 6.
''' </summary>
Public Class BeamModuleTests

    ''' <summary>
    ''' n, L, P and x are set on CalcPX1 itself, not on an instance, so their values outlive a test.
    ''' Each test therefore reloads this same example before using them.
    ''' </summary>
    Private Shared Sub LoadExample()
        CalcPX1.n = 2
        CalcPX1.DimArr()
        CalcPX1.L = 10
        ' Entered out of order: the sort must carry each load with its position.
        CalcPX1.P(0) = 20 : CalcPX1.x(0) = 6
        CalcPX1.P(1) = 10 : CalcPX1.x(1) = 2
        ' x(n) is the beam's far end at L. It closes the last stretch of the shear and moment
        ' tables, so it has no load of its own and is left out of the sort's pairs.
        CalcPX1.x(2) = 10
        CalcPX1.ArrSort()
    End Sub

    <Fact>
    Public Sub LoadsSortByPositionAndReactionsTakeMomentsAboutTheSupports()
        LoadExample()
        Assert.Equal({10.0, 20.0}, CalcPX1.P)
        Assert.Equal({2.0, 6.0, 10.0}, CalcPX1.x)
        ' Each load's share at the right support is P·x/L: 10·2/10 = 2 and 20·6/10 = 12. The left
        ' share is the rest of each load, 8 and 8, so R1 = 16 and R2 = 14.
        Dim R2() As Double = CalcR.Rec2(CalcPX1.P, CalcPX1.x, CalcPX1.L, 2)
        Dim R1() As Double = CalcR.Rec1(R2, CalcPX1.P, 2)
        Assert.Equal({2.0, 12.0}, R2)
        Assert.Equal({8.0, 8.0}, R1)
        Assert.Equal(16.0, CalcR.TotR(R1, 2))
        Assert.Equal(14.0, CalcR.TotR(R2, 2))
        ' With a count of 1 and 3 decimals, 10/3 comes back as 3.333.
        Assert.Equal({3.333}, CalcR.RoundArr({10 / 3}, 1, 3))
    End Sub

    <Fact>
    Public Sub ShearStepsAtEachLoadAndMomentAddsUpToZeroAtL()
        LoadExample()
        ' Shear starts at R1 = 16 and drops by each load in turn: 16 − 10 = 6, then 6 − 20 = −14.
        ' It returns to 0 at L once R2 = 14 is added.
        Dim S() As Double = CalcS1.Shear(CalcPX1.P, 16, 14, 2)
        Assert.Equal({16.0, 6.0, -14.0, 0.0}, S)
        ' Moments add shear times stretch length: 16·2 = 32, 32 + 6·4 = 56, 56 − 14·4 = 0. Working
        ' them out also leaves the peak, 56, in CalcPX1.maxMomentVal.
        Dim M() As Double = calcM1.Moment(calcM1.SMom(S, CalcPX1.x, 2), 2)
        Assert.Equal({0.0, 32.0, 56.0, 0.0}, M)
        Assert.Equal(56.0, CalcPX1.maxMomentVal)
        ' The zero-shear point is the station where the shear turns from 6 to −14, x = 6.
        Assert.Equal(6.0, calcMS1.ZeroShearX(S, CalcPX1.x, 2))
    End Sub

    <Fact>
    Public Sub ValuesBetweenStationsComeFromTheStretchAroundX()
        LoadExample()
        Dim S() As Double = {16, 6, -14, 0}
        Dim M() As Double = {0, 32, 56, 0}
        ' x = 4 lies between the stations at 2 and 6, returned as {left x, right x, left M, right
        ' M}.
        Dim bound() As Double = calcMS1.getMBound(M, CalcPX1.x, 4, 2)
        Assert.Equal({2.0, 6.0, 32.0, 56.0}, bound)
        ' Straight-line interpolation: 32 + (56 − 32)·(4 − 2)/(6 − 2) = 44. On the last stretch it
        ' gives 56 − 56·(9 − 6)/4 = 14.
        Assert.Equal(44.0, calcMS1.getMomentVal(bound(2), bound(3), bound(0), bound(1), 4))
        Assert.Equal(14.0, calcMS1.getMomentVal(56, 0, 6, 10, 9))
        ' At a load's own position the shear after the step is given, so x = 2 gives 6 rather than
        ' 16.
        Assert.Equal(16.0, calcMS1.getShearVal(S, CalcPX1.x, 1, 2))
        Assert.Equal(6.0, calcMS1.getShearVal(S, CalcPX1.x, 2, 2))
        Assert.Equal(-14.0, calcMS1.getShearVal(S, CalcPX1.x, 9, 2))
    End Sub

    <Fact>
    Public Sub DiagramPointsOutlineShearAsStepsAndMomentThroughTheStations()
        LoadExample()
        Dim shear() As PointF = calcPts1.getSPts({16, 6, -14, 0}, CalcPX1.x, 2)
        Assert.Equal({New PointF(0, 0), New PointF(0, 16), New PointF(2, 16), New PointF(2, 6), New PointF(6, 6), New PointF(6, -14), New PointF(10, -14), New PointF(10, 0)}, shear)
        Dim moment() As PointF = calcPts1.getMPts({0, 32, 56, 0}, CalcPX1.x, 2)
        Assert.Equal({New PointF(0, 0), New PointF(2, 32), New PointF(6, 56), New PointF(10, 0)}, moment)
    End Sub
End Class

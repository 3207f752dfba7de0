' Converts a density or unit-weight value from one unit label to another by looking up a fixed
' multiplier for the pair of labels. One function does all the work, with no fields and no shared
' state, so calls can be made in any order. The outer Select picks the source label and an inner
' Select picks the target label. Each branch multiplies the input once. A label that matches no
' branch returns 0.0 instead of raising an error.
Partial Public Class Unit
    Inherits System.Windows.Forms.Form
#Region "Density Unit"
    ''' <summary>
    ''' Returns value expressed in unit tod, given that it is in unit fromd. Both labels must be one
    ''' of thirteen exact strings: N, Kg or Tonnes per cu mm, cu cm or cu m, and lb or Kips per cu
    ''' in or cu ft. Every branch is a plain multiplication, so the result scales linearly. Zero
    ''' stays zero, negative values keep their sign, and NaN or infinity pass through by ordinary
    ''' Double arithmetic.
    ''' </summary>
    Function changedensity(ByVal value As Double, ByVal fromd As String, ByVal tod As String) As Double


        Dim value1 As Double
        ' Starting at 0.0 makes 0.0 the fallback result. If either label matches no Case, such as
        ' "kg/cu m" with a lower-case k or a stray space, no branch assigns value1 and the caller
        ' gets 0.0 back.
        value1 = 0.0
        ' Two-level dispatch: the outer Select picks the row for the source unit and the inner
        ' Select picks the column for the target. Adding a unit means adding one outer Case and
        ' one inner Case in every existing block.
        Select Case fromd

            ' Source unit N/cu mm. Where a target is per cu m, its multiplier carries the 1000 ×
            ' 1000 × 1000 cubic millimetres in a cubic metre.
            Case "N/cu mm"
                Select Case tod
                    Case "N/cu mm"
                        value1 = value
                    Case "N/cu cm"
                        ' A cubic centimetre holds 1000 cubic millimetres, so a per-volume value
                        ' grows by 1000. For example, 2 N/cu mm gives 2000 N/cu cm.
                        value1 = value * 1000.0
                    Case "N/cu m"
                        ' 2.5 N/cu mm × 1e9 = 2.5e9 N/cu m.
                        value1 = value * (1000.0 * 1000.0 * 1000.0)
                    Case "Kg/cu mm"
                        ' 0.101971621 is 1 / 9.80665, which turns newtons into kilogram-force.
                        value1 = value * 0.101971621
                    Case "Kg/cu cm"
                        value1 = value * 101.9716213
                    Case "Kg/cu m"
                        value1 = value * (1000.0 * 101971.6213)
                    Case "Tonnes/cu mm"
                        value1 = value * 0.000101972
                    Case "Tonnes/cu cm"
                        value1 = value * 0.101971621
                    Case "Tonnes/cu m"
                        value1 = value * 101971.6213
                    Case "lb/cu in"
                        value1 = value * 3683.958538
                    Case "lb/cu ft"
                        ' 1728 is the number of cubic inches in a cubic foot, so the per-cu-ft
                        ' figure is the per-cu-in figure scaled by 1728.
                        value1 = value * (3683.958538 * 1728)
                    Case "Kips/cu in"
                        value1 = value * 3.683958538
                    Case "Kips/cu ft"
                        value1 = value * (3.683958538 * 1728)

                End Select
            ' Source unit N/cu cm. Each multiplier here is the N/cu mm one divided by 1000, since
            ' a cubic centimetre is 1000 cubic millimetres.
            Case "N/cu cm"
                Select Case tod
                    Case "N/cu mm"
                        value1 = value * 0.001
                    Case "N/cu cm"
                        value1 = value
                    Case "N/cu m"
                        ' 1 N/cu cm × 1e6 gives 1e6 N/cu m, because a cubic metre holds a million
                        ' cubic centimetres.
                        value1 = value * (1000.0 * 1000.0)
                    Case "Kg/cu mm"
                        value1 = value * 0.000101972
                    Case "Kg/cu cm"
                        value1 = value * 0.101971621
                    Case "Kg/cu m"
                        value1 = value * (101.9716213 * 1000)
                    Case "Tonnes/cu mm"
                        value1 = value * 1.01972 * 0.0000001
                    Case "Tonnes/cu cm"
                        value1 = value * 0.000101972
                    Case "Tonnes/cu m"
                        value1 = value * 101.9716213
                    Case "lb/cu in"
                        value1 = value * 3.683958538
                    Case "lb/cu ft"
                        ' 6365.880354 equals 3.683958538 × 1728, the lb/cu in factor carried over
                        ' to cubic feet.
                        value1 = value * 6365.880354
                    Case "Kips/cu in"
                        value1 = value * 0.003683959
                    Case "Kips/cu ft"
                        value1 = value * 6.365880354

                End Select
            ' Source unit N/cu m. Most targets here need very small multipliers, written as a
            ' mantissa times a power of ten.
            Case "N/cu m"
                Select Case tod
                    Case "N/cu mm"
                        ' 5e9 N/cu m × 1e-9 = 5 N/cu mm.
                        value1 = value * 0.000000001
                    Case "N/cu cm"
                        value1 = value * 0.000001
                    Case "N/cu m"
                        value1 = value
                    Case "Kg/cu mm"
                        value1 = value * 1.01972 * 0.0000000001
                    Case "Kg/cu cm"
                        value1 = value * 0.000000101971621
                    Case "Kg/cu m"
                        value1 = value * 0.101971621
                    Case "Tonnes/cu mm"
                        value1 = value * 1.01972 * 0.0000000000001
                    Case "Tonnes/cu cm"
                        value1 = value * 1.01972 * 0.0000000001
                    Case "Tonnes/cu m"
                        value1 = value * 0.000101972
                    Case "lb/cu in"
                        value1 = value * 3.68396 * 0.000001
                    Case "lb/cu ft"
                        value1 = value * 0.00636588
                    Case "Kips/cu in"
                        value1 = value * 3.68396 * 0.000000001
                    Case "Kips/cu ft"
                        value1 = value * 6.36588 * 0.000001
                End Select
            ' Source unit Kg/cu mm. Force targets use 9.80665, the standard gravity factor from
            ' kilogram-force to newtons.
            Case "Kg/cu mm"
                Select Case tod
                    Case "N/cu mm"
                        value1 = value * 9.80665
                    Case "N/cu cm"
                        value1 = value * 9806.65
                    Case "N/cu m"
                        ' 1 Kg/cu mm gives 9.80665 N/cu mm, then × 1e9 cubic millimetres per cubic
                        ' metre gives 9.80665e9 N/cu m.
                        value1 = value * (9.80665 * 1000.0 * 1000.0 * 1000.0)
                    Case "Kg/cu mm"
                        value1 = value
                    Case "Kg/cu cm"
                        value1 = value * 1000.0
                    Case "Kg/cu m"
                        value1 = value * (1000.0 * 1000.0 * 1000.0)
                    Case "Tonnes/cu mm"
                        value1 = value * 0.001
                    Case "Tonnes/cu cm"
                        value1 = value
                    Case "Tonnes/cu m"
                        value1 = value * (1000.0 * 1000.0)
                    Case "lb/cu in"
                        value1 = value * 36127.292
                    Case "lb/cu ft"
                        ' 36.127292 × 1728 × 1000 ≈ 6.2428e7, so 1 Kg/cu mm yields about 62.4
                        ' million lb/cu ft.
                        value1 = value * (36.127292 * 1728 * 1000)
                    Case "Kips/cu in"
                        value1 = value * 36.127292
                    Case "Kips/cu ft"
                        value1 = value * (36.127292 * 1728)

                End Select
            ' Source unit Kg/cu cm. Each multiplier here is the Kg/cu mm one divided by 1000.
            Case "Kg/cu cm"
                Select Case tod
                    Case "N/cu mm"
                        value1 = value * 0.00980665
                    Case "N/cu cm"
                        value1 = value * 9.80665
                    Case "N/cu m"
                        ' 2 Kg/cu cm × 9.80665e6 = 1.96133e7 N/cu m.
                        value1 = value * (9.80665 * 1000 * 1000.0)
                    Case "Kg/cu mm"
                        value1 = value * 0.001
                    Case "Kg/cu cm"
                        value1 = value
                    Case "Kg/cu m"
                        value1 = value * (1000.0 * 1000.0)
                    Case "Tonnes/cu mm"
                        value1 = value * 0.000001
                    Case "Tonnes/cu cm"
                        value1 = value * 0.001
                    Case "Tonnes/cu m"
                        value1 = value * 1000
                    Case "lb/cu in"
                        value1 = value * (36.127292 / 1000 * 1000)
                    Case "lb/cu ft"
                        value1 = value * (36.127292 * 1728)
                    Case "Kips/cu in"
                        value1 = value * 0.036127292
                    Case "Kips/cu ft"
                        value1 = value * (0.036127292 * 1728.0)

                End Select

            ' Source unit Kg/cu m. This block and the N/cu m block use the smallest multipliers in
            ' the table.
            Case "Kg/cu m"
                Select Case tod
                    Case "N/cu mm"
                        value1 = value * 9.80665 * 0.000000001
                    Case "N/cu cm"
                        value1 = value * 9.80665 * 0.000001
                    Case "N/cu m"
                        ' 1000 Kg/cu m × 9.80665 = 9806.65 N/cu m.
                        value1 = value * (9.80665)
                    Case "Kg/cu mm"
                        value1 = value * 1 * 0.000000001
                    Case "Kg/cu cm"
                        value1 = value * 0.000001
                    Case "Kg/cu m"
                        value1 = value
                    Case "Tonnes/cu mm"
                        value1 = value * 1 * 0.000000000001
                    Case "Tonnes/cu cm"
                        value1 = value * 1 * 0.000000001
                    Case "Tonnes/cu m"
                        value1 = value * 0.001
                    Case "lb/cu in"
                        value1 = value * 3.61273 * 0.00001
                    Case "lb/cu ft"
                        ' 1000 Kg/cu m × 0.062427961 ≈ 62.43 lb/cu ft.
                        value1 = value * 0.062427961
                    Case "Kips/cu in"
                        value1 = value * 3.61273 * 0.00000001
                    Case "Kips/cu ft"
                        value1 = value * 6.2428 * 0.00001

                End Select

            ' Source unit Tonnes/cu mm. A tonne is 1000 kg, so each factor here is 1000 times the
            ' Kg/cu mm one for mass targets.
            Case "Tonnes/cu mm"
                Select Case tod
                    Case "N/cu mm"
                        value1 = value * 9806.65
                    Case "N/cu cm"
                        value1 = value * (9.80665 * 1000 * 1000)
                    Case "N/cu m"
                        ' The grouped product is 1e12, giving 9.80665e12 N/cu m for one Tonnes/cu
                        ' mm.
                        value1 = value * 9.80665 * (1000.0 * 1000.0 * 1000.0 * 1000.0)
                    Case "Kg/cu mm"
                        value1 = value * 1000
                    Case "Kg/cu cm"
                        value1 = value * (1000 * 1000.0)
                    Case "Kg/cu m"
                        value1 = value * 1 * (1000 * 1000 * 1000 * 1000.0)
                    Case "Tonnes/cu mm"
                        value1 = value
                    Case "Tonnes/cu cm"
                        value1 = value * 1000
                    Case "Tonnes/cu m"
                        value1 = value * 1 * (1000 * 1000 * 1000.0)
                    Case "lb/cu in"
                        value1 = value * (36.127292 * (1000 * 1000.0))
                    Case "lb/cu ft"
                        ' 6.242796058 × 1e10 = 6.242796058e10 lb/cu ft per Tonnes/cu mm.
                        value1 = value * 6.242796058 * 10000000000.0
                    Case "Kips/cu in"
                        value1 = value * (36.127292 * 1000)
                    Case "Kips/cu ft"
                        value1 = value * (36.127292 * 1728 * 1000)

                End Select
            ' Source unit Tonnes/cu cm.
            Case "Tonnes/cu cm"
                Select Case tod
                    Case "N/cu mm"
                        value1 = value * 9.80665
                    Case "N/cu cm"
                        value1 = value * (9.80665 * 1000.0)
                    Case "N/cu m"
                        value1 = value * (9.80665 * 1000.0 * 1000.0 * 1000.0)
                    Case "Kg/cu mm"
                        value1 = value
                    Case "Kg/cu cm"
                        value1 = value * (1000.0)
                    Case "Kg/cu m"
                        value1 = value * 1 * (1000 * 1000 * 1000.0)
                    Case "Tonnes/cu mm"
                        value1 = value * 0.001
                    Case "Tonnes/cu cm"
                        value1 = value
                    Case "Tonnes/cu m"
                        value1 = value * (1000.0 * 1000.0)
                    Case "lb/cu in"
                        value1 = value * (36.127292 * 1000)
                    Case "lb/cu ft"
                        ' 62.42796058 × 1e6 ≈ 6.2428e7 lb/cu ft per Tonnes/cu cm.
                        value1 = value * (62.42796058 * 1000 * 1000.0)
                    Case "Kips/cu in"
                        value1 = value * 36.127292
                    Case "Kips/cu ft"
                        value1 = value * (62.42796058 * 1000.0)


                End Select
            ' Source unit Tonnes/cu m.
            Case "Tonnes/cu m"
                Select Case tod
                    Case "N/cu mm"
                        value1 = value * 9.80665 * 0.000001
                    Case "N/cu cm"
                        value1 = value * 0.00980665
                    Case "N/cu m"
                        ' 2 Tonnes/cu m × 9806.65 = 19613.3 N/cu m.
                        value1 = value * 9806.65
                    Case "Kg/cu mm"
                        value1 = value * 0.000001
                    Case "Kg/cu cm"
                        value1 = value * 0.001
                    Case "Kg/cu m"
                        value1 = value * (1000.0)
                    Case "Tonnes/cu mm"
                        value1 = value * 0.000000001
                    Case "Tonnes/cu cm"
                        value1 = value * 0.000001
                    Case "Tonnes/cu m"
                        value1 = value
                    Case "lb/cu in"
                        value1 = value * 0.036127292
                    Case "lb/cu ft"
                        ' 2.4 Tonnes/cu m × 62.42796058 ≈ 149.83 lb/cu ft.
                        value1 = value * 62.42796058
                    Case "Kips/cu in"
                        value1 = value * 3.6127 * 0.00001
                    Case "Kips/cu ft"
                        value1 = value * 0.062427961

                End Select
            ' Source unit lb/cu in. Multipliers to metric units are written as rounded decimals.
            Case "lb/cu in"
                Select Case tod
                    Case "N/cu mm"
                        value1 = value * 0.00027144
                    Case "N/cu cm"
                        value1 = value * 0.271447138
                    Case "N/cu m"
                        ' 0.1 lb/cu in × 271447.1375 ≈ 27144.7 N/cu m.
                        value1 = value * 271447.1375
                    Case "Kg/cu mm"
                        value1 = value * 2.76799 * 0.00001
                    Case "Kg/cu cm"
                        value1 = value * 0.027679905
                    Case "Kg/cu m"
                        value1 = value * 27679.9047
                    Case "Tonnes/cu mm"
                        value1 = value * 2.76799 * 0.00000001
                    Case "Tonnes/cu cm"
                        value1 = value * 2.76799 * 0.00001
                    Case "Tonnes/cu m"
                        value1 = value * 27.67990471
                    Case "lb/cu in"
                        value1 = value
                    Case "lb/cu ft"
                        ' A cubic foot holds 1728 cubic inches, so 1 lb/cu in gives 1728 lb/cu ft.
                        value1 = value * 1728
                    Case "Kips/cu in"
                        value1 = value * 0.001
                    Case "Kips/cu ft"
                        ' Equals 1728 / 1000: cubic inches per cubic foot divided by pounds per
                        ' kip.
                        value1 = value * 1.728
                End Select
            ' Source unit lb/cu ft.
            Case "lb/cu ft"
                Select Case tod
                    Case "N/cu mm"
                        value1 = value * 1.57087 * 0.0000001
                    Case "N/cu cm"
                        value1 = value * 0.000157087
                    Case "N/cu m"
                        ' 150 lb/cu ft × 157.0874638 ≈ 23563 N/cu m.
                        value1 = value * 157.0874638
                    Case "Kg/cu mm"
                        value1 = value * 1.60185 * 0.00000001
                    Case "Kg/cu cm"
                        value1 = value * 1.60185 * 0.00001
                    Case "Kg/cu m"
                        value1 = value * 16.01846337
                    Case "Tonnes/cu mm"
                        value1 = value * 1.60185 * 0.00000000001
                    Case "Tonnes/cu cm"
                        value1 = value * 1.60185 * 0.00000001
                    Case "Tonnes/cu m"
                        value1 = value * 0.016018463
                    Case "lb/cu in"
                        ' 0.000578704 is 1/1728 rounded, the reverse of the cu in to cu ft step.
                        value1 = value * 0.000578704
                    Case "lb/cu ft"
                        value1 = value
                    Case "Kips/cu in"
                        value1 = value * 5.78704 * 0.0000001
                    Case "Kips/cu ft"
                        value1 = value * 0.001

                End Select
            ' Source unit Kips/cu in. One kip is 1000 lb, so each factor is 1000 times the lb/cu
            ' in one.
            Case "Kips/cu in"
                Select Case tod
                    Case "N/cu mm"
                        value1 = value * 0.271447138
                    Case "N/cu cm"
                        value1 = value * 271.4471375
                    Case "N/cu m"
                        value1 = value * 271447137.5
                    Case "Kg/cu mm"
                        value1 = value * 0.027679905
                    Case "Kg/cu cm"
                        value1 = value * 27.67990471
                    Case "Kg/cu m"
                        value1 = value * 27679904.71
                    Case "Tonnes/cu mm"
                        value1 = value * 2.76799 * 0.00001
                    Case "Tonnes/cu cm"
                        value1 = value * 0.027679905
                    Case "Tonnes/cu m"
                        value1 = value * 27679.90471
                    Case "lb/cu in"
                        value1 = value * 1000
                    Case "lb/cu ft"
                        ' Pounds per kip times cubic inches per cubic foot: 1 Kips/cu in gives
                        ' 1,728,000 lb/cu ft.
                        value1 = value * (1000 * 1728)
                    Case "Kips/cu in"
                        value1 = value
                    Case "Kips/cu ft"
                        value1 = value * 1728


                End Select
            ' Source unit Kips/cu ft. Each factor here is 1000 times the matching lb/cu ft one.
            Case "Kips/cu ft"
                Select Case tod
                    Case "N/cu mm"
                        value1 = value * 0.000157087
                    Case "N/cu cm"
                        value1 = value * 0.157087
                    Case "N/cu m"
                        value1 = value * 157087.4638
                    Case "Kg/cu mm"
                        value1 = value * 1.60185 * 0.00001
                    Case "Kg/cu cm"
                        value1 = value * 0.01601846
                    Case "Kg/cu m"
                        value1 = value * 16018.46337
                    Case "Tonnes/cu mm"
                        value1 = value * 1.60185 * 0.00000001
                    Case "Tonnes/cu cm"
                        value1 = value * 1.60185 * 0.00001
                    Case "Tonnes/cu m"
                        value1 = value * 16.01846337
                    Case "lb/cu in"
                        ' 0.578703704 is 1000 / 1728: kips to pounds, then cubic feet to cubic
                        ' inches.
                        value1 = value * 0.578703704
                    Case "lb/cu ft"
                        value1 = value * 1000
                    Case "Kips/cu in"
                        value1 = value * 0.000578704
                    Case "Kips/cu ft"
                        value1 = value

                End Select

        End Select

        ' The result is returned by assigning to the function name. It is value1 from the matched
        ' branch, or 0.0 when no branch matched.
        changedensity = value1
    End Function
#End Region

End Class

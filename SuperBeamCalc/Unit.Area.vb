' Converts an area given in one named unit into another by multiplying it by a fixed factor. The
' factor is picked by a nested Select Case: the outer one matches the source unit name and the
' inner one matches the target name. Both names must match one of ten labels exactly as written,
' such as "Sq Km" with a capital K or "Sq mile" in the singular. A name that matches no label
' leaves the result at zero, so callers cannot tell it from a true zero area.
Partial Public Class Unit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns value expressed in toa units, given that it is measured in froma units. Negative and
    ''' zero inputs are scaled like any other, since no range is checked.
    ''' </summary>
    Public Function changearea(ByVal value As Double, ByVal froma As String, ByVal toa As String) As Double
        ' Stays 0 unless both unit names match a label, so a mistyped name gives 0 and raises no
        ' error.
        Dim temp As Double = 0
        ' Every source block lists the same ten targets, including itself, where the value passes
        ' through unchanged.
        Select Case froma
            Case "Sq mm"
                Select Case toa
                    Case "Sq mm"
                        temp = value
                    Case "Sq cm"
                        temp = value * 0.01
                    Case "Sq m"
                        temp = value * 0.000001
                    Case "Sq Km"
                        ' Factors written as a product are evaluated left to right, so value * 1.0
                        ' is computed first and then scaled by 1.0E-12. A factor of 1 square
                        ' millimetre equals 1E-12 square kilometres.
                        temp = value * 1.0 * 1.0E-12
                    Case "Sq in"
                        ' The factor is the reciprocal of 645.16 mm² per square inch, rounded. For
                        ' example, 1000 mm² gives 1.550003 in².
                        temp = value * 0.001550003
                    Case "Sq ft"
                        temp = value * 1.07639E-05
                    Case "Sq yd"
                        temp = value * 1.19599E-06
                    Case "Sq mile"
                        temp = value * 3.86102 * 1.0E-13
                    Case "Hectare"
                        temp = value * 1.0 * 1.0E-10
                    Case "Acre"
                        temp = value * 2.47105 * 1.0E-10
                End Select
            Case "Sq cm"
                Select Case toa
                    Case "Sq mm"
                        temp = value * 100.0
                    Case "Sq cm"
                        temp = value
                    Case "Sq m"
                        temp = value * 0.0001
                    Case "Sq Km"
                        temp = value * 1.0 * 1.0E-10
                    Case "Sq in"
                        temp = value * 0.15500031
                    Case "Sq ft"
                        temp = value * 0.001076391
                    Case "Sq yd"
                        temp = value * 0.000119599
                    Case "Sq mile"
                        temp = value * 3.86102 * 1.0E-11
                    Case "Hectare"
                        temp = value * 1.0E-08
                    Case "Acre"
                        temp = value * 2.47105 * 1.0E-08
                End Select
            ' Metric-to-metric factors are exact powers of ten. Metric-to-imperial factors are
            ' rounded decimals, and their number of significant digits varies from case to case.
            Case "Sq m"
                Select Case toa
                    Case "Sq mm"
                        temp = value * 1000000.0
                    Case "Sq cm"
                        temp = value * 10000.0
                    Case "Sq m"
                        temp = value
                    Case "Sq Km"
                        temp = value * 0.000001
                    Case "Sq in"
                        ' For example, 3 m² gives 3 * 1550.0031 = 4650.0093 in².
                        temp = value * 1550.0031
                    Case "Sq ft"
                        temp = value * 10.76391042
                    Case "Sq yd"
                        temp = value * 1.195990046
                    Case "Sq mile"
                        temp = value * 3.86102 * 1.0E-07
                    Case "Hectare"
                        temp = value * 0.0001
                    Case "Acre"
                        temp = value * 0.000247105
                End Select
            Case "Sq Km"
                Select Case toa
                    Case "Sq mm"
                        temp = value * 1.0 * 1000000000000.0
                    Case "Sq cm"
                        temp = value * 10000000000.0
                    Case "Sq m"
                        temp = value * 1000000.0
                    Case "Sq Km"
                        temp = value
                    Case "Sq in"
                        temp = value * 1550003100.0
                    Case "Sq ft"
                        temp = value * 10763910.42
                    Case "Sq yd"
                        temp = value * 1195990.046
                    Case "Sq mile"
                        temp = value * 0.386102159
                    Case "Hectare"
                        temp = value * 100.0
                    Case "Acre"
                        temp = value * 247.1053815
                End Select
            Case "Sq in"
                Select Case toa
                    Case "Sq mm"
                        ' 645.16 is 25.4 squared, so the conversion from inches to metric units is
                        ' exact.
                        temp = value * 645.16
                    Case "Sq cm"
                        temp = value * 6.4516
                    Case "Sq m"
                        temp = value * 0.00064516
                    Case "Sq Km"
                        temp = value * 6.4516 * 1.0E-10
                    Case "Sq in"
                        temp = value
                    Case "Sq ft"
                        ' This is 1/144, rounded to nine decimal places. Converting 144 in² to ft²
                        ' therefore gives 0.999999936 rather than exactly 1.
                        temp = value * 0.006944444
                    Case "Sq yd"
                        temp = value * 0.000771605
                    Case "Sq mile"
                        temp = value * 2.49098 * 1.0E-10
                    Case "Hectare"
                        temp = value * 6.4516 * 1.0E-08
                    Case "Acre"
                        temp = value * 1.59423 * 1.0E-07
                End Select
            Case "Sq ft"
                Select Case toa
                    Case "Sq mm"
                        temp = value * 92903.04
                    Case "Sq cm"
                        temp = value * 929.0304
                    Case "Sq m"
                        temp = value * 0.09290304
                    Case "Sq Km"
                        temp = value * 9.2903 * 1.0E-08
                    Case "Sq in"
                        ' Within the imperial units, the factors that scale up to smaller units
                        ' are whole numbers, such as 144, 9, 1296, 43560 and 640. The factors that
                        ' scale down are rounded fractions.
                        temp = value * 144.0
                    Case "Sq ft"
                        temp = value
                    Case "Sq yd"
                        ' With this rounded factor, 9 ft² becomes 0.9999999 yd². The reverse case
                        ' under "Sq yd" uses exactly 9.0, so a round trip can drift slightly.
                        temp = value * 0.1111111
                    Case "Sq mile"
                        temp = value * 3.58701 * 1.0E-08
                    Case "Hectare"
                        temp = value * 9.2903 * 0.000001
                    Case "Acre"
                        temp = value * 2.29568E-05
                End Select
            Case "Sq yd"
                Select Case toa
                    Case "Sq mm"
                        temp = value * 836127.36
                    Case "Sq cm"
                        temp = value * 8361.2736
                    Case "Sq m"
                        temp = value * 0.83612736
                    Case "Sq Km"
                        temp = value * 8.36127 * 1.0E-07
                    Case "Sq in"
                        temp = value * 1296.0
                    Case "Sq ft"
                        temp = value * 9.0
                    Case "Sq yd"
                        temp = value
                    Case "Sq mile"
                        ' This factor, 3.2283E-07, has only five significant digits. Very large
                        ' yard areas therefore carry a relative error of about that size.
                        temp = value * 3.2283 * 1.0E-07
                    Case "Hectare"
                        temp = value * 8.36127E-05
                    Case "Acre"
                        temp = value * 0.000206612
                End Select
            Case "Sq mile"
                Select Case toa
                    Case "Sq mm"
                        ' The product is 2.58999E12 mm² per square mile. This has fewer digits
                        ' than the Sq cm and Sq m factors below, so the three results are not
                        ' exact powers of ten apart.
                        temp = value * 2.58999 * 1000000000000.0
                    Case "Sq cm"
                        temp = value * 25899881103.0
                    Case "Sq m"
                        temp = value * 2589988.11
                    Case "Sq Km"
                        temp = value * 2.58998811
                    Case "Sq in"
                        temp = value * 4014489600.0
                    Case "Sq ft"
                        temp = value * 27878400.0
                    Case "Sq yd"
                        temp = value * 3097600.0
                    Case "Sq mile"
                        temp = value
                    Case "Hectare"
                        temp = value * 258.998811
                    Case "Acre"
                        ' One square mile is 640 acres. For example, 0.5 mile² gives 320 acres.
                        temp = value * 640.0
                End Select
            ' Hectare factors are 10000 m² scaled, so the metric targets are exact. Imperial
            ' targets reuse the square-metre factors multiplied by 10000, such as 15500031 in².
            Case "Hectare"
                Select Case toa
                    Case "Sq mm"
                        temp = value * 10000000000.0
                    Case "Sq cm"
                        temp = value * 100000000.0
                    Case "Sq m"
                        temp = value * 10000.0
                    Case "Sq Km"
                        temp = value * 0.01
                    Case "Sq in"
                        temp = value * 15500031.0
                    Case "Sq ft"
                        temp = value * 107639.1042
                    Case "Sq yd"
                        temp = value * 11959.90046
                    Case "Sq mile"
                        temp = value * 0.003861022
                    Case "Hectare"
                        temp = value
                    Case "Acre"
                        temp = value * 2.471053815
                End Select
            Case "Acre"
                Select Case toa
                    Case "Sq mm"
                        ' This factor is 4046.856422 m² per acre times 1E6. For example, 2 acres
                        ' gives 8093712844 mm².
                        temp = value * 4046856422.0
                    Case "Sq cm"
                        temp = value * 40468564.22
                    Case "Sq m"
                        temp = value * 4046.856422
                    Case "Sq Km"
                        temp = value * 0.004046856
                    Case "Sq in"
                        temp = value * 6272640.0
                    Case "Sq ft"
                        ' For example, 1.5 acres gives 1.5 * 43560 = 65340 ft². The reverse case
                        ' under "Sq ft" uses the rounded factor 2.29568E-05.
                        temp = value * 43560.0
                    Case "Sq yd"
                        temp = value * 4840.0
                    Case "Sq mile"
                        ' This is exactly 1/640, so it inverts the "Sq mile" to "Acre" factor
                        ' without rounding.
                        temp = value * 0.0015625
                    Case "Hectare"
                        temp = value * 0.4046856422
                    Case "Acre"
                        temp = value
                End Select
        End Select
        ' Assigning to the function name sets the return value. It is either the converted value
        ' or the initial 0 when no label matched.
        changearea = temp
    End Function
End Class

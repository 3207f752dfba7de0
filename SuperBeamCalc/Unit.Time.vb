Partial Public Class Unit
    Inherits Form

    ''' <summary>
    ''' Converts value from unit fromt to unit tot with one fixed factor per pair of units. Both
    ''' names must match one of the spellings below, such as "sec", "Min" or the singular
    ''' "Fortnight". Any other name leaves the result at zero.
    ''' </summary>
    Function changetime(ByVal value As Double, ByVal fromt As String, ByVal tot As String) As Double
        ' f stays 0 when either name is unmatched, so a zero return cannot be told apart from
        ' converting a zero value.
        Dim f As Double = 0
        ' A new unit needs an outer case here and a matching inner case in every block, or every
        ' pair involving it returns 0.
        Select Case fromt
            ' Each factor in this block is the reciprocal of the target unit's length in
            ' milliseconds. For example, 1 / 86400000 = 1.15741e-8 for Days.
            Case "milliseconds"
                Select Case tot
                    Case "milliseconds"
                        f = value
                    Case "sec"
                        ' The ^ operator yields a Double, so 10 ^ -3 is 0.001 and 1500
                        ' milliseconds gives 1.5 sec.
                        f = value * 10 ^ -3
                    Case "Min"
                        ' Each split factor is a mantissa times a power of ten. Here 1.66667 ×
                        ' 0.00001 = 1.66667e-5, which is the reciprocal of 60000 ms per minute.
                        f = value * 1.66667 * 0.00001
                    Case "Hours"
                        ' 2.777778e-7 is 1 / 3600000, the milliseconds in an hour, so 7200000
                        ' milliseconds gives 2 Hours.
                        f = value * 2.777778 * 0.0000001
                    Case "Days"
                        f = value * 1.15741 * 0.00000001
                    Case "Weeks"
                        f = value * 1.65344 * 0.000000001
                    Case "Fortnight"
                        f = value * 8.2672 * 0.0000000001
                    Case "Months"
                        ' 3.80265e-10 is the reciprocal of the 2629743792 ms month used in the
                        ' Months block.
                        f = value * 3.80265 * 0.0000000001
                    Case "Years"
                        f = value * 3.16888 * 0.00000000001
                    Case "Lunar Months"
                        ' 3.91935e-10 is the reciprocal of the 2551442800 ms lunar month used in
                        ' the Lunar Months block.
                        f = value * 3.91935 * 0.0000000001

                End Select
            ' From seconds, the longer-unit factors keep the same mantissas as the milliseconds
            ' block, with the power of ten raised by three. Days, for example, is 1.15741e-5.
            Case "sec"
                Select Case tot
                    Case "milliseconds"
                        f = value * 1000
                    Case "sec"
                        f = value
                    Case "Min"
                        ' This 1/60 carries nine digits, more than the 0.01666667 used from Min to
                        ' Hours, so 60 sec gives 1.00000002 Min.
                        f = value * 0.016666667
                    Case "Hours"
                        f = value * 0.000277778
                    Case "Days"
                        f = value * 1.15741 * 0.00001
                    Case "Weeks"
                        f = value * 1.65344 * 0.000001
                    Case "Fortnight"
                        f = value * 8.2672 * 0.0000001
                    Case "Months"
                        f = value * 3.80265 * 0.0000001
                    Case "Years"
                        f = value * 3.16888 * 0.00000001
                    Case "Lunar Months"
                        f = value * 3.91935 * 0.0000001

                End Select

            ' From here on, each factor is a single decimal literal rather than a mantissa times a
            ' power of ten.
            Case "Min"
                Select Case tot
                    Case "milliseconds"
                        f = value * 60000
                    Case "sec"
                        f = value * 60
                    Case "Min"
                        f = value
                    Case "Hours"
                        ' The factors are rounded to about seven digits, so a round trip drifts.
                        ' For example, 1 Min gives 0.01666667 Hours, and multiplying by 60 gives
                        ' back 1.0000002 Min.
                        f = value * 0.01666667
                    Case "Days"
                        f = value * 0.000694444
                    Case "Weeks"
                        f = value * 0.0000992063
                    Case "Fortnight"
                        f = value * 0.0000496032
                    Case "Months"
                        ' 0.0000228159 is 1 / 43829.06319, the minutes per month used in the
                        ' Months block.
                        f = value * 0.0000228159
                    Case "Years"
                        f = value * 0.00000190133
                    Case "Lunar Months"
                        f = value * 0.0000235161

                End Select
            ' Each factor to a longer unit is one hour divided by that unit's length in hours. For
            ' Weeks, 1 / 168 = 0.005952381.
            Case "Hours"
                Select Case tot
                    Case "milliseconds"
                        f = value * 3600000
                    Case "sec"
                        f = value * 3600
                    Case "Min"
                        f = value * 60
                    Case "Hours"
                        f = value
                    Case "Days"
                        f = value * 0.04166667
                    Case "Weeks"
                        f = value * 0.005952381
                    Case "Fortnight"
                        f = value * 0.00297619
                    Case "Months"
                        f = value * 0.001368955
                    Case "Years"
                        ' This factor keeps only five significant digits, so 1 Year converted to
                        ' 8765.812639 Hours and back gives about 1.0000039 Years.
                        f = value * 0.00011408
                    Case "Lunar Months"
                        f = value * 0.001410966

                End Select
            ' The factors to shorter units are exact integer products of 24, 60 and 1000, so only
            ' Weeks and the longer targets carry rounding.
            Case "Days"
                Select Case tot
                    Case "milliseconds"
                        f = value * 86400000
                    Case "sec"
                        f = value * 86400
                    Case "Min"
                        f = value * 1440
                    Case "Hours"
                        f = value * 24
                    Case "Days"
                        f = value
                    Case "Weeks"
                        ' 7 × 0.14285713 = 0.99999991, so 7 Days comes out slightly under 1 Week.
                        f = value * 0.14285713
                    Case "Fortnight"
                        f = value * 0.071428571
                    Case "Months"
                        f = value * 0.032854912
                    Case "Years"
                        f = value * 0.002737909
                    Case "Lunar Months"
                        f = value * 0.033863193

                End Select
            ' The Months, Years and Lunar Months factors divide 7 days by each unit's length in
            ' days. For Months, 7 / 30.43684944 = 0.229984382.
            Case "Weeks"
                Select Case tot
                    Case "milliseconds"
                        f = value * 604800000
                    Case "sec"
                        f = value * 604800
                    Case "Min"
                        f = value * 10080
                    Case "Hours"
                        f = value * 168
                    Case "Days"
                        f = value * 7
                    Case "Weeks"
                        f = value
                    Case "Fortnight"
                        ' This factor is exact, since a fortnight is two weeks.
                        f = value * 0.5
                    Case "Months"
                        f = value * 0.229984382
                    Case "Years"
                        f = value * 0.019165365
                    Case "Lunar Months"
                        f = value * 0.237042351

                End Select
            ' Each factor here is twice the matching Weeks factor, to within rounding in the last
            ' digit. For Lunar Months, 2 × 0.237042351 = 0.474084702.
            Case "Fortnight"
                Select Case tot
                    Case "milliseconds"
                        f = value * 1209600000
                    Case "sec"
                        f = value * 1209600
                    Case "Min"
                        f = value * 20160
                    Case "Hours"
                        f = value * 336
                    Case "Days"
                        f = value * 14
                    Case "Weeks"
                        f = value * 2
                    Case "Fortnight"
                        f = value
                    Case "Months"
                        f = value * 0.459968763
                    Case "Years"
                        f = value * 0.03833073
                    Case "Lunar Months"
                        f = value * 0.474084702

                End Select
            ' The factors to day-based units multiply out the 30.43684944-day month. For Hours,
            ' 30.43684944 × 24 = 730.4843866.
            Case "Months"
                Select Case tot
                    Case "milliseconds"
                        ' A month here is a twelfth of the year used below. 365.2421933 / 12 =
                        ' 30.43684944 days, and 30.43684944 × 86400000 gives the 2629743792 ms
                        ' factor.
                        f = value * 2629743792.0
                    Case "sec"
                        f = value * 2629743.72
                    Case "Min"
                        ' 43829.06319 is 2629743792 ms divided by 60000 ms per minute.
                        f = value * 43829.06319
                    Case "Hours"
                        f = value * 730.4843866
                    Case "Days"
                        f = value * 30.43684944
                    Case "Weeks"
                        f = value * 4.348121349
                    Case "Fortnight"
                        f = value * 2.174060674
                    Case "Months"
                        f = value
                    Case "Years"
                        ' 0.0833333 is rounded from 1/12, so 12 Months gives 0.9999996 Years, not
                        ' exactly 1.
                        f = value * 0.0833333
                    Case "Lunar Months"
                        ' 30.43684944 / 29.53058796 = 1.030688907, which is the month measured in
                        ' lunar months.
                        f = value * 1.030688907

                End Select
            ' Every factor here scales the 365.2421933-day year. Months is exactly 12, because the
            ' month in this code is defined as a twelfth of that year.
            Case "Years"
                Select Case tot
                    Case "milliseconds"
                        ' The year is 365.2421933 days, and 365.2421933 × 86400 = 31556925.5 s.
                        ' The other factors in this block scale from that length.
                        f = value * 31556925500.0
                    Case "sec"
                        f = value * 31556925.5
                    Case "Min"
                        ' 31556925.5 / 60 = 525948.7583 minutes per year.
                        f = value * 525948.7583
                    Case "Hours"
                        f = value * 8765.812639
                    Case "Days"
                        f = value * 365.2421933
                    Case "Weeks"
                        f = value * 52.17745618
                    Case "Fortnight"
                        f = value * 26.08872809
                    Case "Months"
                        f = value * 12
                    Case "Years"
                        f = value
                    Case "Lunar Months"
                        ' 365.2421933 / 29.53058796 = 12.36826689 lunar months per year.
                        f = value * 12.36826689

                End Select
            ' Lunar Months is the only unit name that contains a space, so both arguments must
            ' carry that exact spacing to reach this block or its inner case.
            Case "Lunar Months"
                Select Case tot
                    Case "milliseconds"
                        ' The lunar month is 29.53058796 days, and 29.53058796 × 86400 = 2551442.8
                        ' s.
                        f = value * 2551442800.0
                    Case "sec"
                        f = value * 2551442.8
                    Case "Min"
                        f = value * 42524.04667
                    Case "Hours"
                        ' 29.53058796 × 24 = 708.734111 hours per lunar month.
                        f = value * 708.734111
                    Case "Days"
                        f = value * 29.53058796
                    Case "Weeks"
                        f = value * 4.218655423
                    Case "Fortnight"
                        f = value * 2.109327712
                    Case "Months"
                        ' 29.53058796 / 30.43684944 = 0.970224859, the reciprocal of the
                        ' Months-to-Lunar-Months factor 1.030688907.
                        f = value * 0.970224859
                    Case "Years"
                        f = value * 0.080852072
                    Case "Lunar Months"
                        f = value

                End Select

        End Select

        ' Matched pairs scale linearly, so a negative value keeps its sign and NaN or infinity
        ' passes through. An unmatched pair returns 0 whatever the value.
        Return f

    End Function



End Class

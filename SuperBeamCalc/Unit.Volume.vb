Partial Public Class Unit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts a volume between two units named by label strings, fromv selecting the outer branch
    ''' and tov the inner one, so each of the ten labels has its own row of nine factors plus an
    ''' identity case. It reads no form state; it depends only on its three arguments.
    ''' </summary>
    Function changevolume(ByVal value As Double, ByVal fromv As String, ByVal tov As String) As Double
        ' Starting at 0 makes an unmatched label on either side, including a Nothing or empty
        ' string, return 0, which callers cannot tell apart from a genuine zero volume.
        Dim ans As Double = 0
        ' Labels are compared as written, so a spelling such as "cu km" or "litres" falls through
        ' to the 0 result.
        Select Case fromv
            Case "cu mm"
                ' Every inner Select uses the same ten labels, so adding a unit means adding one
                ' outer branch and one inner case in each of the other branches.
                Select Case tov
                    Case "cu mm"
                        ans = value
                    Case "cu cm"
                        ans = value * 0.001
                    Case "cu m"
                        ans = value * 0.000000001
                    Case "cu Km"
                        ' The extra multiply by 1 leaves the value unchanged; 2 cu mm gives 2 *
                        ' 1e-18 = 2e-18 cu Km.
                        ans = value * 1 * 0.000000000000000001
                    Case "millilitres"
                        ans = value * 0.001
                    Case "Litres"
                        ans = value * 0.000001
                    Case "cu in"
                        ' Several factors are written as a mantissa times a power of ten, so 1000
                        ' cu mm becomes 1000 * 6.10237 * 1e-5 = 0.0610237 cu in.
                        ans = value * 6.10237 * 1.0E-5
                    Case "cu ft"
                        ans = value * 3.53147 * 1.0E-8
                    Case "cu miles"
                        ans = value * 2.39913 * 1.0E-19
                End Select
            ' One cubic centimetre equals one millilitre, so the "cu cm" and "millilitres" rows
            ' use the same factors.
            Case "cu cm"

                Select Case tov
                    Case "cu mm"
                        ans = value * 1000
                    Case "cu cm"
                        ans = value
                    Case "cu m"
                        ans = value * 0.000001
                    Case "cu Km"
                        ans = value * 1 * 0.000000000000001
                    Case "millilitres"
                        ' Same-size units pass the value through unchanged, just like the identity
                        ' case.
                        ans = value
                    Case "Litres"
                        ans = value * 0.001
                    Case "cu in"
                        ans = value * 0.061023744
                    Case "cu ft"
                        ans = value * 3.53147 * 1.0E-5
                    Case "cu miles"
                        ans = value * 2.39913 * 1.0E-16
                End Select
            ' Metric rows scale by powers of ten, so 5 cu m gives 5 * 1000 = 5000 Litres or 5 *
            ' 1000000 = 5000000 cu cm.
            Case "cu m"

                Select Case tov
                    Case "cu mm"
                        ans = value * 1000000000
                    Case "cu cm"
                        ans = value * 1000000
                    Case "cu m"
                        ans = value
                    Case "cu Km"
                        ans = value * 1 * 0.000000001
                    Case "millilitres"
                        ans = value * 1000000
                    Case "Litres"
                        ans = value * 1000
                    Case "cu in"
                        ans = value * 61023.74409
                    Case "cu ft"
                        ans = value * 35.31466672
                    Case "cu miles"
                        ans = value * 2.399 * 1.0E-10
                End Select
            ' The large whole-number factors here are integer literals; each product with the
            ' Double value gives a Double result.
            Case "cu Km"

                Select Case tov
                    Case "cu mm"
                        ' A factor of 1e18 still fits in a Long literal, so this needs no suffix
                        ' or exponent form.
                        ans = value * 1 * 1000000000000000000
                    Case "cu cm"
                        ans = value * 1 * 1000000000000000
                    Case "cu m"
                        ans = value * 1 * 1000000000
                    Case "cu Km"
                        ans = value
                    Case "millilitres"
                        ans = value * 1 * 1000000000000000
                    Case "Litres"
                        ans = value * 1 * 1000000000000
                    Case "cu in"
                        ans = value * 6.10237 * 1.0E+13
                    Case "cu ft"
                        ' The # suffix makes this literal a Double.
                        ans = value * 35314666721#
                    Case "cu miles"
                        ans = value * 0.239912759
                End Select
            ' This row copies the "cu cm" row case for case, so a change to one should be repeated
            ' in the other to keep them consistent.
            Case "millilitres"

                Select Case tov
                    Case "cu mm"
                        ans = value * 1000
                    Case "cu cm"
                        ans = value
                    Case "cu m"
                        ans = value * 0.000001
                    Case "cu Km"
                        ans = value * 1 * 0.000000000000001
                    Case "millilitres"
                        ans = value
                    Case "Litres"
                        ans = value * 0.001
                    Case "cu in"
                        ans = value * 0.061023744
                    Case "cu ft"
                        ans = value * 3.53147 * 1.0E-5
                    Case "cu miles"
                        ans = value * 2.39913 * 1.0E-16
                End Select
            ' Converting 2 Litres to cu in traces to 2 * 61.02374409 = 122.04748818.
            Case "Litres"

                Select Case tov
                    Case "cu mm"
                        ans = value * 1000000
                    Case "cu cm"
                        ans = value * 1000
                    Case "cu m"
                        ans = value * 0.001
                    Case "cu Km"
                        ans = value * 1 * 0.000000000001
                    Case "millilitres"
                        ans = value * 1000
                    Case "Litres"
                        ans = value
                    Case "cu in"
                        ' This factor carries more digits than the mantissa form used for cu Km
                        ' and cu miles, so results in different rows can differ in their trailing
                        ' digits.
                        ans = value * 61.02374409
                    Case "cu ft"
                        ans = value * 0.035314667
                    Case "cu miles"
                        ans = value * 2.39912 * 1.0E-13
                End Select
            ' 1 cu in gives 16.387064 cu cm or millilitres, and 1000 times that in cu mm.
            Case "cu in"

                Select Case tov
                    Case "cu mm"
                        ans = value * 16387.064
                    Case "cu cm"
                        ans = value * 16.387064
                    Case "cu m"
                        ans = value * 1.6387 * 1.0E-5
                    Case "cu Km"
                        ans = value * 1.6387 * 1.0E-14
                    Case "millilitres"
                        ans = value * 16.387064
                    Case "Litres"
                        ans = value * 0.016387064
                    Case "cu in"
                        ans = value
                    Case "cu ft"
                        ans = value * 0.000578704
                    Case "cu miles"
                        ans = value * 3.93147 * 1.0E-15
                End Select
            ' The imperial rows are built on exact ratios where one exists, such as 1728 cu in per
            ' cu ft.
            Case "cu ft"

                Select Case tov
                    Case "cu mm"
                        ans = value * 28316846.59
                    Case "cu cm"
                        ans = value * 28316.84659
                    Case "cu m"
                        ans = value * 0.028316847
                    Case "cu Km"
                        ans = value * 2.83168 * 1.0E-11
                    Case "millilitres"
                        ans = value * 28316.84659
                    Case "Litres"
                        ans = value * 28.31684659
                    Case "cu in"
                        ' 3 cu ft gives 3 * 1728 = 5184 cu in.
                        ans = value * 1728
                    Case "cu ft"
                        ans = value
                    Case "cu miles"
                        ans = value * 6.79357 * 1.0E-12
                End Select
            ' This row's factors are the reverse of the "cu miles" column in the other rows, with
            ' the mantissa rounded differently from case to case.
            Case "cu miles"

                Select Case tov
                    Case "cu mm"
                        ' Here the mantissa multiplies a Long power of ten, so 1 cu mile gives
                        ' 4.16818e18 cu mm.
                        ans = value * 4.16818 * 1000000000000000000
                    Case "cu cm"
                        ans = value * 4.16818 * 1000000000000000
                    Case "cu m"
                        ans = value * 4168181825
                    Case "cu Km"
                        ans = value * 4.168181825
                    Case "millilitres"
                        ans = value * 4.16818 * 1000000000000000
                    Case "Litres"
                        ans = value * 4.168181825 * 1000000000000
                    Case "cu in"
                        ans = value * 2.54358 * 1.0E+14
                    Case "cu ft"
                        ans = value * 1.47198 * 1.0E+11
                    Case "cu miles"
                        ans = value
                End Select
        End Select
        ' The result is returned without rounding, so the caller does any formatting and must
        ' treat 0 as possibly meaning the pair of labels was not recognised.
        Return ans
    End Function
End Class

' Converts a Double between length units, and between mass and force units, by picking one fixed
' multiplier from a two-level string match on the source and target unit labels. The two functions
' share no state with each other or with the form. Callers pass a value and two unit strings and
' read back the converted number. Each function writes out a factor for every one of its 64
' source-target pairs rather than routing through a base unit, so each pair carries its own
' rounded constant. If either label is not recognised, the result stays at zero.
Partial Public Class Unit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Matches the outer Select on the source label and the inner Select on the target label, then
    ''' multiplies value by that pair's constant. Both labels must be spelled exactly as one of
    ''' "mm", "cm", "m", "Km", "in", "ft", "Yards" or "miles". For example, 5 "ft" to "m" takes the
    ''' ft row and gives 5 * 0.3048 = 1.524.
    ''' </summary>
    Function changelength(ByVal value As Double, ByVal froml As String, ByVal tol As String) As Double
        ' The zero start is overwritten only when both labels match, so an unknown froml or tol
        ' returns 0, which cannot be told apart from converting a real 0.
        Dim answer As Double = 0
        Select Case froml
            Case "mm"
                Select Case tol
                    Case "mm"
                        answer = value
                    Case "cm"
                        answer = value * 0.1
                    Case "m"
                        answer = value * 0.001
                    Case "Km"
                        answer = value * 0.000001
                    Case "in"
                        answer = value * 0.03937008
                    Case "ft"
                        answer = value * 0.00328084
                    Case "Yards"
                        answer = value * 0.001093613
                    Case "miles"
                        ' Small factors are written as a mantissa times a power of ten, here
                        ' 6.21371e-7, so 1,000,000 mm gives 0.621371 miles.
                        answer = value * 6.21371 * 0.0000001
                End Select
            Case "cm"
                Select Case tol
                    Case "mm"
                        answer = value * 10
                    Case "cm"
                        answer = value
                    Case "m"
                        answer = value * 0.01
                    Case "Km"
                        answer = value * 0.00001
                    Case "in"
                        answer = value * 0.3937008
                    Case "ft"
                        answer = value * 0.032808399
                    Case "Yards"
                        answer = value * 0.010936133
                    Case "miles"
                        answer = value * 6.21371 * 0.000001
                End Select
            Case "m"
                Select Case tol
                    Case "mm"
                        answer = value * 1000
                    Case "cm"
                        answer = value * 100
                    Case "m"
                        ' A same-unit pair returns the value unchanged; the other rows use a bare
                        ' assignment for this case.
                        answer = value * 1
                    Case "Km"
                        answer = value * 0.001
                    Case "in"
                        answer = value * 39.37008
                    Case "ft"
                        answer = value * 3.280839895
                    Case "Yards"
                        answer = value * 1.093613298
                    Case "miles"
                        answer = value * 0.000621371
                End Select
            Case "Km"
                Select Case tol
                    Case "mm"
                        answer = value * 1000000
                    Case "cm"
                        answer = value * 100000
                    Case "m"
                        answer = value * 1000
                    Case "Km"
                        answer = value
                    Case "in"
                        answer = value * 39370.07874
                    Case "ft"
                        answer = value * 3280.839895
                    Case "Yards"
                        answer = value * 1093.613298
                    Case "miles"
                        answer = value * 0.621371192
                End Select
            Case "in"
                Select Case tol
                    Case "mm"
                        answer = value * 25.4
                    Case "cm"
                        answer = value * 2.54
                    Case "m"
                        answer = value * 0.0254
                    Case "Km"
                        answer = value * 0.0000254
                    Case "in"
                        answer = value
                    Case "ft"
                        ' This is 1/12 rounded to seven places, so 12 in gives 0.9999996 ft. Going
                        ' back through the ft row's exact 12 gives 11.9999952 in, so a round trip
                        ' through rounded pairs does not land exactly on the start value.
                        answer = value * 0.0833333
                    Case "Yards"
                        answer = value * 0.027777778
                    Case "miles"
                        ' This is 1.57828e-5 miles per inch, so 63360 in gives about 0.9999982
                        ' miles rather than exactly 1.
                        answer = value * 1.57828 * 0.00001
                End Select
            Case "ft"
                Select Case tol
                    Case "mm"
                        answer = value * 304.8
                    Case "cm"
                        answer = value * 30.48
                    Case "m"
                        answer = value * 0.3048
                    Case "Km"
                        answer = value * 0.0003048
                    Case "in"
                        answer = value * 12
                    Case "ft"
                        answer = value
                    Case "Yards"
                        ' This is 1/3 rounded to seven places, so 3 ft gives 0.9999999 yards.
                        answer = value * 0.3333333
                    Case "miles"
                        answer = value * 0.000189394
                End Select
            Case "Yards"
                Select Case tol
                    Case "mm"
                        answer = value * 914.4
                    Case "cm"
                        answer = value * 91.44
                    Case "m"
                        answer = value * 0.9144
                    Case "Km"
                        answer = value * 0.0009144
                    Case "in"
                        answer = value * 36
                    Case "ft"
                        answer = value * 3
                    Case "Yards"
                        answer = value
                    Case "miles"
                        ' This is the only length pair that divides instead of multiplying, which
                        ' keeps 1/1760 exact; 880 yards gives 0.5 miles.
                        answer = value / 1760
                End Select

            Case "miles"
                Select Case tol
                    Case "mm"
                        ' The miles row uses the international mile's exact relations of 1609.344
                        ' m, 5280 ft and 1760 yards, scaled to each target unit.
                        answer = value * 1609344
                    Case "cm"
                        answer = value * 160934.4
                    Case "m"
                        answer = value * 1609.344
                    Case "Km"
                        answer = value * 1.609344
                    Case "in"
                        answer = value * 63360
                    Case "ft"
                        answer = value * 5280
                    Case "Yards"
                        answer = value * 1760
                    Case "miles"
                        answer = value
                End Select
        End Select
        ' Assigning to the function name sets the value that is returned.
        changelength = answer
    End Function
    ''' <summary>
    ''' Uses the same two-level match as changelength, with the labels "mg", "g", "Kg", "ounce",
    ''' "lb", "kips", "dynes" and "N". Mass and force labels are mixed in one table, and pairs that
    ''' cross between them scale by standard gravity, 9.80665 m/s², so a mass converts to its weight
    ''' and a force converts to the mass of that weight.
    ''' </summary>
    Function changemass(ByVal value As Double, ByVal fromm As String, ByVal tom As String) As Double
        ' Any unmatched fromm or tom leaves this at 0, and 0 is what gets returned.
        Dim answer As Double = 0
        Select Case fromm
            Case "mg"
                Select Case tom
                    Case "mg"
                        answer = value
                    Case "g"
                        answer = value * 0.001
                    Case "Kg"
                        answer = value * 0.000001
                    Case "ounce"
                        answer = value * 0.000035273962
                    Case "lb"
                        answer = value * 0.000002204623
                    Case "kips"
                        answer = value * 0.000000002204623
                    Case "dynes"
                        ' 1 mg weighs 9.80665e-6 N, and with 100000 dynes per N that is 0.980665
                        ' dynes.
                        answer = value * 0.980665
                    Case "N"
                        answer = value * 0.00000980665
                End Select
            Case "g"
                Select Case tom
                    Case "mg"
                        answer = value * 1000
                    Case "g"
                        answer = value
                    Case "Kg"
                        answer = value * 0.001
                    Case "ounce"
                        answer = value * 0.035273962
                    Case "lb"
                        answer = value * 0.002204623
                    Case "kips"
                        ' The kips column is always the lb column times 0.001, which treats one
                        ' kip as 1000 lb; 2500 lb gives 2.5 kips.
                        answer = value * 0.000002204623
                    Case "dynes"
                        answer = value * 980.665
                    Case "N"
                        answer = value * 0.00980665
                End Select

            Case "Kg"
                Select Case tom
                    Case "mg"
                        answer = value * 1000000
                    Case "g"
                        answer = value * 1000
                    Case "Kg"
                        answer = value
                    Case "ounce"
                        answer = value * 35.273962
                    Case "lb"
                        answer = value * 2.204623
                    Case "kips"
                        answer = value * 0.002204623
                    Case "dynes"
                        answer = value * 980665
                    Case "N"
                        ' This is standard gravity, so 10 Kg gives a weight of 98.0665 N.
                        answer = value * 9.80665
                End Select

            Case "ounce"
                Select Case tom
                    Case "mg"
                        answer = value * 28349.52313
                    Case "g"
                        answer = value * 28.34952313
                    Case "Kg"
                        answer = value * 0.028349523
                    Case "ounce"
                        answer = value
                    Case "lb"
                        ' 16 ounces make one lb, so 0.0625 is 1/16; 32 ounces gives 2 lb.
                        answer = value * 0.0625
                    Case "kips"
                        answer = value * 0.0000625
                    Case "dynes"
                        answer = value * 27801.3851
                    Case "N"
                        answer = value * 0.278013851
                End Select
            Case "lb"
                Select Case tom
                    Case "mg"
                        answer = value * 453592.37
                    Case "g"
                        answer = value * 453.59237
                    Case "Kg"
                        answer = value * 0.45359237
                    Case "ounce"
                        answer = value * 16
                    Case "lb"
                        answer = value
                    Case "kips"
                        answer = value * 0.001
                    Case "dynes"
                        ' The lb-to-dynes factor is the lb-to-N factor, the pound-force of
                        ' 4.448221615 N, multiplied by 100000.
                        answer = value * 444822.1615
                    Case "N"
                        answer = value * 4.448221615
                End Select
            Case "kips"
                Select Case tom
                    Case "mg"
                        ' This is the lb-to-mg factor of 453592.37 multiplied by 1000 lb per kip.
                        answer = value * 453592370
                    Case "g"
                        answer = value * 453592.37
                    Case "Kg"
                        answer = value * 453.59237
                    Case "ounce"
                        answer = value * 16000
                    Case "lb"
                        answer = value * 1000
                    Case "kips"
                        answer = value
                    Case "dynes"
                        answer = value * 444822161.5
                    Case "N"
                        answer = value * 4448.221615
                End Select
            Case "dynes"
                Select Case tom
                    Case "mg"
                        ' Going from force to mass divides out gravity, so 1 dyne gives
                        ' 1/0.980665, about 1.019716 mg.
                        answer = value * 1.019716213
                    Case "g"
                        answer = value * 0.001019716
                    Case "Kg"
                        ' This factor is written as mantissa times power of ten, 1.01972e-6, so
                        ' 1,000,000 dynes gives about 1.01972 Kg.
                        answer = value * 1.01972 * 0.000001
                    Case "ounce"
                        answer = value * 3.59694 * 0.00001
                    Case "lb"
                        answer = value * 2.24809 * 0.000001
                    Case "kips"
                        answer = value * 2.24809 * 0.000000001
                    Case "dynes"
                        answer = value
                    Case "N"
                        ' 100000 dynes make one N, so 250000 dynes gives 2.5 N.
                        answer = value * 0.00001
                End Select
            Case "N"
                Select Case tom
                    Case "mg"
                        answer = value * 101971.6213
                    Case "g"
                        answer = value * 101.9716213
                    Case "Kg"
                        answer = value * 0.101971621
                    Case "ounce"
                        answer = value * 3.59694309
                    Case "lb"
                        ' This is about 1/4.448221615, so 4.448221615 N gives roughly 1 lb.
                        answer = value * 0.224808943
                    Case "kips"
                        answer = value * 0.000224809
                    Case "dynes"
                        answer = value * 100000
                    Case "N"
                        answer = value
                End Select
        End Select
        ' Returns the matched result, or the initial 0 when no pair matched.
        changemass = answer
    End Function

End Class

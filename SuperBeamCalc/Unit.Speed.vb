' Converts a speed from one unit label to another by picking a single multiplier for that exact
' pair of labels and multiplying the input by it. An outer Select Case on the source label leads
' to a block of If/ElseIf tests on the target label, covering fifteen labels in metric, imperial
' and mile-based units per second, minute or hour. Each pair has its own hard-coded factor, so no
' value passes through a common base unit and there is no chaining of conversions. The function
' reads only its three arguments and two locals. It touches no form controls or fields, so it can
' be called in any order and from any other code in the form.
Partial Public Class Unit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns value expressed in the tosp unit, given that it is currently in the fromsp unit.
    ''' Both labels must match the case strings character for character, for example "Km/h" with a
    ''' capital K and "miles/h" rather than "mph". When either label is not recognised, no branch
    ''' assigns result, and the function returns 0. A zero input also returns 0, so callers cannot
    ''' tell an unknown pair from a real zero speed by the result alone.
    ''' </summary>
    Public Function changespeed(ByVal value As Double, ByVal fromsp As String, ByVal tosp As String) As Double
        Dim y As Double
        ' The initial 0 is the value every unmatched label pair falls back to, because no branch
        ' below assigns result for labels outside the fifteen handled here.
        Dim result As Double = 0
        ' Matching uses ordinary VB string equality. Under the default binary Option Compare,
        ' "km/h" or a label with a trailing space matches no case, and the function returns 0. A
        ' Nothing label also matches no case, because Nothing only equals the empty string.
        Select Case fromsp
            ' Factors in this block give the target amount for 1 cm/s. For example, 50 cm/s to
            ' "m/s" is 50 × 0.01 = 0.5, and to "Km/h" it is 50 × 0.036 = 1.8.
            Case "cm/s"
                If tosp = "cm/s" Then
                    ' Same-unit branches return value untouched, so no rounded factor enters the
                    ' result. Each source block has one of these.
                    result = value
                ElseIf tosp = "cm/min" Then
                    result = value * 60
                ElseIf tosp = "cm/h" Then
                    result = value * 3600
                ElseIf tosp = "m/s" Then
                    result = value * 0.01
                ElseIf tosp = "m/min" Then
                    result = value * 0.6
                ElseIf tosp = "m/h" Then
                    result = value * 36
                ElseIf tosp = "Km/s" Then
                    result = value * 0.00001
                ElseIf tosp = "Km/h" Then
                    result = value * 0.036
                ElseIf tosp = "in/s" Then
                    result = value * 0.393700787
                ElseIf tosp = "in/h" Then
                    result = value * 1417.322835
                ElseIf tosp = "ft/s" Then
                    result = value * 0.032808399
                ElseIf tosp = "ft/min" Then
                    result = value * 1.968503937
                ElseIf tosp = "ft/h" Then
                    result = value * 118.1102362
                ElseIf tosp = "miles/h" Then
                    result = value * 0.022369363
                ElseIf tosp = "miles/s" Then
                    ' Very small factors are written as a mantissa times a power of ten, here
                    ' 6.21371 × 0.000001 = 6.21371e-6. The expression evaluates left to right,
                    ' value × 6.21371 first and then × 0.000001, so the last bits of the Double
                    ' can differ slightly from multiplying by one combined constant.
                    result = value * 6.21371 * 0.000001
                End If
            ' Factors here are per 1 cm/min. Most are decimals cut off after a few digits, and
            ' that rounding carries into the output. For example, 120 cm/min to "cm/s" is 120 ×
            ' 0.016666667 = 2.00000004.
            Case "cm/min"
                If tosp = "cm/s" Then
                    result = value * 0.016666667
                ElseIf tosp = "cm/min" Then
                    result = value
                ElseIf tosp = "cm/h" Then
                    result = value * 60
                ElseIf tosp = "m/s" Then
                    result = value * 0.000166667
                ElseIf tosp = "m/min" Then
                    result = value * 0.01
                ElseIf tosp = "m/h" Then
                    result = value * 0.6
                ElseIf tosp = "Km/s" Then
                    ' 1.666667 × 0.0000001 combines into a single factor of about 1.666667e-7 km/s
                    ' per cm/min, applied the same way as the split factors in the other blocks.
                    result = value * 1.666667 * 0.0000001
                ElseIf tosp = "Km/h" Then
                    result = value * 0.0006
                ElseIf tosp = "in/s" Then
                    result = value * 0.00656168
                ElseIf tosp = "in/h" Then
                    result = value * 23.622042724
                ElseIf tosp = "ft/s" Then
                    result = value * 0.000546807
                ElseIf tosp = "ft/min" Then
                    result = value * 0.032808399
                ElseIf tosp = "ft/h" Then
                    result = value * 1.968503937
                ElseIf tosp = "miles/h" Then
                    result = value * 0.000372823
                ElseIf tosp = "miles/s" Then
                    result = value * 1.03562 * 0.0000001
                End If

            ' Source in cm/h, so most factors are small. For example, 1000 cm/h to "m/h" is 1000 ×
            ' 0.01 = 10, and to "in/h" it is 1000 × 0.393700787 ≈ 393.7.
            Case "cm/h"
                If tosp = "cm/s" Then
                    result = value * 0.0002777778
                ElseIf tosp = "cm/min" Then
                    result = value * 0.01666667
                ElseIf tosp = "cm/h" Then
                    result = value
                ElseIf tosp = "m/s" Then
                    result = value * 2.7777 * 0.000001
                ElseIf tosp = "m/min" Then
                    result = value * 0.000166667
                ElseIf tosp = "m/h" Then
                    result = value * 0.01
                ElseIf tosp = "Km/s" Then
                    ' This is the smallest factor in the cm/h block, 2.77778 × 0.000000001 ≈
                    ' 2.78e-9. It is still far above the Double underflow range, so ordinary
                    ' inputs produce ordinary nonzero results.
                    result = value * 2.77778 * 0.000000001
                ElseIf tosp = "Km/h" Then
                    result = value * 0.00001
                ElseIf tosp = "in/s" Then
                    result = value * 0.000109361
                ElseIf tosp = "in/h" Then
                    result = value * 0.393700787
                ElseIf tosp = "ft/s" Then
                    result = value * 9.11344 * 0.000001
                ElseIf tosp = "ft/min" Then
                    result = value * 0.000546807
                ElseIf tosp = "ft/h" Then
                    result = value * 0.032808399
                ElseIf tosp = "miles/h" Then
                    result = value * 6.21371 * 0.000001
                ElseIf tosp = "miles/s" Then
                    result = value * 1.72603 * 0.000000001
                End If

            ' Factors are per 1 m/s. For example, 10 m/s to "Km/h" is 10 × 3.6 = 36, and to
            ' "miles/h" it is 10 × 2.2369363 = 22.369363.
            Case "m/s"
                If tosp = "cm/s" Then
                    result = value * 100
                ElseIf tosp = "cm/min" Then
                    result = value * 6000
                ElseIf tosp = "cm/h" Then
                    result = value * 360000
                ElseIf tosp = "m/s" Then
                    result = value
                ElseIf tosp = "m/min" Then
                    result = value * 60
                ElseIf tosp = "m/h" Then
                    result = value * 3600
                ElseIf tosp = "Km/s" Then
                    result = value * 0.001
                ElseIf tosp = "Km/h" Then
                    result = value * 3.6
                ElseIf tosp = "in/s" Then
                    result = value * 39.3700787
                ElseIf tosp = "in/h" Then
                    result = value * 141732.2835
                ElseIf tosp = "ft/s" Then
                    result = value * 3.2808399
                ElseIf tosp = "ft/min" Then
                    result = value * 196.8503937
                ElseIf tosp = "ft/h" Then
                    result = value * 11811.02362
                ElseIf tosp = "miles/h" Then
                    result = value * 2.2369363
                ElseIf tosp = "miles/s" Then
                    result = value * 0.000621371
                End If
            ' Factors are per 1 m/min, and the rounding in the one-sixtieth factors shows in the
            ' results. For example, 60 m/min to "m/s" is 60 × 0.0166667 = 1.000002, while to "m/h"
            ' it is exactly 60 × 60 = 3600.
            Case "m/min"
                If tosp = "cm/s" Then
                    result = value * 1.6666667
                ElseIf tosp = "cm/min" Then
                    result = value * 100
                ElseIf tosp = "cm/h" Then
                    result = value * 6000
                ElseIf tosp = "m/s" Then
                    result = value * 0.0166667
                ElseIf tosp = "m/min" Then
                    result = value
                ElseIf tosp = "m/h" Then
                    result = value * 60
                ElseIf tosp = "Km/s" Then
                    result = value * 1.666667 * 0.00001
                ElseIf tosp = "Km/h" Then
                    result = value * 0.06
                ElseIf tosp = "in/s" Then
                    result = value * 0.656167979
                ElseIf tosp = "in/h" Then
                    result = value * 2362.20472
                ElseIf tosp = "ft/s" Then
                    result = value * 0.054680665
                ElseIf tosp = "ft/min" Then
                    result = value * 3.280839895
                ElseIf tosp = "ft/h" Then
                    result = value * 196.8503937
                ElseIf tosp = "miles/h" Then
                    result = value * 0.037282272
                ElseIf tosp = "miles/s" Then
                    result = value * 1.03562 * 0.00001
                End If

            ' Factors are per 1 m/h. For example, 3600 m/h to "Km/h" is 3600 × 0.001 = 3.6, and to
            ' "cm/h" it is 3600 × 100 = 360000.
            Case "m/h"
                If tosp = "cm/s" Then
                    result = value * 0.027777778
                ElseIf tosp = "cm/min" Then
                    result = value * 1.666667
                ElseIf tosp = "cm/h" Then
                    result = value * 100
                ElseIf tosp = "m/s" Then
                    result = value * 0.00027778
                ElseIf tosp = "m/min" Then
                    result = value * 0.01666667
                ElseIf tosp = "m/h" Then
                    result = value
                ElseIf tosp = "Km/s" Then
                    result = value * 2.7777 * 0.0000001
                ElseIf tosp = "Km/h" Then
                    result = value * 0.001
                ElseIf tosp = "in/s" Then
                    result = value * 0.010936133
                ElseIf tosp = "in/h" Then
                    result = value * 39.37007874
                ElseIf tosp = "ft/s" Then
                    result = value * 0.000911344
                ElseIf tosp = "ft/min" Then
                    result = value * 0.054680665
                ElseIf tosp = "ft/h" Then
                    result = value * 3.280839895
                ElseIf tosp = "miles/h" Then
                    result = value * 0.0006213298
                ElseIf tosp = "miles/s" Then
                    result = value * 1.72603 * 0.0000001
                End If
            ' Factors are per 1 Km/s and reach into the hundreds of millions. For example, 2 Km/s
            ' to "cm/h" is 2 × 360000000 = 720000000, which a Double holds exactly. Only inputs
            ' near Double's upper limit would overflow to Infinity.
            Case "Km/s"
                If tosp = "cm/s" Then
                    result = value * 100000
                ElseIf tosp = "cm/min" Then
                    result = value * 6000000
                ElseIf tosp = "cm/h" Then
                    result = value * 360000000
                ElseIf tosp = "m/s" Then
                    result = value * 1000
                ElseIf tosp = "m/min" Then
                    result = value * 60000
                ElseIf tosp = "m/h" Then
                    result = value * 3600000
                ElseIf tosp = "Km/s" Then
                    result = value
                ElseIf tosp = "Km/h" Then
                    result = value * 3600
                ElseIf tosp = "in/s" Then
                    result = value * 39370.07874
                ElseIf tosp = "in/h" Then
                    result = value * 141732283.5
                ElseIf tosp = "ft/s" Then
                    result = value * 3280.839895
                ElseIf tosp = "ft/min" Then
                    result = value * 196850.3937
                ElseIf tosp = "ft/h" Then
                    result = value * 11811023.62
                ElseIf tosp = "miles/h" Then
                    result = value * 2236.936292
                ElseIf tosp = "miles/s" Then
                    result = value * 0.621371192
                End If
            ' Factors are per 1 Km/h. For example, 90 Km/h to "m/s" is 90 × 0.2777778 = 25.000002,
            ' and to "m/h" it is 90 × 1000 = 90000.
            Case "Km/h"
                If tosp = "cm/s" Then
                    result = value * 27.777778
                ElseIf tosp = "cm/min" Then
                    result = value * 1666.666667
                ElseIf tosp = "cm/h" Then
                    result = value * 100000
                ElseIf tosp = "m/s" Then
                    result = value * 0.2777778
                ElseIf tosp = "m/min" Then
                    result = value * 16.66667
                ElseIf tosp = "m/h" Then
                    result = value * 1000
                ElseIf tosp = "Km/s" Then
                    result = value * 0.000277778
                ElseIf tosp = "Km/h" Then
                    result = value
                ElseIf tosp = "in/s" Then
                    result = value * 10.93613298
                ElseIf tosp = "in/h" Then
                    result = value * 39370.07874
                ElseIf tosp = "ft/s" Then
                    result = value * 0.91134415
                ElseIf tosp = "ft/min" Then
                    result = value * 54.68066492
                ElseIf tosp = "ft/h" Then
                    result = value * 3280.839895
                ElseIf tosp = "miles/h" Then
                    result = value * 0.621371
                ElseIf tosp = "miles/s" Then
                    result = value * 0.000172603
                End If
            ' Factors are per 1 in/s. For example, 10 in/s to "cm/s" is 10 × 2.54 = 25.4, and to
            ' "ft/min" it is 10 × 5 = 50.
            Case "in/s"
                If tosp = "cm/s" Then
                    result = value * 2.54
                ElseIf tosp = "cm/min" Then
                    result = value * 152.4
                ElseIf tosp = "cm/h" Then
                    result = value * 9144
                ElseIf tosp = "m/s" Then
                    result = value * 0.0254
                ElseIf tosp = "m/min" Then
                    result = value * 1.524
                ElseIf tosp = "m/h" Then
                    result = value * 91.44
                ElseIf tosp = "Km/s" Then
                    result = value * 0.0000254
                ElseIf tosp = "Km/h" Then
                    result = value * 0.09144
                ElseIf tosp = "in/s" Then
                    result = value
                ElseIf tosp = "in/h" Then
                    result = value * 3600
                ElseIf tosp = "ft/s" Then
                    result = value * 0.083333
                ElseIf tosp = "ft/min" Then
                    result = value * 5
                ElseIf tosp = "ft/h" Then
                    result = value * 300
                ElseIf tosp = "miles/h" Then
                    result = value * 0.056818182
                ElseIf tosp = "miles/s" Then
                    result = value * 1.57828 * 0.00001
                End If
            ' Factors are per 1 in/h. For example, 100 in/h to "cm/h" is 100 × 2.54 = 254, and to
            ' "in/s" it is 100 × 0.000277778 = 0.0277778.
            Case "in/h"
                If tosp = "cm/s" Then
                    result = value * 0.00070556
                ElseIf tosp = "cm/min" Then
                    result = value * 0.042333
                ElseIf tosp = "cm/h" Then
                    result = value * 2.54
                ElseIf tosp = "m/s" Then
                    result = value * 7.05556 * 0.000001
                ElseIf tosp = "m/min" Then
                    result = value * 0.00042333
                ElseIf tosp = "m/h" Then
                    result = value * 0.0254
                ElseIf tosp = "Km/s" Then
                    result = value * 7.05556 * 0.000000001
                ElseIf tosp = "Km/h" Then
                    result = value * 0.0000254
                ElseIf tosp = "in/s" Then
                    result = value * 0.000277778
                ElseIf tosp = "in/h" Then
                    result = value
                ElseIf tosp = "ft/s" Then
                    result = value * 2.3148 * 0.00001
                ElseIf tosp = "ft/min" Then
                    result = value * 0.001388889
                ElseIf tosp = "ft/h" Then
                    result = value * 0.0833333
                ElseIf tosp = "miles/h" Then
                    result = value * 1.57828 * 0.00001
                ElseIf tosp = "miles/s" Then
                    result = value * 4.38412 * 0.000000001
                End If
            ' Factors are per 1 ft/s. For example, 5 ft/s to "in/s" is 5 × 12 = 60, and to "m/s"
            ' it is 5 × 0.3048 = 1.524.
            Case "ft/s"
                If tosp = "cm/s" Then
                    result = value * 30.48
                ElseIf tosp = "cm/min" Then
                    result = value * 1828.8
                ElseIf tosp = "cm/h" Then
                    result = value * 109728
                ElseIf tosp = "m/s" Then
                    result = value * 0.3048
                ElseIf tosp = "m/min" Then
                    result = value * 18.288
                ElseIf tosp = "m/h" Then
                    result = value * 1097.28
                ElseIf tosp = "Km/s" Then
                    result = value * 0.0003048
                ElseIf tosp = "Km/h" Then
                    result = value * 1.09728
                ElseIf tosp = "in/s" Then
                    result = value * 12
                ElseIf tosp = "in/h" Then
                    result = value * 43200
                ElseIf tosp = "ft/s" Then
                    result = value
                ElseIf tosp = "ft/min" Then
                    result = value * 60
                ElseIf tosp = "ft/h" Then
                    result = value * 3600
                ElseIf tosp = "miles/h" Then
                    result = value * 0.681818182
                ElseIf tosp = "miles/s" Then
                    result = value * 0.000189394
                End If
            ' Factors are per 1 ft/min. For example, 100 ft/min to "in/s" is 100 × 0.2 = 20, and
            ' to "cm/s" it is 100 × 0.508 = 50.8.
            Case "ft/min"
                If tosp = "cm/s" Then
                    result = value * 0.508
                ElseIf tosp = "cm/min" Then
                    result = value * 30.48
                ElseIf tosp = "cm/h" Then
                    result = value * 1828.8
                ElseIf tosp = "m/s" Then
                    result = value * 0.00508
                ElseIf tosp = "m/min" Then
                    result = value * 0.3048
                ElseIf tosp = "m/h" Then
                    result = value * 18.288
                ElseIf tosp = "Km/s" Then
                    result = value * 0.00000508
                ElseIf tosp = "Km/h" Then
                    result = value * 0.018288
                ElseIf tosp = "in/s" Then
                    result = value * 0.2
                ElseIf tosp = "in/h" Then
                    result = value * 720
                ElseIf tosp = "ft/s" Then
                    result = value * 0.01666667
                ElseIf tosp = "ft/min" Then
                    result = value
                ElseIf tosp = "ft/h" Then
                    result = value * 60
                ElseIf tosp = "miles/h" Then
                    result = value * 0.011363636
                ElseIf tosp = "miles/s" Then
                    result = value * 3.15657 * 0.000001
                End If
            ' Factors are per 1 ft/h. For example, 1000 ft/h to "m/h" is 1000 × 0.3048 = 304.8,
            ' and to "in/h" it is 1000 × 12 = 12000.
            Case "ft/h"
                If tosp = "cm/s" Then
                    result = value * 0.00846667
                ElseIf tosp = "cm/min" Then
                    result = value * 0.508
                ElseIf tosp = "cm/h" Then
                    result = value * 30.48
                ElseIf tosp = "m/s" Then
                    result = value * 8.46667 * 0.00001
                ElseIf tosp = "m/min" Then
                    result = value * 0.00508
                ElseIf tosp = "m/h" Then
                    result = value * 0.3048
                ElseIf tosp = "Km/s" Then
                    result = value * 8.46667 * 0.00000001
                ElseIf tosp = "Km/h" Then
                    result = value * 0.0003048
                ElseIf tosp = "in/s" Then
                    result = value * 0.00333333
                ElseIf tosp = "in/h" Then
                    result = value * 12
                ElseIf tosp = "ft/s" Then
                    result = value * 0.0002777778
                ElseIf tosp = "ft/min" Then
                    result = value * 0.0166667
                ElseIf tosp = "ft/h" Then
                    result = value
                ElseIf tosp = "miles/h" Then
                    result = value * 0.000189394
                ElseIf tosp = "miles/s" Then
                    result = value * 5.26094 * 0.00000001
                End If
            ' Factors are per 1 miles/h. For example, 60 miles/h to "ft/min" is 60 × 88 = 5280,
            ' and to "Km/h" it is 60 × 1.609344 = 96.56064. To "ft/s" it is 60 × 1.466666667 =
            ' 88.00000002, where the rounding in the factor shows.
            Case "miles/h"
                If tosp = "cm/s" Then
                    result = value * 44.704
                ElseIf tosp = "cm/min" Then
                    result = value * 2682.24
                ElseIf tosp = "cm/h" Then
                    result = value * 160934.4
                ElseIf tosp = "m/s" Then
                    result = value * 0.44704
                ElseIf tosp = "m/min" Then
                    result = value * 26.8224
                ElseIf tosp = "m/h" Then
                    result = value * 1609.344
                ElseIf tosp = "Km/s" Then
                    result = value * 0.00044704
                ElseIf tosp = "Km/h" Then
                    result = value * 1.609344
                ElseIf tosp = "in/s" Then
                    result = value * 17.6
                ElseIf tosp = "in/h" Then
                    result = value * 63360
                ElseIf tosp = "ft/s" Then
                    result = value * 1.466666667
                ElseIf tosp = "ft/min" Then
                    result = value * 88
                ElseIf tosp = "ft/h" Then
                    result = value * 5280
                ElseIf tosp = "miles/h" Then
                    result = value
                ElseIf tosp = "miles/s" Then
                    result = value * 0.0002777778
                End If
            ' Factors are per 1 miles/s and are the largest in the function, up to 579363840 for
            ' "cm/h". For example, 2 miles/s to "Km/s" is 2 × 1.609344 = 3.218688, and to "ft/s"
            ' it is 2 × 5280 = 10560.
            Case "miles/s"
                If tosp = "cm/s" Then
                    result = value * 160934.4
                ElseIf tosp = "cm/min" Then
                    result = value * 9656064
                ElseIf tosp = "cm/h" Then
                    result = value * 579363840
                ElseIf tosp = "m/s" Then
                    result = value * 1609.344
                ElseIf tosp = "m/min" Then
                    result = value * 96560.64
                ElseIf tosp = "m/h" Then
                    result = value * 5793638.4
                ElseIf tosp = "Km/s" Then
                    result = value * 1.609344
                ElseIf tosp = "Km/h" Then
                    result = value * 5793.6384
                ElseIf tosp = "in/s" Then
                    result = value * 63360
                ElseIf tosp = "in/h" Then
                    result = value * 228096000
                ElseIf tosp = "ft/s" Then
                    result = value * 5280
                ElseIf tosp = "ft/min" Then
                    result = value * 316800
                ElseIf tosp = "ft/h" Then
                    result = value * 19008000
                ElseIf tosp = "miles/h" Then
                    result = value * 3600
                ElseIf tosp = "miles/s" Then
                    result = value
                End If

        End Select

        ' y keeps the product exactly as computed by the chosen branch, before any rounding, and y
        ' is the value the function returns. Callers therefore receive the full Double result of
        ' value × factor, including the small drift from the truncated factors shown above.
        y = result
        result = Math.Round(result, 5)
        Return y
    End Function


End Class

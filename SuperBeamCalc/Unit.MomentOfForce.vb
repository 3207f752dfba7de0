' Converts a moment or torque value from one unit label to another, covering metric newton-based
' units and imperial pound, kip and ton units combined with inches or feet. The caller passes the
' value together with a source label and a target label. A nested Select on the two labels chooses
' a single fixed multiplier. The function returns the product and keeps no state between calls.
Partial Public Class Unit
    Inherits System.Windows.Forms.Form
    'UNIT CONVERSIONS
    '###########################################################################
    'FUNCTION DEFINITIONS
    Public Function changemomentforce(ByVal value As Double, ByVal frommf As String, ByVal tomf As String) As Double
        'change from moments and force
        Dim solution As Double = 0.0#
        ' Two-level lookup: the outer Select picks the source unit and the inner Select picks the
        ' target, so each pair resolves to one multiplier applied to value. Labels are compared as
        ' whole strings, so a label spelled differently from those listed matches nothing and
        ' leaves solution at its initial 0.
        Select Case frommf
            Case "N-mm"
                Select Case tomf
                    ' From N-mm every factor is below one; for example, 1000 N-mm to lb-ft gives
                    ' 1000 * 0.000737562 = 0.737562.
                    Case "N-mm" : solution = value
                    Case "N-cm" : solution = value * (0.1)
                    Case "N-m(Joules)" : solution = value * (0.001)
                    ' "N-m" and "N-m(Joules)" share the factor 0.001 here, so from N-mm either
                    ' label gives the same result.
                    Case "N-m" : solution = value * (0.001)
                    Case "KN-m" : solution = value * (0.000001)
                    Case "lb-in" : solution = value * (0.008850746)
                    Case "lb-ft" : solution = value * (0.000737562)
                    Case "kips-in" : solution = value * (0.00000885075)
                    Case "kips-ft" : solution = value * (0.000000737562)
                    Case "tons-in" : solution = value * (0.00000395123)
                    Case "tons-ft" : solution = value * (0.000000329269)
                End Select
            Case "N-cm"
                Select Case tomf
                    ' The N-cm factors are the N-mm ones times 10; for example, the lb-in factor
                    ' is 0.008850746 * 10 ≈ 0.088507458.
                    Case "N-mm" : solution = value * (10)
                    Case "N-cm" : solution = value
                    Case "N-m(Joules)" : solution = value * (0.01)
                    Case "N-m" : solution = value * (0.01)
                    Case "KN-m" : solution = value * (0.00001)
                    Case "lb-in" : solution = value * (0.088507458)
                    Case "lb-ft" : solution = value * (0.00737562)
                    Case "kips-in" : solution = value * (0.0000885075)
                    Case "kips-ft" : solution = value * (0.00000737562)
                    Case "tons-in" : solution = value * (0.0000395123)
                    Case "tons-ft" : solution = value * (0.00000329269)
                End Select
            ' As a source, only "N-m(Joules)" has an outer case, so a value passed in with the
            ' label "N-m" matches nothing and comes back as 0.
            Case "N-m(Joules)"
                Select Case tomf
                    Case "N-mm" : solution = value * (1000)
                    Case "N-cm" : solution = value * (100)
                    Case "N-m(Joules)" : solution = value
                    Case "KN-m" : solution = value * (0.001)
                    ' 8.850745791 is the reciprocal of the lb-in to N-m(Joules) factor
                    ' 0.112984829; their product is about 1.
                    Case "lb-in" : solution = value * (8.850745791)
                    Case "lb-ft" : solution = value * (0.737562149)
                    Case "kips-in" : solution = value * (0.008850746)
                    Case "kips-ft" : solution = value * (0.000737562)
                    Case "tons-in" : solution = value * (0.003951226)
                    Case "tons-ft" : solution = value * (0.000329269)
                End Select
            ' The KN-m factors are the N-m(Joules) ones times 1000; for example, lb-ft is
            ' 0.737562149 * 1000 ≈ 737.5621493.
            Case "KN-m"
                Select Case tomf
                    Case "N-mm" : solution = value * (1000000)
                    Case "N-cm" : solution = value * (100000)
                    Case "N-m(Joules)" : solution = value * (1000)
                    Case "KN-m" : solution = value
                    Case "lb-in" : solution = value * (8850.745791)
                    Case "lb-ft" : solution = value * (737.5621493)
                    Case "kips-in" : solution = value * (8.850745791)
                    Case "kips-ft" : solution = value * (0.737562149)
                    Case "tons-in" : solution = value * (3.9512258)
                    Case "tons-ft" : solution = value * (0.329268817)
                End Select
            ' Imperial-to-imperial factors are plain ratios, 12 inches per foot and 1000 lb per
            ' kip, so lb-in to kips-in is 1/1000. The newton factors are rounded decimals.
            Case "lb-in"
                Select Case tomf
                    Case "N-mm" : solution = value * (112.984829)
                    Case "N-cm" : solution = value * (11.2984823)
                    Case "N-m(Joules)" : solution = value * (0.112984829)
                    Case "KN-m" : solution = value * (0.000112985)
                    Case "lb-in" : solution = value
                    ' 0.08333333 is 1/12 rounded to eight places, so 12 lb-in gives 0.99999996
                    ' lb-ft rather than exactly 1.
                    Case "lb-ft" : solution = value * (0.08333333)
                    Case "kips-in" : solution = value * (0.001)
                    Case "kips-ft" : solution = value * (0.0000833333)
                    Case "tons-in" : solution = value * (0.000446429)
                    Case "tons-ft" : solution = value * (0.0000372024)
                End Select
            Case "lb-ft"
                Select Case tomf
                    Case "N-mm" : solution = value * (1355.817948)
                    Case "N-cm" : solution = value * (135.5817948)
                    Case "N-m(Joules)" : solution = value * (1.355817948)
                    Case "KN-m" : solution = value * (0.001355818)
                    ' Going from feet to inches uses the whole number 12, so this direction
                    ' carries no rounding.
                    Case "lb-in" : solution = value * (12)
                    Case "lb-ft" : solution = value
                    Case "kips-in" : solution = value * (0.012)
                    Case "kips-ft" : solution = value * (0.001)
                    Case "tons-in" : solution = value * (0.005357143)
                    Case "tons-ft" : solution = value * (0.000446429)
                End Select
            Case "kips-in"
                Select Case tomf
                    Case "N-mm" : solution = value * (112984.829)
                    Case "N-cm" : solution = value * (11298.4829)
                    Case "N-m(Joules)" : solution = value * (112.984829)
                    Case "KN-m" : solution = value * (0.112984829)
                    Case "lb-in" : solution = value * (1000)
                    Case "lb-ft" : solution = value * (83.333333)
                    Case "kips-in" : solution = value
                    ' This factor is rounded to six places, so 12 kips-in gives 12 * 0.083333 =
                    ' 0.999996 kips-ft.
                    Case "kips-ft" : solution = value * (0.083333)
                    Case "tons-in" : solution = value * (0.446428571)
                    Case "tons-ft" : solution = value * (0.037202381)
                End Select
            Case "kips-ft"
                Select Case tomf
                    Case "N-mm" : solution = value * (1355817.948)
                    Case "N-cm" : solution = value * (135581.7948)
                    Case "N-m(Joules)" : solution = value * (1355.817948)
                    Case "KN-m" : solution = value * (1.355817948)
                    Case "lb-in" : solution = value * (12000)
                    Case "lb-ft" : solution = value * (1000)
                    Case "kips-in" : solution = value * (12)
                    Case "kips-ft" : solution = value
                    Case "tons-in" : solution = value * (5.357142857)
                    Case "tons-ft" : solution = value * (0.446428571)
                End Select
            ' The ton factors imply 2240 lb per ton: tons-in goes to lb-in at 2240 and to kips-in
            ' at 2.24. The reverse, lb-in to tons-in, uses 0.000446429 ≈ 1/2240.
            Case "tons-in"
                Select Case tomf
                    Case "N-mm" : solution = value * (253086.017)
                    Case "N-cm" : solution = value * (25308.6017)
                    Case "N-m(Joules)" : solution = value * (253.086017)
                    Case "KN-m" : solution = value * (0.253086017)
                    Case "lb-in" : solution = value * (2240)
                    Case "lb-ft" : solution = value * (186.666667)
                    Case "kips-in" : solution = value * (2.24)
                    Case "kips-ft" : solution = value * (0.1866667)
                    Case "tons-in" : solution = value
                    Case "tons-ft" : solution = value * (0.0833333)
                End Select
            Case "tons-ft"
                Select Case tomf
                    ' The tons-ft newton factors are the tons-in ones times 12; for example,
                    ' 253086.017 * 12 = 3037032.204.
                    Case "N-mm" : solution = value * (3037032.204)
                    Case "N-cm" : solution = value * (303703.2204)
                    Case "N-m(Joules)" : solution = value * (3037.032204)
                    Case "KN-m" : solution = value * (3.037032204)
                    Case "lb-in" : solution = value * (26880)
                    Case "lb-ft" : solution = value * (2240)
                    Case "kips-in" : solution = value * (26.88)
                    Case "kips-ft" : solution = value * (2.24)
                    Case "tons-in" : solution = value * (12)
                    Case "tons-ft" : solution = value
                End Select
        End Select
        ' Returns the converted value, or 0 when either label was not recognised, so a failed
        ' lookup cannot be told apart from a zero input by the result alone.
        Return solution
    End Function

    '###########################################################################
End Class

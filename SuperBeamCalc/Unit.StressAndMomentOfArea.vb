Option Strict Off
Partial Public Class Unit
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Converts a stress or pressure by looking up a fixed factor for the from/to unit pair and
    ''' multiplying by it. The labels must match a Case exactly, including spacing and the
    ''' parentheses in "N/sq mm(Mpa)". Any other label, or Nothing, leaves the result at 0.
    ''' </summary>
    Public Function changestress(ByVal value As Double, ByVal froms As String, ByVal tos As String) As Double
        ' Starting at 0 is what gives unknown pairs a zero result, so a caller cannot tell an
        ' unsupported pair from a genuine zero input.
        Dim changedstress As Double = 0
        ' Each outer branch holds factors relative to its from unit, and each inner Select
        ' includes the identity case. Adding a unit needs a new outer branch and a new inner Case
        ' in every existing branch; any pair left out silently returns 0.
        Select Case froms
            ' The metric rows here differ only by powers of ten, while the imperial factors come
            ' from 1 psi = 0.006894757 N/sq mm; the 145.0377377 in the psi case below is its
            ' reciprocal.
            Case "N/sq mm(Mpa)"
                Select Case tos
                    Case "N/sq mm(Mpa)"
                        changedstress = value
                    ' A square centimetre is 100 square millimetres, so the same load per cm²
                    ' reads 100 times larger: 0.3 N/sq mm becomes 30 N/sq cm.
                    Case "N/sq cm"
                        changedstress = value * 100
                    Case "N/sq m(pa)"
                        ' A square millimetre is 10^-6 square metres, so 1 N/sq mm is 1,000,000
                        ' N/sq m; 2.5 MPa becomes 2,500,000.
                        changedstress = value * 1000000
                    Case "psi"
                        ' Factors are rounded to about ten significant figures, so converting
                        ' there and back need not reproduce the input exactly.
                        changedstress = value * 145.0377377
                    ' psf is psi times 144, so this factor is 145.0377377 × 144 ≈ 20885.43, and 1
                    ' MPa is about 20885 psf.
                    Case "psf"
                        changedstress = value * 20885.43423
                    ' ksi is 1000 psi, so this is the psi factor divided by 1000: 10 N/sq mm gives
                    ' about 1.45 ksi.
                    Case "ksi"
                        changedstress = value * 0.145037738
                    Case "ksf"
                        changedstress = value * 20.88543423
                    ' With a 2240 lb ton, 1 ton/sq in is 15.44425634 N/sq mm, and this factor is
                    ' its reciprocal, about 0.0647.
                    Case "ton/sq in"
                        changedstress = value * 0.06474899
                    Case "ton/sq ft"
                        changedstress = value * 9.323854568
                    ' 1 millibar is 100 N/sq m, so 1 N/sq mm (10^6 N/sq m) is 10,000 millibar.
                    Case "millibar"
                        changedstress = value * 10000
                    Case "bar"
                        ' 1 bar is 0.1 N/sq mm, so 3 N/sq mm gives 30 bar.
                        changedstress = value * 10
                End Select
            ' The N/sq cm branch is the megapascal branch divided by 100, so each imperial factor
            ' is its counterpart above shifted two decimal places; for example, 145.0377377
            ' becomes 1.450377377 psi.
            Case "N/sq cm"
                Select Case tos
                    Case "N/sq mm(Mpa)"
                        changedstress = value * 0.01
                    Case "N/sq cm"
                        changedstress = value
                    ' 1 square centimetre is 10^-4 square metres, so 7 N/sq cm is 70,000 N/sq m.
                    Case "N/sq m(pa)"
                        changedstress = value * 10000
                    Case "psi"
                        changedstress = value * 1.450377377
                    Case "psf"
                        changedstress = value * 208.8543423
                    Case "ksi"
                        changedstress = value * 0.00145037738
                    Case "ksf"
                        changedstress = value * 0.2088543423
                    Case "ton/sq in"
                        changedstress = value * 0.0006474899
                    Case "ton/sq ft"
                        changedstress = value * 0.09323854568
                    Case "millibar"
                        changedstress = value * 100
                    ' 1 bar is 10 N/sq cm, which gives the factor 0.1: 25 N/sq cm is 2.5 bar.
                    Case "bar"
                        changedstress = value * 0.1
                End Select
            ' Pascals are the smallest unit in the table, so every factor in this branch apart
            ' from the identity is below 1, and values shrink rather than grow.
            Case "N/sq m(pa)"
                Select Case tos
                    Case "N/sq mm(Mpa)"
                        ' One megapascal is 10^6 pascals, so 250,000 N/sq m is 0.25 N/sq mm.
                        changedstress = value * 0.000001
                    Case "N/sq cm"
                        changedstress = value * 0.0001
                    Case "N/sq m(pa)"
                        changedstress = value
                    Case "psi"
                        changedstress = value * 0.0001450377377
                    Case "psf"
                        changedstress = value * 0.02088543423
                    Case "ksi"
                        changedstress = value * 0.000000145037738
                    Case "ksf"
                        changedstress = value * 0.00002088543423
                    Case "ton/sq in"
                        changedstress = value * 0.00000006474899
                    Case "ton/sq ft"
                        changedstress = value * 0.000009323854568
                    Case "millibar"
                        ' 100 pascals make one millibar, so 500 N/sq m gives 5 millibar.
                        changedstress = value * 0.01
                    Case "bar"
                        changedstress = value * 0.00001
                End Select
            ' The psi branch rests on 6894.757293 N/sq m per psi; its N/sq mm and N/sq cm entries
            ' are that value scaled by 10^-6 and 10^-4.
            Case "psi"
                Select Case tos
                    Case "N/sq mm(Mpa)"
                        changedstress = value * 0.006894757
                    Case "N/sq cm"
                        changedstress = value * 0.6894757
                    Case "N/sq m(pa)"
                        changedstress = value * 6894.757293
                    Case "psi"
                        changedstress = value
                    Case "psf"
                        ' One square foot is 144 square inches, so 2 psi gives 288 psf.
                        changedstress = value * 144
                    Case "ksi"
                        ' A kip is 1000 lb, so 2500 psi gives 2.5 ksi.
                        changedstress = value * 0.001
                    Case "ksf"
                        ' psi to ksf multiplies by 144 and divides by 1000, which gives 0.144; 50
                        ' psi is 7.2 ksf.
                        changedstress = value * 0.144
                    Case "ton/sq in"
                        ' This is 1/2240 rounded, so 2240 psi returns about 1.000001 ton/sq in
                        ' rather than exactly 1.
                        changedstress = value * 0.000446429
                    Case "ton/sq ft"
                        changedstress = value * 0.064285714
                    Case "millibar"
                        ' 1 psi is 6894.757293 pascals and 1 millibar is 100 pascals, which gives
                        ' the factor 68.94757293.
                        changedstress = value * 68.94757293
                    Case "bar"
                        changedstress = value * 0.068947573
                End Select
            ' The psf branch is the psi branch divided by 144, so 288 psf returns 2 psi to within
            ' the rounding of 0.006944444.
            Case "psf"
                Select Case tos
                    Case "N/sq mm(Mpa)"
                        changedstress = value * 0.0000478803
                    Case "N/sq cm"
                        changedstress = value * 0.004788026
                    Case "N/sq m(pa)"
                        changedstress = value * 47.88025898
                    Case "psi"
                        changedstress = value * 0.006944444
                    Case "psf"
                        changedstress = value
                    Case "ksi"
                        changedstress = value * 0.00000694444
                    Case "ksf"
                        changedstress = value * 0.001
                    ' 2240 × 144 = 322560 psf make one ton/sq in; this factor is the reciprocal,
                    ' rounded to five significant figures.
                    Case "ton/sq in"
                        changedstress = value * 0.0000031002
                    ' 2240 psf make one ton/sq ft, so 1120 psf is about 0.5 ton/sq ft.
                    Case "ton/sq ft"
                        changedstress = value * 0.000446429
                    Case "millibar"
                        changedstress = value * 0.47880259
                    Case "bar"
                        changedstress = value * 0.000478803
                End Select
            ' The ksi branch is the psi branch multiplied by 1000 throughout, so 3 ksi is 3000 psi
            ' and about 20.68 N/sq mm.
            Case "ksi"
                Select Case tos
                    Case "N/sq mm(Mpa)"
                        changedstress = value * 6.894757293
                    Case "N/sq cm"
                        changedstress = value * 689.4757293
                    Case "N/sq m(pa)"
                        changedstress = value * 6894757.293
                    Case "psi"
                        changedstress = value * 1000
                    Case "psf"
                        changedstress = value * 144000
                    Case "ksi"
                        changedstress = value
                    Case "ksf"
                        ' 1 ksi spread over the 144 square inches of a square foot gives 144 ksf.
                        changedstress = value * 144
                    Case "ton/sq in"
                        changedstress = value * 0.446429
                    Case "ton/sq ft"
                        changedstress = value * 64.2857
                    Case "millibar"
                        changedstress = value * 68947.57
                    Case "bar"
                        changedstress = value * 68.947573
                End Select
            ' The ksf branch is the psf branch multiplied by 1000; for example, 47.88025898 N/sq m
            ' per psf becomes 47880.25898 per ksf.
            Case "ksf"
                Select Case tos
                    Case "N/sq mm(Mpa)"
                        changedstress = value * 0.047880259
                    Case "N/sq cm"
                        changedstress = value * 4.788025898
                    Case "N/sq m(pa)"
                        changedstress = value * 47880.25898
                    Case "psi"
                        ' 1 ksf is 1000 psf, and 1000 / 144 gives 6.9444444 psi.
                        changedstress = value * 6.9444444
                    Case "psf"
                        changedstress = value * 1000
                    Case "ksi"
                        changedstress = value * 0.006944444
                    Case "ksf"
                        changedstress = value
                    Case "ton/sq in"
                        changedstress = value * 0.003100198
                    Case "ton/sq ft"
                        ' With the same 2240 lb ton, 1 ksf is 1000 / 2240 ≈ 0.446428571 ton/sq ft.
                        changedstress = value * 0.446428571
                    Case "millibar"
                        changedstress = value * 478.8025898
                    Case "bar"
                        changedstress = value * 0.47880259
                End Select
            ' This branch rests on 2240 psi per ton/sq in; 2240 × 6894.757293 N/sq m per psi gives
            ' the 15444256.34 pascal entry.
            Case "ton/sq in"
                Select Case tos
                    Case "N/sq mm(Mpa)"
                        changedstress = value * 15.44425634
                    Case "N/sq cm"
                        changedstress = value * 1544.425634
                    Case "N/sq m(pa)"
                        changedstress = value * 15444256.34
                    Case "psi"
                        ' The ton here is 2240 lb, so 1 ton/sq in gives 2240 psi.
                        changedstress = value * 2240
                    Case "psf"
                        ' 2240 psi times 144 square inches gives 322560 psf, and dividing by 1000
                        ' gives the 322.56 ksf entry.
                        changedstress = value * 322560
                    Case "ksi"
                        changedstress = value * 2.24
                    Case "ksf"
                        changedstress = value * 322.56
                    Case "ton/sq in"
                        changedstress = value
                    Case "ton/sq ft"
                        ' Square-foot units scale by 144 against square-inch units of the same
                        ' force.
                        changedstress = value * 144
                    Case "millibar"
                        changedstress = value * 154442.5634
                    Case "bar"
                        changedstress = value * 154.4425634
                End Select
            ' This branch is the ton/sq in branch divided by 144, so 144 ton/sq ft comes back as
            ' about 1 ton/sq in.
            Case "ton/sq ft"
                Select Case tos
                    Case "N/sq mm(Mpa)"
                        changedstress = value * 0.10725178
                    Case "N/sq cm"
                        changedstress = value * 10.72517801
                    Case "N/sq m(pa)"
                        changedstress = value * 107251.7801
                    Case "psi"
                        ' 2240 lb over 144 square inches is 15.5555 psi, so 9 ton/sq ft gives
                        ' about 140 psi.
                        changedstress = value * 15.55555556
                    Case "psf"
                        changedstress = value * 2240
                    Case "ksi"
                        changedstress = value * 0.015555556
                    Case "ksf"
                        changedstress = value * 2.24
                    Case "ton/sq in"
                        changedstress = value * 0.00694444
                    Case "ton/sq ft"
                        changedstress = value
                    Case "millibar"
                        changedstress = value * 1072.517801
                    Case "bar"
                        changedstress = value * 1.072517801
                End Select
            ' A millibar is 100 pascals, so this branch is the N/sq m branch times 100; for
            ' example, its psi factor 0.014503774 is 100 × 0.0001450377377, rounded.
            Case "millibar"
                Select Case tos
                    Case "N/sq mm(Mpa)"
                        ' 10,000 millibar make one megapascal, so 2500 millibar is 0.25 N/sq mm.
                        changedstress = value * 0.0001
                    Case "N/sq cm"
                        changedstress = value * 0.01
                    Case "N/sq m(pa)"
                        changedstress = value * 100
                    Case "psi"
                        changedstress = value * 0.014503774
                    Case "psf"
                        changedstress = value * 2.088543423
                    Case "ksi"
                        changedstress = value * 0.0000145038
                    Case "ksf"
                        changedstress = value * 0.002088543
                    Case "ton/sq in"
                        changedstress = value * 0.0000064749
                    Case "ton/sq ft"
                        changedstress = value * 0.000932385
                    Case "millibar"
                        changedstress = value
                    Case "bar"
                        ' 1000 millibar make 1 bar, so 2500 millibar gives 2.5 bar.
                        changedstress = value * 0.001
                End Select
            ' A bar is 100,000 pascals, so this branch is the millibar branch scaled by 1000; 2
            ' bar gives about 29.0 psi.
            Case "bar"
                Select Case tos
                    Case "N/sq mm(Mpa)"
                        changedstress = value * 0.1
                    Case "N/sq cm"
                        changedstress = value * 10
                    Case "N/sq m(pa)"
                        changedstress = value * 100000
                    Case "psi"
                        changedstress = value * 14.50377377
                    Case "psf"
                        changedstress = value * 2088.543423
                    Case "ksi"
                        changedstress = value * 0.014503774
                    Case "ksf"
                        changedstress = value * 2.088543423
                    Case "ton/sq in"
                        changedstress = value * 0.006474899
                    Case "ton/sq ft"
                        changedstress = value * 0.932385457
                    Case "millibar"
                        ' Bar to millibar multiplies by 1000, the inverse of the 0.001 factor in
                        ' the millibar branch.
                        changedstress = value * 1000
                    Case "bar"
                        changedstress = value
                End Select
        End Select
        ' Assigning the function name and then returning it yield the same value. Negative, NaN or
        ' infinite input is not rejected and just scales through.
        changestress = changedstress
        ' Inside the function, the name without an argument list refers to its own return
        ' variable, not to a recursive call, so this hands back changedstress.
        Return changestress
    End Function
    ''' <summary>
    ''' Converts a second moment of area, which is a length to the fourth power, so every length
    ''' ratio enters raised to the fourth power. The same lookup rule applies: labels must match
    ''' exactly, and unmatched pairs return 0.
    ''' </summary>
    Public Function changemomentarea(ByVal value As Double, ByVal fromma As String, ByVal toma As String) As Double
        ' Starting at 0 makes an unknown pair indistinguishable from a zero input.
        Dim changedma As Double = 0
        ' Each factor below is a length ratio raised to the fourth power; for example, 1 in = 25.4
        ' mm gives 25.4^4 ≈ 416231.4256 mm^4 per in^4.
        Select Case fromma
            Case "mm^4"
                Select Case toma
                    Case "mm^4"
                        changedma = value
                    Case "cm^4"
                        ' 1 cm is 10 mm, so 1 cm^4 is 10^4 mm^4; 50,000 mm^4 becomes 5 cm^4.
                        changedma = value * 0.0001
                    Case "m^4"
                        ' The ^ operator always returns Double, so these powers of ten are
                        ' evaluated as floating point; mm^4 to m^4 is (10^-3)^4 = 10^-12.
                        changedma = value * 1 * (10 ^ -12)
                    ' 1 mm is 10^-6 km, and (10^-6)^4 = 10^-24, so 10^24 mm^4 gives 1 Km^4.
                    Case "Km^4"
                        changedma = value * (10 ^ -24)
                    ' This is 1/416231.4256, the reciprocal of the in^4 to mm^4 factor, rounded to
                    ' five significant figures.
                    Case "in^4"
                        changedma = value * 0.0000024025
                    Case "ft^4"
                        changedma = value * 1.15862 * (10 ^ -10)
                    Case "yard^4"
                        changedma = value * 1.43039 * (10 ^ -12)
                    Case "mile^4"
                        ' 1 mile is 1,609,344 mm, so a mile^4 is about 6.708 × 10^24 mm^4, and
                        ' this factor is its reciprocal.
                        changedma = value * 1.49075 * (10 ^ -25)
                End Select
            Case "cm^4"
                Select Case toma
                    Case "mm^4"
                        changedma = value * 10000
                    Case "cm^4"
                        changedma = value
                    Case "m^4"
                        ' 1 cm is 10^-2 m, and (10^-2)^4 = 10^-8.
                        changedma = value * (10 ^ -8)
                    Case "Km^4"
                        ' Multiplying by 1 leaves the factor unchanged; 10^-20 is (10^-5)^4,
                        ' because 1 cm is 10^-5 km.
                        changedma = value * 1 * (10 ^ -20)
                    Case "in^4"
                        ' The cm^4 branch is the mm^4 branch multiplied by 10^4, so 0.0000024025
                        ' becomes 0.024025096 in^4 per cm^4.
                        changedma = value * 0.024025096
                    Case "ft^4"
                        changedma = value * 0.000001158632
                    Case "yard^4"
                        changedma = value * 1.430393 * (10 ^ -8)
                    Case "mile^4"
                        changedma = value * 1.49075 * (10 ^ -21)
                End Select
            ' 1 m^4 is about 2402509.61 in^4, and the ft^4 entry is that divided by 20736, about
            ' 115.86.
            Case "m^4"
                Select Case toma
                    Case "mm^4"
                        changedma = value * 1 * (10 ^ 12)
                    Case "cm^4"
                        changedma = value * (10 ^ 8)
                    Case "m^4"
                        changedma = value
                    Case "Km^4"
                        ' A kilometre is 10^3 m, so the fourth power gives 10^12.
                        changedma = value * 1 * (10 ^ -12)
                    Case "in^4"
                        changedma = value * 2402509.61
                    Case "ft^4"
                        changedma = value * 115.8617675
                    Case "yard^4"
                        ' A yard is 0.9144 m, and 1 / 0.9144^4 ≈ 1.430392 yard^4 per m^4.
                        changedma = value * 1.430392191
                    Case "mile^4"
                        changedma = value * 1.49075 * (10 ^ -13)
                End Select
            ' From Km^4 the metric factors climb to 10^24, so even small inputs give very large
            ' numbers; 2 Km^4 is 2 × 10^12 m^4.
            Case "Km^4"
                Select Case toma
                    Case "mm^4"
                        ' Multiplying a large value by 10^24 can exceed the Double range, in which
                        ' case the result becomes Infinity rather than raising an error.
                        changedma = value * 1 * (10 ^ 24)
                    Case "cm^4"
                        changedma = value * 1 * (10 ^ 20)
                    Case "m^4"
                        changedma = value * 1 * (10 ^ 12)
                    Case "Km^4"
                        changedma = value
                    Case "in^4"
                        changedma = value * 2.40251 * (10 ^ 18)
                    Case "ft^4"
                        changedma = value * 1.15862 * (10 ^ 14)
                    Case "yard^4"
                        changedma = value * 1.43039 * (10 ^ 12)
                    ' 1 mile is 1.609344 km, and 1 / 1.609344^4 ≈ 0.149074877 mile^4 per Km^4.
                    Case "mile^4"
                        changedma = value * 0.149074877
                End Select
            ' The in^4 branch rests on 416231.4256 mm^4 per in^4; the imperial entries are
            ' reciprocals of 12^4, 36^4 and 63360^4.
            Case "in^4"
                Select Case toma
                    Case "mm^4"
                        changedma = value * 416231.4256
                    Case "cm^4"
                        ' Dividing the mm^4 factor by 10^4 gives 41.62314256 cm^4 per in^4, so a
                        ' 100 in^4 section is about 4162.3 cm^4.
                        changedma = value * 41.62314256
                    Case "m^4"
                        changedma = value * 4.16231 * (10 ^ -7)
                    Case "Km^4"
                        changedma = value * 4.16231 * (10 ^ -19)
                    Case "in^4"
                        changedma = value
                    Case "ft^4"
                        changedma = value * 0.0000482253
                    Case "yard^4"
                        changedma = value * 5.95374 * (10 ^ -7)
                    Case "mile^4"
                        changedma = value * 6.20496 * (10 ^ -20)
                End Select
            ' 1 ft is 304.8 mm, and 304.8^4 ≈ 8630974841 mm^4; the literal with ".0" is a Double,
            ' so the product stays in floating point.
            Case "ft^4"
                Select Case toma
                    Case "mm^4"
                        changedma = value * 8630974841.0
                    Case "cm^4"
                        changedma = value * 863097.4841
                    Case "m^4"
                        changedma = value * 0.008630975
                    Case "Km^4"
                        changedma = value * 8.63097 * (10 ^ -15)
                    Case "in^4"
                        ' There are 12 inches to the foot, so 12^4 = 20736 in^4 per ft^4.
                        changedma = value * 20736
                    Case "ft^4"
                        changedma = value
                    Case "yard^4"
                        ' This is 1/81, the reverse of the yard^4 to ft^4 factor.
                        changedma = value * 0.012345679
                    Case "mile^4"
                        changedma = value * 1.28666 * (10 ^ -15)
                End Select
            ' A yard is 914.4 mm, so the metric entries are 914.4^4 ≈ 6.99109 × 10^11 mm^4 scaled
            ' by powers of ten.
            Case "yard^4"
                Select Case toma
                    Case "mm^4"
                        changedma = value * 6.99109 * (10 ^ 11)
                    Case "cm^4"
                        changedma = value * 69910896.21
                    Case "m^4"
                        changedma = value * 0.699108962
                    Case "Km^4"
                        changedma = value * 6.99109 * (10 ^ -13)
                    Case "in^4"
                        ' There are 36 inches to the yard, and 36^4 = 1,679,616.
                        changedma = value * 1679616
                    Case "ft^4"
                        ' There are 3 feet to the yard, and 3^4 = 81.
                        changedma = value * 81
                    Case "yard^4"
                        changedma = value
                    Case "mile^4"
                        changedma = value * 1.0422 * (10 ^ -13)
                End Select
            ' A mile is 5280 ft and 1760 yards; 5280^4 ≈ 7.77205 × 10^14 and 1760^4 ≈ 9.59513 ×
            ' 10^12 give the ft^4 and yard^4 entries.
            Case "mile^4"
                Select Case toma
                    Case "mm^4"
                        changedma = value * 6.70804 * (10 ^ 24)
                    Case "cm^4"
                        changedma = value * 6.70804 * (10 ^ 20)
                    Case "m^4"
                        changedma = value * 6.70804 * (10 ^ 12)
                    Case "Km^4"
                        changedma = value * 6.708038412
                    Case "in^4"
                        ' 63360 inches to the mile gives 63360^4 ≈ 1.61161 × 10^19 in^4 per
                        ' mile^4, the reciprocal of the in^4 to mile^4 factor.
                        changedma = value * 1.61161 * (10 ^ 19)
                    Case "ft^4"
                        changedma = value * 7.77205 * (10 ^ 14)
                    Case "yard^4"
                        changedma = value * 9.59513 * (10 ^ 12)
                    Case "mile^4"
                        changedma = value
                End Select
        End Select
        ' The result is 0 for any pair not listed above; no exception is raised.
        changemomentarea = changedma
        ' As in changestress, the bare function name is the return variable, so this returns
        ' changedma without calling the function again.
        Return changemomentarea
    End Function
End Class

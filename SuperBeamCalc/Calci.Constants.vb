' Holds, inside the calculator class nested in the form, a fixed table of math, physics, atomic,
' thermal, particle, Earth and measurement constants, each kept as a Double paired with a
' display-name string. TransAlpha takes text typed by a caller, such as a display name or a short
' alias, and finds the matching constant. It returns either that constant's display name or its
' value converted to a string, as the second argument asks. Every constant has its own Case in
' TransAlpha. The symbols E, m, v, l and t get a quantity name but no value. Everything here is
' Private Const, so there is no shared mutable state and no required call order.
#Region "Option Statements"

Option Strict On
Option Explicit On

#End Region

Partial Public Class Calci
    Inherits System.Windows.Forms.Form

#Region "Calculator Class"
    Partial Public Class clsCalculator

#Region "Create necessary variables"

#Region "Constants"

#Region "General Math Constants"

        'Obviously I will need to use doubles. This is because singles have too few decimals. I can always convert them to singles for information.
        'I will use all double CONSTANTS since they are shared and will cause no conversion losses.
        '===================================================================
        '===================================================================
        '=========================Math Constants============================
        '===================================================================
        '===================================================================

#Region "Pi (3.1415926535897930)"
        ''' <summary>
        ''' Each display-name string like this one has two jobs: TransAlpha accepts it as an input
        ''' label and returns it as the name result. Editing the text therefore changes both what
        ''' callers must pass and what they get back.
        ''' </summary>
        Private Const sPi As String = "Pi"
        ''' <summary>
        ''' Math.PI is itself a constant, so it can initialise a Const; the same holds for Math.E
        ''' below.
        ''' </summary>
        Private Const Pi As Double = Math.PI
#End Region

#Region "Natural Logarithm (2.7182818284590450)"
        Private Const sNlog As String = "Natural Logarithm"
        Private Const NLog As Double = Math.E
#End Region

#Region "Euler's Constant (0.5772156649015329)"
        Private Const sEulC As String = "Euler's Constant"
        ''' <summary>
        ''' TransAlpha hands this out through CStr, so the digits the user sees come from Double
        ''' formatting rather than from the literal as typed.
        ''' </summary>
        Private Const EulC As Double = 0.577215664901532
#End Region

#Region "Golden Ratio (1.618033988749894)"
        Private Const sGolR As String = "Golden Ratio"
        Private Const GolR As Double = 1.618033988749894
#End Region
        'Note:
        'These are some random random constants that may be used sometimes.

#End Region
        'Note:
        'These are important constants that are not likely to change much.

#Region "Physics Constants"
        '===================================================================
        '===================================================================
        '=========================Physics Constants========================= 
        '===================================================================
        '===================================================================

#Region "Fine Stucture Constant (0.00729735308)"
        Private Const sFS As String = "Fine Stucture Constant"
        Private Const FS As Double = 0.00729735308
#End Region

#Region "Electron g-factor (-2.002319304386)"
        Private Const sEGF As String = "Electron gfactor"
        Private Const EGF As Double = -2.002319304386
#End Region

#Region "Speed of Light (299792458(m/s))"
        Private Const sSOL As String = "Speed of light in a vacuum"
        ''' <summary>
        ''' Held as a Double so it goes through the same CStr path as the others; CStr(299792458.0)
        ''' yields "299792458" with no decimal part.
        ''' </summary>
        Private Const SOL As Double = 299792458.0
#End Region
        'Note:
        'NO, you can't calculate the speed of light by changing the value of the constant. You can't calculate ANY constant. That would require you to know ANOTHER constant's value.

#Region "Vacuum Impedance (376.730313461(ohm))"
        Private Const sVacI As String = "Vacuum Impedance"
        ''' <summary>
        ''' This agrees with VacPb * SOL (1.25663706E-6 * 299792458 ≈ 376.7303), so the three values
        ''' stay consistent only if they are edited together.
        ''' </summary>
        Private Const VacI As Double = 376.730313461
#End Region

#Region "Vacuum Permittivity (8.85418817 * 10 ^ -12)"
        Private Const sVacPt As String = "Vacuum Permivity"
        ''' <summary>
        ''' Written as a plain decimal literal; the value equals 8.85418817E-12, and CStr renders it
        ''' in that E notation because of its small magnitude.
        ''' </summary>
        Private Const VacPt As Double = 0.00000000000885418817
#End Region

#Region "Vacuum Permeability (1.25663706 * 10 ^ -6)"
        Private Const sVacPb As String = "Vacuum Permeability"
        Private Const VacPb As Double = 0.00000125663706
#End Region

#Region "Conductance Quantum (0.000077480917)"
        Private Const sConQ As String = "Conductance Quantum"
        Private Const ConQ As Double = 0.000077480917
#End Region

#Region "Gravitational Constant (6.6742 * 10 ^ -11)"
        Private Const sGC As String = "Gravitational Constant"
        Private Const GC As Double = 0.000000000066742
#End Region
#End Region

#Region "Planck Constant (6.6260693 * 10 ^ -34)"
        Private Const sPlC As String = "Planck Constant"
        Private Const PlC As Double = 6.6260693E-34
#End Region

#End Region

#Region "Planck-Units Constants"
        '===================================================================
        '===================================================================
        '=========================Planck Units Constants====================
        '===================================================================
        '===================================================================

#Region "Planck Length (1.61624 * 10 ^ -35)"
        Private Const sPlL As String = "Planck Length"
        Private Const PlL As Double = 1.61624E-35
#End Region

#Region "Planck Mass (2.17645 * 10 ^ -8)"
        Private Const sPlM As String = "Planck Mass"
        Private Const PlM As Double = 0.0000000217645
#End Region

#Region "Planck's Temperature (1.41679 * 10 ^ 32)"
        Private Const sPlK As String = "Planck Temperature"
        Private Const PlK As Double = 1.41679E+32
#End Region

#Region "Planck Time (5.39121 * 10 ^ -44)"
        Private Const sPlT As String = "Planck Time"
        Private Const PlT As Double = 5.39121E-44
#End Region

#End Region

#Region "Atomic Scale Constants"
        '===================================================================
        '===================================================================
        '=========================Atomic Scale Constants====================
        '===================================================================
        '===================================================================

#Region "Rydberg Constant(Rydberg Unit Of Energy? Maybe) (10973731.534(m^-1))"
        Private Const sRydC As String = "Rydberg Constant"
        ''' <summary>
        ''' This one is in inverse metres, per the region title. No unit handling exists anywhere in
        ''' this code, so callers get the bare number and must know the unit themselves.
        ''' </summary>
        Private Const RydC As Double = 10973731.534

#End Region

#Region "Bohr Radius (5.29177249 * 10 ^ -11)"
        Private Const sBohR As String = "Bohr Radius"
        Private Const BohR As Double = 5.29177249E-11
#End Region

#Region "Hartree Energy (4.3597482 * 10 ^ -18)"
        Private Const sHarE As String = "Hartree Energy"
        Private Const HarE As Double = 4.3597482E-18
#End Region

#Region "Bohr Magneton (9.2740154 * 10 ^ -24)"
        Private Const sBohM As String = "Bohr Magneton"
        Private Const BohM As Double = 9.2740154E-24
#End Region

#Region "Nuclear Magneton(5.0507866 * 10 ^ -27 kg*m^2*s^-1*T^-1)"
        Private Const sNucM As String = "Nuclear Magneton"
        Private Const NucM As Double = 5.0507866E-27
#End Region

#End Region

#Region "Thermal Constants"
        '===================================================================
        '===================================================================
        '=========================Thermal Constants=========================
        '===================================================================
        '===================================================================

#Region "Boltzmann Constant (1.380658 * 10 ^-23 J * K^-1)"
        Private Const sBolC As String = "Boltzmann Constant"
        Private Const BolC As Double = 1.380658E-23
#End Region

#Region "Stefan-Boltzmann Constant (5.67051 * 10 ^ -8 W*m^-2*K^-4 )"
        Private Const sSteB As String = "Stefan Boltzmann Constant"
        Private Const SteB As Double = 0.0000000567051
#End Region

#End Region

#Region "Electromagnetism Constants"
        '===================================================================
        '===================================================================
        '=========================Electromagnetism Constants================
        '===================================================================
        '===================================================================

#Region "Magnetic Flux Quantum (2.06783461 * 10 ^ -15)"
        Private Const sMaFQ As String = "Magnetic Flux Quantum"
        Private Const MaFQ As Double = 2.06783461E-15
#End Region

#Region "Electron Radius (2.81794092 * 10 ^ -15)"
        Private Const sElRa As String = "Electron Radius"
        Private Const ElRa As Double = 2.81794092E-15
#End Region

#End Region

#Region "Particle Masses"
        '===================================================================
        '===================================================================
        '=========================Particle Masses===========================
        '===================================================================
        '===================================================================

#Region "Proton Mass (PrM) (1.6726231 * 10 ^ -27)"
        Private Const sPrM As String = "Protron Mass"
        Private Const PrM As Double = 1.6726231E-27
#End Region

#Region "Neutron Mass (NeM) (1.6749286 * 10 ^ -27)"
        Private Const sNeM As String = "Neutron Mass"
        Private Const NeM As Double = 1.6749286E-27
#End Region

#End Region

#Region "Counted Universal Constants"
        '===================================================================
        '===================================================================
        '========================= Counted Universal Constants==============
        '===================================================================
        '===================================================================

        'NOTE:
        'These are not really constants at all. These are your counted variables.
        'These change depending on the size of the universe. The size of the Universe
        'changes all of these constants. They are based upon our current parameters.

#Region "Circle One (Earth)"

#Region "Mass of Earth (5.9737 * 10 ^ 24)"
        Private Const scb1Mass As String = "Earth's Mass"
        ''' <summary>
        ''' The Earth values below are bare SI magnitudes (kilograms, metres, metres per second,
        ''' kilograms per cubic metre) as the region titles list. No unit travels with them through
        ''' TransAlpha.
        ''' </summary>
        Private Const cb1Mass As Double = 5.9737E+24
#End Region

#Region "Equatorial Radius (6.378135 * 10 ^ 6)"
        Private Const scb1RadE As String = "Earth's Equatorial Radius"
        Private Const cb1RadE As Double = 6378135
#End Region

#Region "Polar Radius (6.35675 * 10 ^ 6)"
        Private Const scb1RadP As String = "Earth's Polar Radius"
        Private Const cb1RadP As Double = 6356750
#End Region

#Region "Quadratic Mean Radius (6.372795 * 10 ^ 6)"
        Private Const scb1RadM As String = "Earth's Quadratic Mean Radius"
        ''' <summary>
        ''' This quadratic mean radius, rather than the equatorial or polar one, is what the generic
        ''' "earths radius" alias returns.
        ''' </summary>
        Private Const cb1RadM As Double = 6372795
#End Region

#Region "Density of Atmosphere at MSL/0 (1.22145 * 10 ^ 0)"
        Private Const scb1AtmD As String = "Earth's Atmosphere's Density"
        Private Const cb1AtmD As Double = 1.22145
#End Region

#Region "Viscosity of Atmosphere at 20C (1.8 * 10 ^ -5)"
        Private Const scb1AtmV As String = "Earth's Atmosphere's Viscocity (20C)"
        Private Const cb1AtmV As Double = 0.000018
#End Region

#Region "Orbital Speed (2.98111 * 10 ^4)"
        Private Const scb1OsS As String = "Earth's Speed around the Sun"
        Private Const cb1OsS As Double = 29811.1
#End Region

#Region "Average Orbital Distance (1.496 * 10 ^ 11)"
        Private Const scb1OdS As String = "Earth's Avg Distance from the Sun"
        Private Const cb1OdS As Double = 149600000000
#End Region

#Region "Surface Gravity"
        Private Const scb1GA As String = "Earth's Gravitational Acceleration"
        ''' <summary>
        ''' This matches GC * cb1Mass / cb1RadM ^ 2: 6.6742E-11 * 5.9737E24 ≈ 3.98697E14, divided by
        ''' 6372795 ^ 2 ≈ 4.06125E13, gives ≈ 9.81709. Changing any of those three constants leaves
        ''' this literal out of step unless it is recomputed.
        ''' </summary>
        Private Const cb1GA As Double = 9.817089005277108
#End Region

#End Region

#End Region

#Region "Measurement Constants"
        '===================================================================
        '===================================================================
        '=========================Measurement Constants=====================
        '===================================================================
        '===================================================================

#Region "Avogadro's Number (6.0221415 * 10 ^ 23)"
        Private Const sAvoC As String = "Avogadro's Number"
        ''' <summary>
        ''' Reached through the aliases "Mole" and "mole" as well as its own name and "AvoC".
        ''' </summary>
        Private Const AvoC As Double = 6.0221415E+23
#End Region

#Region "Gas Constant (R) (8.314472)"
        Private Const sGasC As String = "Gas Constant"
        Private Const GasC As Double = 8.314472
#End Region

#End Region

#End Region

#Region "Methods"

#Region "TransAlpha Function Unified"
        ''' <summary>
        ''' Maps a label to a constant and returns one half of the pair. It returns the display name
        ''' when GetNameOrValue is exactly "Name", and otherwise the value as a string.
        ''' GetNameOrValue is passed ByRef but is only read here, never assigned, so the caller's
        ''' variable comes back unchanged. Both results are computed in the single Select Case pass,
        ''' and the final If picks one.
        ''' </summary>
        Function TransAlpha(ByVal Target As String, ByRef GetNameOrValue As String) As String

            ' Starts as the input so that an unrecognised label comes back unchanged when the name
            ' is requested; for example, TransAlpha("xyz", "Name") returns "xyz".
            Dim AlphaTemp1 As String = Target
            ' Stays "none" whenever no constant matches, including for the E, m, v, l and t
            ' symbols. A value request for those returns the text "none" rather than a number, so
            ' callers that parse the result must expect it.
            Dim AlphaTemp2 As String = "none"
            'DON'T FLIP WHICH VARIABLE IS WHICH OR WE WILL GET SOMEWHAT DISORGANIZED.
            ' AlphaTemp1 And Target Always means Name
            ' AlphaTemp2 and the Getnameorvalue string ALWAYS mean Value 
            ' We aren't really translating from alpha to beta. We are translating from Decimal name to Double value. We then return the desired name or toss the value back.

#Region "Math Constants Translator"
            ' Select Case tests Target against each Case's labels from top to bottom and runs only
            ' the first Case that holds a match. A label repeated in a later Case is never reached
            ' there. A display name and its aliases share one Case, so any of them yields the same
            ' name and value.
            Select Case Target
                'Pi Math Name & Number Choice Translator
                Case sPi, "pi", "p"
                    AlphaTemp1 = sPi
                    ' CStr formats with the current culture, so the decimal separator in the
                    ' returned value can be a comma on some systems. Code that converts the string
                    ' back to a number should use the same culture.
                    AlphaTemp2 = CStr(Pi)

                    'Natural Logarithm Math Name & Number Choice Translator
                Case sNlog, "e", "NLog"
                    AlphaTemp1 = sNlog
                    AlphaTemp2 = CStr(NLog)

                    'Euler's Constant Math Name & Number Choice Translator
                Case sEulC, "EulC"
                    AlphaTemp1 = sEulC
                    AlphaTemp2 = CStr(EulC)

                    'Golden Ratio Math Name & Number Choice Translator
                Case sGolR, "GolR"
                    AlphaTemp1 = sGolR
                    AlphaTemp2 = CStr(GolR)

#End Region

#Region "Physics Constants Translator"
                    'Physics Constants Translator
                Case sFS, "FS"
                    AlphaTemp1 = sFS
                    AlphaTemp2 = CStr(FS)

                Case sEGF, "EGF"
                    AlphaTemp1 = sEGF
                    AlphaTemp2 = CStr(EGF)

                ' Several spellings lead here. For example, TransAlpha("c", "Value") returns
                ' "299792458", and TransAlpha("c", "Name") returns "Speed of light in a vacuum".
                Case sSOL, "c", "Speed of Light", "SOL", "sol"
                    AlphaTemp1 = sSOL
                    AlphaTemp2 = CStr(SOL)

                ' Because matching stops at the first hit, the "???" label resolves in this Case.
                ' Its appearances in the Cases below do not change what it returns.
                Case sVacI, "VacI", "???"
                    AlphaTemp1 = sVacI
                    AlphaTemp2 = CStr(VacI)

                Case sVacPt, "VacPt", "???"
                    AlphaTemp1 = sVacPt
                    AlphaTemp2 = CStr(VacPt)

                Case sVacPb, "vacPb", "???"
                    AlphaTemp1 = sVacPb
                    AlphaTemp2 = CStr(VacPb)

                Case sConQ, "ConQ", "???"
                    AlphaTemp1 = sConQ
                    AlphaTemp2 = CStr(ConQ)

                ' Both "GC" and the single letter "G" reach the gravitational constant; "G" is not
                ' among the single-letter symbols handled in the Else branch.
                Case sGC, "GC", "G"
                    AlphaTemp1 = sGC
                    AlphaTemp2 = CStr(GC)

                Case sPlC, "PlC", "???"
                    AlphaTemp1 = sPlC
                    AlphaTemp2 = CStr(PlC)

#End Region


#Region "Planck-Units Constants Translator"
                    'Planck Constants Translator
                Case sPlL, "PlL", "???"
                    AlphaTemp1 = sPlL
                    AlphaTemp2 = CStr(PlL)

                Case sPlM, "PlM", "???"
                    AlphaTemp1 = sPlM
                    AlphaTemp2 = CStr(PlM)

                Case sPlK, "PlK", "???"
                    AlphaTemp1 = sPlK
                    AlphaTemp2 = CStr(PlK)

                Case sPlT, "PlT", "???"
                    AlphaTemp1 = sPlT
                    AlphaTemp2 = CStr(PlT)
#End Region


#Region "Atomic Scale Constants Translator"
                    'Atomic Scale Constants Translator
                Case sRydC, "RydC", "???"
                    AlphaTemp1 = sRydC
                    AlphaTemp2 = CStr(RydC)

                Case sBohR, "BohR", "???"
                    AlphaTemp1 = sBohR
                    AlphaTemp2 = CStr(BohR)

                Case sHarE, "HarE", "???"
                    AlphaTemp1 = sHarE
                    AlphaTemp2 = CStr(HarE)

                Case sBohM, "BohM", "???"
                    AlphaTemp1 = sBohM
                    AlphaTemp2 = CStr(BohM)

                Case sNucM, "NucM", "???"
                    AlphaTemp1 = sNucM
                    AlphaTemp2 = CStr(NucM)

#End Region


#Region "Thermal Constants Translator"
                    'Thermal Constants Translator
                Case sBolC, "BolC", "???"
                    AlphaTemp1 = sBolC
                    AlphaTemp2 = CStr(BolC)

                Case sSteB, "SteB", "???"
                    AlphaTemp1 = sSteB
                    AlphaTemp2 = CStr(SteB)

#End Region


#Region "Electromagnetism Constants Translator"
                    'Electromagnetism Constatnts Translator
                Case sMaFQ, "MaFQ", "???"
                    AlphaTemp1 = sMaFQ
                    AlphaTemp2 = CStr(MaFQ)

                Case sElRa, "ElRa", "???"
                    AlphaTemp1 = sElRa
                    AlphaTemp2 = CStr(ElRa)

#End Region


#Region "Particle Masses Constants Translator"
                    'Particle Masses Translator
                Case sPrM, "PrM", "???"
                    AlphaTemp1 = sPrM
                    AlphaTemp2 = CStr(PrM)

                Case sNeM, "NeM", "???"
                    AlphaTemp1 = sNeM
                    AlphaTemp2 = CStr(NeM)

#End Region


#Region "Counted Universal Constants Translator"
                    'Counted Universal Constants Translator
                Case "???", "???", "???"
                    AlphaTemp1 = ""
                    AlphaTemp2 = CStr(0)

                ' The lower-case and capitalised spellings are separate labels, each added
                ' alongside the display name for the same constant.
                Case scb1Mass, "earths mass", "Earths Mass"
                    AlphaTemp1 = scb1Mass
                    AlphaTemp2 = CStr(cb1Mass)

                Case scb1RadE, "???", "???"
                    AlphaTemp1 = scb1RadE
                    AlphaTemp2 = CStr(cb1RadE)

                Case scb1RadP, "???", "???"
                    AlphaTemp1 = scb1RadP
                    AlphaTemp2 = CStr(cb1RadP)

                Case scb1RadM, "earths radius", "Earths Radius"
                    AlphaTemp1 = scb1RadM
                    AlphaTemp2 = CStr(cb1RadM)

                Case scb1AtmD, "???", "???"
                    AlphaTemp1 = scb1AtmD
                    AlphaTemp2 = CStr(cb1AtmD)

                Case scb1AtmV, "???", "???"
                    AlphaTemp1 = scb1AtmV
                    AlphaTemp2 = CStr(cb1AtmV)

                Case scb1OsS, "???", "???"
                    AlphaTemp1 = scb1OsS
                    AlphaTemp2 = CStr(cb1OsS)

                Case scb1OdS, "???", "???"
                    AlphaTemp1 = scb1OdS
                    AlphaTemp2 = CStr(cb1OdS)

                ' This Case lists only one alias besides the display name: "earths gravity"
                ' returns the derived 9.817089005277108, formatted by CStr.
                Case scb1GA, "earths gravity"
                    AlphaTemp1 = scb1GA
                    AlphaTemp2 = CStr(cb1GA)

#End Region

#Region "Measurement Constants"

                ' Both capitalisations of "mole" are listed, and either returns Avogadro's number.
                Case sAvoC, "AvoC", "Mole", "mole"
                    AlphaTemp1 = sAvoC
                    AlphaTemp2 = CStr(AvoC)

                Case sGasC, "GasC", "???"
                    AlphaTemp1 = sGasC
                    AlphaTemp2 = CStr(GasC)

#End Region

                Case "???", "???", "???"
                    AlphaTemp1 = ""
                Case Else

#Region "General Translators"
                    'Energy Translator
                    If Target = "E" Then
                        ' Reached only when no earlier Case matched. These single-letter symbols
                        ' set a quantity name but leave AlphaTemp2 at "none", so TransAlpha("E",
                        ' "Value") returns "none" while TransAlpha("E", "Name") returns "Energy".
                        AlphaTemp1 = "Energy"

                    ElseIf Target = "m" Then
                        ' Mass of Atom or Particle... Protron Mass
                        AlphaTemp1 = "Mass"

                    ElseIf Target = "v" Then
                        ' Velocity of Light
                        AlphaTemp1 = "Velocity"

                    ElseIf Target = "l" Then
                        ' Location of Atom or Particle... etc
                        AlphaTemp1 = "Length"

                    ElseIf Target = "t" Then
                        ' Text that matches none of these branches leaves both temporaries at
                        ' their starting values: the input itself as the name, and "none" as the
                        ' value.
                        AlphaTemp1 = "Time"

                    End If
                    'End Translator

#End Region

            End Select

            'Value and Name Translators. All done in one pass.
            If GetNameOrValue = "Name" Then
                ' Only the exact text "Name" selects this branch. Any other selector, including
                ' "Value", an empty string or Nothing, falls to the value branch, because
                ' comparing Nothing with "Name" is False in Visual Basic.
                Return AlphaTemp1
            Else
                ' Either the CStr text of the matched Double or "none" when nothing matched. One
                ' call returns only one half of the pair, so a caller needing both the name and
                ' the value calls twice with different selectors.
                Return AlphaTemp2
            End If

        End Function
#End Region

#End Region

    End Class
#End Region

End Class

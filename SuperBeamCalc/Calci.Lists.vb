Partial Public Class Calci
	Inherits System.Windows.Forms.Form

	Partial Public Class clsCalculator

		''' <summary>
		''' Fills the caller's array in place according to the selector in element 0, so element 0
		''' is input and elements 1 onward are output. Because the parameter is untyped and the
		''' array is passed as a reference, element writes reach the caller. The array needs at
		''' least 22 slots for a system name, or 5 for "MakeList".
		''' </summary>
		Public Sub UnitSystems(ByVal System)

			' The match is exact. Any selector other than these four strings leaves the array
			' untouched.
			Select Case System(0)
				Case "MakeList"
					' Slots 1 to 4 list the selectable systems. Their text matches the Case labels
					' below, so a chosen entry can be fed back in element 0.
					System(1) = "none"
					System(2) = "MKS(SI)"
					System(3) = "CGS"
					System(4) = "FPS"
				Case "MKS(SI)"
					System(1) = "ampere"
					System(2) = "candela"
					System(3) = "coulomb"
					System(4) = "farad"
					System(5) = "henry"
					System(6) = "joule"
					System(7) = "kilogram"
					System(8) = "Kelvin"
					System(9) = "lux"
					System(10) = "meter"
					System(11) = "meter/second"
					System(12) = "newton (joule/meter)"
					System(13) = "ohm"
					System(14) = "pascal"
					System(15) = "radian"
					System(16) = "second"
					System(17) = "tesla"
					System(18) = "volt"
					System(19) = "watt (joule/second)"
					System(20) = "weber"
					System(21) = "dimensionless"
				Case "CGS"
					System(1) = "centimeter"
					System(2) = "centimeter/second"
					System(3) = "gram"
					System(4) = "second"
					System(5) = "dimensionless"
					' Slots 6 to 21 are blanked so that longer MKS entries from an earlier call on
					' the same array do not linger after the five CGS units.
					System(6) = ""
					System(7) = ""
					System(8) = ""
					System(9) = ""
					System(10) = ""
					System(11) = ""
					System(12) = ""
					System(13) = ""
					System(14) = ""
					System(15) = ""
					System(16) = ""
					System(17) = ""
					System(18) = ""
					System(19) = ""
					System(20) = ""
					System(21) = ""

				Case "FPS"
					System(1) = "foot"
					System(2) = "foot/second"
					System(3) = "pound"
					System(4) = "second"
					System(5) = "dimensionless"
					' Blanks slots 6 to 21 after the five FPS units, for the same reason as in the
					' CGS case.
					System(6) = ""
					System(7) = ""
					System(8) = ""
					System(9) = ""
					System(10) = ""
					System(11) = ""
					System(12) = ""
					System(13) = ""
					System(14) = ""
					System(15) = ""
					System(16) = ""
					System(17) = ""
					System(18) = ""
					System(19) = ""
					System(20) = ""
					System(21) = ""
			End Select

		End Sub

		''' <summary>
		''' Copies 39 string fields into slots 1 to 39 and clears slot 0, so the array needs at
		''' least 40 elements.
		''' </summary>
		Public Sub ListIndex(ByVal Data)

			Data(0) = ""
			Data(1) = sPi
			Data(2) = sNlog
			Data(3) = sEulC
			Data(4) = sGolR
			Data(5) = sFS
			Data(6) = sEGF
			Data(7) = sSOL
			Data(8) = sVacI
			Data(9) = sVacPt
			Data(10) = sVacPb
			Data(11) = sConQ
			Data(12) = sGC
			Data(13) = sPlC
			Data(14) = sPlL
			Data(15) = sPlM
			Data(16) = sPlK
			Data(17) = sPlT
			Data(18) = sRydC
			Data(19) = sBohR
			Data(20) = sHarE
			Data(21) = sBohM
			Data(22) = sNucM
			Data(23) = sBolC
			Data(24) = sSteB
			Data(25) = sMaFQ
			Data(26) = sElRa
			Data(27) = sPrM
			Data(28) = sNeM

			' Slots 29 to 37 take the scb1-prefixed fields, and slots 38 and 39 return to
			' s-prefixed ones.
			Data(29) = scb1Mass
			Data(30) = scb1RadE
			Data(31) = scb1RadP
			Data(32) = scb1RadM
			Data(33) = scb1AtmD
			Data(34) = scb1AtmV
			Data(35) = scb1OsS
			Data(36) = scb1OdS
			Data(37) = scb1GA
			Data(38) = sAvoC
			Data(39) = sGasC


		End Sub

	End Class


End Class

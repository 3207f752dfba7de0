' Converts power values between eleven fixed unit names and wires the form's unit-conversion tabs
' together. Each getval routine reads one tab's input text with Val and its two combo selections
' into shared form fields (nvalue and a from/to pair). The matching calc routine then passes those
' fields to a change function, stores the number in result, and writes it with the target unit
' name into that tab's result box. A getval routine must run before its calc routine, because calc
' reads only the fields and never the text box. calcnewunit skips the fields and multiplies the
' input by a user-typed factor.
#Region "Imports"
Imports Microsoft.Win32
Imports System.Math
Imports ClassHelperVB
Imports SplitProgressBar
#End Region

Partial Public Class Unit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An outer Select picks the source unit and an inner Select picks the target, so each pair
    ''' costs one multiplication by a fixed factor. Names must match exactly, including the spaces
    ''' in "lb-ft / s" and the case of "w", "Kw" and "Mw". For example, 2 Horsepower to "lb-ft / s"
    ''' gives 2 * 550 = 1100.
    ''' </summary>
    Public Function changepower(ByVal value As Double, ByVal fromp As String, ByVal top As String) As Double
        ' This 0 is the fallback result. If either unit name matches no Case, the function returns
        ' 0 rather than raising an error. A Nothing string compares as empty in a VB Select, so a
        ' missing selection also ends up here.
        Dim answer As Double = 0
        Select Case fromp
            Case "cal/s"
                Select Case top
                    Case "cal/s"
                        ' Same-unit pairs return the input unchanged, so selecting identical units
                        ' on both sides is harmless.
                        answer = (value)
                    Case "Kcal/h"
                        answer = (value * 3.6)
                    Case "lb-ft / s"
                        answer = (value * 3.088025)
                    Case "lb-ft / min"
                        answer = (value * 185.2815124)
                    Case "Btu/s"
                        answer = (value * 0.0039683)
                    Case "Btu/h"
                        answer = (value * 14.2858984)
                    Case "Horsepower"
                        answer = (value * 0.005614591)
                    Case "Erg/s"
                        answer = (value * 41868000)
                    Case "w"
                        answer = (value * 4.1868)
                    Case "Kw"
                        answer = (value * 0.0041868)
                    Case "Mw"
                        ' In VB, ^ always yields a Double, so 10 ^ -6 is one millionth and 1000
                        ' cal/s becomes 0.0041868 Mw.
                        answer = (value * 4.1868 * (10 ^ -6))
                End Select
            Case "Kcal/h"
                Select Case top
                    Case "cal/s"
                        answer = (value * 0.27777778)
                    Case "Kcal/h"
                        answer = (value)
                    Case "lb-ft / s"
                        answer = (value * 0.85778478)
                    Case "lb-ft / min"
                        answer = (value * 51.467086)
                    Case "Btu/s"
                        answer = (value * 0.001102307)
                    Case "Btu/h"
                        answer = (value * 3.96830512)
                    Case "Horsepower"
                        answer = (value * 0.001559609)
                    Case "Erg/s"
                        answer = (value * 11630000)
                    Case "w"
                        answer = (value * 1.163)
                    Case "Kw"
                        answer = (value * 0.001163)
                    Case "Mw"
                        answer = (value * 0.000001163)
                End Select
            Case "lb-ft / s"
                Select Case top
                    Case "cal/s"
                        answer = (value * 0.323831554)
                    Case "Kcal/h"
                        answer = (value * 1.167935)
                    Case "lb-ft / s"
                        answer = (value)
                    Case "lb-ft / min"
                        ' A minute is 60 seconds, so the per-second figure is multiplied by 60;
                        ' the reverse case under "lb-ft / min" uses roughly 1/60.
                        answer = (value * 60)
                    Case "Btu/s"
                        answer = (value * 0.001285062)
                    Case "Btu/h"
                        answer = (value * 4.6262246)
                    Case "Horsepower"
                        answer = (value * 0.001818182)
                    Case "Erg/s"
                        answer = (value * 1.355817948E+07)
                    Case "w"
                        answer = (value * 1.3558179)
                    Case "Kw"
                        answer = (value * 0.001355818)
                    Case "Mw"
                        answer = (value * 1.35582 * (10 ^ -6))
                End Select
            Case "lb-ft / min"
                Select Case top
                    Case "cal/s"
                        answer = (value * 0.005397193)
                    Case "Kcal/h"
                        answer = (value * 0.019429893)
                    Case "lb-ft / s"
                        answer = (value * 0.01666667)
                    Case "lb-ft / min"
                        answer = (value)
                    Case "Btu/s"
                        answer = (value * 2.14177 * (10 ^ -5))
                    Case "Btu/h"
                        answer = (value * 0.077103745)
                    Case "Horsepower"
                        answer = (value * 3.0303 * (10 ^ -5))
                    Case "Erg/s"
                        answer = (value * 225969.658)
                    Case "w"
                        answer = (value * 0.022596966)
                    Case "Kw"
                        answer = (value * 2.2597 * (10 ^ -5))
                    Case "Mw"
                        answer = (value * 2.2597 * (10 ^ -8))
                End Select
            Case "Btu/s"
                Select Case top
                    Case "cal/s"
                        answer = (value * 251.9967517)
                    Case "Kcal/h"
                        answer = (value * 907.18807)
                    Case "lb-ft / s"
                        answer = (value * 778.17232)
                    Case "lb-ft / min"
                        answer = (value * 46690.33927)
                    Case "Btu/s"
                        answer = (value)
                    Case "Btu/h"
                        ' Btu/s to Btu/h multiplies by the 3600 seconds in an hour.
                        answer = (value * 3600)
                    Case "Horsepower"
                        answer = (value * 1.414858766)
                    Case "Erg/s"
                        answer = (value * 10550600000)
                    Case "w"
                        answer = (value * 1055.06)
                    Case "Kw"
                        answer = (value * 1.05506)
                    Case "Mw"
                        answer = (value * 0.00105506)
                End Select
            Case "Btu/h"
                Select Case top
                    Case "cal/s"
                        answer = (value * 0.0699999098)
                    Case "Kcal/h"
                        answer = (value * 0.251996752)
                    Case "lb-ft / s"
                        answer = (value * 0.216158978)
                    Case "lb-ft / min"
                        answer = (value * 12.969538)
                    Case "Btu/s"
                        answer = (value * 0.000277778)
                    Case "Btu/h"
                        answer = (value)
                    Case "Horsepower"
                        answer = (value * 0.000393016)
                    Case "Erg/s"
                        answer = (value * 2930722.222)
                    Case "w"
                        answer = (value * 0.2930722)
                    Case "Kw"
                        answer = (value * 0.000293072)
                    Case "Mw"
                        answer = (value * 2.93072 * (10 ^ -7))
                End Select
            Case "Horsepower"
                Select Case top
                    Case "cal/s"
                        answer = (value * 178.1073544)
                    Case "Kcal/h"
                        answer = (value * 641.1864)
                    Case "lb-ft / s"
                        ' 550 lb-ft/s per Horsepower is the defining figure; the lb-ft/min factor
                        ' of 33000 is 550 * 60.
                        answer = (value * 550)
                    Case "lb-ft / min"
                        answer = (value * 33000)
                    Case "Btu/s"
                        answer = (value * 0.706784327)
                    Case "Btu/h"
                        answer = (value * 2544.423576)
                    Case "Horsepower"
                        answer = (value)
                    Case "Erg/s"
                        answer = (value * 7456998716)
                    Case "w"
                        answer = (value * 745.6998716)
                    Case "Kw"
                        answer = (value * 0.745699872)
                    Case "Mw"
                        answer = (value * 0.0007457)
                End Select
            Case "Erg/s"
                Select Case top
                    Case "cal/s"
                        answer = (value * 2.38846 * (10 ^ -8))
                    Case "Kcal/h"
                        answer = (value * 8.59845 * (10 ^ -8))
                    Case "lb-ft / s"
                        answer = (value * 7.37562 * (10 ^ -8))
                    Case "lb-ft / min"
                        answer = (value * 4.42537 * (10 ^ -6))
                    Case "Btu/s"
                        answer = (value * 9.47813 * (10 ^ -11))
                    Case "Btu/h"
                        answer = (value * 3.41213 * (10 ^ -7))
                    Case "Horsepower"
                        answer = (value * 1.34102 * (10 ^ -10))
                    Case "Erg/s"
                        answer = (value)
                    Case "w"
                        answer = (value * 0.0000001)
                    Case "Kw"
                        answer = (value * 0.0000000001)
                    Case "Mw"
                        answer = (value * 0.0000000000001)
                End Select
            Case "w"
                Select Case top
                    Case "cal/s"
                        answer = (value * 0.238845897)
                    Case "Kcal/h"
                        answer = (value * 0.859848522)
                    Case "lb-ft / s"
                        answer = (value * 0.737562149)
                    Case "lb-ft / min"
                        answer = (value * 44.25372896)
                    Case "Btu/s"
                        answer = (value * 0.000947813)
                    Case "Btu/h"
                        answer = (value * 3.41212822)
                    Case "Horsepower"
                        answer = (value * 0.001341022)
                    Case "Erg/s"
                        ' One watt is 10^7 erg/s, so the metric rows in this block are exact
                        ' powers of ten.
                        answer = (value * 10000000)
                    Case "w"
                        answer = (value)
                    Case "Kw"
                        answer = (value * 0.001)
                    Case "Mw"
                        answer = (value * 0.000001)
                End Select
            Case "Kw"
                Select Case top
                    Case "cal/s"
                        answer = (value * 238.8458966)
                    Case "Kcal/h"
                        answer = (value * 859.8452279)
                    Case "lb-ft / s"
                        answer = (value * 737.56215)
                    Case "lb-ft / min"
                        answer = (value * 44253.72896)
                    Case "Btu/s"
                        answer = (value * 0.9478134)
                    Case "Btu/h"
                        answer = (value * 3412.12822)
                    Case "Horsepower"
                        answer = (value * 1.34102209)
                    Case "Erg/s"
                        answer = (value * 10000000000)
                    Case "w"
                        ' Kw, w and Mw differ by factors of 1000, so these three cases are pure
                        ' decimal shifts.
                        answer = (value * 1000)
                    Case "Kw"
                        answer = (value)
                    Case "Mw"
                        answer = (value * 0.001)
                End Select
            Case "Mw"
                Select Case top
                    Case "cal/s"
                        answer = (value * 238845.8966)
                    Case "Kcal/h"
                        answer = (value * 859845.2279)
                    Case "lb-ft / s"
                        answer = (value * 737562.1493)
                    Case "lb-ft / min"
                        answer = (value * 44253728.96)
                    Case "Btu/s"
                        answer = (value * 947.8133)
                    Case "Btu/h"
                        answer = (value * 3412128.22)
                    Case "Horsepower"
                        answer = (value * 1341.02209)
                    Case "Erg/s"
                        answer = (value * 10000000000000)
                    Case "w"
                        answer = (value * 1000000)
                    Case "Kw"
                        answer = (value * 1000)
                    Case "Mw"
                        answer = (value)
                End Select
        End Select
        ' Assigning to the function name sets the value returned when the function ends, so the
        ' caller receives answer as it stands at this point.
        changepower = answer
        answer = Math.Round(answer, 3)
    End Function



    ''' <summary>
    ''' Rounds the shared result to three decimals and writes it into txtresf, which is the mass
    ''' result box. For example, 1.23456 becomes 1.235. The bare number replaces any text, including
    ''' the unit suffix calcmass appends.
    ''' </summary>
    Public Sub round()
        result = Math.Round(result, 3)
        ' Text receives a Double here, so VB converts it to a string implicitly.
        txtresf.Text = Math.Round(result, 3)
    End Sub
    
#Region "Getting Values f"
    ''' <summary>
    ''' Val stops at the first character it cannot parse, so "3.5 kg" reads as 3.5. The selections
    ''' are copied into the shared mass fields, which calcmass uses later.
    ''' </summary>
    Public Sub getvalf()
        nvalue = Val(txtinf.Text)
        sfrommass = cbfromm.SelectedItem
        stomass = cbtom.SelectedItem
    End Sub

    ''' <summary>
    ''' Fills nvalue and the length pair. It must run before CalcLength, which reads only these
    ''' fields.
    ''' </summary>
    Public Sub getvall()
        nvalue = Val(txtinl.Text)
        sFromLength = cbFromL.SelectedItem
        sToLength = cbtol.SelectedItem

    End Sub
   
    ''' <summary>
    ''' Same pattern for time. nvalue is shared by every tab, so the latest getval call decides
    ''' which input the next calc uses.
    ''' </summary>
    Public Sub getvalt()
        nvalue = Val(txtint.Text)
        sfromtime = cbfromt.SelectedItem
        stotime = cbtot.SelectedItem
    End Sub
    'for st
    Public Sub getvalst()
        ' Fills the stress pair for calcstress.
        nvalue = Val(txtinst.Text)
        sfromstress = cbfroms.SelectedItem
        stostress = cbtos.SelectedItem
    End Sub
    'for ma
    Public Sub getvalma()
        ' Fills the moment-area pair for calcmomentarea.
        nvalue = Val(txtinma.Text)
        sfrommomentarea = cbfromma.SelectedItem
        stomomentarea = cbtoma.SelectedItem

    End Sub
    Public Sub getvalmf()
        ' Fills the moment-force pair for calcmomentforce.
        nvalue = Val(txtinmf.Text)
        sfrommomentforce = cbfrommf.SelectedItem
        stomomentforce = cbtomf.SelectedItem
    End Sub
  
    Public Sub getvala()
        ' Fills the area pair for calcarea.
        nvalue = Val(txtina.Text)
        sfromarea = cbfroma.SelectedItem
        stoarea = cbtoa.SelectedItem
    End Sub
    Public Sub getvald()
        ' Fills the density pair for calcdensity.
        nvalue = Val(txtind.Text)
        sfromdensity = cbfromd.SelectedItem
        stodensity = cbtod.SelectedItem
    End Sub
   
    Public Sub getvalsp()
        ' Fills the speed pair for calcspeed.
        nvalue = Val(txtinsp.Text)
        sfromspeed = cbfromsp.SelectedItem
        stospeed = cbtosp.SelectedItem
    End Sub
    
#Region "Getting Values v, p, new unit"
    Public Sub getvalv()
        ' Fills the volume pair for calcvolume.
        nvalue = Val(txtinv.Text)
        sfromvolume = cbfromv.SelectedItem
        stovolume = cbtov.SelectedItem
    End Sub
  
    ''' <summary>
    ''' Fills the power pair for calcpower. If a combo has no selection, SelectedItem is Nothing and
    ''' changepower returns 0.
    ''' </summary>
    Public Sub getvalp()
        nvalue = Val(txtinp.Text)
        sfrompower = cbfromp.SelectedItem
        stopower = cbtop.SelectedItem
    End Sub

#End Region
    'calculation
    Public Sub CalcLength()
        ' The conversion uses the stored sToLength, but the label reads cbtol.SelectedItem again.
        ' If the combo changes between getvall and CalcLength, the unit shown can differ from the
        ' one converted to.
        result = changelength(nvalue, sFromLength, sToLength)
        ' The leading "" makes & build a string, so a result of 1.5 with "m" selected shows as
        ' "1.5 m".
        sR = "" & result & " " & cbtol.SelectedItem
        txtresl.Text = sR
    End Sub
    Public Sub calcmass()
        ' The output goes to txtresf, the same box round() overwrites with the bare rounded
        ' number.
        result = changemass(nvalue, sfrommass, stomass)
        sR = "" & result & " " & cbtom.SelectedItem
        txtresf.Text = sR
    End Sub
    Public Sub calctime()
        ' Time follows the same read-convert-display sequence; the number is shown without
        ' rounding.
        result = changetime(nvalue, sfromtime, stotime)
        sR = "" & result & " " & cbtot.SelectedItem
        txtrest.Text = sR
    End Sub
    Public Sub calcstress()
        ' Stress conversion; the label again comes from the live combo, not the stored stostress.
        result = changestress(nvalue, sfromstress, stostress)
        sR = "" & result & " " & cbtos.SelectedItem
        txtresst.Text = sR
    End Sub
    Public Sub calcmomentarea()
        ' Moment-of-area conversion, displayed in txtresma.
        result = changemomentarea(nvalue, sfrommomentarea, stomomentarea)
        sR = "" & result & " " & cbtoma.SelectedItem
        txtresma.Text = sR
    End Sub
    Public Sub calcmomentforce()
        ' Moment-of-force conversion, displayed in txtresmf.
        result = changemomentforce(nvalue, sfrommomentforce, stomomentforce)
        sR = "" & result & " " & cbtomf.SelectedItem
        txtresmf.Text = sR
    End Sub
    Public Sub calcarea()
        ' Area conversion, displayed in txtresa.
        result = changearea(nvalue, sfromarea, stoarea)
        sR = "" & result & " " & cbtoa.SelectedItem
        txtresa.Text = sR

    End Sub
    Public Sub calcdensity()
        ' Density conversion, displayed in txtresd.
        result = changedensity(nvalue, sfromdensity, stodensity)
        sR = "" & result & " " & cbtod.SelectedItem
        txtresd.Text = sR

    End Sub
    
    Public Sub calcspeed()
        ' Speed conversion, displayed in txtressp.
        result = changespeed(nvalue, sfromspeed, stospeed)
        sR = "" & result & " " & cbtosp.SelectedItem
        txtressp.Text = sR
    End Sub
  
    Public Sub calcvolume()
        ' Volume conversion, displayed in txtresv.
        result = changevolume(nvalue, sfromvolume, stovolume)
        sR = "" & result & " " & cbtov.SelectedItem
        txtresv.Text = sR
    End Sub
    
    Public Sub calcpower()
        ' For example, nvalue 2 converted from Horsepower to w gives 2 * 745.6998716 =
        ' 1491.3997432, shown as "1491.3997432 w". With unmatched names the box shows "0" plus the
        ' unit.
        result = changepower(nvalue, sfrompower, stopower)
        sR = "" & result & " " & cbtop.SelectedItem
        txtresp.Text = sR
    End Sub

    ''' <summary>
    ''' Reads both text boxes directly instead of using nvalue, so no getval call is needed first.
    ''' It still overwrites the shared result and sR.
    ''' </summary>
    Public Sub calcnewunit()
        ' As elsewhere in this form, Val reads the leading number, so empty or non-numeric text
        ' counts as 0.
        result = Val(txtinnew.Text) * Val(txtfac.Text)
        ' The Double is converted implicitly to a string for the message text.
        sR = result
        ' The answer appears only in a message box labelled with whatever is typed in txtnewto.
        ' For example, 5 with factor 2.54 shows "Result is: 12.7" followed by that text.
        Call MsgBox(" Result is: " & sR & " " & txtnewto.Text, MsgBoxStyle.Exclamation)
    End Sub
   
  
    ''' <summary>
    ''' Runs on every mouse press in the length input, not only the first, so Destroy can be called
    ''' on TT1 repeatedly.
    ''' </summary>
    Private  Sub txtinl_MouseDown(ByVal eventsender As Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtinl.MouseDown
        TT1.Destroy()
    End Sub

#End Region

End Class

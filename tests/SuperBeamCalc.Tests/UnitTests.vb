Imports Super_Beam_Calc
Imports Forms = Super_Beam_Calc.My.MyProject

''' <summary>
''' The unit converter as the menu opens it, each tab driven from its Change button.
''' </summary>
Public Class UnitTests
    Implements IDisposable

    ''' <summary>
    ''' The unit converter that the constructor opens through the menu; a new one comes with each
    ''' test.
    ''' </summary>
    Private ReadOnly unit As Unit

    Public Sub New()
        Dim beam As Design_beam = Forms.Forms.Design_beam
        beam.Show()
        beam.UnitConverterToolStripMenuItem2.PerformClick()
        unit = Forms.Forms.Unit
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Types the value, picks both units by their list text, raises the tab's Change button and
    ''' returns the result box's text, which ends with the target unit's name.
    ''' </summary>
    Private Function Convert(ByVal button As UFlatButton, ByVal box As TextBox, ByVal fromUnits As ComboBox, ByVal toUnits As ComboBox, ByVal result As TextBox, ByVal value As String, ByVal fromUnit As String, ByVal toUnit As String) As String
        box.Text = value
        fromUnits.SelectedItem = fromUnit
        toUnits.SelectedItem = toUnit
        Click(button)
        Return result.Text
    End Function

    <Fact>
    Public Sub EachTabConvertsBetweenTwoOfItsUnits()
        Dim u As Unit = unit
        ' 5 m to cm gives "500 cm": the number, a space, then the unit.
        Assert.Equal("500 cm", Convert(u.btnl, u.txtinl, u.cbFromL, u.cbtol, u.txtresl, "5", "m", "cm"))
        ' The force tab reads its units from the cbfromm and cbtom boxes; 2 Kg comes out as
        ' 70.547924 ounce.
        Assert.Equal("70.547924 ounce", Convert(u.btnf, u.txtinf, u.cbfromm, u.cbtom, u.txtresf, "2", "Kg", "ounce"))
        Assert.Equal("1000000 N/sq m(pa)", Convert(u.btns, u.txtinst, u.cbfroms, u.cbtos, u.txtresst, "1", "N/sq mm(Mpa)", "N/sq m(pa)"))
        Assert.Equal("100000000 cm^4", Convert(u.btnma, u.txtinma, u.cbfromma, u.cbtoma, u.txtresma, "1", "m^4", "cm^4"))
        Assert.Equal("2000 N-m(Joules)", Convert(u.btnmf, u.txtinmf, u.cbfrommf, u.cbtomf, u.txtresmf, "2", "KN-m", "N-m(Joules)"))
        Assert.Equal("10000 Sq cm", Convert(u.btna, u.txtina, u.cbfroma, u.cbtoa, u.txtresa, "1", "Sq m", "Sq cm"))
        Assert.Equal("1000000 Kg/cu m", Convert(u.btnd, u.txtind, u.cbfromd, u.cbtod, u.txtresd, "1", "Kg/cu cm", "Kg/cu m"))
        Assert.Equal("100 cm/s", Convert(u.btnsp, u.txtinsp, u.cbfromsp, u.cbtosp, u.txtressp, "1", "m/s", "cm/s"))
        Assert.Equal("1000 millilitres", Convert(u.btnv, u.txtinv, u.cbfromv, u.cbtov, u.txtresv, "1", "Litres", "millilitres"))
        Assert.Equal("1000 w", Convert(u.btnp, u.txtinp, u.cbfromp, u.cbtop, u.txtresp, "1", "Kw", "w"))
        Assert.Equal("120 sec", Convert(u.btnt, u.txtint, u.cbfromt, u.cbtot, u.txtrest, "2", "Min", "sec"))
        ' Each conversion adds one row to the private log table dt, so the 11 calls above leave 11
        ' rows.
        Assert.Equal(11, CType(Field(u, "dt"), DataTable).Rows.Count)
    End Sub

    <Fact>
    Public Sub EachUnitAsItsListNamesItConvertsAndForceLogsAsForce()
        Dim u As Unit = unit
        Assert.Equal("1000 lb", Convert(u.btnf, u.txtinf, u.cbfromm, u.cbtom, u.txtresf, "1", "kips", "lb"))
        ' The log is fresh for this test, so row 0 is the kips conversion, and its first column
        ' names the tab as Force.
        Assert.Equal("Force", CType(Field(u, "dt"), DataTable).Rows(0)(0))
        Assert.Equal("1000 lb/cu ft", Convert(u.btnd, u.txtind, u.cbfromd, u.cbtod, u.txtresd, "1", "Kips/cu ft", "lb/cu ft"))
        Assert.Equal("1.3558179 w", Convert(u.btnp, u.txtinp, u.cbfromp, u.cbtop, u.txtresp, "1", "lb-ft / s", "w"))
        Assert.Equal("0.022596966 w", Convert(u.btnp, u.txtinp, u.cbfromp, u.cbtop, u.txtresp, "1", "lb-ft / min", "w"))
        Assert.Equal("1.163 w", Convert(u.btnp, u.txtinp, u.cbfromp, u.cbtop, u.txtresp, "1", "Kcal/h", "w"))
    End Sub

    <Fact>
    Public Sub FactorsAgreeWithTheReversePairAndTheirOwnRow()
        Dim u As Unit = unit
        ' changestress can also be called directly; each pair is compared after both sides are
        ' rounded to six decimals, for example 0.446429 ton/sq in for 1 ksi.
        Assert.Equal("2000 psi", Convert(u.btns, u.txtinst, u.cbfroms, u.cbtos, u.txtresst, "2", "ksi", "psi"))
        For Each pair As KeyValuePair(Of String, Double) In New Dictionary(Of String, Double) From {{"psf", 144000}, {"ksf", 144}, {"ton/sq in", 0.446429}, {"ton/sq ft", 64.2857}, {"millibar", 68947.57}, {"bar", 68.947573}}
            Assert.Equal(pair.Value, u.changestress(1, "ksi", pair.Key), 6)
        Next
        Dim stress As Func(Of Double, String, String, Double) = AddressOf u.changestress
        Dim area As Func(Of Double, String, String, Double) = AddressOf u.changemomentarea
        Dim density As Func(Of Double, String, String, Double) = AddressOf u.changedensity
        Dim power As Func(Of Double, String, String, Double) = AddressOf u.changepower
        Dim volume As Func(Of Double, String, String, Double) = AddressOf u.changevolume
        ' For very small or very large factors, the ratio to the expected value is compared with
        ' 1; 1.0E-20 checked to six decimals on its own would round to 0 and pass whatever the
        ' result.
        For Each c As Tuple(Of Func(Of Double, String, String, Double), String, String, Double) In {
                Tuple.Create(stress, "N/sq cm", "N/sq m(pa)", 10000.0), Tuple.Create(stress, "psi", "ksi", 0.001),
                Tuple.Create(stress, "psi", "ksf", 0.144), Tuple.Create(stress, "ton/sq ft", "N/sq mm(Mpa)", 0.1072517801),
                Tuple.Create(area, "cm^4", "Km^4", 1.0E-20), Tuple.Create(area, "yard^4", "Km^4", 6.99109E-13),
                Tuple.Create(density, "N/cu m", "Kg/cu m", 0.101971621), Tuple.Create(density, "N/cu m", "Kg/cu cm", 1.01971621E-07),
                Tuple.Create(density, "lb/cu ft", "Kg/cu cm", 1.60185E-05), Tuple.Create(density, "Tonnes/cu mm", "lb/cu ft", 62427960580.0),
                Tuple.Create(power, "Kcal/h", "Erg/s", 11630000.0), Tuple.Create(volume, "cu in", "cu miles", 3.93147E-15)}
            Assert.Equal(1.0, c.Item1(1, c.Item2, c.Item3) / c.Item4, 6)
        Next
    End Sub

    <Fact>
    Public Sub TheOwnFactorTabMultipliesAndNamesTheTypedUnit()
        ' 5 times the typed factor 2.54 gives 12.7, which is shown in a message box together with
        ' the typed target unit; the ModalWatcher records the box and closes it.
        unit.txtinnew.Text = "5"
        unit.txtfac.Text = "2.54"
        unit.txtnew.Text = "in"
        unit.txtnewto.Text = "cm"
        Using boxes As New ModalWatcher
            Click(unit.UFlatButton3)
            Assert.Equal({" Result is: 12.7 cm"}, boxes.Messages)
            ' An empty factor is read as 0, as the other tabs read an empty value.
            unit.txtfac.Text = ""
            Click(unit.UFlatButton3)
            Assert.Equal(" Result is: 0 cm", boxes.Messages(1))
        End Using
    End Sub

    <Fact>
    Public Sub TheLogListsConversionsAndTheToolbarShowsItClosesAndReturns()
        Dim u As Unit = unit
        Convert(u.btnl, u.txtinl, u.cbFromL, u.cbtol, u.txtresl, "5", "m", "cm")
        ' The grid is bound to the log table, whose columns are the tab, the value, the from unit,
        ' the to unit and the result.
        Dim row As DataRow = CType(u.grdPeople.DataSource, DataTable).Rows(0)
        Assert.Equal({"Length", "5", "m", "cm", "500 cm"}, row.ItemArray.Select(Function(v) CStr(v)).ToArray())
        ' The toolbar group starts beyond the right edge of the client area: Button17 on TabPage3
        ' brings it in and Button20 on TabPage6 moves it out again.
        Assert.True(u.GroupBox1.Left >= u.ClientSize.Width)
        u.tab4.SelectedTab = u.TabPage3
        u.Button17.PerformClick()
        Assert.True(u.GroupBox1.Right <= u.ClientSize.Width)
        u.tab4.SelectedTab = u.TabPage6
        u.Button20.PerformClick()
        Assert.True(u.GroupBox1.Left >= u.ClientSize.Width)
        u.tab4.SelectedTab = u.TabPage3
        ' Button29 disposes the converter and Select a Beam shows again; a fresh default instance
        ' then closes through Button4.
        u.Button29.PerformClick()
        Assert.True(u.IsDisposed)
        Assert.True(Forms.Forms.Design_beam.Visible)
        Dim again As Unit = Forms.Forms.Unit
        again.Show()
        again.tab4.SelectedTab = again.TabPage3
        again.Button4.PerformClick()
        Assert.True(again.IsDisposed)
    End Sub

    <Fact>
    Public Sub TextInAValueBoxShowsTheBalloonAndAClickRemovesIt()
        unit.txtinma.Text = "big"
        ' Balloon reads the default TT1 field; a mouse-down in the text box, or on the tab control
        ' at 515, removes the balloon.
        Assert.Equal("Invalid Input", Balloon(unit).ToolTipTitle)
        MouseDown(unit.txtinma)
        Assert.Null(Balloon(unit))
        unit.txtint.Text = "x"
        MouseDown(unit.tab4)
        Assert.Null(Balloon(unit))
    End Sub

    <Fact>
    Public Sub AFactorAndItsReverseMeetAndAnUnknownUnitGivesZero()
        ' A factor and its reverse give exact results here, 5 m to 500 cm and back, while the
        ' Horsepower round trip is checked to three decimals.
        Assert.Equal(500.0, unit.changelength(5, "m", "cm"))
        Assert.Equal(5.0, unit.changelength(500, "cm", "m"))
        Assert.Equal(2.0, unit.changepower(unit.changepower(2, "Horsepower", "w"), "w", "Horsepower"), 3)
        ' A unit not in the list, or a target of Nothing, gives 0 instead of an error.
        Assert.Equal(0.0, unit.changelength(5, "furlong", "m"))
        Assert.Equal(0.0, unit.changemass(5, "Kg", Nothing))
    End Sub
End Class

Imports Super_Beam_Calc
Imports Forms = Super_Beam_Calc.My.MyProject

''' <summary>
''' The other beam screens, each driven from its own buttons as the program opens it.
''' </summary>
Public Class BeamScreenTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test and disposes it afterwards, so CloseAll runs after
    ''' every test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Copies the image into a Bitmap and gathers every pixel's ARGB value. A test can then ask
    ''' whether a drawing colour appears anywhere in the picture.
    ''' </summary>
    Private Shared Function Colours(ByVal image As Image) As HashSet(Of Integer)
        Dim bmp As New Bitmap(image)
        Return Enumerable.Range(0, bmp.Width).SelectMany(Function(px) Enumerable.Range(0, bmp.Height).Select(Function(py) bmp.GetPixel(px, py).ToArgb())).ToHashSet()
    End Function

    Private Shared Function OpenProblem1() As Problem1
        ' Problem1 is reached as the program reaches it: Design_beam is shown and its first
        ' picture clicked. The Problem1 default instance is then the form that click opened.
        Dim beam As Design_beam = Forms.Forms.Design_beam
        beam.Show()
        Click(beam.PictureBox1)
        Dim p As Problem1 = Forms.Forms.Problem1
        ' Loads P1 = 10 and P2 = 20 with stretches x = 1, y = 2 and z = 3. The reactions checked
        ' below, 24 and 6, add up to P1 + P2 = 30.
        p.txtp1.Text = "10" : p.txtp2.Text = "20"
        p.txtx.Text = "1" : p.txty.Text = "2" : p.txtz.Text = "3"
        Return p
    End Function

    <Fact>
    Public Sub Problem1CalculatesReactionsFiguresAndDiagramsThenClearsAndResets()
        Dim p As Problem1 = OpenProblem1()
        p.si.Checked = True
        ' Reactions sets the units that Calculate then shows.
        Click(p.btnAddPL)
        ' Reactions also reveals the reset button.
        Assert.True(p.btnreset.Visible)
        Click(p.UFlatButton2)
        Assert.Equal("R1 = 24 kN" & vbCrLf & vbCrLf & "R2 = 6 kN", p.lblreac.Text)
        Assert.Equal("24 kN", p.Labelr1.Text)
        Assert.Equal("3 m", p.Labelz.Text)
        Assert.Contains(Color.Aqua.ToArgb(), Colours(p.pic_sfd.Image))
        Assert.Contains(Color.Snow.ToArgb(), Colours(p.pic_bmd.Image))
        ' The shear diagram is scaled by the shear range, r1 + P1 = 34 kN: its 24 kN from -10 to
        ' 14 take 24 / 34 of the picture's height, inside it.
        Dim sfd As RectangleF = CType(Field(p, "SFD"), Drawing2D.GraphicsPath).GetBounds()
        ' The height is compared to one decimal place, against the picture's height less 2.
        Assert.Equal(24 / 34 * (p.pic_sfd.Height - 2), sfd.Height, 1)
        Assert.InRange(sfd.Top, 0, p.pic_sfd.Height - sfd.Height)
        Click(p.btns)
        ' The shear and moment lists give 1000 times the kN figures, so the first shear, −10 kN,
        ' reads −10000.
        Assert.StartsWith("Va = -10000" & vbCrLf, p.txtS.Text)
        Click(p.btnm)
        ' Mb = −P1·x = −10, Mc = −10 + 14·y = 18, and Md = 18 − 6·z = 0, each times 1000.
        Assert.Equal("Ma = 0" & vbCrLf & "Mb = -10000" & vbCrLf & "Mc = 18000" & vbCrLf & "Md = 0", p.TextBox1.Text)
        ' The diagram's point under P2 has the same moment.
        p.makemom()
        ' Point 2 of the moment path lies at x + y = 3 along the beam, where P2 stands.
        Assert.Equal(New PointF(3, 18000), CType(Field(p, "BMD"), Drawing2D.GraphicsPath).PathPoints(2))
        Click(p.UFlatButton3)
        ' UFlatButton3 clears the shear picture, so its Aqua line is gone.
        Assert.DoesNotContain(Color.Aqua.ToArgb(), Colours(p.pic_sfd.Image))
        Click(p.btnreset)
        ' Joining the five texts checks that every input box is empty in one assertion.
        Assert.Equal("", p.txtp1.Text & p.txtp2.Text & p.txtx.Text & p.txty.Text & p.txtz.Text)
    End Sub

    <Fact>
    Public Sub Problem1SavesItsInputFileAndClosesBackToSelectABeam()
        Dim p As Problem1 = OpenProblem1()
        ' A unique temporary name keeps runs from sharing a file. Finally deletes it even when an
        ' assertion fails.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "problem1-" & Guid.NewGuid().ToString("N") & ".txt")
        Try
            Using dialogs As New ModalWatcher With {.FileAnswer = file}
                Click(p.btnsave)
            End Using
            Dim text As String = IO.File.ReadAllText(file)
            ' Each saved line is indented four spaces and ends in CR LF.
            Assert.Contains("    P1 = 10    P2 = 20" & vbCrLf, text)
            Assert.Contains("    x = 1    y = 2    z = 3" & vbCrLf, text)
        Finally
            IO.File.Delete(file)
        End Try
        ' UFlatButton1 disposes Problem1 and shows Design_beam again.
        Click(p.UFlatButton1)
        Assert.True(p.IsDisposed)
        Assert.True(Forms.Forms.Design_beam.Visible)
    End Sub

    <Fact>
    Public Sub Problem1WithoutUnitsSaysWrongSelectionAndTextShowsTheBalloon()
        Dim p As Problem1 = OpenProblem1()
        Using boxes As New ModalWatcher
            Click(p.btnAddPL)
            ' Single also proves that exactly one message box appeared.
            Assert.StartsWith("You may not have entered correct sytem of units.", boxes.Messages.Single())
            ' With units but an empty box, Reactions says so too.
            p.si.Checked = True
            p.txtz.Text = ""
            Click(p.btnAddPL)
            Assert.Equal("Please Enter any Numeric values", boxes.Messages(1))
        End Using
        ' After a failed Reactions the results group stays hidden.
        Assert.False(p.GroupBox3.Visible)
        ' Text in a number box raises the balloon at once, with no button pressed. A mouse press
        ' in that box removes it.
        p.txty.Text = "two"
        Assert.Equal("Invalid Input", Balloon(p).ToolTipTitle)
        MouseDown(p.txty)
        Assert.Null(Balloon(p))
    End Sub

    <Fact>
    Public Sub Problem3CalculatesFromButtonAndMenuAndHidesResultsOnABadEntry()
        Dim beam As Design_beam = Forms.Forms.Design_beam
        beam.Show()
        Click(beam.PictureBox3)
        Dim p As Problem3 = Forms.Forms.Problem3
        ' Problem3 is opened from Design_beam's third picture and given SI units.
        p.SI.Checked = True
        p.txtp1.Text = "10" : p.txtp2.Text = "5" : p.txtd1.Text = "2"
        p.txtd2.Text = "2" : p.txtd3.Text = "1" : p.txtw.Text = "1"
        p.Button1.PerformClick()
        ' The reactions sum to 20 N: the two point loads' 15 plus 5 from w.
        Assert.Equal("R1 = 5.625 N" & vbCrLf & vbCrLf & "R2 = 14.375 N", p.lblreac.Text)
        ' Label10 shows the middle stretch, from d1 = 2 to d1 + d2 = 4.
        Assert.Equal("2 <= x <= 4", p.Label10.Text)
        Assert.True(p.GroupBox3.Visible)
        ' Clearing the label first shows that the menu item recalculates, rather than leaving the
        ' button's result in place.
        p.lblreac.Text = ""
        p.tsmiCalc.PerformClick()
        Assert.StartsWith("R1 = 5.625 N", p.lblreac.Text)
        Click(p.PictureBox1)
        Assert.Single(Application.OpenForms.OfType(Of Problem3pic))
        ' A non-numeric w gives one message box and hides the results group again.
        p.txtw.Text = "w"
        Using boxes As New ModalWatcher
            p.Button1.PerformClick()
            Assert.Single(boxes.Messages)
        End Using
        Assert.False(p.GroupBox3.Visible)
    End Sub

    <Fact>
    Public Sub Probb4TakesTheUnitsThenProblem4CalculatesAndReturns()
        Dim beam As Design_beam = Forms.Forms.Design_beam
        beam.Show()
        Click(beam.PictureBox4)
        Dim units As probb4 = Forms.Forms.probb4
        ' The units dialog raises its Caps Lock balloon as soon as it opens.
        Assert.Equal("Caps Lock is Off", Balloon(units).ToolTipTitle)
        units.TXT1.Text = "SI"
        ' OK with "SI" hides the dialog and shows Problem4.
        units.OK_Button.PerformClick()
        Assert.False(units.Visible)
        Dim p As Problem4 = Forms.Forms.Problem4
        Assert.True(p.Visible)
        p.txtx.Text = "2" : p.txty.Text = "4" : p.txtz.Text = "2" : p.txtn.Text = "10"
        Click(p.UFlatButton1)
        ' Here three line breaks stand between R1 and R2, where Problem1 has two.
        Assert.Equal("R1 = 20 N" & vbCrLf & vbCrLf & vbCrLf & "R2 = 20 N", p.lblreac.Text)
        ' Mc = R1·x = 20·2 = 40 N.m.
        Assert.Contains("Mc = 40  N.m", p.lblsecbb.Text)
        Assert.EndsWith("Md = 0  N.m", p.lblseccc.Text)
        ' Button27 disposes Problem4 and shows Design_beam again.
        p.Button27.PerformClick()
        Assert.True(p.IsDisposed)
        Assert.True(beam.Visible)
    End Sub

    <Fact>
    Public Sub Probb4CancelWarnsAndStillOpensProblem4()
        Dim units As probb4 = Forms.Forms.probb4
        units.Show()
        Using boxes As New ModalWatcher
            ' Cancel shows one warning, yet Problem4 still opens afterwards.
            units.Cancel_Button.PerformClick()
            Assert.Single(boxes.Messages)
        End Using
        Assert.True(Forms.Forms.Problem4.Visible)
    End Sub

    <Fact>
    Public Sub CantileverAndUdlScreensCalculateWhatTheirCommentsState()
        Dim cant As Cantsimp = Forms.Forms.Cantsimp
        cant.Show()
        cant.txtw.Text = "10" : cant.txtl.Text = "3"
        ' A point load at the free end: the reaction is w = 10 and the moment w·l = 30.
        Click(cant.btncalc)
        Assert.Equal(" Reaction is: 10", cant.lblr1.Text)
        Assert.Equal("Moment is: 30", cant.lblm.Text)

        Dim cudl As cantudl = Forms.Forms.cantudl
        cudl.Show()
        cudl.txtw.Text = "2" : cudl.txtl.Text = "5"
        ' A uniform load over the whole length: the reaction is 2·5 = 10 and the moment 2·5²/2 =
        ' 25.
        Click(cudl.btncalc)
        Assert.Equal("Reaction: 10", cudl.lblr1.Text)
        Assert.Equal("Moment is: 25", cudl.lblm.Text)

        Dim udl As udlform = Forms.Forms.udlform
        udl.Show()
        udl.txtw.Text = "10" : udl.txtl.Text = "6" : udl.txtx.Text = "3"
        ' Simply supported under a uniform load: R1 = w·l/2 = 30 and the moment is w·l²/8 = 45.
        ' The second calculation's reactions, 7.5 and 22.5, sum to w·x = 30.
        Click(udl.btncalc)
        Assert.Equal("R1 = 30", udl.lblr1.Text)
        Assert.Equal("Moment is: 45", udl.lblm.Text)
        Click(udl.UFlatButton1)
        Assert.Equal("R1 = 7.5", udl.lblu1r1.Text)
        Assert.Equal("R2 = 22.5", udl.lblu1r2.Text)

        Dim uvl As uvlform = Forms.Forms.uvlform
        uvl.Show()
        uvl.txtw.Text = "6" : uvl.txtl.Text = "3"
        ' For the varying load, R1 = w·l/6 = 3 and R2 = w·l/3 = 6. The moment 3.4641 is w·l²/(9√3)
        ' = 54/15.588.
        Click(uvl.btncalc)
        Assert.Equal("R1= 3", uvl.lblr1.Text)
        Assert.Equal("R2= 6", uvl.lblr2.Text)
        Assert.Equal(" Moment is: 3.4641", uvl.lblm.Text)
        uvl.txtw2.Text = "6" : uvl.txtl2.Text = "4" : uvl.txtx2.Text = "1"
        Click(uvl.UFlatButton1)
        Assert.Equal("Moment is: 8", uvl.lblm2.Text)
    End Sub

    <Fact>
    Public Sub TheirBalloonsShowOnTextAndADisabledCalculateStaysStill()
        Dim udl As udlform = Forms.Forms.udlform
        udl.Show()
        udl.txtw.Text = "ten"
        Assert.Equal("Invalid Input", Balloon(udl).ToolTipTitle)
        ' Calculate stays disabled while any of the inputs is text.
        Assert.False(udl.btncalc.Enabled)
        ' A valid load leaves Calculate off while the length is still text.
        udl.txtl.Text = "six"
        udl.txtw.Text = "10"
        Assert.False(udl.btncalc.Enabled)
        Dim cudl As cantudl = Forms.Forms.cantudl
        cudl.Show()
        cudl.txtl.Text = "5"
        ' Emptying a box raises the numeric-values balloon. A mouse press in the box clears it.
        cudl.txtl.Text = ""
        Assert.Equal("Please Enter any Numeric values", Balloon(cudl).ToolTipTitle)
        MouseDown(cudl.txtl)
        Assert.Null(Balloon(cudl))
    End Sub
End Class

Imports Super_Beam_Calc
Imports Forms = Super_Beam_Calc.My.MyProject

''' <summary>
''' Super Beam Calc as it starts: the splash, Select a Beam with its menus and tray icon, Options,
''' About, Help, the input balloons and OzProgressBar.
''' </summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with the working directory
    ''' at StartFolder, the folder from which Help finds its page.
    ''' </summary>
    Public Sub New()
        Environment.CurrentDirectory = StartFolder
    End Sub

    ''' <summary>
    ''' Dialog1 is often only touched and never shown, so it is not in Application.OpenForms and
    ''' CloseAll would leave it alone; the three options are unticked here so that they don't carry
    ''' over into the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Forms.Dialog1.ontop.Checked = False
        Forms.Forms.Dialog1.nvrminfrm.Checked = False
        Forms.Forms.Dialog1.chkmer.Checked = False
        CloseAll()
    End Sub

    ''' <summary>
    ''' Returns the first visible open form of type T, or Nothing; a form that has only hidden
    ''' itself, such as Select a Beam in the tray, doesn't count.
    ''' </summary>
    Private Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible)
    End Function

    <Fact>
    Public Sub SplashStepsItsBarsThenOpensSelectABeamWithItsAnimationAndTrayIcon()
        Dim splash As SplashScreen = Forms.Forms.SplashScreen
        splash.Show()
        ' PumpUntil throws TimeoutException if the bar hasn't reached 90 within 3000 ms, which
        ' fails the test before Select a Beam is awaited.
        PumpUntil(Function() splash.progbar1.BarTop.BarValue = 90, 3000)
        PumpUntil(Function() OpenForm(Of Design_beam)() IsNot Nothing, 10000)
        Assert.True(splash.IsDisposed)
        Dim beam As Design_beam = OpenForm(Of Design_beam)()
        Assert.True(beam.ntfSystemInfo.Visible)
        ' The label's width is sampled, then messages are pumped for 200 ms; a different width
        ' afterwards shows that the animation is running.
        Dim width As Integer = beam.Label1.Width
        Pump(200)
        Assert.NotEqual(width, beam.Label1.Width)
    End Sub

    <Fact>
    Public Sub EachPictureOpensItsBeamScreen()
        Dim beam As Design_beam = Forms.Forms.Design_beam
        beam.Show()
        ' Click calls OnClick through reflection, so a picture still takes the click after Select
        ' a Beam has hidden itself.
        Click(beam.PictureBox1)
        Assert.NotNull(OpenForm(Of Problem1)())
        Assert.False(beam.Visible)
        Click(beam.PictureBox2)
        Assert.NotNull(OpenForm(Of frmMain)())
        Click(beam.PictureBox3)
        Assert.NotNull(OpenForm(Of Problem3)())
        Click(beam.PictureBox4)
        Assert.NotNull(OpenForm(Of probb4)())
    End Sub

    <Fact>
    Public Sub MenusOpenWhatTheyNameAndExitAsksFirst()
        Dim beam As Design_beam = Forms.Forms.Design_beam
        beam.Show()
        beam.UnitConverterToolStripMenuItem2.PerformClick()
        Assert.NotNull(OpenForm(Of Unit)())
        beam.CalculatorToolStripMenuItem2.PerformClick()
        Assert.NotNull(OpenForm(Of Calci)())
        beam.HelpToolStripMenuItem2.PerformClick()
        Assert.NotNull(OpenForm(Of Help)())
        beam.AboutUsToolStripMenuItem1.PerformClick()
        Assert.NotNull(OpenForm(Of About)())
        ' Every form is disposed here, Select a Beam included, so the default instance is read
        ' again before the second menu is tried.
        CloseAll()

        beam = Forms.Forms.Design_beam
        beam.Show()
        ' These are the other menu's items for the same three windows, and all three stay open
        ' together.
        For Each item As ToolStripItem In {beam.UnitConverterToolStripMenuItem, beam.CalculatorToolStripMenuItem, beam.AboutToolStripMenuItem}
            item.PerformClick()
        Next
        Assert.NotNull(OpenForm(Of Unit)())
        Assert.NotNull(OpenForm(Of Calci)())
        Assert.NotNull(OpenForm(Of About)())

        ' The first close only hides it to the tray, and the tray icon brings it back.
        beam.Close()
        Assert.False(beam.Visible)
        Assert.False(beam.IsDisposed)
        ' Calls the NotifyIcon's protected OnDoubleClick, as a double-click on the tray icon
        ' would.
        Raise(beam.ntfSystemInfo, "OnDoubleClick", EventArgs.Empty)
        Assert.True(beam.Visible)
        beam.Hide()
        beam.BeamCalcToolStripMenuItem.PerformClick()
        Assert.True(beam.Visible)

        ' Exit opens SURE first; No disposes it and leaves Select a Beam showing, while Yes at 140
        ' closes every form and hides the tray icon.
        beam.ExitToolStripMenuItem.PerformClick()
        Dim sure As SURE = OpenForm(Of SURE)()
        Click(sure.btnno)
        Assert.True(sure.IsDisposed)
        Assert.True(beam.Visible)
        beam.ExitToolStripMenuItem.PerformClick()
        Click(OpenForm(Of SURE)().btnyes)
        Assert.Empty(Application.OpenForms)
        Assert.False(beam.ntfSystemInfo.Visible)
    End Sub

    <Fact>
    Public Sub ExitYesOnAFreshStartClosesEveryForm()
        ' Runs the Yes path with no other window opened and no hide-and-restore done first.
        Dim beam As Design_beam = Forms.Forms.Design_beam
        beam.Show()
        beam.ExitToolStripMenuItem.PerformClick()
        Click(OpenForm(Of SURE)().btnyes)
        Assert.Empty(Application.OpenForms)
        Assert.False(beam.ntfSystemInfo.Visible)
    End Sub

    <Fact>
    Public Sub OptionsTakeEffectAsSelectABeamReadsThem()
        Dim options As Dialog1 = Forms.Forms.Dialog1
        options.ontop.Checked = True
        options.nvrminfrm.Checked = True
        options.chkmer.Checked = True
        Dim beam As Design_beam = Forms.Forms.Design_beam
        beam.Show()
        Assert.True(beam.TopMost)
        Assert.NotNull(Field(beam, "agentCharacter"))
        For Each picture As PictureBox In {beam.PictureBox1, beam.PictureBox2, beam.PictureBox3, beam.PictureBox4}
            Click(picture)
            Assert.True(beam.Visible, picture.Name)
        Next
    End Sub

    ''' <summary>Runs act on the modal dialog T from inside its own loop, once it shows.</summary>
    Private Shared Sub OnceShown(Of T As Form)(ByVal act As Action(Of T))
        ' Timer ticks still run inside a modal dialog's own message loop; the timer is disposed
        ' before act runs, so a later tick can't run act a second time while the dialog is still
        ' open.
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  If OpenForm(Of T)() Is Nothing Then Return
                                  poll.Dispose()
                                  act(OpenForm(Of T)())
                              End Sub
        poll.Start()
    End Sub

    <Fact>
    Public Sub OptionsKeepTheirTicksAfterOKAndTheNextMenuObeysThem()
        Dim beam As Design_beam = Forms.Forms.Design_beam
        beam.Show()
        ' Queued before the menu click, since that click returns only after OK has closed the
        ' dialog.
        OnceShown(Of Dialog1)(Sub(options)
                                  options.nvrminfrm.Checked = True
                                  options.OK_Button.PerformClick()
                              End Sub)
        beam.OptionsToolStripMenuItem1.PerformClick()
        beam.UnitConverterToolStripMenuItem2.PerformClick()
        Assert.NotNull(OpenForm(Of Unit)())
        ' With nvrminfrm ticked through OK, opening the unit converter leaves Select a Beam
        ' visible.
        Assert.True(beam.Visible)
        Dim ticked As Boolean
        ' The second opening reads the tick and cancels, so ticked is set by the time the click at
        ' 199 returns.
        OnceShown(Of Dialog1)(Sub(options)
                                  ticked = options.nvrminfrm.Checked
                                  options.Cancel_Button.PerformClick()
                              End Sub)
        beam.OptionsToolStripMenuItem1.PerformClick()
        Assert.True(ticked)
    End Sub

    <Fact>
    Public Sub TheSecondCloseTakesTheTrayIconAwayWithTheForm()
        Dim beam As Design_beam = Forms.Forms.Design_beam
        beam.Show()
        ' The first Close hides the form to the tray, the double-click restores it, and only the
        ' second Close disposes it.
        beam.Close()
        Raise(beam.ntfSystemInfo, "OnDoubleClick", EventArgs.Empty)
        beam.Close()
        Assert.True(beam.IsDisposed)
        ' Under Mono a tray icon still shown after its form is gone keeps the process from ending.
        Assert.False(beam.ntfSystemInfo.Visible)
    End Sub

    <Fact>
    Public Sub AboutAnimatesAndClosesFromItsButton()
        Dim about As About = Forms.Forms.About
        about.Show()
        ' Both private animation fields are read, then messages are pumped for 300 ms; each field
        ' must have moved.
        Dim start As Integer = CInt(Field(about, "ballPositionX"))
        Dim shift As Integer = CInt(Field(about, "currentGradientShift"))
        Pump(300)
        Assert.NotEqual(start, CInt(Field(about, "ballPositionX")))
        Assert.NotEqual(shift, CInt(Field(about, "currentGradientShift")))
        Click(about.UFlatButton1)
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpFindsHelpHtmFromTheStartFolder()
        ' Help says so in a message box when it can't find the page.
        Using boxes As New ModalWatcher
            ' A box shown during Show runs its own modal loop, in which the watcher records the
            ' box's text and closes it, so Show returns before the assert.
            Forms.Forms.Help.Show()
            Assert.Empty(boxes.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub NonNumericEntryShowsTheBalloonAndAClickInTheBoxRemovesIt()
        Dim beam As frmMain = Forms.Forms.frmMain
        beam.Show()
        ' The form's TT1 balloon field shows the balloon; Balloon reads its mTip ToolTip, which is
        ' Nothing again once the mouse-down is raised.
        beam.txtL.Text = "ten"
        Assert.Equal("Invalid Input", Balloon(beam).ToolTipTitle)
        MouseDown(beam.txtL)
        Assert.Null(Balloon(beam))
    End Sub

    <Fact>
    Public Sub OzProgressBarDrawsEachBarTypeUpToItsValue()
        ' For each BarType the bar is drawn at 60 of 0 to 100, and some pixel inside the first 60
        ' % must differ from BackColor; with a width of 100 the columns checked are 1 to 58,
        ' keeping clear of the one-pixel edge.
        Using form As New Form, bar As New OzProgressBar
            form.Controls.Add(bar)
            form.Show()
            bar.BarColor = Color.Red
            bar.Minimum = 0
            bar.Maximum = 100
            bar.Value = 60
            For Each type As OzProgressBar.BarTypeConstants In [Enum].GetValues(GetType(OzProgressBar.BarTypeConstants))
                bar.BarType = type
                Dim bmp As New Bitmap(bar.Width, bar.Height)
                bar.DrawToBitmap(bmp, New Rectangle(0, 0, bar.Width, bar.Height))
                ' Something other than the back colour is drawn in the filled part.
                Dim filled As Boolean = Enumerable.Range(1, CInt(bar.Width * 0.6) - 2).Any(Function(px) Enumerable.Range(1, bar.Height - 2).Any(Function(py) bmp.GetPixel(px, py).ToArgb() <> bar.BackColor.ToArgb()))
                Assert.True(filled, type.ToString)
            Next
            ' The fraction counts from Minimum: 10 to 20 at 10 is 0, and at 15 half.
            bar.Value = 15
            bar.Maximum = 20
            bar.Minimum = 10
            For Each pair As Integer() In {New Integer() {10, 0}, New Integer() {15, 50}}
                bar.Value = pair(0)
                ' Each value is drawn before ActualPercentage is compared to six decimal places.
                bar.DrawToBitmap(New Bitmap(bar.Width, bar.Height), New Rectangle(0, 0, bar.Width, bar.Height))
                Assert.Equal(pair(1), bar.ActualPercentage, 6)
            Next
        End Using
    End Sub
End Class

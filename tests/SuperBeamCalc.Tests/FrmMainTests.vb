Imports Super_Beam_Calc
Imports Forms = Super_Beam_Calc.My.MyProject

''' <summary>
''' The simply supported beam with n point loads, driven from frmMain's buttons in the order its
''' summary gives, on L = 10 with 10 at x = 2 and 20 at x = 6.
''' </summary>
Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' Read when the test class is built, so each test works on the default frmMain of that moment.
    ''' </summary>
    Private ReadOnly beam As frmMain = Forms.Forms.frmMain

    Public Sub New()
        beam.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' The P boxes that Add Point Load creates, read by name from the form's txtP array, which is
    ''' rebuilt on each press.
    ''' </summary>
    Private Function Boxes() As TextBox()
        Return CType(Field(beam, "txtP"), TextBox())
    End Function

    ''' <summary>Add Point Load, the example typed in, and Enter Values.</summary>
    Private Sub EnterExample()
        ' The count is picked before Add Point Load makes that many box pairs.
        beam.cbno.SelectedItem = "2"
        Click(beam.btnAddPL)
        beam.txtL.Text = "10"
        ' Typed out of order: Enter Values sorts the loads by position.
        Boxes()(0).Text = "20" : CType(Field(beam, "txtx"), TextBox())(0).Text = "6"
        Boxes()(1).Text = "10" : CType(Field(beam, "txtx"), TextBox())(1).Text = "2"
        ' Enter Values reads the boxes, sorts the loads by position and adds L as the last x.
        Click(beam.btneval)
    End Sub

    <Fact>
    Public Sub AddPointLoadMakesABoxPairPerLoadAndLocksTheCountUntilReset()
        beam.cbno.SelectedItem = "3"
        Click(beam.btnAddPL)
        ' Three loads give three P boxes, all placed in gbInput.
        Assert.Equal(3, Boxes().Length)
        Assert.True(Boxes().All(Function(b) b.Parent Is beam.gbInput))
        ' The count stays locked until UFlatButton1 resets the form.
        Assert.False(beam.cbno.Enabled)
        Click(beam.UFlatButton1)
        Assert.True(beam.cbno.Enabled)
        ' A new count's boxes replace the earlier ones: the group keeps txtL and two pairs.
        beam.cbno.SelectedItem = "2"
        Click(beam.btnAddPL)
        ' Five text boxes means txtL plus the two new P and x pairs, so the three earlier pairs
        ' were removed.
        Assert.Equal(5, beam.gbInput.Controls.OfType(Of TextBox)().Count())
    End Sub

    <Fact>
    Public Sub ShowValuesListsLoadsThenPositionsWithLLast()
        EnterExample()
        Using boxes As New ModalWatcher
            Click(beam.btnsval)
            ' One message lists the loads in sorted order, a gap, then the positions 2 and 6 and
            ' the end L = 10.
            Assert.Equal({"P =" & vbCrLf & "10" & vbCrLf & "20" & vbCrLf & vbCrLf & vbCrLf & "x = " & vbCrLf & "2" & vbCrLf & "6" & vbCrLf & "10" & vbCrLf}, boxes.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ReactionsShearMomentAndPointsFollowTheExample()
        EnterExample()
        Click(beam.btnreac)
        ' This is the module tests' example: R1 = 8 + 8 = 16 and R2 = 2 + 12 = 14.
        Assert.Equal("R1 = 16", beam.lblRT1.Text)
        Assert.Equal("R2 = 14", beam.lblRT2.Text)
        Click(beam.btns)
        ' One shear value per line after a header: 16, 16 − 10, 6 − 20, and 0 after R2.
        Assert.Equal("Shear is " & vbCrLf & "16" & vbCrLf & "6" & vbCrLf & "-14" & vbCrLf & "0" & vbCrLf, beam.txtS.Text)
        Click(beam.btnm)
        ' Moments 0, 16·2, 32 + 6·4 and 56 − 14·4. The largest, 56, goes to lblMaxMoment, and zero
        ' shear lies at x = 6, where the shear turns from 6 to −14.
        Assert.Equal("Moment is:" & vbCrLf & "0" & vbCrLf & "32" & vbCrLf & "56" & vbCrLf & "0" & vbCrLf, beam.txtM.Text)
        Assert.Equal("Max Moment is: " & vbCrLf & "56", beam.lblMaxMoment.Text)
        Assert.Equal("Zero Shear is: 6", beam.lblZeroShear.Text)
        Click(beam.btnpts)
        ' Points are PointF texts separated by two spaces, with two spaces also after the last.
        Assert.StartsWith("Shear points are" & vbCrLf & New PointF(0, 0).ToString & "  " & New PointF(0, 16).ToString, beam.txtSPt.Text)
        Assert.EndsWith(New PointF(6, 56).ToString & "  " & New PointF(10, 0).ToString & "  ", beam.txtMPt.Text)
    End Sub

    <Fact>
    Public Sub PlotDrawsBothDiagramsInPicSheet()
        EnterExample()
        ' The buttons are pressed in the form's step order, ending with Plot, UFlatButton2.
        For Each b As UFlatButton In {beam.btnreac, beam.btns, beam.btnm, beam.btnpts, beam.UFlatButton2}
            Click(b)
        Next
        Assert.True(beam.UFlatButton2.Visible AndAlso beam.picSheet.Visible)
        Dim sheet As New Bitmap(beam.picSheet.Image)
        Dim colours As HashSet(Of Integer) = Enumerable.Range(0, sheet.Width).SelectMany(Function(px) Enumerable.Range(0, sheet.Height).Select(Function(py) sheet.GetPixel(px, py).ToArgb())).ToHashSet()
        ' Each colour needs only one pixel somewhere on the sheet to pass.
        Assert.Contains(Color.Aqua.ToArgb(), colours)
        Assert.Contains(Color.Snow.ToArgb(), colours)
    End Sub

    <Fact>
    Public Sub AValueInTxtvalShowsShearAndMomentThereAndTextShowsTheBalloon()
        EnterExample()
        For Each b As UFlatButton In {beam.btnreac, beam.btns, beam.btnm}
            Click(b)
        Next
        ' Setting the text recalculates at once. x = 4 lies between the loads at 2 and 6, so the
        ' shear is 6 and the moment 32 + 6·2 = 44.
        beam.txtval.Text = "4"
        Assert.Equal("Shear is: 6", beam.lblShearVal.Text)
        Assert.Equal("Moment is: " & vbCrLf & "44", beam.lblMomentVal.Text)
        ' A number raises no balloon, while text raises "Invalid Input".
        Assert.Null(Balloon(beam))
        beam.txtval.Text = "four"
        Assert.Equal("Invalid Input", Balloon(beam).ToolTipTitle)
    End Sub

    <Fact>
    Public Sub InputFileLinesParseByTheirLabels()
        Using boxes As New ModalWatcher
            ' A line without a P label gives "" and may show a message box, hence the watcher.
            Assert.Equal("", Input1.StringP("n = 2" & vbCrLf))
            ' StringX takes the x line without its indent and stops at the LF, keeping the CR.
            ' StringLength returns the L line trimmed.
            Assert.Equal("x = 1, 2" & vbCr, Input1.StringX("    x = 1, 2" & vbCrLf & "    L = 9"))
            Assert.Equal("L = 9", Input1.StringLength("    L = 9"))
        End Using
        ' extractData splits the values after "=" on commas and ignores a trailing CR. A single
        ' value gives a one-entry array.
        Assert.Equal({1.0, 2.5, 3.0}, Input1.extractData("P = 1, 2.5, 3" & vbCr))
        Assert.Equal({7.0}, Input1.extractData("P = 7"))
        Assert.Equal(10.6, Input1.extractL("L = 10.6"))
    End Sub

    <Fact>
    Public Sub SaveWritesAnInputFileThatOpenReadsBackForTheCalculation()
        EnterExample()
        ' A unique temporary name, deleted in Finally even when an assertion fails.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "frmMain-" & Guid.NewGuid().ToString("N") & ".txt")
        Try
            Using dialogs As New ModalWatcher With {.FileAnswer = file}
                Click(beam.UFlatButton3)
                Assert.Contains("    P = 10, 20" & vbCrLf, IO.File.ReadAllText(file))
                ' Saved again over it, the file still holds one input.
                Click(beam.UFlatButton3)
                Assert.Single(Text.RegularExpressions.Regex.Matches(IO.File.ReadAllText(file), "End of File"))
            End Using
            ' Once the form is disposed, My.Forms builds a new frmMain, so the opened file alone
            ' supplies its values.
            CloseAll()
            beam.Dispose()
            Dim fresh As frmMain = Forms.Forms.frmMain
            fresh.Show()
            Using dialogs As New ModalWatcher With {.FileAnswer = file}
                Click(fresh.UFlatButton4)
                Assert.Equal(4, dialogs.Messages.Count)
            End Using
            ' After Open, Add Point Load and Enter Values are off and each calculation button is
            ' on. Pressing each in turn gives the typed example's results.
            Assert.False(fresh.btneval.Enabled OrElse fresh.btnAddPL.Enabled)
            For Each b As UFlatButton In {fresh.btnreac, fresh.btns, fresh.btnm, fresh.btnpts, fresh.UFlatButton2}
                Assert.True(b.Enabled, b.Caption)
                Click(b)
            Next
            Assert.Equal("R1 = 16", fresh.lblRT1.Text)
            Assert.Equal("Max Moment is: " & vbCrLf & "56", fresh.lblMaxMoment.Text)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub
End Class

' Turns a simply supported beam with point loads into support reactions, shear and moment values,
' and shear and bending-moment diagrams on a WinForms form. The counts, loads, positions and
' results are shared arrays in the imported calculation modules, which the form fills and reads
' step by step. The steps depend on order: loads are dimensioned and entered, then reactions,
' shear, moment, plot points and finally the drawing, and each step reads arrays written by an
' earlier one. Beam data can also be saved to a file or loaded from one.
#Region "Imports"
Imports Super_Beam_Calc.CalcPX1
Imports Super_Beam_Calc.CalcR
Imports Super_Beam_Calc.CalcS1
Imports Super_Beam_Calc.calcM1
Imports Super_Beam_Calc.calcMS1
Imports Super_Beam_Calc.calcPts1
Imports System.Drawing.Drawing2D
Imports System.Drawing.Graphics
Imports Super_Beam_Calc.Input1
Imports Super_Beam_Calc.SaveFile1
#End Region

Public Class frmMain
#Region " Declararions "
    ''' <summary>
    ''' One load box and one position box per point load, indexed 0 to n-1 and rebuilt whenever the
    ''' load count changes.
    ''' </summary>
    Private txtP() As TextBox
    Private txtx() As TextBox
    Private lblP As Label
    Private lblx As Label
    Dim TT1 As New CBalloonToolTip
    Dim TT2 As New CBalloonToolTip
    ''' <summary>
    ''' Summed support reactions, kept here because getS and Limit read them after get_Total_Reac
    ''' has run.
    ''' </summary>
    Dim totR1 As Double = 0
    Dim totR2 As Double = 0

    'Variables related to drawing
    Private Sheet As Graphics
    Private pen As Pen
    Private bmp As Bitmap
    ''' <summary>
    ''' World-to-pixel transforms: World1 maps the shear diagram onto the upper half of picSheet,
    ''' and World2 maps the moment diagram onto the lower half.
    ''' </summary>
    Dim World1 As Matrix
    Dim World2 As Matrix
    Dim SmoothingMode As System.Drawing.Drawing2D.SmoothingMode
    Dim Xaxis1 As New GraphicsPath
    Dim Yaxis1 As New GraphicsPath
    Dim Xaxis2 As New GraphicsPath
    Dim Yaxis2 As New GraphicsPath
    Dim SFD As New GraphicsPath 'shape to be plotted
    Dim BMD As New GraphicsPath 'shape to be plotted
    ''' <summary>
    ''' World-space bounds of each diagram, set by Limit before the transforms and axes are built
    ''' from them.
    ''' </summary>
    Dim Xmax1 As Single = 0
    Dim Xmin1 As Single = 0
    Dim Ymax1 As Single = 0
    Dim Ymin1 As Single = 0
    Dim Xmax2 As Single = 0
    Dim Xmin2 As Single = 0
    Dim Ymax2 As Single = 0
    Dim Ymin2 As Single = 0
    Dim brush As Brush
#End Region
#Region " Functions "

    ''' <summary>
    ''' CInt of an empty selection gives 0, so with no count chosen the later ReDim calls make empty
    ''' arrays.
    ''' </summary>
    Public Sub getn()
        'SELECT N
        n = CInt(cbno.SelectedItem)

    End Sub

    Public Sub dimAllArr()
        CalcPX1.DimArr()
        ' The text box arrays have one slot per load (indices 0 to n-1).
        ReDim txtP(n - 1)
        ReDim txtx(n - 1)
    End Sub

    Public Sub AddCtrl()
        'Create Labels P() X() and Ts
        'LblS
        lblP = New Label
        With lblP
            .Location = New Drawing.Point(20, 50)
            .Size = New Drawing.Size(25, 20)
            .Text = "P ="
        End With
        gbInput.Controls.Add(lblP)
        'Label X
        lblx = New Label
        With lblx
            .Location = New Drawing.Point(20, 80)
            .Size = New Drawing.Size(25, 20)
            .Text = "x ="
        End With
        gbInput.Controls.Add(lblx)
        'Create and set Add Location and size of Pt() and S()  and Add them to the Gc
        Dim xpos, ypos, i As Integer
        For i = 0 To n - 1
            ypos = 50
            ' Columns sit 50 px apart and each box is 50 px wide, so the boxes touch: load 2 goes
            ' at x = 150, with its P box at y = 50 and its x box at y = 80.
            xpos = 50 + 50 * i
            'TxtP
            txtP(i) = New TextBox
            txtx(i) = New TextBox


            With txtP(i)
                .Location = New Drawing.Point(xpos, ypos)
                .Size = New Drawing.Size(50, 20)
            End With

            'TxtX
            With txtx(i)
                .Location = New Drawing.Point(xpos, ypos + 30)
                .Size = New Drawing.Size(50, 20)
            End With

            'Add to controls

            gbInput.Controls.Add(txtP(i))
            gbInput.Controls.Add(txtx(i))

        Next
    End Sub

    'GET VAL
    Public Sub getVal()

        ' Val reads the leading number and gives 0 for empty or non-numeric text, so a bad entry
        ' becomes a zero load or a zero position.
        L = Val(txtL.Text)
        ' The beam length is stored after the n load positions, so x carries n+1 entries and the
        ' last one is the far support.
        x(n) = L
        Dim i As Integer
        For i = 0 To n - 1
            P(i) = Val(txtP(i).Text)
            x(i) = Val(txtx(i).Text)
        Next

    End Sub

    Public Sub SortArr()
        'SortArrays
        ArrSort()
    End Sub

    Private Sub btnEVal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btneval.Click
        getVal()
        SortArr()
    End Sub

    Public Sub showVal()
        Dim j, i As Integer
        Dim msg As String = "P =" & vbCrLf

        For i = 0 To n - 1
            msg &= P(i).ToString & vbCrLf
        Next

        msg &= vbCrLf
        msg &= vbCrLf
        msg &= "x = " & vbCrLf

        ' The loop runs to n, not n-1, so the beam length stored in x(n) is shown as well.
        For j = 0 To n
            msg &= x(j).ToString & vbCrLf
        Next

        MsgBox(msg)
    End Sub

    Private Sub btnSVal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsval.Click
        showVal()
    End Sub

    Public Sub Reaction()
        ' R2 is worked out first because Rec1 takes it as input. Both arrays are rounded to 3
        ' decimals before they are summed.
        R2 = CalcR.Rec2(P, x, L, n)
        R2 = CalcR.RoundArr(R2, n, 3)
        R1 = CalcR.Rec1(R2, P, n)
        R1 = CalcR.RoundArr(R1, n, 3)
    End Sub

    Public Sub get_Total_Reac()

        totR1 = TotR(R1, n)
        totR2 = TotR(R2, n)
        lblRT1.Text = "R1 = " & totR1.ToString
        lblRT2.Text = "R2 = " & totR2.ToString
    End Sub

    Private Sub btnReac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreac.Click

        Reaction()
        get_Total_Reac()
    End Sub

    'CalcS
    Public Sub getS()
        Dim msg As String
        ' Uses the totals from get_Total_Reac, so reactions must be computed first. The result is
        ' printed as n+2 entries.
        CalcPX1.S = CalcS1.Shear(P, totR1, totR2, n)
        msg = "Shear is "
        msg &= vbCrLf
        msg &= CalcR.PrintArray(CalcPX1.S, n + 2)
        txtS.Text = msg
    End Sub

    Private Sub btnS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btns.Click
        getS()
    End Sub

    'CalMoment
    Public Sub getSM()
        ' SM is built from shear and positions and then passed to Moment in getM, so getSM must
        ' run first.
        CalcPX1.SM = calcM1.SMom(S, x, n)
    End Sub

    Public Sub getM()
        CalcPX1.Mom = calcM1.Moment(SM, n)

    End Sub

    Public Sub printM()
        Dim msg As String
        msg = "Moment is:" & vbCrLf
        msg &= CalcR.PrintArray(CalcPX1.Mom, n + 2)
        txtM.Text = msg
    End Sub

    Public Sub maxMoment()
        Dim zeroX As Double = 0
        Dim bound(3) As Double

        'zero shear
        zeroX = calcMS1.ZeroShearX(S, x, n)
        'bounds
        bound = calcMS1.getMBound(Mom, x, zeroX, n)
        lblMaxMoment.Text = "Max Moment is: " & vbCrLf & calcMS1.getMomentVal(bound(2), bound(3), bound(0), bound(1), zeroX).ToString
        ' ZeroShearX is called again here rather than reusing zeroX. The two calls take the same
        ' inputs.
        lblZeroShear.Text = "Zero Shear is: " & calcMS1.ZeroShearX(S, x, n)

    End Sub

    Private Sub btnM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnm.Click
        getSM()
        getM()
        printM()
        maxMoment()
    End Sub


    'CalcPts
    Public Sub getSPoints()
        CalcPX1.ptShear = calcPts1.getSPts(S, x, n)
    End Sub

    Public Sub printSpts()
        Dim msg As String
        Dim i As Integer
        msg = "Shear points are" & vbCrLf
        ' The shear outline has 2n+4 points, so for n = 2 the indices run 0 to 7. The moment
        ' outline below has n+2 points (0 to 3 for n = 2).
        For i = 0 To 2 * n + 3
            msg &= CalcPX1.ptShear(i).ToString & "  "

        Next
        txtSPt.Text = msg

    End Sub

    Public Sub getMPoints()
        CalcPX1.ptMoment = calcPts1.getMPts(Mom, x, n)

    End Sub

    Public Sub printMPts()
        Dim msg As String
        Dim i As Integer
        msg = "Moment points are" & vbCrLf
        For i = 0 To n + 1
            msg &= CalcPX1.ptMoment(i).ToString & "  "
        Next
        txtMPt.Text = msg
    End Sub

    'Get Values at x
    Public Sub getxval()
        CalcPX1.xval = Val(txtval.Text)
    End Sub

    Public Sub getsVal()
        lblShearVal.Text = "Shear is: " & calcMS1.getShearVal(CalcPX1.S, CalcPX1.x, CalcPX1.xval, CalcPX1.n)
    End Sub

    Public Sub getmVal()
        ' The bounds are stored in CalcPX1.MB and then passed to getMomentVal in the same argument
        ' order that maxMoment uses.
        CalcPX1.MB = calcMS1.getMBound(CalcPX1.Mom, CalcPX1.x, CalcPX1.xval, CalcPX1.n)
        lblMomentVal.Text = "Moment is: " & vbCrLf & calcMS1.getMomentVal(CalcPX1.MB(2), CalcPX1.MB(3), CalcPX1.MB(0), CalcPX1.MB(1), CalcPX1.xval).ToString
    End Sub

    Private Sub txtval_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtval.TextChanged
        ' The tooltip only warns. The calculation below still runs and uses Val of the text, which
        ' is 0 for blank input. It needs S and Mom from the shear and moment steps.
        If Not IsNumeric(txtval.Text) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtval.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtval.Handle.ToInt32)
            TT1.Show(0, txtval.Height - 1, txtval.Handle.ToInt32)
        End If
        getxval()
        getsVal()
        getmVal()
    End Sub

    Private Sub frmMain_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TT1.Destroy()
        TT2.Destroy()
    End Sub

    'Copy OutPut to Input

    Private Sub UFlatButton3_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton3.ClickButton
        CopyOutPut()
        SaveFile1.CreateInput()
        SaveFile1.save()
    End Sub

    Private Sub CopyOutPut()
        Input1.No = CalcPX1.n
        ' PL holds No loads and XL holds No+1 positions, matching the layout of x that ends with
        ' the beam length.
        ReDim Input1.PL(Input1.No - 1)
        ReDim Input1.XL(Input1.No)
        System.Array.Copy(CalcPX1.P, Input1.PL, Input1.No)
        System.Array.Copy(CalcPX1.x, Input1.XL, Input1.No + 1)
        Input1.Length = CalcPX1.L
    End Sub

    Private Sub CopyInput()
        CalcPX1.n = Input1.No
        'Redim here
        Call dimAllArr()
        System.Array.Copy(Input1.PL, CalcPX1.P, Input1.No)
        System.Array.Copy(Input1.XL, CalcPX1.x, Input1.No + 1)
        CalcPX1.L = Input1.Length
    End Sub

    Private Sub UFlatButton4_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton4.ClickButton
        Call Input1.mainOpenInput()
        ' Loaded values never pass through the text boxes, so Enter Values and Add Point Load are
        ' disabled to keep them from overwriting the loaded values with box contents.
        btneval.Enabled = False
        btnAddPL.Enabled = False
        Call CopyInput()
        ' Loaded positions are sorted the same way as typed ones before any calculation uses them.
        Call CalcPX1.ArrSort()

    End Sub

    Private Sub btnclose_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.ClickButton
        Close()
    End Sub

#End Region
#Region "DRAWINF FUNCTION"

    Public Sub Limit()
        ' Adds 10 units above and below the reactions so the shear outline does not touch the
        ' picture edges. Starting x at -0.2 keeps the y axis at x = 0 visible.
        Ymax1 = totR1 + 10
        Ymin1 = -totR2 - 10
        Xmax1 = CalcPX1.L

        Xmin1 = -0.2
        Ymax2 = CalcPX1.maxMomentVal + 10
        Ymin2 = -10
        Xmax2 = CalcPX1.L
        Xmin2 = -0.2
    End Sub

    Public Sub setScaleTrans1()

        World1 = New Matrix
        ' Scale and Translate prepend by default, so points are shifted first and then scaled. The
        ' negative y factor flips the axis, and dividing the height by 2 gives each diagram half
        ' the box. With a height of 402 and a range of 40, the factor is -5: y = Ymax1 maps to
        ' pixel 0, and y = Ymin1 maps to 200.
        World1.Scale((picSheet.Width - 2) / (Xmax1 - Xmin1), -(picSheet.Height - 2) / (2 * (Ymax1 - Ymin1)))
        World1.Translate(-Xmin1, -Ymax1)

    End Sub
    Public Sub setScaleTrans2()

        World2 = New Matrix
        World2.Scale((picSheet.Width - 2) / (Xmax2 - Xmin2), -(picSheet.Height - 2) / (2 * (Ymax2 - Ymin2)))
        ' The extra shift of one full range moves this diagram to the lower half. With Ymax2 = 50,
        ' Ymin2 = -10 and a height of 402, y = 50 maps to pixel 200 and y = -10 maps to pixel 400.
        World2.Translate(-Xmin2, -(Ymax2 - Ymin2) - Ymax2)

    End Sub

    Public Sub MakeAxes1()
        Xaxis1.Reset()
        Yaxis1.Reset()
        'Xaxis
        Xaxis1.AddLine(New PointF(Xmin1, 0), New PointF(Xmax1, 0))
        'Yaxis
        Yaxis1.AddLine(New PointF(0, Ymax1), New PointF(0, Ymin1))
    End Sub
    Public Sub MakeAxes2()
        Xaxis2.Reset()
        Yaxis2.Reset()
        'Xaxis
        Xaxis2.AddLine(New PointF(Xmin2, 0), New PointF(Xmax2, 0))
        'Yaxis
        Yaxis2.AddLine(New PointF(0, Ymax2), New PointF(0, Ymin2))
    End Sub

    ''' <summary>
    ''' CloseFigure joins the last point back to the first so FillPath can shade the area under the
    ''' outline.
    ''' </summary>
    Public Sub MakeShear()
        SFD.Reset()
        SFD.AddLines(ptShear)
        SFD.CloseFigure()
    End Sub
    Public Sub MakeMom()
        BMD.Reset()
        BMD.AddLines(ptMoment)
        BMD.CloseFigure()
    End Sub
    Public Sub Smooth()
        SmoothingMode = Drawing.Drawing2D.SmoothingMode.AntiAlias
    End Sub

    Public Sub PlotSFD()
        ' Transform changes the path in place, so the paths must be rebuilt by MakeAxes1 and
        ' MakeShear before each call. Running this twice on the same paths would scale them twice.
        Xaxis1.Transform(World1)
        pen.Color = Color.Red
        Sheet.DrawPath(pen, Xaxis1)
        Yaxis1.Transform(World1)
        pen.Color = Color.Red
        Sheet.DrawPath(pen, Yaxis1)
        pen.Color = Color.DarkMagenta
        SFD.Transform(World1)
        ' The fill goes first and the outline second, so the outline is drawn on top of the
        ' shading.
        brush = Brushes.Aqua
        Sheet.FillPath(brush, SFD)
        Sheet.DrawPath(pen, SFD)

    End Sub

    Public Sub PlotBMD()
        Xaxis2.Transform(World2)
        pen.Color = Color.Red
        Sheet.DrawPath(pen, Xaxis2)
        Yaxis2.Transform(World2)
        pen.Color = Color.Red
        Sheet.DrawPath(pen, Yaxis2)
        pen.Color = Color.LightSeaGreen
        BMD.Transform(World2)
        brush = Brushes.Snow
        Sheet.FillPath(brush, BMD)
        Sheet.DrawPath(pen, BMD)

    End Sub

    Public Sub getbmp()
        ' Creates a new bitmap sized to the picture box. setSheet must run after this because its
        ' Graphics draws on this bitmap.
        bmp = New Bitmap(picSheet.Width, picSheet.Height)
        picSheet.Image = bmp
    End Sub

    Public Sub setbmp()
        picSheet.Image = bmp
    End Sub

    Public Sub setSheet()
        Sheet = Graphics.FromImage(bmp)
        pen = New Drawing.Pen(Color.DarkBlue)
    End Sub

    ''' <summary>
    ''' Order matters: the transform must exist before the paths are built and transformed, and the
    ''' image is reassigned at the end so the picture box shows the drawing.
    ''' </summary>
    Public Sub ShearAllPlot()
        setScaleTrans1()
        MakeAxes1()
        MakeShear()
        PlotSFD()
        setbmp()
    End Sub


    Public Sub MomAllPlot()
        setScaleTrans2()
        MakeAxes2()
        MakeMom()
        PlotBMD()
        setbmp()
    End Sub
    Public Sub ClearSheet()
        ' Fills the shared bitmap with the picture box background.
        Sheet.Clear(picSheet.BackColor)
    End Sub

#End Region
#Region "EVENTS"
    Private Sub frmMain_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' The key goes through Asc and back through Chr unchanged. A character code of 0 is marked
        ' handled so it is not passed on.
        Dim keyascii As Short = CShort(Asc(EventArgs.KeyChar))
        ShowActive(Me.ActiveControl)
        RefreshColor(Me)
        EventArgs.KeyChar = Chr(keyascii)
        If keyascii = 0 Then EventArgs.Handled = True
    End Sub

    Private Sub frmMain_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        TT1.Destroy()
    End Sub
#End Region

    ''' <summary>
    ''' The same warning balloon as for txtval, but it only warns and does not recalculate.
    ''' </summary>
    Private Sub txtL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtL.TextChanged
        If Not IsNumeric(txtL.Text) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtL.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtL.Handle.ToInt32)
            TT1.Show(0, txtL.Height - 1, txtL.Handle.ToInt32)
        End If
    End Sub

    Private Sub txtL_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtL.MouseDown
        ' Clicking the length box removes any balloon that is still showing.
        TT1.Destroy()
    End Sub


    Private Sub btnpts_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpts.ClickButton
        getSPoints()
        getMPoints()
        printSpts()
        printMPts()

    End Sub

    ''' <summary>
    ''' AddCtrl fills the arrays that dimAllArr sized from n. The count is then locked so n cannot
    ''' change after the boxes exist. The boxes and labels of an earlier count come off the group
    ''' first, or they would stay over the new ones.
    ''' </summary>
    Private Sub btnAddPL_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPL.ClickButton
        If txtP IsNot Nothing Then
            For i As Integer = 0 To txtP.Length - 1
                gbInput.Controls.Remove(txtP(i))
                gbInput.Controls.Remove(txtx(i))
            Next
        End If
        gbInput.Controls.Remove(lblP)
        gbInput.Controls.Remove(lblx)
        getn()
        dimAllArr()
        AddCtrl()
        ' Locking the combo keeps n matching the number of boxes that getVal reads from.
        cbno.Enabled = False
    End Sub

    Private Sub btneval_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btneval.ClickButton
        getVal()
        SortArr()

    End Sub

    Private Sub btnsval_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsval.ClickButton
        showVal()

    End Sub

    Private Sub btnreac_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreac.ClickButton
        Reaction()

        get_Total_Reac()
    End Sub

    Private Sub btns_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btns.ClickButton
        getS()
    End Sub

    Private Sub btnm_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnm.ClickButton
        getSM()
        getM()
        printM()
        maxMoment()
    End Sub

    Private Sub UFlatButton2_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton2.ClickButton
        ' Builds a fresh bitmap and Graphics on every click, then sets the limits before either
        ' transform is built, because both read the bounds.
        getbmp()
        setSheet()
        Limit()
        ShearAllPlot()
        MomAllPlot()

    End Sub

    Private Sub UFlatButton1_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton1.ClickButton
        ' Clears the length and count and unlocks the count combo so a new set of load boxes can
        ' be made with Add Point Load.
        txtL.Text = ""
        cbno.Text = ""
        cbno.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Redraws on the existing Sheet, so a bitmap and Graphics must already exist from an
        ' earlier plot.
        Limit()
        ShearAllPlot()
        MomAllPlot()

    End Sub

#Region "Updating Focus"
    Public Sub ShowActive(ByRef ctl As System.Windows.Forms.Control)
        'THis routine will keep the control in focus always coloured. i.e. having a red foreground color
        ctl.ForeColor = Color.Red
    End Sub
    ''' <summary>
    ''' Only the form's direct child controls are recoloured. Boxes inside gbInput are part of the
    ''' group's own Controls, not the form's. On Error Resume Next skips any control that throws
    ''' during the loop.
    ''' </summary>
    Public Sub RefreshColor(ByRef frm As System.Windows.Forms.Form)

        'This routine will refresh the color of all controls in the given Form
        Dim Ctl As Control
        On Error Resume Next
        For Each Ctl In frm.Controls
            If Ctl.Equals(Me.ActiveControl) Then
                'On the Active control Set the foreground color to red 
                Ctl.ForeColor = Color.Red
            Else
                'Every other control on the form has black as the foreground color 
                Ctl.ForeColor = Color.Black
            End If
        Next
    End Sub
#End Region

End Class

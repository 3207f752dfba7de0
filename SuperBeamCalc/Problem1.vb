' Takes two point loads and three span lengths for a beam whose left end overhangs its first
' support. It computes the two support reactions, the shear and the bending moment, and shows them
' as text and as filled shear and moment diagrams. Every calculation starts in getval, which reads
' the boxes into shared Double fields; reactions then fills r1 and r2, which several later methods
' read without recomputing. The diagrams are built as GraphicsPaths in world units (metres or
' feet, and loads times 1000). They are then mapped to pixels by the world1 or world2 matrix and
' drawn through Graphics objects onto bitmaps shown in the two picture boxes. The five input boxes
' also raise a balloon tip on non-numeric text and, when chkmer is checked, show an animated
' character.
Imports System.Drawing.Drawing2D

Public Class Problem1
    ''' <summary>
    ''' Stays Nothing until a TextChanged handler runs with chkmer checked. The first such run
    ''' creates it and loads the character into agentCharacter, which the MouseDown handlers test
    ''' before hiding it.
    ''' </summary>
    Private agentController As AgentObjects.Agent
    Private agentCharacter As AgentObjects.IAgentCtlCharacter

    'Input Reading
    Dim x, y, z, pa, pb, r1, r2, va, vb, ma, mb, vc, mc, vd, md As Double
    ''' <summary>
    ''' Set only in btnAddPL. Until it has run they are Nothing, so labels built from them get no
    ''' unit suffix.
    ''' </summary>
    Dim ureac, ul, um As String

    'Graphics
    Dim sheetBMD, sheetSFD As Graphics
    Dim pen As Pen
    Dim bmpSFD, bmpBMD As Bitmap
    Dim originx, originy As Single
    ''' <summary>
    ''' world1 serves the shear plot. world2 is written by three setscaletrans methods, so plotbmd
    ''' uses whichever of them ran last.
    ''' </summary>
    Dim world1, world2 As Matrix
    Dim smoothingmode As SmoothingMode
    ''' <summary>
    ''' Rebuilt from scratch on each run, because GraphicsPath.Transform rewrites the stored points
    ''' in place.
    ''' </summary>
    Dim xaxis1, yaxis1, xaxis2, yaxis2 As New GraphicsPath

    'Tool tips.........................
    Private TT1 As New CBalloonToolTip
    Private TT2 As New CBalloonToolTip
    ''' <summary>
    ''' SFD and BMD hold the diagram outlines in world units until plotSFD or plotbmd transforms
    ''' them to pixels.
    ''' </summary>
    Dim SFD, BMD, SVal As New GraphicsPath
    Dim startpt, endpt As Point
    Dim brush As Brush
    'End of Tool tips.....................

    Public Sub getval()
        ' CDbl throws on non-numeric text, so every caller checks InputIsNumeric first. The factor
        ' 1000 is undone wherever results are shown with units.
        pa = CDbl(txtp1.Text) * 1000
        pb = CDbl(txtp2.Text) * 1000
        x = CDbl(txtx.Text)
        y = CDbl(txty.Text)
        z = CDbl(txtz.Text)
        ' Negative entries are taken as magnitudes, so loads and spans are never negative in the
        ' formulas below.
        pa = Math.Abs(pa)
        pb = Math.Abs(pb)
        x = Math.Abs(x)
        y = Math.Abs(y)
        z = Math.Abs(z)
    End Sub

    ''' <summary>
    ''' getval's CDbl needs a number in each of the five boxes; when one holds none, this says so.
    ''' </summary>
    Private Function InputIsNumeric() As Boolean
        ' VB And evaluates all five tests; any failure gives the one message and False.
        If IsNumeric(txtp1.Text) And IsNumeric(txtp2.Text) And IsNumeric(txtx.Text) And IsNumeric(txty.Text) And IsNumeric(txtz.Text) Then Return True
        MessageBox.Show("Please Enter any Numeric values", "Invalid Input", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return False
    End Function

    Public Sub reactions()
        ' Moments about R2: P1 acts x + y + z from it, P2 acts z from it and R1 acts y + z from
        ' it. Example: P1 = 10, P2 = 20, x = 1, y = 2, z = 3 gives pa = 10000, pb = 20000, r1 =
        ' (60000 + 60000) / 5 = 24000 and r2 = 6000, shown as 24 and 6. With y + z = 0 the Double
        ' division gives Infinity or NaN, not an exception.
        r1 = (pa * (x + y + z) + pb * z) / (y + z)
        r1 = Math.Round(r1, 3)
        ' Vertical equilibrium, using the already rounded r1.
        r2 = pa + pb - r1
        r2 = Math.Round(r2, 3)
        lblreac.Text = "R1 = " & (r1 / 1000) & ureac & vbCrLf & vbCrLf & "R2 = " & (r2 / 1000) & ureac
    End Sub
    Public Sub sectionaa()
        ' Overhang from P1 to R1: shear is -pa throughout, and the moment falls linearly from 0 to
        ' -pa * x (-10000 in the example).
        va = -pa
        vb = -pa
        ma = 0
        mb = -pa * x
        mb = Math.Round(mb, 3)
    End Sub

    Public Sub secbb()
        ' secbb calls reactions itself, while seccc relies on r1 from an earlier call. The
        ' handlers run secbb last, so vb and vc both end as r1 - pa (14000 in the example),
        ' replacing the values from sectionaa and seccc.
        reactions()
        vb = r1 - pa
        vc = vb
        vc = Math.Round(vc, 3)
        mb = -pa * x + r1 * 0
        mb = Math.Round(mb, 3)
        ' Moment at P2 from the left: -10000 * 3 + 24000 * 2 = 18000 in the example.
        mc = -pa * (x + y) + r1 * y
        mc = Math.Round(mc, 3)
    End Sub

    Public Sub seccc()
        ' Right of P2 the shear is r1 - pa - pb, which equals -r2 (-6000 in the example).
        vc = r1 - (pa + pb)
        vd = vc
        mc = -pa * (x + y) + r1 * y
        ' Zero in exact arithmetic, because r1 comes from moments about this point: -60000 +
        ' 120000 - 60000 = 0. The rounded r1 can leave a small remainder.
        md = -pa * (x + y + z) + r1 * (y + z) - pb * z
        mc = Math.Round(mc, 3)
        md = Math.Round(md, 3)
    End Sub

    Public Sub figvalues()
        ' Re-reads and recomputes, so the labels match the boxes as they stand when it is called.
        ' Label1 to Label3 take the length unit and Label4 and Label5 the force unit.
        getval()
        reactions()
        Labelx.Text = x & ul
        Labely.Text = y & ul
        Labelz.Text = z & ul
        Labelp1.Text = (pa / 1000) & ureac
        Labelp2.Text = (pb / 1000) & ureac
        Labelr1.Text = (r1 / 1000) & ureac
        Labelr2.Text = (r2 / 1000) & ureac
        Label1.Text = ul
        Label2.Text = ul
        Label3.Text = ul
        Label4.Text = ureac
        Label5.Text = ureac
    End Sub

    Private Sub pic2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Both unit names are shown until a system is chosen. GroupBox3 stays hidden until a
        ' calculation shows it.
        Label1.Text = "m/ft"
        Label2.Text = "m/ft"
        Label3.Text = "m/ft"
        Label4.Text = "kN/kips"
        Label5.Text = "kN/kips"
        GroupBox3.Hide()
    End Sub
    Public Sub setscaletransSFD1()
        getval()
        reactions()
        Dim xx, xxx, yy, yyy As Single
        ' World x runs from -5 to the beam length + 3, leaving room left of the origin for the
        ' vertical axis. The negative vertical factor makes positive shear point up.
        xxx = x + y + z + 3
        xx = -5
        yy = r1
        yyy = -pa
        world1 = New Matrix
        world1.Scale((pic_sfd.Width - 2) / (xxx - xx), (-(pic_sfd.Height - 2)) / (yy - yyy))
        ' Matrix.Translate prepends by default, so the shift is applied in world units before
        ' scaling and world x = -5 lands on pixel 0. Example: x + y + z = 6 on a 406-px box gives
        ' 404 / 14, about 28.9 px per unit. The full yy puts r1 at the top edge, so the shear up to
        ' r1 - P1 stays inside the box.
        world1.Translate(-xx, -(yy))
    End Sub

    Public Sub setscaletransBMD1()
        getval()
        Dim xx, xxx, yy, yyy As Single
        xxx = x + y + z + 3
        xx = -5
        ' The vertical range is ±pb * y. Translating by half of yy puts pb * y / 2 at the top
        ' edge, so this matrix is shifted down half as far as the one setscaletransBMD2 builds.
        yy = pb * y
        yyy = -pb * y
        world2 = New Matrix
        world2.Scale((pic_bmd.Width - 2) / (xxx - xx), (-(pic_bmd.Height - 2)) / (yy - yyy))
        world2.Translate(-xx, -(yy) / 2)
    End Sub

    Public Sub setscaletransSFD2()
        getval()
        reactions()
        Dim xx, xxx, yy, yyy As Single
        xxx = x + y + z + 3
        xx = -5
        yy = r1
        yyy = -pa
        ' Writes world2 with shear bounds and pic_sfd's size. In UFlatButton2, setscaletransBMD2
        ' replaces it before plotbmd runs.
        world2 = New Matrix
        world2.Scale((pic_sfd.Width - 2) / (xxx - xx), (-(pic_sfd.Height - 2)) / (yy - yyy))
        world2.Translate(-xx, -(yy))
    End Sub

    Public Sub setscaletransBMD2()
        getval()
        Dim xx, xxx, yy, yyy As Single
        xxx = x + y + z + 3
        xx = -5
        yy = pb * y
        yyy = -pb * y
        world2 = New Matrix
        world2.Scale((pic_bmd.Width - 2) / (xxx - xx), (-(pic_bmd.Height - 2)) / (yy - yyy))
        ' Example: pb = 20000 and y = 2 give yy = 40000. On a 200-px-high box the factor is -198 /
        ' 80000, so moment 18000 lands at 54.45 px, 0 at 99 px and -10000 at 123.75 px.
        world2.Translate(-xx, -(yy))
    End Sub

    Public Sub makeaxes1()
        getval()
        reactions()
        Dim xx, xxx, yy, yyy As Single
        xxx = x + y + z + 3
        xx = -5
        yy = r1
        yyy = -pa
        xaxis1.Reset()
        yaxis1.Reset()
        ' The axes use the same bounds as setscaletransSFD1, so once transformed they reach the
        ' box edges.
        xaxis1.AddLine(New PointF(xx, 0), New PointF(xxx, 0))
        yaxis1.AddLine(New PointF(0, yy), New PointF(0, yyy))
    End Sub

    Public Sub makeaxes2()
        getval()
        Dim xx, xxx, yy, yyy As Single
        xxx = x + y + z + 3
        xx = -5
        yy = pb * y
        yyy = -pb * y
        xaxis2.Reset()
        yaxis2.Reset()
        ' The same for the moment axes, with bounds ±pb * y as in the BMD matrices.
        xaxis2.AddLine(New PointF(xx, 0), New PointF(xxx, 0))
        yaxis2.AddLine(New PointF(0, yy), New PointF(0, yyy))
    End Sub

    Public Sub makeshear()
        getval()
        ' The eight vertices trace the stepped shear diagram from left to right, with each load or
        ' support a vertical jump at one x. Only getval is called, so r1 and r2 must come from an
        ' earlier reactions call. Example: (0,0), (0,-10000), (1,-10000), (1,14000), (3,14000),
        ' (3,-6000), (6,-6000), (6,0).
        Dim ptsShe(7) As PointF
        ptsShe(0) = New PointF(0, 0)
        ptsShe(1) = New PointF(0, -pa)
        ptsShe(2) = New PointF(x, -pa)
        ptsShe(3) = New PointF(x, -pa + r1)
        ptsShe(4) = New PointF((x + y), -pa + r1)
        ptsShe(5) = New PointF((x + y), -pa + r1 - pb)
        ptsShe(6) = New PointF((x + y + z), -pa + r1 - pb)
        ptsShe(7) = New PointF((x + y + z), -pa + r1 - pb + r2)
        SFD.Reset()
        SFD.AddLines(ptsShe)
        SFD.CloseFigure()
    End Sub

    Public Sub makemom()
        getval()
        ' Moment is linear between point loads, so four vertices suffice: (0,0), (1,-10000),
        ' (3,18000), (6,0) in the example. r1 again comes from an earlier reactions call.
        Dim ptsbmd(3) As PointF
        ptsbmd(0) = New PointF(0, 0)
        ptsbmd(1) = New PointF(x, -pa * x)
        ptsbmd(2) = New PointF((x + y), -pa * (x + y) + r1 * y)
        ptsbmd(3) = New PointF((x + y + z), 0)
        BMD.Reset()
        BMD.AddLines(ptsbmd)
        BMD.CloseFigure()
    End Sub

    Public Sub smooth()
        smoothingmode = SmoothingMode.AntiAlias
    End Sub

    Public Sub plotSFD()
        ' Needs world1, sheetSFD, pen and freshly built paths. A second call without rebuilding
        ' them would apply world1 twice.
        xaxis1.Transform(world1)
        pen.Color = Color.Navy
        sheetSFD.DrawPath(pen, xaxis1)
        yaxis1.Transform(world1)
        pen.Color = Color.Red
        sheetSFD.DrawPath(pen, yaxis1)
        pen.Color = Color.Magenta
        SFD.Transform(world1)
        brush = Brushes.Aqua
        ' The fill comes before the outline, so the outline stays visible on top of it.
        sheetSFD.FillPath(brush, SFD)
        sheetSFD.DrawPath(pen, SFD)
    End Sub
    Public Sub plotbmd()
        ' Draws with world2 as last written; the paths must be rebuilt by makeaxes2 and makemom
        ' first.
        xaxis2.Transform(world2)
        pen.Color = Color.Red
        sheetBMD.DrawPath(pen, xaxis2)
        yaxis2.Transform(world2)
        pen.Color = Color.Red
        sheetBMD.DrawPath(pen, yaxis2)
        pen.Color = Color.LightSeaGreen
        BMD.Transform(world2)
        brush = Brushes.Snow
        sheetBMD.FillPath(brush, BMD)
        sheetBMD.DrawPath(pen, BMD)
    End Sub

    Public Sub GetBmpForSFD()
        ' Creates a fresh bitmap sized to the box at click time. Drawing goes through the Graphics
        ' made in setsheet, not through the PictureBox.
        ' The last plot's bitmap goes, and its Graphics before it.
        If bmpSFD IsNot Nothing Then sheetSFD.Dispose() : bmpSFD.Dispose()
        bmpSFD = New Bitmap(pic_sfd.Width, pic_sfd.Height)
        pic_sfd.Image = bmpSFD
    End Sub

    Public Sub GetBmpForBMD()
        ' Same pattern as GetBmpForSFD: the old Graphics is disposed before the bitmap it draws
        ' on.
        If bmpBMD IsNot Nothing Then sheetBMD.Dispose() : bmpBMD.Dispose()
        bmpBMD = New Bitmap(pic_bmd.Width, pic_bmd.Height)
        pic_bmd.Image = bmpBMD
    End Sub

    Public Sub setbmpForSFD()
        pic_sfd.Image = bmpSFD
    End Sub
    Public Sub setbmpForBMD()
        pic_bmd.Image = bmpBMD
    End Sub
    Public Sub setsheetforSFD()
        ' Must follow GetBmpForSFD, because FromImage needs the bitmap created there.
        sheetSFD = Graphics.FromImage(bmpSFD)
        ' Both setsheet methods replace the shared pen field. The plot methods change its colour,
        ' so the pen ends with whatever colour the last plot set. The pen it replaces is disposed.
        If pen IsNot Nothing Then pen.Dispose()
        pen = New Pen(Color.DarkBlue)
    End Sub
    Public Sub setsheetforBMD()
        sheetBMD = Graphics.FromImage(bmpBMD)
        ' After both setsheet calls, both sheets draw with this one pen; the pen setsheetforSFD
        ' made is already disposed.
        If pen IsNot Nothing Then pen.Dispose()
        pen = New Pen(Color.DarkBlue)
    End Sub

    Private Sub btnAddPL_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPL.ClickButton


        ' The unit system is chosen before any computing. With neither option checked, the handler
        ' stops with a message.
        If si.Checked = True Then
            ureac = " kN"
            um = " kN.m"
            ul = " m"
        ElseIf FPS.Checked = True Then
            ureac = " kips"
            um = " kilo lb.ft"
            ul = " ft"
        Else
            MessageBox.Show("You may not have entered correct sytem of units." & vbCrLf & "Please choose a single system of units", "Wrong Selection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If Not InputIsNumeric() Then Exit Sub

        ' Bitmaps come before their Graphics. This handler builds world1 and the shear paths but
        ' calls no plot method, so the boxes show the new blank bitmaps.
        GetBmpForSFD()
        GetBmpForBMD()
        setsheetforSFD()
        setsheetforBMD()
        getval()
        reactions()
        sectionaa()
        seccc()
        secbb()
        GroupBox3.Show()
        figvalues()
        setscaletransSFD1()
        setscaletransBMD1()
        makeaxes1()
        makeshear()
        btnAddPL.Visible = False
        btnreset.Visible = True
    End Sub

    Private Sub UFlatButton2_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton2.ClickButton
        ' txtx gets the balloon here; the other four boxes are checked by InputIsNumeric, as
        ' getval needs numeric text in them too.
        If IsNumeric(txtx.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtx.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Please Enter any Numeric values"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtx.Handle.ToInt32)
            TT1.Show(0, txtx.Height - 1, txtx.Handle.ToInt32)
        Else
            If Not InputIsNumeric() Then Exit Sub
            ' Same steps as btnAddPL, followed by plotting. Unit strings are not set here and keep
            ' whatever btnAddPL last chose.
            GetBmpForSFD()
            GetBmpForBMD()
            setsheetforSFD()
            setsheetforBMD()
            getval()
            reactions()
            sectionaa()
            seccc()
            secbb()
            GroupBox3.Show()
            figvalues()
            setscaletransSFD1()
            setscaletransBMD1()
            makeaxes1()
            makeshear()
            btnAddPL.Visible = False
            btnreset.Visible = True
            ' plotSFD runs while world1 and the shear paths are fresh. The calls after it rewrite
            ' world2 and rebuild the moment paths for plotbmd.
            plotSFD()
            setscaletransSFD2()
            setscaletransBMD2()
            makeaxes2()
            makemom()
            smooth()
            setbmpForBMD()
            setbmpForSFD()
            plotbmd()
            ' UFlatButton3 blanks the plots, and btnreset restores the starting buttons.
            UFlatButton2.Visible = False
            UFlatButton3.Visible = True
        End If
    End Sub

    Private Sub UFlatButton3_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton3.ClickButton
        ' Only the displayed images change. bmpSFD and bmpBMD stay in their fields and are
        ' disposed by the next GetBmp call.
        pic_sfd.Image = My.Resources.white
        GroupBox2.BackColor = Color.White
        pic_bmd.Image = My.Resources.white
        GroupBox4.BackColor = Color.White
    End Sub

    Private Sub btnreset_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreset.ClickButton
        txtp1.Text = ""
        txtp2.Text = ""
        txtx.Text = ""
        txty.Text = ""
        txtz.Text = ""
        ' Returns the buttons to their starting visibility, so either calculation button can run
        ' again.
        UFlatButton2.Visible = True
        UFlatButton3.Visible = False
        btnAddPL.Visible = True
        btnreset.Visible = False
    End Sub
    Private Sub CopyOutPut()
        No = 2
        ' Each Copy puts that box's selected text on the clipboard, replacing what the previous
        ' call put there.
        txtp1.Copy()
        txtx.Copy()
        txtz.Copy()
        txtp2.Copy()
        txty.Copy()
    End Sub
    Private Sub btnsave_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.ClickButton
        CopyOutPut()
        ' CopyOutPut runs first, so its clipboard and field changes are in place before both
        ' savefile2 calls.
        savefile2.CreateInput2()
        savefile2.save1()
    End Sub

    ''' <summary>
    ''' Fires on every change, including the clearing done by btnreset. Emptying a box therefore
    ''' raises the balloon and, with chkmer checked, shows the character, which the first such
    ''' change creates and loads.
    ''' </summary>
    Private Sub txtx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtx.TextChanged
        ' CreateToolTip attaches TT1 to this box's window handle, and Show places it along the
        ' box's lower edge. An empty box and a non-numeric entry get different titles.
        If IsNumeric(txtx.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtx.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Please Enter any Numeric values"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtx.Handle.ToInt32)
            TT1.Show(0, txtx.Height - 1, txtx.Handle.ToInt32)
        End If
        If chkmer.Checked = True Then
            ' The agent is created and the character loaded only once; later changes reuse
            ' agentCharacter.
            If agentController Is Nothing Then
                agentController = New AgentObjects.Agent
                With agentController
                    .Connected = True
                    .Characters.Load("merlin", "merlin.acs")
                    agentCharacter = .Characters("merlin")
                End With
            End If
            With agentCharacter
                .Show()
                .Play("Write")
            End With
        End If
    End Sub

    Private Sub txtp2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtp2.TextChanged
        ' Same balloon and character steps as txtx_TextChanged, applied to txtp2.
        If IsNumeric(txtp2.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtp2.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Please Enter any Numeric values"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtp2.Handle.ToInt32)
            TT1.Show(0, txtp2.Height - 1, txtp2.Handle.ToInt32)
        End If
        If chkmer.Checked = True Then
            If agentController Is Nothing Then
                agentController = New AgentObjects.Agent
                With agentController
                    .Connected = True
                    .Characters.Load("merlin", "merlin.acs")
                    agentCharacter = .Characters("merlin")
                End With
            End If
            With agentCharacter
                .Show()
                .Play("Write")
            End With
        End If
    End Sub

    Private Sub txty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txty.TextChanged
        ' Same steps for txty.
        If IsNumeric(txty.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txty.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Please Enter any Numeric values"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txty.Handle.ToInt32)
            TT1.Show(0, txty.Height - 1, txty.Handle.ToInt32)
        End If
        If chkmer.Checked = True Then
            If agentController Is Nothing Then
                agentController = New AgentObjects.Agent
                With agentController
                    .Connected = True
                    .Characters.Load("merlin", "merlin.acs")
                    agentCharacter = .Characters("merlin")
                End With
            End If
            With agentCharacter
                .Show()
                .Play("Write")
            End With
        End If
    End Sub

    Private Sub txtp1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtp1.TextChanged
        ' Same steps for txtp1.
        If IsNumeric(txtp1.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtp1.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Please Enter any Numeric values"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtp1.Handle.ToInt32)
            TT1.Show(0, txtp1.Height - 1, txtp1.Handle.ToInt32)
        End If
        If chkmer.Checked = True Then
            If agentController Is Nothing Then
                agentController = New AgentObjects.Agent
                With agentController
                    .Connected = True
                    .Characters.Load("merlin", "merlin.acs")
                    agentCharacter = .Characters("merlin")
                End With
            End If
            With agentCharacter
                .Show()
                .Play("Write")
            End With
        End If
    End Sub

    Private Sub txtz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtz.TextChanged
        ' Same steps for txtz.
        If IsNumeric(txtz.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtz.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Please Enter any Numeric values"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtz.Handle.ToInt32)
            TT1.Show(0, txtz.Height - 1, txtz.Handle.ToInt32)
        End If
        If chkmer.Checked = True Then
            If agentController Is Nothing Then
                agentController = New AgentObjects.Agent
                With agentController
                    .Connected = True
                    .Characters.Load("merlin", "merlin.acs")
                    agentCharacter = .Characters("merlin")
                End With
            End If
            With agentCharacter
                .Show()
                .Play("Write")
            End With
        End If

    End Sub

    Private Sub txtx_MouseDown(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.MouseEventArgs) Handles txtx.MouseDown
        ' Clicking a box removes the balloon. The Nothing check is needed because the character
        ' exists only after a TextChanged with chkmer checked.
        TT1.Destroy()
        If agentCharacter IsNot Nothing Then
            With agentCharacter
                .Hide()
            End With
        End If
    End Sub
    Private Sub txtp2_MouseDown(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.MouseEventArgs) Handles txtp2.MouseDown
        TT1.Destroy()
        If agentCharacter IsNot Nothing Then
            With agentCharacter
                .Hide()
            End With
        End If
    End Sub

    Private Sub txty_MouseDown(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.MouseEventArgs) Handles txty.MouseDown
        TT1.Destroy()
        If agentCharacter IsNot Nothing Then
            With agentCharacter
                .Hide()
            End With
        End If
    End Sub
    Private Sub txtp1_MouseDown(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.MouseEventArgs) Handles txtp1.MouseDown
        TT1.Destroy()
        If agentCharacter IsNot Nothing Then
            With agentCharacter
                .Hide()
            End With
        End If
    End Sub
    Private Sub txtz_MouseDown(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.MouseEventArgs) Handles txtz.MouseDown
        TT1.Destroy()
        If agentCharacter IsNot Nothing Then
            With agentCharacter
                .Hide()
            End With
        End If
    End Sub

    Private Sub UFlatButton1_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton1.ClickButton
        ' Closes this form, then shows the Design_beam form.
        Me.Close()
        Design_beam.Show()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkmer.CheckedChanged

    End Sub

    Private Sub btns_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btns.ClickButton
        ' Results come from the boxes as they stand, not from the last plotted run.
        If Not InputIsNumeric() Then Exit Sub
        getval()
        reactions()
        ' Values print in the internal thousand-scaled units, not divided by 1000. r1 is worked
        ' out again from the boxes as they stand. Each point appears twice, once just left and once
        ' just right of its load or support, ending with zero past R2.
        txtS.Text = "Va = " & -pa & vbCrLf & "Vb = " & -pa & vbCrLf & "Vb = " & r1 - pa & vbCrLf & "Vc = " & r1 - pa & vbCrLf & "Vc = " & r1 - (pa + pb) & vbCrLf & "Vd = " & r1 - (pa + pb) & vbCrLf & "Vd = " & 0
    End Sub

    Private Sub btnm_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnm.ClickButton
        ' Example output: Ma = 0, Mb = -10000, Mc = 18000, Md = 0.
        If Not InputIsNumeric() Then Exit Sub
        getval()
        reactions()
        ' r1 is again recomputed, and the moments print in the internal scaled units.
        TextBox1.Text = "Ma = 0" & vbCrLf & "Mb = " & -pa * x & vbCrLf & "Mc = " & -pa * (x + y) + r1 * y & vbCrLf & "Md = " & -pa * (x + y + z) + r1 * (y + z) - pb * z
    End Sub
End Class

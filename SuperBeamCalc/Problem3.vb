''' <summary>
''' Windows form that finds the support reactions, shear forces and bending moments for a beam with
''' supports at x = 0 and x = d1 + d2, a point load P1 at d1, a point load P2 at the overhanging end
''' and a uniform load w over the whole length. Calculating picks the unit suffixes, reads six text
''' boxes into shared fields, then runs the reaction routine and three section routines, each of
''' which writes its results to a label. The result group boxes and the x ranges of each section
''' appear only when every step succeeds, and any exception hides them again. Each input box shows a
''' balloon warning while its text is not numeric.
''' </summary>
Public Class Problem3

    ''' <summary>
    ''' Inputs as magnitudes. getval fills them, and getval must run before any calculation routine
    ''' reads them.
    ''' </summary>
    Dim p1, p2, d1, d2, d3, w As Double
    Dim r2, r1 As Double
    ''' <summary>
    ''' Shear (v) and moment (m) at points a to d along the beam. Later sections overwrite vb, mb,
    ''' vc and mc, but each label is written before that happens.
    ''' </summary>
    Dim va, vb, ma, mb, vc, mc, vd, md As Double
    ''' <summary>
    ''' Unit suffixes appended to forces and moments. They are set from the SI and FPS choice before
    ''' any label is built.
    ''' </summary>
    Dim ureac, um As String
    ''' <summary>
    ''' A single balloon tooltip shared by all six input boxes, so only one warning shows at a time.
    ''' </summary>
    Dim TT1 As New CBalloonToolTip
    Dim TT2 As New CBalloonToolTip
    ''' <summary>
    ''' CDbl throws on empty or non-numeric text, and the caller's Catch reports it. Math.Abs
    ''' discards signs, so entering -10 gives the same results as 10, because load directions are
    ''' fixed by the formulas.
    ''' </summary>
    Sub getval()
        p1 = CDbl(txtp1.Text) : p2 = CDbl(txtp2.Text)
        d1 = CDbl(txtd1.Text) : d2 = CDbl(txtd2.Text)
        d3 = CDbl(txtd3.Text) : w = CDbl(txtw.Text)
        p1 = Math.Abs(p1)
        p2 = Math.Abs(p2)
        d1 = Math.Abs(d1)
        d2 = Math.Abs(d2)
        d3 = Math.Abs(d3)
        w = Math.Abs(w)

    End Sub


    Sub reaction()
        ' Moments about R1 at x = 0, with R2 at d1 + d2, P1 at d1, P2 at the free end and w over
        ' the whole length L = d1 + d2 + d3. For P1 = 10, P2 = 5, d1 = 2, d2 = 2, d3 = 1 and w =
        ' 1, R2 = 5 + 6.25 + 3.125 = 14.375. If d1 + d2 is zero the Double division would give
        ' Infinity or NaN rather than an exception, so it is thrown here for the Catch to report.
        If d1 + d2 = 0 Then Throw New DivideByZeroException()
        r2 = (p1 * d1 / (d1 + d2)) + (p2 * (d1 + d2 + d3) / (d1 + d2)) + (w * ((d1 + d2 + d3) ^ 2) / (2 * (d1 + d2)))
        ' R2 is rounded before R1 is derived from it, so the two displayed reactions add up
        ' exactly to the total load.
        r2 = Math.Round(r2, 3)
        ' Vertical force balance: total load minus R2. With the example values, R1 = 10 + 5 + 1·5
        ' − 14.375 = 5.625.
        r1 = p1 + p2 + w * (d1 + d2 + d3) - r2
        r1 = Math.Round(r1, 3)
        lblreac.Text = "R1 = " & (r1) & ureac & vbCrLf & vbCrLf & "R2 = " & (r2) & ureac
    End Sub
    ''' <summary>
    ''' Covers 0 ≤ x ≤ d1, to the left of P1, where V = R1 − w·x and M = R1·x − w·x²/2, evaluated at
    ''' x = 0 and at x = d1. It calls reaction again so it does not depend on a prior call. In the
    ''' example, Vb = 5.625 − 2 = 3.625 and Mb = 11.25 − 2 = 9.25.
    ''' </summary>
    Sub sectionaa()
        reaction()
        va = r1 - w * 0
        va = Math.Round(va, 3)
        vb = r1 - w * d1
        vb = Math.Round(vb, 3)
        ma = r1 * 0 - w * 0 / 2
        ma = Math.Round(ma, 3)
        mb = r1 * d1 - w * (d1 ^ 2) / 2
        mb = Math.Round(mb, 3)
        lblsecaa.Text = "Va = " & va & "" & ureac & vbCrLf & "Vb = " & vb & "" & ureac & vbCrLf & " Ma = " & ma & "" & um & vbCrLf & "Mb = " & mb & "" & um

    End Sub
    ''' <summary>
    ''' Each click opens a new modeless instance of the picture form.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim frm As New Problem3pic
        frm.Show()

    End Sub
    ''' <summary>
    ''' Covers d1 ≤ x ≤ d1 + d2, where P1 now acts. Vb is taken just right of P1, so it drops by P1
    ''' from section aa: 3.625 − 10 = −6.375.
    ''' </summary>
    Sub sectionbb()
        reaction()

        vb = r1 - p1 - w * d1
        vb = Math.Round(vb, 3)
        vc = r1 - p1 - w * (d1 + d2)
        vc = Math.Round(vc, 3)
        ' p1·(d1 − d1) is zero, so Mb matches section aa because a point load does not change the
        ' moment at its own position.
        mb = r1 * d1 - p1 * (d1 - d1) - w * (d1 ^ 2) / 2
        mb = Math.Round(mb, 3)
        ' The moment over R2. In the example, 22.5 − 20 − 8 = −5.5, which equals −(P2·d3 +
        ' w·d3²/2) from the overhang side.
        mc = r1 * (d1 + d2) - p1 * (d2) - w * (d2 + d1) ^ 2 / 2
        mc = Math.Round(mc, 3)
        lblsecbb.Text = "Vb = " & vb & "" & ureac & vbCrLf & "Vc = " & vc & "" & ureac & vbCrLf & "Mb = " & mb & "" & um & vbCrLf & "Mc = " & mc & "" & um

    End Sub
    ''' <summary>
    ''' Covers the overhang from d1 + d2 to the free end, with R2 now included. In the example, Vc =
    ''' 6, Vd = 5 (equal to P2) and Md = 28.125 − 30 + 14.375 − 12.5 = 0, as expected at a free end.
    ''' </summary>
    Sub sectioncc()
        reaction()
        vc = r1 - p1 + r2 - w * (d2 + d1)
        vc = Math.Round(vc, 3)
        vd = r1 - p1 + r2 - w * (d2 + d3 + d1)
        mc = r1 * (d1 + d2) - p1 * ((d1 + d2) - d1) + r2 * ((d1 + d2) - d1 - d2) - w * (d1 + d2) ^ 2 / 2
        mc = Math.Round(mc, 3)
        md = r1 * (d1 + d2 + d3) - p1 * ((d1 + d2 + d3) - d1) + r2 * ((d1 + d2 + d3) - d1 - d2) - w * ((d1 + d2 + d3) ^ 2) / 2
        md = Math.Round(md, 3)
        lblseccc.Text = "Vc = " & vc & "" & ureac & vbCrLf & "Vd = " & vd & "" & ureac & vbCrLf & " Mc = " & mc & "" & um & vbCrLf & "Md = " & md & "" & um
    End Sub
    ''' <summary>
    ''' The unit check runs outside the Try, so a missing selection only shows a warning and leaves
    ''' the results untouched.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If SI.Checked Then
            ureac = " N"
            um = " N.m"
        ElseIf FPS.Checked Then
            ureac = " lb"
            um = " lb.ft"
        Else
            MessageBox.Show("You may not have entered correct sytem of units." & vbCrLf & _
                            "Please choose a single system of units", "Wrong Selection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Try
            getval()
            reaction()
            sectionaa()
            sectionbb()
            sectioncc()
            ' The result boxes are shown only after every calculation has completed without
            ' throwing.
            GroupBox3.Show()
            GroupBox4.Show()
            GroupBox5.Show()
            GroupBox2.Show()
            boundaryconditions()
        Catch ex As Exception
            MsgBox(Err.Description & vbCrLf & _
                "Error Code is:" & Err.Number)
            GroupBox3.Hide()
            GroupBox4.Hide()
            GroupBox5.Hide()
            GroupBox2.Hide()
        End Try
    End Sub

    ''' <summary>
    ''' The results stay hidden until a calculation succeeds.
    ''' </summary>
    Private Sub Problem3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox3.Hide()
        GroupBox4.Hide()
        GroupBox5.Hide()
        GroupBox2.Hide()

    End Sub


    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Dim frm As New problem3apic
        frm.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim frm As New problem3bpic
        frm.Show()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Dim frm As New problem3cpic
        frm.Show()
    End Sub
    ''' <summary>
    ''' Shows the x range of each section. With d1 = 2, d2 = 2 and d3 = 1, the ranges are 0–2, 2–4
    ''' and 4–5.
    ''' </summary>
    Sub boundaryconditions()
        Label8.Text = "0 <= x <= " & d1
        Label10.Text = d1 & " <= x <= " & (d1 + d2)
        Label11.Text = (d1 + d2) & " <= x <= " & (d1 + d2 + d3)
    End Sub

    ''' <summary>
    ''' Closes only this form, while the next handler ends the whole application.
    ''' </summary>
    Private Sub tsmiExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiExit.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' The menu command runs the same steps in the same order as Button1_Click.
    ''' </summary>
    Private Sub tsmiCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiCalc.Click


        If SI.Checked Then
            ureac = " N"
            um = " N.m"
        ElseIf FPS.Checked Then
            ureac = " lb"
            um = " lb.ft"
        Else
            MessageBox.Show("You may not have entered correct sytem of units." & vbCrLf & _
                            "Please choose a single system of units", "Wrong Selection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Try
            getval()
            reaction()
            sectionaa()
            sectionbb()
            sectioncc()
            GroupBox3.Show()
            GroupBox4.Show()
            GroupBox5.Show()
            GroupBox2.Show()
            boundaryconditions()
        Catch ex As Exception
            MsgBox(Err.Description & vbCrLf & _
                "Error Code is:" & Err.Number)
            GroupBox3.Hide()
            GroupBox4.Hide()
            GroupBox5.Hide()
            GroupBox2.Hide()
        End Try
    End Sub


    ''' <summary>
    ''' Warns while the text is not numeric. Empty text gets a different title from other invalid
    ''' text. CreateToolTip attaches the shared TT1 to this box's window handle before Show
    ''' positions the balloon just below the box.
    ''' </summary>
    Private Sub txtp1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtp1.TextChanged

        If Not IsNumeric(txtp1.Text) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtp1.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Please Enter any Numeric values"
            TT1.PopupOnDemand = True

            TT1.CreateToolTip(txtp1.Handle.ToInt32())
            TT1.Show(0, txtp1.Height - 1, txtp1.Handle.ToInt32())
        End If
    End Sub

    ''' <summary>
    ''' Applies the same numeric check as txtp1, here for P2.
    ''' </summary>
    Private Sub txtp2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtp2.TextChanged
        If Not IsNumeric(txtp2.Text) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtp2.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Please Enter any Numeric values"
            TT1.PopupOnDemand = True

            TT1.CreateToolTip(txtp2.Handle.ToInt32())
            TT1.Show(0, txtp2.Height - 1, txtp2.Handle.ToInt32())
        End If

    End Sub

    Private Sub txtd1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtd1.TextChanged

        If Not IsNumeric(txtd1.Text) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtd1.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Please Enter any Numeric values"
            TT1.PopupOnDemand = True

            TT1.CreateToolTip(txtd1.Handle.ToInt32())
            TT1.Show(0, txtd1.Height - 1, txtd1.Handle.ToInt32())
        End If
    End Sub

    ''' <summary>
    ''' Applies the same check for d2. Because TT1 is shared, a warning from one box replaces a
    ''' warning from another.
    ''' </summary>
    Private Sub txtd2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtd2.TextChanged

        If Not IsNumeric(txtd2.Text) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtd2.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Please Enter any Numeric values"
            TT1.PopupOnDemand = True

            TT1.CreateToolTip(txtd2.Handle.ToInt32())
            TT1.Show(0, txtd2.Height - 1, txtd2.Handle.ToInt32())
        End If
    End Sub

    Private Sub txtd3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtd3.TextChanged

        If Not IsNumeric(txtd3.Text) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtd3.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Please Enter any Numeric values"
            TT1.PopupOnDemand = True

            TT1.CreateToolTip(txtd3.Handle.ToInt32())
            TT1.Show(0, txtd3.Height - 1, txtd3.Handle.ToInt32())
        End If
    End Sub

    Private Sub txtw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtw.TextChanged
        If Not IsNumeric(txtw.Text) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtw.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Please Enter any Numeric values"
            TT1.PopupOnDemand = True

            TT1.CreateToolTip(txtw.Handle.ToInt32())
            TT1.Show(0, txtw.Height - 1, txtw.Handle.ToInt32())
        End If
    End Sub

    ''' <summary>
    ''' One handler serves the MouseDown event of all six boxes, so clicking into any of them
    ''' removes the current balloon.
    ''' </summary>
    Private Sub txtp1_MouseDown(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.MouseEventArgs) Handles txtw.MouseDown, txtp1.MouseDown, txtp2.MouseDown, txtd1.MouseDown, txtd2.MouseDown, txtd3.MouseDown
        TT1.Destroy()
    End Sub
End Class

''' <summary>
''' Computes and shows the support reactions, and the shear and bending moment at section ends, for
''' a simply supported beam of span x + y + z carrying a uniform load n over a middle segment of
''' length y that starts x from the left support. getval reads the inputs into shared fields,
''' reactions sets r1 and r2, and the section routines build on those fields and on each other's
''' results. The calculate button runs this chain and shows the result groups only if every step
''' succeeds.
''' </summary>
Public Class Problem4

    'x begins from a to b
    Dim x, n, y, z, r1, r2 As Double

    Dim ureac As String

    Dim va, vb, ma, mb As Double
    Dim um As String

    Dim vc, mc As Double

    Dim vd, md As Double

    Dim TT1 As New CBalloonToolTip

    Dim TT2 As New CBalloonToolTip



    Sub getval()

        ' Text is converted to Double implicitly, so non-numeric input throws here and the
        ' caller's Catch handles it.
        x = txtx.Text
        y = txty.Text
        n = txtn.Text
        z = txtz.Text

    End Sub
    Sub reactions()

        ' Moments about the right support: for x=2, y=3, z=1, n=4 the span is 6, so r1 = 12*2.5/6
        ' = 5 and r2 = 12*3.5/6 = 7, summing to the total load 12.
        r1 = (n * y * (z + y / 2)) / (x + y + z)
        r1 = Math.Round(r1, 3)
        r2 = (n * y * (x + y / 2)) / (x + y + z)
        r2 = Math.Round(r2, 3)

        lblreac.Text = "R1 = " & r1 & ureac & vbCrLf & vbCrLf & vbCrLf & "R2 = " & r2 & ureac

    End Sub

    Sub sectionaa()

        reactions()

        va = r1
        vb = va
        ma = 0
        mb = r1 * x
        mb = Math.Round(mb, 3)
        lblsecaa.Text = "Va = " & va & " " & ureac & vbCrLf & "Vb = " & vb & " " & ureac & vbCrLf & " Ma = " & ma & " " & um & vbCrLf & "Mb = " & mb & " " & um

    End Sub

    Sub sectionbb()

        reactions()

        vb = r1
        ' Across the loaded segment the shear drops by the full load n*y, so vc works out to -r2.
        vc = r1 - n * y
        vc = Math.Round(vc, 3)
        mb = r1 * x
        mb = Math.Round(mb, 3)
        mc = r1 * (x + y) - (n * (y ^ 2)) / 2
        mc = Math.Round(mc, 3)
        lblsecbb.Text = "Vb = " & vb & " " & ureac & vbCrLf & "Vc = " & vc & " " & ureac & vbCrLf & "Mb = " & mb & " " & um & vbCrLf & "Mc = " & mc & _
           " " & um

    End Sub
    Sub sectioncc()

        reactions()

        ' sectioncc reads vc and mc, which sectionbb sets.
        sectionbb()

        vd = vc
        ' Mathematically md is zero at the right support, so any nonzero value comes only from r1
        ' having been rounded.
        md = r1 * (x + y + z) - n * y * (y / 2 + z)
        md = Math.Round(md, 3)
        lblseccc.Text = "Vc = " & vc & " " & ureac & vbCrLf & "Vd = " & vd & " " & ureac & vbCrLf & " Mc = " & mc & " " & um & vbCrLf & "Md = " & md & " " & um

    End Sub

    Private Sub pic1frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox3.Hide()
        GroupBox4.Hide()
        GroupBox5.Hide()
        GroupBox2.Hide()


        ' If the text is neither "SI" nor "FPS", ureac and um stay Nothing and the labels show no
        ' units.
        If probb4.TXT1.Text = "SI" Then

            ureac = " N"
            um = " N.m"

        ElseIf probb4.TXT1.Text = "FPS" Then

            ureac = " lb"
            um = " lb.ft"

        End If

    End Sub

    Private Sub btncalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try


            getval()

            reactions()

            sectionaa()
            sectioncc()
            sectionbb()

            GroupBox3.Show()
            GroupBox4.Show()
            GroupBox5.Show()
            GroupBox2.Show()

        Catch ex As Exception
            MsgBox(Err.Description & vbCrLf & "Error Code is:" & Err.Number)
            GroupBox3.Hide()
            GroupBox4.Hide()
            GroupBox5.Hide()
            GroupBox2.Hide()


        End Try
    End Sub

    Private Sub UFlatButton1_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton1.ClickButton
        Try


            getval()

            reactions()

            sectionaa()
            sectioncc()
            sectionbb()

            GroupBox3.Show()
            GroupBox4.Show()
            GroupBox5.Show()
            GroupBox2.Show()


        Catch ex As Exception
            ' Any failure hides all result groups, so partial results are never left visible.
            MsgBox(Err.Description & vbCrLf & "Error Code is:" & Err.Number)
            GroupBox3.Hide()
            GroupBox4.Hide()
            GroupBox5.Hide()
            GroupBox2.Hide()


        End Try
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Me.Close()
        Design_beam.Show()
    End Sub
End Class

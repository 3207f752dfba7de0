' Computes support reactions, maximum moment and zero-shear position for a beam carrying a uniform
' load over its full span, and the reactions when the load covers only a length x at one end. Each
' calculate handler first copies the text boxes into the shared fields L, w and x, then runs
' formula routines that read those fields, round to four decimals and write labels. The
' TextChanged handlers gate both calculate buttons on the boxes holding numbers and pop one shared
' balloon tooltip on bad input; clicking any box destroys that tooltip.
Imports System.Runtime.CompilerServices
Imports PowerComboBox
Imports System.Drawing.Drawing2D


Public Class udlform

    ''' <summary>
    ''' Shared between both calculations, so a routine sees whatever the last getval or getvalu1
    ''' stored; the rounding steps overwrite r1, r2, m and zs with their rounded values.
    ''' </summary>
    Dim L, r1, r2, w, m, zs As Double
    Dim x As Double
    Dim TT1 As New CBalloonToolTip
    Dim TT2 As New CBalloonToolTip

    Sub getval()
        ' Val reads only the leading numeric part of the text, so "12abc" gives 12 and an entry
        ' with no leading number gives 0.
        L = Val(txtl.Text)
        w = Val(txtw.Text)

    End Sub
    Sub reac()


        ' Half the total load goes to each support; with w = 2 and L = 10 both reactions are 10.
        r1 = w * L / 2
        r2 = w * L / 2
        r1 = Math.Round(r1, 4)
        r2 = Math.Round(r2, 4)
        lblr1.Text = "R1 = " + r1.ToString
        lblr2.Text = "R2 = " + r2.ToString
    End Sub
    Sub moment()
        ' With w = 2 and L = 10 this gives 2 * 100 / 8 = 25.
        m = w * L ^ 2 / 8
        m = Math.Round(m, 4)
        lblm.Text = "Moment is: " + m.ToString
    End Sub
    Sub zeroshear()
        ' Shear is zero at midspan under full-span uniform load, so L = 10 gives 5.
        zs = L / 2
        zs = Math.Round(zs, 4)
        lblzs.Text = "Zero Shear is at: " + zs.ToString
    End Sub
    Private Sub btncalc_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncalc.ClickButton
        getval()
        reac()
        moment()
        zeroshear()
    End Sub

    Sub getvalu1()
        L = Val(txtl.Text)
        w = Val(txtw.Text)
        x = Val(txtx.Text)
    End Sub
    Sub reacuvl1()
        ' The load w covers length x next to R2, with its resultant w*x at x/2 from that end; L =
        ' 10, w = 2, x = 4 gives R1 = 1.6 and R2 = 6.4, summing to the total load of 8.
        r1 = w * (x ^ 2) / (2 * L)
        r2 = w * x * (L - x / 2) / L
        r1 = Math.Round(r1, 4)
        r2 = Math.Round(r2, 4)
        lblu1r1.Text = "R1 = " + r1.ToString
        lblu1r2.Text = "R2 = " + r2.ToString
    End Sub




    Private Sub txtw_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtw.TextChanged
        ' An empty or non-numeric entry disables both calculate buttons, even the one that never
        ' reads this box. A valid one enables each button whose other boxes hold numbers too.
        If (Not IsNumeric(txtw.Text)) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            ' An empty box gets the prompt title; any other non-numeric text gets the
            ' invalid-input title.
            TT1.Title = IIf(txtw.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtw.Handle.ToInt32)
            ' Placing the balloon at height minus one anchors it at the box's bottom edge.
            TT1.Show(0, txtw.Height - 1, txtw.Handle.ToInt32)
            UFlatButton1.Enabled = False
            btncalc.Enabled = False


        Else
            UFlatButton1.Enabled = IsNumeric(txtl.Text) And IsNumeric(txtx.Text)
            btncalc.Enabled = IsNumeric(txtl.Text)
        End If
    End Sub


    Private Sub txtl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtl.TextChanged
        ' Handled like txtw: a bad length disables both buttons, and a good one re-enables each
        ' button whose other inputs are numeric.
        If (Not IsNumeric(txtl.Text)) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtl.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtl.Handle.ToInt32)
            TT1.Show(0, txtl.Height - 1, txtl.Handle.ToInt32)
            UFlatButton1.Enabled = False
            btncalc.Enabled = False


        Else
            UFlatButton1.Enabled = IsNumeric(txtw.Text) And IsNumeric(txtx.Text)
            btncalc.Enabled = IsNumeric(txtw.Text)
        End If

    End Sub

    Private Sub txtx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtx.TextChanged
        ' A bad x also disables btncalc, although the full-span calculation does not read x.
        If (Not IsNumeric(txtx.Text)) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtx.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtx.Handle.ToInt32)
            TT1.Show(0, txtx.Height - 1, txtx.Handle.ToInt32)
            UFlatButton1.Enabled = False
            btncalc.Enabled = False


        Else
            UFlatButton1.Enabled = IsNumeric(txtw.Text) And IsNumeric(txtl.Text)
            btncalc.Enabled = IsNumeric(txtw.Text) And IsNumeric(txtl.Text)
        End If
    End Sub

    Private Sub txtw_MouseDown(ByVal eventsender As Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtw.MouseDown

        ' All three boxes share TT1, so clicking any of them clears whatever balloon is showing.
        TT1.Destroy()
    End Sub

    Private Sub txtl_MouseDown(ByVal eventsender As Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtl.MouseDown

        TT1.Destroy()

    End Sub

    Private Sub txtx_MouseDown(ByVal eventsender As Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtx.MouseDown

        TT1.Destroy()

    End Sub



    Private Sub UFlatButton1_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton1.ClickButton
        getvalu1()
        reacuvl1()

    End Sub

    Private Sub UFlatButton2_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton2.ClickButton
        Me.Close()

    End Sub
End Class

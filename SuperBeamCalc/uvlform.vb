''' <summary>
''' Computes reaction and moment values for three independent load cases, each with its own input
''' boxes, result labels and button. Every button handler runs a get routine, which parses text with
''' Val into the shared fields w, l and x, then a reac routine and a moment routine that read those
''' fields and write rounded results to labels, so the get routine must run first. Each input box's
''' TextChanged handler checks the text with IsNumeric, shows an error balloon through the shared
''' TT1 and toggles all three buttons together. A mouse press on any input box destroys that
''' balloon.
''' </summary>
Public Class uvlform
#Region "DoubleTri-valuesfortrapuvl"
    Dim x As Double
    ''' <summary>
    ''' Shared by all three cases: each get routine overwrites w and l, so a reac or moment routine
    ''' uses whatever values the most recent get routine read.
    ''' </summary>
    Dim w As Double
    Dim l As Double
    ''' <summary>
    ''' The reaction results hold the rounded values shown in the labels: r1/r2 belong to the first
    ''' case, r12/r22 to the second, r13/r23 to the third.
    ''' </summary>
    Dim r1 As Double
    Dim r2 As Double
    Dim r12 As Double
    Dim r22 As Double
    Dim m As Double
    Dim m2 As Double
    Dim m3 As Double
    Dim r13 As Double
    Dim r23 As Double
#End Region

#Region "Procedures"
    ''' <summary>
    ''' Val returns the leading numeric part of the text and 0 for empty or non-numeric text, so
    ''' "12abc" gives 12 and "" gives 0 without an exception.
    ''' </summary>
    Sub getval()
        w = Val(txtw.Text)
        l = Val(txtl.Text)
    End Sub
    ''' <summary>
    ''' Needs getval to have run first. With w = 6 and l = 3, wl = 18, so r1 = 3 and r2 = 6, and the
    ''' two add up to wl/2 = 9.
    ''' </summary>
    Sub reac()
        r1 = w * l / 6
        r2 = ((w * l) / 3)
        ' Both values are computed before rounding, so r2 does not pick up r1's rounding error;
        ' each is rounded to 4 decimal places for display.
        r1 = Math.Round(r1, 4)
        r2 = Math.Round(r2, 4)
        lblr1.Text = "R1= " + r1.ToString
        lblr2.Text = "R2= " + r2.ToString
    End Sub
    Sub moment()
        ' The exponent binds tighter than * and /, so l is squared first. Example: w = 6, l = 3
        ' gives 6*9/(9*Sqrt(3)), about 3.4641.
        m = w * l ^ 2 / (9 * Math.Sqrt(3))
        m = Math.Round(m, 4)
        lblm.Text = " Moment is: " + m.ToString
    End Sub
    ''' <summary>
    ''' Fills w, l and x from the second case's boxes and must run before reac2 and moment2.
    ''' </summary>
    Sub getval2()
        w = Val(txtw2.Text)
        l = Val(txtl2.Text)
        x = Val(txtx2.Text)
    End Sub
    ''' <summary>
    ''' Both reactions equal wl/4. With w = 6 and l = 3 each is 4.5. r22 is copied before rounding,
    ''' so both round to the same value.
    ''' </summary>
    Sub reac2()
        r12 = (((w * l)) / 4)
        r22 = r12
        r12 = Math.Round(r12, 4)
        r22 = Math.Round(r22, 4)
        lblr12.Text = "R1= " + r12.ToString
        lblr22.Text = "R2= " + r22.ToString
    End Sub
    Sub moment2()
        ' With w = 6 and l = 3 this gives 6*9/12 = 4.5.
        m2 = w * l ^ 2 / 12
        m2 = Math.Round(m2, 4)
        lblm2.Text = "Moment is: " + m2.ToString
    End Sub
    ''' <summary>
    ''' Reads the third case's boxes. The order of the three reads does not matter because each
    ''' field is set independently.
    ''' </summary>
    Sub getval3()
        w = Val(txtw3.Text)
        x = Val(txtx3.Text)
        l = Val(txtl3.Text)
    End Sub
    ''' <summary>
    ''' The order getval2, reac2, moment2 matters: without getval2 the formulas would use w and l
    ''' from whichever case was read last.
    ''' </summary>
    Private Sub UFlatButton1_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton1.ClickButton
        getval2()
        reac2()
        moment2()
    End Sub
    Sub reac3()
        ' Uses the same wl/4 reaction formula as reac2, but stores it in separate fields and
        ' writes it to the third case's labels.
        r13 = ((w * l)) / 4
        r23 = r13
        r13 = Math.Round(r13, 4)
        r23 = Math.Round(r23, 4)
        lblr13.Text = "R1= " + r13.ToString
        lblr23.Text = "R2= " + r23.ToString
    End Sub
    Sub moment3()
        ' With w = 6 and l = 3 this gives 54/24 = 2.25, exactly half of moment2's result for the
        ' same inputs.
        m3 = w * l ^ 2 / 24
        m3 = Math.Round(m3, 4)
        lblm3.Text = " Moment is: " + m3.ToString
    End Sub
    Private Sub UFlatButton2_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton2.ClickButton
        getval3()
        reac3()
        moment3()
    End Sub
#End Region

    ''' <summary>
    ''' IsNumeric is false for empty text, so clearing the box also disables the buttons. Only the
    ''' title changes between the empty case and other invalid text. The enabled state depends only
    ''' on the box that changed last: valid text here re-enables all three buttons whatever the
    ''' other boxes hold.
    ''' </summary>
    Private Sub txtw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtw.TextChanged

        If IsNumeric(txtw.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtw.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtw.Handle.ToInt32)
            ' Shows the balloon at x 0 and y Height - 1, which places it along the bottom edge of
            ' this box.
            TT1.Show(0, txtw.Height - 1, txtw.Handle.ToInt32)

            btncalc.Enabled = False
            UFlatButton1.Enabled = False
            UFlatButton2.Enabled = False
        Else
            btncalc.Enabled = True
            UFlatButton1.Enabled = True
            UFlatButton2.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Same validation as txtw_TextChanged, applied to the first case's length box.
    ''' </summary>
    Private Sub txtl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtl.TextChanged
        If IsNumeric(txtl.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtl.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtl.Handle.ToInt32)
            TT1.Show(0, txtl.Height - 1, txtl.Handle.ToInt32)

            btncalc.Enabled = False
            UFlatButton1.Enabled = False
            UFlatButton2.Enabled = False
        Else
            btncalc.Enabled = True
            UFlatButton1.Enabled = True
            UFlatButton2.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Same validation, applied to the second case's length box.
    ''' </summary>
    Private Sub txtl2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtl2.TextChanged
        If IsNumeric(txtl2.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtl2.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtl2.Handle.ToInt32)
            TT1.Show(0, txtl2.Height - 1, txtl2.Handle.ToInt32)
            btncalc.Enabled = False
            UFlatButton1.Enabled = False
            UFlatButton2.Enabled = False
        Else
            btncalc.Enabled = True
            UFlatButton1.Enabled = True
            UFlatButton2.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Same validation, applied to the second case's x box.
    ''' </summary>
    Private Sub txtx2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtx2.TextChanged
        If IsNumeric(txtx2.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtx2.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtx2.Handle.ToInt32)
            TT1.Show(0, txtx2.Height - 1, txtx2.Handle.ToInt32)

            btncalc.Enabled = False
            UFlatButton1.Enabled = False
            UFlatButton2.Enabled = False
        Else
            btncalc.Enabled = True
            UFlatButton1.Enabled = True
            UFlatButton2.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Same validation, applied to the second case's load box.
    ''' </summary>
    Private Sub txtw2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtw2.TextChanged
        If IsNumeric(txtw2.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtw2.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtw2.Handle.ToInt32)
            TT1.Show(0, txtw2.Height - 1, txtw2.Handle.ToInt32)

            btncalc.Enabled = False
            UFlatButton1.Enabled = False
            UFlatButton2.Enabled = False
        Else
            btncalc.Enabled = True
            UFlatButton1.Enabled = True
            UFlatButton2.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Same validation, applied to the third case's length box.
    ''' </summary>
    Private Sub txtl3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtl3.TextChanged
        If IsNumeric(txtl3.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtl3.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtl3.Handle.ToInt32)
            TT1.Show(0, txtl3.Height - 1, txtl3.Handle.ToInt32)

            btncalc.Enabled = False
            UFlatButton1.Enabled = False
            UFlatButton2.Enabled = False
        Else
            btncalc.Enabled = True
            UFlatButton1.Enabled = True
            UFlatButton2.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Same validation, applied to the third case's x box.
    ''' </summary>
    Private Sub txtx3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtx3.TextChanged
        If IsNumeric(txtx3.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtx3.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtx3.Handle.ToInt32)
            TT1.Show(0, txtx3.Height - 1, txtx3.Handle.ToInt32)

            btncalc.Enabled = False
            UFlatButton1.Enabled = False
            UFlatButton2.Enabled = False
        Else
            btncalc.Enabled = True
            UFlatButton1.Enabled = True
            UFlatButton2.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Same validation, applied to the third case's load box.
    ''' </summary>
    Private Sub txtw3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtw3.TextChanged
        If IsNumeric(txtw3.Text) = False Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtw3.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtw3.Handle.ToInt32)
            TT1.Show(0, txtw3.Height - 1, txtw3.Handle.ToInt32)

            btncalc.Enabled = False
            UFlatButton1.Enabled = False
            UFlatButton2.Enabled = False
        Else
            btncalc.Enabled = True
            UFlatButton1.Enabled = True
            UFlatButton2.Enabled = True

        End If
    End Sub
    ''' <summary>
    ''' One balloon instance serves all eight input boxes. Each failed validation reconfigures it
    ''' and creates it again on the failing box's handle.
    ''' </summary>
    Dim TT1 As New CBalloonToolTip
    Dim TT2 As New CBalloonToolTip

    ''' <summary>
    ''' Pressing the mouse in any input box destroys the balloon, whichever box it was last created
    ''' for. The other seven MouseDown handlers do the same.
    ''' </summary>
    Private Sub txtw_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtw.MouseDown
        TT1.Destroy()
    End Sub

    Private Sub txtl_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtl.MouseDown
        TT1.Destroy()
    End Sub

    Private Sub txtl2_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtl2.MouseDown
        TT1.Destroy()
    End Sub

    Private Sub txtx2_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtx2.MouseDown
        TT1.Destroy()
    End Sub

    Private Sub txtw2_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtw2.MouseDown
        TT1.Destroy()
    End Sub

    Private Sub txtl3_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtl3.MouseDown
        TT1.Destroy()
    End Sub

    Private Sub txtx3_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtx3.MouseDown
        TT1.Destroy()
    End Sub

    Private Sub txtw3_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtw3.MouseDown
        TT1.Destroy()
    End Sub

    ''' <summary>
    ''' First case: getval fills only w and l, and reac and moment then read them in that order.
    ''' </summary>
    Private Sub btncalc_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncalc.ClickButton
        getval()
        reac()
        moment()
    End Sub
End Class

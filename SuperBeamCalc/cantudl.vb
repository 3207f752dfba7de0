''' <summary>
''' Computes two results from the two text box values when the button is clicked, r = w·l and m =
''' w·l²/2, and writes them to labels. Non-numeric input raises an error balloon from TT1 attached
''' to the offending text box. TT1 is destroyed on a mouse down on the form or either box, on
''' repaint and on close.
''' </summary>
Public Class cantudl
    Dim w, l, r, m As Double
    Dim TT1, TT2 As New CBalloonToolTip

    Public Sub getval()
        ' Val reads leading digits and returns 0 when there are none, so bad input still yields a
        ' result rather than failing; "12abc" gives 12.
        w = Val(txtw.Text)
        l = Val(txtl.Text)
    End Sub
    Public Sub reac()
        r = w * l
        lblr1.Text = "Reaction: " & (r).ToString
    End Sub
    Public Sub moment()
        ' Example: w = 2 and l = 3 give m = 2 × 9 / 2 = 9, while r = 6.
        m = w * (l ^ 2) / 2
        lblm.Text = "Moment is: " & (m).ToString
    End Sub

    Private Sub btncalc_ClickButton(ByVal sender As Object, ByVal e As System.EventArgs) Handles btncalc.ClickButton
        ' getval must run first, since reac and moment read the fields it sets.
        getval()
        reac()
        moment()
    End Sub

    Private Sub cantudl_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TT1.Destroy()
        TT2.Destroy()
    End Sub

    Private Sub Unit_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        TT1.Destroy()
    End Sub

    Private Sub cantudl_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        TT1.Destroy()
    End Sub

    Private Sub txtw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtw.TextChanged
        If Not IsNumeric(txtw.Text) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            ' The title differs for an emptied box, but the tip text is the same either way.
            TT1.Title = IIf(txtw.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            ' The balloon is bound to the text box's window handle.
            TT1.CreateToolTip((txtw.Handle.ToInt32))
            TT1.Show(0, txtw.Height - 1, (txtw.Handle.ToInt32))
        End If
    End Sub

    Private Sub txtl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtl.TextChanged
        If Not IsNumeric(txtl.Text) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtl.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip((txtl.Handle.ToInt32))
            TT1.Show(0, txtl.Height - 1, (txtl.Handle.ToInt32))
        End If
    End Sub

    Private Sub txtw_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtw.MouseDown
        TT1.Destroy()
    End Sub

    Private Sub txtl_MouseDown(ByVal eventsender As System.Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtl.MouseDown
        TT1.Destroy()
    End Sub
End Class

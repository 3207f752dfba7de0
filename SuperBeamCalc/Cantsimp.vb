''' <summary>
''' Form that takes a load and a length from two text boxes and shows the support reaction and the
''' moment. A balloon error tip appears while either box holds non-numeric text. The calculate
''' button runs getval, reac and moment in that order, because reac and moment read the fields that
''' getval fills. Clicking, repainting or closing the form destroys the tip.
''' </summary>
Public Class Cantsimp
    ''' <summary>
    ''' m holds w times l and is set by moment.
    ''' </summary>
    Dim m As Double
    Dim l As Double
    Dim w As Double
    Dim r1 As Double
    Dim r2 As Double
    Private TT1 As New CBalloonToolTip, TT2 As New CBalloonToolTip

    Public Sub getval()
        ' Val reads only the leading numeric part of the text, so non-numeric input gives 0 rather
        ' than an error.
        w = Val(txtw.Text)

        l = Val(txtl.Text)

    End Sub

    Public Sub reac()

        ' The reaction equals the entered load unchanged; for example, w = 5 shows "Reaction is:
        ' 5".
        r1 = w
        lblr1.Text = " Reaction is: " & r1.ToString


    End Sub

    Public Sub moment()
        ' Example: w = 5 and l = 2 give m = 10.
        m = w * l
        lblm.Text = "Moment is: " & m.ToString
    End Sub

    ''' <summary>
    ''' Order matters: getval must fill w and l before reac and moment read them.
    ''' </summary>
    Private Sub btncalc_ClickButton(ByVal sender As Object, ByVal e As System.EventArgs) Handles btncalc.ClickButton
        getval()
        reac()
        moment()
    End Sub

    Private Sub txtw_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtw.TextChanged
        ' Runs on every keystroke; an empty box also fails IsNumeric and gets the title asking for
        ' numeric values.
        If Not IsNumeric(txtw.Text) Then

            ' Allow the tooltip to be created.
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtw.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            ' The tip is attached to the text box's window handle, passed as a 32-bit integer.
            TT1.CreateToolTip(txtw.Handle.ToInt32)
            ' Show the tooltip beside the label.
            TT1.Show(0, txtw.Height - 1, txtw.Handle.ToInt32)
        End If

    End Sub
    Private Sub txtl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtl.TextChanged
        ' Same check as for the load box, applied to the length box and reusing TT1.
        If Not IsNumeric(txtl.Text) Then

            ' Allow the tooltip to be created.
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(txtl.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            TT1.CreateToolTip(txtl.Handle.ToInt32)
            ' Show the tooltip beside the label.
            TT1.Show(0, txtl.Height - 1, txtl.Handle.ToInt32)
        End If

    End Sub
    Private Sub Cantsimp_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Destroy the tooltips.
        TT1.Destroy()
        TT2.Destroy()
    End Sub

    ''' <summary>
    ''' Clicking the form dismisses any open error tip.
    ''' </summary>
    Private Sub Cantsimp_MouseDown(ByVal eventsender As Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        ' Destroy the tooltips.
        TT1.Destroy()

    End Sub

    Private Sub Cantsimp_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Each repaint also removes the tip, so it stays only until the form redraws.
        TT1.Destroy()
    End Sub

    Private Sub txtw_MouseDown(ByVal eventsender As Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtw.MouseDown

        ' Destroy the tooltips.
        TT1.Destroy()

    End Sub

    Private Sub txtl_MouseDown(ByVal eventsender As Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles txtl.MouseDown

        ' Destroy the tooltips.
        TT1.Destroy()

    End Sub
End Class

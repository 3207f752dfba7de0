Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.Compatibility
Imports System.Media
Partial Public Class Unit
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' The log of conversions: one row a conversion, shown beside the tabs in "Log of Unit
    ''' Converter".
    ''' </summary>
    Private Sub Unit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The columns are added in the same order that LogConversion passes its values: quantity
        ' name, input value, source unit, target unit and result. Rows.Add matches values to
        ' columns by position, so the two orders must stay in step.
        dt.Columns.Add("Quantity")
        dt.Columns.Add("Value")
        dt.Columns.Add("From")
        dt.Columns.Add("To")
        dt.Columns.Add("Result")
        ' The grid is bound only after all five columns exist, and each row added later to dt
        ' appears in grdPeople through this binding.
        grdPeople.DataSource = dt
    End Sub

    ''' <summary>
    ''' Adds the conversion just made, read from nvalue and sR, to the log.
    ''' </summary>
    Private Sub LogConversion(ByVal quantity As String, ByVal fromUnit As Object, ByVal toUnit As Object)
        ' LogConversion reads nvalue and sR at the moment it runs, so each caller must finish its
        ' own reading and calculating steps before calling it. Otherwise the row shows the
        ' previous conversion's numbers.
        dt.Rows.Add(quantity, nvalue, fromUnit, toUnit, sR)
    End Sub

    Private Sub btnf_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnf.ClickButton
        ' The order of these three steps matters, because LogConversion records whatever nvalue
        ' and sR hold after the first two have run.
        getvalf()
        calcmass()
        LogConversion("Force", sfrommass, stomass)
    End Sub

    Private Sub btns_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btns.ClickButton
        getvalst()
        calcstress()
        LogConversion("Stress", sfromstress, stostress)
    End Sub

    Private Sub btnl_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnl.ClickButton
        getvall()
        CalcLength()
        LogConversion("Length", sFromLength, sToLength)
    End Sub

    Private Sub btnt_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnt.ClickButton
        getvalt()
        calctime()
        LogConversion("Time", sfromtime, stotime)
    End Sub

    Private Sub btnma_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnma.ClickButton
        getvalma()
        calcmomentarea()
        LogConversion("Moment of Area", sfrommomentarea, stomomentarea)
    End Sub

    Private Sub btnmf_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmf.ClickButton
        getvalmf()
        calcmomentforce()
        LogConversion("Moment of Force", sfrommomentforce, stomomentforce)
    End Sub

    Private Sub btna_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btna.ClickButton
        getvala()
        calcarea()
        LogConversion("Area", sfromarea, stoarea)
    End Sub

    Private Sub btnd_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnd.ClickButton
        getvald()
        calcdensity()
        LogConversion("Density", sfromdensity, stodensity)
    End Sub

    Private Sub btnsp_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsp.ClickButton
        getvalsp()
        calcspeed()
        LogConversion("Speed", sfromspeed, stospeed)
    End Sub

    Private Sub btnv_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnv.ClickButton
        getvalv()
        calcvolume()
        LogConversion("Volume", sfromvolume, stovolume)
    End Sub

    Private Sub btnp_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnp.ClickButton
        getvalp()
        calcpower()
        LogConversion("Power", sfrompower, stopower)
    End Sub

    Private Sub UFlatButton3_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UFlatButton3.ClickButton
        ' Unlike the other handlers, this one sets nvalue itself, after calcnewunit has run, so
        ' the logged input value comes straight from txtinnew.
        calcnewunit()
        ' Val reads only the leading number in the text. For example, "12abc" gives 12 and "abc"
        ' gives 0, so a non-numeric entry is logged as 0.
        nvalue = Val(txtinnew.Text)
        ' The factor text is joined to the label as typed, so a factor of 2.5 is logged as "Own
        ' factor 2.5". The unit names come unchecked from the two text boxes.
        LogConversion("Own factor " & txtfac.Text, txtnew.Text, txtnewto.Text)
    End Sub

    ''' <summary>
    ''' The toolbar of each tab: its error button closes the converter.
    ''' </summary>
    Private Sub CloseButtons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button3.Click, Button4.Click, Button5.Click, Button7.Click, _
        Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click
        ' Closing the form raises FormClosed, which destroys both tooltips.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The arrow button of each tab shows the log beside the tabs, or hides it again.
    ''' </summary>
    Private Sub LogButtons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, _
        Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click
        ' ArrowUp is one flag shared by all twelve arrow buttons, so the arrow on any tab undoes a
        ' toggle made from another tab. When the flag is true the width stretches to
        ' GroupBox1.Right + 3, for example 903 when the right edge is at 900. Otherwise the width
        ' shrinks to tab4.Right - 2, and the height never changes.
        ArrowUp = Not ArrowUp
        Me.ClientSize = New Size(If(ArrowUp, GroupBox1.Right + 3, tab4.Right - 2), Me.ClientSize.Height)
    End Sub

    ''' <summary>
    ''' The activity button of each tab returns to Select a Beam.
    ''' </summary>
    Private Sub ReturnButtons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click, Button28.Click, Button29.Click, Button30.Click, Button31.Click, _
        Button32.Click, Button33.Click, Button34.Click, Button35.Click, Button36.Click, Button37.Click, Button38.Click
        ' Design_beam is shown before this form closes, so one of the two forms is on screen at
        ' every moment.
        Design_beam.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' A value box that holds no number shows the balloon, as on the other forms.
    ''' </summary>
    Private Sub txtin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtina.TextChanged, txtind.TextChanged, txtinf.TextChanged, txtinl.TextChanged, _
        txtinma.TextChanged, txtinmf.TextChanged, txtinnew.TextChanged, txtinp.TextChanged, txtinsp.TextChanged, txtinst.TextChanged, txtint.TextChanged, txtinv.TextChanged
        ' CType throws an exception if the sender is not a TextBox; every control in the Handles
        ' list is a value box.
        Dim box As TextBox = CType(sender, TextBox)
        ' IsNumeric is false for empty text, so the title tells the two cases apart. An empty box
        ' gets "Please Enter any Numeric values", while "12a" gets "Invalid Input".
        If Not IsNumeric(box.Text) Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconError
            TT1.Title = IIf(box.Text = "", "Please Enter any Numeric values", "Invalid Input")
            TT1.TipText = "Ivalid Input"
            TT1.PopupOnDemand = True
            ' The tooltip is created on the box's own handle and shown at x 0, y box.Height - 1,
            ' measured against that box.
            TT1.CreateToolTip(box.Handle.ToInt32)
            TT1.Show(0, box.Height - 1, box.Handle.ToInt32)
        End If
    End Sub

    ''' <summary>
    ''' A press in a box, on the form or on the tabs, or a repaint of the form, removes the balloon.
    ''' </summary>
    Private Sub Unit_MouseDown(ByVal eventsender As Object, ByVal eventargs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, tab4.MouseDown, txtina.MouseDown, txtind.MouseDown, _
        txtinf.MouseDown, txtinma.MouseDown, txtinmf.MouseDown, txtinnew.MouseDown, txtinp.MouseDown, txtinsp.MouseDown, txtinst.MouseDown, txtint.MouseDown, txtinv.MouseDown, txtnew.MouseDown
        ' Any press in a listed box, on the form or on tab4 removes a balloon that is showing.
        TT1.Destroy()
    End Sub

    Private Sub Unit_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Paint fires on every repaint, so a balloon stays up only until the form next redraws.
        TT1.Destroy()
    End Sub

    Private Sub Unit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Both tooltips are destroyed whichever button or path closed the form.
        TT1.Destroy()
        TT2.Destroy()
    End Sub

End Class

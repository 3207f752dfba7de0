Partial Public Class Calci
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Functions list gets the functions calc knows, the unit system list what UnitSystems
    ''' makes, and the constants list what ListIndex names. The first three Constants And
    ''' Variables boxes hold x, y and z.
    ''' </summary>
    Private Sub Calci_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        cbo_key1.Items.AddRange(clsCalculator.FunctionNames)
        cbo_key1.SelectedIndex = 0
        Dim systems(4) As String
        systems(0) = "MakeList"
        calc.UnitSystems(systems)
        cboEQ_UnitSystem.Items.AddRange(systems.Skip(1).ToArray())
        cboEQ_UnitSystem.SelectedIndex = 0
        Dim names(39) As String
        calc.ListIndex(names)
        c_listbox.Items.AddRange(names.Skip(1).ToArray())
        EQlabel1.Text = "x"
        EQlabel2.Text = "y"
        EQlabel3.Text = "z"
        ' View Constants switches between these two sizes. The designer's are not scaled with the
        ' layout, so they come from it: the size the form opens with, and room for every control
        ' with the margins it has at the left and top.
        Dim all As IEnumerable(Of Control) = Controls.Cast(Of Control)()
        MinimumSize = Size
        MaximumSize = Size + New Size(all.Max(Function(c) c.Right) + all.Min(Function(c) c.Left), all.Max(Function(c) c.Bottom) + all.Min(Function(c) c.Top)) - ClientSize
    End Sub

    ''' <summary>
    ''' Works out the input. The first parse goes to its panel: each token's number, kind and
    ''' text. With Translate ticked, a constant in the input shows its name and value above the
    ''' constants list. An input that can't be worked out says why and leaves the output empty.
    ''' </summary>
    Private Sub Calculate()
        Try
            Dim tokens As List(Of String) = calc.Tokenize(txtInput.Text)
            testL1.Text = String.Join(vbCrLf, Enumerable.Range(1, tokens.Count))
            testL2.Text = String.Join(vbCrLf, tokens.Select(Function(t) If(Char.IsDigit(t(0)) OrElse t(0) = "."c, "number", If(Char.IsLetter(t(0)), "name", "operator"))))
            parse_txt3.Text = String.Join(vbCrLf, tokens)
            Dim variables As New Dictionary(Of String, Double)
            variables("x") = Val(EQtxt1.Text)
            variables("y") = Val(EQtxt2.Text)
            variables("z") = Val(EQtxt3.Text)
            txtOutput.Text = calc.Evaluate(txtInput.Text, RadioButton1.Checked, CheckBox1.Checked, variables).ToString
            For Each t As String In tokens
                If CheckBox1.Checked AndAlso Not variables.ContainsKey(t) AndAlso calc.TransAlpha(t, "Value") <> "none" Then
                    c_txtName.Text = calc.TransAlpha(t, "Name")
                    c_txtValue.Text = calc.TransAlpha(t, "Value")
                End If
            Next
        Catch ex As Exception
            txtOutput.Text = ""
            MsgBox("The input can't be calculated:" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' A change to what the result depends on works it out again, once there is a result.
    ''' </summary>
    Private Sub Recalculate(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, _
        EQtxt1.TextChanged, EQtxt2.TextChanged, EQtxt3.TextChanged, EQtxt4.TextChanged, EQtxt5.TextChanged, EQtxt6.TextChanged, EQtxt7.TextChanged, EQtxt8.TextChanged, EQtxt9.TextChanged, EQtxt10.TextChanged
        If txtOutput.Text <> "" Then Calculate()
    End Sub

    ''' <summary>
    ''' The boxes take numbers only: digits, a point, a sign, an exponent's E, and Backspace.
    ''' </summary>
    Private Sub EQtxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EQtxt1.KeyPress, EQtxt2.KeyPress, EQtxt3.KeyPress, EQtxt4.KeyPress, EQtxt5.KeyPress, _
        EQtxt6.KeyPress, EQtxt7.KeyPress, EQtxt8.KeyPress, EQtxt9.KeyPress, EQtxt10.KeyPress
        If Not (Char.IsDigit(e.KeyChar) OrElse ".-+Ee".Contains(e.KeyChar) OrElse e.KeyChar = ChrW(8)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Digits, the point, the operators, the parentheses and x, y and z type their own text.
    ''' </summary>
    Private Sub btn_key_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_key5.Click, btn_key6.Click, btn_key7.Click, btn_key8.Click, btn_key9.Click, _
        btn_key10.Click, btn_key11.Click, btn_key12.Click, btn_key13.Click, btn_key14.Click, btn_key15.Click, btn_key16.Click, btn_key17.Click, btn_key18.Click, _
        btn_key19.Click, btn_key20.Click, btn_key21.Click, btn_key22.Click, btn_key23.Click, btn_key25.Click, btn_key26.Click, btn_key27.Click
        txtInput.AppendText(CType(sender, Button).Text)
    End Sub

    Private Sub btn_key24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_key24.Click
        Calculate()
    End Sub

    Private Sub btn_key1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_key1.Click
        If txtInput.Text <> "" Then txtInput.Text = txtInput.Text.Substring(0, txtInput.Text.Length - 1)
    End Sub

    Private Sub btn_key2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_key2.Click
        txtInput.Text = ""
        txtOutput.Text = ""
    End Sub

    Private Sub btn_key3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_key3.Click
        txtInput.AppendText(cbo_key1.Text & "(")
    End Sub

    ''' <summary>
    ''' Shows or hides the larger part of the form: the constants and variables, the log, the
    ''' constants list and the first parse.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ArrowUp = Not ArrowUp
        Me.Size = If(ArrowUp, Me.MaximumSize, Me.MinimumSize)
        ' Centred again, as the form starts, so that the larger size stays on the screen.
        CenterToScreen()
    End Sub

    ''' <summary>
    ''' Shows the constant picked in the constants list: its name and its value.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If c_listbox.SelectedItem Is Nothing Then Exit Sub
        c_txtName.Text = calc.TransAlpha(CStr(c_listbox.SelectedItem), "Name")
        c_txtValue.Text = calc.TransAlpha(CStr(c_listbox.SelectedItem), "Value")
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Design_beam.Show()
        Me.Close()
    End Sub

    Private Sub log_btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles log_btnAdd.Click
        txtLog.AppendText(txtInput.Text & " = " & txtOutput.Text & vbCrLf)
    End Sub

    Private Sub log_btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles log_btnClear.Click
        txtLog.Clear()
    End Sub

    ''' <summary>
    ''' A changed input makes the shown result stale, so it goes.
    ''' </summary>
    Private Sub txtInput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInput.TextChanged
        txtOutput.Text = ""
    End Sub

    ''' <summary>
    ''' The second output box shows the result in exponent form.
    ''' </summary>
    Private Sub txtOutput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOutput.TextChanged
        txtOutput2.Text = If(txtOutput.Text = "", "", CDbl(txtOutput.Text).ToString("0.##########E+00"))
    End Sub
End Class

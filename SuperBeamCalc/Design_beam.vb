' Main menu form of the beam analysis tool: it opens the problem, converter, calculator, help,
' about and options forms, and it keeps itself reachable from a tray icon. On load it reads the
' options dialog (Dialog1) to decide whether to show an animated agent character and whether to
' stay on top. Most navigation handlers show the target form, hide this one unless
' Dialog1.nvrminfrm is checked, and then show the tray icon again. The first close request is
' turned into a hide with a balloon tip; later ones go through. Two timers run a label animation
' that shrinks the labels and then grows them back.
Imports System.Data.OleDb

Public Class Design_beam
    ''' <summary>
    ''' Starts True and is set False on the first close request, so only that one close is cancelled
    ''' and turned into a hide.
    ''' </summary>
    Dim mybool As Boolean = True
    Dim agentController As AgentObjects.Agent
    ''' <summary>
    ''' Balloon notifier used only by FormClosing to tell the user the form was hidden, not closed.
    ''' </summary>
    Dim WithEvents tt As New CBalloonToolTipNotify
    Dim agentCharacter As AgentObjects.IAgentCtlCharacter
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Integer) As Integer
    Private Declare Function ReleaseCapture Lib "user32" Alias "ReleaseCapture" () As Integer

    Dim CurrX
    Dim CurrY As Single

    ''' <summary>
    ''' The tray icon is shown at start so the form can later be restored by double-clicking it
    ''' after being hidden.
    ''' </summary>
    Private Sub Design_beam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ntfSystemInfo.Visible = True
        ntfSystemInfo.Text = "Beam Analysis Tool"
        agentController = New AgentObjects.Agent
        ' agentCharacter is assigned only inside this branch, so it stays Nothing when the option
        ' is unchecked.
        If Dialog1.chkmer.Checked = True Then
            With agentController
                .Connected = True
                .Characters.Load("merlin", "merlin.acs")
                agentCharacter = .Characters("merlin")
            End With
            With agentCharacter
                ' Places the character 420 px right of and 130 px below the form's top-left
                ' corner; the Play, Speak and Play calls after it run in that order as a queued
                ' sequence.
                .MoveTo(Me.Location.X + 420, Me.Location.Y + 130)
                .Show()
                .Play("Wave")
                .Speak("Hello! Welcome to BAT (Beam Analysis Tool)")
                .Play("GestureRight")
            End With
        End If
        ' Read only at load, so changing this option in Dialog1 affects the form only the next
        ' time it loads.
        If Dialog1.ontop.Checked = True Then
            Me.TopMost = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the other picture-box and menu handlers: open the target form, then hide
    ''' this one unless the never-minimise option is set, and show the tray icon again so there is
    ''' still a way back.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        frmMain.Show()
        If Dialog1.nvrminfrm.Checked = False Then
            Me.Hide()
        End If
        ntfSystemInfo.Visible = True
        ntfSystemInfo.Text = "Beam Analysis Tool"
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Problem1.Show()
        If Dialog1.nvrminfrm.Checked = False Then
            Me.Hide()
        End If
        ntfSystemInfo.Visible = True
        ntfSystemInfo.Text = "Beam Analysis Tool"
    End Sub

    ''' <summary>
    ''' Restores the form after any of the handlers have hidden it.
    ''' </summary>
    Private Sub ntfSystemInfo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ntfSystemInfo.DoubleClick
        Me.Show()

    End Sub
    ''' <summary>
    ''' The icon is hidden before Application.Exit so it does not stay in the tray after the process
    ''' ends.
    ''' </summary>
    Protected Sub Shutdown()
        ntfSystemInfo.Visible = False
        Application.Exit()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        About.Show()
        ' Disables this form while About is open; nothing in this form enables it again.
        Me.Enabled = False
        ntfSystemInfo.Visible = True
        ntfSystemInfo.Text = "Beam Analysis Tool"
    End Sub

    Private Sub BeamCalcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeamCalcToolStripMenuItem.Click
        Me.Show()

    End Sub

    Private Sub UnitConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitConverterToolStripMenuItem.Click
        Unit.Show()

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Calci.Show()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Unit.Show()
        If Dialog1.nvrminfrm.Checked = False Then
            Me.Hide()
        End If
        ntfSystemInfo.Visible = True
        ntfSystemInfo.Text = "Beam Analysis Tool"
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Calci.Show()
        If Dialog1.nvrminfrm.Checked = False Then
            Me.Hide()
        End If
        ntfSystemInfo.Visible = True
        ntfSystemInfo.Text = "Beam Analysis Tool"
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        About.Show()
        If Dialog1.nvrminfrm.Checked = False Then
            Me.Hide()
        End If
        ntfSystemInfo.Visible = True
        ntfSystemInfo.Text = "Beam Analysis Tool"
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Problem3.Show()
        If Dialog1.nvrminfrm.Checked = False Then
            Me.Hide()
        End If
        ntfSystemInfo.Visible = True
        ntfSystemInfo.Text = "Beam Analysis Tool"
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        probb4.Show()
        If Dialog1.nvrminfrm.Checked = False Then
            Me.Hide()
        End If
        ntfSystemInfo.Visible = True
        ntfSystemInfo.Text = "Beam Analysis Tool"
    End Sub

    ''' <summary>
    ''' Does not exit directly. Each click creates and shows a new SURE form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dim frm2 As New SURE
        frm2.Show()
    End Sub


    ''' <summary>
    ''' First close: shows a 2000 ms info balloon, cancels the close, hides the form and clears the
    ''' flag. Any close after that is allowed to continue.
    ''' </summary>
    Private Sub Design_beam_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If mybool = True Then
            tt.ShowNotifyBalloonTip("Beam Analysis Tool" + vbCrLf + "You can access it later.", "BAT Closing stopped!", CBalloonToolTipNotify.enumIconType.ICON_INFO, 2000)
            eventArgs.Cancel = True
            Me.Hide()
            mybool = False
        Else
            ' Hidden before the form disposes it: Mono shows a visible tray icon again as it is
            ' disposed, and the process then never ends.
            ntfSystemInfo.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' These handlers hide this form before showing the target. Either order gives the same end
    ''' state.
    ''' </summary>
    Private Sub AboutUsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutUsToolStripMenuItem1.Click
        If Dialog1.nvrminfrm.Checked = False Then
            Me.Hide()
        End If
        About.Show()
    End Sub

    Private Sub HelpToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem2.Click
        Help.Show()
    End Sub

    Private Sub UnitConverterToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitConverterToolStripMenuItem2.Click
        If Dialog1.nvrminfrm.Checked = False Then
            Me.Hide()
        End If
        Unit.Show()
    End Sub

    Private Sub CalculatorToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem2.Click
        If Dialog1.nvrminfrm.Checked = False Then
            Me.Hide()
        End If
        Calci.Show()
    End Sub

    Private Sub OptionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem1.Click
        ' Modal. Most handlers read nvrminfrm on every click, so a change made here applies to the
        ' next navigation.
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each tick narrows all six labels by 1 px, but only Label1's width decides when to stop. For
    ''' example, an 88 px wide Label1 reaches 0 after 88 ticks, and then Timer2 takes over.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Width = Label1.Width - 1
        Label2.Width = Label2.Width - 1
        Label3.Width = Label3.Width - 1
        Label4.Width = Label4.Width - 1
        Label5.Width = Label5.Width - 1
        Label6.Width = Label6.Width - 1

        If Label1.Width <= 0 Then
            Timer1.Enabled = False
            Timer2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each tick widens the labels by 1 px and sets them to IndianRed; the repeated colour
    ''' assignment changes nothing after the first tick. Starting from 0, Label1 reaches 88 after 88
    ''' ticks and the timer stops. Timer1 is not re-enabled here, so the labels stay wide and red.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Label1.Width = Label1.Width + 1
        Label1.BackColor = Color.IndianRed
        Label2.Width = Label2.Width + 1
        Label2.BackColor = Color.IndianRed
        Label3.Width = Label3.Width + 1
        Label3.BackColor = Color.IndianRed
        Label4.Width = Label4.Width + 1
        Label4.BackColor = Color.IndianRed
        Label5.Width = Label5.Width + 1
        Label5.BackColor = Color.IndianRed
        Label6.Width = Label6.Width + 1
        Label6.BackColor = Color.IndianRed
        If Label1.Width >= 88 Then
            Timer2.Enabled = False
        End If
    End Sub
End Class

' Collects a unit-system code typed into TXT1 and then opens Problem4. OK moves on only when the
' text is exactly "SI" or "FPS"; otherwise it shows an error and the dialog stays open. Cancel
' shows the same warning but still opens Problem4. On load, a balloon tooltip (TT1) warns beside
' TXT1 when Caps Lock is off, and the form's key-down and mouse-down handlers destroy that same
' balloon.
Imports Microsoft.VisualBasic.Compatibility.VB6

Public Class probb4
    Dim TT1 As New CBalloonToolTip
    Dim TT2 As New CBalloonToolTip
    Private Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Short

    ''' <summary>
    ''' The match is exact and case-sensitive, so "si" or "SI " falls through to the error branch;
    ''' this is why load warns about Caps Lock.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If TXT1.Text = "SI" Then

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Hide()
            Problem4.Show()
        ElseIf TXT1.Text = "FPS" Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Hide()
            Problem4.Show()
        Else
            ' Problem4 is not shown on this path, so the user can correct the text and press OK
            ' again.
            MessageBox.Show("You may not have entered correct sytem of units." & vbCrLf & "Now the programme will not show the units", "Wrong Selection", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Unlike OK's error path, Cancel shows the warning and then opens Problem4 anyway.
        MessageBox.Show("You may not have entered correct sytem of units." & vbCrLf & "Now the programme will not show the units", "Wrong Selection", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Problem4.Show()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Function CapsLockOff() As Boolean
        ' The key state is read for Caps Lock; True when it is not toggled on.
        CapsLockOff = Not Control.IsKeyLocked(Keys.CapsLock)
    End Function

    Private Sub probb4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The balloon is built only when Caps Lock is off; otherwise any existing balloon is
        ' destroyed.
        If CapsLockOff() = True Then
            TT1.Style = CBalloonToolTip.ttStyleEnum.TTBalloon
            TT1.Icon = CBalloonToolTip.ttIconType.TTIconWarning
            TT1.Title = "Caps Lock is Off"
            TT1.TipText = "Please turn it On or hold Shift Key to write in capitals"
            TT1.CreateToolTip(TXT1.Handle.ToInt32)
            ' Both calls anchor the tip at x 0 near the box's bottom edge; the second uses the
            ' pixel height directly.
            TT1.Show(0, CInt(PixelsToTwipsY(TXT1.Height) / TwipsPerPixelX - 1), TXT1.Handle.ToInt32)
            TT1.Show(0, TXT1.Height - 1, TXT1.Handle.ToInt32)
        Else
            TT1.Destroy()
        End If
    End Sub


    Private Sub probb4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' A form-level key press dismisses the load-time warning.
        TT1.Destroy()
    End Sub

    Private Sub probb4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        TT1.Destroy()

    End Sub
End Class

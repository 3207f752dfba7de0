''' <summary>
''' The exit confirmation that Select a Beam's Exit opens. Yes ends the program, taking the tray
''' icon away first so it does not linger, and Select a Beam with it so that its first close, which
''' only hides it to the tray, cannot stop the exit; No closes only this window.
''' </summary>
Public Class SURE

    Private Sub btnyes_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyes.ClickButton
        Design_beam.ntfSystemInfo.Visible = False
        Design_beam.Dispose()
        Application.Exit()
    End Sub

    Private Sub btnno_ClickButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnno.ClickButton
        Me.Close()
    End Sub
End Class

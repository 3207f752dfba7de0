''' <summary>
''' On load, a two-bar progress control is reset and a one-second timer starts; each tick advances
''' both bars, and once the top bar reaches its maximum the beam design form opens and this screen
''' closes.
''' </summary>
Public Class SplashScreen

  
    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        tmrAnimation2.Enabled = True
        tmranimation.Enabled = True
        tmranimation.Interval = 1000
        progtest()
    End Sub

    Private Sub tmranimation_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmranimation.Tick
        progbar1.PerformBottomStep()
        progbar1.PerformTopStep()

        ' If each step adds 90 toward 600, the seventh tick (630) passes this test, about seven
        ' seconds in.
        If progbar1.BarTop.BarValue >= progbar1.BarTop.BarMax Then
            Design_beam.Show()
            Me.Close()

        End If
    End Sub

 
    Private Sub tmrAnimation2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAnimation2.Tick
        ' Tests this timer's interval, not elapsed time.
        If tmrAnimation2.Interval >= 5000 Then
            Me.Close()
        End If
    End Sub


    Dim bInterrupt As Boolean
    Public Sub progtest()

        With Me.progbar1

            .SyncTopAndBottom = False
            .GradientBars = True
            .BarTop.BarMax = 600
            .BarTop.BarStep = 90
            .BarTop.BarValue = 0
            .BarBottom.BarMax = 600
            .BarBottom.BarStep = 90
            .BarBottom.BarValue = 0
      
        End With


    End Sub
End Class

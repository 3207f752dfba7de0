''' <summary>
''' A balloon from the notification area, on a NotifyIcon of its own that shows only while its
''' balloon does.
''' </summary>
Public Class CBalloonToolTipNotify

    ''' <summary>In the order of ToolTipIcon, so one converts to the other.</summary>
    Public Enum enumIconType
        ICON_NONE
        ICON_INFO
        ICON_WARNING
        ICON_ERROR
    End Enum

    Private WithEvents mIcon As New NotifyIcon

    Public Sub ShowNotifyBalloonTip(ByVal text As String, ByVal title As String, ByVal iconType As enumIconType, ByVal timeout As Integer)
        mIcon.Icon = SystemIcons.Information
        mIcon.Visible = True
        Try
            mIcon.ShowBalloonTip(timeout, title, text, CType(iconType, ToolTipIcon))
        Catch ex As NullReferenceException
            ' Mono's WinForms fails once when it replaces a balloon that is still up; the second
            ' try shows the new one.
            mIcon.ShowBalloonTip(timeout, title, text, CType(iconType, ToolTipIcon))
        End Try
    End Sub

    Private Sub mIcon_BalloonTipClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles mIcon.BalloonTipClosed
        mIcon.Visible = False
    End Sub
End Class

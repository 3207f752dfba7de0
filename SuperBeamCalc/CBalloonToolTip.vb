''' <summary>
''' The input-check balloon the forms hang on a text box, on a WinForms ToolTip: CreateToolTip ties
''' it to a window handle, Show pops it up at a point of that window, Destroy takes it away.
''' Without PopupOnDemand it shows whenever the mouse rests on the window.
''' </summary>
Public Class CBalloonToolTip

    Public Enum ttStyleEnum
        TTStandard
        TTBalloon
    End Enum

    ''' <summary>In the order of ToolTipIcon, so one converts to the other.</summary>
    Public Enum ttIconType
        TTNoIcon
        TTIconInfo
        TTIconWarning
        TTIconError
    End Enum

    Public Style As ttStyleEnum = ttStyleEnum.TTStandard
    Public Icon As ttIconType = ttIconType.TTNoIcon
    Public Title As String = ""
    Public TipText As String = ""
    Public PopupOnDemand As Boolean = False

    Private mTip As ToolTip

    Public Sub CreateToolTip(ByVal hwnd As Integer)
        Destroy()
        mTip = New ToolTip
        mTip.IsBalloon = (Style = ttStyleEnum.TTBalloon)
        mTip.ToolTipIcon = CType(Icon, ToolTipIcon)
        mTip.ToolTipTitle = Title
        If Not PopupOnDemand Then mTip.SetToolTip(Control.FromHandle(New IntPtr(hwnd)), TipText)
    End Sub

    ''' <summary>x and y are in pixels from the window's top left corner.</summary>
    Public Sub Show(ByVal x As Integer, ByVal y As Integer, ByVal hwnd As Integer)
        mTip.Show(TipText, Control.FromHandle(New IntPtr(hwnd)), x, y)
    End Sub

    Public Sub Destroy()
        If mTip IsNot Nothing Then
            mTip.Dispose()
            mTip = Nothing
        End If
    End Sub
End Class

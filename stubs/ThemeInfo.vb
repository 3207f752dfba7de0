' Stand-in for the System.Windows.Forms.Themes library (a wrapper of the Windows visual styles
' API, not to be had here): a theme class's parts draw themselves with plain WinForms drawing.
' Only the PROGRESS class's BAR and CHUNK parts, which OzProgressBar asks for.
Namespace System.Windows.Forms.Themes

    Public NotInheritable Class UxTheme
        Private Sub New()
        End Sub

        Public Shared ReadOnly Property IsAppThemed() As Boolean
            Get
                Return Application.VisualStyleState <> VisualStyles.VisualStyleState.NoneEnabled
            End Get
        End Property

        ''' <summary>The stand-in's drawing is always there, so its theme is always active.</summary>
        Public Shared ReadOnly Property IsThemeActive() As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    Public Class ThemeInfo
        Default Public ReadOnly Property Item(ByVal className As String) As ThemeClass
            Get
                Return New ThemeClass(className)
            End Get
        End Property
    End Class

    Public Class ThemeClass
        Private ReadOnly mName As String

        Friend Sub New(ByVal name As String)
            mName = name
        End Sub

        Public ReadOnly Property Parts(ByVal partName As String) As ThemePart
            Get
                Return New ThemePart(mName, partName)
            End Get
        End Property
    End Class

    Public Class ThemePart
        Private ReadOnly mClass As String
        Private ReadOnly mPart As String

        Friend Sub New(ByVal className As String, ByVal partName As String)
            mClass = className.ToUpperInvariant()
            mPart = partName.ToUpperInvariant()
        End Sub

        Public Sub DrawBackground(ByVal g As Graphics, ByVal r As Rectangle)
            If mClass <> "PROGRESS" Then Throw New ArgumentException("No theme class " & mClass)
            Select Case mPart
                Case "BAR"
                    ' The track: a sunken frame round the control's colour.
                    g.FillRectangle(SystemBrushes.Control, r)
                    ControlPaint.DrawBorder3D(g, r, Border3DStyle.SunkenOuter)
                Case "CHUNK"
                    g.FillRectangle(SystemBrushes.Highlight, r)
                Case Else
                    Throw New ArgumentException("No part " & mPart & " in " & mClass)
            End Select
        End Sub
    End Class
End Namespace

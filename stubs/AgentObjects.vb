' Plain stand-in for Microsoft Agent (the animated assistant's host, AgentObjects): there is no
' Agent server here, so a loaded character takes its commands and shows nothing.
Namespace AgentObjects

    Public Interface IAgentCtlCharacter
        Sub Show()
        Sub Hide()
        Sub MoveTo(ByVal x As Integer, ByVal y As Integer)
        Sub Play(ByVal animation As String)
        Sub Speak(ByVal text As String)
    End Interface

    Public Class Agent
        Public Property Connected As Boolean
        Public ReadOnly Property Characters As New AgentCharacters
    End Class

    Public Class AgentCharacters
        Private ReadOnly mLoaded As New Dictionary(Of String, IAgentCtlCharacter)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>
        ''' Here fileName is ignored and no character file is read. Unlike Microsoft Agent, each id
        ''' just gets a character whose members do nothing.
        ''' </summary>
        Public Sub Load(ByVal characterId As String, ByVal fileName As String)
            mLoaded(characterId) = New AgentCharacter
        End Sub

        Default Public ReadOnly Property Item(ByVal characterId As String) As IAgentCtlCharacter
            Get
                Return mLoaded(characterId)
            End Get
        End Property
    End Class

    Friend Class AgentCharacter
        Implements IAgentCtlCharacter

        Public Sub Show() Implements IAgentCtlCharacter.Show
        End Sub

        Public Sub Hide() Implements IAgentCtlCharacter.Hide
        End Sub

        Public Sub MoveTo(ByVal x As Integer, ByVal y As Integer) Implements IAgentCtlCharacter.MoveTo
        End Sub

        Public Sub Play(ByVal animation As String) Implements IAgentCtlCharacter.Play
        End Sub

        Public Sub Speak(ByVal text As String) Implements IAgentCtlCharacter.Speak
        End Sub
    End Class
End Namespace

' Stand-in for the Microsoft Agent control (AgentObjects), which can't be had here.
' A character loads from its .acs file (a missing file fails as the real control does);
' what the character does is written to standard output, one line a call.
Namespace Global.AgentObjects

    Public Class Agent
        Public Property Connected As Boolean
        Public ReadOnly Property Characters As New IAgentCtlCharacters
    End Class

    Public Class IAgentCtlCharacters
        Private ReadOnly loaded As New Dictionary(Of String, IAgentCtlCharacter)(StringComparer.OrdinalIgnoreCase)

        Public Sub Load(ByVal characterID As String, ByVal loadKey As String)
            If Not IO.File.Exists(loadKey) Then Throw New IO.FileNotFoundException("Agent character not found: " & loadKey, loadKey)
            loaded(characterID) = New IAgentCtlCharacter(characterID)
        End Sub

        Public Sub Unload(ByVal characterID As String)
            loaded.Remove(characterID)
        End Sub

        Default Public ReadOnly Property Item(ByVal characterID As String) As IAgentCtlCharacter
            Get
                Return loaded(characterID)
            End Get
        End Property
    End Class

    Public Class IAgentCtlCharacter
        Private ReadOnly name As String
        Public Property SoundEffectsOn As Boolean

        Public Sub New(ByVal characterName As String)
            name = characterName
        End Sub

        Private Sub Tell(ByVal what As String)
            Console.WriteLine(name & " " & what)
        End Sub

        Public Sub Show()
            Tell("shows")
        End Sub

        Public Sub Play(ByVal animation As String)
            Tell("plays: " & animation)
        End Sub

        Public Sub Speak(ByVal text As String)
            Tell("speaks: " & text)
        End Sub

        Public Sub MoveTo(ByVal x As Integer, ByVal y As Integer)
            Tell("moves to: " & x & "," & y)
        End Sub

        Public Sub [Stop]()
            Tell("stops")
        End Sub
    End Class

End Namespace

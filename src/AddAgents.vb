''' <summary>
''' GetSoundFiles asking for an agent character file (.acs) to add to MSAgents. NewFileName is
''' its full path and NewPicName its file name, the name the copy gets.
''' </summary>
Public Class AddAgents
    Inherits GetSoundFiles

    Public Sub New()
        FileFilter = "Agent Characters|*.acs"
        Me.Text = "Add Agents"
    End Sub

    Public ReadOnly Property NewPicName() As String
        Get
            Return IO.Path.GetFileName(NewFileName)
        End Get
    End Property
End Class

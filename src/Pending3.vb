' TEMPORARY placeholders so the build compiles; issue 3 replaces this file.
Public Class GetSoundFiles : Inherits Form : Public Property NewFileName As String : End Class
Public Class MSagents : Inherits Form : Public Property MSagent As String : End Class
Public Class MoveAgent : Inherits Form : Public Property TempLocX As Integer : Public Property TempLocY As Integer : End Class
Public Class AddCursors : Inherits Form : Public Property NewFileName As String : Public Property NewPicName As String : End Class
Public Class AddAgents : Inherits Form : Public Property NewFileName As String : Public Property NewPicName As String : End Class

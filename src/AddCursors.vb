''' <summary>
''' AddAgents asking for a cursor file (.cur or .ico) to add to MyCursors.
''' </summary>
Public Class AddCursors
    Inherits AddAgents

    Public Sub New()
        FileFilter = "Cursors|*.cur;*.ico"
        Me.Text = "Add Cursors"
    End Sub
End Class

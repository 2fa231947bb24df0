' Menu handlers on the main form add agent character files and cursor files to folders under the
' application directory, and they copy a file only after it loads. Other handlers open activity
' dialogs modally. The second class keeps one shared Agent controller and one current character.
' loadAgent must run first, because the play, speak, move and stop methods act on the character it
' stores and ignore any error, including when none is loaded.
Imports System.IO

Partial Public Class MyActivities
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripMenuItem151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem151.Click
        Dim newAgentFile As String
        Dim n As Integer

        Dim ag As New AddAgents
        If ag.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            Dim newAgent As String = ag.NewFileName
            Dim pic As String = ag.NewPicName
            ' For a path like "C:\x\Merlin.acs" this gives the index of the last backslash, and
            ' the next two lines reduce it to "Merlin", which becomes the character id.
            n = pic.LastIndexOf("\")
            Dim mypic = pic.Substring(n + 1)
            ' Drops the last four characters, so a name with a three-letter extension gives its
            ' base name.
            mypic = mypic.Substring(0, mypic.Length - 4)
            Try
                ' Loads the chosen file and then unloads it, on a controller of its own, so a file
                ' that is no character throws here and nothing is copied.
                With New AgentObjects.Agent
                    .Connected = True
                    .Characters.Load(mypic, newAgent)
                    .Characters.Unload(mypic)
                End With

            Catch ex As Exception
                MessageBox.Show("Invalid agent/ not setup properly/not able to support all fucntions", "Add Agents")
                Exit Sub
            End Try
            Try
                ' The copy is named after the picture file name, and loadAgent later looks for id
                ' & ".acs" in this folder.
                newAgentFile = Application.StartupPath + "\MSAgents\" & pic
                ' File.Copy without overwrite throws when the target already exists, and the
                ' message below reports that case.
                File.Copy(newAgent, newAgentFile)
            Catch ex As Exception
                MessageBox.Show("Error in copying or agent already copies", "Add Agents")
            End Try

        End If
    End Sub

    Private Sub ToolStripMenuItem152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem152.Click
        Dim ag As New AddCursors
        Dim newCursor As String
        Dim newCursorFile As String
        Dim newCursorPath As String
        If ag.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            newCursor = ag.NewFileName
            newCursorFile = ag.NewPicName
            Try
                ' The cursor object is built only to test that the file loads. It is then
                ' discarded, and a failure stops before any copy.
                Dim cr As New Windows.Forms.Cursor(newCursor)
            Catch ex As Exception
                MessageBox.Show("Invalid Cursor", "Add Cursors")
                Exit Sub
            End Try
            Try
                ' The destination takes the name from NewPicName, not from the source path.
                newCursorPath = Application.StartupPath + "\MyCursors\" & newCursorFile
                File.Copy(newCursor, newCursorPath)
            Catch ex As Exception
                MessageBox.Show("Error in copying or already copied", "Add Cursors")
            End Try
        End If
    End Sub

    Private Sub VendingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendingToolStripMenuItem.Click
        Dim v As New VendingMachine
        v.ShowDialog()
    End Sub

    Private Sub SavingWaterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavingWaterToolStripMenuItem.Click
        Dim water As New SaveWater
        water.ShowDialog()
    End Sub

    Private Sub EnergySourcesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnergySourcesToolStripMenuItem.Click
        Dim energy As New EnergySources
        energy.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the same dialog as SavingWaterToolStripMenuItem.
    ''' </summary>
    Private Sub ToolStripMenuItem159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem159.Click
        Dim water As New SaveWater
        water.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the same dialog as EnergySourcesToolStripMenuItem.
    ''' </summary>
    Private Sub ToolStripMenuItem163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem163.Click
        Dim energy As New EnergySources
        energy.ShowDialog()
    End Sub

    Private Sub MyCanvasToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyCanvasToolStripMenuItem.Click
        Dim cn As New MyCanvas
        cn.ShowDialog()
    End Sub

    ''' <summary>
    ''' One handler serves two menu items.
    ''' </summary>
    Private Sub TicTakToeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TicTakToeToolStripMenuItem.Click, ToolStripMenuItem144.Click
        Dim tep As New tictactoe
        tep.ShowDialog()
    End Sub

    Private Sub RegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem.Click
        Dim reg As New Registration
        reg.ShowDialog()
    End Sub

End Class

Public Class MyAgentFunctions
    ''' <summary>
    ''' These are Shared, so every instance of this class drives the same controller and the same
    ''' current character.
    ''' </summary>
    Private Shared agentController As AgentObjects.Agent = New AgentObjects.Agent()
    Private Shared Characther As AgentObjects.IAgentCtlCharacter

    Public Sub loadAgent(ByVal tchar As String)
        ' Check if any error occur
        On Error GoTo errLoad
        Dim tempPath As String = Application.StartupPath & "\MSAgents\"

        With agentController
            .Connected = True
            ' The id and the file base name must match, because UnloadAgent later releases by this
            ' same id.
            .Characters.Load(tchar, tempPath & tchar & ".acs")
            ' Stores the character for the play, speak, move and stop methods. A later load
            ' replaces it.
            Characther = .Characters(tchar)
        End With
        Characther.Show()
        Exit Sub
' Any failure in connecting, loading or showing only shows its description, and the stored
' character stays as before.
errLoad:
        MsgBox(Err.Description)
    End Sub

    Public Sub UnloadAgent(ByVal tchar As String)
        ' Check if any error occur
        On Error GoTo errLoad

        ' Clear resource to avoid memory leak
        With agentController
            .Connected = True
            ' Unloading does not clear Characther, so later calls still target the released
            ' character and their errors are swallowed.
            .Characters.Unload(tchar)
        End With

        Exit Sub
errLoad:
        MsgBox(Err.Description)
    End Sub

    Public Sub playAgent(ByVal Action As String)

        Try

            ' If no character was ever loaded, Characther is Nothing and the call throws, and the
            ' empty Catch ignores it.
            With Characther
                .Play(Action)
            End With
        Catch ex As Exception

        End Try


    End Sub

    Public Sub speakAgent(ByVal Sound As String)

        Try
            With Characther
                .Speak(Sound)
                ' Sound effects are turned on only after Speak is called.
                .SoundEffectsOn = True
            End With
        Catch ex As Exception

        End Try

    End Sub

    Public Sub MoveAgent(ByVal x As Integer, ByVal y As Integer)

        Try

            With Characther
                ' The coordinates are passed to MoveTo unchanged.
                .MoveTo(x, y)
            End With
        Catch ex As Exception

        End Try


    End Sub

    'stoping the agent playing..
    Public Sub stopPlay()

        Try


            With Characther
                .Stop()

            End With

        Catch ex As Exception
        End Try
    End Sub

End Class

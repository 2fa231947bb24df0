''' <summary>
''' What RomanNum, VendingMachine and AnimalMatch share, as every activity has it: the agent and
''' cursor kept in the cookie files, and the Settings menu that changes the agent, its place, the
''' cursor and the music, and opens Help. Each form's designer makes the menu items and the MCI
''' control.
''' </summary>
Public MustInherit Class AgentActivity
    Inherits System.Windows.Forms.Form

    Friend WithEvents AnimationCharactersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mMoveAgent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CursorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mPlay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Protected CtlAgent As New MyAgentFunctions
    Protected TempMSagent As String, TempCursor As String

    'The agent and cursor last chosen, kept in their cookie files (read sharing them, as another
    'form may still hold one open)
    Protected Sub Init()
        Dim sr As New IO.StreamReader(New IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate, IO.FileAccess.Read, IO.FileShare.ReadWrite))
        TempMSagent = sr.ReadLine()
        sr.Close()
        If TempMSagent Is Nothing Then TempMSagent = "Merlin"
        sr = New IO.StreamReader(New IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate, IO.FileAccess.Read, IO.FileShare.ReadWrite))
        TempCursor = sr.ReadLine()
        sr.Close()
        Try
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        Dim GetMSagent As New MSagents
        If GetMSagent.ShowDialog <> Windows.Forms.DialogResult.Cancel AndAlso GetMSagent.MSagent <> Nothing Then
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = GetMSagent.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim ChangeAgentPlace As New MoveAgent
        If ChangeAgentPlace.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            CtlAgent.MoveAgent(ChangeAgentPlace.TempLocX, ChangeAgentPlace.TempLocY)
        End If
    End Sub

    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        Dim GetCursor As New MyCursors
        If GetCursor.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = GetCursor.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim GetWav As New GetSoundFiles
        ' The menu text holds the player's state, as in the other activities.
        If mPlay.Text = "Play Music - On" Then
            If GetWav.ShowDialog <> Windows.Forms.DialogResult.Cancel AndAlso GetWav.NewFileName <> Nothing Then
                AxMMControl1.FileName = GetWav.NewFileName
                AxMMControl1.Command = "Open"
                AxMMControl1.Command = "Play"
                mPlay.Text = "Play Music - Off"
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If e.notifyCode = 1 Then mPlay.Text = "Play Music - On" : AxMMControl1.Command = "Close"
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

End Class

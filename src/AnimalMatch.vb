Public Class AnimalMatch

    Dim CtlAgent As New MyAgentFunctions
    Dim TempMSagent As String, TempCursor As String
    ' The animal pictures shipped with the sounds; each file is named after its animal
    Dim Animals() As String
    Dim AnimalName As String
    Dim RndGenerator As New Random

    Private Sub AnimalMatch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Click on the name of the animal")
        Threading.Thread.Sleep(5000)
        ' Path.Combine gives the picture loader a path of this system's own form
        Animals = IO.Directory.GetFiles(IO.Path.Combine(Application.StartupPath, "Sounds", "Animals"), "*.jpg")
        NextAnimal()
    End Sub

    Private Sub AnimalMatch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
    End Sub

    'Shows a random animal, and its name with two other names on the buttons in a random order
    Private Sub NextAnimal()
        Dim Pick As String = Animals(RndGenerator.Next(Animals.Length))
        Dim Names As New List(Of String)
        AnimalName = IO.Path.GetFileNameWithoutExtension(Pick)
        PictureBox1.Image = Image.FromFile(Pick)
        Names.Add(AnimalName)
        Do While Names.Count < 3
            Dim Other As String = IO.Path.GetFileNameWithoutExtension(Animals(RndGenerator.Next(Animals.Length)))
            If Not Names.Contains(Other) Then Names.Insert(RndGenerator.Next(Names.Count + 1), Other)
        Loop
        Button1.Text = Names(0)
        Button2.Text = Names(1)
        Button3.Text = Names(2)
    End Sub

    Private Sub Name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click
        If sender.Text = AnimalName Then
            CtlAgent.playAgent("Congratulate")
            CtlAgent.speakAgent("Very good, it is a " & AnimalName)
        Else
            CtlAgent.playAgent("Confused")
            CtlAgent.speakAgent("Wrong answer, it is a " & AnimalName)
        End If
        Threading.Thread.Sleep(2000)
        NextAnimal()
    End Sub

    'The agent and cursor last chosen, kept in their cookie files (read sharing them, as another
    'form may still hold one open)
    Private Sub Init()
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
        If e.notifyCode = 1 Then mPlay.Text = "Play Music - On"
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

End Class

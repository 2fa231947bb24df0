''' <summary>
''' Teaches counting with an animated character that reads aloud. On load it reads the saved
''' character name and cursor file from two cookie files, loads the character and greets the user;
''' on close it waves, says goodbye and unloads the character. The Auto button starts a timer that
''' shows and speaks the numbers 1 to 25 in turn, while in manual mode a digit key pressed on the
''' number button is spoken instead. Toolbar buttons and menu items share helpers that swap the
''' cursor or character through dialogs, toggle background music through the multimedia control, and
''' open the help file. The Auto button's caption serves as the mode flag that the click and
''' key-press handlers read.
''' </summary>
Public Class IdentifyNumbers
    ''' <summary>
    ''' Every speech, animation, load and unload call goes through this one instance.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the loaded character: Init sets it, defaulting to Merlin when the cookie is empty,
    ''' and GetNewAgent replaces it. The close handler passes it to UnloadAgent.
    ''' </summary>
    Dim TempMSagent As String
    Dim TempCursor As String
    ''' <summary>
    ''' Next number the timer shows; the Auto button resets it to 1.
    ''' </summary>
    Dim DisplayNumber As Integer

    Private Sub IdentifyNumbers_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        ' Blocks the UI thread for five seconds between the spoken goodbye and unloading the
        ' character.
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Only a cursor loaded from a file is disposed; the shared default cursor is left alone.
        If Cursor IsNot Cursors.Default Then Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub IdentifyNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init must run first because it fills TempMSagent, which loadAgent needs.
        Call Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn numbers together and have fun with numbers")
        Threading.Thread.Sleep(5000)
        Me.ButtonLetter.Select()
    End Sub

    Private Sub Init()
        ' OpenOrCreate creates missing cookie files empty instead of throwing. An empty agent file
        ' makes ReadLine return Nothing, which selects the Merlin default below.
        Dim StreamFile As New System.IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        Dim StreamRead As New System.IO.StreamReader(StreamFile)
        Dim StreamFile1 As New System.IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate)
        Dim StreamRead1 As New System.IO.StreamReader(StreamFile1)
        Dim tempName As String, tempCursorName As String
        Try
            StreamRead.BaseStream.Seek(0, System.IO.SeekOrigin.Begin)
            tempName = StreamRead.ReadLine()
            StreamFile.Close()
            StreamRead.Close()
            TempMSagent = tempName
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If

        Catch ex As Exception
            ' If the agent cookie can't be read, the user is told to reinstall and the form
            ' closes.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            StreamRead1.BaseStream.Seek(0, System.IO.SeekOrigin.Begin)
            tempCursorName = StreamRead1.ReadLine()
            ' If the named file can't be loaded as a cursor, the catch below falls back to the
            ' default cursor.
            Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & tempCursorName)
            StreamFile1.Close()
            StreamRead1.Close()
        Catch ex As Exception
            StreamFile1.Close()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Call GetNewCursor()
    End Sub

    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        Call GetNewCursor()
    End Sub

    Private Sub GetNewCursor()
        Dim NewCursor As New MyCursors
        CtlAgent.speakAgent("Let me get you cursors")
        Threading.Thread.Sleep(2000)
        ' Any result other than Cancel is accepted; an empty selection keeps the current cursor.
        If NewCursor.ShowDialog() <> DialogResult.Cancel Then
            TempCursor = NewCursor.NewCursor
            If TempCursor <> Nothing Then
                Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub
    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        Call GetNewAgent()
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Call GetNewAgent()
    End Sub
    Private Sub GetNewAgent()
        Dim NewAgent As New MSagents
        CtlAgent.speakAgent("Let me get you animation characters")
        Threading.Thread.Sleep(2000)
        If NewAgent.ShowDialog <> DialogResult.Cancel Then
            If NewAgent.MSagent <> Nothing Then
                ' The old character is unloaded by its name before that name is overwritten.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = NewAgent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach you numbers")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Stop puts the form back in manual mode showing 1. DisplayNumber isn't reset here, but
        ' Auto resets it on the next start.
        ButtonAuto.Text = "Auto"
        ButtonLetter.Text = "1"
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick shows and speaks one number, then sleeps: 1 second for 1 to 9 and 1.5 seconds
        ' for two-digit numbers. After 25 is shown, the count becomes 26 and the timer stops, so a
        ' run covers 1 to 25.
        ButtonLetter.Text = DisplayNumber
        CtlAgent.speakAgent(ButtonLetter.Text)
        If DisplayNumber < 10 Then
            Threading.Thread.Sleep(1000)
        Else
            Threading.Thread.Sleep(1500)
        End If
        DisplayNumber = DisplayNumber + 1
        If DisplayNumber > 25 Then
            Timer1.Enabled = False
            ButtonAuto.Text = "Auto"
        End If
    End Sub

    Private Sub ButtonAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAuto.Click
        ' The caption is compared case-insensitively: "Auto" means idle, so a click starts
        ' counting from 1; otherwise the click stops the timer.
        If UCase(ButtonAuto.Text) = UCase("Auto") Then
            DisplayNumber = 1
            Timer1.Enabled = True
            Me.ButtonAuto.Text = "Stop"
        Else
            Timer1.Enabled = False
            Me.ButtonAuto.Text = "Auto"
        End If

        Me.ButtonLetter.Select()
    End Sub

    Private Sub ButtonLetter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ButtonLetter.KeyPress
        ' Digits are spoken only while no auto run is active, and only the keys 1 to 9; 0 and all
        ' other keys are ignored.
        If UCase(ButtonAuto.Text) = UCase("Auto") AndAlso (e.KeyChar >= "1" And e.KeyChar <= "9") Then
            ButtonLetter.Text = e.KeyChar
            CtlAgent.speakAgent(ButtonLetter.Text)
            Threading.Thread.Sleep(1000)
        End If
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim GetFile As New GetSoundFiles
        ' The caption holds the music state: "On" means nothing is playing, so a click picks a
        ' file and plays it, and any other caption stops and closes the device.
        If mPlay.Text = "Play Music - On" Then
            If GetFile.ShowDialog() <> DialogResult.Cancel Then
                Dim TempFileName As String = GetFile.NewFileName
                If TempFileName <> Nothing Then
                    AxMMControl1.FileName = TempFileName
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' When the Done notification carries code 1, the caption resets and the device closes, so
        ' the next click opens a fresh file.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    ''' <summary>
    ''' Toolbar counterpart of mPlay_Click, with the same toggle logic and the same caption-based
    ''' state.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        Dim GetFile As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            If GetFile.ShowDialog() <> DialogResult.Cancel Then
                Dim TempFileName As String = GetFile.NewFileName
                If TempFileName <> Nothing Then
                    AxMMControl1.FileName = TempFileName
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

  
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Dim helpfile As String
        ' The help file is expected beside the executable.
        helpfile = Application.StartupPath & "\evtelorhelp.chm"
        Help.ShowHelp(Me, helpfile)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        ' Same help path as the menu item.
        Dim helpfile As String
        helpfile = Application.StartupPath & "\evtelorhelp.chm"
        Help.ShowHelp(Me, helpfile)
    End Sub
End Class

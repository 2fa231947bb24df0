' A number-catching game form: twenty numbered buttons drift inside GroupBox1, and the player
' clicks the one shown in yellow. Load calls Init to read the saved agent and cursor names, loads
' the agent, places the buttons at random and gives each a diagonal step, then starts two timers.
' Timer1 moves the buttons and bounces them off the box edges. Timer2 picks a new yellow target,
' stores its number in MissingLetter and has the agent announce it. Button_Click then compares the
' clicked number with that target, while toolbar and menu handlers shift the number range, swap
' agent or cursor, toggle music and open help.
Imports System.IO

Public Class CatchNumbers

    ''' <summary>
    ''' TempMSagent holds the name of the character currently loaded, which UnloadAgent needs before
    ''' another is loaded or the form closes.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions(), TempMSagent As String, TempCursor As String

    'Controls
    Dim Letter(20) As Button '20 buttons
    ''' <summary>
    ''' SelectedLetter is the number last clicked and MissingLetter is the number on the current
    ''' yellow target.
    ''' </summary>
    Dim SelectedLetter As Integer
    Dim MissingLetter As Integer

    'Direction variables
    Dim c_left(20) As Integer
    ''' <summary>
    ''' Per-button step in pixels added on each Timer1 tick; the index matches Letter and the sign
    ''' sets the direction.
    ''' </summary>
    Dim c_top(20) As Integer

    ''' <summary>
    ''' Bounds taken once from GroupBox1 in Load and used by Timer1 to decide when a button turns
    ''' back.
    ''' </summary>
    Dim BoxLeft, BoxTop As Integer

    Dim rand As New Random
    ''' <summary>
    ''' Index of the yellow button; it starts at 0, so the first Timer2 tick merely resets button 0
    ''' to green.
    ''' </summary>
    Dim RndNumber As Integer

    ''' <summary>
    ''' Buttons show StartNum to StartNum + 19.
    ''' </summary>
    Dim StartNum As Integer

    Private Sub CatchNumbers_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Before we close this form we want to Unload the agent.

        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        ' The sleep blocks the UI thread for five seconds before the agent is unloaded.
        System.Threading.Thread.Sleep(5000)

        CtlAgent.UnloadAgent(TempMSagent)
        'Disable timer1
        Timer1.Enabled = False
        ' Stopping both timers keeps their ticks from touching the buttons while the form closes.
        Timer2.Enabled = False

        'Dispose the cursor to avoid memory leak
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Init must run before loadAgent because it sets TempMSagent.
    ''' </summary>
    Private Sub CatchNumbers_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        'Icon from files
        Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")

        'Initalisation
        Init()

        ' load agent
        CtlAgent.loadAgent(TempMSagent)

        ' play some animation
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets have fun with catching numbers")

        System.Threading.Thread.Sleep(5000)

        ' Matches the labels 1 to 20 given below as tx + 1.
        StartNum = 1

        'Create control place it randomly
        Dim t, tx, h, n, ty As Integer
        t = 0
        h = 30
        n = 0
        tx = 0
        Do While tx <= 19
            t = t + 60
            n = n + 1

            If n > 5 Then
                n = 1
                t = 60
                h = h + 60
            End If

            Letter(tx) = New Button
            Letter(tx).Size = New Size(48, 48)
            ' Random.Next excludes its upper bound, so X falls in 50..749 and Y in 75..499,
            ' relative to GroupBox1 since the button is added to it.
            ty = rand.Next(50, 750)
            h = rand.Next(75, 500)
            Letter(tx).Location = New Point(ty, h)
            Letter(tx).BackColor = Color.PaleGreen

            'add to groupbox1
            GroupBox1.Controls.Add(Letter(tx))
            ' The integer is stored as text; Button_Click and Timer2 convert it back, so the text
            ' must stay numeric.
            Letter(tx).Text = tx + 1

            ' All twenty buttons share one handler, which finds the clicked button by comparing
            ' sender.
            AddHandler Letter(tx).Click, AddressOf Button_Click

            tx = tx + 1
        Loop


        'Get Groupbox location
        BoxLeft = GroupBox1.Location.X
        BoxTop = GroupBox1.Location.Y - 50
        'Set directions
        'top left
        tx = 0
        ' Directions are set in groups of five: 0-4 step (+5,+5), 5-9 (-5,-5), 10-14 (-5,+5) and
        ' 15-19 (+5,-5).
        Do While tx <= 4
            c_left(tx) = 5
            c_top(tx) = 5
            tx = tx + 1
        Loop

        'bottom left
        tx = 5
        Do While tx <= 9
            c_left(tx) = -5
            c_top(tx) = -5
            tx = tx + 1
        Loop

        'top right
        tx = 10
        Do While tx <= 14
            c_left(tx) = -5
            c_top(tx) = 5
            tx = tx + 1
        Loop

        'bottom right
        tx = 15
        Do While tx <= 19
            c_left(tx) = 5
            c_top(tx) = -5
            tx = tx + 1
        Loop

        'Start moving
        Timer1.Enabled = True

        'Start random colors
        Timer2.Enabled = True
    End Sub

    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim tx As Integer = 0

        ' If sender matches no button, SelectedLetter keeps its previous value.
        Do While tx <= 19
            If sender Is Letter(tx) Then
                SelectedLetter = CType(Letter(tx).Text, Integer)
            End If
            tx = tx + 1
        Loop

        ' UCase turns both integers into strings, so this is plain numeric equality: 7 and 7 give
        ' "7" = "7".
        If UCase(SelectedLetter) = UCase(MissingLetter) Then
            CtlAgent.playAgent("Congratulate_2")
            CtlAgent.speakAgent("Bravo")
            CtlAgent.speakAgent("You got it")

            ' While the sleep runs, timer ticks and further clicks wait on the blocked UI thread.
            System.Threading.Thread.Sleep(3000)

        Else
            CtlAgent.playAgent("sad")
            CtlAgent.speakAgent("Try again")
            System.Threading.Thread.Sleep(2000)
        End If

    End Sub

    Private Sub Init()
        ' OpenOrCreate creates an empty file when none exists, so ReadLine returns Nothing and the
        ' default below applies.
        Dim FileAgent = New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim FileCursor = New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)

        Dim srAgentReader As StreamReader = New StreamReader(FileAgent)
        Dim srCursorReader As StreamReader = New StreamReader(FileCursor)
        Dim AGtest As String, TempCur As String

        'Read the characters file
        Try
            srAgentReader.BaseStream.Seek(0, SeekOrigin.Begin)
            AGtest = srAgentReader.ReadLine()
            FileAgent.Close()
            srAgentReader.Close()
            TempMSagent = AGtest
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            ' When reading fails, the user is told where the agent comes from and the form closes.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        'Read the cursor file
        Try
            srCursorReader.BaseStream.Seek(0, SeekOrigin.Begin)
            TempCur = srCursorReader.ReadLine()
            ' An empty or unknown name makes the Cursor constructor throw, and the catch falls
            ' back to the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCur)
            FileCursor.Close()
            srCursorReader.Close()
        Catch ex As Exception
            FileCursor.Close()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub AnimationCharactersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        GetNewAgent()
    End Sub
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        GetNewAgent()
    End Sub
    ''' <summary>
    ''' The old agent is unloaded only when the dialog is not cancelled and returns a name, so
    ''' TempMSagent always names the loaded character.
    ''' </summary>
    Private Sub GetNewAgent()
        Dim NewAgent As New MSagents()

        'Play animation and speech
        CtlAgent.speakAgent("Let me get you animation characters")
        System.Threading.Thread.Sleep(2000)

        If NewAgent.ShowDialog <> DialogResult.Cancel Then
            If NewAgent.MSagent <> Nothing Then
                'unload old one and load new one
                CtlAgent.UnloadAgent(TempMSagent)

                TempMSagent = NewAgent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                'play some animation
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")

            End If
        End If

        System.Threading.Thread.Sleep(2000)

    End Sub
    Private Sub CursorsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CursorsToolStripMenuItem.Click
        GetNewCursor()
    End Sub
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        GetNewCursor()
    End Sub
    Private Sub GetNewCursor()
        Dim NewCursor As New MyCursors()

        'Play animation and speech
        CtlAgent.speakAgent("Let me get you cursors")
        System.Threading.Thread.Sleep(2000)

        If NewCursor.ShowDialog <> DialogResult.Cancel Then

            ' TempCursor is set only when the dialog is not cancelled; a Nothing name leaves the
            ' cursor unchanged.
            TempCursor = NewCursor.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)

                'play some animation
                CtlAgent.playAgent("Pleased")
            End If
        End If

        System.Threading.Thread.Sleep(2000)

    End Sub
    ''' <summary>
    ''' Steps back one page of twenty: 21 gives 1, while 1 gives -19, which wraps to 81 so 81-100
    ''' are shown.
    ''' </summary>
    Private Sub SetLastNum()
        StartNum = StartNum - 20
        If StartNum < 0 Then
            StartNum = 81
        End If
    End Sub
    ''' <summary>
    ''' Steps forward one page: 61 gives 81, and 81 gives 101, which wraps to 1, so StartNum cycles
    ''' 1, 21, 41, 61, 81.
    ''' </summary>
    Private Sub SetNextNum()
        StartNum = StartNum + 20
        If StartNum > 100 Then
            StartNum = 1
        End If
    End Sub
    ''' <summary>
    ''' Only the labels change; positions, colours and MissingLetter stay as they are until the next
    ''' Timer2 tick picks a target from the new range.
    ''' </summary>
    Private Sub GetNextNumbers()
        Dim tx As Integer = 0

        Do While tx <= 19
            Letter(tx).Text = StartNum + tx
            tx = tx + 1
        Loop

    End Sub
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        SetLastNum()
        GetNextNumbers()
    End Sub
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        SetNextNum()
        GetNextNumbers()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Dim tx As Integer = 0

        Do While tx <= 19
            ' Each button moves by its current step, then any edge it has crossed flips the
            ' matching sign.
            Letter(tx).Location = New Point(Letter(tx).Location.X + c_left(tx), Letter(tx).Location.Y + c_top(tx))

            ' Example with GroupBox1 at (12, 80), 800 by 500, and a 48-pixel button: BoxTop is 30,
            ' X turns back at 12 - 15 + 800 - 48 = 749 and Y at 30 - 15 + 500 - 48 = 467.
            If Letter(tx).Location.X >= BoxLeft - 15 + GroupBox1.Width - Letter(tx).Width Then
                c_left(tx) = -5
            End If
            If Letter(tx).Location.Y >= BoxTop - 15 + GroupBox1.Height - Letter(tx).Height Then
                c_top(tx) = -5
            End If
            If Letter(tx).Location.X < BoxLeft Then
                c_left(tx) = 5
            End If
            If Letter(tx).Location.Y < BoxTop Then
                c_top(tx) = 5
            End If
            tx = tx + 1
        Loop
    End Sub
    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        StartNum = 1
        GetNextNumbers()

    End Sub
    Private Sub ButtonUpper_Click(sender As Object, e As EventArgs) Handles ButtonUpper.Click
        SetNextNum()
        GetNextNumbers()
    End Sub
    Private Sub ButtonLower_Click(sender As Object, e As EventArgs) Handles ButtonLower.Click
        SetLastNum()
        GetNextNumbers()
    End Sub
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' The previous target goes back to green before a new one is chosen; Next(0, 20) gives
        ' 0..19 and may pick the same index again.
        Letter(RndNumber).BackColor = Color.PaleGreen
        'Catch the yellow
        RndNumber = rand.Next(0, 20)
        Letter(RndNumber).BackColor = Color.Yellow
        ' Reading the label keeps the target in step with the range currently shown.
        MissingLetter = CType(Letter(RndNumber).Text, Integer)
        CtlAgent.speakAgent("Catch " & Letter(RndNumber).Text)
    End Sub
    ''' <summary>
    ''' The menu text doubles as the play state, so every comparison and assignment must use exactly
    ''' the same strings.
    ''' </summary>
    Private Sub MusicToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles mPlay.Click
        'Open a dialog box to select files
        Dim NewMusic As New GetSoundFiles()

        'If On then play else stop and turn it off
        If mPlay.Text = "Play Music - On" Then
            'play a music
            If NewMusic.ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then

                Dim NewFilename As String = NewMusic.NewFileName

                If NewFilename <> Nothing Then

                    'Open And play it
                    AxMMControl1.FileName = NewFilename
                    ' FileName must be set before Open, and Open must come before Play.
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"

                    'Change the menu to off
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            'Stop the music
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub
    Private Sub AxMMControl1_Done(sender As Object, e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done

        ' On notify code 1 the menu returns to the On state and the device closes, so the next
        ' click can open a new file.
        If e.notifyCode = 1 Then
            'Stop the music
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If

    End Sub
    ''' <summary>
    ''' Same logic as the music menu handler, so any change must be made in both.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        'Open a dialog box to select files
        Dim NewMusic As New GetSoundFiles()

        'If On then play else stop and turn it off
        If mPlay.Text = "Play Music - On" Then
            'play a music
            If NewMusic.ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then

                Dim NewFilename As String = NewMusic.NewFileName

                If NewFilename <> Nothing Then

                    'Open And play it
                    AxMMControl1.FileName = NewFilename
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"

                    'Change the menu to off
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            'Stop the music
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub
    ''' <summary>
    ''' The help file is looked up in the application's startup folder.
    ''' </summary>
    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click
        'Open help
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        'Open help
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class

''' <summary>
''' Drives a times-table screen where a speaking character announces a multiplication table, chosen
''' by button or at random, and reads it aloud. On load, Init restores the character name and cursor
''' from two one-line settings files. The character then greets the user, and Loadtables fills in a
''' random table. TableNumber is the shared state: the ten table buttons set it, Loadtables writes
''' it and its products into twenty boxes, and the product-box handlers later read those boxes
''' aloud. Several menu items have toolbar twins that run the same character, cursor, music and help
''' actions, and the mPlay caption holds the music on/off state for both.
''' </summary>
Public Class MathTables

    ''' <summary>
    ''' Table currently shown, 1 to 10. The table buttons set it, or it is picked at random on load,
    ''' and Loadtables reads it.
    ''' </summary>
    Dim TableNumber As Integer

    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the loaded character. It is needed to unload that character before switching and on
    ''' close. It comes from the settings file or falls back to Merlin.
    ''' </summary>
    Dim TempMSagent As String
    ''' <summary>
    ''' File name, relative to the MyCursors folder, of the last cursor chosen from the picker.
    ''' </summary>
    Dim TempCursor As String
    Dim rand As New Random

    ''' <summary>
    ''' Order matters here: Init must run first so that TempMSagent holds a name before loadAgent
    ''' uses it. The sleeps block the UI thread for five seconds and then one, before the character
    ''' moves aside and the first table is announced.
    ''' </summary>
    Private Sub MathTables_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn tables together")
        CtlAgent.speakAgent("Click on table to get new table")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.MoveAgent(600, 10)
        System.Threading.Thread.Sleep(1000)
        ' Random.Next excludes its upper bound, so the opening table is 1 through 9, never 10.
        TableNumber = rand.Next(1, 10)
        Loadtables()

    End Sub
    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim SpeechChar As New MSagents
        ' The character is swapped only when the dialog is not cancelled and returns a name. The
        ' old character is unloaded first, using the previous TempMSagent.
        If SpeechChar.ShowDialog() <> DialogResult.Cancel AndAlso SpeechChar.MSagent <> Nothing Then
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = SpeechChar.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
            CtlAgent.speakAgent("Now I will teach math tables")
        End If
        ' Runs whether or not a swap happened, pausing the UI thread for two seconds.
        System.Threading.Thread.Sleep(2000)

    End Sub

    ''' <summary>
    ''' Farewell sequence: moves the character to the top-left corner, waits, waves and speaks. It
    ''' then waits five more seconds before unloading the character by its stored name.
    ''' </summary>
    Private Sub MathTables_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        CtlAgent.MoveAgent(10, 10)
        System.Threading.Thread.Sleep(3000)
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' A custom cursor built from a file is disposed here; the shared default cursor is left
        ' alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each of BTN11 to BTN20 sets TableNumber to its own value, from 1 for BTN11 up to 10 for
    ''' BTN20, and then rebuilds the grid.
    ''' </summary>
    Private Sub BTN11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN11.Click

        TableNumber = 1
        Loadtables()

    End Sub

    Private Sub BTN12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN12.Click

        TableNumber = 2
        Loadtables()

    End Sub

    Private Sub BTN13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN13.Click

        TableNumber = 3
        Loadtables()

    End Sub

    Private Sub BTN14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN14.Click

        TableNumber = 4
        Loadtables()

    End Sub

    Private Sub BTN15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN15.Click

        TableNumber = 5
        Loadtables()

    End Sub

    Private Sub BTN16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN16.Click

        TableNumber = 6
        Loadtables()
    End Sub

    Private Sub BTN17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN17.Click

        TableNumber = 7
        Loadtables()
    End Sub

    Private Sub BTN18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN18.Click

        TableNumber = 8
        Loadtables()
    End Sub

    Private Sub BTN19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN19.Click

        TableNumber = 9
        Loadtables()
    End Sub

    Private Sub BTN20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN20.Click

        TableNumber = 10
        Loadtables()
    End Sub

    ''' <summary>
    ''' Announces the table, then pauses the UI thread for about fourteen seconds in total before
    ''' filling the boxes. Row k, for k from 1 to 10, gets the table number in BTN(20+k) and the
    ''' product TableNumber × k in BTN(30+k). For TableNumber 7, row 8 shows 7 in BTN28 and 56 in
    ''' BTN38.
    ''' </summary>
    Private Sub Loadtables()

        ' Str pads a positive number with a leading space, so the spoken text holds the number
        ' between extra spaces.
        CtlAgent.speakAgent("Let me get you  " & Str(TableNumber) & "  table")
        CtlAgent.playAgent("Process")
        System.Threading.Thread.Sleep(12000)
        CtlAgent.speakAgent("Click on yellow boxes to read")
        System.Threading.Thread.Sleep(2000)

        'left Column textboxes

        BTN21.Text = TableNumber
        BTN31.Text = TableNumber * 1
        BTN22.Text = TableNumber
        BTN32.Text = TableNumber * 2
        BTN23.Text = TableNumber
        BTN33.Text = TableNumber * 3
        BTN24.Text = TableNumber
        BTN34.Text = TableNumber * 4
        BTN25.Text = TableNumber
        BTN35.Text = TableNumber * 5
        BTN26.Text = TableNumber
        BTN36.Text = TableNumber * 6
        BTN27.Text = TableNumber
        BTN37.Text = TableNumber * 7
        BTN28.Text = TableNumber
        BTN38.Text = TableNumber * 8
        BTN29.Text = TableNumber
        BTN39.Text = TableNumber * 9
        BTN30.Text = TableNumber
        BTN40.Text = TableNumber * 10

    End Sub

    ''' <summary>
    ''' The menu caption is the player state. When it reads the On text, a file is chosen and
    ''' played; otherwise playback is stopped and the device closed. Cancelling the dialog, or
    ''' getting no file name back, leaves the state unchanged.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click

        Dim NewFileName As String
        Dim PlayAudio As New GetSoundFiles

        If mPlay.Text = "Play Music - On" Then
            If PlayAudio.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If

            NewFileName = PlayAudio.NewFileName
            If NewFileName = Nothing Then
                Exit Sub
            Else
                AxMMControl1.FileName = NewFileName
                ' Open must be issued on the new FileName before Play.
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

    ''' <summary>
    ''' Runs when a control command finishes. Notify code 1 resets the caption and closes the
    ''' device, so the next click offers a new file rather than a stop.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"

        End If

    End Sub

    ''' <summary>
    ''' Builds the chosen cursor from a file in the MyCursors folder under the application
    ''' directory. A cancelled dialog or an empty choice keeps the current cursor.
    ''' </summary>
    Private Sub mCursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursors.Click

        Dim cursors As New MyCursors
        If cursors.ShowDialog() <> DialogResult.Cancel Then
            TempCursor = cursors.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If

        System.Threading.Thread.Sleep(2000)

    End Sub

    ''' <summary>
    ''' The dialog supplies screen coordinates through TempLocX and TempLocY; cancelling leaves the
    ''' character where it is.
    ''' </summary>
    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveagent.Click
        Dim LocX, LocY As Integer
        Dim MyLocation As New MoveAgent
        If MyLocation.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If
        LocX = MyLocation.TempLocX
        LocY = MyLocation.TempLocY
        CtlAgent.MoveAgent(LocX, LocY)
    End Sub

    ''' <summary>
    ''' Each settings file holds its value on its first line. OpenOrCreate creates an empty file if
    ''' one is missing, so a first run reads Nothing.
    ''' </summary>
    Private Sub Init()
        Dim fs, fs1 As IO.FileStream
        Dim sr, sr1 As IO.StreamReader
        Dim TempAgent, TempMouse As String

        'fs used for reading cookie file to get Microsoft Agent
        fs = New System.IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat",
                                      IO.FileMode.OpenOrCreate)
        sr = New IO.StreamReader(fs)

        'fs1 used for reading cookie file to get Cursor file name
        fs1 = New System.IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat",
                                      IO.FileMode.OpenOrCreate)
        sr1 = New IO.StreamReader(fs1)

        '============ Get MS Agent
        Try
            sr.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            TempAgent = sr.ReadLine()
            fs.Close()
            sr.Close()
            TempMSagent = TempAgent
            ' An empty or newly created file makes ReadLine return Nothing, so the character
            ' defaults to Merlin.
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            ' Any failure while reading the character name shows this message and closes the form.
            System.Windows.Forms.MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        '=========== Get Cursor
        Try
            sr1.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            TempMouse = sr1.ReadLine()

            ' If the name is missing or the file does not load as a cursor, an exception here
            ' sends control to the catch below, which uses the default cursor.
            Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath + "\MyCursors\" + TempMouse)
            fs1.Close()
            sr1.Close()

        Catch ex As Exception
            fs1.Close()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click

        ' Opens the help file stored beside the executable.
        System.Windows.Forms.Help.ShowHelp(Me, System.Windows.Forms.Application.StartupPath & "\evtelorhelp.chm")

    End Sub

    ''' <summary>
    ''' Each product box, BTN31 to BTN40, speaks its row: the table-number box, the matching BTN5x
    ''' box, the word are and the product, then pauses two seconds. BTN5x text is never assigned in
    ''' this class, so whatever it holds is spoken as is.
    ''' </summary>
    Private Sub BTN31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN31.Click
        CtlAgent.speakAgent(BTN21.Text & " " & BTN51.Text & " are " & BTN31.Text)
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub BTN32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN32.Click
        CtlAgent.speakAgent(BTN22.Text & " " & BTN52.Text & " are " & BTN32.Text)
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub BTN33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN33.Click
        CtlAgent.speakAgent(BTN23.Text & " " & BTN53.Text & " are " & BTN33.Text)
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub BTN34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN34.Click
        CtlAgent.speakAgent(BTN24.Text & " " & BTN54.Text & " are " & BTN34.Text)
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub BTN35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN35.Click
        CtlAgent.speakAgent(BTN25.Text & " " & BTN55.Text & " are " & BTN35.Text)
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub BTN36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN36.Click
        CtlAgent.speakAgent(BTN26.Text & " " & BTN56.Text & " are " & BTN36.Text)
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub BTN37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN37.Click
        CtlAgent.speakAgent(BTN27.Text & " " & BTN57.Text & " are " & BTN37.Text)
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub BTN38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN38.Click
        CtlAgent.speakAgent(BTN28.Text & " " & BTN58.Text & " are " & BTN38.Text)
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub BTN39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN39.Click
        CtlAgent.speakAgent(BTN29.Text & " " & BTN59.Text & " are " & BTN39.Text)
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub BTN40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN40.Click
        CtlAgent.speakAgent(BTN30.Text & " " & BTN60.Text & " are " & BTN40.Text)
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Same toggle as mPlay_Click and keyed to the same mPlay caption, so the menu and the toolbar
    ''' stay in step.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim NewFileName As String
        Dim PlayAudio As New GetSoundFiles

        If mPlay.Text = "Play Music - On" Then
            If PlayAudio.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If

            NewFileName = PlayAudio.NewFileName
            If NewFileName = Nothing Then
                Exit Sub
            Else
                AxMMControl1.FileName = NewFileName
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

    ''' <summary>
    ''' Toolbar twin of mCursors_Click, with the same cancel and empty-choice handling.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim cursors As New MyCursors
        If cursors.ShowDialog() <> DialogResult.Cancel Then
            TempCursor = cursors.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If

        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Toolbar twin of mSpeechChar_Click; it swaps the character the same way.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim SpeechChar As New MSagents
        If SpeechChar.ShowDialog() <> DialogResult.Cancel AndAlso SpeechChar.MSagent <> Nothing Then
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = SpeechChar.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
            CtlAgent.speakAgent("Now I will teach math tables")
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Toolbar twin of MnuHelp_Click.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        System.Windows.Forms.Help.ShowHelp(Me, System.Windows.Forms.Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class

''' <summary>
''' A number-sequence game on a form: a timer tick shows four consecutive numbers on Button1 to
''' Button4 with one replaced by "?", and the player answers by clicking one of twenty numbered
''' buttons. The tick stores the hidden value in MissingNumber and then disables the timer.
''' Button_Click compares the clicked label with MissingNumber and turns the timer back on only for
''' a right answer, so each new puzzle waits for a correct guess. Init must run before the first
''' loadAgent call because it fills TempMSagent. Spoken and animated feedback goes through the
''' shared CtlAgent, and the music controls use the mPlay caption as their on/off state.
''' </summary>
Public Class MissingNumbers

    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' TempMSagent names the loaded character and is needed to unload that same one later.
    ''' TempCursor holds the last cursor file name picked.
    ''' </summary>
    Dim TempMSagent As String, TempCursor As String
    ''' <summary>
    ''' Declares indices 0 to 20, but Load creates buttons only for 0 to 19, and every loop here
    ''' stays in that range.
    ''' </summary>
    Dim Letter(20) As Button
    Dim SelectedNumber As Integer, MissingNumber As Integer

    ''' <summary>
    ''' The 5000 ms sleep blocks the UI thread after queuing the goodbye, before the character is
    ''' unloaded.
    ''' </summary>
    Private Sub MissingNumbers_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)

        ' Disposes only a cursor created from a file, never the shared default cursor.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub MissingNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")

        ' Init sets TempMSagent, which loadAgent reads on the next call.
        Init()

        'Load Agent

        CtlAgent.loadAgent(TempMSagent)

        CtlAgent.playAgent("Greet")

        CtlAgent.speakAgent("Lets have fun with missing numbers")

        Threading.Thread.Sleep(5000)

        Dim x As Integer, y As Integer
        Dim ShiftY As Integer = 0
        Dim ShiftX As Integer = 30

        x = 0 : y = 0

        ' The x counter wraps after five columns. The Point takes ShiftY as its horizontal value
        ' and ShiftX as its vertical one. The first button goes at (60,30) and the fifth at
        ' (300,30). The sixth resets to (60,90), giving four rows of five labelled 1 to 20.
        Do
            ShiftY = ShiftY + 60
            x = x + 1
            If x > 5 Then
                x = 1
                ShiftY = 60

                ShiftX = ShiftX + 60
            End If

            Letter(y) = New Button
            Letter(y).Size = New System.Drawing.Size(48, 48)
            Letter(y).Location = New System.Drawing.Point(ShiftY, ShiftX)

            Letter(y).BackColor = Color.PaleGreen

            GroupBox1.Controls.Add(Letter(y))

            Letter(y).Text = y + 1
            AddHandler Letter(y).Click, AddressOf Button_Click
            y = y + 1
        Loop Until y = 20

        ' Starts the first puzzle.
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Reads the number from the clicked button's text, not its index, so it stays correct after
    ''' ButtonScram shuffles the labels.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim X As Integer

        For X = 0 To 19
            If sender Is Letter(X) Then
                SelectedNumber = Letter(X).Text
            End If
        Next

        CtlAgent.speakAgent(SelectedNumber)

        ' A wrong answer leaves the timer off, so the same puzzle stays on screen for another try.
        If SelectedNumber = MissingNumber Then
            CtlAgent.playAgent("Congratulate_2")
            CtlAgent.speakAgent("Bravo")
            CtlAgent.speakAgent("You got it")
            Threading.Thread.Sleep(2000)
            Timer1.Enabled = True
        Else
            CtlAgent.speakAgent("Wrong answer")
            CtlAgent.speakAgent("Right answer is " & Str(MissingNumber))
            CtlAgent.speakAgent("Try missing number again")
            Threading.Thread.Sleep(2000)
        End If

    End Sub

    ''' <summary>
    ''' With OpenOrCreate, a missing AgentCookie.dat is created empty. ReadLine then returns
    ''' Nothing, which falls back to "Merlin".
    ''' </summary>
    Private Sub Init()

        'get msagent

        Dim fs As New IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        Dim sr As New IO.StreamReader(fs)

        Dim fs2 As New IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate)


        Dim sr2 As New System.IO.StreamReader(fs2)

        Dim TempString As String, TempString2 As String

        Try

            sr.BaseStream.Seek(0, IO.SeekOrigin.Begin)

            'read the last used MSagent

            TempString = sr.ReadLine()
            fs.Close()
            sr.Close()

            TempMSagent = TempString

            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If

        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        'get the last used cursor file

        Try
            sr2.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            TempString2 = sr2.ReadLine()
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempString2)
            fs2.Close()
            sr2.Close()
        Catch ex As Exception
            fs2.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim RndNumber As Integer
        Dim rndnumbergenerator As New Random
        Dim i As Integer


        ' Next has an exclusive upper bound, so i is 1 to 16 and the shown numbers run at most to
        ' 19, all within the 1 to 20 board. For example, i = 7 shows 7, 8, 9, 10.
        RndNumber = rndnumbergenerator.Next(1, 17)

        i = RndNumber

        Button1.Text = i ' random number
        Button2.Text = i + 1
        Button3.Text = i + 2
        Button4.Text = i + 3

        ' Picks 1 to 4 for the hidden slot. With i = 7 and a pick of 3, MissingNumber becomes 9
        ' and Button3 shows "?".
        Select Case rndnumbergenerator.Next(1, 5)
            Case 1
                MissingNumber = Button1.Text
                Button1.Text = "?"
            Case 2
                MissingNumber = Button2.Text
                Button2.Text = "?"
            Case 3
                MissingNumber = Button3.Text
                Button3.Text = "?"
            Case 4
                MissingNumber = Button4.Text
                Button4.Text = "?"
        End Select

        CtlAgent.speakAgent("Find missing number")

        ' Disabling here makes each tick produce exactly one puzzle. Only a correct click enables
        ' the timer again.
        Timer1.Enabled = False

        Threading.Thread.Sleep(1000)

    End Sub

    Private Sub ButtonScram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonScram.Click
        CtlAgent.playAgent("DoMagic1")
        Threading.Thread.Sleep(2000)
        Dim StartingNumber As Integer, RndNumber As Integer, SwapBuffer As Integer
        Dim Letter1 As Integer

        Dim X As Integer, RndLetterGenerator As New Random

        ' Runs 50 × 50 = 2500 random label swaps between two of the twenty buttons. When both
        ' indices match, the swap changes nothing.
        For StartingNumber = 1 To 50
            For X = 1 To 50
                RndNumber = RndLetterGenerator.Next(0, 20)
                SwapBuffer = RndLetterGenerator.Next(0, 20)
                Letter1 = Letter(RndNumber).Text
                Letter(RndNumber).Text = Letter(SwapBuffer).Text
                Letter(SwapBuffer).Text = Letter1
            Next
        Next

    End Sub

    ''' <summary>
    ''' Restores labels 1 to 20 in grid order. ToolStripButton5 does the same without the animation.
    ''' </summary>
    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        CtlAgent.playAgent("DoMagic2")
        Threading.Thread.Sleep(2000)
        Dim X As Integer

        For X = 0 To 19
            Letter(X).Text = X + 1
        Next

    End Sub

    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        GetNewCursor()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        GetNewCursor()
    End Sub

    ''' <summary>
    ''' A cursor is applied only when the dialog is not cancelled and returns a non-empty name. The
    ''' file is looked up under MyCursors.
    ''' </summary>
    Private Sub GetNewCursor()
        Dim GetCursor As New MyCursors

        CtlAgent.speakAgent("Let me get you cursors")

        Threading.Thread.Sleep(2000)

        If GetCursor.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = GetCursor.NewCursor

            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If

        Threading.Thread.Sleep(2000)

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        GetNewAgent()
    End Sub

    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        GetNewAgent()
    End Sub


    ''' <summary>
    ''' Unloads the current character before loading the new one and keeps TempMSagent in step, so
    ''' FormClosed unloads the one actually shown.
    ''' </summary>
    Private Sub GetNewAgent()
        Dim GetMSagent As New MSagents

        CtlAgent.speakAgent("Let me get you animation characters")

        Threading.Thread.Sleep(2000)

        If GetMSagent.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            If GetMSagent.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = GetMSagent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If

        Threading.Thread.Sleep(2000)


    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim X As Integer

        For X = 0 To 19
            Letter(X).Text = X + 1
        Next
    End Sub

    ''' <summary>
    ''' The menu caption doubles as the player state: "Play Music - On" means nothing is playing, so
    ''' a click picks and plays a file. Any other caption stops and closes the device.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim GetWav As New GetSoundFiles
        Dim FileName As String

        If mPlay.Text = "Play Music - On" Then
            If GetWav.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                FileName = GetWav.NewFileName
                If FileName <> Nothing Then
                    AxMMControl1.FileName = FileName
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else ' stop the music

            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    ''' <summary>
    ''' When playback reports notifyCode 1, the caption returns to its idle text and the device
    ''' closes, so the next click opens a fresh file.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    ''' <summary>
    ''' Repeats the mPlay logic and reads the same mPlay caption, so the toolbar and menu toggles
    ''' stay in agreement.
    ''' </summary>
    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        Dim GetWav As New GetSoundFiles
        Dim FileName As String

        If mPlay.Text = "Play Music - On" Then
            If GetWav.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                FileName = GetWav.NewFileName
                If FileName <> Nothing Then
                    AxMMControl1.FileName = FileName
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else ' stop the music

            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' The help file is expected in the application's startup folder. The menu item opens the
        ' same file.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

End Class

''' <summary>
''' Runs a picture-counting quiz: each round draws between 1 and 19 copies of one picture and offers
''' two buttons, exactly one of which shows the true count. Timer1 works as a one-shot round
''' trigger. Load enables it, Timer1_Tick disables it and draws the pictures, and each answer button
''' scores the choice through the speaking agent before re-enabling the timer. The gen_answer field,
''' the two button texts and the two Graphics objects carry state between these handlers. Init must
''' run before loadAgent in Load because it fills TempMSagent from the agent cookie file, and the
''' menu and toolbar handlers change agent, cursor, music or agent position at any time.
''' </summary>
Public Class numcounting

    Dim g As Graphics
    ''' <summary>
    ''' Draws straight onto MainPic's surface, so the pictures appear at once, but that drawing is
    ''' lost whenever the control repaints.
    ''' </summary>
    Dim PicGraphics As Graphics
    ''' <summary>
    ''' Draws into MyImage, which is MainPic's Image, so the same pictures survive repaints.
    ''' </summary>
    Dim ImageGraphics As Graphics
    Dim MyImage As Bitmap
    Dim TempImage As Bitmap
    Dim rand As New Random
    ''' <summary>
    ''' The correct count for the current round, which both answer handlers compare against.
    ''' </summary>
    Dim gen_answer As Integer
    Dim PicIdx As Integer
    Dim click_answer As Integer

    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the loaded agent character. Init reads it from the cookie file, and the agent menu
    ''' and toolbar handlers replace it.
    ''' </summary>
    Dim TempMSagent As String
    Dim TempCursor As String

    Private Sub counting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ' The 472x240 size must hold the drawing grid: up to 4 rows spaced 50 pixels apart
        ' starting at y=10, and 5 columns starting at x=10.
        MyImage = New Bitmap(472, 240)
        PicGraphics = MainPic.CreateGraphics
        MainPic.Image = MyImage
        ImageGraphics = Graphics.FromImage(MyImage)
        ImageGraphics.Clear(Color.White)
        Timer1.Enabled = True
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn counting of numbers")
        ' Blocks the UI thread for five seconds, so no input or painting happens while the
        ' greeting plays.
        System.Threading.Thread.Sleep(5000)
        ' The order of these additions sets where each picture box sits in Controls, and
        ' Timer1_Tick picks the picture by Controls index. Reordering these lines or adding other
        ' controls changes which images can be drawn.
        Controls.Add(PictureBox30)
        Controls.Add(PictureBox29)
        Controls.Add(PictureBox28)
        Controls.Add(PictureBox27)
        Controls.Add(PictureBox26)
        Controls.Add(PictureBox25)
        Controls.Add(PictureBox24)
        Controls.Add(PictureBox23)
        Controls.Add(PictureBox22)
        Controls.Add(PictureBox21)
        Controls.Add(PictureBox20)
        Controls.Add(PictureBox19)
        Controls.Add(PictureBox18)
        Controls.Add(PictureBox17)
        Controls.Add(PictureBox16)
        Controls.Add(PictureBox15)
        Controls.Add(PictureBox14)
        Controls.Add(PictureBox13)
        Controls.Add(PictureBox12)
        Controls.Add(PictureBox11)
        Controls.Add(PictureBox10)
        Controls.Add(PictureBox9)
        Controls.Add(PictureBox8)
        Controls.Add(PictureBox7)
        Controls.Add(PictureBox6)
        Controls.Add(PictureBox5)
        Controls.Add(PictureBox4)
        Controls.Add(PictureBox3)
        Controls.Add(PictureBox2)
        Controls.Add(PictureBox1)

    End Sub

    ''' <summary>
    ''' Builds one quiz round. Because the timer is switched off here, a new round starts only after
    ''' an answer click re-enables it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim i As Integer = 0
        PicGraphics.Clear(Color.FromArgb(255, 192, 128))

        ImageGraphics.Clear(Color.FromArgb(255, 192, 128))

        Dim mycol As Integer = 10
        Dim myrow As Integer = 10

        ' Disabling the timer first stops another tick from redrawing while the blocking agent
        ' speech below is running.
        Timer1.Enabled = False

        ' Random.Next has an exclusive upper bound, so the index is 4 to 28. Each index must point
        ' to a control with a BackgroundImage, or DrawImage fails.
        Dim PicId As Integer = rand.Next(4, 29)
        PicIdx = PicId
        Dim num As Integer

        ' When IncCounter reads 2, the count is 1 to 19; at any other value it is 1 to 9.
        If IncCounter.Value = 2 Then
            num = rand.Next(1, 20)
        Else
            num = rand.Next(1, 10)
        End If

        gen_answer = num

        CtlAgent.speakAgent("Count the pictures and select the right answer")
        System.Threading.Thread.Sleep(3000)


        ' Lays the pictures out in rows of five, 50 pixels apart. For example, a count of 7 puts
        ' five pictures at x=10,60,110,160,210 on y=10, then two at x=10,60 on y=60.
        For j As Integer = 1 To num
            i = i + 1
            ' i counts pictures in the current row. The sixth picture wraps to column 10 one row
            ' down and restarts the count at 1.
            If i > 5 Then
                mycol = 10
                myrow = myrow + 50
                i = 1
            End If

            PicGraphics.DrawImage(Controls(PicId).BackgroundImage, mycol, myrow, Controls(PicId).Width, Controls(PicId).Height)

            ImageGraphics.DrawImage(Controls(PicId).BackgroundImage, mycol, myrow, Controls(PicId).Width, Controls(PicId).Height)


            mycol = mycol + 50

        Next

        ' Gives 1 or 2, which decides whether Button2 or Button3 holds the correct count.
        num = rand.Next(1, 3)

        If num = 2 Then
            Button2.Text = gen_answer

            If IncCounter.Value = 2 Then
                num = rand.Next(1, 20)
                ' Redraws until the wrong answer differs from gen_answer. The range holds at least
                ' 9 values, so the loop ends.
                While num = gen_answer
                    num = rand.Next(1, 20)
                End While
                Button3.Text = num
            Else
                num = rand.Next(1, 10)
                While num = gen_answer
                    num = rand.Next(1, 10)
                End While
                Button3.Text = num
            End If
        Else
            Button3.Text = gen_answer

            If IncCounter.Value = 2 Then
                num = rand.Next(1, 20)
                While num = gen_answer
                    num = rand.Next(1, 20)
                End While
                Button2.Text = num
            Else
                num = rand.Next(1, 10)
                While num = gen_answer
                    num = rand.Next(1, 10)
                End While
                Button2.Text = num
            End If
        End If

        ' The buttons were disabled by the previous click, so this reopens answering only after
        ' the new round is drawn.
        Button2.Enabled = True
        Button3.Enabled = True

    End Sub

    ''' <summary>
    ''' Stops further rounds, says goodbye through the agent and unloads it. A custom cursor is
    ''' disposed, but the stock default cursor is left alone.
    ''' </summary>
    Private Sub counting_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed


        Timer1.Enabled = False

        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Lets the user pick another agent character. An empty or Nothing choice keeps the current
    ''' one; otherwise the old agent is unloaded before the new one loads.
    ''' </summary>
    Private Sub mSpeechChar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim CharForm As New MSagents
        If CharForm.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If CharForm.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = CharForm.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Learn counting with me")
            End If
        End If

        System.Threading.Thread.Sleep(2000)
    End Sub


    ''' <summary>
    ''' Scores a click on Button2. Both buttons are disabled first, so a second click cannot score
    ''' the same round twice.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Button2.Enabled = False
        Button3.Enabled = False

        ' The button text always holds a whole number set by Timer1_Tick, so this conversion
        ' compares exactly with gen_answer.
        Dim num As Double = CType(Button2.Text, Double)

        If num = gen_answer Then

            CtlAgent.playAgent("Congratulate")
            System.Threading.Thread.Sleep(5000)
            CtlAgent.speakAgent("Well done")
            System.Threading.Thread.Sleep(2000)
        Else
            CtlAgent.playAgent("Confused")
            System.Threading.Thread.Sleep(5000)
            CtlAgent.speakAgent("Wrong answer")
            ' Exactly one button holds gen_answer, so when Button2 is wrong, Button3 shows the
            ' right count.
            CtlAgent.speakAgent("Right answer is " & Button3.Text)
            System.Threading.Thread.Sleep(2000)

        End If

        ' Schedules the next round; Timer1_Tick fires after the timer's interval.
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Mirrors Button2_Click with the roles of the two buttons swapped.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Button2.Enabled = False
        Button3.Enabled = False

        Dim num As Double = CType(Button3.Text, Double)

        If num = gen_answer Then

            CtlAgent.playAgent("Congratulate")
            System.Threading.Thread.Sleep(5000)
            CtlAgent.speakAgent("Well done")
            System.Threading.Thread.Sleep(2000)
        Else
            CtlAgent.playAgent("Confused")
            System.Threading.Thread.Sleep(5000)
            CtlAgent.speakAgent("Wrong answer")
            ' When Button3 is wrong, the correct count is on Button2.
            CtlAgent.speakAgent("Right answer is " & Button2.Text)
            System.Threading.Thread.Sleep(2000)

        End If

        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Loads saved settings: the first line of AgentCookie.dat names the agent and the first line
    ''' of CursorCookie.dat names a cursor file. OpenOrCreate makes an empty file if none exists.
    ''' </summary>
    Private Sub Init()

        Dim filestreamer As New IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        Dim filereader As New IO.StreamReader(filestreamer)

        Dim file1streamer As New IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate)
        Dim file1reader As New IO.StreamReader(file1streamer)


        Dim FileinMem As String
        Dim InData As String

        Try


            filereader.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            InData = filereader.ReadLine()

            filestreamer.Close()
            filereader.Close()

            FileinMem = InData

            TempMSagent = FileinMem
            ' ReadLine returns Nothing on an empty file, so a new or blank cookie falls back to
            ' the Merlin character.
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If

        Catch Err As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Close()
        End Try

        Try


            file1reader.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            InData = file1reader.ReadLine()

            ' The cursor file name is resolved inside the MyCursors folder under the startup path.
            Cursor = New Cursor(Application.StartupPath & "\MyCursors\" + InData)

            file1streamer.Close()
            file1reader.Close()


        Catch Err As Exception
            ' If the cursor cannot be built from the saved name, the form keeps the default cursor
            ' instead of failing to open.
            file1streamer.Close()

            Cursor = Cursors.Default
        End Try



    End Sub

    ''' <summary>
    ''' Toggles background music. The menu text serves as the on/off state: "On" asks for a file and
    ''' opens and plays it, while any other text stops and closes the device.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim GetSoundFile As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            If GetSoundFile.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                Dim TempString As String
                TempString = GetSoundFile.NewFileName
                If TempString <> Nothing Then
                    AxMMControl1.FileName = TempString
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

    ''' <summary>
    ''' Only notify code 1 resets the menu text and closes the device; any other code leaves the
    ''' music state unchanged.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If

    End Sub

    ''' <summary>
    ''' Applies a cursor chosen from the MyCursors folder. Cancelling or choosing nothing keeps the
    ''' current cursor.
    ''' </summary>
    Private Sub mCursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursors.Click
        Dim CursorForm As New MyCursors
        If CursorForm.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = CursorForm.NewCursor
            If TempCursor <> Nothing Then
                Cursor = New Cursor(Application.StartupPath & "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If

        System.Threading.Thread.Sleep(2000)

    End Sub

    ''' <summary>
    ''' Moves the agent to the coordinates entered in the MoveAgent dialog, unless it is cancelled.
    ''' </summary>
    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim MovePic As New MoveAgent
        If MovePic.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            Dim X As Integer = MovePic.TempLocX
            Dim Y As Integer = MovePic.TempLocY
            CtlAgent.MoveAgent(X, Y)
        End If
    End Sub

    ''' <summary>
    ''' Opens the help file from the startup folder.
    ''' </summary>
    Private Sub MnuHelp_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Toolbar copy of mPlay_Click. It reads and writes mPlay.Text, so the menu and toolbar share
    ''' one music state.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim GetSoundFile As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            If GetSoundFile.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                Dim TempString As String
                TempString = GetSoundFile.NewFileName
                If TempString <> Nothing Then
                    AxMMControl1.FileName = TempString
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

    ''' <summary>
    ''' Toolbar copy of the cursor menu handler.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim CursorForm As New MyCursors
        If CursorForm.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = CursorForm.NewCursor
            If TempCursor <> Nothing Then
                Cursor = New Cursor(Application.StartupPath & "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If

        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Toolbar copy of the agent-selection menu handler.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim CharForm As New MSagents
        If CharForm.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If CharForm.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = CharForm.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Learn counting with me")
            End If
        End If

        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Toolbar copy of the help menu handler.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class

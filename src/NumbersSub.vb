' Runs a picture-based subtraction drill in which an animated agent character speaks the
' instructions and reacts to each answer. Load reads the saved agent and cursor names through
' Init, loads and greets with the agent, then enables Timer1. Each tick draws a random number of
' one picture, then a second group to take away, then red crosses over the items taken away, and
' puts the difference and one wrong number on two buttons. Clicking either button judges the
' answer against the shared gen_answer field and re-enables Timer1, which starts the next round.
' The menu items and tool strip buttons swap the agent, cursor or background music, move the
' agent, or open help.
Option Explicit On

Imports AgentObjects
Imports System.IO
Imports System.Windows.Forms

Public Class NumbersSub

    ''' <summary>
    ''' Draws straight onto the picture box surface, so the shapes show at once but are lost when
    ''' the control repaints; ImageGraphics draws the same shapes into MyImage so they persist.
    ''' </summary>
    Dim g As Graphics 'Creates a graphic to hold the image of the main picture box
    Dim PicGraphics As Graphics
    Dim ImageGraphics As Graphics
    Dim MyImage As Bitmap 'Creates a background image to draw upon (bitmap)
    Dim TempImage As Bitmap
    Dim rand As New Random

    ''' <summary>
    ''' gen_answer first holds the item count of the first group, then Timer1_Tick replaces it with
    ''' the difference, which is the value both answer buttons compare against.
    ''' </summary>
    Dim gen_answer, click_answer As Integer

    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' TempMSagent names the agent character: Init fills it, Load and the agent dialogs load it,
    ''' and Closed unloads it, so it has to match the agent that is currently loaded.
    ''' </summary>
    Dim TempMSagent, TempCursor As String

    Private Sub NumbersSub_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")

        MyImage = New Bitmap(472, 472)
        g = MainPic.CreateGraphics()
        ' With the bitmap set as the box's Image, whatever ImageGraphics draws reappears each time
        ' the box repaints.
        MainPic.Image = DirectCast(MyImage, Image)
        ImageGraphics = Graphics.FromImage(DirectCast(MyImage, System.Drawing.Image))

        ImageGraphics.Clear(Color.White)

        ' Init has to run before loadAgent, because it sets TempMSagent from the cookie file or
        ' falls back to Merlin.
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn substraction of numbers")

        ' Sleep blocks the UI thread for five seconds, which leaves time for the greeting before
        ' the form goes on.
        System.Threading.Thread.Sleep(5000)

        'Making unwanted pictures head (for all)

        Me.Controls.Add(Pic30)
        ' These Add calls set the order of the picture controls in Me.Controls, and Timer1_Tick
        ' picks a picture by its index there (4 to 28), so changing this order or the form's other
        ' controls changes which images can be drawn.
        Me.Controls.Add(Pic29)
        Me.Controls.Add(Pic28)
        Me.Controls.Add(Pic27)
        Me.Controls.Add(Pic26)
        Me.Controls.Add(Pic25)
        Me.Controls.Add(Pic24)
        Me.Controls.Add(Pic23)
        Me.Controls.Add(Pic22)
        Me.Controls.Add(Pic21)
        Me.Controls.Add(Pic20)
        Me.Controls.Add(Pic19)
        Me.Controls.Add(Pic18)
        Me.Controls.Add(Pic17)
        Me.Controls.Add(Pic16)
        Me.Controls.Add(Pic15)
        Me.Controls.Add(Pic14)
        Me.Controls.Add(Pic13)
        Me.Controls.Add(Pic12)
        Me.Controls.Add(Pic11)
        Me.Controls.Add(Pic10)
        Me.Controls.Add(Pic09)
        Me.Controls.Add(Pic08)
        Me.Controls.Add(Pic07)
        Me.Controls.Add(Pic06)
        Me.Controls.Add(Pic05)
        Me.Controls.Add(Pic04)
        Me.Controls.Add(Pic03)
        Me.Controls.Add(Pic02)
        Me.Controls.Add(Pic01)

        'Stating all possible pictures for rand generator

        For i = 1 To 30
        Next

        ' Starts the first round.
        Timer1.Enabled = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim rows, procedure, X, Y, i As Integer

        ' Both surfaces are cleared to the same colour so the screen and the persisted bitmap stay
        ' alike.
        g.Clear(Color.FromArgb(255, 192, 128))
        ImageGraphics.Clear(Color.FromArgb(255, 192, 128))

        rows = 0
        X = 56
        Y = 20

        ' The timer is switched off at once so each round is drawn only once; a button click or
        ' ToolStripButton5 switches it back on.
        Timer1.Enabled = False
        ' Random.Next excludes its upper bound, so the control index is 4 to 28 and the first
        ' group holds 1 to 9 items.
        procedure = rand.Next(4, 29)

        gen_answer = rand.Next(1, 10)
        AddBTN1.Text = gen_answer

        ' Items go five per row, 50 pixels apart, from (56, 20); for 7 items, five sit at Y 20
        ' with X from 56 to 256, and two wrap to Y 70 at X 56 and 106.
        For i = 1 To gen_answer
            rows = rows + 1
            If rows > 5 Then
                X = 56
                Y = Y + 50
                rows = 1
            End If
            g.DrawImage(Me.Controls.Item(procedure).BackgroundImage, X, Y, Me.Controls.Item(procedure).Width, Me.Controls.Item(procedure).Height)
            ImageGraphics.DrawImage(Me.Controls.Item(procedure).BackgroundImage, X, Y, Me.Controls.Item(procedure).Width, Me.Controls.Item(procedure).Height)
            X = X + 50
        Next

        rows = 0
        ' A new random picture is used for the second group, laid out the same way but starting
        ' lower, at Y 276.
        procedure = rand.Next(4, 29)
        X = 56
        Y = 276
        Dim Temp_2 As Integer
        ' Temp_2 is 1 to gen_answer minus 1, except that Next(1, 1) returns 1, so a first group of
        ' 1 leaves a difference of 0; for 7 and 3, gen_answer becomes 4.
        Temp_2 = rand.Next(1, gen_answer)
        gen_answer = gen_answer - Temp_2
        AddBTN2.Text = Temp_2

        For i = 1 To Temp_2
            rows = rows + 1
            If rows > 5 Then
                X = 56
                Y = Y + 50
                rows = 1
            End If
            g.DrawImage(Me.Controls.Item(procedure).BackgroundImage, X, Y, Me.Controls.Item(procedure).Width, Me.Controls.Item(procedure).Height)
            ImageGraphics.DrawImage(Me.Controls.Item(procedure).BackgroundImage, X, Y, Me.Controls.Item(procedure).Width, Me.Controls.Item(procedure).Height)
            X = X + 50
        Next

        ' Going back to the first group's origin puts a red X over its first Temp_2 items, marking
        ' the ones taken away.
        X = 56
        Y = 20
        rows = 0

        For i = 1 To Temp_2
            Dim pen As Pen
            rows = rows + 1
            If rows > 5 Then
                X = 56
                Y = Y + 50
                rows = 1
            End If
            pen = New Pen(Color.Red)
            ' The cross takes the second picture's width and height, because procedure now holds
            ' the second index.
            g.DrawLine(pen, X, Y, X + Me.Controls.Item(procedure).Width, Y + Me.Controls.Item(procedure).Height)
            ImageGraphics.DrawLine(pen, X, Y, X + Me.Controls.Item(procedure).Width, Y + Me.Controls.Item(procedure).Height)

            g.DrawLine(pen, X, Y + Me.Controls.Item(procedure).Height, X + Me.Controls.Item(procedure).Width, Y)
            ImageGraphics.DrawLine(pen, X, Y + Me.Controls.Item(procedure).Height, X + Me.Controls.Item(procedure).Width, Y)
            X = X + 50
        Next

        CtlAgent.speakAgent("Subtract " & AddBTN2.Text & " from " & AddBTN1.Text)
        CtlAgent.speakAgent("and select the right answer")

        ' Blocks the UI for three seconds while the agent speaks, before the buttons are filled
        ' in.
        System.Threading.Thread.Sleep(3000)

        'Generate answer buttons

        Dim Temp As Integer

        ' Temp is 1 or 2; a 2 puts the correct answer on Button2, and a 1 puts it on Button3.
        Temp = rand.Next(1, 3)
        If Temp = 2 Then
            Button2.Text = gen_answer
            ' The wrong choice is drawn from 1 to 9 and drawn again until it differs from the
            ' answer; when the answer is 0, the first draw already differs.
            Temp_2 = rand.Next(1, 10)
            While (Temp_2 = gen_answer)
                Temp_2 = rand.Next(1, 10)
            End While
            Button3.Text = Temp_2
        Else
            Button3.Text = gen_answer
            Temp_2 = rand.Next(1, 10)
            While (Temp_2 = gen_answer)
                Temp_2 = rand.Next(1, 10)
            End While
            Button2.Text = Temp_2
        End If

        ' The buttons are enabled only after both texts are set, so a click always compares
        ' complete values.
        Button2.Enabled = True
        Button3.Enabled = True

    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim MySpeechChar As New MSagents

        If MySpeechChar.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            If MySpeechChar.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = MySpeechChar.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach substraction")
            End If
        End If

        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Both buttons are disabled first, so only one answer counts in each round.
        Button2.Enabled = False
        Button3.Enabled = False

        If CDbl(Button2.Text) = gen_answer Then
            CtlAgent.playAgent("Congratulate")
            System.Threading.Thread.Sleep(8000)

            CtlAgent.speakAgent("Well done")

            System.Threading.Thread.Sleep(1000)
        Else
            CtlAgent.playAgent("Confused")
            System.Threading.Thread.Sleep(8000)
            CtlAgent.speakAgent("Wrong answer")
            ' Button3 holds the right value in this branch, because Timer1_Tick puts the answer on
            ' exactly one button and the two texts always differ.
            CtlAgent.speakAgent("Right answer is " & Button3.Text)
            System.Threading.Thread.Sleep(1000)
        End If


        ' Re-enabling the timer starts the next round on its next tick.
        Timer1.Enabled = True

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button2.Enabled = False
        Button3.Enabled = False

        ' Mirrors Button2_Click with the buttons swapped and shorter waits.
        If CDbl(Button3.Text) = gen_answer Then
            CtlAgent.playAgent("Congratulate")
            System.Threading.Thread.Sleep(5000)

            CtlAgent.speakAgent("Well done")

            System.Threading.Thread.Sleep(1000)
        Else
            CtlAgent.playAgent("Confused")
            System.Threading.Thread.Sleep(5000)
            CtlAgent.speakAgent("Wrong answer")
            CtlAgent.speakAgent("Right answer is " & Button2.Text)
            System.Threading.Thread.Sleep(1000)
        End If

        Timer1.Enabled = True
    End Sub


    Private Sub NumbersSub_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' The timer is stopped first so no new round starts while the goodbye plays.
        Timer1.Enabled = False
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")

        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' A cursor loaded from a file is disposed, while the shared default cursor is left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim MySoundFile As New GetSoundFiles, TempNewFileName As String

        ' The menu text doubles as the play state; ToolStripButton1 reads and writes the same
        ' text, so both controls stay in step.
        If mPlay.Text = "Play Music - On" Then
            If MySoundFile.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                TempNewFileName = MySoundFile.NewFileName
                If TempNewFileName <> Nothing Then
                    ' The multimedia control has to open the file before Play can start it.
                    AxMMControl1.FileName = TempNewFileName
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

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' Notify code 1 marks a successful finish, so the menu goes back to "On" and the device is
        ' closed for the next file.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub mCursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursors.Click
        Dim MyCursor As New MyCursors()

        If MyCursor.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = MyCursor.NewCursor
            If TempCursor <> Nothing Then
                ' Cursor files are looked up in the MyCursors folder under the application
                ' directory.
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)


    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveagent.Click
        Dim MyLoc As New MoveAgent()
        Dim TempLocX, TempLocY As Integer

        If MyLoc.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then

            TempLocX = MyLoc.TempLocX
            TempLocY = MyLoc.TempLocY

            ' The coordinates come straight from the dialog, without a range check here.
            CtlAgent.MoveAgent(TempLocX, TempLocY)
        End If
    End Sub

    ''' <summary>
    ''' Reads one line from each of two cookie files in System Files; OpenOrCreate makes an empty
    ''' file if one is missing, so a first run reads Nothing.
    ''' </summary>
    Private Sub Init()
        'Agent cookie
        Dim AgentCookieStream As New IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        Dim AgentCookieRead As New IO.StreamReader(AgentCookieStream)

        'Cursor Cookie
        Dim CursorCookeStream As New IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate)
        Dim CursorCookieRead As New IO.StreamReader(CursorCookeStream)

        'Variables
        Dim TempAgent, TempCurserName As String

        'Agent Cookie
        Try
            AgentCookieRead.BaseStream.Seek(0, SeekOrigin.Begin)
            TempAgent = AgentCookieRead.ReadLine
            ' Close the file
            AgentCookieStream.Close()
            AgentCookieRead.Close()
            TempMSagent = TempAgent
            ' An empty or newly created cookie gives Nothing, so Merlin becomes the agent.
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        'Cursor Cookie
        Try
            CursorCookieRead.BaseStream.Seek(0, SeekOrigin.Begin)
            TempCurserName = CursorCookieRead.ReadLine
            ' If the cookie is empty or names a missing file, the Cursor constructor throws and
            ' the catch falls back to the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCurserName)
            ' Close the file
            CursorCookeStream.Close()
            CursorCookieRead.Close()
        Catch ex As Exception
            CursorCookeStream.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Does the same as mPlay_Click and shares its state through mPlay.Text.
        Dim MySoundFile As New GetSoundFiles, TempNewFileName As String

        If mPlay.Text = "Play Music - On" Then
            If MySoundFile.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                TempNewFileName = MySoundFile.NewFileName
                If TempNewFileName <> Nothing Then
                    AxMMControl1.FileName = TempNewFileName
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

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim MyCursor As New MyCursors()

        If MyCursor.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = MyCursor.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Does the same as mSpeechChar_Click: the old agent is unloaded by its current name before
        ' TempMSagent changes.
        Dim MySpeechChar As New MSagents

        If MySpeechChar.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            If MySpeechChar.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = MySpeechChar.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach substraction")
            End If
        End If

        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Starts a new round on demand, redrawing the pictures and dealing new buttons even if the
        ' current round has no answer yet.
        Timer1.Enabled = True
    End Sub
End Class

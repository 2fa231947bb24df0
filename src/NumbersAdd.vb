' Runs an addition quiz form in which an animated assistant character greets the learner, then
' each Timer1 tick draws two random groups of picture tiles, stores their sum in gen_answer and
' puts it on one of two answer buttons. Clicking an answer button disables both buttons, has the
' character react and re-enables the timer for the next question. Init must run on load before the
' character is loaded, because it reads the saved character name into TempMSagent. Menu items and
' toolbar buttons change the music, cursor, character and its position, and show help.
Imports System.IO

Public Class NumbersAdd
    ''' <summary>
    ''' g draws straight onto MainPic's screen surface, while ImageGraphics draws into MyImage,
    ''' which is MainPic.Image, so the same tiles are kept in the bitmap.
    ''' </summary>
    Private g, PicGraphics, ImageGraphics As Graphics
    Private MyImage, TempImage As Bitmap
    Private rand As New Random
    ''' <summary>
    ''' gen_answer holds the sum of the two tile counts for the current question; the answer
    ''' handlers compare the clicked button's text against it.
    ''' </summary>
    Private gen_answer, click_answer As Integer
    Dim CtlAgent As New MyAgentFunctions
    Dim TempMSagent, TempCursor As String

    Private Sub NumbersAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Painting into MyImage as well as onto the screen keeps the drawn tiles in the picture
        ' box's image.
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        MyImage = New Bitmap(472, 472)
        g = MainPic.CreateGraphics()
        MainPic.Image = MyImage
        ImageGraphics = Graphics.FromImage(MyImage)
        ImageGraphics.Clear(Color.White)
        ' Init sets TempMSagent, so it must come before loadAgent.
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn addition of numbers")
        ' Pauses the UI thread for five seconds before the tiles are added and the first question
        ' is started.
        Threading.Thread.Sleep(5000)

        ' Adds the Pic controls to Me.Controls, whose items Timer1_Tick picks by index for their
        ' BackgroundImage and size.
        Me.Controls.Add(Me.Pic30)
        Me.Controls.Add(Me.Pic29)
        Me.Controls.Add(Me.Pic28)
        Me.Controls.Add(Me.Pic27)
        Me.Controls.Add(Me.Pic26)
        Me.Controls.Add(Me.Pic25)
        Me.Controls.Add(Me.Pic24)
        Me.Controls.Add(Me.Pic23)
        Me.Controls.Add(Me.Pic22)
        Me.Controls.Add(Me.Pic21)
        Me.Controls.Add(Me.Pic20)
        Me.Controls.Add(Me.Pic19)
        Me.Controls.Add(Me.Pic18)
        Me.Controls.Add(Me.Pic17)
        Me.Controls.Add(Me.Pic16)
        Me.Controls.Add(Me.Pic15)
        Me.Controls.Add(Me.Pic14)
        Me.Controls.Add(Me.Pic13)
        Me.Controls.Add(Me.Pic12)
        Me.Controls.Add(Me.Pic11)
        Me.Controls.Add(Me.Pic10)
        Me.Controls.Add(Me.Pic09)
        Me.Controls.Add(Me.Pic08)
        Me.Controls.Add(Me.Pic07)
        Me.Controls.Add(Me.Pic06)
        Me.Controls.Add(Me.Pic05)
        Me.Controls.Add(Me.Pic04)
        Me.Controls.Add(Me.Pic03)
        Me.Controls.Add(Me.Pic02)
        Me.Controls.Add(Me.Pic01)
        ' Starting the timer produces the first question on its first tick.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim pic_count, col_num, row_num, ctrl_num, total As Integer
        pic_count = 0
        g.Clear(Color.FromArgb(255, 192, 128))
        ImageGraphics.Clear(Color.FromArgb(255, 192, 128))
        col_num = 56
        row_num = 20

        ' The timer switches itself off so that only one question is built; an answer click or
        ' ToolStripButton5 switches it back on.
        Timer1.Enabled = False
        ' Random.Next excludes its upper bound, so this picks a control index from 4 to 28, and
        ' all tiles in this group use that control's image.
        ctrl_num = rand.Next(4, 29)
        ' When IncCounter is 2 a group has 1 to 19 tiles; otherwise it has 1 to 9.
        If IncCounter.Value = 2 Then
            total = rand.Next(1, 20)
        Else
            total = rand.Next(1, 10)
        End If
        gen_answer = total
        AddBTN1.Text = total
        ' Tiles go five to a row, 50 pixels apart, starting at x 56. For total 7, tiles 1 to 5 sit
        ' at x 56, 106, 156, 206 and 256 with y 20, and tiles 6 and 7 wrap to x 56 and 106 with y
        ' 70.
        For i As Integer = 1 To total
            pic_count = pic_count + 1
            If pic_count > 5 Then
                col_num = 56
                row_num = row_num + 50
                pic_count = 1
            End If
            g.DrawImage(Me.Controls.Item(ctrl_num).BackgroundImage, col_num, row_num, Me.Controls.Item(ctrl_num).Width, Me.Controls.Item(ctrl_num).Height)
            ImageGraphics.DrawImage(Me.Controls.Item(ctrl_num).BackgroundImage, col_num, row_num, Me.Controls.Item(ctrl_num).Width, Me.Controls.Item(ctrl_num).Height)
            col_num = col_num + 50
        Next
        pic_count = 0

        ' The second group gets its own random image and starts at y 276, below the first group,
        ' whose rows reach y 170 at most with 19 tiles.
        ctrl_num = rand.Next(4, 29)

        col_num = 56
        row_num = 276
        If IncCounter.Value = 2 Then
            total = rand.Next(1, 20)
        Else
            total = rand.Next(1, 10)
        End If
        ' gen_answer becomes the sum, for example 7 plus 4 gives 11.
        gen_answer = gen_answer + total
        AddBTN2.Text = total
        For i As Integer = 1 To total
            pic_count = pic_count + 1
            If pic_count > 5 Then
                col_num = 56
                row_num = row_num + 50
                pic_count = 1
            End If
            g.DrawImage(Me.Controls.Item(ctrl_num).BackgroundImage, col_num, row_num, Me.Controls.Item(ctrl_num).Width, Me.Controls.Item(ctrl_num).Height)
            ImageGraphics.DrawImage(Me.Controls.Item(ctrl_num).BackgroundImage, col_num, row_num, Me.Controls.Item(ctrl_num).Width, Me.Controls.Item(ctrl_num).Height)
            col_num = col_num + 50
        Next
        CtlAgent.speakAgent("Add " & AddBTN1.Text & " and " & AddBTN2.Text)
        CtlAgent.speakAgent("and select the right answer")
        Threading.Thread.Sleep(3000)
        ' Next(1, 3) returns 1 or 2, choosing which button shows the correct sum and which shows a
        ' distractor.
        ctrl_num = rand.Next(1, 3)
        If ctrl_num = 2 Then
            Button2.Text = gen_answer
            ' The distractor is drawn from 1 to 9 and redrawn while it equals the sum; when the
            ' sum is 10 or more, the first draw always differs.
            total = rand.Next(1, 10)
            While total = gen_answer
                total = rand.Next(1, 10)
            End While
            Button3.Text = total
        Else
            Button3.Text = gen_answer
            total = rand.Next(1, 10)
            While total = gen_answer
                total = rand.Next(1, 10)
            End While
            Button2.Text = total
        End If
        Button2.Enabled = True
        Button3.Enabled = True
    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        ' When a character is chosen, the current one is unloaded before TempMSagent changes, so
        ' the name passed to UnloadAgent is the one that was loaded.
        Dim udMSagents As New MSagents()
        If udMSagents.ShowDialog() <> DialogResult.Cancel Then
            Dim CName As String = udMSagents.MSagent
            If CName <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = udMSagents.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach additions")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button2.Enabled = False
        Button3.Enabled = False
        ' Comparing the text to the Integer goes through VB's conversion rules. Only one button
        ' holds gen_answer, so on a wrong click the other button's text is the right answer that
        ' is spoken.
        If Button2.Text = gen_answer Then
            CtlAgent.playAgent("Congratulate")
            Threading.Thread.Sleep(8000)
            CtlAgent.speakAgent("Well done")
            Threading.Thread.Sleep(1000)
        Else
            CtlAgent.playAgent("Confused")
            Threading.Thread.Sleep(8000)
            CtlAgent.speakAgent("Wrong answer")
            CtlAgent.speakAgent("Right answer is " & Button3.Text)
            Threading.Thread.Sleep(1000)
        End If
        ' Re-enabling the timer builds the next question on its next tick.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Mirrors Button2_Click with the roles of the two buttons swapped and shorter pauses.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button2.Enabled = False
        Button3.Enabled = False
        If Button3.Text = gen_answer Then
            CtlAgent.playAgent("Congratulate")
            Threading.Thread.Sleep(5000)
            CtlAgent.speakAgent("Well done")
            Threading.Thread.Sleep(1000)
        Else
            CtlAgent.playAgent("Confused")
            Threading.Thread.Sleep(5000)
            CtlAgent.speakAgent("Wrong answer")
            CtlAgent.speakAgent("Right answer is " & Button2.Text)
            Threading.Thread.Sleep(1000)
        End If
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Stops new questions, lets the character say goodbye and unloads it. A cursor loaded from a
    ''' file is disposed, while the shared default cursor is left alone.
    ''' </summary>
    Private Sub NumbersAdd_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Timer1.Enabled = False
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The menu text doubles as the play state. With "On" showing, a chosen file is opened and
    ''' played and the text flips to "Off"; otherwise playback is stopped, the device closed and the
    ''' text reset.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim udGetSoundFiles As New GetSoundFiles
        Dim TempFileName As String = ""
        If mPlay.Text = "Play Music - On" Then
            If udGetSoundFiles.ShowDialog() <> DialogResult.Cancel Then
                TempFileName = udGetSoundFiles.NewFileName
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

    ''' <summary>
    ''' When the control reports notify code 1, the toggle returns to "On" and the device is closed,
    ''' so the next play opens a new file.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub mCursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursors.Click
        Dim udMyCursors As New MyCursors
        If udMyCursors.ShowDialog() <> DialogResult.Cancel Then
            TempCursor = udMyCursors.NewCursor
            If TempCursor <> Nothing Then
                ' The cursor file is looked up by name in the MyCursors folder under the
                ' application directory.
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveagent.Click
        Dim udMoveAgent As New MoveAgent
        If udMoveAgent.ShowDialog() <> DialogResult.Cancel Then
            Dim X, Y As Integer
            X = udMoveAgent.TempLocX
            Y = udMoveAgent.TempLocY
            ' Passes the dialog's chosen coordinates straight to the character.
            CtlAgent.MoveAgent(X, Y)
        End If
    End Sub

    ''' <summary>
    ''' Reads the saved character name and cursor name, each from the first line of its own file in
    ''' System Files. OpenOrCreate creates an empty file if one is missing.
    ''' </summary>
    Private Sub Init()
        Dim fsAgentCookie As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim srAgentCookie As New StreamReader(fsAgentCookie)
        Dim fsCursorCookie As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim srCursorCookie As New StreamReader(fsCursorCookie)

        Dim TempAgentName, TempCursorName As String
        ' Read file cookies for setting of MS Agent and close the file
        Try
            ' Reset position to the beginning of the file (seek to byte 0)
            srAgentCookie.BaseStream.Seek(0, SeekOrigin.Begin)
            ' ReadLine returns Nothing on an empty file, which leads to the default "Merlin"
            ' below.
            TempAgentName = srAgentCookie.ReadLine()
            fsAgentCookie.Close()
            srAgentCookie.Close()
            TempMSagent = TempAgentName
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch myException As Exception
            ' Any exception while reading the character file shows this message and closes the
            ' form.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            ' Reset position to the beginning of the file (seek to byte 0)
            srCursorCookie.BaseStream.Seek(0, SeekOrigin.Begin)
            TempCursorName = srCursorCookie.ReadLine()
            ' An empty or unknown cursor name makes the Cursor constructor throw, and the catch
            ' falls back to the default cursor.
            Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursorName)
            fsCursorCookie.Close()
            srCursorCookie.Close()
        Catch myException As Exception
            ' Only the FileStream is closed here, not its reader.
            fsCursorCookie.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Toolbar copy of mPlay_Click. It reads and updates mPlay.Text, so the menu item and this
    ''' button share one play state.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim udGetSoundFiles As New GetSoundFiles
        Dim TempFileName As String = ""
        If mPlay.Text = "Play Music - On" Then
            If udGetSoundFiles.ShowDialog() <> DialogResult.Cancel Then
                TempFileName = udGetSoundFiles.NewFileName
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

    ''' <summary>
    ''' Toolbar copy of mCursors_Click, setting the same TempCursor field.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim udMyCursors As New MyCursors
        If udMyCursors.ShowDialog() <> DialogResult.Cancel Then
            TempCursor = udMyCursors.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub


    ''' <summary>
    ''' Toolbar copy of mSpeechChar_Click, with the same unload-then-load order for the character.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim udMSagents As New MSagents()
        If udMSagents.ShowDialog() <> DialogResult.Cancel Then
            Dim CName As String = udMSagents.MSagent
            If CName <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = udMSagents.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach additions")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Re-enables the timer, which builds a new question on its next tick and replaces any question
    ''' that was still open.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the same help file as MnuHelp_Click.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class

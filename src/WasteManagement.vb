' Runs a five-page lesson form about water. A page index picks the heading, picture and text for
' two side-by-side panels, and clicking a picture has the animated agent read that panel aloud. On
' load, Init reads the saved agent and cursor names from two files under System Files, then the
' agent is loaded and page 1 is shown. On close, the agent says goodbye and is unloaded. Menu
' items and toolbar buttons open picker dialogs for the agent, its position, the cursor and
' background music, and the music menu's caption is the play/stop state that both music handlers
' read and flip.
Imports System.IO
Public Class WasteManagement
    ''' <summary>
    ''' Current page. The Next and Previous handlers keep it between 1 and 5, and LoadData fills the
    ''' panels only for those values.
    ''' </summary>
    Dim NumVal As Integer
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the loaded agent. Init sets it, the agent picker replaces it, and UnloadAgent needs
    ''' it to release the right character.
    ''' </summary>
    Dim TempMSagent As String
    ''' <summary>
    ''' File name of the last picked cursor, relative to the MyCursors folder beside the executable.
    ''' </summary>
    Dim TempCursor As String

    Private Sub SaveWater_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The wave and goodbye are queued, then the UI thread is blocked for five seconds before
        ' UnloadAgent so the character can finish before it is released.
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Disposes a cursor built from a file by Init or a picker; the shared default cursor is
        ' left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub SaveWater_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init must run before loadAgent, because it fills TempMSagent from the saved file or with
        ' the fallback name.
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets Learn how to save water and more about water")
        Threading.Thread.Sleep(3000)
        ' Starts the lesson on page 1, and LoadData fills both panels.
        NumVal = 1
        LoadData()

    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles mSpeechChar.Click
        Dim objFMSagents As New MSagents

        ' Any dialog result other than Cancel is accepted. The test against Nothing also rejects
        ' an empty name, because VB compares a string with Nothing as if it were an empty string.
        If objFMSagents.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If objFMSagents.MSagent <> Nothing Then
                ' The old character is unloaded by its stored name before TempMSagent is
                ' overwritten with the new choice.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = objFMSagents.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles mMoveAgent.Click
        Dim objMoveAgent As New MoveAgent
        Dim TempLocX As Integer
        Dim TempLocY As Integer

        If objMoveAgent.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempLocX = objMoveAgent.TempLocX
            TempLocY = objMoveAgent.TempLocY
            ' Passes the position picked in the dialog straight to the agent.
            CtlAgent.MoveAgent(TempLocX, TempLocY)
        End If
    End Sub

    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles mCursor.Click
        Dim objFMyCursors As New MyCursors

        If objFMyCursors.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = objFMyCursors.NewCursor
            If TempCursor <> Nothing Then
                ' Resolves the chosen file name against the MyCursors folder beside the
                ' executable.
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles mPlay.Click
        Dim objFGetSoundFiles As New GetSoundFiles
        Dim TempFileName As String

        ' The menu caption is the play state. "Play Music - On" means nothing is playing, so a
        ' click picks a file and starts it; any other caption stops and closes the device.
        If mPlay.Text = "Play Music - On" Then
            If objFGetSoundFiles.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                TempFileName = objFGetSoundFiles.NewFileName
                If TempFileName <> Nothing Then
                    ' The MCI control is given a file, then Open, then Play, in that order. The
                    ' caption flips only after a non-empty file name was chosen.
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
        ' Notify code 1 is treated as playback having finished. The caption is reset and the
        ' device closed, so the next click starts with a fresh Open.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub Init()
        ' OpenOrCreate makes an empty file when none exists, so a first run reads no line instead
        ' of failing to open.
        Dim fsTempAgent As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim fsrTempAgent As StreamReader = New StreamReader(fsTempAgent)
        Dim fsTempCursor As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim fsrTempCursor As StreamReader = New StreamReader(fsTempCursor)
        Dim strTempAgent As String
        Dim strTempCusror As String
        Dim ErrorVal As Exception

        'Load Current MS Agent

        Try
            fsrTempAgent.BaseStream.Seek(0, SeekOrigin.Begin)
            ' Only the first line is used. ReadLine gives Nothing on an empty file, which selects
            ' the fallback agent below.
            strTempAgent = fsrTempAgent.ReadLine()
            fsTempAgent.Close()
            fsrTempAgent.Close()

            TempMSagent = strTempAgent
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ErrorVal

            ' Any exception while reading the agent name shows this message and starts closing the
            ' form.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        'Load Current Cursor

        Try
            ' The first line of the cursor file is a file name under MyCursors; for example, a
            ' line "arrow.cur" loads StartupPath\MyCursors\arrow.cur.
            fsrTempCursor.BaseStream.Seek(0, SeekOrigin.Begin)
            strTempCusror = fsrTempCursor.ReadLine()
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & strTempCusror)

            fsTempCursor.Close()
            fsrTempCursor.Close()

        Catch ErrorVal
            ' If reading the name or building the cursor throws, the form falls back to the
            ' default cursor.
            fsTempCursor.Close()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ToolStripButton3.Click
        Dim objFGetSoundFiles As New GetSoundFiles
        Dim TempFileName As String

        ' Same toggle as mPlay_Click. It reads and flips the same mPlay caption, so the menu and
        ' toolbar stay in step.
        If mPlay.Text = "Play Music - On" Then
            If objFGetSoundFiles.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                TempFileName = objFGetSoundFiles.NewFileName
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

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ToolStripButton4.Click
        Dim objFMyCursors As New MyCursors

        ' Same cursor-picker flow as mCursor_Click, writing the same TempCursor field.
        If objFMyCursors.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = objFMyCursors.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ToolStripButton5.Click
        Dim objFMSagents As New MSagents

        ' Same agent switch as mSpeechChar_Click, unloading by the stored name before loading the
        ' new one.
        If objFMSagents.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If objFMSagents.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = objFMSagents.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
    Private Sub NextBTN_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles NextBTN.Click
        ' Steps forward and clamps at the last page. For example, on page 5 the value 6 is cut
        ' back to 5, and page 5 is simply reloaded.
        NumVal += 1
        If NumVal > 5 Then
            NumVal = 5
        End If
        LoadData()
    End Sub
    Private Sub PrvBTN_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles PrvBTN.Click
        ' Steps back and clamps at the first page, so page 1 stays on page 1.
        NumVal -= 1
        If NumVal < 1 Then
            NumVal = 1
        End If
        LoadData()
    End Sub

    ''' <summary>
    ''' Fills both panels for the current page. Each page sets a heading, a picture from the
    ''' Greenkids folder and a text for panel 1 and for panel 2. A value outside 1 to 5 leaves every
    ''' control unchanged.
    ''' </summary>
    Private Sub LoadData()
        If NumVal = 1 Then
            Label1.Text = "Water Cycle"
            PictureBox1.Image = Image.FromFile(Application.StartupPath & "\Greenkids\watercycle.png")
            TextBox1.Text = "Rains falls from clouds in the sky. It flows to the sea in streams and rivers. Heat from Sun changes some of the liquid water into"


            TextBox1.Text &= " gas called water vapour. The water vapour rises and makes more clouds. Then the cycle start again."
            Label2.Text = "Drinking Water"
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "\Greenkids\waterpipeline.jpg")
            TextBox2.Text = "Fresh Water is pumped to our homes, school and offices through large underground pipes. we use water tap to get fresher drinking water."

        End If

        If NumVal = 2 Then
            Label1.Text = "Water Saving Tips"
            PictureBox1.Image = Image.FromFile(Application.StartupPath & "\Greenkids\water1.png")
            TextBox1.Text = "Close water taps tightly to stop water leakage. Water also wasted if taps do not work properly. A dripping tap might seem unimportant but it"
            TextBox1.Text &= " waste a lot of water."
            Label2.Text = "Water Saving Tips"
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "\Greenkids\water2.jpg")
            TextBox2.Text = "Just leave tap once while brushing the teeth. You will be amazed to see how much water is wasted.Turn off water tap while brushing teeth. "

        End If

        If NumVal = 3 Then
            Label1.Text = "Water recycling"
            PictureBox1.Image = Image.FromFile(Application.StartupPath & "\Greenkids\water3.JPG")
            TextBox1.Text = "We can reuse water on plants in the garden. Wastewater is greywater from kitchen sinks, dishwashers, bathroom sinks, tubs and showers,"
            TextBox1.Text &= " can be reused."
            Label2.Text = "Rain Water cycling"
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "\Greenkids\water4.jpg")
            TextBox2.Text = "Rain water can be collected by various ways and can be used to plant the water. It can be used to wash the cars and other machines."

        End If

        If NumVal = 4 Then
            Label1.Text = "Use of Water"
            PictureBox1.Image = Image.FromFile(Application.StartupPath & "\Greenkids\water9.png")
            TextBox1.Text = "We need water to drink, to cook our food, to bathe and to wash our clothes. Plants and animals also need"
            TextBox1.Text &= " water to live."
            Label2.Text = "Use of Water"
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "\Greenkids\water10.png")
            TextBox2.Text = "Farmers use water to grow crops in their fields. Factories use water to make many things, and flowing water makes electricity."

        End If

        If NumVal = 5 Then
            Label1.Text = "Water Pollution"
            PictureBox1.Image = Image.FromFile(Application.StartupPath & "\Greenkids\water5.JPG")
            TextBox1.Text = "All dirty and Sanitary water from houses, offices and factories directly goes into rivers and lakes, makes water dirty and Polluted."
            Label2.Text = "Water Pollution"
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "\Greenkids\water7.png")
            TextBox2.Text = "Water used for washing clothes in the rivers and chemicals from factories makes polluted and it will afeect life of water animals"

        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles PictureBox1.Click
        ' Reads the heading, waits one second on the UI thread, then reads the first panel's body
        ' text.
        CtlAgent.speakAgent(Label1.Text)
        Threading.Thread.Sleep(1000)
        CtlAgent.speakAgent(TextBox1.Text)
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles PictureBox2.Click
        ' Same as the first picture, but uses the second panel's heading and text.
        CtlAgent.speakAgent(Label2.Text)
        Threading.Thread.Sleep(1000)
        CtlAgent.speakAgent(TextBox2.Text)
    End Sub

End Class

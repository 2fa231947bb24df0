' The form is a five-page lesson on water: each page puts a title, picture and text in two panels,
' and Next and Previous buttons step through the pages. An agent character is driven through
' CtlAgent, and AxMMControl1 plays background music. On load, Init reads the last agent name and
' cursor file from two files under "System Files". The agent is then loaded under that name and
' page 1 is filled. Menu items and toolbar buttons open the same picker dialogs. The current agent
' name and mPlay's caption are state that those handlers share.
Imports System.IO
Imports System.Windows.Forms.DialogResult
Public Class SaveWater
    ''' <summary>
    ''' Current page, 1 to 5. Next and Previous clamp it to that range. LoadData matches no block
    ''' for any other value and leaves the panels as they were.
    ''' </summary>
    Dim NumVal As Integer
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' TempMSagent is the only record of which agent is loaded, so every switch unloads it by this
    ''' name first. TempCursor is a file name relative to the MyCursors folder.
    ''' </summary>
    Dim TempMSagent, TempCursor As String

    Private Sub SaveWater_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' On close the agent waves and says goodbye, then the thread blocks for 5000 ms before the
        ' agent is unloaded under its current name.
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Only a cursor built from a file is disposed. Cursors.Default is a shared system cursor
        ' and is left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub SaveWater_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath + "\System Files\" + "logo.ico")
        ' Init must run before loadAgent, because Init is what sets TempMSagent.
        Init()

        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets Learn how to save water and more about water")
        System.Threading.Thread.Sleep(3000)
        ' Lessons always start at page 1, whatever page was shown last.
        NumVal = 1
        LoadData()
    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim MyForm As New MSagents
        ' AndAlso skips the name check when the dialog is cancelled. VB string comparison treats
        ' Nothing and "" alike, so an empty name is rejected as well.
        If MyForm.ShowDialog() <> Windows.Forms.DialogResult.Cancel AndAlso MyForm.MSagent <> Nothing Then
            ' The old agent is unloaded under its old name before TempMSagent is overwritten,
            ' since that name is lost afterwards.
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = MyForm.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        ' This 2000 ms pause runs whether or not a new agent was chosen.
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim FrmMoveAgt As New MoveAgent
        Dim XLoc, YLoc As Integer
        ' A cancelled dialog leaves the agent where it is. Otherwise the dialog's TempLocX and
        ' TempLocY go to MoveAgent unchanged.
        If FrmMoveAgt.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        XLoc = FrmMoveAgt.TempLocX
        YLoc = FrmMoveAgt.TempLocY
        CtlAgent.MoveAgent(XLoc, YLoc)
    End Sub

    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim MyForm As New MyCursors
        If MyForm.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = MyForm.NewCursor
            If TempCursor <> Nothing Then
                ' The chosen file name is appended to the MyCursors folder under the startup path.
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath + "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        ' Like the agent picker, this blocks for 2000 ms even when the dialog was cancelled.
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim MyForm As New GetSoundFiles
        Dim Tstr As String

        ' The caption doubles as the music state: "On" means nothing is playing. For example, with
        ' "On" showing, picking a file sends Open then Play and the caption becomes "Off". The
        ' next click sends stop and Close and restores "On".
        If mPlay.Text = "Play Music - On" Then
            If MyForm.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

            Tstr = MyForm.NewFileName
            If Tstr <> Nothing Then
                Me.AxMMControl1.FileName = Tstr
                ' Each assignment to Command runs that command at once, so Open has to come before
                ' Play.
                Me.AxMMControl1.Command = "Open"
                Me.AxMMControl1.Command = "Play"
                mPlay.Text = "Play Music - Off"
            End If
        Else
            Me.AxMMControl1.Command = "stop"
            Me.AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub


    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' When Done reports notifyCode 1, the caption goes back to "On" and the device is closed,
        ' so the next click opens a fresh file.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub Init()
        'From "AgentCookie.dat" get the last used MS Agent 
        Dim FS As New FileStream(Application.StartupPath + "\System Files\" + "AgentCookie.dat", FileMode.OpenOrCreate)
        Dim SR As New StreamReader(FS)
        'From "CursorCookie.dat" get the last used custom cursor 
        Dim FS1 As New FileStream(Application.StartupPath + "\System Files\" + "CursorCookie.dat", FileMode.OpenOrCreate)
        Dim SR1 As New StreamReader(FS1)

        Dim TempStr1, TempStr2 As String
        Try
            SR.BaseStream.Seek(0, SeekOrigin.Begin)
            TempStr1 = SR.ReadLine
            FS.Close()
            SR.Close()
            ' Only the first line of the file is used as the agent name.
            TempMSagent = TempStr1
            If TempMSagent Is Nothing Then TempMSagent = "Merlin"
        Catch ex As Exception
            ' Any failure while reading the agent file shows this message and closes the form.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            SR1.BaseStream.Seek(0, SeekOrigin.Begin)
            TempStr2 = SR1.ReadLine
            ' If the cursor file is empty, the path names only the MyCursors folder. Any exception
            ' from the Cursor constructor lands in the catch below.
            Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath + "\MyCursors\" & TempStr2)
            FS1.Close()
            SR1.Close()
        Catch ex As Exception
            FS1.Close()
            ' The catch closes the file stream and drops back to the default cursor.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        ' Opens the help file in the startup folder, with this form as its parent.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim MyForm As New GetSoundFiles
        Dim Tstr As String

        ' The toolbar button repeats mPlay's logic and reads and writes mPlay.Text, so the menu
        ' item and the button always agree on the state.
        If mPlay.Text = "Play Music - On" Then
            If MyForm.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

            Tstr = MyForm.NewFileName
            If Tstr <> Nothing Then
                Me.AxMMControl1.FileName = Tstr
                Me.AxMMControl1.Command = "Open"
                Me.AxMMControl1.Command = "Play"
                mPlay.Text = "Play Music - Off"
            End If
        Else
            Me.AxMMControl1.Command = "stop"
            Me.AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Toolbar copy of the cursor picker. It sets the same TempCursor field.
        Dim MyForm As New MyCursors
        If MyForm.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = MyForm.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath + "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Toolbar copy of the agent picker, with the same unload, load and pause order.
        Dim MyForm As New MSagents
        If MyForm.ShowDialog() <> Windows.Forms.DialogResult.Cancel AndAlso MyForm.MSagent <> Nothing Then
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = MyForm.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Toolbar copy of the help command.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    Private Sub NextBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextBTN.Click
        ' At page 5, Next makes 6, which is clamped back to 5 and reloads page 5.
        NumVal = NumVal + 1
        If NumVal > 5 Then NumVal = 5
        LoadData()
    End Sub

    Private Sub PrvBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrvBTN.Click
        ' At page 1, Previous makes 0, which is clamped to 1 and reloads page 1.
        NumVal = NumVal - 1
        If NumVal < 1 Then NumVal = 1
        LoadData()
    End Sub

    ''' <summary>
    ''' Fills both panels for the page in NumVal. Images load from the Greenkids folder under the
    ''' startup path.
    ''' Picture paths use "/": Mono's GDI+ opens the file itself, where "\" is no separator.
    ''' </summary>
    Private Sub LoadData()
        ' The five If blocks are mutually exclusive because NumVal holds one value. Each block
        ' sets the title, image and text of both panels, so no content from the last page is left
        ' behind.
        If NumVal = 1 Then
            Label1.Text = "Water Cycle"
            Me.PictureBox1.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "/Greenkids/watercycle.png")
            TextBox1.Text = "Rains falls from clouds in the sky. It flows to the sea in streams and rivers. Heat from Sun changes some of the liquid water into"
            ' Longer texts are built in two parts with +=. The result is one continuous string.
            TextBox1.Text += " gas called water vapour. The water vapour rises and makes more clouds. Then the cycle start again."

            Label2.Text = "Drinking Water"
            Me.PictureBox2.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "/Greenkids/waterpipeline.jpg")
            TextBox2.Text = "Fresh Water is pumped to our homes, school and offices through large underground pipes. we use water tap to get fresher drinking water."
        End If
        If NumVal = 2 Then
            Label1.Text = "Water Saving Tips"
            Me.PictureBox1.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "/Greenkids/water1.png")
            TextBox1.Text = "Close water taps tightly to stop water leakage. Water also wasted if taps do not work properly. A dripping tap might seem unimportant but it"
            TextBox1.Text += " waste a lot of water."

            Label2.Text = "Water Saving Tips"
            Me.PictureBox2.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "/Greenkids/water2.jpg")
            TextBox2.Text = "Just leave tap once while brushing the teeth. You will be amazed to see how much water is wasted.Turn off water tap while brushing teeth. "
        End If
        If NumVal = 3 Then
            Label1.Text = "Water recycling"
            ' Some image file names use an upper-case "JPG" extension. They must match the files
            ' in the Greenkids folder where file names are case-sensitive.
            Me.PictureBox1.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "/Greenkids/water3.JPG")
            TextBox1.Text = "We can reuse water on plants in the garden. Wastewater is greywater from kitchen sinks, dishwashers, bathroom sinks, tubs and showers,"
            TextBox1.Text += " can be reused."

            Label2.Text = "Rain Water cycling"
            Me.PictureBox2.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "/Greenkids/water4.jpg")
            TextBox2.Text = "Rain water can be collected by various ways and can be used to plant the water. It can be used to wash the cars and other machines."
        End If
        If NumVal = 4 Then
            Label1.Text = "Use of Water"
            Me.PictureBox1.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "/Greenkids/water9.png")
            TextBox1.Text = "We need water to drink, to cook our food, to bathe and to wash our clothes. Plants and animals also need"
            TextBox1.Text += " water to live."

            Label2.Text = "Use of Water"
            Me.PictureBox2.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "/Greenkids/water10.png")
            TextBox2.Text = "Farmers use water to grow crops in their fields. Factories use water to make many things, and flowing water makes electricity."
        End If
        If NumVal = 5 Then
            Label1.Text = "Water Pollution"
            Me.PictureBox1.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "/Greenkids/water5.JPG")
            TextBox1.Text = "All dirty and Sanitary water from houses, offices and factories directly goes into rivers and lakes, makes water dirty and Polluted."

            Label2.Text = "Water Pollution"
            Me.PictureBox2.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "/Greenkids/water7.png")
            TextBox2.Text = "Water used for washing clothes in the rivers and chemicals from factories makes polluted and it will afeect life of water animals"
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' A click reads the panel's title and then its text, with a 1000 ms pause between the two
        ' speak calls.
        CtlAgent.speakAgent(Label1.Text)
        System.Threading.Thread.Sleep(1000)
        CtlAgent.speakAgent(TextBox1.Text)
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Same as the first panel, but it reads Label2 and TextBox2.
        CtlAgent.speakAgent(Label2.Text)
        System.Threading.Thread.Sleep(1000)
        CtlAgent.speakAgent(TextBox2.Text)
    End Sub
End Class

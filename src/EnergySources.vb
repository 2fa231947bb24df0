Imports System.IO
Public Class EnergySources

    ''' <summary>
    ''' The character waves and says goodbye before it is unloaded, and the five-second sleep blocks
    ''' the UI thread so the farewell has time to run first.
    ''' </summary>
    Private Sub EnergySources_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)

        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub
    ''' <summary>
    ''' This is the current page, from 1 to 4. Next and Previous clamp it to that range. Any other
    ''' value makes LoadData change nothing.
    ''' </summary>
    Dim NumVal As Integer
    ''' <summary>
    ''' Init must run before loadAgent because Init sets TempMSagent. NumVal is set to 1 before
    ''' LoadData because the default of 0 matches no page and would leave the designer text "Label1"
    ''' and "Label2" on screen.
    ''' </summary>
    Private Sub EnergySources_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(System.Windows.Forms.Application.StartupPath + "\System Files\logo.ico")
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets Learn Energy Sources and their uses")
        Threading.Thread.Sleep(3000)
        NumVal = 1
        LoadData()
    End Sub

#Region "CHANGE MS AGENT-MOVE AGENT-CHANGE CURSOR-PLAY MUSIC"
    Dim CtlAgent As MyAgentFunctions = New MyAgentFunctions
    ''' <summary>
    ''' TempMSagent holds the name of the character that is loaded now. It has to be unloaded under
    ''' that same name before it is replaced.
    ''' </summary>
    Dim TempMSagent, TempCursor As String
    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim SFrm As MSagents = New MSagents
        Dim dr As DialogResult = SFrm.ShowDialog()
        ' VB compares a string with Nothing as if it were empty. So both Nothing and "" count as
        ' no choice, and the current character stays loaded.
        If dr <> Windows.Forms.DialogResult.Cancel AndAlso SFrm.MSagent <> Nothing Then
            ' The old character is unloaded before its name is overwritten, because afterwards
            ' nothing remembers it.
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = SFrm.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        ' This pause runs even when the dialog was cancelled.
        Threading.Thread.Sleep(2000)

    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim dlgFrm As MoveAgent = New MoveAgent
        Dim dr As DialogResult
        Dim TempX, TempY As Integer

        dr = dlgFrm.ShowDialog
        ' On cancel the character stays where it is.
        If dr = Windows.Forms.DialogResult.Cancel Then Exit Sub

        TempX = dlgFrm.TempLocX
        TempY = dlgFrm.TempLocY

        CtlAgent.MoveAgent(TempX, TempY)

    End Sub
    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim FrmCursors As MyCursors = New MyCursors
        Dim dr As DialogResult = FrmCursors.ShowDialog()
        If dr <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = FrmCursors.NewCursor
            ' An empty or Nothing name leaves the current cursor unchanged. The name is looked up
            ' as a file under MyCursors in the startup folder.
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)

    End Sub
    ''' <summary>
    ''' The menu text is the only record of whether music is playing. This test matches "Play Music
    ''' - On" exactly, so renaming that text in the designer or here breaks the toggle.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim Frm As GetSoundFiles = New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            Dim dlg As DialogResult
            Dim NewFile As String
            dlg = Frm.ShowDialog
            If dlg = Windows.Forms.DialogResult.Cancel Then Exit Sub
            NewFile = Frm.NewFileName
            If NewFile = Nothing Then Exit Sub

            Me.AxMMControl1.FileName = NewFile
            ' Open has to come before Play so the device has the file loaded. Otherwise Play has
            ' nothing to start.
            Me.AxMMControl1.Command = "Open"
            Me.AxMMControl1.Command = "Play"
            mPlay.Text = "Play Music - Off"

        Else
            ' Close releases the device, so the next Open can take a different file.
            Me.AxMMControl1.Command = "stop"
            Me.AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub
    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' Notify code 1 resets the menu text when playback finishes. The next click then opens a
        ' file instead of stopping.
        If e.notifyCode = 1 Then mPlay.Text = "Play Music - On" : AxMMControl1.Command = "Close"
    End Sub
#End Region

#Region "AGENT & CURSOR  LOAD UP"
    ''' <summary>
    ''' OpenOrCreate creates an empty settings file when none exists. ReadLine then returns Nothing,
    ''' so the character falls back to "Merlin".
    ''' </summary>
    Private Sub Init()
        Dim reader1, reader2 As StreamReader
        Dim TempString1, TempString2 As String
        Dim filestream1, filestream2 As System.IO.FileStream
        filestream1 = New System.IO.FileStream(Application.StartupPath + "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        reader1 = New StreamReader(filestream1)
        filestream2 = New IO.FileStream(Application.StartupPath + "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate)
        reader2 = New StreamReader(filestream2)

        Try
            reader1.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            TempString1 = reader1.ReadLine()
            filestream1.Close()
            reader1.Close()
            TempMSagent = TempString1
            If TempMSagent Is Nothing Then TempMSagent = "Merlin"

        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            reader2.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            TempString2 = reader2.ReadLine()
            ' With no cursor name, the path ends at the MyCursors folder. Building the cursor then
            ' fails, and the catch falls back to the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempString2)
            filestream2.Close()
            reader2.Close()
        Catch ex As Exception
            filestream2.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "TOOL STRIP ITEMS-HELP-MUSIC-ANIMATION CHARACTER-CURSOR"
    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        ' The help file is expected in the startup folder.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")

    End Sub

    ''' <summary>
    ''' This repeats mPlay_Click and shares its state through mPlay.Text. Either control can stop
    ''' music the other one started, and the two must be changed together.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim Frm As GetSoundFiles = New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            Dim dlg As DialogResult
            Dim NewFile As String
            dlg = Frm.ShowDialog
            If dlg = Windows.Forms.DialogResult.Cancel Then Exit Sub
            NewFile = Frm.NewFileName
            If NewFile = Nothing Then Exit Sub

            Me.AxMMControl1.FileName = NewFile
            Me.AxMMControl1.Command = "Open"
            Me.AxMMControl1.Command = "Play"
            mPlay.Text = "Play Music - Off"

        Else
            Me.AxMMControl1.Command = "stop"
            Me.AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    ''' <summary>
    ''' This repeats mCursor_Click, so keep the two in step.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim FrmCursors As MyCursors = New MyCursors
        Dim dr As DialogResult = FrmCursors.ShowDialog()
        If dr <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = FrmCursors.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' This repeats mSpeechChar_Click, so keep the two in step.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim SFrm As MSagents = New MSagents
        Dim dr As DialogResult = SFrm.ShowDialog()
        If dr <> Windows.Forms.DialogResult.Cancel AndAlso SFrm.MSagent <> Nothing Then
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = SFrm.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub
#End Region

#Region "LOAD DATA"
    Private Sub NextBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextBTN.Click
        ' At the last page the value stays at 4, and the same page is loaded again from disk.
        NumVal = NumVal + 1
        If NumVal > 4 Then NumVal = 4
        LoadData()
    End Sub
    Private Sub PrvBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrvBTN.Click
        NumVal = NumVal - 1
        If NumVal < 1 Then NumVal = 1
        LoadData()
    End Sub
    ''' <summary>
    ''' Each page fills both halves of the screen. Adding a page needs another block here and a
    ''' higher limit in NextBTN_Click. Image.FromFile throws if the picture file is missing.
    ''' Picture paths use "/": Mono's GDI+ opens the file itself, where "\" is no separator.
    ''' </summary>
    Private Sub LoadData()
        If NumVal = 1 Then
            Label1.Text = "Hydro Energy"
            PictureBox1.Image = Image.FromFile(Application.StartupPath & "/Greenkids/Hydro1.png")
            TextBox1.Text = "Hydro energy is simply energy that is taken from water and converted to electricity.The most common method of using energy from water"
            TextBox1.Text &= "  is a hydroelectric dam, where water coming down through an area causes turbines to rotate and the energy is captured to run a generator."

            'hydro energy is simply energy that is taken from water and converted to electricity.
            'The most common method of using energy from water is a hydroelectric dam, 
            'where water coming down through an area causes turbines to rotate and the energy is captured to run a generator.

            Label2.Text = "Solar Energy"
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "/Greenkids/Solar1.jpg")
            TextBox2.Text = "Solar energy is, simply put, energy that is collected from sunlight."
            TextBox2.Text &= "Solar energy can be used for many things, including generating electricity, heating buildings, and even heating food."

            'solar energy is, simply put, energy that is collected from sunlight. 
            'Solar energy can be used for many things, including generating electricity, heating buildings, and even heating food.

        End If

        If NumVal = 2 Then

            Label1.Text = "Wind Power"
            PictureBox1.Image = Image.FromFile(Application.StartupPath & "/Greenkids/windpower1.jpg")
            TextBox1.Text = "The definition of wind energy is simple ... it is energy created by wind. For instance, some areas have begun using wind turbines that are like giant pinwheels."
            TextBox1.Text &= " The wind turns the 'pinwheel' or blades at the top, which create and store energy in special battery-type devices as they spin. This energy is used to power homes and businesses."

            'The definition of wind energy is simple ... it is energy created by wind. 
            'For instance, some areas have begun using wind turbines that are like giant pinwheels. 
            'The wind turns the 'pinwheel' or blades at the top, which create and store energy in special battery-type devices as they spin. 
            'This energy is used to power homes and businesses.

            Label2.Text = "Geo Thermal Energy"
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "/Greenkids/Geothermal2.jpg")
            TextBox2.Text = "Geothermal energy is generated from the earth's heat that is found in high temperature water below the earth's surface."
            TextBox2.Text &= "Wells are drilled through sedimentary or fractured rock, allowing hot steam or water to flow upwards to ground level."

            'Geothermal energy is generated from the earth's heat that is found in high temperature water below the earth's surface. 
            'Wells are drilled through sedimentary or fractured rock, allowing hot steam or water to flow upwards to ground level.
        End If


        If NumVal = 3 Then
            Label1.Text = "Wave Power"
            PictureBox1.Image = Image.FromFile(Application.StartupPath & "/Greenkids/WavePower1.JPG")
            TextBox1.Text = "Wave power is energy that is produced using the power of waves coming from the surface of the ocean. This energy can be transformed into electricity."
            'Wave power is energy that is produced using the power of waves coming from the surface of the ocean. 
            'This energy can be transformed into electricity.
            Label2.Text = "Bio Gas"
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "/Greenkids/Biogas1.jpg")
            TextBox2.Text = "Grazing cattle ingest large amounts of plant food that produces thousands of bacteria in their digestive systems."
            TextBox2.Text &= "The animal waste can be placed in an airless tank where biogas will accumulate and then be used in lieu of natural gas produced from fossil fuel. "
            'Grazing cattle ingest large amounts of plant food that produces thousands of bacteria in their digestive systems. 
            'The animal waste can be placed in an airless tank where biogas will accumulate and then be used in lieu of natural gas produced from fossil fuel. 
        End If

        If NumVal = 4 Then
            Label1.Text = "Natural Gas"
            PictureBox1.Image = Image.FromFile(Application.StartupPath & "/Greenkids/NaturalGas1.jpg")
            TextBox1.Text = "Natural gas is a very valuable and useful fossil fuel, and has been used throughout the world as an efficient and cost-effective form of renewable energy for hundreds of years."
            'Natural gas is a very valuable and useful fossil fuel, and has been used throughout the world as an efficient and cost-effective form of renewable energy for hundreds of years.

            Label2.Text = "Animal Power"
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "/Greenkids/Animalpower1.jpg")
            TextBox2.Text = "A working animal is an animal, usually domesticated, that is kept by humans and trained to perform tasks. "
            'A working animal is an animal, usually domesticated, that is kept by humans and trained to perform tasks. 
        End If

    End Sub
#End Region

#Region "AGENT SPEAKS"
    ''' <summary>
    ''' The agent reads the title, then the description. The one-second sleep between them blocks
    ''' the UI thread.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        CtlAgent.speakAgent(Label1.Text)
        Threading.Thread.Sleep(1000)
        CtlAgent.speakAgent(TextBox1.Text)
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        CtlAgent.speakAgent(Label2.Text)
        Threading.Thread.Sleep(1000)
        CtlAgent.speakAgent(TextBox2.Text)
    End Sub
#End Region
End Class

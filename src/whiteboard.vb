Public Class whiteboard
    'Holds whether to draw line or rectangle, etc
    Enum DrawShapes
        Freehand = 0
        Line = 1
        Circle = 2
        Rectangle = 3
        Text = 4
        Spray = 5
        FillFigures = 6
        Image = 7
        Arc = 8
        Icon = 9
        Copy = 10
    End Enum
    'Declare variables
    Dim g As Graphics               'declaration of drawing mode to apply shapes and lines by using GDI32 API
    Dim ImageGraphics As Graphics   'graphics to save the changed made to the drawing like line width, color etc
    Dim MyImage As Bitmap
    Dim SelectDrawing As DrawShapes        'select which shape to draw
    Dim DrawFlag As Boolean         ' flag variable to know whether clicked the mouse in picturebox
    Dim MyCurrentPoint As Point     'stores the current point
    Dim MyOldPoint As Point         'stores the old point
    Dim MyOriginPoint As Point      'to draw the lines between origin to new point
    Dim MyForeColor As System.Drawing.Color     'to hold the color selection
    Dim MyDrawingWidth As Integer   'to know the width of the line/figure to be drawn
    Dim CtlAgent As New MyAgentFunctions    'to load the Microsoft agent character
    Dim TempMSagent As String               ' temp variable for agent loading
    Dim TempCursor As String                ' to change the cursor

    Public Sub New()
        InitializeComponent()
        AddHandler Mainpic.MouseUp, AddressOf Mainpic_MouseUp
        AddHandler Mainpic.MouseMove, AddressOf Mainpic_MouseMove
        AddHandler Mainpic.MouseDown, AddressOf Mainpic_MouseDown
    End Sub

    ''' <summary>
    ''' The agent waves and speaks, then the five second sleep holds the thread before the character
    ''' is unloaded.
    ''' </summary>
    Private Sub whiteboard_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub whiteboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        'Calls Init() to display Cursor and Msagent if any, from cookie storage
        Init()
        ' Must run after Init, which fills TempMSagent from the cookie or with Merlin.
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets have fun with colors")
        ' Blocks the UI thread for five seconds before the board is set up.
        Threading.Thread.Sleep(5000)
        ' Initialize
        MyImage = New Bitmap(714, 407)
        ' g paints straight onto the control and is not kept. ImageGraphics paints into MyImage,
        ' which is Mainpic.Image, so drawing made through it survives a repaint.
        g = Mainpic.CreateGraphics
        Mainpic.Image = MyImage
        ImageGraphics = Graphics.FromImage(Mainpic.Image)
        ' Both surfaces are cleared so the screen and the stored bitmap start out the same.
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        SelectDrawing = DrawShapes.Freehand
        MyForeColor = System.Drawing.Color.Black
        ' Width 3 matches the pen width combo's initial text of 3.
        MyDrawingWidth = 3
    End Sub
    ''' <summary>
    ''' The board draws freehand only: each move draws from the last point into MyImage with
    ''' MyForeColor at MyDrawingWidth.
    ''' </summary>
    Private Sub Mainpic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        DrawFlag = True
        MyOriginPoint = e.Location
        MyOldPoint = e.Location
    End Sub

    Private Sub Mainpic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        If Not DrawFlag Then Exit Sub
        MyCurrentPoint = e.Location
        ImageGraphics.DrawLine(New Pen(MyForeColor, MyDrawingWidth), MyOldPoint, MyCurrentPoint)
        Mainpic.Refresh()
        MyOldPoint = MyCurrentPoint
    End Sub

    Private Sub Mainpic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        DrawFlag = False
    End Sub

    Private Sub GetNewCursor()
        Dim MyCursor As New MyCursors
        CtlAgent.speakAgent("Let me get you cursors")
        Threading.Thread.Sleep(2000)
        If MyCursor.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = MyCursor.NewCursor
            ' VB string comparison treats Nothing as an empty string, so both a null and an empty
            ' name leave the cursor unchanged.
            If TempCursor <> Nothing Then
                Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub CursorsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem1.Click
        GetNewCursor()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        GetNewCursor()
    End Sub
    Private Sub GetNewAgent()
        Dim MyMSAgent As New MSagents
        CtlAgent.speakAgent("Let me get you animation characters")
        Threading.Thread.Sleep(2000)
        If MyMSAgent.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            ' As with cursors, a null or empty name keeps the current character loaded.
            If MyMSAgent.MSagent <> Nothing Then
                ' The old character is unloaded before TempMSagent changes, so the name always
                ' matches the loaded character that FormClosed will unload.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = MyMSAgent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Have a fun with colors")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub
    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        GetNewAgent()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        GetNewAgent()
    End Sub
    ''' <summary>
    ''' Reads the last character and cursor names from two cookie files. OpenOrCreate makes an empty
    ''' file when one is missing, and ReadLine on an empty file returns Nothing, which falls back to
    ''' Merlin. A blank first line gives an empty string, not Nothing, and so is kept.
    ''' </summary>
    Private Sub Init()
        'To Display Last Msagent used and Cursor set for the user
        Dim fs As New IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        Dim fr As New IO.StreamReader(fs)
        Dim fs1 As New IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate)
        Dim fr1 As New IO.StreamReader(fs1)
        Try
            fr.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            Dim AgentName As String = fr.ReadLine
            fs.Close()
            fr.Close()
            TempMSagent = AgentName
            If TempMSagent Is Nothing Then TempMSagent = "Merlin"
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            fr1.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            ' This local hides the TempCursor field. If the file is empty, the path names only the
            ' folder, the Cursor constructor throws, and the Catch restores the default cursor.
            Dim TempCursor As String = fr1.ReadLine
            Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
            fs1.Close()
            fr1.Close()
        Catch ex As Exception
            fs1.Close()
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Each colour button sets the pen colour, has the agent say the colour's name as shown in its
    ''' tooltip, and then blocks the UI for one second.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'To choose Color and display in the agent
        MyForeColor = Color.Black
        CtlAgent.speakAgent("Black")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'To Choose Color and display in the agent
        MyForeColor = Color.White
        CtlAgent.speakAgent("White")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'To choose Color and display in the agent
        MyForeColor = Color.Brown
        CtlAgent.speakAgent("Brown")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'To choose Color and display in the agent
        MyForeColor = Color.Red
        CtlAgent.speakAgent("Red")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'To Choose Color and display in the agent.
        MyForeColor = Color.DarkOrange
        CtlAgent.speakAgent("Orange")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'To Choose Color and display in the agent.
        MyForeColor = Color.Yellow
        CtlAgent.speakAgent("Yellow")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'To choose Color and display in the agnet.
        MyForeColor = Color.Green
        CtlAgent.speakAgent("Green")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'To choose Color and display in the agent
        MyForeColor = Color.Cyan
        CtlAgent.speakAgent("Cyan")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'To choose Color and display in the agent
        MyForeColor = Color.Blue
        CtlAgent.speakAgent("Blue")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        'To Choose Color and display in the agent
        MyForeColor = Color.Violet
        CtlAgent.speakAgent("Violet")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        'To choose Color and display in the agent
        MyForeColor = Color.Purple
        CtlAgent.speakAgent("Purple")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        'To choose a COlor and display in the agent
        MyForeColor = Color.Magenta
        CtlAgent.speakAgent("Magenta")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        'To choose a COlor and display in the agent
        MyForeColor = Color.Pink
        CtlAgent.speakAgent("Pink")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        'To choose a COlor and display in the agent
        MyForeColor = Color.Crimson
        CtlAgent.speakAgent("Crimson")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        'To choose a COlor and display in the agent
        MyForeColor = Color.Orchid
        CtlAgent.speakAgent("Orchid")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        'To choose Color and display in the agent
        MyForeColor = Color.Indigo
        CtlAgent.speakAgent("Indigo")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        'To choose Color and display in the agent
        MyForeColor = Color.SkyBlue
        CtlAgent.speakAgent("Sky Blue")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        'To choose a Color and display in the agent
        MyForeColor = Color.Lime
        CtlAgent.speakAgent("Lime")
        Threading.Thread.Sleep(1000)
    End Sub


    ''' <summary>
    ''' Clears both surfaces and puts mode, colour and width back to the values set in Load.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        'To clear the diagram and start once again
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        SelectDrawing = DrawShapes.Freehand
        MyForeColor = System.Drawing.Color.Black
        MyDrawingWidth = 3
    End Sub


    ''' <summary>
    ''' The items run from 3 to 15. TextChanged also fires while typing, and the typed text is
    ''' parsed as the width.
    ''' </summary>
    Private Sub ToolStripComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.TextChanged
        'To change pen width 
        Dim typedWidth As Integer
        If Integer.TryParse(ToolStripComboBox1.Text, typedWidth) Then
            MyDrawingWidth = typedWidth
        End If
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        'To indicate when a sound has stopped playing
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub
    ''' <summary>
    ''' The menu text doubles as the play state. On means nothing is playing and a click asks for a
    ''' file. Off means a click stops and closes the device. ToolStripButton1_Click repeats this
    ''' logic and must stay in step with it.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        'To play music from the list of mp3 file on Music folder
        Dim MyMusicList As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            If MyMusicList.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                Dim MyMusic As String
                MyMusic = MyMusicList.NewFileName
                If MyMusic <> Nothing Then
                    AxMMControl1.FileName = MyMusic
                    ' The file must be opened before Play. When stopping, Stop comes before Close.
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

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        'To play music from the list of sound files on music folder
        Dim MyMusicList As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            If MyMusicList.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                Dim MyMusic As String
                MyMusic = MyMusicList.NewFileName
                If MyMusic <> Nothing Then
                    AxMMControl1.FileName = MyMusic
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

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        'To display help file
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        'To display help file
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class

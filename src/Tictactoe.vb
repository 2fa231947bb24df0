Imports System.Random
Imports System.IO
Imports AxWMPLib
Public Class tictactoe
    ''' <summary>
    ''' Whose turn it is: 1 means X places next and 2 means O places next. It is 0 only until Load
    ''' sets it, and pic_Click ignores any other value.
    ''' </summary>
    Dim p As Integer = 0
    Dim pic As New PictureBox 'used to animate images
    Dim myarray As Label
    ''' <summary>
    ''' Set only by win2 and cleared on each new game. While it is True the tie check is skipped.
    ''' </summary>
    Dim WinFlag As Boolean  'Variable to check win
    Dim rand As New Random   'Random object is created so at the end of every game a random no. can be generated
    Dim CtlAgent As New MyAgentFunctions ' set an instance of the AgentFunctions class
    Dim TempMSagent As String
    Dim TempCursor As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#Region "On load form"
    Private Sub tictactoe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' to change icon at run time
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")

        ' Must run before loadAgent, because it fills TempMSagent from AgentCookie.dat and falls
        ' back to "Merlin".
        Init() ' To load data
        'This statement is used to load and statements are used for preparing the user to play game
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Play game with your friend")
        CtlAgent.speakAgent("Click on white boxes")
        ' Blocks the UI thread for five seconds after the greeting calls, so the board does not
        ' respond during that time.
        System.Threading.Thread.Sleep(5000)
        ' Random.Next excludes its upper bound, so this gives 1 or 2 with equal chance.
        p = rand.Next(1, 3)         'This statement is used to generate random no. to choose one the player
        ' which player start
        If p = 1 Then
            Wplayer.Text = "Player X"
        Else
            Wplayer.Text = "Player O"
        End If
        WinFlag = False
    End Sub
#End Region
#Region "clicking in pictures for playing"

    Private Sub pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic3.Click, pic2.Click, pic1.Click, pic5.Click, pic4.Click, pic9.Click, pic8.Click, pic7.Click, pic6.Click
        ' One handler serves all nine cells, and sender is the box that was clicked.
        pic = sender 'Recognizing picture box where clicks occur
        Select Case p
            Case 1 'When p=1say X should come if O came it means clicked is already covered
                ' Cells only ever get blank.Image, x.Image or o.Image assigned, so Is compares by
                ' reference to tell their state. A click on an occupied cell changes nothing and
                ' keeps the turn.
                If pic.Image Is blank.Image Then
                    ' p is handed to the other player before the win check, so after X moves p is
                    ' already 2. win2 relies on this.
                    p = 2
                    Wplayer.Text = "Player O"
                    pic.Image = x.Image
                End If
            Case 2 'When p=2 say o if X came it means clicked is already covered
                If pic.Image Is blank.Image Then
                    p = 1
                    Wplayer.Text = "Player X"
                    pic.Image = o.Image
                End If
        End Select
        ' Both checks run after every click, because p no longer tells who just moved.
        win() 'Checking win for x


        win3() ' Checking win for o
        ' This keeps a full board that ends in a winning line from showing "TIE!".
        If WinFlag = False Then
            tie() 'Checking win for tie
        End If
    End Sub

#End Region

#Region "Start game function"
    ''' <summary>
    ''' Resets the board for a new game. ToolStripButton1_Click repeats the same steps, so change
    ''' both together.
    ''' </summary>
    Private Sub Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start.Click
        ' Without clearing WinFlag, the tie check would stay off for the whole next game.
        WinFlag = False
        pic1.Image = blank.Image
        pic2.Image = blank.Image
        pic3.Image = blank.Image
        pic4.Image = blank.Image
        pic5.Image = blank.Image
        pic6.Image = blank.Image
        pic7.Image = blank.Image
        pic8.Image = blank.Image
        pic9.Image = blank.Image
        pic1.Enabled = True
        pic2.Enabled = True
        pic3.Enabled = True
        pic4.Enabled = True
        pic5.Enabled = True
        pic6.Enabled = True
        pic7.Enabled = True
        pic8.Enabled = True
        pic9.Enabled = True
        p = rand.Next(1, 3)
        If p = 1 Then
            Wplayer.Text = "Player X"
        Else
            Wplayer.Text = "Player O"
        End If

    End Sub
#End Region
#Region "Functions to check win"
    ''' <summary>
    ''' Cells are numbered row by row (pic1 to pic3 on top, pic7 to pic9 at the bottom). The checks
    ''' cover three rows, three columns and the diagonals 3-5-7 and 1-5-9. Comparing the last cell
    ''' with x.Image rules out three matching blanks.
    ''' </summary>
    Function win()
        ' These functions check whether wining combination is achieved are not times calling
        ' when ever user clicks and then when O plyer clicks
        If pic1.Image Is pic2.Image And pic2.Image Is pic3.Image And pic3.Image Is x.Image Then
            win2()
        End If

        If pic4.Image Is pic5.Image And pic5.Image Is pic6.Image And pic6.Image Is x.Image Then
            win2()
        End If
        If pic7.Image Is pic8.Image And pic8.Image Is pic9.Image And pic9.Image Is x.Image Then
            win2()
        End If
        If pic1.Image Is pic4.Image And pic4.Image Is pic7.Image And pic7.Image Is x.Image Then
            win2()
        End If
        If pic2.Image Is pic5.Image And pic5.Image Is pic8.Image And pic8.Image Is x.Image Then
            win2()
        End If
        If pic3.Image Is pic6.Image And pic6.Image Is pic9.Image And pic9.Image Is x.Image Then
            win2()
        End If
        If pic3.Image Is pic5.Image And pic5.Image Is pic7.Image And pic7.Image Is x.Image Then
            win2()
        End If
        If pic1.Image Is pic5.Image And pic5.Image Is pic9.Image And pic9.Image Is x.Image Then
            win2()
        End If
    End Function
    ''' <summary>
    ''' Can run more than once for one move, for example when a row and a column are completed
    ''' together. It only sets state, so repeats give the same result.
    ''' </summary>
    Function win2()
        WinFlag = True
        ' This functioon disables all the pictureboxes after win comdition achieved.
        pic1.Enabled = False
        pic2.Enabled = False
        pic3.Enabled = False
        pic4.Enabled = False
        pic5.Enabled = False
        pic6.Enabled = False
        pic7.Enabled = False
        pic8.Enabled = False
        pic9.Enabled = False
        'p=1 which means next is x player and if p=2 next is O player
        If p = 1 Then
            ' p has already passed to the other player, so p = 1 means O made the winning move.
            Wplayer.Text = "Player O WINS!"
        Else
            Wplayer.Text = "Player X WINS!"
        End If
    End Function
    ''' <summary>
    ''' The empty branches stop at the first blank cell, so only a board with no blank cell is
    ''' declared a tie.
    ''' </summary>
    Function tie()
        'Cheks whether any box is available or not according to that it takes desicion for draw
        If pic1.Image Is blank.Image Then
        ElseIf pic2.Image Is blank.Image Then
        ElseIf pic3.Image Is blank.Image Then
        ElseIf pic4.Image Is blank.Image Then
        ElseIf pic5.Image Is blank.Image Then
        ElseIf pic6.Image Is blank.Image Then
        ElseIf pic7.Image Is blank.Image Then
        ElseIf pic8.Image Is blank.Image Then
        ElseIf pic9.Image Is blank.Image Then
        Else
            pic1.Enabled = False
            pic2.Enabled = False
            pic3.Enabled = False
            pic4.Enabled = False
            pic5.Enabled = False
            pic6.Enabled = False
            pic7.Enabled = False
            pic8.Enabled = False
            pic9.Enabled = False
            Wplayer.Text = "TIE!"
        End If
    End Function
    ''' <summary>
    ''' Checks the same eight lines as win, for O.
    ''' </summary>
    Function win3()
        If pic1.Image Is pic2.Image And pic2.Image Is pic3.Image And pic3.Image Is o.Image Then
            win2()
        End If

        If pic4.Image Is pic5.Image And pic5.Image Is pic6.Image And pic6.Image Is o.Image Then
            win2()
        End If
        If pic7.Image Is pic8.Image And pic8.Image Is pic9.Image And pic9.Image Is o.Image Then
            win2()
        End If
        If pic1.Image Is pic4.Image And pic4.Image Is pic7.Image And pic7.Image Is o.Image Then
            win2()
        End If
        If pic2.Image Is pic5.Image And pic5.Image Is pic8.Image And pic8.Image Is o.Image Then
            win2()
        End If
        If pic3.Image Is pic6.Image And pic6.Image Is pic9.Image And pic9.Image Is o.Image Then
            win2()
        End If
        If pic3.Image Is pic5.Image And pic5.Image Is pic7.Image And pic7.Image Is o.Image Then
            win2()
        End If
        If pic1.Image Is pic5.Image And pic5.Image Is pic9.Image And pic9.Image Is o.Image Then
            win2()
        End If
    End Function
#End Region
#Region "Settings"
#Region "Select Speech Characters Menu Item"
    Private Sub mSpeechChars_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChars.Click
        Dim rtn As Integer
        Dim obj As New MSagents
        rtn = obj.ShowDialog() 'Showing MScontrol agents window

        ' ShowDialog returns a DialogResult, and vbCancel and DialogResult.Cancel both equal 2.
        If rtn = vbCancel Then
            'If user selects cancel then nothing changes
        Else


            ' In Visual Basic, comparing a String to Nothing with = is also true for an empty
            ' string. An empty choice therefore keeps the current character.
            If obj.MSagent = Nothing Then 'Checking mscontrol agent is not nothing
            Else
                ' The old character is unloaded by its name before TempMSagent is replaced.
                ' Swapping these two lines would unload the new name instead.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = obj.MSagent
                'This statement is used to unload previous control agent and to load current control agent
                'This statement is used to select control agent and statements are used for preparing the user to play game
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will play with you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub
#End Region
#Region "Closing window"
    Private Sub tictactoe_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' The farewell runs before UnloadAgent because the character must still be loaded to
        ' speak.
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)

        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub
#End Region
#Region "Moving Agents Menu Item"
    Private Sub mMoveAgent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim rtn As Integer
        Dim obj As New MoveAgent
        rtn = obj.ShowDialog() 'showing dialog box for changing place of agent
        If rtn = vbCancel Then
            'If user selects cancel then terminate
            Exit Sub
        Else
            Dim TempLocX As Integer = obj.TempLocX
            Dim TempLocY As Integer = obj.TempLocY
            CtlAgent.MoveAgent(TempLocX, TempLocY)
        End If
    End Sub
#End Region
#Region "Cursors Menu Item"
    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursors.Click

        Dim rtn As Integer
        Dim obj As New MyCursors
        rtn = obj.ShowDialog()  'showing dialog box 
        If rtn = vbCancel Then 'if user clicks cancel
        Else
            TempCursor = obj.NewCursor
            If TempCursor = Nothing Then
            Else
                ' Cursor files are looked up by name in the MyCursors folder beside the program.
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

#End Region
#Region "Play music code"
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim obj As New GetSoundFiles
        ' The menu text doubles as the playback state. ToolStripButton3_Click tests and sets the
        ' same text, so both controls toggle one state and the strings must match exactly.
        If mPlay.Text = "Play Music - On" Then
            Dim rtn As Integer
            rtn = obj.ShowDialog
            If rtn = vbCancel Then
                'User clicks cancel then
                Exit Sub
            Else

                Dim TempFileName As String = obj.NewFileName
                If TempFileName = Nothing Then
                    Exit Sub
                Else
                    'Open the mediafile. so that user actions can be controlled.
                    AxMMControl1.FileName = TempFileName
                    'MediaOpen and play
                    AxMMControl1.Command = "Open"
                    ' FileName must be set and the file opened before Play is sent.
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            'Close mediafile
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub
    ''' <summary>
    ''' Notify code 1 reports that a command completed successfully, as when playback reaches the
    ''' end. Resetting the text sends the next click through the open-and-play path.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        'check if player click close then close player
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If

    End Sub
#End Region
#End Region
#Region "Loading the settings"
    Private Sub Init()
        Dim MyStream As FileStream 'creates a file class
        Dim MyStreamreader As StreamReader 'reading stream
        ' OpenOrCreate makes an empty file if none exists. ReadLine then returns Nothing and the
        ' "Merlin" default below applies.
        MyStream = New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        MyStreamreader = New StreamReader(MyStream)
        Dim MyStream1 As FileStream 'Creates file class
        Dim MyStreamReader1 As StreamReader 'reading stream
        MyStream1 = New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        MyStreamReader1 = New StreamReader(MyStream1)
        Dim Data As String
        Dim Data1 As String
        Try
            MyStreamreader.BaseStream.Seek(0, SeekOrigin.Begin) 'positioning
            Data = MyStreamreader.ReadLine() 'reading 1 line entire
            MyStream.Close() 'close file
            MyStreamreader.Close() 'close reader
            TempMSagent = Data
            ' Covers both a missing and an empty settings file.
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin" 'bydefault
            End If

        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk") 'We cant find the object then shows error of not found
            Me.Close()

        End Try
        Try
            MyStreamReader1.BaseStream.Seek(0, SeekOrigin.Begin)
            Data1 = MyStreamReader1.ReadLine()
            ' If the line is missing or the file cannot be loaded as a cursor, the exception lands
            ' in the Catch, which keeps the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & Data1) 'changing cursor to the current mouse

            MyStream1.Close() 'closing fileclass
            MyStreamReader1.Close() 'closing  read in   stream
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MyStream1.Close()
        End Try
    End Sub
#End Region
#Region "Help Menu Item"
    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
#End Region
#Region "Toolstrip buttons"
    ''' <summary>
    ''' Same steps as mPlay_Click. It reads and writes mPlay.Text, so the menu and this button share
    ''' one play state.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim obj As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            Dim rtn As Integer
            rtn = obj.ShowDialog
            If rtn = vbCancel Then
                'User clicks cancel then
                Exit Sub
            Else

                Dim TempFileName As String = obj.NewFileName
                If TempFileName = Nothing Then
                    Exit Sub
                Else
                    'Open the mediafile. so that user actions can be controlled.
                    AxMMControl1.FileName = TempFileName
                    'MediaOpen and play
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            'Close mediafile
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    ''' <summary>
    ''' Same steps as mCursor_Click.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim rtn As Integer
        Dim obj As New MyCursors
        rtn = obj.ShowDialog()  'showing dialog box 
        If rtn = vbCancel Then 'if user clicks cancel
        Else
            TempCursor = obj.NewCursor
            If TempCursor = Nothing Then
            Else
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Same steps as mSpeechChars_Click, without the last spoken line.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim rtn As Integer
        Dim obj As New MSagents
        rtn = obj.ShowDialog() 'Showing MScontrol agents window

        If rtn = vbCancel Then
            'If user selects cancel then nothing changes
        Else


            If obj.MSagent = Nothing Then 'Checking mscontrol agent is not nothing
            Else
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = obj.MSagent
                'This statement is used to unload previous control agent and to load current control agent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")

                'This statement is used to select control agent and statements are used for preparing the user to play game
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        WinFlag = False
        pic1.Image = blank.Image
        pic2.Image = blank.Image
        pic3.Image = blank.Image
        pic4.Image = blank.Image
        pic5.Image = blank.Image
        pic6.Image = blank.Image
        pic7.Image = blank.Image
        pic8.Image = blank.Image
        pic9.Image = blank.Image
        pic1.Enabled = True
        pic2.Enabled = True
        pic3.Enabled = True
        pic4.Enabled = True
        pic5.Enabled = True
        pic6.Enabled = True
        pic7.Enabled = True
        pic8.Enabled = True
        pic9.Enabled = True
        p = rand.Next(1, 3)
        If p = 1 Then
            Wplayer.Text = "Player X"
        Else
            Wplayer.Text = "Player O"
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")

    End Sub
#End Region
End Class

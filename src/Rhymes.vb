''' <summary>
''' Plays nursery rhymes in a window: each rhyme shows a GIF picture while a multimedia control
''' plays its MP3 song, and CtlAgent is called to load an agent character, animate it and speak
''' greetings and farewells. RhymeNo is the shared state: Next and Previous wrap it through 1 to 13,
''' the combo box sets it from its selection, and MusiControl turns it into a picture and song file.
''' On load, Init must run before loadAgent, because Init reads the saved agent name and cursor file
''' from two one-line files in "System Files". Menu handlers let the user choose another agent, move
''' it, or pick a cursor.
''' </summary>
Public Class Rhymes
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 1-based number of the current rhyme; Next and Previous keep it between 1 and NumberofRhymes,
    ''' and it tracks ComboBox1.SelectedIndex + 1.
    ''' </summary>
    Dim RhymeNo As Integer
    ''' <summary>
    ''' Set to 13 in Load, which matches the thirteen cases in MusiControl; the wrap-around in Next
    ''' and Previous uses it.
    ''' </summary>
    Dim NumberofRhymes As Integer
    Private Sub Rhymes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RhymeNo = 1
        NumberofRhymes = 13
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init has to come first because it fills TempMSagent, which loadAgent receives on the
        ' next line.
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn rhymes together")
        ' Blocks the UI thread for 2 seconds after the greeting is queued.
        System.Threading.Thread.Sleep(2000)
    End Sub
    ''' <summary>
    ''' Stops the current song, shows rhyme RhymeNo, and starts its song. Case numbers follow the
    ''' ComboBox1 item order.
    ''' Picture paths use "/": Mono's GDI+ opens the file itself, where "\" is no separator.
    ''' </summary>
    Private Sub MusiControl()
        ' The current song is stopped and closed so that the "open" at the end opens the newly
        ' assigned FileName.
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "Close"
        ' This raises ComboBox1.TextChanged, which sets RhymeNo back to the same value: RhymeNo 5
        ' gives index 4, and the handler sets 4 + 1 = 5.
        ComboBox1.SelectedIndex = RhymeNo - 1
        ' The previous picture is kept so that it can be disposed once the new one is in place.
        Dim OldImage As System.Drawing.Image = MainPic.Image
        Try
            ' A RhymeNo outside 1 to 13 matches no case, so the picture and FileName stay as they
            ' are and the previous song is opened and played again.
            Select Case RhymeNo
                Case 1
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/Jack and Jill.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\Jack and Jill.mp3"
                Case 2
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/The Alphabet Song.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\Alphabet Song.mp3"
                Case 3
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/ABCD.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\A B C D.mp3"
                Case 4
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/Baa, Baa, Black Sheep.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\Baa, Baa, Black Sheep.mp3"
                Case 5
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/The wheels on the bus.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\The Wheels On The Bus.mp3"
                Case 6
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/Grorgie Poraie.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\Georgie Porgie.mp3"
                Case 7
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/Lazy Marie.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\Lazy Mary.mp3"
                Case 8
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/Old MacDonald.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\Old MacDonald.mp3"
                Case 9
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/pop goes the weasel.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\Pop! Goes The Weasel!.mp3"
                Case 10
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/row row row your boat.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\Row, Row, Row Your Boat.mp3"
                Case 11
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/Rub a dub dub.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\Rub-A-Dub-Dub.mp3"
                Case 12
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/The more we do together.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\The More We Get Together.mp3"
                Case 13
                    MainPic.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath & "/Rhymes/This Old Man.GIF")
                    AxMMControl1.FileName = Application.StartupPath & "\Rhymes\This Old Man.mp3"
            End Select
            ' Only a picture that has been replaced is disposed; the identity check keeps the
            ' picture still on screen from being disposed when no case matched.
            If OldImage IsNot Nothing AndAlso OldImage IsNot MainPic.Image Then
                OldImage.Dispose()
            End If
        Catch excp As Exception
            ' After a failure, "open" and "play" are skipped.
            MessageBox.Show(excp.Message)
            ' When FromFile throws, the old picture stays visible and is not disposed.
            Exit Sub
        End Try
        AxMMControl1.Command = "open"
        AxMMControl1.Command = "play"
    End Sub
    Private Sub ButtonPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay.Click
        MusiControl()
    End Sub

    Private Sub ButtonStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop.Click
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "Close"
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        RhymeNo = RhymeNo + 1
        ' Wraps from the last rhyme to the first: 13 + 1 = 14, which becomes 1.
        If RhymeNo > NumberofRhymes Then
            RhymeNo = 1
        End If
        MusiControl()
    End Sub

    Private Sub ButtonPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrv.Click
        RhymeNo = RhymeNo - 1
        ' Wraps from the first rhyme to the last: 1 - 1 = 0, which becomes 13. A RhymeNo of 0 left
        ' by the combo box also wraps, since 0 - 1 = -1.
        If RhymeNo <= 0 Then
            RhymeNo = NumberofRhymes
        End If
        MusiControl()
    End Sub
    '**************************** Closing Events
    Private Sub Rhymes_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "Close"
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        ' Blocks for 5 seconds between the goodbye speech and UnloadAgent.
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Disposes a custom cursor that Init or mcursors loaded from file; the shared default
        ' cursor is left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub
    '*********************************     Agent code to modify agent just copy
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Agent name read from AgentCookie.dat, or "Merlin" when that file is empty; mSpeechChars
    ''' replaces it.
    ''' </summary>
    Dim TempMSagent As String
    Private Sub mSpeechChars_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChars.Click
        Dim ChooseNewMSAgent As New MSagents
        ' In VB, a string compared with Nothing also equals "", so an empty agent name is rejected
        ' just like a missing one.
        If ChooseNewMSAgent.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel AndAlso ChooseNewMSAgent.MSagent <> Nothing Then
            ' The current agent is unloaded before the new name is stored and loaded.
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = ChooseNewMSAgent.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim MoveCharacter As New MoveAgent
        Dim TempLocX As Integer
        Dim TempLocY As Integer
        ' On cancel the agent stays where it is.
        If MoveCharacter.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
        TempLocX = MoveCharacter.TempLocX
        TempLocY = MoveCharacter.TempLocY
        CtlAgent.MoveAgent(TempLocX, TempLocY)
    End Sub

    ''' <summary>
    ''' Last cursor file name picked from the menu; Init declares a local with the same name that
    ''' hides this field.
    ''' </summary>
    Dim TempCursor As String
    Private Sub mcursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mcursors.Click
        Dim ChooseNewCursor As New MyCursors
        If ChooseNewCursor.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel Then
            TempCursor = ChooseNewCursor.NewCursor
            ' Because Nothing also equals "" here, an empty choice leaves the cursor unchanged.
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub
    Private Sub Init()

        ' Get The MS agent
        Dim fs As New System.IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", System.IO.FileMode.OpenOrCreate)
        Dim sr As IO.StreamReader = New System.IO.StreamReader(fs)
        Dim fscursors As New System.IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", System.IO.FileMode.OpenOrCreate)
        Dim srcursors As IO.StreamReader = New System.IO.StreamReader(fscursors)
        Dim TempDir As String
        Dim TempCursor As String
        '******************************* MS Agent initialization
        Try
            sr.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            ' Only the first line is used, as the agent name.
            TempDir = sr.ReadLine()
            fs.Close()
            sr.Close()
            TempMSagent = TempDir
            ' Only an empty file gives Nothing here; an empty first line gives "", which is passed
            ' on as the agent name.
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch excp As Exception
            ' When reading fails, the message is shown and the form is closed from inside its own
            ' Load.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        '******************************* Default Cursor initialization
        Try
            srcursors.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            TempCursor = srcursors.ReadLine()
            ' The first line of CursorCookie.dat names a file in MyCursors; if the line is missing
            ' or the cursor can't be built, the Catch falls back to the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
            fscursors.Close()
            srcursors.Close()
        Catch excp As Exception
            fscursors.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub mHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mHelp.Click
        ' Opens the compiled help file from the startup folder, with this form as its parent.
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")

    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        ' With no selection, SelectedIndex is -1, so RhymeNo becomes 0, which Play ignores and
        ' Next or Previous wrap to 1 or 13.
        RhymeNo = ComboBox1.SelectedIndex + 1

    End Sub
End Class

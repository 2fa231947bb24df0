' Runs a letter-catching game on a form: twenty-six buttons labelled A to Z drift and bounce
' inside GroupBox1, one is highlighted as the target, and each click is checked against it. Load
' first calls Init to read the agent name and cursor from files, then builds the buttons and their
' step vectors, and only then starts Timer1 for motion and Timer2 for choosing targets. Timer2 and
' Button_Click share MissingLetter and RndNumber. TempMSagent holds the current agent name, used
' when loading, swapping and unloading the agent. Many handlers pause the UI thread with
' Thread.Sleep so the agent can finish an animation or a sentence.
Imports System.IO

Public Class CatchAlphabets
    Inherits System.Windows.Forms.Form
#Region "MS Agents"
    Private CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the loaded agent; it must still hold the old name when UnloadAgent runs, so every
    ''' swap unloads before overwriting it.
    ''' </summary>
    Private TempMSagent As String
#End Region
    Private TempCursor As String

    ''' <summary>
    ''' Only indexes 0 to 25 are filled and walked by the loops below, one button per letter.
    ''' </summary>
    Private Letter(26) As System.Windows.Forms.Button
    Private SelectedLetter, MissingLetter As Char

    ''' <summary>
    ''' Per-button step in pixels per Timer1 tick, always plus or minus 5, with the sign giving
    ''' direction on each axis.
    ''' </summary>
    Private c_left(25), c_top(25) As Integer
    ''' <summary>
    ''' Reference edges for the bounce test in Timer1_Tick, taken once at load, so a later move of
    ''' GroupBox1 does not update them.
    ''' </summary>
    Private BoxLeft, BoxTop As Integer

    Dim rand As New Random
    ''' <summary>
    ''' Index of the highlighted target button; it starts at 0, so the first Timer2 tick repaints
    ''' button A green even though nothing was highlighted yet.
    ''' </summary>
    Dim RndNumber As Integer

    Public Enum CaseChange
        Upper
        Lower
    End Enum

    Dim LetterCase As CaseChange

    Private Sub CatchAlphabets_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The five-second sleep lets the goodbye play out before the agent is unloaded.
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)

        Timer1.Enabled = False
        Timer2.Enabled = False
        ' Only a cursor built from a file is disposed; the shared Cursors.Default instance is left
        ' alone.
        If Cursor IsNot Cursors.Default Then Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub CatchAlphabets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")

        ' Init must run before loadAgent because it supplies TempMSagent.
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets have fun with catching alphabets")
        System.Threading.Thread.Sleep(5000)

        Dim TempY As Integer = 0
        Dim TempX As Integer = 30

        Dim I, J As Integer
        I = 0
        J = 0

        Do
            TempY = TempY + 60
            I = I + 1
            If I > 5 Then
                I = 1 : TempY = 60 : TempX = TempX + 60
            End If

            Letter(J) = New System.Windows.Forms.Button
            Letter(J).Size() = New System.Drawing.Size(48, 48)

            ' Random.Next excludes the upper bound, so X falls in 50 to 749 and Y in 75 to 499, in
            ' GroupBox1's coordinates since the buttons are added to it.
            Dim RndX As Integer = Rand.Next(50, 750)
            Dim RndY As Integer = Rand.Next(75, 500)

            Letter(J).Location() = New Point(RndX, RndY)
            Letter(J).BackColor() = Color.PaleGreen
            GroupBox1.Controls.Add(Letter(J))
            ' J runs 0 to 25, so Chr(65 + J) gives A for 0 through Z for 25, in upper case.
            Letter(J).Text() = Chr(65 + J)

            AddHandler Letter(J).Click, AddressOf Button_Click
            J = J + 1

        Loop While J <= 25

        BoxLeft = GroupBox1.Location.X
        BoxTop = GroupBox1.Location.Y - 50
        Dim K As Integer
        ' Starting directions fall into groups of five: 0 to 4 move down-right, 5 to 9 up-left, 10
        ' to 14 down-left, 15 to 19 up-right, and 20 to 25 up-left.
        For K = 0 To 4
            c_left(K) = 5
            c_top(K) = 5
        Next
        For K = 5 To 9
            c_left(K) = -5
            c_top(K) = -5
        Next
        For K = 10 To 14
            c_left(K) = -5
            c_top(K) = 5
        Next
        For K = 15 To 19
            c_left(K) = 5
            c_top(K) = -5
        Next
        For K = 20 To 25
            c_left(K) = -5
            c_top(K) = -5
        Next

        ' The timers start only after all 26 buttons exist, because both tick handlers index
        ' Letter directly.
        Timer1.Enabled = True
        Timer2.Enabled = True

    End Sub

    Private Sub Button_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Every button is compared with sender; if none matches, SelectedLetter keeps its value
        ' from the previous click.
        Dim K As Integer = 0
        Do
            If sender Is Letter(K) Then
                SelectedLetter = Letter(K).Text
            End If
            K = K + 1
        Loop While K <= 25

        ' Both sides are upper-cased, so the upper and lower case modes still match a target
        ' captured before the case changed.
        If UCase(SelectedLetter) = UCase(MissingLetter) Then
            CtlAgent.playAgent("Congratulate_2")
            CtlAgent.speakAgent("Bravo")
            CtlAgent.speakAgent("You got it")
            System.Threading.Thread.Sleep(3000)
        Else
            CtlAgent.playAgent("sad")
            CtlAgent.speakAgent("Try again")
            System.Threading.Thread.Sleep(2000)
        End If
    End Sub

    Private Sub Init()
        ' OpenOrCreate makes an empty file if it is missing, so ReadLine returns Nothing and the
        ' agent falls back to Merlin.
        Dim FS As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim SR As New StreamReader(FS)
        Dim FSForCursor As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim SRForCursor As New StreamReader(FSForCursor)

        Try
            SR.BaseStream.Seek(0, SeekOrigin.Begin)
            Dim FinAgent As String = SR.ReadLine
            FS.Close() : SR.Close()
            TempMSagent = FinAgent
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch Ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            SRForCursor.BaseStream.Seek(0, SeekOrigin.Begin)
            Dim FinCursor As String = SRForCursor.ReadLine
            ' The first line names a file under MyCursors; an empty file leaves FinCursor as
            ' Nothing, the path points at the folder, and the constructor throws into the fallback
            ' below.
            Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & FinCursor)
            FSForCursor.Close() : SRForCursor.Close()
        Catch ex As Exception
            'If can't load good cursor for reason such as file doesn't exit (user delete accidentally) then load default cursor
            Me.Cursor = Cursors.Default
            FSForCursor.Close()
        End Try
    End Sub

    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        GetNewAgent()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        GetNewAgent()
    End Sub

    Private Sub GetNewAgent()
        Dim tmpMSAgent As New MSagents
        CtlAgent.speakAgent("Let me get you animation characters")
        System.Threading.Thread.Sleep(2000)
        Dim chooseAgent As DialogResult = tmpMSAgent.ShowDialog()
        ' In VB, comparing a string to Nothing with = is true for both Nothing and an empty
        ' string, so a blank choice keeps the current agent.
        If chooseAgent <> Windows.Forms.DialogResult.Cancel Then
            If tmpMSAgent.MSagent = Nothing Then

            Else
                ' The old agent is unloaded under its stored name before TempMSagent is replaced
                ' and the new one loaded.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = tmpMSAgent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        GetNewCursor()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        GetNewCursor()
    End Sub

    Private Sub GetNewCursor()
        Dim MyNewMSCursor As New MyCursors
        CtlAgent.speakAgent("Let me get you cursors")
        System.Threading.Thread.Sleep(2000)
        Dim CanCursor As DialogResult = MyNewMSCursor.ShowDialog()
        If CanCursor <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = MyNewMSCursor.NewCursor
            If TempCursor = Nothing Then

            Else
                ' The chosen file name is joined to the MyCursors folder the same way Init builds
                ' its path.
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub UpperCaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpperCaseToolStripMenuItem.Click
        LetterCase = CaseChange.Upper
        ChangeUpper()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        LetterCase = CaseChange.Upper
        ChangeUpper()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        LetterCase = CaseChange.Lower
        ChangeLower()
    End Sub

    Private Sub LowerCaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerCaseToolStripMenuItem.Click
        LetterCase = CaseChange.Lower
        ChangeLower()
    End Sub

    ''' <summary>
    ''' Only the displayed text changes; positions, colours and steps are kept.
    ''' </summary>
    Private Sub ChangeUpper()
        Dim K As Integer = 0
        Do
            Letter(K).Text = UCase(Letter(K).Text)
            K = K + 1
        Loop While K <= 25
    End Sub

    Private Sub ChangeLower()
        Dim K As Integer = 0
        Do
            Letter(K).Text = LCase(Letter(K).Text)
            K = K + 1
        Loop While K <= 25
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim I As Integer = 0
        Do
            ' The button moves first and the bounds are checked afterwards, so it can pass a limit
            ' by up to 5 pixels before reversing. Example: if BoxLeft is 12, GroupBox1 is 800 wide
            ' and a button 48 wide, the right limit is 12 - 15 + 800 - 48 = 749; a button at 748
            ' steps to 753, c_left turns to -5, and the next tick brings it back to 748.
            Letter(I).Location() = New Point(Letter(I).Location.X + c_left(I), Letter(I).Location.Y + c_top(I))

            If Letter(I).Location.X >= BoxLeft - 15 + GroupBox1.Width - Letter(I).Width Then
                c_left(I) = -5
            End If
            If Letter(I).Location.Y >= BoxTop - 15 + GroupBox1.Height - Letter(I).Height Then
                c_top(I) = -5
            End If
            If Letter(I).Location.X < BoxLeft Then
                c_left(I) = 5
            End If
            If Letter(I).Location.Y < BoxTop Then
                c_top(I) = 5
            End If
            I = I + 1
        Loop While I <= 25
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LetterCase = CaseChange.Upper
        Dim K As Integer = 0
        Do
            ' Rewrites each button's text from its index, so A to Z return in upper case whatever
            ' case was shown before.
            Letter(K).Text = Chr(65 + K)
            K = K + 1
        Loop While K <= 25
        If LetterCase = CaseChange.Upper Then
            ChangeUpper()
        Else
            ChangeLower()
        End If
    End Sub



    Private Sub ButtonUpper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpper.Click
        LetterCase = CaseChange.Upper
        ChangeUpper()
    End Sub

    Private Sub ButtonLower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLower.Click
        LetterCase = CaseChange.Lower
        ChangeLower()
    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The previous target is repainted green before a new one is picked, so only one button is
        ' yellow at a time.
        Letter(RndNumber).BackColor() = Color.PaleGreen
        ' The upper bound 26 is exclusive, giving 0 to 25; the same index may be drawn on two
        ' ticks in a row.
        RndNumber = Rand.Next(0, 26)
        Letter(RndNumber).BackColor = Color.Yellow
        ' Assigning the button text to a Char keeps its first character, in whatever case is
        ' showing at that moment.
        MissingLetter = Letter(RndNumber).Text
        CtlAgent.speakAgent("Catch " & Letter(RndNumber).Text)
    End Sub

    Private Sub MusicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim ChangeBack As New GetSoundFiles
        ' The menu text doubles as the playback state: "Play Music - On" means nothing is playing
        ' and the next click asks for a file.
        If mPlay.Text = "Play Music - On" Then
            Dim ChooseFiles As DialogResult = ChangeBack.ShowDialog()
            If ChooseFiles <> Windows.Forms.DialogResult.Cancel Then
                Dim tmpFile As String = ChangeBack.NewFileName
                If tmpFile = Nothing Then

                Else
                    AxMMControl1.FileName = tmpFile
                    ' The device is opened with the chosen file before Play is sent.
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text() = "Play Music - Off"
                End If
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text() = "Play Music - On"
        End If
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' For notify code 1 the label and device are reset, so the next click asks for a file
        ' again instead of trying to stop.
        If e.notifyCode = 1 Then
            mPlay.Text() = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim ChangeBack As New GetSoundFiles
        ' Checks the same mPlay text as the menu handler, so the toolbar button and the menu item
        ' stay in step.
        If mPlay.Text = "Play Music - On" Then
            Dim ChooseFiles As DialogResult = ChangeBack.ShowDialog()
            If ChooseFiles <> Windows.Forms.DialogResult.Cancel Then
                Dim tmpFile As String = ChangeBack.NewFileName
                If tmpFile = Nothing Then

                Else
                    AxMMControl1.FileName = tmpFile
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text() = "Play Music - Off"
                End If
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text() = "Play Music - On"
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Opens the help file kept in the application's startup folder, the same file the Help
        ' menu item opens.
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

End Class

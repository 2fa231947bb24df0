' A Windows Forms quiz that lays out 26 letter buttons, shows four consecutive letters with one of
' them replaced by "?", and asks the user to click the letter that fills the gap. Load calls Init
' to restore the saved agent name and cursor, loads the agent, builds the buttons and then enables
' Timer1. Each tick sets up a new puzzle, stores the hidden letter in MissingLetter and turns the
' timer off, and only a correct click turns it back on. LetterCase is shared state that the tick,
' reset and case handlers read to keep upper or lower case consistent.
Imports System.IO

Public Class MissingLetters
    Dim CtlAgent As New MyAgentFunctions
    Dim TempMSagent As String
    Dim TempCursor As String
    ''' <summary>
    ''' Declared with upper bound 26, so it has 27 slots; Load fills indices 0 to 25 and every loop
    ''' here walks only those.
    ''' </summary>
    Dim Letter(26) As Button 'Button class from Controls
    ''' <summary>
    ''' Button text assigned to these Char fields keeps only its first character. MissingLetter is
    ''' set by Timer1_Tick and compared in Button_Click.
    ''' </summary>
    Dim SelectedLetter, MissingLetter As Char
    ''' <summary>
    ''' As a class field it starts at 0, which is CaseChange.Upper, so puzzles begin in uppercase.
    ''' </summary>
    Dim LetterCase As CaseChange
    Enum CaseChange As Integer
        Upper = 0
        Lower = 1
    End Enum 'Enumeration is for small constant values

    'This is form closing event to make extra safe exit
    Private Sub MissingLetters_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Only a cursor loaded from a file is disposed; the shared system default cursor is left
        ' alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub
    Private Sub MissingLetters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = New Icon(Application.StartupPath & "\System Files\logo.ico") ' fetch the logo icon 
        ' Init must run before loadAgent because it fills TempMSagent from the cookie file.
        Init() 'Application initialization to remember previous state
        CtlAgent.loadAgent(TempMSagent) 'Put Temp agent from last session
        CtlAgent.playAgent("Greet") 'let agent greet user character
        CtlAgent.speakAgent("Lets have fun with missing alphabets")
        Threading.Thread.Sleep(5000)

        Dim TopMargin, BtnPerCol, LeftMargin, LetterCount As Integer

        TopMargin = 30      'button margin from top
        BtnPerCol = 0       'buttons per column
        LeftMargin = 0      'buttom margin from left
        LetterCount = 0     'letter count index

        ' Create array of Letters control and initialize its property

        Dim X As Integer
        ' Trace of the layout: X=0 lands at (60,30) and X=4 at (300,30). At X=5 the count reaches
        ' 6, so it resets to column 1 at left 60 and moves down to top 90. Five buttons fit per
        ' row, so the six rows run from top 30 to top 330, and the last row holds only Z.
        For X = 0 To 25
            'Margin setup processing for the buttons
            LeftMargin = LeftMargin + 60   'shift right by 60px
            BtnPerCol = BtnPerCol + 1

            If BtnPerCol > 5 Then   'more than 5 buttons on a row? then take it to next line
                BtnPerCol = 1   'indicator
                LeftMargin = 60 'indicator
                TopMargin = TopMargin + 60
            End If

            Letter(X) = New Button()
            Letter(X).Size = New Size(48, 48)   'buttons size in pixels
            Letter(X).Location = New Point(LeftMargin, TopMargin)
            Letter(X).BackColor = Color.PaleGreen
            GroupBox1.Controls.Add(Letter(X))
            ' Chr(65 + X) yields A through Z in order.
            Letter(X).Text = Chr(65 + X) 'to set ASCII code of letters
            ' All 26 buttons share one handler, which works out from sender which button was
            ' clicked.
            AddHandler Letter(X).Click, AddressOf Button_Click

        Next

        ' The first tick builds the first puzzle.
        Timer1.Enabled = True 'It will give time for popping out the missing alphabets into option buttons.
    End Sub
    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) 'This click event is general click event of all the button

        Dim I As Integer

        ' The loop finds the clicked button among the letters and copies the first character of
        ' its text.
        For I = 0 To 25

            'When? you click the letter (button click) it takes that alphabet text to store in our SelectedLetter variable.
            If sender Is Letter(I) Then
                SelectedLetter = Letter(I).Text
            End If

        Next

        CtlAgent.speakAgent(SelectedLetter)

        'After that whether the answer is correct or wrong the agent gives the appropriate response

        '  The UCase function to convert to Uppercase   
        If UCase(SelectedLetter) = UCase(MissingLetter) Then
            CtlAgent.playAgent("Congratulate_2")
            CtlAgent.speakAgent("Bravo")
            CtlAgent.speakAgent("You got it")
            Threading.Thread.Sleep(2000)

            ' Only a correct answer restarts the timer for a new puzzle; a wrong answer leaves the
            ' same puzzle on screen.
            Timer1.Enabled = True

        Else
            CtlAgent.speakAgent("Wrong answer") 'calls speakagent sub procedure
            CtlAgent.speakAgent("Right answer is " & MissingLetter)
            CtlAgent.speakAgent("Try missing alphabet again")
            Threading.Thread.Sleep(2000) 'this will provide some time to your screen 

        End If

    End Sub
    ''' <summary>
    ''' Both cookie files are opened with OpenOrCreate, so a missing file is created empty instead
    ''' of throwing.
    ''' </summary>
    Private Sub Init()
        ' This sub is to restore user defined setting

        Dim sStream As New FileStream(Application.StartupPath & _
                "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim sReader As New StreamReader(sStream)

        Dim mStream As New FileStream(Application.StartupPath & _
                "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim mReader As New StreamReader(mStream)

        Dim I, J As String

        Try
            ' restore MSAagent from stream

            sReader.BaseStream.Seek(0, SeekOrigin.Begin)
            ' On an empty file ReadLine returns Nothing, which falls through to the default agent
            ' below.
            I = sReader.ReadLine
            sStream.Close()
            sReader.Close()
            ' set default agent
            TempMSagent = I
            If TempMSagent Is Nothing Then TempMSagent = "Merlin"

        Catch ex As Exception
            ' If reading the agent cookie fails, the form closes after the message.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            ' Setup MyCursors from existing library
            ' restore previous user setting

            mReader.BaseStream.Seek(0, SeekOrigin.Begin)
            J = mReader.ReadLine
            ' The stored file name is joined to the MyCursors folder. A missing file or an empty
            ' name throws, and the handler below then falls back to the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & J)
            mStream.Close()
            mReader.Close()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            mStream.Close()
        End Try
    End Sub

    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        GetNewAgent()
    End Sub
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        GetNewAgent()
    End Sub
    Private Sub GetNewAgent()
        Dim frmAgent As New MSagents
        CtlAgent.speakAgent("Let me get you animation characters")
        Threading.Thread.Sleep(2000)

        ' The agent is swapped only when the dialog is not cancelled and it returns a name. The
        ' old agent is unloaded first, so only one stays loaded.
        If frmAgent.ShowDialog <> Windows.Forms.DialogResult.Cancel AndAlso frmAgent.MSagent <> Nothing Then
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = frmAgent.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        Threading.Thread.Sleep(2000)
    End Sub
    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        GetNewCursor()
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        GetNewCursor()
    End Sub
    Private Sub GetNewCursor()
        Dim frmCursor As New MyCursors
        CtlAgent.speakAgent("Let me get you cursors")
        Threading.Thread.Sleep(2000)

        If frmCursor.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = frmCursor.NewCursor

            ' A confirmed dialog with no cursor chosen leaves the current cursor unchanged.
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If

        End If
        Threading.Thread.Sleep(2000)
    End Sub
    Private Sub UpperCaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpperCaseToolStripMenuItem.Click
        ' LetterCase is stored so that later puzzles and resets keep the chosen case.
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
    ''' Converts the existing texts in place, including the four puzzle buttons. A "?" is unchanged
    ''' by UCase or LCase.
    ''' </summary>
    Private Sub ChangeUpper()
        For I As Integer = 0 To 25
            Letter(I).Text = UCase(Letter(I).Text)
        Next
        Button1.Text = UCase(Button1.Text)
        Button2.Text = UCase(Button2.Text)
        Button3.Text = UCase(Button3.Text)
        Button4.Text = UCase(Button4.Text)
    End Sub
    Private Sub ChangeLower()
        For I As Integer = 0 To 25
            Letter(I).Text = LCase(Letter(I).Text)
        Next
        Button1.Text = LCase(Button1.Text)
        Button2.Text = LCase(Button2.Text)
        Button3.Text = LCase(Button3.Text)
        Button4.Text = LCase(Button4.Text)
    End Sub
    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        CtlAgent.playAgent("DoMagic2")
        Threading.Thread.Sleep(2000)
        ' Puts the letters back in A to Z order as uppercase, then applies the current case.
        For I As Integer = 0 To 25
            Letter(I).Text = Chr(65 + I)
        Next

        If LetterCase = CaseChange.Upper Then
            ChangeUpper()
        Else
            ChangeLower()
        End If
    End Sub

    Private Sub ButtonScram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonScram.Click
        CtlAgent.playAgent("DoMagic1")
        Threading.Thread.Sleep(2000)

        Dim X, Y As Integer
        Dim RndNo As New Random
        Dim Temp As Char

        ' Runs 2,500 random swaps of button text. When m equals n the swap does nothing. The
        ' buttons always hold the same 26 letters, only in a new order.
        For X = 1 To 50
            For Y = 1 To 50
                Dim m As Integer
                m = RndNo.Next(0, 26)
                Dim n As Integer
                n = RndNo.Next(0, 26)
                Temp = Letter(n).Text
                Letter(n).Text = Letter(m).Text
                Letter(m).Text = Temp
            Next
        Next

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        '  We based UpperLimit if we need to deal with 0 to 25 
        Dim MyNumber As New Random, MyRndNo As Integer
        Dim UpLimit As Integer 'for upper limit
        ' Next(0, 23) returns 0 to 22, so the run starts between A and W, and the fourth letter
        ' reaches at most Z (65+22+3 = 90). For example, 4 gives E, F, G and H.
        UpLimit = MyNumber.Next(0, 23) '22 is upper limit letter set can be any limit from 0 to 25
        MyRndNo = 65 + UpLimit         'here we start with 65 for the starting letters of alphabets

        If LetterCase = CaseChange.Upper Then
            Button1.Text = UCase(Chr(MyRndNo))
            Button2.Text = UCase(Chr(MyRndNo + 1))
            Button3.Text = UCase(Chr(MyRndNo + 2))
            Button4.Text = UCase(Chr(MyRndNo + 3))
        Else
            Button1.Text = LCase(Chr(MyRndNo))
            Button2.Text = LCase(Chr(MyRndNo + 1))
            Button3.Text = LCase(Chr(MyRndNo + 2))
            Button4.Text = LCase(Chr(MyRndNo + 3))
        End If

        ' Next(1, 5) returns 1 to 4, so exactly one of the four buttons is hidden. Its letter is
        ' saved before being overwritten with "?".
        Select Case MyNumber.Next(1, 5)
            Case 1
                MissingLetter = Button1.Text
                Button1.Text = "?"
            Case 2
                MissingLetter = Button2.Text
                Button2.Text = "?"
            Case 3
                MissingLetter = Button3.Text
                Button3.Text = "?"
            Case 4
                MissingLetter = Button4.Text
                Button4.Text = "?"
        End Select

        CtlAgent.speakAgent("Find missing alphabet")

        ' The timer is switched off so that no new puzzle appears until Button_Click re-enables it
        ' after a correct answer.
        Timer1.Enabled = False

        Threading.Thread.Sleep(1000) 'sleep method pauses the execution for that many milliseconds

    End Sub
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Forces uppercase, then restores the A to Z order just as the reset button does.
        LetterCase = CaseChange.Upper
        For I As Integer = 0 To 25
            Letter(I).Text = Chr(65 + I)
        Next

        If LetterCase = CaseChange.Upper Then
            ChangeUpper()
        Else
            ChangeLower()
        End If

    End Sub
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim frmsndPlay As New GetSoundFiles
        ' The caption doubles as the play state. "On" means nothing is playing, so a click asks
        ' for a file; otherwise a click stops the music and closes the device.
        If mPlay.Text = "Play Music - On" Then
            If frmsndPlay.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else
                Dim I As String
                I = frmsndPlay.NewFileName
                If I <> Nothing Then

                    AxMMControl1.FileName = I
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
        ' When Done reports notify code 1, the caption goes back to "On" and the device is closed,
        ' so the next click opens a fresh file.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim frmsndPlay As New GetSoundFiles
        ' Same toggle logic as mPlay_Click, keyed on the same mPlay caption, so both controls
        ' share one play state.
        If mPlay.Text = "Play Music - On" Then
            If frmsndPlay.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else
                Dim I As String
                I = frmsndPlay.NewFileName
                If I <> Nothing Then

                    AxMMControl1.FileName = I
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
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Opens the help file from the application's startup folder.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")

    End Sub
   
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

End Class

' A spelling game for the numbers one to twenty: Button1 shows the current number and TextBox1
' shows one asterisk per letter of its English name, and letters typed while Button1 has focus
' fill the word in from left to right. PicName holds the target word, TextName the letters matched
' so far and r their count; NextBTN_Click resets all three and FillText rebuilds the mask. Init
' must run before the agent is loaded, because it reads the agent name and cursor file from the
' cookie files. Menu and toolbar handlers open dialogs to change the agent, the cursor or the
' agent's position, toggle music through AxMMControl1, and open help. Many handlers block the UI
' thread with Thread.Sleep so that the agent's speech can play out.
Option Strict Off
Imports System.IO

Public Class SpellNumbers

    Dim fnames() As String
    Dim PicName As String
    Dim TextName As String
    Dim FileNumbers As Integer
    Dim FileIdx As Integer
    Dim i As Integer
    ''' <summary>
    ''' r is also the index of the next expected letter in PicName, since Mid is 1-based and reads
    ''' position r + 1.
    ''' </summary>
    Dim r As Integer 'to count the letters of pic name
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Agent character name, read from AgentCookie.dat (or "Merlin" when that file is empty) and
    ''' replaced by the agent dialogs.
    ''' </summary>
    Dim TempMSagent As String
    ''' <summary>
    ''' Cursor file name chosen in the MyCursors dialog, taken relative to the MyCursors folder.
    ''' </summary>
    Dim TempCursor As String

    Private Sub SpellNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init sets TempMSagent, so it has to come before loadAgent.
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("See the number and try the spelling")
        CtlAgent.speakAgent("Type letters from the keyboard")
        Threading.Thread.Sleep(4000)
        ' With Option Strict Off the integer is stored as the text "1", and later handlers do
        ' arithmetic on this text.
        Button1.Text = 1
        TextName = ""
        PicName = "One"
        ' The argument is ignored; FillText sizes the mask from PicName, which is set just above.
        FillText("One")
        Button1.Select()

    End Sub
    ''' <summary>
    ''' Builds the mask from PicName, not from the Text parameter, so callers must set PicName
    ''' first; for "Three", MaxLength becomes 5 and the box shows "*****".
    ''' </summary>
    Private Sub FillText(ByVal Text As String)
        Dim Len1 As Integer 'to hold length
        Dim Idx As Integer 'to loop
        Len1 = PicName.Length()
        TextBox1.MaxLength = Len1
        TextBox1.Text = ""

        For Idx = 1 To Len1
            TextBox1.Text = TextBox1.Text & "*"
        Next
        Button1.Select()
        ' Clearing TextName here means a new word always starts with no matched letters.
        TextName = ""
    End Sub

    Private Sub NextBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextBTN.Click
        r = 0
        TextName = ""
        ' The text is converted to a number, incremented and stored back as text; 20 becomes 21,
        ' which the check below wraps to 1.
        Button1.Text = Button1.Text + 1
        If Button1.Text > 20 Then
            Button1.Text = 1
        End If

        ' Maps the numeric value of the button text to the word to be spelled; every value from 1
        ' to 20 has a case.
        Select Case Button1.Text
            Case 1
                PicName = "One"
                FillText(PicName)
            Case 2
                PicName = "Two"
                FillText(PicName)
            Case 3
                PicName = "Three"
                FillText(PicName)
            Case 4
                PicName = "Four"
                FillText(PicName)
            Case 5
                PicName = "Five"
                FillText(PicName)
            Case 6
                PicName = "Six"
                FillText(PicName)
            Case 7
                PicName = "Seven"
                FillText(PicName)
            Case 8
                PicName = "Eight"
                FillText(PicName)
            Case 9
                PicName = "Nine"
                FillText(PicName)
            Case 10
                PicName = "Ten"
                FillText(PicName)
            Case 11
                PicName = "Eleven"
                FillText(PicName)
            Case 12
                PicName = "Twelve"
                FillText(PicName)
            Case 13
                PicName = "Thirteen"
                FillText(PicName)
            Case 14
                PicName = "Fourteen"
                FillText(PicName)
            Case 15
                PicName = "Fifteen"
                FillText(PicName)
            Case 16
                PicName = "Sixteen"
                FillText(PicName)
            Case 17
                PicName = "Seventeen"
                FillText(PicName)
            Case 18
                PicName = "Eighteen"
                FillText(PicName)
            Case 19
                PicName = "Nineteen"
                FillText(PicName)
            Case 20
                PicName = "Twenty"
                FillText(PicName)
        End Select
        Button1.Select()
    End Sub

    Private Sub SpellNumbers_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        ' The five-second wait gives the wave and farewell time to play before the agent is
        ' unloaded.
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Disposes a custom cursor loaded from the MyCursors folder by Init or a cursor dialog;
        ' the shared default cursor is left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim newform As New MSagents
        Dim dlgresult As DialogResult

        dlgresult = newform.ShowDialog

        ' A cancelled dialog or an empty selection keeps the current agent.
        If dlgresult <> Windows.Forms.DialogResult.Cancel Then
            If newform.MSagent <> Nothing Then
                ' The old character is unloaded before the new one is loaded, so only one is
                ' active at a time.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = newform.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Try spellings with me")

            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub Button1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Button1.KeyPress
        ' Keys other than A–Z or a–z skip the letter check but still reach the completion check
        ' below.
        If (e.KeyChar >= "a" And e.KeyChar <= "z" Or e.KeyChar >= "A" And e.KeyChar <= "Z") Then
            ' Case-insensitive match against the next expected letter; once r equals the word
            ' length, Mid returns an empty string, so any further letter counts as wrong.
            If UCase(Mid(PicName, r + 1, 1)) = UCase(e.KeyChar) Then
                TextName = TextName & UCase(e.KeyChar)
                TextBox1.Text = TextName
                r = r + 1

                ' Pads the unmatched letters with asterisks; for "Two" after a correct "t", r is 1
                ' and the loop adds two, giving "T**".
                For i As Integer = r To PicName.Length() - 1
                    TextBox1.Text = TextBox1.Text + "*"
                Next
                ' Repaints before the agent speaks, so the new letter shows during the pause.
                Me.Refresh()
                CtlAgent.speakAgent(e.KeyChar)
                Threading.Thread.Sleep(500)
            Else
                CtlAgent.speakAgent("Wrong letter, try again")
                Threading.Thread.Sleep(2000)
            End If
        End If
        ' Focus returns to Button1 so that the next key press arrives here.
        Button1.Select()

        ' This runs on every key press, so once the word is complete each further key repeats the
        ' congratulation until NextBTN_Click clears TextName.
        If UCase(TextName) = UCase(PicName) Then
            CtlAgent.playAgent("Congratulate")
            Threading.Thread.Sleep(5000)
            CtlAgent.speakAgent("Well done")
            Threading.Thread.Sleep(1000)
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clicking the number has the agent read it aloud.
        CtlAgent.speakAgent(Button1.Text)
        Threading.Thread.Sleep(1000)
    End Sub
    Private Sub Init()
        Dim CookieStwr, CookieCstmSWtr As FileStream
        Dim CookieSR, CookieCstmSR As StreamReader
        Dim StrLine, StrLine1 As String

        ' OpenOrCreate creates a missing cookie file empty, and ReadLine on an empty file returns
        ' Nothing, which leads to the "Merlin" default.
        CookieStwr = New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        CookieSR = New StreamReader(CookieStwr)

        CookieCstmSWtr = New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        CookieCstmSR = New StreamReader(CookieCstmSWtr)

        Try
            CookieSR.BaseStream.Seek(0, SeekOrigin.Begin)
            StrLine = CookieSR.ReadLine

            CookieStwr.Close()
            CookieSR.Close()
            TempMSagent = StrLine

            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If

        Catch myException As System.Exception
            ' Any error while reading the agent cookie shows this message and closes the form.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            CookieCstmSR.BaseStream.Seek(0, SeekOrigin.Begin)
            StrLine1 = CookieCstmSR.ReadLine


            ' An empty cursor cookie leaves StrLine1 as Nothing, so the path names the folder
            ' itself; the constructor then throws and the catch falls back to the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & StrLine1)
            CookieCstmSWtr.Close()
            CookieCstmSR.Close()
        Catch myException As System.Exception
            ' Only the file stream is closed in this path, and the default cursor replaces any
            ' partly applied one.
            CookieCstmSWtr.Close()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim DlgResults As DialogResult
        Dim DialogBox As New GetSoundFiles
        Dim sndFileName As String

        ' The menu caption doubles as the play state: "On" means idle and ready to choose a file,
        ' and anything else means music is playing.
        If mPlay.Text = "Play Music - On" Then 'play is enabled
            DlgResults = DialogBox.ShowDialog()
            If DlgResults <> Windows.Forms.DialogResult.Cancel Then
                sndFileName = DialogBox.NewFileName
                If sndFileName <> Nothing Then
                    AxMMControl1.FileName = sndFileName
                    ' The device must be opened with the chosen file before Play is issued.
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else 'play is ongoing'
            AxMMControl1.Command = "stop"
            ' Stopping and closing frees the device, so the next Play opens a fresh file.
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If

    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' When playback finishes with notify code 1, the caption and device are reset as if the
        ' user had stopped the music.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub
    Private Sub mCursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursors.Click
        Dim dlgresult As DialogResult
        Dim newform As New MyCursors

        dlgresult = newform.ShowDialog

        If dlgresult <> Windows.Forms.DialogResult.Cancel Then
            ' The cursor is changed only for this form, and only when the dialog returns a name.
            TempCursor = newform.NewCursor 'TempCursor=filename.cur
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub


    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim newform As New MoveAgent
        Dim dlgresult As DialogResult
        Dim TempLocX, TempLocY As Integer


        dlgresult = newform.ShowDialog
        If dlgresult <> Windows.Forms.DialogResult.Cancel Then
            TempLocX = newform.TempLocX
            TempLocY = newform.TempLocY
            ' Coordinates are passed as entered in the MoveAgent dialog.
            CtlAgent.MoveAgent(TempLocX, TempLocY)
        End If

    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        ' The help file is expected in the application folder.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Same toggle as mPlay_Click; it reads and writes mPlay.Text, so the menu and the toolbar stay
    ''' in step.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim DlgResults As DialogResult
        Dim DialogBox As New GetSoundFiles
        Dim sndFileName As String

        If mPlay.Text = "Play Music - On" Then 'play is enabled
            DlgResults = DialogBox.ShowDialog()
            If DlgResults <> Windows.Forms.DialogResult.Cancel Then
                sndFileName = DialogBox.NewFileName
                If sndFileName <> Nothing Then
                    AxMMControl1.FileName = sndFileName
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else 'play is ongoing'
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If

    End Sub

    ''' <summary>
    ''' Same as mCursors_Click.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim newform As New MyCursors
        Dim dlgresult As DialogResult

        dlgresult = newform.ShowDialog

        If dlgresult <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = newform.NewCursor 'TempCursor=filename.cur
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Same as mSpeechChar_Click, except that the agent does not say the second phrase.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim newform As New MSagents
        Dim dlgresult As DialogResult

        dlgresult = newform.ShowDialog

        If dlgresult <> Windows.Forms.DialogResult.Cancel Then
            If newform.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = newform.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Opens the same help file as MnuHelp_Click.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

End Class

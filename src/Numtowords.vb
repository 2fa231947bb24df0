Imports System.IO

Public Class Numtowords
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' TempMSagent holds the name of the loaded agent, which UnloadAgent needs later.
    ''' </summary>
    Dim TempMSagent, TempCursor As String

    'Convert the Numberic digit  to corresponding alphabet
    Private Sub BtnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConvert.Click
        'Check if the textbox is empty
        Dim NumConvert As New Module1.Numberconvert
        ' The empty check must come first, because the zero test below converts the text to a
        ' number and an empty string cannot be converted; with that order, input such as "000"
        ' still reaches the zero branch.
        If TextBoxNum.Text = "" Then
            MessageBox.Show("Enter number and click")
        ElseIf TextBoxNum.Text = 0 Then
            TextBoxword.Text = ""
            TextBoxword.Text = "Zero"
            CtlAgent.speakAgent(TextBoxword.Text)
        Else
            TextBoxword.Text = ""
            ' Text reaching here has at most five characters (MaxLength is 5) and, through the
            ' KeyPress filter, is made of digits.
            TextBoxword.Text = NumConvert.NUMMM(TextBoxNum.Text)
            CtlAgent.speakAgent(TextBoxword.Text)
        End If
    End Sub
    Private Sub Numtowords_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init must run before loadAgent, because it sets TempMSagent from the cookie file.
        Init()     'Pick the Agent and cursor that is stored in its cookie)

        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Enter the number and click on convert")
        ' Blocks the UI thread for 5000 ms, during which the form does not respond.
        System.Threading.Thread.Sleep(5000)
    End Sub
    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim _ChangeMSagent As New MSagents      'Get the Agent from the form with MS agents
        'Change the agent unless Cancel is clicked or no agent is chosen
        If _ChangeMSagent.ShowDialog() <> DialogResult.Cancel AndAlso _ChangeMSagent.MSagent <> Nothing Then
            ' The old agent is unloaded by name, so this must happen before TempMSagent is
            ' overwritten.
            CtlAgent.UnloadAgent(TempMSagent)    'Unload the agent and reload a new agent
            TempMSagent = _ChangeMSagent.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
            CtlAgent.speakAgent("Now I will teach you numbers")
        End If
        ' This pause runs even when the dialog is cancelled.
        Threading.Thread.Sleep(2000)

    End Sub

    Private Sub Numtowords_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' The farewell is played while the agent is still loaded; UnloadAgent comes after the 5000
        ' ms pause.
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub
    'Play and stop the background music
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim _Play As New GetSoundFiles
        ' The caption doubles as the player state: this handler, ToolStripButton1_Click and the
        ' Done handler all test or set these exact strings, so a changed caption changes
        ' behaviour.
        If mPlay.Text = "Play Music - On" Then    'If the player is off
            If _Play.ShowDialog <> DialogResult.Cancel Then
                Dim TempFileName As String = _Play.NewFileName
                If TempFileName <> Nothing Then
                    AxMMControl1.FileName = TempFileName    'Play and stop the music
                    ' FileName must be set and the device opened before Play is sent.
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            ' Stop before Close so the device is released after playback ends.
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' Only the caption is reset here, which lets the next click take the play path.
        If e.notifyCode = 1 Then        'When the file is played completely, turn off the player 
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    '   Change the cursor by calling the form "MyCursors"
    Private Sub mCursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursors.Click
        Dim _ChangeCursor As New MyCursors
        If _ChangeCursor.ShowDialog() <> DialogResult.Cancel Then
            TempCursor = _ChangeCursor.NewCursor
            If TempCursor <> Nothing Then       'Change the cursor if it is not cancelled
                ' Cursor names are file names under the MyCursors folder beside the executable.
                Dim _UserCursor As New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                Me.Cursor = _UserCursor
                CtlAgent.playAgent("Pleased")   'Reaction of the Agent
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

#Region " Subs and functions"
    'Sub to open a form to select the new location for the agent when its position is to be changed
    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim ChangeAgentPlace As New MoveAgent

        'If the agent's position is changed and the setting form is closed other than cancel button clicking.
        If ChangeAgentPlace.ShowDialog <> DialogResult.Cancel Then
            Dim TempX, TempY As Integer
            TempX = ChangeAgentPlace.TempLocX
            TempY = ChangeAgentPlace.TempLocY
            CtlAgent.MoveAgent(TempX, TempY)    'Move the Agent to the new location
        End If
    End Sub

    'This sub will initialise the software by retreaving the last values stored in the system file
    Private Sub Init()
        Dim _AgentStream As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim _sw As New StreamReader(_AgentStream)   'Open the cookie file of the Agent for reading
        Dim _curStream As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim _sw1 As New System.IO.StreamReader(_curStream) 'Open the cookie file of the cursor for reading
        Dim TempAgent As String
        Try
            _sw.BaseStream.Seek(0, SeekOrigin.Begin)
            TempAgent = _sw.ReadLine        'Read the Agent
            _AgentStream.Close()
            _sw.Close()
            TempMSagent = TempAgent
            If TempMSagent Is Nothing Then TempMSagent = "Merlin"
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            _sw1.BaseStream.Seek(0, SeekOrigin.Begin)
            Dim TempCurs As String
            TempCurs = _sw1.ReadLine    'Read the cursor
            ' A missing or unreadable cursor file makes this throw, and the Catch falls back to
            ' the default cursor.
            Dim TempUserCursor As New System.Windows.Forms.Cursor(Application.StartupPath + "\MyCursors\" + TempCurs)
            Me.Cursor = TempUserCursor
            _curStream.Close()
            _sw1.Close()
        Catch ex As Exception
            _curStream.Close()
            Me.Cursor = System.Windows.Forms.Cursors.Default    'Fails to load the stored cursor then use the default
        End Try
    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

#End Region

    Private Sub TextBoxNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxNum.KeyPress
        If e.KeyChar < "0" Or e.KeyChar > "9" Then e.Handled = True
        If e.KeyChar = ChrW(8) Then '8=Backspace Key
            If TextBoxNum.Text.Length > 0 Then       'If more than a character exist then delete the last number
                TextBoxNum.Text = TextBoxNum.Text.Substring(0, TextBoxNum.TextLength - 1)
                TextBoxNum.SelectionStart = TextBoxNum.Text.Length  'Move the cursor to the end
            End If
        Else
            If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = ".") Then
                e.Handled = True    'If backspace Key or decimal is not pressed then set the key press to true
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same logic as mPlay_Click; both share state through mPlay.Text.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim _Play As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then    'If the player is off
            If _Play.ShowDialog <> DialogResult.Cancel Then
                Dim TempFileName As String = _Play.NewFileName
                If TempFileName <> Nothing Then
                    AxMMControl1.FileName = TempFileName    'Play and stop the music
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

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim _ChangeCursor As New MyCursors
        If _ChangeCursor.ShowDialog() <> DialogResult.Cancel Then
            TempCursor = _ChangeCursor.NewCursor
            If TempCursor <> Nothing Then       'Change the cursor if it is not cancelled
                Dim _UserCursor As New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                Me.Cursor = _UserCursor
                CtlAgent.playAgent("Pleased")   'Reaction of the Agent
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim _ChangeMSagent As New MSagents      'Get the Agent from the form with MS agents
        'Change the agent unless Cancel is clicked or no agent is chosen
        If _ChangeMSagent.ShowDialog() <> DialogResult.Cancel AndAlso _ChangeMSagent.MSagent <> Nothing Then
            CtlAgent.UnloadAgent(TempMSagent)    'Unload the agent and reload a new agent
            TempMSagent = _ChangeMSagent.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
            CtlAgent.speakAgent("Now I will teach additions")
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        TextBoxNum.Text = ""
        TextBoxword.Text = ""
    End Sub
End Class

' Hosts a web browser form with a speaking on-screen agent, a music player and a selectable mouse
' cursor. On load, Init reads the agent name and the cursor file name from two one-line files
' under System Files. The agent is then loaded and greets the user, and the browser opens a local
' introduction page. Menu items and toolbar buttons both change the agent, change the cursor and
' toggle music, sharing the fields TempMSagent and TempCursor and using mPlay's caption as the
' music on/off state. On close the agent says goodbye and is unloaded under the name it currently
' holds.
Imports System.IO
Public Class Myinternet
    Private NumVal As Integer
    ''' <summary>
    ''' Every agent call goes through this one instance, and agents are loaded and unloaded by name,
    ''' so TempMSagent must always hold the name of the agent currently loaded.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the loaded agent, first set by Init and replaced whenever the user picks another
    ''' agent.
    ''' </summary>
    Dim TempMSagent As String
    ''' <summary>
    ''' Cursor file name only; it is joined to the MyCursors folder under the startup path to build
    ''' the full path.
    ''' </summary>
    Dim TempCursor As String
    Private Sub Myinternet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init must run first because it fills TempMSagent, which the next line passes to
        ' loadAgent.
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets browse Internet Explorer")
        ' Blocks the UI thread for five seconds before the browser navigates to the introduction
        ' page.
        Threading.Thread.Sleep(5000)

        AxWebBrowser1.Navigate(Application.StartupPath + "\Internet\Introduction.htm")
        ' Limits the My Pages file dialog to .htm files.
        OpenFileDialog1.Filter = "Web pages (*.htm)|*.htm"
    End Sub

    Private Sub Myinternet_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        ' Unloads by the current TempMSagent, so after a switch it is the newly chosen agent that
        ' is unloaded.
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub
    Private Sub MSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSpeechChar.Click
        ' This local dialog variable shadows the field of the same name, which is why the field is
        ' reached through Me.
        Dim TempMSagent As New MSagents
        ' In VB, comparing a String with Nothing treats an empty string as equal, so an empty
        ' choice also keeps the current agent. The old agent is unloaded before the field is
        ' overwritten, because UnloadAgent needs the old name.
        If TempMSagent.ShowDialog <> Windows.Forms.DialogResult.Cancel AndAlso TempMSagent.MSagent <> Nothing Then
            CtlAgent.UnloadAgent(Me.TempMSagent)
            Me.TempMSagent = TempMSagent.MSagent
            CtlAgent.loadAgent(Me.TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        ' Runs whether or not the dialog was cancelled.
        Threading.Thread.Sleep(2000)
    End Sub
    ''' <summary>
    ''' FileMode.OpenOrCreate creates an empty file when none exists, and ReadLine on an empty
    ''' stream returns Nothing, so a first run falls back to Merlin. An exception while reading the
    ''' agent file shows a message and closes the form. If the cursor line is empty or names no
    ''' loadable file, the Cursor constructor throws and the catch restores the default cursor.
    ''' </summary>
    Private Sub Init()
        Dim str As String
        Dim str2 As String

        Dim fs As New FileStream(Application.StartupPath + "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim fs2 As FileStream
        Dim sr As New StreamReader(fs)
        fs2 = New FileStream(Application.StartupPath + "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim sr2 As New StreamReader(fs2)

        Try
            sr.BaseStream.Seek(0, SeekOrigin.Begin)
            str = sr.ReadLine
            fs.Close()
            sr.Close()
            Me.TempMSagent = str
            If Me.TempMSagent Is Nothing Then
                Me.TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            sr2.BaseStream.Seek(0, SeekOrigin.Begin)
            str2 = sr2.ReadLine
            ' The stored line is a bare file name, resolved against the MyCursors folder the same
            ' way the cursor picker handlers do.
            Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + str2)
            fs2.Close()
            sr2.Close()
        Catch ex As Exception
            fs2.Close()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim NewSong As GetSoundFiles
        Dim NewSongName As String
        NewSong = New GetSoundFiles
        ' The caption doubles as the playing flag: "Play Music - On" means nothing is playing, so
        ' a click opens the song picker. Any other caption stops and closes the current file and
        ' resets the caption.
        If mPlay.Text = "Play Music - On" Then
            If NewSong.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                NewSongName = NewSong.NewFileName
                ' A blank or missing file name leaves the player and the caption untouched.
                If NewSongName = Nothing Then Exit Sub
                AxMMControl1.FileName = NewSongName
                ' The file is opened before Play is sent; the MCI control takes these command
                ' strings in order.
                AxMMControl1.Command = "Open"
                AxMMControl1.Command = "Play"
                mPlay.Text = "Play Music - Off"
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"

        End If

    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' Only notifyCode 1 resets the caption and closes the device, so the next click offers the
        ' song picker again.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub mCursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursors.Click
        Dim NewCursor As MyCursors
        NewCursor = New MyCursors
        If NewCursor.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = NewCursor.NewCursor
            ' The same Nothing comparison also rejects an empty file name, keeping the old cursor.
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)

    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim NewAgentLoc As MoveAgent
        Dim AgentLocx As Integer
        Dim AgentLocy As Integer
        NewAgentLoc = New MoveAgent
        ' A cancelled dialog exits before its coordinates are read, so the agent does not move.
        If NewAgentLoc.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        AgentLocx = NewAgentLoc.TempLocX
        AgentLocy = NewAgentLoc.TempLocY
        CtlAgent.MoveAgent(AgentLocx, AgentLocy)

    End Sub
    Private Sub BtnMyPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMyPages.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        ' Opens the local page chosen in the .htm-filtered dialog set up at load.
        AxWebBrowser1.Navigate2(OpenFileDialog1.FileName)


    End Sub

    Private Sub BtnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBack.Click
        ' Any exception from GoBack is caught and ignored, so the click then has no visible
        ' effect.
        Try
            AxWebBrowser1.GoBack()
        Catch ex As Exception
        End Try


    End Sub

    Private Sub BtnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnForward.Click
        Try
            AxWebBrowser1.GoForward()
        Catch ex As Exception
        End Try


    End Sub

    Private Sub BtnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStop.Click
        AxWebBrowser1.Stop()
    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        AxWebBrowser1.Refresh()
    End Sub

    Private Sub BtnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGo.Click
        ' Only an empty box is rejected; any other text is passed to the browser unchanged.
        If TextBox1.Text = "" Then
            MessageBox.Show("Enter address and click on GO button")
            Exit Sub
        End If
        AxWebBrowser1.Navigate(TextBox1.Text)

    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        ' Opens the compiled help file from the application's startup folder.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub


    ''' <summary>
    ''' Mirrors mPlay_Click and reads and writes mPlay's caption, so the toolbar button and the menu
    ''' item share one on/off state.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim NewSong As GetSoundFiles
        Dim NewSongName As String
        NewSong = New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            If NewSong.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                NewSongName = NewSong.NewFileName
                If NewSongName = Nothing Then Exit Sub
                AxMMControl1.FileName = NewSongName
                AxMMControl1.Command = "Open"
                AxMMControl1.Command = "Play"
                mPlay.Text = "Play Music - Off"
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"

        End If

    End Sub

    ''' <summary>
    ''' Mirrors mCursors_Click, updating the shared TempCursor field.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim NewCursor As MyCursors
        NewCursor = New MyCursors
        If NewCursor.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = NewCursor.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Mirrors MSpeechChar_Click: the old agent is unloaded by name before the field takes the new
    ''' one.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim TempMSagent As New MSagents
        If TempMSagent.ShowDialog <> Windows.Forms.DialogResult.Cancel AndAlso TempMSagent.MSagent <> Nothing Then
            CtlAgent.UnloadAgent(Me.TempMSagent)
            Me.TempMSagent = TempMSagent.MSagent
            CtlAgent.loadAgent(Me.TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If

        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Same help file as the Help menu item.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Returns to the same local introduction page the form opens on load.
        AxWebBrowser1.Navigate(Application.StartupPath + "\Internet\Introduction.htm")
    End Sub
End Class

''' <summary>
''' Lists the files in the "My Audio" folder under the startup path and plays them through the MCI
''' control AxMMControl1, while an agent character greets, confirms and says goodbye. On load, Init
''' must run first because it reads the agent name and cursor file from two cookie files and fills
''' TempMSagent, which every later load and unload of the agent uses. New files are copied into the
''' folder and their names are appended to ListBox1. The Play and Stop menu items are toggled so
''' that only one of them is enabled while a file is open, and the Done event re-enables Play.
''' </summary>
Public Class MyAudioList
    Dim CurrentPath As String
    ''' <summary>
    ''' Holds full paths from the last directory read; FileNumbers mirrors its length, and
    ''' mAddFile_Click checks it to decide whether to close the form when adding is cancelled.
    ''' </summary>
    Dim fnames() As String 'To store the file names in the current folder
    Dim TempCharName As String
    Dim FileNumbers As Integer
    Dim PlayFlag As Boolean
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Agent character name taken from the cookie file, or "Merlin" if the file is empty, and
    ''' replaced through mSpeechChar_Click.
    ''' </summary>
    Dim TempMSagent As String
    Dim TempCursor As String

    Private Sub MyaudioList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        'To load user preferred Agent character and if already defined then speech and
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets enjoy your audio collection")
        ' Blocks the UI thread for five seconds before the list is built.
        Threading.Thread.Sleep(5000)
        PlayFlag = False
        CurrentPath = Application.StartupPath 'get the current path
        ' "*.*" returns every file in the folder, whatever its type, so non-audio files are listed
        ' too.
        fnames = IO.Directory.GetFiles(CurrentPath & "\My Audio", "*.*") 'Get all the files in the current dir
        FileNumbers = fnames.Length 'get the number of files
        If FileNumbers > 0 Then  'if there are any file then add file names to list 
            For i As Integer = 0 To FileNumbers - 1
                TempCharName = fnames(i) 'copy the file name with path to tempchar name
                ' "C:\App\My Audio\song.wav" (Mono: "...\My Audio/song.wav") gives "song.wav"; with no
                ' separator, j is -1 and the whole string is kept.
                Dim j As Integer = TempCharName.LastIndexOf(IO.Path.DirectorySeparatorChar) 'Separate the name from path
                TempCharName = TempCharName.Substring(j + 1)      'get the file name from path
                ListBox1.Items.Add(TempCharName) 'and add the name to list box
            Next i
        Else
            MessageBox.Show("No audio copied", "My Audio Collection")
            ' With an empty folder the add dialog opens at once, and cancelling it closes the form
            ' because FileNumbers is still 0.
            mAddFile_Click(sender, e)
        End If
        ' Both buttons stay disabled until a file is opened by selection or by mOthers.
        mPlay.Enabled = False
        mStop.Enabled = False
    End Sub

    Private Sub mAddFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mAddFile.Click
        Dim TempFileName As String
        Dim AddFormObj As New AddsoundFiles
        If AddFormObj.ShowDialog() = DialogResult.Cancel Then
            If FileNumbers = 0 Then
                CtlAgent.speakAgent("Copy the audio files and come back soon")
                Threading.Thread.Sleep(3000)
                CtlAgent.UnloadAgent(TempMSagent)
                Me.Close()
            End If
            Exit Sub
        End If 'for adding audio files
        ' NewFileName is the source path, and NewPicName is the name the copy gets inside "My
        ' Audio".
        Dim AudFile As String = AddFormObj.NewFileName 'to get new files new name into local variable
        Dim AudName As String = AddFormObj.NewPicName
        Try
            TempFileName = Application.StartupPath & "\My Audio\" & AudName
            ' File.Copy without overwrite throws if the name already exists, so a duplicate lands
            ' in the catch and nothing is added.
            IO.File.Copy(AudFile, TempFileName) 'this is to copy files
        Catch ex As Exception
            MessageBox.Show("Error in copying or incomplete values or audio already copied", "Add Audio")
            Exit Sub
        End Try
        ' Re-read only to refresh FileNumbers; the list box gets just the new name appended, so
        ' its order is insertion order, not directory order.
        fnames = IO.Directory.GetFiles(Application.StartupPath & "\My Audio")
        're read the numbers and add the name to the listbox
        FileNumbers = fnames.Length
        ListBox1.Items.Add(AudName) 'add the new name to the listbox1
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ' The previous file is stopped and closed first, so that the open below applies to the new
        ' FileName.
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "close"
        ' List items are bare file names, so the full path is rebuilt from the folder and the
        ' selected name.
        AxMMControl1.FileName = Application.StartupPath + "\My Audio\" + ListBox1.SelectedItem
        PlayFlag = True
        mPlay.Enabled = False
        mStop.Enabled = True
        AxMMControl1.hWndDisplay = PictureBox1.Handle.ToString
        AxMMControl1.Command = "open"
        AxMMControl1.Command = "play"

    End Sub

    Private Sub mStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mStop.Click
        AxMMControl1.Command = "stop"
        mPlay.Enabled = True
        mStop.Enabled = False
    End Sub

    Private Sub mPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mPlay.Click
        ' Issues play on the file already open; no open is sent here.
        AxMMControl1.Command = "play"
        mPlay.Enabled = False
        mStop.Enabled = True
    End Sub

    Private Sub mOthers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mOthers.Click
        ' A file picked here is played from where it lies; it is neither copied nor added to the
        ' list.
        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "close"

        AxMMControl1.FileName = OpenFileDialog1.FileName
        AxMMControl1.hWndDisplay = PictureBox1.Handle.ToString
        AxMMControl1.Command = "open"
        AxMMControl1.Command = "play"
        PlayFlag = True
        mPlay.Enabled = False
        mStop.Enabled = True
    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim NewMs As New MSagents
        If NewMs.ShowDialog() <> DialogResult.Cancel Then 'So that in modal
            ' In VB a String compared with Nothing by <> is treated as empty, so both Nothing and
            ' "" skip the switch.
            If NewMs.MSagent <> Nothing Then
                ' The old character is unloaded before the new one is loaded under the updated
                ' name.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = NewMs.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        ' Runs whether or not the dialog was cancelled.
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub MyVideoList_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Playback is stopped and closed before the farewell, and the agent is unloaded last,
        ' after the sleep.
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "Close"
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Only a cursor other than the shared default one is disposed, since the default one is
        ' not this form's to dispose.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim NewXY As New MoveAgent
        If NewXY.ShowDialog() = DialogResult.Cancel Then 'So that in modal
            Exit Sub
        End If
        Dim TempLocX As Integer = NewXY.TempLocX
        Dim TempLocY As Integer = NewXY.TempLocY
        CtlAgent.MoveAgent(TempLocX, TempLocY)
    End Sub

    Private Sub mCursor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim newCursor As New MyCursors
        If newCursor.ShowDialog() <> DialogResult.Cancel Then
            TempCursor = newCursor.NewCursor
            If TempCursor <> Nothing Then
                ' The chosen file is looked up in the MyCursors folder; this handler does not
                ' write the choice back to CursorCookie.dat.
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub Init()
        ' OpenOrCreate creates an empty file when none exists; ReadLine then returns Nothing, and
        ' the agent falls back to "Merlin".
        Dim mcookie As New IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        Dim mcsr As New IO.StreamReader(mcookie)
        Dim cookie As New IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate)
        Dim csr As New IO.StreamReader(cookie)
        Try
            mcsr.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            ' Only the first line of the cookie is used as the character name.
            Dim TempString As String = mcsr.ReadLine
            mcookie.Close()
            mcsr.Close()
            TempMSagent = TempString
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try

            csr.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            Dim TempString As String = csr.ReadLine
            ' If the cursor cannot be built from the named file, the catch below closes the stream
            ' and sets the default cursor.
            Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempString)
            cookie.Close()
            csr.Close()
        Catch ex As Exception
            cookie.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' Only notification code 1 re-enables Play; any other code leaves the buttons as they are.
        If e.notifyCode = 1 Then
            mPlay.Enabled = True
            mStop.Enabled = False
        End If
    End Sub

    Private Sub MnuHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Selection alone starts playback with the same stop, close, open and play steps as the
    ''' double-click, so a double-click runs them a second time.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "close"
        AxMMControl1.FileName = Application.StartupPath + "\My Audio\" + ListBox1.SelectedItem
        PlayFlag = True
        mPlay.Enabled = False
        mStop.Enabled = True
        AxMMControl1.hWndDisplay = PictureBox1.Handle.ToString
        AxMMControl1.Command = "open"
        AxMMControl1.Command = "play"
    End Sub
End Class

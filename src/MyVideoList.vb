' Builds a video collection form: it lists every file in the "My Video" folder under the startup
' path and plays the chosen one through an MCI ActiveX control that draws into PictureBox1. An
' agent character greets the user, thanks them and says goodbye. Init must run before anything
' touches the agent, because it reads the agent name and cursor name from cookie files into shared
' fields. The fields fnames and FileNumbers are refreshed after each copy, and the add handler
' uses them to decide whether cancelling should close the form. The mPlay and mStop buttons are
' toggled so that only one of them is enabled at a time.
Imports System.IO
Public Class MyVideoList
    Dim CurrentPath As String
    ''' <summary>
    ''' Full paths returned by Directory.GetFiles; this is re-read after each successful copy so
    ''' that FileNumbers stays current.
    ''' </summary>
    Dim fnames() As String
    Dim TempCharName As String
    ''' <summary>
    ''' A count of 0 makes a cancelled add dialog close the form.
    ''' </summary>
    Dim FileNumbers As Integer
    ''' <summary>
    ''' Set to False on load and to True whenever playback starts.
    ''' </summary>
    Dim PlayFlag As Boolean
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Agent name from AgentCookie.dat, defaulting to "Merlin"; replaced by mSpeechChar_Click and
    ''' passed to every load and unload call.
    ''' </summary>
    Dim TempMSagent As String
    Dim TempCursor As String


    Private Sub MyVideoList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Strlocate As Integer

        'Initialise
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Runs first so that TempMSagent holds a name before loadAgent receives it.
        Init()
        'Echo that video list has come
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets enjoy your video collection")
        ' Blocks the UI thread for 5 seconds before the folder is scanned.
        System.Threading.Thread.Sleep(5000)
        PlayFlag = False ' tells if a file is being played
        'check for all files in the My Video folder
        CurrentPath = Application.StartupPath
        ' The "*.*" pattern lists every file, not only videos, and the call throws if the "My
        ' Video" folder does not exist.
        fnames = System.IO.Directory.GetFiles(CurrentPath & "\My Video", "*.*")
        FileNumbers = fnames.Length
        ' add video files to list box
        If FileNumbers > 0 Then
            For C As Integer = 0 To FileNumbers - 1
                TempCharName = fnames(C)
                ' Keeps only the file name, e.g. "...\My Video\a.avi" (Mono: "...\My Video/a.avi")
                ' becomes "a.avi"; with no separator, -1 + 1 = 0 keeps the whole string.
                Strlocate = TempCharName.LastIndexOf(Path.DirectorySeparatorChar)
                TempCharName = TempCharName.Substring(Strlocate + 1)
                ListBox1.Items.Add(TempCharName)
            Next
        Else
            MessageBox.Show("No Videos copied", "My Video Collection")
            ' Opens the add dialog directly; if the user cancels, FileNumbers is still 0 and that
            ' handler closes the form.
            mAddFile_Click(sender, e)
        End If
        'disable buttons
        mPlay.Enabled = False ' Let PlayList Not be enabled
        mStop.Enabled = False  '' Stop not Enabled
    End Sub
    'Add video files to my collections
    Private Sub mAddFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAddFile.Click
        Dim NewPath As String
        Dim TempAddFileDialog As AddsoundFiles = New AddsoundFiles
        Dim TempFile As String
        Dim TempPic As String
        If (TempAddFileDialog.ShowDialog() <> Windows.Forms.DialogResult.Cancel) Then
            'gets file name inorder to add it to my collection
            TempFile = TempAddFileDialog.NewFileName
            TempPic = TempAddFileDialog.NewPicName
            Try
                'Copy video file
                NewPath = Application.StartupPath & "\My Video\" & TempPic
                System.IO.File.Copy(TempFile, NewPath)
            Catch ex As Exception
                MessageBox.Show("Error in copying or incomplete values or video already copied", "Add Video")
                Exit Sub
            End Try
            fnames = System.IO.Directory.GetFiles(Application.StartupPath & "\My Video")
            FileNumbers = fnames.Length
            ListBox1.Items.Add(TempPic)
        Else  'cancel file addition
            ' Only an empty collection closes the form on cancel; with files present, cancelling
            ' just leaves the list as it was.
            If FileNumbers = 0 Then
                CtlAgent.speakAgent("Copy the video files  and come back soon")
                System.Threading.Thread.Sleep(3000)
                CtlAgent.UnloadAgent(TempMSagent)
                Me.Close()
            End If
        End If
    End Sub
    'Play Selected video
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        'define play for ListBox1 double clicks
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "close"
        AxMMControl1.FileName = (Application.StartupPath & "\My Video\") + ListBox1.SelectedItem
        PlayFlag = True
        mPlay.Enabled = False ' Let PlayList Not be enabled
        mStop.Enabled = True ' Let Stop be enabled
        ' The handle is passed as a string so the video renders inside PictureBox1.
        AxMMControl1.hWndDisplay = PictureBox1.Handle.ToString
        AxMMControl1.Command = "open"
        AxMMControl1.Command = "play"
    End Sub
    ''' <summary>
    ''' Runs the same sequence as the double-click, so a single selection already starts playback; a
    ''' double-click then restarts that file from a fresh open.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "close"
        AxMMControl1.FileName = (Application.StartupPath & "\My Video\") + ListBox1.SelectedItem
        PlayFlag = True
        mPlay.Enabled = False ' Let PlayList Not be enabled
        mStop.Enabled = True ' Let Stop be enabled
        AxMMControl1.hWndDisplay = PictureBox1.Handle.ToString
        AxMMControl1.Command = "open"
        AxMMControl1.Command = "play"
    End Sub
    'Stop Selected video
    Private Sub mStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mStop.Click
        ' Sends only "stop", without "close", so mPlay can resume the same open media with "play".
        AxMMControl1.Command = "stop"
        mPlay.Enabled = True
        mStop.Enabled = False
    End Sub
    'Play videos
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        ' Plays whatever media is still open; this button is enabled only after a stop or a Done
        ' event.
        AxMMControl1.Command = "play"
        mPlay.Enabled = False
        mStop.Enabled = True
    End Sub
    'Play from other sources
    Private Sub mOthers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mOthers.Click

        ' Only .avi files are offered, and the chosen file plays from where it is without being
        ' copied into the collection.
        OpenFileDialog1.Filter = "Video Files (*.avi)|*.avi"
        'the play code
        If (OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel) Then
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "close"
            AxMMControl1.FileName = OpenFileDialog1.FileName
            AxMMControl1.hWndDisplay = PictureBox1.Handle.ToString
            AxMMControl1.Command = "open"
            AxMMControl1.Command = "play"
            PlayFlag = True
            mPlay.Enabled = False
            mStop.Enabled = True
        End If
    End Sub
    'Change Speech Characters
    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim TempDialog As MSagents = New MSagents
        ' A cancel or an empty name keeps the current agent; otherwise the old agent is unloaded
        ' before the new one is loaded.
        If (TempDialog.ShowDialog() <> Windows.Forms.DialogResult.Cancel) AndAlso TempDialog.MSagent <> vbNullString Then
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = TempDialog.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        ' The 2-second pause happens even when the dialog was cancelled.
        System.Threading.Thread.Sleep(2000)
    End Sub
    Private Sub MyVideoList_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "Close"
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Disposes only a cursor created from a file; the shared system Cursors.Default object is
        ' left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim TempMoveAgent As MoveAgent = New MoveAgent
        Dim LocX As Integer
        Dim LocY As Integer

        ' The dialog's TempLocX and TempLocY values are passed on only when the dialog is not
        ' cancelled.
        If (TempMoveAgent.ShowDialog() <> Windows.Forms.DialogResult.Cancel) Then
            LocX = TempMoveAgent.TempLocX
            LocY = TempMoveAgent.TempLocY
            CtlAgent.MoveAgent(LocX, LocY)
        End If
    End Sub

    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim TempNewCursor As MyCursors = New MyCursors

        If (TempNewCursor.ShowDialog() <> Windows.Forms.DialogResult.Cancel) Then
            TempCursor = TempNewCursor.NewCursor
            ' An empty name keeps the current cursor; otherwise a new cursor is loaded from the
            ' MyCursors folder.
            If TempCursor <> vbNullString Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub Init()
        ' OpenOrCreate makes a missing cookie file empty instead of failing; ReadLine on an empty
        ' file returns Nothing, which leads to the "Merlin" default.
        Dim fin As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim time As String
        Dim str2 As New StreamReader(fin)

        Dim fin2 As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim time2 As String
        Dim str3 As New StreamReader(fin2)

        Try

            'read default msagent
            str2.BaseStream.Seek(0, SeekOrigin.Begin) ' search the beginning
            time = str2.ReadLine  ' read default agent from cookie file
            fin.Close()
            str2.Close()
            TempMSagent = time
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            ' A failure here closes the form from inside Load.
            Me.Close()
        End Try

        Try

            'read default cursor
            str3.BaseStream.Seek(0, SeekOrigin.Begin) ' search the beginning
            time2 = str3.ReadLine  ' read default cursor from cookie file
            ' The first line of CursorCookie.dat names a file in MyCursors; if that cursor cannot
            ' be loaded, the catch closes the stream and falls back to Cursors.Default.
            Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + time2)
            fin2.Close()
            str3.Close()
        Catch ex2 As Exception
            fin2.Close()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' A Done event with notifyCode 1 resets the buttons so the finished file can be played
        ' again with mPlay.
        If e.notifyCode = 1 Then
            mPlay.Enabled = True
            mStop.Enabled = False
        End If
    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        ' Opens the compiled help file that sits in the startup folder.
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class

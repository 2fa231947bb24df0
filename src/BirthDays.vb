' Birthday-list form with an animated speaking agent. On load, Init reads the saved agent name and
' cursor file, the agent greets the user, and Read_Birthday fills the shared BDName and BDDate
' collections. BDName and BDDate are used as parallel lists: the same position holds one person's
' name and date, so every removal touches both. Selecting a name shows its date and has the agent
' speak the name. Menu items and toolbar buttons swap the agent, the cursor or the music track,
' and the menu text "Play Music - On/Off" records whether music is playing.
Imports System.Windows.Forms
Imports System.IO
Imports System.Deployment.Application
Public Class BirthDays
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' TempMSagent holds the name of the agent that is currently loaded; UnloadAgent is passed this
    ''' name before a new agent is loaded. TempCursor holds the file name last chosen under
    ''' MyCursors.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    Dim TempMSagent, TempCursor As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub BirthDays_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim MyWordValue As String
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init must run before loadAgent because it sets TempMSagent.
        Call Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets find your friend's birthdays")
        CtlAgent.speakAgent("Click on name to find the details")
        Threading.Thread.Sleep(2000)
        Call Read_Birthday(BDName, BDDate)
        For Each MyWordValue In BDName
            ListBox1.Items.Add(MyWordValue)
        Next
        ' Selecting index 0 raises SelectedIndexChanged, which fills both text boxes for the first
        ' entry, so this line needs at least one name in the list.
        ListBox1.SelectedIndex = 0
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        Dim Index As String
        Dim temp As String

        Try
            ' The stored date keeps only the text after the last backslash, so "a\b\12 May" shows
            ' as "12 May". With no backslash LastIndexOf gives -1, Substring(0) keeps the whole
            ' string, and the empty Catch also swallows the throw from Item(-1) when the list is
            ' cleared.
            temp = BDDate.Item(ListBox1.SelectedIndex)
            Index = temp.LastIndexOf("\")
            temp = temp.Substring(Index + 1)
            TextBox2.Text = BDName.Item(ListBox1.SelectedIndex)

            TextBox1.Text = temp
            CtlAgent.speakAgent(TextBox2.Text)
            System.Threading.Thread.Sleep(1000)
        Catch ex As Exception

        End Try


    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        Dim temp As New AddNewDate
        Dim s As String
        Dim MyWordValue As String
        ' The selection is saved by its text, so the same name is selected again after the list is
        ' rebuilt, even if new names moved its position.
        s = ListBox1.SelectedItem
        Dim dr As DialogResult
        dr = temp.ShowDialog()
        ' Any result other than Cancel rebuilds the list from BDName, since the dialog's changes
        ' reach this form only through that shared collection.
        If dr <> Windows.Forms.DialogResult.Cancel Then
            ListBox1.Items.Clear()
            For Each MyWordValue In BDName
                ListBox1.Items.Add(MyWordValue)
            Next
        End If
        ListBox1.SelectedItem = s
        ListBox1.Focus()

    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        Dim Index As String
        Dim MyWordValue As String
        Index = ListBox1.SelectedIndex
        ' Index 0 is protected, and so is the entry the form selects at load time.
        If Index = 0 Then
            CtlAgent.speakAgent("The first word can not be deleted")
        Else
            Try
                ' The same position is removed from BDName and BDDate to keep the pair aligned. If
                ' nothing is selected, Index is -1 and RemoveAt throws into the empty Catch, so
                ' nothing is deleted or written.
                BDName.RemoveAt(ListBox1.SelectedIndex)
                BDDate.RemoveAt(ListBox1.SelectedIndex)
                ListBox1.Items.Clear()
                For Each MyWordValue In BDName
                    ListBox1.Items.Add(MyWordValue)
                Next
                If Index <> 0 Then
                    ' The entry before the deleted one is selected, so deleting position 3 selects
                    ' position 2. Write_Birthday then saves both lists.
                    ListBox1.SelectedIndex = Index - 1
                End If
                ListBox1.Focus()
                Call Write_Birthday(BDName, BDDate)
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub mAddWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAddWord.Click
        BtnAdd_Click(sender, e)
    End Sub

    Private Sub mDelWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mDelWord.Click
        BtnDelete_Click(sender, e)
    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim i As New MSagents
        Dim dr As DialogResult

        dr = i.ShowDialog()
        If dr <> Windows.Forms.DialogResult.Cancel Then
            ' A dialog that closes without Cancel but gives no agent name leaves the current agent
            ' loaded.
            If i.MSagent = Nothing Then
                GoTo SKIP
            End If
            ' The old agent is unloaded by its stored name before TempMSagent is overwritten.
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = i.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
SKIP:
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub BirthDays_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        ' Blocks the UI thread for five seconds after the farewell speech is queued, before the
        ' agent is unloaded.
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Only a cursor the form built from a file is disposed, because Cursors.Default is a
        ' shared instance.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click

        Dim i As New MoveAgent
        Dim TempX, TempY As Integer
        Dim dr As DialogResult

        dr = i.ShowDialog()
        If dr = Windows.Forms.DialogResult.Cancel Then
            GoTo ESP_Skip
        End If
        TempX = i.TempLocX
        TempY = i.TempLocY
        ' Coordinates are passed to the agent only when the MoveAgent dialog was not cancelled.
        CtlAgent.MoveAgent(TempX, TempY)
ESP_Skip:
    End Sub

    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click

        Dim i As New MyCursors
        Dim dr As DialogResult

        dr = i.ShowDialog()
        If dr <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = i.NewCursor
            If TempCursor = Nothing Then
                GoTo MC_Skip
            End If
            ' The cursor is loaded from the MyCursors folder under the startup path, the same
            ' place Init reads it from.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
            CtlAgent.playAgent("Pleased")
        End If
MC_Skip:
        System.Threading.Thread.Sleep(2000)

    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click

        Dim s As New GetSoundFiles
        Dim NewFileName As String
        Dim dr As DialogResult

        ' The menu text is the play state: "On" means nothing is playing, so the click opens a
        ' chosen file; any other text stops and closes the device.
        If mPlay.Text = "Play Music - On" Then
            dr = s.ShowDialog()
            If dr <> Windows.Forms.DialogResult.Cancel Then
                NewFileName = s.NewFileName
                If NewFileName = Nothing Then GoTo MP_Skip
                AxMMControl1.FileName = NewFileName
                ' The MCI control needs Open before Play; stopping sends stop then Close to free
                ' the file.
                AxMMControl1.Command = "Open"
                AxMMControl1.Command = "Play"
                mPlay.Text = "Play Music - Off"
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
MP_Skip:
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' notifyCode 1 is the MCI successful-completion code. When a track ends normally, the
        ' device is closed and the menu text is reset, so the next click opens a file again.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub Init()
        ' OpenOrCreate makes empty cookie files if they are missing. ReadLine then returns
        ' Nothing, and the agent name falls back to "Merlin".
        Dim fs_agent As New FileStream(Application.StartupPath + "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim sr_agent As New StreamReader(fs_agent)
        Dim fs_cursor As New FileStream(Application.StartupPath + "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim sr_cursor As New StreamReader(fs_cursor)
        Dim ReadCursor As String
        Dim ReadAgent As String
        Try
            sr_agent.BaseStream.Seek(0, SeekOrigin.Begin)
            ReadAgent = sr_agent.ReadLine()
            fs_agent.Close()
            sr_agent.Close()
            TempMSagent = ReadAgent
            If TempMSagent Is Nothing Then TempMSagent = "Merlin"
        Catch ex As System.Exception
            ' Any failure while reading the agent cookie reports the message and closes the form.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            sr_cursor.BaseStream.Seek(0, SeekOrigin.Begin)
            ReadCursor = sr_cursor.ReadLine()
            ' If the cookie is empty, the path names the folder itself, the Cursor constructor
            ' throws, and the Catch uses the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & ReadCursor)
            fs_cursor.Close()
            sr_cursor.Close()
        Catch ex As System.Exception
            Me.Cursor = Cursors.Default
            fs_cursor.Close()
        End Try

    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Call Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        Dim s As New GetSoundFiles
        Dim NewFileName As String
        Dim dr As DialogResult

        ' Uses the same mPlay.Text state as the menu item, so the toolbar button and menu stay in
        ' step.
        If mPlay.Text = "Play Music - On" Then
            dr = s.ShowDialog()
            If dr <> Windows.Forms.DialogResult.Cancel Then
                NewFileName = s.NewFileName
                If NewFileName = Nothing Then Exit Sub
                AxMMControl1.FileName = NewFileName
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

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click

        Dim i As New MyCursors
        Dim dr As DialogResult

        dr = i.ShowDialog()
        If dr <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = i.NewCursor
            ' Works the same as mCursor_Click; an empty name leaves the cursor unchanged.
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        Dim i As New MSagents
        Dim dr As DialogResult

        dr = i.ShowDialog()
        If dr <> Windows.Forms.DialogResult.Cancel Then
            ' Works the same as mSpeechChar_Click: the old agent is unloaded only when a new name
            ' is given.
            If i.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = i.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)


    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Call Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class

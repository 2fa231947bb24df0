' Lists phonebook contacts from an Access database and shows the selected person's picture, names,
' phone and birthday, next to an animated agent, a custom cursor and music playback. On load, Init
' reads the saved agent name and cursor file from two text files, the agent greets the user, and
' ReloadImages fills a DataSet whose first table is bound to the list. Picking a list entry reads
' the row at the same index from that DataSet, so list order and table order must stay the same.
' Menu items and toolbar buttons open dialogs to change the agent, its position, the cursor or the
' music. Closing the form says goodbye and unloads the agent.
Imports System.Data.OleDb
Imports System.Deployment.Application
Imports System.IO

Public Class BirthdayList

    ''' <summary>
    ''' The database sits in the ClickOnce data directory, and
    ''' ApplicationDeployment.CurrentDeployment throws when the application is not network-deployed,
    ''' so building the form fails outside such a deployment.
    ''' </summary>
    Dim ConnString As String = "Provider=Microsoft.Jet.Oledb.4.0;Data Source=" & ApplicationDeployment.CurrentDeployment.DataDirectory & "\Ostrich.mdb"
    Dim CONNECTION As New OleDbConnection(ConnString)
    Dim DS As DataSet
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' TempMSagent holds the name of the loaded agent and is needed to unload it before another is
    ''' loaded; TempCursor holds the last cursor file name picked in a dialog.
    ''' </summary>
    Dim TempMSagent, TempCursor As String
    Private Sub BirthdayList_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'Set icons
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        'Load signatures
        Init()
        'Load Agent
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets find birthdays of your friends")
        ' Sleep blocks the UI thread for two seconds, so the list stays empty until it returns.
        Threading.Thread.Sleep(2000)
        ReloadImages()
    End Sub
    Private Sub ReloadImages()
        Try

            ' Selects every column, Picture included, sorted by firstname; this order is what the
            ' list shows and what the selection handler indexes into.
            Dim SQL As New OleDbCommand("SELECT * FROM phonebook ORDER BY firstname", CONNECTION)
            Dim DA As New OleDbDataAdapter(SQL)
            DS = New DataSet
            ' Fill opens and closes the connection itself when it is closed, so CONNECTION is
            ' never opened explicitly.
            DA.Fill(DS)

            ' DisplayMember and ValueMember are set before DataSource so the binding uses them at
            ' once.
            ListBox1.DisplayMember = "firstname"
            ListBox1.ValueMember = "ID"
            ListBox1.DataSource = DS.Tables(0)


        Catch Ex As Exception
            ' On failure the list is left unbound.
            MsgBox(Ex.Message)
        End Try

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected.
        If ListBox1.SelectedIndex > -1 Then

            ' A row whose Picture is DBNull fails this cast with an exception.
            Dim Maxsize As Byte() = CType(DS.Tables(0).Rows(ListBox1.SelectedIndex)("Picture"), Byte())
            Dim EmpStream As New MemoryStream(Maxsize)
            ' Image.FromStream needs its stream for the life of the image, so EmpStream is not
            ' disposed here.
            PictureBox1.Image = Image.FromStream(EmpStream)

            txtFname.Text = DS.Tables(0).Rows(ListBox1.SelectedIndex)("firstname")
            txtLname.Text = DS.Tables(0).Rows(ListBox1.SelectedIndex)("lastname")
            txtPhone.Text = DS.Tables(0).Rows(ListBox1.SelectedIndex)("phone")
            txtbd.Text = DS.Tables(0).Rows(ListBox1.SelectedIndex)("birthday")

        End If
    End Sub

    Private Sub mSpeechChar_Click(sender As Object, e As System.EventArgs) Handles mSpeechChar.Click
        Dim AgentDialog As MSagents
        AgentDialog = New MSagents()
        If AgentDialog.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            ' In Visual Basic a string compared with Nothing is treated as empty, so an empty name
            ' is also skipped and the current agent is kept.
            If AgentDialog.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)

                TempMSagent = AgentDialog.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")


            End If
        End If
        ' The two-second pause also runs after Cancel.
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub BirthdayList_Closed(sender As Object, e As System.EventArgs) Handles Me.Closed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        ' Five seconds pass before the agent is unloaded.
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Only a cursor made from a file is disposed; Cursors.Default is a shared instance.
        If Cursor IsNot Cursors.Default Then Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mMoveAgent_Click(sender As Object, e As System.EventArgs) Handles mMoveAgent.Click
        Dim Move As MoveAgent

        Move = New MoveAgent()
        If Move.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then

            ' The dialog's coordinates are passed on unchanged.
            Dim tempX As Integer = Move.TempLocX
            Dim tempY As Integer = Move.TempLocY
            CtlAgent.MoveAgent(tempX, tempY)
        End If

    End Sub

    Private Sub mCursor_Click(sender As Object, e As System.EventArgs) Handles mCursor.Click
        Dim MyCursors As MyCursors
        MyCursors = New MyCursors
        If MyCursors.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = MyCursors.NewCursor
            ' An empty or missing name keeps the current cursor.
            If TempCursor <> Nothing Then
                Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")

            End If

        End If


        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(sender As Object, e As System.EventArgs) Handles mPlay.Click

        Dim GetSoundFiles As GetSoundFiles
        GetSoundFiles = New GetSoundFiles

        ' The menu text doubles as the playback state: "Play Music - On" means nothing is playing,
        ' so a click starts music and any other text means a click stops it.
        If mPlay.Text = "Play Music - On" Then
            If GetSoundFiles.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                Dim NewFile As String = GetSoundFiles.NewFileName
                If NewFile <> Nothing Then
                    AxMMControl1.FileName = NewFile
                    ' The device must be opened on the file before Play is sent.
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If

        Else
            ' Stop then Close releases the device, so the next Open can load a different file.
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub AxMMControl1_Done(sender As Object, e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' When Done reports notify code 1, the menu text is reset and the device closed, leaving
        ' the same state as a stop.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub Init()

        ' OpenOrCreate makes an empty file when none exists, so ReadLine then returns Nothing
        ' rather than failing.
        Dim FSaBaTSA As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim FSaBaTSAb As FileStream
        Dim STaBaTSA As New StreamReader(FSaBaTSA)
        FSaBaTSAb = New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim STaBaTSAb As New StreamReader(FSaBaTSAb)
        Dim AgentTemp, CursorTemp As String
        Try
            STaBaTSA.BaseStream.Seek(0, SeekOrigin.Begin)
            AgentTemp = STaBaTSA.ReadLine
            FSaBaTSA.Close()
            STaBaTSA.Close()
            TempMSagent = AgentTemp
            ' An empty agent file falls back to "Merlin".
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()

        End Try
        Try
            STaBaTSAb.BaseStream.Seek(0, SeekOrigin.Begin)
            CursorTemp = STaBaTSAb.ReadLine
            ' With no saved name the path is just the folder, the Cursor constructor throws, and
            ' the catch sets the default cursor.
            Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & CursorTemp)
            FSaBaTSAb.Close()
            STaBaTSAb.Close()
        Catch ex As Exception
            Cursor = Cursors.Default
            FSaBaTSAb.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Also handles mCursor.Click but is empty, so that click is served only by mCursor_Click.
    ''' </summary>
    Private Sub mCursors_Click(sender As Object, e As System.EventArgs) Handles mCursor.Click

    End Sub

    ''' <summary>
    ''' The menu item and toolbar button 6 open the same help file.
    ''' </summary>
    Private Sub MnuHelp_Click(sender As System.Object, e As System.EventArgs) Handles MnuHelp.Click, ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")

    End Sub

    ''' <summary>
    ''' Same steps as mPlay_Click, and it reads and writes mPlay.Text too, so menu and toolbar share
    ''' one playback state.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        Dim GetSoundFiles As GetSoundFiles
        GetSoundFiles = New GetSoundFiles

        If mPlay.Text = "Play Music - On" Then
            If GetSoundFiles.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                Dim NewFile As String = GetSoundFiles.NewFileName
                If NewFile <> Nothing Then
                    AxMMControl1.FileName = NewFile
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

    ''' <summary>
    ''' Same steps as mCursor_Click.
    ''' </summary>
    Private Sub ToolStripButton4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton4.Click
        Dim MyCursors As MyCursors
        MyCursors = New MyCursors
        If MyCursors.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = MyCursors.NewCursor
            If TempCursor <> Nothing Then
                Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")

            End If

        End If


        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Same steps as mSpeechChar_Click, sharing TempMSagent so either path unloads whichever agent
    ''' is current.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton5.Click
        Dim AgentDialog As MSagents
        AgentDialog = New MSagents()
        If AgentDialog.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If AgentDialog.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)

                TempMSagent = AgentDialog.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")


            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub
End Class
